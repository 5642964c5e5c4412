' Prints the selected site's record as a single form-style page, and marks site data as changed
' when the user edits the site text boxes. The PrintPage handler copies each column of
' SiteDetailsDataGridView's current row into shared variables. It then rebuilds the address text
' and draws labelled grey boxes at fixed offsets from a start point. That start point depends on
' the margin option, the page margins and aPageScale. Each TextChanged handler sets both
' aDatabaseHasChanged and aSiteFileChanged, but only while its own box has focus. Drawing uses
' shared pens, paths, fonts and size values, and Calcs.DoResetFonts runs before any text is drawn.
Imports System.Data.SqlServerCe
Imports ObvaBex.DiveLogVariables
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing

Partial Public Class Form1
    Inherits Form

#Region "Site Details Page"

    ''' <summary>
    ''' Builds one page: guard, border, optional 180-degree flip, watermark, start point and punch
    ''' holes, copy the row fields, then draw every box. HasMorePages is never set, so the document
    ''' always ends after this page.
    ''' </summary>
    Private Sub SiteDetailsPrintDocument_PrintPage(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs) Handles SiteDetailsPrintDocument.PrintPage

        ' The guard checks SiteListBox, but the printed data comes from the grid's current row; an
        ' empty list prints a blank page.
        If SiteListBox.Items.Count <= 0 Then
            Return
        End If

        e.Graphics.Transform.Reset()
        Calcs.DoResetFonts()

        ' A page scale of 1 leaves drawing units unscaled; layout scaling is done further down by
        ' multiplying only the start point by aPageScale.
        e.Graphics.PageScale = 1.0F

        ' Paper width and height come from LogPrintDocument's settings in hundredths of an inch. A
        ' right edge is drawn only above 555, and a bottom edge only above 830. These are drawn
        ' before the flip, so they are never rotated.
        If PrintBorderCheckBox.Checked Then
            If LogPrintDocument.DefaultPageSettings.PaperSize.Width > 555 Then       ' right side
                e.Graphics.DrawPath(Black02, aPageRightEdgePath)
            End If

            If LogPrintDocument.DefaultPageSettings.PaperSize.Height > 830 Then      ' bottom side
                e.Graphics.DrawPath(Black02, aPageBottomEdgePath)
            End If
        End If

        ' Transforms prepend, so each point is first rotated, then shifted: (x, y) lands at
        ' (aMaxPrintWidth - x, aMaxPrintHight - y). Everything drawn after this, the watermark
        ' included, comes out upside down inside that area.
        If PrintUpSideDownCheckBox.Checked = True Then
            e.Graphics.TranslateTransform(aMaxPrintWidth, aMaxPrintHight)
            e.Graphics.RotateTransform(180.0F)
        End If

        ' The margins are subtracted from fixed positions, so with a left margin of 25 the
        ' watermark's x is 75. X_Start and Y_Start below follow the same pattern.
        e.Graphics.DrawImage(My.Resources.Resources.WaterMark, 100 - LogPrintDocument.DefaultPageSettings.Margins.Left, 200 - LogPrintDocument.DefaultPageSettings.Margins.Top)        ' Watermark

        ' With the first margin option the form starts at x 79 and the holes go on the left at x
        ' 20. Otherwise it starts at x 16 and the holes move to x 500. For example, a left margin
        ' of 100 gives X_Start = 79 - 100 = -21.
        If PrintMarginRadioButton1.Checked = True Then
            'print the report
            X_Start = 79 - LogPrintDocument.DefaultPageSettings.Margins.Left
            Y_Start = 16 - LogPrintDocument.DefaultPageSettings.Margins.Top

            ' Three holes sit 278 apart at y 120, 398 and 676. The closing translate of (-20,
            ' -676) cancels the summed shifts (20 and 120 + 278 + 278). Without it, every later
            ' box would be drawn offset.
            If PrintPunchHolesCheckBox.Checked = True Then
                e.Graphics.TranslateTransform(20, 120)
                e.Graphics.DrawPath(DarkBlue01, aPunchHolePath)
                e.Graphics.TranslateTransform(0, 278)
                e.Graphics.DrawPath(DarkBlue01, aPunchHolePath)
                e.Graphics.TranslateTransform(0, 278)
                e.Graphics.DrawPath(DarkBlue01, aPunchHolePath)
                e.Graphics.TranslateTransform(-20, -676)
            End If
        Else

            'print the report
            X_Start = 16 - LogPrintDocument.DefaultPageSettings.Margins.Left
            Y_Start = 16 - LogPrintDocument.DefaultPageSettings.Margins.Top

            ' Same three holes as above, but shifted to x 500; the closing translate of -500
            ' restores the origin.
            If PrintPunchHolesCheckBox.Checked = True Then
                e.Graphics.TranslateTransform(500, 120)
                e.Graphics.DrawPath(DarkBlue01, aPunchHolePath)
                e.Graphics.TranslateTransform(0, 278)
                e.Graphics.DrawPath(DarkBlue01, aPunchHolePath)
                e.Graphics.TranslateTransform(0, 278)
                e.Graphics.DrawPath(DarkBlue01, aPunchHolePath)
                e.Graphics.TranslateTransform(-500, -676)
            End If
        End If

        ' Only the start point is scaled; box offsets and sizes are not. CInt rounds to the
        ' nearest integer, with halves going to the even number, so -84 at scale 0.9 gives -75.6,
        ' which becomes -76.
        Y_Start = CInt(Y_Start * aPageScale)
        X_Start = CInt(X_Start * aPageScale)

        ' Every field is read from CurrentRow at print time, so the page shows whichever grid row
        ' is current. DBNull cells become empty text through ToString.
        aSiteName = SiteDetailsDataGridView.CurrentRow.Cells("SiteName").Value.ToString
        aSiteHouseNumber = SiteDetailsDataGridView.CurrentRow.Cells("SiteHouseNumber").Value.ToString
        aSiteStreet = SiteDetailsDataGridView.CurrentRow.Cells("SiteStreet").Value.ToString
        aSiteTown = SiteDetailsDataGridView.CurrentRow.Cells("SiteTown").Value.ToString
        aSiteCounty = SiteDetailsDataGridView.CurrentRow.Cells("SiteCounty").Value.ToString
        aSiteCountry = SiteDetailsDataGridView.CurrentRow.Cells("SiteCountry").Value.ToString
        aSitePostCode = SiteDetailsDataGridView.CurrentRow.Cells("SitePostCode").Value.ToString
        ' This value is overwritten below by an address rebuilt from the separate parts.
        aSiteAddress = SiteDetailsDataGridView.CurrentRow.Cells("SiteAddress").Value.ToString

        aSitePhoneNumber = SiteDetailsDataGridView.CurrentRow.Cells("SitePhoneNumber").Value.ToString
        aSiteMobileNumber = SiteDetailsDataGridView.CurrentRow.Cells("SiteMobileNumber").Value.ToString
        aSiteEMail = SiteDetailsDataGridView.CurrentRow.Cells("SiteEmail").Value.ToString
        aSiteWebPage = SiteDetailsDataGridView.CurrentRow.Cells("SiteWebPage").Value.ToString
        aSiteNotes = SiteDetailsDataGridView.CurrentRow.Cells("SiteNotes").Value.ToString
        aSiteDetails = SiteDetailsDataGridView.CurrentRow.Cells("SiteDetails").Value.ToString

        aEmergencyText001 = SiteDetailsDataGridView.CurrentRow.Cells("SiteEmergencyText001").Value.ToString
        aEmergencyNumbers001 = SiteDetailsDataGridView.CurrentRow.Cells("SiteEmergencyNumber001").Value.ToString
        aEmergencyText002 = SiteDetailsDataGridView.CurrentRow.Cells("SiteEmergencyText002").Value.ToString
        aEmergencyNumbers002 = SiteDetailsDataGridView.CurrentRow.Cells("SiteEmergencyNumber002").Value.ToString
        aEmergencyText003 = SiteDetailsDataGridView.CurrentRow.Cells("SiteEmergencyText003").Value.ToString
        aEmergencyNumbers003 = SiteDetailsDataGridView.CurrentRow.Cells("SiteEmergencyNumber003").Value.ToString
        aEmergencyText004 = SiteDetailsDataGridView.CurrentRow.Cells("SiteEmergencyText004").Value.ToString
        aEmergencyNumbers004 = SiteDetailsDataGridView.CurrentRow.Cells("SiteEmergencyNumber004").Value.ToString

        ' The coordinates are kept as raw cell values rather than strings, so that Format can
        ' apply a numeric pattern to them when drawn.
        aSiteNorth = SiteDetailsDataGridView.CurrentRow.Cells("SiteNorthan").Value
        aSiteEast = SiteDetailsDataGridView.CurrentRow.Cells("SiteEastern").Value
        aSitAult = SiteDetailsDataGridView.CurrentRow.Cells("SiteAltatude").Value

        ' The house number and street share the first line, separated by ", ". Town, county, post
        ' code and country each take a line of their own, and an empty part still leaves its blank
        ' line.
        aSiteAddress = aSiteHouseNumber & ", " & aSiteStreet & Environment.NewLine & aSiteTown & Environment.NewLine & aSiteCounty & Environment.NewLine & aSitePostCode & Environment.NewLine & aSiteCountry

        ' Site Name
        e.Graphics.DrawString(aSiteName, aFont18b, Brushes.Blue, X_Start + 20, Y_Start + 0)

        e.Graphics.DrawString("Address:", aBoxLabelFont8i, Brushes.Black, X_Start + 0, Y_Start + 34)
        e.Graphics.DrawRectangle(Pens.Gray, New Rectangle(X_Start + 0, Y_Start + 48, 165, 100))
        ' The text is drawn into the same rectangle as its grey border, so DrawString wraps and
        ' clips it there. The six address lines must fit within a height of 100.
        e.Graphics.DrawString(aSiteAddress, aFont10, Brushes.DarkBlue, New Rectangle(X_Start + 0, Y_Start + 48, 165, 100))

        ' The right-hand column starts at X_Start + 210. Each label sits 14 above its 16-high box.
        e.Graphics.DrawString("Phone Number:", aBoxLabelFont8i, Brushes.Black, X_Start + 210, Y_Start + 54)
        e.Graphics.DrawRectangle(Pens.Gray, New Rectangle(X_Start + 210, Y_Start + 68, 110, 16))
        e.Graphics.DrawString(aSitePhoneNumber, aFont10, Brushes.DarkBlue, New Rectangle(X_Start + 210, Y_Start + 68, 110, 16))

        e.Graphics.DrawString("Mobile Number:", aBoxLabelFont8i, Brushes.Black, X_Start + 210, Y_Start + 89)
        e.Graphics.DrawRectangle(Pens.Gray, New Rectangle(X_Start + 210, Y_Start + 103, 110, 16))
        e.Graphics.DrawString(aSiteMobileNumber, aFont10, Brushes.DarkBlue, New Rectangle(X_Start + 210, Y_Start + 103, 110, 16))

        ' There are four emergency rows 21 apart, at 147, 168, 189 and 210. The text box is at
        ' +210 and the number at +325, each 110 wide, so a row spans 210 to 435.
        e.Graphics.DrawString("Emergency Numbers:", aBoxLabelFont8i, Brushes.Black, X_Start + 210, Y_Start + 133)

        e.Graphics.DrawRectangle(Pens.Gray, New Rectangle(X_Start + 210, Y_Start + 147, 110, 16))
        e.Graphics.DrawString(aEmergencyText001, aFont10, Brushes.DarkBlue, New Rectangle(X_Start + 210, Y_Start + 147, 110, 16))
        e.Graphics.DrawRectangle(Pens.Gray, New Rectangle(X_Start + 325, Y_Start + 147, 110, 16))
        e.Graphics.DrawString(aEmergencyNumbers001, aFont10, Brushes.DarkBlue, New Rectangle(X_Start + 325, Y_Start + 147, 110, 16))

        e.Graphics.DrawRectangle(Pens.Gray, New Rectangle(X_Start + 210, Y_Start + 168, 110, 16))
        e.Graphics.DrawString(aEmergencyText002, aFont10, Brushes.DarkBlue, New Rectangle(X_Start + 210, Y_Start + 168, 110, 16))
        e.Graphics.DrawRectangle(Pens.Gray, New Rectangle(X_Start + 325, Y_Start + 168, 110, 16))
        e.Graphics.DrawString(aEmergencyNumbers002, aFont10, Brushes.DarkBlue, New Rectangle(X_Start + 325, Y_Start + 168, 110, 16))

        e.Graphics.DrawRectangle(Pens.Gray, New Rectangle(X_Start + 210, Y_Start + 189, 110, 16))
        e.Graphics.DrawString(aEmergencyText003, aFont10, Brushes.DarkBlue, New Rectangle(X_Start + 210, Y_Start + 189, 110, 16))
        e.Graphics.DrawRectangle(Pens.Gray, New Rectangle(X_Start + 325, Y_Start + 189, 110, 16))
        e.Graphics.DrawString(aEmergencyNumbers003, aFont10, Brushes.DarkBlue, New Rectangle(X_Start + 325, Y_Start + 189, 110, 16))

        e.Graphics.DrawRectangle(Pens.Gray, New Rectangle(X_Start + 210, Y_Start + 210, 110, 16))
        e.Graphics.DrawString(aEmergencyText004, aFont10, Brushes.DarkBlue, New Rectangle(X_Start + 210, Y_Start + 210, 110, 16))
        e.Graphics.DrawRectangle(Pens.Gray, New Rectangle(X_Start + 325, Y_Start + 210, 110, 16))
        e.Graphics.DrawString(aEmergencyNumbers004, aFont10, Brushes.DarkBlue, New Rectangle(X_Start + 325, Y_Start + 210, 110, 16))

        ' The coordinate boxes share y 168, 189 and 210 with the emergency rows, but sit in the
        ' left column at +50, 90 wide.
        e.Graphics.DrawString("Coordinates", aBoxLabelFont8i, Brushes.Black, X_Start + 0, Y_Start + 154)
        e.Graphics.DrawString("North", aBoxLabelFont8i, Brushes.Black, X_Start + 0, Y_Start + 170)
        e.Graphics.DrawRectangle(Pens.Gray, New Rectangle(X_Start + 50, Y_Start + 168, 90, 16))
        ' The pattern keeps a leading space and pads to three integer and six decimal digits, so
        ' 51.5 prints as " 051.500000".
        e.Graphics.DrawString(Format(aSiteNorth, " 000.000000"), aFont10, Brushes.DarkBlue, New Rectangle(X_Start + 50, Y_Start + 168, 90, 16))

        e.Graphics.DrawString("East", aBoxLabelFont8i, Brushes.Black, X_Start + 0, Y_Start + 191)
        e.Graphics.DrawRectangle(Pens.Gray, New Rectangle(X_Start + 50, Y_Start + 189, 90, 16))
        e.Graphics.DrawString(Format(aSiteEast, " 000.000000"), aFont10, Brushes.DarkBlue, New Rectangle(X_Start + 50, Y_Start + 189, 90, 16))

        e.Graphics.DrawString("Altatude", aBoxLabelFont8i, Brushes.Black, X_Start + 0, Y_Start + 212)
        e.Graphics.DrawRectangle(Pens.Gray, New Rectangle(X_Start + 50, Y_Start + 210, 90, 16))
        ' Altitude is rounded to a whole number with at least three digits, so 7.6 prints as "
        ' 008".
        e.Graphics.DrawString(Format(aSitAult, " 000"), aFont10, Brushes.DarkBlue, New Rectangle(X_Start + 50, Y_Start + 210, 90, 16))

        e.Graphics.DrawString("E-Mail:", aBoxLabelFont8i, Brushes.Black, X_Start + 0, Y_Start + 239)
        e.Graphics.DrawRectangle(Pens.Gray, New Rectangle(X_Start + 0, Y_Start + 253, 325, 16))
        e.Graphics.DrawString(aSiteEMail, aFont10, Brushes.DarkBlue, New Rectangle(X_Start + 0, Y_Start + 253, 325, 16))

        e.Graphics.DrawString("Web Page:", aBoxLabelFont8i, Brushes.Black, X_Start + 0, Y_Start + 272)
        e.Graphics.DrawRectangle(Pens.Gray, New Rectangle(X_Start + 0, Y_Start + 286, 405, 16))
        e.Graphics.DrawString(aSiteWebPage, aFont10, Brushes.DarkBlue, New Rectangle(X_Start + 0, Y_Start + 286, 405, 16))

        e.Graphics.DrawString("Discription:", aBoxLabelFont8i, Brushes.Black, X_Start + 0, Y_Start + 308)
        ' The description and notes boxes are each 450 by 230, and longer text is clipped. The
        ' notes label at 553 sits one unit below the description box's bottom edge (322 + 230 =
        ' 552).
        e.Graphics.DrawRectangle(Pens.Gray, New Rectangle(X_Start + 0, Y_Start + 322, 450, 230))
        e.Graphics.DrawString(aSiteDetails, aFont10, Brushes.DarkBlue, New Rectangle(X_Start + 0, Y_Start + 322, 450, 230))

        e.Graphics.DrawString("Notes:", aBoxLabelFont8i, Brushes.Black, X_Start + 0, Y_Start + 553)
        e.Graphics.DrawRectangle(Pens.Gray, New Rectangle(X_Start + 0, Y_Start + 567, 450, 230))
        e.Graphics.DrawString(aSiteNotes, aFont10, Brushes.DarkBlue, New Rectangle(X_Start + 0, Y_Start + 567, 450, 230))

    End Sub

    ''' <summary>
    ''' The Focused check means only edits made while the box has focus set the flags; text placed
    ''' in an unfocused box, for example by code, leaves them unchanged. Each handler only ever sets
    ''' both flags to True and clears neither.
    ''' </summary>
    Private Sub SiteNameTextBox_TextChanged(sender As Object, e As EventArgs) Handles SiteNameTextBox.TextChanged

        If SiteNameTextBox.Focused Then
            aDatabaseHasChanged = True
            aSiteFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' The house number edit is flagged like the name; the print above rebuilds the address from
    ''' this part.
    ''' </summary>
    Private Sub SiteHouseNumberTextBox_TextChanged(sender As Object, e As EventArgs) Handles SiteHouseNumberTextBox.TextChanged

        If SiteHouseNumberTextBox.Focused Then
            aDatabaseHasChanged = True
            aSiteFileChanged = True
        End If
    End Sub

    Private Sub SiteStreetTextBox_TextChanged(sender As Object, e As EventArgs) Handles SiteStreetTextBox.TextChanged

        If SiteStreetTextBox.Focused Then
            aDatabaseHasChanged = True
            aSiteFileChanged = True
        End If
    End Sub

    Private Sub SiteTownTextBox_TextChanged(sender As Object, e As EventArgs) Handles SiteTownTextBox.TextChanged

        If SiteTownTextBox.Focused Then
            aDatabaseHasChanged = True
            aSiteFileChanged = True
        End If
    End Sub

    Private Sub SiteCountyTextBox_TextChanged(sender As Object, e As EventArgs) Handles SiteCountyTextBox.TextChanged

        If SiteCountyTextBox.Focused Then
            aDatabaseHasChanged = True
            aSiteFileChanged = True
        End If
    End Sub

    Private Sub SitePostCodeTextBox_TextChanged(sender As Object, e As EventArgs) Handles SitePostCodeTextBox.TextChanged

        If SitePostCodeTextBox.Focused Then
            aDatabaseHasChanged = True
            aSiteFileChanged = True
        End If
    End Sub

    Private Sub SiteCountryTextBox_TextChanged(sender As Object, e As EventArgs) Handles SiteCountryTextBox.TextChanged

        If SiteCountryTextBox.Focused Then
            aDatabaseHasChanged = True
            aSiteFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Phone and mobile edits use the same focus rule as the address fields.
    ''' </summary>
    Private Sub SitePhoneNumberTextBox_TextChanged(sender As Object, e As EventArgs) Handles SitePhoneNumberTextBox.TextChanged

        If SitePhoneNumberTextBox.Focused Then
            aDatabaseHasChanged = True
            aSiteFileChanged = True
        End If
    End Sub

    Private Sub SiteMobileNumberTextBox_TextChanged(sender As Object, e As EventArgs) Handles SiteMobileNumberTextBox.TextChanged

        If SiteMobileNumberTextBox.Focused Then
            aDatabaseHasChanged = True
            aSiteFileChanged = True
        End If
    End Sub

    Private Sub SiteEMailTextBox_TextChanged(sender As Object, e As EventArgs) Handles SiteEMailTextBox.TextChanged

        If SiteEMailTextBox.Focused Then
            aDatabaseHasChanged = True
            aSiteFileChanged = True
        End If
    End Sub

    Private Sub SiteWebPageTextBox_TextChanged(sender As Object, e As EventArgs) Handles SiteWebPageTextBox.TextChanged

        If SiteWebPageTextBox.Focused Then
            aDatabaseHasChanged = True
            aSiteFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' The description box follows the same rule; the printed page takes its description from the
    ''' grid's SiteDetails column.
    ''' </summary>
    Private Sub SiteDescriptionTextBox_TextChanged(sender As Object, e As EventArgs) Handles SiteDescriptionTextBox.TextChanged

        If SiteDescriptionTextBox.Focused Then
            aDatabaseHasChanged = True
            aSiteFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Coordinate and altitude boxes are flagged on any focused text change, with no numeric check
    ''' here.
    ''' </summary>
    Private Sub SiteNorthTextBox_TextChanged(sender As Object, e As EventArgs) Handles SiteNorthTextBox.TextChanged

        If SiteNorthTextBox.Focused Then
            aDatabaseHasChanged = True
            aSiteFileChanged = True
        End If
    End Sub

    Private Sub SiteEastTextBox_TextChanged(sender As Object, e As EventArgs) Handles SiteEastTextBox.TextChanged

        If SiteEastTextBox.Focused Then
            aDatabaseHasChanged = True
            aSiteFileChanged = True
        End If
    End Sub

    Private Sub SiteAltTextBox_TextChanged(sender As Object, e As EventArgs) Handles SiteAltTextBox.TextChanged

        If SiteAltTextBox.Focused Then
            aDatabaseHasChanged = True
            aSiteFileChanged = True
        End If
    End Sub

#End Region


#Region "Other Details Page"

    ''' <summary>
    ''' These handlers mirror the site page: a focused edit in any of these emergency text or number
    ''' boxes sets both change flags.
    ''' </summary>
    Private Sub ENumberTextTextBox01_TextChanged(sender As Object, e As EventArgs) Handles ENumberTextTextBox01.TextChanged

        If ENumberTextTextBox01.Focused Then
            aDatabaseHasChanged = True
            aSiteFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' This is the number box paired with ENumberTextTextBox01; it uses the same focus test.
    ''' </summary>
    Private Sub ENumberTextBox01_TextChanged(sender As Object, e As EventArgs) Handles ENumberTextBox01.TextChanged

        If ENumberTextBox01.Focused Then
            aDatabaseHasChanged = True
            aSiteFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' The second emergency text box; nothing here checks its content before it is flagged.
    ''' </summary>
    Private Sub ENumberTextTextBox02_TextChanged(sender As Object, e As EventArgs) Handles ENumberTextTextBox02.TextChanged

        If ENumberTextTextBox02.Focused Then
            aDatabaseHasChanged = True
            aSiteFileChanged = True
        End If
    End Sub

#End Region

End Class
