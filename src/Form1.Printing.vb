Imports System.Drawing.Printing
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ' The next list row to print; a list that runs over several pages carries on from here.
    Private aPrintListRow As Integer

#Region "Print and Preview Buttons"

    ''' <summary>
    ''' The document each print or preview button prints.
    ''' </summary>
    Private Function PrintDocumentOf(ByVal aButton As Object) As PrintDocument
        ' Each branch compares object identity, so the print button and the preview button of one
        ' sheet map to the same PrintDocument. The two sketch picture boxes map to the map
        ' documents as well. Any sender matched by no branch, including PrintTrainingButton and
        ' TrainingPreviewButton, falls through to TrainingPrintDocument.
        If aButton Is LogCoverPrintButton OrElse aButton Is LogCoverPreviewButton Then Return FrontPagePrintDocument
        If aButton Is LogInNewWindowButton Then Return LogPrintDocument
        If aButton Is PrintBuddyDetailsButton OrElse aButton Is PreviewBuddyDetailsButton Then Return BuddyDetailsPrintDocument
        If aButton Is PrintBuddyListButton OrElse aButton Is PreviewBuddyListButton Then Return BuddyListPrintDocument
        If aButton Is PrintClubDetailsButton OrElse aButton Is ClubPreviewButton Then Return ClubDetailsPrintDocument
        If aButton Is PrintClubListButton OrElse aButton Is ClubListPreviewButton Then Return ClubListPrintDocument
        If aButton Is PrintClubSketchButton OrElse aButton Is ClubScetchPreviewButton OrElse aButton Is ClubSketchPictureBox Then Return ClubMapPrintDocument
        If aButton Is PrintSiteDetailsButton OrElse aButton Is SitePreviewButton Then Return SiteDetailsPrintDocument
        If aButton Is PrintSiteListButton OrElse aButton Is SiteListPreviewButton Then Return SiteListPrintDocument
        If aButton Is PrintSiteSketchButton OrElse aButton Is SiteScetchPreviewButton OrElse aButton Is SiteSketchPictureBox Then Return SiteMapPrintDocument
        If aButton Is PrintKitDetailsButton OrElse aButton Is KitPreviewButton Then Return KitDetailsPrintDocument
        If aButton Is PrintKitListButton OrElse aButton Is KitAllListPreviewButton Then Return KitListPrintDocument
        If aButton Is PrintDefaultKitListButton OrElse aButton Is KitDefaultListPreviewButton Then Return DefaultKitListPrintDocument
        If aButton Is PrintKitCheckListButton OrElse aButton Is PrintKitCheckListPreviewButton Then Return PrintKitCheckLitsDocument
        Return TrainingPrintDocument
    End Function

    Private Sub PrintButtons_Click(ByVal sender As Object, ByVal e As EventArgs) Handles LogCoverPrintButton.Click, PrintBuddyDetailsButton.Click, PrintBuddyListButton.Click, PrintClubDetailsButton.Click, PrintClubListButton.Click, PrintClubSketchButton.Click, PrintDefaultKitListButton.Click, PrintKitCheckListButton.Click, PrintKitDetailsButton.Click, PrintKitListButton.Click, PrintSiteDetailsButton.Click, PrintSiteListButton.Click, PrintSiteSketchButton.Click, PrintTrainingButton.Click
        ' The handler acts only when the clicked control holds focus, so a Click raised while the
        ' button is not focused prints nothing.
        If CType(sender, Control).Focused Then
            ' Unregistered copies get the message instead of output; only printing is gated this
            ' way, and previewing is not.
            If DiveLogVariables.IsRegistered Then
                Dim aDocument As PrintDocument = PrintDocumentOf(sender)
                ' Every document takes its printer and page setup from LogPrintDocument, so one
                ' page setup applies to every sheet and list. DoPrintPageHeader also reads its
                ' margins and paper size from LogPrintDocument.
                aDocument.PrinterSettings = LogPrintDocument.PrinterSettings
                aDocument.DefaultPageSettings = LogPrintDocument.DefaultPageSettings
                ' Print sends the job straight to the configured printer without showing a print
                ' dialog.
                aDocument.Print()
            Else
                Calcs.DoUnregisterdMessage()
            End If
        End If
    End Sub

    ''' <summary>
    ''' The sketch pictures are not focusable, so a click on them always opens the preview.
    ''' </summary>
    Private Sub PreviewButtons_Click(ByVal sender As Object, ByVal e As EventArgs) Handles LogCoverPreviewButton.Click, LogInNewWindowButton.Click, KitAllListPreviewButton.Click, KitDefaultListPreviewButton.Click, KitPreviewButton.Click, PrintKitCheckListPreviewButton.Click, PreviewBuddyDetailsButton.Click, PreviewBuddyListButton.Click, ClubPreviewButton.Click, ClubListPreviewButton.Click, ClubScetchPreviewButton.Click, SitePreviewButton.Click, SiteListPreviewButton.Click, SiteScetchPreviewButton.Click, TrainingPreviewButton.Click, ClubSketchPictureBox.Click, SiteSketchPictureBox.Click
        ' A PictureBox sender bypasses the focus test, because the sketch pictures cannot take
        ' focus.
        If CType(sender, Control).Focused OrElse TypeOf sender Is PictureBox Then
            Dim aDocument As PrintDocument = PrintDocumentOf(sender)
            ' The preview window opens over the main form, reusing the default instance that
            ' My.Forms keeps.
            My.Forms.PrintPreviewForm.Location = Me.Location
            aDocument.PrinterSettings = LogPrintDocument.PrinterSettings
            aDocument.DefaultPageSettings = LogPrintDocument.DefaultPageSettings
            ' The preview control is handed the chosen document, and InvalidatePreview makes it
            ' render the pages again. Rendering raises BeginPrint and PrintPage on that document,
            ' just as printing does.
            My.Forms.PrintPreviewForm.PrintPreviewControl.Document = aDocument
            My.Forms.PrintPreviewForm.PrintPreviewControl.InvalidatePreview()
            If My.Forms.PrintPreviewForm.ShowDialog = DialogResult.OK Then
            End If
        End If
    End Sub

    Private Sub PrintDocuments_BeginPrint(ByVal sender As Object, ByVal e As PrintEventArgs) Handles LogPrintDocument.BeginPrint, FrontPagePrintDocument.BeginPrint, BuddyDetailsPrintDocument.BeginPrint, BuddyListPrintDocument.BeginPrint, ClubDetailsPrintDocument.BeginPrint, ClubListPrintDocument.BeginPrint, ClubMapPrintDocument.BeginPrint, SiteDetailsPrintDocument.BeginPrint, SiteListPrintDocument.BeginPrint, SiteMapPrintDocument.BeginPrint, KitDetailsPrintDocument.BeginPrint, KitListPrintDocument.BeginPrint, DefaultKitListPrintDocument.BeginPrint, PrintKitCheckLitsDocument.BeginPrint, TrainingPrintDocument.BeginPrint, AllOrgTrainingPrintDocument.BeginPrint
        ' Every document, list or not, gets the controller attached when its job starts, for
        ' printing and previewing alike.
        OriginAtMarginsPrintController.Attach(CType(sender, PrintDocument))
    End Sub

    Private Sub LogPrintPreviewControl_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LogPrintPreviewControl.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' A left click enlarges the preview by 0.1 and redraws it at the new zoom.
            LogPrintPreviewControl.Zoom = LogPrintPreviewControl.Zoom + 0.1
            LogPrintPreviewControl.InvalidatePreview()
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            ' A right click shrinks the preview only while the zoom is above 0.1. For example, a
            ' zoom of 0.15 drops to 0.05, and further right clicks then change nothing.
            If LogPrintPreviewControl.Zoom > 0.1 Then
                LogPrintPreviewControl.Zoom = LogPrintPreviewControl.Zoom - 0.1
                LogPrintPreviewControl.InvalidatePreview()
            End If
        End If
    End Sub

