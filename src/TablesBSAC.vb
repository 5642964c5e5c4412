' Works out a dive's starting pressure group and oxygen level from the previous log entry, then
' fills the form's oxygen, depth and bottom-time displays. DoTable_Calculations drives the work:
' it reads the previous dive's row, derives the surface interval, then calls PG_AfterSI and
' O2_AfterSI. The helpers share module fields such as SerfaceTimeTotalMinutes, aLastDivePG and
' aLastDiveO2, so those must be set before either helper is called.
Partial Module TablesBSAC
    
#Region "DoTable_Calculations"
    Public Sub DoTable_Calculations()
        'This sub is called by many things to retablulate what needs to be shown on the screen
        'Hdte March 07,2011

        If Form1.GetLastDiveInfoCheckBox.Checked = True Then
            ' Index 0 counts as the first dive. For later entries the navigator steps back one
            ' record so the grid's current row is the previous dive, its end values are copied,
            ' and the navigator steps forward again to restore the selection.
            If Form1.DiveLogsListBox.SelectedIndex > 0 Then
                DiveSiteBindingNavigator.MovePreviousItem.PerformClick()
                aLastDivePG = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileEndPG03").Value
                aLastDiveO2 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileEndO203").Value
                aLastDiveTimeOut = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileTimeOut").Value
                aLastDiveMaxDepth = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileDepth01").Value
                aLastTotalHours = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileTotalDivedHours").Value
                aLastTotalMinutes = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileTotalDivedMinutes").Value
                aLastOrganizationUsed = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileTablesUsed").Value
                DiveSiteBindingNavigator.MoveNextItem.PerformClick()
            Else 'this is the first dive
                ' First-dive defaults: group A, no residual oxygen, a midnight time-out on a fixed
                ' base date, and the current tables so no conflict message appears.
                aLastDivePG = "A"
                aLastDiveO2 = 0
                aLastDiveTimeOut = "09/03/1960 00:00:00"
                aLastDiveMaxDepth = 0
                aLastTotalHours = 0
                aLastTotalMinutes = 0
                aLastOrganizationUsed = aTableUsed
            End If

            aDiveSurfaceInterval1 = Form1.TimeInDateTimePicker.Value.Subtract(aLastDiveTimeOut)
            ' The picker holds the interval as a time of day on a fixed base date, so only
            ' intervals from zero to just under a day are shown. For example, 2:30 apart shows
            ' 02:30:00, while anything else shows zero.
            If (aDiveSurfaceInterval1.TotalDays >= 0) And (aDiveSurfaceInterval1.TotalDays < 1) Then
                Form1.SurfaceIntervalDateTimePicker.Value = "09/03/1960" & " " & aDiveSurfaceInterval1.ToString
                Form1.StartO2NumericUpDown.Value = aLastDiveO2
            Else
                Form1.SurfaceIntervalDateTimePicker.Value = "09/03/1960 00:00:00"
                Form1.StartO2NumericUpDown.Value = 0
            End If

            ' Rounded from the raw interval rather than the displayed one, so it can be negative
            ' or longer than a day.
            SerfaceTimeTotalMinutes = Math.Round((aDiveSurfaceInterval1.TotalMinutes))

            'Check if the last dive was done with the same tables
            If aLastOrganizationUsed <> aTableUsed Then
                ' The dialog offers only OK, so the previous group is reset to A and the start
                ' group box keeps its current text.
                If System.Windows.Forms.MessageBox.Show("The Last Dive " & aPGLable & " Will Not Be Used Becouse The Last Dive Used Different Tables" & Environment.NewLine & _
                                                        "The Current Start " & aPGLable & " Will Be Used", "Table Calculation Conflict", _
                                                            MessageBoxButtons.OK, MessageBoxIcon.Information) = System.Windows.Forms.DialogResult.OK Then
                    aLastDivePG = "A"
                End If
            Else
                PG_AfterSI()
                Form1.StartPGComboBox.Text = aDiveStartPG1
            End If

            ' Runs in both branches and overwrites the start oxygen set above.
            O2_AfterSI()
            Form1.StartO2NumericUpDown.Value = DiveStartO2
        End If

        If Form1.StartPGComboBox.Text = Nothing Then Form1.StartPGComboBox.Text = "A"

        'Do the enviironmental adjusment to the depth of the dive

        DoEAD()

        'Get the o2 level BSAC use in conjuction with the depth
        aDiveStartO21 = Convert.ToInt32(Form1.StartO2NumericUpDown.Value)
        ' Each stage starts from the previous stage's end value. For example, a start of 10 with
        ' exposures 5, 3 and 2 gives ends of 15, 18 and 20.
        Form1.EndO2NumericUpDown1.Value = aDiveStartO21 + aDiveO2Exp1
        aDiveStartO22 = Convert.ToInt32(Form1.EndO2NumericUpDown1.Value)
        Form1.EndO2NumericUpDown2.Value = aDiveStartO22 + aDiveO2Exp2
        aDiveStartO23 = Convert.ToInt32(Form1.EndO2NumericUpDown2.Value)
        Form1.EndO2NumericUpDown3.Value = aDiveStartO23 + aDiveO2Exp3

        CalculateRNTandBTL()

        'Get if the o2 partial pressure is to high in the dive
        DoMaxO2ppTime()
        'Check by the depth in the tables if there are restrictions

        Form1.DiveRNTLabel1.Text = aMaxDepth1
        Form1.DiveRNTLabel2.Text = aMaxDepth2
        Form1.DiveRNTLabel3.Text = aMaxDepth3

        Form1.DiveNStopBTLLabel1.Text = aDiveNStopBTL1
        Form1.DiveWStopBTLLabel1.Text = aDiveWStopBTL1
        Form1.DiveNStopBTLLabel2.Text = aDiveNStopBTL2
        Form1.DiveWStopBTLLabel2.Text = aDiveWStopBTL2
        Form1.DiveNStopBTLLabel3.Text = aDiveNStopBTL3
        Form1.DiveWStopBTLLabel3.Text = aDiveWStopBTL3

        DoCheckForMesages()

    End Sub

    ''' <summary>
    ''' The checks in each group rise in order and the last one passed wins. For example, group E
    ''' after 100 minutes passes the 14 and 59 checks but not the 239 check, giving C. Negative
    ''' minutes leave a lettered group's result unchanged, and any unlisted group, including an
    ''' empty one, gives +.
    ''' </summary>
    Public Sub PG_AfterSI()

        If aLastDivePG = "A" Then
            If SerfaceTimeTotalMinutes >= 0 Then aDiveStartPG1 = "A"

        ElseIf aLastDivePG = "B" Then
            If SerfaceTimeTotalMinutes >= 0 Then aDiveStartPG1 = "B"
            If SerfaceTimeTotalMinutes > 599 Then aDiveStartPG1 = "A"

        ElseIf aLastDivePG = "C" Then
            If SerfaceTimeTotalMinutes >= 0 Then aDiveStartPG1 = "C"
            If SerfaceTimeTotalMinutes > 119 Then aDiveStartPG1 = "B"
            If SerfaceTimeTotalMinutes > 719 Then aDiveStartPG1 = "A"

        ElseIf aLastDivePG = "D" Then
            If SerfaceTimeTotalMinutes >= 0 Then aDiveStartPG1 = "D"
            If SerfaceTimeTotalMinutes > 59 Then aDiveStartPG1 = "C"
            If SerfaceTimeTotalMinutes > 179 Then aDiveStartPG1 = "B"
            If SerfaceTimeTotalMinutes > 839 Then aDiveStartPG1 = "A"

        ElseIf aLastDivePG = "E" Then
            If SerfaceTimeTotalMinutes >= 0 Then aDiveStartPG1 = "E"
            If SerfaceTimeTotalMinutes > 14 Then aDiveStartPG1 = "D"
            If SerfaceTimeTotalMinutes > 59 Then aDiveStartPG1 = "C"
            If SerfaceTimeTotalMinutes > 239 Then aDiveStartPG1 = "B"
            If SerfaceTimeTotalMinutes > 839 Then aDiveStartPG1 = "A"

        ElseIf aLastDivePG = "F" Then
            If SerfaceTimeTotalMinutes >= 0 Then aDiveStartPG1 = "F"
            If SerfaceTimeTotalMinutes > 14 Then aDiveStartPG1 = "E"
            If SerfaceTimeTotalMinutes > 29 Then aDiveStartPG1 = "D"
            If SerfaceTimeTotalMinutes > 89 Then aDiveStartPG1 = "C"
            If SerfaceTimeTotalMinutes > 239 Then aDiveStartPG1 = "B"
            If SerfaceTimeTotalMinutes > 899 Then aDiveStartPG1 = "A"

        ElseIf aLastDivePG = "G" Then
            If SerfaceTimeTotalMinutes >= 0 Then aDiveStartPG1 = "G"
            If SerfaceTimeTotalMinutes > 14 Then aDiveStartPG1 = "F"
            If SerfaceTimeTotalMinutes > 29 Then aDiveStartPG1 = "E"
            If SerfaceTimeTotalMinutes > 59 Then aDiveStartPG1 = "D"
            If SerfaceTimeTotalMinutes > 89 Then aDiveStartPG1 = "C"
            If SerfaceTimeTotalMinutes > 239 Then aDiveStartPG1 = "B"
            If SerfaceTimeTotalMinutes > 959 Then aDiveStartPG1 = "A"

        ElseIf aLastDivePG = "+" Then
            ' A previous group of + clears only after more than 1440 minutes, going straight to A.
            If SerfaceTimeTotalMinutes >= 0 Then aDiveStartPG1 = "+"
            If SerfaceTimeTotalMinutes > 1440 Then aDiveStartPG1 = "A"

        Else
            aDiveStartPG1 = "+"
        End If

    End Sub

    ''' <summary>
    ''' Oxygen halves every 90 minutes of surface interval: 40 after 180 minutes is 40 / 2^2 = 10. A
    ''' negative interval gives 0. Math.Round rounds halves to even.
    ''' </summary>
    Public Sub O2_AfterSI()

        If SerfaceTimeTotalMinutes >= 0 Then
            aNumberOfHalfLifes = SerfaceTimeTotalMinutes / 90
            ' Rounded to a whole value before it is copied into the start oxygen box.
            DiveStartO2 = Math.Round(aLastDiveO2 / (2 ^ aNumberOfHalfLifes))
        Else
            DiveStartO2 = 0
        End If

    End Sub

#End Region

End Module
