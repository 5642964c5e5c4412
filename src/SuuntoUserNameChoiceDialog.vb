Public Class SuuntoUserNameChoiceDialog

    Private Sub SuuntoUserNameChoiceDialog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Width = 150
        Me.Height = 21
    End Sub

    Private Sub SuuntoUserNameComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SuuntoUserNameComboBox.SelectedIndexChanged
        ' Binding the list in ConnectSuunto_Database also raises this event; only a focused pick
        ' confirms.
        If SuuntoUserNameComboBox.Focused Then
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub

End Class
