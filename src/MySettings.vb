Namespace My
    
    'Handles the events of the settings class. Before a save, each value is set to itself, so that
    'the settings provider writes the real value of every setting, not only of those changed in this run.
    Partial Friend NotInheritable Class MySettings
        
        Private Sub MySettings_SettingsSaving(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each value As Global.System.Configuration.SettingsPropertyValue In Me.PropertyValues
                value.PropertyValue = value.PropertyValue
            Next
        End Sub
    End Class
End Namespace
