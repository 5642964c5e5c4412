<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SiteChoiceDialog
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
        Me.DiveSiteNameComboBox = New System.Windows.Forms.ComboBox()
        Me.SuspendLayout()
        '
        'DiveSiteNameComboBox
        '
        Me.DiveSiteNameComboBox.BackColor = System.Drawing.Color.White
        Me.DiveSiteNameComboBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.DiveSiteNameComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DiveSiteNameComboBox.FormattingEnabled = True
        Me.DiveSiteNameComboBox.Location = New System.Drawing.Point(0, 0)
        Me.DiveSiteNameComboBox.Name = "DiveSiteNameComboBox"
        Me.DiveSiteNameComboBox.Size = New System.Drawing.Size(570, 21)
        Me.DiveSiteNameComboBox.Sorted = True
        Me.DiveSiteNameComboBox.TabIndex = 133
        '
        'SiteChoiceDialog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkGray
        Me.ClientSize = New System.Drawing.Size(670, 75)
        Me.Controls.Add(Me.DiveSiteNameComboBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "SiteChoiceDialog"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "SiteChoiseDialog"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DiveSiteNameComboBox As System.Windows.Forms.ComboBox

End Class
