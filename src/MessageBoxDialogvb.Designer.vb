<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MessageBoxDialogvb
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.MessageLabel1 = New System.Windows.Forms.Label()
        Me.MessageLabel2 = New System.Windows.Forms.Label()
        Me.MessageLabel3 = New System.Windows.Forms.Label()
        Me.MessageLabel4 = New System.Windows.Forms.Label()
        Me.MessageLabel5 = New System.Windows.Forms.Label()
        Me.MessageLabel6 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(138, 356)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(340, 40)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.OK_Button.Location = New System.Drawing.Point(5, 5)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(330, 30)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        Me.OK_Button.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PictureBox1.Image = My.Resources.Resources.Diver
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(600, 146)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'MessageLabel1
        '
        Me.MessageLabel1.BackColor = System.Drawing.Color.Transparent
        Me.MessageLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MessageLabel1.Location = New System.Drawing.Point(6, 149)
        Me.MessageLabel1.Name = "MessageLabel1"
        Me.MessageLabel1.Size = New System.Drawing.Size(588, 25)
        Me.MessageLabel1.TabIndex = 2
        Me.MessageLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MessageLabel2
        '
        Me.MessageLabel2.BackColor = System.Drawing.Color.Transparent
        Me.MessageLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MessageLabel2.Location = New System.Drawing.Point(6, 181)
        Me.MessageLabel2.Name = "MessageLabel2"
        Me.MessageLabel2.Size = New System.Drawing.Size(588, 25)
        Me.MessageLabel2.TabIndex = 3
        Me.MessageLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MessageLabel3
        '
        Me.MessageLabel3.BackColor = System.Drawing.Color.Transparent
        Me.MessageLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MessageLabel3.Location = New System.Drawing.Point(6, 213)
        Me.MessageLabel3.Name = "MessageLabel3"
        Me.MessageLabel3.Size = New System.Drawing.Size(588, 25)
        Me.MessageLabel3.TabIndex = 4
        Me.MessageLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MessageLabel4
        '
        Me.MessageLabel4.BackColor = System.Drawing.Color.Transparent
        Me.MessageLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MessageLabel4.Location = New System.Drawing.Point(6, 245)
        Me.MessageLabel4.Name = "MessageLabel4"
        Me.MessageLabel4.Size = New System.Drawing.Size(588, 25)
        Me.MessageLabel4.TabIndex = 5
        Me.MessageLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MessageLabel5
        '
        Me.MessageLabel5.BackColor = System.Drawing.Color.Transparent
        Me.MessageLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MessageLabel5.Location = New System.Drawing.Point(6, 276)
        Me.MessageLabel5.Name = "MessageLabel5"
        Me.MessageLabel5.Size = New System.Drawing.Size(588, 25)
        Me.MessageLabel5.TabIndex = 6
        Me.MessageLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MessageLabel6
        '
        Me.MessageLabel6.BackColor = System.Drawing.Color.Transparent
        Me.MessageLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MessageLabel6.Location = New System.Drawing.Point(6, 309)
        Me.MessageLabel6.Name = "MessageLabel6"
        Me.MessageLabel6.Size = New System.Drawing.Size(588, 25)
        Me.MessageLabel6.TabIndex = 7
        Me.MessageLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MessageBoxDialogvb
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkGray
        Me.BackgroundImage = My.Resources.Resources.MessageBox
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(600, 400)
        Me.Controls.Add(Me.MessageLabel6)
        Me.Controls.Add(Me.MessageLabel5)
        Me.Controls.Add(Me.MessageLabel4)
        Me.Controls.Add(Me.MessageLabel3)
        Me.Controls.Add(Me.MessageLabel2)
        Me.Controls.Add(Me.MessageLabel1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "MessageBoxDialogvb"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "MessageBoxDialogvb"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents MessageLabel1 As System.Windows.Forms.Label
    Friend WithEvents MessageLabel2 As System.Windows.Forms.Label
    Friend WithEvents MessageLabel3 As System.Windows.Forms.Label
    Friend WithEvents MessageLabel4 As System.Windows.Forms.Label
    Friend WithEvents MessageLabel5 As System.Windows.Forms.Label
    Friend WithEvents MessageLabel6 As System.Windows.Forms.Label

End Class
