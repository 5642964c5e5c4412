Option Explicit On
Option Strict Off

Imports System.Data.SqlServerCe
Imports System.Math
Imports Microsoft.Win32

Partial Module TablesNAUI

    ''' <summary>
    ''' Fills the residual nitrogen time and both bottom-time limits for up to three dives, then
    ''' writes each dive's ending pressure group back to the form. The dives must be handled in
    ''' order 1, 2, 3, because each later dive reads its starting group from the end-group box the
    ''' dive before it has just filled. Everything goes through module-level fields and Form1
    ''' controls; nothing is returned.
    ''' </summary>
    Public Sub CalculateRNTandBTL()

        ' All nine outputs start at zero, so a dive skipped as empty reports 0 rather than a value
        ' left from an earlier call.
        aDiveRNT1 = 0
        aDiveRNT2 = 0
        aDiveRNT3 = 0
        aDiveNStopBTL1 = 0
        aDiveNStopBTL2 = 0
        aDiveNStopBTL3 = 0
        aDiveWStopBTL1 = 0
        aDiveWStopBTL2 = 0
        aDiveWStopBTL3 = 0

        ' aDiveCount is declared outside this method and is set back to 1 on every call. Each call
        ' therefore redoes all three dives from the first instead of continuing where an earlier
        ' call stopped. The same counter drives every Select Case in the loop body, which is how
        ' one pass picks out the fields of one dive.
        aDiveCount = 1

        ' The counter starts at 1 and the loop stops when it reaches 4, so exactly three passes
        ' run. An empty dive does not stop the dives after it.
        Do Until aDiveCount >= 4

            ' These are read again on every pass, not once before the loop. Pass 1 writes
            ' EndPGComboBox1 and pass 2 writes EndPGComboBox2, and these reads pick up the new
            ' values. Moving them above the loop would start dives 2 and 3 from whatever the boxes
            ' held before the call.
            aDiveStartPG1 = Form1.StartPGComboBox.Text
            ' On the first pass these two reads take whatever the end-group boxes held before the
            ' call, but dive 1 does not use them. By the time pass 2 or 3 uses its value, the box
            ' has been read again after the previous pass wrote it.
            aDiveStartPG2 = Form1.EndPGComboBox1.Text
            aDiveStartPG3 = Form1.EndPGComboBox2.Text

            ' DivePG is set back to "-" at the start of each pass. An end group that CalcDivePG
            ' produced for the previous dive therefore does not reach the "+" test further down in
            ' this pass.
            DivePG = "-"

            ' The per-dive inputs are copied into the shared working fields DiveDepth, DiveStartPG
            ' and DiveBTMinutes, so the single table lookup below serves all three dives. Only
            ' these fields, plus aChosenMesurement, feed the lookup.
            Select Case aDiveCount

                Case 1

                    ' A depth of exactly 0 marks the dive as not planned. The table lookup and the
                    ' end-group step are skipped, and CheckEmptyDive carries the starting group
                    ' through as the ending group. This dive's RNT and limits stay at the 0 set
                    ' above.
                    If aDiveDepth1 = 0 Then
                        ' This must be set before the jump, because CheckEmptyDive tests
                        ' DiveDepth, not aDiveDepth1. Without it, the depth left by the previous
                        ' dive would make that block skip the carry-over.
                        DiveDepth = 0
                        ' The jump lands on CheckEmptyDive near the end of the loop body. It skips
                        ' the table, the copy into the per-dive fields, the CalcDivePG call,
                        ' DoNextMaxDepth and the next-maximum-depth label.
                        GoTo CheckEmptyDive

                    Else
                        ' The depth is used as entered, with no unit conversion. The same number
                        ' is compared against metre thresholds or feet thresholds depending only
                        ' on aChosenMesurement, so 40 means 40 m in one table and 40 ft in the
                        ' other.
                        DiveDepth = aDiveDepth1
                        ' Dive 1 starts from the group picked in StartPGComboBox. Dives 2 and 3
                        ' start from the end group of the dive before them.
                        DiveStartPG = aDiveStartPG1
                        ' TotalMinutes is a Double. Passing it through its string and CInt rounds
                        ' it to the nearest whole minute, and an exact half goes to the even
                        ' minute (42.5 gives 42, 43.5 gives 44). A bottom time whose minutes
                        ' exceed the Integer range throws an OverflowException.
                        DiveBTMinutes = CInt(aDiveBottomTime1.TotalMinutes.ToString)
                    End If

                Case 2

                    ' The rules are the same as for dive 1. A 0 depth here still runs the
                    ' carry-over for dive 2, and dive 3 is still processed afterwards.
                    If aDiveDepth2 = 0 Then
                        DiveDepth = 0
                        ' DiveStartPG and DiveBTMinutes are left as the previous pass set them,
                        ' and nothing between here and the label reads them.
                        GoTo CheckEmptyDive

                    Else
                        DiveDepth = aDiveDepth2
                        ' aDiveStartPG2 was read from EndPGComboBox1 at the top of this pass,
                        ' after pass 1 wrote it. It holds dive 1's end group, or dive 1's own
                        ' starting group if dive 1 was empty.
                        DiveStartPG = aDiveStartPG2
                        DiveBTMinutes = CInt(aDiveBottomTime2.TotalMinutes.ToString)
                    End If

                Case 3
                    ' A zero depth for dive 3 only carries EndPGComboBox2's group into
                    ' EndPGComboBox3, since no later dive reads it.
                    If aDiveDepth3 = 0 Then
                        DiveDepth = 0
                        GoTo CheckEmptyDive

                    Else
                        DiveDepth = aDiveDepth3
                        ' Dive 3 starts from EndPGComboBox2, which pass 2 wrote just before this
                        ' pass.
                        DiveStartPG = aDiveStartPG3
                        DiveBTMinutes = CInt(aDiveBottomTime3.TotalMinutes.ToString)
                    End If

            End Select

            ' Only the exact string "Metric" selects the metre table. Any other value, including
            ' an empty one, uses the feet table in the Else branch.
            If aChosenMesurement = "Metric" Then

                ' Each starting group has a ladder of separate If blocks, not ElseIf. Every band
                ' whose threshold is below the depth assigns in turn, so the deepest matching band
                ' wins. The blocks must stay in rising depth order, because reordering them
                ' changes the result. The tests are strict, so a depth exactly on a boundary uses
                ' the shallower band: 12 m takes the first row and 12.5 m takes the second.
                ' Example: start group C at 18 m matches the 0, 12 and 15 bands but not 18, which
                ' gives RNT 17, 63 minutes with a safety stop and 38 without.
                If DiveStartPG = "-" Then

                    ' The "-" group carries RNT 0 in every band, and its limits are the largest of
                    ' any group for the same depth. If the depth is below zero, no band here
                    ' matches. DiveRNT and both limits then keep whatever the previous dive or an
                    ' earlier call left, because nothing resets those three on each pass. The same
                    ' happens when the starting group matches none of the letters listed.
                    If DiveDepth > 0 Then
                        DiveRNT = 0
                        DiveWStopBTL = 150
                        DiveNStopBTL = 130
                    End If

                    ' Example at 13 m from "-": the 0 and 12 bands match and the 15 band does not.
                    ' The result is RNT 0, 100 minutes with a stop and 80 without.
                    If DiveDepth > 12 Then
                        DiveRNT = 0
                        DiveWStopBTL = 100
                        DiveNStopBTL = 80
                    End If

                    If DiveDepth > 15 Then
                        DiveRNT = 0
                        DiveWStopBTL = 80
                        DiveNStopBTL = 55
                    End If

                    ' A depth of 19 m matches this band. A depth of exactly 18 m does not, and
                    ' keeps the 15 band's 80 and 55.
                    If DiveDepth > 18 Then
                        DiveRNT = 0
                        DiveWStopBTL = 70
                        DiveNStopBTL = 45
                    End If

                    If DiveDepth > 21 Then
                        DiveRNT = 0
                        DiveWStopBTL = 60
                        DiveNStopBTL = 35
                    End If

                    If DiveDepth > 24 Then
                        DiveRNT = 0
                        DiveWStopBTL = 50
                        DiveNStopBTL = 25
                    End If

                    If DiveDepth > 27 Then
                        DiveRNT = 0
                        DiveWStopBTL = 40
                        DiveNStopBTL = 22
                    End If

                    If DiveDepth > 30 Then
                        DiveRNT = 0
                        DiveWStopBTL = 30
                        DiveNStopBTL = 15
                    End If

                    If DiveDepth > 33 Then
                        DiveRNT = 0
                        DiveWStopBTL = 30
                        DiveNStopBTL = 12
                    End If

                    ' Depths above 36 m, up to and including 40 m, end on this band because the 40
                    ' m test is also strict. So 40 m gives 25 and 8, while 40.5 m goes on to the
                    ' zero row below.
                    If DiveDepth > 36 Then
                        DiveRNT = 0
                        DiveWStopBTL = 25
                        DiveNStopBTL = 8
                    End If


                    ' Beyond 40 m the table has no entry, so RNT and both limits are all 0 for
                    ' every group that has this band.
                    If DiveDepth > 40 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If

                ElseIf DiveStartPG = "A" Then


                    ' In group A, each row's limits equal the "-" limits for the same band minus
                    ' that row's RNT. Here that is 150 − 7 = 143 and 130 − 7 = 123. In the next
                    ' band it is 100 − 6 = 94 and 80 − 6 = 74.
                    If DiveDepth > 0 Then
                        DiveRNT = 7
                        DiveWStopBTL = 143
                        DiveNStopBTL = 123
                    End If

                    If DiveDepth > 12 Then
                        DiveRNT = 6
                        DiveWStopBTL = 94
                        DiveNStopBTL = 74
                    End If

                    If DiveDepth > 15 Then
                        DiveRNT = 5
                        DiveWStopBTL = 75
                        DiveNStopBTL = 50
                    End If

                    ' Example at 20 m from A: this is the last band that matches, giving RNT 4 and
                    ' limits 70 − 4 = 66 and 45 − 4 = 41, the "-" limits for the same band less
                    ' the RNT.
                    If DiveDepth > 18 Then
                        DiveRNT = 4
                        DiveWStopBTL = 66
                        DiveNStopBTL = 41
                    End If

                    If DiveDepth > 21 Then
                        DiveRNT = 4
                        DiveWStopBTL = 56
                        DiveNStopBTL = 31
                    End If

                    If DiveDepth > 24 Then
                        DiveRNT = 3
                        DiveWStopBTL = 47
                        DiveNStopBTL = 22
                    End If

                    If DiveDepth > 27 Then
                        DiveRNT = 3
                        DiveWStopBTL = 37
                        DiveNStopBTL = 19
                    End If

                    ' A depth of exactly 30 m does not pass this test, so from A it keeps the 27 m
                    ' row: RNT 3, 37 with a stop and 19 without.
                    If DiveDepth > 30 Then
                        DiveRNT = 3
                        DiveWStopBTL = 27
                        DiveNStopBTL = 12
                    End If

                    If DiveDepth > 33 Then
                        DiveRNT = 3
                        DiveWStopBTL = 27
                        DiveNStopBTL = 9
                    End If

                    If DiveDepth > 36 Then
                        DiveRNT = 3
                        DiveWStopBTL = 22
                        DiveNStopBTL = 5
                    End If


                    If DiveDepth > 40 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If

                ElseIf DiveStartPG = "B" Then

                    ' Group B follows the same subtraction as A in this row and the 12 m row: 150
                    ' − 17 = 133 and 130 − 17 = 113, then 100 − 13 = 87 and 80 − 13 = 67.
                    If DiveDepth > 0 Then
                        DiveRNT = 17
                        DiveWStopBTL = 133
                        DiveNStopBTL = 113
                    End If

                    If DiveDepth > 12 Then
                        DiveRNT = 13
                        DiveWStopBTL = 87
                        DiveNStopBTL = 67
                    End If

                    If DiveDepth > 15 Then
                        DiveRNT = 11
                        DiveWStopBTL = 69
                        DiveNStopBTL = 44
                    End If

                    If DiveDepth > 18 Then
                        DiveRNT = 9
                        DiveWStopBTL = 61
                        DiveNStopBTL = 36
                    End If

                    If DiveDepth > 21 Then
                        DiveRNT = 8
                        DiveWStopBTL = 52
                        DiveNStopBTL = 27
                    End If

                    If DiveDepth > 24 Then
                        DiveRNT = 7
                        DiveWStopBTL = 43
                        DiveNStopBTL = 18
                    End If

                    If DiveDepth > 27 Then
                        DiveRNT = 7
                        DiveWStopBTL = 33
                        DiveNStopBTL = 15
                    End If

                    If DiveDepth > 30 Then
                        DiveRNT = 6
                        DiveWStopBTL = 24
                        DiveNStopBTL = 9
                    End If

                    If DiveDepth > 33 Then
                        DiveRNT = 6
                        DiveWStopBTL = 24
                        DiveNStopBTL = 6
                    End If

                    ' Above 36 m and up to 40 m from B, the limits are 25 − 6 = 19 with a stop and
                    ' 8 − 6 = 2 without.
                    If DiveDepth > 36 Then
                        DiveRNT = 6
                        DiveWStopBTL = 19
                        DiveNStopBTL = 2
                    End If


                    If DiveDepth > 40 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If

                ElseIf DiveStartPG = "C" Then

                    If DiveDepth > 0 Then
                        DiveRNT = 25
                        DiveWStopBTL = 125
                        DiveNStopBTL = 105
                    End If

                    If DiveDepth > 12 Then
                        DiveRNT = 21
                        DiveWStopBTL = 79
                        DiveNStopBTL = 59
                    End If

                    If DiveDepth > 15 Then
                        DiveRNT = 17
                        DiveWStopBTL = 63
                        DiveNStopBTL = 38
                    End If

                    If DiveDepth > 18 Then
                        DiveRNT = 15
                        DiveWStopBTL = 55
                        DiveNStopBTL = 30
                    End If

                    If DiveDepth > 21 Then
                        DiveRNT = 13
                        DiveWStopBTL = 47
                        DiveNStopBTL = 22
                    End If

                    If DiveDepth > 24 Then
                        DiveRNT = 11
                        DiveWStopBTL = 39
                        DiveNStopBTL = 14
                    End If

                    If DiveDepth > 27 Then
                        DiveRNT = 10
                        DiveWStopBTL = 30
                        DiveNStopBTL = 12
                    End If

                    If DiveDepth > 30 Then
                        DiveRNT = 10
                        DiveWStopBTL = 30
                        DiveNStopBTL = 5
                    End If

                    If DiveDepth > 33 Then
                        DiveRNT = 9
                        DiveWStopBTL = 21
                        DiveNStopBTL = 3
                    End If

                    ' Here the no-stop limit reaches 0 exactly, since the "-" row has 8 and 8 − 8
                    ' = 0. Meanwhile 25 − 8 = 17 minutes remain with a stop.
                    If DiveDepth > 36 Then
                        DiveRNT = 8
                        DiveWStopBTL = 17
                        DiveNStopBTL = 0
                    End If


                    If DiveDepth > 40 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If

                ElseIf DiveStartPG = "D" Then

                    If DiveDepth > 0 Then
                        DiveRNT = 37
                        DiveWStopBTL = 113
                        DiveNStopBTL = 93
                    End If

                    If DiveDepth > 12 Then
                        DiveRNT = 29
                        DiveWStopBTL = 71
                        DiveNStopBTL = 51
                    End If

                    If DiveDepth > 15 Then
                        DiveRNT = 24
                        DiveWStopBTL = 56
                        DiveNStopBTL = 31
                    End If

                    If DiveDepth > 18 Then
                        DiveRNT = 20
                        DiveWStopBTL = 50
                        DiveNStopBTL = 25
                    End If

                    If DiveDepth > 21 Then
                        DiveRNT = 18
                        DiveWStopBTL = 42
                        DiveNStopBTL = 17
                    End If

                    If DiveDepth > 24 Then
                        DiveRNT = 16
                        DiveWStopBTL = 34
                        DiveNStopBTL = 9
                    End If

                    If DiveDepth > 27 Then
                        DiveRNT = 14
                        DiveWStopBTL = 26
                        DiveNStopBTL = 8
                    End If

                    ' From D at 32 m, the limits are 30 − 13 = 17 with a stop and 15 − 13 = 2
                    ' without.
                    If DiveDepth > 30 Then
                        DiveRNT = 13
                        DiveWStopBTL = 17
                        DiveNStopBTL = 2
                    End If

                    ' Above 33 m and up to 36 m from D, the stop limit is 30 − 12 = 18 and the
                    ' no-stop limit is 12 − 12 = 0.
                    If DiveDepth > 33 Then
                        DiveRNT = 12
                        DiveWStopBTL = 18
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 36 Then
                        DiveRNT = 11
                        DiveWStopBTL = 14
                        DiveNStopBTL = 0
                    End If


                    If DiveDepth > 40 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If

                ElseIf DiveStartPG = "E" Then


                    If DiveDepth > 0 Then
                        DiveRNT = 49
                        DiveWStopBTL = 101
                        DiveNStopBTL = 81
                    End If

                    If DiveDepth > 12 Then
                        DiveRNT = 38
                        DiveWStopBTL = 62
                        DiveNStopBTL = 42
                    End If

                    If DiveDepth > 15 Then
                        DiveRNT = 30
                        DiveWStopBTL = 50
                        DiveNStopBTL = 25
                    End If

                    If DiveDepth > 18 Then
                        DiveRNT = 26
                        DiveWStopBTL = 44
                        DiveNStopBTL = 19
                    End If

                    If DiveDepth > 21 Then
                        DiveRNT = 23
                        DiveWStopBTL = 37
                        DiveNStopBTL = 12
                    End If

                    If DiveDepth > 24 Then
                        DiveRNT = 20
                        DiveWStopBTL = 30
                        DiveNStopBTL = 5
                    End If

                    If DiveDepth > 27 Then
                        DiveRNT = 18
                        DiveWStopBTL = 22
                        DiveNStopBTL = 4
                    End If

                    ' This is the first E band with no no-stop time. 15 − 16 would be negative, so
                    ' 0 is stored, while 30 − 16 = 14 minutes remain with a stop.
                    If DiveDepth > 30 Then
                        DiveRNT = 16
                        DiveWStopBTL = 14
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 33 Then
                        DiveRNT = 15
                        DiveWStopBTL = 14
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 36 Then
                        DiveRNT = 13
                        DiveWStopBTL = 12
                        DiveNStopBTL = 0
                    End If


                    If DiveDepth > 40 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If

                ElseIf DiveStartPG = "F" Then

                    ' Group F's first row gives 150 − 61 = 89 with a stop and 130 − 61 = 69
                    ' without.
                    If DiveDepth > 0 Then
                        DiveRNT = 61
                        DiveWStopBTL = 89
                        DiveNStopBTL = 69
                    End If

                    If DiveDepth > 12 Then
                        DiveRNT = 47
                        DiveWStopBTL = 53
                        DiveNStopBTL = 33
                    End If

                    If DiveDepth > 15 Then
                        DiveRNT = 36
                        DiveWStopBTL = 44
                        DiveNStopBTL = 19
                    End If

                    If DiveDepth > 18 Then
                        DiveRNT = 31
                        DiveWStopBTL = 39
                        DiveNStopBTL = 24
                    End If

                    If DiveDepth > 21 Then
                        DiveRNT = 28
                        DiveWStopBTL = 32
                        DiveNStopBTL = 7
                    End If

                    If DiveDepth > 24 Then
                        DiveRNT = 24
                        DiveWStopBTL = 26
                        DiveNStopBTL = 1
                    End If

                    ' From F above 27 m and up to 30 m, the limits are 40 − 22 = 18 with a stop
                    ' and 22 − 22 = 0 without.
                    If DiveDepth > 27 Then
                        DiveRNT = 22
                        DiveWStopBTL = 18
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 30 Then
                        DiveRNT = 20
                        DiveWStopBTL = 10
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 33 Then
                        DiveRNT = 18
                        DiveWStopBTL = 12
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 36 Then
                        DiveRNT = 16
                        DiveWStopBTL = 14
                        DiveNStopBTL = 0
                    End If


                    If DiveDepth > 40 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If

                ElseIf DiveStartPG = "G" Then


                    If DiveDepth > 0 Then
                        DiveRNT = 73
                        DiveWStopBTL = 77
                        DiveNStopBTL = 57
                    End If

                    If DiveDepth > 12 Then
                        DiveRNT = 56
                        DiveWStopBTL = 44
                        DiveNStopBTL = 24
                    End If

                    If DiveDepth > 15 Then
                        DiveRNT = 44
                        DiveWStopBTL = 36
                        DiveNStopBTL = 11
                    End If

                    If DiveDepth > 18 Then
                        DiveRNT = 37
                        DiveWStopBTL = 33
                        DiveNStopBTL = 8
                    End If

                    If DiveDepth > 21 Then
                        DiveRNT = 32
                        DiveWStopBTL = 28
                        DiveNStopBTL = 3
                    End If

                    If DiveDepth > 24 Then
                        DiveRNT = 29
                        DiveWStopBTL = 21
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 27 Then
                        DiveRNT = 26
                        DiveWStopBTL = 14
                        DiveNStopBTL = 0
                    End If

                    ' Above 30 m, G's stop limit is 30 − 24 = 6. The same 6 recurs in the next two
                    ' bands, where 30 − 24 and 25 − 19 also give 6.
                    If DiveDepth > 30 Then
                        DiveRNT = 24
                        DiveWStopBTL = 6
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 33 Then
                        DiveRNT = 24
                        DiveWStopBTL = 6
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 36 Then
                        DiveRNT = 19
                        DiveWStopBTL = 6
                        DiveNStopBTL = 0
                    End If


                    If DiveDepth > 40 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If

                ElseIf DiveStartPG = "H" Then


                    If DiveDepth > 0 Then
                        DiveRNT = 87
                        DiveWStopBTL = 63
                        DiveNStopBTL = 43
                    End If

                    If DiveDepth > 12 Then
                        DiveRNT = 66
                        DiveWStopBTL = 34
                        DiveNStopBTL = 14
                    End If

                    If DiveDepth > 15 Then
                        DiveRNT = 52
                        DiveWStopBTL = 28
                        DiveNStopBTL = 3
                    End If

                    ' From H above 18 m and up to 21 m, the limits are 70 − 43 = 27 with a stop
                    ' and 45 − 43 = 2 without.
                    If DiveDepth > 18 Then
                        DiveRNT = 43
                        DiveWStopBTL = 27
                        DiveNStopBTL = 2
                    End If

                    If DiveDepth > 21 Then
                        DiveRNT = 38
                        DiveWStopBTL = 22
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 24 Then
                        DiveRNT = 33
                        DiveWStopBTL = 12
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 27 Then
                        DiveRNT = 30
                        DiveWStopBTL = 10
                        DiveNStopBTL = 0
                    End If

                    ' Above 30 m, only 3 minutes with a stop remain from H, from 30 − 27.
                    If DiveDepth > 30 Then
                        DiveRNT = 27
                        DiveWStopBTL = 3
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 33 Then
                        DiveRNT = 25
                        DiveWStopBTL = 3
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 36 Then
                        DiveRNT = 22
                        DiveWStopBTL = 3
                        DiveNStopBTL = 0
                    End If


                    If DiveDepth > 40 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If

                ElseIf DiveStartPG = "I" Then


                    If DiveDepth > 0 Then
                        DiveRNT = 101
                        DiveWStopBTL = 49
                        DiveNStopBTL = 29
                    End If

                    If DiveDepth > 12 Then
                        DiveRNT = 76
                        DiveWStopBTL = 24
                        DiveNStopBTL = 4
                    End If

                    If DiveDepth > 15 Then
                        DiveRNT = 61
                        DiveWStopBTL = 19
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 18 Then
                        DiveRNT = 50
                        DiveWStopBTL = 19
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 21 Then
                        DiveRNT = 43
                        DiveWStopBTL = 17
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 24 Then
                        DiveRNT = 38
                        DiveWStopBTL = 12
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 27 Then
                        DiveRNT = 34
                        DiveWStopBTL = 6
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 30 Then
                        DiveRNT = 31
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 33 Then
                        DiveRNT = 28
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 36 Then
                        DiveRNT = 25
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If


                    If DiveDepth > 40 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If

                ElseIf DiveStartPG = "J" Then


                    ' Deeper than 30 m, group J has no entry and all three values are 0.
                    If DiveDepth > 0 Then
                        DiveRNT = 116
                        DiveWStopBTL = 34
                        DiveNStopBTL = 14
                    End If

                    If DiveDepth > 12 Then
                        DiveRNT = 87
                        DiveWStopBTL = 13
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 15 Then
                        DiveRNT = 70
                        DiveWStopBTL = 13
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 18 Then
                        DiveRNT = 57
                        DiveWStopBTL = 13
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 21 Then
                        DiveRNT = 48
                        DiveWStopBTL = 12
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 24 Then
                        DiveRNT = 43
                        DiveWStopBTL = 7
                        DiveNStopBTL = 0
                    End If

                    ' From J above 27 m and up to 30 m, the RNT is 38 and 40 − 38 = 2 minutes
                    ' remain with a stop.
                    If DiveDepth > 27 Then
                        DiveRNT = 38
                        DiveWStopBTL = 2
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 30 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 33 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 36 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If


                    If DiveDepth > 40 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If

                ElseIf DiveStartPG = "K" Then

                    ' Where the subtraction from the "-" limit would go below zero, the table
                    ' holds 0. In this first band, 150 − 138 = 12 with a stop, and 130 − 138 gives
                    ' 0 without one. Deeper than 27 m, group K has no entry and all three values
                    ' are 0.
                    If DiveDepth > 0 Then
                        DiveRNT = 138
                        DiveWStopBTL = 12
                        DiveNStopBTL = 0
                    End If

                    ' From K at 13 m, 100 − 99 leaves 1 minute with a stop.
                    If DiveDepth > 12 Then
                        DiveRNT = 99
                        DiveWStopBTL = 1
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 15 Then
                        DiveRNT = 79
                        DiveWStopBTL = 1
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 18 Then
                        DiveRNT = 64
                        DiveWStopBTL = 1
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 21 Then
                        DiveRNT = 54
                        DiveWStopBTL = 1
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 24 Then
                        DiveRNT = 47
                        DiveWStopBTL = 1
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 27 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 30 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 33 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 36 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If


                    If DiveDepth > 40 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If


                ElseIf DiveStartPG = "L" Then


                    ' Group L leaves no bottom time at any depth, and only the RNT varies. Deeper
                    ' than 27 m the RNT is 0 as well.
                    If DiveDepth > 0 Then
                        ' L's RNT of 161 exceeds even the largest "-" limit of 150, so both limits
                        ' are 0 from the first band on.
                        DiveRNT = 161
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 12 Then
                        DiveRNT = 111
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 15 Then
                        DiveRNT = 88
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 18 Then
                        DiveRNT = 72
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 21 Then
                        DiveRNT = 61
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 24 Then
                        DiveRNT = 53
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 27 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 30 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 33 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 36 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If


                    If DiveDepth > 40 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If

                ElseIf DiveStartPG = "+" Then
                    ' The "+" group takes one fixed set of values at any depth, even a negative
                    ' one, and both limits are 0.
                    DiveRNT = 220
                    DiveWStopBTL = 0
                    DiveNStopBTL = 0

                End If


            Else

                ' This is the feet table, with the same ladder layout and strict thresholds as the
                ' metric one. Each feet threshold lines up with a metre threshold, from 40 ft with
                ' 12 m up to 130 ft with 40 m. Most groups carry the same numbers in matching
                ' bands, so an edit to one table usually has to be made in the other as well.
                ' Example: start group B at 55 ft matches the 0, 40 and 50 bands, which gives RNT
                ' 11, 69 minutes with a stop and 44 without.
                If DiveStartPG = "-" Then

                    ' Example at 30 ft from "-": only this band matches, giving RNT 0, 150 with a
                    ' stop and 130 without.
                    If DiveDepth > 0 Then
                        DiveRNT = 0
                        DiveWStopBTL = 150
                        DiveNStopBTL = 130
                    End If

                    ' Example at 45 ft from "-": the 0 and 40 ft bands match and the 50 ft band
                    ' does not. The result is RNT 0, 100 and 80, the same values that 13 m gives
                    ' in the metric table.
                    If DiveDepth > 40 Then
                        DiveRNT = 0
                        DiveWStopBTL = 100
                        DiveNStopBTL = 80
                    End If

                    If DiveDepth > 50 Then
                        DiveRNT = 0
                        DiveWStopBTL = 80
                        DiveNStopBTL = 55
                    End If

                    If DiveDepth > 60 Then
                        DiveRNT = 0
                        DiveWStopBTL = 70
                        DiveNStopBTL = 45
                    End If

                    If DiveDepth > 70 Then
                        DiveRNT = 0
                        DiveWStopBTL = 60
                        DiveNStopBTL = 35
                    End If

                    If DiveDepth > 80 Then
                        DiveRNT = 0
                        DiveWStopBTL = 50
                        DiveNStopBTL = 25
                    End If

                    If DiveDepth > 90 Then
                        DiveRNT = 0
                        DiveWStopBTL = 40
                        DiveNStopBTL = 22
                    End If

                    If DiveDepth > 100 Then
                        DiveRNT = 0
                        DiveWStopBTL = 30
                        DiveNStopBTL = 15
                    End If

                    If DiveDepth > 110 Then
                        DiveRNT = 0
                        DiveWStopBTL = 30
                        DiveNStopBTL = 12
                    End If

                    ' Depths above 120 ft, up to and including 130 ft, end here. So 130 ft gives
                    ' 25 and 8, and 131 ft moves on to the zero row below.
                    If DiveDepth > 120 Then
                        DiveRNT = 0
                        DiveWStopBTL = 25
                        DiveNStopBTL = 8
                    End If

                    ' Beyond 130 ft the table has no entry, so RNT and both limits are all 0.
                    If DiveDepth > 130 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If

                ElseIf DiveStartPG = "A" Then


                    If DiveDepth > 0 Then
                        DiveRNT = 7
                        DiveWStopBTL = 143
                        DiveNStopBTL = 123
                    End If

                    If DiveDepth > 40 Then
                        DiveRNT = 6
                        DiveWStopBTL = 94
                        DiveNStopBTL = 74
                    End If

                    If DiveDepth > 50 Then
                        DiveRNT = 5
                        DiveWStopBTL = 75
                        DiveNStopBTL = 50
                    End If

                    ' Example at 65 ft from A: this is the last matching band, giving RNT 4, 66
                    ' with a stop and 41 without.
                    If DiveDepth > 60 Then
                        DiveRNT = 4
                        DiveWStopBTL = 66
                        DiveNStopBTL = 41
                    End If

                    If DiveDepth > 70 Then
                        DiveRNT = 4
                        DiveWStopBTL = 56
                        DiveNStopBTL = 31
                    End If

                    If DiveDepth > 80 Then
                        DiveRNT = 3
                        DiveWStopBTL = 47
                        DiveNStopBTL = 22
                    End If

                    If DiveDepth > 90 Then
                        DiveRNT = 3
                        DiveWStopBTL = 37
                        DiveNStopBTL = 19
                    End If

                    ' A depth of exactly 100 ft fails this strict test, so from A it keeps the 90
                    ' ft row: 3, 37 and 19.
                    If DiveDepth > 100 Then
                        DiveRNT = 3
                        DiveWStopBTL = 27
                        DiveNStopBTL = 12
                    End If

                    If DiveDepth > 110 Then
                        DiveRNT = 3
                        DiveWStopBTL = 27
                        DiveNStopBTL = 9
                    End If

                    If DiveDepth > 120 Then
                        DiveRNT = 3
                        DiveWStopBTL = 22
                        DiveNStopBTL = 5
                    End If

                    If DiveDepth > 130 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If

                ElseIf DiveStartPG = "B" Then

                    If DiveDepth > 0 Then
                        DiveRNT = 17
                        DiveWStopBTL = 133
                        DiveNStopBTL = 113
                    End If

                    If DiveDepth > 40 Then
                        DiveRNT = 13
                        DiveWStopBTL = 87
                        DiveNStopBTL = 67
                    End If

                    If DiveDepth > 50 Then
                        DiveRNT = 11
                        DiveWStopBTL = 69
                        DiveNStopBTL = 44
                    End If

                    If DiveDepth > 60 Then
                        DiveRNT = 9
                        DiveWStopBTL = 61
                        DiveNStopBTL = 36
                    End If

                    If DiveDepth > 70 Then
                        DiveRNT = 8
                        DiveWStopBTL = 52
                        DiveNStopBTL = 27
                    End If

                    If DiveDepth > 80 Then
                        DiveRNT = 7
                        DiveWStopBTL = 43
                        DiveNStopBTL = 18
                    End If

                    If DiveDepth > 90 Then
                        DiveRNT = 7
                        DiveWStopBTL = 33
                        DiveNStopBTL = 15
                    End If

                    If DiveDepth > 100 Then
                        DiveRNT = 6
                        DiveWStopBTL = 24
                        DiveNStopBTL = 9
                    End If

                    If DiveDepth > 110 Then
                        DiveRNT = 6
                        DiveWStopBTL = 24
                        DiveNStopBTL = 6
                    End If

                    ' From B above 120 ft and up to 130 ft, the result is RNT 6, 19 and 2, the
                    ' same as the metric band above 36 m.
                    If DiveDepth > 120 Then
                        DiveRNT = 6
                        DiveWStopBTL = 19
                        DiveNStopBTL = 2
                    End If

                    If DiveDepth > 130 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If

                ElseIf DiveStartPG = "C" Then

                    If DiveDepth > 0 Then
                        DiveRNT = 25
                        DiveWStopBTL = 125
                        DiveNStopBTL = 105
                    End If

                    If DiveDepth > 40 Then
                        DiveRNT = 21
                        DiveWStopBTL = 79
                        DiveNStopBTL = 59
                    End If

                    If DiveDepth > 50 Then
                        DiveRNT = 17
                        DiveWStopBTL = 63
                        DiveNStopBTL = 38
                    End If

                    If DiveDepth > 60 Then
                        DiveRNT = 15
                        DiveWStopBTL = 55
                        DiveNStopBTL = 30
                    End If

                    If DiveDepth > 70 Then
                        DiveRNT = 13
                        DiveWStopBTL = 47
                        DiveNStopBTL = 22
                    End If

                    If DiveDepth > 80 Then
                        DiveRNT = 11
                        DiveWStopBTL = 39
                        DiveNStopBTL = 14
                    End If

                    If DiveDepth > 90 Then
                        DiveRNT = 10
                        DiveWStopBTL = 30
                        DiveNStopBTL = 12
                    End If

                    If DiveDepth > 100 Then
                        DiveRNT = 10
                        DiveWStopBTL = 30
                        DiveNStopBTL = 5
                    End If

                    If DiveDepth > 110 Then
                        DiveRNT = 9
                        DiveWStopBTL = 21
                        DiveNStopBTL = 3
                    End If

                    ' From C above 120 ft, the no-stop limit is 0 and 17 minutes remain with a
                    ' stop.
                    If DiveDepth > 120 Then
                        DiveRNT = 8
                        DiveWStopBTL = 17
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 130 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If

                ElseIf DiveStartPG = "D" Then

                    If DiveDepth > 0 Then
                        DiveRNT = 37
                        DiveWStopBTL = 113
                        DiveNStopBTL = 93
                    End If

                    If DiveDepth > 40 Then
                        DiveRNT = 29
                        DiveWStopBTL = 71
                        DiveNStopBTL = 51
                    End If

                    If DiveDepth > 50 Then
                        DiveRNT = 24
                        DiveWStopBTL = 56
                        DiveNStopBTL = 31
                    End If

                    If DiveDepth > 60 Then
                        DiveRNT = 20
                        DiveWStopBTL = 50
                        DiveNStopBTL = 25
                    End If

                    If DiveDepth > 70 Then
                        DiveRNT = 18
                        DiveWStopBTL = 42
                        DiveNStopBTL = 17
                    End If

                    If DiveDepth > 80 Then
                        DiveRNT = 16
                        DiveWStopBTL = 34
                        DiveNStopBTL = 9
                    End If

                    If DiveDepth > 90 Then
                        DiveRNT = 14
                        DiveWStopBTL = 26
                        DiveNStopBTL = 8
                    End If

                    ' Example at 105 ft from D: this band is the last match, giving RNT 13, 17
                    ' with a stop and 2 without.
                    If DiveDepth > 100 Then
                        DiveRNT = 13
                        DiveWStopBTL = 17
                        DiveNStopBTL = 2
                    End If

                    If DiveDepth > 110 Then
                        DiveRNT = 12
                        DiveWStopBTL = 18
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 120 Then
                        DiveRNT = 11
                        DiveWStopBTL = 14
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 130 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If

                ElseIf DiveStartPG = "E" Then


                    If DiveDepth > 0 Then
                        DiveRNT = 49
                        DiveWStopBTL = 101
                        DiveNStopBTL = 81
                    End If

                    If DiveDepth > 40 Then
                        DiveRNT = 38
                        DiveWStopBTL = 62
                        DiveNStopBTL = 42
                    End If

                    If DiveDepth > 50 Then
                        DiveRNT = 30
                        DiveWStopBTL = 50
                        DiveNStopBTL = 25
                    End If

                    If DiveDepth > 60 Then
                        DiveRNT = 26
                        DiveWStopBTL = 44
                        DiveNStopBTL = 19
                    End If

                    If DiveDepth > 70 Then
                        DiveRNT = 23
                        DiveWStopBTL = 37
                        DiveNStopBTL = 12
                    End If

                    If DiveDepth > 80 Then
                        DiveRNT = 20
                        DiveWStopBTL = 30
                        DiveNStopBTL = 5
                    End If

                    If DiveDepth > 90 Then
                        DiveRNT = 18
                        DiveWStopBTL = 22
                        DiveNStopBTL = 4
                    End If

                    ' From E above 100 ft, the no-stop limit drops to 0 and stays there in the
                    ' deeper bands, while the stop limit and the RNT keep changing.
                    If DiveDepth > 100 Then
                        DiveRNT = 16
                        DiveWStopBTL = 14
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 110 Then
                        DiveRNT = 15
                        DiveWStopBTL = 14
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 120 Then
                        DiveRNT = 13
                        DiveWStopBTL = 12
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 130 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If

                ElseIf DiveStartPG = "F" Then

                    If DiveDepth > 0 Then
                        DiveRNT = 61
                        DiveWStopBTL = 89
                        DiveNStopBTL = 69
                    End If

                    If DiveDepth > 40 Then
                        DiveRNT = 47
                        DiveWStopBTL = 53
                        DiveNStopBTL = 33
                    End If

                    If DiveDepth > 50 Then
                        DiveRNT = 36
                        DiveWStopBTL = 44
                        DiveNStopBTL = 19
                    End If

                    If DiveDepth > 60 Then
                        DiveRNT = 31
                        DiveWStopBTL = 39
                        DiveNStopBTL = 24
                    End If

                    If DiveDepth > 70 Then
                        DiveRNT = 28
                        DiveWStopBTL = 32
                        DiveNStopBTL = 7
                    End If

                    If DiveDepth > 80 Then
                        DiveRNT = 24
                        DiveWStopBTL = 26
                        DiveNStopBTL = 1
                    End If

                    ' From F above 90 ft there is no no-stop time left. Only the stop limit and
                    ' the RNT vary in the deeper bands.
                    If DiveDepth > 90 Then
                        DiveRNT = 22
                        DiveWStopBTL = 18
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 100 Then
                        DiveRNT = 20
                        DiveWStopBTL = 10
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 110 Then
                        DiveRNT = 18
                        DiveWStopBTL = 12
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 120 Then
                        DiveRNT = 16
                        DiveWStopBTL = 14
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 130 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If

                ElseIf DiveStartPG = "G" Then


                    If DiveDepth > 0 Then
                        DiveRNT = 73
                        DiveWStopBTL = 77
                        DiveNStopBTL = 57
                    End If

                    If DiveDepth > 40 Then
                        DiveRNT = 56
                        DiveWStopBTL = 44
                        DiveNStopBTL = 24
                    End If

                    If DiveDepth > 50 Then
                        DiveRNT = 44
                        DiveWStopBTL = 36
                        DiveNStopBTL = 11
                    End If

                    If DiveDepth > 60 Then
                        DiveRNT = 37
                        DiveWStopBTL = 33
                        DiveNStopBTL = 8
                    End If

                    If DiveDepth > 70 Then
                        DiveRNT = 32
                        DiveWStopBTL = 28
                        DiveNStopBTL = 3
                    End If

                    ' G loses its no-stop time above 80 ft, one band earlier than F does.
                    If DiveDepth > 80 Then
                        DiveRNT = 29
                        DiveWStopBTL = 21
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 90 Then
                        DiveRNT = 26
                        DiveWStopBTL = 14
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 100 Then
                        DiveRNT = 24
                        DiveWStopBTL = 6
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 110 Then
                        DiveRNT = 24
                        DiveWStopBTL = 6
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 120 Then
                        DiveRNT = 19
                        DiveWStopBTL = 6
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 130 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If

                ElseIf DiveStartPG = "H" Then


                    If DiveDepth > 0 Then
                        DiveRNT = 87
                        DiveWStopBTL = 63
                        DiveNStopBTL = 43
                    End If

                    If DiveDepth > 40 Then
                        DiveRNT = 66
                        DiveWStopBTL = 34
                        DiveNStopBTL = 14
                    End If

                    If DiveDepth > 50 Then
                        DiveRNT = 52
                        DiveWStopBTL = 28
                        DiveNStopBTL = 3
                    End If

                    If DiveDepth > 60 Then
                        DiveRNT = 43
                        DiveWStopBTL = 27
                        DiveNStopBTL = 2
                    End If

                    ' From H above 70 ft, the no-stop limit is 0 in this band and every deeper
                    ' one.
                    If DiveDepth > 70 Then
                        DiveRNT = 38
                        DiveWStopBTL = 22
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 80 Then
                        DiveRNT = 33
                        DiveWStopBTL = 12
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 90 Then
                        DiveRNT = 30
                        DiveWStopBTL = 10
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 100 Then
                        DiveRNT = 27
                        DiveWStopBTL = 3
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 110 Then
                        DiveRNT = 25
                        DiveWStopBTL = 3
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 120 Then
                        DiveRNT = 22
                        DiveWStopBTL = 3
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 130 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If

                ElseIf DiveStartPG = "I" Then


                    If DiveDepth > 0 Then
                        DiveRNT = 101
                        DiveWStopBTL = 49
                        DiveNStopBTL = 29
                    End If

                    If DiveDepth > 40 Then
                        DiveRNT = 76
                        DiveWStopBTL = 24
                        DiveNStopBTL = 4
                    End If

                    If DiveDepth > 50 Then
                        DiveRNT = 61
                        DiveWStopBTL = 19
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 60 Then
                        DiveRNT = 50
                        DiveWStopBTL = 19
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 70 Then
                        DiveRNT = 43
                        DiveWStopBTL = 17
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 80 Then
                        DiveRNT = 38
                        DiveWStopBTL = 12
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 90 Then
                        DiveRNT = 34
                        DiveWStopBTL = 6
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 100 Then
                        DiveRNT = 31
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 110 Then
                        DiveRNT = 28
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 120 Then
                        DiveRNT = 25
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 130 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If

                ElseIf DiveStartPG = "J" Then


                    ' Deeper than 100 ft, group J has no entry and all three values are 0.
                    If DiveDepth > 0 Then
                        DiveRNT = 116
                        DiveWStopBTL = 34
                        DiveNStopBTL = 14
                    End If

                    If DiveDepth > 40 Then
                        DiveRNT = 87
                        DiveWStopBTL = 13
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 50 Then
                        DiveRNT = 70
                        DiveWStopBTL = 13
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 60 Then
                        DiveRNT = 57
                        DiveWStopBTL = 13
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 70 Then
                        DiveRNT = 48
                        DiveWStopBTL = 12
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 80 Then
                        DiveRNT = 43
                        DiveWStopBTL = 7
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 90 Then
                        DiveRNT = 38
                        DiveWStopBTL = 2
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 100 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 120 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 130 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If


                ElseIf DiveStartPG = "K" Then


                    ' Deeper than 90 ft, group K has no entry and all three values are 0.
                    If DiveDepth > 0 Then
                        DiveRNT = 138
                        DiveWStopBTL = 12
                        DiveNStopBTL = 0
                    End If

                    ' Example at 45 ft from K: RNT 99, with 1 minute left with a stop and none
                    ' without.
                    If DiveDepth > 40 Then
                        DiveRNT = 99
                        DiveWStopBTL = 1
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 50 Then
                        DiveRNT = 79
                        DiveWStopBTL = 1
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 60 Then
                        DiveRNT = 64
                        DiveWStopBTL = 1
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 70 Then
                        DiveRNT = 54
                        DiveWStopBTL = 1
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 80 Then
                        DiveRNT = 47
                        DiveWStopBTL = 1
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 90 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 100 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 110 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 120 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 130 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If


                ElseIf DiveStartPG = "L" Then


                    ' As in the metric table, group L leaves no bottom time at any depth. Deeper
                    ' than 90 ft the RNT is 0 as well.
                    If DiveDepth > 0 Then
                        DiveRNT = 161
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 40 Then
                        DiveRNT = 111
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 50 Then
                        DiveRNT = 88
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 60 Then
                        DiveRNT = 72
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 70 Then
                        DiveRNT = 61
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 80 Then
                        DiveRNT = 53
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 90 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 100 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 110 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 120 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If

                    If DiveDepth > 130 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If

                ElseIf DiveStartPG = "+" Then
                    ' The "+" group takes one fixed set of values at any depth, and both limits
                    ' are 0.
                    DiveRNT = 161
                    DiveWStopBTL = 0
                    DiveNStopBTL = 0

                End If

            End If

            ' Each result is copied to its own dive's fields here, because DiveRNT and both limits
            ' are reused on the next pass.
            Select Case aDiveCount

                Case 1
                    aDiveRNT1 = DiveRNT
                    aDiveNStopBTL1 = DiveNStopBTL
                    aDiveWStopBTL1 = DiveWStopBTL
                    ' This adds the dive's RNT to its actual bottom time before CalcDivePG is
                    ' called, so DiveBTMinutes holds the sum at that point, not the bare bottom
                    ' time. Example: 30 minutes at 18 m from group C gives 30 + 17 = 47.
                    DiveBTMinutes = DiveBTMinutes + aDiveRNT1

                Case 2
                    aDiveRNT2 = DiveRNT
                    aDiveNStopBTL2 = DiveNStopBTL
                    aDiveWStopBTL2 = DiveWStopBTL
                    ' Example for dive 2: 25 minutes at 20 m starting from B matches B's 18 m band
                    ' with RNT 9, so CalcDivePG sees 25 + 9 = 34.
                    DiveBTMinutes = DiveBTMinutes + aDiveRNT2

                Case 3
                    aDiveRNT3 = DiveRNT
                    aDiveNStopBTL3 = DiveNStopBTL
                    aDiveWStopBTL3 = DiveWStopBTL
                    ' Dive 3's sum is formed the same way. With a "-" start the RNT is 0, so the
                    ' sum equals the rounded bottom time.
                    DiveBTMinutes = DiveBTMinutes + aDiveRNT3

            End Select

            ' DivePG still holds the "-" set at the top of the pass here, so CalcDivePG is called
            ' for every dive that reaches this point.
            If DivePG <> "+" Then
                ' Whatever DivePG holds after this call is copied to the dive's end-group field
                ' and box below. If the call leaves DivePG unchanged, that value is the "-" set at
                ' the top of the pass.
                CalcDivePG()
            End If

            Select Case aDiveCount

                Case 1
                    ' The field and the box receive the same group, and it is the box that pass 2
                    ' reads back as its starting group.
                    aEndDivePG1 = DivePG
                    ' Writing the end group into this box is what hands it to dive 2, which reads
                    ' EndPGComboBox1 as its starting group on the next pass.
                    Form1.EndPGComboBox1.Text = aEndDivePG1
                    ' The next maximum depth is taken from the form's depth control, not from
                    ' aDiveDepth1. aDiveDepth is set just before DoNextMaxDepth, and aDiveMaxDepth
                    ' is read just after it.
                    aDiveDepth = Form1.DepthNumericUpDown1.Value
                    DoNextMaxDepth()
                    ' The label for the next dive's profile shows the result as an upper bound,
                    ' for example "<= 18".
                    Form1.ProfMinDepthLabel2.Text = "<= " & aDiveMaxDepth

                Case 2
                    aEndDivePG2 = DivePG
                    ' This box becomes dive 3's starting group on the next pass.
                    Form1.EndPGComboBox2.Text = aEndDivePG2
                    ' Dive 2's next maximum depth comes from DepthNumericUpDown2, and the result
                    ' is shown on the label for dive 3's profile.
                    aDiveDepth = Form1.DepthNumericUpDown2.Value
                    DoNextMaxDepth()
                    ' The label shows aDiveMaxDepth as left by the DoNextMaxDepth call just above.
                    ' The & operator turns any number into text.
                    Form1.ProfMinDepthLabel3.Text = "<= " & aDiveMaxDepth

                ' Dive 3 only writes its end group. There is no fourth dive, so no next maximum
                ' depth is worked out.
                Case 3
                    ' Dive 3's end group goes to the field and to EndPGComboBox3, which no later
                    ' pass reads.
                    aEndDivePG3 = DivePG
                    Form1.EndPGComboBox3.Text = aEndDivePG3

            End Select

' This point is reached by the jump from an empty dive and also by falling through after a planned
' one. For a planned dive, DiveDepth is not zero, so the block below is skipped.
CheckEmptyDive:
            If DiveDepth = 0 Then

                ' An empty dive passes its starting group through unchanged. For example, an empty
                ' dive 2 that started at D leaves "D" in EndPGComboBox2, so dive 3 also starts
                ' from D. The next-maximum-depth labels are not touched on this path and keep
                ' their earlier text.
                Select Case aDiveCount

                    Case 1
                        ' For dive 1, the carried group is the choice in StartPGComboBox. Writing
                        ' it to EndPGComboBox1 still hands it to dive 2.
                        aEndDivePG1 = aDiveStartPG1
                        Form1.EndPGComboBox1.Text = aEndDivePG1

                    Case 2
                        ' If dives 1 and 2 are both empty, aDiveStartPG2 holds StartPGComboBox's
                        ' group, which dive 1 carried into EndPGComboBox1. That same group now
                        ' reaches EndPGComboBox2 and becomes dive 3's start.
                        aEndDivePG2 = aDiveStartPG2
                        Form1.EndPGComboBox2.Text = aEndDivePG2

                    Case 3
                        ' An empty dive 3 copies EndPGComboBox2's group, as read at the top of
                        ' this pass, into EndPGComboBox3.
                        aEndDivePG3 = aDiveStartPG3
                        Form1.EndPGComboBox3.Text = aEndDivePG3

                End Select

            End If

            ' The increment sits after the label so the jump from an empty dive also advances.
            ' Moving it above CheckEmptyDive would make an empty dive repeat forever.
            aDiveCount = aDiveCount + 1

        Loop


    End Sub

End Module
