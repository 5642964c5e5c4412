' Works out the RNT and two BTL values (WStop and NStop) for up to three planned dives, and chains
' the dives so that each dive's end PG becomes the next dive's start PG. CalculateRNTandBTL loops
' over dives 1 to 3. On each pass it copies that dive's depth, start PG and bottom time into
' shared working fields. It then picks values from hard-coded depth bands keyed by start PG letter
' and measurement setting, and stores them in that dive's fields. Finally it calls CalcDivePG and
' writes the resulting end PG back into Form1. A zero depth skips the lookup and copies the start
' PG as the end PG. The passes must run in order, because each one re-reads the combo box the
' previous pass just wrote.
Imports System.Windows
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe
Imports System.Convert
Imports System.Math

Partial Module TablesPADI

    ''' <summary>
    ''' Takes no arguments and returns nothing; every input and output is a module-level field or a
    ''' Form1 control. Before it is called, aDiveDepth1 to aDiveDepth3, aDiveBottomTime1 to
    ''' aDiveBottomTime3 and aChosenMesurement must already hold the plan, and Form1's start PG
    ''' combo box must hold dive 1's start PG. On return, the per-dive RNT, NStop BTL, WStop BTL and
    ''' end PG fields hold this run's results, the end PG combo boxes show them, and aDiveCount is
    ''' left at 4.
    ''' </summary>
    Sub CalculateRNTandBTL()
        'This routine will calculate the PADI RNT and BTL based upon the start PG for the planned dives
        'the end given PG is stored for each dive.  The information is passed back to the the main program for 
        'printout on the information sheet.
        '10.4.2011

        'set the array table for the RNT and BTL minutes for the dive
        aDiveRNT1 = 0
        aDiveRNT2 = 0
        aDiveRNT3 = 0
        aDiveNStopBTL1 = 0
        aDiveNStopBTL2 = 0
        aDiveNStopBTL3 = 0
        aDiveWStopBTL1 = 0
        aDiveWStopBTL2 = 0
        aDiveWStopBTL3 = 0
        ' aDiveCount selects dive 1, 2 or 3 in each Select Case of the loop body. The loop tests
        ' its condition at the bottom, so the body runs exactly three times, for counts 1, 2 and
        ' 3, even when an earlier dive has zero depth.
        aDiveCount = 1
        Do
            'determine the start PG for each of the dives
            aDiveStartPG1 = Form1.StartPGComboBox.Text
            aDiveStartPG2 = Form1.EndPGComboBox1.Text
            aDiveStartPG3 = Form1.EndPGComboBox2.Text

            ' DivePG is reset to "-" at the start of each pass, so the value stored later as this
            ' dive's end PG is not the one left over from the previous dive.
            DivePG = "-"

            ' Copies the current dive's depth, start PG and bottom time into the shared working
            ' fields DiveDepth, DiveStartPG and DiveBTMinutes. The long lookup below is then
            ' written once and serves all three dives.
            Select Case aDiveCount
                Case 1
                    ' A depth of 0 marks an empty dive slot. DiveDepth is set to 0 so the check
                    ' after the label recognises the case, and GoTo then jumps to that label
                    ' inside the loop. The lookup, the storage and the CalcDivePG call are
                    ' skipped, but aDiveCount still advances and the later dives are still
                    ' processed.
                    If aDiveDepth1 = 0 Then
                        DiveDepth = 0
                        GoTo CalculateRNTandBTL_Exit
                    End If
                    ' The depth is used as it stands; aChosenMesurement, not this step, decides
                    ' which set of depth bands it is compared against.
                    DiveDepth = aDiveDepth1
                    DiveStartPG = aDiveStartPG1
                    'get the minutes of bottom time
                    DiveBTMinutes = aDiveBottomTime1.TotalMinutes.ToString
                Case 2
                    If aDiveDepth2 = 0 Then
                        DiveDepth = 0
                        GoTo CalculateRNTandBTL_Exit
                    End If
                    DiveDepth = aDiveDepth2
                    DiveStartPG = aDiveStartPG2
                    'get the minutes of bottom time
                    DiveBTMinutes = aDiveBottomTime2.TotalMinutes.ToString
                Case 3
                    If aDiveDepth3 = 0 Then
                        DiveDepth = 0
                        GoTo CalculateRNTandBTL_Exit
                    End If
                    DiveDepth = aDiveDepth3
                    DiveStartPG = aDiveStartPG3
                    ' Dive 3 follows the same steps as dives 1 and 2: a zero depth exits early,
                    ' otherwise its depth, start PG and bottom-time minutes go into the shared
                    ' working fields.
                    DiveBTMinutes = aDiveBottomTime3.TotalMinutes.ToString
            End Select

            ' Only text equal to "Metric" selects this branch; any other value of
            ' aChosenMesurement, including an empty one, falls to the Else branch, which has its
            ' own bands and values. Inside, each start PG letter ("-", "A" to "Z", "+") has a
            ' chain of separate If tests with rising thresholds. Every true test overwrites the
            ' one before it, so the last threshold the depth exceeds decides the three values. If
            ' DiveStartPG matches no letter, nothing is assigned, and DiveRNT and both BTL fields
            ' keep whatever they already held.
            If aChosenMesurement = "Metric" Then
                If DiveStartPG = "-" Then
                    ' Start PG "-" gives an RNT of 0 in every band. The bands run from 0 to 10,
                    ' then above 10, 12, 14, 16, 18, 20, 22, 25, 30, 35 and 40, and a depth
                    ' exactly on a threshold stays in the lower band. For example, depth 18 passes
                    ' the tests for 0, 10, 12, 14 and 16 but not 18, so it ends at WStop 56 and
                    ' NStop 41. Above 25, NStop is 0 while WStop stays positive.
                    If DiveDepth > 0 Then
                        DiveRNT = 0
                        DiveWStopBTL = 219
                        DiveNStopBTL = 145
                    End If
                    If DiveDepth > 10 Then
                        DiveRNT = 0
                        DiveWStopBTL = 147
                        DiveNStopBTL = 108
                    End If
                    If DiveDepth > 12 Then
                        DiveRNT = 0
                        DiveWStopBTL = 98
                        DiveNStopBTL = 73 '7.8.2014
                    End If
                    If DiveDepth > 14 Then
                        DiveRNT = 0
                        DiveWStopBTL = 72
                        DiveNStopBTL = 53 '7.8.2014
                    End If
                    If DiveDepth > 16 Then
                        DiveRNT = 0
                        DiveWStopBTL = 56
                        DiveNStopBTL = 41 '7.8.2014
                    End If
                    If DiveDepth > 18 Then
                        DiveRNT = 0
                        DiveWStopBTL = 45
                        DiveNStopBTL = 32 '7.8.2014
                    End If
                    If DiveDepth > 20 Then
                        DiveRNT = 0
                        DiveWStopBTL = 37
                        DiveNStopBTL = 25
                    End If
                    If DiveDepth > 22 Then
                        DiveRNT = 0
                        DiveWStopBTL = 29
                        DiveNStopBTL = 19 '7.8.2014
                    End If
                    If DiveDepth > 25 Then
                        DiveRNT = 0
                        DiveWStopBTL = 20
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 30 Then
                        DiveRNT = 0
                        DiveWStopBTL = 14
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 35 Then
                        DiveRNT = 0
                        DiveWStopBTL = 9
                        DiveNStopBTL = 0
                    End If
                    ' This last test sets all three values to 0, so any metric depth above 40 with
                    ' start PG "-" reports no BTL at all. Later letters reach the same all-zero
                    ' result at lower final thresholds.
                    If DiveDepth > 40 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                ElseIf DiveStartPG = "A" Then
                    ' Uses the same band layout as "-" but with a non-zero RNT. Depth exactly 10
                    ' passes only the first test and gives RNT 10, WStop 209, NStop 145. Depth 11
                    ' also passes the 10 test and ends at RNT 9, WStop 138, NStop 108. Above 40,
                    ' every value is 0.
                    If DiveDepth > 0 Then
                        DiveRNT = 10
                        DiveWStopBTL = 209
                        DiveNStopBTL = 145
                    End If
                    If DiveDepth > 10 Then
                        DiveRNT = 9
                        DiveWStopBTL = 138
                        DiveNStopBTL = 108
                    End If
                    If DiveDepth > 12 Then
                        DiveRNT = 8
                        DiveWStopBTL = 90
                        DiveNStopBTL = 73
                    End If
                    If DiveDepth > 14 Then
                        DiveRNT = 7
                        DiveWStopBTL = 65
                        DiveNStopBTL = 53
                    End If
                    If DiveDepth > 16 Then
                        DiveRNT = 6
                        DiveWStopBTL = 50
                        DiveNStopBTL = 41
                    End If
                    If DiveDepth > 18 Then
                        DiveRNT = 6
                        DiveWStopBTL = 39
                        DiveNStopBTL = 32   '7.8.2014
                    End If
                    If DiveDepth > 20 Then
                        DiveRNT = 5
                        DiveWStopBTL = 32
                        DiveNStopBTL = 25
                    End If
                    If DiveDepth > 22 Then
                        DiveRNT = 4
                        DiveWStopBTL = 25
                        DiveNStopBTL = 19
                    End If
                    If DiveDepth > 25 Then
                        DiveRNT = 3
                        DiveWStopBTL = 17
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 30 Then
                        DiveRNT = 3
                        DiveWStopBTL = 11
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 35 Then
                        DiveRNT = 2
                        DiveWStopBTL = 7
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 40 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                ElseIf DiveStartPG = "B" Then
                    ' Example: depth 20 passes the tests up to 18 and stops there, giving RNT 10,
                    ' WStop 35, NStop 28. Depth 36 reaches the band above 35, with RNT 5, WStop 4
                    ' and NStop 0, and anything above 40 clears all three.
                    If DiveDepth > 0 Then
                        DiveRNT = 20
                        DiveWStopBTL = 199
                        DiveNStopBTL = 133
                    End If
                    If DiveDepth > 10 Then
                        DiveRNT = 17
                        DiveWStopBTL = 130
                        DiveNStopBTL = 101
                    End If
                    If DiveDepth > 12 Then
                        DiveRNT = 15
                        DiveWStopBTL = 83
                        DiveNStopBTL = 68
                    End If
                    If DiveDepth > 14 Then
                        DiveRNT = 13
                        DiveWStopBTL = 59
                        DiveNStopBTL = 48
                    End If
                    If DiveDepth > 16 Then
                        DiveRNT = 11
                        DiveWStopBTL = 45
                        DiveNStopBTL = 36   '7.8.2014
                    End If
                    If DiveDepth > 18 Then
                        DiveRNT = 10
                        DiveWStopBTL = 35
                        DiveNStopBTL = 28   '7.8.2014
                    End If
                    If DiveDepth > 20 Then
                        DiveRNT = 9
                        DiveWStopBTL = 28
                        DiveNStopBTL = 22   '7.8.2014
                    End If
                    If DiveDepth > 22 Then
                        DiveRNT = 8
                        DiveWStopBTL = 21
                        DiveNStopBTL = 15   '7.8.2014
                    End If
                    If DiveDepth > 25 Then
                        DiveRNT = 6
                        DiveWStopBTL = 14
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 30 Then
                        DiveRNT = 5
                        DiveWStopBTL = 9
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 35 Then
                        DiveRNT = 5
                        DiveWStopBTL = 4
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 40 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                ElseIf DiveStartPG = "C" Then
                    ' Example: depth 24 ends in the band above 22, with RNT 10, WStop 19, NStop
                    ' 14. In the band above 35 (depths 36 to 40), both BTL values are already 0
                    ' while RNT is still 6. Only above 40 does RNT drop to 0 as well.
                    If DiveDepth > 0 Then
                        DiveRNT = 26
                        DiveWStopBTL = 193
                        DiveNStopBTL = 133
                    End If
                    If DiveDepth > 10 Then
                        DiveRNT = 23
                        DiveWStopBTL = 124
                        DiveNStopBTL = 94
                    End If
                    If DiveDepth > 12 Then
                        DiveRNT = 19
                        DiveWStopBTL = 79
                        DiveNStopBTL = 64
                    End If
                    If DiveDepth > 14 Then
                        DiveRNT = 17
                        DiveWStopBTL = 55
                        DiveNStopBTL = 45
                    End If
                    If DiveDepth > 16 Then
                        DiveRNT = 15
                        DiveWStopBTL = 41
                        DiveNStopBTL = 32
                    End If
                    If DiveDepth > 18 Then
                        DiveRNT = 13
                        DiveWStopBTL = 32
                        DiveNStopBTL = 25
                    End If
                    If DiveDepth > 20 Then
                        DiveRNT = 12
                        DiveWStopBTL = 25
                        DiveNStopBTL = 19
                    End If
                    If DiveDepth > 22 Then
                        DiveRNT = 10
                        DiveWStopBTL = 19
                        DiveNStopBTL = 14
                    End If
                    If DiveDepth > 25 Then
                        DiveRNT = 8
                        DiveWStopBTL = 12
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 30 Then
                        DiveRNT = 7
                        DiveWStopBTL = 7
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 35 Then
                        DiveRNT = 6
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 40 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                ElseIf DiveStartPG = "D" Then
                    ' Example: depth 15 ends in the band above 14, giving RNT 19, WStop 53, NStop
                    ' 42. Depth 31 ends above 30 with RNT 8, WStop 6 and NStop 0; NStop has been 0
                    ' since the band above 25.
                    If DiveDepth > 0 Then
                        DiveRNT = 30
                        DiveWStopBTL = 189
                        DiveNStopBTL = 133
                    End If
                    If DiveDepth > 10 Then
                        DiveRNT = 26
                        DiveWStopBTL = 121
                        DiveNStopBTL = 94
                    End If
                    If DiveDepth > 12 Then
                        DiveRNT = 22
                        DiveWStopBTL = 76
                        DiveNStopBTL = 61
                    End If
                    If DiveDepth > 14 Then
                        DiveRNT = 19
                        DiveWStopBTL = 53
                        DiveNStopBTL = 42
                    End If
                    If DiveDepth > 16 Then
                        DiveRNT = 16
                        DiveWStopBTL = 40
                        DiveNStopBTL = 32
                    End If
                    If DiveDepth > 18 Then
                        DiveRNT = 15
                        DiveWStopBTL = 30
                        DiveNStopBTL = 23
                    End If
                    If DiveDepth > 20 Then
                        DiveRNT = 13
                        DiveWStopBTL = 24
                        DiveNStopBTL = 18
                    End If
                    If DiveDepth > 22 Then
                        DiveRNT = 11
                        DiveWStopBTL = 18
                        DiveNStopBTL = 13
                    End If
                    If DiveDepth > 25 Then
                        DiveRNT = 9
                        DiveWStopBTL = 11
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 30 Then
                        DiveRNT = 8
                        DiveWStopBTL = 6
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 35 Then
                        DiveRNT = 7
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 40 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                ElseIf DiveStartPG = "E" Then
                    ' Example: depth 13 passes the 12 test but not the 14 test, leaving RNT 24,
                    ' WStop 74, NStop 61. Depth 41 passes every test including 40, so the final
                    ' assignment sets all three to 0.
                    If DiveDepth > 0 Then
                        DiveRNT = 34
                        DiveWStopBTL = 185
                        DiveNStopBTL = 133
                    End If
                    If DiveDepth > 10 Then
                        DiveRNT = 29
                        DiveWStopBTL = 118
                        DiveNStopBTL = 94
                    End If
                    If DiveDepth > 12 Then
                        DiveRNT = 24
                        DiveWStopBTL = 74
                        DiveNStopBTL = 61
                    End If
                    If DiveDepth > 14 Then
                        DiveRNT = 21
                        DiveWStopBTL = 51
                        DiveNStopBTL = 42
                    End If
                    If DiveDepth > 16 Then
                        DiveRNT = 18
                        DiveWStopBTL = 38
                        DiveNStopBTL = 30
                    End If
                    If DiveDepth > 18 Then
                        DiveRNT = 16
                        DiveWStopBTL = 29
                        DiveNStopBTL = 23
                    End If
                    If DiveDepth > 20 Then
                        DiveRNT = 15
                        DiveWStopBTL = 22
                        DiveNStopBTL = 16
                    End If
                    If DiveDepth > 22 Then
                        DiveRNT = 13
                        DiveWStopBTL = 16
                        DiveNStopBTL = 11
                    End If
                    If DiveDepth > 25 Then
                        DiveRNT = 10
                        DiveWStopBTL = 10
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 30 Then
                        DiveRNT = 9
                        DiveWStopBTL = 5
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 35 Then
                        DiveRNT = 7
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 40 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                ElseIf DiveStartPG = "F" Then
                    ' Example: depth 19 ends above 18 with RNT 18, WStop 27, NStop 21, and depth
                    ' 23 ends above 22 with RNT 14, WStop 15, NStop 10. Past 25, only RNT and
                    ' WStop stay non-zero until the band above 40 clears everything.
                    If DiveDepth > 0 Then
                        DiveRNT = 37
                        DiveWStopBTL = 182
                        DiveNStopBTL = 133
                    End If
                    If DiveDepth > 10 Then
                        DiveRNT = 32
                        DiveWStopBTL = 115
                        DiveNStopBTL = 88
                    End If
                    If DiveDepth > 12 Then
                        DiveRNT = 27
                        DiveWStopBTL = 71
                        DiveNStopBTL = 57
                    End If
                    If DiveDepth > 14 Then
                        DiveRNT = 23
                        DiveWStopBTL = 49
                        DiveNStopBTL = 39
                    End If
                    If DiveDepth > 16 Then
                        DiveRNT = 20
                        DiveWStopBTL = 36
                        DiveNStopBTL = 28 '7.8.2014
                    End If
                    If DiveDepth > 18 Then
                        DiveRNT = 18
                        DiveWStopBTL = 27
                        DiveNStopBTL = 21 '7.8.2014
                    End If
                    If DiveDepth > 20 Then
                        DiveRNT = 16
                        DiveWStopBTL = 21
                        DiveNStopBTL = 15
                    End If
                    If DiveDepth > 22 Then
                        DiveRNT = 14
                        DiveWStopBTL = 15
                        DiveNStopBTL = 10   '7.8.2014
                    End If
                    If DiveDepth > 25 Then
                        DiveRNT = 11
                        DiveWStopBTL = 9
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 30 Then
                        DiveRNT = 9
                        DiveWStopBTL = 5
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 35 Then
                        DiveRNT = 8
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 40 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                ElseIf DiveStartPG = "G" Then
                    ' Example: depth 21 ends above 20 with RNT 18, WStop 19, NStop 13. Depth 33
                    ' ends above 30 with RNT 10, WStop 4, NStop 0. From above 35 up to 40, RNT is
                    ' 9 and both BTL values are 0.
                    If DiveDepth > 0 Then
                        DiveRNT = 41
                        DiveWStopBTL = 178
                        DiveNStopBTL = 122
                    End If
                    If DiveDepth > 10 Then
                        DiveRNT = 35
                        DiveWStopBTL = 112
                        DiveNStopBTL = 88
                    End If
                    If DiveDepth > 12 Then
                        DiveRNT = 29
                        DiveWStopBTL = 69
                        DiveNStopBTL = 57
                    End If
                    If DiveDepth > 14 Then
                        DiveRNT = 25
                        DiveWStopBTL = 47
                        DiveNStopBTL = 37
                    End If
                    If DiveDepth > 16 Then
                        DiveRNT = 22
                        DiveWStopBTL = 34
                        DiveNStopBTL = 26
                    End If
                    If DiveDepth > 18 Then
                        DiveRNT = 20
                        DiveWStopBTL = 25
                        DiveNStopBTL = 18
                    End If
                    If DiveDepth > 20 Then
                        DiveRNT = 18
                        DiveWStopBTL = 19
                        DiveNStopBTL = 13
                    End If
                    If DiveDepth > 22 Then
                        DiveRNT = 15
                        DiveWStopBTL = 14
                        DiveNStopBTL = 8    '7.8.2014
                    End If
                    If DiveDepth > 25 Then
                        DiveRNT = 12
                        DiveWStopBTL = 8
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 30 Then
                        DiveRNT = 10
                        DiveWStopBTL = 4
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 35 Then
                        DiveRNT = 9
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 40 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                ElseIf DiveStartPG = "H" Then
                    ' Unlike the letters before it, this chain stops at the 35 threshold, so the
                    ' all-zero result begins above 35 instead of above 40. Example: depth 24 ends
                    ' above 22 with RNT 17, WStop 12, NStop 4, while depth 36 gives 0 for all
                    ' three.
                    If DiveDepth > 0 Then
                        DiveRNT = 45
                        DiveWStopBTL = 174
                        DiveNStopBTL = 122
                    End If
                    If DiveDepth > 10 Then
                        DiveRNT = 38
                        DiveWStopBTL = 109
                        DiveNStopBTL = 88
                    End If
                    If DiveDepth > 12 Then
                        DiveRNT = 32
                        DiveWStopBTL = 66
                        DiveNStopBTL = 53
                    End If
                    If DiveDepth > 14 Then
                        DiveRNT = 27
                        DiveWStopBTL = 45
                        DiveNStopBTL = 34
                    End If
                    If DiveDepth > 16 Then
                        DiveRNT = 24
                        DiveWStopBTL = 32
                        DiveNStopBTL = 24   '7.8.2014
                    End If
                    If DiveDepth > 18 Then
                        DiveRNT = 21
                        DiveWStopBTL = 24
                        DiveNStopBTL = 18
                    End If
                    If DiveDepth > 20 Then
                        DiveRNT = 19
                        DiveWStopBTL = 18   '7.8.2014
                        DiveNStopBTL = 12   '7.8.2014
                    End If
                    If DiveDepth > 22 Then
                        DiveRNT = 17        '7.8.2014
                        DiveWStopBTL = 12   '7.8.2014
                        DiveNStopBTL = 4   '7.8.2014
                    End If
                    If DiveDepth > 25 Then
                        DiveRNT = 13    '7.8.2014
                        DiveWStopBTL = 7    '7.8.2014
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 30 Then
                        DiveRNT = 11
                        DiveWStopBTL = 3    '7.8.2014
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 35 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                ElseIf DiveStartPG = "I" Then
                    ' This chain also ends at 35. Example: depth 17 ends above 16 with RNT 26,
                    ' WStop 30, NStop 22. Depth 23 ends above 22 with RNT 18, WStop 11 and NStop
                    ' already 0. Depth 31 leaves only RNT, at 12.
                    If DiveDepth > 0 Then
                        DiveRNT = 50
                        DiveWStopBTL = 169
                        DiveNStopBTL = 122
                    End If
                    If DiveDepth > 10 Then
                        DiveRNT = 42
                        DiveWStopBTL = 105
                        DiveNStopBTL = 82
                    End If
                    If DiveDepth > 12 Then
                        DiveRNT = 35
                        DiveWStopBTL = 63
                        DiveNStopBTL = 50
                    End If
                    If DiveDepth > 14 Then
                        DiveRNT = 29
                        DiveWStopBTL = 43
                        DiveNStopBTL = 34
                    End If
                    If DiveDepth > 16 Then
                        DiveRNT = 26
                        DiveWStopBTL = 30
                        DiveNStopBTL = 22
                    End If
                    If DiveDepth > 18 Then
                        DiveRNT = 23
                        DiveWStopBTL = 22
                        DiveNStopBTL = 16   '7.8.2014
                    End If
                    If DiveDepth > 20 Then
                        DiveRNT = 21
                        DiveWStopBTL = 16
                        DiveNStopBTL = 9   '7.8.2014
                    End If
                    If DiveDepth > 22 Then
                        DiveRNT = 18    '7.8.2014
                        DiveWStopBTL = 11
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 25 Then
                        DiveRNT = 14
                        DiveWStopBTL = 6   '7.8.2014
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 30 Then
                        DiveRNT = 12
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 35 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                ElseIf DiveStartPG = "J" Then
                    ' Example: depth 12 passes the 10 test but not the 12 test, so it ends at RNT
                    ' 45, WStop 102, NStop 82. Depth 21 ends above 20 with RNT 22, WStop 15, NStop
                    ' 5. Above 35, all three are 0.
                    If DiveDepth > 0 Then
                        DiveRNT = 54
                        DiveWStopBTL = 165
                        DiveNStopBTL = 122
                    End If
                    If DiveDepth > 10 Then
                        DiveRNT = 45    '7.8.2014
                        DiveWStopBTL = 102
                        DiveNStopBTL = 82
                    End If
                    If DiveDepth > 12 Then
                        DiveRNT = 37
                        DiveWStopBTL = 61
                        DiveNStopBTL = 47
                    End If
                    If DiveDepth > 14 Then
                        DiveRNT = 32    '7.8.2014
                        DiveWStopBTL = 40
                        DiveNStopBTL = 32
                    End If
                    If DiveDepth > 16 Then
                        DiveRNT = 28
                        DiveWStopBTL = 28
                        DiveNStopBTL = 20
                    End If
                    If DiveDepth > 18 Then
                        DiveRNT = 25
                        DiveWStopBTL = 20
                        DiveNStopBTL = 13
                    End If
                    If DiveDepth > 20 Then
                        DiveRNT = 22
                        DiveWStopBTL = 15
                        DiveNStopBTL = 5    '7.8.2014
                    End If
                    If DiveDepth > 22 Then
                        DiveRNT = 19     '7.8.2014
                        DiveWStopBTL = 10
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 25 Then
                        DiveRNT = 15    '7.8.2014
                        DiveWStopBTL = 5
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 30 Then
                        DiveRNT = 13
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 35 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                ElseIf DiveStartPG = "K" Then
                    ' Example: depth 19 ends above 18 with RNT 26, WStop 19, NStop 13. One band
                    ' deeper, above 20, NStop becomes 0 and the values are RNT 24, WStop 13. Above
                    ' 30 only RNT 14 remains, and above 35 everything is 0.
                    If DiveDepth > 0 Then
                        DiveRNT = 59
                        DiveWStopBTL = 160
                        DiveNStopBTL = 112
                    End If
                    If DiveDepth > 10 Then
                        DiveRNT = 49
                        DiveWStopBTL = 98
                        DiveNStopBTL = 76
                    End If
                    If DiveDepth > 12 Then
                        DiveRNT = 40
                        DiveWStopBTL = 58
                        DiveNStopBTL = 47
                    End If
                    If DiveDepth > 14 Then
                        DiveRNT = 34
                        DiveWStopBTL = 38
                        DiveNStopBTL = 29
                    End If
                    If DiveDepth > 16 Then
                        DiveRNT = 30
                        DiveWStopBTL = 26
                        DiveNStopBTL = 18
                    End If
                    If DiveDepth > 18 Then
                        DiveRNT = 26
                        DiveWStopBTL = 19
                        DiveNStopBTL = 13
                    End If
                    If DiveDepth > 20 Then
                        DiveRNT = 24
                        DiveWStopBTL = 13
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 22 Then
                        DiveRNT = 21
                        DiveWStopBTL = 8
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 25 Then
                        DiveRNT = 16
                        DiveWStopBTL = 4    '7.8.2014
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 30 Then
                        DiveRNT = 14
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 35 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                ElseIf DiveStartPG = "L" Then
                    ' This chain ends at the 30 threshold. Example: depth 26 ends above 25 with
                    ' RNT 17, WStop 3, NStop 0, and depth 31 already gives 0 for all three.
                    If DiveDepth > 0 Then
                        DiveRNT = 64
                        DiveWStopBTL = 155
                        DiveNStopBTL = 112
                    End If
                    If DiveDepth > 10 Then
                        DiveRNT = 53
                        DiveWStopBTL = 94
                        DiveNStopBTL = 71
                    End If
                    If DiveDepth > 12 Then
                        DiveRNT = 43
                        DiveWStopBTL = 55
                        DiveNStopBTL = 43
                    End If
                    If DiveDepth > 14 Then
                        DiveRNT = 37
                        DiveWStopBTL = 35
                        DiveNStopBTL = 27
                    End If
                    If DiveDepth > 16 Then
                        DiveRNT = 32
                        DiveWStopBTL = 24
                        DiveNStopBTL = 16   '7.8.2014
                    End If
                    If DiveDepth > 18 Then
                        DiveRNT = 28
                        DiveWStopBTL = 17
                        DiveNStopBTL = 10
                    End If
                    If DiveDepth > 20 Then
                        DiveRNT = 25
                        DiveWStopBTL = 12
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 22 Then
                        DiveRNT = 22
                        DiveWStopBTL = 7
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 25 Then
                        DiveRNT = 17
                        DiveWStopBTL = 3    '7.8.2014
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 30 Then
                        DiveRNT = 0         '7.8.2014
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                ElseIf DiveStartPG = "M" Then
                    ' This chain also ends at 30. Example: depth 19 ends above 18 with RNT 30,
                    ' WStop 15 and NStop 0. Depth 26 ends above 25 with RNT 19 while both BTL
                    ' values are 0, and depth 31 sets everything to 0.
                    If DiveDepth > 0 Then
                        DiveRNT = 70
                        DiveWStopBTL = 149
                        DiveNStopBTL = 112  '7.8.2014
                    End If
                    If DiveDepth > 10 Then
                        DiveRNT = 57
                        DiveWStopBTL = 90
                        DiveNStopBTL = 71
                    End If
                    If DiveDepth > 12 Then
                        DiveRNT = 47
                        DiveWStopBTL = 51
                        DiveNStopBTL = 40
                    End If
                    If DiveDepth > 14 Then
                        DiveRNT = 39
                        DiveWStopBTL = 33
                        DiveNStopBTL = 25
                    End If
                    If DiveDepth > 16 Then
                        DiveRNT = 34
                        DiveWStopBTL = 22
                        DiveNStopBTL = 15
                    End If
                    If DiveDepth > 18 Then
                        DiveRNT = 30
                        DiveWStopBTL = 15
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 20 Then
                        DiveRNT = 27
                        DiveWStopBTL = 10
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 22 Then
                        DiveRNT = 23
                        DiveWStopBTL = 6
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 25 Then
                        DiveRNT = 19
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 30 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                ElseIf DiveStartPG = "N" Then
                    ' Example: depth 17 ends above 16 with RNT 36, WStop 20, NStop 11. Depth 26
                    ' ends above 25 with RNT 20 and both BTL values 0. Above 30, all three are 0.
                    If DiveDepth > 0 Then
                        DiveRNT = 75
                        DiveWStopBTL = 144
                        DiveNStopBTL = 104
                    End If
                    If DiveDepth > 10 Then
                        DiveRNT = 62
                        DiveWStopBTL = 85
                        DiveNStopBTL = 66
                    End If
                    If DiveDepth > 12 Then
                        DiveRNT = 50
                        DiveWStopBTL = 48
                        DiveNStopBTL = 37
                    End If
                    If DiveDepth > 14 Then
                        DiveRNT = 42
                        DiveWStopBTL = 30
                        DiveNStopBTL = 23
                    End If
                    If DiveDepth > 16 Then
                        DiveRNT = 36
                        DiveWStopBTL = 20
                        DiveNStopBTL = 11
                    End If
                    If DiveDepth > 18 Then
                        DiveRNT = 32
                        DiveWStopBTL = 13
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 20 Then
                        DiveRNT = 29
                        DiveWStopBTL = 8
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 22 Then
                        DiveRNT = 25
                        DiveWStopBTL = 4
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 25 Then
                        DiveRNT = 20
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 30 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                ElseIf DiveStartPG = "O" Then
                    ' This chain ends at 25, so any depth above 25 gives 0 for all three. Example:
                    ' depth 16 ends above 14 with RNT 45, WStop 27, NStop 19, and depth 23 ends
                    ' above 22 with RNT 26, WStop 3, NStop 0.
                    If DiveDepth > 0 Then
                        DiveRNT = 82
                        DiveWStopBTL = 137
                        DiveNStopBTL = 104
                    End If
                    If DiveDepth > 10 Then
                        DiveRNT = 66
                        DiveWStopBTL = 81
                        DiveNStopBTL = 62
                    End If
                    If DiveDepth > 12 Then
                        DiveRNT = 53
                        DiveWStopBTL = 45
                        DiveNStopBTL = 35
                    End If
                    If DiveDepth > 14 Then
                        DiveRNT = 45
                        DiveWStopBTL = 27
                        DiveNStopBTL = 19
                    End If
                    If DiveDepth > 16 Then
                        DiveRNT = 39
                        DiveWStopBTL = 17
                        DiveNStopBTL = 6
                    End If
                    If DiveDepth > 18 Then
                        DiveRNT = 34
                        DiveWStopBTL = 11
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 20 Then
                        DiveRNT = 30
                        DiveWStopBTL = 7
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 22 Then
                        DiveRNT = 26
                        DiveWStopBTL = 3
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 25 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                ElseIf DiveStartPG = "P" Then
                    ' This chain ends at 25. Example: depth 11 ends above 10 with RNT 71, WStop
                    ' 76, NStop 57. Depth 23 ends above 22 with RNT 28 and both BTL values 0.
                    If DiveDepth > 0 Then
                        DiveRNT = 88
                        DiveWStopBTL = 131
                        DiveNStopBTL = 95
                    End If
                    If DiveDepth > 10 Then
                        DiveRNT = 71
                        DiveWStopBTL = 76
                        DiveNStopBTL = 57
                    End If
                    If DiveDepth > 12 Then
                        DiveRNT = 57
                        DiveWStopBTL = 41
                        DiveNStopBTL = 32
                    End If
                    If DiveDepth > 14 Then
                        DiveRNT = 48
                        DiveWStopBTL = 24
                        DiveNStopBTL = 17
                    End If
                    If DiveDepth > 16 Then
                        DiveRNT = 41
                        DiveWStopBTL = 15
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 18 Then
                        DiveRNT = 36
                        DiveWStopBTL = 9
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 20 Then
                        DiveRNT = 32
                        DiveWStopBTL = 5
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 22 Then
                        DiveRNT = 28
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 25 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                ElseIf DiveStartPG = "Q" Then
                    ' This chain ends at 25. Example: depth 14 passes the 12 test but not the 14
                    ' test, giving RNT 61, WStop 37, NStop 27. Depth 21 ends above 20 with RNT 34,
                    ' WStop 3, NStop 0.
                    If DiveDepth > 0 Then
                        DiveRNT = 95
                        DiveWStopBTL = 124
                        DiveNStopBTL = 95
                    End If
                    If DiveDepth > 10 Then
                        DiveRNT = 76
                        DiveWStopBTL = 71
                        DiveNStopBTL = 53   '7.8.2014
                    End If
                    If DiveDepth > 12 Then
                        DiveRNT = 61
                        DiveWStopBTL = 37
                        DiveNStopBTL = 27
                    End If
                    If DiveDepth > 14 Then
                        DiveRNT = 50
                        DiveWStopBTL = 22
                        DiveNStopBTL = 13
                    End If
                    If DiveDepth > 16 Then
                        DiveRNT = 43
                        DiveWStopBTL = 13
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 18 Then
                        DiveRNT = 38
                        DiveWStopBTL = 7
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 20 Then
                        DiveRNT = 34
                        DiveWStopBTL = 3
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 22 Then
                        DiveRNT = 29
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 25 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                ElseIf DiveStartPG = "R" Then
                    ' This chain ends at 22, so depths above 22 give 0 for all three. Example:
                    ' depth 15 ends above 14 with RNT 53, WStop 19 and NStop already 0. Depth 21
                    ' ends above 20 with RNT 36 and both BTL values 0.
                    If DiveDepth > 0 Then
                        DiveRNT = 104
                        DiveWStopBTL = 115
                        DiveNStopBTL = 88
                    End If
                    If DiveDepth > 10 Then
                        DiveRNT = 82
                        DiveWStopBTL = 65
                        DiveNStopBTL = 49
                    End If
                    If DiveDepth > 12 Then
                        DiveRNT = 64
                        DiveWStopBTL = 34
                        DiveNStopBTL = 27
                    End If
                    If DiveDepth > 14 Then
                        DiveRNT = 53
                        DiveWStopBTL = 19
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 16 Then
                        DiveRNT = 46
                        DiveWStopBTL = 10
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 18 Then
                        DiveRNT = 40
                        DiveWStopBTL = 5
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 20 Then
                        DiveRNT = 36
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 22 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                ElseIf DiveStartPG = "S" Then
                    ' This chain ends at 22. Example: depth 13 ends above 12 with RNT 68, WStop
                    ' 30, NStop 22. Depth 19 ends above 18 with RNT 42, WStop 3, NStop 0.
                    If DiveDepth > 0 Then
                        DiveRNT = 112
                        DiveWStopBTL = 107
                        DiveNStopBTL = 82
                    End If
                    If DiveDepth > 10 Then
                        DiveRNT = 88
                        DiveWStopBTL = 59
                        DiveNStopBTL = 45
                    End If
                    If DiveDepth > 12 Then
                        DiveRNT = 68
                        DiveWStopBTL = 30
                        DiveNStopBTL = 22
                    End If
                    If DiveDepth > 14 Then
                        DiveRNT = 56
                        DiveWStopBTL = 16
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 16 Then
                        DiveRNT = 48
                        DiveWStopBTL = 8
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 18 Then
                        DiveRNT = 42
                        DiveWStopBTL = 3
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 20 Then
                        DiveRNT = 37
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 22 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                ElseIf DiveStartPG = "T" Then
                    ' This chain ends at 20. Example: depth 5 passes only the first test and gives
                    ' RNT 122, WStop 97, NStop 75. Depth 19 ends above 18 with RNT 44 and both BTL
                    ' values 0, and depth 21 gives 0 for all three.
                    If DiveDepth > 0 Then
                        DiveRNT = 122
                        DiveWStopBTL = 97
                        DiveNStopBTL = 75
                    End If
                    If DiveDepth > 10 Then
                        DiveRNT = 94
                        DiveWStopBTL = 53
                        DiveNStopBTL = 38
                    End If
                    If DiveDepth > 12 Then
                        DiveRNT = 73
                        DiveWStopBTL = 25
                        DiveNStopBTL = 15
                    End If
                    If DiveDepth > 14 Then
                        DiveRNT = 60
                        DiveWStopBTL = 12
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 16 Then
                        DiveRNT = 51
                        DiveWStopBTL = 5
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 18 Then
                        DiveRNT = 44
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 20 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                ElseIf DiveStartPG = "U" Then
                    ' This chain ends at 20. Example: depth 11 ends above 10 with RNT 101, WStop
                    ' 46, NStop 35. One band deeper, depth 13 gives RNT 77, WStop 21 and NStop 0.
                    If DiveDepth > 0 Then
                        DiveRNT = 133
                        DiveWStopBTL = 86
                        DiveNStopBTL = 64
                    End If
                    If DiveDepth > 10 Then
                        DiveRNT = 101
                        DiveWStopBTL = 46
                        DiveNStopBTL = 35
                    End If
                    If DiveDepth > 12 Then
                        DiveRNT = 77
                        DiveWStopBTL = 21
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 14 Then
                        DiveRNT = 63
                        DiveWStopBTL = 9
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 16 Then
                        DiveRNT = 53
                        DiveWStopBTL = 3
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 18 Then
                        DiveRNT = 45
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 20 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                ElseIf DiveStartPG = "V" Then
                    ' This chain ends at 18. Example: depth 15 ends above 14 with RNT 67, WStop 5,
                    ' NStop 0, and depth 17 ends above 16 with RNT 55 and both BTL values 0.
                    ' Depths above 18 give 0 for all three.
                    If DiveDepth > 0 Then
                        DiveRNT = 145
                        DiveWStopBTL = 74
                        DiveNStopBTL = 54
                    End If
                    If DiveDepth > 10 Then
                        DiveRNT = 108
                        DiveWStopBTL = 39
                        DiveNStopBTL = 29
                    End If
                    If DiveDepth > 12 Then
                        DiveRNT = 82
                        DiveWStopBTL = 16
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 14 Then
                        DiveRNT = 67
                        DiveWStopBTL = 5
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 16 Then
                        DiveRNT = 55
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 18 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                ElseIf DiveStartPG = "W" Then
                    ' This chain ends at 18. Example: depth 11 ends above 10 with RNT 116, WStop
                    ' 31, NStop 17. Depth 15 ends above 14 with RNT 70, WStop 2, NStop 0.
                    If DiveDepth > 0 Then
                        DiveRNT = 160
                        DiveWStopBTL = 59
                        DiveNStopBTL = 41
                    End If
                    If DiveDepth > 10 Then
                        DiveRNT = 116
                        DiveWStopBTL = 31
                        DiveNStopBTL = 17
                    End If
                    If DiveDepth > 12 Then
                        DiveRNT = 87
                        DiveWStopBTL = 11
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 14 Then
                        DiveRNT = 70
                        DiveWStopBTL = 2
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 16 Then
                        DiveRNT = 56
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 18 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                ElseIf DiveStartPG = "X" Then
                    ' This chain ends at 16. Example: depth 8 passes only the first test and gives
                    ' RNT 178, WStop 41, NStop 26. Depth 11 ends above 10 with RNT 125, WStop 22,
                    ' NStop 0, and depth 15 leaves RNT 72 with both BTL values 0.
                    If DiveDepth > 0 Then
                        DiveRNT = 178
                        DiveWStopBTL = 41
                        DiveNStopBTL = 26
                    End If
                    If DiveDepth > 10 Then
                        DiveRNT = 125
                        DiveWStopBTL = 22   '7.8.2014
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 12 Then
                        DiveRNT = 92
                        DiveWStopBTL = 6    '7.8.2014
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 14 Then
                        DiveRNT = 72
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 16 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                ElseIf DiveStartPG = "Y" Then
                    ' For this letter NStop is 0 in every band, and the chain ends at 14. Example:
                    ' depth 11 ends above 10 with RNT 134 and WStop 13. Depth 13 gives RNT 98 and
                    ' WStop 0, and depth 15 gives 0 for all three.
                    If DiveDepth > 0 Then
                        DiveRNT = 199
                        DiveWStopBTL = 20
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 10 Then
                        DiveRNT = 134
                        DiveWStopBTL = 13
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 12 Then
                        DiveRNT = 98
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 14 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                ElseIf DiveStartPG = "Z" Then
                    ' Both BTL values are 0 at every depth for this letter, and only RNT changes.
                    ' Depths up to 10 give 219, depths above 10 up to 12 give 147, and anything
                    ' above 12 gives 0.
                    If DiveDepth > 0 Then
                        DiveRNT = 219
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 10 Then
                        DiveRNT = 147
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 12 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                ElseIf DiveStartPG = "+" Then
                    ' No depth test is made here. Every depth, even one where the other letters
                    ' give 0, gets RNT 220 with both BTL values 0.
                    DiveRNT = 220
                    DiveWStopBTL = 0
                    DiveNStopBTL = 0
                End If

            Else     'Metric = No
                ' Each start PG letter in this branch has its own values, separate from the metric
                ' ones above. As before, a start PG that matches no ElseIf leaves DiveRNT and both
                ' BTL fields unchanged.
                If DiveStartPG = "-" Then
                    ' The chains in this branch begin with a >= 0 test instead of > 0. Their
                    ' thresholds are 35 and 40, then 50 up to 130 in steps of 10. A zero depth
                    ' never reaches this point because of the early exit, while a negative depth
                    ' fails every test and assigns nothing. Example for "-": depth 60 passes 35,
                    ' 40 and 50 but not 60, ending at RNT 0, WStop 55, NStop 39. Depth 95 ends
                    ' above 90 with WStop 20 and NStop 0.
                    If DiveDepth >= 0 Then
                        DiveRNT = 0
                        DiveWStopBTL = 205
                        DiveNStopBTL = 139
                    End If
                    If DiveDepth > 35 Then
                        DiveRNT = 0
                        DiveWStopBTL = 140
                        DiveNStopBTL = 104
                    End If
                    If DiveDepth > 40 Then
                        DiveRNT = 0
                        DiveWStopBTL = 80
                        DiveNStopBTL = 60
                    End If
                    If DiveDepth > 50 Then
                        DiveRNT = 0
                        DiveWStopBTL = 55
                        DiveNStopBTL = 39
                    End If
                    If DiveDepth > 60 Then
                        DiveRNT = 0
                        DiveWStopBTL = 40
                        DiveNStopBTL = 27
                    End If
                    If DiveDepth > 70 Then
                        DiveRNT = 0
                        DiveWStopBTL = 30
                        DiveNStopBTL = 21
                    End If
                    If DiveDepth > 80 Then
                        DiveRNT = 0
                        DiveWStopBTL = 25
                        DiveNStopBTL = 16
                    End If
                    If DiveDepth > 90 Then
                        DiveRNT = 0
                        DiveWStopBTL = 20
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 100 Then
                        DiveRNT = 0
                        DiveWStopBTL = 16
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 110 Then
                        DiveRNT = 0
                        DiveWStopBTL = 13
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 120 Then
                        DiveRNT = 0
                        DiveWStopBTL = 10
                        DiveNStopBTL = 0
                    End If
                    ' Above 130, the "-" chain reports 0 for both BTL values; for depths above 120
                    ' up to 130, WStop is still 10.
                    If DiveDepth > 130 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                ElseIf DiveStartPG = "A" Then
                    ' Depth exactly 35 passes only the >= 0 test and gives RNT 10, WStop 195,
                    ' NStop 139. Depth 36 also passes the 35 test and gives RNT 9, WStop 131,
                    ' NStop 104. Above 130, all three are 0.
                    If DiveDepth >= 0 Then
                        DiveRNT = 10
                        DiveWStopBTL = 195
                        DiveNStopBTL = 139
                    End If
                    If DiveDepth > 35 Then
                        DiveRNT = 9
                        DiveWStopBTL = 131
                        DiveNStopBTL = 104
                    End If
                    If DiveDepth > 40 Then
                        DiveRNT = 7
                        DiveWStopBTL = 73
                        DiveNStopBTL = 60
                    End If
                    If DiveDepth > 50 Then
                        DiveRNT = 6
                        DiveWStopBTL = 49
                        DiveNStopBTL = 39
                    End If
                    If DiveDepth > 60 Then
                        DiveRNT = 5
                        DiveWStopBTL = 35
                        DiveNStopBTL = 27
                    End If
                    If DiveDepth > 70 Then
                        DiveRNT = 4
                        DiveWStopBTL = 26
                        DiveNStopBTL = 21
                    End If
                    If DiveDepth > 80 Then
                        DiveRNT = 4
                        DiveWStopBTL = 21
                        DiveNStopBTL = 16
                    End If
                    If DiveDepth > 90 Then
                        DiveRNT = 3
                        DiveWStopBTL = 17
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 100 Then
                        DiveRNT = 3
                        DiveWStopBTL = 13
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 110 Then
                        DiveRNT = 3
                        DiveWStopBTL = 10
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 120 Then
                        DiveRNT = 3
                        DiveWStopBTL = 7
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 130 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                ElseIf DiveStartPG = "B" Then
                    ' Example: depth 45 passes 35 and 40 but not 50, giving RNT 13, WStop 67,
                    ' NStop 53. Depth 125 ends above 120 with RNT 5, WStop 5, NStop 0.
                    If DiveDepth >= 0 Then
                        DiveRNT = 19
                        DiveWStopBTL = 185
                        DiveNStopBTL = 127
                    End If
                    If DiveDepth > 35 Then
                        DiveRNT = 16
                        DiveWStopBTL = 124
                        DiveNStopBTL = 97
                    End If
                    If DiveDepth > 40 Then
                        DiveRNT = 13
                        DiveWStopBTL = 67
                        DiveNStopBTL = 53
                    End If
                    If DiveDepth > 50 Then
                        DiveRNT = 11
                        DiveWStopBTL = 44
                        DiveNStopBTL = 35
                    End If
                    If DiveDepth > 60 Then
                        DiveRNT = 9
                        DiveWStopBTL = 31
                        DiveNStopBTL = 24
                    End If
                    If DiveDepth > 70 Then
                        DiveRNT = 8
                        DiveWStopBTL = 22
                        DiveNStopBTL = 17
                    End If
                    If DiveDepth > 80 Then
                        DiveRNT = 7
                        DiveWStopBTL = 18
                        DiveNStopBTL = 13
                    End If
                    If DiveDepth > 90 Then
                        DiveRNT = 6
                        DiveWStopBTL = 14
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 100 Then
                        DiveRNT = 6
                        DiveWStopBTL = 10
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 110 Then
                        DiveRNT = 5
                        DiveWStopBTL = 8
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 120 Then
                        DiveRNT = 5
                        DiveWStopBTL = 5
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 130 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                ElseIf DiveStartPG = "C" Then
                    ' Example: depth 75 ends above 70 with RNT 10, WStop 20, NStop 15, and depth
                    ' 85 ends above 80 with RNT 9, WStop 16, NStop 11. From above 90, NStop is 0.
                    If DiveDepth >= 0 Then
                        DiveRNT = 25
                        DiveWStopBTL = 180
                        DiveNStopBTL = 127
                    End If
                    If DiveDepth > 35 Then
                        DiveRNT = 22
                        DiveWStopBTL = 118
                        DiveNStopBTL = 91
                    End If
                    If DiveDepth > 40 Then
                        DiveRNT = 17
                        DiveWStopBTL = 63
                        DiveNStopBTL = 50
                    End If
                    If DiveDepth > 50 Then
                        DiveRNT = 14
                        DiveWStopBTL = 41
                        DiveNStopBTL = 33
                    End If
                    If DiveDepth > 60 Then
                        DiveRNT = 12
                        DiveWStopBTL = 28
                        DiveNStopBTL = 22
                    End If
                    If DiveDepth > 70 Then
                        DiveRNT = 10
                        DiveWStopBTL = 20
                        DiveNStopBTL = 15
                    End If
                    If DiveDepth > 80 Then
                        DiveRNT = 9
                        DiveWStopBTL = 16
                        DiveNStopBTL = 11
                    End If
                    If DiveDepth > 90 Then
                        DiveRNT = 8
                        DiveWStopBTL = 12
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 100 Then
                        DiveRNT = 7
                        DiveWStopBTL = 9
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 110 Then
                        DiveRNT = 6
                        DiveWStopBTL = 7
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 120 Then
                        DiveRNT = 6
                        DiveWStopBTL = 4
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 130 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                ElseIf DiveStartPG = "D" Then
                    ' Example: depth 55 ends above 50 with RNT 16, WStop 39, NStop 31. Depth 105
                    ' ends above 100 with RNT 8, WStop 8, NStop 0.
                    If DiveDepth >= 0 Then
                        DiveRNT = 29
                        DiveWStopBTL = 178
                        DiveNStopBTL = 127
                    End If
                    If DiveDepth > 35 Then
                        DiveRNT = 25
                        DiveWStopBTL = 115
                        DiveNStopBTL = 91
                    End If
                    If DiveDepth > 40 Then
                        DiveRNT = 19
                        DiveWStopBTL = 61
                        DiveNStopBTL = 50
                    End If
                    If DiveDepth > 50 Then
                        DiveRNT = 16
                        DiveWStopBTL = 39
                        DiveNStopBTL = 31
                    End If
                    If DiveDepth > 60 Then
                        DiveRNT = 13
                        DiveWStopBTL = 27
                        DiveNStopBTL = 21
                    End If
                    If DiveDepth > 70 Then
                        DiveRNT = 11
                        DiveWStopBTL = 19
                        DiveNStopBTL = 14
                    End If
                    If DiveDepth > 80 Then
                        DiveRNT = 10
                        DiveWStopBTL = 15
                        DiveNStopBTL = 10
                    End If
                    If DiveDepth > 90 Then
                        DiveRNT = 9
                        DiveWStopBTL = 11
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 100 Then
                        DiveRNT = 8
                        DiveWStopBTL = 8
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 110 Then
                        DiveRNT = 7
                        DiveWStopBTL = 6
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 120 Then
                        DiveRNT = 7
                        DiveWStopBTL = 3
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 130 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                ElseIf DiveStartPG = "E" Then
                    ' Example: depth 65 ends above 60 with RNT 15, WStop 25, NStop 19. Depth 125
                    ' ends above 120 with RNT 8 and both BTL values 0, and above 130 RNT is 0 as
                    ' well.
                    If DiveDepth >= 0 Then
                        DiveRNT = 32
                        DiveWStopBTL = 173
                        DiveNStopBTL = 127
                    End If
                    If DiveDepth > 35 Then
                        DiveRNT = 27
                        DiveWStopBTL = 113
                        DiveNStopBTL = 91
                    End If
                    If DiveDepth > 40 Then
                        DiveRNT = 21
                        DiveWStopBTL = 59
                        DiveNStopBTL = 47
                    End If
                    If DiveDepth > 50 Then
                        DiveRNT = 17
                        DiveWStopBTL = 38
                        DiveNStopBTL = 31
                    End If
                    If DiveDepth > 60 Then
                        DiveRNT = 15
                        DiveWStopBTL = 25
                        DiveNStopBTL = 19
                    End If
                    If DiveDepth > 70 Then
                        DiveRNT = 13
                        DiveWStopBTL = 17
                        DiveNStopBTL = 11
                    End If
                    If DiveDepth > 80 Then
                        DiveRNT = 11
                        DiveWStopBTL = 14
                        DiveNStopBTL = 10
                    End If
                    If DiveDepth > 90 Then
                        DiveRNT = 10
                        DiveWStopBTL = 10
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 100 Then
                        DiveRNT = 9
                        DiveWStopBTL = 7
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 110 Then
                        DiveRNT = 8
                        DiveWStopBTL = 5
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 120 Then
                        DiveRNT = 8
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 130 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                ElseIf DiveStartPG = "F" Then
                    ' Example: depth 85 ends above 80 with RNT 12, WStop 13, NStop 9. Depth 95
                    ' ends above 90 with RNT 11, WStop 9 and NStop 0.
                    If DiveDepth >= 0 Then
                        DiveRNT = 36
                        DiveWStopBTL = 169
                        DiveNStopBTL = 127
                    End If
                    If DiveDepth > 35 Then
                        DiveRNT = 31
                        DiveWStopBTL = 109
                        DiveNStopBTL = 85
                    End If
                    If DiveDepth > 40 Then
                        DiveRNT = 24
                        DiveWStopBTL = 56
                        DiveNStopBTL = 44
                    End If
                    If DiveDepth > 50 Then
                        DiveRNT = 19
                        DiveWStopBTL = 36
                        DiveNStopBTL = 29
                    End If
                    If DiveDepth > 60 Then
                        DiveRNT = 16
                        DiveWStopBTL = 24
                        DiveNStopBTL = 18
                    End If
                    If DiveDepth > 70 Then
                        DiveRNT = 14
                        DiveWStopBTL = 16
                        DiveNStopBTL = 11
                    End If
                    If DiveDepth > 80 Then
                        DiveRNT = 12
                        DiveWStopBTL = 13
                        DiveNStopBTL = 9
                    End If
                    If DiveDepth > 90 Then
                        DiveRNT = 11
                        DiveWStopBTL = 9
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 100 Then
                        DiveRNT = 10
                        DiveWStopBTL = 6
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 110 Then
                        DiveRNT = 9
                        DiveWStopBTL = 4
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 120 Then
                        DiveRNT = 8
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 130 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                ElseIf DiveStartPG = "G" Then
                    ' Example: depth 85 ends above 80 with RNT 13, WStop 12, NStop 7. Depth 115
                    ' ends above 110 with RNT 10, WStop 3, NStop 0.
                    If DiveDepth >= 0 Then
                        DiveRNT = 40
                        DiveWStopBTL = 165
                        DiveNStopBTL = 117
                    End If
                    If DiveDepth > 35 Then
                        DiveRNT = 34
                        DiveWStopBTL = 106
                        DiveNStopBTL = 85
                    End If
                    If DiveDepth > 40 Then
                        DiveRNT = 26
                        DiveWStopBTL = 54
                        DiveNStopBTL = 44
                    End If
                    If DiveDepth > 50 Then
                        DiveRNT = 21
                        DiveWStopBTL = 34
                        DiveNStopBTL = 27
                    End If
                    If DiveDepth > 60 Then
                        DiveRNT = 18
                        DiveWStopBTL = 22
                        DiveNStopBTL = 16
                    End If
                    If DiveDepth > 70 Then
                        DiveRNT = 15
                        DiveWStopBTL = 15
                        DiveNStopBTL = 10
                    End If
                    If DiveDepth > 80 Then
                        DiveRNT = 13
                        DiveWStopBTL = 12
                        DiveNStopBTL = 7   '7.8.2014
                    End If
                    If DiveDepth > 90 Then
                        DiveRNT = 12      '7.8.2014
                        DiveWStopBTL = 8
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 100 Then
                        DiveRNT = 11
                        DiveWStopBTL = 5
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 110 Then
                        DiveRNT = 10
                        DiveWStopBTL = 3
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 120 Then
                        DiveRNT = 9
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 130 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                ElseIf DiveStartPG = "H" Then
                    ' Example: depth 75 ends above 70 with RNT 17, WStop 13, NStop 4. Depth 85
                    ' ends above 80 with RNT 15, WStop 10 and NStop 0.
                    If DiveDepth >= 0 Then
                        DiveRNT = 44
                        DiveWStopBTL = 161
                        DiveNStopBTL = 117
                    End If
                    If DiveDepth > 35 Then
                        DiveRNT = 37
                        DiveWStopBTL = 103
                        DiveNStopBTL = 79
                    End If
                    If DiveDepth > 40 Then
                        DiveRNT = 28
                        DiveWStopBTL = 52
                        DiveNStopBTL = 41
                    End If
                    If DiveDepth > 50 Then
                        DiveRNT = 23
                        DiveWStopBTL = 32
                        DiveNStopBTL = 25
                    End If
                    If DiveDepth > 60 Then
                        DiveRNT = 19
                        DiveWStopBTL = 21
                        DiveNStopBTL = 15
                    End If
                    If DiveDepth > 70 Then
                        DiveRNT = 17
                        DiveWStopBTL = 13
                        DiveNStopBTL = 4
                    End If
                    If DiveDepth > 80 Then
                        DiveRNT = 15
                        DiveWStopBTL = 10
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 90 Then
                        DiveRNT = 13
                        DiveWStopBTL = 7
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 100 Then
                        DiveRNT = 12
                        DiveWStopBTL = 4
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 110 Then
                        DiveRNT = 11
                        DiveWStopBTL = 2
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 120 Then
                        DiveRNT = 10
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 130 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                ElseIf DiveStartPG = "I" Then
                    ' This chain ends at 120 instead of 130, so depths above 120 give 0 for all
                    ' three. Example: depth 45 ends above 40 with RNT 31, WStop 49, NStop 39.
                    ' Depth 115 ends above 110 with RNT 13 and both BTL values 0.
                    If DiveDepth >= 0 Then
                        DiveRNT = 48
                        DiveWStopBTL = 157
                        DiveNStopBTL = 117
                    End If
                    If DiveDepth > 35 Then
                        DiveRNT = 40
                        DiveWStopBTL = 100
                        DiveNStopBTL = 79
                    End If
                    If DiveDepth > 40 Then
                        DiveRNT = 31
                        DiveWStopBTL = 49
                        DiveNStopBTL = 39
                    End If
                    If DiveDepth > 50 Then
                        DiveRNT = 25
                        DiveWStopBTL = 30
                        DiveNStopBTL = 23
                    End If
                    If DiveDepth > 60 Then
                        DiveRNT = 21
                        DiveWStopBTL = 19
                        DiveNStopBTL = 13
                    End If
                    If DiveDepth > 70 Then
                        DiveRNT = 18
                        DiveWStopBTL = 12
                        DiveNStopBTL = 4
                    End If
                    If DiveDepth > 80 Then
                        DiveRNT = 16
                        DiveWStopBTL = 9
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 90 Then
                        DiveRNT = 14
                        DiveWStopBTL = 6
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 100 Then
                        DiveRNT = 13
                        DiveWStopBTL = 3
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 110 Then
                        DiveRNT = 13
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 120 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                ElseIf DiveStartPG = "J" Then
                    ' This chain ends at 120. Example: depth 65 ends above 60 with RNT 22, WStop
                    ' 18, NStop 12. Depth 75 ends above 70 with RNT 19, WStop 11, NStop 0.
                    If DiveDepth >= 0 Then
                        DiveRNT = 52
                        DiveWStopBTL = 153
                        DiveNStopBTL = 117
                    End If
                    If DiveDepth > 35 Then
                        DiveRNT = 44
                        DiveWStopBTL = 96
                        DiveNStopBTL = 74
                    End If
                    If DiveDepth > 40 Then
                        DiveRNT = 33
                        DiveWStopBTL = 47
                        DiveNStopBTL = 36
                    End If
                    If DiveDepth > 50 Then
                        DiveRNT = 27
                        DiveWStopBTL = 28
                        DiveNStopBTL = 21
                    End If
                    If DiveDepth > 60 Then
                        DiveRNT = 22
                        DiveWStopBTL = 18
                        DiveNStopBTL = 12
                    End If
                    If DiveDepth > 70 Then
                        DiveRNT = 19
                        DiveWStopBTL = 11
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 80 Then
                        DiveRNT = 17
                        DiveWStopBTL = 8
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 90 Then
                        DiveRNT = 15
                        DiveWStopBTL = 5
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 100 Then
                        DiveRNT = 14
                        DiveWStopBTL = 2
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 110 Then
                        DiveRNT = 12
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 120 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                ElseIf DiveStartPG = "K" Then
                    ' This chain ends at 120. Example: depth 65 ends above 60 with RNT 24, WStop
                    ' 16, NStop 9. Depth 115 ends above 110 with RNT 13 and both BTL values 0.
                    If DiveDepth >= 0 Then
                        DiveRNT = 57
                        DiveWStopBTL = 148
                        DiveNStopBTL = 108
                    End If
                    If DiveDepth > 35 Then
                        DiveRNT = 48
                        DiveWStopBTL = 92
                        DiveNStopBTL = 74
                    End If
                    If DiveDepth > 40 Then
                        DiveRNT = 36
                        DiveWStopBTL = 44
                        DiveNStopBTL = 33
                    End If
                    If DiveDepth > 50 Then
                        DiveRNT = 29
                        DiveWStopBTL = 26
                        DiveNStopBTL = 19
                    End If
                    If DiveDepth > 60 Then
                        DiveRNT = 24
                        DiveWStopBTL = 16
                        DiveNStopBTL = 9
                    End If
                    If DiveDepth > 70 Then
                        DiveRNT = 21
                        DiveWStopBTL = 9
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 80 Then
                        DiveRNT = 18
                        DiveWStopBTL = 7
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 90 Then
                        DiveRNT = 16
                        DiveWStopBTL = 4
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 100 Then
                        DiveRNT = 14
                        DiveWStopBTL = 2
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 110 Then
                        DiveRNT = 13
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 120 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                ElseIf DiveStartPG = "L" Then
                    ' This chain ends at 110. Example: depth 65 ends above 60 with RNT 26, WStop
                    ' 14, NStop 5. Depth 105 ends above 100 with RNT 15 and both BTL values 0.
                    If DiveDepth >= 0 Then
                        DiveRNT = 62
                        DiveWStopBTL = 143
                        DiveNStopBTL = 108
                    End If
                    If DiveDepth > 35 Then
                        DiveRNT = 51
                        DiveWStopBTL = 89
                        DiveNStopBTL = 69
                    End If
                    If DiveDepth > 40 Then
                        DiveRNT = 38
                        DiveWStopBTL = 42
                        DiveNStopBTL = 33
                    End If
                    If DiveDepth > 50 Then
                        DiveRNT = 31
                        DiveWStopBTL = 24
                        DiveNStopBTL = 17
                    End If
                    If DiveDepth > 60 Then
                        DiveRNT = 26
                        DiveWStopBTL = 14
                        DiveNStopBTL = 5
                    End If
                    If DiveDepth > 70 Then
                        DiveRNT = 22
                        DiveWStopBTL = 8
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 80 Then
                        DiveRNT = 19
                        DiveWStopBTL = 6
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 90 Then
                        DiveRNT = 17
                        DiveWStopBTL = 3
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 100 Then
                        DiveRNT = 15
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 110 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                ElseIf DiveStartPG = "M" Then
                    ' This chain ends at 110. Example: depth 55 ends above 50 with RNT 33, WStop
                    ' 22, NStop 16. Depth 65 ends above 60 with RNT 27, WStop 13 and NStop 0.
                    If DiveDepth >= 0 Then
                        DiveRNT = 67
                        DiveWStopBTL = 138
                        DiveNStopBTL = 100
                    End If
                    If DiveDepth > 35 Then
                        DiveRNT = 55
                        DiveWStopBTL = 85
                        DiveNStopBTL = 64
                    End If
                    If DiveDepth > 40 Then
                        DiveRNT = 41
                        DiveWStopBTL = 39
                        DiveNStopBTL = 28
                    End If
                    If DiveDepth > 50 Then
                        DiveRNT = 33
                        DiveWStopBTL = 22
                        DiveNStopBTL = 16
                    End If
                    If DiveDepth > 60 Then
                        DiveRNT = 27
                        DiveWStopBTL = 13
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 70 Then
                        DiveRNT = 23
                        DiveWStopBTL = 7
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 80 Then
                        DiveRNT = 21
                        DiveWStopBTL = 4
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 90 Then
                        DiveRNT = 18
                        DiveWStopBTL = 2
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 100 Then
                        DiveRNT = 16
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 110 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If

                ElseIf DiveStartPG = "N" Then
                    ' This chain ends at 100. Example: depth 45 ends above 40 with RNT 44, WStop
                    ' 36, NStop 26. Depth 95 ends above 90 with RNT 19 and both BTL values 0.
                    If DiveDepth >= 0 Then
                        DiveRNT = 73
                        DiveWStopBTL = 132
                        DiveNStopBTL = 100
                    End If
                    If DiveDepth > 35 Then
                        DiveRNT = 60
                        DiveWStopBTL = 80
                        DiveNStopBTL = 64
                    End If
                    If DiveDepth > 40 Then
                        DiveRNT = 44
                        DiveWStopBTL = 36
                        DiveNStopBTL = 26
                    End If
                    If DiveDepth > 50 Then
                        DiveRNT = 35
                        DiveWStopBTL = 20
                        DiveNStopBTL = 14
                    End If
                    If DiveDepth > 60 Then
                        DiveRNT = 29
                        DiveWStopBTL = 11
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 70 Then
                        DiveRNT = 25
                        DiveWStopBTL = 5
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 80 Then
                        DiveRNT = 22
                        DiveWStopBTL = 3
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 90 Then
                        DiveRNT = 19
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 100 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                ElseIf DiveStartPG = "O" Then
                    ' This chain ends at 100. Example: depth 55 ends above 50 with RNT 37, WStop
                    ' 18, NStop 11. Depth 85 ends above 80 with RNT 23, WStop 2, NStop 0.
                    If DiveDepth >= 0 Then
                        DiveRNT = 79
                        DiveWStopBTL = 126
                        DiveNStopBTL = 92
                    End If
                    If DiveDepth > 35 Then
                        DiveRNT = 64
                        DiveWStopBTL = 78
                        DiveNStopBTL = 60
                    End If
                    If DiveDepth > 40 Then
                        DiveRNT = 47
                        DiveWStopBTL = 33
                        DiveNStopBTL = 24
                    End If
                    If DiveDepth > 50 Then
                        DiveRNT = 37
                        DiveWStopBTL = 18
                        DiveNStopBTL = 11
                    End If
                    If DiveDepth > 60 Then
                        DiveRNT = 31
                        DiveWStopBTL = 9
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 70 Then
                        DiveRNT = 26
                        DiveWStopBTL = 4
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 80 Then
                        DiveRNT = 23
                        DiveWStopBTL = 2
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 90 Then
                        DiveRNT = 20
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 100 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                ElseIf DiveStartPG = "P" Then
                    ' This chain ends at 90. Example: depth 45 ends above 40 with RNT 50, WStop
                    ' 30, NStop 21. Depth 85 ends above 80 with RNT 24 and both BTL values 0.
                    If DiveDepth >= 0 Then
                        DiveRNT = 85
                        DiveWStopBTL = 120
                        DiveNStopBTL = 92
                    End If
                    If DiveDepth > 35 Then
                        DiveRNT = 69
                        DiveWStopBTL = 71
                        DiveNStopBTL = 55
                    End If
                    If DiveDepth > 40 Then
                        DiveRNT = 50
                        DiveWStopBTL = 30
                        DiveNStopBTL = 21
                    End If
                    If DiveDepth > 50 Then
                        DiveRNT = 39
                        DiveWStopBTL = 16
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 60 Then
                        DiveRNT = 33
                        DiveWStopBTL = 7
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 70 Then
                        DiveRNT = 28
                        DiveWStopBTL = 2
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 80 Then
                        DiveRNT = 24
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 90 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                ElseIf DiveStartPG = "Q" Then
                    ' This chain ends at 90. The bands above 70 and above 80 both set the BTL
                    ' values to 0 and differ only in RNT: depth 75 gives RNT 29 and depth 85 gives
                    ' RNT 25. Depth 55 ends above 50 with RNT 42, WStop 13, NStop 0.
                    If DiveDepth >= 0 Then
                        DiveRNT = 92
                        DiveWStopBTL = 113
                        DiveNStopBTL = 85
                    End If
                    If DiveDepth > 35 Then
                        DiveRNT = 74
                        DiveWStopBTL = 66
                        DiveNStopBTL = 51
                    End If
                    If DiveDepth > 40 Then
                        DiveRNT = 53
                        DiveWStopBTL = 27
                        DiveNStopBTL = 19
                    End If
                    If DiveDepth > 50 Then
                        DiveRNT = 42
                        DiveWStopBTL = 13
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 60 Then
                        DiveRNT = 34
                        DiveWStopBTL = 6
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 70 Then
                        DiveRNT = 29
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 80 Then
                        DiveRNT = 25
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 90 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                ElseIf DiveStartPG = "R" Then
                    ' This chain ends at 80. Example: depth 45 ends above 40 with RNT 57, WStop
                    ' 23, NStop 13. Depth 55 ends above 50 with RNT 44, WStop 11, NStop 0.
                    If DiveDepth >= 0 Then
                        DiveRNT = 100
                        DiveWStopBTL = 105
                        DiveNStopBTL = 79
                    End If
                    If DiveDepth > 35 Then
                        DiveRNT = 79
                        DiveWStopBTL = 61
                        DiveNStopBTL = 48
                    End If
                    If DiveDepth > 40 Then
                        DiveRNT = 57
                        DiveWStopBTL = 23
                        DiveNStopBTL = 13
                    End If
                    If DiveDepth > 50 Then
                        DiveRNT = 44
                        DiveWStopBTL = 11
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 60 Then
                        DiveRNT = 36
                        DiveWStopBTL = 4
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 70 Then
                        DiveRNT = 30
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 80 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                ElseIf DiveStartPG = "S" Then
                    ' This chain ends at 70. Example: depth 45 ends above 40 with RNT 60, WStop
                    ' 20, NStop 7. Depth 65 ends above 60 with RNT 38, WStop 2, NStop 0.
                    If DiveDepth >= 0 Then
                        DiveRNT = 108
                        DiveWStopBTL = 97
                        DiveNStopBTL = 73
                    End If
                    If DiveDepth > 35 Then
                        DiveRNT = 85
                        DiveWStopBTL = 55
                        DiveNStopBTL = 40
                    End If
                    If DiveDepth > 40 Then
                        DiveRNT = 60
                        DiveWStopBTL = 20
                        DiveNStopBTL = 7
                    End If
                    If DiveDepth > 50 Then
                        DiveRNT = 47
                        DiveWStopBTL = 8
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 60 Then
                        DiveRNT = 38
                        DiveWStopBTL = 2
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 70 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                ElseIf DiveStartPG = "T" Then
                    ' This chain ends at 70. Example: depth 38 ends above 35 with RNT 91, WStop
                    ' 49, NStop 37. Depth 65 ends above 60 with RNT 40 and both BTL values 0.
                    If DiveDepth >= 0 Then
                        DiveRNT = 117
                        DiveWStopBTL = 88
                        DiveNStopBTL = 67
                    End If
                    If DiveDepth > 35 Then
                        DiveRNT = 91
                        DiveWStopBTL = 49
                        DiveNStopBTL = 37
                    End If
                    If DiveDepth > 40 Then
                        DiveRNT = 63
                        DiveWStopBTL = 17
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 50 Then
                        DiveRNT = 49
                        DiveWStopBTL = 6
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 60 Then
                        DiveRNT = 40
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 70 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                ElseIf DiveStartPG = "U" Then
                    ' This chain ends at 60. Example: depth 45 ends above 40 with RNT 67, WStop
                    ' 13, NStop 0. Depth 55 ends above 50 with RNT 52, WStop 3, NStop 0.
                    If DiveDepth >= 0 Then
                        DiveRNT = 127
                        DiveWStopBTL = 78
                        DiveNStopBTL = 57
                    End If
                    If DiveDepth > 35 Then
                        DiveRNT = 97
                        DiveWStopBTL = 43
                        DiveNStopBTL = 31
                    End If
                    If DiveDepth > 40 Then
                        DiveRNT = 67
                        DiveWStopBTL = 13
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 50 Then
                        DiveRNT = 52
                        DiveWStopBTL = 3
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 60 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                ElseIf DiveStartPG = "V" Then
                    ' This chain ends at 60. Example: depth 38 ends above 35 with RNT 104, WStop
                    ' 36, NStop 25. Depth 55 ends above 50 with RNT 54, WStop 1, NStop 0.
                    If DiveDepth >= 0 Then
                        DiveRNT = 139
                        DiveWStopBTL = 68
                        DiveNStopBTL = 52
                    End If
                    If DiveDepth > 35 Then
                        DiveRNT = 104
                        DiveWStopBTL = 36
                        DiveNStopBTL = 25
                    End If
                    If DiveDepth > 40 Then
                        DiveRNT = 71
                        DiveWStopBTL = 9
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 50 Then
                        DiveRNT = 54
                        DiveWStopBTL = 1
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 60 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                ElseIf DiveStartPG = "W" Then
                    ' This chain ends at 60. Example: depth 38 ends above 35 with RNT 111, WStop
                    ' 29, NStop 16. Depth 55 ends above 50 with RNT 55 and both BTL values 0.
                    If DiveDepth >= 0 Then
                        DiveRNT = 152
                        DiveWStopBTL = 53
                        DiveNStopBTL = 40
                    End If
                    If DiveDepth > 35 Then
                        DiveRNT = 111
                        DiveWStopBTL = 29
                        DiveNStopBTL = 16
                    End If
                    If DiveDepth > 40 Then
                        DiveRNT = 75
                        DiveWStopBTL = 5
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 50 Then
                        DiveRNT = 55
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 60 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                ElseIf DiveStartPG = "X" Then
                    ' This chain ends at 50. Example: depth 20 passes only the >= 0 test and gives
                    ' RNT 168, WStop 37, NStop 25. Depth 45 ends above 40 with RNT 80 and both BTL
                    ' values 0.
                    If DiveDepth >= 0 Then
                        DiveRNT = 168
                        DiveWStopBTL = 37
                        DiveNStopBTL = 25
                    End If
                    If DiveDepth > 35 Then
                        DiveRNT = 120
                        DiveWStopBTL = 20
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 40 Then
                        DiveRNT = 80
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 50 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                ElseIf DiveStartPG = "Y" Then
                    ' NStop is 0 in every band here, and the chain ends at 40. Example: depth 38
                    ' ends above 35 with RNT 129 and WStop 11, while depth 41 gives 0 for all
                    ' three.
                    If DiveDepth >= 0 Then
                        DiveRNT = 188
                        DiveWStopBTL = 17
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 35 Then
                        DiveRNT = 129
                        DiveWStopBTL = 11
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 40 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                ElseIf DiveStartPG = "Z" Then
                    ' Both BTL values are 0 at every depth. Depths up to 35 give RNT 205, depths
                    ' above 35 up to 40 give 140, and deeper ones give 0.
                    If DiveDepth >= 0 Then
                        DiveRNT = 205
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 35 Then
                        DiveRNT = 140
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                    If DiveDepth > 40 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                ElseIf DiveStartPG = "+" Then
                    ' As in the metric branch, there is no depth test: RNT is always 220 and both
                    ' BTL values are 0.
                    DiveRNT = 220
                    DiveWStopBTL = 0
                    DiveNStopBTL = 0
                End If
            End If
            ' Copies the looked-up working values into the current dive's own fields. For a start
            ' PG that matched no letter, these are whatever values the working fields held from
            ' the previous pass or call.
            Select Case aDiveCount
                Case 1
                    aDiveRNT1 = DiveRNT
                    aDiveNStopBTL1 = DiveNStopBTL
                    aDiveWStopBTL1 = DiveWStopBTL
                    ' DiveBTMinutes now holds bottom time plus RNT. For example, 30 minutes of
                    ' bottom time and an RNT of 12 leave 42 in the shared field. The per-dive
                    ' bottom-time fields keep their own values.
                    DiveBTMinutes = DiveBTMinutes + aDiveRNT1
                Case 2
                    aDiveRNT2 = DiveRNT
                    aDiveNStopBTL2 = DiveNStopBTL
                    aDiveWStopBTL2 = DiveWStopBTL
                    DiveBTMinutes = DiveBTMinutes + aDiveRNT2
                Case 3
                    aDiveRNT3 = DiveRNT
                    aDiveNStopBTL3 = DiveNStopBTL
                    aDiveWStopBTL3 = DiveWStopBTL
                    DiveBTMinutes = DiveBTMinutes + aDiveRNT3
            End Select

            ' CalcDivePG takes no arguments, so whatever it works from reaches it through shared
            ' state. The depth, start PG and bottom-time-plus-RNT for this dive are all in place
            ' by the time it runs. The value in DivePG after the call is what gets stored below as
            ' this dive's end PG.
            If DivePG <> "+" Then
                CalcDivePG()
            End If

            ' Stores the end PG for the current dive and shows it in that dive's end PG combo box.
            ' For dives 1 and 2 this write is not only for display, because the same box is read
            ' as the following dive's start PG on the next pass.
            Select Case aDiveCount
                Case 1
                    aEndDivePG1 = DivePG
                    Form1.EndPGComboBox1.Text = aEndDivePG1
                    ' After dive 1, the value of DepthNumericUpDown1 goes into aDiveDepth and
                    ' DoNextMaxDepth is called. The label for dive 2's profile then shows
                    ' aDiveMaxDepth as it stands after that call, prefixed with "<= ", so a value
                    ' of 18 appears as "<= 18".
                    aDiveDepth = Form1.DepthNumericUpDown1.Value
                    DoNextMaxDepth()
                    Form1.ProfMinDepthLabel2.Text = "<= " & aDiveMaxDepth
                Case 2
                    aEndDivePG2 = DivePG
                    Form1.EndPGComboBox2.Text = aEndDivePG2
                    aDiveDepth = Form1.DepthNumericUpDown2.Value
                    DoNextMaxDepth()
                    ' The same step after dive 2 uses DepthNumericUpDown2 and fills the label for
                    ' dive 3.
                    Form1.ProfMinDepthLabel3.Text = "<= " & aDiveMaxDepth
                Case 3
                    ' Dive 3 has no following dive, so only its end PG is stored and shown, and no
                    ' max-depth label is updated.
                    aEndDivePG3 = DivePG
                    Form1.EndPGComboBox3.Text = aEndDivePG3
            End Select
