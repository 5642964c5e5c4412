' Event handlers for the dive-log form's dive-profile entry, cursor readout over the profile
' graph, and log printing. Nearly every handler first checks that its own control has focus, so it
' acts only on user input and not on values that code writes while another control has focus.
' Accepted user edits set both aDatabaseHasChanged and aLogFileChanged, and some also call a Calcs
' routine to recompute derived values. End pressure group and end O2 values entered for the first
' profile level are copied down to the later levels. CalcPG_Button_Click runs the full calculation
' chain and then the end-of-dive loadings for the selected organization's tables. The print
' options refresh the preview, and the settings button stores printer and page settings in
' My.Settings.
Imports System.Data.SqlServerCe
Imports System.Drawing.Printing

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Accepts an empty box so the user can clear it before typing a new pressure. Any other
    ''' non-numeric text is rejected and replaced with 0. That assignment raises TextChanged again
    ''' while the box still has focus, and "0" passes the check, so DoUsedPressure runs and the
    ''' change flags are still set.
    ''' </summary>
    Private Sub MainTankEndPressureTextBox_TextChanged(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles MainTankEndPressureTextBox.TextChanged
        ' Code that fills this box while another control has focus fails this test, so only user
        ' typing triggers recalculation and marks the log as changed.
        If MainTankEndPressureTextBox.Focused Then
            If MainTankEndPressureTextBox.Text = "" OrElse IsNumeric(MainTankEndPressureTextBox.Text) Then
                Calcs.DoUsedPressure()
                aDatabaseHasChanged = True
                aLogFileChanged = True
            Else
                MsgBox("Enter A Number Only")
                ' The Integer 0 is converted to the string "0". This re-enters this handler as a
                ' valid number.
                MainTankEndPressureTextBox.Text = 0
            End If
        End If
    End Sub

    ''' <summary>
    ''' A gas-mix change on the pony tank only marks the data as changed. Unlike the pressure boxes,
    ''' it does not recompute used pressure.
    ''' </summary>
    Private Sub PonyTankFO2ComboBox_SelectedIndexChanged(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles PonyTankFO2ComboBox.SelectedIndexChanged
        If PonyTankFO2ComboBox.Focused Then
            aDatabaseHasChanged = True
            aLogFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' A click on the box selects its whole value so the next keystrokes replace it instead of
    ''' being appended to the old pressure.
    ''' </summary>
    Private Sub PonyTankStartPressureTextBox_MouseClick(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.MouseEventArgs) Handles PonyTankStartPressureTextBox.MouseClick
        If PonyTankStartPressureTextBox.Focused Then
            PonyTankStartPressureTextBox.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Follows the same rule as the main tank end pressure: empty or numeric text recomputes used
    ''' pressure, and anything else is reset to 0, which runs the recalculation on the next pass.
    ''' </summary>
    Private Sub PonyTankStartPressureTextBox_TextChanged(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles PonyTankStartPressureTextBox.TextChanged
        If PonyTankStartPressureTextBox.Focused Then
            If PonyTankStartPressureTextBox.Text = "" OrElse IsNumeric(PonyTankStartPressureTextBox.Text) Then
                Calcs.DoUsedPressure()
                aDatabaseHasChanged = True
                aLogFileChanged = True
            Else
                MsgBox("Enter A Number Only")
                PonyTankStartPressureTextBox.Text = 0
            End If
        End If
    End Sub

    ''' <summary>
    ''' Selects the full value on click so a new pressure overwrites it.
    ''' </summary>
    Private Sub PonyTankEndPressureTextBox_MouseClick(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.MouseEventArgs) Handles PonyTankEndPressureTextBox.MouseClick
        If PonyTankEndPressureTextBox.Focused Then
            PonyTankEndPressureTextBox.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Empty or numeric text recomputes used pressure and sets both change flags. Other text shows
    ''' the message and falls back to 0.
    ''' </summary>
    Private Sub PonyTankEndPressureTextBox_TextChanged(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles PonyTankEndPressureTextBox.TextChanged
        If PonyTankEndPressureTextBox.Focused Then
            If PonyTankEndPressureTextBox.Text = "" OrElse IsNumeric(PonyTankEndPressureTextBox.Text) Then
                Calcs.DoUsedPressure()
                aDatabaseHasChanged = True
                aLogFileChanged = True
            Else
                MsgBox("Enter A Number Only")
                PonyTankEndPressureTextBox.Text = 0
            End If
        End If
    End Sub

    ''' <summary>
    ''' The first decompression tank's gas mix only marks the record changed. No pressure figures
    ''' depend on it here.
    ''' </summary>
    Private Sub Decon1FO2ComboBox_SelectedIndexChanged(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles Decon1FO2ComboBox.SelectedIndexChanged
        If Decon1FO2ComboBox.Focused Then
            aDatabaseHasChanged = True
            aLogFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Whole-value selection on click, as for the other pressure boxes.
    ''' </summary>
    Private Sub Decon1TankStartPressureTextBox_MouseClick(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.MouseEventArgs) Handles Decon1TankStartPressureTextBox.MouseClick
        If Decon1TankStartPressureTextBox.Focused Then
            Decon1TankStartPressureTextBox.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Same validation as the other pressure boxes. Every valid edit recomputes used pressure
    ''' through the shared Calcs routine.
    ''' </summary>
    Private Sub Decon1TankStartPressureTextBox_TextChanged(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles Decon1TankStartPressureTextBox.TextChanged
        If Decon1TankStartPressureTextBox.Focused Then
            If Decon1TankStartPressureTextBox.Text = "" OrElse IsNumeric(Decon1TankStartPressureTextBox.Text) Then
                Calcs.DoUsedPressure()
                aDatabaseHasChanged = True
                aLogFileChanged = True
            Else
                MsgBox("Enter A Number Only")
                Decon1TankStartPressureTextBox.Text = 0
            End If
        End If
    End Sub

    ''' <summary>
    ''' Whole-value selection on click lets the user type a replacement pressure at once.
    ''' </summary>
    Private Sub Decon1TankEndPressureTextBox_MouseClick(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.MouseEventArgs) Handles Decon1TankEndPressureTextBox.MouseClick
        If Decon1TankEndPressureTextBox.Focused Then
            Decon1TankEndPressureTextBox.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Empty or numeric input recomputes used pressure. Rejected input is replaced by 0.
    ''' </summary>
    Private Sub Decon1TankEndPressureTextBox_TextChanged(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles Decon1TankEndPressureTextBox.TextChanged
        If Decon1TankEndPressureTextBox.Focused Then
            If Decon1TankEndPressureTextBox.Text = "" OrElse IsNumeric(Decon1TankEndPressureTextBox.Text) Then
                Calcs.DoUsedPressure()
                aDatabaseHasChanged = True
                aLogFileChanged = True
            Else
                MsgBox("Enter A Number Only")
                Decon1TankEndPressureTextBox.Text = 0
            End If
        End If
    End Sub

    ''' <summary>
    ''' The second decompression tank's gas mix only sets the change flags.
    ''' </summary>
    Private Sub Decon2FO2ComboBox_SelectedIndexChanged(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles Decon2FO2ComboBox.SelectedIndexChanged
        If Decon2FO2ComboBox.Focused Then
            aDatabaseHasChanged = True
            aLogFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Selects the current value on click so typing replaces it.
    ''' </summary>
    Private Sub Decon2TankStartPressureTextBox_MouseClick(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.MouseEventArgs) Handles Decon2TankStartPressureTextBox.MouseClick
        If Decon2TankStartPressureTextBox.Focused Then
            Decon2TankStartPressureTextBox.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Same numeric check and recalculation as the other tank pressure boxes.
    ''' </summary>
    Private Sub Decon2TankStartPressureTextBox_TextChanged(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles Decon2TankStartPressureTextBox.TextChanged
        If Decon2TankStartPressureTextBox.Focused Then
            If Decon2TankStartPressureTextBox.Text = "" OrElse IsNumeric(Decon2TankStartPressureTextBox.Text) Then
                Calcs.DoUsedPressure()
                aDatabaseHasChanged = True
                aLogFileChanged = True
            Else
                MsgBox("Enter A Number Only")
                Decon2TankStartPressureTextBox.Text = 0
            End If
        End If
    End Sub

    ''' <summary>
    ''' Selects the whole value on click.
    ''' </summary>
    Private Sub Decon2TankEndPressureTextBox_MouseClick(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.MouseEventArgs) Handles Decon2TankEndPressureTextBox.MouseClick
        If Decon2TankEndPressureTextBox.Focused Then
            Decon2TankEndPressureTextBox.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Same numeric check as the other tank boxes. A rejected entry becomes 0, which then passes
    ''' and recomputes used pressure.
    ''' </summary>
    Private Sub Decon2TankEndPressureTextBox_TextChanged(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles Decon2TankEndPressureTextBox.TextChanged
        If Decon2TankEndPressureTextBox.Focused Then
            If Decon2TankEndPressureTextBox.Text = "" OrElse IsNumeric(Decon2TankEndPressureTextBox.Text) Then
                Calcs.DoUsedPressure()
                aDatabaseHasChanged = True
                aLogFileChanged = True
            Else
                MsgBox("Enter A Number Only")
                Decon2TankEndPressureTextBox.Text = 0
            End If
        End If
    End Sub

    ''' <summary>
    ''' When the user picks one profile-type option, both buttons raise CheckedChanged. Only the
    ''' newly checked button has focus, so DoRecProfileType runs once per switch, whichever button
    ''' was clicked.
    ''' </summary>
    Private Sub ProfileTypeRadioButton1_CheckedChanged(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles ProfileTypeRadioButton1.CheckedChanged
        If ProfileTypeRadioButton1.Focused Then
            Calcs.DoRecProfileType()
            aDatabaseHasChanged = True
            aLogFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' This is the partner of the handler above. Its focus test keeps the unchecked button from
    ''' running DoRecProfileType a second time.
    ''' </summary>
    Private Sub ProfileTypeRadioButton2_CheckedChanged(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles ProfileTypeRadioButton2.CheckedChanged
        If ProfileTypeRadioButton2.Focused Then
            Calcs.DoRecProfileType()
            aDatabaseHasChanged = True
            aLogFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Toggling this box calls DoEnableStartPG to update the starting pressure-group input, then
    ''' marks the record changed.
    ''' </summary>
    Private Sub GetLastDiveInfoCheckBox_CheckedChanged(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles GetLastDiveInfoCheckBox.CheckedChanged
        If GetLastDiveInfoCheckBox.Focused Then
            Calcs.DoEnableStartPG()
            aDatabaseHasChanged = True
            aLogFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' A surface interval change only sets the change flags. Nothing is recalculated until
    ''' CalcPG_Button_Click runs.
    ''' </summary>
    Private Sub SurfaceIntervalDateTimePicker_ValueChanged(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles SurfaceIntervalDateTimePicker.ValueChanged
        If SurfaceIntervalDateTimePicker.Focused Then
            aDatabaseHasChanged = True
            aLogFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' A new entry time is recorded as a change without recalculation.
    ''' </summary>
    Private Sub TimeInDateTimePicker_ValueChanged(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles TimeInDateTimePicker.ValueChanged
        If TimeInDateTimePicker.Focused Then
            aDatabaseHasChanged = True
            aLogFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' The start pressure group is stored as a change only. The pressure-group calculation runs
    ''' from the CalcPG button.
    ''' </summary>
    Private Sub StartPGComboBox_SelectedIndexChanged(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles StartPGComboBox.SelectedIndexChanged
        If StartPGComboBox.Focused Then
            aDatabaseHasChanged = True
            aLogFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' A starting O2 change only sets the flags. CalcPG_Button_Click reads this control's Value
    ''' into aDiveStartO21.
    ''' </summary>
    Private Sub StartO2NumericUpDown_ValueChanged(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles StartO2NumericUpDown.ValueChanged
        If StartO2NumericUpDown.Focused Then
            aDatabaseHasChanged = True
            aLogFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' The level-1 depth also sets the vertical scale in DiveProfilePanel_MouseMove, but changing
    ''' it here only sets the flags.
    ''' </summary>
    Private Sub DepthNumericUpDown1_ValueChanged(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles DepthNumericUpDown1.ValueChanged
        If DepthNumericUpDown1.Focused Then
            aDatabaseHasChanged = True
            aLogFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Bottom times are profiled again only while ProfileBottomTimeCheckBox is checked.
    ''' LockBTButtonPictureBox_Click flips that box.
    ''' </summary>
    Private Sub BottomTimePicker1_ValueChanged(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles BottomTimePicker1.ValueChanged
        If BottomTimePicker1.Focused Then
            aDatabaseHasChanged = True
            aLogFileChanged = True
            If ProfileBottomTimeCheckBox.Checked = True Then
                Calcs.ProfileBottomTimes1()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Copies the level-1 end group into level 2 and then level 3. Example: picking a group in box
    ''' 1 shows it in all three boxes. The copies are written by code while box 1 has focus, so the
    ''' level-2 and level-3 handlers skip their own copying, which is why the whole chain is done
    ''' here.
    ''' </summary>
    Private Sub EndPGComboBox1_SelectedIndexChanged(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles EndPGComboBox1.SelectedIndexChanged
        If EndPGComboBox1.Focused Then
            EndPGComboBox2.Text = EndPGComboBox1.Text
            EndPGComboBox3.Text = EndPGComboBox2.Text
            aDatabaseHasChanged = True
            aLogFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Copies on every key release so levels 2 and 3 follow typed or arrow-key changes. If level 2
    ''' or 3 has a narrower Minimum or Maximum than level 1, the Value assignment throws
    ''' ArgumentOutOfRangeException.
    ''' </summary>
    Private Sub EndO2NumericUpDown1_KeyUp(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.KeyEventArgs) Handles EndO2NumericUpDown1.KeyUp
        If EndO2NumericUpDown1.Focused Then
            EndO2NumericUpDown2.Value = EndO2NumericUpDown1.Value
            EndO2NumericUpDown3.Value = EndO2NumericUpDown2.Value
            aDatabaseHasChanged = True
            aLogFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Does the same copy when Value changes, for example through the spin buttons. Levels 2 and 3
    ''' are not focused, so their own handlers ignore these assignments.
    ''' </summary>
    Private Sub EndO2NumericUpDown1_ValueChanged(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles EndO2NumericUpDown1.ValueChanged
        If EndO2NumericUpDown1.Focused Then
            EndO2NumericUpDown2.Value = EndO2NumericUpDown1.Value
            EndO2NumericUpDown3.Value = EndO2NumericUpDown2.Value
            aDatabaseHasChanged = True
            aLogFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' The level-2 depth only sets the change flags.
    ''' </summary>
    Private Sub DepthNumericUpDown2_ValueChanged(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles DepthNumericUpDown2.ValueChanged
        If DepthNumericUpDown2.Focused Then
            aDatabaseHasChanged = True
            aLogFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Level-2 bottom time is profiled only while the bottom-time profile box is checked, as for
    ''' level 1.
    ''' </summary>
    Private Sub BottomTimePicker2_ValueChanged(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles BottomTimePicker2.ValueChanged
        If BottomTimePicker2.Focused Then
            aDatabaseHasChanged = True
            aLogFileChanged = True
            If ProfileBottomTimeCheckBox.Checked = True Then
                Calcs.ProfileBottomTimes2()
            End If
        End If
    End Sub

    ''' <summary>
    ''' An edit at level 2 flows down to level 3 only. Level 1 keeps its own value.
    ''' </summary>
    Private Sub EndPGComboBox2_SelectedIndexChanged(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles EndPGComboBox2.SelectedIndexChanged
        If EndPGComboBox2.Focused Then
            EndPGComboBox3.Text = EndPGComboBox2.Text
            aDatabaseHasChanged = True
            aLogFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Keeps level 3 in step with typed changes at level 2 and leaves level 1 as it is.
    ''' </summary>
    Private Sub EndO2NumericUpDown2_KeyUp(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.KeyEventArgs) Handles EndO2NumericUpDown2.KeyUp
        If EndO2NumericUpDown2.Focused Then
            EndO2NumericUpDown3.Value = EndO2NumericUpDown2.Value
            aDatabaseHasChanged = True
            aLogFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Copies level 2 into level 3 when the spin value changes. The level-3 handler ignores it
    ''' because level 3 is not focused.
    ''' </summary>
    Private Sub EndO2NumericUpDown2_ValueChanged(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles EndO2NumericUpDown2.ValueChanged
        If EndO2NumericUpDown2.Focused Then
            EndO2NumericUpDown3.Value = EndO2NumericUpDown2.Value
            aDatabaseHasChanged = True
            aLogFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' The level-3 depth only marks the record changed.
    ''' </summary>
    Private Sub DepthNumericUpDown3_ValueChanged(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles DepthNumericUpDown3.ValueChanged
        If DepthNumericUpDown3.Focused Then
            aDatabaseHasChanged = True
            aLogFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Level-3 bottom time is profiled only while profiling is switched on through the checkbox.
    ''' </summary>
    Private Sub BottomTimePicker3_ValueChanged(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles BottomTimePicker3.ValueChanged
        If BottomTimePicker3.Focused Then
            aDatabaseHasChanged = True
            aLogFileChanged = True
            If ProfileBottomTimeCheckBox.Checked = True Then
                Calcs.ProfileBottomTimes3()
            End If
        End If
    End Sub

    ''' <summary>
    ''' As the last level, it has nothing further to copy to, so it only sets the flags.
    ''' </summary>
    Private Sub EndPGComboBox3_SelectedIndexChanged(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles EndPGComboBox3.SelectedIndexChanged
        If EndPGComboBox3.Focused Then
            aDatabaseHasChanged = True
            aLogFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' The last O2 level only sets the flags.
    ''' </summary>
    Private Sub EndO2NumericUpDown3_ValueChanged(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles EndO2NumericUpDown3.ValueChanged
        If EndO2NumericUpDown3.Focused Then
            aDatabaseHasChanged = True
            aLogFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' This handler is wired to SafetyStopDateTimePicker01 by its Handles clause, and a user change
    ''' only sets the flags.
    ''' </summary>
    Private Sub SafetyStopDateTimePicker6_ValueChanged(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles SafetyStopDateTimePicker01.ValueChanged
        If SafetyStopDateTimePicker01.Focused Then
            aDatabaseHasChanged = True
            aLogFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' This handler is wired to SafetyStopDateTimePicker02 and only sets the change flags.
    ''' </summary>
    Private Sub SafetyStopDateTimePicker9_ValueChanged(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles SafetyStopDateTimePicker02.ValueChanged
        If SafetyStopDateTimePicker02.Focused Then
            aDatabaseHasChanged = True
            aLogFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' A change in the exit time is recorded without recalculation.
    ''' </summary>
    Private Sub TimeOutDateTimePicker_ValueChanged(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles TimeOutDateTimePicker.ValueChanged
        If TimeOutDateTimePicker.Focused Then
            aDatabaseHasChanged = True
            aLogFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Recomputes end-of-dive loadings with the table set named by the organization box. The match
    ''' is on the exact text, and any other value, including an empty box, uses TablesNONE. The
    ''' radio button's new state is set before this handler runs, so the recomputation sees the
    ''' newly chosen loading type.
    ''' </summary>
    Private Sub TissueLoadingTypeRadioButton1_CheckedChanged(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles TissueLoadingTypeRadioButton1.CheckedChanged
        If TissueLoadingTypeRadioButton1.Focused Then
            Select Case SetOrganizationProfileComboBox.Text
                Case "PADI"
                    TablesPADI.DoEndOfDiveLoadings()
                Case "BSAC"
                    TablesBSAC.DoEndOfDiveLoadings()
                Case "SSI"
                    TablesSSI.DoEndOfDiveLoadings()
                Case "NAUI"
                    TablesNAUI.DoEndOfDiveLoadings()
                Case Else
                    TablesNONE.DoEndOfDiveLoadings()
            End Select
            aDatabaseHasChanged = True
            aLogFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Same dispatch as the first loading-type button. Only the focused, newly checked button runs
    ''' it, so one switch recomputes once.
    ''' </summary>
    Private Sub TissueLoadingTypeRadioButton2_CheckedChanged(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles TissueLoadingTypeRadioButton2.CheckedChanged
        If TissueLoadingTypeRadioButton2.Focused Then
            Select Case SetOrganizationProfileComboBox.Text
                Case "PADI"
                    TablesPADI.DoEndOfDiveLoadings()
                Case "BSAC"
                    TablesBSAC.DoEndOfDiveLoadings()
                Case "SSI"
                    TablesSSI.DoEndOfDiveLoadings()
                Case "NAUI"
                    TablesNAUI.DoEndOfDiveLoadings()
                Case Else
                    TablesNONE.DoEndOfDiveLoadings()
            End Select
            aDatabaseHasChanged = True
            aLogFileChanged = True
        End If
    End Sub

    Private Sub TotalHoursLabel_TextChanged(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles TotalHoursLabel.TextChanged
    End Sub

    Private Sub TotalMinutesLabel_TextChanged(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles TotalMinutesLabel.TextChanged
    End Sub

    Private Sub MainTankSACLabel_TextChanged(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles MainTankSACLabel.TextChanged
    End Sub

    ''' <summary>
    ''' Shows the five readout labels while the pointer is over the profile graph. MouseLeave hides
    ''' them again.
    ''' </summary>
    Private Sub DiveProfilePanel_MouseEnter(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles DiveProfilePanel.MouseEnter
        CPTimeLabel.Visible = True
        CPDepthLabel.Visible = True
        CPTempLabel.Visible = True
        CPN2Label.Visible = True
        CPO2Label.Visible = True
    End Sub

    ''' <summary>
    ''' Converts the pointer position into graph values. The plot starts at 5 px, the time axis
    ''' spans 535 px over DiveMinutes and the depth axis spans 130 px over the level-1 depth.
    ''' Example: with DiveMinutes 50 and depth 26, the scales are 10.7 and 5. At X=112, Y=70 the
    ''' readout is Fix(107/10.7)+1 = 11 minutes, shown as "011", and depth 65/5 = "013.00".
    ''' Temperature is 105-70 = 35, N2 is 70/10.8 ≈ 6.48 and O2 is 70/21.6 ≈ 3.24.
    ''' </summary>
    Private Sub DiveProfilePanel_MouseMove(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.MouseEventArgs) Handles DiveProfilePanel.MouseMove
        ' DiveMinutes is not assigned in this handler, so the time scale uses whatever value the
        ' field already holds. The depth scale is refreshed from the level-1 control on every
        ' move.
        DiveDepth = CSng(DepthNumericUpDown1.Text)
        aMousePositionX = CSng(e.X.ToString)
        aMousePositionY = CSng(e.Y.ToString)
        MultiplyTimeBy = CSng(535 / DiveMinutes)
        MultiplyDepthBy = CSng(130 / DiveDepth)
        MultiplyN2By = CSng(10.8)
        MultiplyO2By = CSng(21.6)
        aMouseDiveTime = CSng(Fix((aMousePositionX - 5) / MultiplyTimeBy)) + 1
        aMouseDiveDepth = CSng((aMousePositionY - 5) / MultiplyDepthBy)
        aMouseDiveTemp = CSng(105 - aMousePositionY)
        aMouseDiveN2 = CSng((140 - aMousePositionY) / MultiplyN2By)
        aMouseDiveO2 = CSng((140 - aMousePositionY) / MultiplyO2By)
        CPTimeLabel.Text = "Time: " + Format(aMouseDiveTime, "000") + " Mins"
        CPDepthLabel.Text = Format(aMouseDiveDepth, "000.00")
        CPTempLabel.Text = CStr(aMouseDiveTemp)
        CPN2Label.Text = CStr(aMouseDiveN2)
        CPO2Label.Text = CStr(aMouseDiveO2)
    End Sub

    ''' <summary>
    ''' Hides the readout labels once the pointer leaves the graph, so stale values do not stay on
    ''' screen.
    ''' </summary>
    Private Sub DiveProfilePanel_MouseLeave(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles DiveProfilePanel.MouseLeave
        CPTimeLabel.Visible = False
        CPDepthLabel.Visible = False
        CPTempLabel.Visible = False
        CPN2Label.Visible = False
        CPO2Label.Visible = False
    End Sub

    ''' <summary>
    ''' Copies the three depths, main tank FO2, start O2 and organization into form fields. It then
    ''' runs, in this order, dive times, pressure groups, total dive time, the computer profile and
    ''' SAC, followed by the organization's end-of-dive loadings. CInt throws if the FO2 box holds
    ''' empty or non-numeric text, and then none of the later steps run, including restoring the
    ''' default cursor.
    ''' </summary>
    Private Sub CalcPG_Button_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles CalcPG_Button.Click
        If CalcPG_Button.Focused Then
            Cursor = Cursors.WaitCursor
            aDiveDepth1 = CSng(DepthNumericUpDown1.Value)
            aDiveDepth2 = CSng(DepthNumericUpDown2.Value)
            aDiveDepth3 = CSng(DepthNumericUpDown3.Value)
            aMainTankFO2 = CInt(MainTankFO2ComboBox.Text)
            aDiveStartO21 = CInt(StartO2NumericUpDown.Value)
            aTableUsed = CStr(SetOrganizationProfileComboBox.Text)
            Calcs.DoDiveTimes()
            Calcs.DoPressureGroupCalculation()
            Calcs.DoTotalDiveTime()
            Calcs.DoComputerProfile()
            Calcs.DoSAC()
            ' The CalcPG button has focus, so this code change does not run the radio button's
            ' loading handler. The loadings are therefore called explicitly in the Select below.
            Me.TissueLoadingTypeRadioButton2.Checked = True
            Select Case SetOrganizationProfileComboBox.Text
                Case "PADI"
                    Call TablesPADI.DoEndOfDiveLoadings()
                Case "BSAC"
                    Call TablesBSAC.DoEndOfDiveLoadings()
                ' Only the SSI and NAUI table sets also compute total nitrogen time after their
                ' loadings.
                Case "SSI"
                    Call TablesSSI.DoEndOfDiveLoadings()
                    Call TablesSSI.DoTotalNitrogenTime()
                Case "NAUI"
                    Call TablesNAUI.DoEndOfDiveLoadings()
                    Call TablesNAUI.DoTotalNitrogenTime()
                Case Else
                    Call TablesNONE.DoEndOfDiveLoadings()
            End Select
            Cursor = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' Flips the bottom-time profile box on every click and then applies the new state through
    ''' DoProfileBottomTimeLock. It has no focus check, because a picture box click acts directly.
    ''' </summary>
    Private Sub LockBTButtonPictureBox_Click(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles LockBTButtonPictureBox.Click
        If ProfileBottomTimeCheckBox.Checked = False Then
            ProfileBottomTimeCheckBox.Checked = True
        Else
            ProfileBottomTimeCheckBox.Checked = False
        End If
        Calcs.DoProfileBottomTimeLock()
    End Sub

    ''' <summary>
    ''' Stores the chosen organization and calls EndEdit to push pending control edits into
    ''' DiveProfileBindingSource's data before DoDiveProfileTab rebuilds the profile tab.
    ''' </summary>
    Private Sub SetOrganizationProfileComboBox_SelectedIndexChanged(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles SetOrganizationProfileComboBox.SelectedIndexChanged
        If SetOrganizationProfileComboBox.Focused = True Then
            aOrganizationName = SetOrganizationProfileComboBox.Text
            DiveLogVariables.DiveProfileBindingSource.EndEdit()
            Calcs.DoDiveProfileTab()
        End If
    End Sub

    ''' <summary>
    ''' InvalidatePreview makes the preview control render LogPrintDocument again, so the border
    ''' option shows at once.
    ''' </summary>
    Private Sub PrintBorderCheckBox_CheckedChanged(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles PrintBorderCheckBox.CheckedChanged
        If PrintBorderCheckBox.Focused Then
            LogPrintPreviewControl.InvalidatePreview()
        End If
    End Sub

    ''' <summary>
    ''' The punch-hole option is applied by redrawing the preview.
    ''' </summary>
    Private Sub PrintPunchHolesCheckBox_CheckedChanged(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles PrintPunchHolesCheckBox.CheckedChanged
        If PrintPunchHolesCheckBox.Focused Then
            LogPrintPreviewControl.InvalidatePreview()
        End If
    End Sub

    ''' <summary>
    ''' Redraws the preview so the form-layout option is reflected.
    ''' </summary>
    Private Sub PrintFormCheckBox_CheckedChanged(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles PrintFormCheckBox.CheckedChanged
        If PrintFormCheckBox.Focused Then
            LogPrintPreviewControl.InvalidatePreview()
        End If
    End Sub

    ''' <summary>
    ''' Redraws the preview so the printed-data option is reflected.
    ''' </summary>
    Private Sub PrintDataCheckBox_CheckedChanged(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles PrintDataCheckBox.CheckedChanged
        If PrintDataCheckBox.Focused Then
            LogPrintPreviewControl.InvalidatePreview()
        End If
    End Sub

    ''' <summary>
    ''' Upside-down printing and the second margin option are kept apart. Checking this box disables
    ''' option 2 and selects option 1. Option 1 is not focused, so its handler does nothing, and
    ''' this checkbox stays enabled.
    ''' </summary>
    Private Sub PrintUpSideDownCheckBox_CheckedChanged(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles PrintUpSideDownCheckBox.CheckedChanged
        If PrintUpSideDownCheckBox.Focused Then
            If PrintUpSideDownCheckBox.Checked = True Then
                PrintMarginRadioButton2.Enabled = False
                PrintMarginRadioButton1.Checked = True
            Else
                PrintMarginRadioButton2.Enabled = True
            End If
            LogPrintPreviewControl.InvalidatePreview()
        End If
    End Sub

    ''' <summary>
    ''' Choosing margin option 1 allows upside-down printing again.
    ''' </summary>
    Private Sub PrintMarginRadioButton1_CheckedChanged(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles PrintMarginRadioButton1.CheckedChanged
        If PrintMarginRadioButton1.Focused Then
            PrintUpSideDownCheckBox.Enabled = True
            LogPrintPreviewControl.InvalidatePreview()
        End If
    End Sub

    ''' <summary>
    ''' Choosing margin option 2 disables the upside-down checkbox. This is the reverse of the rule
    ''' in PrintUpSideDownCheckBox_CheckedChanged.
    ''' </summary>
    Private Sub PrintMarginRadioButton2_CheckedChanged(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles PrintMarginRadioButton2.CheckedChanged
        If PrintMarginRadioButton2.Focused Then
            PrintUpSideDownCheckBox.Enabled = False
            LogPrintPreviewControl.InvalidatePreview()
        End If
    End Sub

    ''' <summary>
    ''' Seeds the print dialog with the document's printer settings and the page setup dialog's
    ''' paper size. On OK it copies the result back into LogPrintDocument, passes the paper size to
    ''' the page setup dialog, sets the document's default page settings and stores the printer
    ''' settings in My.Settings. The page-setup part below runs whether or not the dialog was
    ''' confirmed.
    ''' </summary>
    Private Sub PrintSettingsButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintSettingsButton.Click
        If PrintSettingsButton.Focused = True Then
            aPrintDialog1.PrinterSettings = LogPrintDocument.PrinterSettings
            aPrintDialog1.PrinterSettings.DefaultPageSettings.PaperSize = aPageSetupDialog1.PageSettings.PaperSize
            If aPrintDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                LogPrintDocument.PrinterSettings = aPrintDialog1.PrinterSettings
                aPageSetupDialog1.PrinterSettings.DefaultPageSettings.PaperSize = aPrintDialog1.PrinterSettings.DefaultPageSettings.PaperSize
                LogPrintDocument.DefaultPageSettings = aPageSetupDialog1.PrinterSettings.DefaultPageSettings
                My.Settings.DiveLogPrinterSettings = LogPrintDocument.PrinterSettings
                TextBox1.Text = ""
            End If
            ' Attaching the document sets this dialog's PageSettings from the document. Those page
            ' settings are stored, and the margins are then set from the aTopMargin, aLeftMargin,
            ' aRightMargin and aBottomMargin fields, in hundredths of an inch.
            With aPageSetupDialog1
                .Document = LogPrintDocument
                My.Settings.DiveLogPageSettings = .PageSettings
                .PageSettings.Margins.Top = aTopMargin
                .PageSettings.Margins.Left = aLeftMargin
                .PageSettings.Margins.Right = aRightMargin
                .PageSettings.Margins.Bottom = aBottomMargin
            End With
            LogPrintPreviewControl.InvalidatePreview()
            ' Saves the settings so they persist to the next run. The page settings text is then
            ' echoed into TextBox1.
            My.Settings.Save()
            TextBox1.Text = My.Settings.DiveLogPageSettings.ToString()
        End If
    End Sub

    ''' <summary>
    ''' Prints only when IsRegistered is True, using the printer held in
    ''' LogPrintDocument.PrinterSettings. Otherwise Calcs.DoUnregisterdMessage is shown and nothing
    ''' is printed.
    ''' </summary>
    Private Sub PrintLogButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintLogButton.Click
        If PrintLogButton.Focused Then
            If IsRegistered = True Then
                LogPrintDocument.Print()
            Else
                Call Calcs.DoUnregisterdMessage()
            End If
        End If
    End Sub

End Class
