''' <summary>
''' Lets the user pick a font for each of fourteen text boxes separately. Every box has its own
''' MouseDown handler, and all of them share the single FD_Sponsors dialog, so a font chosen for one
''' box stays in that dialog for the next box.
''' </summary>
Public Class Sponsors
    ''' <summary>
    ''' Handles only TextBox1. A new box needs its own copy of this handler with both the Handles
    ''' clause and the assigned control changed, or clicking one box would restyle another.
    ''' </summary>
    Private Sub Textbox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox1.MouseDown
        ' Any button other than the right one does nothing here, so left clicks keep the box's
        ' usual behaviour.
        If (e.Button = MouseButtons.Right) Then
            ' ShowDialog is modal, so the handler waits until the dialog closes. Nothing copies
            ' TextBox1.Font into the dialog first, so it opens with whatever Font it last held.
            If FD_Sponsors.ShowDialog() = DialogResult.OK Then
                ' Only OK applies the choice. Cancel or closing the dialog leaves the box's font
                ' as it was.
                TextBox1.Font = FD_Sponsors.Font
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same pattern for TextBox2. The dialog may still show the font last picked for TextBox1 or
    ''' any other box.
    ''' </summary>
    Private Sub Textbox2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox2.MouseDown
        If (e.Button = MouseButtons.Right) Then
            If FD_Sponsors.ShowDialog() = DialogResult.OK Then
                TextBox2.Font = FD_Sponsors.Font
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same pattern for TextBox3. The right-button test and the OK check work as in the first
    ''' handler.
    ''' </summary>
    Private Sub Textbox3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox3.MouseDown
        If (e.Button = MouseButtons.Right) Then
            If FD_Sponsors.ShowDialog() = DialogResult.OK Then
                TextBox3.Font = FD_Sponsors.Font
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same pattern for TextBox4, sharing FD_Sponsors with every other handler.
    ''' </summary>
    Private Sub Textbox4_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox4.MouseDown
        If (e.Button = MouseButtons.Right) Then
            If FD_Sponsors.ShowDialog() = DialogResult.OK Then
                TextBox4.Font = FD_Sponsors.Font
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same pattern for TextBox5.
    ''' </summary>
    Private Sub Textbox5_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox5.MouseDown
        If (e.Button = MouseButtons.Right) Then
            If FD_Sponsors.ShowDialog() = DialogResult.OK Then
                TextBox5.Font = FD_Sponsors.Font
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same pattern for TextBox6.
    ''' </summary>
    Private Sub Textbox6_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox6.MouseDown
        If (e.Button = MouseButtons.Right) Then
            If FD_Sponsors.ShowDialog() = DialogResult.OK Then
                TextBox6.Font = FD_Sponsors.Font
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same pattern for TextBox7.
    ''' </summary>
    Private Sub Textbox7_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox7.MouseDown
        If (e.Button = MouseButtons.Right) Then
            If FD_Sponsors.ShowDialog() = DialogResult.OK Then
                TextBox7.Font = FD_Sponsors.Font
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same pattern for TextBox8.
    ''' </summary>
    Private Sub Textbox8_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox8.MouseDown
        If (e.Button = MouseButtons.Right) Then
            If FD_Sponsors.ShowDialog() = DialogResult.OK Then
                TextBox8.Font = FD_Sponsors.Font
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same pattern for TextBox9.
    ''' </summary>
    Private Sub Textbox9_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox9.MouseDown
        If (e.Button = MouseButtons.Right) Then
            If FD_Sponsors.ShowDialog() = DialogResult.OK Then
                TextBox9.Font = FD_Sponsors.Font
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same pattern for TextBox10.
    ''' </summary>
    Private Sub Textbox10_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox10.MouseDown
        If (e.Button = MouseButtons.Right) Then
            If FD_Sponsors.ShowDialog() = DialogResult.OK Then
                TextBox10.Font = FD_Sponsors.Font
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same pattern for TextBox11.
    ''' </summary>
    Private Sub Textbox11_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox11.MouseDown
        If (e.Button = MouseButtons.Right) Then
            If FD_Sponsors.ShowDialog() = DialogResult.OK Then
                TextBox11.Font = FD_Sponsors.Font
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same pattern for TextBox12.
    ''' </summary>
    Private Sub Textbox12_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox12.MouseDown
        If (e.Button = MouseButtons.Right) Then
            If FD_Sponsors.ShowDialog() = DialogResult.OK Then
                TextBox12.Font = FD_Sponsors.Font
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same pattern for TextBox13.
    ''' </summary>
    Private Sub Textbox13_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox13.MouseDown
        If (e.Button = MouseButtons.Right) Then
            If FD_Sponsors.ShowDialog() = DialogResult.OK Then
                TextBox13.Font = FD_Sponsors.Font
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same pattern for TextBox14, the last box. Each box changes only when its own dialog call
    ''' returns OK.
    ''' </summary>
    Private Sub Textbox14_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox14.MouseDown
        If (e.Button = MouseButtons.Right) Then
            If FD_Sponsors.ShowDialog() = DialogResult.OK Then
                TextBox14.Font = FD_Sponsors.Font
            End If
        End If
    End Sub
End Class
