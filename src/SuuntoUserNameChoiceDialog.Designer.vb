<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SuuntoUserNameChoiceDialog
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
        Me.SuuntoUserNameComboBox = New System.Windows.Forms.ComboBox
        Me.SuspendLayout()
        '
        'SuuntoUserNameComboBox
        '
        Me.SuuntoUserNameComboBox.BackColor = System.Drawing.Color.White
        Me.SuuntoUserNameComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SuuntoUserNameComboBox.FormattingEnabled = True
        Me.SuuntoUserNameComboBox.Location = New System.Drawing.Point(0, 0)
        Me.SuuntoUserNameComboBox.Name = "SuuntoUserNameComboBox"
        Me.SuuntoUserNameComboBox.Size = New System.Drawing.Size(150, 21)
        Me.SuuntoUserNameComboBox.TabIndex = 0
        '
        'SuuntoUserNameChoiceDialog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkGray
        Me.ClientSize = New System.Drawing.Size(200, 40)
        Me.Controls.Add(Me.SuuntoUserNameComboBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SuuntoUserNameChoiceDialog"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "SuuntoUserNameChoiceDialog"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SuuntoUserNameComboBox As System.Windows.Forms.ComboBox
End Class
