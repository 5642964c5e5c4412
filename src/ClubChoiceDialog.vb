''' <summary>
''' Small dialog that closes with OK and runs the club list selection once a club is picked from the
''' combo box.
''' </summary>
Public Class ClubChoiceDialog

    Private Sub ClubChoiceDialog_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Width = 290
        Me.Height = 21

    End Sub

    Private Sub BuddyClubNameComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BuddyClubNameComboBox.SelectedIndexChanged

        ' Index changes made while the combo box lacks focus are ignored, so they never close the
        ' dialog.
        If BuddyClubNameComboBox.Focused Then

            Me.DialogResult = Windows.Forms.DialogResult.OK
            Calcs.DoClubListSelection()
            Me.Close()

        End If

    End Sub
End Class