#End Region

#Region "Shared Page Parts"

    ''' <summary>
    ''' The block every page starts with: border, upside-down turn, watermark, margin side, punch
    ''' holes and the scaled X_Start / Y_Start, as in SiteDetailsPrintDocument_PrintPage.
    ''' </summary>
    Private Sub DoPrintPageHeader(ByVal e As PrintPageEventArgs)
        e.Graphics.Transform.Reset()
        Calcs.DoResetFonts()
        ' PageScale is 1, so drawing runs in the default page units. X_Start and Y_Start are
        ' scaled by aPageScale at the end of this method instead of through the Graphics.
        e.Graphics.PageScale = 1.0F

        If PrintBorderCheckBox.Checked Then
            ' PaperSize is measured in hundredths of an inch. A5, at 583 by 827, gets the right
            ' edge but not the bottom edge. A4, at 827 by 1169, gets both edges.
            If LogPrintDocument.DefaultPageSettings.PaperSize.Width > 555 Then
                e.Graphics.DrawPath(Black02, aPageRightEdgePath)
            End If
            If LogPrintDocument.DefaultPageSettings.PaperSize.Height > 830 Then
                e.Graphics.DrawPath(Black02, aPageBottomEdgePath)
            End If
        End If

        If PrintUpSideDownCheckBox.Checked = True Then
            ' The page is turned 180 degrees about the point aMaxPrintWidth, aMaxPrintHight.
            ' Everything drawn after this, including the watermark and punch holes, comes out
            ' upside down.
            e.Graphics.TranslateTransform(aMaxPrintWidth, aMaxPrintHight)
            e.Graphics.RotateTransform(180.0F)
        End If

        ' The watermark is placed in margin-relative coordinates: with a 100 left margin and a 100
        ' top margin it lands at 0, 100.
        e.Graphics.DrawImage(My.Resources.WaterMark, 100 - LogPrintDocument.DefaultPageSettings.Margins.Left, 200 - LogPrintDocument.DefaultPageSettings.Margins.Top)

        If PrintMarginRadioButton1.Checked = True Then
            ' The first radio button leaves a wider left edge, with holes on the left. With 100
            ' margins, X_Start is -21 and Y_Start is -84. The other setting gives -84 for both,
            ' with holes on the right.
            X_Start = 79 - LogPrintDocument.DefaultPageSettings.Margins.Left
            Y_Start = 16 - LogPrintDocument.DefaultPageSettings.Margins.Top
            If PrintPunchHolesCheckBox.Checked = True Then
                ' The three holes sit at y 120, 398 and 676. The final translate subtracts the 20
                ' and 676 that were added, leaving the transform as it was, turn included.
                e.Graphics.TranslateTransform(20, 120)
                e.Graphics.DrawPath(DarkBlue01, aPunchHolePath)
                e.Graphics.TranslateTransform(0, 278)
                e.Graphics.DrawPath(DarkBlue01, aPunchHolePath)
                e.Graphics.TranslateTransform(0, 278)
                e.Graphics.DrawPath(DarkBlue01, aPunchHolePath)
                e.Graphics.TranslateTransform(-20, -676)
            End If
        Else
            X_Start = 16 - LogPrintDocument.DefaultPageSettings.Margins.Left
            Y_Start = 16 - LogPrintDocument.DefaultPageSettings.Margins.Top
            If PrintPunchHolesCheckBox.Checked = True Then
                ' Same three holes as above, but at x 500 for the right-hand binding edge.
                e.Graphics.TranslateTransform(500, 120)
                e.Graphics.DrawPath(DarkBlue01, aPunchHolePath)
                e.Graphics.TranslateTransform(0, 278)
                e.Graphics.DrawPath(DarkBlue01, aPunchHolePath)
                e.Graphics.TranslateTransform(0, 278)
                e.Graphics.DrawPath(DarkBlue01, aPunchHolePath)
                e.Graphics.TranslateTransform(-500, -676)
            End If
        End If

        ' The scaled starts are rounded by CInt with banker's rounding. For example, -21 with an
        ' aPageScale of 0.5 gives -10.5, which becomes -10.
        Y_Start = CInt(Y_Start * aPageScale)
        X_Start = CInt(X_Start * aPageScale)
    End Sub

    ''' <summary>
    ''' A labelled gray box with its text, as the details sheets draw each field.
    ''' </summary>
    Private Sub DoPrintBox(ByVal e As PrintPageEventArgs, ByVal aLabel As String, ByVal aText As String, ByVal aX As Integer, ByVal aY As Integer, ByVal aWidth As Integer, ByVal aHeight As Integer)
        ' The label sits 14 units above the box, and the text is wrapped and clipped inside the
        ' box rectangle. All offsets are relative to X_Start and Y_Start, so DoPrintPageHeader
        ' must run first.
        e.Graphics.DrawString(aLabel, aBoxLabelFont8i, Brushes.Black, X_Start + aX, Y_Start + aY - 14)
        e.Graphics.DrawRectangle(Pens.Gray, New Rectangle(X_Start + aX, Y_Start + aY, aWidth, aHeight))
        e.Graphics.DrawString(aText, aFont10, Brushes.DarkBlue, New Rectangle(X_Start + aX, Y_Start + aY, aWidth, aHeight))
    End Sub

    ''' <summary>
    ''' Draws a title and a ruled table, as PrintKitCheckLitsDocument_PrintPage does, from
    ''' aPrintListRow on. aColumns holds the left edge of each column and the right edge of the
    ''' last. When the next row would pass the page bottom the page ends with HasMorePages.
    ''' </summary>
    Private Sub DoPrintList(ByVal e As PrintPageEventArgs, ByVal aTitle As String, ByVal aHeadings() As String, ByVal aColumns() As Integer, ByVal aRows As List(Of String()))
        ' Rows are 18 units apart. aNewCarageReturn is a form field, so this height is set anew
        ' for each list page.
        aNewCarageReturn = 18
        e.Graphics.DrawString(aTitle, aFont18b, Brushes.Black, X_Start + 150, Y_Start + 0)
        ' Headings go 30 units below the title; the title and headings repeat on every page of a
        ' long list.
        Y_Start = Y_Start + 30

        For aColumn = 0 To aHeadings.Length - 1
            ' aColumns must hold one more entry than aHeadings. For the buddy list, {0, 114, 240,
            ' 350, 490} gives text cells at x 4, 118, 244 and 354, with widths 110, 122, 106 and
            ' 136 after the 4-unit inset.
            e.Graphics.DrawString(aHeadings(aColumn), aFont8, Brushes.Black, New Rectangle(X_Start + aColumns(aColumn) + 4, Y_Start + 0, aColumns(aColumn + 1) - aColumns(aColumn) - 4, 18))
        Next
        e.Graphics.DrawLine(Pens.Gray, X_Start + aColumns(0), Y_Start + aNewCarageReturn - 4, X_Start + aColumns(aHeadings.Length), Y_Start + aNewCarageReturn - 4)

        ' An empty aRows prints only the title and headings and leaves HasMorePages false. aRows
        ' must list the same records in the same order on every page, because aPrintListRow
        ' indexes into it.
        Do While aPrintListRow < aRows.Count
            ' A row is printed only if a further 36 units still fit. If aMaxPrintHight were 1000,
            ' the first page would end after 52 rows, the last one at Y_Start 966. The row that
            ' did not fit starts the next page, because aPrintListRow is not advanced before the
            ' return.
            If Y_Start + 2 * aNewCarageReturn > aMaxPrintHight Then
                e.HasMorePages = True
                Return
            End If
            Y_Start = Y_Start + aNewCarageReturn
            For aColumn = 0 To aHeadings.Length - 1
                ' Each cell gets its left rule; the line after the loop closes the right edge of
                ' the last column. The bottom rule is drawn under the whole row.
                e.Graphics.DrawLine(Pens.Gray, X_Start + aColumns(aColumn), Y_Start - 4, X_Start + aColumns(aColumn), Y_Start + aNewCarageReturn - 4)
                e.Graphics.DrawString(aRows(aPrintListRow)(aColumn), aFont8, Brushes.DarkBlue, New Rectangle(X_Start + aColumns(aColumn) + 4, Y_Start + 0, aColumns(aColumn + 1) - aColumns(aColumn) - 4, 18))
            Next
            e.Graphics.DrawLine(Pens.Gray, X_Start + aColumns(aHeadings.Length), Y_Start - 4, X_Start + aColumns(aHeadings.Length), Y_Start + aNewCarageReturn - 4)
            e.Graphics.DrawLine(Pens.Gray, X_Start + aColumns(0), Y_Start + aNewCarageReturn - 4, X_Start + aColumns(aHeadings.Length), Y_Start + aNewCarageReturn - 4)
            aPrintListRow = aPrintListRow + 1
        Loop
    End Sub

    Private Sub ListPrintDocument_BeginPrint(ByVal sender As Object, ByVal e As PrintEventArgs) Handles BuddyListPrintDocument.BeginPrint, ClubListPrintDocument.BeginPrint, SiteListPrintDocument.BeginPrint, KitListPrintDocument.BeginPrint, DefaultKitListPrintDocument.BeginPrint, TrainingPrintDocument.BeginPrint, AllOrgTrainingPrintDocument.BeginPrint
        ' Resetting the row counter at each BeginPrint makes every print run and every preview
        ' render start the list at its first row. Without the reset, a second preview would
        ' continue from where the last one stopped.
        aPrintListRow = 0
    End Sub

    ''' <summary>
    ''' The named columns of each record a grid lists, read from its binding source: Mono's grid
    ''' can keep a blank row left over from Add New.
    ''' </summary>
    Private Function GridRows(ByVal aGrid As DataGridView, ByVal ParamArray aCells() As String) As List(Of String())
        Dim aRows As New List(Of String())
        ' The grid's DataSource must be a BindingSource whose items are DataRowView. Otherwise the
        ' cast or the For Each fails.
        For Each aRecord As DataRowView In CType(aGrid.DataSource, BindingSource)
            ' Each named column of the underlying row becomes a string, in the order the names are
            ' given. A DBNull value becomes an empty string.
            aRows.Add(aCells.Select(Function(aCell) aRecord(aCell).ToString).ToArray)
        Next
        Return aRows
    End Function

    ''' <summary>
    ''' Draws the sketch at aSketchFile scaled to fit the printable area under the title.
    ''' </summary>
    Private Sub DoPrintSketch(ByVal e As PrintPageEventArgs, ByVal aTitle As String, ByVal aSketchFile As String)
        e.Graphics.DrawString(aTitle, aFont18b, Brushes.Blue, X_Start + 20, Y_Start + 0)
        ' With no sketch path, or a path to a missing file, the page shows only the title.
        If Not String.IsNullOrEmpty(aSketchFile) AndAlso File.Exists(aSketchFile) Then
            ' Using disposes the image after drawing, which releases the file that Image.FromFile
            ' holds open.
            Using aSketch As Image = Image.FromFile(aSketchFile)
                ' The smaller of the two ratios fits the sketch into both the width and the
                ' height, 40 units below the title, keeping its shape. For example, an 800 by 600
                ' sketch in a 490 by 700 space scales by 0.6125 and prints as 490 by 367.5. A
                ' small sketch is enlarged the same way.
                Dim aScale As Single = Math.Min((aMaxPrintWidth - X_Start) / aSketch.Width, (aMaxPrintHight - Y_Start - 40) / aSketch.Height)
                e.Graphics.DrawImage(aSketch, X_Start, Y_Start + 40, aSketch.Width * aScale, aSketch.Height * aScale)
            End Using
        End If
    End Sub

#End Region

#Region "Cover"

    Private Sub FrontPagePrintDocument_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs) Handles FrontPagePrintDocument.PrintPage
        DoPrintPageHeader(e)
        ' The suffix text that aDateAppend supplies for the day number is prepared before the date
        ' line below reads it.
        Calcs.DoDayNumberAppend()
        ' All three lines are centred in the same 490-wide band, one above the other.
        e.Graphics.DrawString("Dive Log", aFont50b, Brushes.DarkBlue, New Rectangle(X_Start + 0, Y_Start + 250, 490, 90), FormatTextCenter)
        e.Graphics.DrawString(aUserName, aFont25b, Brushes.DarkBlue, New Rectangle(X_Start + 0, Y_Start + 350, 490, 50), FormatTextCenter)
        ' The date reads as the day number, the text aDateAppend holds for that day, then the
        ' month name and year.
        e.Graphics.DrawString(Now.Day & aDateAppend(Now.Day) & Format(Now, " MMMM yyyy"), aFont14b, Brushes.Black, New Rectangle(X_Start + 0, Y_Start + 410, 490, 30), FormatTextCenter)
    End Sub

#End Region

#Region "Details Sheets"

    Private Sub BuddyDetailsPrintDocument_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs) Handles BuddyDetailsPrintDocument.PrintPage
        ' With no buddies listed, the page is left blank and HasMorePages stays false, so the job
        ' ends after one empty page.
        If BuddyListBox.Items.Count <= 0 Then
            Return
        End If
        DoPrintPageHeader(e)

        ' The sheet shows the grid's current record, so the grid must have a current row when this
        ' runs.
        With BuddyDetailsDataGridView.CurrentRow
            aBuddyFirstName = .Cells("BuddyFirstAndLastName").Value.ToString
            aBuddyHouseNumber = .Cells("BuddyHouseNumber").Value.ToString
            aBuddyStreet = .Cells("BuddyStreet").Value.ToString
            aBuddyTown = .Cells("BuddyTown").Value.ToString
            aBuddyCounty = .Cells("BuddyCounty").Value.ToString
            aBuddyCountry = .Cells("BuddyCountry").Value.ToString
            aBuddyPostCode = .Cells("BuddyPostCode").Value.ToString
            aBuddyPhoneNumber = .Cells("BuddyPhoneNumber").Value.ToString
            aBuddyMobileNumber = .Cells("BuddyMobileNumber").Value.ToString
            aBuddyEMail = .Cells("BuddyEMail").Value.ToString
            aBuddyWebPage = .Cells("BuddyWebPage").Value.ToString
            aBuddyOrganization = .Cells("BuddyTrainingOrganization").Value.ToString
            aBuddyQualification = .Cells("BuddyQualififation").Value.ToString
            aBuddyCertificationNumber = .Cells("BuddyCertificateNumber").Value.ToString
            aBuddyClubName = .Cells("BuddyClubName").Value.ToString
            aBuddyClubAddress = .Cells("BuddyClubAddress").Value.ToString
            aBuddyClubPhoneNumber = .Cells("BuddyClubPhoneNumber").Value.ToString
            aBuddyClubEMail = .Cells("BuddyClubEMail").Value.ToString
            aBuddyClubWebPage = .Cells("BuddyClubWebPage").Value.ToString
            aBuddyNotes = .Cells("BuddyNotes").Value.ToString
        End With
        ' Multi-line text for the 100-high address box: for example "12, High Street", then town,
        ' county, post code and country on separate lines.
        aBuddyAddress = aBuddyHouseNumber & ", " & aBuddyStreet & Environment.NewLine & aBuddyTown & Environment.NewLine & aBuddyCounty & Environment.NewLine & aBuddyPostCode & Environment.NewLine & aBuddyCountry

        e.Graphics.DrawString(aBuddyFirstName, aFont18b, Brushes.Blue, X_Start + 20, Y_Start + 0)
        DoPrintBox(e, "Address:", aBuddyAddress, 0, 48, 165, 100)
        ' The phone boxes sit in a right-hand column beside the address box, at x 210.
        DoPrintBox(e, "Phone Number:", aBuddyPhoneNumber, 210, 68, 110, 16)
        DoPrintBox(e, "Mobile Number:", aBuddyMobileNumber, 210, 103, 110, 16)
        DoPrintBox(e, "Training Organization:", aBuddyOrganization, 0, 168, 200, 16)
        DoPrintBox(e, "Qualification:", aBuddyQualification, 210, 168, 240, 16)
        DoPrintBox(e, "Certificate Number:", aBuddyCertificationNumber, 0, 203, 200, 16)
        DoPrintBox(e, "E-Mail:", aBuddyEMail, 0, 253, 325, 16)
        DoPrintBox(e, "Web Page:", aBuddyWebPage, 0, 286, 405, 16)
        DoPrintBox(e, "Club:", aBuddyClubName, 0, 322, 325, 16)
        DoPrintBox(e, "Club Address:", aBuddyClubAddress, 0, 356, 165, 100)
        DoPrintBox(e, "Club Phone Number:", aBuddyClubPhoneNumber, 210, 356, 110, 16)
        DoPrintBox(e, "Club E-Mail:", aBuddyClubEMail, 210, 391, 240, 16)
        DoPrintBox(e, "Club Web Page:", aBuddyClubWebPage, 0, 477, 405, 16)
        ' The notes box is 230 high, so long notes wrap until the box is full and are clipped
        ' after that.
        DoPrintBox(e, "Notes:", aBuddyNotes, 0, 514, 450, 230)
    End Sub

    Private Sub ClubDetailsPrintDocument_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs) Handles ClubDetailsPrintDocument.PrintPage
        ' As for buddies, an empty club list gives a blank page.
        If ClubListBox.Items.Count <= 0 Then
            Return
        End If
        DoPrintPageHeader(e)

        With ClubDetailsDataGridView.CurrentRow
            aClubName = .Cells("ClubName").Value.ToString
            aClubHouseNumber = .Cells("ClubHouseNumber").Value.ToString
            aClubStreet = .Cells("ClubStreet").Value.ToString
            aClubTown = .Cells("ClubTown").Value.ToString
            aClubCounty = .Cells("ClubCounty").Value.ToString
            aClubCountry = .Cells("ClubCountry").Value.ToString
            aClubPostCode = .Cells("ClubPostCode").Value.ToString
            aClubPhoneNumber = .Cells("ClubPhoneNumber").Value.ToString
            aClubMobileNumber = .Cells("ClubMobileNumber").Value.ToString
            aClubEMail = .Cells("ClubEMail").Value.ToString
            aClubWebPage = .Cells("ClubWebPage").Value.ToString
            aClubNotes = .Cells("ClubNotes").Value.ToString
            ' Built exactly like the buddy address, in house number, street, town, county, post
            ' code, country order.
            aClubAddress = aClubHouseNumber & ", " & aClubStreet & Environment.NewLine & aClubTown & Environment.NewLine & aClubCounty & Environment.NewLine & aClubPostCode & Environment.NewLine & aClubCountry

            e.Graphics.DrawString(aClubName, aFont18b, Brushes.Blue, X_Start + 20, Y_Start + 0)
            DoPrintBox(e, "Address:", aClubAddress, 0, 48, 165, 100)
            DoPrintBox(e, "Phone Number:", aClubPhoneNumber, 210, 68, 110, 16)
            DoPrintBox(e, "Mobile Number:", aClubMobileNumber, 210, 103, 110, 16)
            DoPrintBox(e, "E-Mail:", aClubEMail, 0, 253, 325, 16)
            DoPrintBox(e, "Web Page:", aClubWebPage, 0, 286, 405, 16)
            ' The description is read straight from the ClubDetails cell, without being stored in
            ' a form field.
            DoPrintBox(e, "Discription:", .Cells("ClubDetails").Value.ToString, 0, 322, 450, 230)
            DoPrintBox(e, "Notes:", aClubNotes, 0, 567, 450, 230)
        End With
    End Sub

#End Region

#Region "Lists"

    Private Sub BuddyListPrintDocument_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs) Handles BuddyListPrintDocument.PrintPage
        DoPrintPageHeader(e)
        ' Each list page runs the header first, so that DoPrintList has scaled X_Start and Y_Start
        ' to work from. The rows are rebuilt from the grid on every page, and aPrintListRow picks
        ' up where the last page stopped.
        DoPrintList(e, "Buddy List", {"Name", "Phone Number", "Mobile Number", "E-Mail"}, {0, 114, 240, 350, 490},
                    GridRows(BuddyDetailsDataGridView, "BuddyFirstAndLastName", "BuddyPhoneNumber", "BuddyMobileNumber", "BuddyEMail"))
    End Sub

    Private Sub ClubListPrintDocument_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs) Handles ClubListPrintDocument.PrintPage
        DoPrintPageHeader(e)
        ' The club name gets the widest column, 150 wide after the inset.
        DoPrintList(e, "Club List", {"Club", "Town", "Phone Number", "E-Mail"}, {0, 154, 250, 350, 490},
                    GridRows(ClubDetailsDataGridView, "ClubName", "ClubTown", "ClubPhoneNumber", "ClubEMail"))
    End Sub

    Private Sub SiteListPrintDocument_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs) Handles SiteListPrintDocument.PrintPage
        DoPrintPageHeader(e)
        ' The site list uses the same four-column pattern, with its own column edges.
        DoPrintList(e, "Site List", {"Site", "Town", "Country", "Phone Number"}, {0, 154, 270, 380, 490},
                    GridRows(SiteDetailsDataGridView, "SiteName", "SiteTown", "SiteCountry", "SitePhoneNumber"))
    End Sub

    ''' <summary>
    ''' The kit of every type in the order of the kit type list, read through the kit type rows'
    ''' FK_KitType_KitDetails children. With aDefaultOnly only items marked KitPartOfDefaultKit.
    ''' </summary>
    Private Function KitRows(ByVal aDefaultOnly As Boolean) As List(Of String())
        Dim aRows As New List(Of String())
        ' Kit types come in the binding source's order. Within each type, kit items follow the
        ' order of that type's child view.
        For Each aKitType As DataRowView In KitTypeBindingSource
            For Each aKit As DataRowView In aKitType.CreateChildView("FK_KitType_KitDetails")
                ' OrElse means the default flag is read only when aDefaultOnly is True; the full
                ' list never reads it.
                If Not aDefaultOnly OrElse aKit("KitPartOfDefaultKit") = True Then
                    aRows.Add({aKit("KitTypeAndNumber").ToString, aKit("KitMake").ToString, aKit("KitModel").ToString, aKit("KitSerialNumber").ToString})
                End If
            Next
        Next
        Return aRows
    End Function

    Private Sub KitListPrintDocument_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs) Handles KitListPrintDocument.PrintPage
        DoPrintPageHeader(e)
        ' The full list and the default list share headings and column edges, and differ only in
        ' the argument passed to KitRows.
        DoPrintList(e, "Equipment List", {"Kit Number", "Make", "Model", "Serial"}, {0, 114, 240, 410, 490}, KitRows(False))
    End Sub

    Private Sub DefaultKitListPrintDocument_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs) Handles DefaultKitListPrintDocument.PrintPage
        DoPrintPageHeader(e)
        DoPrintList(e, "Default Equipment List", {"Kit Number", "Make", "Model", "Serial"}, {0, 114, 240, 410, 490}, KitRows(True))
    End Sub

#End Region

#Region "Sketches"

    Private Sub ClubMapPrintDocument_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs) Handles ClubMapPrintDocument.PrintPage
        If ClubListBox.Items.Count <= 0 Then
            Return
        End If
        DoPrintPageHeader(e)
        DoPrintSketch(e, ClubDetailsDataGridView.CurrentRow.Cells("ClubName").Value.ToString, ClubDetailsDataGridView.CurrentRow.Cells("ClubSketch").Value.ToString)
    End Sub

    Private Sub SiteMapPrintDocument_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs) Handles SiteMapPrintDocument.PrintPage
        If SiteListBox.Items.Count <= 0 Then
            Return
        End If
        DoPrintPageHeader(e)
        DoPrintSketch(e, SiteDetailsDataGridView.CurrentRow.Cells("SiteName").Value.ToString, SiteDetailsDataGridView.CurrentRow.Cells("SiteSketch").Value.ToString)
    End Sub

#End Region

#Region "Training"

    ''' <summary>
    ''' The ticked, shown qualifications of a training category: caption, date and certificate
    ''' number from its panel's controls (Rec/Pro/Tec/Cav/ComQualCheckBoxNN, SpecCheckBoxNN).
    ''' </summary>
    Private Function TrainingRows(ByVal aCategory As String) As List(Of String())
        Dim aRows As New List(Of String())
        ' The prefix is built from the category name: "Specialities" gives "Spec", and any other
        ' name gives its first three letters plus "Qual". For example, "Technical" gives
        ' "TecQual", so the controls looked for are TecQualCheckBox01 through TecQualCheckBox26.
        Dim aPrefix As String = If(aCategory = "Specialities", "Spec", Strings.Left(aCategory, 3) & "Qual")
        For aNumber = 1 To 26
            ' Format pads the number to two digits, so 7 becomes "07". The search passes True, so
            ' nested panels are searched, and only the first match is used.
            Dim aCheckBoxes() As Control = Controls.Find(aPrefix & "CheckBox" & Format(aNumber, "00"), True)
            If aCheckBoxes.Length > 0 Then
                Dim aCheckBox As CheckBox = aCheckBoxes(0)
                ' A row is added only for a ticked box whose caption is neither "0" nor empty.
                If aCheckBox.Checked AndAlso aCheckBox.Text <> "0" AndAlso aCheckBox.Text <> "" Then
                    Dim aDates() As Control = Controls.Find(aPrefix & "DateTimePicker" & Format(aNumber, "00"), True)
                    Dim aNotes() As Control = Controls.Find(aPrefix & "TextBox" & Format(aNumber, "00"), True)
                    ' The date prints in the current culture's short date form. A missing date
                    ' picker or text box leaves that cell empty instead of failing.
                    aRows.Add({aCheckBox.Text, If(aDates.Length > 0, CType(aDates(0), DateTimePicker).Value.ToShortDateString, ""), If(aNotes.Length > 0, aNotes(0).Text, "")})
                End If
            End If
        Next
        Return aRows
    End Function

    Private Sub TrainingPrintDocument_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs) Handles TrainingPrintDocument.PrintPage
        DoPrintPageHeader(e)
        ' The list title comes from QualificationLabel, and the rows from the category selected in
        ' the combo box.
        DoPrintList(e, QualificationLabel.Text, {"Qualification", "Date", "Certificate Number"}, {0, 240, 340, 490}, TrainingRows(SetCategoryTrainingComboBox.Text))
    End Sub

    Private Sub AllOrgTrainingPrintDocument_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs) Handles AllOrgTrainingPrintDocument.PrintPage
        DoPrintPageHeader(e)
        Dim aRows As New List(Of String())
        ' Each category in the combo box becomes a heading row with empty date and certificate
        ' cells, followed by its ticked qualifications. A category with nothing ticked still
        ' prints its heading row. The combo box items must be strings for this loop.
        For Each aCategory As String In SetCategoryTrainingComboBox.Items
            aRows.Add({aCategory, "", ""})
            aRows.AddRange(TrainingRows(aCategory))
        Next
        ' All categories share one table, so the list can run over several pages. It continues
        ' through the same aPrintListRow mechanism as the single-category list.
        DoPrintList(e, aOrganizationName & " Training", {"Qualification", "Date", "Certificate Number"}, {0, 240, 340, 490}, aRows)
    End Sub

#End Region

End Class
