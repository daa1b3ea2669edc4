Imports System.Drawing
Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' Each test reads and writes the shared My.Settings, so the shared and instance constructors
''' together give every test a fresh settings store.
''' </summary>
Public Class SponsorsTests
    ' Mono keeps user.config under XDG_DATA_HOME: each test run gets a new folder, so no earlier run is read back.
    Private Shared ReadOnly SettingsFolder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    Shared Sub New()
        ' Set in the shared constructor, so the variable is already in place when the first
        ' instance constructor reloads the settings.
        Environment.SetEnvironmentVariable("XDG_DATA_HOME", SettingsFolder)
    End Sub

    Public Sub New()
        ' Deleting the folder removes any user.config saved by an earlier test, and Reload then
        ' drops the in-memory values, so the test starts from the defaults.
        If Directory.Exists(SettingsFolder) Then Directory.Delete(SettingsFolder, True)
        My.Settings.Reload()
    End Sub

    <Fact>
    Public Sub StartShowsTheFourteenLinesFromSettingsAndSavesThemOnExit()
        ' The Idle handler fills this list, and because it only acts while the list is empty, it
        ' captures the window once even though Idle fires repeatedly.
        Dim lines As New List(Of TextBox)
        Dim windowColor As Color
        Dim closeWindow As EventHandler =
            Sub()
                If lines.Count = 0 AndAlso Application.OpenForms.Count > 0 Then
                    ' OpenForms(0) is taken to be the startup form that My.Application.Run opened.
                    Dim window = DirectCast(Application.OpenForms(0), Sponsors)
                    windowColor = window.BackColor
                    For n = 1 To 14
                        lines.Add(DirectCast(window.Controls("TextBox" & n), TextBox))
                    Next
                    ' Closing the main form ends My.Application.Run, and the last assert then
                    ' checks that exiting wrote user.config into the fresh folder.
                    window.Close()
                End If
            End Sub
        AddHandler Application.Idle, closeWindow
        Try
            My.Application.Run(New String() {})
        Finally
            ' The handler is removed in Finally, so it cannot fire in later tests that also pump
            ' Idle.
            RemoveHandler Application.Idle, closeWindow
        End Try

        Assert.Equal(Color.Purple, windowColor)
        Assert.Equal("Merci a nos partenaires", lines(0).Text)
        For n = 1 To 14
            Dim line = lines(n - 1)
            If n > 1 Then Assert.Equal("", line.Text)
            Assert.Equal(My.Settings("FontSponsor" & n), line.Font)
            Assert.Equal(Color.Blue, line.ForeColor)
            Assert.Equal(Color.GreenYellow, line.BackColor)
        Next
        Assert.NotEmpty(Directory.GetFiles(SettingsFolder, "user.config", SearchOption.AllDirectories))
    End Sub

    <Fact>
    Public Sub EditingALineWritesItsSettingAsItIsTyped()
        Using window As New Sponsors()
            window.Show()
            For n = 1 To 14
                window.Controls("TextBox" & n).Text = "Sponsor " & n
                ' The setting changes right after each Text assignment with no Save call, so each
                ' edit writes its setting directly.
                Assert.Equal("Sponsor " & n, My.Settings("Sponsor" & n))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub EditedLineSurvivesSaveAndReloadAndUneditedSettingsKeepTheirValues()
        Using window As New Sponsors()
            window.Show()
            window.TextBox2.Text = "Boulangerie Martin"
        End Using
        ' Save runs after the window is disposed and Reload rereads from disk. Sponsor1 and
        ' Colorsponsors were never edited, so their asserts show that defaults were written with
        ' real values through the SettingsSaving handler.
        My.Settings.Save()
        My.Settings.Reload()

        Assert.Equal("Boulangerie Martin", My.Settings.Sponsor2)
        Assert.Equal("Merci a nos partenaires", My.Settings.Sponsor1)
        Assert.Equal(Color.Purple, My.Settings.Colorsponsors)
    End Sub

    <Fact>
    Public Sub RightClickOkGivesTheLineTheLastPickedFontAndWritesItsSetting()
        Using window As New Sponsors()
            window.Show()
            For n = 1 To 14
                Dim line = window.Controls("TextBox" & n)
                ' As n Mod 5 runs from 0 to 4, the sizes cycle through 14, 16, 18, 20 and 22; for
                ' example, n = 3 gives 20. Each line gets a size unlike its neighbour's, so a
                ' stale font fails.
                Dim size = 14 + 2 * (n Mod 5)
                window.FD_Sponsors.Font = New Font("DejaVu Serif", size, FontStyle.Bold)
                Assert.Equal(1, ClickAnswering(line, MouseButtons.Right, "OK"))
                Assert.Equal("DejaVu Serif", line.Font.Name)
                Assert.Equal(CSng(size), line.Font.SizeInPoints)
                Assert.True(line.Font.Bold)
                Assert.Equal(line.Font, My.Settings("FontSponsor" & n))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub CancelOrALeftClickLeavesTheLineFont()
        Using window As New Sponsors()
            window.Show()
            window.FD_Sponsors.Font = New Font("DejaVu Serif", 16, FontStyle.Bold)
            For n = 1 To 14
                Dim line = window.Controls("TextBox" & n)
                Dim before = line.Font
                Assert.Equal(1, ClickAnswering(line, MouseButtons.Right, "Cancel"))
                ' A left click is expected to open no dialog, so the OK answer is never used and
                ' the count is 0.
                Assert.Equal(0, ClickAnswering(line, MouseButtons.Left, "OK"))
                ' Assert.Same checks identity, so even an equal but new Font object would fail.
                Assert.Same(before, line.Font)
                Assert.Same(before, My.Settings("FontSponsor" & n))
            Next
        End Using
    End Sub

    ' Presses a mouse button on the line and answers each font dialog that opens; returns how many opened.
    Private Shared Function ClickAnswering(line As Control, button As MouseButtons, answer As String) As Integer
        ' The Idle handler increments this while the modal dialog pumps messages.
        Dim opened = 0
        Dim answerDialog As EventHandler =
            Sub()
                For Each dialog As Form In Application.OpenForms
                    If Not TypeOf dialog Is Sponsors Then
                        opened += 1
                        ' The handler finds the button by its caption and clicks it, which lets
                        ' the modal dialog close and OnMouseDown return. Exit For limits each Idle
                        ' pass to one dialog.
                        dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = answer).PerformClick()
                        Exit For
                    End If
                Next
            End Sub
        AddHandler Application.Idle, answerDialog
        Try
            ' OnMouseDown is protected, so reflection invokes it to simulate a single press at
            ' point (10, 10).
            GetType(Control).GetMethod("OnMouseDown", BindingFlags.Instance Or BindingFlags.NonPublic).
                Invoke(line, {New MouseEventArgs(button, 1, 10, 10, 0)})
        Finally
            RemoveHandler Application.Idle, answerDialog
        End Try
        Return opened
    End Function
End Class
