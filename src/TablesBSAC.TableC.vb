Partial Module TablesBSAC


    ''' <summary>
    ''' Looks up the logged dive in the metric table and writes the result into DiveLogVariables. It
    ''' reads DiveDepth and DiveBTMinutes, and it writes DivePG and, depending on the cell reached,
    ''' DiveStop, DiveStop9 and DiveWarning. Each cell assigns only the fields it names. Any field a
    ''' cell leaves alone keeps the value it held before the call, so a caller that reuses
    ''' DiveLogVariables from one dive to the next will see earlier stop or warning values next to a
    ''' new group letter.
    ''' </summary>
    Public Sub DoTableC()


        ' Only the "Metric" setting is handled. Any other value falls through to the final Else
        ' and returns without writing any field.
        If DiveLogVariables.aChosenMesurement = "Metric" Then									'Meters	
            ' A depth of zero or below returns before anything is written, so even DivePG keeps
            ' its previous value.
            If DiveLogVariables.DiveDepth > 0 Then
            Else
                ' The depth test uses strictly greater than zero, so a depth of exactly 0 is
                ' turned away just like a negative one. The routine is a Sub with no return value,
                ' so the only sign of this early exit is that DivePG still holds whatever it held
                ' before the call.
                Exit Sub
            End If
            ' Rows are tested from shallowest to deepest using "greater than", so each row's depth
            ' figure is an inclusive upper limit. A depth of exactly 3 gives C. This row gives C
            ' without looking at bottom time.
            If DiveLogVariables.DiveDepth > 3 Then
            Else
                ' Every depth above 0 and up to 3 ends here, however long the bottom time is. Even
                ' a time far beyond every limit in the deeper rows still gives C, and DiveStop,
                ' DiveStop9 and DiveWarning are left untouched.
                DiveLogVariables.DivePG = "C"
                Exit Sub
            End If
            ' The Else of each depth test is the body of that row. Every shallower row has already
            ' exited, so reaching this Else means the depth is above the previous row's limit and
            ' no deeper than this one. If the rows were reordered, deeper dives would be matched
            ' against shallower rows.
            If DiveLogVariables.DiveDepth > 6 Then
            Else
                ' This row has a single time split, at 359 minutes, and only ever gives D or E. It
                ' never sets a stop or reaches the over-limit outcome.
                If DiveLogVariables.DiveBTMinutes > 359 Then
                Else
                    ' Example: a depth of 5 with 300 minutes does not exceed 359, so the dive gets
                    ' D. With 360 minutes it falls through to the E assignment just below.
                    DiveLogVariables.DivePG = "D"
                    Exit Sub
                End If
                ' This line is reached only for times above 359. No time at this depth leads to a
                ' stop or to "+", so 1000 minutes at 5 m still gives E.
                DiveLogVariables.DivePG = "E"
                Exit Sub
            End If
            ' Within a row the time limits must stay in ascending order, because the first limit
            ' the time does not exceed wins. The limits are inclusive. At 9 m, 49 minutes gives D
            ' and 50 minutes gives E. A bottom time of zero or below always lands in the row's
            ' first cell.
            If DiveLogVariables.DiveDepth > 9 Then
            Else
                ' A depth over 6 and up to 9, such as 7, is looked up in this row. In effect a
                ' depth between two table rows is rounded up to the deeper one.
                If DiveLogVariables.DiveBTMinutes > 49 Then
                Else
                    ' Example: a depth of 8 and 49 minutes does not exceed 49, so the dive lands
                    ' here and gets D. At 50 minutes the next test decides instead.
                    DiveLogVariables.DivePG = "D"
                    Exit Sub
                End If
                ' Only times above 49 get this far, because the D test has already exited for
                ' anything at or below it. Example: 65 minutes does not exceed 79, so it gives E.
                If DiveLogVariables.DiveBTMinutes > 79 Then
                Else
                    DiveLogVariables.DivePG = "E"
                    Exit Sub
                End If
                ' Example: 100 minutes exceeds 49 and 79 but not 116, so this test's Else gives F
                ' with no stop written.
                If DiveLogVariables.DiveBTMinutes > 116 Then
                Else
                    DiveLogVariables.DivePG = "F"
                    Exit Sub
                End If
                ' Cells that give G also set DiveStop, and the value grows with each later time
                ' limit. Cells that give D, E or F never touch DiveStop, so it keeps whatever was
                ' there before.
                If DiveLogVariables.DiveBTMinutes > 182 Then
                Else
                    ' Example: 150 minutes exceeds 116 but not 182, so this first G cell applies.
                    ' DiveStop becomes 1, overwriting any value left from an earlier call.
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 1
                    Exit Sub
                End If
                ' From here on each test only narrows the G band. A time above 182 and up to 199
                ' gives DiveStop 3.
                If DiveLogVariables.DiveBTMinutes > 199 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 3
                    Exit Sub
                End If
                ' Example: 205 minutes exceeds 199 but not 211, so it gives G with DiveStop 6.
                If DiveLogVariables.DiveBTMinutes > 211 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 6
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes > 220 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 9
                    Exit Sub
                End If
                ' The limits 199, 211, 220, 227, 234 and 241 are 12, 9, 7, 7 and 7 minutes apart.
                ' Over each of these short spans DiveStop climbs by 3, from 3 up to 18.
                If DiveLogVariables.DiveBTMinutes > 227 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 12
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes > 234 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 15
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes > 241 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 18
                    Exit Sub
                End If
                ' The last G band in this row is wide. Any time above 241 and up to 321, for
                ' example 300 minutes, gives DiveStop 21.
                If DiveLogVariables.DiveBTMinutes > 321 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 21
                    Exit Sub
                End If
                ' A time past the row's last limit gives "+", DiveStop 30 and DiveWarning 0. Only
                ' these over-limit cells, and the depth-over-51 case, ever write DiveWarning.
                DiveLogVariables.DivePG = "+"
                ' At 30, the over-limit DiveStop is larger than any DiveStop a G cell sets, since
                ' the highest of those in the whole table is 21.
                DiveLogVariables.DiveStop = 30
                ' Every assignment to DiveWarning in this routine stores 0. No cell writes any
                ' other value to it.
                DiveLogVariables.DiveWarning = 0
                Exit Sub
            End If
            ' Worked example for this row: a depth of 10 and 75 minutes exceeds 20, 31, 44 and 71
            ' but not 83. That gives G with DiveStop 3.
            If DiveLogVariables.DiveDepth > 12 Then
            Else
                ' Example: a depth of 11 and 20 minutes does not exceed 20, so it gives D. Any
                ' time above 20 moves on to the E test.
                If DiveLogVariables.DiveBTMinutes > 20 Then
                Else
                    DiveLogVariables.DivePG = "D"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes > 31 Then
                Else
                    DiveLogVariables.DivePG = "E"
                    Exit Sub
                End If
                ' This row's limits are all lower than the 9 m row's, so the same bottom time can
                ' land in a later cell here. Example: 45 minutes is D at 9 m, but here it exceeds
                ' 44 and reaches the first G cell with DiveStop 1.
                If DiveLogVariables.DiveBTMinutes > 44 Then
                Else
                    DiveLogVariables.DivePG = "F"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes > 71 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 1
                    Exit Sub
                End If
                ' Example: 80 minutes exceeds 71 but not 83, so it gives G with DiveStop 3.
                If DiveLogVariables.DiveBTMinutes > 83 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 3
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes > 90 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 6
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes > 95 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 9
                    Exit Sub
                End If
                ' Example: 98 minutes exceeds 95 but not 100, so it gives G with DiveStop 12. The
                ' last limits here are only four or five minutes apart.
                If DiveLogVariables.DiveBTMinutes > 100 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 12
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes > 104 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 15
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes > 108 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 18
                    Exit Sub
                End If
                ' The last G limit in this row is 112. Any longer time goes on to the over-limit
                ' outcome below.
                If DiveLogVariables.DiveBTMinutes > 112 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 21
                    Exit Sub
                End If
                ' As in the 9 m row, this outcome writes three fields. A DiveStop9 left over from
                ' an earlier, deeper dive survives it.
                DiveLogVariables.DivePG = "+"
                DiveLogVariables.DiveStop = 30
                DiveLogVariables.DiveWarning = 0
                Exit Sub
            End If
            ' Deeper rows shrink every time limit. Here D lasts only up to 11 minutes, against 20
            ' in the row above and 49 two rows up.
            If DiveLogVariables.DiveDepth > 15 Then
            Else
                ' Example: a depth of 14 with 10 minutes gives D. With 20 minutes the dive exceeds
                ' 11 and 17 but not 24, and gives F.
                If DiveLogVariables.DiveBTMinutes > 11 Then
                Else
                    DiveLogVariables.DivePG = "D"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes > 17 Then
                Else
                    DiveLogVariables.DivePG = "E"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes > 24 Then
                Else
                    DiveLogVariables.DivePG = "F"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes > 40 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 1
                    Exit Sub
                End If
                ' Example: 45 minutes exceeds 11, 17, 24 and 40 but not 48, so it lands in this
                ' cell and gets G with DiveStop 3.
                If DiveLogVariables.DiveBTMinutes > 48 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 3
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes > 54 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 6
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes > 57 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 9
                    Exit Sub
                End If
                ' Example: 60 minutes exceeds 57 but not 61, so it gives G with DiveStop 12.
                If DiveLogVariables.DiveBTMinutes > 61 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 12
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes > 64 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 15
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes > 67 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 18
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes > 70 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 21
                    Exit Sub
                End If
                ' Any time above 70 minutes at a depth above 12 and up to 15 ends in this
                ' over-limit outcome.
                DiveLogVariables.DivePG = "+"
                DiveLogVariables.DiveStop = 30
                DiveLogVariables.DiveWarning = 0
                Exit Sub
            End If
            If DiveLogVariables.DiveDepth > 18 Then
            Else
                ' This row covers depths above 15 and up to 18. Example: a depth of 16 and 8
                ' minutes exceeds 7 but not 11, so it gives E.
                If DiveLogVariables.DiveBTMinutes > 7 Then
                Else
                    DiveLogVariables.DivePG = "D"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes > 11 Then
                Else
                    DiveLogVariables.DivePG = "E"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes > 15 Then
                Else
                    DiveLogVariables.DivePG = "F"
                    Exit Sub
                End If
                ' The first G band is wide, covering times above 15 and up to 27 for DiveStop 1.
                ' After 34, the later limits 38 to 50 are only two to four minutes apart.
                If DiveLogVariables.DiveBTMinutes > 27 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 1
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes > 34 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 3
                    Exit Sub
                End If
                ' Example: 36 minutes exceeds 27 and 34 but not 38, so it gives G with DiveStop 6.
                ' DiveStop9 is still not written at this depth.
                If DiveLogVariables.DiveBTMinutes > 38 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 6
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes > 40 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 9
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes > 43 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 12
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes > 45 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 15
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes > 47 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 18
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes > 50 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 21
                    Exit Sub
                End If
                ' Example: 55 minutes at 17 m exceeds 50, the row's last limit, and ends here.
                DiveLogVariables.DivePG = "+"
                DiveLogVariables.DiveStop = 30
                DiveLogVariables.DiveWarning = 0
                Exit Sub
            End If
            ' From this row on (depths above 18 up to 21), G and "+" cells also write DiveStop9.
            ' Shallower rows never assign it. This row starts at E, so a dive here can never be
            ' logged as D.
            If DiveLogVariables.DiveDepth > 21 Then
            Else
                If DiveLogVariables.DiveBTMinutes > 7 Then
                Else
                    DiveLogVariables.DivePG = "E"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes > 10 Then
                Else
                    DiveLogVariables.DivePG = "F"
                    Exit Sub
                End If
                ' Worked example: a depth of 20 and 30 minutes exceeds 7, 10, 20, 26 and 29 but
                ' not 31. That gives G with DiveStop 9 and DiveStop9 1.
                If DiveLogVariables.DiveBTMinutes > 20 Then
                Else
                    ' The first G cells in this row and every deeper row set DiveStop9 to 0 on
                    ' purpose, instead of leaving it alone. A short G dive therefore clears any
                    ' DiveStop9 left over from an earlier call.
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 1
                    DiveLogVariables.DiveStop9 = 0
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes > 26 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 3
                    DiveLogVariables.DiveStop9 = 0
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes > 29 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 6
                    ' DiveStop9 first rises to 1 in the same cell where DiveStop reaches 6. From
                    ' there the two fields step up together, each on its own scale.
                    DiveLogVariables.DiveStop9 = 1
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes > 31 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 9
                    DiveLogVariables.DiveStop9 = 1
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes > 33 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 12
                    DiveLogVariables.DiveStop9 = 1
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes > 35 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 15
                    DiveLogVariables.DiveStop9 = 1
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes > 37 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 18
                    ' DiveStop9 becomes 2 only in this last G cell, for times above 35 and up to
                    ' 37, and in the over-limit outcome below.
                    DiveLogVariables.DiveStop9 = 2
                    Exit Sub
                End If
                ' Unlike the shallower rows, the over-limit outcome here also writes DiveStop9,
                ' with the value 2. That replaces any value left by an earlier call.
                DiveLogVariables.DivePG = "+"
                DiveLogVariables.DiveStop = 30
                DiveLogVariables.DiveStop9 = 2
                DiveLogVariables.DiveWarning = 0
                Exit Sub
            End If
            ' This row starts at F. D and E are no longer reachable from here downwards.
            If DiveLogVariables.DiveDepth > 24 Then
            Else
                ' Example: a depth of 23 and 5 minutes does not exceed 8, so the dive gets F and
                ' no stop field is written.
                If DiveLogVariables.DiveBTMinutes > 8 Then
                Else
                    DiveLogVariables.DivePG = "F"
                    Exit Sub
                End If
                ' G starts just above 8 minutes at this depth. Example: 10 minutes gives G with
                ' DiveStop 1 and DiveStop9 0.
                If DiveLogVariables.DiveBTMinutes > 16 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 1
                    DiveLogVariables.DiveStop9 = 0
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes > 22 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 3
                    DiveLogVariables.DiveStop9 = 0
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes > 25 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 6
                    DiveLogVariables.DiveStop9 = 1
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes > 26 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 9
                    DiveLogVariables.DiveStop9 = 1
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes > 28 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 12
                    DiveLogVariables.DiveStop9 = 1
                    Exit Sub
                End If
                ' A time above 28 and up to 29 gives DiveStop 18 with DiveStop9 1. The next cell,
                ' up to 31, gives DiveStop 21 with DiveStop9 2.
                If DiveLogVariables.DiveBTMinutes > 29 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 18
                    DiveLogVariables.DiveStop9 = 1
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes > 31 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 21
                    DiveLogVariables.DiveStop9 = 2
                    Exit Sub
                End If
                ' Any time above 31 minutes at a depth above 21 and up to 24 ends here.
                DiveLogVariables.DivePG = "+"
                DiveLogVariables.DiveStop = 30
                DiveLogVariables.DiveStop9 = 2
                DiveLogVariables.DiveWarning = 0
                Exit Sub
            End If
            ' From this row down, every cell gives G or "+", so any bottom time, even a very short
            ' one, sets DiveStop.
            If DiveLogVariables.DiveDepth > 27 Then
            Else
                ' Example: a depth of 26 and 5 minutes does not exceed 13, yet it still gives G
                ' with DiveStop 1 and DiveStop9 0, because this row has no F cell.
                If DiveLogVariables.DiveBTMinutes > 13 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 1
                    DiveLogVariables.DiveStop9 = 0
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes > 18 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 3
                    DiveLogVariables.DiveStop9 = 0
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes > 21 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 6
                    DiveLogVariables.DiveStop9 = 1
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes > 22 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 9
                    DiveLogVariables.DiveStop9 = 1
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes > 24 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 12
                    DiveLogVariables.DiveStop9 = 1
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes > 25 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 15
                    DiveLogVariables.DiveStop9 = 1
                    Exit Sub
                End If
                ' The limits 21, 22, 24, 25 and 26 are only one or two minutes apart. One extra
                ' minute of bottom time can therefore move the result up a full DiveStop step.
                If DiveLogVariables.DiveBTMinutes > 26 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 18
                    DiveLogVariables.DiveStop9 = 2
                    Exit Sub
                End If
                DiveLogVariables.DivePG = "+"
                DiveLogVariables.DiveStop = 30
                DiveLogVariables.DiveStop9 = 2
                DiveLogVariables.DiveWarning = 0
                Exit Sub
            End If
            If DiveLogVariables.DiveDepth > 30 Then
            Else
                ' This row covers depths above 27 and up to 30. Example: 17 minutes exceeds 11 and
                ' 16 but not 18, so it gives G with DiveStop 6 and DiveStop9 1.
                If DiveLogVariables.DiveBTMinutes > 11 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 1
                    DiveLogVariables.DiveStop9 = 0
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes > 16 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 3
                    DiveLogVariables.DiveStop9 = 0
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes > 18 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 6
                    DiveLogVariables.DiveStop9 = 1
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes > 19 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 9
                    DiveLogVariables.DiveStop9 = 1
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes > 20 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 12
                    DiveLogVariables.DiveStop9 = 1
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes > 22 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 15
                    DiveLogVariables.DiveStop9 = 1
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes > 23 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 18
                    DiveLogVariables.DiveStop9 = 2
                    Exit Sub
                End If
                ' Any time above 23 minutes at this depth is over the limit.
                DiveLogVariables.DivePG = "+"
                DiveLogVariables.DiveStop = 30
                DiveLogVariables.DiveStop9 = 2
                DiveLogVariables.DiveWarning = 0
                Exit Sub
            End If
            If DiveLogVariables.DiveDepth > 33 Then
            Else
                ' Example: a depth of 32 and 10 minutes does not exceed 10, so it gives G with
                ' DiveStop 1. At 11 minutes the next cell gives DiveStop 3.
                If DiveLogVariables.DiveBTMinutes > 10 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 1
                    DiveLogVariables.DiveStop9 = 0
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes > 14 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 3
                    DiveLogVariables.DiveStop9 = 0
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes > 16 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 6
                    DiveLogVariables.DiveStop9 = 1
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes > 17 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 9
                    DiveLogVariables.DiveStop9 = 1
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes > 18 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 12
                    DiveLogVariables.DiveStop9 = 1
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes > 19 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 15
                    DiveLogVariables.DiveStop9 = 1
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes > 20 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 18
                    DiveLogVariables.DiveStop9 = 2
                    Exit Sub
                End If
                ' Any time above 20 minutes at a depth above 30 and up to 33 ends here.
                DiveLogVariables.DivePG = "+"
                DiveLogVariables.DiveStop = 30
                DiveLogVariables.DiveStop9 = 2
                DiveLogVariables.DiveWarning = 0
                Exit Sub
            End If
            If DiveLogVariables.DiveDepth > 36 Then
            Else
                ' This row covers depths above 33 and up to 36. Example: 13 minutes exceeds 8 and
                ' 12 but not 14, so it gives G with DiveStop 6 and DiveStop9 1.
                If DiveLogVariables.DiveBTMinutes > 8 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 1
                    DiveLogVariables.DiveStop9 = 0
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes > 12 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 3
                    DiveLogVariables.DiveStop9 = 0
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes > 14 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 6
                    DiveLogVariables.DiveStop9 = 1
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes > 15 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 9
                    DiveLogVariables.DiveStop9 = 1
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes > 16 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 12
                    DiveLogVariables.DiveStop9 = 1
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes > 17 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 15
                    DiveLogVariables.DiveStop9 = 1
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes > 18 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 18
                    DiveLogVariables.DiveStop9 = 2
                    Exit Sub
                End If
                DiveLogVariables.DivePG = "+"
                DiveLogVariables.DiveStop = 30
                DiveLogVariables.DiveStop9 = 2
                DiveLogVariables.DiveWarning = 0
                Exit Sub
            End If
            If DiveLogVariables.DiveDepth > 39 Then
            Else
                ' This row has the same time limits and the same outputs as the row above it. For
                ' any bottom time, a depth of 37 therefore gives exactly what 36 would.
                If DiveLogVariables.DiveBTMinutes > 8 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 1
                    DiveLogVariables.DiveStop9 = 0
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes > 12 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 3
                    DiveLogVariables.DiveStop9 = 0
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes > 14 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 6
                    DiveLogVariables.DiveStop9 = 1
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes > 15 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 9
                    DiveLogVariables.DiveStop9 = 1
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes > 16 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 12
                    DiveLogVariables.DiveStop9 = 1
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes > 17 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 15
                    DiveLogVariables.DiveStop9 = 1
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes > 18 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 18
                    DiveLogVariables.DiveStop9 = 2
                    Exit Sub
                End If
                DiveLogVariables.DivePG = "+"
                DiveLogVariables.DiveStop = 30
                DiveLogVariables.DiveStop9 = 2
                DiveLogVariables.DiveWarning = 0
                Exit Sub
            End If
            ' Rows above 39 m begin with DiveStop 2 instead of 1. Within this row DiveStop9 steps
            ' from 0 to 1 to 2 as the time limits grow.
            If DiveLogVariables.DiveDepth > 42 Then
            Else
                ' Example: a depth of 40 with 9 minutes does not exceed 10, so it gives G with
                ' DiveStop 2 and DiveStop9 0. The next cell in this row sets DiveStop to 6.
                If DiveLogVariables.DiveBTMinutes > 10 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 2
                    DiveLogVariables.DiveStop9 = 0
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes > 13 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 6
                    DiveLogVariables.DiveStop9 = 1
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes > 14 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 9
                    DiveLogVariables.DiveStop9 = 1
                    Exit Sub
                End If
                ' Here DiveStop9 reaches 2 already at the DiveStop 12 cell. In the shallower rows
                ' that write DiveStop9, 2 first comes with DiveStop 18 or 21.
                If DiveLogVariables.DiveBTMinutes > 15 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 12
                    DiveLogVariables.DiveStop9 = 2
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes > 16 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 15
                    DiveLogVariables.DiveStop9 = 2
                    Exit Sub
                End If
                ' Any time above 16 minutes at a depth above 39 and up to 42 gives the over-limit
                ' outcome.
                DiveLogVariables.DivePG = "+"
                DiveLogVariables.DiveStop = 30
                DiveLogVariables.DiveStop9 = 2
                DiveLogVariables.DiveWarning = 0
                Exit Sub
            End If
            ' In this row DiveStop9 reaches 3, the highest value any cell assigns.
            If DiveLogVariables.DiveDepth > 45 Then
            Else
                ' This row covers depths above 42 and up to 45. Example: 13 minutes exceeds 9 and
                ' 12 but not 14, so it gives G with DiveStop 12 and DiveStop9 2.
                If DiveLogVariables.DiveBTMinutes > 9 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 2
                    DiveLogVariables.DiveStop9 = 0
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes > 12 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 6
                    DiveLogVariables.DiveStop9 = 1
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes > 14 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 12
                    DiveLogVariables.DiveStop9 = 2
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes > 15 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 18
                    DiveLogVariables.DiveStop9 = 3
                    Exit Sub
                End If
                ' The over-limit outcome in this row writes DiveStop9 as 3, the same value as the
                ' row's last G cell.
                DiveLogVariables.DivePG = "+"
                DiveLogVariables.DiveStop = 30
                DiveLogVariables.DiveStop9 = 3
                DiveLogVariables.DiveWarning = 0
                Exit Sub
            End If
            If DiveLogVariables.DiveDepth > 48 Then
            Else
                ' Like the first cell of the neighbouring rows, this cell assigns DiveStop9 = 0.
                If DiveLogVariables.DiveBTMinutes > 8 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 2
                    DiveLogVariables.DiveStop9 = 0
                    Exit Sub
                End If
                ' Example: a depth of 47 and 10 minutes exceeds 8 but not 12, so it gives G with
                ' DiveStop 6 and DiveStop9 1.
                If DiveLogVariables.DiveBTMinutes > 12 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 6
                    DiveLogVariables.DiveStop9 = 1
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes > 13 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 12
                    DiveLogVariables.DiveStop9 = 2
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes > 14 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 15
                    DiveLogVariables.DiveStop9 = 2
                    Exit Sub
                End If
                ' Any time above 14 minutes at a depth above 45 and up to 48 ends here, with
                ' DiveStop9 2.
                DiveLogVariables.DivePG = "+"
                DiveLogVariables.DiveStop = 30
                DiveLogVariables.DiveStop9 = 2
                DiveLogVariables.DiveWarning = 0
                Exit Sub
            End If
            ' This is the deepest row in the table. Its limits run from 8 to 13 minutes, and
            ' anything over 13 minutes is over the limit.
            If DiveLogVariables.DiveDepth > 51 Then
            Else
                ' Example: a depth of 50 and 11 minutes exceeds 8 and 10 but not 11, so it gives G
                ' with DiveStop 6 and DiveStop9 1. At 14 minutes the same depth reaches the
                ' over-limit outcome below.
                If DiveLogVariables.DiveBTMinutes > 8 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 2
                    DiveLogVariables.DiveStop9 = 0
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes > 10 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 3
                    DiveLogVariables.DiveStop9 = 1
                    Exit Sub
                End If
                ' The limits 8, 10, 11, 12 and 13 are one or two minutes apart. A single minute of
                ' bottom time can change both DiveStop and DiveStop9.
                If DiveLogVariables.DiveBTMinutes > 11 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 6
                    DiveLogVariables.DiveStop9 = 1
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes > 12 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 9
                    DiveLogVariables.DiveStop9 = 1
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes > 13 Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 15
                    DiveLogVariables.DiveStop9 = 2
                    Exit Sub
                End If
                ' This is the last time-based over-limit outcome in the table. Any deeper dive is
                ' decided by depth alone, just below.
                DiveLogVariables.DivePG = "+"
                DiveLogVariables.DiveStop = 30
                DiveLogVariables.DiveStop9 = 2
                DiveLogVariables.DiveWarning = 0
                Exit Sub
            End If
            ' Any depth above 51 is beyond the table and is treated as over the limit whatever the
            ' bottom time. This branch writes DivePG, DiveStop and DiveWarning but not DiveStop9.
            DiveLogVariables.DivePG = "+"
            ' This branch does not write DiveStop9, so a value left from an earlier dive stays
            ' next to this over-limit result.
            DiveLogVariables.DiveStop = 30
            DiveLogVariables.DiveWarning = 0
            Exit Sub
        Else
            ' There is no branch for any other measurement setting. A caller using one gets back
            ' whatever DivePG held before the call, with no sign that no lookup took place.
            Exit Sub
        End If
    End Sub

End Module
