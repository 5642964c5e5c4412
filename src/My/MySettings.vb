Imports System.Drawing.Printing

Namespace My

    Partial Friend NotInheritable Class MySettings

        ''' <summary>
        ''' Mono writes a user setting that was never assigned as an empty value, so the next start
        ''' would read "" in place of its default. Assigning each user setting its current value
        ''' before saving makes Mono write the value itself.
        ''' Mono's printer settings carry Duplex 0, which is no Duplex value and cannot be saved; the
        ''' stored page and printer settings take Duplex.Default, the printer's own setting.
        ''' </summary>
        Private Sub MySettings_SettingsSaving(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each p As Global.System.Configuration.SettingsProperty In Me.Properties
                If p.Attributes.ContainsKey(GetType(Global.System.Configuration.UserScopedSettingAttribute)) Then
                    Me(p.Name) = Me(p.Name)
                End If
                Dim aPrinterSettings = If(TypeOf Me(p.Name) Is PageSettings, CType(Me(p.Name), PageSettings).PrinterSettings, TryCast(Me(p.Name), PrinterSettings))
                If aPrinterSettings IsNot Nothing AndAlso Not [Enum].IsDefined(GetType(Duplex), aPrinterSettings.Duplex) Then
                    aPrinterSettings.Duplex = Duplex.Default
                End If
            Next
        End Sub
    End Class
End Namespace
