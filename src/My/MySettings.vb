Namespace My

    Partial Friend NotInheritable Class MySettings

        ''' <summary>
        ''' Mono writes a user setting that was never assigned as an empty value, so the next start
        ''' would read "" in place of its default. Assigning each user setting its current value
        ''' before saving makes Mono write the value itself.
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
