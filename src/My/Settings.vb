Namespace My

    'Cette classe vous permet de gérer des événements spécifiques dans la classe de paramètres :
    ' L'événement SettingChanging est déclenché avant la modification d'une valeur de paramètre.
    ' L'événement PropertyChanged est déclenché après la modification d'une valeur de paramètre.
    ' L'événement SettingsLoaded est déclenché après le chargement des valeurs de paramètre.
    ' L'événement SettingsSaving est déclenché avant l'enregistrement des valeurs de paramètre.
    Partial Friend NotInheritable Class MySettings

        Private Sub MySettings_SettingsSaving(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            ' Mono saves a setting still at its default value as empty, so each one gets its own value first.
            For Each setting As System.Configuration.SettingsProperty In Me.Properties
                Me(setting.Name) = Me(setting.Name)
            Next
        End Sub
    End Class
End Namespace
