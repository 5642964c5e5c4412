''' <summary>
''' Works out the start group, residual and bottom-time limits, oxygen exposure and end group for up
''' to three successive dives on the main form. All values pass through shared module-level
''' variables and form controls rather than parameters. DoTable_Calculations is the entry point: it
''' can first pull the previous logged dive from the grid and carry its group and oxygen value
''' across the surface interval through PG_AfterSI and O2_AfterSI. It then calls DoEAD,
''' CalculateRNTandBTL, DoMaxO2ppTime and DoCheckForMesages in that order, because each later step
''' reads values an earlier one leaves behind. CalculateRNTandBTL chains the dives by reading each
''' dive's start group from the combo box the previous pass wrote, and calls CalcDivePG for each end
''' group. The remaining routines set captions, combo-box choices, a total-time label and the
''' end-of-dive progress bars.
''' </summary>
Module TablesSSI
    ''' <summary>
    ''' Runs one full calculation. When the last-dive box is ticked, it first sets the start group
    ''' and start oxygen value from the previous logged dive and the surface interval. The per-dive
    ''' steps and the label updates then run whether or not the box is ticked. The call order
    ''' matters: DoEAD must replace the depths before CalculateRNTandBTL looks them up, the start
    ''' oxygen chain must be filled before DoMaxO2ppTime reads aDiveStartO21 to aDiveStartO23, and
    ''' DoCheckForMesages reads the stop and warning left by the last CalcDivePG call.
    ''' </summary>
    Public Sub DoTable_Calculations()
        If Form1.GetLastDiveInfoCheckBox.Checked = True Then
            ' Index 0 is the first log entry and -1 means nothing is selected. Neither has an
            ' earlier dive to read, so both take the defaults in the Else branch.
            If Form1.DiveLogsListBox.SelectedIndex > 0 Then
                ' The seven reads below rely on the grid's current row following this step back to
                ' the previous record. MoveNextItem afterwards steps forward again, so the record
                ' being edited is current once the reads are done; moving either click would read
                ' the wrong row.
                DiveSiteBindingNavigator.MovePreviousItem.PerformClick()
                ' The end group and end oxygen value come from the columns with the 03 suffix, so
                ' the previous record's third dive is what carries over. TimeOut marks the moment
                ' the surface interval starts counting.
                aLastDivePG = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileEndPG03").Value
                ' The end oxygen value is the starting point that O2_AfterSI halves over the
                ' surface interval.
                aLastDiveO2 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileEndO203").Value
                aLastDiveTimeOut = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileTimeOut").Value
                aLastDiveMaxDepth = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileDepth01").Value
                aLastTotalHours = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileTotalDivedHours").Value
                aLastTotalMinutes = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileTotalDivedMinutes").Value
                ' The table name read here is compared with aTableUsed further down to decide
                ' whether the old group may be carried over at all.
                aLastOrganizationUsed = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileTablesUsed").Value

                DiveSiteBindingNavigator.MoveNextItem.PerformClick()
            Else
                ' Defaults when there is no earlier dive: no group, zero oxygen, a time out at
                ' midnight of a fixed base date, zero totals, and the current table choice. A time
                ' in on any later day therefore gives an interval of a day or more, and because
                ' the table names match, the mismatch message below does not fire on this path.
                aLastDivePG = "-"
                aLastDiveO2 = 0
                aLastDiveTimeOut = "09/03/1960 00:00:00"
                aLastDiveMaxDepth = 0
                aLastTotalHours = 0
                aLastTotalMinutes = 0
                aLastOrganizationUsed = aTableUsed
            End If
            ' A negative interval means the new dive starts before the last one ended. That falls
            ' outside the 0 to 1 day test below, and O2_AfterSI gives 0 start O2.
            aDiveSurfaceInterval1 = Form1.TimeInDateTimePicker.Value.Subtract(aLastDiveTimeOut)
            ' Only an interval from zero up to, but not including, one day is shown and seeds the
            ' start oxygen value. For example, a time out of 14:00 and a time in of 16:30 on the
            ' same day give 150 minutes, a TotalDays of about 0.104, which passes.
            If aDiveSurfaceInterval1.TotalDays >= 0 And aDiveSurfaceInterval1.TotalDays < 1 Then
                ' The interval's hh:mm:ss text is appended to the same fixed base date used for
                ' the default time out, so the picker shows the interval as a time of day; the
                ' string is converted to a Date on assignment.
                Form1.SurfaceIntervalDateTimePicker.Value = "09/03/1960 " & aDiveSurfaceInterval1.ToString
                ' This value, and the zero set in the Else branch, are both replaced further down
                ' by DiveStartO2 once O2_AfterSI has run.
                Form1.StartO2NumericUpDown.Value = aLastDiveO2
            Else
                Form1.SurfaceIntervalDateTimePicker.Value = "09/03/1960 00:00:00"
                Form1.StartO2NumericUpDown.Value = 0
            End If
            ' The total minutes are taken even when the interval was rejected above, so PG_AfterSI
            ' and O2_AfterSI still see its full length. Two days give 2880 minutes, which drops
            ' any group to "-" and divides the oxygen value by 2 to the power 32.
            SerfaceTimeTotalMinutes = aDiveSurfaceInterval1.TotalMinutes
            ' Groups from a different table are not carried over. With only an OK button the
            ' message returns OK and aLastDivePG is cleared; PG_AfterSI is not run on this path,
            ' so the start group combo box keeps whatever it already showed.
            If Not aLastOrganizationUsed = aTableUsed Then
                If MessageBox.Show("The Last Dive " & aPGLable & " Will Not Be Used Becouse The Last Dive Used Different Tables" & Environment.NewLine & "The Current Start " & aPGLable & " Will Be Used", "Table Calculation Conflict", MessageBoxButtons.OK, MessageBoxIcon.Information) = DialogResult.OK Then
                    aLastDivePG = "-"
                End If
            Else
                ' Same table: the previous end group is decayed over SerfaceTimeTotalMinutes and
                ' the result becomes this dive's start group.
                PG_AfterSI()
                ' CalculateRNTandBTL later re-reads this combo box rather than aDiveStartPG1, so
                ' whatever text the box holds when it runs is the start group the tables use.
                Form1.StartPGComboBox.Text = aDiveStartPG1
            End If
            ' The oxygen carry-over runs whichever table was used, since it depends only on the
            ' previous end value and the interval, not on the group.
            O2_AfterSI()
            ' Overwrites the value set in the interval test above. For an interval of a day or
            ' more, the decay alone brings it close to 0, since 1440 minutes is 16 halvings.
            Form1.StartO2NumericUpDown.Value = DiveStartO2
        End If
        ' VB string equality treats Nothing and the empty string alike, so a blank combo box also
        ' gets "-", the no-group entry that the lookups below recognise.
        If Form1.StartPGComboBox.Text = Nothing Then
            Form1.StartPGComboBox.Text = "-"
        End If
        ' DoEAD replaces aDiveDepth1 to aDiveDepth3 with their computed EAD values and sets each
        ' dive's aDiveO2ppN and aDiveO2ExpN, which the oxygen chain below and CalculateRNTandBTL
        ' then use.
        DoEAD()
        ' The oxygen value is chained through the three dives: each end value is that dive's start
        ' plus its exposure, and the next dive starts from it. With a start of 10 and exposures of
        ' 22.2, 5 and 0, the three end controls hold 32.2, 37.2 and 37.2.
        aDiveStartO21 = Form1.StartO2NumericUpDown.Value
        ' Each sum must stay within the control's Minimum and Maximum, or setting Value raises
        ' ArgumentOutOfRangeException. DoO2Exposure gives an exposure of 101 for any dive above
        ' 1.6, which already exceeds 100 on its own.
        Form1.EndO2NumericUpDown1.Value = aDiveStartO21 + aDiveO2Exp1
        aDiveStartO22 = Form1.EndO2NumericUpDown1.Value
        Form1.EndO2NumericUpDown2.Value = aDiveStartO22 + aDiveO2Exp2
        aDiveStartO23 = Form1.EndO2NumericUpDown2.Value
        Form1.EndO2NumericUpDown3.Value = aDiveStartO23 + aDiveO2Exp3
        ' CalculateRNTandBTL fills the RNT and bottom-time-limit variables and the end-group combo
        ' boxes. DoMaxO2ppTime must follow it, because its only effect is to lower the limits that
        ' pass has just set.
        CalculateRNTandBTL()
        DoMaxO2ppTime()
        ' The labels show the limits after DoMaxO2ppTime may have cut them to the oxygen headroom,
        ' not the raw table values.
        Form1.DiveRNTLabel1.Text = aDiveRNT1
        Form1.DiveRNTLabel2.Text = aDiveRNT2
        Form1.DiveRNTLabel3.Text = aDiveRNT3

        ' Both limits are written for each dive, even though DoLabels hides the with-stop label
        ' for dive 1.
        Form1.DiveNStopBTLLabel1.Text = aDiveNStopBTL1
        Form1.DiveWStopBTLLabel1.Text = aDiveWStopBTL1
        Form1.DiveNStopBTLLabel2.Text = aDiveNStopBTL2
        Form1.DiveWStopBTLLabel2.Text = aDiveWStopBTL2
        Form1.DiveNStopBTLLabel3.Text = aDiveNStopBTL3
        Form1.DiveWStopBTLLabel3.Text = aDiveWStopBTL3
        ' Shows the stop or deco message for the last evaluated dive, then clears DiveStop and
        ' DiveWarning so the next run starts from zero.
        DoCheckForMesages()

    End Sub

    ''' <summary>
    ''' Turns the previous dive's end group into this dive's start group after
    ''' SerfaceTimeTotalMinutes at the surface. Each letter has its own ladder of minute thresholds.
    ''' The Ifs are not exclusive, so every later threshold the interval exceeds overwrites the
    ''' earlier result, and the highest exceeded one wins. Any letter goes to "-" once the interval
    ''' passes 720 minutes. A negative interval makes every test false, so for "-" and the letters,
    ''' aDiveStartPG1 keeps whatever it held before the call.
    ''' </summary>
    Public Sub PG_AfterSI()
        ' With no previous group, the start group stays "-" at any interval of zero or more.
        If aLastDivePG = "-" Then
            If SerfaceTimeTotalMinutes >= 0 Then
                aDiveStartPG1 = "-"
            End If
        ElseIf aLastDivePG = "A" Then
            If SerfaceTimeTotalMinutes >= 0 Then
                aDiveStartPG1 = "A"
            End If
            If SerfaceTimeTotalMinutes > 720 Then
                aDiveStartPG1 = "-"
            End If
        ElseIf aLastDivePG = "B" Then
            If SerfaceTimeTotalMinutes >= 0 Then
                aDiveStartPG1 = "B"
            End If
            If SerfaceTimeTotalMinutes > 200 Then
                aDiveStartPG1 = "A"
            End If
            If SerfaceTimeTotalMinutes > 720 Then
                aDiveStartPG1 = "-"
            End If
        ElseIf aLastDivePG = "C" Then
            If SerfaceTimeTotalMinutes >= 0 Then
                aDiveStartPG1 = "C"
            End If
            If SerfaceTimeTotalMinutes > 99 Then
                aDiveStartPG1 = "B"
            End If
            If SerfaceTimeTotalMinutes > 289 Then
                aDiveStartPG1 = "A"
            End If
            If SerfaceTimeTotalMinutes > 720 Then
                aDiveStartPG1 = "-"
            End If
        ElseIf aLastDivePG = "D" Then
            If SerfaceTimeTotalMinutes >= 0 Then
                aDiveStartPG1 = "D"
            End If
            If SerfaceTimeTotalMinutes > 69 Then
                aDiveStartPG1 = "C"
            End If
            If SerfaceTimeTotalMinutes > 158 Then
                aDiveStartPG1 = "B"
            End If
            If SerfaceTimeTotalMinutes > 348 Then
                aDiveStartPG1 = "A"
            End If
            If SerfaceTimeTotalMinutes > 720 Then
                aDiveStartPG1 = "-"
            End If
        ElseIf aLastDivePG = "E" Then
            If SerfaceTimeTotalMinutes >= 0 Then
                aDiveStartPG1 = "E"
            End If
            If SerfaceTimeTotalMinutes > 54 Then
                aDiveStartPG1 = "D"
            End If
            If SerfaceTimeTotalMinutes > 117 Then
                aDiveStartPG1 = "C"
            End If
            If SerfaceTimeTotalMinutes > 204 Then
                aDiveStartPG1 = "B"
            End If
            If SerfaceTimeTotalMinutes > 394 Then
                aDiveStartPG1 = "A"
            End If
            If SerfaceTimeTotalMinutes > 720 Then
                aDiveStartPG1 = "-"
            End If
        ElseIf aLastDivePG = "F" Then
            If SerfaceTimeTotalMinutes >= 0 Then
                aDiveStartPG1 = "F"
            End If
            If SerfaceTimeTotalMinutes > 45 Then
                aDiveStartPG1 = "E"
            End If
            If SerfaceTimeTotalMinutes > 89 Then
                aDiveStartPG1 = "D"
            End If
            If SerfaceTimeTotalMinutes > 148 Then
                aDiveStartPG1 = "C"
            End If
            If SerfaceTimeTotalMinutes > 237 Then
                aDiveStartPG1 = "B"
            End If
            If SerfaceTimeTotalMinutes > 425 Then
                aDiveStartPG1 = "A"
            End If
            If SerfaceTimeTotalMinutes > 720 Then
                aDiveStartPG1 = "-"
            End If
        ElseIf aLastDivePG = "G" Then
            If SerfaceTimeTotalMinutes >= 0 Then
                aDiveStartPG1 = "G"
            End If
            If SerfaceTimeTotalMinutes > 40 Then
                aDiveStartPG1 = "F"
            End If
            If SerfaceTimeTotalMinutes > 75 Then
                aDiveStartPG1 = "E"
            End If
            If SerfaceTimeTotalMinutes > 119 Then
                aDiveStartPG1 = "D"
            End If
            If SerfaceTimeTotalMinutes > 178 Then
                aDiveStartPG1 = "C"
            End If
            If SerfaceTimeTotalMinutes > 265 Then
                aDiveStartPG1 = "B"
            End If
            If SerfaceTimeTotalMinutes > 455 Then
                aDiveStartPG1 = "A"
            End If
            If SerfaceTimeTotalMinutes > 720 Then
                aDiveStartPG1 = "-"
            End If
        ElseIf aLastDivePG = "H" Then
            If SerfaceTimeTotalMinutes >= 0 Then
                aDiveStartPG1 = "H"
            End If
            If SerfaceTimeTotalMinutes > 36 Then
                aDiveStartPG1 = "G"
            End If
            If SerfaceTimeTotalMinutes > 66 Then
                aDiveStartPG1 = "F"
            End If
            If SerfaceTimeTotalMinutes > 101 Then
                aDiveStartPG1 = "E"
            End If
            If SerfaceTimeTotalMinutes > 143 Then
                aDiveStartPG1 = "D"
            End If
            If SerfaceTimeTotalMinutes > 200 Then
                aDiveStartPG1 = "C"
            End If
            If SerfaceTimeTotalMinutes > 289 Then
                aDiveStartPG1 = "B"
            End If
            If SerfaceTimeTotalMinutes > 479 Then
                aDiveStartPG1 = "A"
            End If
            If SerfaceTimeTotalMinutes > 720 Then
                aDiveStartPG1 = "-"
            End If
        ElseIf aLastDivePG = "I" Then
            If SerfaceTimeTotalMinutes >= 0 Then
                aDiveStartPG1 = "I"
            End If
            If SerfaceTimeTotalMinutes > 33 Then
                aDiveStartPG1 = "H"
            End If
            If SerfaceTimeTotalMinutes > 59 Then
                aDiveStartPG1 = "G"
            End If
            If SerfaceTimeTotalMinutes > 89 Then
                aDiveStartPG1 = "F"
            End If
            If SerfaceTimeTotalMinutes > 122 Then
                aDiveStartPG1 = "E"
            End If
            If SerfaceTimeTotalMinutes > 164 Then
                aDiveStartPG1 = "D"
            End If
            If SerfaceTimeTotalMinutes > 223 Then
                aDiveStartPG1 = "C"
            End If
            If SerfaceTimeTotalMinutes > 312 Then
                aDiveStartPG1 = "B"
            End If
            If SerfaceTimeTotalMinutes > 501 Then
                aDiveStartPG1 = "A"
            End If
            If SerfaceTimeTotalMinutes > 720 Then
                aDiveStartPG1 = "-"
            End If
        ElseIf aLastDivePG = "J" Then
            If SerfaceTimeTotalMinutes >= 0 Then
                aDiveStartPG1 = "J"
            End If
            If SerfaceTimeTotalMinutes > 31 Then
                aDiveStartPG1 = "I"
            End If
            If SerfaceTimeTotalMinutes > 54 Then
                aDiveStartPG1 = "H"
            End If
            If SerfaceTimeTotalMinutes > 79 Then
                aDiveStartPG1 = "G"
            End If
            If SerfaceTimeTotalMinutes > 107 Then
                aDiveStartPG1 = "F"
            End If
            If SerfaceTimeTotalMinutes > 140 Then
                aDiveStartPG1 = "E"
            End If
            If SerfaceTimeTotalMinutes > 184 Then
                aDiveStartPG1 = "D"
            End If
            If SerfaceTimeTotalMinutes > 242 Then
                aDiveStartPG1 = "C"
            End If
            If SerfaceTimeTotalMinutes > 340 Then
                aDiveStartPG1 = "B"
            End If
            If SerfaceTimeTotalMinutes > 530 Then
                aDiveStartPG1 = "A"
            End If
            If SerfaceTimeTotalMinutes > 720 Then
                aDiveStartPG1 = "-"
            End If
        ElseIf aLastDivePG = "K" Then
            If SerfaceTimeTotalMinutes >= 0 Then
                aDiveStartPG1 = "K"
            End If
            If SerfaceTimeTotalMinutes > 28 Then
                aDiveStartPG1 = "J"
            End If
            If SerfaceTimeTotalMinutes > 49 Then
                aDiveStartPG1 = "I"
            End If
            If SerfaceTimeTotalMinutes > 71 Then
                aDiveStartPG1 = "H"
            End If
            If SerfaceTimeTotalMinutes > 95 Then
                aDiveStartPG1 = "G"
            End If
            If SerfaceTimeTotalMinutes > 123 Then
                aDiveStartPG1 = "F"
            End If
            If SerfaceTimeTotalMinutes > 158 Then
                aDiveStartPG1 = "E"
            End If
            If SerfaceTimeTotalMinutes > 201 Then
                aDiveStartPG1 = "D"
            End If
            If SerfaceTimeTotalMinutes > 259 Then
                aDiveStartPG1 = "C"
            End If
            If SerfaceTimeTotalMinutes > 348 Then
                aDiveStartPG1 = "B"
            End If
            If SerfaceTimeTotalMinutes > 538 Then
                aDiveStartPG1 = "A"
            End If
            If SerfaceTimeTotalMinutes > 720 Then
                aDiveStartPG1 = "-"
            End If
        ElseIf aLastDivePG = "+" Then
            aDiveStartPG1 = "+"
            If SerfaceTimeTotalMinutes > 720 Then
                aDiveStartPG1 = "-"
            End If
        Else
            aDiveStartPG1 = "+"
        End If
    End Sub

    ''' <summary>
    ''' Halves the previous dive's end oxygen value for every 90 minutes at the surface, allowing
    ''' fractional half-lives. For example, 40 after 180 minutes becomes 40 / 2^2 = 10, and after 45
    ''' minutes becomes 40 / 2^0.5, about 28.3. The result is left in DiveStartO2 for
    ''' DoTable_Calculations to put into the start oxygen control.
    ''' </summary>
    Public Sub O2_AfterSI()
        ' A negative interval (next dive timed before the last one ended) gives 0.
        If SerfaceTimeTotalMinutes >= 0 Then
            aNumberOfHalfLifes = SerfaceTimeTotalMinutes / 90
            DiveStartO2 = aLastDiveO2 / (2 ^ aNumberOfHalfLifes)
        Else
            DiveStartO2 = 0
        End If
    End Sub

    ''' <summary>
    ''' Runs the three dives in order. For each dive it reads the start group, looks up RNT and the
    ''' no-stop bottom-time limit for the depth band in the metric or imperial table, adds the RNT
    ''' to the bottom time, and asks CalcDivePG for the end group. That end group goes into a combo
    ''' box the next pass reads as its start group, so the passes must run as 1, 2, 3. A dive with
    ''' zero depth skips the lookup and carries its start group through unchanged.
    ''' </summary>
    Sub CalculateRNTandBTL()
        ' Clearing the nine outputs first means a skipped dive reports 0 for its RNT and for both
        ' limits, because the jump for a zero depth passes over the store step.
        aDiveRNT1 = 0
        aDiveRNT2 = 0
        aDiveRNT3 = 0
        aDiveNStopBTL1 = 0
        aDiveNStopBTL2 = 0
        aDiveNStopBTL3 = 0
        aDiveWStopBTL1 = 0
        aDiveWStopBTL2 = 0
        aDiveWStopBTL3 = 0
        For aDiveCount = 1 To 3 Step 1
            ' All three start groups are re-read from the combo boxes on every pass. Dive 2
            ' therefore picks up the end group that pass 1 has just written into EndPGComboBox1,
            ' and dive 3 the one pass 2 wrote into EndPGComboBox2.
            aDiveStartPG1 = Form1.StartPGComboBox.Text
            aDiveStartPG2 = Form1.EndPGComboBox1.Text
            aDiveStartPG3 = Form1.EndPGComboBox2.Text
            ' DivePG is reset so each pass starts with no group. CalcDivePG leaves it at "-" when
            ' the depth is not above zero.
            DivePG = "-"
            Select Case aDiveCount
                Case 1
                    ' A depth of exactly zero marks an unused dive. The jump skips the lookup, the
                    ' store and CalcDivePG, and lands where the end group is set equal to the
                    ' start group.
                    If aDiveDepth1 = 0 Then
                        DiveDepth = 0
                        GoTo SkipDive
                    Else
                        DiveDepth = aDiveDepth1
                    End If
                    DiveStartPG = aDiveStartPG1
                    ' At this point DiveBTMinutes holds only the bottom time. The RNT is added
                    ' after the table has been read, and CalcDivePG compares that sum with the
                    ' limit.
                    DiveBTMinutes = aDiveBottomTime1.TotalMinutes.ToString
                Case 2
                    If aDiveDepth2 = 0 Then
                        DiveDepth = 0
                        GoTo SkipDive
                    Else
                        DiveDepth = aDiveDepth2
                    End If
                    DiveStartPG = aDiveStartPG2
                    DiveBTMinutes = aDiveBottomTime2.TotalMinutes.ToString
                Case 3
                    If aDiveDepth3 = 0 Then
                        DiveDepth = 0
                        GoTo SkipDive
                    Else
                        DiveDepth = aDiveDepth3
                    End If
                    DiveStartPG = aDiveStartPG3
                    DiveBTMinutes = aDiveBottomTime3.TotalMinutes.ToString
            End Select
            ' Any unit choice other than "Metric" uses the imperial bands in the Else branch. Both
            ' tables hold the same RNT and limit values for each group and differ only in their
            ' depth thresholds, so 16 m here and 55 ft there select the same row.
            If aChosenMesurement = "Metric" Then
                ' Within each group the Ifs form a ladder: every threshold the depth exceeds
                ' overwrites the three values, so the deepest exceeded threshold wins and each
                ' band includes its upper bound. With no group at 20 m, the tests up to 18 pass
                ' and the one at 21 fails, giving RNT 0 and a limit of 40 minutes.
                If DiveStartPG = "-" Then
                    ' A limit of 1440 minutes is 24 times 60. The shallow bands use it as their
                    ' limit, and DoMaxO2ppTime may still lower it.
                    If DiveDepth > 0 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 1440
                    End If
                    If DiveDepth > 3 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 1440
                    End If
                    If DiveDepth > 4.5 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 1440
                    End If
                    If DiveDepth > 6 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 245
                    End If
                    If DiveDepth > 7.5 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 205
                    End If
                    If DiveDepth > 9 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 160
                    End If
                    If DiveDepth > 10.5 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 130
                    End If
                    If DiveDepth > 12 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 70
                    End If
                    If DiveDepth > 15 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 50
                    End If
                    If DiveDepth > 18 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 40
                    End If
                    If DiveDepth > 21 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 30
                    End If
                    If DiveDepth > 24 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 25
                    End If
                    If DiveDepth > 27 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 20
                    End If
                    If DiveDepth > 30 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 15
                    End If
                    If DiveDepth > 34 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 10
                    End If
                    If DiveDepth > 37 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 5
                    End If
                    ' Past 40 m every value is 0, so any bottom time above zero exceeds the limit
                    ' in CalcDivePG and the dive ends in "+".
                    If DiveDepth > 40 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                ElseIf DiveStartPG = "A" Then
                    If DiveDepth > 0 Then
                        DiveRNT = 39
                        DiveWStopBTL = 0
                        DiveNStopBTL = 1440
                    End If
                    If DiveDepth > 3 Then
                        DiveRNT = 18
                        DiveWStopBTL = 0
                        DiveNStopBTL = 1440
                    End If
                    If DiveDepth > 6 Then
                        DiveRNT = 12
                        DiveWStopBTL = 0
                        DiveNStopBTL = 1440
                    End If
                    If DiveDepth > 9 Then
                        DiveRNT = 7
                        DiveWStopBTL = 0
                        DiveNStopBTL = 123
                    End If
                    If DiveDepth > 12 Then
                        DiveRNT = 6
                        DiveWStopBTL = 0
                        DiveNStopBTL = 64
                    End If
                    If DiveDepth > 15 Then
                        DiveRNT = 5
                        DiveWStopBTL = 0
                        DiveNStopBTL = 45
                    End If
                    If DiveDepth > 18 Then
                        DiveRNT = 4
                        DiveWStopBTL = 0
                        DiveNStopBTL = 36
                    End If
                    If DiveDepth > 21 Then
                        DiveRNT = 4
                        DiveWStopBTL = 0
                        DiveNStopBTL = 26
                    End If
                    If DiveDepth > 24 Then
                        DiveRNT = 3
                        DiveWStopBTL = 0
                        DiveNStopBTL = 22
                    End If
                    If DiveDepth > 27 Then
                        DiveRNT = 3
                        DiveWStopBTL = 0
                        DiveNStopBTL = 17
                    End If
                    If DiveDepth > 30 Then
                        DiveRNT = 3
                        DiveWStopBTL = 0
                        DiveNStopBTL = 12
                    End If
                    If DiveDepth > 34 Then
                        DiveRNT = 3
                        DiveWStopBTL = 0
                        DiveNStopBTL = 7
                    End If
                    If DiveDepth > 37 Then
                        DiveRNT = 3
                        DiveWStopBTL = 0
                        DiveNStopBTL = 2
                    End If
                    If DiveDepth > 40 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                ElseIf DiveStartPG = "B" Then
                    If DiveDepth > 0 Then
                        DiveRNT = 88
                        DiveWStopBTL = 0
                        DiveNStopBTL = 1440
                    End If
                    If DiveDepth > 3 Then
                        DiveRNT = 39
                        DiveWStopBTL = 0
                        DiveNStopBTL = 1440
                    End If
                    If DiveDepth > 6 Then
                        DiveRNT = 25
                        DiveWStopBTL = 0
                        DiveNStopBTL = 1440
                    End If
                    If DiveDepth > 9 Then
                        DiveRNT = 17
                        DiveWStopBTL = 0
                        DiveNStopBTL = 113
                    End If
                    If DiveDepth > 12 Then
                        DiveRNT = 13
                        DiveWStopBTL = 0
                        DiveNStopBTL = 57
                    End If
                    If DiveDepth > 15 Then
                        DiveRNT = 11
                        DiveWStopBTL = 0
                        DiveNStopBTL = 39
                    End If
                    If DiveDepth > 18 Then
                        DiveRNT = 9
                        DiveWStopBTL = 0
                        DiveNStopBTL = 31
                    End If
                    If DiveDepth > 21 Then
                        DiveRNT = 8
                        DiveWStopBTL = 0
                        DiveNStopBTL = 22
                    End If
                    If DiveDepth > 24 Then
                        DiveRNT = 7
                        DiveWStopBTL = 0
                        DiveNStopBTL = 18
                    End If
                    If DiveDepth > 27 Then
                        DiveRNT = 7
                        DiveWStopBTL = 0
                        DiveNStopBTL = 13
                    End If
                    If DiveDepth > 30 Then
                        DiveRNT = 6
                        DiveWStopBTL = 0
                        DiveNStopBTL = 9
                    End If
                    If DiveDepth > 34 Then
                        DiveRNT = 6
                        DiveWStopBTL = 0
                        DiveNStopBTL = 4
                    End If
                    If DiveDepth > 37 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                ElseIf DiveStartPG = "C" Then
                    If DiveDepth > 0 Then
                        DiveRNT = 159
                        DiveWStopBTL = 0
                        DiveNStopBTL = 1440
                    End If
                    If DiveDepth > 3 Then
                        DiveRNT = 62
                        DiveWStopBTL = 0
                        DiveNStopBTL = 1440
                    End If
                    If DiveDepth > 6 Then
                        DiveRNT = 39
                        DiveWStopBTL = 0
                        DiveNStopBTL = 1440
                    End If
                    If DiveDepth > 9 Then
                        DiveRNT = 25
                        DiveWStopBTL = 0
                        DiveNStopBTL = 105
                    End If
                    If DiveDepth > 12 Then
                        DiveRNT = 21
                        DiveWStopBTL = 0
                        DiveNStopBTL = 49
                    End If
                    If DiveDepth > 15 Then
                        DiveRNT = 17
                        DiveWStopBTL = 0
                        DiveNStopBTL = 33
                    End If
                    If DiveDepth > 18 Then
                        DiveRNT = 15
                        DiveWStopBTL = 0
                        DiveNStopBTL = 25
                    End If
                    If DiveDepth > 21 Then
                        DiveRNT = 13
                        DiveWStopBTL = 0
                        DiveNStopBTL = 17
                    End If
                    If DiveDepth > 24 Then
                        DiveRNT = 11
                        DiveWStopBTL = 0
                        DiveNStopBTL = 14
                    End If
                    If DiveDepth > 27 Then
                        DiveRNT = 10
                        DiveWStopBTL = 0
                        DiveNStopBTL = 10
                    End If
                    If DiveDepth > 30 Then
                        DiveRNT = 10
                        DiveWStopBTL = 0
                        DiveNStopBTL = 5
                    End If
                    If DiveDepth > 34 Then
                        DiveRNT = 9
                        DiveWStopBTL = 0
                        DiveNStopBTL = 1
                    End If
                    If DiveDepth > 37 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                ElseIf DiveStartPG = "D" Then
                    If DiveDepth > 0 Then
                        DiveRNT = 279
                        DiveWStopBTL = 0
                        DiveNStopBTL = 1440
                    End If
                    If DiveDepth > 3 Then
                        DiveRNT = 88
                        DiveWStopBTL = 0
                        DiveNStopBTL = 1440
                    End If
                    If DiveDepth > 6 Then
                        DiveRNT = 54
                        DiveWStopBTL = 0
                        DiveNStopBTL = 1440
                    End If
                    If DiveDepth > 9 Then
                        DiveRNT = 37
                        DiveWStopBTL = 0
                        DiveNStopBTL = 93
                    End If
                    If DiveDepth > 12 Then
                        DiveRNT = 29
                        DiveWStopBTL = 0
                        DiveNStopBTL = 41
                    End If
                    If DiveDepth > 15 Then
                        DiveRNT = 24
                        DiveWStopBTL = 0
                        DiveNStopBTL = 26
                    End If
                    If DiveDepth > 18 Then
                        DiveRNT = 20
                        DiveWStopBTL = 0
                        DiveNStopBTL = 20
                    End If
                    If DiveDepth > 21 Then
                        DiveRNT = 18
                        DiveWStopBTL = 0
                        DiveNStopBTL = 12
                    End If
                    If DiveDepth > 24 Then
                        DiveRNT = 16
                        DiveWStopBTL = 0
                        DiveNStopBTL = 9
                    End If
                    If DiveDepth > 27 Then
                        DiveRNT = 14
                        DiveWStopBTL = 0
                        DiveNStopBTL = 6
                    End If
                    If DiveDepth > 30 Then
                        DiveRNT = 13
                        DiveWStopBTL = 0
                        DiveNStopBTL = 2
                    End If
                    If DiveDepth > 34 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                ElseIf DiveStartPG = "E" Then
                    If DiveDepth > 0 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 1440
                    End If
                    If DiveDepth > 3 Then
                        DiveRNT = 120
                        DiveWStopBTL = 0
                        DiveNStopBTL = 1440
                    End If
                    If DiveDepth > 6 Then
                        DiveRNT = 70
                        DiveWStopBTL = 0
                        DiveNStopBTL = 1440
                    End If
                    If DiveDepth > 9 Then
                        DiveRNT = 49
                        DiveWStopBTL = 0
                        DiveNStopBTL = 81
                    End If
                    If DiveDepth > 12 Then
                        DiveRNT = 38
                        DiveWStopBTL = 0
                        DiveNStopBTL = 32
                    End If
                    If DiveDepth > 15 Then
                        DiveRNT = 30
                        DiveWStopBTL = 0
                        DiveNStopBTL = 20
                    End If
                    If DiveDepth > 18 Then
                        DiveRNT = 26
                        DiveWStopBTL = 0
                        DiveNStopBTL = 14
                    End If
                    If DiveDepth > 21 Then
                        DiveRNT = 23
                        DiveWStopBTL = 0
                        DiveNStopBTL = 7
                    End If
                    If DiveDepth > 24 Then
                        DiveRNT = 20
                        DiveWStopBTL = 0
                        DiveNStopBTL = 5
                    End If
                    If DiveDepth > 27 Then
                        DiveRNT = 18
                        DiveWStopBTL = 0
                        DiveNStopBTL = 2
                    End If
                    If DiveDepth > 30 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                ElseIf DiveStartPG = "F" Then
                    If DiveDepth > 0 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 1440
                    End If
                    If DiveDepth > 3 Then
                        DiveRNT = 159
                        DiveWStopBTL = 0
                        DiveNStopBTL = 1440
                    End If
                    If DiveDepth > 6 Then
                        DiveRNT = 88
                        DiveWStopBTL = 0
                        DiveNStopBTL = 1440
                    End If
                    If DiveDepth > 9 Then
                        DiveRNT = 61
                        DiveWStopBTL = 0
                        DiveNStopBTL = 69
                    End If
                    If DiveDepth > 12 Then
                        DiveRNT = 47
                        DiveWStopBTL = 0
                        DiveNStopBTL = 23
                    End If
                    If DiveDepth > 15 Then
                        DiveRNT = 36
                        DiveWStopBTL = 0
                        DiveNStopBTL = 14
                    End If
                    If DiveDepth > 18 Then
                        DiveRNT = 31
                        DiveWStopBTL = 0
                        DiveNStopBTL = 9
                    End If
                    If DiveDepth > 21 Then
                        DiveRNT = 28
                        DiveWStopBTL = 0
                        DiveNStopBTL = 2
                    End If
                    If DiveDepth > 24 Then
                        DiveRNT = 24
                        DiveWStopBTL = 0
                        DiveNStopBTL = 1
                    End If
                    If DiveDepth > 27 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                ElseIf DiveStartPG = "G" Then
                    If DiveDepth > 0 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 1440
                    End If
                    If DiveDepth > 3 Then
                        DiveRNT = 208
                        DiveWStopBTL = 0
                        DiveNStopBTL = 1440
                    End If
                    If DiveDepth > 6 Then
                        DiveRNT = 209
                        DiveWStopBTL = 0
                        DiveNStopBTL = 1440
                    End If
                    If DiveDepth > 9 Then
                        DiveRNT = 73
                        DiveWStopBTL = 0
                        DiveNStopBTL = 57
                    End If
                    If DiveDepth > 12 Then
                        DiveRNT = 56
                        DiveWStopBTL = 0
                        DiveNStopBTL = 14
                    End If
                    If DiveDepth > 15 Then
                        DiveRNT = 44
                        DiveWStopBTL = 0
                        DiveNStopBTL = 6
                    End If
                    If DiveDepth > 18 Then
                        DiveRNT = 37
                        DiveWStopBTL = 0
                        DiveNStopBTL = 3
                    End If
                    If DiveDepth > 21 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                ElseIf DiveStartPG = "H" Then
                    If DiveDepth > 0 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 1440
                    End If
                    If DiveDepth > 3 Then
                        DiveRNT = 279
                        DiveWStopBTL = 0
                        DiveNStopBTL = 1440
                    End If
                    If DiveDepth > 6 Then
                        DiveRNT = 132
                        DiveWStopBTL = 0
                        DiveNStopBTL = 1440
                    End If
                    If DiveDepth > 9 Then
                        DiveRNT = 87
                        DiveWStopBTL = 0
                        DiveNStopBTL = 43
                    End If
                    If DiveDepth > 12 Then
                        DiveRNT = 66
                        DiveWStopBTL = 0
                        DiveNStopBTL = 4
                    End If
                    If DiveDepth > 15 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                ElseIf DiveStartPG = "I" Then
                    If DiveDepth > 0 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 1440
                    End If
                    If DiveDepth > 3 Then
                        DiveRNT = 399
                        DiveWStopBTL = 0
                        DiveNStopBTL = 1440
                    End If
                    If DiveDepth > 6 Then
                        DiveRNT = 159
                        DiveWStopBTL = 0
                        DiveNStopBTL = 1440
                    End If
                    If DiveDepth > 9 Then
                        DiveRNT = 101
                        DiveWStopBTL = 0
                        DiveNStopBTL = 29
                    End If
                    If DiveDepth > 12 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                ElseIf DiveStartPG = "J" Then
                    If DiveDepth > 0 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 1440
                    End If
                    If DiveDepth > 3 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 1440
                    End If
                    If DiveDepth > 6 Then
                        DiveRNT = 190
                        DiveWStopBTL = 0
                        DiveNStopBTL = 1440
                    End If
                    If DiveDepth > 9 Then
                        DiveRNT = 116
                        DiveWStopBTL = 0
                        DiveNStopBTL = 14
                    End If
                    If DiveDepth > 12 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                ElseIf DiveStartPG = "K" Then
                    If DiveDepth > 0 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 1440
                    End If
                    If DiveDepth > 3 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 1440
                    End If
                    If DiveDepth > 6 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 1440
                    End If
                ElseIf DiveStartPG = "+" Then
                    DiveRNT = 0
                    DiveWStopBTL = 0
                    DiveNStopBTL = 0
                End If
            Else
                If DiveStartPG = "-" Then
                    If DiveDepth > 0 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 1440
                    End If
                    If DiveDepth > 10 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 1440
                    End If
                    If DiveDepth > 15 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 1440
                    End If
                    If DiveDepth > 20 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 245
                    End If
                    If DiveDepth > 25 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 205
                    End If
                    If DiveDepth > 30 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 160
                    End If
                    If DiveDepth > 35 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 130
                    End If
                    If DiveDepth > 40 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 70
                    End If
                    ' Feet example with no group: 55 ft passes 50 and fails 60, giving a 50-minute
                    ' limit, the same value 16 m gives in the metric branch.
                    If DiveDepth > 50 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 50
                    End If
                    If DiveDepth > 60 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 40
                    End If
                    If DiveDepth > 70 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 30
                    End If
                    If DiveDepth > 80 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 25
                    End If
                    If DiveDepth > 90 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 20
                    End If
                    If DiveDepth > 100 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 15
                    End If
                    If DiveDepth > 110 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 10
                    End If
                    If DiveDepth > 120 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 5
                    End If
                    If DiveDepth > 130 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                ElseIf DiveStartPG = "A" Then
                    If DiveDepth > 0 Then
                        DiveRNT = 39
                        DiveWStopBTL = 0
                        DiveNStopBTL = 1440
                    End If
                    If DiveDepth > 10 Then
                        DiveRNT = 18
                        DiveWStopBTL = 0
                        DiveNStopBTL = 1440
                    End If
                    If DiveDepth > 20 Then
                        DiveRNT = 12
                        DiveWStopBTL = 0
                        DiveNStopBTL = 1440
                    End If
                    If DiveDepth > 30 Then
                        DiveRNT = 7
                        DiveWStopBTL = 0
                        DiveNStopBTL = 123
                    End If
                    If DiveDepth > 40 Then
                        DiveRNT = 6
                        DiveWStopBTL = 0
                        DiveNStopBTL = 64
                    End If
                    If DiveDepth > 50 Then
                        DiveRNT = 5
                        DiveWStopBTL = 0
                        DiveNStopBTL = 45
                    End If
                    If DiveDepth > 60 Then
                        DiveRNT = 4
                        DiveWStopBTL = 0
                        DiveNStopBTL = 36
                    End If
                    If DiveDepth > 70 Then
                        DiveRNT = 4
                        DiveWStopBTL = 0
                        DiveNStopBTL = 26
                    End If
                    If DiveDepth > 80 Then
                        DiveRNT = 3
                        DiveWStopBTL = 0
                        DiveNStopBTL = 22
                    End If
                    If DiveDepth > 90 Then
                        DiveRNT = 3
                        DiveWStopBTL = 0
                        DiveNStopBTL = 17
                    End If
                    If DiveDepth > 100 Then
                        DiveRNT = 3
                        DiveWStopBTL = 0
                        DiveNStopBTL = 12
                    End If
                    If DiveDepth > 110 Then
                        DiveRNT = 3
                        DiveWStopBTL = 0
                        DiveNStopBTL = 7
                    End If
                    If DiveDepth > 120 Then
                        DiveRNT = 3
                        DiveWStopBTL = 0
                        DiveNStopBTL = 2
                    End If
                    If DiveDepth > 130 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                ElseIf DiveStartPG = "B" Then
                    If DiveDepth > 0 Then
                        DiveRNT = 88
                        DiveWStopBTL = 0
                        DiveNStopBTL = 1440
                    End If
                    If DiveDepth > 10 Then
                        DiveRNT = 39
                        DiveWStopBTL = 0
                        DiveNStopBTL = 1440
                    End If
                    If DiveDepth > 20 Then
                        DiveRNT = 25
                        DiveWStopBTL = 0
                        DiveNStopBTL = 1440
                    End If
                    If DiveDepth > 30 Then
                        DiveRNT = 17
                        DiveWStopBTL = 0
                        DiveNStopBTL = 113
                    End If
                    If DiveDepth > 40 Then
                        DiveRNT = 13
                        DiveWStopBTL = 0
                        DiveNStopBTL = 57
                    End If
                    If DiveDepth > 50 Then
                        DiveRNT = 11
                        DiveWStopBTL = 0
                        DiveNStopBTL = 39
                    End If
                    If DiveDepth > 60 Then
                        DiveRNT = 9
                        DiveWStopBTL = 0
                        DiveNStopBTL = 31
                    End If
                    If DiveDepth > 70 Then
                        DiveRNT = 8
                        DiveWStopBTL = 0
                        DiveNStopBTL = 22
                    End If
                    If DiveDepth > 80 Then
                        DiveRNT = 7
                        DiveWStopBTL = 0
                        DiveNStopBTL = 18
                    End If
                    If DiveDepth > 90 Then
                        DiveRNT = 7
                        DiveWStopBTL = 0
                        DiveNStopBTL = 13
                    End If
                    If DiveDepth > 100 Then
                        DiveRNT = 6
                        DiveWStopBTL = 0
                        DiveNStopBTL = 9
                    End If
                    If DiveDepth > 110 Then
                        DiveRNT = 6
                        DiveWStopBTL = 0
                        DiveNStopBTL = 4
                    End If
                    If DiveDepth > 120 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                ElseIf DiveStartPG = "C" Then
                    If DiveDepth > 0 Then
                        DiveRNT = 159
                        DiveWStopBTL = 0
                        DiveNStopBTL = 1440
                    End If
                    If DiveDepth > 10 Then
                        DiveRNT = 62
                        DiveWStopBTL = 0
                        DiveNStopBTL = 1440
                    End If
                    If DiveDepth > 20 Then
                        DiveRNT = 39
                        DiveWStopBTL = 0
                        DiveNStopBTL = 1440
                    End If
                    If DiveDepth > 30 Then
                        DiveRNT = 25
                        DiveWStopBTL = 0
                        DiveNStopBTL = 105
                    End If
                    If DiveDepth > 40 Then
                        DiveRNT = 21
                        DiveWStopBTL = 0
                        DiveNStopBTL = 49
                    End If
                    If DiveDepth > 50 Then
                        DiveRNT = 17
                        DiveWStopBTL = 0
                        DiveNStopBTL = 33
                    End If
                    If DiveDepth > 60 Then
                        DiveRNT = 15
                        DiveWStopBTL = 0
                        DiveNStopBTL = 25
                    End If
                    If DiveDepth > 70 Then
                        DiveRNT = 13
                        DiveWStopBTL = 0
                        DiveNStopBTL = 17
                    End If
                    If DiveDepth > 80 Then
                        DiveRNT = 11
                        DiveWStopBTL = 0
                        DiveNStopBTL = 14
                    End If
                    If DiveDepth > 90 Then
                        DiveRNT = 10
                        DiveWStopBTL = 0
                        DiveNStopBTL = 10
                    End If
                    If DiveDepth > 100 Then
                        DiveRNT = 10
                        DiveWStopBTL = 0
                        DiveNStopBTL = 5
                    End If
                    If DiveDepth > 110 Then
                        DiveRNT = 9
                        DiveWStopBTL = 0
                        DiveNStopBTL = 1
                    End If
                    If DiveDepth > 120 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                ElseIf DiveStartPG = "D" Then
                    If DiveDepth > 0 Then
                        DiveRNT = 279
                        DiveWStopBTL = 0
                        DiveNStopBTL = 1440
                    End If
                    If DiveDepth > 10 Then
                        DiveRNT = 88
                        DiveWStopBTL = 0
                        DiveNStopBTL = 1440
                    End If
                    If DiveDepth > 20 Then
                        DiveRNT = 54
                        DiveWStopBTL = 0
                        DiveNStopBTL = 1440
                    End If
                    If DiveDepth > 30 Then
                        DiveRNT = 37
                        DiveWStopBTL = 0
                        DiveNStopBTL = 93
                    End If
                    If DiveDepth > 40 Then
                        DiveRNT = 29
                        DiveWStopBTL = 0
                        DiveNStopBTL = 41
                    End If
                    If DiveDepth > 50 Then
                        DiveRNT = 24
                        DiveWStopBTL = 0
                        DiveNStopBTL = 26
                    End If
                    If DiveDepth > 60 Then
                        DiveRNT = 20
                        DiveWStopBTL = 0
                        DiveNStopBTL = 20
                    End If
                    If DiveDepth > 70 Then
                        DiveRNT = 18
                        DiveWStopBTL = 0
                        DiveNStopBTL = 12
                    End If
                    If DiveDepth > 80 Then
                        DiveRNT = 16
                        DiveWStopBTL = 0
                        DiveNStopBTL = 9
                    End If
                    If DiveDepth > 90 Then
                        DiveRNT = 14
                        DiveWStopBTL = 0
                        DiveNStopBTL = 6
                    End If
                    If DiveDepth > 100 Then
                        DiveRNT = 13
                        DiveWStopBTL = 0
                        DiveNStopBTL = 2
                    End If
                    If DiveDepth > 110 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                ElseIf DiveStartPG = "E" Then
                    If DiveDepth > 0 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 1440
                    End If
                    If DiveDepth > 10 Then
                        DiveRNT = 120
                        DiveWStopBTL = 0
                        DiveNStopBTL = 1440
                    End If
                    If DiveDepth > 20 Then
                        DiveRNT = 70
                        DiveWStopBTL = 0
                        DiveNStopBTL = 1440
                    End If
                    If DiveDepth > 30 Then
                        DiveRNT = 49
                        DiveWStopBTL = 0
                        DiveNStopBTL = 81
                    End If
                    If DiveDepth > 40 Then
                        DiveRNT = 38
                        DiveWStopBTL = 0
                        DiveNStopBTL = 32
                    End If
                    If DiveDepth > 50 Then
                        DiveRNT = 30
                        DiveWStopBTL = 0
                        DiveNStopBTL = 20
                    End If
                    If DiveDepth > 60 Then
                        DiveRNT = 26
                        DiveWStopBTL = 0
                        DiveNStopBTL = 14
                    End If
                    If DiveDepth > 70 Then
                        DiveRNT = 23
                        DiveWStopBTL = 0
                        DiveNStopBTL = 7
                    End If
                    If DiveDepth > 80 Then
                        DiveRNT = 20
                        DiveWStopBTL = 0
                        DiveNStopBTL = 5
                    End If
                    If DiveDepth > 90 Then
                        DiveRNT = 18
                        DiveWStopBTL = 0
                        DiveNStopBTL = 2
                    End If
                    If DiveDepth > 100 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                ElseIf DiveStartPG = "F" Then
                    If DiveDepth > 0 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 1440
                    End If
                    If DiveDepth > 10 Then
                        DiveRNT = 159
                        DiveWStopBTL = 0
                        DiveNStopBTL = 1440
                    End If
                    If DiveDepth > 20 Then
                        DiveRNT = 88
                        DiveWStopBTL = 0
                        DiveNStopBTL = 1440
                    End If
                    If DiveDepth > 30 Then
                        DiveRNT = 61
                        DiveWStopBTL = 0
                        DiveNStopBTL = 69
                    End If
                    If DiveDepth > 40 Then
                        DiveRNT = 47
                        DiveWStopBTL = 0
                        DiveNStopBTL = 23
                    End If
                    If DiveDepth > 50 Then
                        DiveRNT = 36
                        DiveWStopBTL = 0
                        DiveNStopBTL = 14
                    End If
                    If DiveDepth > 60 Then
                        DiveRNT = 31
                        DiveWStopBTL = 0
                        DiveNStopBTL = 9
                    End If
                    If DiveDepth > 70 Then
                        DiveRNT = 28
                        DiveWStopBTL = 0
                        DiveNStopBTL = 2
                    End If
                    If DiveDepth > 80 Then
                        DiveRNT = 24
                        DiveWStopBTL = 0
                        DiveNStopBTL = 1
                    End If
                    If DiveDepth > 90 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                ElseIf DiveStartPG = "G" Then
                    If DiveDepth > 0 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 1440
                    End If
                    If DiveDepth > 10 Then
                        DiveRNT = 208
                        DiveWStopBTL = 0
                        DiveNStopBTL = 1440
                    End If
                    If DiveDepth > 20 Then
                        DiveRNT = 209
                        DiveWStopBTL = 0
                        DiveNStopBTL = 1440
                    End If
                    If DiveDepth > 30 Then
                        DiveRNT = 73
                        DiveWStopBTL = 0
                        DiveNStopBTL = 57
                    End If
                    If DiveDepth > 40 Then
                        DiveRNT = 56
                        DiveWStopBTL = 0
                        DiveNStopBTL = 14
                    End If
                    If DiveDepth > 50 Then
                        DiveRNT = 44
                        DiveWStopBTL = 0
                        DiveNStopBTL = 6
                    End If
                    If DiveDepth > 60 Then
                        DiveRNT = 37
                        DiveWStopBTL = 0
                        DiveNStopBTL = 3
                    End If
                    If DiveDepth > 70 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                ElseIf DiveStartPG = "H" Then
                    If DiveDepth > 0 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 1440
                    End If
                    If DiveDepth > 10 Then
                        DiveRNT = 279
                        DiveWStopBTL = 0
                        DiveNStopBTL = 1440
                    End If
                    If DiveDepth > 20 Then
                        DiveRNT = 132
                        DiveWStopBTL = 0
                        DiveNStopBTL = 1440
                    End If
                    If DiveDepth > 30 Then
                        DiveRNT = 87
                        DiveWStopBTL = 0
                        DiveNStopBTL = 43
                    End If
                    If DiveDepth > 40 Then
                        DiveRNT = 66
                        DiveWStopBTL = 0
                        DiveNStopBTL = 4
                    End If
                    If DiveDepth > 50 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                ElseIf DiveStartPG = "I" Then
                    If DiveDepth > 0 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 1440
                    End If
                    If DiveDepth > 10 Then
                        DiveRNT = 399
                        DiveWStopBTL = 0
                        DiveNStopBTL = 1440
                    End If
                    If DiveDepth > 20 Then
                        DiveRNT = 159
                        DiveWStopBTL = 0
                        DiveNStopBTL = 1440
                    End If
                    If DiveDepth > 30 Then
                        DiveRNT = 101
                        DiveWStopBTL = 0
                        DiveNStopBTL = 29
                    End If
                    If DiveDepth > 40 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                ElseIf DiveStartPG = "J" Then
                    If DiveDepth > 0 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 1440
                    End If
                    If DiveDepth > 10 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 1440
                    End If
                    If DiveDepth > 20 Then
                        DiveRNT = 190
                        DiveWStopBTL = 0
                        DiveNStopBTL = 1440
                    End If
                    If DiveDepth > 30 Then
                        DiveRNT = 116
                        DiveWStopBTL = 0
                        DiveNStopBTL = 14
                    End If
                    If DiveDepth > 40 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 0
                    End If
                ElseIf DiveStartPG = "K" Then
                    If DiveDepth > 0 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 1440
                    End If
                    If DiveDepth > 10 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 1440
                    End If
                    If DiveDepth > 20 Then
                        DiveRNT = 0
                        DiveWStopBTL = 0
                        DiveNStopBTL = 1440
                    End If
                ElseIf DiveStartPG = "+" Then
                    DiveRNT = 0
                    DiveWStopBTL = 0
                    DiveNStopBTL = 0
                End If
            End If
            ' Stores this pass's values and turns DiveBTMinutes into bottom time plus RNT, the
            ' figure CalcDivePG compares with the limit plus RNT and uses to pick the end group.
            ' For example, 30 minutes with an RNT of 15 becomes 45.
            Select Case aDiveCount
                Case 1
                    aDiveRNT1 = DiveRNT
                    aDiveNStopBTL1 = DiveNStopBTL
                    aDiveWStopBTL1 = DiveWStopBTL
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
            ' DivePG was set to "-" at the start of this pass and nothing since has changed it, so
            ' this test passes on every pass that gets here.
            If Not DivePG = "+" Then
                CalcDivePG()
            End If
            ' Writes the end group into this dive's combo box. For dives 1 and 2, that box is what
            ' the next pass reads as its start group.
            Select Case aDiveCount
                Case 1
                    aEndDivePG1 = DivePG
                    Form1.EndPGComboBox1.Text = aEndDivePG1
                    ' Takes the value shown in the depth control rather than the EAD that DoEAD
                    ' stored in aDiveDepth1. The next dive's depth label then shows aDiveMaxDepth
                    ' as it stands after DoNextMaxDepth.
                    aDiveDepth = Form1.DepthNumericUpDown1.Value
                    DoNextMaxDepth()
                    Form1.ProfMinDepthLabel2.Text = "<= " & aDiveMaxDepth
                Case 2
                    aEndDivePG2 = DivePG
                    Form1.EndPGComboBox2.Text = aEndDivePG2
                    aDiveDepth = Form1.DepthNumericUpDown2.Value
                    DoNextMaxDepth()
                    Form1.ProfMinDepthLabel3.Text = "<= " & aDiveMaxDepth
                Case 3
                    aEndDivePG3 = DivePG
                    Form1.EndPGComboBox3.Text = aEndDivePG3
            End Select
' Reached both by the jump for a zero depth and by falling through after a computed dive. Only the
' first case has DiveDepth at 0, so only skipped dives copy their start group through.
SkipDive:
            ' For example, if dive 2 has no depth, its end group becomes EndPGComboBox1's text.
            ' Pass 3 then reads that as its own start group, so dive 3 is planned as if it
            ' followed dive 1 directly.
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
        Next
    End Sub

    ''' <summary>
    ''' Caps each dive's bottom-time limits by how long the dive can last before the accumulated
    ''' oxygen value reaches 100. For each dive it divides the remaining room, 100 minus the dive's
    ''' start value, by the per-minute rate of its O2pp band and subtracts the RNT. From above 0.5
    ''' up to 1.6 the rates match those DoO2Exposure multiplies by; the lower bands here use smaller
    ''' rates. It reads values from DoEAD, DoTable_Calculations and CalculateRNTandBTL, so it must
    ''' run after all three.
    ''' </summary>
    Public Sub DoMaxO2ppTime()
        For aDiveCount = 1 To 3 Step 1
            Select Case aDiveCount
                Case 1
                    MaxO2ppMinutes = 0
                    DiveO2pp = aDiveO2pp1
                    DiveRNT = aDiveRNT1
                    DiveO2Exp = aDiveStartO21

                Case 2
                    MaxO2ppMinutes = 0
                    DiveO2pp = aDiveO2pp2
                    DiveRNT = aDiveRNT2
                    DiveO2Exp = aDiveStartO22
                Case 3
                    MaxO2ppMinutes = 0
                    DiveO2pp = aDiveO2pp3
                    DiveRNT = aDiveRNT3
                    DiveO2Exp = aDiveStartO23
            End Select
            ' Bands are upper-inclusive and checked from low to high, so an O2pp of exactly 1.4
            ' uses the 1.4 rate. For example, a start value of 20, an O2pp of 1.35 and an RNT of
            ' 10 give (100 - 20) / 0.6666666666666667 - 10 = 110 minutes. A skipped dive has an
            ' O2pp of 0 and uses the first band.
            If DiveO2pp <= 0.1 Then
                MaxO2ppMinutes = (100 - DiveO2Exp) / 0.0520833333333333 - DiveRNT
            ElseIf DiveO2pp <= 0.2 Then
                MaxO2ppMinutes = (100 - DiveO2Exp) / 0.0617283950617284 - DiveRNT
            ElseIf DiveO2pp <= 0.3 Then
                MaxO2ppMinutes = (100 - DiveO2Exp) / 0.0740740740740741 - DiveRNT
            ElseIf DiveO2pp <= 0.4 Then
                MaxO2ppMinutes = (100 - DiveO2Exp) / 0.0900900900900901 - DiveRNT
            ElseIf DiveO2pp <= 0.5 Then
                MaxO2ppMinutes = (100 - DiveO2Exp) / 0.1111111111111111 - DiveRNT
            ElseIf DiveO2pp <= 0.6 Then
                MaxO2ppMinutes = (100 - DiveO2Exp) / 0.1388888888888889 - DiveRNT
            ElseIf DiveO2pp <= 0.7 Then
                MaxO2ppMinutes = (100 - DiveO2Exp) / 0.1754385964912281 - DiveRNT
            ElseIf DiveO2pp <= 0.8 Then
                MaxO2ppMinutes = (100 - DiveO2Exp) / 0.2222222222222222 - DiveRNT
            ElseIf DiveO2pp <= 0.9 Then
                MaxO2ppMinutes = (100 - DiveO2Exp) / 0.2777777777777778 - DiveRNT
            ElseIf DiveO2pp <= 1.0 Then
                MaxO2ppMinutes = (100 - DiveO2Exp) / 0.3333333333333333 - DiveRNT
            ElseIf DiveO2pp <= 1.1 Then
                MaxO2ppMinutes = (100 - DiveO2Exp) / 0.4166666666666667 - DiveRNT
            ElseIf DiveO2pp <= 1.2 Then
                MaxO2ppMinutes = (100 - DiveO2Exp) / 0.4761904761904762 - DiveRNT
            ElseIf DiveO2pp <= 1.3 Then
                MaxO2ppMinutes = (100 - DiveO2Exp) / 0.5555555555555556 - DiveRNT
            ElseIf DiveO2pp <= 1.4 Then
                MaxO2ppMinutes = (100 - DiveO2Exp) / 0.6666666666666667 - DiveRNT
            ElseIf DiveO2pp <= 1.5 Then
                MaxO2ppMinutes = (100 - DiveO2Exp) / 0.8333333333333333 - DiveRNT
            ElseIf DiveO2pp <= 1.6 Then
                MaxO2ppMinutes = (100 - DiveO2Exp) / 2.2222222222222222 - DiveRNT
            Else
                MaxO2ppMinutes = 0
            End If
            ' A limit is lowered only when the oxygen time is smaller, and the fraction is
            ' truncated toward zero, so 110.7 becomes 110 and -3.6 becomes -3. Every table row
            ' sets the with-stop limit to 0, so it changes only when the oxygen time is negative.
            Select Case aDiveCount
                Case 1
                    If MaxO2ppMinutes < aDiveWStopBTL1 Then
                        aDiveWStopBTL1 = Fix(MaxO2ppMinutes)
                    End If
                    If MaxO2ppMinutes < aDiveNStopBTL1 Then
                        aDiveNStopBTL1 = Fix(MaxO2ppMinutes)
                    End If
                Case 2
                    If MaxO2ppMinutes < aDiveWStopBTL2 Then
                        aDiveWStopBTL2 = Fix(MaxO2ppMinutes)
                    End If
                    If MaxO2ppMinutes < aDiveNStopBTL2 Then
                        aDiveNStopBTL2 = Fix(MaxO2ppMinutes)
                    End If
                Case 3
                    If MaxO2ppMinutes < aDiveWStopBTL3 Then
                        aDiveWStopBTL3 = Fix(MaxO2ppMinutes)
                    End If
                    If MaxO2ppMinutes < aDiveNStopBTL3 Then
                        aDiveNStopBTL3 = Fix(MaxO2ppMinutes)
                    End If
            End Select
        Next
    End Sub

    ''' <summary>
    ''' Picks the end group for the current pass of CalculateRNTandBTL from DiveDepth and
    ''' DiveBTMinutes (bottom time plus RNT), and sets DiveStop and DiveWarning. If the bottom time
    ''' runs past the no-stop limit, the result is "+", with a stop and warning scaled by how far
    ''' over it is. Otherwise the depth band is found by falling through the nested Ifs, and the
    ''' first time threshold not exceeded within that band gives the letter.
    ''' </summary>
    Sub CalcDivePG()
        ' Both values are cleared on each call, so after the loop they describe only the last dive
        ' evaluated, which is what DoCheckForMesages reports.
        DiveWarning = 0
        DiveStop = 0
        ' The depth bands below are in metres and read this local copy of DiveDepth. With feet
        ' chosen, the copy holds the metric band that its feet band stands for in
        ' CalculateRNTandBTL, so 60 ft is looked up as 18 m.
        Dim DiveDepth As Single = DiveLogVariables.DiveDepth
        If aChosenMesurement <> "Metric" Then
            ' FindIndex returns the first feet threshold at or above the depth. So 65 ft gives
            ' index 10 and 21 m, and 5 ft gives index 1 and 3 m. A depth above 130 ft finds no
            ' threshold and becomes 41 m, deeper than every band.
            Dim aFeetBand As Integer = Array.FindIndex({0, 10, 15, 20, 25, 30, 35, 40, 50, 60, 70, 80, 90, 100, 110, 120, 130}, Function(aFeet) DiveDepth <= aFeet)
            DiveDepth = If(aFeetBand < 0, 41, {0, 3, 4.5, 6, 7.5, 9, 10.5, 12, 15, 18, 21, 24, 27, 30, 34, 37, 40}(aFeetBand))
        End If
        ' Both sides include the RNT, so the test comes down to bottom time against the limit.
        ' With a limit of 25 and an RNT of 15: a total of 44 is 4 over, giving warning 1 and a
        ' 10-minute stop; 48 is 8 over, giving warning 2 and 20 minutes; 52 is 12 over, giving
        ' warning 3 with the stop still 20.
        If DiveBTMinutes > DiveNStopBTL + DiveRNT Then
            DiveWarning = 1
            DiveStop = 10
            If DiveBTMinutes > DiveNStopBTL + DiveRNT + 5 Then
                DiveWarning = 2
                DiveStop = 20
            End If
            If DiveBTMinutes > DiveNStopBTL + DiveRNT + 10 Then
                DiveWarning = 3
            End If
            DivePG = "+"
        Else
            ' Each band test is inverted: an empty Then means the depth is past this band and
            ' control falls to the next one, while the Else holds the band's time ladder. A depth
            ' not above zero matches nothing and leaves DivePG as the caller set it.
            If DiveDepth > 0 Then
                ' Band up to 3 m: up to 60 minutes gives A, up to 120 gives B, up to 210 gives C,
                ' and anything longer gives D, since the last test and the line after it both give
                ' D.
                If DiveDepth > 3 Then
                Else
                    If DiveBTMinutes > 60 Then
                    Else
                        DivePG = "A"
                        Exit Sub
                    End If
                    If DiveBTMinutes > 120 Then
                    Else
                        DivePG = "B"
                        Exit Sub
                    End If
                    If DiveBTMinutes > 210 Then
                    Else
                        DivePG = "C"
                        Exit Sub
                    End If
                    If DiveBTMinutes > 300 Then
                    Else
                        DivePG = "D"
                        Exit Sub
                    End If
                    DivePG = "D"
                    Exit Sub
                End If
                ' Band above 3 m up to 4.5 m: 80 minutes passes 35 and 70 but not 110, giving C.
                ' Beyond 350 minutes the letter stays F.
                If DiveDepth > 4.5 Then
                Else
                    If DiveBTMinutes > 35 Then
                    Else
                        DivePG = "A"
                        Exit Sub
                    End If
                    If DiveBTMinutes > 70 Then
                    Else
                        DivePG = "B"
                        Exit Sub
                    End If
                    If DiveBTMinutes > 110 Then
                    Else
                        DivePG = "C"
                        Exit Sub
                    End If
                    If DiveBTMinutes > 160 Then
                    Else
                        DivePG = "D"
                        Exit Sub
                    End If
                    If DiveBTMinutes > 225 Then
                    Else
                        DivePG = "E"
                        Exit Sub
                    End If
                    If DiveBTMinutes > 350 Then
                    Else
                        DivePG = "F"
                        Exit Sub
                    End If
                    DivePG = "F"
                    Exit Sub
                End If
                ' Band up to 6 m: exactly 100 minutes is not above 100 and gives D. Beyond 325
                ' minutes the letter stays H.
                If DiveDepth > 6 Then
                Else
                    If DiveBTMinutes > 25 Then
                    Else
                        DivePG = "A"
                        Exit Sub
                    End If
                    If DiveBTMinutes > 50 Then
                    Else
                        DivePG = "B"
                        Exit Sub
                    End If
                    If DiveBTMinutes > 75 Then
                    Else
                        DivePG = "C"
                        Exit Sub
                    End If
                    If DiveBTMinutes > 100 Then
                    Else
                        DivePG = "D"
                        Exit Sub
                    End If
                    If DiveBTMinutes > 135 Then
                    Else
                        DivePG = "E"
                        Exit Sub
                    End If
                    If DiveBTMinutes > 180 Then
                    Else
                        DivePG = "F"
                        Exit Sub
                    End If
                    If DiveBTMinutes > 240 Then
                    Else
                        DivePG = "G"
                        Exit Sub
                    End If
                    If DiveBTMinutes > 325 Then
                    Else
                        DivePG = "H"
                        Exit Sub
                    End If
                    DivePG = "H"
                    Exit Sub
                End If
                ' Band up to 7.5 m: 130 minutes passes 125 but not 160, giving G. The highest
                ' letter here is I.
                If DiveDepth > 7.5 Then
                Else
                    If DiveBTMinutes > 20 Then
                    Else
                        DivePG = "A"
                        Exit Sub
                    End If

                    If DiveBTMinutes > 35 Then
                    Else
                        DivePG = "B"
                        Exit Sub
                    End If
                    If DiveBTMinutes > 55 Then
                    Else
                        DivePG = "C"
                        Exit Sub
                    End If
                    If DiveBTMinutes > 75 Then
                    Else
                        DivePG = "D"
                        Exit Sub
                    End If
                    If DiveBTMinutes > 100 Then
                    Else
                        DivePG = "E"
                        Exit Sub
                    End If
                    If DiveBTMinutes > 125 Then
                    Else
                        DivePG = "F"
                        Exit Sub
                    End If
                    If DiveBTMinutes > 160 Then
                    Else
                        DivePG = "G"
                        Exit Sub
                    End If
                    If DiveBTMinutes > 195 Then
                    Else
                        DivePG = "H"
                        Exit Sub
                    End If
                    If DiveBTMinutes > 245 Then
                    Else
                        DivePG = "I"
                        Exit Sub
                    End If
                    DivePG = "I"
                    Exit Sub
                End If
                ' Band up to 9 m: 96 minutes passes 95 and fails 120, giving G; the highest letter
                ' is J. The bands up to this point set no stop, so DiveStop stays at the 0 set at
                ' the top of the routine.
                If DiveDepth > 9 Then
                Else
                    If DiveBTMinutes > 15 Then
                    Else
                        DivePG = "A"
                        Exit Sub
                    End If
                    If DiveBTMinutes > 30 Then
                    Else
                        DivePG = "B"
                        Exit Sub
                    End If
                    If DiveBTMinutes > 45 Then
                    Else
                        DivePG = "C"
                        Exit Sub
                    End If
                    If DiveBTMinutes > 60 Then
                    Else
                        DivePG = "D"
                        Exit Sub
                    End If
                    If DiveBTMinutes > 75 Then
                    Else
                        DivePG = "E"
                        Exit Sub
                    End If
                    If DiveBTMinutes > 95 Then
                    Else
                        DivePG = "F"
                        Exit Sub
                    End If
                    If DiveBTMinutes > 120 Then
                    Else
                        DivePG = "G"
                        Exit Sub
                    End If
                    If DiveBTMinutes > 145 Then
                    Else
                        DivePG = "H"
                        Exit Sub
                    End If
                    If DiveBTMinutes > 170 Then
                    Else
                        DivePG = "I"
                        Exit Sub
                    End If
                    If DiveBTMinutes > 205 Then
                    Else
                        DivePG = "J"
                        Exit Sub
                    End If
                    DivePG = "J"
                    Exit Sub
                End If
                ' From this band down, every letter also sets DiveStop to 3. Running off the end
                ' of the ladder gives "+", with stop 10 and warning 1 for the first few minutes
                ' over, then stop 20 and warning 2. In this band, up to 10.5 m, 55 minutes passes
                ' 50 and fails 60, giving F.
                If DiveDepth > 10.5 Then
                Else
                    If DiveBTMinutes > 5 Then
                    Else
                        DivePG = "A"
                        DiveStop = 3
                        Exit Sub
                    End If
                    If DiveBTMinutes > 15 Then
                    Else
                        DivePG = "B"
                        DiveStop = 3
                        Exit Sub
                    End If
                    If DiveBTMinutes > 25 Then
                    Else
                        DivePG = "C"
                        DiveStop = 3
                        Exit Sub
                    End If
                    If DiveBTMinutes > 40 Then
                    Else
                        DivePG = "D"
                        DiveStop = 3
                        Exit Sub
                    End If
                    If DiveBTMinutes > 50 Then
                    Else
                        DivePG = "E"
                        DiveStop = 3
                        Exit Sub
                    End If
                    If DiveBTMinutes > 60 Then
                    Else
                        DivePG = "F"
                        DiveStop = 3
                        Exit Sub
                    End If
                    If DiveBTMinutes > 80 Then
                    Else
                        DivePG = "G"
                        DiveStop = 3
                        Exit Sub
                    End If
                    If DiveBTMinutes > 100 Then
                    Else
                        DivePG = "H"
                        DiveStop = 3
                        Exit Sub
                    End If
                    If DiveBTMinutes > 120 Then
                    Else
                        DivePG = "I"
                        DiveStop = 3
                        Exit Sub
                    End If
                    If DiveBTMinutes > 140 Then
                    Else
                        DivePG = "J"
                        DiveStop = 3
                        Exit Sub
                    End If
                    If DiveBTMinutes > 160 Then
                    Else
                        DivePG = "K"
                        DiveStop = 3
                        Exit Sub
                    End If
                    If DiveBTMinutes > 165 Then
                    Else
                        DivePG = "+"
                        DiveStop = 10
                        DiveWarning = 1
                        Exit Sub
                    End If
                    DivePG = "+"
                    DiveStop = 20
                    DiveWarning = 2
                    Exit Sub
                End If
                ' Band up to 12 m: 75 minutes passes 70 and fails 80, giving H.
                If DiveDepth > 12 Then
                Else
                    If DiveBTMinutes > 5 Then
                    Else
                        DivePG = "A"
                        DiveStop = 3
                        Exit Sub
                    End If
                    If DiveBTMinutes > 15 Then
                    Else
                        DivePG = "B"
                        DiveStop = 3
                        Exit Sub
                    End If
                    If DiveBTMinutes > 25 Then
                    Else
                        DivePG = "C"
                        DiveStop = 3
                        Exit Sub
                    End If
                    If DiveBTMinutes > 30 Then
                    Else
                        DivePG = "D"
                        DiveStop = 3
                        Exit Sub
                    End If
                    If DiveBTMinutes > 40 Then
                    Else
                        DivePG = "E"
                        DiveStop = 3
                        Exit Sub
                    End If
                    If DiveBTMinutes > 50 Then
                    Else
                        DivePG = "F"
                        DiveStop = 3
                        Exit Sub
                    End If
                    If DiveBTMinutes > 70 Then
                    Else
                        DivePG = "G"
                        DiveStop = 3
                        Exit Sub
                    End If
                    If DiveBTMinutes > 80 Then
                    Else
                        DivePG = "H"
                        DiveStop = 3
                        Exit Sub
                    End If
                    If DiveBTMinutes > 100 Then
                    Else
                        DivePG = "I"
                        DiveStop = 3
                        Exit Sub
                    End If
                    If DiveBTMinutes > 110 Then
                    Else
                        DivePG = "J"
                        DiveStop = 3
                        Exit Sub
                    End If
                    If DiveBTMinutes > 130 Then
                    Else
                        DivePG = "K"
                        DiveStop = 3
                        Exit Sub
                    End If
                    If DiveBTMinutes > 135 Then
                    Else
                        DivePG = "+"
                        DiveStop = 10
                        DiveWarning = 1
                        Exit Sub
                    End If
                    DivePG = "+"
                    DiveStop = 20
                    DiveWarning = 2
                    Exit Sub
                End If
                ' Band up to 15 m starts at B, since anything up to 10 minutes already gives B.
                ' For example, 45 minutes passes 40 and fails 50, giving G.
                If DiveDepth > 15 Then
                Else
                    If DiveBTMinutes > 10 Then
                    Else
                        DivePG = "B"
                        DiveStop = 3
                        Exit Sub
                    End If
                    If DiveBTMinutes > 15 Then
                    Else
                        DivePG = "C"
                        DiveStop = 3
                        Exit Sub
                    End If
                    If DiveBTMinutes > 25 Then
                    Else
                        DivePG = "D"
                        DiveStop = 3
                        Exit Sub
                    End If
                    If DiveBTMinutes > 30 Then
                    Else
                        DivePG = "E"
                        DiveStop = 3
                        Exit Sub
                    End If
                    If DiveBTMinutes > 40 Then
                    Else
                        DivePG = "F"
                        DiveStop = 3
                        Exit Sub
                    End If
                    If DiveBTMinutes > 50 Then
                    Else
                        DivePG = "G"
                        DiveStop = 3
                        Exit Sub
                    End If
                    If DiveBTMinutes > 60 Then
                    Else
                        DivePG = "H"
                        DiveStop = 3
                        Exit Sub
                    End If
                    If DiveBTMinutes > 70 Then
                    Else
                        DivePG = "I"
                        DiveStop = 3
                        Exit Sub
                    End If
                    If DiveBTMinutes > 75 Then
                    Else
                        DivePG = "+"
                        DiveStop = 10
                        DiveWarning = 1
                        Exit Sub
                    End If
                    DivePG = "+"
                    DiveStop = 20
                    DiveWarning = 2
                    Exit Sub
                End If
                ' Band up to 18 m: 32 minutes passes 30 and fails 40, giving G.
                If DiveDepth > 18 Then
                Else
                    If DiveBTMinutes > 10 Then
                    Else
                        DivePG = "B"
                        DiveStop = 3
                        Exit Sub
                    End If
                    If DiveBTMinutes > 15 Then
                    Else
                        DivePG = "C"
                        DiveStop = 3
                        Exit Sub
                    End If
                    If DiveBTMinutes > 20 Then
                    Else
                        DivePG = "D"
                        DiveStop = 3
                        Exit Sub
                    End If
                    If DiveBTMinutes > 25 Then
                    Else
                        DivePG = "E"
                        DiveStop = 3
                        Exit Sub
                    End If
                    If DiveBTMinutes > 30 Then
                    Else
                        DivePG = "F"
                        DiveStop = 3
                        Exit Sub
                    End If
                    If DiveBTMinutes > 40 Then
                    Else
                        DivePG = "G"
                        DiveStop = 3
                        Exit Sub
                    End If
                    If DiveBTMinutes > 50 Then
                    Else
                        DivePG = "H"
                        DiveStop = 3
                        Exit Sub
                    End If
                    If DiveBTMinutes > 55 Then
                    Else
                        DivePG = "+"
                        DiveStop = 10
                        DiveWarning = 1
                        Exit Sub
                    End If
                    DivePG = "+"
                    DiveStop = 20
                    DiveWarning = 2
                    Exit Sub
                End If
                ' Band up to 21 m: 33 minutes passes 30 and fails 35, giving G. Over 45 minutes
                ' the result is "+" with warning 2.
                If DiveDepth > 21 Then
                Else
                    If DiveBTMinutes > 5 Then
                    Else
                        DivePG = "B"
                        DiveStop = 3
                        Exit Sub
                    End If
                    If DiveBTMinutes > 10 Then
                    Else
                        DivePG = "C"
                        DiveStop = 3
                        Exit Sub
                    End If
                    If DiveBTMinutes > 15 Then
                    Else
                        DivePG = "D"
                        DiveStop = 3
                        Exit Sub
                    End If
                    If DiveBTMinutes > 20 Then
                    Else
                        DivePG = "E"
                        DiveStop = 3
                        Exit Sub
                    End If
                    If DiveBTMinutes > 30 Then
                    Else
                        DivePG = "F"
                        DiveStop = 3
                        Exit Sub
                    End If
                    If DiveBTMinutes > 35 Then
                    Else
                        DivePG = "G"
                        DiveStop = 3
                        Exit Sub
                    End If
                    If DiveBTMinutes > 40 Then
                    Else
                        DivePG = "H"
                        DiveStop = 3
                        Exit Sub
                    End If
                    If DiveBTMinutes > 45 Then
                    Else
                        DivePG = "+"
                        DiveStop = 10
                        DiveWarning = 1
                        Exit Sub
                    End If
                    DivePG = "+"
                    DiveStop = 20
                    DiveWarning = 2
                    Exit Sub
                End If
                ' Band up to 24 m: the ladder stops at G, so 31 to 35 minutes already give "+"
                ' with warning 1.
                If DiveDepth > 24 Then
                Else
                    If DiveBTMinutes > 5 Then
                    Else
                        DivePG = "B"
                        DiveStop = 3
                        Exit Sub
                    End If
                    If DiveBTMinutes > 10 Then
                    Else
                        DivePG = "C"
                        DiveStop = 3
                        Exit Sub
                    End If
                    If DiveBTMinutes > 15 Then
                    Else
                        DivePG = "D"
                        DiveStop = 3
                        Exit Sub
                    End If
                    If DiveBTMinutes > 20 Then
                    Else
                        DivePG = "E"
                        DiveStop = 3
                        Exit Sub
                    End If
                    If DiveBTMinutes > 25 Then
                    Else
                        DivePG = "F"
                        DiveStop = 3
                        Exit Sub
                    End If
                    If DiveBTMinutes > 30 Then
                    Else
                        DivePG = "G"
                        DiveStop = 3
                        Exit Sub
                    End If
                    If DiveBTMinutes > 35 Then
                    Else
                        DivePG = "+"
                        DiveStop = 10
                        DiveWarning = 1
                        Exit Sub
                    End If
                    DivePG = "+"
                    DiveStop = 20
                    DiveWarning = 2
                    Exit Sub
                End If
                ' Band up to 27 m: 11 minutes passes 10 and fails 12, giving D.
                If DiveDepth > 27 Then
                Else
                    If DiveBTMinutes > 5 Then
                    Else
                        DivePG = "B"
                        DiveStop = 3
                        Exit Sub
                    End If
                    If DiveBTMinutes > 10 Then
                    Else
                        DivePG = "C"
                        DiveStop = 3
                        Exit Sub
                    End If
                    If DiveBTMinutes > 12 Then
                    Else
                        DivePG = "D"
                        DiveStop = 3
                        Exit Sub
                    End If
                    If DiveBTMinutes > 15 Then
                    Else
                        DivePG = "E"
                        DiveStop = 3
                        Exit Sub
                    End If
                    If DiveBTMinutes > 20 Then
                    Else
                        DivePG = "F"
                        DiveStop = 3
                        Exit Sub
                    End If
                    If DiveBTMinutes > 25 Then
                    Else
                        DivePG = "G"
                        DiveStop = 3
                        Exit Sub
                    End If
                    If DiveBTMinutes > 30 Then
                    Else
                        DivePG = "+"
                        DiveStop = 10
                        DiveWarning = 1
                        Exit Sub
                    End If
                    DivePG = "+"
                    DiveStop = 20
                    DiveWarning = 2
                    Exit Sub
                End If
                ' Band up to 30 m: 8 minutes passes 7 and fails 10, giving D.
                If DiveDepth > 30 Then
                Else
                    If DiveBTMinutes > 5 Then
                    Else
                        DivePG = "B"
                        DiveStop = 3
                        Exit Sub
                    End If
                    If DiveBTMinutes > 7 Then
                    Else
                        DivePG = "C"
                        DiveStop = 3
                        Exit Sub
                    End If
                    If DiveBTMinutes > 10 Then
                    Else
                        DivePG = "D"
                        DiveStop = 3
                        Exit Sub
                    End If
                    If DiveBTMinutes > 15 Then
                    Else
                        DivePG = "E"
                        DiveStop = 3
                        Exit Sub
                    End If
                    If DiveBTMinutes > 20 Then
                    Else
                        DivePG = "F"
                        DiveStop = 3
                        Exit Sub
                    End If
                    If DiveBTMinutes > 25 Then
                    Else
                        DivePG = "+"
                        DiveStop = 10
                        DiveWarning = 1
                        Exit Sub
                    End If
                    DivePG = "+"
                    DiveStop = 20
                    DiveWarning = 2
                    Exit Sub
                End If
                ' Band up to 34 m starts at C. For example, 12 minutes passes 10 and fails 13,
                ' giving E.
                If DiveDepth > 34 Then
                Else
                    If DiveBTMinutes > 5 Then
                    Else
                        DivePG = "C"
                        DiveStop = 3
                        Exit Sub
                    End If
                    If DiveBTMinutes > 10 Then
                    Else
                        DivePG = "D"
                        DiveStop = 3
                        Exit Sub
                    End If
                    If DiveBTMinutes > 13 Then
                    Else
                        DivePG = "E"
                        DiveStop = 3
                        Exit Sub
                    End If
                    If DiveBTMinutes > 15 Then
                    Else
                        DivePG = "F"
                        DiveStop = 3
                        Exit Sub
                    End If
                    If DiveBTMinutes > 20 Then
                    Else
                        DivePG = "+"
                        DiveStop = 10
                        DiveWarning = 1
                        Exit Sub
                    End If
                    DivePG = "+"
                    DiveStop = 20
                    DiveWarning = 2
                    Exit Sub
                End If
                ' Band up to 37 m: only C and D can be reached, and 12 minutes already gives "+"
                ' with warning 1.
                If DiveDepth > 37 Then
                Else
                    If DiveBTMinutes > 5 Then
                    Else
                        DivePG = "C"
                        DiveStop = 3
                        Exit Sub
                    End If
                    If DiveBTMinutes > 10 Then
                    Else
                        DivePG = "D"
                        DiveStop = 3
                        Exit Sub
                    End If
                    If DiveBTMinutes > 15 Then
                    Else
                        DivePG = "+"
                        DiveStop = 10
                        DiveWarning = 1
                        Exit Sub
                    End If
                    DivePG = "+"
                    DiveStop = 20
                    DiveWarning = 2
                    Exit Sub
                End If
                ' Band up to 40 m: only C, for up to 5 minutes; anything longer is "+".
                If DiveDepth > 40 Then
                Else
                    If DiveBTMinutes > 5 Then
                    Else
                        DivePG = "C"
                        DiveStop = 3
                        Exit Sub
                    End If
                    If DiveBTMinutes > 10 Then
                    Else
                        DivePG = "+"
                        DiveStop = 10
                        DiveWarning = 1
                        Exit Sub
                    End If
                    DivePG = "+"
                    DiveStop = 20
                    DiveWarning = 2
                    Exit Sub
                End If
                ' Deeper than 40 m, including the 41 m that imperial depths over 130 ft map to,
                ' the result is "+" with a 20-minute stop and warning 3.
                DivePG = "+"
                DiveStop = 20
                DiveWarning = 3
                Exit Sub
            End If
        End If
    End Sub
    Public Sub DoNextMaxDepth()

    End Sub

    ''' <summary>
    ''' Fills and shows the message dialog when the last evaluated dive needs a stop longer than
    ''' dive 3's planned safety stop, or when dive 3 ends in "+". Labels 1 to 5 are cleared first so
    ''' text from an earlier run does not remain, and label 6 is set whenever the dialog is shown.
    ''' The shared stop and warning values are cleared at the end whether or not the dialog
    ''' appeared.
    ''' </summary>
    Public Sub DoCheckForMesages()
        MessageBoxDialogvb.MessageLabel1.Text = ""
        MessageBoxDialogvb.MessageLabel2.Text = ""
        MessageBoxDialogvb.MessageLabel3.Text = ""
        MessageBoxDialogvb.MessageLabel4.Text = ""
        MessageBoxDialogvb.MessageLabel5.Text = ""
        ' DiveStop comes from the most recent CalcDivePG call, while the comparison and the "+"
        ' test both use dive 3's fields. For example, a DiveStop of 3 against a 3-minute safety
        ' stop does not trigger the dialog, but against a 2-minute stop it does.
        If DiveStop > aDiveSafetyStop3.TotalMinutes Or aEndDivePG3 = "+" Then
            If DiveStop > aDiveSafetyStop3.TotalMinutes Then
                MessageBoxDialogvb.MessageLabel1.Text = "Diving to this Depth and Time Require's You Had a Safety Stop"
                ' The format string "00" pads to two digits, so a 3-minute stop reads "For 03
                ' Minutes".
                MessageBoxDialogvb.MessageLabel2.Text = "For " & Format(DiveStop, "00") & " Minutes"
                MessageBoxDialogvb.MessageLabel3.Text = ""
            Else
                MessageBoxDialogvb.MessageLabel1.Text = ""
                MessageBoxDialogvb.MessageLabel2.Text = ""
                MessageBoxDialogvb.MessageLabel3.Text = ""
                MessageBoxDialogvb.MessageLabel4.Text = ""
                MessageBoxDialogvb.MessageLabel5.Text = ""
            End If
            ' A "+" end overwrites the first two lines with the deco text. The stop length follows
            ' DiveWarning, and warning 3 asks for as long as possible instead of a number. The
            ' stop depth is 5 for metric and 15 for feet, matching the first stop label set in
            ' DoLabels.
            If aEndDivePG3 = "+" Then
                MessageBoxDialogvb.MessageLabel1.Text = "Diving to this Depth and Time Require's You Had a Safety/Deco Stop"
                Select Case DiveWarning
                    Case 1
                        If aChosenMesurement = "Metric" Then
                            MessageBoxDialogvb.MessageLabel2.Text = "For " & DiveStop & " Minutes at 5 Meters"
                        Else
                            MessageBoxDialogvb.MessageLabel2.Text = "For " & DiveStop & "Minutes at 15 feet"
                        End If

                    Case 2
                        If aChosenMesurement = "Metric" Then
                            MessageBoxDialogvb.MessageLabel2.Text = "For " & DiveStop & " Minutese at 5 Meters"
                        Else
                            MessageBoxDialogvb.MessageLabel2.Text = "For" & DiveStop & "Minutes at 15 feet"
                        End If
                    Case 3
                        If aChosenMesurement = "Metric" Then
                            MessageBoxDialogvb.MessageLabel2.Text = "For as long as posible at 5 Meters"
                        Else
                            MessageBoxDialogvb.MessageLabel2.Text = "For as long as posible at 15 feet"
                        End If
                End Select
                MessageBoxDialogvb.MessageLabel3.Text = "Longer if Your Air Supply Allowed"
                MessageBoxDialogvb.MessageLabel4.Text = "The Depth or Time Has Exceeded The Tables"
                MessageBoxDialogvb.MessageLabel5.Text = "You Should Not Dive For 24 Hours"
            End If
            ' This routine sets label 6 each time the dialog is about to show and never clears it.
            MessageBoxDialogvb.MessageLabel6.Text = "If You Change Any Value, Press The Calculate Button Again"

            ' ShowDialog is modal, so the run pauses until the dialog closes; its result does not
            ' change anything afterwards.
            If MessageBoxDialogvb.ShowDialog() = Windows.Forms.DialogResult.OK Then

            End If
        End If
        ' Clears the shared stop values so the next calculation starts from zero.
        DiveWarning = 0
        DiveStop = 0
        DiveStop9 = 0
    End Sub

    ''' <summary>
    ''' For each dive, computes from the main tank oxygen percentage an EAD, which replaces the
    ''' stored depth, and an O2pp; DoO2Exposure then turns the bottom time into an exposure value.
    ''' In metric, EAD = (1 - f) × (depth + 10) / 0.79 - 10 and O2pp = (depth + 10) / 10 × f. With f
    ''' = 0.32 at 30 m, EAD = 0.68 × 40 / 0.79 - 10 ≈ 24.4 m and O2pp = 1.28. At f = 0.21 the EAD
    ''' equals the depth.
    ''' </summary>
    Public Sub DoEAD()
        For aDiveCount = 1 To 3 Step 1
            ' The percentage is divided by 100 to give a fraction, so 32 becomes 0.32.
            DiveFO2 = aMainTankFO2 / 100
            Select Case aDiveCount
                Case 1
                    DiveDepth = aDiveDepth1
                    DiveBTMinutes = aDiveBottomTime1.TotalMinutes.ToString
                Case 2
                    DiveDepth = aDiveDepth2
                    DiveBTMinutes = aDiveBottomTime2.TotalMinutes.ToString
                Case 3
                    DiveDepth = aDiveDepth3
                    DiveBTMinutes = aDiveBottomTime3.TotalMinutes.ToString
            End Select
            ' A zero depth, meaning an unused dive, gets EAD 0 and O2pp 0. The 0 written back
            ' keeps CalculateRNTandBTL skipping that dive, and DoO2Exposure still runs on its
            ' bottom time at the lowest rate.
            If DiveDepth = 0 Then
                DiveEAD = 0
                DiveO2pp = 0
            Else
                If aChosenMesurement = "Metric" Then
                    DiveEAD = (1 - DiveFO2) * (DiveDepth + 10) / 0.79 - 10
                    DiveO2pp = ((DiveDepth + 10) / 10) * DiveFO2
                Else
                    ' The imperial form uses 33 where the metric form uses 10. At f = 0.32 and 99
                    ' ft, EAD = 0.68 × 132 / 0.79 - 33 ≈ 80.6 ft and O2pp = 4 × 0.32 = 1.28.
                    DiveEAD = (1 - DiveFO2) * (DiveDepth + 33) / 0.79 - 33
                    DiveO2pp = ((DiveDepth + 33) / 33) * DiveFO2
                End If
            End If
            ' DoO2Exposure reads the DiveO2pp and DiveBTMinutes just set and leaves its result in
            ' DiveO2Exp, which is stored below.
            DoO2Exposure()
            ' Writing the EAD back into aDiveDepth1 to aDiveDepth3 means they must hold the
            ' entered depths each time this routine starts. CalculateRNTandBTL then looks up its
            ' bands by EAD.
            Select Case aDiveCount
                Case 1
                    aDiveDepth1 = DiveEAD
                    aDiveO2pp1 = DiveO2pp
                    aDiveO2Exp1 = DiveO2Exp
                Case 2
                    aDiveDepth2 = DiveEAD
                    aDiveO2pp2 = DiveO2pp
                    aDiveO2Exp2 = DiveO2Exp
                Case 3
                    aDiveDepth3 = DiveEAD
                    aDiveO2pp3 = DiveO2pp
                    aDiveO2Exp3 = DiveO2Exp

            End Select
        Next
    End Sub

    ''' <summary>
    ''' Multiplies the bottom time by the rate for the dive's O2pp band. Bands are upper-inclusive,
    ''' and every O2pp up to 0.6 shares one rate. For example, 40 minutes at 1.28 uses the 1.3 rate:
    ''' 40 × 0.5555555555555556 ≈ 22.2. Above 1.6 the exposure is set to 101, already past the 100
    ''' that DoMaxO2ppTime counts toward.
    ''' </summary>
    Public Sub DoO2Exposure()
        If DiveO2pp <= 0.6 Then
            DiveO2Exp = DiveBTMinutes * 0.1388888888888889
        ElseIf DiveO2pp <= 0.7 Then
            DiveO2Exp = DiveBTMinutes * 0.1754385964912281
        ElseIf DiveO2pp <= 0.8 Then
            DiveO2Exp = DiveBTMinutes * 0.2222222222222222
        ElseIf DiveO2pp <= 0.9 Then
            DiveO2Exp = DiveBTMinutes * 0.2777777777777778
        ElseIf DiveO2pp <= 1.0 Then
            DiveO2Exp = DiveBTMinutes * 0.3333333333333333
        ElseIf DiveO2pp <= 1.1 Then
            DiveO2Exp = DiveBTMinutes * 0.4166666666666667
        ElseIf DiveO2pp <= 1.2 Then
            DiveO2Exp = DiveBTMinutes * 0.4761904761904762
        ElseIf DiveO2pp <= 1.3 Then
            DiveO2Exp = DiveBTMinutes * 0.5555555555555556
        ElseIf DiveO2pp <= 1.4 Then
            DiveO2Exp = DiveBTMinutes * 0.6666666666666667
        ElseIf DiveO2pp <= 1.5 Then
            DiveO2Exp = DiveBTMinutes * 0.8333333333333333
        ElseIf DiveO2pp <= 1.6 Then
            DiveO2Exp = DiveBTMinutes * 2.2222222222222222
        Else
            DiveO2Exp = 101
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Adds dive 1's RNT, read back from its label text, to the hours and minutes of the first
    ''' bottom-time picker and shows the sum. For example, an RNT label of "15" and a picker at 0:40
    ''' give "TNT = 55". The label text is converted implicitly to Integer, so it must hold a
    ''' number, and seconds on the picker are ignored. The label is also moved to a fixed position
    ''' on each call.
    ''' </summary>
    Public Sub DoTotalNitrogenTime()
        Dim TotalNitroTime As Integer
        Dim tmpRNT As Integer = Form1.DiveRNTLabel1.Text
        Dim tmpBTTime As Integer = Form1.BottomTimePicker1.Value.Hour * 60 + Form1.BottomTimePicker1.Value.Minute
        Form1.ProfileTNTLabel.Location = New System.Drawing.Point(245, 214)
        TotalNitroTime = tmpRNT + tmpBTTime
        Form1.ProfileTNTLabel.Text = "TNT = " & TotalNitroTime

    End Sub

    ''' <summary>
    ''' Sets the form's captions and visibility for this table set: group labels read "GD", the
    ''' with-stop limit is hidden, and one stop at 5 m or 15 ft is shown. A second stop is hidden,
    ''' though its value is still set to 9 or 30. It then fixes the profile type to the first radio
    ''' button, calls DoRecProfileType, hides the profile type choice, and fills the group and
    ''' oxygen combo boxes.
    ''' </summary>
    Public Sub DoLabels()

        ' aPGLable is also used by the table-mismatch message in DoTable_Calculations, so that
        ' message names groups with this same text.
        aSILable = "SI"
        Form1.SurfaceTimeLabel.Text = "SI"
        aPGLable = "GD"
        Form1.StartPGLabel.Text = aPGLable
        Form1.ProfPGLabel.Text = "End GD -"
        Form1.ProfileRNTLabel.Text = "RNT"
        Form1.ProfileRNTLabel.Visible = True
        Form1.DiveRNTLabel1.Visible = True
        Form1.ProfileNoStopLabel.Text = "Bottom Time Limit"
        Form1.ProfileNoStopLabel.Visible = True
        Form1.DiveNStopBTLLabel1.Visible = True
        Form1.ProfileWithStopLabel.Text = ""
        Form1.ProfileWithStopLabel.Visible = False
        Form1.DiveWStopBTLLabel1.Visible = False
        Form1.ProfileTNTLabel.Visible = True
        Form1.ProfBottomTimeLabel.Text = "Bottom Time -"
        Form1.StopLabelValue01.Visible = True
        Form1.StopLabelUnit01.Visible = True
        ' Any unit choice other than "Metric" shows the feet values, both here and for the second
        ' stop below.
        If aChosenMesurement = "Metric" Then
            Form1.StopLabelValue01.Text = 5
        Else
            Form1.StopLabelValue01.Text = 15
        End If
        Form1.SafetyStopPictureBox02.Visible = False
        Form1.SafetyStopDateTimePicker02.Visible = False
        Form1.StopLabelValue02.Visible = False
        Form1.StopLabelUnit02.Visible = False
        If aChosenMesurement = "Metric" Then
            Form1.StopLabelValue02.Text = 9
        Else
            Form1.StopLabelValue02.Text = 30
        End If
        ' The radio button is checked before DoRecProfileType runs and the panel is hidden
        ' afterwards, so that routine sees the first profile type.
        Form1.ProfileTypeRadioButton1.Checked = True
        DoRecProfileType()
        Form1.ProfileTypePanel.Visible = False
        Form1.ProfileTypeLabel.Visible = False
        ' DoPGComboBoxes reads the grid's current row, so a row must be current when this runs.
        DoPGComboBoxes()
        DoFO2ComboBoxes()
    End Sub

    ''' <summary>
    ''' Gives each of the four group combo boxes the same thirteen choices, "-", A to K and "+",
    ''' which cover every value PG_AfterSI and CalcDivePG produce. It then shows the stored start
    ''' group and the three stored end groups from the grid's current row.
    ''' </summary>
    Public Sub DoPGComboBoxes()
        With Form1.StartPGComboBox
            ' Clearing first keeps repeated calls from adding a second copy of each choice.
            .Items.Clear()
            .Items.Add("-")
            .Items.Add("A")
            .Items.Add("B")
            .Items.Add("C")
            .Items.Add("D")
            .Items.Add("E")
            .Items.Add("F")
            .Items.Add("G")
            .Items.Add("H")
            .Items.Add("I")
            .Items.Add("J")
            .Items.Add("K")
            .Items.Add("+")
            .Text = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileStartPG").Value
            .Refresh()
        End With
        With Form1.EndPGComboBox1
            .Items.Clear()
            .Items.Add("-")
            .Items.Add("A")
            .Items.Add("B")
            .Items.Add("C")
            .Items.Add("D")
            .Items.Add("E")
            .Items.Add("F")
            .Items.Add("G")
            .Items.Add("H")
            .Items.Add("I")
            .Items.Add("J")
            .Items.Add("K")
            .Items.Add("+")
            .Text = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileEndPG01").Value
            .Refresh()
        End With
        With Form1.EndPGComboBox2
            .Items.Clear()
            .Items.Add("-")
            .Items.Add("A")
            .Items.Add("B")
            .Items.Add("C")
            .Items.Add("D")
            .Items.Add("E")
            .Items.Add("F")
            .Items.Add("G")
            .Items.Add("H")
            .Items.Add("I")
            .Items.Add("J")
            .Items.Add("K")
            .Items.Add("+")
            .Text = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileEndPG02").Value
            .Refresh()
        End With
        With Form1.EndPGComboBox3
            .Items.Clear()
            .Items.Add("-")
            .Items.Add("A")
            .Items.Add("B")
            .Items.Add("C")
            .Items.Add("D")
            .Items.Add("E")
            .Items.Add("F")
            .Items.Add("G")
            .Items.Add("H")
            .Items.Add("I")
            .Items.Add("J")
            .Items.Add("K")
            .Items.Add("+")
            ' The end-group columns use the suffixes 01 to 03 for dives 1 to 3. The 03 column is
            ' the same one DoTable_Calculations reads as the previous dive's end group.
            .Text = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileEndPG03").Value
            .Refresh()
        End With

    End Sub
    ''' <summary>
    ''' Limits each of the four tank oxygen combo boxes to the single choice 21 and selects it, so
    ''' only that percentage is offered with these tables.
    ''' </summary>
    Public Sub DoFO2ComboBoxes()
        With Form1.MainTankFO2ComboBox
            .Items.Clear()
            .Items.Add("21")
            ' Text is given the number 21, which is converted to the string "21" and matches the
            ' single item.
            .Text = 21
        End With
        With Form1.PonyTankFO2ComboBox
            .Items.Clear()
            .Items.Add("21")
            .Text = 21
        End With
        With Form1.Decon1FO2ComboBox
            .Items.Clear()
            .Items.Add("21")
            .Text = 21
        End With
        With Form1.Decon2FO2ComboBox
            .Items.Clear()
            .Items.Add("21")
            .Text = 21
        End With
    End Sub
    ''' <summary>
    ''' Sets the two end-of-dive progress bars. With the first loading type chosen, they copy the
    ''' two numeric controls. Otherwise the tissue bar comes from dive 3's end group and the oxygen
    ''' bar from dive 3's end oxygen value divided by 5; both are capped at 20 and turn red past the
    ''' table or the cap.
    ''' </summary>
    Public Sub DoEndOfDiveLoadings()
        Dim tmpProgressvalue As Single
        If Form1.TissueLoadingTypeRadioButton1.Checked = True Then
            Form1.TLLoadingProgressBar.ForeColor = System.Drawing.Color.Green
            ' ProgressBar.Value is an Integer and must lie between the bar's Minimum and Maximum,
            ' or the assignment raises ArgumentOutOfRangeException. The numeric values are copied
            ' without any cap on this path.
            Form1.TLLoadingProgressBar.Value = Form1.TLValComNumericUpDown.Value
            Form1.O2LoadingProgressBar.Value = Form1.O2ValComNumericUpDown.Value
        Else
            tmpProgressvalue = 0
            Form1.TLLoadingProgressBar.ForeColor = System.Drawing.Color.Green
            ' Each letter adds about 1.8 on a 0 to 20 scale, with K and "+" both at 20; only "+"
            ' also turns the bar red. "-" and any other text give 0.
            Select Case Form1.EndPGComboBox3.Text
                Case "-"
                    tmpProgressvalue = 0
                Case "A"
                    tmpProgressvalue = 1.8
                Case "B"
                    tmpProgressvalue = 3.6
                Case "C"
                    tmpProgressvalue = 5.5
                Case "D"
                    tmpProgressvalue = 7.3
                Case "E"
                    tmpProgressvalue = 9.0
                Case "F"
                    tmpProgressvalue = 11.0
                Case "G"
                    tmpProgressvalue = 12.7
                Case "H"
                    tmpProgressvalue = 14.5
                Case "I"
                    tmpProgressvalue = 16.4
                Case "J"
                    tmpProgressvalue = 18.2
                Case "K"
                    tmpProgressvalue = 20
                Case "+"
                    tmpProgressvalue = 20
                    Form1.TLLoadingProgressBar.ForeColor = System.Drawing.Color.Red
                Case Else
                    tmpProgressvalue = 0
            End Select
            ' The Single is converted to Integer on assignment, rounding to the nearest whole
            ' number with halves going to the even one, so 1.8 shows as 2, 16.4 as 16 and 14.5 as
            ' 14.
            Form1.TLLoadingProgressBar.Value = tmpProgressvalue

            ' Dividing by 5 makes 100 fill the scale at 20. For example, 60 shows as 12 in green,
            ' while 120 would give 24, so the bar is pinned at 20 and turned red. A value of zero
            ' or less shows an empty green bar.
            If Form1.EndO2NumericUpDown3.Value > 0 Then
                If Form1.EndO2NumericUpDown3.Value / 5 <= 20 Then
                    Form1.O2LoadingProgressBar.ForeColor = System.Drawing.Color.Green
                    Form1.O2LoadingProgressBar.Value = Form1.EndO2NumericUpDown3.Value / 5
                Else
                    Form1.O2LoadingProgressBar.ForeColor = System.Drawing.Color.Red
                    Form1.O2LoadingProgressBar.Value = 20
                End If
            Else
                Form1.O2LoadingProgressBar.ForeColor = System.Drawing.Color.Green
                Form1.O2LoadingProgressBar.Value = 0

            End If

        End If


    End Sub
End Module
