Partial Class PrintPreviewForm

    Private Sub PrintPreviewForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Make the window a good size
        Me.Height = 590
        Me.Width = 785
    End Sub

    '----------------------------------------------------------------------------
    ' Procedure : PrintPreviewControl_MouseDown
    ' Purpose   : Zooms in and out on the print preview window
    '----------------------------------------------------------------------------
    Private Sub PrintPreviewControl_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PrintPreviewControl.MouseDown
        ' Level up with left click
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' There is no upper limit; each click adds a tenth of full size, e.g. 1.0 to 1.1.
            PrintPreviewControl.Zoom = PrintPreviewControl.Zoom + 0.1
            PrintPreviewControl.InvalidatePreview()
        End If

        ' Level down with right click
        If e.Button = Windows.Forms.MouseButtons.Right Then
            ' Zoom must stay above zero, so shrinking stops once it is 0.1 or less.
            If PrintPreviewControl.Zoom > 0.1 Then
                PrintPreviewControl.Zoom = PrintPreviewControl.Zoom - 0.1
                PrintPreviewControl.InvalidatePreview()
            End If
        End If
    End Sub

End Class
