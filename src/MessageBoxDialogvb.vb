''' <summary>
''' Each handler sets DialogResult and then closes the dialog, so the caller's ShowDialog returns OK
''' or Cancel.
''' </summary>
Public Class MessageBoxDialogvb

    Private Sub OK_Button_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OK_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As Object, ByVal e As EventArgs)
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
