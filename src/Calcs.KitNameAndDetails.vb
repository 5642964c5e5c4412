' Puts the selected kit's ID and name into the current row of the kit details grid, and switches
' the kit detail controls on the main form between read-only and editable. The disable routine
' turns each listed control off with no conditions. The enable routine turns them back on, except
' that the disposal date picker follows its check box, and the default-kit check box and the
' remove button depend on the current equipment type row's locked flag, in opposite ways. All
' three routines act on the shared grids in DiveLogVariables and on Form1's default instance.
Partial Module Calcs

    ''' <summary>
    ''' Both values must already be set in DiveLogVariables before this is called. The grid needs a
    ''' current row, because CurrentRow is Nothing when no row is selected and writing a cell would
    ''' then throw.
    ''' </summary>
    Public Sub DoKitName()
        DiveLogVariables.KitDetailsDataGridView.CurrentRow.Cells("KitIDNumber").Value = DiveLogVariables.aKitIDNumber
        DiveLogVariables.KitDetailsDataGridView.CurrentRow.Cells("KitTypeAndNumber").Value = DiveLogVariables.aKitName
    End Sub

    ''' <summary>
    ''' Turns off the labels and the remove button as well, so nothing in the kit panel takes input
    ''' until DoEnableKitDetails runs.
    ''' </summary>
    Public Sub DoDisableKitDetails()
        With Form1

            .KitMakeTextBox.Enabled = False
            .KitModelTextBox.Enabled = False
            .KitSerialaNumberTextBox.Enabled = False
            .KitTypeTextBox.Enabled = False
            .KitSizeTextBox1.Enabled = False
            .KitSizeTextBox2.Enabled = False
            .KitSizeNumericUpDown3.Enabled = False
            .KitPurchasedDateTimePicker.Enabled = False
            .KitPurchasedFromTextBox.Enabled = False
            .KitDispossessedCheckBox.Enabled = False
            .KitDispossessedDateTimePicker.Enabled = False
            .KitIDLabel.Enabled = False
            .KitNotesTextBox.Enabled = False
            .KitPartOfDefaultCheckBox.Enabled = False
            .KitCheckListCheckBox.Enabled = False
            .KitLastVisDateTimePicker.Enabled = False
            .KitRecVisComboBox.Enabled = False
            .KitNextVisDateTimePicker.Enabled = False
            .KitLastMecDateTimePicker.Enabled = False
            .KitRecMecComboBox.Enabled = False
            .KitNextMecDateTimePicker.Enabled = False
            .KitLastSerDateTimePicker.Enabled = False
            .KitRecSerComboBox.Enabled = False
            .KitNextSerDateTimePicker.Enabled = False
            .KitServiceTextBox.Enabled = False
            .KitHoursSinceVisInsLabel.Enabled = False
            .KitHoursSinceMecInsLabel.Enabled = False
            .KitHoursSinceSerInsLabel.Enabled = False
            .KitTotalDivedHoursLabel.Enabled = False
            .KitHoursButton.Enabled = False
            .EditEquipmentListRemoveButton.Enabled = False

        End With

    End Sub

    Public Sub DoEnableKitDetails()
        With Form1

            .KitMakeTextBox.Enabled = True
            .KitModelTextBox.Enabled = True
            .KitSerialaNumberTextBox.Enabled = True
            .KitTypeTextBox.Enabled = True
            .KitSizeTextBox1.Enabled = True
            .KitSizeTextBox2.Enabled = True
            .KitSizeNumericUpDown3.Enabled = True
            .KitPurchasedDateTimePicker.Enabled = True
            .KitPurchasedFromTextBox.Enabled = True
            .KitDispossessedCheckBox.Enabled = True

            ' The disposal date can only be edited while the item is marked as disposed.
            If .KitDispossessedCheckBox.Checked Then
                .KitDispossessedDateTimePicker.Enabled = True
            Else
                .KitDispossessedDateTimePicker.Enabled = False
            End If

            .KitIDLabel.Enabled = True
            .KitNotesTextBox.Enabled = True
            ' This line only ever sets True. When the type is unlocked, the check box keeps its
            ' earlier state, such as False left by DoDisableKitDetails. The kit type grid must
            ' have a current row.
            If DiveLogVariables.KitTypeDataGridView.CurrentRow.Cells("EquipmentTypeLocked").Value = True Then .KitPartOfDefaultCheckBox.Enabled = True
            .KitCheckListCheckBox.Enabled = True
            .KitLastVisDateTimePicker.Enabled = True
            .KitRecVisComboBox.Enabled = True
            .KitNextVisDateTimePicker.Enabled = True
            .KitLastMecDateTimePicker.Enabled = True
            .KitRecMecComboBox.Enabled = True
            .KitNextMecDateTimePicker.Enabled = True
            .KitLastSerDateTimePicker.Enabled = True
            .KitRecSerComboBox.Enabled = True
            .KitNextSerDateTimePicker.Enabled = True
            .KitServiceTextBox.Enabled = True
            .KitHoursSinceVisInsLabel.Enabled = True
            .KitHoursSinceMecInsLabel.Enabled = True
            .KitHoursSinceSerInsLabel.Enabled = True
            .KitTotalDivedHoursLabel.Enabled = True
            .KitHoursButton.Enabled = True
            ' Uses the opposite test to the check box above, so an unlocked type enables the
            ' remove button and a locked type enables the default-kit check box.
            If DiveLogVariables.KitTypeDataGridView.CurrentRow.Cells("EquipmentTypeLocked").Value = False Then .EditEquipmentListRemoveButton.Enabled = True

        End With

    End Sub

End Module
