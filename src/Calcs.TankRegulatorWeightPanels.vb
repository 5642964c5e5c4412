' Keeps the tank, regulator, weight and kit controls on Form1 in step with the check boxes that
' switch them on. DoEnableDisableTankText treats Tank(1) as the master switch for the other four
' tanks, and it ends by calling DoRegulators. DoRegulators then disables and clears the regulators
' of every unchecked tank and zeroes their cells in the current row of
' DiveLogVariables.DiveKitNumberDataGridView. DoTankPannels and DoEnableDisableWeightsPannel both
' read the BCD, weight and front-weight radio state to decide whether the front and back weight
' pictures show. DoKitImages swaps each kit check box's image between a resource picture and
' HoodCheckBox's current image.
Partial Module Calcs

    Friend Sub DoEnableDisableTankText()
        With My.Forms.Form1
            ' When Tank(1) is on, the other tank check boxes only become enabled. Their checked
            ' state and text are left alone, so each of them is handled by its own block further
            ' down.
            If .MainTankCheckBox1.Checked = True Then
                .MainTankFO2ComboBox.Enabled = True
                .MainTankStartPressureTextBox.Enabled = True
                .MainTankEndPressureTextBox.Enabled = True
                .MainTankUsedPressureLabel.Enabled = True
                .MainTankSACLabel.Enabled = True
                .PPMainSizeLabel1.Visible = True
                .TankUnitLabel01.Visible = True
                .MainTankCheckBox2.Enabled = True
                .PonyTankCheckBox.Enabled = True
                .DeconTank1CheckBox.Enabled = True
                .DeconTank2CheckBox.Enabled = True

            Else
                ' Tank(1) is off, so all five tanks are reset together: FO2 goes to 21 and
                ' pressures, used pressure, SAC and size labels go to 0. Each dependent box is
                ' unchecked and disabled, so none can stay active without Tank(1). The numeric
                ' literals become text through implicit conversion.
                .MainTankFO2ComboBox.Text = 21
                .MainTankStartPressureTextBox.Text = 0
                .MainTankEndPressureTextBox.Text = 0
                .MainTankUsedPressureLabel.Text = 0
                .MainTankSACLabel.Text = 0
                .MainTankCheckBox1.Text = "Tank(1)"
                .PPMainSizeLabel1.Text = 0
                .PPMainSizeLabel1.Visible = False
                .TankUnitLabel01.Visible = False
                .MainTankCheckBox2.Enabled = False
                ' Unchecking Tank(2), Pony and both decon boxes here means every following block
                ' takes its Else branch when Tank(1) is off. Those branches apply the same resets
                ' a second time, and DoRegulators then finds those tanks unchecked.
                .MainTankCheckBox2.Checked = False
                .MainTankCheckBox2.Text = "Tank(2)"
                .PPMainSizeLabel2.Text = 0
                .PPMainSizeLabel2.Visible = False
                .TankUnitLabel02.Visible = False
                .PonyTankFO2ComboBox.Text = 21
                .PonyTankStartPressureTextBox.Text = 0
                .PonyTankEndPressureTextBox.Text = 0
                .PonyTankUsedPressureLabel.Text = 0
                .PonyTankCheckBox.Enabled = False
                .PonyTankCheckBox.Checked = False
                .PonyTankCheckBox.Text = "Pony"
                .PPPonySizeLabel.Text = 0
                .PPPonySizeLabel.Visible = False
                .TankUnitLabel03.Visible = False
                .Decon1FO2ComboBox.Text = 21
                .Decon1TankStartPressureTextBox.Text = 0
                .Decon1TankEndPressureTextBox.Text = 0
                .Decon1TankUsedPressureLabel.Text = 0
                .DeconTank1CheckBox.Enabled = False
                .DeconTank1CheckBox.Checked = False
                .DeconTank1CheckBox.Text = "DC(1)"
                .PPDeConSize1Label.Text = 0
                .PPDeConSize1Label.Visible = False
                .TankUnitLabel04.Visible = False
                .Decon2FO2ComboBox.Text = 21
                .Decon2TankStartPressureTextBox.Text = 0
                .Decon2TankEndPressureTextBox.Text = 0
                .Decon2TankUsedPressureLabel.Text = 0
                .DeconTank2CheckBox.Enabled = False
                .DeconTank2CheckBox.Checked = False
                .DeconTank2CheckBox.Text = "DC(2)"
                .PPDeConSize2Label.Text = 0
                .PPDeConSize2Label.Visible = False
                .TankUnitLabel05.Visible = False
            End If

            ' This block and the three after it run whether or not Tank(1) is checked. Tank(2) has
            ' no FO2 or pressure fields of its own in this code, so checking it only shows its
            ' size and unit labels.
            If .MainTankCheckBox2.Checked = True Then
                .PPMainSizeLabel2.Visible = True
                .TankUnitLabel02.Visible = True
            Else
                .MainTankCheckBox2.Text = "Tank(2)"
                .PPMainSizeLabel2.Text = 0
                .PPMainSizeLabel2.Visible = False
                .TankUnitLabel02.Visible = False
            End If
            ' The Pony tank follows the same pattern as the decon tanks below. When checked, its
            ' FO2 and pressure fields become enabled and its size and unit labels show. When
            ' unchecked, its values return to FO2 21 and zero pressures, and its caption returns
            ' to "Pony".
            If .PonyTankCheckBox.Checked = True Then
                .PonyTankFO2ComboBox.Enabled = True
                .PonyTankStartPressureTextBox.Enabled = True
                .PonyTankEndPressureTextBox.Enabled = True
                .PonyTankUsedPressureLabel.Enabled = True
                .PPPonySizeLabel.Visible = True
                .TankUnitLabel03.Visible = True
            Else
                .PonyTankFO2ComboBox.Text = 21
                .PonyTankStartPressureTextBox.Text = 0
                .PonyTankEndPressureTextBox.Text = 0
                .PonyTankUsedPressureLabel.Text = 0
                .PonyTankCheckBox.Text = "Pony"
                .PPPonySizeLabel.Text = 0
                .PPPonySizeLabel.Visible = False
                .TankUnitLabel03.Visible = False
            End If
            ' My.Forms.Form1 here is the same default form instance that the With block refers to,
            ' so this test reads the same DeconTank1CheckBox.
            If My.Forms.Form1.DeconTank1CheckBox.Checked = True Then
                .Decon1FO2ComboBox.Enabled = True
                .Decon1TankStartPressureTextBox.Enabled = True
                .Decon1TankEndPressureTextBox.Enabled = True
                .Decon1TankUsedPressureLabel.Enabled = True
                .PPDeConSize1Label.Visible = True
                .TankUnitLabel04.Visible = True
            Else
                .Decon1FO2ComboBox.Text = 21
                .Decon1TankStartPressureTextBox.Text = 0
                .Decon1TankEndPressureTextBox.Text = 0
                .Decon1TankUsedPressureLabel.Text = 0
                .DeconTank1CheckBox.Text = "DC(1)"
                .PPDeConSize1Label.Text = 0
                .PPDeConSize1Label.Visible = False
                .TankUnitLabel04.Visible = False
            End If

            ' The second decon tank mirrors the first, resetting its caption to "DC(2)" when
            ' unchecked.
            If .DeconTank2CheckBox.Checked = True Then
                .Decon2FO2ComboBox.Enabled = True
                .Decon2TankStartPressureTextBox.Enabled = True
                .Decon2TankEndPressureTextBox.Enabled = True
                .Decon2TankUsedPressureLabel.Enabled = True
                .PPDeConSize2Label.Visible = True
                .TankUnitLabel05.Visible = True
            Else
                .Decon2FO2ComboBox.Text = 21
                .Decon2TankStartPressureTextBox.Text = 0
                .Decon2TankEndPressureTextBox.Text = 0
                .Decon2TankUsedPressureLabel.Text = 0
                .DeconTank2CheckBox.Text = "DC(2)"
                .PPDeConSize2Label.Text = 0
                .PPDeConSize2Label.Visible = False
                .TankUnitLabel05.Visible = False
            End If
        End With
        ' DoRegulators reads the tank check states settled above, so it has to run after them.
        ' Calling it before them would leave regulators matching the old tank selection.
        DoRegulators()
    End Sub

    ''' <summary>
    ''' Each tank controls a fixed set of regulator boxes: Tank(1) controls PriReg1, SecReg1 and
    ''' SecReg2; Tank(2) controls PriReg2; Pony controls PriReg3 and SecReg3; DC(1) and DC(2)
    ''' control sets 4 and 5. An unchecked tank also zeroes two grid cells, one in the range 32 to
    ''' 36 and its partner five columns later in 37 to 41. For example, Pony clears cells 34 and 39.
    ''' </summary>
    Friend Sub DoRegulators()
        With My.Forms.Form1
            If .MainTankCheckBox1.Checked = False Then
                .PriRegCheckBox1.Checked = False
                .SecRegCheckBox1.Checked = False
                .SecRegCheckBox2.Checked = False
                .PriRegCheckBox1.Enabled = False
                .SecRegCheckBox1.Enabled = False
                .SecRegCheckBox2.Enabled = False
                .PriRegCheckBox1.Text = ""
                .SecRegCheckBox1.Text = ""
                .SecRegCheckBox2.Text = ""

                ' The grid is written only when it has more than one row, so with zero or one row
                ' the cells stay untouched. The writes go to CurrentRow, so the row selected at
                ' the time of the call is the one changed.
                If DiveLogVariables.DiveKitNumberDataGridView.RowCount > 1 Then
                    DiveLogVariables.DiveKitNumberDataGridView.CurrentRow.Cells(32).Value = 0
                    DiveLogVariables.DiveKitNumberDataGridView.CurrentRow.Cells(37).Value = 0
                End If
            Else
                ' A checked tank only re-enables its regulator boxes. Their checked state and text
                ' are not restored, so the user has to pick them again.
                .PriRegCheckBox1.Enabled = True
                .SecRegCheckBox1.Enabled = True
                .SecRegCheckBox2.Enabled = True
            End If

            ' Tank(2) has only a primary regulator, so it clears one check box and the cell pair
            ' 33 and 38.
            If .MainTankCheckBox2.Checked = False Then
                .PriRegCheckBox2.Checked = False
                .PriRegCheckBox2.Enabled = False
                .PriRegCheckBox2.Text = ""
                If DiveLogVariables.DiveKitNumberDataGridView.RowCount > 1 Then
                    DiveLogVariables.DiveKitNumberDataGridView.CurrentRow.Cells(33).Value = 0
                    DiveLogVariables.DiveKitNumberDataGridView.CurrentRow.Cells(38).Value = 0
                End If
            Else
                .PriRegCheckBox2.Enabled = True
            End If
            ' Pony clears regulator set 3 and cells 34 and 39.
            If .PonyTankCheckBox.Checked = False Then
                .PriRegCheckBox3.Checked = False
                .SecRegCheckBox3.Checked = False
                .PriRegCheckBox3.Enabled = False
                .SecRegCheckBox3.Enabled = False
                .PriRegCheckBox3.Text = ""
                .SecRegCheckBox3.Text = ""
                If DiveLogVariables.DiveKitNumberDataGridView.RowCount > 1 Then
                    DiveLogVariables.DiveKitNumberDataGridView.CurrentRow.Cells(34).Value = 0
                    DiveLogVariables.DiveKitNumberDataGridView.CurrentRow.Cells(39).Value = 0
                End If
            Else
                .PriRegCheckBox3.Enabled = True
                .SecRegCheckBox3.Enabled = True
            End If
            ' DC(1) clears regulator set 4 and cells 35 and 40.
            If .DeconTank1CheckBox.Checked = False Then
                .PriRegCheckBox4.Checked = False
                .SecRegCheckBox4.Checked = False
                .PriRegCheckBox4.Enabled = False
                .SecRegCheckBox4.Enabled = False
                .PriRegCheckBox4.Text = ""
                .SecRegCheckBox4.Text = ""
                If DiveLogVariables.DiveKitNumberDataGridView.RowCount > 1 Then
                    DiveLogVariables.DiveKitNumberDataGridView.CurrentRow.Cells(35).Value = 0
                    DiveLogVariables.DiveKitNumberDataGridView.CurrentRow.Cells(40).Value = 0
                End If
            Else
                .PriRegCheckBox4.Enabled = True
                .SecRegCheckBox4.Enabled = True
            End If
            ' DC(2) clears regulator set 5 and cells 36 and 41.
            If .DeconTank2CheckBox.Checked = False Then
                .PriRegCheckBox5.Checked = False
                .SecRegCheckBox5.Checked = False
                .PriRegCheckBox5.Enabled = False
                .SecRegCheckBox5.Enabled = False
                .PriRegCheckBox5.Text = ""
                .SecRegCheckBox5.Text = ""
                If DiveLogVariables.DiveKitNumberDataGridView.RowCount > 1 Then
                    DiveLogVariables.DiveKitNumberDataGridView.CurrentRow.Cells(36).Value = 0
                    DiveLogVariables.DiveKitNumberDataGridView.CurrentRow.Cells(41).Value = 0
                End If
            Else
                .PriRegCheckBox5.Enabled = True
                .SecRegCheckBox5.Enabled = True
            End If
        End With
    End Sub

    ''' <summary>
    ''' With a BCD, the tanks panel becomes usable and the second weights option is offered. The
    ''' weight pictures are hidden because they show only when no BCD is fitted.
    ''' </summary>
    Friend Sub DoTankPannels()
        With My.Forms.Form1
            If .BCDCheckBox.Checked = True Then
                .TanksPanel.Enabled = True
                .FrontWeightPictureBox.Visible = False
                .BackWeightPictureBox.Visible = False
                .WeightsRadioButton2.Enabled = True
            Else
                ' With no BCD, WeightsRadioButton1 is forced on and WeightsRadioButton2 is
                ' disabled, so the first option is the only one available. After that, the
                ' pictures appear whenever WeightCheckBox is checked. If it is unchecked, their
                ' visibility is left as it was.
                .TanksPanel.Enabled = False
                If .WeightCheckBox.Checked = True And .WeightsRadioButton1.Checked = True Then
                    .FrontWeightPictureBox.Visible = True
                    .BackWeightPictureBox.Visible = True
                End If
                .WeightsRadioButton1.Checked = True
                .WeightsRadioButton2.Enabled = False
                If .WeightCheckBox.Checked = True Then
                    .FrontWeightPictureBox.Visible = True
                    .BackWeightPictureBox.Visible = True
                End If
            End If
        End With
    End Sub

    Friend Sub DoEnableDisableWeightsPannel()
        With My.Forms.Form1
            ' The pictures show only when weights are on, there is no BCD and WeightsRadioButton1
            ' is selected. This is the same rule DoTankPannels produces, so either method leaves
            ' them in the same state for the same inputs.
            If .WeightCheckBox.Checked = True Then
                .WeightsPanel.Enabled = True
                If .BCDCheckBox.Checked = False And .WeightsRadioButton1.Checked = True Then
                    .FrontWeightPictureBox.Visible = True
                    .BackWeightPictureBox.Visible = True
                Else
                    .FrontWeightPictureBox.Visible = False
                    .BackWeightPictureBox.Visible = False
                End If


            Else
                ' Turning weights off hides both pictures and resets the caption and the up-down
                ' value. It also zeroes cell 25 of the current grid row, under the same
                ' more-than-one-row guard used for the regulators.
                .WeightsPanel.Enabled = False
                .FrontWeightPictureBox.Visible = False
                .BackWeightPictureBox.Visible = False
                .WeightCheckBox.Text = "Weight"
                .WeightValueUpDown.Text = 0
                If DiveLogVariables.DiveKitNumberDataGridView.RowCount > 1 Then
                    DiveLogVariables.DiveKitNumberDataGridView.CurrentRow.Cells(25).Value = 0
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' A checked kit box shows its own resource picture. An unchecked box takes whatever image
    ''' HoodCheckBox has at the moment of the call, so a change to HoodCheckBox's image changes how
    ''' every unchecked item looks the next time this runs.
    ''' </summary>
    Friend Sub DoKitImages()
        With My.Forms.Form1
            If .DiveKitCheckBox1.Checked = True Then
                .DiveKitCheckBox1.Image = My.Resources.Compass
            Else
                .DiveKitCheckBox1.Image = .HoodCheckBox.Image
            End If
            If .DiveKitCheckBox2.Checked = True Then
                .DiveKitCheckBox2.Image = My.Resources.Computer
            Else
                .DiveKitCheckBox2.Image = .HoodCheckBox.Image
            End If
            If .DiveKitCheckBox3.Checked = True Then
                .DiveKitCheckBox3.Image = My.Resources.Strobe
            Else
                .DiveKitCheckBox3.Image = .HoodCheckBox.Image
            End If
            If .DiveKitCheckBox4.Checked = True Then
                .DiveKitCheckBox4.Image = My.Resources.Torch1
            Else
                .DiveKitCheckBox4.Image = .HoodCheckBox.Image
            End If
            If .DiveKitCheckBox5.Checked = True Then
                .DiveKitCheckBox5.Image = My.Resources.Torch2
            Else
                .DiveKitCheckBox5.Image = .HoodCheckBox.Image
            End If
            If .DiveKitCheckBox6.Checked = True Then
                .DiveKitCheckBox6.Image = My.Resources.MarkerBuoy
            Else
                .DiveKitCheckBox6.Image = .HoodCheckBox.Image
            End If
            If .DiveKitCheckBox7.Checked = True Then
                .DiveKitCheckBox7.Image = My.Resources.Reel
            Else
                .DiveKitCheckBox7.Image = .HoodCheckBox.Image
            End If
            If .DiveKitCheckBox8.Checked = True Then
                .DiveKitCheckBox8.Image = My.Resources.Net
            Else
                .DiveKitCheckBox8.Image = .HoodCheckBox.Image
            End If
            If .DiveKitCheckBox9.Checked = True Then
                .DiveKitCheckBox9.Image = My.Resources.Slate
            Else
                .DiveKitCheckBox9.Image = .HoodCheckBox.Image
            End If
            If .DiveKitCheckBox10.Checked = True Then
                .DiveKitCheckBox10.Image = My.Resources.Camera
            Else
                .DiveKitCheckBox10.Image = .HoodCheckBox.Image
            End If
            If .DiveKitCheckBox11.Checked = True Then
                .DiveKitCheckBox11.Image = My.Resources.Video
            Else
                .DiveKitCheckBox11.Image = .HoodCheckBox.Image
            End If
            If .DiveKitCheckBox12.Checked = True Then
                .DiveKitCheckBox12.Image = My.Resources.SpearGun
            Else
                .DiveKitCheckBox12.Image = .HoodCheckBox.Image
            End If
            If .DiveKitCheckBox13.Checked = True Then
                .DiveKitCheckBox13.Image = My.Resources.Scooter
            Else
                .DiveKitCheckBox13.Image = .HoodCheckBox.Image
            End If
            If .DiveKitCheckBox14.Checked = True Then
                .DiveKitCheckBox14.Image = My.Resources.BuddyLine1
            Else
                .DiveKitCheckBox14.Image = .HoodCheckBox.Image
            End If
            If .DiveKitCheckBox15.Checked = True Then
                ' The dive flag picture depends on DiveLogVariables.aChosenFlag. If the flag is
                ' checked and the value is neither "UKFlag" nor "USFlag", neither test matches and
                ' the image stays as it was.
                If DiveLogVariables.aChosenFlag = "UKFlag" Then
                    .DiveKitCheckBox15.Image = My.Resources.dive_flag_UK_animated_s_1
                End If
                If DiveLogVariables.aChosenFlag = "USFlag" Then
                    .DiveKitCheckBox15.Image = My.Resources.dive_flag_US_animated_s_1
                End If
            Else
                .DiveKitCheckBox15.Image = .HoodCheckBox.Image
            End If
            If .DiveKitCheckBox16.Checked = True Then
                .DiveKitCheckBox16.Image = My.Resources.PocketMask
            Else
                .DiveKitCheckBox16.Image = .HoodCheckBox.Image
            End If
            ' The SPG and depth gauge boxes follow the same pattern as the numbered kit boxes,
            ' with HoodCheckBox's image as their unchecked picture.
            If .SPGCheckBox.Checked = True Then
                .SPGCheckBox.Image = My.Resources.SPG
            Else
                .SPGCheckBox.Image = .HoodCheckBox.Image
            End If
            If .DepthGuageCheckBox.Checked = True Then
                .DepthGuageCheckBox.Image = My.Resources.DepthGuage
            Else
                .DepthGuageCheckBox.Image = .HoodCheckBox.Image
            End If
        End With
    End Sub

End Module
