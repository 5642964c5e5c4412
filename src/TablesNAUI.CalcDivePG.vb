' CalcDivePG turns a dive's depth and bottom time into a letter group and a number. It reads its
' inputs from shared DiveLogVariables fields and writes its results back to them, storing the
' group in DivePG and the number in DiveStop. It first clears DiveWarning and DiveStop. It then
' uses aChosenMesurement to pick one of two depth scales: bands from 12 to 40 for "Metric", and
' bands from 40 to 130 for any other value. Within the chosen depth band it tests ascending
' bottom-time limits, and the first limit that matches sets the outputs and exits. Nothing is
' passed in or returned, so callers must fill DiveDepth, DiveBTMinutes and aChosenMesurement
' before the call and read DivePG and DiveStop afterwards.
Partial Module TablesNAUI

    ''' <summary>
    ''' Every path ends at an Exit Sub or at the end of the Else branch, so each call writes DivePG
    ''' at most once. The two branches hold the same ten tables in the same order. The nth Metric
    ''' band and the nth band of the other branch therefore give the same letter and DiveStop for
    ''' the same bottom time. For example, 45 minutes gives "I" both at Metric depth 21 and at depth
    ''' 70 in the other branch.
    ''' </summary>
    Public Sub CalcDivePG()
        ' Clearing both outputs on entry keeps DiveStop at 0 for every row that does not assign
        ' it, including all "+" results and the early exit below. Without this, a value from an
        ' earlier call would survive. No path in this method sets DiveWarning to anything but 0.
        DiveLogVariables.DiveWarning = 0
        DiveLogVariables.DiveStop = 0

        ' Only the exact string "Metric" selects the first table set. Any other value, including
        ' an unset one, goes to the Else branch with its larger depth bands.
        If DiveLogVariables.aChosenMesurement = "Metric" Then
            ' A zero or negative depth leaves before DivePG is written. DivePG then keeps whatever
            ' an earlier call or the caller left in it, while DiveStop and DiveWarning are already
            ' 0. The Else branch has no matching check.
            If DiveLogVariables.DiveDepth <= 0 Then
                Exit Sub
            End If

            ' Depth bands are tested from shallow to deep, and each upper bound is inclusive. A
            ' depth of exactly 12 uses this table, and a depth above 12 up to 15 uses the next
            ' one. The order matters: if a deeper band were tested first, it would also catch the
            ' shallower depths.
            If DiveLogVariables.DiveDepth <= 12 Then
                ' Bottom-time rows are also ascending and inclusive, and the first limit not
                ' exceeded wins. For example, 20 minutes fails <= 5 and <= 15, then passes <= 25,
                ' giving "C". A zero or negative bottom time matches this first row and gets "A".
                If DiveLogVariables.DiveBTMinutes <= 5 Then
                    DiveLogVariables.DivePG = "A"
                    Exit Sub
                End If
                ' Each row only needs an upper limit because the rows before it have already
                ' removed the shorter times. This row covers 6 to 15 minutes.
                If DiveLogVariables.DiveBTMinutes <= 15 Then
                    DiveLogVariables.DivePG = "B"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 25 Then
                    DiveLogVariables.DivePG = "C"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 30 Then
                    DiveLogVariables.DivePG = "D"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 40 Then
                    DiveLogVariables.DivePG = "E"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 50 Then
                    DiveLogVariables.DivePG = "F"
                    Exit Sub
                End If
                ' Rows do not follow a fixed step. This one spans 51 to 70 minutes while its
                ' neighbours span ten, so 65 minutes gives "G" and 75 gives "H".
                If DiveLogVariables.DiveBTMinutes <= 70 Then
                    DiveLogVariables.DivePG = "G"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 80 Then
                    DiveLogVariables.DivePG = "H"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 100 Then
                    DiveLogVariables.DivePG = "I"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 110 Then
                    DiveLogVariables.DivePG = "J"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 130 Then
                    DiveLogVariables.DivePG = "K"
                    Exit Sub
                End If
                ' The last row of this band is the only one that makes DiveStop nonzero. All
                ' earlier rows leave it at the 0 set on entry.
                If DiveLogVariables.DiveBTMinutes <= 150 Then
                    DiveLogVariables.DivePG = "L"
                    DiveLogVariables.DiveStop = 5
                    Exit Sub
                End If
                ' A bottom time past the band's last row, here over 150, falls through to "+" and
                ' leaves DiveStop at 0. Every band ends in this same way.
                DiveLogVariables.DivePG = "+"
                ' DiveWarning is written as 0 again, so it leaves the method at 0 on this path
                ' just as on every other.
                DiveLogVariables.DiveWarning = 0
                Exit Sub
            End If

            ' This band covers depths above 12 up to 15. It starts at "B" rather than "A", and
            ' after "J" it jumps to "L", so no bottom time here gives "A" or "K".
            If DiveLogVariables.DiveDepth <= 15 Then
                If DiveLogVariables.DiveBTMinutes <= 10 Then
                    DiveLogVariables.DivePG = "B"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 15 Then
                    DiveLogVariables.DivePG = "C"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 25 Then
                    DiveLogVariables.DivePG = "D"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 30 Then
                    DiveLogVariables.DivePG = "E"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 40 Then
                    DiveLogVariables.DivePG = "F"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 50 Then
                    DiveLogVariables.DivePG = "G"
                    Exit Sub
                End If
                ' Each deeper band reaches a given letter sooner. Here "H" needs more than 50 and
                ' at most 60 minutes, while the 12 band needs more than 70 and at most 80.
                If DiveLogVariables.DiveBTMinutes <= 60 Then
                    DiveLogVariables.DivePG = "H"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 70 Then
                    DiveLogVariables.DivePG = "I"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 80 Then
                    DiveLogVariables.DivePG = "J"
                    Exit Sub
                End If
                ' Example: 90 minutes at depth 14 passes every row up to <= 80 without a match,
                ' then matches <= 100, giving "L" with DiveStop 5.
                If DiveLogVariables.DiveBTMinutes <= 100 Then
                    DiveLogVariables.DivePG = "L"
                    DiveLogVariables.DiveStop = 5
                    Exit Sub
                End If
                DiveLogVariables.DivePG = "+"
                DiveLogVariables.DiveWarning = 0
                Exit Sub
            End If

            ' This band covers depths above 15 up to 18. Only its last two rows set DiveStop, to 5
            ' for "J" and 7 for "L", and "K" cannot be produced.
            If DiveLogVariables.DiveDepth <= 18 Then
                If DiveLogVariables.DiveBTMinutes <= 10 Then
                    DiveLogVariables.DivePG = "B"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 15 Then
                    DiveLogVariables.DivePG = "C"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 20 Then
                    DiveLogVariables.DivePG = "D"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 25 Then
                    DiveLogVariables.DivePG = "E"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 30 Then
                    DiveLogVariables.DivePG = "F"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 40 Then
                    DiveLogVariables.DivePG = "G"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 50 Then
                    DiveLogVariables.DivePG = "H"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 55 Then
                    DiveLogVariables.DivePG = "I"
                    Exit Sub
                End If
                ' From this row on the band sets DiveStop. A bottom time of 56 to 60 gives "J"
                ' with 5, while 55 still gives "I" with 0.
                If DiveLogVariables.DiveBTMinutes <= 60 Then
                    DiveLogVariables.DivePG = "J"
                    DiveLogVariables.DiveStop = 5
                    Exit Sub
                End If
                ' The row spans 61 to 80 minutes. Anything past 80 falls to "+" with DiveStop 0.
                If DiveLogVariables.DiveBTMinutes <= 80 Then
                    DiveLogVariables.DivePG = "L"
                    DiveLogVariables.DiveStop = 7
                    Exit Sub
                End If
                DiveLogVariables.DivePG = "+"
                DiveLogVariables.DiveWarning = 0
                Exit Sub
            End If

            ' This band covers depths above 18 up to 21, and is the first with three nonzero
            ' DiveStop rows: 5, 8 and 14, rising with bottom time. Example: depth 20 with 42
            ' minutes fails the 12, 15 and 18 tests and matches here. It then fails <= 40 and
            ' matches <= 45, giving "I" with DiveStop 0.
            If DiveLogVariables.DiveDepth <= 21 Then
                If DiveLogVariables.DiveBTMinutes <= 5 Then
                    DiveLogVariables.DivePG = "B"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 10 Then
                    DiveLogVariables.DivePG = "C"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 15 Then
                    DiveLogVariables.DivePG = "D"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 20 Then
                    DiveLogVariables.DivePG = "E"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 30 Then
                    DiveLogVariables.DivePG = "F"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 35 Then
                    DiveLogVariables.DivePG = "G"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 40 Then
                    DiveLogVariables.DivePG = "H"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 45 Then
                    DiveLogVariables.DivePG = "I"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 50 Then
                    DiveLogVariables.DivePG = "J"
                    DiveLogVariables.DiveStop = 5
                    Exit Sub
                End If
                ' A bottom time of 51 to 60 gives "K" with DiveStop 8.
                If DiveLogVariables.DiveBTMinutes <= 60 Then
                    DiveLogVariables.DivePG = "K"
                    DiveLogVariables.DiveStop = 8
                    Exit Sub
                End If
                ' A bottom time of 61 to 70 gives "L" with 14. At 71 or more the result is "+",
                ' which leaves DiveStop at 0 even though the row just before carries the band's
                ' largest value.
                If DiveLogVariables.DiveBTMinutes <= 70 Then
                    DiveLogVariables.DivePG = "L"
                    DiveLogVariables.DiveStop = 14
                    Exit Sub
                End If
                DiveLogVariables.DivePG = "+"
                DiveLogVariables.DiveWarning = 0
                Exit Sub
            End If

            ' This band covers depths above 21 up to 24. "J" is skipped between "I" and "K", and
            ' DiveStop runs 5, 10 and 17 over the last three rows.
            If DiveLogVariables.DiveDepth <= 24 Then
                If DiveLogVariables.DiveBTMinutes <= 5 Then
                    DiveLogVariables.DivePG = "B"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 10 Then
                    DiveLogVariables.DivePG = "C"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 15 Then
                    DiveLogVariables.DivePG = "D"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 20 Then
                    DiveLogVariables.DivePG = "E"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 25 Then
                    DiveLogVariables.DivePG = "F"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 30 Then
                    DiveLogVariables.DivePG = "G"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 35 Then
                    DiveLogVariables.DivePG = "H"
                    Exit Sub
                End If
                ' This band starts DiveStop one row earlier than the 21 band, at 36 to 40 minutes.
                If DiveLogVariables.DiveBTMinutes <= 40 Then
                    DiveLogVariables.DivePG = "I"
                    DiveLogVariables.DiveStop = 5
                    Exit Sub
                End If
                ' The row spans 41 to 50 minutes and gives "K" with 10. For example, 48 minutes
                ' fails <= 40 and lands here.
                If DiveLogVariables.DiveBTMinutes <= 50 Then
                    DiveLogVariables.DivePG = "K"
                    DiveLogVariables.DiveStop = 10
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 60 Then
                    DiveLogVariables.DivePG = "L"
                    DiveLogVariables.DiveStop = 17
                    Exit Sub
                End If
                DiveLogVariables.DivePG = "+"
                DiveLogVariables.DiveWarning = 0
                Exit Sub
            End If

            ' This band covers depths above 24 up to 27, with uneven limits of 7, 10, 12 and 15
            ' minutes at the start. Example: depth 25 with 35 minutes fails <= 30 and matches <=
            ' 40, giving "J" with DiveStop 7.
            If DiveLogVariables.DiveDepth <= 27 Then
                If DiveLogVariables.DiveBTMinutes <= 7 Then
                    DiveLogVariables.DivePG = "B"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 10 Then
                    DiveLogVariables.DivePG = "C"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 12 Then
                    DiveLogVariables.DivePG = "D"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 15 Then
                    DiveLogVariables.DivePG = "E"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 20 Then
                    DiveLogVariables.DivePG = "F"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 25 Then
                    DiveLogVariables.DivePG = "G"
                    Exit Sub
                End If
                ' The first row that sets DiveStop in this band is 26 to 30 minutes, which gives
                ' "H" with 5.
                If DiveLogVariables.DiveBTMinutes <= 30 Then
                    DiveLogVariables.DivePG = "H"
                    DiveLogVariables.DiveStop = 5
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 40 Then
                    DiveLogVariables.DivePG = "J"
                    DiveLogVariables.DiveStop = 7
                    Exit Sub
                End If
                ' The row spans 41 to 50 minutes and gives "L" with 18. Over 50 minutes gives "+".
                If DiveLogVariables.DiveBTMinutes <= 50 Then
                    DiveLogVariables.DivePG = "L"
                    DiveLogVariables.DiveStop = 18
                    Exit Sub
                End If
                DiveLogVariables.DivePG = "+"
                DiveLogVariables.DiveWarning = 0
                Exit Sub
            End If

            ' This band covers depths above 27 up to 30. After "H" at <= 25, the next row spans 26
            ' to 40 minutes and jumps straight to "K" with 15, so "I", "J" and "L" are not
            ' produced here.
            If DiveLogVariables.DiveDepth <= 30 Then
                If DiveLogVariables.DiveBTMinutes <= 5 Then
                    DiveLogVariables.DivePG = "B"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 7 Then
                    DiveLogVariables.DivePG = "C"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 10 Then
                    DiveLogVariables.DivePG = "D"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 15 Then
                    DiveLogVariables.DivePG = "E"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 20 Then
                    DiveLogVariables.DivePG = "F"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 22 Then
                    DiveLogVariables.DivePG = "G"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 25 Then
                    DiveLogVariables.DivePG = "H"
                    DiveLogVariables.DiveStop = 5
                    Exit Sub
                End If
                ' Example: depth 29 with 30 minutes fails <= 25 and matches here, giving "K" with
                ' DiveStop 15.
                If DiveLogVariables.DiveBTMinutes <= 40 Then
                    DiveLogVariables.DivePG = "K"
                    DiveLogVariables.DiveStop = 15
                    Exit Sub
                End If
                DiveLogVariables.DivePG = "+"
                DiveLogVariables.DiveWarning = 0
                Exit Sub
            End If

            ' This band covers depths above 30 up to 33 and begins at "C", so even 1 to 5 minutes
            ' gives a later letter than in the shallower bands. Only its "G" and "J" rows set
            ' DiveStop.
            If DiveLogVariables.DiveDepth <= 33 Then
                If DiveLogVariables.DiveBTMinutes <= 5 Then
                    DiveLogVariables.DivePG = "C"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 10 Then
                    DiveLogVariables.DivePG = "D"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 13 Then
                    DiveLogVariables.DivePG = "E"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 15 Then
                    DiveLogVariables.DivePG = "F"
                    Exit Sub
                End If
                ' A bottom time of 16 to 20 gives "G" with 5. A bottom time of 21 to 30 gives "J"
                ' with 7, and over 30 gives "+".
                If DiveLogVariables.DiveBTMinutes <= 20 Then
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 5
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 30 Then
                    DiveLogVariables.DivePG = "J"
                    DiveLogVariables.DiveStop = 7
                    Exit Sub
                End If
                DiveLogVariables.DivePG = "+"
                DiveLogVariables.DiveWarning = 0
                Exit Sub
            End If

            ' This band covers depths above 33 up to 36. DiveStop is 5, 6 and 14 for bottom times
            ' up to 15, 25 and 30.
            If DiveLogVariables.DiveDepth <= 36 Then
                If DiveLogVariables.DiveBTMinutes <= 5 Then
                    DiveLogVariables.DivePG = "C"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 10 Then
                    DiveLogVariables.DivePG = "D"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 12 Then
                    DiveLogVariables.DivePG = "E"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 15 Then
                    DiveLogVariables.DivePG = "F"
                    DiveLogVariables.DiveStop = 5
                    Exit Sub
                End If
                ' Example: depth 35 with 20 minutes fails <= 15 and matches <= 25, giving "I" with
                ' DiveStop 6.
                If DiveLogVariables.DiveBTMinutes <= 25 Then
                    DiveLogVariables.DivePG = "I"
                    DiveLogVariables.DiveStop = 6
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 30 Then
                    DiveLogVariables.DivePG = "J"
                    DiveLogVariables.DiveStop = 14
                    Exit Sub
                End If
                DiveLogVariables.DivePG = "+"
                DiveLogVariables.DiveWarning = 0
                Exit Sub
            End If

            ' This is the deepest Metric band, above 36 up to 40, and it has only five outcomes.
            ' The <= 25 row spans 11 to 25 minutes and gives "J" with 10.
            If DiveLogVariables.DiveDepth <= 40 Then
                If DiveLogVariables.DiveBTMinutes <= 5 Then
                    DiveLogVariables.DivePG = "C"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 8 Then
                    DiveLogVariables.DivePG = "D"
                    Exit Sub
                End If
                ' Here DiveStop is already set by 9 to 10 minutes, earlier in bottom time than in
                ' any other Metric band.
                If DiveLogVariables.DiveBTMinutes <= 10 Then
                    DiveLogVariables.DivePG = "E"
                    DiveLogVariables.DiveStop = 5
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 25 Then
                    DiveLogVariables.DivePG = "J"
                    DiveLogVariables.DiveStop = 10
                    Exit Sub
                End If
                DiveLogVariables.DivePG = "+"
                DiveLogVariables.DiveWarning = 0
                Exit Sub
            End If

            ' Any Metric depth over 40 gets "+" without its bottom time being checked, and
            ' DiveStop stays 0.
            DiveLogVariables.DivePG = "+"
            DiveLogVariables.DiveWarning = 0
            Exit Sub
        Else
            ' In the other branch the same ten tables are keyed on bands of 40, 50, 60, 70, 80,
            ' 90, 100, 110, 120 and 130. There is no depth check like the Metric one, so a depth
            ' of 0 or below lands in this first band and is graded by bottom time. For example,
            ' depth 0 with 3 minutes gives "A".
            If DiveLogVariables.DiveDepth <= 40 Then
                If DiveLogVariables.DiveBTMinutes <= 5 Then
                    DiveLogVariables.DivePG = "A"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 15 Then
                    DiveLogVariables.DivePG = "B"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 25 Then
                    DiveLogVariables.DivePG = "C"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 30 Then
                    DiveLogVariables.DivePG = "D"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 40 Then
                    DiveLogVariables.DivePG = "E"
                    Exit Sub
                End If
                ' This table is identical to the Metric 12 band. For example, 45 minutes gives "F"
                ' in both.
                If DiveLogVariables.DiveBTMinutes <= 50 Then
                    DiveLogVariables.DivePG = "F"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 70 Then
                    DiveLogVariables.DivePG = "G"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 80 Then
                    DiveLogVariables.DivePG = "H"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 100 Then
                    DiveLogVariables.DivePG = "I"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 110 Then
                    DiveLogVariables.DivePG = "J"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 130 Then
                    DiveLogVariables.DivePG = "K"
                    Exit Sub
                End If
                ' As in the Metric 12 band, 131 to 150 minutes gives "L" with DiveStop 5, and more
                ' gives "+".
                If DiveLogVariables.DiveBTMinutes <= 150 Then
                    DiveLogVariables.DivePG = "L"
                    DiveLogVariables.DiveStop = 5
                    Exit Sub
                End If
                DiveLogVariables.DivePG = "+"
                DiveLogVariables.DiveWarning = 0
                Exit Sub
            End If

            ' This band covers depths above 40 up to 50 and matches the Metric 15 band. Depth 45
            ' with 90 minutes gives "L" with DiveStop 5.
            If DiveLogVariables.DiveDepth <= 50 Then
                If DiveLogVariables.DiveBTMinutes <= 10 Then
                    DiveLogVariables.DivePG = "B"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 15 Then
                    DiveLogVariables.DivePG = "C"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 25 Then
                    DiveLogVariables.DivePG = "D"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 30 Then
                    DiveLogVariables.DivePG = "E"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 40 Then
                    DiveLogVariables.DivePG = "F"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 50 Then
                    DiveLogVariables.DivePG = "G"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 60 Then
                    DiveLogVariables.DivePG = "H"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 70 Then
                    DiveLogVariables.DivePG = "I"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 80 Then
                    DiveLogVariables.DivePG = "J"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 100 Then
                    DiveLogVariables.DivePG = "L"
                    DiveLogVariables.DiveStop = 5
                    Exit Sub
                End If
                DiveLogVariables.DivePG = "+"
                DiveLogVariables.DiveWarning = 0
                Exit Sub
            End If

            ' This band covers depths above 50 up to 60 and matches the Metric 18 band, including
            ' DiveStop 5 for "J" and 7 for "L".
            If DiveLogVariables.DiveDepth <= 60 Then
                If DiveLogVariables.DiveBTMinutes <= 10 Then
                    DiveLogVariables.DivePG = "B"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 15 Then
                    DiveLogVariables.DivePG = "C"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 20 Then
                    DiveLogVariables.DivePG = "D"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 25 Then
                    DiveLogVariables.DivePG = "E"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 30 Then
                    DiveLogVariables.DivePG = "F"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 40 Then
                    DiveLogVariables.DivePG = "G"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 50 Then
                    DiveLogVariables.DivePG = "H"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 55 Then
                    DiveLogVariables.DivePG = "I"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 60 Then
                    DiveLogVariables.DivePG = "J"
                    DiveLogVariables.DiveStop = 5
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 80 Then
                    DiveLogVariables.DivePG = "L"
                    DiveLogVariables.DiveStop = 7
                    Exit Sub
                End If
                DiveLogVariables.DivePG = "+"
                DiveLogVariables.DiveWarning = 0
                Exit Sub
            End If

            ' This band covers depths above 60 up to 70 and matches the Metric 21 band, with
            ' DiveStop 5, 8 and 14 over its last three rows.
            If DiveLogVariables.DiveDepth <= 70 Then
                If DiveLogVariables.DiveBTMinutes <= 5 Then
                    DiveLogVariables.DivePG = "B"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 10 Then
                    DiveLogVariables.DivePG = "C"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 15 Then
                    DiveLogVariables.DivePG = "D"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 20 Then
                    DiveLogVariables.DivePG = "E"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 30 Then
                    DiveLogVariables.DivePG = "F"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 35 Then
                    DiveLogVariables.DivePG = "G"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 40 Then
                    DiveLogVariables.DivePG = "H"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 45 Then
                    DiveLogVariables.DivePG = "I"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 50 Then
                    DiveLogVariables.DivePG = "J"
                    DiveLogVariables.DiveStop = 5
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 60 Then
                    DiveLogVariables.DivePG = "K"
                    DiveLogVariables.DiveStop = 8
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 70 Then
                    DiveLogVariables.DivePG = "L"
                    DiveLogVariables.DiveStop = 14
                    Exit Sub
                End If
                DiveLogVariables.DivePG = "+"
                DiveLogVariables.DiveWarning = 0
                Exit Sub
            End If

            ' This band covers depths above 70 up to 80 and matches the Metric 24 band. Example:
            ' depth 75 with 55 minutes fails <= 50 and matches <= 60, giving "L" with DiveStop 17.
            If DiveLogVariables.DiveDepth <= 80 Then
                If DiveLogVariables.DiveBTMinutes <= 5 Then
                    DiveLogVariables.DivePG = "B"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 10 Then
                    DiveLogVariables.DivePG = "C"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 15 Then
                    DiveLogVariables.DivePG = "D"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 20 Then
                    DiveLogVariables.DivePG = "E"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 25 Then
                    DiveLogVariables.DivePG = "F"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 30 Then
                    DiveLogVariables.DivePG = "G"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 35 Then
                    DiveLogVariables.DivePG = "H"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 40 Then
                    DiveLogVariables.DivePG = "I"
                    DiveLogVariables.DiveStop = 5
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 50 Then
                    DiveLogVariables.DivePG = "K"
                    DiveLogVariables.DiveStop = 10
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 60 Then
                    DiveLogVariables.DivePG = "L"
                    DiveLogVariables.DiveStop = 17
                    Exit Sub
                End If
                DiveLogVariables.DivePG = "+"
                DiveLogVariables.DiveWarning = 0
                Exit Sub
            End If

            ' This band covers depths above 80 up to 90 and matches the Metric 27 band, with
            ' DiveStop 5, 7 and 18.
            If DiveLogVariables.DiveDepth <= 90 Then
                If DiveLogVariables.DiveBTMinutes <= 7 Then
                    DiveLogVariables.DivePG = "B"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 10 Then
                    DiveLogVariables.DivePG = "C"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 12 Then
                    DiveLogVariables.DivePG = "D"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 15 Then
                    DiveLogVariables.DivePG = "E"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 20 Then
                    DiveLogVariables.DivePG = "F"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 25 Then
                    DiveLogVariables.DivePG = "G"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 30 Then
                    DiveLogVariables.DivePG = "H"
                    DiveLogVariables.DiveStop = 5
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 40 Then
                    DiveLogVariables.DivePG = "J"
                    DiveLogVariables.DiveStop = 7
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 50 Then
                    DiveLogVariables.DivePG = "L"
                    DiveLogVariables.DiveStop = 18
                    Exit Sub
                End If
                DiveLogVariables.DivePG = "+"
                DiveLogVariables.DiveWarning = 0
                Exit Sub
            End If

            ' This band covers depths above 90 up to 100 and matches the Metric 30 band. A bottom
            ' time of 26 to 40 gives "K" with 15.
            If DiveLogVariables.DiveDepth <= 100 Then
                If DiveLogVariables.DiveBTMinutes <= 5 Then
                    DiveLogVariables.DivePG = "B"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 7 Then
                    DiveLogVariables.DivePG = "C"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 10 Then
                    DiveLogVariables.DivePG = "D"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 15 Then
                    DiveLogVariables.DivePG = "E"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 20 Then
                    DiveLogVariables.DivePG = "F"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 22 Then
                    DiveLogVariables.DivePG = "G"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 25 Then
                    DiveLogVariables.DivePG = "H"
                    DiveLogVariables.DiveStop = 5
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 40 Then
                    DiveLogVariables.DivePG = "K"
                    DiveLogVariables.DiveStop = 15
                    Exit Sub
                End If
                DiveLogVariables.DivePG = "+"
                DiveLogVariables.DiveWarning = 0
                Exit Sub
            End If

            ' This band covers depths above 100 up to 110 and matches the Metric 33 band, starting
            ' at "C".
            If DiveLogVariables.DiveDepth <= 110 Then
                If DiveLogVariables.DiveBTMinutes <= 5 Then
                    DiveLogVariables.DivePG = "C"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 10 Then
                    DiveLogVariables.DivePG = "D"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 13 Then
                    DiveLogVariables.DivePG = "E"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 15 Then
                    DiveLogVariables.DivePG = "F"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 20 Then
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 5
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 30 Then
                    DiveLogVariables.DivePG = "J"
                    DiveLogVariables.DiveStop = 7
                    Exit Sub
                End If
                DiveLogVariables.DivePG = "+"
                DiveLogVariables.DiveWarning = 0
                Exit Sub
            End If

            ' This band covers depths above 110 up to 120 and matches the Metric 36 band, with
            ' DiveStop 5, 6 and 14.
            If DiveLogVariables.DiveDepth <= 120 Then
                If DiveLogVariables.DiveBTMinutes <= 5 Then
                    DiveLogVariables.DivePG = "C"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 10 Then
                    DiveLogVariables.DivePG = "D"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 12 Then
                    DiveLogVariables.DivePG = "E"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 15 Then
                    DiveLogVariables.DivePG = "F"
                    DiveLogVariables.DiveStop = 5
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 25 Then
                    DiveLogVariables.DivePG = "I"
                    DiveLogVariables.DiveStop = 6
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 30 Then
                    DiveLogVariables.DivePG = "J"
                    DiveLogVariables.DiveStop = 14
                    Exit Sub
                End If
                DiveLogVariables.DivePG = "+"
                DiveLogVariables.DiveWarning = 0
                Exit Sub
            End If

            ' This band covers depths above 120 up to 130 and matches the Metric 40 band. Example:
            ' depth 125 with 20 minutes fails <= 10 and matches <= 25, giving "J" with DiveStop
            ' 10.
            If DiveLogVariables.DiveDepth <= 130 Then
                If DiveLogVariables.DiveBTMinutes <= 5 Then
                    DiveLogVariables.DivePG = "C"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 8 Then
                    DiveLogVariables.DivePG = "D"
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 10 Then
                    DiveLogVariables.DivePG = "E"
                    DiveLogVariables.DiveStop = 5
                    Exit Sub
                End If
                If DiveLogVariables.DiveBTMinutes <= 25 Then
                    DiveLogVariables.DivePG = "J"
                    DiveLogVariables.DiveStop = 10
                    Exit Sub
                End If
                DiveLogVariables.DivePG = "+"
                DiveLogVariables.DiveWarning = 0
                Exit Sub
            End If

            ' A depth over 130 ends with "+" and DiveStop 0. This is the only path that leaves by
            ' reaching the end of the method rather than through Exit Sub.
            DiveLogVariables.DivePG = "+"
            DiveLogVariables.DiveWarning = 0
        End If
    End Sub


End Module
