Partial Module TablesPADI
    ''' <summary>
    ''' Works out the pressure group at the start of the next dive from aLastDivePG and
    ''' SerfaceTimeTotalMinutes, and writes it only to aDiveStartPG1. Nothing is returned. The
    ''' result is always one of "-", a capital letter "A" to "Z", or "+".
    ''' </summary>
    Public Sub PG_AfterSI()
        ' Each branch compares the whole previous-group string and only the first match runs. A
        ' value that matches no branch falls through to the final Else.
        If DiveLogVariables.aLastDivePG = "-" Then
            ' With no group carried over, the start group stays "-" for any interval of zero or
            ' more minutes. With a negative interval no line here fires, so aDiveStartPG1 keeps
            ' whatever it held before the call.
            If DiveLogVariables.SerfaceTimeTotalMinutes >= 0 Then DiveLogVariables.aDiveStartPG1 = "-"
        ElseIf DiveLogVariables.aLastDivePG = "A" Then
            ' Every letter branch follows the same pattern. The ">= 0" line first sets the start
            ' group to the unchanged previous group. Each later line then overwrites it one letter
            ' lower once its threshold is passed, so the last line that matches wins. The
            ' thresholds must stay in ascending order: a smaller threshold placed after a larger
            ' one would overwrite a lower group with a higher one.
            If DiveLogVariables.SerfaceTimeTotalMinutes >= 0 Then DiveLogVariables.aDiveStartPG1 = "A"
            ' The thresholds are exclusive. An interval of exactly 180 minutes keeps "A", and 181
            ' or more clears it to "-".
            If DiveLogVariables.SerfaceTimeTotalMinutes > 180 Then DiveLogVariables.aDiveStartPG1 = "-"
        ElseIf DiveLogVariables.aLastDivePG = "B" Then
            ' In every letter branch a negative interval matches none of the lines, because the
            ' ">= 0" line and every ">" threshold are false. aDiveStartPG1 then keeps its value
            ' from before the call rather than being reset.
            If DiveLogVariables.SerfaceTimeTotalMinutes >= 0 Then DiveLogVariables.aDiveStartPG1 = "B"
            ' Example: after group B, 47 minutes still gives "B", because 47 > 47 is false.
            ' Anything from 48 up to 228 gives "A".
            If DiveLogVariables.SerfaceTimeTotalMinutes > 47 Then DiveLogVariables.aDiveStartPG1 = "A"
            ' In every row from B to Z, the threshold that clears to "-" is exactly 181 above the
            ' threshold that gives "A". Here that is 47 + 181 = 228. A row edited by hand should
            ' keep that gap.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 228 Then DiveLogVariables.aDiveStartPG1 = "-"
        ElseIf DiveLogVariables.aLastDivePG = "C" Then
            ' A row has one threshold per letter below its own group plus one for "-". So C has
            ' three steps: B, A and "-".
            If DiveLogVariables.SerfaceTimeTotalMinutes >= 0 Then DiveLogVariables.aDiveStartPG1 = "C"
            ' Example: after group C, an interval of 30 minutes passes 21 but not 69, so the start
            ' group is "B".
            If DiveLogVariables.SerfaceTimeTotalMinutes > 21 Then DiveLogVariables.aDiveStartPG1 = "B"
            ' 70 minutes is the first value to pass 69. So after group C the result is "B" from 22
            ' to 69 minutes and "A" from 70 up to 250. That makes the "B" window 48 minutes wide,
            ' the same width as in most later rows.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 69 Then DiveLogVariables.aDiveStartPG1 = "A"
            ' The "-" threshold rises with each later row: 180 for A, 228 for B, 250 for C, and so
            ' on up to 360 for Z. A higher previous group never clears to "-" sooner than a lower
            ' one.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 250 Then DiveLogVariables.aDiveStartPG1 = "-"
        ElseIf DiveLogVariables.aLastDivePG = "D" Then
            ' Example: after group D, an interval of 45 minutes passes 8 and 30 but not 78. The
            ' lines set "D", then "C", then "B", and "B" is the result.
            If DiveLogVariables.SerfaceTimeTotalMinutes >= 0 Then DiveLogVariables.aDiveStartPG1 = "D"
            ' Row D leaves its own group after 8 minutes. The first step shrinks as the previous
            ' group rises: 47 minutes for B, 21 for C and 8 here, so 9 minutes is already enough
            ' to reach "C". The ranges quoted in these comments count whole minutes.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 8 Then DiveLogVariables.aDiveStartPG1 = "C"
            ' Within a row the thresholds rise strictly. Two equal thresholds would make one
            ' letter unreachable, because the later line would always overwrite the earlier one.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 30 Then DiveLogVariables.aDiveStartPG1 = "B"
            ' Example: 79 minutes passes 78 and gives "A". In this row the "B" window is 31 to 78
            ' minutes, and the "C" window before it is 9 to 30 minutes, which is 22 minutes wide.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 78 Then DiveLogVariables.aDiveStartPG1 = "A"
            ' 259 = 78 + 181. The result stays "A" from 79 to 259 minutes, and 260 minutes is the
            ' first value to give "-".
            If DiveLogVariables.SerfaceTimeTotalMinutes > 259 Then DiveLogVariables.aDiveStartPG1 = "-"
        ElseIf DiveLogVariables.aLastDivePG = "E" Then
            ' Example: after group E, 7 minutes stays "E" and 8 minutes gives "D". The boundary
            ' value always belongs to the higher group.
            If DiveLogVariables.SerfaceTimeTotalMinutes >= 0 Then DiveLogVariables.aDiveStartPG1 = "E"
            ' Row E leaves its own group after 7 minutes, one minute sooner than row D does.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 7 Then DiveLogVariables.aDiveStartPG1 = "D"
            ' The "D" window runs from 8 to 16 minutes. 17 minutes passes 16 and gives "C".
            If DiveLogVariables.SerfaceTimeTotalMinutes > 16 Then DiveLogVariables.aDiveStartPG1 = "C"
            ' 38 = 16 + 22. From row D on, the threshold that gives "B" sits 22 above the one that
            ' gives "C" in every row except M, where the gap is 21.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 38 Then DiveLogVariables.aDiveStartPG1 = "B"
            ' The gap between the "B" and "A" thresholds is 48 or 49 minutes in every row from C
            ' onward: here 87 - 38 = 49. The widest steps in each row are these last two before
            ' "-".
            If DiveLogVariables.SerfaceTimeTotalMinutes > 87 Then DiveLogVariables.aDiveStartPG1 = "A"
            ' 268 = 87 + 181, so "A" holds from 88 to 268 minutes and 269 minutes gives "-".
            If DiveLogVariables.SerfaceTimeTotalMinutes > 268 Then DiveLogVariables.aDiveStartPG1 = "-"
        ElseIf DiveLogVariables.aLastDivePG = "F" Then
            ' Example: after group F, 100 minutes passes 94 but not 275, so the start group is
            ' "A".
            If DiveLogVariables.SerfaceTimeTotalMinutes >= 0 Then DiveLogVariables.aDiveStartPG1 = "F"
            ' Rows E and F both leave their own group after 7 minutes. So 8 minutes gives "D"
            ' after E but "E" here.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 7 Then DiveLogVariables.aDiveStartPG1 = "E"
            ' The "E" window is 8 to 15 minutes, and 16 minutes gives "D".
            If DiveLogVariables.SerfaceTimeTotalMinutes > 15 Then DiveLogVariables.aDiveStartPG1 = "D"
            ' "D" covers 16 to 24 minutes. Row E reaches "C" after more than 16 minutes, but this
            ' row needs more than 24, because it starts one group higher.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 24 Then DiveLogVariables.aDiveStartPG1 = "C"
            ' 46 = 24 + 22. Example: 46 minutes still gives "C", and 47 gives "B".
            If DiveLogVariables.SerfaceTimeTotalMinutes > 46 Then DiveLogVariables.aDiveStartPG1 = "B"
            ' The threshold for "A" rises row by row: more than 78 after D, more than 87 after E,
            ' and more than 94 here.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 94 Then DiveLogVariables.aDiveStartPG1 = "A"
            ' 275 = 94 + 181. Exactly 275 minutes still gives "A".
            If DiveLogVariables.SerfaceTimeTotalMinutes > 275 Then DiveLogVariables.aDiveStartPG1 = "-"
        ElseIf DiveLogVariables.aLastDivePG = "G" Then
            ' Example: after group G, 22 minutes passes 6 and 13 but not 22, so the result is "E".
            ' At 23 minutes it becomes "D".
            If DiveLogVariables.SerfaceTimeTotalMinutes >= 0 Then DiveLogVariables.aDiveStartPG1 = "G"
            ' Row G is the first whose first step is 6 minutes, so 7 minutes already gives "F".
            If DiveLogVariables.SerfaceTimeTotalMinutes > 6 Then DiveLogVariables.aDiveStartPG1 = "F"
            ' The "F" window is 7 to 13 minutes, seven whole-minute values wide.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 13 Then DiveLogVariables.aDiveStartPG1 = "E"
            ' The threshold for reaching "D" climbs from one row to the next: more than 7 after E,
            ' more than 15 after F, and more than 22 here.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 22 Then DiveLogVariables.aDiveStartPG1 = "D"
            ' "D" covers 23 to 31 minutes, and 32 gives "C".
            If DiveLogVariables.SerfaceTimeTotalMinutes > 31 Then DiveLogVariables.aDiveStartPG1 = "C"
            ' 53 = 31 + 22, so the "C" window is 32 to 53 minutes.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 53 Then DiveLogVariables.aDiveStartPG1 = "B"
            ' 101 = 53 + 48. Example: 101 minutes still gives "B", because 101 > 101 is false, and
            ' 102 gives "A".
            If DiveLogVariables.SerfaceTimeTotalMinutes > 101 Then DiveLogVariables.aDiveStartPG1 = "A"
            ' 282 = 101 + 181. Any interval of 283 minutes or more gives "-".
            If DiveLogVariables.SerfaceTimeTotalMinutes > 282 Then DiveLogVariables.aDiveStartPG1 = "-"
        ElseIf DiveLogVariables.aLastDivePG = "H" Then
            ' From H onward the first step comes after only a few minutes: 5 minutes here, falling
            ' to 2 minutes for T through Z. A very short interval can already change the group in
            ' these rows.
            If DiveLogVariables.SerfaceTimeTotalMinutes >= 0 Then DiveLogVariables.aDiveStartPG1 = "H"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 5 Then DiveLogVariables.aDiveStartPG1 = "G"
            ' The "G" window is 6 to 12 minutes. 13 minutes passes 12 and gives "F".
            If DiveLogVariables.SerfaceTimeTotalMinutes > 12 Then DiveLogVariables.aDiveStartPG1 = "F"
            ' "F" covers 13 to 20 minutes.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 20 Then DiveLogVariables.aDiveStartPG1 = "E"
            ' Example: 25 minutes passes 5, 12 and 20 but not 28, so the start group is "E".
            If DiveLogVariables.SerfaceTimeTotalMinutes > 28 Then DiveLogVariables.aDiveStartPG1 = "D"
            ' 37 minutes still gives "D", because 37 > 37 is false. 38 minutes gives "C".
            If DiveLogVariables.SerfaceTimeTotalMinutes > 37 Then DiveLogVariables.aDiveStartPG1 = "C"
            ' 59 = 37 + 22, so "C" covers 38 to 59 minutes.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 59 Then DiveLogVariables.aDiveStartPG1 = "B"
            ' 107 = 59 + 48, so "B" covers 60 to 107 minutes.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 107 Then DiveLogVariables.aDiveStartPG1 = "A"
            ' 288 = 107 + 181.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 288 Then DiveLogVariables.aDiveStartPG1 = "-"
        ElseIf DiveLogVariables.aLastDivePG = "I" Then
            ' Example: after group I, 40 minutes passes 34 but not 43, so the start group is "D".
            If DiveLogVariables.SerfaceTimeTotalMinutes >= 0 Then DiveLogVariables.aDiveStartPG1 = "I"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 5 Then DiveLogVariables.aDiveStartPG1 = "H"
            ' 11 minutes still gives "H", and 12 gives "G".
            If DiveLogVariables.SerfaceTimeTotalMinutes > 11 Then DiveLogVariables.aDiveStartPG1 = "G"
            ' "G" covers 12 to 18 minutes, and "F" starts at 19.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 18 Then DiveLogVariables.aDiveStartPG1 = "F"
            ' "F" covers 19 to 26 minutes.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 26 Then DiveLogVariables.aDiveStartPG1 = "E"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 34 Then DiveLogVariables.aDiveStartPG1 = "D"
            ' "D" covers 35 to 43 minutes, and 44 gives "C".
            If DiveLogVariables.SerfaceTimeTotalMinutes > 43 Then DiveLogVariables.aDiveStartPG1 = "C"
            ' 65 = 43 + 22.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 65 Then DiveLogVariables.aDiveStartPG1 = "B"
            ' 113 = 65 + 48. Between 114 and 294 minutes the result is "A".
            If DiveLogVariables.SerfaceTimeTotalMinutes > 113 Then DiveLogVariables.aDiveStartPG1 = "A"
            ' 294 = 113 + 181.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 294 Then DiveLogVariables.aDiveStartPG1 = "-"
        ElseIf DiveLogVariables.aLastDivePG = "J" Then
            ' J uses 71 as the threshold for "B", so it drops to "B" at an interval of 72
            ' minutes.
            If DiveLogVariables.SerfaceTimeTotalMinutes >= 0 Then DiveLogVariables.aDiveStartPG1 = "J"
            ' Example: 6 minutes passes 5 and gives "I".
            If DiveLogVariables.SerfaceTimeTotalMinutes > 5 Then DiveLogVariables.aDiveStartPG1 = "I"
            ' "I" covers 6 to 11 minutes.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 11 Then DiveLogVariables.aDiveStartPG1 = "H"
            ' "H" covers 12 to 17 minutes.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 17 Then DiveLogVariables.aDiveStartPG1 = "G"
            ' Example: 20 minutes passes 5, 11 and 17 but not 24, so the start group is "G".
            If DiveLogVariables.SerfaceTimeTotalMinutes > 24 Then DiveLogVariables.aDiveStartPG1 = "F"
            ' "F" covers 25 to 31 minutes.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 31 Then DiveLogVariables.aDiveStartPG1 = "E"
            ' "E" covers 32 to 40 minutes.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 40 Then DiveLogVariables.aDiveStartPG1 = "D"
            ' "D" covers 41 to 49 minutes, and 50 gives "C".
            If DiveLogVariables.SerfaceTimeTotalMinutes > 49 Then DiveLogVariables.aDiveStartPG1 = "C"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 71 Then DiveLogVariables.aDiveStartPG1 = "B"
            ' 119 = 71 + 48.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 119 Then DiveLogVariables.aDiveStartPG1 = "A"
            ' 300 = 119 + 181. Exactly 300 minutes still gives "A", and 301 gives "-".
            If DiveLogVariables.SerfaceTimeTotalMinutes > 300 Then DiveLogVariables.aDiveStartPG1 = "-"
        ElseIf DiveLogVariables.aLastDivePG = "K" Then
            ' Example: after group K, 60 minutes passes 54 but not 76, so the start group is "C".
            If DiveLogVariables.SerfaceTimeTotalMinutes >= 0 Then DiveLogVariables.aDiveStartPG1 = "K"
            ' Row K is the first whose first step is 4 minutes, and rows L and M share it. Here 5
            ' minutes already gives "J".
            If DiveLogVariables.SerfaceTimeTotalMinutes > 4 Then DiveLogVariables.aDiveStartPG1 = "J"
            ' "J" covers 5 to 10 minutes.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 10 Then DiveLogVariables.aDiveStartPG1 = "I"
            ' "I" covers 11 to 16 minutes.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 16 Then DiveLogVariables.aDiveStartPG1 = "H"
            ' "H" covers 17 to 22 minutes.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 22 Then DiveLogVariables.aDiveStartPG1 = "G"
            ' Example: 25 minutes passes 22 but not 29, so the start group is "G".
            If DiveLogVariables.SerfaceTimeTotalMinutes > 29 Then DiveLogVariables.aDiveStartPG1 = "F"
            ' "F" covers 30 to 37 minutes.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 37 Then DiveLogVariables.aDiveStartPG1 = "E"
            ' "E" covers 38 to 45 minutes.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 45 Then DiveLogVariables.aDiveStartPG1 = "D"
            ' "D" covers 46 to 54 minutes.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 54 Then DiveLogVariables.aDiveStartPG1 = "C"
            ' 76 = 54 + 22. The threshold that gives "B" rises more slowly in these rows: more
            ' than 71 after J, 76 here, 81 after L, and 85 after M.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 76 Then DiveLogVariables.aDiveStartPG1 = "B"
            ' 124 = 76 + 48.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 124 Then DiveLogVariables.aDiveStartPG1 = "A"
            ' 305 = 124 + 181.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 305 Then DiveLogVariables.aDiveStartPG1 = "-"
        ElseIf DiveLogVariables.aLastDivePG = "L" Then
            ' Example: after group L, 130 minutes passes 129 but not 310, so the start group is
            ' "A".
            If DiveLogVariables.SerfaceTimeTotalMinutes >= 0 Then DiveLogVariables.aDiveStartPG1 = "L"
            ' Example: 5 minutes passes 4 and gives "K".
            If DiveLogVariables.SerfaceTimeTotalMinutes > 4 Then DiveLogVariables.aDiveStartPG1 = "K"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 9 Then DiveLogVariables.aDiveStartPG1 = "J"
            ' "J" covers 10 to 15 minutes.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 15 Then DiveLogVariables.aDiveStartPG1 = "I"
            ' Example: 21 minutes passes 15 but not 21, so the start group is "I". 22 minutes
            ' gives "H".
            If DiveLogVariables.SerfaceTimeTotalMinutes > 21 Then DiveLogVariables.aDiveStartPG1 = "H"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 27 Then DiveLogVariables.aDiveStartPG1 = "G"
            ' The threshold that gives "F" rises by 5 per row here: more than 24 after J, 29 after
            ' K, and 34 after L.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 34 Then DiveLogVariables.aDiveStartPG1 = "F"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 42 Then DiveLogVariables.aDiveStartPG1 = "E"
            ' "E" covers 43 to 50 minutes.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 50 Then DiveLogVariables.aDiveStartPG1 = "D"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 59 Then DiveLogVariables.aDiveStartPG1 = "C"
            ' 81 = 59 + 22.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 81 Then DiveLogVariables.aDiveStartPG1 = "B"
            ' 129 = 81 + 48.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 129 Then DiveLogVariables.aDiveStartPG1 = "A"
            ' 310 = 129 + 181.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 310 Then DiveLogVariables.aDiveStartPG1 = "-"
        ElseIf DiveLogVariables.aLastDivePG = "M" Then
            ' Example: after group M, 20 minutes passes 19 but not 25, so the start group is "I".
            If DiveLogVariables.SerfaceTimeTotalMinutes >= 0 Then DiveLogVariables.aDiveStartPG1 = "M"
            ' Row M is the last row with a first step of 4 minutes. From N onward the first step
            ' is 3.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 4 Then DiveLogVariables.aDiveStartPG1 = "L"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 9 Then DiveLogVariables.aDiveStartPG1 = "K"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 14 Then DiveLogVariables.aDiveStartPG1 = "J"
            ' Example: 19 minutes passes 14 but not 19, so the start group is "J".
            If DiveLogVariables.SerfaceTimeTotalMinutes > 19 Then DiveLogVariables.aDiveStartPG1 = "I"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 25 Then DiveLogVariables.aDiveStartPG1 = "H"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 32 Then DiveLogVariables.aDiveStartPG1 = "G"
            ' "F" covers 40 to 46 minutes.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 39 Then DiveLogVariables.aDiveStartPG1 = "F"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 46 Then DiveLogVariables.aDiveStartPG1 = "E"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 55 Then DiveLogVariables.aDiveStartPG1 = "D"
            ' The "D" window here is 56 to 64 minutes.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 64 Then DiveLogVariables.aDiveStartPG1 = "C"
            ' 85 = 64 + 21. This is the only row where the "C" window, 65 to 85 minutes, is 21
            ' minutes wide rather than 22.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 85 Then DiveLogVariables.aDiveStartPG1 = "B"
            ' 134 = 85 + 49, so "B" covers 86 to 134 minutes.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 134 Then DiveLogVariables.aDiveStartPG1 = "A"
            ' 315 = 134 + 181.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 315 Then DiveLogVariables.aDiveStartPG1 = "-"
        ElseIf DiveLogVariables.aLastDivePG = "N" Then
            ' Example: after group N, 3 minutes keeps "N" because 3 > 3 is false. 4 minutes gives
            ' "M".
            If DiveLogVariables.SerfaceTimeTotalMinutes >= 0 Then DiveLogVariables.aDiveStartPG1 = "N"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 3 Then DiveLogVariables.aDiveStartPG1 = "M"
            ' "M" covers 4 to 8 minutes.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 8 Then DiveLogVariables.aDiveStartPG1 = "L"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 13 Then DiveLogVariables.aDiveStartPG1 = "K"
            ' Example: 20 minutes passes 18 but not 24, so the start group is "J".
            If DiveLogVariables.SerfaceTimeTotalMinutes > 18 Then DiveLogVariables.aDiveStartPG1 = "J"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 24 Then DiveLogVariables.aDiveStartPG1 = "I"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 30 Then DiveLogVariables.aDiveStartPG1 = "H"
            ' "H" covers 31 to 36 minutes.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 36 Then DiveLogVariables.aDiveStartPG1 = "G"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 43 Then DiveLogVariables.aDiveStartPG1 = "F"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 51 Then DiveLogVariables.aDiveStartPG1 = "E"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 59 Then DiveLogVariables.aDiveStartPG1 = "D"
            ' "D" covers 60 to 68 minutes.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 68 Then DiveLogVariables.aDiveStartPG1 = "C"
            ' 90 = 68 + 22.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 90 Then DiveLogVariables.aDiveStartPG1 = "B"
            ' 138 = 90 + 48.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 138 Then DiveLogVariables.aDiveStartPG1 = "A"
            ' 319 = 138 + 181.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 319 Then DiveLogVariables.aDiveStartPG1 = "-"
        ElseIf DiveLogVariables.aLastDivePG = "O" Then
            ' Example: after group O, 50 minutes passes 47 but not 55, so the start group is "F".
            If DiveLogVariables.SerfaceTimeTotalMinutes >= 0 Then DiveLogVariables.aDiveStartPG1 = "O"
            ' Rows N through S all leave their own group after 3 minutes, so 4 minutes moves each
            ' of them down one letter.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 3 Then DiveLogVariables.aDiveStartPG1 = "N"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 8 Then DiveLogVariables.aDiveStartPG1 = "M"
            ' "M" covers 9 to 12 minutes, only four whole-minute values.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 12 Then DiveLogVariables.aDiveStartPG1 = "L"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 17 Then DiveLogVariables.aDiveStartPG1 = "K"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 23 Then DiveLogVariables.aDiveStartPG1 = "J"
            ' Example: 30 minutes passes 28 but not 34, so the start group is "I".
            If DiveLogVariables.SerfaceTimeTotalMinutes > 28 Then DiveLogVariables.aDiveStartPG1 = "I"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 34 Then DiveLogVariables.aDiveStartPG1 = "H"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 41 Then DiveLogVariables.aDiveStartPG1 = "G"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 47 Then DiveLogVariables.aDiveStartPG1 = "F"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 55 Then DiveLogVariables.aDiveStartPG1 = "E"
            ' "E" covers 56 to 63 minutes.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 63 Then DiveLogVariables.aDiveStartPG1 = "D"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 72 Then DiveLogVariables.aDiveStartPG1 = "C"
            ' 94 = 72 + 22.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 94 Then DiveLogVariables.aDiveStartPG1 = "B"
            ' 143 = 94 + 49, so "B" covers 95 to 143 minutes.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 143 Then DiveLogVariables.aDiveStartPG1 = "A"
            ' 324 = 143 + 181.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 324 Then DiveLogVariables.aDiveStartPG1 = "-"
        ElseIf DiveLogVariables.aLastDivePG = "P" Then
            ' Example: after group P, 10 minutes passes 7 but not 12, so the start group is "N".
            If DiveLogVariables.SerfaceTimeTotalMinutes >= 0 Then DiveLogVariables.aDiveStartPG1 = "P"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 3 Then DiveLogVariables.aDiveStartPG1 = "O"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 7 Then DiveLogVariables.aDiveStartPG1 = "N"
            ' "M" covers 13 to 16 minutes.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 12 Then DiveLogVariables.aDiveStartPG1 = "M"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 16 Then DiveLogVariables.aDiveStartPG1 = "L"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 21 Then DiveLogVariables.aDiveStartPG1 = "K"
            ' Example: 30 minutes passes 27 but not 32, so the start group is "J".
            If DiveLogVariables.SerfaceTimeTotalMinutes > 27 Then DiveLogVariables.aDiveStartPG1 = "J"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 32 Then DiveLogVariables.aDiveStartPG1 = "I"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 38 Then DiveLogVariables.aDiveStartPG1 = "H"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 45 Then DiveLogVariables.aDiveStartPG1 = "G"
            ' "G" covers 46 to 51 minutes.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 51 Then DiveLogVariables.aDiveStartPG1 = "F"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 59 Then DiveLogVariables.aDiveStartPG1 = "E"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 67 Then DiveLogVariables.aDiveStartPG1 = "D"
            ' Example: 80 minutes passes 76 but not 98, so the start group is "C".
            If DiveLogVariables.SerfaceTimeTotalMinutes > 76 Then DiveLogVariables.aDiveStartPG1 = "C"
            ' 98 = 76 + 22.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 98 Then DiveLogVariables.aDiveStartPG1 = "B"
            ' 147 = 98 + 49.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 147 Then DiveLogVariables.aDiveStartPG1 = "A"
            ' 328 = 147 + 181.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 328 Then DiveLogVariables.aDiveStartPG1 = "-"
        ElseIf DiveLogVariables.aLastDivePG = "Q" Then
            ' Example: after group Q, 100 minutes passes 80 but not 102, so the start group is
            ' "C".
            If DiveLogVariables.SerfaceTimeTotalMinutes >= 0 Then DiveLogVariables.aDiveStartPG1 = "Q"
            ' Example: 4 minutes passes 3 and already gives "P".
            If DiveLogVariables.SerfaceTimeTotalMinutes > 3 Then DiveLogVariables.aDiveStartPG1 = "P"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 7 Then DiveLogVariables.aDiveStartPG1 = "O"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 11 Then DiveLogVariables.aDiveStartPG1 = "N"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 16 Then DiveLogVariables.aDiveStartPG1 = "M"
            ' Example: 22 minutes passes 20 but not 25, so the start group is "L".
            If DiveLogVariables.SerfaceTimeTotalMinutes > 20 Then DiveLogVariables.aDiveStartPG1 = "L"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 25 Then DiveLogVariables.aDiveStartPG1 = "K"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 30 Then DiveLogVariables.aDiveStartPG1 = "J"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 36 Then DiveLogVariables.aDiveStartPG1 = "I"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 42 Then DiveLogVariables.aDiveStartPG1 = "H"
            ' "G" covers 49 to 55 minutes.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 48 Then DiveLogVariables.aDiveStartPG1 = "G"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 55 Then DiveLogVariables.aDiveStartPG1 = "F"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 63 Then DiveLogVariables.aDiveStartPG1 = "E"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 71 Then DiveLogVariables.aDiveStartPG1 = "D"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 80 Then DiveLogVariables.aDiveStartPG1 = "C"
            ' 102 = 80 + 22.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 102 Then DiveLogVariables.aDiveStartPG1 = "B"
            ' 150 = 102 + 48. Exactly 150 minutes still gives "B".
            If DiveLogVariables.SerfaceTimeTotalMinutes > 150 Then DiveLogVariables.aDiveStartPG1 = "A"
            ' 331 = 150 + 181.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 331 Then DiveLogVariables.aDiveStartPG1 = "-"
        ElseIf DiveLogVariables.aLastDivePG = "R" Then
            ' Example: after group R, 30 minutes passes 29 but not 34, so the start group is "K".
            If DiveLogVariables.SerfaceTimeTotalMinutes >= 0 Then DiveLogVariables.aDiveStartPG1 = "R"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 3 Then DiveLogVariables.aDiveStartPG1 = "Q"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 7 Then DiveLogVariables.aDiveStartPG1 = "P"
            ' Example: 12 minutes passes 3, 7 and 11 but not 15, so the start group is "O".
            If DiveLogVariables.SerfaceTimeTotalMinutes > 11 Then DiveLogVariables.aDiveStartPG1 = "O"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 15 Then DiveLogVariables.aDiveStartPG1 = "N"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 19 Then DiveLogVariables.aDiveStartPG1 = "M"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 24 Then DiveLogVariables.aDiveStartPG1 = "L"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 29 Then DiveLogVariables.aDiveStartPG1 = "K"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 34 Then DiveLogVariables.aDiveStartPG1 = "J"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 40 Then DiveLogVariables.aDiveStartPG1 = "I"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 46 Then DiveLogVariables.aDiveStartPG1 = "H"
            ' "G" covers 53 to 59 minutes.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 52 Then DiveLogVariables.aDiveStartPG1 = "G"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 59 Then DiveLogVariables.aDiveStartPG1 = "F"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 67 Then DiveLogVariables.aDiveStartPG1 = "E"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 75 Then DiveLogVariables.aDiveStartPG1 = "D"
            ' "D" covers 76 to 84 minutes.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 84 Then DiveLogVariables.aDiveStartPG1 = "C"
            ' 106 = 84 + 22.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 106 Then DiveLogVariables.aDiveStartPG1 = "B"
            ' 154 = 106 + 48.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 154 Then DiveLogVariables.aDiveStartPG1 = "A"
            ' 335 = 154 + 181.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 335 Then DiveLogVariables.aDiveStartPG1 = "-"
        ElseIf DiveLogVariables.aLastDivePG = "S" Then
            ' Example: after group S, 60 minutes passes 56 but not 63, so the start group is "G".
            If DiveLogVariables.SerfaceTimeTotalMinutes >= 0 Then DiveLogVariables.aDiveStartPG1 = "S"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 3 Then DiveLogVariables.aDiveStartPG1 = "R"
            ' Rows S, T and U all take their second step after 6 minutes. Example: 7 minutes
            ' passes 3 and 6, so the start group here is "Q".
            If DiveLogVariables.SerfaceTimeTotalMinutes > 6 Then DiveLogVariables.aDiveStartPG1 = "Q"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 10 Then DiveLogVariables.aDiveStartPG1 = "P"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 14 Then DiveLogVariables.aDiveStartPG1 = "O"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 18 Then DiveLogVariables.aDiveStartPG1 = "N"
            ' Example: 25 minutes passes 23 but not 27, so the start group is "M".
            If DiveLogVariables.SerfaceTimeTotalMinutes > 23 Then DiveLogVariables.aDiveStartPG1 = "M"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 27 Then DiveLogVariables.aDiveStartPG1 = "L"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 32 Then DiveLogVariables.aDiveStartPG1 = "K"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 38 Then DiveLogVariables.aDiveStartPG1 = "J"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 43 Then DiveLogVariables.aDiveStartPG1 = "I"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 49 Then DiveLogVariables.aDiveStartPG1 = "H"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 56 Then DiveLogVariables.aDiveStartPG1 = "G"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 63 Then DiveLogVariables.aDiveStartPG1 = "F"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 70 Then DiveLogVariables.aDiveStartPG1 = "E"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 78 Then DiveLogVariables.aDiveStartPG1 = "D"
            ' "D" covers 79 to 87 minutes.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 87 Then DiveLogVariables.aDiveStartPG1 = "C"
            ' 109 = 87 + 22.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 109 Then DiveLogVariables.aDiveStartPG1 = "B"
            ' 158 = 109 + 49.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 158 Then DiveLogVariables.aDiveStartPG1 = "A"
            ' 339 = 158 + 181.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 339 Then DiveLogVariables.aDiveStartPG1 = "-"
        ElseIf DiveLogVariables.aLastDivePG = "T" Then
            ' Example: after group T, 2 minutes keeps "T", and 3 minutes gives "S".
            If DiveLogVariables.SerfaceTimeTotalMinutes >= 0 Then DiveLogVariables.aDiveStartPG1 = "T"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 2 Then DiveLogVariables.aDiveStartPG1 = "S"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 6 Then DiveLogVariables.aDiveStartPG1 = "R"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 10 Then DiveLogVariables.aDiveStartPG1 = "Q"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 13 Then DiveLogVariables.aDiveStartPG1 = "P"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 17 Then DiveLogVariables.aDiveStartPG1 = "O"
            ' Example: 20 minutes passes 17 but not 22, so the start group is "O".
            If DiveLogVariables.SerfaceTimeTotalMinutes > 22 Then DiveLogVariables.aDiveStartPG1 = "N"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 26 Then DiveLogVariables.aDiveStartPG1 = "M"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 31 Then DiveLogVariables.aDiveStartPG1 = "L"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 36 Then DiveLogVariables.aDiveStartPG1 = "K"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 41 Then DiveLogVariables.aDiveStartPG1 = "J"
            ' "I" covers 48 to 53 minutes.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 47 Then DiveLogVariables.aDiveStartPG1 = "I"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 53 Then DiveLogVariables.aDiveStartPG1 = "H"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 59 Then DiveLogVariables.aDiveStartPG1 = "G"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 66 Then DiveLogVariables.aDiveStartPG1 = "F"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 73 Then DiveLogVariables.aDiveStartPG1 = "E"
            ' Example: 85 minutes passes 82 but not 91, so the start group is "D".
            If DiveLogVariables.SerfaceTimeTotalMinutes > 82 Then DiveLogVariables.aDiveStartPG1 = "D"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 91 Then DiveLogVariables.aDiveStartPG1 = "C"
            ' 113 = 91 + 22.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 113 Then DiveLogVariables.aDiveStartPG1 = "B"
            ' 161 = 113 + 48.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 161 Then DiveLogVariables.aDiveStartPG1 = "A"
            ' 342 = 161 + 181.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 342 Then DiveLogVariables.aDiveStartPG1 = "-"
        ElseIf DiveLogVariables.aLastDivePG = "U" Then
            ' Example: after group U, 90 minutes passes 85 but not 94, so the start group is "D".
            If DiveLogVariables.SerfaceTimeTotalMinutes >= 0 Then DiveLogVariables.aDiveStartPG1 = "U"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 2 Then DiveLogVariables.aDiveStartPG1 = "T"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 6 Then DiveLogVariables.aDiveStartPG1 = "S"
            ' Example: 8 minutes passes 2 and 6 but not 9, so the start group is "S".
            If DiveLogVariables.SerfaceTimeTotalMinutes > 9 Then DiveLogVariables.aDiveStartPG1 = "R"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 13 Then DiveLogVariables.aDiveStartPG1 = "Q"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 17 Then DiveLogVariables.aDiveStartPG1 = "P"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 21 Then DiveLogVariables.aDiveStartPG1 = "O"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 25 Then DiveLogVariables.aDiveStartPG1 = "N"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 29 Then DiveLogVariables.aDiveStartPG1 = "M"
            ' "L" covers 35 to 39 minutes.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 34 Then DiveLogVariables.aDiveStartPG1 = "L"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 39 Then DiveLogVariables.aDiveStartPG1 = "K"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 44 Then DiveLogVariables.aDiveStartPG1 = "J"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 50 Then DiveLogVariables.aDiveStartPG1 = "I"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 56 Then DiveLogVariables.aDiveStartPG1 = "H"
            ' Example: 60 minutes passes 56 but not 62, so the start group is "H".
            If DiveLogVariables.SerfaceTimeTotalMinutes > 62 Then DiveLogVariables.aDiveStartPG1 = "G"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 69 Then DiveLogVariables.aDiveStartPG1 = "F"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 77 Then DiveLogVariables.aDiveStartPG1 = "E"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 85 Then DiveLogVariables.aDiveStartPG1 = "D"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 94 Then DiveLogVariables.aDiveStartPG1 = "C"
            ' 116 = 94 + 22.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 116 Then DiveLogVariables.aDiveStartPG1 = "B"
            ' 164 = 116 + 48.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 164 Then DiveLogVariables.aDiveStartPG1 = "A"
            ' 345 = 164 + 181.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 345 Then DiveLogVariables.aDiveStartPG1 = "-"
        ElseIf DiveLogVariables.aLastDivePG = "V" Then
            ' Example: after group V, 40 minutes passes 37 but not 42, so the start group is "L".
            If DiveLogVariables.SerfaceTimeTotalMinutes >= 0 Then DiveLogVariables.aDiveStartPG1 = "V"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 2 Then DiveLogVariables.aDiveStartPG1 = "U"
            ' Row V is the first whose second step comes after 5 minutes, and rows W through Z
            ' share it. Here 6 minutes already gives "T".
            If DiveLogVariables.SerfaceTimeTotalMinutes > 5 Then DiveLogVariables.aDiveStartPG1 = "T"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 9 Then DiveLogVariables.aDiveStartPG1 = "S"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 12 Then DiveLogVariables.aDiveStartPG1 = "R"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 16 Then DiveLogVariables.aDiveStartPG1 = "Q"
            ' Example: 22 minutes passes 20 but not 24, so the start group is "P".
            If DiveLogVariables.SerfaceTimeTotalMinutes > 20 Then DiveLogVariables.aDiveStartPG1 = "P"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 24 Then DiveLogVariables.aDiveStartPG1 = "O"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 28 Then DiveLogVariables.aDiveStartPG1 = "N"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 33 Then DiveLogVariables.aDiveStartPG1 = "M"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 37 Then DiveLogVariables.aDiveStartPG1 = "L"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 42 Then DiveLogVariables.aDiveStartPG1 = "K"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 47 Then DiveLogVariables.aDiveStartPG1 = "J"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 53 Then DiveLogVariables.aDiveStartPG1 = "I"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 59 Then DiveLogVariables.aDiveStartPG1 = "H"
            ' "G" covers 66 to 72 minutes.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 65 Then DiveLogVariables.aDiveStartPG1 = "G"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 72 Then DiveLogVariables.aDiveStartPG1 = "F"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 80 Then DiveLogVariables.aDiveStartPG1 = "E"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 88 Then DiveLogVariables.aDiveStartPG1 = "D"
            ' "D" covers 89 to 97 minutes.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 97 Then DiveLogVariables.aDiveStartPG1 = "C"
            ' 119 = 97 + 22.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 119 Then DiveLogVariables.aDiveStartPG1 = "B"
            ' 167 = 119 + 48.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 167 Then DiveLogVariables.aDiveStartPG1 = "A"
            ' 348 = 167 + 181.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 348 Then DiveLogVariables.aDiveStartPG1 = "-"
        ElseIf DiveLogVariables.aLastDivePG = "W" Then
            ' Example: after group W, 200 minutes passes 170 but not 351, so the start group is
            ' "A".
            If DiveLogVariables.SerfaceTimeTotalMinutes >= 0 Then DiveLogVariables.aDiveStartPG1 = "W"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 2 Then DiveLogVariables.aDiveStartPG1 = "V"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 5 Then DiveLogVariables.aDiveStartPG1 = "U"
            ' Example: 7 minutes passes 2 and 5 but not 8, so the start group is "U".
            If DiveLogVariables.SerfaceTimeTotalMinutes > 8 Then DiveLogVariables.aDiveStartPG1 = "T"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 12 Then DiveLogVariables.aDiveStartPG1 = "S"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 15 Then DiveLogVariables.aDiveStartPG1 = "R"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 19 Then DiveLogVariables.aDiveStartPG1 = "Q"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 23 Then DiveLogVariables.aDiveStartPG1 = "P"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 27 Then DiveLogVariables.aDiveStartPG1 = "O"
            ' Example: 33 minutes passes 31 but not 36, so the start group is "N".
            If DiveLogVariables.SerfaceTimeTotalMinutes > 31 Then DiveLogVariables.aDiveStartPG1 = "N"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 36 Then DiveLogVariables.aDiveStartPG1 = "M"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 40 Then DiveLogVariables.aDiveStartPG1 = "L"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 45 Then DiveLogVariables.aDiveStartPG1 = "K"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 50 Then DiveLogVariables.aDiveStartPG1 = "J"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 56 Then DiveLogVariables.aDiveStartPG1 = "I"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 62 Then DiveLogVariables.aDiveStartPG1 = "H"
            ' "G" covers 69 to 75 minutes.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 68 Then DiveLogVariables.aDiveStartPG1 = "G"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 75 Then DiveLogVariables.aDiveStartPG1 = "F"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 83 Then DiveLogVariables.aDiveStartPG1 = "E"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 91 Then DiveLogVariables.aDiveStartPG1 = "D"
            ' Example: 110 minutes passes 100 but not 122, so the start group is "C".
            If DiveLogVariables.SerfaceTimeTotalMinutes > 100 Then DiveLogVariables.aDiveStartPG1 = "C"
            ' 122 = 100 + 22.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 122 Then DiveLogVariables.aDiveStartPG1 = "B"
            ' 170 = 122 + 48.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 170 Then DiveLogVariables.aDiveStartPG1 = "A"
            ' 351 = 170 + 181.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 351 Then DiveLogVariables.aDiveStartPG1 = "-"
        ElseIf DiveLogVariables.aLastDivePG = "X" Then
            ' Example: after group X, 16 minutes passes 15 but not 18, so the start group is "S".
            If DiveLogVariables.SerfaceTimeTotalMinutes >= 0 Then DiveLogVariables.aDiveStartPG1 = "X"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 2 Then DiveLogVariables.aDiveStartPG1 = "W"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 5 Then DiveLogVariables.aDiveStartPG1 = "V"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 8 Then DiveLogVariables.aDiveStartPG1 = "U"
            ' Example: 12 minutes passes 11 but not 15, so the start group is "T".
            If DiveLogVariables.SerfaceTimeTotalMinutes > 11 Then DiveLogVariables.aDiveStartPG1 = "T"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 15 Then DiveLogVariables.aDiveStartPG1 = "S"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 18 Then DiveLogVariables.aDiveStartPG1 = "R"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 22 Then DiveLogVariables.aDiveStartPG1 = "Q"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 26 Then DiveLogVariables.aDiveStartPG1 = "P"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 30 Then DiveLogVariables.aDiveStartPG1 = "O"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 34 Then DiveLogVariables.aDiveStartPG1 = "N"
            ' "M" covers 40 to 43 minutes.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 39 Then DiveLogVariables.aDiveStartPG1 = "M"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 43 Then DiveLogVariables.aDiveStartPG1 = "L"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 48 Then DiveLogVariables.aDiveStartPG1 = "K"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 53 Then DiveLogVariables.aDiveStartPG1 = "J"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 59 Then DiveLogVariables.aDiveStartPG1 = "I"
            ' Example: 70 minutes passes 65 but not 71, so the start group is "H".
            If DiveLogVariables.SerfaceTimeTotalMinutes > 65 Then DiveLogVariables.aDiveStartPG1 = "H"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 71 Then DiveLogVariables.aDiveStartPG1 = "G"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 78 Then DiveLogVariables.aDiveStartPG1 = "F"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 86 Then DiveLogVariables.aDiveStartPG1 = "E"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 94 Then DiveLogVariables.aDiveStartPG1 = "D"
            ' Example: 104 minutes passes 103 and gives "C".
            If DiveLogVariables.SerfaceTimeTotalMinutes > 103 Then DiveLogVariables.aDiveStartPG1 = "C"
            ' 125 = 103 + 22.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 125 Then DiveLogVariables.aDiveStartPG1 = "B"
            ' 173 = 125 + 48.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 173 Then DiveLogVariables.aDiveStartPG1 = "A"
            ' 354 = 173 + 181.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 354 Then DiveLogVariables.aDiveStartPG1 = "-"
        ElseIf DiveLogVariables.aLastDivePG = "Y" Then
            ' Example: after group Y, 70 minutes passes 68 but not 74, so the start group is "H".
            If DiveLogVariables.SerfaceTimeTotalMinutes >= 0 Then DiveLogVariables.aDiveStartPG1 = "Y"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 2 Then DiveLogVariables.aDiveStartPG1 = "X"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 5 Then DiveLogVariables.aDiveStartPG1 = "W"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 8 Then DiveLogVariables.aDiveStartPG1 = "V"
            ' Example: 10 minutes passes 8 but not 11, so the start group is "V".
            If DiveLogVariables.SerfaceTimeTotalMinutes > 11 Then DiveLogVariables.aDiveStartPG1 = "U"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 14 Then DiveLogVariables.aDiveStartPG1 = "T"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 18 Then DiveLogVariables.aDiveStartPG1 = "S"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 21 Then DiveLogVariables.aDiveStartPG1 = "R"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 25 Then DiveLogVariables.aDiveStartPG1 = "Q"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 29 Then DiveLogVariables.aDiveStartPG1 = "P"
            ' Example: 35 minutes passes 33 but not 37, so the start group is "O".
            If DiveLogVariables.SerfaceTimeTotalMinutes > 33 Then DiveLogVariables.aDiveStartPG1 = "O"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 37 Then DiveLogVariables.aDiveStartPG1 = "N"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 41 Then DiveLogVariables.aDiveStartPG1 = "M"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 46 Then DiveLogVariables.aDiveStartPG1 = "L"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 51 Then DiveLogVariables.aDiveStartPG1 = "K"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 56 Then DiveLogVariables.aDiveStartPG1 = "J"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 62 Then DiveLogVariables.aDiveStartPG1 = "I"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 68 Then DiveLogVariables.aDiveStartPG1 = "H"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 74 Then DiveLogVariables.aDiveStartPG1 = "G"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 81 Then DiveLogVariables.aDiveStartPG1 = "F"
            ' "E" covers 90 to 97 minutes.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 89 Then DiveLogVariables.aDiveStartPG1 = "E"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 97 Then DiveLogVariables.aDiveStartPG1 = "D"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 106 Then DiveLogVariables.aDiveStartPG1 = "C"
            ' 128 = 106 + 22.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 128 Then DiveLogVariables.aDiveStartPG1 = "B"
            ' 176 = 128 + 48.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 176 Then DiveLogVariables.aDiveStartPG1 = "A"
            ' 357 = 176 + 181.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 357 Then DiveLogVariables.aDiveStartPG1 = "-"
        ElseIf DiveLogVariables.aLastDivePG = "Z" Then
            ' Z is the longest row, with 25 letter steps plus "-". Example: 45 minutes passes 44
            ' but not 49, so the start group is "M".
            If DiveLogVariables.SerfaceTimeTotalMinutes >= 0 Then DiveLogVariables.aDiveStartPG1 = "Z"
            ' Example: 3 minutes passes 2 and gives "Y".
            If DiveLogVariables.SerfaceTimeTotalMinutes > 2 Then DiveLogVariables.aDiveStartPG1 = "Y"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 5 Then DiveLogVariables.aDiveStartPG1 = "X"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 8 Then DiveLogVariables.aDiveStartPG1 = "W"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 11 Then DiveLogVariables.aDiveStartPG1 = "V"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 14 Then DiveLogVariables.aDiveStartPG1 = "U"
            ' In row Z the first seven thresholds are each 3 apart: 2, 5, 8, 11, 14, 17 and 20.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 17 Then DiveLogVariables.aDiveStartPG1 = "T"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 20 Then DiveLogVariables.aDiveStartPG1 = "S"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 24 Then DiveLogVariables.aDiveStartPG1 = "R"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 28 Then DiveLogVariables.aDiveStartPG1 = "Q"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 31 Then DiveLogVariables.aDiveStartPG1 = "P"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 35 Then DiveLogVariables.aDiveStartPG1 = "O"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 40 Then DiveLogVariables.aDiveStartPG1 = "N"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 44 Then DiveLogVariables.aDiveStartPG1 = "M"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 49 Then DiveLogVariables.aDiveStartPG1 = "L"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 54 Then DiveLogVariables.aDiveStartPG1 = "K"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 59 Then DiveLogVariables.aDiveStartPG1 = "J"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 65 Then DiveLogVariables.aDiveStartPG1 = "I"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 71 Then DiveLogVariables.aDiveStartPG1 = "H"
            ' Example: 80 minutes passes 77 but not 84, so the start group is "G".
            If DiveLogVariables.SerfaceTimeTotalMinutes > 77 Then DiveLogVariables.aDiveStartPG1 = "G"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 84 Then DiveLogVariables.aDiveStartPG1 = "F"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 91 Then DiveLogVariables.aDiveStartPG1 = "E"
            If DiveLogVariables.SerfaceTimeTotalMinutes > 100 Then DiveLogVariables.aDiveStartPG1 = "D"
            ' "D" covers 101 to 109 minutes.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 109 Then DiveLogVariables.aDiveStartPG1 = "C"
            ' 131 = 109 + 22.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 131 Then DiveLogVariables.aDiveStartPG1 = "B"
            ' 179 = 131 + 48, so "B" covers 132 to 179 minutes and "A" covers 180 to 360 minutes.
            If DiveLogVariables.SerfaceTimeTotalMinutes > 179 Then DiveLogVariables.aDiveStartPG1 = "A"
            ' 360 is the largest letter threshold, so after more than 360 minutes every letter
            ' branch yields "-".
            If DiveLogVariables.SerfaceTimeTotalMinutes > 360 Then DiveLogVariables.aDiveStartPG1 = "-"
        ElseIf DiveLogVariables.aLastDivePG = "+" Then
            ' Unlike the letter branches, this branch has no ">= 0" guard. "+" is set even for a
            ' negative interval, so the result here never keeps a value from before the call.
            DiveLogVariables.aDiveStartPG1 = "+"
            ' 1440 minutes is 24 hours. An interval of exactly 1440 keeps "+", and 1441 or more
            ' clears it to "-".
            If DiveLogVariables.SerfaceTimeTotalMinutes > 1440 Then DiveLogVariables.aDiveStartPG1 = "-"
        Else
            ' Any previous group not listed above gives "+" whatever the interval. No case of this
            ' branch ever yields "-".
            DiveLogVariables.aDiveStartPG1 = "+"
        End If
    End Sub

End Module
