''' <summary>
''' Shows the kit type currently chosen on Form1; on OK it stores the entered ID and a kit name
''' built from type and ID, and returns OK or Cancel to the caller.
''' </summary>
Public Class KitIDDialog
    Private Sub KitIDDialog_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        aKitType = Form1.KitTypeComboBox.Text
        KitTypeLabel.Text = aKitType
    End Sub

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        aKitIDNumber = KitIDNumber.Text
        ' The name is the type, two spaces, then the ID formatted with the "000" pattern.
        aKitName = aKitType & "  " & Format(aKitIDNumber, "000")
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
