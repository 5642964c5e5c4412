Partial Module TablesBSAC

#Region "Calculate Remaining No Time & Bottom Time Limit"

    ''' <summary>
    ''' Works out the table limits for dives 1 to 3 in order. Each dive's start group is the end
    ''' group the previous pass wrote to the form, so the dives must be worked in this order. A
    ''' change to dive 1 reaches dives 2 and 3 only through a full run of this routine.
    ''' </summary>
    Public Sub CalculateRNTandBTL()

        ' aTotalDiveTime only carries the chosen dive's bottom time, in minutes, from the Select
        ' Case below into DiveBTMinutes. It is overwritten on every pass and not read anywhere
        ' after the case that sets it, so nothing from one dive's time reaches the next dive
        ' through it.
        Dim aTotalDiveTime As Double

        ' The per-dive maximum depths and limits are cleared here. aDiveRNT1 to aDiveRNT3, which
        ' are added to the bottom time further down, are not cleared.
        aMaxDepth1 = 0
        ' Clearing dive 2's and dive 3's maximum depth matters because the copy block near the end
        ' of the loop writes these slots only when that dive has a depth. A dive left at 0 m
        ' therefore keeps this 0 rather than a maximum left from an earlier run of the routine.
        aMaxDepth2 = 0
        aMaxDepth3 = 0

        ' The dive 1 slots are always overwritten on pass 1, because the copy for dive 1 has no
        ' depth test. Clearing them only covers the time between here and that copy. Dives 2 and 3
        ' rely on these zeros whenever their depth is 0.
        aDiveNStopBTL1 = 0  'Clear Data
        aDiveNStopBTL2 = 0  'Clear Data
        aDiveNStopBTL3 = 0  'Clear Data

        ' The with-stop limits follow the same rule as the no-stop limits above: a dive 2 or 3
        ' with no depth ends the routine with 0 here, because the guarded copy never runs for it.
        aDiveWStopBTL1 = 0  'Clear Data
        aDiveWStopBTL2 = 0  'Clear Data
        aDiveWStopBTL3 = 0  'Clear Data

        ' Do ... Loop While tests at the end, so the body runs exactly three times, once per dive,
        ' whatever the depths are.
        aDiveCount = 1 'Dive 1

        ' aDiveCount chooses which dive's inputs are loaded, which slots receive the lookup
        ' results and which form controls are written. It takes the values 1, 2 and 3 in turn, and
        ' the loop ends once it reaches 4.
        Do

            ' The three start groups are re-read on every pass rather than once before the loop.
            ' Passes 1 and 2 write EndPGComboBox1 and EndPGComboBox2 further down, and moving
            ' these reads out of the loop would give dives 2 and 3 the group that was on the form
            ' before this run.
            aDiveStartPG1 = Form1.StartPGComboBox.Text
            ' aDiveStartPG2 and aDiveStartPG3 are read on pass 1 as well, but each is used as
            ' DiveStartPG only on the pass for its own dive. By then the previous pass has already
            ' written the combo box that it comes from.
            aDiveStartPG2 = Form1.EndPGComboBox1.Text
            aDiveStartPG3 = Form1.EndPGComboBox2.Text

            ' Every dive starts from "A", so nothing from the previous pass's DivePG is left in
            ' place when CalcDivePG runs below.
            DivePG = "A"

            ' Each case moves one dive's depth, start group and bottom time into the shared
            ' DiveDepth, DiveStartPG and DiveBTMinutes. The table rows below test only these
            ' shared values, so everything after this Select Case works on one dive at a time.
            Select Case aDiveCount

                Case 1
                    ' Whatever this test does, the next line sets DiveDepth to aDiveDepth1. After
                    ' these two lines DiveDepth always equals aDiveDepth1, 0 included. The same
                    ' pattern holds for dives 2 and 3.
                    If aDiveDepth1 = 0 Then DiveDepth = 0
                    DiveDepth = aDiveDepth1
                    ' Dive 1 takes its start group from StartPGComboBox. Dives 2 and 3 take theirs
                    ' from the previous dive's end group combo box, as read at the top of this
                    ' pass.
                    DiveStartPG = aDiveStartPG1
                    ' TotalMinutes keeps seconds as a fraction, so 30 min 30 s gives 30.5.
                    ' ToString formats it with the current culture's decimal separator.
                    aTotalDiveTime = aDiveBottomTime1.TotalMinutes
                    DiveBTMinutes = aTotalDiveTime.ToString
                Case 2
                    If aDiveDepth2 = 0 Then DiveDepth = 0
                    ' Dive 2 takes its depth from aDiveDepth2. When it is 0, every depth test in
                    ' the table below is false, and only the "+" branch still sets the limits.
                    DiveDepth = aDiveDepth2
                    DiveStartPG = aDiveStartPG2
                    ' As for dive 1, seconds become a fraction of a minute, so 45 min 15 s gives
                    ' 45.25.
                    aTotalDiveTime = aDiveBottomTime2.TotalMinutes
                    DiveBTMinutes = aTotalDiveTime.ToString
                Case 3
                    If aDiveDepth3 = 0 Then DiveDepth = 0
                    ' Dive 3 works like dive 2. Its start group is dive 2's end group, read from
                    ' EndPGComboBox2 at the top of this pass, after pass 2 wrote it.
                    DiveDepth = aDiveDepth3
                    DiveStartPG = aDiveStartPG3
                    aTotalDiveTime = aDiveBottomTime3.TotalMinutes
                    DiveBTMinutes = aTotalDiveTime.ToString

            End Select

            ' The test is an exact match on "Metric". Any other value, including an empty one,
            ' takes the feet table below.
            If aChosenMesurement = "Metric" Then

                ' Get next Max Depth using Start Dive Pressure Group

                If DiveStartPG = "A" Then
                    ' For each group, aMaxDepth is the depth past which both limits drop to 0: 51
                    ' m here and for B and C, 48 for D, 36 for E, 27 for F and 15 for G.
                    aMaxDepth = 51

                    ' Each group's rows are plain If blocks with no Else, tested from shallow to
                    ' deep, so the last true test wins. They must stay in ascending order, or a
                    ' shallower row would overwrite a deeper one. The tests are strict, so a depth
                    ' exactly on a boundary gets the shallower row. With group A, 9 m gives 243
                    ' and 376, while 9.5 m gives 122 and 201.
                    If DiveDepth > 0 Then

                        ' Every row sets DiveRNT to 0. The time added to the bottom time later
                        ' comes from aDiveRNT1 to aDiveRNT3, not from this value.
                        DiveRNT = 0
                        ' 1440 is the largest value either limit takes in any row of either table.
                        ' Every group from A to G gives it for depths above 0 and up to 6 m, or up
                        ' to 19.6 ft in the feet table.
                        DiveNStopBTL = 1440
                        DiveWStopBTL = 1440

                    End If

                    ' The over 0 and over 3 rows give the same 1440 for both limits in every
                    ' group, so any depth above 0 and up to 6 m gets 1440.
                    If DiveDepth > 3 Then

                        DiveRNT = 0
                        DiveNStopBTL = 1440
                        DiveWStopBTL = 1440

                    End If

                    If DiveDepth > 6 Then

                        DiveRNT = 0
                        ' Between 6 and 9 m the groups differ the most. Group A gives 243 and 376,
                        ' B 188 and 321, C 116 and 248, D 29 and 143, E 9 and 107, F 0 and 69, and
                        ' G 0 and 27. A later group gives no more time than an earlier one at this
                        ' depth.
                        DiveNStopBTL = 243
                        DiveWStopBTL = 376
                    End If

                    If DiveDepth > 9 Then

                        DiveRNT = 0
                        DiveNStopBTL = 122
                        DiveWStopBTL = 201

                    End If

                    If DiveDepth > 12 Then

                        DiveRNT = 0
                        DiveNStopBTL = 74
                        DiveWStopBTL = 136

                    End If

                    If DiveDepth > 15 Then

                        DiveRNT = 0
                        DiveNStopBTL = 51
                        DiveWStopBTL = 101

                    End If

                    If DiveDepth > 18 Then

                        DiveRNT = 0
                        ' Tracing group A at 20 m: the tests over 0, 3, 6, 9, 12, 15 and 18 are
                        ' true and the test over 21 is false. The over 18 row is therefore the
                        ' last to run, and the limits end as 37 and 77.
                        DiveNStopBTL = 37
                        DiveWStopBTL = 77

                    End If

                    If DiveDepth > 21 Then

                        DiveRNT = 0
                        DiveNStopBTL = 30
                        DiveWStopBTL = 64

                    End If

                    If DiveDepth > 24 Then

                        DiveRNT = 0
                        DiveNStopBTL = 24
                        DiveWStopBTL = 55

                    End If

                    If DiveDepth > 27 Then

                        DiveRNT = 0
                        DiveNStopBTL = 20
                        DiveWStopBTL = 47

                    End If

                    If DiveDepth > 30 Then

                        DiveRNT = 0
                        DiveNStopBTL = 17
                        DiveWStopBTL = 42

                    End If

                    If DiveDepth > 33 Then

                        DiveRNT = 0
                        DiveNStopBTL = 14
                        ' Within each group, no row gives a larger limit than the row above it, so
                        ' a deeper dive never gets more time. In every row of both tables the
                        ' with-stop limit is at least the no-stop limit.
                        DiveWStopBTL = 37

                    End If

                    If DiveDepth > 36 Then

                        DiveRNT = 0
                        DiveNStopBTL = 13
                        DiveWStopBTL = 35

                    End If

                    If DiveDepth > 39 Then

                        DiveRNT = 0
                        DiveNStopBTL = 12
                        DiveWStopBTL = 32

                    End If

                    If DiveDepth > 42 Then

                        DiveRNT = 0
                        DiveNStopBTL = 10
                        DiveWStopBTL = 30

                    End If

                    If DiveDepth > 45 Then

                        DiveRNT = 0
                        DiveNStopBTL = 9
                        DiveWStopBTL = 28

                    End If

                    If DiveDepth > 48 Then

                        DiveRNT = 0
                        DiveNStopBTL = 8
                        DiveWStopBTL = 26

                    End If

                    ' Past aMaxDepth both limits are set to 0. This is the only row where the
                    ' with-stop limit is 0.
                    If DiveDepth > 51 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        ' At 52 m group A ends with both limits at 0 while aMaxDepth stays 51. The
                        ' copy block below takes the two zeros and aMaxDepth as separate values.
                        DiveWStopBTL = 0

                    End If

                ElseIf DiveStartPG = "B" Then

                    ' Groups A, B and C share the 51 m maximum. At exactly 51 m group B still gets
                    ' 0 and 19 from the over 48 row, because the zeroing test is strict.
                    aMaxDepth = 51

                    If DiveDepth > 0 Then

                        DiveRNT = 0
                        DiveNStopBTL = 1440
                        DiveWStopBTL = 1440

                    End If

                    If DiveDepth > 3 Then

                        DiveRNT = 0
                        DiveNStopBTL = 1440
                        DiveWStopBTL = 1440

                    End If

                    If DiveDepth > 6 Then

                        DiveRNT = 0
                        DiveNStopBTL = 188
                        ' Group B at 8 m: the over 0, 3 and 6 rows run and the over 9 row does
                        ' not, so the limits end as 188 and 321.
                        DiveWStopBTL = 321

                    End If

                    If DiveDepth > 9 Then

                        DiveRNT = 0
                        DiveNStopBTL = 84
                        DiveWStopBTL = 160

                    End If

                    If DiveDepth > 12 Then

                        DiveRNT = 0
                        DiveNStopBTL = 48
                        DiveWStopBTL = 105

                    End If

                    If DiveDepth > 15 Then

                        DiveRNT = 0
                        DiveNStopBTL = 32
                        DiveWStopBTL = 76

                    End If

                    If DiveDepth > 18 Then

                        DiveRNT = 0
                        DiveNStopBTL = 23
                        DiveWStopBTL = 57

                    End If

                    If DiveDepth > 21 Then
                        DiveRNT = 0
                        DiveNStopBTL = 19
                        DiveWStopBTL = 47
                    End If

                    If DiveDepth > 24 Then

                        DiveRNT = 0
                        DiveNStopBTL = 15
                        DiveWStopBTL = 40

                    End If

                    If DiveDepth > 27 Then

                        DiveRNT = 0
                        DiveNStopBTL = 12
                        DiveWStopBTL = 35

                    End If

                    If DiveDepth > 30 Then

                        DiveRNT = 0
                        DiveNStopBTL = 10
                        DiveWStopBTL = 31

                    End If

                    If DiveDepth > 33 Then

                        DiveRNT = 0
                        DiveNStopBTL = 8
                        DiveWStopBTL = 28

                    End If

                    If DiveDepth > 36 Then

                        DiveRNT = 0
                        ' Over 36 m group B repeats the no-stop value of 8 from the row above, and
                        ' only the with-stop value falls, from 28 to 26. Depths from just over 33
                        ' m up to 39 m all get 8 minutes of no-stop time.
                        DiveNStopBTL = 8
                        DiveWStopBTL = 26

                    End If

                    If DiveDepth > 39 Then

                        DiveRNT = 0
                        ' From here group B has a no-stop limit of 0 but still a with-stop limit.
                        ' A 0 no-stop limit on its own therefore does not mean the depth is past
                        ' aMaxDepth; only both limits at 0 means that.
                        DiveNStopBTL = 0
                        DiveWStopBTL = 24

                    End If

                    If DiveDepth > 42 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        ' Tracing group B at 44 m: the over 42 row is the last true test, so the
                        ' limits are 0 and 22.
                        DiveWStopBTL = 22

                    End If

                    If DiveDepth > 45 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 21

                    End If

                    If DiveDepth > 48 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 19

                    End If

                    If DiveDepth > 51 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 0

                    End If
                ElseIf DiveStartPG = "C" Then
                    aMaxDepth = 51

                    If DiveDepth > 0 Then

                        DiveRNT = 0
                        DiveNStopBTL = 1440
                        DiveWStopBTL = 1440

                    End If

                    If DiveDepth > 3 Then

                        DiveRNT = 0
                        DiveNStopBTL = 1440
                        DiveWStopBTL = 1440

                    End If

                    If DiveDepth > 6 Then

                        DiveRNT = 0
                        ' Group C at 7 m gives 116 and 248, against 243 and 376 for group A and
                        ' 188 and 321 for group B at the same depth.
                        DiveNStopBTL = 116
                        DiveWStopBTL = 248

                    End If

                    If DiveDepth > 9 Then

                        DiveRNT = 0
                        DiveNStopBTL = 44
                        DiveWStopBTL = 112

                    End If

                    If DiveDepth > 12 Then

                        DiveRNT = 0
                        DiveNStopBTL = 24
                        DiveWStopBTL = 70

                    End If

                    If DiveDepth > 15 Then

                        DiveRNT = 0
                        DiveNStopBTL = 15
                        DiveWStopBTL = 50

                    End If

                    If DiveDepth > 18 Then

                        DiveRNT = 0
                        ' Group C at 20 m: the over 18 row wins with 10 and 37. At 22 m the over
                        ' 21 row gives 8 and 31.
                        DiveNStopBTL = 10
                        DiveWStopBTL = 37

                    End If

                    If DiveDepth > 21 Then

                        DiveRNT = 0
                        DiveNStopBTL = 8
                        DiveWStopBTL = 31

                    End If

                    If DiveDepth > 24 Then

                        DiveRNT = 0
                        ' Group C keeps no-stop time only down to 24 m; deeper rows give a
                        ' with-stop limit alone.
                        DiveNStopBTL = 0
                        DiveWStopBTL = 26

                    End If

                    If DiveDepth > 27 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 23

                    End If

                    If DiveDepth > 30 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 20

                    End If

                    If DiveDepth > 33 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 18

                    End If

                    If DiveDepth > 36 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        ' Over 36 m group C keeps the 18 of the row above. Any depth from just
                        ' over 33 m up to 39 m gets a with-stop limit of 18 and no no-stop time.
                        DiveWStopBTL = 18

                    End If

                    If DiveDepth > 39 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 16

                    End If

                    If DiveDepth > 42 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 15

                    End If

                    If DiveDepth > 45 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 14

                    End If

                    If DiveDepth > 48 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 13

                    End If

                    If DiveDepth > 51 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        ' Past 51 m, groups A to C all give 0 and 0. At exactly 51 m group C still
                        ' gets 0 and 13 from the over 48 row.
                        DiveWStopBTL = 0

                    End If
                ElseIf DiveStartPG = "D" Then
                    ' Group D stops one row shallower than A to C, so its zeroing row is the over
                    ' 48 one.
                    aMaxDepth = 48

                    If DiveDepth > 0 Then

                        DiveRNT = 0
                        DiveNStopBTL = 1440
                        DiveWStopBTL = 1440

                    End If

                    If DiveDepth > 3 Then

                        DiveRNT = 0
                        DiveNStopBTL = 1440
                        DiveWStopBTL = 1440

                    End If

                    If DiveDepth > 6 Then

                        DiveRNT = 0
                        ' Group D keeps a short no-stop time: 29 minutes between 6 and 9 m, and 8
                        ' minutes between 9 and 12 m.
                        DiveNStopBTL = 29
                        DiveWStopBTL = 143

                    End If

                    If DiveDepth > 9 Then

                        DiveRNT = 0
                        DiveNStopBTL = 8
                        DiveWStopBTL = 54

                    End If

                    If DiveDepth > 12 Then

                        DiveRNT = 0
                        ' Group D has no no-stop time below 12 m; groups E, F and G lose it at 9 m
                        ' or shallower.
                        DiveNStopBTL = 0
                        DiveWStopBTL = 32

                    End If

                    If DiveDepth > 15 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 23

                    End If

                    If DiveDepth > 18 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 18

                    End If

                    If DiveDepth > 21 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 16

                    End If

                    If DiveDepth > 24 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 13

                    End If

                    If DiveDepth > 27 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 12

                    End If

                    If DiveDepth > 30 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 10

                    End If

                    If DiveDepth > 33 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 9

                    End If

                    If DiveDepth > 36 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        ' From just over 33 m up to 45 m group D gives the same with-stop limit of
                        ' 9 on four rows in a row. Only the over 45 row lowers it to 8.
                        DiveWStopBTL = 9

                    End If

                    If DiveDepth > 39 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 9

                    End If

                    If DiveDepth > 42 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 9

                    End If

                    If DiveDepth > 45 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 8

                    End If

                    If DiveDepth > 48 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        ' At exactly 48 m group D still gives 0 and 8 from the over 45 row. The
                        ' zeroing row needs more than 48 m, which matches the aMaxDepth of 48 set
                        ' for this group.
                        DiveWStopBTL = 0

                    End If


                ElseIf DiveStartPG = "E" Then
                    ' Group E ends at 36 m, and past 9 m it has only a with-stop limit. At 10 m it
                    ' gives 0 and 38, while 7 m still gives 9 and 107.
                    aMaxDepth = 36

                    If DiveDepth > 0 Then

                        DiveRNT = 0
                        DiveNStopBTL = 1440
                        DiveWStopBTL = 1440

                    End If

                    If DiveDepth > 3 Then

                        DiveRNT = 0
                        DiveNStopBTL = 1440
                        DiveWStopBTL = 1440

                    End If

                    If DiveDepth > 6 Then

                        DiveRNT = 0
                        DiveNStopBTL = 9
                        DiveWStopBTL = 107

                    End If

                    If DiveDepth > 9 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 38

                    End If

                    If DiveDepth > 12 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 23

                    End If

                    If DiveDepth > 15 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 16

                    End If

                    If DiveDepth > 18 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 13

                    End If

                    If DiveDepth > 21 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 12

                    End If

                    If DiveDepth > 24 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 10

                    End If

                    If DiveDepth > 27 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 9

                    End If

                    If DiveDepth > 30 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 8

                    End If

                    If DiveDepth > 33 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 7

                    End If

                    If DiveDepth > 36 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        ' Group E at 35 m gets 0 and 7 from the over 33 row. At 37 m this row
                        ' gives 0 and 0.
                        DiveWStopBTL = 0

                    End If
                ElseIf DiveStartPG = "F" Then

                    ' Group F ends at 27 m. A dive with start group F at 28 m gets 0 and 0, while
                    ' the same depth gives 0 and 23 with start group C.
                    aMaxDepth = 27

                    If DiveDepth > 0 Then

                        DiveRNT = 0
                        DiveNStopBTL = 1440
                        DiveWStopBTL = 1440

                    End If

                    If DiveDepth > 3 Then

                        DiveRNT = 0
                        DiveNStopBTL = 1440
                        DiveWStopBTL = 1440

                    End If

                    If DiveDepth > 6 Then

                        DiveRNT = 0
                        ' For groups F and G the no-stop limit is 0 on every row deeper than 6 m.
                        DiveNStopBTL = 0
                        DiveWStopBTL = 69

                    End If

                    If DiveDepth > 9 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 24

                    End If

                    If DiveDepth > 12 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 14

                    End If

                    If DiveDepth > 15 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 10

                    End If

                    If DiveDepth > 18 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 8

                    End If

                    If DiveDepth > 21 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        ' The over 21 row repeats the with-stop limit of 8 from the over 18 row.
                        ' Group F therefore gives 0 and 8 for any depth above 18 m up to 24 m.
                        DiveWStopBTL = 8

                    End If
                    If DiveDepth > 24 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 7

                    End If

                    If DiveDepth > 27 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 0

                    End If
                ElseIf DiveStartPG = "G" Then
                    ' Group G has the shortest table. It ends at 15 m, and past 6 m it gives only
                    ' a with-stop limit.
                    aMaxDepth = 15

                    If DiveDepth > 0 Then

                        DiveRNT = 0
                        DiveNStopBTL = 1440
                        DiveWStopBTL = 1440

                    End If

                    If DiveDepth > 3 Then

                        DiveRNT = 0
                        DiveNStopBTL = 1440
                        DiveWStopBTL = 1440

                    End If

                    If DiveDepth > 6 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        ' Group G at 8 m gives 0 and 27, at 11 m 0 and 10, and at 14 m 0 and 6. At
                        ' 16 m the over 15 row gives 0 and 0.
                        DiveWStopBTL = 27

                    End If

                    If DiveDepth > 9 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 10

                    End If

                    If DiveDepth > 12 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 6

                    End If

                    If DiveDepth > 15 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 0

                    End If

                ElseIf DiveStartPG = "+" Then


                    ' A start group of "+" gives 0 for both limits at every depth, with no row
                    ' lookup.
                    aMaxDepth = 0
                    ' This branch sets the three values whatever DiveDepth is. So, unlike groups A
                    ' to G, a 0 m dive with start group "+" still has its limits set, to 0.
                    DiveRNT = 0
                    DiveWStopBTL = 0
                    DiveNStopBTL = 0

                End If

            Else

                ' The feet rows repeat the metric rows with the same limits. Each boundary is the
                ' metric one times 3.2808, cut down to one decimal: 9 m gives 29.53, stored as
                ' 29.5, and 42 m gives 137.79, stored as 137.7. Cutting down puts each boundary
                ' slightly shallower than the exact conversion. A depth a few hundredths of a foot
                ' below the exact value therefore already gets the deeper row.
                If DiveStartPG = "A" Then
                    ' In feet, aMaxDepth is the metric maximum converted and cut to a whole
                    ' number: 51 m gives 167.32, stored as 167. The zeroing row starts only above
                    ' 167.3, so a depth between 167 and 167.3 still gets limits even though it is
                    ' over aMaxDepth.
                    aMaxDepth = 167

                    ' Feet rows trace the same way as the metric ones. A group A dive at 100 ft
                    ' passes the over 98.4 test but not the over 108.2 test, so it ends with 17
                    ' and 42, the values group A gives between 30 and 33 m.
                    If DiveDepth > 0 Then

                        DiveRNT = 0
                        DiveNStopBTL = 1440
                        DiveWStopBTL = 1440

                    End If

                    ' 9.8 is 3 m times 3.2808, or 9.84, cut down. Like the metric over 3 row, this
                    ' row leaves both limits at 1440.
                    If DiveDepth > 9.8 Then

                        DiveRNT = 0
                        DiveNStopBTL = 1440
                        DiveWStopBTL = 1440

                    End If

                    If DiveDepth > 19.6 Then

                        DiveRNT = 0
                        ' 19.6 comes from 6 m, which is 19.68 ft. A dive at 19.65 ft, still under
                        ' 6 m, already gets 243 and 376 here, while the metric table would give
                        ' 1440 for that depth.
                        DiveNStopBTL = 243
                        DiveWStopBTL = 376
                    End If

                    If DiveDepth > 29.5 Then

                        DiveRNT = 0
                        DiveNStopBTL = 122
                        DiveWStopBTL = 201

                    End If

                    If DiveDepth > 39.3 Then

                        DiveRNT = 0
                        DiveNStopBTL = 74
                        DiveWStopBTL = 136

                    End If

                    If DiveDepth > 49.2 Then

                        DiveRNT = 0
                        DiveNStopBTL = 51
                        DiveWStopBTL = 101

                    End If

                    ' This boundary has no decimal because 18 m times 3.2808 is 59.05, which cuts
                    ' to 59.0.
                    If DiveDepth > 59 Then

                        DiveRNT = 0
                        DiveNStopBTL = 37
                        DiveWStopBTL = 77

                    End If

                    ' 68.8 is 21 m times 3.2808, which is 68.90, cut down. Group A at 70 ft gets
                    ' 30 and 64.
                    If DiveDepth > 68.8 Then

                        DiveRNT = 0
                        DiveNStopBTL = 30
                        DiveWStopBTL = 64

                    End If

                    If DiveDepth > 78.7 Then

                        DiveRNT = 0
                        DiveNStopBTL = 24
                        DiveWStopBTL = 55

                    End If

                    If DiveDepth > 88.5 Then

                        DiveRNT = 0
                        DiveNStopBTL = 20
                        DiveWStopBTL = 47

                    End If

                    If DiveDepth > 98.4 Then

                        DiveRNT = 0
                        DiveNStopBTL = 17
                        DiveWStopBTL = 42

                    End If

                    If DiveDepth > 108.2 Then

                        DiveRNT = 0
                        DiveNStopBTL = 14
                        DiveWStopBTL = 37

                    End If

                    If DiveDepth > 118.1 Then

                        DiveRNT = 0
                        DiveNStopBTL = 13
                        DiveWStopBTL = 35

                    End If

                    If DiveDepth > 127.9 Then

                        DiveRNT = 0
                        DiveNStopBTL = 12
                        DiveWStopBTL = 32

                    End If

                    ' 137.7 is the cut-down 42 m boundary. Between 137.7 and 147.6 ft group A
                    ' gives 10 and 30.
                    If DiveDepth > 137.7 Then

                        DiveRNT = 0
                        DiveNStopBTL = 10
                        DiveWStopBTL = 30

                    End If

                    If DiveDepth > 147.6 Then

                        DiveRNT = 0
                        DiveNStopBTL = 9
                        DiveWStopBTL = 28

                    End If

                    If DiveDepth > 157.4 Then

                        DiveRNT = 0
                        DiveNStopBTL = 8
                        DiveWStopBTL = 26

                    End If

                    If DiveDepth > 167.3 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 0

                    End If

                ElseIf DiveStartPG = "B" Then

                    ' Groups A, B and C share the 167 ft maximum, just as they share 51 m in the
                    ' metric table.
                    aMaxDepth = 167

                    If DiveDepth > 0 Then

                        DiveRNT = 0
                        DiveNStopBTL = 1440
                        DiveWStopBTL = 1440

                    End If

                    If DiveDepth > 9.8 Then

                        DiveRNT = 0
                        DiveNStopBTL = 1440
                        DiveWStopBTL = 1440

                    End If

                    If DiveDepth > 19.6 Then

                        DiveRNT = 0
                        DiveNStopBTL = 188
                        DiveWStopBTL = 321

                    End If

                    If DiveDepth > 29.5 Then

                        DiveRNT = 0
                        DiveNStopBTL = 84
                        DiveWStopBTL = 160

                    End If

                    If DiveDepth > 39.3 Then

                        DiveRNT = 0
                        DiveNStopBTL = 48
                        DiveWStopBTL = 105

                    End If

                    If DiveDepth > 49.2 Then

                        DiveRNT = 0
                        DiveNStopBTL = 32
                        DiveWStopBTL = 76

                    End If

                    If DiveDepth > 59 Then

                        DiveRNT = 0
                        DiveNStopBTL = 23
                        DiveWStopBTL = 57

                    End If

                    If DiveDepth > 68.8 Then

                        DiveRNT = 0
                        DiveNStopBTL = 19
                        DiveWStopBTL = 47

                    End If

                    If DiveDepth > 78.7 Then

                        DiveRNT = 0
                        DiveNStopBTL = 15
                        DiveWStopBTL = 40

                    End If

                    If DiveDepth > 88.5 Then

                        DiveRNT = 0
                        DiveNStopBTL = 12
                        DiveWStopBTL = 35

                    End If

                    If DiveDepth > 98.4 Then

                        DiveRNT = 0
                        DiveNStopBTL = 10
                        DiveWStopBTL = 31

                    End If

                    If DiveDepth > 108.2 Then

                        DiveRNT = 0
                        DiveNStopBTL = 8
                        DiveWStopBTL = 28

                    End If

                    If DiveDepth > 118.1 Then

                        DiveRNT = 0
                        DiveNStopBTL = 8
                        DiveWStopBTL = 26

                    End If

                    If DiveDepth > 127.9 Then

                        DiveRNT = 0
                        ' Group B's no-stop limit drops to 0 above 127.9 ft, the converted 39 m,
                        ' while its with-stop limit of 24 continues, as in the metric rows.
                        DiveNStopBTL = 0
                        DiveWStopBTL = 24

                    End If

                    If DiveDepth > 137.7 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 22

                    End If

                    If DiveDepth > 147.6 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 21

                    End If

                    If DiveDepth > 157.4 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 19

                    End If

                    If DiveDepth > 167.3 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 0

                    End If

                ElseIf DiveStartPG = "C" Then
                    aMaxDepth = 167

                    If DiveDepth > 0 Then

                        DiveRNT = 0
                        DiveNStopBTL = 1440
                        DiveWStopBTL = 1440

                    End If

                    If DiveDepth > 9.8 Then

                        DiveRNT = 0
                        DiveNStopBTL = 1440
                        DiveWStopBTL = 1440

                    End If

                    If DiveDepth > 19.6 Then

                        DiveRNT = 0
                        DiveNStopBTL = 116
                        DiveWStopBTL = 248

                    End If

                    If DiveDepth > 29.5 Then

                        DiveRNT = 0
                        DiveNStopBTL = 44
                        DiveWStopBTL = 112

                    End If

                    If DiveDepth > 39.3 Then

                        DiveRNT = 0
                        DiveNStopBTL = 24
                        DiveWStopBTL = 70

                    End If

                    If DiveDepth > 49.2 Then

                        DiveRNT = 0
                        DiveNStopBTL = 15
                        DiveWStopBTL = 50

                    End If

                    If DiveDepth > 59 Then

                        DiveRNT = 0
                        DiveNStopBTL = 10
                        DiveWStopBTL = 37

                    End If

                    If DiveDepth > 68.8 Then

                        DiveRNT = 0
                        DiveNStopBTL = 8
                        DiveWStopBTL = 31

                    End If

                    If DiveDepth > 78.7 Then

                        DiveRNT = 0
                        ' Group C loses its no-stop time above 78.7 ft, the converted 24 m. At 80
                        ' ft it gives 0 and 26.
                        DiveNStopBTL = 0
                        DiveWStopBTL = 26

                    End If

                    If DiveDepth > 88.5 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 23

                    End If

                    If DiveDepth > 98.4 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 20

                    End If

                    If DiveDepth > 108.2 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 18

                    End If

                    If DiveDepth > 118.1 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 18

                    End If

                    If DiveDepth > 127.9 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 16

                    End If

                    If DiveDepth > 137.7 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 15

                    End If

                    If DiveDepth > 147.6 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 14

                    End If

                    If DiveDepth > 157.4 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 13

                    End If

                    If DiveDepth > 167.3 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 0

                    End If

                ElseIf DiveStartPG = "D" Then
                    ' 48 m times 3.2808 is 157.48, so aMaxDepth is 157 and the zeroing row starts
                    ' above 157.4.
                    aMaxDepth = 157

                    If DiveDepth > 0 Then

                        DiveRNT = 0
                        DiveNStopBTL = 1440
                        DiveWStopBTL = 1440

                    End If

                    If DiveDepth > 9.8 Then

                        DiveRNT = 0
                        DiveNStopBTL = 1440
                        DiveWStopBTL = 1440

                    End If

                    If DiveDepth > 19.6 Then

                        DiveRNT = 0
                        DiveNStopBTL = 29
                        DiveWStopBTL = 143

                    End If

                    If DiveDepth > 29.5 Then

                        DiveRNT = 0
                        DiveNStopBTL = 8
                        DiveWStopBTL = 54

                    End If

                    If DiveDepth > 39.3 Then

                        DiveRNT = 0
                        ' Above 39.3 ft, the converted 12 m, group D has only a with-stop limit,
                        ' starting at 32.
                        DiveNStopBTL = 0
                        DiveWStopBTL = 32

                    End If

                    If DiveDepth > 49.2 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 23

                    End If

                    If DiveDepth > 59 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 18

                    End If

                    If DiveDepth > 68.8 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 16

                    End If

                    If DiveDepth > 78.7 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 13

                    End If

                    If DiveDepth > 88.5 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 12

                    End If

                    If DiveDepth > 98.4 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 10

                    End If

                    If DiveDepth > 108.2 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 9

                    End If

                    If DiveDepth > 118.1 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        ' As in the metric table, group D gives 9 on four rows in a row, covering
                        ' depths above 108.2 ft up to 147.6 ft.
                        DiveWStopBTL = 9

                    End If

                    If DiveDepth > 127.9 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 9

                    End If

                    If DiveDepth > 137.7 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 9

                    End If

                    If DiveDepth > 147.6 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 8

                    End If

                    If DiveDepth > 157.4 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 0

                    End If


                ElseIf DiveStartPG = "E" Then
                    ' 118 is 36 m times 3.2808, which is 118.11, cut to a whole number. The
                    ' zeroing row starts above 118.1, so a depth between 118 and 118.1 ft still
                    ' gets 0 and 7.
                    aMaxDepth = 118

                    If DiveDepth > 0 Then

                        DiveRNT = 0
                        DiveNStopBTL = 1440
                        DiveWStopBTL = 1440

                    End If

                    If DiveDepth > 9.8 Then

                        DiveRNT = 0
                        DiveNStopBTL = 1440
                        DiveWStopBTL = 1440

                    End If

                    If DiveDepth > 19.6 Then

                        DiveRNT = 0
                        DiveNStopBTL = 9
                        DiveWStopBTL = 107

                    End If

                    If DiveDepth > 29.5 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 38

                    End If

                    If DiveDepth > 39.3 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 23

                    End If

                    If DiveDepth > 49.2 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 16

                    End If

                    If DiveDepth > 59 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 13

                    End If

                    If DiveDepth > 68.8 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 12

                    End If

                    If DiveDepth > 78.7 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 10

                    End If

                    If DiveDepth > 88.5 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 9

                    End If

                    If DiveDepth > 98.4 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 8

                    End If

                    If DiveDepth > 108.2 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 7

                    End If

                    If DiveDepth > 118.1 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 0

                    End If
                ElseIf DiveStartPG = "F" Then

                    ' 88 comes from 27 m, which is 88.58 ft. The zeroing row starts above 88.5, so
                    ' a depth of 88.3 ft is over aMaxDepth but still gets 0 and 7.
                    aMaxDepth = 88

                    If DiveDepth > 0 Then

                        DiveRNT = 0
                        DiveNStopBTL = 1440
                        DiveWStopBTL = 1440

                    End If

                    If DiveDepth > 9.8 Then

                        DiveRNT = 0
                        DiveNStopBTL = 1440
                        DiveWStopBTL = 1440

                    End If

                    If DiveDepth > 19.6 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 69

                    End If

                    If DiveDepth > 29.5 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 24

                    End If

                    If DiveDepth > 39.3 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 14

                    End If

                    If DiveDepth > 49.2 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 10

                    End If

                    If DiveDepth > 59 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 8

                    End If

                    If DiveDepth > 68.8 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        ' Group F gives 8 on two rows in a row, so any depth above 59 ft up to
                        ' 78.7 ft gets 0 and 8.
                        DiveWStopBTL = 8

                    End If
                    If DiveDepth > 78.7 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 7

                    End If

                    If DiveDepth > 88.5 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 0

                    End If
                ElseIf DiveStartPG = "G" Then
                    ' 15 m times 3.2808 is 49.21, so aMaxDepth is 49 and the zeroing row starts
                    ' above 49.2.
                    aMaxDepth = 49

                    If DiveDepth > 0 Then

                        DiveRNT = 0
                        DiveNStopBTL = 1440
                        DiveWStopBTL = 1440

                    End If

                    If DiveDepth > 9.8 Then

                        DiveRNT = 0
                        DiveNStopBTL = 1440
                        DiveWStopBTL = 1440

                    End If

                    If DiveDepth > 19.6 Then

                        DiveRNT = 0
                        ' Group G at 25 ft gives 0 and 27, and at 45 ft 0 and 6. A depth above
                        ' 49.2 ft gives 0 and 0.
                        DiveNStopBTL = 0
                        DiveWStopBTL = 27

                    End If

                    If DiveDepth > 29.5 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 10

                    End If

                    If DiveDepth > 39.3 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 6

                    End If

                    If DiveDepth > 49.2 Then

                        DiveRNT = 0
                        DiveNStopBTL = 0
                        DiveWStopBTL = 0

                    End If

                ElseIf DiveStartPG = "+" Then

                    ' The feet "+" branch matches the metric one: aMaxDepth and both limits are 0
                    ' at any depth.
                    aMaxDepth = 0
                    DiveRNT = 0
                    DiveWStopBTL = 0
                    DiveNStopBTL = 0

                End If

            End If
            ' This copies the shared lookup results into the slots of the dive being worked. It
            ' must follow the table lookup and come before CalcDivePG below, because each pass
            ' overwrites the shared values.
            Select Case aDiveCount

                Case 1
                    ' For dive 1 these copies run even at 0 m. With a group from A to G, no row
                    ' then matches, so aDiveNStopBTL1 and aDiveWStopBTL1 take whatever
                    ' DiveNStopBTL and DiveWStopBTL held before this pass, and aMaxDepth1 takes
                    ' the group's maximum. A start group other than A to G or "+" enters no branch
                    ' at all, so all three copies take earlier values.
                    aMaxDepth1 = aMaxDepth
                    aDiveNStopBTL1 = DiveNStopBTL
                    aDiveWStopBTL1 = DiveWStopBTL
                    ' The minutes taken forward for this dive are its own bottom time plus its
                    ' aDiveRNT value, added before CalcDivePG runs.
                    DiveBTMinutes = DiveBTMinutes + aDiveRNT1
                Case 2
                    ' A dive 2 with no depth skips these copies, so its slots keep the zeros set
                    ' at the top of the routine rather than the group's maximum and any leftover
                    ' limits.
                    If DiveDepth <> 0 Then
                        aMaxDepth2 = aMaxDepth
                        aDiveNStopBTL2 = DiveNStopBTL
                        aDiveWStopBTL2 = DiveWStopBTL
                    End If
                    ' This addition runs whether or not dive 2 has a depth, so DiveBTMinutes
                    ' always includes aDiveRNT2 by the time CalcDivePG can run.
                    DiveBTMinutes = DiveBTMinutes + aDiveRNT2
                Case 3
                    If DiveDepth <> 0 Then
                        aMaxDepth3 = aMaxDepth
                        aDiveNStopBTL3 = DiveNStopBTL
                        aDiveWStopBTL3 = DiveWStopBTL
                    End If
                    ' Dive 3 is handled like dive 2: its slots are guarded by depth, and its
                    ' minutes always include aDiveRNT3.
                    DiveBTMinutes = DiveBTMinutes + aDiveRNT3

            End Select
            'Calculate End PG now

            If aDiveDepth1 <> 0 Then
                ' Only dive 1's depth decides whether end groups are worked out. With dive 1 at
                ' depth, dives 2 and 3 also go through CalcDivePG, and a dive with no depth is
                ' then reset by the block further down.
                CalcDivePG()

                ' DivePG is set to "A" at the top of the pass and read here after CalcDivePG. Its
                ' value at this point is taken as the end group of the dive being worked.
                Select Case aDiveCount

                    Case 1
                        ' aEndDivePG1 and EndPGComboBox1 get the same text. The reset block below
                        ' changes both together, so the field and the form still agree when the
                        ' routine ends.
                        aEndDivePG1 = DivePG
                        ' Writing dive 1's end group to EndPGComboBox1 is what gives dive 2 its
                        ' start group on the next pass.
                        Form1.EndPGComboBox1.Text = aEndDivePG1
                        'Calculate next Max Depth using End Dive Pressure Group
                        aDiveDepth = Form1.DepthNumericUpDown1.Value
                        ' aDiveDepth is taken from this dive's depth control before the call. The
                        ' next dive's label shows aDiveMaxDepth as it stands after DoNextMaxDepth,
                        ' so the call must stay ahead of the label text.
                        DoNextMaxDepth()
                        ' aDiveMaxDepth is joined as text after "<= ", so a value of 30 shows as
                        ' "<= 30".
                        Form1.ProfMinDepthLabel2.Text = "<= " & aDiveMaxDepth
                    Case 2
                        ' aEndDivePG2 comes from CalcDivePG for dive 2, whose start group was dive
                        ' 1's end group. A change to dive 1 therefore reaches this value within
                        ' the same run.
                        aEndDivePG2 = DivePG
                        Form1.EndPGComboBox2.Text = aEndDivePG2
                        'Calculate next Max Depth using End Dive Pressure Group
                        aDiveDepth = Form1.DepthNumericUpDown2.Value
                        ' Dive 2's end group goes to EndPGComboBox2, which becomes dive 3's start
                        ' group, and ProfMinDepthLabel3 shows the depth for dive 3.
                        DoNextMaxDepth()
                        Form1.ProfMinDepthLabel3.Text = "<= " & aDiveMaxDepth
                    ' Dive 3 has no following dive, so there is no next maximum depth and no label
                    ' to set.
                    Case 3
                        ' EndPGComboBox3 is written on pass 3, but no pass of this routine reads
                        ' it back.
                        aEndDivePG3 = DivePG
                        Form1.EndPGComboBox3.Text = aEndDivePG3

                End Select
            End If

            ' This runs after the CalcDivePG block, so for a dive with no depth the end group is
            ' set back to its start group even if one was just worked out. The group then passes
            ' unchanged to the next dive.
            If DiveDepth = 0 Then 'No more dives

                ' When dive 1 has no depth, the CalcDivePG block is skipped on every pass. A dive
                ' 2 or 3 that does have a depth then gets no new end group from this run, and its
                ' end group combo box keeps the text it already showed.
                Select Case aDiveCount

                    Case 1
                        ' aDiveStartPG1 is the text read from StartPGComboBox at the top of this
                        ' pass.
                        aEndDivePG1 = aDiveStartPG1
                        ' Because pass 2 reads EndPGComboBox1 as dive 2's start group, a 0 m dive
                        ' 1 hands its own start group on to dive 2 unchanged.
                        Form1.EndPGComboBox1.Text = aEndDivePG1
                    Case 2
                        aEndDivePG2 = aDiveStartPG2
                        ' For a 0 m dive 2, EndPGComboBox2 carries dive 2's start group, which
                        ' itself came from EndPGComboBox1, on to dive 3. With dives 1 and 2 both
                        ' at 0 m, dive 3 starts from the group in StartPGComboBox.
                        Form1.EndPGComboBox2.Text = aEndDivePG2
                    Case 3
                        aEndDivePG3 = aDiveStartPG3
                        ' A 0 m dive 3 shows its start group as its end group, the same rule as
                        ' for the two dives before it.
                        Form1.EndPGComboBox3.Text = aEndDivePG3

                End Select

            End If

            ' After pass 3 aDiveCount becomes 4, the loop test fails, and aDiveCount stays at 4
            ' when the routine returns.
            aDiveCount = aDiveCount + 1

        Loop While aDiveCount <= 3

    End Sub

#End Region

End Module
