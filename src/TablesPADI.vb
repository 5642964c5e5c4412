Partial Module TablesPADI
    Public Sub DoTable_Calculations()
        'This is Where We Calculate the PG To Use and Surface Interval and Start Using Last Dive Visa Versa
        If Form1.GetLastDiveInfoCheckBox.Checked = True Then
            ' Index 0 has no earlier entry, so the else branch fills in empty defaults.
            If Form1.DiveLogsListBox.SelectedIndex > 0 Then
                ' Step back one record so CurrentRow holds the previous dive, then step forward
                ' again at the end so the current dive is selected once more.
                DiveSiteBindingNavigator.MovePreviousItem.PerformClick()

                'Now Assign the Stats To Our Variables from the last dive
                aLastDivePG = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileEndPG03").Value
                aLastDiveO2 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileEndO203").Value
                aLastDiveTimeOut = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileTimeOut").Value
                aLastDiveMaxDepth = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileDepth01").Value
                aLastTotalHours = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileTotalDivedHours").Value
                aLastTotalMinutes = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileTotalDivedMinutes").Value
                aLastOrganizationUsed = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileTablesUsed").Value
                DiveSiteBindingNavigator.MoveNextItem.PerformClick()


            Else
                aLastDivePG = "-"
                aLastDiveO2 = 0
                aLastDiveTimeOut = "09/03/1960 00:00:00"
                aLastDiveMaxDepth = 0
                aLastTotalHours = 0
                aLastTotalMinutes = 0
                aLastOrganizationUsed = aTableUsed
            End If

            Dim TIT As DateTime = Form1.TimeInDateTimePicker.Value
            aDiveSurfaceInterval1 = TIT.Subtract(aLastDiveTimeOut)
            ' Only an interval from zero up to one day is shown. A negative interval or one of a
            ' day or more resets the picker and the start O2 to zero.
            If aDiveSurfaceInterval1.TotalDays >= 0 And aDiveSurfaceInterval1.TotalDays < 1 Then
                Form1.SurfaceIntervalDateTimePicker.Value = "09/03/1960 " & aDiveSurfaceInterval1.ToString
                Form1.StartO2NumericUpDown.Value = aLastDiveO2
            Else
                Form1.SurfaceIntervalDateTimePicker.Value = "09/03/1960 00:00:00"
                Form1.StartO2NumericUpDown.Value = 0
            End If

            ' This keeps the raw interval even when the picker was reset above.
            SerfaceTimeTotalMinutes = aDiveSurfaceInterval1.TotalMinutes

            'Below sees to if a PG Can be used from the last dive
            'If the tables used in the last dive are different
            'from the tables selected for printing or logging the 
            'current dive
            If aLastOrganizationUsed <> aTableUsed Then
                ' The box has only an OK button, so the PG is always cleared on a table mismatch.
                If MessageBox.Show("The Last Dive " & aPGLable & " Will Not Be Used Becouse The Last Dive Used Different Tables" & System.Environment.NewLine & "The Current Start " & aPGLable & " Will Be Used", "Table Calculation Conflict",
                     MessageBoxButtons.OK, MessageBoxIcon.Information) = DialogResult.OK Then
                    aLastDivePG = "-"
                End If
            Else
                PG_AfterSI()
                Form1.StartPGComboBox.Text = aDiveStartPG1
            End If


            O2_AfterSI()
            ' This replaces the start O2 set above with the result of O2_AfterSI.
            Form1.StartO2NumericUpDown.Value = DiveStartO2
        End If

        If Form1.StartPGComboBox.Text = Nothing Then
            Form1.StartPGComboBox.Text = "-"
        End If

        'Renter the Dive Variables2
        DoEAD()

        'Enter the Start and End O2 Values
        aDiveStartO21 = Form1.StartO2NumericUpDown.Value
        ' The levels chain, with each start being the previous end. Example: start 10 with
        ' exposures 5, 3 and 2 gives ends of 15, 18 and 20.
        Form1.EndO2NumericUpDown1.Value = aDiveStartO21 + aDiveO2Exp1
        aDiveStartO22 = Form1.EndO2NumericUpDown1.Value
        Form1.EndO2NumericUpDown2.Value = aDiveStartO22 + aDiveO2Exp2
        aDiveStartO23 = Form1.EndO2NumericUpDown2.Value
        Form1.EndO2NumericUpDown3.Value = aDiveStartO23 + aDiveO2Exp3

        'Calculate the RNT BTL and some other o2 rates
        CalculateRNTandBTL()
        DoMaxO2ppTime()

        'Show The Data
        Form1.DiveRNTLabel1.Text = aDiveRNT1
        Form1.DiveRNTLabel2.Text = aDiveRNT2
        Form1.DiveRNTLabel3.Text = aDiveRNT3

        Form1.DiveNStopBTLLabel1.Text = aDiveNStopBTL1
        Form1.DiveWStopBTLLabel1.Text = aDiveWStopBTL1

        Form1.DiveNStopBTLLabel2.Text = aDiveNStopBTL2
        Form1.DiveWStopBTLLabel2.Text = aDiveWStopBTL2

        Form1.DiveNStopBTLLabel3.Text = aDiveNStopBTL3
        Form1.DiveWStopBTLLabel3.Text = aDiveWStopBTL3

        DoCheckForMesages()

    End Sub

End Module
