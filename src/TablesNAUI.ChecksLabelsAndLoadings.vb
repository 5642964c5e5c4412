' Sets up the table screen and computes per-dive results from shared module fields. DoLabels sets
' the captions and calls DoPGComboBoxes and DoFO2ComboBoxes, which read
' DiveProfileDataGridView.CurrentRow, so a row must be current first. DoEAD loops over three
' dives: it sets DiveFO2, DiveDepth, DiveBTMinutes and DiveO2pp, then calls DoO2Exposure, which
' reads those fields. DoCheckForMesages reads DiveStop and aEndDivePG3 to decide whether to show
' the warning dialog, then zeroes the stop counters. DoNextMaxDepth and DoEndOfDiveLoadings map
' depths and pressure-group letters onto fixed bands for display.
Imports System.Data.SqlServerCe
Imports System.Math
Imports System.Convert

Partial Module TablesNAUI

    ''' <summary>
    ''' Each If runs in turn, so the last threshold that passes sets the result. For example, metric
    ''' depth 30 passes &gt;14, &gt;20 and &gt;26 and ends at 20. Thresholds are strict, so 14 gives
    ''' 0. A negative depth passes no test and leaves aDiveMaxDepth unchanged.
    ''' </summary>
    Sub DoNextMaxDepth()
        If aChosenMesurement = "Metric" Then
            If aDiveDepth >= 0 Then
                aDiveMaxDepth = 0
            End If
            If aDiveDepth > 14 Then
                aDiveMaxDepth = 12
            End If
            If aDiveDepth > 20 Then
                aDiveMaxDepth = 16
            End If
            If aDiveDepth > 26 Then
                aDiveMaxDepth = 20
            End If
            If aDiveDepth > 32 Then
                aDiveMaxDepth = 24
            End If
            If aDiveDepth > 38 Then
                aDiveMaxDepth = 26
            End If
        Else
            ' The non-metric ladder works the same way with feet thresholds: depth 100 passes >45
            ' through >90 and ends at 70, while 110 also gives 70 because >110 is strict.
            If aDiveDepth >= 0 Then
                aDiveMaxDepth = 0
            End If
            If aDiveDepth > 45 Then
                aDiveMaxDepth = 40
            End If
            If aDiveDepth > 60 Then
                aDiveMaxDepth = 50
            End If
            If aDiveDepth > 75 Then
                aDiveMaxDepth = 60
            End If
            If aDiveDepth > 90 Then
                aDiveMaxDepth = 70
            End If
            If aDiveDepth > 110 Then
                aDiveMaxDepth = 80
            End If
        End If
    End Sub

    ''' <summary>
    ''' The dialog is shown only when the stop time is longer than the third dive's safety stop in
    ''' minutes, or when the end group is "+". Otherwise the method just falls through to the reset
    ''' below.
    ''' </summary>
    Sub DoCheckForMesages()
        If DiveStop > aDiveSafetyStop3.TotalMinutes Or aEndDivePG3 = "+" Then
            ' Clearing all five labels first stops text from an earlier call from showing in this
            ' one.
            MessageBoxDialogvb.MessageLabel1.Text = ""
            MessageBoxDialogvb.MessageLabel2.Text = ""
            MessageBoxDialogvb.MessageLabel3.Text = ""
            MessageBoxDialogvb.MessageLabel4.Text = ""
            MessageBoxDialogvb.MessageLabel5.Text = ""
            If DiveStop > aDiveSafetyStop3.TotalMinutes Then
                MessageBoxDialogvb.MessageLabel1.Text = "Diving to this Depth and Time Require's You Had a Safety/Deco Stop"
                MessageBoxDialogvb.MessageLabel2.Text = "For " & Format(DiveStop, "00") & " Minutes"
                MessageBoxDialogvb.MessageLabel3.Text = " "
            Else
                MessageBoxDialogvb.MessageLabel1.Text = ""
                MessageBoxDialogvb.MessageLabel2.Text = ""
                MessageBoxDialogvb.MessageLabel3.Text = ""
                MessageBoxDialogvb.MessageLabel4.Text = ""
                MessageBoxDialogvb.MessageLabel5.Text = ""
            End If
            ' When both conditions hold, this block overwrites labels 1 and 2. Label 3 keeps the
            ' single space set above, and labels 4 and 5 get the over-limit warnings.
            If aEndDivePG3 = "+" Then
                MessageBoxDialogvb.MessageLabel1.Text = "Diving to this Depth and Time Require's You Had a Safety/Deco Stop"
                If aChosenMesurement = "Metric" Then
                    MessageBoxDialogvb.MessageLabel2.Text = "For as long as posible at 5 Meters"
                Else
                    MessageBoxDialogvb.MessageLabel2.Text = "For as long as posible at 15 feet"
                End If
                MessageBoxDialogvb.MessageLabel4.Text = "The Depth or Time Has Exceeded The Tables"
                MessageBoxDialogvb.MessageLabel5.Text = "You Should Not Dive For 24 Hours"
            End If
            MessageBoxDialogvb.MessageLabel6.Text = "If You Change Any Value, Press The Calculate Button Again"
            ' The dialog result is read but no branch acts on it, so OK and Cancel behave the
            ' same.
            Dim result As DialogResult = MessageBoxDialogvb.ShowDialog()
            If result = DialogResult.OK Then
            End If
        End If
        ' These counters are zeroed on every call, whether or not the dialog appeared, so the next
        ' calculation starts from zero.
        DiveWarning = 0
        DiveStop = 0
        DiveStop9 = 0
    End Sub

    ''' <summary>
    ''' Runs dives 1 to 3 through one body, with aDiveCount choosing which set of fields to read and
    ''' write.
    ''' </summary>
    Sub DoEAD()
        aDiveCount = 1
        Do
            ' Converts the tank percentage to a fraction, for example 32 becomes 0.32.
            DiveFO2 = aMainTankFO2 / 100
            Select Case aDiveCount
                Case 1
                    DiveDepth = aDiveDepth1
                    ' TotalMinutes goes through a string before CInt, so fractional minutes are
                    ' rounded to a whole number.
                    DiveBTMinutes = CInt(aDiveBottomTime1.TotalMinutes.ToString)
                Case 2
                    DiveDepth = aDiveDepth2
                    DiveBTMinutes = CInt(aDiveBottomTime2.TotalMinutes.ToString)
                Case 3
                    DiveDepth = aDiveDepth3
                    DiveBTMinutes = CInt(aDiveBottomTime3.TotalMinutes.ToString)
            End Select
            ' A zero depth gives zero EAD and O2pp, but DoO2Exposure still runs and uses its
            ' lowest band with this dive's bottom time.
            If DiveDepth = 0 Then
                DiveEAD = 0
                DiveO2pp = 0
            Else
                If aChosenMesurement = "Metric" Then
                    ' Metric worked example at 30 m with FO2 0.32: EAD = 0.68*40/0.79 - 10, about
                    ' 24.4. O2pp = 40/10*0.32 = 1.28.
                    DiveEAD = (((1 - DiveFO2) * (DiveDepth + 10)) / 0.79) - 10
                    DiveO2pp = ((DiveDepth + 10) / 10) * DiveFO2
                Else
                    ' Feet worked example at 100 ft with FO2 0.32: EAD = 0.68*133/0.79 - 33, about
                    ' 81.5. O2pp = 133/33*0.32, about 1.29.
                    DiveEAD = (((1 - DiveFO2) * (DiveDepth + 33)) / 0.79) - 33
                    DiveO2pp = ((DiveDepth + 33) / 33) * DiveFO2
                End If
            End If
            ' Must come after DiveO2pp and DiveBTMinutes are set for this dive, because
            ' DoO2Exposure reads both.
            DoO2Exposure()
            Select Case aDiveCount
                Case 1
                    ' The dive depth is replaced by its EAD. Calling DoEAD again would treat the
                    ' EAD as a real depth and convert it a second time.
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
            aDiveCount += 1
        Loop Until aDiveCount > 3
    End Sub

    ''' <summary>
    ''' The bands are tested in rising order, and the first bound that DiveO2pp does not exceed
    ''' picks the factor, which is multiplied by DiveBTMinutes. For example, O2pp 1.28 falls in the
    ''' 1.3 band, so 40 minutes gives about 22.2.
    ''' </summary>
    Sub DoO2Exposure()
        If DiveO2pp <= 0.6 Then
            DiveO2Exp = DiveBTMinutes * 0.1388888888888889
            Exit Sub
        End If
        If DiveO2pp <= 0.7 Then
            DiveO2Exp = DiveBTMinutes * 0.1754385964912281
            Exit Sub
        End If
        If DiveO2pp <= 0.8 Then
            DiveO2Exp = DiveBTMinutes * 0.2222222222222222
            Exit Sub
        End If
        If DiveO2pp <= 0.9 Then
            DiveO2Exp = DiveBTMinutes * 0.2777777777777778
            Exit Sub
        End If
        If DiveO2pp <= 1 Then
            DiveO2Exp = DiveBTMinutes * 0.3333333333333333
            Exit Sub
        End If
        If DiveO2pp <= 1.1 Then
            DiveO2Exp = DiveBTMinutes * 0.4166666666666667
            Exit Sub
        End If
        If DiveO2pp <= 1.2 Then
            DiveO2Exp = DiveBTMinutes * 0.4761904761904762
            Exit Sub
        End If
        If DiveO2pp <= 1.3 Then
            DiveO2Exp = DiveBTMinutes * 0.5555555555555556
            Exit Sub
        End If
        If DiveO2pp <= 1.4 Then
            DiveO2Exp = DiveBTMinutes * 0.6666666666666667
            Exit Sub
        End If
        If DiveO2pp <= 1.5 Then
            DiveO2Exp = DiveBTMinutes * 0.8333333333333333
            Exit Sub
        End If
        ' The 1.6 band uses a much higher factor than the 1.5 band.
        If DiveO2pp <= 1.6 Then
            DiveO2Exp = DiveBTMinutes * 2.2222222222222222
            Exit Sub
        End If
        ' Above 1.6 the result is fixed at 101, whatever the bottom time.
        DiveO2Exp = 101
    End Sub

    ''' <summary>
    ''' Adds the number shown in the RNT label to the picker's time, counted as hours*60 + minutes.
    ''' For example, RNT 20 and a picker time of 0:45 display "TNT = 65".
    ''' </summary>
    Sub DoTotalNitrogenTime()
        Dim aTotalNitrogenTime As Integer
        Dim aBottomTime As Integer
        ' The label must hold an integer string, otherwise CInt throws.
        aTotalNitrogenTime = CInt(Form1.DiveRNTLabel1.Text)
        aBottomTime = (Form1.BottomTimePicker1.Value.Hour * 60) + (Form1.BottomTimePicker1.Value.Minute)
        Form1.ProfileTNTLabel.Location = New System.Drawing.Point(245, 214)
        Form1.ProfileTNTLabel.Text = "TNT = " & CStr(aTotalNitrogenTime + aBottomTime)
    End Sub

    ''' <summary>
    ''' Sets the fixed captions and shows the RNT, no-stop and with-stop rows. It shows the first
    ''' stop row, hides the second, and then fills the combo boxes from the current grid row.
    ''' </summary>
    Sub DoLabels()
        aSILable = "SIT"
        Form1.SurfaceTimeLabel.Text = "SIT"
        aPGLable = "LG"
        Form1.StartPGLabel.Text = aPGLable
        Form1.ProfPGLabel.Text = "End LG -"
        Form1.ProfileRNTLabel.Text = "RNT"
        Form1.ProfileRNTLabel.Visible = True
        Form1.DiveRNTLabel1.Visible = True
        Form1.ProfileNoStopLabel.Text = "Max No Stop Time"
        Form1.ProfileNoStopLabel.Visible = True
        Form1.DiveNStopBTLLabel1.Visible = True
        Form1.ProfileWithStopLabel.Text = "Max Time Requiring Stop"
        Form1.ProfileWithStopLabel.Visible = True
        Form1.DiveWStopBTLLabel1.Visible = True
        Form1.ProfileTNTLabel.Visible = True
        Form1.ProfBottomTimeLabel.Text = "Actual Dive Time -"
        Form1.StopLabelValue01.Visible = True
        Form1.StopLabelUnit01.Visible = True
        If aChosenMesurement = "Metric" Then
            ' The first stop depth is 5 for metric and 15 otherwise. These match the depths named
            ' in the "+" message of DoCheckForMesages.
            Form1.StopLabelValue01.Text = CStr(5)
        Else
            Form1.StopLabelValue01.Text = CStr(15)
        End If
        Form1.SafetyStopPictureBox02.Visible = False
        Form1.SafetyStopDateTimePicker02.Visible = False
        Form1.StopLabelValue02.Visible = False
        Form1.StopLabelUnit02.Visible = False
        ' The second stop row gets its text even though it is hidden just above, so showing it
        ' later needs no extra setup.
        If aChosenMesurement = "Metric" Then
            Form1.StopLabelValue02.Text = CStr(9)
        Else
            Form1.StopLabelValue02.Text = CStr(30)
        End If
        ' The first profile type is checked before Calcs.DoRecProfileType runs, and its panel and
        ' label are then hidden so the choice stays fixed.
        Form1.ProfileTypeRadioButton1.Checked = True
        Calcs.DoRecProfileType()
        Form1.ProfileTypePanel.Visible = False
        Form1.ProfileTypeLabel.Visible = False
        DoPGComboBoxes()
        DoFO2ComboBoxes()
    End Sub

    ''' <summary>
    ''' Each of the four group boxes is cleared and refilled with "-", A to L and "+", so repeat
    ''' calls do not duplicate items. Its text then comes from the matching cell of the current grid
    ''' row. That row must exist, and a DBNull cell would make CStr throw.
    ''' </summary>
    Sub DoPGComboBoxes()
        With Form1.StartPGComboBox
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
            .Items.Add("L")
            .Items.Add("+")
            .Text = CStr(DiveProfileDataGridView.CurrentRow.Cells("DiveProfileStartPG").Value)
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
            .Items.Add("L")
            .Items.Add("+")
            .Text = CStr(DiveProfileDataGridView.CurrentRow.Cells("DiveProfileEndPG01").Value)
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
            .Items.Add("L")
            .Items.Add("+")
            .Text = CStr(DiveProfileDataGridView.CurrentRow.Cells("DiveProfileEndPG02").Value)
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
            .Items.Add("L")
            .Items.Add("+")
            .Text = CStr(DiveProfileDataGridView.CurrentRow.Cells("DiveProfileEndPG03").Value)
            .Refresh()
        End With

    End Sub

    ''' <summary>
    ''' Fills the four gas boxes with the same oxygen percentages and takes each box's text from its
    ''' cell in the current grid row. Items.Clear keeps repeat calls from adding duplicates.
    ''' </summary>
    Sub DoFO2ComboBoxes()
        With Form1.MainTankFO2ComboBox
            .Items.Clear()
            .Items.Add("21")
            .Items.Add("31")
            .Items.Add("32")
            .Items.Add("33")
            .Items.Add("35")
            .Items.Add("36")
            .Items.Add("37")
            .Text = CStr(DiveProfileDataGridView.CurrentRow.Cells("DiveProfileMainFO2").Value)
        End With
        With Form1.PonyTankFO2ComboBox
            .Items.Clear()
            .Items.Add("21")
            .Items.Add("31")
            .Items.Add("32")
            .Items.Add("33")
            .Items.Add("35")
            .Items.Add("36")
            .Items.Add("37")
            .Text = CStr(DiveProfileDataGridView.CurrentRow.Cells("DiveProfilePonyFO2").Value)
        End With
        With Form1.Decon1FO2ComboBox
            .Items.Clear()
            .Items.Add("21")
            .Items.Add("31")
            .Items.Add("32")
            .Items.Add("33")
            .Items.Add("35")
            .Items.Add("36")
            .Items.Add("37")
            .Text = CStr(DiveProfileDataGridView.CurrentRow.Cells("DiveProfileDC1FO2").Value)
        End With
        With Form1.Decon2FO2ComboBox
            .Items.Clear()
            .Items.Add("21")
            .Items.Add("31")
            .Items.Add("32")
            .Items.Add("33")
            .Items.Add("35")
            .Items.Add("36")
            .Items.Add("37")
            .Text = CStr(DiveProfileDataGridView.CurrentRow.Cells("DiveProfileDC2FO2").Value)
        End With
    End Sub

    ''' <summary>
    ''' With the first loading type, both bars copy their NumericUpDown values directly, and a value
    ''' outside a bar's range makes the assignment throw. Otherwise the tissue bar comes from the
    ''' third dive's end group and the O2 bar from EndO2NumericUpDown3.
    ''' </summary>
    Sub DoEndOfDiveLoadings()
        Dim aTemp128 As Single
        If Form1.TissueLoadingTypeRadioButton1.Checked = True Then
            Form1.TLLoadingProgressBar.ForeColor = Color.Green
            Form1.TLLoadingProgressBar.Value = ToInt32(Form1.TLValComNumericUpDown.Value)
            Form1.O2LoadingProgressBar.Value = ToInt32(Form1.O2ValComNumericUpDown.Value)
        Else
            aTemp128 = 0
            Form1.TLLoadingProgressBar.ForeColor = Color.Green
            ' Each letter adds 1.5, from 0 for "-" to 18 for "L". "+" is set to 20 and turns the
            ' bar red, and unknown text gives 0.
            Select Case Form1.EndPGComboBox3.Text
                Case "-"
                    aTemp128 = 0
                Case "A"
                    aTemp128 = 1.5
                Case "B"
                    aTemp128 = 3
                Case "C"
                    aTemp128 = 4.5
                Case "D"
                    aTemp128 = 6
                Case "E"
                    aTemp128 = 7.5
                Case "F"
                    aTemp128 = 9
                Case "G"
                    aTemp128 = 10.5
                Case "H"
                    aTemp128 = 12
                Case "I"
                    aTemp128 = 13.5
                Case "J"
                    aTemp128 = 15
                Case "K"
                    aTemp128 = 16.5
                Case "L"
                    aTemp128 = 18
                Case "+"
                    aTemp128 = 20
                    Form1.TLLoadingProgressBar.ForeColor = Color.Red
                Case Else
                    aTemp128 = 0
            End Select
            ' CInt rounds halves to even, so A (1.5) shows 2, C (4.5) shows 4 and G (10.5) shows
            ' 10.
            Form1.TLLoadingProgressBar.Value = CInt(aTemp128)
            ' The O2 value is divided by 5 and capped at 20. For example, 60 shows 12 in green,
            ' while 120 would be 24, so the bar is held at 20 and turns red. A value of zero or
            ' below shows 0.
            If Form1.EndO2NumericUpDown3.Value > 0 Then
                If Form1.EndO2NumericUpDown3.Value / 5 <= 20 Then
                    Form1.O2LoadingProgressBar.ForeColor = Color.Green
                    Form1.O2LoadingProgressBar.Value = ToInt32(Form1.EndO2NumericUpDown3.Value / 5)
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
