Partial Module TablesBSAC
    ''' <summary>
    ''' Looks up a metric dive in tables B1/B2 and writes the result into DiveLogVariables. DivePG
    ''' gets the group letter, DiveStop and DiveStop9 get stop minutes, and DiveWarning is written
    ''' only when the dive is out of table. Nothing is cleared first, so any field that the matching
    ''' row does not assign keeps the value it held before the call. If aChosenMesurement is
    ''' anything other than "Metric", the method returns without touching any field.
    ''' </summary>
    Public Sub DoTableB()
        'develop tables B1 / B2
        If (DiveLogVariables.aChosenMesurement = "Metric") Then
            ' Depth bands are tested in ascending order with inclusive upper limits, so a depth
            ' lands in the first band it does not exceed. For example, 6.0 m uses the 6 m rows and
            ' 6.1 m uses the 9 m rows. Reordering the ElseIf chain or changing <= to < would move
            ' dives into a different band. A depth of zero or below matches this empty branch and
            ' leaves every output unchanged.
            If DiveLogVariables.DiveDepth <= 0 Then
            ElseIf DiveLogVariables.DiveDepth <= 3.0 Then
                ' Every dive down to 3 m gets group C whatever its bottom time. It has no stop and
                ' can never be out of table.
                DiveLogVariables.DivePG = "C"
            ElseIf DiveLogVariables.DiveDepth <= 6.0 Then
                ' Bottom-time rows follow the same rule as the depth bands: ascending order,
                ' inclusive upper limit, first match wins. At 6 m, 80 minutes is still C and 81
                ' minutes is D.
                If DiveLogVariables.DiveBTMinutes <= 80 Then
                    ' At 6 m the C row has no lower bound, so a bottom time of zero, or even a
                    ' negative one, also gives C. The first test catches everything up to and
                    ' including 80 minutes, so a 4.5 m dive of 45 minutes lands here because 4.5
                    ' exceeds 3 but not 6.
                    DiveLogVariables.DivePG = "C"
                ElseIf DiveLogVariables.DiveBTMinutes <= 505 Then
                    ' The D row at 6 m covers everything from just over 80 up to 505 minutes. For
                    ' example, a 240 minute dive at 5 m fails the 80 test and passes the 505 test,
                    ' so it gives D with no stop written.
                    DiveLogVariables.DivePG = "D"
                Else
                    ' The 6 m band has no upper time limit, so any time past 505 minutes gives E
                    ' without a stop. This band and the 3 m band can never produce the "+" result.
                    DiveLogVariables.DivePG = "E"
                End If
            ElseIf DiveLogVariables.DiveDepth <= 9.0 Then
                ' From 9 m down, each band moves through the letters with time and ends in rows
                ' that are all G with rising DiveStop minutes. At 9 m, 250 minutes gives G with 1
                ' minute and 290 minutes gives G with 9 minutes.
                If DiveLogVariables.DiveBTMinutes <= 27 Then
                    ' At 9 m C covers 27 minutes and below, zero included. A 7.5 m dive of 20
                    ' minutes lands here because 7.5 exceeds 6 but not 9, so it uses these rows
                    ' instead of the 6 m rows.
                    DiveLogVariables.DivePG = "C"
                ElseIf DiveLogVariables.DiveBTMinutes <= 113 Then
                    ' For whole-minute times, D runs from 28 to 113 minutes. For example, 60
                    ' minutes at 9 m fails the 27 test and passes the 113 test, so it stops here
                    ' with group D.
                    DiveLogVariables.DivePG = "D"
                ElseIf DiveLogVariables.DiveBTMinutes <= 148 Then
                    ' E covers 114 to 148 minutes at 9 m. A 130 minute dive falls through the C
                    ' and D tests and is caught here.
                    DiveLogVariables.DivePG = "E"
                ElseIf DiveLogVariables.DiveBTMinutes <= 188 Then
                    ' F is the last row at 9 m that leaves DiveStop unwritten. 188 minutes gives
                    ' F, while 189 minutes moves on to the first G row and writes 1 minute.
                    DiveLogVariables.DivePG = "F"
                ElseIf DiveLogVariables.DiveBTMinutes <= 255 Then
                    DiveLogVariables.DivePG = "G"
                    ' G is the first group in each band that carries stop minutes. Rows for C to F
                    ' never write DiveStop, so for those results it holds whatever it held before.
                    DiveLogVariables.DiveStop = 1
                ElseIf DiveLogVariables.DiveBTMinutes <= 272 Then
                    ' 256 to 272 minutes gives G with 3 minutes. For example, 260 minutes fails
                    ' the 255 test and passes the 272 test.
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 3
                ElseIf DiveLogVariables.DiveBTMinutes <= 284 Then
                    ' From 273 minutes the rows at 9 m shrink from 12 minutes wide to 8 and then
                    ' 7. Each row still adds 3 minutes of DiveStop, so the stop grows faster than
                    ' the bottom time.
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 6
                ElseIf DiveLogVariables.DiveBTMinutes <= 292 Then
                    ' 292 minutes is the longest time at 9 m that still gives 9 minutes of
                    ' DiveStop. 293 minutes moves to the 12 minute row.
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 9
                ElseIf DiveLogVariables.DiveBTMinutes <= 300 Then
                    ' 293 to 300 minutes gives 12 minutes of DiveStop at 9 m.
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 12
                ElseIf DiveLogVariables.DiveBTMinutes <= 307 Then
                    ' 301 to 307 minutes gives 15 minutes. Each remaining in-table row at 9 m is
                    ' seven minutes wide.
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 15
                ElseIf DiveLogVariables.DiveBTMinutes <= 314 Then
                    ' 308 to 314 minutes gives 18 minutes of DiveStop.
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 18
                ElseIf DiveLogVariables.DiveBTMinutes <= 321 Then
                    ' 321 minutes is the last in-table time at 9 m. It gives G with 21 minutes,
                    ' the largest stop written by any in-table row of this band.
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 21
                Else
                    ' Past the last timed row the dive is out of table. Every out-of-table branch
                    ' writes "+", DiveStop 30 and DiveWarning 0 together. No in-table row sets
                    ' DiveStop above 21 or assigns DiveWarning at all, so any one of the three
                    ' marks this case.
                    DiveLogVariables.DivePG = "+"
                    ' At 9 m this branch is reached from 322 minutes upward, so DiveStop jumps
                    ' from 21 straight to 30 with no row in between.
                    DiveLogVariables.DiveStop = 30
                    DiveLogVariables.DiveWarning = 0
                End If
            ElseIf DiveLogVariables.DiveDepth <= 12.0 Then
                ' At 12 m, 100 minutes is past the F limit of 84 and within 116, so it gives G
                ' with 1 minute of DiveStop.
                If DiveLogVariables.DiveBTMinutes <= 14 Then
                    ' At 12 m C ends at 14 minutes, about half the 27 minute limit at 9 m. A 10.5
                    ' m dive falls into this band because it exceeds 9, so 10 minutes there gives
                    ' C.
                    DiveLogVariables.DivePG = "C"
                ElseIf DiveLogVariables.DiveBTMinutes <= 52 Then
                    ' 15 to 52 minutes gives D at 12 m. For example, 40 minutes fails the 14 test
                    ' and passes the 52 test.
                    DiveLogVariables.DivePG = "D"
                ElseIf DiveLogVariables.DiveBTMinutes <= 67 Then
                    ' E covers 53 to 67 minutes at 12 m.
                    DiveLogVariables.DivePG = "E"
                ElseIf DiveLogVariables.DiveBTMinutes <= 84 Then
                    ' F covers 68 to 84 minutes and is the last result at 12 m that writes no
                    ' stop.
                    DiveLogVariables.DivePG = "F"
                ElseIf DiveLogVariables.DiveBTMinutes <= 116 Then
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 1
                ElseIf DiveLogVariables.DiveBTMinutes <= 129 Then
                    DiveLogVariables.DivePG = "G"
                    ' 117 to 129 minutes gives 3 minutes of DiveStop. For example, 120 minutes
                    ' fails the 116 test and is caught here.
                    DiveLogVariables.DiveStop = 3
                ElseIf DiveLogVariables.DiveBTMinutes <= 137 Then
                    DiveLogVariables.DivePG = "G"
                    ' 130 to 137 minutes gives 6 minutes of DiveStop.
                    DiveLogVariables.DiveStop = 6
                ElseIf DiveLogVariables.DiveBTMinutes <= 143 Then
                    DiveLogVariables.DivePG = "G"
                    ' 138 to 143 minutes gives 9 minutes. From here the rows narrow to five and
                    ' then four minutes wide.
                    DiveLogVariables.DiveStop = 9
                ElseIf DiveLogVariables.DiveBTMinutes <= 148 Then
                    DiveLogVariables.DivePG = "G"
                    ' 144 to 148 minutes gives 12 minutes of DiveStop.
                    DiveLogVariables.DiveStop = 12
                ElseIf DiveLogVariables.DiveBTMinutes <= 152 Then
                    DiveLogVariables.DivePG = "G"
                    ' 149 to 152 minutes gives 15 minutes. This and the last two in-table rows at
                    ' 12 m are each four minutes wide.
                    DiveLogVariables.DiveStop = 15
                ElseIf DiveLogVariables.DiveBTMinutes <= 156 Then
                    DiveLogVariables.DivePG = "G"
                    ' 153 to 156 minutes gives 18 minutes of DiveStop.
                    DiveLogVariables.DiveStop = 18
                ElseIf DiveLogVariables.DiveBTMinutes <= 160 Then
                    DiveLogVariables.DivePG = "G"
                    ' 160 minutes is the last in-table time at 12 m and gives 21 minutes of
                    ' DiveStop, the same top value as at 9 m.
                    DiveLogVariables.DiveStop = 21
                Else
                    ' At 12 m anything over 160 minutes is out of table, so 161 minutes already
                    ' gives "+".
                    DiveLogVariables.DivePG = "+"
                    DiveLogVariables.DiveStop = 30
                    DiveLogVariables.DiveWarning = 0
                End If
            ElseIf DiveLogVariables.DiveDepth <= 15.0 Then
                If DiveLogVariables.DiveBTMinutes <= 8 Then
                    ' At 15 m C lasts only up to 8 minutes. A 13 m dive of 5 minutes exceeds the
                    ' 12 m limit, lands in this band and gives C.
                    DiveLogVariables.DivePG = "C"
                ElseIf DiveLogVariables.DiveBTMinutes <= 31 Then
                    ' 9 to 31 minutes gives D at 15 m.
                    DiveLogVariables.DivePG = "D"
                ElseIf DiveLogVariables.DiveBTMinutes <= 40 Then
                    ' 32 to 40 minutes gives E.
                    DiveLogVariables.DivePG = "E"
                ElseIf DiveLogVariables.DiveBTMinutes <= 48 Then
                    ' 41 to 48 minutes gives F, the last row at 15 m that writes no stop.
                    DiveLogVariables.DivePG = "F"
                ElseIf DiveLogVariables.DiveBTMinutes <= 69 Then
                    DiveLogVariables.DivePG = "G"
                    ' 49 to 69 minutes gives G with 1 minute. At 21 minutes wide, this is the
                    ' widest stop row in the 15 m band.
                    DiveLogVariables.DiveStop = 1
                ElseIf DiveLogVariables.DiveBTMinutes <= 79 Then
                    DiveLogVariables.DivePG = "G"
                    ' 70 to 79 minutes gives 3 minutes of DiveStop. For example, 75 minutes fails
                    ' the 69 test and passes the 79 test.
                    DiveLogVariables.DiveStop = 3
                ElseIf DiveLogVariables.DiveBTMinutes <= 86 Then
                    DiveLogVariables.DivePG = "G"
                    ' 80 to 86 minutes gives 6 minutes.
                    DiveLogVariables.DiveStop = 6
                ElseIf DiveLogVariables.DiveBTMinutes <= 90 Then
                    DiveLogVariables.DivePG = "G"
                    ' 87 to 90 minutes gives 9 minutes. The rows after this are four minutes wide,
                    ' except the 18 minute row, which is three.
                    DiveLogVariables.DiveStop = 9
                ElseIf DiveLogVariables.DiveBTMinutes <= 94 Then
                    DiveLogVariables.DivePG = "G"
                    ' 91 to 94 minutes gives 12 minutes of DiveStop.
                    DiveLogVariables.DiveStop = 12
                ElseIf DiveLogVariables.DiveBTMinutes <= 98 Then
                    DiveLogVariables.DivePG = "G"
                    ' 95 to 98 minutes gives 15 minutes.
                    DiveLogVariables.DiveStop = 15
                ElseIf DiveLogVariables.DiveBTMinutes <= 101 Then
                    DiveLogVariables.DivePG = "G"
                    ' 99 to 101 minutes gives 18 minutes. At three minutes wide, this is the
                    ' narrowest row at 15 m.
                    DiveLogVariables.DiveStop = 18
                ElseIf DiveLogVariables.DiveBTMinutes <= 105 Then
                    DiveLogVariables.DivePG = "G"
                    ' 102 to 105 minutes gives 21 minutes, the last in-table row at 15 m.
                    DiveLogVariables.DiveStop = 21
                Else
                    ' At 15 m, 106 minutes or more is out of table.
                    DiveLogVariables.DivePG = "+"
                    DiveLogVariables.DiveStop = 30
                    DiveLogVariables.DiveWarning = 0
                End If
            ElseIf DiveLogVariables.DiveDepth <= 18.0 Then
                If DiveLogVariables.DiveBTMinutes <= 21 Then
                    ' From 18 m the first row starts at D, so no dive at 18 m or deeper gets group
                    ' C. The starting letter keeps rising with depth: E at 33 m, F at 39 m and G
                    ' from 42 m.
                    DiveLogVariables.DivePG = "D"
                ElseIf DiveLogVariables.DiveBTMinutes <= 27 Then
                    ' 22 to 27 minutes gives E at 18 m. A 16.5 m dive of 25 minutes lands here
                    ' because 16.5 exceeds 15.
                    DiveLogVariables.DivePG = "E"
                ElseIf DiveLogVariables.DiveBTMinutes <= 32 Then
                    ' 28 to 32 minutes gives F, the last row at 18 m without a stop.
                    DiveLogVariables.DivePG = "F"
                ElseIf DiveLogVariables.DiveBTMinutes <= 47 Then
                    DiveLogVariables.DivePG = "G"
                    ' 33 to 47 minutes gives G with 1 minute. For example, 40 minutes at 18 m
                    ' fails the 32 test and passes the 47 test.
                    DiveLogVariables.DiveStop = 1
                ElseIf DiveLogVariables.DiveBTMinutes <= 55 Then
                    DiveLogVariables.DivePG = "G"
                    ' 48 to 55 minutes gives 3 minutes of DiveStop.
                    DiveLogVariables.DiveStop = 3
                ElseIf DiveLogVariables.DiveBTMinutes <= 61 Then
                    DiveLogVariables.DivePG = "G"
                    ' 56 to 61 minutes gives 6 minutes.
                    DiveLogVariables.DiveStop = 6
                ElseIf DiveLogVariables.DiveBTMinutes <= 64 Then
                    DiveLogVariables.DivePG = "G"
                    ' 62 to 64 minutes gives 9 minutes.
                    DiveLogVariables.DiveStop = 9
                ElseIf DiveLogVariables.DiveBTMinutes <= 68 Then
                    DiveLogVariables.DivePG = "G"
                    ' 65 to 68 minutes gives 12 minutes.
                    DiveLogVariables.DiveStop = 12
                ElseIf DiveLogVariables.DiveBTMinutes <= 71 Then
                    DiveLogVariables.DivePG = "G"
                    ' 69 to 71 minutes gives 15 minutes.
                    DiveLogVariables.DiveStop = 15
                ElseIf DiveLogVariables.DiveBTMinutes <= 74 Then
                    DiveLogVariables.DivePG = "G"
                    ' 72 to 74 minutes gives 18 minutes.
                    DiveLogVariables.DiveStop = 18
                ElseIf DiveLogVariables.DiveBTMinutes <= 76 Then
                    DiveLogVariables.DivePG = "G"
                    ' 75 and 76 minutes give 21 minutes. The last in-table row of the band is only
                    ' two minutes wide.
                    DiveLogVariables.DiveStop = 21
                Else
                    ' At 18 m, 77 minutes or more is out of table.
                    DiveLogVariables.DivePG = "+"
                    DiveLogVariables.DiveStop = 30
                    DiveLogVariables.DiveWarning = 0
                End If
            ElseIf DiveLogVariables.DiveDepth <= 21.0 Then
                If DiveLogVariables.DiveBTMinutes <= 15 Then
                    ' At 21 m D ends at 15 minutes. A 19.5 m dive lands in this band because 19.5
                    ' exceeds 18.
                    DiveLogVariables.DivePG = "D"
                ElseIf DiveLogVariables.DiveBTMinutes <= 19 Then
                    ' 16 to 19 minutes gives E.
                    DiveLogVariables.DivePG = "E"
                ElseIf DiveLogVariables.DiveBTMinutes <= 23 Then
                    ' 20 to 23 minutes gives F, which writes neither DiveStop nor DiveStop9.
                    DiveLogVariables.DivePG = "F"
                ElseIf DiveLogVariables.DiveBTMinutes <= 35 Then
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 1
                    ' This is the first band that writes DiveStop9. Bands down to 18 m never
                    ' assign it, so for shallower dives it keeps its prior value. In this band it
                    ' stays 0 until DiveStop reaches 6 minutes, then rises to 1 and finally 2. For
                    ' example, 21 m for 45 minutes gives G with 6 and 1.
                    DiveLogVariables.DiveStop9 = 0
                ElseIf DiveLogVariables.DiveBTMinutes <= 42 Then
                    ' 36 to 42 minutes gives 3 minutes with DiveStop9 still 0.
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 3
                    DiveLogVariables.DiveStop9 = 0
                ElseIf DiveLogVariables.DiveBTMinutes <= 47 Then
                    ' 43 minutes is the shortest time at 21 m that gives a nonzero DiveStop9. 43
                    ' to 47 minutes gives 6 and 1.
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 6
                    DiveLogVariables.DiveStop9 = 1
                ElseIf DiveLogVariables.DiveBTMinutes <= 50 Then
                    ' 48 to 50 minutes gives 9 minutes with DiveStop9 1.
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 9
                    DiveLogVariables.DiveStop9 = 1
                ElseIf DiveLogVariables.DiveBTMinutes <= 52 Then
                    ' 51 and 52 minutes give 12 minutes with DiveStop9 1.
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 12
                    DiveLogVariables.DiveStop9 = 1
                ElseIf DiveLogVariables.DiveBTMinutes <= 55 Then
                    ' 53 to 55 minutes gives 15 minutes with DiveStop9 1.
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 15
                    DiveLogVariables.DiveStop9 = 1
                ElseIf DiveLogVariables.DiveBTMinutes <= 57 Then
                    ' 56 and 57 minutes give 18 with DiveStop9 2. The 21 m band has no 21 minute
                    ' row, so 18 is its largest in-table DiveStop.
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 18
                    DiveLogVariables.DiveStop9 = 2
                Else
                    ' From 58 minutes at 21 m the dive is out of table.
                    DiveLogVariables.DivePG = "+"
                    DiveLogVariables.DiveStop = 30
                    ' From 21 m the out-of-table row also repeats the largest DiveStop9 of its
                    ' band, the same value as the last in-table row. That value is 2 down to 39 m
                    ' and 3 from 42 m.
                    DiveLogVariables.DiveStop9 = 2
                    DiveLogVariables.DiveWarning = 0
                End If
            ElseIf DiveLogVariables.DiveDepth <= 24.0 Then
                If DiveLogVariables.DiveBTMinutes <= 12 Then
                    ' At 24 m D covers up to 12 minutes. A 22.5 m dive of 10 minutes exceeds 21,
                    ' lands in this band and gives D.
                    DiveLogVariables.DivePG = "D"
                ElseIf DiveLogVariables.DiveBTMinutes <= 15 Then
                    ' 13 to 15 minutes gives E.
                    DiveLogVariables.DivePG = "E"
                ElseIf DiveLogVariables.DiveBTMinutes <= 19 Then
                    ' 16 to 19 minutes gives F.
                    DiveLogVariables.DivePG = "F"
                ElseIf DiveLogVariables.DiveBTMinutes <= 28 Then
                    DiveLogVariables.DivePG = "G"
                    ' At 24 m the stop minutes run 1, 3, 6, 9, 12, 18, 21 across the rows, with
                    ' DiveStop9 changing from 0 to 1 at the 6 minute row and to 2 at the last row.
                    DiveLogVariables.DiveStop = 1
                    DiveLogVariables.DiveStop9 = 0
                ElseIf DiveLogVariables.DiveBTMinutes <= 35 Then
                    ' 29 to 35 minutes gives 3 minutes of DiveStop and 0 of DiveStop9.
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 3
                    DiveLogVariables.DiveStop9 = 0
                ElseIf DiveLogVariables.DiveBTMinutes <= 39 Then
                    ' 36 to 39 minutes gives 6 minutes and the first DiveStop9 of 1 at this depth.
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 6
                    DiveLogVariables.DiveStop9 = 1
                ElseIf DiveLogVariables.DiveBTMinutes <= 41 Then
                    ' 40 and 41 minutes give 9 minutes.
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 9
                    DiveLogVariables.DiveStop9 = 1
                ElseIf DiveLogVariables.DiveBTMinutes <= 43 Then
                    ' 42 and 43 minutes give 12 minutes.
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 12
                    DiveLogVariables.DiveStop9 = 1
                ElseIf DiveLogVariables.DiveBTMinutes <= 45 Then
                    ' 44 and 45 minutes give 18 minutes. For example, 44 minutes fails the 43 test
                    ' and gives 18 and 1 with no 15 minute step in between.
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 18
                    DiveLogVariables.DiveStop9 = 1
                ElseIf DiveLogVariables.DiveBTMinutes <= 47 Then
                    ' 46 and 47 minutes give 21 with DiveStop9 2. Of the bands from 21 m down, 24
                    ' m is the only one whose last in-table DiveStop is 21.
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 21
                    DiveLogVariables.DiveStop9 = 2
                Else
                    ' At 24 m, 48 minutes or more is out of table.
                    DiveLogVariables.DivePG = "+"
                    DiveLogVariables.DiveStop = 30
                    DiveLogVariables.DiveStop9 = 2
                    DiveLogVariables.DiveWarning = 0
                End If
            ElseIf DiveLogVariables.DiveDepth <= 27.0 Then
                If DiveLogVariables.DiveBTMinutes <= 10 Then
                    ' At 27 m D covers up to 10 minutes.
                    DiveLogVariables.DivePG = "D"
                ElseIf DiveLogVariables.DiveBTMinutes <= 12 Then
                    ' 11 and 12 minutes give E.
                    DiveLogVariables.DivePG = "E"
                ElseIf DiveLogVariables.DiveBTMinutes <= 15 Then
                    ' 13 to 15 minutes gives F.
                    DiveLogVariables.DivePG = "F"
                ElseIf DiveLogVariables.DiveBTMinutes <= 23 Then
                    DiveLogVariables.DivePG = "G"
                    ' 16 to 23 minutes gives G with 1 minute. For example, 20 minutes at 27 m
                    ' lands here.
                    DiveLogVariables.DiveStop = 1
                    DiveLogVariables.DiveStop9 = 0
                ElseIf DiveLogVariables.DiveBTMinutes <= 29 Then
                    DiveLogVariables.DivePG = "G"
                    ' 24 to 29 minutes gives 3 minutes.
                    DiveLogVariables.DiveStop = 3
                    DiveLogVariables.DiveStop9 = 0
                ElseIf DiveLogVariables.DiveBTMinutes <= 33 Then
                    DiveLogVariables.DivePG = "G"
                    ' 30 to 33 minutes gives 6 minutes and DiveStop9 1.
                    DiveLogVariables.DiveStop = 6
                    DiveLogVariables.DiveStop9 = 1
                ElseIf DiveLogVariables.DiveBTMinutes <= 35 Then
                    DiveLogVariables.DivePG = "G"
                    ' 34 and 35 minutes give 9 minutes.
                    DiveLogVariables.DiveStop = 9
                    DiveLogVariables.DiveStop9 = 1
                ElseIf DiveLogVariables.DiveBTMinutes <= 36 Then
                    DiveLogVariables.DivePG = "G"
                    ' Only 36 minutes matches this row, because the previous test takes everything
                    ' up to 35 and this one stops at 36. The result is 12 and 1.
                    DiveLogVariables.DiveStop = 12
                    DiveLogVariables.DiveStop9 = 1
                ElseIf DiveLogVariables.DiveBTMinutes <= 38 Then
                    DiveLogVariables.DivePG = "G"
                    ' 37 and 38 minutes give 15 minutes.
                    DiveLogVariables.DiveStop = 15
                    DiveLogVariables.DiveStop9 = 1
                ElseIf DiveLogVariables.DiveBTMinutes <= 40 Then
                    DiveLogVariables.DivePG = "G"
                    ' 39 and 40 minutes give 18 minutes and DiveStop9 2.
                    DiveLogVariables.DiveStop = 18
                    DiveLogVariables.DiveStop9 = 2
                Else
                    ' At 27 m, 41 minutes or more is out of table.
                    DiveLogVariables.DivePG = "+"
                    DiveLogVariables.DiveStop = 30
                    DiveLogVariables.DiveStop9 = 2
                    DiveLogVariables.DiveWarning = 0
                End If
            ElseIf DiveLogVariables.DiveDepth <= 30.0 Then
                If DiveLogVariables.DiveBTMinutes <= 8 Then
                    ' At 30 m a dive of 8 minutes or less is D, and the first stop appears after
                    ' 12 minutes. For example, 22 minutes gives G with 3 minutes of DiveStop and 0
                    ' of DiveStop9.
                    DiveLogVariables.DivePG = "D"
                ElseIf DiveLogVariables.DiveBTMinutes <= 10 Then
                    ' 9 and 10 minutes give E at 30 m.
                    DiveLogVariables.DivePG = "E"
                ElseIf DiveLogVariables.DiveBTMinutes <= 12 Then
                    ' 11 and 12 minutes give F, the last row at 30 m without a stop.
                    DiveLogVariables.DivePG = "F"
                ElseIf DiveLogVariables.DiveBTMinutes <= 20 Then
                    DiveLogVariables.DivePG = "G"
                    ' 13 to 20 minutes gives 1 minute of DiveStop.
                    DiveLogVariables.DiveStop = 1
                    DiveLogVariables.DiveStop9 = 0
                ElseIf DiveLogVariables.DiveBTMinutes <= 25 Then
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 3
                    DiveLogVariables.DiveStop9 = 0
                ElseIf DiveLogVariables.DiveBTMinutes <= 28 Then
                    DiveLogVariables.DivePG = "G"
                    ' 26 to 28 minutes gives 6 minutes with DiveStop9 1.
                    DiveLogVariables.DiveStop = 6
                    DiveLogVariables.DiveStop9 = 1
                ElseIf DiveLogVariables.DiveBTMinutes <= 30 Then
                    DiveLogVariables.DivePG = "G"
                    ' 29 and 30 minutes give 9 minutes.
                    DiveLogVariables.DiveStop = 9
                    DiveLogVariables.DiveStop9 = 1
                ElseIf DiveLogVariables.DiveBTMinutes <= 32 Then
                    DiveLogVariables.DivePG = "G"
                    ' 31 and 32 minutes give 12 minutes.
                    DiveLogVariables.DiveStop = 12
                    DiveLogVariables.DiveStop9 = 1
                ElseIf DiveLogVariables.DiveBTMinutes <= 33 Then
                    DiveLogVariables.DivePG = "G"
                    ' Only 33 minutes gives 15 at 30 m, because the rows on either side end at 32
                    ' and 35.
                    DiveLogVariables.DiveStop = 15
                    DiveLogVariables.DiveStop9 = 1
                ElseIf DiveLogVariables.DiveBTMinutes <= 35 Then
                    DiveLogVariables.DivePG = "G"
                    ' 34 and 35 minutes give 18 and 2.
                    DiveLogVariables.DiveStop = 18
                    DiveLogVariables.DiveStop9 = 2
                Else
                    ' At 30 m, 36 minutes or more is out of table.
                    DiveLogVariables.DivePG = "+"
                    DiveLogVariables.DiveStop = 30
                    DiveLogVariables.DiveStop9 = 2
                    DiveLogVariables.DiveWarning = 0
                End If
            ElseIf DiveLogVariables.DiveDepth <= 33.0 Then
                If DiveLogVariables.DiveBTMinutes <= 8 Then
                    ' At 33 m and 36 m the first row is E, and only E and F come before the stop
                    ' rows.
                    DiveLogVariables.DivePG = "E"
                ElseIf DiveLogVariables.DiveBTMinutes <= 10 Then
                    ' 9 and 10 minutes give F at 33 m.
                    DiveLogVariables.DivePG = "F"
                ElseIf DiveLogVariables.DiveBTMinutes <= 17 Then
                    DiveLogVariables.DivePG = "G"
                    ' 11 to 17 minutes gives G with 1 minute.
                    DiveLogVariables.DiveStop = 1
                    DiveLogVariables.DiveStop9 = 0
                ElseIf DiveLogVariables.DiveBTMinutes <= 22 Then
                    DiveLogVariables.DivePG = "G"
                    ' 18 to 22 minutes gives 3 minutes.
                    DiveLogVariables.DiveStop = 3
                    DiveLogVariables.DiveStop9 = 0
                ElseIf DiveLogVariables.DiveBTMinutes <= 25 Then
                    DiveLogVariables.DivePG = "G"
                    ' 23 to 25 minutes gives 6 minutes and DiveStop9 1.
                    DiveLogVariables.DiveStop = 6
                    DiveLogVariables.DiveStop9 = 1
                ElseIf DiveLogVariables.DiveBTMinutes <= 26 Then
                    DiveLogVariables.DivePG = "G"
                    ' Only 26 minutes gives 9 at 33 m.
                    DiveLogVariables.DiveStop = 9
                    DiveLogVariables.DiveStop9 = 1
                ElseIf DiveLogVariables.DiveBTMinutes <= 28 Then
                    DiveLogVariables.DivePG = "G"
                    ' 27 and 28 minutes give 12 minutes.
                    DiveLogVariables.DiveStop = 12
                    DiveLogVariables.DiveStop9 = 1
                ElseIf DiveLogVariables.DiveBTMinutes <= 29 Then
                    DiveLogVariables.DivePG = "G"
                    ' Only 29 minutes gives 15 minutes.
                    DiveLogVariables.DiveStop = 15
                    DiveLogVariables.DiveStop9 = 1
                ElseIf DiveLogVariables.DiveBTMinutes <= 31 Then
                    DiveLogVariables.DivePG = "G"
                    ' 30 and 31 minutes give 18 and 2.
                    DiveLogVariables.DiveStop = 18
                    DiveLogVariables.DiveStop9 = 2
                Else
                    ' At 33 m, 32 minutes or more is out of table.
                    DiveLogVariables.DivePG = "+"
                    DiveLogVariables.DiveStop = 30
                    DiveLogVariables.DiveStop9 = 2
                    DiveLogVariables.DiveWarning = 0
                End If
            ElseIf DiveLogVariables.DiveDepth <= 36.0 Then
                If DiveLogVariables.DiveBTMinutes <= 7 Then
                    ' At 36 m E lasts up to 7 minutes, one minute less than at 33 m.
                    DiveLogVariables.DivePG = "E"
                ElseIf DiveLogVariables.DiveBTMinutes <= 8 Then
                    ' Only 8 minutes gives F, since 7 is the previous limit and 8 is this one.
                    DiveLogVariables.DivePG = "F"
                ElseIf DiveLogVariables.DiveBTMinutes <= 15 Then
                    DiveLogVariables.DivePG = "G"
                    ' 9 to 15 minutes gives G with 1 minute.
                    DiveLogVariables.DiveStop = 1
                    DiveLogVariables.DiveStop9 = 0
                ElseIf DiveLogVariables.DiveBTMinutes <= 20 Then
                    DiveLogVariables.DivePG = "G"
                    ' 16 to 20 minutes gives 3 minutes.
                    DiveLogVariables.DiveStop = 3
                    DiveLogVariables.DiveStop9 = 0
                ElseIf DiveLogVariables.DiveBTMinutes <= 22 Then
                    DiveLogVariables.DivePG = "G"
                    ' 21 and 22 minutes give 6 minutes with DiveStop9 1.
                    DiveLogVariables.DiveStop = 6
                    DiveLogVariables.DiveStop9 = 1
                ElseIf DiveLogVariables.DiveBTMinutes <= 24 Then
                    DiveLogVariables.DivePG = "G"
                    ' 23 and 24 minutes give 9 minutes.
                    DiveLogVariables.DiveStop = 9
                    DiveLogVariables.DiveStop9 = 1
                ElseIf DiveLogVariables.DiveBTMinutes <= 25 Then
                    DiveLogVariables.DivePG = "G"
                    ' Only 25 minutes gives 12 minutes.
                    DiveLogVariables.DiveStop = 12
                    DiveLogVariables.DiveStop9 = 1
                ElseIf DiveLogVariables.DiveBTMinutes <= 26 Then
                    DiveLogVariables.DivePG = "G"
                    ' Only 26 minutes gives 15 minutes.
                    DiveLogVariables.DiveStop = 15
                    DiveLogVariables.DiveStop9 = 1
                ElseIf DiveLogVariables.DiveBTMinutes <= 28 Then
                    DiveLogVariables.DivePG = "G"
                    ' 27 and 28 minutes give 18 and 2.
                    DiveLogVariables.DiveStop = 18
                    DiveLogVariables.DiveStop9 = 2
                Else
                    ' At 36 m, 29 minutes or more is out of table.
                    DiveLogVariables.DivePG = "+"
                    DiveLogVariables.DiveStop = 30
                    DiveLogVariables.DiveStop9 = 2
                    DiveLogVariables.DiveWarning = 0
                End If
            ElseIf DiveLogVariables.DiveDepth <= 39.0 Then
                If DiveLogVariables.DiveBTMinutes <= 8 Then
                    ' At 39 m the only row without a stop is F for up to 8 minutes. A 9 minute
                    ' dive already gives G with 1 minute of DiveStop.
                    DiveLogVariables.DivePG = "F"
                ElseIf DiveLogVariables.DiveBTMinutes <= 14 Then
                    DiveLogVariables.DivePG = "G"
                    ' The 1 minute row at 39 m reaches up to 14 minutes.
                    DiveLogVariables.DiveStop = 1
                    DiveLogVariables.DiveStop9 = 0
                ElseIf DiveLogVariables.DiveBTMinutes <= 19 Then
                    DiveLogVariables.DivePG = "G"
                    ' 15 to 19 minutes gives 3 minutes.
                    DiveLogVariables.DiveStop = 3
                    DiveLogVariables.DiveStop9 = 0
                ElseIf DiveLogVariables.DiveBTMinutes <= 21 Then
                    DiveLogVariables.DivePG = "G"
                    ' 20 and 21 minutes give 6 minutes and DiveStop9 1.
                    DiveLogVariables.DiveStop = 6
                    DiveLogVariables.DiveStop9 = 1
                ElseIf DiveLogVariables.DiveBTMinutes <= 23 Then
                    DiveLogVariables.DivePG = "G"
                    ' 22 and 23 minutes give 9 minutes.
                    DiveLogVariables.DiveStop = 9
                    DiveLogVariables.DiveStop9 = 1
                ElseIf DiveLogVariables.DiveBTMinutes <= 24 Then
                    DiveLogVariables.DivePG = "G"
                    ' From 24 minutes each single extra minute at 39 m moves up one row. 24 gives
                    ' 12, 25 gives 15 and 26 gives 18.
                    DiveLogVariables.DiveStop = 12
                    DiveLogVariables.DiveStop9 = 1
                ElseIf DiveLogVariables.DiveBTMinutes <= 25 Then
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 15
                    DiveLogVariables.DiveStop9 = 1
                ElseIf DiveLogVariables.DiveBTMinutes <= 26 Then
                    DiveLogVariables.DivePG = "G"
                    ' 26 minutes alone gives 18 and 2, the last in-table row at 39 m.
                    DiveLogVariables.DiveStop = 18
                    DiveLogVariables.DiveStop9 = 2
                Else
                    ' At 39 m, 27 minutes or more is out of table.
                    DiveLogVariables.DivePG = "+"
                    DiveLogVariables.DiveStop = 30
                    DiveLogVariables.DiveStop9 = 2
                    DiveLogVariables.DiveWarning = 0
                End If
            ElseIf DiveLogVariables.DiveDepth <= 42.0 Then
                If DiveLogVariables.DiveBTMinutes <= 15 Then
                    ' From 42 m there is no row without a stop. Even the shortest bottom time,
                    ' zero included, gives G with 2 minutes of DiveStop.
                    DiveLogVariables.DivePG = "G"
                    ' The deep bands start at 2 minutes of DiveStop instead of 1, and DiveStop9
                    ' reaches 3 in the last in-table row.
                    DiveLogVariables.DiveStop = 2
                    ' In the bands from 42 m to 51 m, the first row is the only one with DiveStop9
                    ' 0. Every later row in those bands writes at least 1.
                    DiveLogVariables.DiveStop9 = 0
                ElseIf DiveLogVariables.DiveBTMinutes <= 17 Then
                    DiveLogVariables.DivePG = "G"
                    ' 16 and 17 minutes give 3. Unlike the shallower bands, DiveStop9 is already 1
                    ' at the 3 minute row, so 16 minutes at 42 m gives G with 3 and 1.
                    DiveLogVariables.DiveStop = 3
                    DiveLogVariables.DiveStop9 = 1
                ElseIf DiveLogVariables.DiveBTMinutes <= 20 Then
                    DiveLogVariables.DivePG = "G"
                    ' 18 to 20 minutes gives 6 minutes.
                    DiveLogVariables.DiveStop = 6
                    DiveLogVariables.DiveStop9 = 1
                ElseIf DiveLogVariables.DiveBTMinutes <= 21 Then
                    DiveLogVariables.DivePG = "G"
                    ' Only 21 minutes gives 9 minutes.
                    DiveLogVariables.DiveStop = 9
                    DiveLogVariables.DiveStop9 = 1
                ElseIf DiveLogVariables.DiveBTMinutes <= 22 Then
                    DiveLogVariables.DivePG = "G"
                    ' Only 22 minutes gives 12. DiveStop9 reaches 2 at the 12 minute row here,
                    ' earlier than the 18 minute or later rows of the 21 m to 39 m bands.
                    DiveLogVariables.DiveStop = 12
                    DiveLogVariables.DiveStop9 = 2
                ElseIf DiveLogVariables.DiveBTMinutes <= 23 Then
                    DiveLogVariables.DivePG = "G"
                    ' Only 23 minutes gives 15 minutes with DiveStop9 2.
                    DiveLogVariables.DiveStop = 15
                    DiveLogVariables.DiveStop9 = 2
                ElseIf DiveLogVariables.DiveBTMinutes <= 24 Then
                    DiveLogVariables.DivePG = "G"
                    ' Only 24 minutes gives 18 and 3.
                    DiveLogVariables.DiveStop = 18
                    DiveLogVariables.DiveStop9 = 3
                Else
                    ' At 42 m, 25 minutes or more is out of table.
                    DiveLogVariables.DivePG = "+"
                    DiveLogVariables.DiveStop = 30
                    DiveLogVariables.DiveStop9 = 3
                    DiveLogVariables.DiveWarning = 0
                End If
            ElseIf DiveLogVariables.DiveDepth <= 45.0 Then
                If DiveLogVariables.DiveBTMinutes <= 14 Then
                    ' At 45 m the first row covers 14 minutes or less, one minute shorter than at
                    ' 42 m.
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 2
                    DiveLogVariables.DiveStop9 = 0
                ElseIf DiveLogVariables.DiveBTMinutes <= 17 Then
                    DiveLogVariables.DivePG = "G"
                    ' 15 to 17 minutes gives 3 and 1.
                    DiveLogVariables.DiveStop = 3
                    DiveLogVariables.DiveStop9 = 1
                ElseIf DiveLogVariables.DiveBTMinutes <= 18 Then
                    DiveLogVariables.DivePG = "G"
                    ' Only 18 minutes gives 6 minutes.
                    DiveLogVariables.DiveStop = 6
                    DiveLogVariables.DiveStop9 = 1
                ElseIf DiveLogVariables.DiveBTMinutes <= 19 Then
                    DiveLogVariables.DivePG = "G"
                    ' Only 19 minutes gives 9 minutes.
                    DiveLogVariables.DiveStop = 9
                    DiveLogVariables.DiveStop9 = 1
                ElseIf DiveLogVariables.DiveBTMinutes <= 20 Then
                    DiveLogVariables.DivePG = "G"
                    ' Only 20 minutes gives 12 and 2.
                    DiveLogVariables.DiveStop = 12
                    DiveLogVariables.DiveStop9 = 2
                ElseIf DiveLogVariables.DiveBTMinutes <= 21 Then
                    DiveLogVariables.DivePG = "G"
                    ' Only 21 minutes gives 15 minutes.
                    DiveLogVariables.DiveStop = 15
                    DiveLogVariables.DiveStop9 = 2
                ElseIf DiveLogVariables.DiveBTMinutes <= 22 Then
                    DiveLogVariables.DivePG = "G"
                    ' Only 22 minutes gives 18 and 3.
                    DiveLogVariables.DiveStop = 18
                    DiveLogVariables.DiveStop9 = 3
                Else
                    ' At 45 m, 23 minutes or more is out of table.
                    DiveLogVariables.DivePG = "+"
                    DiveLogVariables.DiveStop = 30
                    DiveLogVariables.DiveStop9 = 3
                    DiveLogVariables.DiveWarning = 0
                End If
            ElseIf DiveLogVariables.DiveDepth <= 48.0 Then
                If DiveLogVariables.DiveBTMinutes <= 13 Then
                    ' Every time limit at 48 m is exactly one minute below the matching limit at
                    ' 45 m, so 13 minutes or less gives 2 and 0.
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 2
                    DiveLogVariables.DiveStop9 = 0
                ElseIf DiveLogVariables.DiveBTMinutes <= 16 Then
                    DiveLogVariables.DivePG = "G"
                    ' 14 to 16 minutes gives 3 and 1.
                    DiveLogVariables.DiveStop = 3
                    DiveLogVariables.DiveStop9 = 1
                ElseIf DiveLogVariables.DiveBTMinutes <= 17 Then
                    DiveLogVariables.DivePG = "G"
                    ' Only 17 minutes gives 6.
                    DiveLogVariables.DiveStop = 6
                    DiveLogVariables.DiveStop9 = 1
                ElseIf DiveLogVariables.DiveBTMinutes <= 18 Then
                    DiveLogVariables.DivePG = "G"
                    ' Only 18 minutes gives 9.
                    DiveLogVariables.DiveStop = 9
                    DiveLogVariables.DiveStop9 = 1
                ElseIf DiveLogVariables.DiveBTMinutes <= 19 Then
                    DiveLogVariables.DivePG = "G"
                    ' Only 19 minutes gives 12 and 2.
                    DiveLogVariables.DiveStop = 12
                    DiveLogVariables.DiveStop9 = 2
                ElseIf DiveLogVariables.DiveBTMinutes <= 20 Then
                    DiveLogVariables.DivePG = "G"
                    ' Only 20 minutes gives 15.
                    DiveLogVariables.DiveStop = 15
                    DiveLogVariables.DiveStop9 = 2
                ElseIf DiveLogVariables.DiveBTMinutes <= 21 Then
                    DiveLogVariables.DivePG = "G"
                    ' Only 21 minutes gives 18 and 3.
                    DiveLogVariables.DiveStop = 18
                    DiveLogVariables.DiveStop9 = 3
                Else
                    ' At 48 m, 22 minutes or more is out of table.
                    DiveLogVariables.DivePG = "+"
                    DiveLogVariables.DiveStop = 30
                    DiveLogVariables.DiveStop9 = 3
                    DiveLogVariables.DiveWarning = 0
                End If
            ElseIf DiveLogVariables.DiveDepth <= 51.0 Then
                If DiveLogVariables.DiveBTMinutes <= 12 Then
                    ' At 51 m, 12 minutes or less gives 2 and 0. A 49.5 m dive lands in this band
                    ' because it exceeds 48.
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 2
                    DiveLogVariables.DiveStop9 = 0
                ElseIf DiveLogVariables.DiveBTMinutes <= 15 Then
                    DiveLogVariables.DivePG = "G"
                    ' 13 to 15 minutes gives 3 and 1.
                    DiveLogVariables.DiveStop = 3
                    DiveLogVariables.DiveStop9 = 1
                ElseIf DiveLogVariables.DiveBTMinutes <= 16 Then
                    DiveLogVariables.DivePG = "G"
                    ' Only 16 minutes gives 6.
                    DiveLogVariables.DiveStop = 6
                    DiveLogVariables.DiveStop9 = 1
                ElseIf DiveLogVariables.DiveBTMinutes <= 17 Then
                    DiveLogVariables.DivePG = "G"
                    ' Only 17 minutes gives 9.
                    DiveLogVariables.DiveStop = 9
                    DiveLogVariables.DiveStop9 = 1
                ElseIf DiveLogVariables.DiveBTMinutes <= 18 Then
                    DiveLogVariables.DivePG = "G"
                    ' Only 18 minutes gives 12 and 2.
                    DiveLogVariables.DiveStop = 12
                    DiveLogVariables.DiveStop9 = 2
                ElseIf DiveLogVariables.DiveBTMinutes <= 19 Then
                    DiveLogVariables.DivePG = "G"
                    ' Only 19 minutes gives 15 with DiveStop9 3. The 51 m band has no 18 minute
                    ' row, so 15 is its largest stop, and DiveStop9 reaches 3 one row earlier than
                    ' at 42 m to 48 m.
                    DiveLogVariables.DiveStop = 15
                    DiveLogVariables.DiveStop9 = 3
                Else
                    ' At 51 m, 20 minutes or more is out of table.
                    DiveLogVariables.DivePG = "+"
                    DiveLogVariables.DiveStop = 30
                    DiveLogVariables.DiveStop9 = 3
                    DiveLogVariables.DiveWarning = 0
                End If
            Else
                ' Deeper than 51 m is out of table whatever the bottom time, so even a very short
                ' dive gets "+" with DiveStop 30 and DiveWarning 0.
                DiveLogVariables.DivePG = "+"
                ' Unlike the out-of-table rows from 21 m to 51 m, this branch does not write
                ' DiveStop9, so that field keeps whatever value it had before the call.
                DiveLogVariables.DiveStop = 30
                DiveLogVariables.DiveWarning = 0
            End If
        Else
        End If
    End Sub

End Module
