''' <summary>
''' Sizes the form to a bare strip on load and, once the user picks a buddy, reports OK, calls
''' Calcs.DoBuddyListSelection and closes.
''' </summary>
Public Class BuddyChoiceDialog

    Private Sub BuddyChoiceDialog_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Width = 155
        Me.Height = 21
    End Sub

    Private Sub BuddyComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BuddyComboBox.SelectedIndexChanged
        ' Requiring focus ignores index changes made from code while the box is unfocused, so only
        ' a user's pick closes the dialog.
        If BuddyComboBox.Focused = True Then
            Me.DialogResult = DialogResult.OK
            Call Calcs.DoBuddyListSelection()
            Me.Close()
        End If
    End Sub

End Class
