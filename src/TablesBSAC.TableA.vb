Partial Module TablesBSAC

    ''' <summary>
    ''' Looks up the metric table for the current dive and writes the result into DivePG, DiveStop,
    ''' DiveStop9 and DiveWarning. Nothing is returned. Every cell leaves with Exit Sub, so the
    ''' first matching test wins and no later test can overwrite it.
    ''' </summary>
    Public Sub DoTableA()
        ' Only the exact value "Metric" runs the lookup. Any other setting, imperial included,
        ' leaves every output untouched.
        If aChosenMesurement = "Metric" Then

            'Deeper than 0m up to 3M
            If DiveLogVariables.DiveDepth > 0 Then
                ' The depth bands are tested shallowest first, and each test checks only the
                ' band's upper bound. A band's lower bound comes from every band above it having
                ' already fallen through its empty Then. Moving a band or inserting one out of
                ' order sends dives to the wrong band. Bounds are inclusive: a depth of exactly 3
                ' stays in this band, while 3.1 moves on to the next.
                If DiveLogVariables.DiveDepth > 3 Then

                Else
                    ' This band has only two cells. Up to 166 minutes gives B, longer gives C, and
                    ' no time here leads to a stop.
                    If DiveLogVariables.DiveBTMinutes > 166 Then

                    Else
                        ' A bottom time of zero or below also reaches this cell, because the
                        ' band's only time test is the upper limit of 166. Worked example: 2.5m
                        ' for 166 minutes is not over 3 and not over 166, so the call ends with B.
                        DivePG = "B"
                        ' Every path through this first band ends the call, so bands below are
                        ' only reached for depths over 3.
                        Exit Sub
                    End If

                    ' Over 166 minutes at 3m or shallower still gives C, with no stop and no "+"
                    ' result.
                    DivePG = "C"
                    ' Without this Exit Sub, a shallow dive over 166 minutes would leave the band
                    ' and reach the 6m test below. Being not over 6, it would be looked up again
                    ' with the 3 to 6 limits, so 2m for 200 minutes would be rewritten from C to
                    ' D.
                    Exit Sub


                End If

            Else
                ' A depth of zero or below ends the lookup without writing anything, so DivePG
                ' keeps whatever it held before the call.
                Exit Sub
            End If

            'Deeper than 3m up to 6M
            If DiveLogVariables.DiveDepth > 6 Then

            Else
                ' Within a band the time limits must rise from one test to the next. Each test
                ' checks only an upper limit, so a smaller limit placed after a larger one could
                ' never be reached. Limits are inclusive: 36 minutes at 5m gives B, and 37 minutes
                ' gives C.
                If DiveLogVariables.DiveBTMinutes > 36 Then

                Else
                    ' The B to F cells write only DivePG. DiveStop and DiveStop9 are left exactly
                    ' as they stood before the call.
                    DivePG = "B"
                    Exit Sub
                End If

                ' Any time that reaches this test is already over 36, because the B cell above
                ' ended every shorter dive. This cell therefore covers times over 36 and not over
                ' 166, so 4m for 100 minutes gives C.
                If DiveLogVariables.DiveBTMinutes > 166 Then

                Else
                    DivePG = "C"
                    Exit Sub
                End If

                ' Worked example: a depth of exactly 6 stays in this band. For 400 minutes it is
                ' over 36 and over 166 but not over 593, so the result is D.
                If DiveLogVariables.DiveBTMinutes > 593 Then

                Else
                    DivePG = "D"
                    Exit Sub
                End If

                ' Past 593 minutes this band stays at E, with no stop and no "+" result, unlike
                ' every deeper band.
                DivePG = "E"
                ' Every path through the 3 to 6 band ends here or earlier, so the 9m test below is
                ' reached only for depths over 6.
                Exit Sub
            End If

            'Deeper than 6m up to 9M
            If DiveLogVariables.DiveDepth > 9 Then

            Else
                ' Worked example: 8m for 100 minutes is over 17 and over 67 but not over 167, so
                ' the result is D.
                If DiveLogVariables.DiveBTMinutes > 17 Then

                Else
                    ' As in the shallower bands, a bottom time of zero or below gives B here,
                    ' because the first test checks only the upper limit of 17.
                    DivePG = "B"
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 67 Then

                Else
                    DivePG = "C"
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 167 Then

                Else
                    DivePG = "D"
                    Exit Sub
                End If

                ' Reaching this test means the time is over 167. The E cell then takes anything
                ' not over 203, so 7m for 190 minutes gives E.
                If DiveLogVariables.DiveBTMinutes > 203 Then

                Else
                    DivePG = "E"
                    Exit Sub
                End If

                ' Worked example: a depth of exactly 9 stays in this band. For 243 minutes it
                ' passes the 17, 67, 167 and 203 tests and is not over 243, so the result is F
                ' with no stop.
                If DiveLogVariables.DiveBTMinutes > 243 Then

                Else
                    DivePG = "F"
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 311 Then

                Else
                    ' From G onward the letter no longer changes, and longer times only raise
                    ' DiveStop. In this band the steps run 1, 3, 6, 9, 12, 15, 18 and 21 minutes.
                    DivePG = "G"
                    DiveStop = 1
                    Exit Sub
                End If

                ' Worked example: 7m for 320 minutes is over 311 and not over 328, so DivePG is G
                ' and DiveStop is 3. A time of exactly 311 would instead end in the cell above
                ' with DiveStop 1.
                If DiveLogVariables.DiveBTMinutes > 328 Then

                Else
                    DivePG = "G"
                    DiveStop = 3
                    Exit Sub
                End If

                ' Worked example: 8m for 330 minutes is over 311 and 328 but not over 336, giving
                ' G with DiveStop 6.
                If DiveLogVariables.DiveBTMinutes > 336 Then

                Else
                    DivePG = "G"
                    DiveStop = 6
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 348 Then

                Else
                    DivePG = "G"
                    DiveStop = 9
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 356 Then

                Else
                    DivePG = "G"
                    DiveStop = 12
                    Exit Sub
                End If

                ' Worked example: 8.5m for 360 minutes is over 356 and not over 363, so the cell
                ' below gives G with DiveStop 15.
                If DiveLogVariables.DiveBTMinutes > 363 Then

                Else
                    DivePG = "G"
                    DiveStop = 15
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 370 Then

                Else
                    DivePG = "G"
                    DiveStop = 18
                    Exit Sub
                End If

                ' This is the band's last G cell. Anything over 376 minutes skips it and takes the
                ' "+" result that follows.
                If DiveLogVariables.DiveBTMinutes > 376 Then

                Else
                    DivePG = "G"
                    DiveStop = 21
                    Exit Sub
                End If

                ' Past the last limit the dive is outside the table. DivePG becomes "+", DiveStop
                ' is fixed at 30 and DiveWarning is set to 0. DiveWarning is written only in these
                ' "+" results.
                DivePG = "+"
                ' The fixed 30 is larger than any DiveStop a G cell writes in this routine, the
                ' largest of which is 21.
                DiveStop = 30
                DiveWarning = 0
                Exit Sub
            End If

            'Deeper than 9m up to 12M
            If DiveLogVariables.DiveDepth > 12 Then

            Else
                ' This band has the same layout as the one above with shorter limits. At 11m, 40
                ' minutes gives D, because it is over 37 and not over 87.
                If DiveLogVariables.DiveBTMinutes > 10 Then

                Else
                    ' In this band the B cell covers only up to 10 minutes, and a time of zero or
                    ' less still lands in it. Worked example: 10.5m for 10 minutes is not over 12
                    ' in depth and not over 10 in time, so B.
                    DivePG = "B"
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 37 Then

                Else
                    DivePG = "C"
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 87 Then

                Else
                    DivePG = "D"
                    Exit Sub
                End If

                ' Worked example: 12m for 100 minutes passes the 10, 37 and 87 tests and is not
                ' over 104, so the result is E.
                If DiveLogVariables.DiveBTMinutes > 104 Then

                Else
                    DivePG = "E"
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 122 Then

                Else
                    DivePG = "F"
                    Exit Sub
                End If

                ' Worked example: 10m for 150 minutes is over 122 and not over 156, so this cell
                ' gives G with DiveStop 1.
                If DiveLogVariables.DiveBTMinutes > 156 Then

                Else
                    DivePG = "G"
                    DiveStop = 1
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 169 Then

                Else
                    DivePG = "G"
                    DiveStop = 3
                    Exit Sub
                End If

                ' Worked example: 11m for 175 minutes is over 156 and 169 but not over 177, giving
                ' G with DiveStop 6.
                If DiveLogVariables.DiveBTMinutes > 177 Then

                Else
                    DivePG = "G"
                    DiveStop = 6
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 183 Then

                Else
                    DivePG = "G"
                    DiveStop = 9
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 188 Then

                Else
                    DivePG = "G"
                    DiveStop = 12
                    Exit Sub
                End If

                ' Worked example: 12m for 190 minutes is over 183 and over 188 but not over 192,
                ' so DiveStop is 15.
                If DiveLogVariables.DiveBTMinutes > 192 Then

                Else
                    DivePG = "G"
                    DiveStop = 15
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 197 Then

                Else
                    DivePG = "G"
                    DiveStop = 18
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 201 Then

                Else
                    DivePG = "G"
                    DiveStop = 21
                    Exit Sub
                End If

                ' Worked example: 11m for 202 minutes is over 201, the last limit in this band, so
                ' it falls through every G cell and ends here.
                DivePG = "+"
                DiveStop = 30
                DiveWarning = 0
                Exit Sub
            End If

            'Deeper than 12m up to 15M
            If DiveLogVariables.DiveDepth > 15 Then

            Else
                ' Worked example: 14m for 5 minutes is not over 6, so the result is B. Six minutes
                ' is the shortest B limit of any band that has one.
                If DiveLogVariables.DiveBTMinutes > 6 Then

                Else
                    DivePG = "B"
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 24 Then

                Else
                    DivePG = "C"
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 54 Then

                Else
                    DivePG = "D"
                    Exit Sub
                End If

                ' Worked example: 13m for 60 minutes is over 6, 24 and 54 but not over 64, so the
                ' cell below gives E.
                If DiveLogVariables.DiveBTMinutes > 64 Then

                Else
                    DivePG = "E"
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 74 Then

                Else
                    DivePG = "F"
                    Exit Sub
                End If

                ' The first stop cell in this band covers times over 74 and not over 98, so 15m
                ' for 80 minutes gives G with DiveStop 1.
                If DiveLogVariables.DiveBTMinutes > 98 Then

                Else
                    DivePG = "G"
                    DiveStop = 1
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 109 Then

                Else
                    DivePG = "G"
                    DiveStop = 3
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 116 Then

                Else
                    DivePG = "G"
                    DiveStop = 6
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 121 Then

                Else
                    DivePG = "G"
                    DiveStop = 9
                    Exit Sub
                End If

                ' Worked example: 15m for 123 minutes is over 121 and not over 125, so DiveStop is
                ' 12.
                If DiveLogVariables.DiveBTMinutes > 125 Then

                Else
                    DivePG = "G"
                    DiveStop = 12
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 129 Then

                Else
                    DivePG = "G"
                    DiveStop = 15
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 133 Then

                Else
                    DivePG = "G"
                    DiveStop = 18
                    Exit Sub
                End If

                ' A time over 133 and not over 136 gives DiveStop 21, so this last G cell spans
                ' only a few minutes before the "+" result.
                If DiveLogVariables.DiveBTMinutes > 136 Then

                Else
                    DivePG = "G"
                    DiveStop = 21
                    Exit Sub
                End If

                ' Worked example: 14m for 137 minutes is over every limit up to 136, so DivePG
                ' becomes "+" with DiveStop 30.
                DivePG = "+"
                DiveStop = 30
                DiveWarning = 0
                Exit Sub
            End If

            'Deeper than 15m up to 18M
            If DiveLogVariables.DiveDepth > 18 Then

            Else
                ' From this band down, no dive gets B. The lowest group here is C, which also
                ' covers a bottom time of zero or less.
                If DiveLogVariables.DiveBTMinutes > 17 Then

                Else
                    ' Worked example: 16m for 17 minutes is not over 17, so the result is C. At
                    ' exactly 15m the same dive stays in the band above, where it is over 6 and
                    ' not over 24, and also gives C.
                    DivePG = "C"
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 37 Then

                Else
                    DivePG = "D"
                    Exit Sub
                End If

                ' Worked example: 16m for 40 minutes is over 17 and 37 but not over 44, so the
                ' result is E.
                If DiveLogVariables.DiveBTMinutes > 44 Then

                Else
                    DivePG = "E"
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 51 Then

                Else
                    DivePG = "F"
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 68 Then

                Else
                    DivePG = "G"
                    DiveStop = 1
                    Exit Sub
                End If

                ' Worked example: 18m for 70 minutes is over 68 and not over 78, giving G with
                ' DiveStop 3.
                If DiveLogVariables.DiveBTMinutes > 78 Then

                Else
                    DivePG = "G"
                    DiveStop = 3
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 84 Then

                Else
                    DivePG = "G"
                    DiveStop = 6
                    Exit Sub
                End If

                ' Worked example: 17m for 86 minutes is over 68, 78 and 84 but not over 88, giving
                ' G with DiveStop 9.
                If DiveLogVariables.DiveBTMinutes > 88 Then

                Else
                    DivePG = "G"
                    DiveStop = 9
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 92 Then

                Else
                    DivePG = "G"
                    DiveStop = 12
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 95 Then

                Else
                    DivePG = "G"
                    DiveStop = 15
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 98 Then

                Else
                    DivePG = "G"
                    DiveStop = 18
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 101 Then

                Else
                    DivePG = "G"
                    DiveStop = 21
                    Exit Sub
                End If

                ' Worked example: 17m for 102 minutes is over 101, so the band ends in the "+"
                ' result with DiveStop 30.
                DivePG = "+"
                DiveStop = 30
                DiveWarning = 0
                Exit Sub
            End If

            'Deeper than 18m up to 21M
            If DiveLogVariables.DiveDepth > 21 Then

            Else
                ' Worked example: 19m for 10 minutes is not over 13, so the result is C and the
                ' call ends at once.
                If DiveLogVariables.DiveBTMinutes > 13 Then

                Else
                    DivePG = "C"
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 28 Then

                Else
                    DivePG = "D"
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 32 Then

                Else
                    DivePG = "E"
                    Exit Sub
                End If

                ' Worked example: 21m for 35 minutes is over 13, 28 and 32 but not over 37, so the
                ' result is F.
                If DiveLogVariables.DiveBTMinutes > 37 Then

                Else
                    DivePG = "F"
                    Exit Sub
                End If

                ' This band is the first to write DiveStop9, and it writes it in every G and "+"
                ' cell. The bands above never touch it.
                If DiveLogVariables.DiveBTMinutes > 51 Then

                Else
                    DivePG = "G"
                    DiveStop = 1
                    ' DiveStop9 is set to 0 here rather than left alone, so a value from an
                    ' earlier deeper lookup does not carry into this cell.
                    DiveStop9 = 0
                    Exit Sub
                End If

                ' Worked example: 19m for 55 minutes is over 51 and not over 59, giving G with
                ' DiveStop 3 and DiveStop9 0.
                If DiveLogVariables.DiveBTMinutes > 59 Then

                Else
                    DivePG = "G"
                    DiveStop = 3
                    DiveStop9 = 0
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 65 Then

                Else
                    ' Worked example: 20m for 63 minutes is over 59 and not over 65, giving G with
                    ' DiveStop 6 and DiveStop9 1.
                    DivePG = "G"
                    DiveStop = 6
                    DiveStop9 = 1
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 68 Then

                Else
                    DivePG = "G"
                    DiveStop = 9
                    DiveStop9 = 1
                    Exit Sub
                End If

                ' In this band DiveStop9 stays at 1 through the 6, 9, 12 and 15 minute DiveStop
                ' cells, and it rises to 2 only in the 18 minute cell.
                If DiveLogVariables.DiveBTMinutes > 72 Then

                Else
                    DivePG = "G"
                    DiveStop = 12
                    DiveStop9 = 1
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 75 Then

                Else
                    DivePG = "G"
                    DiveStop = 15
                    DiveStop9 = 1
                    Exit Sub
                End If

                ' Worked example: 20m for 77 minutes is over 75 and not over 77, so G with
                ' DiveStop 18 and DiveStop9 2. One more minute gives the "+" result.
                If DiveLogVariables.DiveBTMinutes > 77 Then

                Else
                    DivePG = "G"
                    DiveStop = 18
                    DiveStop9 = 2
                    Exit Sub
                End If


                ' From this band on, the last G cell asks for 18 minutes of DiveStop, and the next
                ' step is the "+" result. That result keeps DiveStop9 at the band's largest value.
                DivePG = "+"
                DiveStop = 30
                DiveStop9 = 2
                DiveWarning = 0
                Exit Sub
            End If

            'Deeper than 21m up to 24M
            If DiveLogVariables.DiveDepth > 24 Then

            Else
                ' Worked example: 22m for 11 minutes is not over 11, so C. At 12 minutes the time
                ' is over 11 and the next test gives D.
                If DiveLogVariables.DiveBTMinutes > 11 Then

                Else
                    DivePG = "C"
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 22 Then

                Else
                    DivePG = "D"
                    Exit Sub
                End If

                ' Worked example: 22m for 25 minutes is over 11 and 22 but not over 26, so the
                ' result is E.
                If DiveLogVariables.DiveBTMinutes > 26 Then

                Else
                    DivePG = "E"
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 30 Then

                Else
                    DivePG = "F"
                    Exit Sub
                End If

                ' The two shortest G cells in this band, covering times up to 49, write DiveStop9
                ' as 0. Every G cell for times over 49 writes 1 or 2.
                If DiveLogVariables.DiveBTMinutes > 41 Then

                Else
                    DivePG = "G"
                    DiveStop = 1
                    DiveStop9 = 0
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 49 Then

                Else
                    DivePG = "G"
                    DiveStop = 3
                    DiveStop9 = 0
                    Exit Sub
                End If

                ' Worked example: 23m for 52 minutes is over 49 and not over 53, giving G with
                ' DiveStop 6 and DiveStop9 1.
                If DiveLogVariables.DiveBTMinutes > 53 Then

                Else
                    DivePG = "G"
                    DiveStop = 6
                    DiveStop9 = 1
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 56 Then

                Else
                    DivePG = "G"
                    DiveStop = 9
                    DiveStop9 = 1
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 59 Then

                Else
                    DivePG = "G"
                    DiveStop = 12
                    DiveStop9 = 1
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 62 Then

                Else
                    DivePG = "G"
                    DiveStop = 18
                    DiveStop9 = 1
                    Exit Sub
                End If

                ' Worked example: 24m for 63 minutes is over 62 and not over 64, so G with
                ' DiveStop 21 and DiveStop9 2.
                If DiveLogVariables.DiveBTMinutes > 64 Then

                Else
                    DivePG = "G"
                    DiveStop = 21
                    DiveStop9 = 2
                    Exit Sub
                End If

                DivePG = "+"
                DiveStop = 30
                DiveStop9 = 2
                DiveWarning = 0
                Exit Sub
            End If

            'Deeper than 24m up to 27M
            If DiveLogVariables.DiveDepth > 27 Then

            Else
                ' Worked example: 25m for 8 minutes is not over 8, so the result is C with no stop
                ' written.
                If DiveLogVariables.DiveBTMinutes > 8 Then

                Else
                    DivePG = "C"
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 18 Then

                Else
                    DivePG = "D"
                    Exit Sub
                End If

                ' Worked example: 26m for 20 minutes is over 8 and 18 but not over 21, so the
                ' result is E.
                If DiveLogVariables.DiveBTMinutes > 21 Then

                Else
                    DivePG = "E"
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 24 Then

                Else
                    DivePG = "F"
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 34 Then

                Else
                    DivePG = "G"
                    DiveStop = 1
                    DiveStop9 = 0
                    Exit Sub
                End If

                ' Worked example: 25m for 40 minutes is over 34 and not over 41, so G with
                ' DiveStop 3 and DiveStop9 0.
                If DiveLogVariables.DiveBTMinutes > 41 Then

                Else
                    DivePG = "G"
                    DiveStop = 3
                    DiveStop9 = 0
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 45 Then

                Else
                    DivePG = "G"
                    DiveStop = 6
                    DiveStop9 = 1
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 47 Then

                Else
                    DivePG = "G"
                    DiveStop = 9
                    DiveStop9 = 1
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 50 Then

                Else
                    DivePG = "G"
                    DiveStop = 12
                    DiveStop9 = 1
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 52 Then

                Else
                    DivePG = "G"
                    DiveStop = 15
                    DiveStop9 = 1
                    Exit Sub
                End If

                ' Worked example: a depth of exactly 27 stays in this band. For 55 minutes it is
                ' over 52 and not over 55, giving G with DiveStop 18 and DiveStop9 2.
                If DiveLogVariables.DiveBTMinutes > 55 Then

                Else
                    DivePG = "G"
                    DiveStop = 18
                    DiveStop9 = 2
                    Exit Sub
                End If


                ' Worked example: 26m for 56 minutes is over 55, so the result is "+" with
                ' DiveStop 30 and DiveStop9 2.
                DivePG = "+"
                DiveStop = 30
                DiveStop9 = 2
                DiveWarning = 0
                Exit Sub
            End If


            'Deeper than 27m up to 30M
            If DiveLogVariables.DiveDepth > 30 Then

            Else
                ' Worked example: a depth of exactly 30 stays in this band. For 30 minutes it is
                ' over 29 and not over 35, giving G with DiveStop 3 and DiveStop9 0.
                If DiveLogVariables.DiveBTMinutes > 7 Then

                Else
                    DivePG = "C"
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 15 Then

                Else
                    DivePG = "D"
                    Exit Sub
                End If

                ' Worked example: 28m for 16 minutes is over 7 and 15 but not over 17, so the
                ' result is E.
                If DiveLogVariables.DiveBTMinutes > 17 Then

                Else
                    DivePG = "E"
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 20 Then

                Else
                    DivePG = "F"
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 29 Then

                Else
                    DivePG = "G"
                    DiveStop = 1
                    DiveStop9 = 0
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 35 Then

                Else
                    DivePG = "G"
                    DiveStop = 3
                    DiveStop9 = 0
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 39 Then

                Else
                    DivePG = "G"
                    DiveStop = 6
                    DiveStop9 = 1
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 41 Then

                Else
                    DivePG = "G"
                    DiveStop = 9
                    DiveStop9 = 1
                    Exit Sub
                End If

                ' Worked example: 29m for 42 minutes is over 41 and not over 43, giving G with
                ' DiveStop 12 and DiveStop9 1.
                If DiveLogVariables.DiveBTMinutes > 43 Then

                Else
                    DivePG = "G"
                    DiveStop = 12
                    DiveStop9 = 1
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 45 Then

                Else
                    DivePG = "G"
                    DiveStop = 15
                    DiveStop9 = 1
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 47 Then

                Else
                    DivePG = "G"
                    DiveStop = 18
                    DiveStop9 = 2
                    Exit Sub
                End If


                ' Worked example: 28m for 48 minutes is over 47, so the result is "+" with
                ' DiveStop 30 and DiveStop9 2.
                DivePG = "+"
                DiveStop = 30
                DiveStop9 = 2
                DiveWarning = 0
                Exit Sub
            End If


            'Deeper than 30m up to 33M
            If DiveLogVariables.DiveDepth > 33 Then

            Else
                ' From this band down, the lowest group is D.
                If DiveLogVariables.DiveBTMinutes > 13 Then

                Else
                    ' A bottom time of zero or below also gives D here, because the first test
                    ' checks only the upper limit of 13.
                    DivePG = "D"
                    Exit Sub
                End If

                ' Worked example: 31m for 14 minutes is over 13 and not over 15, so the result is
                ' E.
                If DiveLogVariables.DiveBTMinutes > 15 Then

                Else
                    DivePG = "E"
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 17 Then

                Else
                    DivePG = "F"
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 25 Then

                Else
                    DivePG = "G"
                    DiveStop = 1
                    DiveStop9 = 0
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 30 Then

                Else
                    DivePG = "G"
                    DiveStop = 3
                    DiveStop9 = 0
                    Exit Sub
                End If

                ' Worked example: 32m for 33 minutes is over 30 and not over 34, giving G with
                ' DiveStop 6 and DiveStop9 1.
                If DiveLogVariables.DiveBTMinutes > 34 Then

                Else
                    DivePG = "G"
                    DiveStop = 6
                    DiveStop9 = 1
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 36 Then

                Else
                    DivePG = "G"
                    DiveStop = 9
                    DiveStop9 = 1
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 38 Then

                Else
                    DivePG = "G"
                    DiveStop = 12
                    DiveStop9 = 1
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 40 Then

                Else
                    DivePG = "G"
                    DiveStop = 15
                    DiveStop9 = 1
                    Exit Sub
                End If

                ' Worked example: a depth of exactly 33 stays in this band. For 42 minutes it is
                ' over 40 and not over 42, giving G with DiveStop 18 and DiveStop9 2.
                If DiveLogVariables.DiveBTMinutes > 42 Then

                Else
                    DivePG = "G"
                    DiveStop = 18
                    DiveStop9 = 2
                    Exit Sub
                End If


                DivePG = "+"
                DiveStop = 30
                DiveStop9 = 2
                DiveWarning = 0
                Exit Sub
            End If

            'Deeper than 33m up to 36M
            If DiveLogVariables.DiveDepth > 36 Then

            Else
                ' Worked example: 34m for 11 minutes is not over 11, so the result is D. Twelve
                ' minutes is over 11 and not over 12, so it gives E.
                If DiveLogVariables.DiveBTMinutes > 11 Then

                Else
                    DivePG = "D"
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 12 Then

                Else
                    DivePG = "E"
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 14 Then

                Else
                    DivePG = "F"
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 22 Then

                Else
                    DivePG = "G"
                    DiveStop = 1
                    DiveStop9 = 0
                    Exit Sub
                End If

                ' Worked example: 35m for 25 minutes is over 22 and not over 27, giving G with
                ' DiveStop 3 and DiveStop9 0.
                If DiveLogVariables.DiveBTMinutes > 27 Then

                Else
                    DivePG = "G"
                    DiveStop = 3
                    DiveStop9 = 0
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 30 Then

                Else
                    DivePG = "G"
                    DiveStop = 6
                    DiveStop9 = 1
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 32 Then

                Else
                    DivePG = "G"
                    DiveStop = 9
                    DiveStop9 = 1
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 34 Then

                Else
                    DivePG = "G"
                    DiveStop = 12
                    DiveStop9 = 1
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 36 Then

                Else
                    DivePG = "G"
                    DiveStop = 15
                    DiveStop9 = 1
                    Exit Sub
                End If

                ' Worked example: 36m for 37 minutes is over 36 and not over 37, giving G with
                ' DiveStop 18 and DiveStop9 2.
                If DiveLogVariables.DiveBTMinutes > 37 Then

                Else
                    DivePG = "G"
                    DiveStop = 18
                    DiveStop9 = 2
                    Exit Sub
                End If

                ' The "+" result closes each band the same way: DiveStop 30, DiveStop9 at the
                ' band's largest value, and DiveWarning 0.
                DivePG = "+"
                DiveStop = 30
                DiveStop9 = 2
                DiveWarning = 0
                Exit Sub
            End If

            'Deeper than 36m up to 39M
            If DiveLogVariables.DiveDepth > 39 Then

            Else
                ' Worked example: 38m for 11 minutes is over 10 and not over 12, so the E cell
                ' below is the one that runs.
                If DiveLogVariables.DiveBTMinutes > 10 Then

                Else
                    DivePG = "D"
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 12 Then

                Else
                    DivePG = "E"
                    Exit Sub
                End If

                ' Here F spans only times over 12 and not over 13. So 37m for 13 minutes gives F,
                ' while 14 minutes moves into the first G cell with DiveStop 1.
                If DiveLogVariables.DiveBTMinutes > 13 Then

                Else
                    DivePG = "F"
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 20 Then

                Else
                    DivePG = "G"
                    DiveStop = 1
                    DiveStop9 = 0
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 25 Then

                Else
                    DivePG = "G"
                    DiveStop = 3
                    DiveStop9 = 0
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 29 Then

                Else
                    DivePG = "G"
                    DiveStop = 6
                    DiveStop9 = 1
                    Exit Sub
                End If

                ' Worked example: 37m for 30 minutes is over 29 and not over 30, giving G with
                ' DiveStop 9 and DiveStop9 1.
                If DiveLogVariables.DiveBTMinutes > 30 Then

                Else
                    DivePG = "G"
                    DiveStop = 9
                    DiveStop9 = 1
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 32 Then

                Else
                    DivePG = "G"
                    DiveStop = 12
                    DiveStop9 = 1
                    Exit Sub
                End If

                ' Worked example: 38m for 33 minutes is over 32 and not over 33, giving G with
                ' DiveStop 15 and DiveStop9 1.
                If DiveLogVariables.DiveBTMinutes > 33 Then

                Else
                    DivePG = "G"
                    DiveStop = 15
                    DiveStop9 = 1
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 35 Then

                Else
                    DivePG = "G"
                    DiveStop = 18
                    DiveStop9 = 2
                    Exit Sub
                End If

                ' Worked example: 39m for 36 minutes is over 35, so the result is "+" with
                ' DiveStop 30 and DiveStop9 2.
                DivePG = "+"
                DiveStop = 30
                DiveStop9 = 2
                DiveWarning = 0
                Exit Sub
            End If

            'Deeper than 39m up to 42M
            If DiveLogVariables.DiveDepth > 42 Then

            Else
                ' Worked example: 41m for 10 minutes is over 9 and not over 10, so the result is
                ' E.
                If DiveLogVariables.DiveBTMinutes > 9 Then

                Else
                    DivePG = "D"
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 10 Then

                Else
                    DivePG = "E"
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 12 Then

                Else
                    DivePG = "F"
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 21 Then

                Else
                    DivePG = "G"
                    ' From this band down, the first G cell asks for 2 minutes of DiveStop instead
                    ' of 1. DiveStop9 climbs to 3 in the last cells.
                    DiveStop = 2
                    DiveStop9 = 0
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 23 Then

                Else
                    ' Here DiveStop9 already reaches 1 in the 3-minute DiveStop cell, one cell
                    ' earlier than in the shallower bands.
                    DivePG = "G"
                    DiveStop = 3
                    DiveStop9 = 1
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 26 Then

                Else
                    ' Worked example: 40m for 25 minutes is over 23 and not over 26, giving G with
                    ' DiveStop 6 and DiveStop9 1.
                    DivePG = "G"
                    DiveStop = 6
                    DiveStop9 = 1
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 28 Then

                Else
                    DivePG = "G"
                    DiveStop = 9
                    DiveStop9 = 1
                    Exit Sub
                End If

                ' The DiveStop 12 cell here writes DiveStop9 as 2, while the shallower bands that
                ' write DiveStop9 give it 1 for the same DiveStop. Worked example: 42m for 29
                ' minutes is over 28 and not over 29, so G with DiveStop 12 and DiveStop9 2.
                If DiveLogVariables.DiveBTMinutes > 29 Then

                Else
                    DivePG = "G"
                    DiveStop = 12
                    DiveStop9 = 2
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 31 Then

                Else
                    DivePG = "G"
                    DiveStop = 15
                    DiveStop9 = 2
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 32 Then

                Else
                    DivePG = "G"
                    DiveStop = 18
                    DiveStop9 = 3
                    Exit Sub
                End If

                ' Worked example: 40m for 33 minutes is over 32, so the result is "+" with
                ' DiveStop 30 and DiveStop9 3.
                DivePG = "+"
                DiveStop = 30
                DiveStop9 = 3
                DiveWarning = 0
                Exit Sub
            End If

            'Deeper than 42m up to 45M
            If DiveLogVariables.DiveDepth > 45 Then

            Else
                ' Worked example: 44m for 9 minutes is over 8 and not over 9, so the result is E.
                ' At 10 minutes it is F.
                If DiveLogVariables.DiveBTMinutes > 8 Then

                Else
                    DivePG = "D"
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 9 Then

                Else
                    DivePG = "E"
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 10 Then

                Else
                    DivePG = "F"
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 19 Then

                Else
                    DivePG = "G"
                    DiveStop = 2
                    DiveStop9 = 0
                    Exit Sub
                End If

                ' Worked example: 43m for 20 minutes is over 19 and not over 22, giving G with
                ' DiveStop 3 and DiveStop9 1.
                If DiveLogVariables.DiveBTMinutes > 22 Then

                Else
                    DivePG = "G"
                    DiveStop = 3
                    DiveStop9 = 1
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 24 Then

                Else
                    DivePG = "G"
                    DiveStop = 6
                    DiveStop9 = 1
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 26 Then

                Else
                    DivePG = "G"
                    DiveStop = 9
                    DiveStop9 = 1
                    Exit Sub
                End If

                ' Worked example: 44m for 27 minutes is over 26 and not over 27, giving G with
                ' DiveStop 12 and DiveStop9 2.
                If DiveLogVariables.DiveBTMinutes > 27 Then

                Else
                    DivePG = "G"
                    DiveStop = 12
                    DiveStop9 = 2
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 28 Then

                Else
                    DivePG = "G"
                    DiveStop = 15
                    DiveStop9 = 2
                    Exit Sub
                End If

                ' Worked example: a depth of exactly 45 stays in this band. For 30 minutes it is
                ' over 28 and not over 30, giving G with DiveStop 18 and DiveStop9 3.
                If DiveLogVariables.DiveBTMinutes > 30 Then

                Else
                    DivePG = "G"
                    DiveStop = 18
                    DiveStop9 = 3
                    Exit Sub
                End If

                DivePG = "+"
                DiveStop = 30
                DiveStop9 = 3
                DiveWarning = 0
                Exit Sub
            End If

            'Deeper than 45m up to 48M
            If DiveLogVariables.DiveDepth > 48 Then

            Else
                ' From this band down, the lowest group is E.
                If DiveLogVariables.DiveBTMinutes > 8 Then

                Else
                    ' Worked example: 46m for 8 minutes is not over 8, so the result is E. Nine
                    ' minutes gives F.
                    DivePG = "E"
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 9 Then

                Else
                    DivePG = "F"
                    Exit Sub
                End If

                ' Worked example: 46m for 18 minutes is over 9 and not over 18, giving G with
                ' DiveStop 2 and DiveStop9 0.
                If DiveLogVariables.DiveBTMinutes > 18 Then

                Else
                    DivePG = "G"
                    DiveStop = 2
                    DiveStop9 = 0
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 21 Then

                Else
                    DivePG = "G"
                    DiveStop = 3
                    DiveStop9 = 1
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 23 Then

                Else
                    DivePG = "G"
                    DiveStop = 6
                    DiveStop9 = 1
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 24 Then

                Else
                    DivePG = "G"
                    DiveStop = 9
                    DiveStop9 = 1
                    Exit Sub
                End If

                ' Worked example: 47m for 25 minutes is over 24 and not over 25, giving G with
                ' DiveStop 12 and DiveStop9 2.
                If DiveLogVariables.DiveBTMinutes > 25 Then

                Else
                    DivePG = "G"
                    DiveStop = 12
                    DiveStop9 = 2
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 26 Then

                Else
                    DivePG = "G"
                    DiveStop = 15
                    DiveStop9 = 2
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 28 Then

                Else
                    DivePG = "G"
                    DiveStop = 18
                    DiveStop9 = 3
                    Exit Sub
                End If

                ' Worked example: 48m for 29 minutes is over 28, so the result is "+" with
                ' DiveStop 30 and DiveStop9 3.
                DivePG = "+"
                DiveStop = 30
                DiveStop9 = 3
                DiveWarning = 0
                Exit Sub
            End If

            'Deeper than 48m up to 51M
            If DiveLogVariables.DiveDepth > 51 Then

            Else
                ' In this deepest band F is the only group without a stop, and it covers up to 8
                ' minutes.
                If DiveLogVariables.DiveBTMinutes > 8 Then

                Else
                    DivePG = "F"
                    Exit Sub
                End If

                ' Worked example: 50m for 17 minutes is over 8 and not over 17, giving G with
                ' DiveStop 2 and DiveStop9 0.
                If DiveLogVariables.DiveBTMinutes > 17 Then

                Else
                    DivePG = "G"
                    DiveStop = 2
                    DiveStop9 = 0
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 19 Then

                Else
                    DivePG = "G"
                    DiveStop = 3
                    DiveStop9 = 1
                    Exit Sub
                End If

                ' Worked example: 50m for 20 minutes is over 17 and 19 but not over 21, giving G
                ' with DiveStop 6 and DiveStop9 1.
                If DiveLogVariables.DiveBTMinutes > 21 Then

                Else
                    DivePG = "G"
                    DiveStop = 6
                    DiveStop9 = 1
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 22 Then

                Else
                    DivePG = "G"
                    DiveStop = 9
                    DiveStop9 = 1
                    Exit Sub
                End If

                ' Worked example: 49m for 23 minutes is over 22 and not over 24, giving G with
                ' DiveStop 12 and DiveStop9 2.
                If DiveLogVariables.DiveBTMinutes > 24 Then

                Else
                    DivePG = "G"
                    DiveStop = 12
                    DiveStop9 = 2
                    Exit Sub
                End If

                If DiveLogVariables.DiveBTMinutes > 25 Then

                Else
                    DivePG = "G"
                    DiveStop = 15
                    DiveStop9 = 2
                    Exit Sub
                End If

                ' Worked example: a depth of exactly 51 still falls in this band. For 26 minutes
                ' it is over 25 and not over 26, giving G with DiveStop 18 and DiveStop9 3.
                If DiveLogVariables.DiveBTMinutes > 26 Then

                Else
                    DivePG = "G"
                    DiveStop = 18
                    DiveStop9 = 3
                    Exit Sub
                End If

                ' Worked example: 50m for 27 minutes is over 26, so the result is "+" with
                ' DiveStop 30 and DiveStop9 3.
                DivePG = "+"
                DiveStop = 30
                DiveStop9 = 3
                DiveWarning = 0
                Exit Sub
            End If

            ' Any depth deeper than 51 gets the "+" result, whatever the bottom time, even zero.
            DivePG = "+"
            ' Worked example: 51.5m for 5 minutes is over every band bound from 3 through 51. Each
            ' depth test above is then true, its block is skipped through the empty Then, and
            ' control arrives here.
            DiveStop = 30
            DiveWarning = 0
            Exit Sub
        Else

        End If

    End Sub

End Module
