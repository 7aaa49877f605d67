Namespace My

    Partial Friend NotInheritable Class MySettings

        ''' <summary>
        ''' Assigns every setting its own value before a save, so that one still at its default is
        ''' written with that value rather than left empty.
        ''' </summary>
        Private Sub MySettings_SettingsSaving(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each setting As System.Configuration.SettingsProperty In Properties
                Me(setting.Name) = Me(setting.Name)
            Next
        End Sub

    End Class

End Namespace
