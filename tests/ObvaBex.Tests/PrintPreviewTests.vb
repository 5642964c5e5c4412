Imports System.Drawing.Printing
Imports ObvaBex
Imports Xunit

''' <summary>
''' Previews as Mono's preview controls make them (the CUPS stand-in queue of stubs/printer.sh
''' must be running), and the print settings saved after the print dialog.
''' </summary>
Public Class PrintPreviewTests

    ' The control's picture as it paints itself, the preview pages it holds included.
    Private Shared Function Picture(control As Control) As Bitmap
        Dim b As New Bitmap(control.Width, control.Height)
        control.DrawToBitmap(b, New Rectangle(Point.Empty, b.Size))
        Return b
    End Function

    ' The smallest rectangle holding the page's dark pixels: text and black or dark blue drawing.
    Private Shared Function InkBounds(page As Bitmap) As Rectangle
        Dim left = page.Width, top = page.Height, right = -1, bottom = -1
        For y = 0 To page.Height - 1
            For x = 0 To page.Width - 1
                Dim c = page.GetPixel(x, y)
                If c.A > 128 AndAlso CInt(c.R) + c.G + c.B < 300 Then
                    left = Math.Min(left, x) : top = Math.Min(top, y) : right = Math.Max(right, x) : bottom = Math.Max(bottom, y)
                End If
            Next
        Next
        Return Rectangle.FromLTRB(left, top, right + 1, bottom + 1)
    End Function

    <Fact>
    Public Sub PreviewPageIsDrawnWithinThePage()
        Dim f As Form1 = TestHost.StartForm()
        Try
            ' Margin 2 sets the log nearest the paper's left edge.
            f.PrintMarginRadioButton2.Checked = True
            ' As a preview control under Mono renders a document.
            Dim controller As New PreviewPrintController
            f.LogPrintDocument.PrintController = New PrintControllerWithStatusDialog(controller)
            f.LogPrintDocument.Print()
            Dim page = CType(controller.GetPreviewPageInfo().Single().Image, Bitmap)
            Dim ink = InkBounds(page)
            Assert.False(ink.IsEmpty)
            Assert.True(ink.Left > 0 AndAlso ink.Top > 0, "ink from " & ink.Location.ToString)
            Assert.True(ink.Right < page.Width AndAlso ink.Bottom < page.Height)
        Finally
            TestHost.CloseForm(f)
        End Try
    End Sub

    <Fact>
    Public Sub LogInNewWindowShowsThePage()
        Dim f As Form1 = TestHost.StartForm()
        Try
            ' The Print panel's preview has rendered the log page first.
            Picture(f.LogPrintPreviewControl).Dispose()
            Dim whitePixels = -1
            TestHost.OnModal(Function(form)
                                 If TypeOf form IsNot PrintPreviewForm Then Return False
                                 Using shown = Picture(CType(form, PrintPreviewForm).PrintPreviewControl)
                                     whitePixels = 0
                                     For y = 0 To shown.Height - 1 Step 4
                                         For x = 0 To shown.Width - 1 Step 4
                                             If shown.GetPixel(x, y).ToArgb() = Color.White.ToArgb() Then whitePixels += 1
                                         Next
                                     Next
                                 End Using
                                 form.DialogResult = DialogResult.Cancel
                                 Return True
                             End Function)
            ClickFocused(f.LogInNewWindowButton)
            ' A shown page is a white sheet on the control's gray.
            Assert.True(whitePixels > 1000, "white pixels: " & whitePixels)
        Finally
            TestHost.OnModal(Nothing)
            TestHost.CloseForm(f)
        End Try
    End Sub

    <Fact>
    Public Sub PrintSettingsAreSaved()
        Dim f As Form1 = TestHost.StartForm()
        Try
            TestHost.OnModal(Function(form)
                                 If form.Text <> "Print" Then Return False
                                 Dim ok = form.Controls.OfType(Of Control)().SelectMany(Function(c) c.Controls.OfType(Of Control)().Append(c)).OfType(Of Button)().First(Function(b) b.Text = "OK")
                                 ok.PerformClick()
                                 Return True
                             End Function)
            ClickFocused(f.PrintSettingsButton)
            Dim shown = f.TextBox1.Text
            ObvaBex.My.MySettings.Default.Reload()
            Assert.Equal(shown, ObvaBex.My.MySettings.Default.DiveLogPageSettings.ToString())
            Assert.Equal(f.LogPrintDocument.PrinterSettings.PrinterName, ObvaBex.My.MySettings.Default.DiveLogPrinterSettings.PrinterName)
        Finally
            TestHost.OnModal(Nothing)
            TestHost.CloseForm(f)
        End Try
    End Sub

End Class
