' Draws one printed page for the kit record currently selected in KitDetailsDataGridView, laid out
' as labelled grey boxes filled with that row's values. The page setup controls build the frame
' first: optional border paths, an optional 180-degree turn, a watermark, punch holes on the
' chosen margin side, and a start origin in X_Start and Y_Start that every later field is placed
' relative to. The three size labels are read from the current row of KitTypeDataGridView, so both
' grids need a selected row when printing starts. Dates are written day-first or month-first
' according to aChosenFlag. A date whose year formats as 1960 is left blank, along with the
' interval and next-date boxes that depend on it.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.Drawing.Drawing2D
Imports System.Math
Imports System.Globalization.CultureInfo
Imports System.Data.SqlServerCe
Imports System.Data.OleDb


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The order of steps matters because each TranslateTransform and RotateTransform composes with
    ''' the transforms before it. The border paths are drawn before any rotation, so they are never
    ''' turned. The watermark, punch holes and all fields come after it, so they flip with the page.
    ''' HasMorePages is never set, so each print job ends after this single page.
    ''' </summary>
    Private Sub KitDetailsPrintDocument_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles KitDetailsPrintDocument.PrintPage

        'reset the transformation matrix of the print event.
        e.Graphics.Transform.Reset()
        'reset the fonts.
        DoResetFonts()
        'reset the e.graphics to normal scale.
        e.Graphics.PageScale = 1

        'select a page boder to draw.  No border if none selected.
        If PrintBorderCheckBox.Checked = True Then
            'If page wider than A4 draw a right side border (always draw A4 size border onto larger sheets)
            If LogPrintDocument.DefaultPageSettings.PaperSize.Width > 555 Then
                ' Paper size is read from LogPrintDocument's default page settings, not from this
                ' document's own settings. The right edge path is added only when that width is
                ' above 555.
                e.Graphics.DrawPath(Black02, aPageRightEdgePath)
            End If
            'If page higher than A4 draw a bottom border (always draw A4 size border onto larger sheets)
            If LogPrintDocument.DefaultPageSettings.PaperSize.Height > 830 Then
                ' The bottom edge path follows the same rule as the right edge, using a height
                ' threshold of 830. Both are drawn in the untransformed coordinate space.
                e.Graphics.DrawPath(Black02, aPageBottomEdgePath)
            End If
        End If

        'determine if the printing is to be rotated 180 degrees.
        If PrintUpSideDownCheckBox.Checked = True Then
            ' Rotating about the origin alone would swing the content into negative coordinates.
            ' Translating first means a point drawn at (x, y) lands at (aMaxPrintWidth - x,
            ' aMaxPrintHight - y), which keeps the flipped page on the sheet.
            e.Graphics.TranslateTransform(aMaxPrintWidth, aMaxPrintHight)
            e.Graphics.RotateTransform(180) 'if upside down printing is checked, then rotate by 180 degrees.
        End If

        'draw the watermark
        e.Graphics.DrawImage(My.Resources.WaterMark, 100 - LogPrintDocument.DefaultPageSettings.Margins.Left, 200 - LogPrintDocument.DefaultPageSettings.Margins.Top)

        'select the margin side chosen in the Page Setup screen
        If PrintMarginRadioButton1.Checked = True Then
            'position the print origin for the margin position taking into account the origin will be shifted due to non pritable margins.
            X_Start = 79 - LogPrintDocument.DefaultPageSettings.Margins.Left
            ' Subtracting the printer margin cancels the shift the printer applies to the origin,
            ' so fields keep a fixed place on the paper. For example, a left margin of 25 gives
            ' X_Start = 79 - 25 = 54 in this branch, versus 16 - 25 = -9 in the other.
            Y_Start = 16 - LogPrintDocument.DefaultPageSettings.Margins.Top

            'Draw punch holes only if selected in Page Setup screen
            If PrintPunchHolesCheckBox.Checked = True Then
                ' The holes are placed by moving the origin rather than the path. The offsets of
                ' 120 followed by two steps of 278 put them at y 120, 398 and 676. The later shift
                ' of -20, -676 must equal the total of those moves so the origin is back where it
                ' started before the fields are drawn.
                e.Graphics.TranslateTransform(20, 120)
                e.Graphics.DrawPath(DarkBlue01, aPunchHolePath) 'mid left margin
                ' This is the second hole, 278 units below the first.
                e.Graphics.TranslateTransform(0, 278) 'Shift to position for next hole.
                e.Graphics.DrawPath(DarkBlue01, aPunchHolePath) 'mid left margin
                e.Graphics.TranslateTransform(0, 278) 'Shift to position for next hole.
                e.Graphics.DrawPath(DarkBlue01, aPunchHolePath) 'mid left margin
                ' This undoes exactly the 20 across and 120 + 278 + 278 down added above. Any
                ' change to a hole step must be matched here, or every field below will be offset.
                e.Graphics.TranslateTransform(-20, -676) 'Shift back
            End If
        Else
            'position the print origin for the margin position taking into account the origin will be shifted due to non pritable margins.
            X_Start = 16 - LogPrintDocument.DefaultPageSettings.Margins.Left
            ' Both margin choices share the same top offset; only the left start differs between
            ' them.
            Y_Start = 16 - LogPrintDocument.DefaultPageSettings.Margins.Top

            'Draw punch holes only if selected in Page Setup screen
            If PrintPunchHolesCheckBox.Checked = True Then
                ' The right-side holes use the same vertical steps as the left side, but at x 500.
                e.Graphics.TranslateTransform(500, 120)
                e.Graphics.DrawPath(DarkBlue01, aPunchHolePath) 'mid right margin
                e.Graphics.TranslateTransform(0, 278) 'Shift to position for next hole.
                e.Graphics.DrawPath(DarkBlue01, aPunchHolePath) 'mid right margin
                e.Graphics.TranslateTransform(0, 278) 'Shift to position for next hole.
                e.Graphics.DrawPath(DarkBlue01, aPunchHolePath) 'mid right margin
                ' This reverses the 500 across and 676 down total, so the field positions below do
                ' not depend on which side was punched.
                e.Graphics.TranslateTransform(-500, -676) 'Shift back
            End If
        End If

        'scale the X & Y start positions taking the printe scaling into account.  (This scaling factor is to accomodate a range of different screen and printer resolutions)
        Y_Start = CInt(Y_Start * aPageScale)
        ' Only X_Start and Y_Start are scaled by aPageScale; the field offsets added below, the
        ' watermark and the punch holes are not. CInt rounds halves to even, so 59 * 1.5 = 88.5
        ' becomes 88.
        X_Start = CInt(X_Start * aPageScale)

        'print Kit Type highlighted
        e.Graphics.DrawString(KitDetailsDataGridView.CurrentRow.Cells("DiveKitType").Value.ToString, aFont18b, Brushes.DarkBlue, New Rectangle(X_Start + 0, Y_Start + 10, 440, 25), FormatTextLeft)
        'Print the kit ID #
        If KitDetailsDataGridView.CurrentRow.Cells("KitIDNumber").Value <> 0 Then
            ' The ID is skipped when zero. Otherwise the "000" format pads it to at least three
            ' digits, so 7 prints as 007 and 1234 prints in full.
            e.Graphics.DrawString(Format(KitDetailsDataGridView.CurrentRow.Cells("KitIDNumber").Value, "000"), aFont18b, Brushes.DarkBlue, New Rectangle(X_Start + 440, Y_Start + 10, 60, 25))
        End If

        'print KIT MAKE
        e.Graphics.DrawString("Make:", aBoxLabelFont8i, Brushes.Black, X_Start + 0, Y_Start + 80)
        ' Every field follows one pattern: an italic label 12 units above a 16-high grey box, and
        ' the value drawn into a rectangle starting 4 units inside the box's left edge. Because
        ' that rectangle keeps the box's full width, it reaches 4 units past the box's right side.
        e.Graphics.DrawRectangle(Pens.Gray, New Rectangle(X_Start + 0, Y_Start + 92, 168, 16))
        ' For a database null in this cell, ToString yields an empty string, so the box stays
        ' empty rather than failing.
        e.Graphics.DrawString(KitDetailsDataGridView.CurrentRow.Cells("KitMake").Value.ToString, aFont10, Brushes.DarkBlue, New Rectangle(X_Start + 4, Y_Start + 92, 168, 16))

        'print KIT Model
        e.Graphics.DrawString("Model:", aBoxLabelFont8i, Brushes.Black, X_Start + 178, Y_Start + 80)
        e.Graphics.DrawRectangle(Pens.Gray, New Rectangle(X_Start + 178, Y_Start + 92, 224, 16))
        e.Graphics.DrawString(KitDetailsDataGridView.CurrentRow.Cells("KitModel").Value.ToString, aFont10, Brushes.DarkBlue, New Rectangle(X_Start + 182, Y_Start + 92, 224, 16))

        'print KIT Serial Number
        e.Graphics.DrawString("Serial Number:", aBoxLabelFont8i, Brushes.Black, X_Start + 0, Y_Start + 110)
        e.Graphics.DrawRectangle(Pens.Gray, New Rectangle(X_Start + 0, Y_Start + 122, 104, 16))
        e.Graphics.DrawString(KitDetailsDataGridView.CurrentRow.Cells("KitSerialNumber").Value.ToString, aFont10, Brushes.DarkBlue, New Rectangle(X_Start + 4, Y_Start + 122, 104, 16))

        'print KIT Type
        e.Graphics.DrawString("Type:", aBoxLabelFont8i, Brushes.Black, X_Start + 114, Y_Start + 110)
        e.Graphics.DrawRectangle(Pens.Gray, New Rectangle(X_Start + 114, Y_Start + 122, 176, 16))
        e.Graphics.DrawString(KitDetailsDataGridView.CurrentRow.Cells("KitType").Value.ToString, aFont10, Brushes.DarkBlue, New Rectangle(X_Start + 118, Y_Start + 122, 176, 16))

        'print Kit Size label 01 and Size 1 textbox
        e.Graphics.DrawString(KitTypeDataGridView.CurrentRow.Cells("KitSizeLabel01").Value.ToString, aBoxLabelFont8i, Brushes.Black, X_Start + 4, Y_Start + 140)
        ' These label texts come from KitTypeDataGridView's current row, not the kit details grid,
        ' so they change with whichever kit type row is selected there.
        e.Graphics.DrawRectangle(Pens.Gray, New Rectangle(X_Start + 0, Y_Start + 152, 88, 16))
        e.Graphics.DrawString(KitDetailsDataGridView.CurrentRow.Cells("KitSize1").Value.ToString, aFont10, Brushes.DarkBlue, New Rectangle(X_Start + 4, Y_Start + 152, 88, 16))
        'print Kit Size label 02 and Size 2 textbox
        e.Graphics.DrawString(KitTypeDataGridView.CurrentRow.Cells("KitSizeLabel02").Value.ToString, aBoxLabelFont8i, Brushes.Black, X_Start + 102, Y_Start + 140)
        e.Graphics.DrawRectangle(Pens.Gray, New Rectangle(X_Start + 98, Y_Start + 152, 88, 16))
        e.Graphics.DrawString(KitDetailsDataGridView.CurrentRow.Cells("KitSize2").Value.ToString, aFont10, Brushes.DarkBlue, New Rectangle(X_Start + 102, Y_Start + 152, 88, 16))
        'print Kit Size label 03 and Size 3 textbox
        e.Graphics.DrawString(KitTypeDataGridView.CurrentRow.Cells("KitSizeLabel03").Value.ToString, aBoxLabelFont8i, Brushes.Black, X_Start + 200, Y_Start + 140)
        e.Graphics.DrawRectangle(Pens.Gray, New Rectangle(X_Start + 196, Y_Start + 152, 50, 16))
        ' Size 3 is compared as a number through late binding and left blank when zero. Its text
        ' starts 12 units into the 50-wide box, not the usual 4.
        If KitDetailsDataGridView.CurrentRow.Cells("KitSize3").Value <> 0 Then
            e.Graphics.DrawString(KitDetailsDataGridView.CurrentRow.Cells("KitSize3").Value.ToString, aFont10, Brushes.DarkBlue, New Rectangle(X_Start + 208, Y_Start + 152, 50, 16))
        End If

        'print KIT Date Purchased
        e.Graphics.DrawString("Date Purchased:", aBoxLabelFont8i, Brushes.Black, X_Start + 0, Y_Start + 170)
        e.Graphics.DrawRectangle(Pens.Gray, New Rectangle(X_Start + 0, Y_Start + 182, 100, 16))
        ' A purchase year of 1960 leaves the box empty. Otherwise the date is written
        ' day-month-year for UKFlag and month-day-year for USFlag, each part zero-padded and
        ' joined by spaced hyphens. Any other flag value prints nothing.
        If Format(KitDetailsDataGridView.CurrentRow.Cells("KitDatePurchased").Value, "yyyy") <> "1960" Then
            If aChosenFlag = "UKFlag" Then
                e.Graphics.DrawString(Format(KitDetailsDataGridView.CurrentRow.Cells("KitDatePurchased").Value, "dd - MM - yyyy"), aFont10, Brushes.DarkBlue, New Rectangle(X_Start + 4, Y_Start + 182, 100, 16))
            End If
            If aChosenFlag = "USFlag" Then
                e.Graphics.DrawString(Format(KitDetailsDataGridView.CurrentRow.Cells("KitDatePurchased").Value, "MM - dd - yyyy"), aFont10, Brushes.DarkBlue, New Rectangle(X_Start + 4, Y_Start + 182, 100, 16))
            End If
        End If

        'print Kit From
        e.Graphics.DrawString("From:", aBoxLabelFont8i, Brushes.Black, X_Start + 110, Y_Start + 170)
        e.Graphics.DrawRectangle(Pens.Gray, New Rectangle(X_Start + 110, Y_Start + 182, 168, 16))
        e.Graphics.DrawString(KitDetailsDataGridView.CurrentRow.Cells("KitFrom").Value.ToString, aFont10, Brushes.DarkBlue, New Rectangle(X_Start + 114, Y_Start + 182, 168, 16))

        'print KIT Dispossesed
        e.Graphics.DrawString("Dispossesed:", aBoxLabelFont8i, Brushes.Black, X_Start + 0, Y_Start + 200)
        e.Graphics.DrawRectangle(Pens.Gray, New Rectangle(X_Start + 0, Y_Start + 212, 75, 16))
        ' Only a true value is printed, and it appears as the Boolean's own text.
        If KitDetailsDataGridView.CurrentRow.Cells("KitDespossesed").Value <> False Then
            e.Graphics.DrawString(KitDetailsDataGridView.CurrentRow.Cells("KitDespossesed").Value.ToString, aFont10, Brushes.DarkBlue, New Rectangle(X_Start + 4, Y_Start + 212, 75, 16))
        End If

        'print KIT Dispossesed Date
        e.Graphics.DrawString("Dispossesed Date:", aBoxLabelFont8i, Brushes.Black, X_Start + 85, Y_Start + 200)
        e.Graphics.DrawRectangle(Pens.Gray, New Rectangle(X_Start + 85, Y_Start + 212, 100, 16))
        ' The disposal date follows the same 1960 rule and flag-based order as the purchase date,
        ' shifted to the box starting at 85.
        If Format(KitDetailsDataGridView.CurrentRow.Cells("KitDisposesedDate").Value, "yyyy") <> "1960" Then

            If aChosenFlag = "UKFlag" Then
                e.Graphics.DrawString(Format(KitDetailsDataGridView.CurrentRow.Cells("KitDisposesedDate").Value, "dd - MM - yyyy"), aFont10, Brushes.DarkBlue, New Rectangle(X_Start + 89, Y_Start + 212, 100, 16))
            End If
            If aChosenFlag = "USFlag" Then
                e.Graphics.DrawString(Format(KitDetailsDataGridView.CurrentRow.Cells("KitDisposesedDate").Value, "MM - dd - yyyy"), aFont10, Brushes.DarkBlue, New Rectangle(X_Start + 89, Y_Start + 212, 100, 16))
            End If
        End If

        'print KIT Notes
        e.Graphics.DrawString("Notes:", aBoxLabelFont8i, Brushes.Black, X_Start + 0, Y_Start + 230)
        e.Graphics.DrawRectangle(Pens.Gray, New Rectangle(X_Start + 0, Y_Start + 242, 490, 116))
        ' Notes wrap inside the 490 by 116 box. Text that does not fit is cut off at the bottom
        ' rather than carried onto another page.
        e.Graphics.DrawString(KitDetailsDataGridView.CurrentRow.Cells("KitNotes").Value.ToString, aFont10, Brushes.DarkBlue, New Rectangle(X_Start + 4, Y_Start + 242, 490, 116))

        'print Inspection And service
        e.Graphics.DrawString("Inspection And Service", aFont10, Brushes.Blue, New Rectangle(X_Start + 0, Y_Start + 440, 440, 25))
        'print KIT last visual.
        e.Graphics.DrawString("Last Visual:", aBoxLabelFont8i, Brushes.Black, X_Start + 0, Y_Start + 460)
        e.Graphics.DrawRectangle(Pens.Gray, New Rectangle(X_Start + 0, Y_Start + 472, 100, 16))
        ' From this row on, the last date gates its whole row of three boxes. If the last visual
        ' check has a 1960 year, the interval and next-date boxes are also left empty, even when
        ' those columns hold values.
        If Format(KitDetailsDataGridView.CurrentRow.Cells("KitVisualLast").Value, "yyyy") <> "1960" Then
            If aChosenFlag = "UKFlag" Then
                e.Graphics.DrawString(Format(KitDetailsDataGridView.CurrentRow.Cells("KitVisualLast").Value, "dd - MM - yyyy"), aFont10, Brushes.DarkBlue, New Rectangle(X_Start + 4, Y_Start + 472, 100, 16))
            End If
            If aChosenFlag = "USFlag" Then
                e.Graphics.DrawString(Format(KitDetailsDataGridView.CurrentRow.Cells("KitVisualLast").Value, "MM - dd - yyyy"), aFont10, Brushes.DarkBlue, New Rectangle(X_Start + 4, Y_Start + 472, 100, 16))
            End If
        End If
        'print KIT Visual interval.
        e.Graphics.DrawString("Visual Interval:", aBoxLabelFont8i, Brushes.Black, X_Start + 110, Y_Start + 460)
        e.Graphics.DrawRectangle(Pens.Gray, New Rectangle(X_Start + 110, Y_Start + 472, 100, 16))
        If Format(KitDetailsDataGridView.CurrentRow.Cells("KitVisualLast").Value, "yyyy") <> "1960" Then
            ' The interval cell value is passed straight to DrawString, which relies on late-bound
            ' conversion of that value to String.
            e.Graphics.DrawString(KitDetailsDataGridView.CurrentRow.Cells("KitVisualInterval").Value, aFont10, Brushes.DarkBlue, New Rectangle(X_Start + 114, Y_Start + 472, 100, 16))
        End If
        'print KIT next scheduled visual.
        e.Graphics.DrawString("Next Visual:", aBoxLabelFont8i, Brushes.Black, X_Start + 220, Y_Start + 460)
        e.Graphics.DrawRectangle(Pens.Gray, New Rectangle(X_Start + 220, Y_Start + 472, 100, 16))
        ' The next visual date is printed from its own column, but only when the last visual date
        ' is printed.
        If Format(KitDetailsDataGridView.CurrentRow.Cells("KitVisualLast").Value, "yyyy") <> "1960" Then
            If aChosenFlag = "UKFlag" Then
                e.Graphics.DrawString(Format(KitDetailsDataGridView.CurrentRow.Cells("KitVisualNext").Value, "dd - MM - yyyy"), aFont10, Brushes.DarkBlue, New Rectangle(X_Start + 224, Y_Start + 472, 100, 16))
            End If
            If aChosenFlag = "USFlag" Then
                e.Graphics.DrawString(Format(KitDetailsDataGridView.CurrentRow.Cells("KitVisualNext").Value, "MM - dd - yyyy"), aFont10, Brushes.DarkBlue, New Rectangle(X_Start + 224, Y_Start + 472, 100, 16))
            End If
        End If

        'print KIT Last mechanical servicing.
        e.Graphics.DrawString("Last Mechanical:", aBoxLabelFont8i, Brushes.Black, X_Start + 0, Y_Start + 490)
        e.Graphics.DrawRectangle(Pens.Gray, New Rectangle(X_Start + 0, Y_Start + 502, 100, 16))
        ' Mechanical servicing repeats the visual row 30 units lower, with the same three box
        ' positions at 0, 110 and 220.
        If Format(KitDetailsDataGridView.CurrentRow.Cells("KitMechanicalLast").Value, "yyyy") <> "1960" Then
            If aChosenFlag = "UKFlag" Then
                e.Graphics.DrawString(Format(KitDetailsDataGridView.CurrentRow.Cells("KitMechanicalLast").Value, "dd - MM - yyyy"), aFont10, Brushes.DarkBlue, New Rectangle(X_Start + 4, Y_Start + 502, 100, 16))
            End If
            If aChosenFlag = "USFlag" Then
                e.Graphics.DrawString(Format(KitDetailsDataGridView.CurrentRow.Cells("KitMechanicalLast").Value, "MM - dd - yyyy"), aFont10, Brushes.DarkBlue, New Rectangle(X_Start + 4, Y_Start + 502, 100, 16))
            End If
        End If
        'print KIT Mechanical servicing Interval.
        e.Graphics.DrawString("Mechanical Interval:", aBoxLabelFont8i, Brushes.Black, X_Start + 110, Y_Start + 490)
        e.Graphics.DrawRectangle(Pens.Gray, New Rectangle(X_Start + 110, Y_Start + 502, 100, 16))
        ' As in the visual row, this interval depends on KitMechanicalLast's year, not on its own
        ' value.
        If Format(KitDetailsDataGridView.CurrentRow.Cells("KitMechanicalLast").Value, "yyyy") <> "1960" Then
            e.Graphics.DrawString(KitDetailsDataGridView.CurrentRow.Cells("KitMechanicalInterval").Value, aFont10, Brushes.DarkBlue, New Rectangle(X_Start + 114, Y_Start + 502, 100, 16))
        End If
        'print KIT Next scheduled mechanical servicing.
        e.Graphics.DrawString("Next Mechanical:", aBoxLabelFont8i, Brushes.Black, X_Start + 220, Y_Start + 490)
        e.Graphics.DrawRectangle(Pens.Gray, New Rectangle(X_Start + 220, Y_Start + 502, 100, 16))
        ' The next mechanical date is shown only when the last mechanical date is shown, in the
        ' same flag-based order.
        If Format(KitDetailsDataGridView.CurrentRow.Cells("KitMechanicalLast").Value, "yyyy") <> "1960" Then
            If aChosenFlag = "UKFlag" Then
                e.Graphics.DrawString(Format(KitDetailsDataGridView.CurrentRow.Cells("KitMechanicalNext").Value, "dd - MM - yyyy"), aFont10, Brushes.DarkBlue, New Rectangle(X_Start + 224, Y_Start + 502, 100, 16))
            End If
            If aChosenFlag = "USFlag" Then
                e.Graphics.DrawString(Format(KitDetailsDataGridView.CurrentRow.Cells("KitMechanicalNext").Value, "MM - dd - yyyy"), aFont10, Brushes.DarkBlue, New Rectangle(X_Start + 224, Y_Start + 502, 100, 16))
            End If
        End If

        'print KIT Date Of last service.
        e.Graphics.DrawString("Last Service:", aBoxLabelFont8i, Brushes.Black, X_Start + 0, Y_Start + 520)
        e.Graphics.DrawRectangle(Pens.Gray, New Rectangle(X_Start + 0, Y_Start + 532, 100, 16))
        ' The service row sits another 30 units down and is gated on KitServiceLast.
        If Format(KitDetailsDataGridView.CurrentRow.Cells("KitServiceLast").Value, "yyyy") <> "1960" Then
            If aChosenFlag = "UKFlag" Then
                e.Graphics.DrawString(Format(KitDetailsDataGridView.CurrentRow.Cells("KitServiceLast").Value, "dd - MM - yyyy"), aFont10, Brushes.DarkBlue, New Rectangle(X_Start + 4, Y_Start + 532, 100, 16))
            End If
            If aChosenFlag = "USFlag" Then
                e.Graphics.DrawString(Format(KitDetailsDataGridView.CurrentRow.Cells("KitServiceLast").Value, "MM - dd - yyyy"), aFont10, Brushes.DarkBlue, New Rectangle(X_Start + 4, Y_Start + 532, 100, 16))
            End If
        End If
        'print KIT Service interval.
        e.Graphics.DrawString("Service Interval:", aBoxLabelFont8i, Brushes.Black, X_Start + 110, Y_Start + 520)
        e.Graphics.DrawRectangle(Pens.Gray, New Rectangle(X_Start + 110, Y_Start + 532, 100, 16))
        If Format(KitDetailsDataGridView.CurrentRow.Cells("KitServiceLast").Value, "yyyy") <> "1960" Then
            ' The interval is drawn unformatted, exactly as the cell value converts to text.
            e.Graphics.DrawString(KitDetailsDataGridView.CurrentRow.Cells("KitServiceInterval").Value, aFont10, Brushes.DarkBlue, New Rectangle(X_Start + 114, Y_Start + 532, 100, 16))
        End If
        'print KIT Next scheduled service
        e.Graphics.DrawString("Next Service:", aBoxLabelFont8i, Brushes.Black, X_Start + 220, Y_Start + 520)
        e.Graphics.DrawRectangle(Pens.Gray, New Rectangle(X_Start + 220, Y_Start + 532, 100, 16))
        ' The next service date is printed only when the last service date is printed, so a 1960
        ' last service blanks the whole row.
        If Format(KitDetailsDataGridView.CurrentRow.Cells("KitServiceLast").Value, "yyyy") <> "1960" Then
            If aChosenFlag = "UKFlag" Then
                e.Graphics.DrawString(Format(KitDetailsDataGridView.CurrentRow.Cells("KitServiceNext").Value, "dd - MM - yyyy"), aFont10, Brushes.DarkBlue, New Rectangle(X_Start + 224, Y_Start + 532, 100, 16))
            End If
            If aChosenFlag = "USFlag" Then
                e.Graphics.DrawString(Format(KitDetailsDataGridView.CurrentRow.Cells("KitServiceNext").Value, "MM - dd - yyyy"), aFont10, Brushes.DarkBlue, New Rectangle(X_Start + 224, Y_Start + 532, 100, 16))
            End If
        End If

        'print service instructions.
        e.Graphics.DrawString("Service Instructions:", aBoxLabelFont8i, Brushes.Black, X_Start + 0, Y_Start + 550)
        ' Service instructions use the same wrapping 490 by 116 box as the notes. That box reaches
        ' Y_Start + 678, the lowest point drawn on the page.
        e.Graphics.DrawRectangle(Pens.Gray, New Rectangle(X_Start + 0, Y_Start + 562, 490, 116))
        e.Graphics.DrawString(KitDetailsDataGridView.CurrentRow.Cells("KitServiceInstructions").Value.ToString, aFont10, Brushes.DarkBlue, New Rectangle(X_Start + 4, Y_Start + 562, 490, 116))


    End Sub

End Class
