' Sizes the dialog on load; a site picked in the combo box sets an OK result, runs
' Calcs.DoSiteListSelection, then closes.
Partial Class SiteChoiceDialog

    Private Sub SiteChoiceDialog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Width = 570
        Me.Height = 21
    End Sub

    Private Sub DiveSiteNameComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DiveSiteNameComboBox.SelectedIndexChanged
        ' Changes made while the combo lacks focus are ignored.
        If DiveSiteNameComboBox.Focused Then
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Calcs.DoSiteListSelection()
            Me.Close()
        End If
    End Sub

End Class
