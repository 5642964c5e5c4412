<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ClubChoiceDialog
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.BuddyClubNameComboBox = New System.Windows.Forms.ComboBox
        Me.SuspendLayout()
        '
        'BuddyClubNameComboBox
        '
        Me.BuddyClubNameComboBox.BackColor = System.Drawing.Color.Yellow
        Me.BuddyClubNameComboBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.BuddyClubNameComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BuddyClubNameComboBox.ForeColor = System.Drawing.Color.Black
        Me.BuddyClubNameComboBox.FormattingEnabled = True
        Me.BuddyClubNameComboBox.Location = New System.Drawing.Point(0, 0)
        Me.BuddyClubNameComboBox.Name = "BuddyClubNameComboBox"
        Me.BuddyClubNameComboBox.Size = New System.Drawing.Size(290, 21)
        Me.BuddyClubNameComboBox.Sorted = True
        Me.BuddyClubNameComboBox.TabIndex = 132
        '
        'ClubChoiceDialog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkGray
        Me.ClientSize = New System.Drawing.Size(590, 93)
        Me.Controls.Add(Me.BuddyClubNameComboBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ClubChoiceDialog"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "ClubChoiceDialog"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BuddyClubNameComboBox As System.Windows.Forms.ComboBox
End Class
