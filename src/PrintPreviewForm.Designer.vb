<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrintPreviewForm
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
        Me.PrintPreviewControl = New System.Windows.Forms.PrintPreviewControl()
        Me.SuspendLayout()
        '
        'PrintPreviewControl
        '
        Me.PrintPreviewControl.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PrintPreviewControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PrintPreviewControl.Location = New System.Drawing.Point(0, 0)
        Me.PrintPreviewControl.Name = "PrintPreviewControl"
        Me.PrintPreviewControl.Size = New System.Drawing.Size(779, 562)
        Me.PrintPreviewControl.TabIndex = 0
        '
        'PrintPreviewForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkGray
        Me.ClientSize = New System.Drawing.Size(779, 562)
        Me.Controls.Add(Me.PrintPreviewControl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MinimizeBox = False
        Me.Name = "PrintPreviewForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Sketch Preview"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PrintPreviewControl As System.Windows.Forms.PrintPreviewControl

End Class
