Namespace My
    ' Handles the settings class's own events (the Settings.vb beside Settings.Designer.vb).
    Partial Friend NotInheritable Class MySettings
        ''' <summary>
        ''' Mono's settings provider writes a user setting still at its default as an empty value
        ''' (a string then comes back as "") and drops changes made inside a collection
        ''' (bkmcollection.Add ...). Assigning each user setting to itself before the save marks
        ''' it changed, so every value is written as it stands.
        ''' </summary>
        Private Sub MySettings_SettingsSaving(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each p As Global.System.Configuration.SettingsProperty In Me.Properties
                If p.Attributes.ContainsKey(GetType(Global.System.Configuration.UserScopedSettingAttribute)) Then
                    Me(p.Name) = Me(p.Name)
                End If
            Next
        End Sub
    End Class
End Namespace
