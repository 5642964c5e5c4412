Partial Public Class Form1

#Region "Kit worn on the dive"

    ''' <summary>
    ''' A tick on the kit tab redraws the diver with the routine of that part of the body, then
    ''' marks the log as changed. Ticks that come from the data, with the box not focused, redraw
    ''' nothing here: DoDiveKitTab does that for a whole record.
    ''' </summary>
    Private Sub HeadKit_CheckedChanged(sender As Object, e As EventArgs) _
    Handles HoodCheckBox.CheckedChanged, MaskCheckBox.CheckedChanged, SnorkelCheckBox.CheckedChanged
        If DirectCast(sender, Control).Focused Then
            Calcs.DoHead()
            ' The kit-worn handlers in this region set aLogFileChanged, and the equipment-database
            ' handlers below set aKitDetailsFileChanged instead. Both groups also set
            ' aDatabaseHasChanged.
            aDatabaseHasChanged = True
            aLogFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Both radio buttons of the pair raise CheckedChanged; only the focused one redraws.
    ''' </summary>
    Private Sub DiveSuitRadioButtons_CheckedChanged(sender As Object, e As EventArgs) _
    Handles DiveSuitRadioButton1.CheckedChanged, DiveSuitRadioButton2.CheckedChanged, DiveSuitRadioButton3.CheckedChanged, _
            DiveSuitRadioButton4.CheckedChanged, DiveSuitRadioButton5.CheckedChanged
        ' Picking one button can uncheck another in its group, and that button raises
        ' CheckedChanged too. It is not focused, so DoSuit runs only once for the pick.
        If DirectCast(sender, Control).Focused Then
            Calcs.DoSuit()
            aDatabaseHasChanged = True
            aLogFileChanged = True
        End If
    End Sub

    Private Sub HandsKit_CheckedChanged(sender As Object, e As EventArgs) _
    Handles GlovesCheckBox.CheckedChanged, MittensCheckBox.CheckedChanged
        ' Gloves and mittens share this handler. DoHands is called with no argument, so the same
        ' call serves either box.
        If DirectCast(sender, Control).Focused Then
            Calcs.DoHands()
            aDatabaseHasChanged = True
            aLogFileChanged = True
        End If
    End Sub

    Private Sub KnifeCheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles KnifeCheckBox.CheckedChanged
        ' The knife box tests its own Focused property instead of casting the sender. Only this
        ' box raises the event, so the result is the same.
        If KnifeCheckBox.Focused Then
            Calcs.DoKnife()
            aDatabaseHasChanged = True
            aLogFileChanged = True
        End If
    End Sub

    Private Sub FeetKit_CheckedChanged(sender As Object, e As EventArgs) _
    Handles BootsCheckBox.CheckedChanged, FinsCheckBox.CheckedChanged
        ' Boots and fins share one handler, so a tick on either one runs DoFeet.
        If DirectCast(sender, Control).Focused Then
            Calcs.DoFeet()
            aDatabaseHasChanged = True
            aLogFileChanged = True
        End If
    End Sub

    Private Sub BCDCheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles BCDCheckBox.CheckedChanged
        If BCDCheckBox.Focused Then
            ' The BCD, tank and weight handlers each call their own enabling routine first and
            ' then DoBCD. Keep DoBCD last, after any panel changes are made.
            Calcs.DoTankPannels()
            Calcs.DoBCD()
            aDatabaseHasChanged = True
            aLogFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' The tanks worn decide which pressure boxes are open and which back picture DoBCD shows.
    ''' </summary>
    Private Sub TankKit_CheckedChanged(sender As Object, e As EventArgs) _
    Handles MainTankCheckBox1.CheckedChanged, MainTankCheckBox2.CheckedChanged, PonyTankCheckBox.CheckedChanged, _
            DeconTank1CheckBox.CheckedChanged, DeconTank2CheckBox.CheckedChanged
        If DirectCast(sender, Control).Focused Then
            Calcs.DoEnableDisableTankText()
            Calcs.DoBCD()
            aDatabaseHasChanged = True
            aLogFileChanged = True
        End If
    End Sub

    Private Sub WeightsKit_CheckedChanged(sender As Object, e As EventArgs) _
    Handles WeightCheckBox.CheckedChanged, WeightsRadioButton1.CheckedChanged, WeightsRadioButton2.CheckedChanged
        ' The weight checkbox and the two weight radio buttons share this handler. A radio button
        ' that loses its check also raises the event, but it is not the focused sender, so nothing
        ' runs for it.
        If DirectCast(sender, Control).Focused Then
            Calcs.DoEnableDisableWeightsPannel()
            Calcs.DoBCD()
            aDatabaseHasChanged = True
            aLogFileChanged = True
        End If
    End Sub

    Private Sub AccessoryKit_CheckedChanged(sender As Object, e As EventArgs) _
    Handles DiveKitCheckBox1.CheckedChanged, DiveKitCheckBox2.CheckedChanged, DiveKitCheckBox3.CheckedChanged, DiveKitCheckBox4.CheckedChanged, _
            DiveKitCheckBox5.CheckedChanged, DiveKitCheckBox6.CheckedChanged, DiveKitCheckBox7.CheckedChanged, DiveKitCheckBox8.CheckedChanged, _
            DiveKitCheckBox9.CheckedChanged, DiveKitCheckBox10.CheckedChanged, DiveKitCheckBox11.CheckedChanged, DiveKitCheckBox12.CheckedChanged, _
            DiveKitCheckBox13.CheckedChanged, DiveKitCheckBox14.CheckedChanged, DiveKitCheckBox15.CheckedChanged, DiveKitCheckBox16.CheckedChanged, _
            SPGCheckBox.CheckedChanged, DepthGuageCheckBox.CheckedChanged
        If DirectCast(sender, Control).Focused Then
            ' DoKitImages takes no argument, so it cannot tell which of the sixteen numbered
            ' boxes, the SPG or the depth gauge fired the event.
            Calcs.DoKitImages()
            aDatabaseHasChanged = True
            aLogFileChanged = True
        End If
    End Sub

    Private Sub LoadKitButton_Click(sender As Object, e As EventArgs) Handles LoadKitButton.Click
        ' Loading or clearing the default kit sets no changed flag in these two handlers.
        If LoadKitButton.Focused Then
            Calcs.DoLoadDefaultKit()
        End If
    End Sub

    Private Sub ClearSelectionButton_Click(sender As Object, e As EventArgs) Handles ClearSelectionButton.Click
        If ClearSelectionButton.Focused Then
            Calcs.DoClearKit()
        End If
    End Sub

#End Region


#Region "Equipment database"

    ''' <summary>
    ''' Edits of the kit item on show mark the kit file as changed.
    ''' </summary>
    Private Sub KitDetails_Changed(sender As Object, e As EventArgs) _
    Handles KitMakeTextBox.TextChanged, KitModelTextBox.TextChanged, KitSerialaNumberTextBox.TextChanged, KitTypeTextBox.TextChanged, _
            KitSizeTextBox1.TextChanged, KitSizeTextBox2.TextChanged, KitSizeNumericUpDown3.ValueChanged, KitNotesTextBox.TextChanged, _
            KitServiceTextBox.TextChanged, KitPurchasedFromTextBox.TextChanged, KitPurchasedDateTimePicker.ValueChanged, _
            KitDispossessedDateTimePicker.ValueChanged, KitPartOfDefaultCheckBox.CheckedChanged, _
            KitLastVisDateTimePicker.ValueChanged, KitNextVisDateTimePicker.ValueChanged, KitRecVisComboBox.SelectedIndexChanged, _
            KitLastMecDateTimePicker.ValueChanged, KitNextMecDateTimePicker.ValueChanged, KitRecMecComboBox.SelectedIndexChanged, _
            KitLastSerDateTimePicker.ValueChanged, KitNextSerDateTimePicker.ValueChanged, KitRecSerComboBox.SelectedIndexChanged
        ' When another item is shown, these controls are filled from code and no control is
        ' focused, so the flags stay as they were. Only a change in the focused control marks the
        ' kit file.
        If DirectCast(sender, Control).Focused Then
            aDatabaseHasChanged = True
            aKitDetailsFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' The disposal date is open only while the item is marked as disposed, the rule of
    ''' DoEnableKitDetails.
    ''' </summary>
    Private Sub KitDispossessedCheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles KitDispossessedCheckBox.CheckedChanged
        If KitDispossessedCheckBox.Focused Then
            ' Unticking only disables the picker. It does not clear the date it holds.
            KitDispossessedDateTimePicker.Enabled = KitDispossessedCheckBox.Checked
            aDatabaseHasChanged = True
            aKitDetailsFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' DoEnableKitDetails only switches controls on, so DoDisableKitDetails runs first.
    ''' </summary>
    Private Sub KitDetailsListBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles KitDetailsListBox.SelectedIndexChanged
        If KitDetailsListBox.Focused Then
            ' The selected index is stored before the two Calcs calls run. ListBox reports -1 when
            ' nothing is selected.
            aSelectedKitRowIndex = KitDetailsListBox.SelectedIndex
            Calcs.DoDisableKitDetails()
            Calcs.DoEnableKitDetails()
        End If
    End Sub

    ''' <summary>
    ''' Another type lists other items; the fields stay closed until one of them is chosen.
    ''' </summary>
    Private Sub KitTypeComboBox_Changed(sender As Object, e As EventArgs) _
    Handles KitTypeComboBox.SelectedIndexChanged, KitTypeComboBox.TextChanged
        If KitTypeComboBox.Focused Then
            Calcs.DoDisableKitDetails()
        End If
    End Sub

    ''' <summary>
    ''' A type can be removed only when it is not one of the locked types.
    ''' </summary>
    Private Sub EditEquipmentListComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles EditEquipmentListComboBox.SelectedIndexChanged
        If EditEquipmentListComboBox.Focused Then
            ' The lock flag is read from the grid's current KitType row, so the button state
            ' follows whichever row is current in KitTypeDataGridView.
            EditEquipmentListRemoveButton.Enabled = Not KitTypeDataGridView.CurrentRow.Cells("EquipmentTypeLocked").Value
        End If
    End Sub

    Private Sub EditEquipmentListAddButton_Click(sender As Object, e As EventArgs) Handles EditEquipmentListAddButton.Click
        ' And evaluates both sides. An empty name adds nothing, but a name of only spaces passes
        ' the test.
        If EditEquipmentListAddButton.Focused And EditEquipmentListTextBox.Text <> "" Then
            Dim aNewType As DataRow = A_KitRecordACCESSDatabaseDataSet.KitType.NewRow()
            aNewType("DiveKitType") = EditEquipmentListTextBox.Text
            ' New types are added unlocked, so the remove button can delete them later.
            aNewType("EquipmentTypeLocked") = False
            A_KitRecordACCESSDatabaseDataSet.KitType.Rows.Add(aNewType)
            ' Find returns the first row whose DiveKitType matches. If the name already exists,
            ' the position lands on the earlier row, not the one just added.
            KitTypeBindingSource.Position = KitTypeBindingSource.Find("DiveKitType", aNewType("DiveKitType"))
            aDatabaseHasChanged = True
            aKitDetailsFileChanged = True
        End If
    End Sub

    Private Sub EditEquipmentListRemoveButton_Click(sender As Object, e As EventArgs) Handles EditEquipmentListRemoveButton.Click
        If EditEquipmentListRemoveButton.Focused Then
            ' The lock is checked again here rather than trusting the button's Enabled state. A
            ' locked type stays in place and no flag is set.
            If KitTypeDataGridView.CurrentRow.Cells("EquipmentTypeLocked").Value = False Then
                ' The navigator's DeleteItem removes the current row of its binding source, which
                ' is the row shown as current in the grid.
                KitTypeBindingNavigator.DeleteItem.PerformClick()
                Calcs.DoDisableKitDetails()
                aDatabaseHasChanged = True
                aKitDetailsFileChanged = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' A new item of the type chosen takes the number given in KitIDDialog, through DoKitName.
    ''' </summary>
    Private Sub AddKitDetailsButton_Click(sender As Object, e As EventArgs) Handles AddKitDetailsButton.Click
        If AddKitDetailsButton.Focused Then
            ' PointToScreen turns the button's bottom-left corner into screen coordinates. For a
            ' button at screen (300, 200) with Height 23, the dialog opens at (300, 223).
            KitIDDialog.Location = AddKitDetailsButton.PointToScreen(New Point(0, AddKitDetailsButton.Height))
            If KitIDDialog.ShowDialog() = DialogResult.OK Then
                Dim aNewKit As DataRow = A_KitRecordACCESSDatabaseDataSet.KitDetails.NewRow()
                aNewKit("DiveKitType") = aKitType
                A_KitRecordACCESSDatabaseDataSet.KitDetails.Rows.Add(aNewKit)
                ' KitID is read from the row after Rows.Add. Find then moves the binding source
                ' onto that row, so the new row is the current item when DoKitName runs.
                KitDetailsBindingSource.Position = KitDetailsBindingSource.Find("KitID", aNewKit("KitID"))
                Calcs.DoKitName()
                ' EndEdit commits the current row, including anything DoKitName wrote, before the
                ' detail fields are closed and reopened.
                KitDetailsBindingSource.EndEdit()
                Calcs.DoDisableKitDetails()
                Calcs.DoEnableKitDetails()
                aDatabaseHasChanged = True
                aKitDetailsFileChanged = True
            End If
        End If
    End Sub

    Private Sub RemoveKitButton_Click(sender As Object, e As EventArgs) Handles RemoveKitButton.Click
        If RemoveKitButton.Focused Then
            ' The current row of the kit-details binding source is deleted with no confirmation
            ' step. DoDisableKitDetails then closes the detail fields.
            KitDetailsBindingNavigator.DeleteItem.PerformClick()
            Calcs.DoDisableKitDetails()
            aDatabaseHasChanged = True
            aKitDetailsFileChanged = True
        End If
    End Sub

    Private Sub KitHoursButton_Click(sender As Object, e As EventArgs) Handles KitHoursButton.Click
        If KitHoursButton.Focused Then
            ' Calculating dived hours sets no changed flag in this handler.
            Calcs.DoKitDivedHoures()
        End If
    End Sub

#End Region

End Class
