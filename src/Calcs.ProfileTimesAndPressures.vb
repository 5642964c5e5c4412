' Takes values from the main form's controls, computes used tank pressures and running dive times,
' and draws the dive computer's samples as line graphs on the profile panel. The bottom-time
' methods share module fields: DoProfileBottomTimeLock stores aTotalBottomTime as the fixed budget
' that ProfileBottomTimes1 and ProfileBottomTimes2 then split across the three bottom-time
' pickers. DoDiveTimes chains the pickers into an exit time, and DoTotalDiveTime adds the same
' bottom times to the previous running total. The choice of dive table follows the organisation
' combo box.
Imports System.Data.SqlServerCe
Imports System.Drawing.Drawing2D

Partial Module Calcs
    ''' <summary>
    ''' For each tank, the used pressure is computed only when both start and end boxes hold text;
    ''' otherwise that label keeps its earlier value. The text is converted to numbers implicitly,
    ''' so a start of 200 and an end of 50 shows 150.
    ''' </summary>
    Public Sub DoUsedPressure()

        If Form1.MainTankStartPressureTextBox.Text <> "" And Form1.MainTankEndPressureTextBox.Text <> "" Then
            Form1.MainTankUsedPressureLabel.Text = (Form1.MainTankStartPressureTextBox.Text - Form1.MainTankEndPressureTextBox.Text)
        End If
        If Form1.PonyTankStartPressureTextBox.Text <> "" And Form1.PonyTankEndPressureTextBox.Text <> "" Then
            Form1.PonyTankUsedPressureLabel.Text = (Form1.PonyTankStartPressureTextBox.Text - Form1.PonyTankEndPressureTextBox.Text)
        End If


        If Form1.Decon1TankStartPressureTextBox.Text <> "" And Form1.Decon1TankEndPressureTextBox.Text <> "" Then
            Form1.Decon1TankUsedPressureLabel.Text = (Form1.Decon1TankStartPressureTextBox.Text - Form1.Decon1TankEndPressureTextBox.Text)
        End If
        If Form1.Decon2TankStartPressureTextBox.Text <> "" And Form1.Decon2TankEndPressureTextBox.Text <> "" Then
            Form1.Decon2TankUsedPressureLabel.Text = (Form1.Decon2TankStartPressureTextBox.Text - Form1.Decon2TankEndPressureTextBox.Text)
        End If

    End Sub

    ''' <summary>
    ''' Draws every series as straight segments between consecutive grid rows. Points are mapped
    ''' onto an area about 575 by 130 pixels, offset 5 pixels from the panel's top-left corner.
    ''' </summary>
    Public Sub DoComputerProfile()
        Dim formGraphics As System.Drawing.Graphics
        formGraphics = Form1.DiveProfilePanel.CreateGraphics()

        aTLValue = 0
        aO2Value = 0
        ' Refresh clears whatever was drawn before, so each call starts from an empty panel.
        Form1.DiveProfilePanel.Refresh()

        aDiveComputerProfileRowCount = DiveLogVariables.DiveProfileComputerDataGridView.RowCount

        ' The axes are a baseline at y=136 running from x=5 to x=580 and a vertical axis at x=5;
        ' the depth and time scales below are sized to fit them.
        formGraphics.DrawLine(System.Drawing.Pens.Black, 5, 136, 580, 136)
        formGraphics.DrawLine(System.Drawing.Pens.Black, 5, 5, 5, 136)

        ' Each picker's hour and minute are turned into minutes, so 1:15 gives 75.
        aDiveBottomTimeInMinutes1 = (Form1.BottomTimePicker1.Value.Hour.ToString * 60) + Form1.BottomTimePicker1.Value.Minute.ToString
        aDiveBottomTimeInMinutes2 = (Form1.BottomTimePicker2.Value.Hour.ToString * 60) + Form1.BottomTimePicker2.Value.Minute.ToString
        aDiveBottomTimeInMinutes3 = (Form1.BottomTimePicker3.Value.Hour.ToString * 60) + Form1.BottomTimePicker3.Value.Minute.ToString

        ' More than two grid rows are needed because the loop never reads the final row, which
        ' leaves at least two readable samples.
        If aDiveComputerProfileRowCount > 2 Then
            DiveDepth = Form1.DepthNumericUpDown1.Text
            ' A zero depth makes the scale zero, and every depth point then sits flat at y=5
            ' instead of causing a division by zero.
            If DiveDepth = 0 Then
                DevideDepthBy = 0

            Else
                If aChosenMesurement = "Metric" Then
                    ' 39.624 equals 130 × 0.3048, so under metric the grid depth is converted from
                    ' feet to metres before the same 130-pixel scaling. Example (imperial): a
                    ' depth of 20 gives 6.5, so a sample at 20 lands at y=135.
                    DevideDepthBy = 39.624 / DiveDepth
                Else
                    DevideDepthBy = 130 / DiveDepth
                End If
            End If

            DiveMinutes = (aDiveBottomTimeInMinutes1 + aDiveBottomTimeInMinutes2 + aDiveBottomTimeInMinutes3)

            If DiveMinutes = 0 Then
                DevideTimeBy = 0
            Else
                ' The whole dive, multiplied by 60, spans 575 pixels. With 45 minutes the factor
                ' is 575/2700 ≈ 0.213, so a sample time of 2700 is drawn at x=580.
                DevideTimeBy = 575 / (DiveMinutes * 60)
            End If

            If Form1.SurfaceTempTextBox.Text = "" Then
                SurfaceTemp = 0
            Else
                If aChosenMesurement = "Metric" Then
                    SurfaceTemp = Form1.SurfaceTempTextBox.Text
                Else
                    ' The surface temperature is converted from Fahrenheit to Celsius unless the
                    ' measurement setting is metric, and it is plotted as 105 minus the value. For
                    ' example, 77°F becomes 25°C and is drawn at y=80.
                    SurfaceTemp = (Form1.SurfaceTempTextBox.Text - 32) * 5 / 9
                End If
            End If

            For RowNumber = 0 To aDiveComputerProfileRowCount - 2

                DiveTimeArray1 = DiveProfileComputerDataGridView.Rows(RowNumber).Cells(2).Value
                DiveDepthArray1 = DiveProfileComputerDataGridView.Rows(RowNumber).Cells(3).Value
                ' Grid temperatures are always converted from Fahrenheit, whatever the measurement
                ' setting.
                DiveTempArray1 = (DiveProfileComputerDataGridView.Rows(RowNumber).Cells(4).Value - 32) * 5 / 9
                aTLValue = DiveProfileComputerDataGridView.Rows(RowNumber).Cells(5).Value
                ' The two values in cells 5 and 6 are scaled by 10.8 and 21.6 and drawn upward
                ' from y=140. For example, a value of 5 in cell 5 becomes 54, which is drawn at
                ' y=86.
                TLBG1 = aTLValue * 10.8
                aO2Value = DiveProfileComputerDataGridView.Rows(RowNumber).Cells(6).Value
                O2BG1 = aO2Value * 21.6

                ' The first sample is joined to the graph's origin (x=5, depth y=5, surface
                ' temperature), so each line starts at the left axis.
                If RowNumber = 0 Then
                    formGraphics.DrawLine(System.Drawing.Pens.DarkBlue, 5, 5, DiveTimeArray1 * DevideTimeBy + 5, DiveDepthArray1 * DevideDepthBy + 5)
                    formGraphics.DrawLine(System.Drawing.Pens.Brown, 5, 105 - SurfaceTemp, DiveTimeArray1 * DevideTimeBy + 5, 105 - DiveTempArray1)
                    formGraphics.DrawLine(System.Drawing.Pens.Green, 5, 140 - TLBG1, DiveTimeArray1 * DevideTimeBy + 5, 140 - TLBG1)
                    formGraphics.DrawLine(System.Drawing.Pens.Teal, 5, 140 - O2BG1, DiveTimeArray1 * DevideTimeBy + 5, 140 - O2BG1)
                End If
                ' Each later sample is joined to the one before it, so drawing needs the previous
                ' row's values again.
                If RowNumber > 0 Then
                    DiveTimeArray2 = DiveProfileComputerDataGridView.Rows(RowNumber - 1).Cells(2).Value
                    DiveDepthArray2 = DiveProfileComputerDataGridView.Rows(RowNumber - 1).Cells(3).Value
                    DiveTempArray2 = (DiveProfileComputerDataGridView.Rows(RowNumber - 1).Cells(4).Value - 32) * 5 / 9
                    TLBG2 = DiveProfileComputerDataGridView.Rows(RowNumber - 1).Cells(5).Value * 10.8
                    O2BG2 = DiveProfileComputerDataGridView.Rows(RowNumber - 1).Cells(6).Value * 21.6

                    formGraphics.DrawLine(System.Drawing.Pens.DarkBlue, DiveTimeArray2 * DevideTimeBy + 5, DiveDepthArray2 * DevideDepthBy + 5, DiveTimeArray1 * DevideTimeBy + 5, DiveDepthArray1 * DevideDepthBy + 5)
                    formGraphics.DrawLine(System.Drawing.Pens.Brown, DiveTimeArray2 * DevideTimeBy + 5, 105 - DiveTempArray2, DiveTimeArray1 * DevideTimeBy + 5, 105 - DiveTempArray1)
                    formGraphics.DrawLine(System.Drawing.Pens.Green, DiveTimeArray2 * DevideTimeBy + 5, 140 - TLBG2, DiveTimeArray1 * DevideTimeBy + 5, 140 - TLBG1)
                    formGraphics.DrawLine(System.Drawing.Pens.Teal, DiveTimeArray2 * DevideTimeBy + 5, 140 - O2BG2, DiveTimeArray1 * DevideTimeBy + 5, 140 - O2BG1)

                End If
            Next
        Else
            ' When there are too few rows, a message is drawn in place of the graph, and the font
            ' is disposed right after use.
            Dim DiveProfileDataFont As New System.Drawing.Font("Arial", 25, FontStyle.Bold, GraphicsUnit.Point)
            formGraphics.DrawString("There is no Dive profile DATA", DiveProfileDataFont, System.Drawing.Brushes.CornflowerBlue, 25, 50)
            DiveProfileDataFont.Dispose()
        End If
        formGraphics.Dispose()

    End Sub

    ''' <summary>
    ''' Any organisation text not listed, including an empty box, falls through to TablesNONE.
    ''' </summary>
    Public Sub DoPressureGroupCalculation()

        Select Case Form1.SetOrganizationProfileComboBox.Text

            Case "PADI"
                TablesPADI.DoTable_Calculations()
            Case "BSAC"
                TablesBSAC.DoTable_Calculations()
            Case "SSI"
                TablesSSI.DoTable_Calculations()
            Case "NAUI"
                TablesNAUI.DoTable_Calculations()
            Case Else
                TablesNONE.DoTable_Calculations()
        End Select

    End Sub

    ''' <summary>
    ''' Adds the previous running total to the three bottom times. For example, 10h 30m gives 630
    ''' minutes, and with 45 bottom minutes the result is 675, which shows as 11 hours and 15
    ''' minutes.
    ''' </summary>
    Public Sub DoTotalDiveTime()

        aLastTotalDiveTimeInMinutes = (aLastTotalHours * 60) + aLastTotalMinutes

        ' Adding TimeOfDay values gives a TimeSpan, so the sum can pass 24 hours without wrapping.
        aTotalBottomTime = Form1.BottomTimePicker1.Value.TimeOfDay + Form1.BottomTimePicker2.Value.TimeOfDay + Form1.BottomTimePicker3.Value.TimeOfDay
        aNewTotalDiveTimeInMinutes = (aLastTotalDiveTimeInMinutes + aTotalBottomTime.TotalMinutes)

        Form1.TotalHoursLabel.Text = Int(aNewTotalDiveTimeInMinutes / 60)
        Form1.TotalMinutesLabel.Text = aNewTotalDiveTimeInMinutes - (Int(aNewTotalDiveTimeInMinutes / 60) * 60)

    End Sub

    ''' <summary>
    ''' Moves every time picker onto the chosen dive date while keeping each picker's time of day.
    ''' </summary>
    Public Sub DoProfileTimesDate()

        aDiveDate = Form1.DiveDateTimePicker.Value.Date.ToShortDateString
        aDiveTimeIn = Form1.TimeInDateTimePicker.Value.TimeOfDay
        aDiveBottomTime1 = Form1.BottomTimePicker1.Value.TimeOfDay
        aDiveBottomTime2 = Form1.BottomTimePicker2.Value.TimeOfDay
        aDiveBottomTime3 = Form1.BottomTimePicker3.Value.TimeOfDay
        ' All five times are read before any picker is written, so none of them is rebuilt from a
        ' value this method has already changed.
        aDiveTimeOut1 = Form1.TimeOutDateTimePicker.Value.TimeOfDay

        ' The date text and the time text are joined and parsed by CDate, so parsing follows the
        ' current culture's date format.
        Form1.TimeInDateTimePicker.Value = CDate(aDiveDate & " " & aDiveTimeIn.ToString)
        Form1.BottomTimePicker1.Value = CDate(aDiveDate & " " & aDiveBottomTime1.ToString)
        Form1.BottomTimePicker2.Value = CDate(aDiveDate & " " & aDiveBottomTime2.ToString)
        Form1.BottomTimePicker3.Value = CDate(aDiveDate & " " & aDiveBottomTime3.ToString)
        Form1.TimeOutDateTimePicker.Value = CDate(aDiveDate & " " & aDiveTimeOut1.ToString)

    End Sub

    ''' <summary>
    ''' Chains three dive segments: each one starts when the previous one ends, and the last also
    ''' adds both safety-stop durations. For example, entry 10:00, bottom times 0:30, 0:20 and 0:10,
    ''' and stops of 0:03 each give an exit time of 11:06.
    ''' </summary>
    Public Sub DoDiveTimes()

        aDiveTimeIn1 = Form1.TimeInDateTimePicker.Value
        aDiveBottomDateTime1 = Form1.BottomTimePicker1.Value
        aDiveBottomTime1 = Form1.BottomTimePicker1.Value.TimeOfDay
        aDiveDateTimeOut1 = aDiveTimeIn1 + aDiveBottomTime1
        aDiveTimeIn2 = aDiveDateTimeOut1
        aDiveBottomDateTime2 = Form1.BottomTimePicker2.Value
        aDiveBottomTime2 = Form1.BottomTimePicker2.Value.TimeOfDay
        aDiveDateTimeOut2 = aDiveTimeIn2 + aDiveBottomTime2
        aDiveTimeIn3 = aDiveDateTimeOut2
        aDiveBottomDateTime3 = Form1.BottomTimePicker3.Value
        aDiveBottomTime3 = Form1.BottomTimePicker3.Value.TimeOfDay

        aDiveSafetyStop3 = Form1.SafetyStopDateTimePicker01.Value.TimeOfDay
        aDiveSafetyStop9 = Form1.SafetyStopDateTimePicker02.Value.TimeOfDay

        aDiveDateTimeOut3 = aDiveTimeIn3 + aDiveBottomTime3 + aDiveSafetyStop3 + aDiveSafetyStop9
        Form1.TimeOutDateTimePicker.Value = aDiveDateTimeOut3

    End Sub

    ''' <summary>
    ''' When the box is checked, the current three-picker sum is stored as aTotalBottomTime, which
    ''' ProfileBottomTimes1 and 2 treat as the fixed total to split. aDiveBottomTime1 is whatever
    ''' another method last stored in it.
    ''' </summary>
    Public Sub DoProfileBottomTimeLock()

        If Form1.ProfileBottomTimeCheckBox.Checked = True Then

            Form1.LockBTButtonPictureBox.Image = My.Resources.LockButtonL
            If aDiveBottomTime1 = a24Houre002.TimeOfDay Then
                Form1.BottomTimePicker2.Enabled = False
            End If
            Form1.BottomTimePicker3.Enabled = False

            aTotalBottomTime = Form1.BottomTimePicker1.Value.TimeOfDay + Form1.BottomTimePicker2.Value.TimeOfDay + Form1.BottomTimePicker3.Value.TimeOfDay
        Else
            Form1.LockBTButtonPictureBox.Image = My.Resources.LockButtonU

            Form1.BottomTimePicker2.Enabled = True
            Form1.BottomTimePicker3.Enabled = True

        End If

    End Sub

    ''' <summary>
    ''' Acts only while picker 1 has focus, so values written to other pickers from code do not
    ''' start this logic again.
    ''' </summary>
    Public Sub ProfileBottomTimes1()


        If Form1.BottomTimePicker1.Focused = True Then
            aDiveBottomTime1 = Form1.BottomTimePicker1.Value.TimeOfDay
            aDiveBottomTime3 = Form1.BottomTimePicker3.Value.TimeOfDay

            If (aDiveBottomTime1 + aDiveBottomTime3) > aTotalBottomTime Then
                ' Picker 1 is clamped so that it plus picker 3 does not go past the stored total.
                ' The fixed date only carries the time part, which is all that the TimeOfDay reads
                ' use.
                Form1.BottomTimePicker1.Value = CDate("09/03/1960 " & (aTotalBottomTime - aDiveBottomTime3).ToString)
            End If
            ' Picker 2 receives the remainder. For example, a total of 0:45 with pickers 1 and 3
            ' at 0:30 and 0:05 gives 0:10.
            aDiveBottomTime2 = aTotalBottomTime.Subtract(aDiveBottomTime1 + aDiveBottomTime3)


            If aDiveBottomTime2 >= a24Houre001.TimeOfDay Then

                If aTotalBottomTime = aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3 Then
                    Form1.BottomTimePicker2.Value = CDate("09/03/1960 " & aDiveBottomTime2.ToString)
                End If
            End If
            If aDiveBottomTime1 = a24Houre002.TimeOfDay Then
                Form1.BottomTimePicker2.Enabled = False

            Else

                Form1.BottomTimePicker2.Enabled = True
            End If

            ' An unchecked lock always re-enables picker 2, overriding the disable above.
            If Form1.ProfileBottomTimeCheckBox.Checked = False Then
                Form1.BottomTimePicker2.Enabled = True
            End If


        End If
    End Sub
    ''' <summary>
    ''' Mirrors ProfileBottomTimes1: picker 2 is clamped against picker 1, and the remainder of the
    ''' stored total goes into picker 3.
    ''' </summary>
    Public Sub ProfileBottomTimes2()


        If Form1.BottomTimePicker2.Focused = True Then
            aDiveBottomTime1 = Form1.BottomTimePicker1.Value.TimeOfDay
            aDiveBottomTime2 = Form1.BottomTimePicker2.Value.TimeOfDay

            If (aDiveBottomTime2 + aDiveBottomTime1) > aTotalBottomTime Then
                Form1.BottomTimePicker2.Value = CDate("09/03/1960 " & (aTotalBottomTime - aDiveBottomTime1).ToString)
            End If
            aDiveBottomTime3 = aTotalBottomTime.Subtract(aDiveBottomTime1 + aDiveBottomTime2)
            If aDiveBottomTime3 >= a24Houre001.TimeOfDay Then

                If aTotalBottomTime = aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3 Then
                    Form1.BottomTimePicker3.Value = CDate("09/03/1960 " & aDiveBottomTime3.ToString)
                End If
            End If

            ' Picker 3 stays enabled only while the lock is unchecked.
            If Form1.ProfileBottomTimeCheckBox.Checked = False Then
                Form1.BottomTimePicker3.Enabled = True
            Else
                Form1.BottomTimePicker3.Enabled = False
            End If

            If Form1.ProfileBottomTimeCheckBox.Checked = False Then
                Form1.BottomTimePicker2.Enabled = True
            End If
        End If
    End Sub
    Public Sub ProfileBottomTimes3()

    End Sub
End Module
