' Holds the table-specific steps for one dive planner: deriving a maximum depth, warning about
' required stops, converting three dive depths to equivalent air depths with oxygen exposure, and
' setting up the form's labels, combo boxes and loading bars. The module shares state through
' module-level variables. DoEAD sets DiveBTMinutes and DiveO2pp before each call to DoO2Exposure
' and reads DiveO2Exp back. DoCheckForMesages reads DiveStop, DiveStop9 and aEndDivePG3, then
' clears the stop counters. DoLabels must run while DiveProfileDataGridView has a current row,
' because it goes on to fill the group combo boxes from that row.
Partial Module TablesBSAC

    Sub DoNextMaxDepth()
        ' The Ifs are not exclusive, so the last true test wins. For example, 25 metres passes the
        ' tests for over 14 and over 20 but fails over 26, so the result is 16. Below the first
        ' threshold the result is 0, and a negative depth leaves aDiveMaxDepth unchanged.
        If (aChosenMesurement = "Metric") Then
            If (aDiveDepth >= 0) Then aDiveMaxDepth = 0
            If (aDiveDepth > 14) Then aDiveMaxDepth = 12
            If (aDiveDepth > 20) Then aDiveMaxDepth = 16
            If (aDiveDepth > 26) Then aDiveMaxDepth = 20
            If (aDiveDepth > 32) Then aDiveMaxDepth = 24
            If (aDiveDepth > 38) Then aDiveMaxDepth = 26
        Else
            If (aDiveDepth >= 0) Then aDiveMaxDepth = 0
            If (aDiveDepth > 45) Then aDiveMaxDepth = 40
            If (aDiveDepth > 60) Then aDiveMaxDepth = 50
            If (aDiveDepth > 75) Then aDiveMaxDepth = 60
            If (aDiveDepth > 90) Then aDiveMaxDepth = 70
            If (aDiveDepth > 110) Then aDiveMaxDepth = 80
        End If
    End Sub

    Public Sub DoCheckForMesages()

        ' The dialog is shown only when a stop time is longer than its safety-stop picker or when
        ' the end group is "+"; otherwise the method just resets the counters below.
        If (DiveStop > aDiveSafetyStop3.TotalMinutes) Or (DiveStop9 > aDiveSafetyStop9.TotalMinutes) Or (aEndDivePG3 = "+") Then
            ' Clearing all five labels first stops text from an earlier call from showing again.
            MessageBoxDialogvb.MessageLabel1.Text = ""
            MessageBoxDialogvb.MessageLabel2.Text = ""
            MessageBoxDialogvb.MessageLabel3.Text = ""
            MessageBoxDialogvb.MessageLabel4.Text = ""
            MessageBoxDialogvb.MessageLabel5.Text = ""
            ' Both stop lines are written even when only one of the two limits is exceeded, so one
            ' of them may read "00" minutes.
            If (DiveStop > aDiveSafetyStop3.TotalMinutes) Or (DiveStop9 > aDiveSafetyStop9.TotalMinutes) Then
                MessageBoxDialogvb.MessageLabel1.Text = "Diving to this Depth and Time Require's You Had a Safety/Deco Stop"
                If (aChosenMesurement = "Metric") Then
                    MessageBoxDialogvb.MessageLabel2.Text = "For " & Format(DiveStop, "00") & " Minutes at 6 Meters"
                Else
                    MessageBoxDialogvb.MessageLabel2.Text = "For " & Format(DiveStop, "00") & " Minutes at 20 Feet"
                End If
                If (aChosenMesurement = "Metric") Then
                    MessageBoxDialogvb.MessageLabel3.Text = "For " & Format(DiveStop9, "00") & " Minutes at 9 Meters"
                Else
                    MessageBoxDialogvb.MessageLabel3.Text = "For " & Format(DiveStop9, "00") & " Minutes at 30 Feet"
                End If
            Else
                MessageBoxDialogvb.MessageLabel1.Text = ""
                MessageBoxDialogvb.MessageLabel2.Text = ""
                MessageBoxDialogvb.MessageLabel3.Text = ""
                MessageBoxDialogvb.MessageLabel4.Text = ""
                MessageBoxDialogvb.MessageLabel5.Text = ""
            End If
            ' This check runs after the stop branch, so for a "+" group its wording replaces
            ' labels 1 and 2. Label 3 keeps any 9-metre line written above.
            If (aEndDivePG3 = "+") Then
                MessageBoxDialogvb.MessageLabel1.Text = "Diving to this Depth and Time Require's You Had a Safety/Deco Stop"
                If (aChosenMesurement = "Metric") Then
                    MessageBoxDialogvb.MessageLabel2.Text = "For as long as posible at 6 Meters"
                Else
                    MessageBoxDialogvb.MessageLabel2.Text = "For as long as posible at 20 Feet"
                End If
                MessageBoxDialogvb.MessageLabel4.Text = "The Depth or Time Has Exceeded The Tables"
                MessageBoxDialogvb.MessageLabel5.Text = "You Should Not Dive For 24 Hours"
            End If
            MessageBoxDialogvb.MessageLabel6.Text = "If You Change Any Value, Press The Calculate Button Again"
            If (MessageBoxDialogvb.ShowDialog() = Windows.Forms.DialogResult.OK) Then
            End If
        End If

        ' The counters are zeroed whether or not the dialog appeared, so the next calculation
        ' starts from a clean state.
        DiveWarning = 0
        DiveStop = 0
        DiveStop9 = 0

    End Sub

    ''' <summary>
    ''' Runs once for each of the three dives and overwrites aDiveDepth1 to aDiveDepth3 with the
    ''' equivalent air depth. Calling it a second time would therefore start from depths that are
    ''' already converted.
    ''' </summary>
    Public Sub DoEAD()
        aDiveCount = 1
        Do
            ' The tank mix is held as a percentage, so 32 becomes a fraction of 0.32.
            DiveFO2 = aMainTankFO2 / 100
            Select Case (aDiveCount)
                Case (1)
                    DiveDepth = aDiveDepth1
                    ' The bottom time is stored as text and converted back to a number when
                    ' DoO2Exposure divides it.
                    DiveBTMinutes = aDiveBottomTime1.TotalMinutes.ToString
                Case (2)
                    DiveDepth = aDiveDepth2
                    DiveBTMinutes = aDiveBottomTime2.TotalMinutes.ToString
                Case (3)
                    DiveDepth = aDiveDepth3
                    DiveBTMinutes = aDiveBottomTime3.TotalMinutes.ToString
            End Select
            ' An empty dive slot, with depth 0, gets zero EAD and zero partial pressure but still
            ' passes through DoO2Exposure, where its minutes fall into the lowest band.
            If (DiveDepth = 0) Then
                DiveEAD = 0
                DiveO2pp = 0
            Else
                If (aChosenMesurement = "Metric") Then
                    ' Scales the absolute pressure by the mix's nitrogen fraction relative to
                    ' air's 0.79, then subtracts the surface atmosphere (10 metres, or 33 feet
                    ' below). For example, 30 metres on 32 percent gives (0.68 × 40) / 0.79 − 10 ≈
                    ' 24.4 metres and a partial pressure of 4 × 0.32 = 1.28. On 21 percent the EAD
                    ' equals the real depth.
                    DiveEAD = (((1 - DiveFO2) * (DiveDepth + 10)) / 0.79) - 10
                    DiveO2pp = ((DiveDepth + 10) / 10) * DiveFO2
                Else
                    DiveEAD = (((1 - DiveFO2) * (DiveDepth + 33)) / 0.79) - 33
                    DiveO2pp = ((DiveDepth + 33) / 33) * DiveFO2
                End If
            End If
            ' Depends on DiveO2pp and DiveBTMinutes having just been set for this dive.
            Call DoO2Exposure()
            Select Case (aDiveCount)
                Case (1)
                    aDiveDepth1 = DiveEAD
                    aDiveO2pp1 = DiveO2pp
                    aDiveO2Exp1 = DiveO2Exp
                Case (2)
                    aDiveDepth2 = DiveEAD
                    aDiveO2pp2 = DiveO2pp
                    aDiveO2Exp2 = DiveO2Exp
                Case (3)
                    aDiveDepth3 = DiveEAD
                    aDiveO2pp3 = DiveO2pp
                    aDiveO2Exp3 = DiveO2Exp
            End Select
            aDiveCount = aDiveCount + 1
        Loop Until (aDiveCount > 3)
    End Sub

    ''' <summary>
    ''' Divides the bottom minutes by a divisor that gets smaller as the partial pressure band
    ''' rises. Because the ElseIf chain stops at the first match, each band covers values above the
    ''' previous bound up to its own. For example, 1.28 falls in the band up to 1.3, so 40 minutes
    ''' gives 40 / 1.8 ≈ 22.2. Above 1.6 the result is fixed at 101 and does not depend on time.
    ''' </summary>
    Sub DoO2Exposure()

        If DiveO2pp <= 0.6 Then
            DiveO2Exp = DiveBTMinutes / 7.2
        ElseIf DiveO2pp <= 0.7 Then
            DiveO2Exp = DiveBTMinutes / 5.7
        ElseIf DiveO2pp <= 0.8 Then
            DiveO2Exp = DiveBTMinutes / 4.5
        ElseIf DiveO2pp <= 0.9 Then
            DiveO2Exp = DiveBTMinutes / 3.6
        ElseIf DiveO2pp <= 1.0 Then
            DiveO2Exp = DiveBTMinutes / 3
        ElseIf DiveO2pp <= 1.1 Then
            DiveO2Exp = DiveBTMinutes / 2.4
        ElseIf DiveO2pp <= 1.2 Then
            DiveO2Exp = DiveBTMinutes / 2.1
        ElseIf DiveO2pp <= 1.3 Then
            DiveO2Exp = DiveBTMinutes / 1.8
        ElseIf DiveO2pp <= 1.4 Then
            DiveO2Exp = DiveBTMinutes / 1.5
        ElseIf DiveO2pp <= 1.5 Then
            DiveO2Exp = DiveBTMinutes / 1.2
        ElseIf DiveO2pp <= 1.6 Then
            DiveO2Exp = DiveBTMinutes / 0.45
        Else
            DiveO2Exp = 101
        End If

    End Sub

    Sub DoTotalNitrogenTime()

    End Sub

    Sub DoLabels()

        ' The start label reads "CTC" instead of a pressure-group caption, and the nitrogen-time
        ' label is hidden, which adapts the shared form to these tables.
        aSILable = "SI"
        Form1.SurfaceTimeLabel.Text = "SI"
        aPGLable = "CTC"
        Form1.StartPGLabel.Text = aPGLable
        Form1.ProfPGLabel.Text = "Surfacing Code -"
        Form1.ProfileRNTLabel.Text = "Max Depth"
        Form1.ProfileRNTLabel.Visible = True
        Form1.DiveRNTLabel1.Visible = True
        Form1.ProfileNoStopLabel.Text = "Max No Stop Time"
        Form1.ProfileNoStopLabel.Visible = True
        Form1.DiveNStopBTLLabel1.Visible = True
        Form1.ProfileWithStopLabel.Text = "Max Deco Stop Time"
        Form1.ProfileWithStopLabel.Visible = True
        Form1.DiveWStopBTLLabel1.Visible = True
        Form1.ProfileTNTLabel.Visible = False
        Form1.ProfBottomTimeLabel.Text = "Dive Time -"
        Form1.StopLabelValue01.Visible = True
        Form1.StopLabelUnit01.Visible = True
        If (aChosenMesurement = "Metric") Then
            ' The two stop rows show their depths in the chosen unit: 6 and 9 metres, or 20 and 30
            ' feet, matching the warning text.
            Form1.StopLabelValue01.Text = 6
        Else
            Form1.StopLabelValue01.Text = 20
        End If
        Form1.SafetyStopPictureBox02.Visible = True
        Form1.SafetyStopDateTimePicker02.Visible = True
        Form1.StopLabelValue02.Visible = True
        Form1.StopLabelUnit02.Visible = True
        If (aChosenMesurement = "Metric") Then
            Form1.StopLabelValue02.Text = 9
        Else
            Form1.StopLabelValue02.Text = 30
        End If
        ' The first profile type is checked before DoRecProfileType runs, and the selector panel
        ' is then hidden, so the user cannot pick another type.
        Form1.ProfileTypeRadioButton1.Checked = True
        Call DoRecProfileType()
        Form1.ProfileTypePanel.Visible = False
        Form1.ProfileTypeLabel.Visible = False
        Call DoPGComboBoxes()
        Call DoFO2ComboBoxes()


    End Sub

    ''' <summary>
    ''' Each combo box gets the groups A to G plus "+", then shows the value stored in the matching
    ''' column of the grid's current row. Without a current row, CurrentRow is Nothing and reading
    ''' its cells fails.
    ''' </summary>
    Sub DoPGComboBoxes()

        With Form1.StartPGComboBox
            .Items.Clear()
            .Items.Add("A")
            .Items.Add("B")
            .Items.Add("C")
            .Items.Add("D")
            .Items.Add("E")
            .Items.Add("F")
            .Items.Add("G")
            .Items.Add("+")
            .Text = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileStartPG").Value
            .Refresh()
        End With

        With Form1.EndPGComboBox1
            .Items.Clear()
            .Items.Add("A")
            .Items.Add("B")
            .Items.Add("C")
            .Items.Add("D")
            .Items.Add("E")
            .Items.Add("F")
            .Items.Add("G")
            .Items.Add("+")
            .Text = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileEndPG01").Value
            .Refresh()
        End With

        With Form1.EndPGComboBox2
            .Items.Clear()
            .Items.Add("A")
            .Items.Add("B")
            .Items.Add("C")
            .Items.Add("D")
            .Items.Add("E")
            .Items.Add("F")
            .Items.Add("G")
            .Items.Add("+")
            .Text = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileEndPG02").Value
            .Refresh()
        End With

        With Form1.EndPGComboBox3
            .Items.Clear()
            .Items.Add("A")
            .Items.Add("B")
            .Items.Add("C")
            .Items.Add("D")
            .Items.Add("E")
            .Items.Add("F")
            .Items.Add("G")
            .Items.Add("+")
            .Text = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileEndPG03").Value
            .Refresh()
        End With

    End Sub

    ''' <summary>
    ''' Only 21 is offered for every tank, so the mix is always air with these tables.
    ''' </summary>
    Sub DoFO2ComboBoxes()

        With Form1.MainTankFO2ComboBox
            .Items.Clear()
            .Items.Add("21")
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

    Sub DoEndOfDiveLoadings()

        ' The first loading type copies the two numeric entries straight into the bars.
        If Form1.TissueLoadingTypeRadioButton1.Checked = True Then
            Form1.TLLoadingProgressBar.ForeColor = Color.Green
            Form1.TLLoadingProgressBar.Value = Convert.ToInt32(Form1.TLValComNumericUpDown.Value)
            Form1.O2LoadingProgressBar.Value = Convert.ToInt32(Form1.O2ValComNumericUpDown.Value)
        Else
            Dim aTemp As Single = 0
            Form1.TLLoadingProgressBar.ForeColor = Color.Green
            ' Maps the last dive's end group to a bar value, from A = 1 up to G = 18. "+" gives 20
            ' and turns the bar red, and blank or unknown text gives 0.
            Select Case Form1.EndPGComboBox3.Text
                Case ("A")
                    aTemp = 1
                Case ("B")
                    aTemp = 3
                Case ("C")
                    aTemp = 6
                Case ("D")
                    aTemp = 9
                Case ("E")
                    aTemp = 12
                Case ("F")
                    aTemp = 15
                Case ("G")
                    aTemp = 18
                Case ("+")
                    aTemp = 20
                    Form1.TLLoadingProgressBar.ForeColor = Color.Red
                Case Else
                    aTemp = 0
            End Select
            Form1.TLLoadingProgressBar.Value = CInt(aTemp)

            ' The end oxygen value is divided by 5 and capped at 20, turning red when capped. For
            ' example, 62 becomes 12.4 and shows as 12 in green, while 120 would be 24 and so
            ' shows 20 in red. Zero or negative values show an empty green bar.
            If Form1.EndO2NumericUpDown3.Value > 0 Then
                If Form1.EndO2NumericUpDown3.Value / 5 <= 20 Then
                    Form1.O2LoadingProgressBar.ForeColor = Color.Green
                    Form1.O2LoadingProgressBar.Value = Convert.ToInt32(Form1.EndO2NumericUpDown3.Value / 5)
                Else
                    Form1.O2LoadingProgressBar.ForeColor = Color.Red
                    Form1.O2LoadingProgressBar.Value = 20
                End If
            Else
                Form1.O2LoadingProgressBar.ForeColor = Color.Green
                Form1.O2LoadingProgressBar.Value = 0

            End If

        End If

    End Sub

End Module
