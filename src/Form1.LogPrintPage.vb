Option Explicit On
Imports System.Data.SqlServerCe
Imports System.Drawing.Printing
Imports System.Data.SqlClient

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws one page of the log. The blank form and the dive data are two independent blocks, each
    ''' switched by its own checkbox. Both use the same X_Start and Y_Start offsets, so the data
    ''' lands inside the form's boxes. HasMorePages is never set, so the document prints a single
    ''' page.
    ''' </summary>
    Private Sub LogPrintDocument_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles LogPrintDocument.PrintPage

        e.Graphics.Transform.Reset()
        ' Called before any font below is created and before anything is drawn on the page.
        Calcs.DoResetFonts()

        ' Fonts and pens below are PageScale times a base size, so resetting PageScale to 1 keeps
        ' them at their base sizes on every page.
        e.Graphics.PageScale = 1
        ' The page edges are drawn before any translate, rotate or scale call in this handler, so
        ' aPageScale changes neither their size nor their place. They use the shared pen Black02
        ' and paths held in DiveLogVariables.
        If PrintBorderCheckBox.Checked Then
            ' PaperSize is in hundredths of an inch. The right edge is drawn only on paper wider
            ' than 5.55 in, and the bottom edge only on paper taller than 8.30 in.
            If LogPrintDocument.DefaultPageSettings.PaperSize.Width > 555 Then
                e.Graphics.DrawPath(DiveLogVariables.Black02, DiveLogVariables.aPageRightEdgePath)
            End If
            If LogPrintDocument.DefaultPageSettings.PaperSize.Height > 830 Then
                e.Graphics.DrawPath(DiveLogVariables.Black02, DiveLogVariables.aPageBottomEdgePath)
            End If
        End If
        If PrintUpSideDownCheckBox.Checked Then
            ' Translating by the full printable width and height and then turning 180 degrees maps
            ' (x, y) to (aMaxPrintWidth - x, aMaxPrintHight - y). The page prints turned round
            ' within the same area. The page edges above are drawn before this and are not turned.
            e.Graphics.TranslateTransform(DiveLogVariables.aMaxPrintWidth, DiveLogVariables.aMaxPrintHight)
            ' RotateTransform and every later translate and scale call use the default prepend
            ' order, so each later call works inside the turned frame. The punch holes, the
            ' X_Start offsets and the scale all turn with the page.
            e.Graphics.RotateTransform(180)
        End If
        ' Subtracting the margins moves the watermark against the graphics origin; with margins of
        ' 100 it lands at (0, 100). It is drawn after the optional turn, so it turns with the
        ' page, but before the scale transform.
        e.Graphics.DrawImage(My.Resources.WaterMark, 100 - LogPrintDocument.DefaultPageSettings.Margins.Left, 200 - LogPrintDocument.DefaultPageSettings.Margins.Top)
        ' The two margin options set X_Start to 79 or 16 less the left margin, a difference of 63
        ' units, and give Y_Start the same value in both. The offsets are used only after the
        ' ScaleTransform, so on paper the shift is 63 times aPageScale.
        If PrintMarginRadioButton1.Checked = True Then
            ' With margins of 100, X_Start = 79 - 100 = -21 and Y_Start = 16 - 100 = -84. In this
            ' mode the punch holes go on the left; the other mode starts at 16 and puts them at x
            ' = 500.
            DiveLogVariables.X_Start = 79 - LogPrintDocument.DefaultPageSettings.Margins.Left
            DiveLogVariables.Y_Start = 16 - LogPrintDocument.DefaultPageSettings.Margins.Top
            If PrintPunchHolesCheckBox.Checked = True Then
                ' The holes are placed by moving the origin: down 120, then 278 more to 398, then
                ' 278 more to 676. They are drawn before the scale transform, so they use unscaled
                ' units and ignore X_Start.
                e.Graphics.TranslateTransform(20, 120)
                ' The same aPunchHolePath is drawn three times. Only the origin moves between the
                ' calls, so the path is placed by those moves alone.
                e.Graphics.DrawPath(DiveLogVariables.DarkBlue01, DiveLogVariables.aPunchHolePath)
                e.Graphics.TranslateTransform(0, 278)
                e.Graphics.DrawPath(DiveLogVariables.DarkBlue01, DiveLogVariables.aPunchHolePath)
                e.Graphics.TranslateTransform(0, 278)
                e.Graphics.DrawPath(DiveLogVariables.DarkBlue01, DiveLogVariables.aPunchHolePath)
                ' The move back must equal the sum of the moves above (20 across, 120 + 278 + 278
                ' = 676 down). Any mismatch shifts the whole form.
                e.Graphics.TranslateTransform(-20, -676)
            End If
        Else
            ' With margins of 100, X_Start = 16 - 100 = -84, which is 63 units left of the other
            ' option's -21.
            DiveLogVariables.X_Start = 16 - LogPrintDocument.DefaultPageSettings.Margins.Left
            DiveLogVariables.Y_Start = 16 - LogPrintDocument.DefaultPageSettings.Margins.Top
            If PrintPunchHolesCheckBox.Checked = True Then
                ' Same three holes and spacing, at x = 500.
                e.Graphics.TranslateTransform(500, 120)
                e.Graphics.DrawPath(DiveLogVariables.DarkBlue01, DiveLogVariables.aPunchHolePath)
                e.Graphics.TranslateTransform(0, 278)
                e.Graphics.DrawPath(DiveLogVariables.DarkBlue01, DiveLogVariables.aPunchHolePath)
                e.Graphics.TranslateTransform(0, 278)
                e.Graphics.DrawPath(DiveLogVariables.DarkBlue01, DiveLogVariables.aPunchHolePath)
                ' Moves back 500 across and 676 down (120 + 278 + 278), so the origin is where it
                ' was before the holes were drawn.
                e.Graphics.TranslateTransform(-500, -676)
            End If
        End If
        ' Inside one figure, AddLine joins each new segment to the end of the previous one. These
        ' three horizontal strokes therefore form one continuous profile: along the surface, down
        ' to the bottom at Y_Start + 296, back up to Y_Start + 134, then on to the right. The
        ' paths are rebuilt on every page because X_Start and Y_Start depend on the margin option.
        With DiveLogVariables.Path1
            ' Reset empties the shared path. Without it, AddLine would append to the previous
            ' page's open figure and join the old end point to the new first point, so earlier
            ' profiles would be drawn again.
            .Reset()
            ' The surface stroke runs from x 238 to 500 at Y_Start + 134. The next AddLine starts
            ' at (436, 296), so the path joins (500, 134) to (436, 296), and the descent slants
            ' back to the left.
            .AddLine(DiveLogVariables.X_Start + 238, DiveLogVariables.Y_Start + 134, DiveLogVariables.X_Start + 500, DiveLogVariables.Y_Start + 134)
            ' The bottom stroke runs from 436 to 660 at Y_Start + 296. The join from (660, 296) to
            ' (720, 134) is the ascent.
            .AddLine(DiveLogVariables.X_Start + 436, DiveLogVariables.Y_Start + 296, DiveLogVariables.X_Start + 660, DiveLogVariables.Y_Start + 296)
            ' The final surface stroke runs from 720 to 794.
            .AddLine(DiveLogVariables.X_Start + 720, DiveLogVariables.Y_Start + 134, DiveLogVariables.X_Start + 794, DiveLogVariables.Y_Start + 134)
        End With
        ' Same shape as Path1 shifted 6 right and 6 down, drawn as its grey shadow.
        With DiveLogVariables.Path2
            .Reset()
            .AddLine(DiveLogVariables.X_Start + 244, DiveLogVariables.Y_Start + 140, DiveLogVariables.X_Start + 506, DiveLogVariables.Y_Start + 140)
            ' The joins of this path run from (506, 140) to (442, 302) and from (666, 302) to
            ' (726, 140). Each is the Path1 join moved 6 right and 6 down.
            .AddLine(DiveLogVariables.X_Start + 442, DiveLogVariables.Y_Start + 302, DiveLogVariables.X_Start + 666, DiveLogVariables.Y_Start + 302)
            .AddLine(DiveLogVariables.X_Start + 726, DiveLogVariables.Y_Start + 140, DiveLogVariables.X_Start + 800, DiveLogVariables.Y_Start + 140)
        End With
        ' Multilevel profile: three bottom levels at Y_Start + 296, 258 and 220, linked by the
        ' automatic connecting segments. The boxes for depths 1 to 3 further down sit on these
        ' steps.
        With DiveLogVariables.Path3
            .Reset()
            ' Path3 opens on the same surface stroke as Path1 and runs to 501.
            .AddLine(DiveLogVariables.X_Start + 238, DiveLogVariables.Y_Start + 134, DiveLogVariables.X_Start + 501, DiveLogVariables.Y_Start + 134)
            ' The first level runs from 436 to 528 at 296. The join to (544, 258) climbs 38 over
            ' 16 across.
            .AddLine(DiveLogVariables.X_Start + 436, DiveLogVariables.Y_Start + 296, DiveLogVariables.X_Start + 528, DiveLogVariables.Y_Start + 296)
            ' The second level runs from 544 to 608 at 258. The join to (624, 220) climbs another
            ' 38.
            .AddLine(DiveLogVariables.X_Start + 544, DiveLogVariables.Y_Start + 258, DiveLogVariables.X_Start + 608, DiveLogVariables.Y_Start + 258)
            ' The third level runs from 624 to 688 at 220.
            .AddLine(DiveLogVariables.X_Start + 624, DiveLogVariables.Y_Start + 220, DiveLogVariables.X_Start + 688, DiveLogVariables.Y_Start + 220)
            ' The last surface stroke. The join from (688, 220) to (720, 134) is the final ascent.
            .AddLine(DiveLogVariables.X_Start + 720, DiveLogVariables.Y_Start + 134, DiveLogVariables.X_Start + 794, DiveLogVariables.Y_Start + 134)
        End With
        ' Shadow of Path3, shifted 6 right and 6 down.
        With DiveLogVariables.Path4
            .Reset()
            .AddLine(DiveLogVariables.X_Start + 244, DiveLogVariables.Y_Start + 140, DiveLogVariables.X_Start + 506, DiveLogVariables.Y_Start + 140)
            .AddLine(DiveLogVariables.X_Start + 442, DiveLogVariables.Y_Start + 302, DiveLogVariables.X_Start + 534, DiveLogVariables.Y_Start + 302)
            ' The shadow steps lie at 264 and 226, 6 below Path3's 258 and 220.
            .AddLine(DiveLogVariables.X_Start + 550, DiveLogVariables.Y_Start + 264, DiveLogVariables.X_Start + 614, DiveLogVariables.Y_Start + 264)
            .AddLine(DiveLogVariables.X_Start + 630, DiveLogVariables.Y_Start + 226, DiveLogVariables.X_Start + 694, DiveLogVariables.Y_Start + 226)
            .AddLine(DiveLogVariables.X_Start + 726, DiveLogVariables.Y_Start + 140, DiveLogVariables.X_Start + 800, DiveLogVariables.Y_Start + 140)
        End With
        ' The safety stop level is Y_Start + 167, 33 below the surface strokes at 134. It starts
        ' at 680 and runs to 800, 6 past the blue path's end at 794.
        With DiveLogVariables.SafetyStopPath
            .Reset()
            ' Horizontal stroke at the safety stop level, drawn 6 wide in black over the profile.
            .AddLine(DiveLogVariables.X_Start + 680, DiveLogVariables.Y_Start + 167, DiveLogVariables.X_Start + 800, DiveLogVariables.Y_Start + 167)
        End With
        With DiveLogVariables.PathTick
            .Reset()
            ' Tick mark in its own local coordinates, about 13 wide and 11 high. Callers move the
            ' origin onto a box before drawing it. The last segment returns to the starting point.
            .AddLine(0, 6, 4, 11)
            .AddLine(4, 11, 13, 0)
            .AddLine(13, 0, 4, 8)
            .AddLine(4, 8, 0, 6)
        End With

        ' Everything drawn before this point (page edges, watermark, punch holes) stays in
        ' unscaled units. Everything after is multiplied by aPageScale, including the X_Start and
        ' Y_Start offsets.
        e.Graphics.ScaleTransform(DiveLogVariables.aPageScale, DiveLogVariables.aPageScale)

        ' Fonts and pens are created again for each page. Font sizes are in points, the Font
        ' constructor's default unit.
        DiveLogVariables.aFont4 = New Font("Arial", e.Graphics.PageScale * 4, FontStyle.Regular)
        ' e.Graphics.PageScale was set to 1 above, so each factor is 1 and aFont6 is 6 points.
        ' Text drawn after the ScaleTransform is still shrunk or grown by aPageScale, like
        ' everything else.
        DiveLogVariables.aFont6 = New Font("Arial", e.Graphics.PageScale * 6, FontStyle.Regular)
        DiveLogVariables.aFont10 = New Font("Arial", e.Graphics.PageScale * 10, FontStyle.Regular)
        DiveLogVariables.aFont20 = New Font("Arial", e.Graphics.PageScale * 20, FontStyle.Regular)
        DiveLogVariables.aBoxLabelFont = New Font("Arial", e.Graphics.PageScale * 10, FontStyle.Italic)
        DiveLogVariables.aBoxLabelFont8i = New Font("Arial", e.Graphics.PageScale * 8, FontStyle.Italic)
        DiveLogVariables.aBoxLabelFontR = New Font("Arial", e.Graphics.PageScale * 10, FontStyle.Regular)
        ' aBoxFillFont, 12 point bold, is used for most filled-in values and for the owner's name.
        ' Labels use the 10 and 8 point italic fonts.
        DiveLogVariables.aBoxFillFont = New Font("Arial", e.Graphics.PageScale * 12, FontStyle.Bold)
        DiveLogVariables.aTinyLabelFont = New Font("Arial", e.Graphics.PageScale * 8, FontStyle.Italic)

        ' Pen widths are in world units and also pass through the ScaleTransform, so the 15-wide
        ' profile line prints 15 times aPageScale wide.
        DiveLogVariables.DarkBlueFelt = New Pen(Color.DarkBlue, e.Graphics.PageScale * 15)
        DiveLogVariables.GrayShadow = New Pen(Color.LightGray, e.Graphics.PageScale * 15)
        ' In this handler aBlackPen is used only for SafetyStopPath.
        DiveLogVariables.aBlackPen = New Pen(Color.Black, e.Graphics.PageScale * 6)

        ' Blank form: labels, empty boxes and the profile drawing, with no recorded values.
        If PrintFormCheckBox.Checked = True Then
            ' The date label starts at y 48, 8 below the top of its box at 40.
            e.Graphics.DrawString("Date:", DiveLogVariables.aBoxLabelFont, Brushes.Black, DiveLogVariables.X_Start + 18, DiveLogVariables.Y_Start + 48)
            ' The date box spans x 56 to 168. The data block writes the date at (66, 44), 10 in
            ' and 4 down.
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 56, DiveLogVariables.Y_Start + 40, 112, 26))
            e.Graphics.DrawString("N:", DiveLogVariables.aBoxLabelFont, Brushes.Black, DiveLogVariables.X_Start + 200, DiveLogVariables.Y_Start + 48)
            ' The N box spans 218 to 330, and its value goes at 226.
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 218, DiveLogVariables.Y_Start + 40, 112, 26))
            e.Graphics.DrawString("E:", DiveLogVariables.aBoxLabelFont, Brushes.Black, DiveLogVariables.X_Start + 340, DiveLogVariables.Y_Start + 48)
            ' The E box spans 358 to 470, and its value goes at 366.
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 358, DiveLogVariables.Y_Start + 40, 112, 26))
            e.Graphics.DrawString("A:", DiveLogVariables.aBoxLabelFont, Brushes.Black, DiveLogVariables.X_Start + 480, DiveLogVariables.Y_Start + 48)
            ' The altitude box is only 50 wide, from 498 to 548. Its value goes at 500.
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 498, DiveLogVariables.Y_Start + 40, 50, 26))
            e.Graphics.DrawString("Dive Number:", DiveLogVariables.aBoxLabelFont, Brushes.Black, DiveLogVariables.X_Start + 612, DiveLogVariables.Y_Start + 48)
            ' The dive number box spans 702 to 792, and its value goes at 714. Its right edge at
            ' 792 lines up with the Site box below.
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 702, DiveLogVariables.Y_Start + 40, 90, 26))

            e.Graphics.DrawString("Site:", DiveLogVariables.aBoxLabelFont, Brushes.Black, DiveLogVariables.X_Start + 24, DiveLogVariables.Y_Start + 80)
            ' The site box runs from 56 to 792 (56 + 736), the same right edge as the dive number
            ' box.
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 56, DiveLogVariables.Y_Start + 70, 736, 28))

            e.Graphics.DrawString("Visibillity:", DiveLogVariables.aBoxLabelFont, Brushes.Black, DiveLogVariables.X_Start + 12, DiveLogVariables.Y_Start + 110)
            ' The visibility box spans 74 to 180. The data block fills it from PPVLabel at x 82.
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 74, DiveLogVariables.Y_Start + 102, 106, 26))

            e.Graphics.DrawString("Type", DiveLogVariables.aBoxLabelFontR, Brushes.Black, DiveLogVariables.X_Start + 2, DiveLogVariables.Y_Start + 154)
            ' The type box runs from Y_Start + 170 to 354 (170 + 184). The eight rows at 178, 200
            ' and so on up to 332 fit inside it.
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 2, DiveLogVariables.Y_Start + 170, 96, 184))
            ' The type rows are placed by moving the origin onto each tick box. Labels are drawn
            ' at negative x, each offset matched to its word length, so the text ends just left of
            ' the box.
            e.Graphics.TranslateTransform(DiveLogVariables.X_Start + 72, DiveLogVariables.Y_Start + 178)
            e.Graphics.DrawString("Fresh:", DiveLogVariables.aBoxLabelFont, Brushes.Black, -42, 0)
            ' aTickBox is one shared rectangle given relative to the current origin, so each
            ' translate puts the same box on the next row.
            e.Graphics.DrawRectangle(Pens.Black, DiveLogVariables.aTickBox)
            e.Graphics.TranslateTransform(0, 22)
            e.Graphics.DrawString("Salt:", DiveLogVariables.aBoxLabelFont, Brushes.Black, -32, 0)
            e.Graphics.DrawRectangle(Pens.Black, DiveLogVariables.aTickBox)
            e.Graphics.TranslateTransform(0, 22)
            e.Graphics.DrawString("Shore:", DiveLogVariables.aBoxLabelFont, Brushes.Black, -44, 0)
            e.Graphics.DrawRectangle(Pens.Black, DiveLogVariables.aTickBox)
            e.Graphics.TranslateTransform(0, 22)
            e.Graphics.DrawString("Boat:", DiveLogVariables.aBoxLabelFont, Brushes.Black, -36, 0)
            e.Graphics.DrawRectangle(Pens.Black, DiveLogVariables.aTickBox)
            e.Graphics.TranslateTransform(0, 22)
            e.Graphics.DrawString("Waves:", DiveLogVariables.aBoxLabelFont, Brushes.Black, -50, 0)
            e.Graphics.DrawRectangle(Pens.Black, DiveLogVariables.aTickBox)
            e.Graphics.TranslateTransform(0, 22)
            e.Graphics.DrawString("Surf:", DiveLogVariables.aBoxLabelFont, Brushes.Black, -32, 0)
            e.Graphics.DrawRectangle(Pens.Black, DiveLogVariables.aTickBox)
            e.Graphics.TranslateTransform(0, 22)
            e.Graphics.DrawString("Current:", DiveLogVariables.aBoxLabelFont, Brushes.Black, -54, 0)
            e.Graphics.DrawRectangle(Pens.Black, DiveLogVariables.aTickBox)
            e.Graphics.TranslateTransform(0, 22)
            e.Graphics.DrawString("Surge:", DiveLogVariables.aBoxLabelFont, Brushes.Black, -44, 0)
            e.Graphics.DrawRectangle(Pens.Black, DiveLogVariables.aTickBox)

            ' Moves the origin back: 178 + 7 moves of 22 = 332.
            e.Graphics.TranslateTransform(-DiveLogVariables.X_Start - 72, -DiveLogVariables.Y_Start - 332)


            ' The Tank(s) box spans x 104 to 414 and Y_Start + 154 to 292. The five rows below are
            ' 24 apart, starting at 172.
            e.Graphics.DrawString("Tank(s)", DiveLogVariables.aBoxLabelFontR, Brushes.Black, DiveLogVariables.X_Start + 104, DiveLogVariables.Y_Start + 138)
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 104, DiveLogVariables.Y_Start + 154, 310, 138))
            ' The row labels sit at y 174, 198, 222, 246 and 270, each 2 below its row of boxes.
            e.Graphics.DrawString("Main(1):", DiveLogVariables.aBoxLabelFont, Brushes.Black, DiveLogVariables.X_Start + 124, DiveLogVariables.Y_Start + 174)
            e.Graphics.DrawString("Main(2):", DiveLogVariables.aBoxLabelFont, Brushes.Black, DiveLogVariables.X_Start + 124, DiveLogVariables.Y_Start + 198)
            e.Graphics.DrawString("Pony:", DiveLogVariables.aBoxLabelFont, Brushes.Black, DiveLogVariables.X_Start + 140, DiveLogVariables.Y_Start + 222)
            e.Graphics.DrawString("DeCon1:", DiveLogVariables.aBoxLabelFont, Brushes.Black, DiveLogVariables.X_Start + 120, DiveLogVariables.Y_Start + 246)
            e.Graphics.DrawString("DeCon2:", DiveLogVariables.aBoxLabelFont, Brushes.Black, DiveLogVariables.X_Start + 120, DiveLogVariables.Y_Start + 270)

            e.Graphics.DrawString("Size", DiveLogVariables.aBoxLabelFont, Brushes.Black, DiveLogVariables.X_Start + 180, DiveLogVariables.Y_Start + 156)
            ' The Size column has five separate 20-high boxes at 172, 196, 220, 244 and 268, one
            ' for each tank row.
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 180, DiveLogVariables.Y_Start + 172, 32, 20))
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 180, DiveLogVariables.Y_Start + 196, 32, 20))
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 180, DiveLogVariables.Y_Start + 220, 32, 20))
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 180, DiveLogVariables.Y_Start + 244, 32, 20))
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 180, DiveLogVariables.Y_Start + 268, 32, 20))

            e.Graphics.DrawString("FO2", DiveLogVariables.aBoxLabelFont, Brushes.Black, DiveLogVariables.X_Start + 216, DiveLogVariables.Y_Start + 156)
            ' FO2, Start, End and Used each give the two main tanks one 44-high box (172 to 216,
            ' covering the rows at 172 and 196). The pony and both decon rows then get single
            ' boxes.
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 216, DiveLogVariables.Y_Start + 172, 32, 44))
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 216, DiveLogVariables.Y_Start + 220, 32, 20))
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 216, DiveLogVariables.Y_Start + 244, 32, 20))
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 216, DiveLogVariables.Y_Start + 268, 32, 20))

            e.Graphics.DrawString("Start", DiveLogVariables.aBoxLabelFont, Brushes.Black, DiveLogVariables.X_Start + 260, DiveLogVariables.Y_Start + 156)
            ' Start spans 252 to 302, End 306 to 356 and Used 360 to 410. The gaps are 4 units,
            ' and all of these boxes lie inside the Tank(s) edge at 414.
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 252, DiveLogVariables.Y_Start + 172, 50, 44))
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 252, DiveLogVariables.Y_Start + 220, 50, 20))
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 252, DiveLogVariables.Y_Start + 244, 50, 20))
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 252, DiveLogVariables.Y_Start + 268, 50, 20))

            e.Graphics.DrawString("End", DiveLogVariables.aBoxLabelFont, Brushes.Black, DiveLogVariables.X_Start + 316, DiveLogVariables.Y_Start + 156)
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 306, DiveLogVariables.Y_Start + 172, 50, 44))
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 306, DiveLogVariables.Y_Start + 220, 50, 20))
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 306, DiveLogVariables.Y_Start + 244, 50, 20))
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 306, DiveLogVariables.Y_Start + 268, 50, 20))

            e.Graphics.DrawString("Used", DiveLogVariables.aBoxLabelFont, Brushes.Black, DiveLogVariables.X_Start + 366, DiveLogVariables.Y_Start + 156)
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 360, DiveLogVariables.Y_Start + 172, 50, 44))
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 360, DiveLogVariables.Y_Start + 220, 50, 20))
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 360, DiveLogVariables.Y_Start + 244, 50, 20))
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 360, DiveLogVariables.Y_Start + 268, 50, 20))

            e.Graphics.DrawString("Temperature", DiveLogVariables.aBoxLabelFontR, Brushes.Black, DiveLogVariables.X_Start + 100, DiveLogVariables.Y_Start + 304)
            ' The temperature box spans 104 to 416 and 320 to 354. Its three 46-wide boxes at 140,
            ' 256 and 366 receive the air, surface and bottom values 6 to 8 units in.
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 104, DiveLogVariables.Y_Start + 320, 312, 34))
            e.Graphics.DrawString("Air:", DiveLogVariables.aBoxLabelFont, Brushes.Black, DiveLogVariables.X_Start + 114, DiveLogVariables.Y_Start + 332)
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 140, DiveLogVariables.Y_Start + 324, 46, 26))
            e.Graphics.DrawString("Surface:", DiveLogVariables.aBoxLabelFont, Brushes.Black, DiveLogVariables.X_Start + 200, DiveLogVariables.Y_Start + 332)
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 256, DiveLogVariables.Y_Start + 324, 46, 26))
            e.Graphics.DrawString("Bottom:", DiveLogVariables.aBoxLabelFont, Brushes.Black, DiveLogVariables.X_Start + 314, DiveLogVariables.Y_Start + 332)
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 366, DiveLogVariables.Y_Start + 324, 46, 26))
            ' The shadow is drawn first so that the 15-wide blue line covers all of it except the
            ' offset edge.
            If ProfileTypeRadioButton1.Checked = True Then
                e.Graphics.DrawPath(DiveLogVariables.GrayShadow, DiveLogVariables.Path2)
                e.Graphics.DrawPath(DiveLogVariables.DarkBlueFelt, DiveLogVariables.Path1)
            Else
                e.Graphics.DrawPath(DiveLogVariables.GrayShadow, DiveLogVariables.Path4)
                e.Graphics.DrawPath(DiveLogVariables.DarkBlueFelt, DiveLogVariables.Path3)
            End If

            e.Graphics.DrawPath(DiveLogVariables.aBlackPen, DiveLogVariables.SafetyStopPath)

            ' aStringFormat is shared, and this leaves its Alignment at Far for any later user.
            ' Here it right-aligns labels of varying length inside 62-wide rectangles, so each
            ' colon sits against its box.
            DiveLogVariables.aStringFormat.Alignment = StringAlignment.Far
            ' The label rectangle ends at x 270, exactly where the surface-interval box begins, so
            ' a right-aligned label touches the box.
            e.Graphics.DrawString(DiveLogVariables.aSILable & ":", DiveLogVariables.aBoxLabelFont, Brushes.Black, New Rectangle(DiveLogVariables.X_Start + 208, DiveLogVariables.Y_Start + 110, 62, 26), DiveLogVariables.aStringFormat)
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 270, DiveLogVariables.Y_Start + 102, 62, 26))
            e.Graphics.DrawString("Time In:", DiveLogVariables.aBoxLabelFont, Brushes.Black, DiveLogVariables.X_Start + 348, DiveLogVariables.Y_Start + 110)
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 404, DiveLogVariables.Y_Start + 102, 62, 26))
            ' The start-group label works the same way: its rectangle from 444 to 506 ends at the
            ' 28-wide box at 506.
            e.Graphics.DrawString(DiveLogVariables.aPGLable & ":", DiveLogVariables.aBoxLabelFont, Brushes.Black, New Rectangle(DiveLogVariables.X_Start + 444, DiveLogVariables.Y_Start + 110, 62, 26), DiveLogVariables.aStringFormat)
            ' The data block writes StartPGComboBox text into this box at x 510.
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 506, DiveLogVariables.Y_Start + 102, 28, 26))
            e.Graphics.DrawString("O2:", DiveLogVariables.aBoxLabelFont, Brushes.Black, DiveLogVariables.X_Start + 544, DiveLogVariables.Y_Start + 110)
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 572, DiveLogVariables.Y_Start + 102, 46, 26))
            e.Graphics.DrawString("Time Out:", DiveLogVariables.aBoxLabelFont, Brushes.Black, DiveLogVariables.X_Start + 664, DiveLogVariables.Y_Start + 110)
            ' The Time Out box spans 730 to 792, again the common right edge.
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 730, DiveLogVariables.Y_Start + 102, 62, 26))

            ' In multilevel mode the first level is labelled "Depth 1" to pair with depths 2 and
            ' 3.
            If ProfileTypeRadioButton2.Checked = True Then
                e.Graphics.DrawString("Depth 1", DiveLogVariables.aTinyLabelFont, Brushes.Black, DiveLogVariables.X_Start + 468, DiveLogVariables.Y_Start + 251)
            Else
                e.Graphics.DrawString("Depth", DiveLogVariables.aTinyLabelFont, Brushes.Black, DiveLogVariables.X_Start + 468, DiveLogVariables.Y_Start + 251)
            End If
            ' The depth box spans 468 to 522 and 264 to 290, just above the bottom stroke at 296.
            ' The depth value is written at (472, 268).
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 468, DiveLogVariables.Y_Start + 264, 54, 26))
            e.Graphics.DrawString("Bottom Time", DiveLogVariables.aTinyLabelFont, Brushes.Black, DiveLogVariables.X_Start + 478, DiveLogVariables.Y_Start + 301)
            ' The bottom-time box sits under the bottom stroke, from 314 to 340. Its value goes at
            ' (484, 318).
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 478, DiveLogVariables.Y_Start + 314, 62, 26))

            ' aStringFormat still has Far alignment from above, so this label also ends against
            ' its box at 512.
            e.Graphics.DrawString(DiveLogVariables.aPGLable & ":", DiveLogVariables.aBoxLabelFont, Brushes.Black, New Rectangle(DiveLogVariables.X_Start + 450, DiveLogVariables.Y_Start + 352, 62, 26), DiveLogVariables.aStringFormat)
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 512, DiveLogVariables.Y_Start + 344, 28, 26))
            e.Graphics.DrawString("O2:", DiveLogVariables.aBoxLabelFont, Brushes.Black, DiveLogVariables.X_Start + 546, DiveLogVariables.Y_Start + 352)
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 576, DiveLogVariables.Y_Start + 344, 46, 26))

            ' The extra levels sit on Path3's steps. Each set of boxes is 80 further right and 38
            ' higher than the one before.
            If ProfileTypeRadioButton2.Checked = True Then
                e.Graphics.DrawString("Depth 2", DiveLogVariables.aTinyLabelFont, Brushes.BlueViolet, DiveLogVariables.X_Start + 548, DiveLogVariables.Y_Start + 213)
                e.Graphics.DrawRectangle(Pens.BlueViolet, New Rectangle(DiveLogVariables.X_Start + 548, DiveLogVariables.Y_Start + 226, 54, 26))
                e.Graphics.DrawString("Bottom Time", DiveLogVariables.aTinyLabelFont, Brushes.BlueViolet, DiveLogVariables.X_Start + 558, DiveLogVariables.Y_Start + 263)
                e.Graphics.DrawRectangle(Pens.BlueViolet, New Rectangle(DiveLogVariables.X_Start + 558, DiveLogVariables.Y_Start + 276, 62, 26))
                ' These labels are placed at a point, not in a rectangle. aStringFormat is not
                ' passed, so they start at a fixed x.
                e.Graphics.DrawString(DiveLogVariables.aPGLable & ":", DiveLogVariables.aBoxLabelFont, Brushes.BlueViolet, DiveLogVariables.X_Start + 562, DiveLogVariables.Y_Start + 314)
                e.Graphics.DrawRectangle(Pens.BlueViolet, New Rectangle(DiveLogVariables.X_Start + 592, DiveLogVariables.Y_Start + 306, 28, 26))
                e.Graphics.DrawString("O2:", DiveLogVariables.aBoxLabelFont, Brushes.BlueViolet, DiveLogVariables.X_Start + 626, DiveLogVariables.Y_Start + 314)
                e.Graphics.DrawRectangle(Pens.BlueViolet, New Rectangle(DiveLogVariables.X_Start + 656, DiveLogVariables.Y_Start + 304, 46, 26))

                e.Graphics.DrawString("Depth 3", DiveLogVariables.aTinyLabelFont, Brushes.DodgerBlue, DiveLogVariables.X_Start + 628, DiveLogVariables.Y_Start + 175)
                e.Graphics.DrawRectangle(Pens.DodgerBlue, New Rectangle(DiveLogVariables.X_Start + 628, DiveLogVariables.Y_Start + 188, 54, 26))
                e.Graphics.DrawString("Bottom Time", DiveLogVariables.aTinyLabelFont, Brushes.DodgerBlue, DiveLogVariables.X_Start + 638, DiveLogVariables.Y_Start + 225)
                e.Graphics.DrawRectangle(Pens.DodgerBlue, New Rectangle(DiveLogVariables.X_Start + 638, DiveLogVariables.Y_Start + 238, 62, 26))
                e.Graphics.DrawString(DiveLogVariables.aPGLable & ":", DiveLogVariables.aBoxLabelFont, Brushes.DodgerBlue, DiveLogVariables.X_Start + 642, DiveLogVariables.Y_Start + 276)
                e.Graphics.DrawRectangle(Pens.DodgerBlue, New Rectangle(DiveLogVariables.X_Start + 672, DiveLogVariables.Y_Start + 268, 28, 26))
                e.Graphics.DrawString("O2:", DiveLogVariables.aBoxLabelFont, Brushes.DodgerBlue, DiveLogVariables.X_Start + 706, DiveLogVariables.Y_Start + 276)
                e.Graphics.DrawRectangle(Pens.DodgerBlue, New Rectangle(DiveLogVariables.X_Start + 736, DiveLogVariables.Y_Start + 268, 46, 26))
            End If
            e.Graphics.DrawString("Safety Stop", DiveLogVariables.aBoxLabelFont, Brushes.Black, DiveLogVariables.X_Start + 724, DiveLogVariables.Y_Start + 150)
            ' The safety stop box spans 734 to 796 and 172 to 198, just under the stroke at 167.
            ' Its time goes at (740, 176).
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 734, DiveLogVariables.Y_Start + 172, 62, 26))

            e.Graphics.DrawString("SAC:", DiveLogVariables.aBoxLabelFont, Brushes.Black, DiveLogVariables.X_Start + 712, DiveLogVariables.Y_Start + 348)
            ' The SAC box spans 750 to 800. The data block centres its value in the same rectangle
            ' moved 4 down.
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 750, DiveLogVariables.Y_Start + 340, 50, 26))

            ' The legend colours match the pens the data block uses for the curves: dark blue for
            ' depth, brown for temperature, green for tissue loading and teal for oxygen loading.
            e.Graphics.DrawString("Dive Profile", DiveLogVariables.aBoxLabelFont, Brushes.DarkBlue, DiveLogVariables.X_Start + 2, DiveLogVariables.Y_Start + 364)
            e.Graphics.DrawString("Water Temperature", DiveLogVariables.aBoxLabelFont, Brushes.Brown, DiveLogVariables.X_Start + 94, DiveLogVariables.Y_Start + 364)
            e.Graphics.DrawString("Tissue Loading", DiveLogVariables.aBoxLabelFont, Brushes.Green, DiveLogVariables.X_Start + 238, DiveLogVariables.Y_Start + 364)
            e.Graphics.DrawString("O2 Loading", DiveLogVariables.aBoxLabelFont, Brushes.Teal, DiveLogVariables.X_Start + 350, DiveLogVariables.Y_Start + 364)
            ' The chart box spans 2 to 734 across and 380 to 554 down. The data block plots inside
            ' it, starting from x 5 and the surface line at 385.
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 2, DiveLogVariables.Y_Start + 380, 732, 174))

            e.Graphics.DrawString("O2", DiveLogVariables.aBoxLabelFont, Brushes.Black, DiveLogVariables.X_Start + 744, DiveLogVariables.Y_Start + 374)
            ' Sixteen green outlines, 8 high, stacked from Y_Start + 544 up to Y_Start + 424. The
            ' orange and red ones below continue the column up to Y_Start + 392. The fill code in
            ' the data block redraws these same rectangles, so positions must change in both
            ' places together.
            For DiveLogVariables.aBarCount = 1 To 16
                e.Graphics.DrawRectangle(Pens.Green, New Rectangle(DiveLogVariables.X_Start + 740, DiveLogVariables.Y_Start + 552 - DiveLogVariables.aBarCount * 8, 28, 8))
            Next
            e.Graphics.DrawRectangle(Pens.Orange, New Rectangle(DiveLogVariables.X_Start + 740, DiveLogVariables.Y_Start + 416, 28, 8))
            e.Graphics.DrawRectangle(Pens.Orange, New Rectangle(DiveLogVariables.X_Start + 740, DiveLogVariables.Y_Start + 408, 28, 8))
            e.Graphics.DrawRectangle(Pens.Red, New Rectangle(DiveLogVariables.X_Start + 740, DiveLogVariables.Y_Start + 400, 28, 8))
            e.Graphics.DrawRectangle(Pens.Red, New Rectangle(DiveLogVariables.X_Start + 740, DiveLogVariables.Y_Start + 392, 28, 8))

            e.Graphics.DrawString("N2", DiveLogVariables.aBoxLabelFont, Brushes.Black, DiveLogVariables.X_Start + 774, DiveLogVariables.Y_Start + 374)
            For DiveLogVariables.aBarCount = 1 To 16
                ' The N2 column sits 34 right of the O2 column (774 against 740). The data block
                ' fills it from TLLoadingProgressBar.
                e.Graphics.DrawRectangle(Pens.Green, New Rectangle(DiveLogVariables.X_Start + 774, DiveLogVariables.Y_Start + 552 - DiveLogVariables.aBarCount * 8, 28, 8))
            Next
            e.Graphics.DrawRectangle(Pens.Orange, New Rectangle(DiveLogVariables.X_Start + 774, DiveLogVariables.Y_Start + 416, 28, 8))
            e.Graphics.DrawRectangle(Pens.Orange, New Rectangle(DiveLogVariables.X_Start + 774, DiveLogVariables.Y_Start + 408, 28, 8))
            e.Graphics.DrawRectangle(Pens.Red, New Rectangle(DiveLogVariables.X_Start + 774, DiveLogVariables.Y_Start + 400, 28, 8))
            e.Graphics.DrawRectangle(Pens.Red, New Rectangle(DiveLogVariables.X_Start + 774, DiveLogVariables.Y_Start + 392, 28, 8))

            e.Graphics.DrawString("Dive Kit", DiveLogVariables.aBoxLabelFontR, Brushes.Black, DiveLogVariables.X_Start + 2, DiveLogVariables.Y_Start + 556)
            ' The Dive Kit box spans 572 to 987 (572 + 415) down and 2 to 360 across, and it holds
            ' both kit columns.
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 2, DiveLogVariables.Y_Start + 572, 358, 415))
            ' In the left column, the 18-square boxes sit at x 14 with labels at 35, in rows 24
            ' apart from 578. The data block ticks them at x 16, 4 below each box top.
            e.Graphics.DrawString("Hood", DiveLogVariables.aBoxLabelFont, Brushes.Black, DiveLogVariables.X_Start + 35, DiveLogVariables.Y_Start + 578)
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 14, DiveLogVariables.Y_Start + 578, 18, 18))
            e.Graphics.DrawString("Mask", DiveLogVariables.aBoxLabelFont, Brushes.Black, DiveLogVariables.X_Start + 35, DiveLogVariables.Y_Start + 602)
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 14, DiveLogVariables.Y_Start + 602, 18, 18))
            e.Graphics.DrawString("Snorkel", DiveLogVariables.aBoxLabelFont, Brushes.Black, DiveLogVariables.X_Start + 35, DiveLogVariables.Y_Start + 626)
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 14, DiveLogVariables.Y_Start + 626, 18, 18))

            e.Graphics.DrawString("Suit", DiveLogVariables.aBoxLabelFontR, Brushes.Black, DiveLogVariables.X_Start + 6, DiveLogVariables.Y_Start + 648)
            ' The suit box runs from 664 to 810 and holds the rows from Swim to Thermals, at 668
            ' through 788.
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 8, DiveLogVariables.Y_Start + 664, 170, 146))

            e.Graphics.DrawString("Swim", DiveLogVariables.aBoxLabelFont, Brushes.Black, DiveLogVariables.X_Start + 35, DiveLogVariables.Y_Start + 668)
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 14, DiveLogVariables.Y_Start + 668, 18, 18))
            e.Graphics.DrawString("HalfWet", DiveLogVariables.aBoxLabelFont, Brushes.Black, DiveLogVariables.X_Start + 35, DiveLogVariables.Y_Start + 692)
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 14, DiveLogVariables.Y_Start + 692, 18, 18))
            e.Graphics.DrawString("Full wet", DiveLogVariables.aBoxLabelFont, Brushes.Black, DiveLogVariables.X_Start + 35, DiveLogVariables.Y_Start + 716)
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 14, DiveLogVariables.Y_Start + 716, 18, 18))
            e.Graphics.DrawString("Semi-Dry", DiveLogVariables.aBoxLabelFont, Brushes.Black, DiveLogVariables.X_Start + 35, DiveLogVariables.Y_Start + 740)
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 14, DiveLogVariables.Y_Start + 740, 18, 18))
            e.Graphics.DrawString("Dry", DiveLogVariables.aBoxLabelFont, Brushes.Black, DiveLogVariables.X_Start + 35, DiveLogVariables.Y_Start + 764)
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 14, DiveLogVariables.Y_Start + 764, 18, 18))
            e.Graphics.DrawString("Thermals", DiveLogVariables.aBoxLabelFont, Brushes.Black, DiveLogVariables.X_Start + 35, DiveLogVariables.Y_Start + 788)
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 14, DiveLogVariables.Y_Start + 788, 18, 18))
            ' Gloves starts at 818, 30 below Thermals instead of 24, so these rows clear the suit
            ' box bottom at 810. The data block matches this by starting its next group at 822.
            e.Graphics.DrawString("Gloves", DiveLogVariables.aBoxLabelFont, Brushes.Black, DiveLogVariables.X_Start + 35, DiveLogVariables.Y_Start + 818)
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 14, DiveLogVariables.Y_Start + 818, 18, 18))
            e.Graphics.DrawString("Mittens", DiveLogVariables.aBoxLabelFont, Brushes.Black, DiveLogVariables.X_Start + 35, DiveLogVariables.Y_Start + 842)
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 14, DiveLogVariables.Y_Start + 842, 18, 18))
            e.Graphics.DrawString("Knife", DiveLogVariables.aBoxLabelFont, Brushes.Black, DiveLogVariables.X_Start + 35, DiveLogVariables.Y_Start + 866)
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 14, DiveLogVariables.Y_Start + 866, 18, 18))
            e.Graphics.DrawString("Boots", DiveLogVariables.aBoxLabelFont, Brushes.Black, DiveLogVariables.X_Start + 35, DiveLogVariables.Y_Start + 890)
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 14, DiveLogVariables.Y_Start + 890, 18, 18))
            e.Graphics.DrawString("Fins", DiveLogVariables.aBoxLabelFont, Brushes.Black, DiveLogVariables.X_Start + 35, DiveLogVariables.Y_Start + 914)
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 14, DiveLogVariables.Y_Start + 914, 18, 18))
            e.Graphics.DrawString("BCD", DiveLogVariables.aBoxLabelFont, Brushes.Black, DiveLogVariables.X_Start + 35, DiveLogVariables.Y_Start + 938)
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 14, DiveLogVariables.Y_Start + 938, 18, 18))
            e.Graphics.DrawString("SPG", DiveLogVariables.aBoxLabelFont, Brushes.Black, DiveLogVariables.X_Start + 35, DiveLogVariables.Y_Start + 962)
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 14, DiveLogVariables.Y_Start + 962, 18, 18))

            ' In the right column, the boxes sit at x 185 with labels at 206, in seventeen rows 24
            ' apart from 578 to 962.
            e.Graphics.DrawString("Compass", DiveLogVariables.aBoxLabelFont, Brushes.Black, DiveLogVariables.X_Start + 206, DiveLogVariables.Y_Start + 578)
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 185, DiveLogVariables.Y_Start + 578, 18, 18))
            e.Graphics.DrawString("Computer", DiveLogVariables.aBoxLabelFont, Brushes.Black, DiveLogVariables.X_Start + 206, DiveLogVariables.Y_Start + 602)
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 185, DiveLogVariables.Y_Start + 602, 18, 18))
            e.Graphics.DrawString("Strobe", DiveLogVariables.aBoxLabelFont, Brushes.Black, DiveLogVariables.X_Start + 206, DiveLogVariables.Y_Start + 626)
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 185, DiveLogVariables.Y_Start + 626, 18, 18))
            e.Graphics.DrawString("FlashLight", DiveLogVariables.aBoxLabelFont, Brushes.Black, DiveLogVariables.X_Start + 206, DiveLogVariables.Y_Start + 650)
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 185, DiveLogVariables.Y_Start + 650, 18, 18))
            ' The two FlashLight rows at 650 and 674 are filled from DiveKitTorch01 and
            ' DiveKitTorch02 in the data block.
            e.Graphics.DrawString("FlashLight", DiveLogVariables.aBoxLabelFont, Brushes.Black, DiveLogVariables.X_Start + 206, DiveLogVariables.Y_Start + 674)
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 185, DiveLogVariables.Y_Start + 674, 18, 18))
            e.Graphics.DrawString("Buoy", DiveLogVariables.aBoxLabelFont, Brushes.Black, DiveLogVariables.X_Start + 206, DiveLogVariables.Y_Start + 698)
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 185, DiveLogVariables.Y_Start + 698, 18, 18))
            e.Graphics.DrawString("Reel", DiveLogVariables.aBoxLabelFont, Brushes.Black, DiveLogVariables.X_Start + 206, DiveLogVariables.Y_Start + 722)
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 185, DiveLogVariables.Y_Start + 722, 18, 18))
            e.Graphics.DrawString("Net", DiveLogVariables.aBoxLabelFont, Brushes.Black, DiveLogVariables.X_Start + 206, DiveLogVariables.Y_Start + 746)
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 185, DiveLogVariables.Y_Start + 746, 18, 18))
            e.Graphics.DrawString("Slate", DiveLogVariables.aBoxLabelFont, Brushes.Black, DiveLogVariables.X_Start + 206, DiveLogVariables.Y_Start + 770)
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 185, DiveLogVariables.Y_Start + 770, 18, 18))
            e.Graphics.DrawString("Camera", DiveLogVariables.aBoxLabelFont, Brushes.Black, DiveLogVariables.X_Start + 206, DiveLogVariables.Y_Start + 794)
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 185, DiveLogVariables.Y_Start + 794, 18, 18))
            e.Graphics.DrawString("Video", DiveLogVariables.aBoxLabelFont, Brushes.Black, DiveLogVariables.X_Start + 206, DiveLogVariables.Y_Start + 818)
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 185, DiveLogVariables.Y_Start + 818, 18, 18))
            e.Graphics.DrawString("Spear Gun", DiveLogVariables.aBoxLabelFont, Brushes.Black, DiveLogVariables.X_Start + 206, DiveLogVariables.Y_Start + 842)
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 185, DiveLogVariables.Y_Start + 842, 18, 18))
            e.Graphics.DrawString("Scooter", DiveLogVariables.aBoxLabelFont, Brushes.Black, DiveLogVariables.X_Start + 206, DiveLogVariables.Y_Start + 866)
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 185, DiveLogVariables.Y_Start + 866, 18, 18))
            e.Graphics.DrawString("Buddy Line", DiveLogVariables.aBoxLabelFont, Brushes.Black, DiveLogVariables.X_Start + 206, DiveLogVariables.Y_Start + 890)
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 185, DiveLogVariables.Y_Start + 890, 18, 18))
            e.Graphics.DrawString("Flag", DiveLogVariables.aBoxLabelFont, Brushes.Black, DiveLogVariables.X_Start + 206, DiveLogVariables.Y_Start + 914)
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 185, DiveLogVariables.Y_Start + 914, 18, 18))
            e.Graphics.DrawString("CPR Mask", DiveLogVariables.aBoxLabelFont, Brushes.Black, DiveLogVariables.X_Start + 206, DiveLogVariables.Y_Start + 938)
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 185, DiveLogVariables.Y_Start + 938, 18, 18))
            e.Graphics.DrawString("Depth Guage", DiveLogVariables.aBoxLabelFont, Brushes.Black, DiveLogVariables.X_Start + 206, DiveLogVariables.Y_Start + 962)
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 185, DiveLogVariables.Y_Start + 962, 18, 18))

            e.Graphics.DrawString("Regulator(s)", DiveLogVariables.aBoxLabelFontR, Brushes.Black, DiveLogVariables.X_Start + 2, DiveLogVariables.Y_Start + 988)
            ' Two 177 by 70 regulator boxes sit side by side, at x 2 and 183.
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 2, DiveLogVariables.Y_Start + 1004, 177, 70))
            e.Graphics.DrawString("1st Stage", DiveLogVariables.aBoxLabelFont, Brushes.Black, DiveLogVariables.X_Start + 6, DiveLogVariables.Y_Start + 1008)
            ' Each stage has five tick boxes: two at x 6 under the label and three at x 94, in
            ' rows at 1008, 1030 and 1052. The label takes the top-left slot.
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 6, DiveLogVariables.Y_Start + 1030, 18, 18))
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 6, DiveLogVariables.Y_Start + 1052, 18, 18))
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 94, DiveLogVariables.Y_Start + 1008, 18, 18))
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 94, DiveLogVariables.Y_Start + 1030, 18, 18))
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 94, DiveLogVariables.Y_Start + 1052, 18, 18))
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 183, DiveLogVariables.Y_Start + 1004, 177, 70))
            ' The 2nd stage boxes repeat the 1st stage layout 181 further right, at x 187 and 275.
            e.Graphics.DrawString("2nd Stage", DiveLogVariables.aBoxLabelFont, Brushes.Black, DiveLogVariables.X_Start + 187, DiveLogVariables.Y_Start + 1008)
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 187, DiveLogVariables.Y_Start + 1030, 18, 18))
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 187, DiveLogVariables.Y_Start + 1052, 18, 18))
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 275, DiveLogVariables.Y_Start + 1008, 18, 18))
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 275, DiveLogVariables.Y_Start + 1030, 18, 18))
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 275, DiveLogVariables.Y_Start + 1052, 18, 18))

            e.Graphics.DrawString("Site Discription", DiveLogVariables.aBoxLabelFontR, Brushes.Black, DiveLogVariables.X_Start + 368, DiveLogVariables.Y_Start + 556)
            ' The site description box spans 368 to 802 and 572 to 716. The Notes box below is the
            ' same size and starts at 737.
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 368, DiveLogVariables.Y_Start + 572, 434, 144))
            e.Graphics.DrawString("Notes", DiveLogVariables.aBoxLabelFontR, Brushes.Black, DiveLogVariables.X_Start + 368, DiveLogVariables.Y_Start + 721)
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 368, DiveLogVariables.Y_Start + 737, 434, 144))

            e.Graphics.DrawString("Weights", DiveLogVariables.aBoxLabelFontR, Brushes.Black, DiveLogVariables.X_Start + 368, DiveLogVariables.Y_Start + 886)
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 368, DiveLogVariables.Y_Start + 902, 200, 28))
            e.Graphics.DrawString("Int:", DiveLogVariables.aBoxLabelFont, Brushes.Black, DiveLogVariables.X_Start + 380, DiveLogVariables.Y_Start + 910)
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 406, DiveLogVariables.Y_Start + 908, 18, 18))
            e.Graphics.DrawString("Belt:", DiveLogVariables.aBoxLabelFont, Brushes.Black, DiveLogVariables.X_Start + 438, DiveLogVariables.Y_Start + 910)
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 472, DiveLogVariables.Y_Start + 908, 18, 18))
            ' The 36-wide box from 500 to 536 takes WeightValueUpDown at x 504. WeightLabel.Text
            ' is drawn just after it, at 542.
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 500, DiveLogVariables.Y_Start + 906, 36, 20))
            e.Graphics.DrawString(WeightLabel.Text, DiveLogVariables.aBoxLabelFont, Brushes.Black, DiveLogVariables.X_Start + 542, DiveLogVariables.Y_Start + 908)

            e.Graphics.DrawString("Total Dive Time", DiveLogVariables.aBoxLabelFontR, Brushes.Black, DiveLogVariables.X_Start + 692, DiveLogVariables.Y_Start + 886)
            ' The Total Dive Time box spans 692 to 802 and 902 to 954. Its Hours box is at 906 and
            ' its Minutes box at 930, and the data block writes both values at x 764.
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 692, DiveLogVariables.Y_Start + 902, 110, 52))
            e.Graphics.DrawString("Hours:", DiveLogVariables.aBoxLabelFont, Brushes.Black, DiveLogVariables.X_Start + 704, DiveLogVariables.Y_Start + 908)
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 750, DiveLogVariables.Y_Start + 906, 46, 20))
            e.Graphics.DrawString("Minutes:", DiveLogVariables.aBoxLabelFont, Brushes.Black, DiveLogVariables.X_Start + 692, DiveLogVariables.Y_Start + 930)
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 750, DiveLogVariables.Y_Start + 930, 46, 20))

            e.Graphics.DrawString("Authentication", DiveLogVariables.aBoxLabelFontR, Brushes.Black, DiveLogVariables.X_Start + 368, DiveLogVariables.Y_Start + 943)
            ' The Authentication box runs from 959 to 1074. Its rows sit at 965, 996 and 1027, 31
            ' apart, and the signature text is at 1055.
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 368, DiveLogVariables.Y_Start + 959, 434, 115))
            e.Graphics.DrawString("Buddy Name:", DiveLogVariables.aBoxLabelFont, Brushes.Black, DiveLogVariables.X_Start + 370, DiveLogVariables.Y_Start + 969)
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 462, DiveLogVariables.Y_Start + 965, 165, 24))
            e.Graphics.DrawString("Training:", DiveLogVariables.aBoxLabelFont, Brushes.Black, DiveLogVariables.X_Start + 635, DiveLogVariables.Y_Start + 969)
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 695, DiveLogVariables.Y_Start + 965, 100, 24))


            e.Graphics.DrawString("Qualification:", DiveLogVariables.aBoxLabelFont, Brushes.Black, DiveLogVariables.X_Start + 370, DiveLogVariables.Y_Start + 1000)
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 462, DiveLogVariables.Y_Start + 996, 250, 24))
            e.Graphics.DrawString("Cert No.:", DiveLogVariables.aBoxLabelFont, Brushes.Black, DiveLogVariables.X_Start + 370, DiveLogVariables.Y_Start + 1031)
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(DiveLogVariables.X_Start + 462, DiveLogVariables.Y_Start + 1027, 100, 24))
            e.Graphics.DrawString("Signature:", DiveLogVariables.aBoxLabelFont, Brushes.Black, DiveLogVariables.X_Start + 510, DiveLogVariables.Y_Start + 1055)

            e.Graphics.DrawString("Unit Of Mesure:", DiveLogVariables.aBoxLabelFont8i, Brushes.Black, DiveLogVariables.X_Start + 0, DiveLogVariables.Y_Start + 1080)
            ' aChosenMesurement is a plain string. The data block uses the same "Metric" test to
            ' choose the depth scale and how the surface temperature is read.
            If DiveLogVariables.aChosenMesurement = "Metric" Then
                ' The units legend is drawn only for "Metric" or "Imperial"; any other setting
                ' leaves the line blank. The RectangleF lets the long text wrap onto a second line
                ' within 36 units.
                e.Graphics.DrawString("Tank Size = Liter, Tank Pressure = BAR, FO2 = %, Depth = Meter, Temperature = Celsius, " & DiveLogVariables.aPGLable & " = " & SetOrganizationProfileComboBox.Text & ", O2 = %, Weight = Kilogram", DiveLogVariables.aBoxLabelFont, Brushes.Black, New RectangleF(DiveLogVariables.X_Start + 85, DiveLogVariables.Y_Start + 1080, 600, 36))
            End If
            If DiveLogVariables.aChosenMesurement = "Imperial" Then
                e.Graphics.DrawString("Tank Size = Cubic Feet, Tank Pressure = PSI, FO2 = %, Depth = Feet, Temperature = Fahrenheit, " & DiveLogVariables.aPGLable & " = " & SetOrganizationProfileComboBox.Text & ", O2 = %, Weight = Pound", DiveLogVariables.aBoxLabelFont, Brushes.Black, New RectangleF(DiveLogVariables.X_Start + 85, DiveLogVariables.Y_Start + 1080, 650, 36))
            End If

            e.Graphics.DrawString("This Log Belongs To:", DiveLogVariables.aBoxLabelFont8i, Brushes.Black, DiveLogVariables.X_Start + 0, DiveLogVariables.Y_Start + 1115)
            ' The owner's details come from the form's name label and e-mail box text at print
            ' time, drawn in blue beside the caption.
            e.Graphics.DrawString(UserNameTextLabel.Text, DiveLogVariables.aBoxFillFont, Brushes.Blue, DiveLogVariables.X_Start + 115, DiveLogVariables.Y_Start + 1115)
            e.Graphics.DrawString(SetEMailTextBox.Text, DiveLogVariables.aBoxLabelFont, Brushes.Blue, DiveLogVariables.X_Start + 115, DiveLogVariables.Y_Start + 1130)


            ' Dividing by aPageScale converts the printable height into the scaled units now in
            ' force. These two lines therefore sit 30 and 15 units above the bottom. x is 0, not
            ' X_Start, so the margin option does not move them.
            e.Graphics.DrawString("BETA VERSION", DiveLogVariables.aBoxLabelFontR, Brushes.Red, 0, DiveLogVariables.aMaxPrintHight / DiveLogVariables.aPageScale - 30)
            ' Me.ProductVersion is read from the running assembly, so the printed build follows
            ' the program's own version information.
            e.Graphics.DrawString("Printed Using: Sollatec Dive Log 4      (Build " & Me.ProductVersion & ")", DiveLogVariables.aFont6, Brushes.Black, 0, DiveLogVariables.aMaxPrintHight / DiveLogVariables.aPageScale - 15)
        End If
        ' Recorded values, each placed a few units inside the box the form block draws for it.
        If PrintDataCheckBox.Checked = True Then

            ' Date order follows aChosenFlag. If it is neither flag value, the date box stays
            ' empty.
            If DiveLogVariables.aChosenFlag = "UKFlag" Then
                e.Graphics.DrawString(Format(DiveDateTimePicker.Value, "dd/MM/yyyy"), DiveLogVariables.aBoxFillFont, Brushes.Blue, DiveLogVariables.X_Start + 66, DiveLogVariables.Y_Start + 44)
            End If
            ' The two tests are separate Ifs. aChosenFlag holds one value at a time, so at most
            ' one date is printed.
            If DiveLogVariables.aChosenFlag = "USFlag" Then
                e.Graphics.DrawString(Format(DiveDateTimePicker.Value, "MM/dd/yyyy"), DiveLogVariables.aBoxFillFont, Brushes.Blue, DiveLogVariables.X_Start + 66, DiveLogVariables.Y_Start + 44)
            End If
            ' Comparing Text with 0 converts the text to a number, so these boxes must hold
            ' numeric text or be empty when printing. The altitude is printed only when a position is given,
            ' not on its own value.
            If (NorthernTextBox.Text <> "" AndAlso NorthernTextBox.Text <> 0) Or (EasternTextBox.Text <> "" AndAlso EasternTextBox.Text <> 0) Then
                ' Or does not short-circuit, so both halves are evaluated. The AndAlso inside each
                ' half keeps an empty box away from the numeric comparison. With N "0" and E "12",
                ' the second half is true, so N's "0" is still printed.
                e.Graphics.DrawString(NorthernTextBox.Text, DiveLogVariables.aBoxFillFont, Brushes.Blue, DiveLogVariables.X_Start + 226, DiveLogVariables.Y_Start + 44)
            End If
            If (NorthernTextBox.Text <> "" AndAlso NorthernTextBox.Text <> 0) Or (EasternTextBox.Text <> "" AndAlso EasternTextBox.Text <> 0) Then
                e.Graphics.DrawString(EasternTextBox.Text, DiveLogVariables.aBoxFillFont, Brushes.Blue, DiveLogVariables.X_Start + 366, DiveLogVariables.Y_Start + 44)
            End If
            If (NorthernTextBox.Text <> "" AndAlso NorthernTextBox.Text <> 0) Or (EasternTextBox.Text <> "" AndAlso EasternTextBox.Text <> 0) Then
                e.Graphics.DrawString(AltitudeTextBox.Text, DiveLogVariables.aBoxFillFont, Brushes.Blue, DiveLogVariables.X_Start + 500, DiveLogVariables.Y_Start + 44)
            End If
            ' The dive number is printed without any check, even when empty.
            e.Graphics.DrawString(DiveNumberTextBox.Text, DiveLogVariables.aBoxFillFont, Brushes.Blue, DiveLogVariables.X_Start + 714, DiveLogVariables.Y_Start + 44)

            ' The site name goes at (66, 74), 10 in from the site box at 56.
            e.Graphics.DrawString(DiveSiteNameTextBox.Text, DiveLogVariables.aBoxFillFont, Brushes.Blue, DiveLogVariables.X_Start + 66, DiveLogVariables.Y_Start + 74)
            e.Graphics.DrawString(PPVLabel.Text, DiveLogVariables.aBoxFillFont, Brushes.Blue, DiveLogVariables.X_Start + 82, DiveLogVariables.Y_Start + 106)

            ' Ticks for the type rows start at (74, 182), 2 right of and 4 below the box origin
            ' (72, 178), and use the same 22 spacing.
            e.Graphics.TranslateTransform(DiveLogVariables.X_Start + 74, DiveLogVariables.Y_Start + 182)
            If DiveTypeCheckBox1.Checked = True Then
                ' DarkBlue02 is the shared pen for every tick in this block.
                e.Graphics.DrawPath(DiveLogVariables.DarkBlue02, DiveLogVariables.PathTick)
            End If
            ' Each move runs outside the If, so every row keeps its place whether or not the row
            ' above is ticked.
            e.Graphics.TranslateTransform(0, 22)
            If DiveTypeCheckBox2.Checked = True Then
                e.Graphics.DrawPath(DiveLogVariables.DarkBlue02, DiveLogVariables.PathTick)
            End If
            e.Graphics.TranslateTransform(0, 22)
            If DiveTypeCheckBox3.Checked = True Then
                e.Graphics.DrawPath(DiveLogVariables.DarkBlue02, DiveLogVariables.PathTick)
            End If
            e.Graphics.TranslateTransform(0, 22)
            If DiveTypeCheckBox4.Checked = True Then
                e.Graphics.DrawPath(DiveLogVariables.DarkBlue02, DiveLogVariables.PathTick)
            End If
            e.Graphics.TranslateTransform(0, 22)
            If DiveTypeCheckBox5.Checked = True Then
                e.Graphics.DrawPath(DiveLogVariables.DarkBlue02, DiveLogVariables.PathTick)
            End If
            e.Graphics.TranslateTransform(0, 22)
            If DiveTypeCheckBox6.Checked = True Then
                e.Graphics.DrawPath(DiveLogVariables.DarkBlue02, DiveLogVariables.PathTick)
            End If
            e.Graphics.TranslateTransform(0, 22)
            If DiveTypeCheckBox7.Checked = True Then
                e.Graphics.DrawPath(DiveLogVariables.DarkBlue02, DiveLogVariables.PathTick)
            End If
            e.Graphics.TranslateTransform(0, 22)
            If DiveTypeCheckBox8.Checked = True Then
                e.Graphics.DrawPath(DiveLogVariables.DarkBlue02, DiveLogVariables.PathTick)
            End If

            ' 182 + 7 * 22 = 336 reverses the moves above.
            e.Graphics.TranslateTransform(-DiveLogVariables.X_Start - 74, -DiveLogVariables.Y_Start - 336)

            ' The tests against "0" are exact text matches. "0" hides the value, but "0.0" or " 0"
            ' would still be printed.
            If PPMainSizeLabel1.Text <> "0" Then
                ' Size values go 4 right of each size box at 180, level with the box top.
                e.Graphics.DrawString(PPMainSizeLabel1.Text, DiveLogVariables.aBoxFillFont, Brushes.Blue, DiveLogVariables.X_Start + 184, DiveLogVariables.Y_Start + 172)
            End If
            ' The main-tank FO2 is always printed, once, in the middle of the single 44-high box
            ' that Main(1) and Main(2) share.
            e.Graphics.DrawString(MainTankFO2ComboBox.Text, DiveLogVariables.aBoxFillFont, Brushes.Blue, DiveLogVariables.X_Start + 218, DiveLogVariables.Y_Start + 185)
            If MainTankStartPressureTextBox.Text <> "0" Then
                ' The main start, end and used pressures go at y 185, inside the 44-high main box,
                ' and are printed once for both main tanks.
                e.Graphics.DrawString(MainTankStartPressureTextBox.Text, DiveLogVariables.aBoxFillFont, Brushes.Blue, DiveLogVariables.X_Start + 260, DiveLogVariables.Y_Start + 185)
            End If
            If MainTankEndPressureTextBox.Text <> "0" Then
                e.Graphics.DrawString(MainTankEndPressureTextBox.Text, DiveLogVariables.aBoxFillFont, Brushes.Blue, DiveLogVariables.X_Start + 316, DiveLogVariables.Y_Start + 185)
            End If
            If MainTankUsedPressureLabel.Text <> "0" Then
                e.Graphics.DrawString(MainTankUsedPressureLabel.Text, DiveLogVariables.aBoxFillFont, Brushes.Blue, DiveLogVariables.X_Start + 366, DiveLogVariables.Y_Start + 185)
            End If
            If PPMainSizeLabel2.Text <> "0" Then
                e.Graphics.DrawString(PPMainSizeLabel2.Text, DiveLogVariables.aBoxFillFont, Brushes.Blue, DiveLogVariables.X_Start + 184, DiveLogVariables.Y_Start + 196)
            End If

            If PPPonySizeLabel.Text <> "0" Then
                e.Graphics.DrawString(PPPonySizeLabel.Text, DiveLogVariables.aBoxFillFont, Brushes.Blue, DiveLogVariables.X_Start + 184, DiveLogVariables.Y_Start + 220)
            End If
            ' Pony FO2 depends on the pony checkbox, while its size and pressures depend only on
            ' their "0" text.
            If PonyTankCheckBox.Checked = True Then
                ' The pony values sit in row 220, the same row as the pony size box.
                e.Graphics.DrawString(PonyTankFO2ComboBox.Text, DiveLogVariables.aBoxFillFont, Brushes.Blue, DiveLogVariables.X_Start + 218, DiveLogVariables.Y_Start + 220)
            End If
            If PonyTankStartPressureTextBox.Text <> "0" Then
                e.Graphics.DrawString(PonyTankStartPressureTextBox.Text, DiveLogVariables.aBoxFillFont, Brushes.Blue, DiveLogVariables.X_Start + 260, DiveLogVariables.Y_Start + 220)
            End If
            If PonyTankEndPressureTextBox.Text <> "0" Then
                e.Graphics.DrawString(PonyTankEndPressureTextBox.Text, DiveLogVariables.aBoxFillFont, Brushes.Blue, DiveLogVariables.X_Start + 316, DiveLogVariables.Y_Start + 220)
            End If
            If PonyTankUsedPressureLabel.Text <> "0" Then
                e.Graphics.DrawString(PonyTankUsedPressureLabel.Text, DiveLogVariables.aBoxFillFont, Brushes.Blue, DiveLogVariables.X_Start + 366, DiveLogVariables.Y_Start + 220)
            End If
            If PPDeConSize1Label.Text <> "0" Then
                e.Graphics.DrawString(PPDeConSize1Label.Text, DiveLogVariables.aBoxFillFont, Brushes.Blue, DiveLogVariables.X_Start + 184, DiveLogVariables.Y_Start + 244)
            End If
            ' Same rule for the first decon tank: FO2 follows the checkbox, the other values
            ' follow their text.
            If DeconTank1CheckBox.Checked = True Then
                e.Graphics.DrawString(Decon1FO2ComboBox.Text, DiveLogVariables.aBoxFillFont, Brushes.Blue, DiveLogVariables.X_Start + 218, DiveLogVariables.Y_Start + 244)
            End If
            If Decon1TankStartPressureTextBox.Text <> "0" Then
                e.Graphics.DrawString(Decon1TankStartPressureTextBox.Text, DiveLogVariables.aBoxFillFont, Brushes.Blue, DiveLogVariables.X_Start + 260, DiveLogVariables.Y_Start + 244)
            End If
            If Decon1TankEndPressureTextBox.Text <> "0" Then
                e.Graphics.DrawString(Decon1TankEndPressureTextBox.Text, DiveLogVariables.aBoxFillFont, Brushes.Blue, DiveLogVariables.X_Start + 316, DiveLogVariables.Y_Start + 244)
            End If
            If Decon1TankUsedPressureLabel.Text <> "0" Then
                e.Graphics.DrawString(Decon1TankUsedPressureLabel.Text, DiveLogVariables.aBoxFillFont, Brushes.Blue, DiveLogVariables.X_Start + 366, DiveLogVariables.Y_Start + 244)
            End If
            If PPDeConSize2Label.Text <> "0" Then
                e.Graphics.DrawString(PPDeConSize2Label.Text, DiveLogVariables.aBoxFillFont, Brushes.Blue, DiveLogVariables.X_Start + 184, DiveLogVariables.Y_Start + 268)
            End If
            If DeconTank2CheckBox.Checked = True Then
                e.Graphics.DrawString(Decon2FO2ComboBox.Text, DiveLogVariables.aBoxFillFont, Brushes.Blue, DiveLogVariables.X_Start + 218, DiveLogVariables.Y_Start + 268)
            End If
            If Decon2TankStartPressureTextBox.Text <> "0" Then
                e.Graphics.DrawString(Decon2TankStartPressureTextBox.Text, DiveLogVariables.aBoxFillFont, Brushes.Blue, DiveLogVariables.X_Start + 260, DiveLogVariables.Y_Start + 268)
            End If
            If Decon2TankEndPressureTextBox.Text <> "0" Then
                e.Graphics.DrawString(Decon2TankEndPressureTextBox.Text, DiveLogVariables.aBoxFillFont, Brushes.Blue, DiveLogVariables.X_Start + 316, DiveLogVariables.Y_Start + 268)
            End If
            If Decon2TankUsedPressureLabel.Text <> "0" Then
                e.Graphics.DrawString(Decon2TankUsedPressureLabel.Text, DiveLogVariables.aBoxFillFont, Brushes.Blue, DiveLogVariables.X_Start + 366, DiveLogVariables.Y_Start + 268)
            End If
            ' The air temperature goes at (148, 328), 8 in and 4 down from its box at (140, 324).
            If AirTempTextBox.Text <> "0" Then
                e.Graphics.DrawString(AirTempTextBox.Text, DiveLogVariables.aBoxFillFont, Brushes.Blue, DiveLogVariables.X_Start + 148, DiveLogVariables.Y_Start + 328)
            End If

            If SurfaceTempTextBox.Text <> "0" Then
                e.Graphics.DrawString(SurfaceTempTextBox.Text, DiveLogVariables.aBoxFillFont, Brushes.Blue, DiveLogVariables.X_Start + 262, DiveLogVariables.Y_Start + 328)
            End If

            If BottomTempTextBox.Text <> "0" Then
                e.Graphics.DrawString(BottomTempTextBox.Text, DiveLogVariables.aBoxFillFont, Brushes.Blue, DiveLogVariables.X_Start + 372, DiveLogVariables.Y_Start + 328)
            End If
            ' The surface interval, time in and time out are printed as their pickers display
            ' them, with no zero check.
            e.Graphics.DrawString(SurfaceIntervalDateTimePicker.Text, DiveLogVariables.aBoxFillFont, Brushes.Blue, DiveLogVariables.X_Start + 274, DiveLogVariables.Y_Start + 106)
            e.Graphics.DrawString(TimeInDateTimePicker.Text, DiveLogVariables.aBoxFillFont, Brushes.Blue, DiveLogVariables.X_Start + 408, DiveLogVariables.Y_Start + 106)
            ' The start group text goes into the 28-wide box at 506.
            e.Graphics.DrawString(StartPGComboBox.Text, DiveLogVariables.aBoxFillFont, Brushes.Blue, DiveLogVariables.X_Start + 510, DiveLogVariables.Y_Start + 106)
            If StartO2NumericUpDown.Text <> "0" Then
                e.Graphics.DrawString(StartO2NumericUpDown.Text, DiveLogVariables.aBoxFillFont, Brushes.Blue, DiveLogVariables.X_Start + 580, DiveLogVariables.Y_Start + 106)
            End If
            e.Graphics.DrawString(TimeOutDateTimePicker.Text, DiveLogVariables.aBoxFillFont, Brushes.Blue, DiveLogVariables.X_Start + 736, DiveLogVariables.Y_Start + 106)

            ' Depth 1, bottom time 1 and the end values are printed even when zero.
            e.Graphics.DrawString(DepthNumericUpDown1.Text, DiveLogVariables.aBoxFillFont, Brushes.Blue, DiveLogVariables.X_Start + 472, DiveLogVariables.Y_Start + 268)

            e.Graphics.DrawString(BottomTimePicker1.Text, DiveLogVariables.aBoxFillFont, Brushes.Blue, DiveLogVariables.X_Start + 484, DiveLogVariables.Y_Start + 318)
            ' The end group and end O2 for level 1 go in the row at 348, in the boxes at 512 and
            ' 576.
            e.Graphics.DrawString(EndPGComboBox1.Text, DiveLogVariables.aBoxFillFont, Brushes.Blue, DiveLogVariables.X_Start + 516, DiveLogVariables.Y_Start + 348)
            e.Graphics.DrawString(EndO2NumericUpDown1.Text, DiveLogVariables.aBoxFillFont, Brushes.Blue, DiveLogVariables.X_Start + 580, DiveLogVariables.Y_Start + 348)
            If ProfileTypeRadioButton2.Checked = True Then
                ' Depths 2 and 3 are compared as numbers. They are printed only in multilevel
                ' mode, and only when not zero.
                If DepthNumericUpDown2.Text <> 0 Then
                    ' The depth 2 value goes at (552, 230), 4 inside its box at (548, 226).
                    e.Graphics.DrawString(DepthNumericUpDown2.Text, DiveLogVariables.aBoxFillFont, Brushes.Blue, DiveLogVariables.X_Start + 552, DiveLogVariables.Y_Start + 230)
                End If
                ' Only the exact text "00:00" hides the time, so this depends on the picker's
                ' display format. Another format would print a zero time.
                If BottomTimePicker2.Text <> "00:00" Then
                    e.Graphics.DrawString(BottomTimePicker2.Text, DiveLogVariables.aBoxFillFont, Brushes.Blue, DiveLogVariables.X_Start + 564, DiveLogVariables.Y_Start + 280)
                End If
                ' The end group and O2 for level 2 have no zero check. They are printed whenever
                ' multilevel mode is on.
                e.Graphics.DrawString(EndPGComboBox2.Text, DiveLogVariables.aBoxFillFont, Brushes.Blue, DiveLogVariables.X_Start + 596, DiveLogVariables.Y_Start + 310)
                e.Graphics.DrawString(EndO2NumericUpDown2.Text, DiveLogVariables.aBoxFillFont, Brushes.Blue, DiveLogVariables.X_Start + 660, DiveLogVariables.Y_Start + 310)
                If DepthNumericUpDown3.Text <> 0 Then
                    e.Graphics.DrawString(DepthNumericUpDown3.Text, DiveLogVariables.aBoxFillFont, Brushes.Blue, DiveLogVariables.X_Start + 632, DiveLogVariables.Y_Start + 192)
                End If
                If BottomTimePicker3.Text <> "00:00" Then
                    e.Graphics.DrawString(BottomTimePicker3.Text, DiveLogVariables.aBoxFillFont, Brushes.Blue, DiveLogVariables.X_Start + 644, DiveLogVariables.Y_Start + 242)
                End If
                e.Graphics.DrawString(EndPGComboBox3.Text, DiveLogVariables.aBoxFillFont, Brushes.Blue, DiveLogVariables.X_Start + 676, DiveLogVariables.Y_Start + 272)
                e.Graphics.DrawString(EndO2NumericUpDown3.Text, DiveLogVariables.aBoxFillFont, Brushes.Blue, DiveLogVariables.X_Start + 740, DiveLogVariables.Y_Start + 272)
            End If

            ' The safety stop time goes in the box at (734, 172). As with the bottom-time pickers,
            ' only "00:00" hides it.
            If SafetyStopDateTimePicker01.Text <> "00:00" Then
                e.Graphics.DrawString(SafetyStopDateTimePicker01.Text, DiveLogVariables.aBoxFillFont, Brushes.Blue, DiveLogVariables.X_Start + 740, DiveLogVariables.Y_Start + 176)
            End If

            ' aBrush is one shared brush, recoloured before each string so every printed value
            ' takes the colour its label shows on screen. The colour must be set again before each
            ' DrawString.
            DiveLogVariables.aBrush.Color = ProfileRNTLabel.ForeColor
            ' Three small lines sit above the descent, at y 135, 145 and 155, each 4 further left
            ' than the one above. They are filled from ProfileRNTLabel, ProfileNoStopLabel and
            ' ProfileWithStopLabel.
            e.Graphics.DrawString(ProfileRNTLabel.Text, DiveLogVariables.aTinyLabelFont, DiveLogVariables.aBrush, DiveLogVariables.X_Start + 514, DiveLogVariables.Y_Start + 135)
            DiveLogVariables.aBrush.Color = ProfileNoStopLabel.ForeColor
            e.Graphics.DrawString(ProfileNoStopLabel.Text, DiveLogVariables.aTinyLabelFont, DiveLogVariables.aBrush, DiveLogVariables.X_Start + 510, DiveLogVariables.Y_Start + 145)
            DiveLogVariables.aBrush.Color = ProfileWithStopLabel.ForeColor
            e.Graphics.DrawString(ProfileWithStopLabel.Text, DiveLogVariables.aTinyLabelFont, DiveLogVariables.aBrush, DiveLogVariables.X_Start + 506, DiveLogVariables.Y_Start + 155)
            DiveLogVariables.aBrush.Color = DiveRNTLabel1.ForeColor
            ' The level-1 group spans 221 to 241, just above the Depth label at 251. Level 2 sits
            ' 38 higher and 80 right (183 to 203), and level 3 another 38 higher and 80 right (145
            ' to 165).
            e.Graphics.DrawString(DiveRNTLabel1.Text, DiveLogVariables.aTinyLabelFont, DiveLogVariables.aBrush, DiveLogVariables.X_Start + 480, DiveLogVariables.Y_Start + 221)
            DiveLogVariables.aBrush.Color = DiveNStopBTLLabel1.ForeColor
            e.Graphics.DrawString(DiveNStopBTLLabel1.Text, DiveLogVariables.aTinyLabelFont, DiveLogVariables.aBrush, DiveLogVariables.X_Start + 476, DiveLogVariables.Y_Start + 231)
            DiveLogVariables.aBrush.Color = DiveWStopBTLLabel1.ForeColor
            e.Graphics.DrawString(DiveWStopBTLLabel1.Text, DiveLogVariables.aTinyLabelFont, DiveLogVariables.aBrush, DiveLogVariables.X_Start + 472, DiveLogVariables.Y_Start + 241)
            If ProfileTypeRadioButton2.Checked = True Then
                DiveLogVariables.aBrush.Color = DiveRNTLabel2.ForeColor
                e.Graphics.DrawString(DiveRNTLabel2.Text, DiveLogVariables.aTinyLabelFont, DiveLogVariables.aBrush, DiveLogVariables.X_Start + 560, DiveLogVariables.Y_Start + 183)
                DiveLogVariables.aBrush.Color = DiveNStopBTLLabel2.ForeColor
                e.Graphics.DrawString(DiveNStopBTLLabel2.Text, DiveLogVariables.aTinyLabelFont, DiveLogVariables.aBrush, DiveLogVariables.X_Start + 556, DiveLogVariables.Y_Start + 193)
                DiveLogVariables.aBrush.Color = DiveWStopBTLLabel2.ForeColor
                e.Graphics.DrawString(DiveWStopBTLLabel2.Text, DiveLogVariables.aTinyLabelFont, DiveLogVariables.aBrush, DiveLogVariables.X_Start + 552, DiveLogVariables.Y_Start + 203)
                DiveLogVariables.aBrush.Color = DiveRNTLabel3.ForeColor
                e.Graphics.DrawString(DiveRNTLabel3.Text, DiveLogVariables.aTinyLabelFont, DiveLogVariables.aBrush, DiveLogVariables.X_Start + 640, DiveLogVariables.Y_Start + 145)
                DiveLogVariables.aBrush.Color = DiveNStopBTLLabel3.ForeColor
                e.Graphics.DrawString(DiveNStopBTLLabel3.Text, DiveLogVariables.aTinyLabelFont, DiveLogVariables.aBrush, DiveLogVariables.X_Start + 636, DiveLogVariables.Y_Start + 155)
                DiveLogVariables.aBrush.Color = DiveWStopBTLLabel3.ForeColor
                e.Graphics.DrawString(DiveWStopBTLLabel3.Text, DiveLogVariables.aTinyLabelFont, DiveLogVariables.aBrush, DiveLogVariables.X_Start + 632, DiveLogVariables.Y_Start + 165)
            End If

            ' The TNT value is printed only while its label is visible on the form.
            If ProfileTNTLabel.Visible = True Then
                DiveLogVariables.aBrush.Color = ProfileTNTLabel.ForeColor
                ' The TNT value goes at (546, 320), right of the bottom-time box, which ends at
                ' 540.
                e.Graphics.DrawString(ProfileTNTLabel.Text, DiveLogVariables.aTinyLabelFont, DiveLogVariables.aBrush, DiveLogVariables.X_Start + 546, DiveLogVariables.Y_Start + 320)
            End If

            ' Centred in the SAC box via FormatTextCenter. A "0" value leaves the box empty.
            If MainTankSACLabel.Text <> "0" Then
                e.Graphics.DrawString(MainTankSACLabel.Text, DiveLogVariables.aBoxFillFont, Brushes.Blue, New Rectangle(DiveLogVariables.X_Start + 750, DiveLogVariables.Y_Start + 344, 50, 26), DiveLogVariables.FormatTextCenter)
            End If

            Dim aBottomTime As Date
            Dim aBottomHrs, aBottomminutes As Integer
            aBottomTime = BottomTimePicker1.Value
            ' Hour runs from 0 to 23 and Minute from 0 to 59, so each picker gives at most 23 * 60
            ' + 59 = 1439 minutes.
            aBottomHrs = aBottomTime.Hour
            aBottomminutes = aBottomTime.Minute
            ' The * and + operators turn the ToString results back into numbers, so a picker
            ' showing 01:25 gives 1 * 60 + 25 = 85 minutes. Seconds on the picker are dropped.
            DiveLogVariables.aDiveBottomTimeInMinutes1 = aBottomHrs.ToString * 60 + aBottomminutes.ToString

            aBottomTime = BottomTimePicker2.Value
            aBottomHrs = aBottomTime.Hour
            aBottomminutes = aBottomTime.Minute
            ' Same conversion for the second picker. It runs whatever the profile type is.
            DiveLogVariables.aDiveBottomTimeInMinutes2 = aBottomHrs.ToString * 60 + aBottomminutes.ToString

            aBottomTime = BottomTimePicker3.Value
            aBottomHrs = aBottomTime.Hour
            aBottomminutes = aBottomTime.Minute
            ' The third picker uses the same conversion. All three results feed DiveMinutes below.
            DiveLogVariables.aDiveBottomTimeInMinutes3 = aBottomHrs.ToString * 60 + aBottomminutes.ToString

            ' With fewer than three counted rows, the placeholder text is printed instead of
            ' curves.
            If DiveLogVariables.aDiveComputerProfileRowCount > 2 Then

                ' Assigning the up-down text to DiveDepth converts it to a number. Only level 1's
                ' depth sets the vertical scale, even in multilevel mode, so every sample is
                ' scaled against it.
                DiveLogVariables.DiveDepth = DepthNumericUpDown1.Text
                ' A zero logged depth sets the factor to 0 instead of dividing by it. Every depth
                ' point then lies on the surface line at Y_Start + 385.
                If DiveLogVariables.DiveDepth = 0 Then
                    DiveLogVariables.DevideDepthBy = 0
                Else
                    If DiveLogVariables.aChosenMesurement = "Metric" Then
                        ' Scales depth to the chart and assumes column 3 of the computer grid
                        ' holds feet. A sample equal to the logged depth lands 160 units below the
                        ' chart top in either mode. Metric: 30 m gives 30.48 / 30 * 1.6 ≈ 1.626
                        ' per unit, 30 m is about 98.4 ft, and 98.4 * 1.626 ≈ 160. Imperial: 100
                        ' ft gives 1.6 per unit, and 100 * 1.6 = 160. The chart runs from Y_Start
                        ' + 380 to + 554, so a sample more than about 5% deeper than the logged
                        ' depth falls below the box.
                        DiveLogVariables.DevideDepthBy = 30.48 / DiveLogVariables.DiveDepth * 1.6
                    Else
                        DiveLogVariables.DevideDepthBy = 100 / DiveLogVariables.DiveDepth * 1.6
                    End If
                End If
                ' All three bottom times are summed for the time axis, whichever profile type is
                ' selected.
                DiveLogVariables.DiveMinutes = DiveLogVariables.aDiveBottomTimeInMinutes1 + DiveLogVariables.aDiveBottomTimeInMinutes2 + DiveLogVariables.aDiveBottomTimeInMinutes3
                ' A zero total time sets the factor to 0, so every point of every curve falls on x
                ' = X_Start + 5.
                If DiveLogVariables.DiveMinutes = 0 Then
                    DiveLogVariables.DevideTimeBy = 0
                Else
                    ' Column 2 is scaled as seconds, because the summed bottom minutes are
                    ' multiplied by 60. The whole bottom time spans 460 * 1.55 = 713 units, so the
                    ' curves run from X_Start + 5 to about X_Start + 718 inside the 732-wide
                    ' chart. For 45 minutes, 460 / 2700 * 1.55 ≈ 0.264 units per second. Samples
                    ' later than the summed bottom time reach past that point.
                    DiveLogVariables.DevideTimeBy = 460 / (DiveLogVariables.DiveMinutes * 60) * 1.55
                End If

                ' An empty box starts the temperature curve at 0, as on the profile panel.
                If SurfaceTempTextBox.Text = "" Then
                    DiveLogVariables.SurfaceTemp = 0
                ElseIf DiveLogVariables.aChosenMesurement = "Metric" Then
                    ' Only in imperial mode is the surface reading converted to Celsius, so the
                    ' start of the temperature curve matches the converted computer values. 68 °F
                    ' gives 20, which starts at Y_Start + 480.
                    DiveLogVariables.SurfaceTemp = SurfaceTempTextBox.Text
                Else
                    DiveLogVariables.SurfaceTemp = (SurfaceTempTextBox.Text - 32) * 5 / 9
                End If
                ' Plots rows 0 through aDiveComputerProfileRowCount - 2, so the last counted row
                ' is never drawn. With the guard above, at least two rows are plotted.
                For DiveLogVariables.RowNumber = 0 To DiveLogVariables.aDiveComputerProfileRowCount - 2
                    ' Cells are read by index: column 2 is time, 3 depth, 4 temperature, 5 tissue
                    ' loading and 6 oxygen loading. Reordering the grid columns changes what is
                    ' plotted.
                    DiveLogVariables.DiveTimeArray1 = DiveLogVariables.DiveProfileComputerDataGridView.Rows(DiveLogVariables.RowNumber).Cells(2).Value
                    DiveLogVariables.DiveDepthArray1 = DiveLogVariables.DiveProfileComputerDataGridView.Rows(DiveLogVariables.RowNumber).Cells(3).Value
                    ' Column 4 is always converted from Fahrenheit to Celsius, whatever
                    ' aChosenMesurement says. 68 becomes (68 - 32) * 5 / 9 = 20 and is plotted at
                    ' Y_Start + 500 - 20 = 480.
                    DiveLogVariables.DiveTempArray1 = (DiveLogVariables.DiveProfileComputerDataGridView.Rows(DiveLogVariables.RowNumber).Cells(4).Value - 32) * 5 / 9
                    DiveLogVariables.aTLValue = DiveLogVariables.DiveProfileComputerDataGridView.Rows(DiveLogVariables.RowNumber).Cells(5).Value
                    ' Loading values are scaled by 13.75 for tissue and 27.5 for oxygen, then
                    ' drawn upward from Y_Start + 550. A tissue value of 8 rises 110 units to
                    ' Y_Start + 440, and an oxygen value of 4 reaches the same height.
                    DiveLogVariables.TLBG1 = DiveLogVariables.aTLValue * 13.75
                    DiveLogVariables.aO2Value = DiveLogVariables.DiveProfileComputerDataGridView.Rows(DiveLogVariables.RowNumber).Cells(6).Value
                    DiveLogVariables.O2BG1 = DiveLogVariables.aO2Value * 27.5
                    ' The first row has no previous point. Each curve therefore starts at the
                    ' chart's left edge: depth at the surface line Y_Start + 385, temperature at
                    ' the surface reading, and both loading curves flat at the first row's own
                    ' level.
                    If DiveLogVariables.RowNumber = 0 Then
                        ' Worked example: 45 summed minutes and a logged 30 m give factors of
                        ' 0.264 and 1.626. A first sample at 20 s and 3 ft ends this line at x = 5
                        ' + 20 * 0.264 ≈ 10.3 and y = 385 + 3 * 1.626 ≈ 389.9.
                        e.Graphics.DrawLine(Pens.DarkBlue, DiveLogVariables.X_Start + 5, DiveLogVariables.Y_Start + 385, DiveLogVariables.X_Start + DiveLogVariables.DiveTimeArray1 * DiveLogVariables.DevideTimeBy + 5, DiveLogVariables.Y_Start + DiveLogVariables.DiveDepthArray1 * DiveLogVariables.DevideDepthBy + 385)
                        ' With a surface value of 20 and a first sample of 68 °F (20 °C), this
                        ' line is flat at 480.
                        e.Graphics.DrawLine(Pens.Brown, DiveLogVariables.X_Start + 5, DiveLogVariables.Y_Start + 500 - DiveLogVariables.SurfaceTemp, DiveLogVariables.X_Start + DiveLogVariables.DiveTimeArray1 * DiveLogVariables.DevideTimeBy + 5, DiveLogVariables.Y_Start + 500 - DiveLogVariables.DiveTempArray1)
                        e.Graphics.DrawLine(Pens.Green, DiveLogVariables.X_Start + 5, DiveLogVariables.Y_Start + 550 - DiveLogVariables.TLBG1, DiveLogVariables.X_Start + DiveLogVariables.DiveTimeArray1 * DiveLogVariables.DevideTimeBy + 5, DiveLogVariables.Y_Start + 550 - DiveLogVariables.TLBG1)
                        e.Graphics.DrawLine(Pens.Teal, DiveLogVariables.X_Start + 5, DiveLogVariables.Y_Start + 550 - DiveLogVariables.O2BG1, DiveLogVariables.X_Start + DiveLogVariables.DiveTimeArray1 * DiveLogVariables.DevideTimeBy + 5, DiveLogVariables.Y_Start + 550 - DiveLogVariables.O2BG1)
                    End If
                    ' Each later row draws a segment from the previous row's point to its own. The
                    ' previous values are read again from the grid, not carried over, so grid row
                    ' order is the order of the curve.
                    If DiveLogVariables.RowNumber > 0 Then
                        ' Row n - 1 supplies the start point. Row n's values, already read into
                        ' DiveTimeArray1 and the other current fields, supply the end.
                        DiveLogVariables.DiveTimeArray2 = DiveLogVariables.DiveProfileComputerDataGridView.Rows(DiveLogVariables.RowNumber - 1).Cells(2).Value
                        DiveLogVariables.DiveDepthArray2 = DiveLogVariables.DiveProfileComputerDataGridView.Rows(DiveLogVariables.RowNumber - 1).Cells(3).Value
                        DiveLogVariables.DiveTempArray2 = (DiveLogVariables.DiveProfileComputerDataGridView.Rows(DiveLogVariables.RowNumber - 1).Cells(4).Value - 32) * 5 / 9
                        ' TLBG2 and O2BG2 are scaled in one step, with the same 13.75 and 27.5
                        ' factors as the current row.
                        DiveLogVariables.TLBG2 = DiveLogVariables.DiveProfileComputerDataGridView.Rows(DiveLogVariables.RowNumber - 1).Cells(5).Value * 13.75
                        DiveLogVariables.O2BG2 = DiveLogVariables.DiveProfileComputerDataGridView.Rows(DiveLogVariables.RowNumber - 1).Cells(6).Value * 27.5
                        ' Example with the factors above: a previous sample at (600 s, 60 ft) and
                        ' a current one at (660 s, 66 ft) give a segment from about (163.4, 482.6)
                        ' to (179.2, 492.3).
                        e.Graphics.DrawLine(Pens.DarkBlue, DiveLogVariables.X_Start + DiveLogVariables.DiveTimeArray2 * DiveLogVariables.DevideTimeBy + 5, DiveLogVariables.Y_Start + DiveLogVariables.DiveDepthArray2 * DiveLogVariables.DevideDepthBy + 385, DiveLogVariables.X_Start + DiveLogVariables.DiveTimeArray1 * DiveLogVariables.DevideTimeBy + 5, DiveLogVariables.Y_Start + DiveLogVariables.DiveDepthArray1 * DiveLogVariables.DevideDepthBy + 385)
                        ' Temperature readings of 20 °C then 18 °C run from 480 to 482, so colder
                        ' water plots lower.
                        e.Graphics.DrawLine(Pens.Brown, DiveLogVariables.X_Start + DiveLogVariables.DiveTimeArray2 * DiveLogVariables.DevideTimeBy + 5, DiveLogVariables.Y_Start + 500 - DiveLogVariables.DiveTempArray2, DiveLogVariables.X_Start + DiveLogVariables.DiveTimeArray1 * DiveLogVariables.DevideTimeBy + 5, DiveLogVariables.Y_Start + 500 - DiveLogVariables.DiveTempArray1)
                        ' The green segment joins the previous and current tissue levels. A value
                        ' of 4 then 8 rises from 495 to 440.
                        e.Graphics.DrawLine(Pens.Green, DiveLogVariables.X_Start + DiveLogVariables.DiveTimeArray2 * DiveLogVariables.DevideTimeBy + 5, DiveLogVariables.Y_Start + 550 - DiveLogVariables.TLBG2, DiveLogVariables.X_Start + DiveLogVariables.DiveTimeArray1 * DiveLogVariables.DevideTimeBy + 5, DiveLogVariables.Y_Start + 550 - DiveLogVariables.TLBG1)
                        ' The teal segment uses 27.5 per unit, so 2 then 4 also rises from 495 to
                        ' 440.
                        e.Graphics.DrawLine(Pens.Teal, DiveLogVariables.X_Start + DiveLogVariables.DiveTimeArray2 * DiveLogVariables.DevideTimeBy + 5, DiveLogVariables.Y_Start + 550 - DiveLogVariables.O2BG2, DiveLogVariables.X_Start + DiveLogVariables.DiveTimeArray1 * DiveLogVariables.DevideTimeBy + 5, DiveLogVariables.Y_Start + 550 - DiveLogVariables.O2BG1)
                    End If
                Next
            Else
                ' Placeholder text written across the empty chart area.
                e.Graphics.DrawString("No Dive Computer Profile DATA", DiveLogVariables.aFont20, Brushes.Silver, DiveLogVariables.X_Start + 70, DiveLogVariables.Y_Start + 450)
            End If

            ' The value is read from the progress bar, so the printed O2 column shows what the bar
            ' shows on screen.
            DiveLogVariables.aO2BGValue = O2LoadingProgressBar.Value
            ' Segment n (1 at the bottom, Y_Start + 544; 16 at Y_Start + 424) is filled when the
            ' value is above n - 1, so a value of 10 fills the lowest ten. The loop counter is the
            ' shared field aBarCount.
            For DiveLogVariables.aBarCount = 1 To 16
                ' A value of 0 fills no segment, and a value of 16 fills all sixteen green
                ' segments.
                If DiveLogVariables.aO2BGValue > DiveLogVariables.aBarCount - 1 Then
                    e.Graphics.FillRectangle(Brushes.Green, New Rectangle(DiveLogVariables.X_Start + 740, DiveLogVariables.Y_Start + 552 - DiveLogVariables.aBarCount * 8, 28, 8))
                End If
            Next
            ' Values above 16 carry on into the four outlines stacked over the green ones: 17 and
            ' 18 orange, 19 and 20 red. A value of 20 or more fills all twenty.
            If DiveLogVariables.aO2BGValue > 16 Then
                e.Graphics.FillRectangle(Brushes.Orange, New Rectangle(DiveLogVariables.X_Start + 740, DiveLogVariables.Y_Start + 416, 28, 8))
            End If
            If DiveLogVariables.aO2BGValue > 17 Then
                e.Graphics.FillRectangle(Brushes.Orange, New Rectangle(DiveLogVariables.X_Start + 740, DiveLogVariables.Y_Start + 408, 28, 8))
            End If
            If DiveLogVariables.aO2BGValue > 18 Then
                e.Graphics.FillRectangle(Brushes.Red, New Rectangle(DiveLogVariables.X_Start + 740, DiveLogVariables.Y_Start + 400, 28, 8))
            End If
            If DiveLogVariables.aO2BGValue > 19 Then
                e.Graphics.FillRectangle(Brushes.Red, New Rectangle(DiveLogVariables.X_Start + 740, DiveLogVariables.Y_Start + 392, 28, 8))
            End If

            ' Turning by 270 makes the label read bottom to top inside the bar. Both calls prepend
            ' to the transform, so they are undone in reverse order: first turn back by 90 to
            ' complete 360, then translate back. Swapping the two undo lines moves everything
            ' drawn later.
            e.Graphics.TranslateTransform(DiveLogVariables.X_Start + 745, DiveLogVariables.Y_Start + 512)
            e.Graphics.RotateTransform(270)
            If TissueLoadingTypeRadioButton1.Checked = True Then
                ' If neither radio button is checked, the bar gets no label.
                e.Graphics.DrawString("Computer", DiveLogVariables.aFont10, Brushes.Blue, 0, 0)
            End If
            If TissueLoadingTypeRadioButton2.Checked = True Then
                e.Graphics.DrawString("Tables", DiveLogVariables.aFont10, Brushes.Blue, 0, 0)
            End If
            e.Graphics.RotateTransform(90)
            e.Graphics.TranslateTransform(-DiveLogVariables.X_Start - 745, -DiveLogVariables.Y_Start - 512)

            ' The N2 column uses the same fill rule, with its value taken from
            ' TLLoadingProgressBar.
            DiveLogVariables.aTLBGValue = TLLoadingProgressBar.Value
            For DiveLogVariables.aBarCount = 1 To 16
                If DiveLogVariables.aTLBGValue > DiveLogVariables.aBarCount - 1 Then
                    e.Graphics.FillRectangle(Brushes.Green, New Rectangle(DiveLogVariables.X_Start + 774, DiveLogVariables.Y_Start + 552 - DiveLogVariables.aBarCount * 8, 28, 8))
                End If
            Next
            ' Above 16, the N2 column carries on into orange and red outlines at the same heights
            ' as in the O2 column.
            If DiveLogVariables.aTLBGValue > 16 Then
                e.Graphics.FillRectangle(Brushes.Orange, New Rectangle(DiveLogVariables.X_Start + 774, DiveLogVariables.Y_Start + 416, 28, 8))
            End If
            If DiveLogVariables.aTLBGValue > 17 Then
                e.Graphics.FillRectangle(Brushes.Orange, New Rectangle(DiveLogVariables.X_Start + 774, DiveLogVariables.Y_Start + 408, 28, 8))
            End If
            If DiveLogVariables.aTLBGValue > 18 Then
                e.Graphics.FillRectangle(Brushes.Red, New Rectangle(DiveLogVariables.X_Start + 774, DiveLogVariables.Y_Start + 400, 28, 8))
            End If
            If DiveLogVariables.aTLBGValue > 19 Then
                e.Graphics.FillRectangle(Brushes.Red, New Rectangle(DiveLogVariables.X_Start + 774, DiveLogVariables.Y_Start + 392, 28, 8))
            End If


            ' Same rotated label for the N2 bar, 34 units to the right of the O2 one, undone in
            ' the same reverse order.
            e.Graphics.TranslateTransform(DiveLogVariables.X_Start + 779, DiveLogVariables.Y_Start + 512)
            ' x 779 is 5 inside the N2 column at 774, just as 745 is 5 inside the O2 column at
            ' 740.
            e.Graphics.RotateTransform(270)
            If TissueLoadingTypeRadioButton1.Checked = True Then
                e.Graphics.DrawString("Computer", DiveLogVariables.aFont10, Brushes.Blue, 0, 0)
            End If
            If TissueLoadingTypeRadioButton2.Checked = True Then
                e.Graphics.DrawString("Tables", DiveLogVariables.aFont10, Brushes.Blue, 0, 0)
            End If
            e.Graphics.RotateTransform(90)
            e.Graphics.TranslateTransform(-DiveLogVariables.X_Start - 779, -DiveLogVariables.Y_Start - 512)

            ' Kit ticks sit at x = 16, 2 inside the boxes at 14, with the serial 120 units to the
            ' right. Rows are 24 apart, matching the boxes at 578, 602 and 626 plus 4.
            e.Graphics.TranslateTransform(DiveLogVariables.X_Start + 16, DiveLogVariables.Y_Start + 582)
            If HoodCheckBox.Checked = True Then
                ' Serials come from the current row of DiveKitNumberDataGridView and are padded to
                ' three digits, so 7 prints as 007. The printed numbers follow whichever kit row
                ' is current.
                e.Graphics.DrawString(Format(DiveLogVariables.DiveKitNumberDataGridView.CurrentRow.Cells.Item("DiveKitHood").Value, "000"), DiveLogVariables.aBoxFillFont, Brushes.Blue, 120, -4)
                ' The tick is drawn at the row origin. The serial goes 120 right and 4 up, at x
                ' 136, which is left of the right column's boxes at 185.
                e.Graphics.DrawPath(DiveLogVariables.DarkBlue02, DiveLogVariables.PathTick)
            End If
            e.Graphics.TranslateTransform(0, 24)
            If MaskCheckBox.Checked = True Then
                e.Graphics.DrawString(Format(DiveLogVariables.DiveKitNumberDataGridView.CurrentRow.Cells.Item("DiveKitMask").Value, "000"), DiveLogVariables.aBoxFillFont, Brushes.Blue, 120, -4)
                e.Graphics.DrawPath(DiveLogVariables.DarkBlue02, DiveLogVariables.PathTick)
            End If
            e.Graphics.TranslateTransform(0, 24)
            If SnorkelCheckBox.Checked = True Then
                e.Graphics.DrawString(Format(DiveLogVariables.DiveKitNumberDataGridView.CurrentRow.Cells.Item("DiveKitSnorkel").Value, "000"), DiveLogVariables.aBoxFillFont, Brushes.Blue, 120, -4)
                e.Graphics.DrawPath(DiveLogVariables.DarkBlue02, DiveLogVariables.PathTick)
            End If
            ' 582 + 2 * 24 = 630.
            e.Graphics.TranslateTransform(-DiveLogVariables.X_Start - 16, -DiveLogVariables.Y_Start - 630)

            ' Suit group. Only one of the five suit radio buttons can be checked, plus the
            ' separate thermals row.
            e.Graphics.TranslateTransform(DiveLogVariables.X_Start + 16, DiveLogVariables.Y_Start + 672)
            If DiveSuitRadioButton1.Checked = True Then
                e.Graphics.DrawString(Format(DiveLogVariables.DiveKitNumberDataGridView.CurrentRow.Cells.Item("DiveKitSwim").Value, "000"), DiveLogVariables.aBoxFillFont, Brushes.Blue, 120, -4)
                e.Graphics.DrawPath(DiveLogVariables.DarkBlue02, DiveLogVariables.PathTick)
            End If
            e.Graphics.TranslateTransform(0, 24)
            If DiveSuitRadioButton2.Checked = True Then
                e.Graphics.DrawString(Format(DiveLogVariables.DiveKitNumberDataGridView.CurrentRow.Cells.Item("DiveKitHalfWet").Value, "000"), DiveLogVariables.aBoxFillFont, Brushes.Blue, 120, -4)
                e.Graphics.DrawPath(DiveLogVariables.DarkBlue02, DiveLogVariables.PathTick)
            End If
            e.Graphics.TranslateTransform(0, 24)
            If DiveSuitRadioButton3.Checked = True Then
                e.Graphics.DrawString(Format(DiveLogVariables.DiveKitNumberDataGridView.CurrentRow.Cells.Item("DiveKitFullWet").Value, "000"), DiveLogVariables.aBoxFillFont, Brushes.Blue, 120, -4)
                e.Graphics.DrawPath(DiveLogVariables.DarkBlue02, DiveLogVariables.PathTick)
            End If
            e.Graphics.TranslateTransform(0, 24)
            If DiveSuitRadioButton4.Checked = True Then
                e.Graphics.DrawString(Format(DiveLogVariables.DiveKitNumberDataGridView.CurrentRow.Cells.Item("DiveKitSemiDry").Value, "000"), DiveLogVariables.aBoxFillFont, Brushes.Blue, 120, -4)
                e.Graphics.DrawPath(DiveLogVariables.DarkBlue02, DiveLogVariables.PathTick)
            End If
            e.Graphics.TranslateTransform(0, 24)
            If DiveSuitRadioButton5.Checked = True Then
                e.Graphics.DrawString(Format(DiveLogVariables.DiveKitNumberDataGridView.CurrentRow.Cells.Item("DiveKitDry").Value, "000"), DiveLogVariables.aBoxFillFont, Brushes.Blue, 120, -4)
                e.Graphics.DrawPath(DiveLogVariables.DarkBlue02, DiveLogVariables.PathTick)
            End If
            e.Graphics.TranslateTransform(0, 24)
            If ThermalsCheckBox.Checked = True Then
                e.Graphics.DrawString(Format(DiveLogVariables.DiveKitNumberDataGridView.CurrentRow.Cells.Item("DiveKitThermals").Value, "000"), DiveLogVariables.aBoxFillFont, Brushes.Blue, 120, -4)
                e.Graphics.DrawPath(DiveLogVariables.DarkBlue02, DiveLogVariables.PathTick)
            End If
            ' 672 + 5 * 24 = 792.
            e.Graphics.TranslateTransform(-DiveLogVariables.X_Start - 16, -DiveLogVariables.Y_Start - 792)

            ' The Gloves row starts at 822 = 818 + 4, after the 30-unit gap below Thermals.
            e.Graphics.TranslateTransform(DiveLogVariables.X_Start + 16, DiveLogVariables.Y_Start + 822)
            If GlovesCheckBox.Checked = True Then
                e.Graphics.DrawString(Format(DiveLogVariables.DiveKitNumberDataGridView.CurrentRow.Cells.Item("DiveKitGloves").Value, "000"), DiveLogVariables.aBoxFillFont, Brushes.Blue, 120, -4)
                e.Graphics.DrawPath(DiveLogVariables.DarkBlue02, DiveLogVariables.PathTick)
            End If
            e.Graphics.TranslateTransform(0, 24)
            If MittensCheckBox.Checked = True Then
                e.Graphics.DrawString(Format(DiveLogVariables.DiveKitNumberDataGridView.CurrentRow.Cells.Item("DiveKitMittens").Value, "000"), DiveLogVariables.aBoxFillFont, Brushes.Blue, 120, -4)
                e.Graphics.DrawPath(DiveLogVariables.DarkBlue02, DiveLogVariables.PathTick)
            End If
            e.Graphics.TranslateTransform(0, 24)
            If KnifeCheckBox.Checked = True Then
                e.Graphics.DrawString(Format(DiveLogVariables.DiveKitNumberDataGridView.CurrentRow.Cells.Item("DiveKitKnife").Value, "000"), DiveLogVariables.aBoxFillFont, Brushes.Blue, 120, -4)
                e.Graphics.DrawPath(DiveLogVariables.DarkBlue02, DiveLogVariables.PathTick)
            End If
            e.Graphics.TranslateTransform(0, 24)
            ' Boots need both a stored serial above zero and the checkbox. A zero serial leaves
            ' the row unticked even when the box is checked.
            If DiveLogVariables.DiveKitNumberDataGridView.CurrentRow.Cells.Item("DiveKitBoots").Value > 0 Then
                If BootsCheckBox.Checked = True Then
                    e.Graphics.DrawString(Format(DiveLogVariables.DiveKitNumberDataGridView.CurrentRow.Cells.Item("DiveKitBoots").Value, "000"), DiveLogVariables.aBoxFillFont, Brushes.Blue, 120, -4)
                    e.Graphics.DrawPath(DiveLogVariables.DarkBlue02, DiveLogVariables.PathTick)
                End If
            End If
            e.Graphics.TranslateTransform(0, 24)
            If FinsCheckBox.Checked = True Then
                e.Graphics.DrawString(Format(DiveLogVariables.DiveKitNumberDataGridView.CurrentRow.Cells.Item("DiveKitFins").Value, "000"), DiveLogVariables.aBoxFillFont, Brushes.Blue, 120, -4)
                e.Graphics.DrawPath(DiveLogVariables.DarkBlue02, DiveLogVariables.PathTick)
            End If
            e.Graphics.TranslateTransform(0, 24)
            If BCDCheckBox.Checked = True Then
                e.Graphics.DrawString(Format(DiveLogVariables.DiveKitNumberDataGridView.CurrentRow.Cells.Item("DiveKitBCD").Value, "000"), DiveLogVariables.aBoxFillFont, Brushes.Blue, 120, -4)
                e.Graphics.DrawPath(DiveLogVariables.DarkBlue02, DiveLogVariables.PathTick)
            End If
            e.Graphics.TranslateTransform(0, 24)
            If SPGCheckBox.Checked = True Then
                e.Graphics.DrawString(Format(DiveLogVariables.DiveKitNumberDataGridView.CurrentRow.Cells.Item("DiveKitSPG").Value, "000"), DiveLogVariables.aBoxFillFont, Brushes.Blue, 120, -4)
                e.Graphics.DrawPath(DiveLogVariables.DarkBlue02, DiveLogVariables.PathTick)
            End If
            ' 822 + 6 * 24 = 966.
            e.Graphics.TranslateTransform(-DiveLogVariables.X_Start - 16, -DiveLogVariables.Y_Start - 966)

            ' Right-hand kit column: 16 moves of 24 from 582. Here the tick is drawn before the
            ' serial; the result on paper is the same.
            e.Graphics.TranslateTransform(DiveLogVariables.X_Start + 187, DiveLogVariables.Y_Start + 582)
            If DiveKitCheckBox1.Checked = True Then
                ' Serials in this column go at 187 + 120 = 307, inside the Dive Kit box edge at
                ' 360.
                e.Graphics.DrawPath(DiveLogVariables.DarkBlue02, DiveLogVariables.PathTick)
                e.Graphics.DrawString(Format(DiveLogVariables.DiveKitNumberDataGridView.CurrentRow.Cells.Item("DiveKitCompass").Value, "000"), DiveLogVariables.aBoxFillFont, Brushes.Blue, 120, -4)
            End If
            e.Graphics.TranslateTransform(0, 24)
            If DiveKitCheckBox2.Checked = True Then
                e.Graphics.DrawPath(DiveLogVariables.DarkBlue02, DiveLogVariables.PathTick)
                e.Graphics.DrawString(Format(DiveLogVariables.DiveKitNumberDataGridView.CurrentRow.Cells.Item("DiveKitComputer").Value, "000"), DiveLogVariables.aBoxFillFont, Brushes.Blue, 120, -4)
            End If
            e.Graphics.TranslateTransform(0, 24)
            If DiveKitCheckBox3.Checked = True Then
                e.Graphics.DrawPath(DiveLogVariables.DarkBlue02, DiveLogVariables.PathTick)
                e.Graphics.DrawString(Format(DiveLogVariables.DiveKitNumberDataGridView.CurrentRow.Cells.Item("DiveKitStrobe").Value, "000"), DiveLogVariables.aBoxFillFont, Brushes.Blue, 120, -4)
            End If
            e.Graphics.TranslateTransform(0, 24)
            If DiveKitCheckBox4.Checked = True Then
                e.Graphics.DrawPath(DiveLogVariables.DarkBlue02, DiveLogVariables.PathTick)
                ' Torch01 and Torch02 fill the two FlashLight rows.
                e.Graphics.DrawString(Format(DiveLogVariables.DiveKitNumberDataGridView.CurrentRow.Cells.Item("DiveKitTorch01").Value, "000"), DiveLogVariables.aBoxFillFont, Brushes.Blue, 120, -4)
            End If
            e.Graphics.TranslateTransform(0, 24)
            If DiveKitCheckBox5.Checked = True Then
                e.Graphics.DrawPath(DiveLogVariables.DarkBlue02, DiveLogVariables.PathTick)
                e.Graphics.DrawString(Format(DiveLogVariables.DiveKitNumberDataGridView.CurrentRow.Cells.Item("DiveKitTorch02").Value, "000"), DiveLogVariables.aBoxFillFont, Brushes.Blue, 120, -4)
            End If
            e.Graphics.TranslateTransform(0, 24)
            If DiveKitCheckBox6.Checked = True Then
                e.Graphics.DrawPath(DiveLogVariables.DarkBlue02, DiveLogVariables.PathTick)
                e.Graphics.DrawString(Format(DiveLogVariables.DiveKitNumberDataGridView.CurrentRow.Cells.Item("DiveKitMarkerBuoy").Value, "000"), DiveLogVariables.aBoxFillFont, Brushes.Blue, 120, -4)
            End If
            e.Graphics.TranslateTransform(0, 24)
            If DiveKitCheckBox7.Checked = True Then
                e.Graphics.DrawPath(DiveLogVariables.DarkBlue02, DiveLogVariables.PathTick)
                e.Graphics.DrawString(Format(DiveLogVariables.DiveKitNumberDataGridView.CurrentRow.Cells.Item("DiveKitReel").Value, "000"), DiveLogVariables.aBoxFillFont, Brushes.Blue, 120, -4)
            End If
            e.Graphics.TranslateTransform(0, 24)
            If DiveKitCheckBox8.Checked = True Then
                e.Graphics.DrawPath(DiveLogVariables.DarkBlue02, DiveLogVariables.PathTick)
                e.Graphics.DrawString(Format(DiveLogVariables.DiveKitNumberDataGridView.CurrentRow.Cells.Item("DiveKitNet").Value, "000"), DiveLogVariables.aBoxFillFont, Brushes.Blue, 120, -4)
            End If
            e.Graphics.TranslateTransform(0, 24)
            If DiveKitCheckBox9.Checked = True Then
                e.Graphics.DrawPath(DiveLogVariables.DarkBlue02, DiveLogVariables.PathTick)
                e.Graphics.DrawString(Format(DiveLogVariables.DiveKitNumberDataGridView.CurrentRow.Cells.Item("DiveKitSlate").Value, "000"), DiveLogVariables.aBoxFillFont, Brushes.Blue, 120, -4)
            End If
            e.Graphics.TranslateTransform(0, 24)
            If DiveKitCheckBox10.Checked = True Then
                e.Graphics.DrawPath(DiveLogVariables.DarkBlue02, DiveLogVariables.PathTick)
                e.Graphics.DrawString(Format(DiveLogVariables.DiveKitNumberDataGridView.CurrentRow.Cells.Item("DiveKitCamera").Value, "000"), DiveLogVariables.aBoxFillFont, Brushes.Blue, 120, -4)
            End If
            e.Graphics.TranslateTransform(0, 24)
            If DiveKitCheckBox11.Checked = True Then
                e.Graphics.DrawPath(DiveLogVariables.DarkBlue02, DiveLogVariables.PathTick)
                e.Graphics.DrawString(Format(DiveLogVariables.DiveKitNumberDataGridView.CurrentRow.Cells.Item("DiveKitVideo").Value, "000"), DiveLogVariables.aBoxFillFont, Brushes.Blue, 120, -4)
            End If
            e.Graphics.TranslateTransform(0, 24)
            If DiveKitCheckBox12.Checked = True Then
                e.Graphics.DrawPath(DiveLogVariables.DarkBlue02, DiveLogVariables.PathTick)
                e.Graphics.DrawString(Format(DiveLogVariables.DiveKitNumberDataGridView.CurrentRow.Cells.Item("DiveKitSpearGun").Value, "000"), DiveLogVariables.aBoxFillFont, Brushes.Blue, 120, -4)
            End If
            e.Graphics.TranslateTransform(0, 24)
            If DiveKitCheckBox13.Checked = True Then
                e.Graphics.DrawPath(DiveLogVariables.DarkBlue02, DiveLogVariables.PathTick)
                e.Graphics.DrawString(Format(DiveLogVariables.DiveKitNumberDataGridView.CurrentRow.Cells.Item("DiveKitScooter").Value, "000"), DiveLogVariables.aBoxFillFont, Brushes.Blue, 120, -4)
            End If
            e.Graphics.TranslateTransform(0, 24)
            If DiveKitCheckBox14.Checked = True Then
                e.Graphics.DrawPath(DiveLogVariables.DarkBlue02, DiveLogVariables.PathTick)
                e.Graphics.DrawString(Format(DiveLogVariables.DiveKitNumberDataGridView.CurrentRow.Cells.Item("DiveKitBuddyLine").Value, "000"), DiveLogVariables.aBoxFillFont, Brushes.Blue, 120, -4)
            End If
            e.Graphics.TranslateTransform(0, 24)
            If DiveKitCheckBox15.Checked = True Then
                e.Graphics.DrawPath(DiveLogVariables.DarkBlue02, DiveLogVariables.PathTick)
                e.Graphics.DrawString(Format(DiveLogVariables.DiveKitNumberDataGridView.CurrentRow.Cells.Item("DiveKitFlag").Value, "000"), DiveLogVariables.aBoxFillFont, Brushes.Blue, 120, -4)
            End If
            e.Graphics.TranslateTransform(0, 24)
            If DiveKitCheckBox16.Checked = True Then
                e.Graphics.DrawPath(DiveLogVariables.DarkBlue02, DiveLogVariables.PathTick)
                e.Graphics.DrawString(Format(DiveLogVariables.DiveKitNumberDataGridView.CurrentRow.Cells.Item("DiveKitCPRMask").Value, "000"), DiveLogVariables.aBoxFillFont, Brushes.Blue, 120, -4)
            End If
            e.Graphics.TranslateTransform(0, 24)
            If DepthGuageCheckBox.Checked = True Then
                e.Graphics.DrawPath(DiveLogVariables.DarkBlue02, DiveLogVariables.PathTick)
                e.Graphics.DrawString(Format(DiveLogVariables.DiveKitNumberDataGridView.CurrentRow.Cells.Item("DiveKitDepthGuage").Value, "000"), DiveLogVariables.aBoxFillFont, Brushes.Blue, 120, -4)
            End If
            ' 582 + 16 * 24 = 966.
            e.Graphics.TranslateTransform(-DiveLogVariables.X_Start - 187, -DiveLogVariables.Y_Start - 966)

            ' Regulator ticks follow a two-column grid. Each step goes down 22 and 88 left to the
            ' left column, then 88 right again. The five boxes are visited right-top, left-middle,
            ' right-middle, left-bottom, right-bottom, ending at (96, 1056).
            e.Graphics.TranslateTransform(DiveLogVariables.X_Start + 96, DiveLogVariables.Y_Start + 1012)
            ' The first visit is the right-top box at (94, 1008), reached as (96, 1012).
            If PriRegCheckBox1.Checked = True Then
                ' Regulator entries print the stored label text from DiveKitLabelsDataGridView as
                ' it is, without three-digit padding.
                e.Graphics.DrawString(DiveLogVariables.DiveKitLabelsDataGridView.CurrentRow.Cells.Item("DiveKit1stStageRegulator01").Value, DiveLogVariables.aBoxFillFont, Brushes.Blue, 27, -4)
                e.Graphics.DrawPath(DiveLogVariables.DarkBlue02, DiveLogVariables.PathTick)
            End If
            ' This moves to (8, 1034), the left-middle box at (6, 1030).
            e.Graphics.TranslateTransform(-88, 22)
            If PriRegCheckBox2.Checked = True Then
                ' The text goes 27 right of the tick. In the left column that is x 35, beside the
                ' box at 6.
                e.Graphics.DrawString(DiveLogVariables.DiveKitLabelsDataGridView.CurrentRow.Cells.Item("DiveKit1stStageRegulator02").Value, DiveLogVariables.aBoxFillFont, Brushes.Blue, 27, -4)
                e.Graphics.DrawPath(DiveLogVariables.DarkBlue02, DiveLogVariables.PathTick)
            End If
            ' This moves to (96, 1034), the right-middle box.
            e.Graphics.TranslateTransform(88, 0)
            If PriRegCheckBox3.Checked = True Then
                e.Graphics.DrawString(DiveLogVariables.DiveKitLabelsDataGridView.CurrentRow.Cells.Item("DiveKit1stStageRegulator03").Value, DiveLogVariables.aBoxFillFont, Brushes.Blue, 27, -4)
                e.Graphics.DrawPath(DiveLogVariables.DarkBlue02, DiveLogVariables.PathTick)
            End If
            ' This moves to (8, 1056), the left-bottom box.
            e.Graphics.TranslateTransform(-88, 22)
            If PriRegCheckBox4.Checked = True Then
                e.Graphics.DrawString(DiveLogVariables.DiveKitLabelsDataGridView.CurrentRow.Cells.Item("DiveKit1stStageRegulator04").Value, DiveLogVariables.aBoxFillFont, Brushes.Blue, 27, -4)
                e.Graphics.DrawPath(DiveLogVariables.DarkBlue02, DiveLogVariables.PathTick)
            End If
            ' This moves to (96, 1056), the right-bottom box, which is where the return move
            ' starts from.
            e.Graphics.TranslateTransform(88, 0)
            If PriRegCheckBox5.Checked = True Then
                e.Graphics.DrawString(DiveLogVariables.DiveKitLabelsDataGridView.CurrentRow.Cells.Item("DiveKit1stStageRegulator05").Value, DiveLogVariables.aBoxFillFont, Brushes.Blue, 27, -4)
                e.Graphics.DrawPath(DiveLogVariables.DarkBlue02, DiveLogVariables.PathTick)
            End If
            ' 96 and 1012 + 2 * 22 = 1056 reverse the path above.
            e.Graphics.TranslateTransform(-DiveLogVariables.X_Start - 96, -DiveLogVariables.Y_Start - 1056)

            ' Same grid for the second stages, 181 units further right.
            e.Graphics.TranslateTransform(DiveLogVariables.X_Start + 277, DiveLogVariables.Y_Start + 1012)
            If SecRegCheckBox1.Checked = True Then
                ' Here the start is (277, 1012), for the box at (275, 1008).
                e.Graphics.DrawString(DiveLogVariables.DiveKitLabelsDataGridView.CurrentRow.Cells.Item("DiveKit2ndStageRegulator01").Value, DiveLogVariables.aBoxFillFont, Brushes.Blue, 27, -4)
                e.Graphics.DrawPath(DiveLogVariables.DarkBlue02, DiveLogVariables.PathTick)
            End If
            e.Graphics.TranslateTransform(-88, 22)
            If SecRegCheckBox2.Checked = True Then
                e.Graphics.DrawString(DiveLogVariables.DiveKitLabelsDataGridView.CurrentRow.Cells.Item("DiveKit2ndStageRegulator02").Value, DiveLogVariables.aBoxFillFont, Brushes.Blue, 27, -4)
                e.Graphics.DrawPath(DiveLogVariables.DarkBlue02, DiveLogVariables.PathTick)
            End If
            e.Graphics.TranslateTransform(88, 0)
            If SecRegCheckBox3.Checked = True Then
                e.Graphics.DrawString(DiveLogVariables.DiveKitLabelsDataGridView.CurrentRow.Cells.Item("DiveKit2ndStageRegulator03").Value, DiveLogVariables.aBoxFillFont, Brushes.Blue, 27, -4)
                e.Graphics.DrawPath(DiveLogVariables.DarkBlue02, DiveLogVariables.PathTick)
            End If
            e.Graphics.TranslateTransform(-88, 22)
            If SecRegCheckBox4.Checked = True Then
                e.Graphics.DrawString(DiveLogVariables.DiveKitLabelsDataGridView.CurrentRow.Cells.Item("DiveKit2ndStageRegulator04").Value, DiveLogVariables.aBoxFillFont, Brushes.Blue, 27, -4)
                e.Graphics.DrawPath(DiveLogVariables.DarkBlue02, DiveLogVariables.PathTick)
            End If
            e.Graphics.TranslateTransform(88, 0)
            If SecRegCheckBox5.Checked = True Then
                e.Graphics.DrawString(DiveLogVariables.DiveKitLabelsDataGridView.CurrentRow.Cells.Item("DiveKit2ndStageRegulator05").Value, DiveLogVariables.aBoxFillFont, Brushes.Blue, 27, -4)
                e.Graphics.DrawPath(DiveLogVariables.DarkBlue02, DiveLogVariables.PathTick)
            End If
            ' The values 277 and 1056 undo the second-stage path.
            e.Graphics.TranslateTransform(-DiveLogVariables.X_Start - 277, -DiveLogVariables.Y_Start - 1056)

            ' WeightCheckBox controls only the serial. The Int and Belt ticks below follow their
            ' radio buttons alone.
            If WeightCheckBox.Checked = True Then
                ' The weights serial is printed beside the Weights heading, not inside a box.
                e.Graphics.DrawString(Format(DiveLogVariables.DiveKitNumberDataGridView.CurrentRow.Cells.Item("DiveKitWeights").Value, "000"), DiveLogVariables.aBoxFillFont, Brushes.Blue, DiveLogVariables.X_Start + 424, DiveLogVariables.Y_Start + 886)
            End If

            ' The Int and Belt ticks are 66 apart, matching their boxes at 406 and 472.
            e.Graphics.TranslateTransform(DiveLogVariables.X_Start + 408, DiveLogVariables.Y_Start + 912)
            If WeightsRadioButton1.Checked = True Then
                e.Graphics.DrawPath(DiveLogVariables.DarkBlue02, DiveLogVariables.PathTick)
            End If
            e.Graphics.TranslateTransform(66, 0)
            If WeightsRadioButton2.Checked = True Then
                e.Graphics.DrawPath(DiveLogVariables.DarkBlue02, DiveLogVariables.PathTick)
            End If
            ' 408 + 66 = 474 reverses the two moves above.
            e.Graphics.TranslateTransform(-DiveLogVariables.X_Start - 474, -DiveLogVariables.Y_Start - 912)
            ' The up-down text is compared as a number; zero leaves the box empty.
            If WeightValueUpDown.Text <> 0 Then
                ' The weight value goes at x 504, inside the 36-wide box at 500.
                e.Graphics.DrawString(WeightValueUpDown.Text, DiveLogVariables.aBoxFillFont, Brushes.Blue, DiveLogVariables.X_Start + 504, DiveLogVariables.Y_Start + 909)
            End If
            ' Hours and minutes are compared as numbers, so the labels must hold numeric text.
            ' Zero leaves the box empty.
            If TotalHoursLabel.Text <> 0 Then
                ' Hours and minutes go at x 764, inside the boxes at 750, in the rows at 909 and
                ' 932.
                e.Graphics.DrawString(TotalHoursLabel.Text, DiveLogVariables.aBoxFillFont, Brushes.Blue, DiveLogVariables.X_Start + 764, DiveLogVariables.Y_Start + 909)
            End If
            If TotalMinutesLabel.Text <> 0 Then
                e.Graphics.DrawString(TotalMinutesLabel.Text, DiveLogVariables.aBoxFillFont, Brushes.Blue, DiveLogVariables.X_Start + 764, DiveLogVariables.Y_Start + 932)
            End If
            ' The layout rectangle wraps the text at 440 wide. Lines that do not fit in the 144
            ' height are cut off.
            e.Graphics.DrawString(DiveSiteDiscriptionTextBox.Text, DiveLogVariables.aBoxFillFont, Brushes.Blue, New RectangleF(DiveLogVariables.X_Start + 368, DiveLogVariables.Y_Start + 574, 440, 144))
            ' The comments use the same wrapping as the site description and go in the Notes box
            ' at 737.
            e.Graphics.DrawString(DiveCommentsTextBox.Text, DiveLogVariables.aBoxFillFont, Brushes.Blue, New RectangleF(DiveLogVariables.X_Start + 368, DiveLogVariables.Y_Start + 739, 440, 144))

            ' The buddy name goes at (462, 969), in the box at 965. The Training box at 695 shows
            ' SiteOganizationComboBox text.
            e.Graphics.DrawString(BuddyTextBox.Text, DiveLogVariables.aBoxFillFont, Brushes.Blue, DiveLogVariables.X_Start + 462, DiveLogVariables.Y_Start + 969)
            e.Graphics.DrawString(SiteOganizationComboBox.Text, DiveLogVariables.aBoxFillFont, Brushes.Blue, DiveLogVariables.X_Start + 695, DiveLogVariables.Y_Start + 969)

            ' The qualification and certificate number fill the rows at 1000 and 1031. Both start
            ' at x 462, like the buddy name.
            e.Graphics.DrawString(SiteQualificationComboBox.Text, DiveLogVariables.aBoxFillFont, Brushes.Blue, DiveLogVariables.X_Start + 462, DiveLogVariables.Y_Start + 1000)
            e.Graphics.DrawString(BuddyCertificationNumberTextBox.Text, DiveLogVariables.aBoxFillFont, Brushes.Blue, DiveLogVariables.X_Start + 462, DiveLogVariables.Y_Start + 1031)

        End If
    End Sub

End Class
