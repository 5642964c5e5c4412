' Works out the starting pressure group, starting O2 and per-segment results for a dive using NAUI
' tables, and writes them onto Form1. When the last-dive box is checked, DoTable_Calculations
' steps the navigator back one record to read the previous dive's end values, then measures the
' surface interval from that dive's time out to the new time in. PG_AfterSI and O2_AfterSI both
' read the shared SerfaceTimeTotalMinutes, so it must be set before either runs. The start O2 is
' then carried through three segments, each end value becoming the next start, before the RNT, BTL
' and message routines run and the labels are filled from the shared variables.
Partial Module TablesNAUI
    'Module only contains code used for doing dive calculations
    'For this class use NAUI Tables
    Sub DoTable_Calculations()
        'Needs to be called from Form1

        If Form1.GetLastDiveInfoCheckBox.Checked = True Then
            ' Index 0 (first entry) and -1 (nothing selected) both take the Else branch, because
            ' no earlier dive exists to read from.
            If Form1.DiveLogsListBox.SelectedIndex > 0 Then
                ' Moving back makes the grid's current row the previous dive, so the reads below
                ' must come between this move and the move forward that restores the record.
                DiveSiteBindingNavigator.MovePreviousItem.PerformClick()

                aLastDivePG = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileEndPG03").Value
                aLastDiveO2 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileEndO203").Value
                aLastDiveTimeOut = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileTimeOut").Value
                aLastDiveMaxDepth = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileDepth01").Value
                aLastTotalHours = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileTotalDivedHours").Value
                aLastTotalMinutes = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileTotalDivedMinutes").Value
                aLastOrganizationUsed = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileTablesUsed").Value

                DiveSiteBindingNavigator.MoveNextItem.PerformClick()
            Else
                ' With no previous dive, these defaults lead to an empty pressure group, zero O2
                ' and a time out that lies far from any new time in. The organization is set to
                ' the current table so the conflict message below is not raised.
                aLastDivePG = "-"
                aLastDiveO2 = 0
                aLastDiveTimeOut = "09/03/1960 00:00:00"
                aLastDiveMaxDepth = 0
                aLastTotalHours = 0
                aLastTotalMinutes = 0
                aLastOrganizationUsed = aTableUsed
            End If
            Dim aDiveTimeIn As Date = Form1.TimeInDateTimePicker.Value
            ' A negative result means the new time in is earlier than the last time out. Only
            ' results from 0 up to, but not including, one day are shown on the form.
            aDiveSurfaceInterval1 = aDiveTimeIn.Subtract(aLastDiveTimeOut)
            If aDiveSurfaceInterval1.TotalDays >= 0 And aDiveSurfaceInterval1.TotalDays < 1 Then
                ' Only the time part of this picker carries the interval, because it is joined
                ' onto a fixed date.
                Form1.SurfaceIntervalDateTimePicker.Value = "09/03/1960 " & aDiveSurfaceInterval1.ToString()
                Form1.StartO2NumericUpDown.Value = aLastDiveO2
            Else
                Form1.SurfaceIntervalDateTimePicker.Value = "09/03/1960 00:00:00"
                Form1.StartO2NumericUpDown.Value = 0
            End If
            ' This is set even when the interval is out of range. For example, a 30-hour gap gives
            ' 1800 minutes, which PG_AfterSI turns into "-", and O2 decays over 20 half-lives.
            SerfaceTimeTotalMinutes = aDiveSurfaceInterval1.TotalMinutes

            ' When the tables differ, PG_AfterSI is skipped, so the start group combo keeps
            ' whatever it already shows. The last group is cleared only after the OK-only dialog
            ' returns OK.
            If aLastOrganizationUsed <> aTableUsed Then
                If MessageBox.Show("The Last Dive " & aPGLable & " Will Not Be Used Becouse The Last Dive Used Different Tables" & Environment.NewLine & "The Current Start " & aPGLable & " Will Be Used", "Table Calculation Conflict", MessageBoxButtons.OK, MessageBoxIcon.Information) = DialogResult.OK Then
                    aLastDivePG = "-"
                End If
            Else
                PG_AfterSI()
                Form1.StartPGComboBox.Text = aDiveStartPG1
            End If
            ' This runs in both branches, so the last dive's O2 is decayed even when its pressure
            ' group is discarded. Its result replaces the start O2 written above.
            O2_AfterSI()
            Form1.StartO2NumericUpDown.Value = DiveStartO2
        End If

        ' An empty start group is normalised to "-", the same value used for a diver with no
        ' residual group.
        If Form1.StartPGComboBox.Text = Nothing Then Form1.StartPGComboBox.Text = "-"
        DoEAD()

        ' Each segment ends at its start plus its exposure, and the next segment starts from the
        ' value read back from the control. For example, start 20 with exposures 10, 5 and 8 gives
        ' ends of 30, 35 and 43. Each sum must stay within its control's Minimum and Maximum, or
        ' setting Value throws.
        aDiveStartO21 = Convert.ToInt32(Form1.StartO2NumericUpDown.Value)
        Form1.EndO2NumericUpDown1.Value = aDiveStartO21 + aDiveO2Exp1
        aDiveStartO22 = Convert.ToInt32(Form1.EndO2NumericUpDown1.Value)
        Form1.EndO2NumericUpDown2.Value = aDiveStartO22 + aDiveO2Exp2
        aDiveStartO23 = Convert.ToInt32(Form1.EndO2NumericUpDown2.Value)
        Form1.EndO2NumericUpDown3.Value = aDiveStartO23 + aDiveO2Exp3

        ' These calls run after the O2 chain is filled in. The labels below show the shared RNT
        ' and BTL variables as they stand afterwards.
        CalculateRNTandBTL()

        DoMaxO2ppTime()

        Form1.DiveRNTLabel1.Text = aDiveRNT1
        Form1.DiveRNTLabel2.Text = aDiveRNT2
        Form1.DiveRNTLabel3.Text = aDiveRNT3

        Form1.DiveNStopBTLLabel1.Text = aDiveNStopBTL1
        Form1.DiveWStopBTLLabel1.Text = aDiveWStopBTL1
        Form1.DiveNStopBTLLabel2.Text = aDiveNStopBTL2
        Form1.DiveWStopBTLLabel2.Text = aDiveWStopBTL2
        Form1.DiveNStopBTLLabel3.Text = aDiveNStopBTL3
        Form1.DiveWStopBTLLabel3.Text = aDiveWStopBTL3

        ' Runs last, after every result label has been written.
        DoCheckForMesages()

    End Sub

    Sub PG_AfterSI()
        ' Each letter branch first sets the unchanged group, then tests the thresholds in
        ' ascending order, so the last one exceeded wins. For example, "E" after 150 minutes
        ' passes 54 and 117 but not 204, giving "C". The tests are strict, so exactly 54 minutes
        ' still leaves "E". With negative minutes, no letter branch assigns a value, and the
        ' previous aDiveStartPG1 is kept.
        If aLastDivePG = "-" Then
            If SerfaceTimeTotalMinutes >= 0 Then aDiveStartPG1 = "-"
        ElseIf aLastDivePG = "A" Then
            If SerfaceTimeTotalMinutes >= 0 Then aDiveStartPG1 = "A"
            If SerfaceTimeTotalMinutes > 1440 Then aDiveStartPG1 = "-"
        ElseIf aLastDivePG = "B" Then
            If SerfaceTimeTotalMinutes >= 0 Then aDiveStartPG1 = "B"
            If SerfaceTimeTotalMinutes > 200 Then aDiveStartPG1 = "A"
            If SerfaceTimeTotalMinutes > 1440 Then aDiveStartPG1 = "-"
        ElseIf aLastDivePG = "C" Then
            If SerfaceTimeTotalMinutes >= 0 Then aDiveStartPG1 = "C"
            If SerfaceTimeTotalMinutes > 99 Then aDiveStartPG1 = "B"
            If SerfaceTimeTotalMinutes > 289 Then aDiveStartPG1 = "A"
            If SerfaceTimeTotalMinutes > 1440 Then aDiveStartPG1 = "-"
        ElseIf aLastDivePG = "D" Then
            If SerfaceTimeTotalMinutes >= 0 Then aDiveStartPG1 = "D"
            If SerfaceTimeTotalMinutes > 69 Then aDiveStartPG1 = "C"
            If SerfaceTimeTotalMinutes > 158 Then aDiveStartPG1 = "B"
            If SerfaceTimeTotalMinutes > 348 Then aDiveStartPG1 = "A"
            If SerfaceTimeTotalMinutes > 1440 Then aDiveStartPG1 = "-"
        ElseIf aLastDivePG = "E" Then
            If SerfaceTimeTotalMinutes >= 0 Then aDiveStartPG1 = "E"
            If SerfaceTimeTotalMinutes > 54 Then aDiveStartPG1 = "D"
            If SerfaceTimeTotalMinutes > 117 Then aDiveStartPG1 = "C"
            If SerfaceTimeTotalMinutes > 204 Then aDiveStartPG1 = "B"
            If SerfaceTimeTotalMinutes > 394 Then aDiveStartPG1 = "A"
            If SerfaceTimeTotalMinutes > 1440 Then aDiveStartPG1 = "-"
        ElseIf aLastDivePG = "F" Then
            If SerfaceTimeTotalMinutes >= 0 Then aDiveStartPG1 = "F"
            If SerfaceTimeTotalMinutes > 45 Then aDiveStartPG1 = "E"
            If SerfaceTimeTotalMinutes > 89 Then aDiveStartPG1 = "D"
            If SerfaceTimeTotalMinutes > 148 Then aDiveStartPG1 = "C"
            If SerfaceTimeTotalMinutes > 237 Then aDiveStartPG1 = "B"
            If SerfaceTimeTotalMinutes > 425 Then aDiveStartPG1 = "A"
            If SerfaceTimeTotalMinutes > 1440 Then aDiveStartPG1 = "-"
        ElseIf aLastDivePG = "G" Then
            If SerfaceTimeTotalMinutes >= 0 Then aDiveStartPG1 = "G"
            If SerfaceTimeTotalMinutes > 40 Then aDiveStartPG1 = "F"
            If SerfaceTimeTotalMinutes > 75 Then aDiveStartPG1 = "E"
            If SerfaceTimeTotalMinutes > 119 Then aDiveStartPG1 = "D"
            If SerfaceTimeTotalMinutes > 178 Then aDiveStartPG1 = "C"
            If SerfaceTimeTotalMinutes > 265 Then aDiveStartPG1 = "B"
            If SerfaceTimeTotalMinutes > 455 Then aDiveStartPG1 = "A"
            If SerfaceTimeTotalMinutes > 1440 Then aDiveStartPG1 = "-"
        ElseIf aLastDivePG = "H" Then
            If SerfaceTimeTotalMinutes >= 0 Then aDiveStartPG1 = "H"
            If SerfaceTimeTotalMinutes > 36 Then aDiveStartPG1 = "G"
            If SerfaceTimeTotalMinutes > 66 Then aDiveStartPG1 = "F"
            If SerfaceTimeTotalMinutes > 101 Then aDiveStartPG1 = "E"
            If SerfaceTimeTotalMinutes > 143 Then aDiveStartPG1 = "D"
            If SerfaceTimeTotalMinutes > 200 Then aDiveStartPG1 = "C"
            If SerfaceTimeTotalMinutes > 289 Then aDiveStartPG1 = "B"
            If SerfaceTimeTotalMinutes > 479 Then aDiveStartPG1 = "A"
            If SerfaceTimeTotalMinutes > 1440 Then aDiveStartPG1 = "-"
        ElseIf aLastDivePG = "I" Then
            If SerfaceTimeTotalMinutes >= 0 Then aDiveStartPG1 = "I"
            If SerfaceTimeTotalMinutes > 33 Then aDiveStartPG1 = "H"
            If SerfaceTimeTotalMinutes > 59 Then aDiveStartPG1 = "G"
            If SerfaceTimeTotalMinutes > 89 Then aDiveStartPG1 = "F"
            If SerfaceTimeTotalMinutes > 122 Then aDiveStartPG1 = "E"
            If SerfaceTimeTotalMinutes > 164 Then aDiveStartPG1 = "D"
            If SerfaceTimeTotalMinutes > 223 Then aDiveStartPG1 = "C"
            If SerfaceTimeTotalMinutes > 312 Then aDiveStartPG1 = "B"
            If SerfaceTimeTotalMinutes > 501 Then aDiveStartPG1 = "A"
            If SerfaceTimeTotalMinutes > 1440 Then aDiveStartPG1 = "-"
        ElseIf aLastDivePG = "J" Then
            If SerfaceTimeTotalMinutes >= 0 Then aDiveStartPG1 = "J"
            If SerfaceTimeTotalMinutes > 31 Then aDiveStartPG1 = "I"
            If SerfaceTimeTotalMinutes > 54 Then aDiveStartPG1 = "H"
            If SerfaceTimeTotalMinutes > 79 Then aDiveStartPG1 = "G"
            If SerfaceTimeTotalMinutes > 107 Then aDiveStartPG1 = "F"
            If SerfaceTimeTotalMinutes > 140 Then aDiveStartPG1 = "E"
            If SerfaceTimeTotalMinutes > 184 Then aDiveStartPG1 = "D"
            If SerfaceTimeTotalMinutes > 242 Then aDiveStartPG1 = "C"
            If SerfaceTimeTotalMinutes > 340 Then aDiveStartPG1 = "B"
            If SerfaceTimeTotalMinutes > 530 Then aDiveStartPG1 = "A"
            If SerfaceTimeTotalMinutes > 1440 Then aDiveStartPG1 = "-"
        ElseIf aLastDivePG = "K" Then
            If SerfaceTimeTotalMinutes >= 0 Then aDiveStartPG1 = "K"
            If SerfaceTimeTotalMinutes > 28 Then aDiveStartPG1 = "J"
            If SerfaceTimeTotalMinutes > 49 Then aDiveStartPG1 = "I"
            If SerfaceTimeTotalMinutes > 71 Then aDiveStartPG1 = "H"
            If SerfaceTimeTotalMinutes > 95 Then aDiveStartPG1 = "G"
            If SerfaceTimeTotalMinutes > 123 Then aDiveStartPG1 = "F"
            If SerfaceTimeTotalMinutes > 158 Then aDiveStartPG1 = "E"
            If SerfaceTimeTotalMinutes > 201 Then aDiveStartPG1 = "D"
            If SerfaceTimeTotalMinutes > 259 Then aDiveStartPG1 = "C"
            If SerfaceTimeTotalMinutes > 348 Then aDiveStartPG1 = "B"
            If SerfaceTimeTotalMinutes > 538 Then aDiveStartPG1 = "A"
            If SerfaceTimeTotalMinutes > 1440 Then aDiveStartPG1 = "-"
        ElseIf aLastDivePG = "L" Then
            If SerfaceTimeTotalMinutes >= 0 Then aDiveStartPG1 = "L"
            If SerfaceTimeTotalMinutes > 26 Then aDiveStartPG1 = "K"
            If SerfaceTimeTotalMinutes > 45 Then aDiveStartPG1 = "J"
            If SerfaceTimeTotalMinutes > 64 Then aDiveStartPG1 = "I"
            If SerfaceTimeTotalMinutes > 85 Then aDiveStartPG1 = "H"
            If SerfaceTimeTotalMinutes > 109 Then aDiveStartPG1 = "G"
            If SerfaceTimeTotalMinutes > 139 Then aDiveStartPG1 = "F"
            If SerfaceTimeTotalMinutes > 173 Then aDiveStartPG1 = "E"
            If SerfaceTimeTotalMinutes > 216 Then aDiveStartPG1 = "D"
            If SerfaceTimeTotalMinutes > 275 Then aDiveStartPG1 = "C"
            If SerfaceTimeTotalMinutes > 362 Then aDiveStartPG1 = "B"
            If SerfaceTimeTotalMinutes > 552 Then aDiveStartPG1 = "A"
            If SerfaceTimeTotalMinutes > 1440 Then aDiveStartPG1 = "-"
        ElseIf aLastDivePG = "+" Then
            aDiveStartPG1 = "+"
            If SerfaceTimeTotalMinutes > 1440 Then aDiveStartPG1 = "-"
        Else
            ' Any value not matched above, such as lowercase or blank text, is treated as "+".
            aDiveStartPG1 = "+"
        End If
    End Sub

    ''' <summary>
    ''' O2 halves every 90 minutes of surface interval. For example, 80 after 180 minutes is two
    ''' half-lives, so 80 / 4 = 20. A negative interval gives 0.
    ''' </summary>
    Sub O2_AfterSI()
        If SerfaceTimeTotalMinutes >= 0 Then
            'Calculate after surface Interval
            aNumberOfHalfLifes = SerfaceTimeTotalMinutes / 90.0
            DiveStartO2 = aLastDiveO2 / (2 ^ aNumberOfHalfLifes)
        Else
            DiveStartO2 = 0
        End If
    End Sub


End Module