' The label is reached both by the GoTo from a zero-depth dive and by normal flow after a
' looked-up dive, so the code below runs on every pass.
CalculateRNTandBTL_Exit:
            ' Only a zero-depth dive still has DiveDepth 0 here; a looked-up dive had a non-zero
            ' depth and skips this block. A zero-depth dive's end PG is set equal to its start PG,
            ' and since that box feeds the next pass, the following dive starts from the same PG.
            ' Example: if dive 2 has depth 0 and started at "C", EndPGComboBox2 becomes "C" and
            ' dive 3 starts at "C". Its RNT and BTL fields keep the zeros from the reset at the
            ' top.
            If DiveDepth = 0 Then
                Select Case aDiveCount
                    Case 1
                        aEndDivePG1 = aDiveStartPG1
                        Form1.EndPGComboBox1.Text = aEndDivePG1
                    Case 2
                        aEndDivePG2 = aDiveStartPG2
                        Form1.EndPGComboBox2.Text = aEndDivePG2
                    Case 3
                        aEndDivePG3 = aDiveStartPG3
                        Form1.EndPGComboBox3.Text = aEndDivePG3
                End Select
            End If
            ' Advances to the next dive; after the third pass the count becomes 4 and the loop
            ' condition ends the run.
            aDiveCount = aDiveCount + 1
        Loop While aDiveCount <= 3
    End Sub


End Module
