' Resets the dive kit, switches the recorded-profile area between a single-level and a multi-level
' layout, and sets whether the starting group and O2 inputs can be edited. DoClearKit works on two
' places at once: every kit control on Form1 and the current row of DiveKitNumberDataGridView,
' which it zeroes column by column. It then runs the panel refresh routines, so they see the
' cleared kit, and raises both change flags. DoRecProfileType decides everything from
' ProfileTypeRadioButton1, and DoEnableStartPG decides everything from GetLastDiveInfoCheckBox.
Partial Module Calcs

    ''' <summary>
    ''' Each kit item is cleared in the same three steps: uncheck its control, restore its default
    ''' caption, and write 0 to its grid column in the current row. Suits are the one exception:
    ''' Swim is left selected and stored as 1, so a cleared kit still records exactly one suit. When
    ''' a new item is added, its control and its column must both be reset here, or the form and the
    ''' grid will disagree after a clear.
    ''' </summary>
    Public Sub DoClearKit()
        Form1.HoodCheckBox.Checked = False
        Form1.HoodCheckBox.Text = "Hood"
        ' The grid is written only when RowCount is above 1. With a single row, the controls are
        ' still reset but no cell changes. For example, RowCount = 1 leaves DiveKitHood at its old
        ' value while HoodCheckBox shows unchecked.
        If DiveKitNumberDataGridView.RowCount > 1 Then DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitHood").Value = 0
        Form1.MaskCheckBox.Checked = False
        Form1.MaskCheckBox.Text = "Mask"
        If DiveKitNumberDataGridView.RowCount > 1 Then DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitMask").Value = 0
        Form1.SnorkelCheckBox.Checked = False
        Form1.SnorkelCheckBox.Text = "Snorkel"
        If DiveKitNumberDataGridView.RowCount > 1 Then DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitSnorkel").Value = 0
        ' Swim is checked before the other four suit buttons are explicitly set to False. This
        ' leaves only Swim selected whether or not the buttons share a container. The cells follow
        ' the same rule: DiveKitSwim becomes 1, and HalfWet, FullWet, SemiDry and Dry become 0.
        Form1.DiveSuitRadioButton1.Checked = True
        ' The Swim caption keeps its "001" suffix on reset, unlike the other suit captions.
        ' Anything that compares captions must expect this text exactly.
        Form1.DiveSuitRadioButton1.Text = "Suit (Swim) 001"
        If DiveKitNumberDataGridView.RowCount > 1 Then DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitSwim").Value = 1
        Form1.DiveSuitRadioButton2.Checked = False
        Form1.DiveSuitRadioButton2.Text = "Suit (Half Wet)"
        If DiveKitNumberDataGridView.RowCount > 1 Then DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitHalfWet").Value = 0
        Form1.DiveSuitRadioButton3.Checked = False
        Form1.DiveSuitRadioButton3.Text = "Suit (Full Wet)"
        If DiveKitNumberDataGridView.RowCount > 1 Then DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitFullWet").Value = 0
        Form1.DiveSuitRadioButton4.Checked = False
        Form1.DiveSuitRadioButton4.Text = "Suit (Semi-Dry)"
        If DiveKitNumberDataGridView.RowCount > 1 Then DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitSemiDry").Value = 0
        Form1.DiveSuitRadioButton5.Checked = False
        Form1.DiveSuitRadioButton5.Text = "Suit (Dry)"
        If DiveKitNumberDataGridView.RowCount > 1 Then DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitDry").Value = 0
        Form1.ThermalsCheckBox.Checked = False
        Form1.ThermalsCheckBox.Text = "Thermals"
        If DiveKitNumberDataGridView.RowCount > 1 Then DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitThermals").Value = 0
        Form1.DiveKitCheckBox1.Checked = False
        Form1.DiveKitCheckBox1.Text = "Compass"
        If DiveKitNumberDataGridView.RowCount > 1 Then DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitCompass").Value = 0
        Form1.GlovesCheckBox.Checked = False
        Form1.GlovesCheckBox.Text = "Gloves"
        If DiveKitNumberDataGridView.RowCount > 1 Then DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitGloves").Value = 0
        Form1.MittensCheckBox.Checked = False
        Form1.MittensCheckBox.Text = "Mittens"
        If DiveKitNumberDataGridView.RowCount > 1 Then DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitMittens").Value = 0
        Form1.SPGCheckBox.Checked = False
        Form1.SPGCheckBox.Text = "SPG"
        If DiveKitNumberDataGridView.RowCount > 1 Then DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitSPG").Value = 0
        Form1.DiveKitCheckBox2.Checked = False
        Form1.DiveKitCheckBox2.Text = "Computer"
        If DiveKitNumberDataGridView.RowCount > 1 Then DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitComputer").Value = 0
        Form1.KnifeCheckBox.Checked = False
        Form1.KnifeCheckBox.Text = "Knife"
        If DiveKitNumberDataGridView.RowCount > 1 Then DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitKnife").Value = 0
        Form1.BootsCheckBox.Checked = False
        Form1.BootsCheckBox.Text = "Boots"
        If DiveKitNumberDataGridView.RowCount > 1 Then DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitBoots").Value = 0
        Form1.FinsCheckBox.Checked = False
        Form1.FinsCheckBox.Text = "Fins"
        If DiveKitNumberDataGridView.RowCount > 1 Then DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitFins").Value = 0
        Form1.BCDCheckBox.Checked = False
        Form1.BCDCheckBox.Text = "BCD"
        If DiveKitNumberDataGridView.RowCount > 1 Then DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitBCD").Value = 0
        Form1.MainTankCheckBox1.Checked = False
        Form1.MainTankCheckBox1.Text = "Tank(1)"
        If DiveKitNumberDataGridView.RowCount > 1 Then DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitTank01").Value = 0
        Form1.MainTankCheckBox2.Checked = False
        Form1.MainTankCheckBox2.Text = "Tank(2)"
        If DiveKitNumberDataGridView.RowCount > 1 Then DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitTank02").Value = 0
        Form1.PonyTankCheckBox.Checked = False
        Form1.PonyTankCheckBox.Text = "Pony"
        If DiveKitNumberDataGridView.RowCount > 1 Then DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitPony").Value = 0
        Form1.DeconTank1CheckBox.Checked = False
        Form1.DeconTank1CheckBox.Text = "DC(1)"
        If DiveKitNumberDataGridView.RowCount > 1 Then DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitDC01").Value = 0
        Form1.DeconTank2CheckBox.Checked = False
        Form1.DeconTank2CheckBox.Text = "DC(2)"
        If DiveKitNumberDataGridView.RowCount > 1 Then DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitDC02").Value = 0
        Form1.WeightCheckBox.Checked = False
        Form1.WeightCheckBox.Text = "Weight"
        If DiveKitNumberDataGridView.RowCount > 1 Then DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitWeights").Value = 0
        Form1.DiveKitCheckBox6.Checked = False
        Form1.DiveKitCheckBox6.Text = "Buoy"
        If DiveKitNumberDataGridView.RowCount > 1 Then DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitMarkerBuoy").Value = 0
        Form1.DiveKitCheckBox4.Checked = False
        Form1.DiveKitCheckBox4.Text = "Small Flashlight"
        If DiveKitNumberDataGridView.RowCount > 1 Then DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitTorch01").Value = 0
        Form1.DiveKitCheckBox5.Checked = False
        Form1.DiveKitCheckBox5.Text = "Large Flashlight"
        If DiveKitNumberDataGridView.RowCount > 1 Then DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitTorch02").Value = 0
        Form1.DiveKitCheckBox7.Checked = False
        Form1.DiveKitCheckBox7.Text = "Reel"
        If DiveKitNumberDataGridView.RowCount > 1 Then DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitReel").Value = 0
        Form1.DiveKitCheckBox12.Checked = False
        Form1.DiveKitCheckBox12.Text = "Spear Gun"
        If DiveKitNumberDataGridView.RowCount > 1 Then DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitSpearGun").Value = 0
        ' The five first-stage regulator checkboxes get an empty caption instead of a name. Their
        ' columns DiveKit1stStageRegulator01 to 05 are zeroed in the same order as the boxes.
        Form1.PriRegCheckBox1.Checked = False
        Form1.PriRegCheckBox1.Text = ""
        If DiveKitNumberDataGridView.RowCount > 1 Then DiveKitNumberDataGridView.CurrentRow.Cells("DiveKit1stStageRegulator01").Value = 0
        Form1.PriRegCheckBox2.Checked = False
        Form1.PriRegCheckBox2.Text = ""
        If DiveKitNumberDataGridView.RowCount > 1 Then DiveKitNumberDataGridView.CurrentRow.Cells("DiveKit1stStageRegulator02").Value = 0
        Form1.PriRegCheckBox3.Checked = False
        Form1.PriRegCheckBox3.Text = ""
        If DiveKitNumberDataGridView.RowCount > 1 Then DiveKitNumberDataGridView.CurrentRow.Cells("DiveKit1stStageRegulator03").Value = 0
        Form1.PriRegCheckBox4.Checked = False
        Form1.PriRegCheckBox4.Text = ""
        If DiveKitNumberDataGridView.RowCount > 1 Then DiveKitNumberDataGridView.CurrentRow.Cells("DiveKit1stStageRegulator04").Value = 0
        Form1.PriRegCheckBox5.Checked = False
        Form1.PriRegCheckBox5.Text = ""
        If DiveKitNumberDataGridView.RowCount > 1 Then DiveKitNumberDataGridView.CurrentRow.Cells("DiveKit1stStageRegulator05").Value = 0
        ' The second-stage boxes repeat the first-stage pattern: empty caption, unchecked, and
        ' DiveKit2ndStageRegulator01 to 05 set to 0.
        Form1.SecRegCheckBox1.Checked = False
        Form1.SecRegCheckBox1.Text = ""
        If DiveKitNumberDataGridView.RowCount > 1 Then DiveKitNumberDataGridView.CurrentRow.Cells("DiveKit2ndStageRegulator01").Value = 0
        Form1.SecRegCheckBox2.Checked = False
        Form1.SecRegCheckBox2.Text = ""
        If DiveKitNumberDataGridView.RowCount > 1 Then DiveKitNumberDataGridView.CurrentRow.Cells("DiveKit2ndStageRegulator02").Value = 0
        Form1.SecRegCheckBox3.Checked = False
        Form1.SecRegCheckBox3.Text = ""
        If DiveKitNumberDataGridView.RowCount > 1 Then DiveKitNumberDataGridView.CurrentRow.Cells("DiveKit2ndStageRegulator03").Value = 0
        Form1.SecRegCheckBox4.Checked = False
        Form1.SecRegCheckBox4.Text = ""
        If DiveKitNumberDataGridView.RowCount > 1 Then DiveKitNumberDataGridView.CurrentRow.Cells("DiveKit2ndStageRegulator04").Value = 0
        Form1.SecRegCheckBox5.Checked = False
        Form1.SecRegCheckBox5.Text = ""
        If DiveKitNumberDataGridView.RowCount > 1 Then DiveKitNumberDataGridView.CurrentRow.Cells("DiveKit2ndStageRegulator05").Value = 0
        Form1.DiveKitCheckBox9.Checked = False
        Form1.DiveKitCheckBox9.Text = "Slate"
        If DiveKitNumberDataGridView.RowCount > 1 Then DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitSlate").Value = 0
        Form1.DiveKitCheckBox10.Checked = False
        Form1.DiveKitCheckBox10.Text = "Camera"
        If DiveKitNumberDataGridView.RowCount > 1 Then DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitCamera").Value = 0
        Form1.DiveKitCheckBox11.Checked = False
        Form1.DiveKitCheckBox11.Text = "Video"
        If DiveKitNumberDataGridView.RowCount > 1 Then DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitVideo").Value = 0
        Form1.DiveKitCheckBox8.Checked = False
        Form1.DiveKitCheckBox8.Text = "Net"
        If DiveKitNumberDataGridView.RowCount > 1 Then DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitNet").Value = 0
        Form1.DiveKitCheckBox15.Checked = False
        Form1.DiveKitCheckBox15.Text = "Flag"
        If DiveKitNumberDataGridView.RowCount > 1 Then DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitFlag").Value = 0
        Form1.DiveKitCheckBox14.Checked = False
        Form1.DiveKitCheckBox14.Text = "Buddy Line"
        If DiveKitNumberDataGridView.RowCount > 1 Then DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitBuddyLine").Value = 0
        Form1.DiveKitCheckBox13.Checked = False
        Form1.DiveKitCheckBox13.Text = "Scooter"
        If DiveKitNumberDataGridView.RowCount > 1 Then DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitScooter").Value = 0
        Form1.DiveKitCheckBox16.Checked = False
        Form1.DiveKitCheckBox16.Text = "First Aid"
        ' The "First Aid" checkbox is paired with the DiveKitCPRMask column, not a column named
        ' after its caption. Keep this pairing when changing either side.
        If DiveKitNumberDataGridView.RowCount > 1 Then DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitCPRMask").Value = 0
        Form1.DiveKitCheckBox3.Checked = False
        Form1.DiveKitCheckBox3.Text = "Strobe"
        If DiveKitNumberDataGridView.RowCount > 1 Then DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitStrobe").Value = 0
        Form1.DepthGuageCheckBox.Checked = False
        Form1.DepthGuageCheckBox.Text = "Depth Guage"
        ' The column name DiveKitDepthGuage is spelled the same way as the control. Renaming one
        ' without the other breaks the cell lookup.
        If DiveKitNumberDataGridView.RowCount > 1 Then DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitDepthGuage").Value = 0
        ' The refresh calls run only after every control and cell has been reset, so whatever they
        ' read already reflects the cleared kit. Moving them earlier would let them act on a mix
        ' of old and cleared values.
        DoHead()
        DoSuit()
        DoHands()
        DoKnife()
        DoFeet()
        DoTankPannels()
        DoEnableDisableTankText()
        DoEnableDisableWeightsPannel()
        DoBCD()
        DoKitImages()
        ' Both flags are raised on every call, including when RowCount is 1 or less and no cell
        ' was touched.
        aDatabaseHasChanged = True
        aLogFileChanged = True
    End Sub

    ''' <summary>
    ''' Only ProfileTypeRadioButton1 is tested. Any other state, including no button checked,
    ''' produces the multi-level layout. Each branch sets the same controls' visibility, widths and
    ''' positions, so the last call always decides the layout.
    ''' </summary>
    Public Sub DoRecProfileType()
        With Form1
            ' Single-level layout: the level 2 and 3 labels and inputs are hidden, and the first
            ' column is widened into the space they leave.
            If .ProfileTypeRadioButton1.Checked = True Then
                .DiveProfilePictureBox.Image = My.Resources.SingleProfile
                .PadiRecProfilePanel.BackgroundImage = My.Resources.PadiRecProfileBackgroundSingle
                .DiveRNTLabel2.Visible = False
                .DiveRNTLabel3.Visible = False
                .DiveNStopBTLLabel2.Visible = False
                .DiveNStopBTLLabel3.Visible = False
                .DiveWStopBTLLabel2.Visible = False
                .DiveWStopBTLLabel3.Visible = False
                ' The first depth label is blanked here, while the multi-level branch sets it to
                ' "D1". With one level there is nothing to number.
                .ProfDepthLabel1.Text = ""
                .ProfDepthLabel2.Visible = False
                .ProfDepthLabel3.Visible = False
                .ProfMinDepthLabel2.Visible = False
                .ProfMinDepthLabel3.Visible = False
                .DepthNumericUpDown2.Visible = False
                .DepthNumericUpDown3.Visible = False
                .BottomTimePicker2.Visible = False
                .BottomTimePicker3.Visible = False
                .EndPGComboBox2.Visible = False
                .EndPGComboBox3.Visible = False
                .EndO2NumericUpDown2.Visible = False
                .EndO2NumericUpDown3.Visible = False
                ' The captions widen from 72 to 117, a gain of 45. The level 1 inputs move from x
                ' = 77 to 127, 50 to the right. The unit labels move from x = 250 to 182, 68 to
                ' the left, because no level 2 or 3 columns sit between them.
                .ProfDepthLabel.Width = 117
                .ProfBottomTimeLabel.Width = 117
                .ProfPGLabel.Width = 117
                .O2Label.Width = 117
                .DepthNumericUpDown1.Location = New Point(127, 190)
                .BottomTimePicker1.Location = New Point(127, 212)
                ' EndPGComboBox1 sits one pixel left of the other inputs in both layouts (126
                ' here, 76 in the multi-level branch). That offset should be kept if the positions
                ' are changed.
                .EndPGComboBox1.Location = New Point(126, 238)
                .EndO2NumericUpDown1.Location = New Point(127, 265)
                .ProfDepthMesurmentLabel.Location = New Point(182, 190)
                .ProfHourMinLabel.Location = New Point(182, 214)
                .ProfTablesLabel.Location = New Point(182, 242)
                .ProO2ValueLabel.Location = New Point(182, 266)
                ' The lock picture is shown only in the multi-level layout.
                .LockBTButtonPictureBox.Visible = False
                ' Only this branch resets the hidden level 2 and 3 values: depths go to 0 and
                ' bottom times to a24Houre001, so the hidden levels carry no leftover data. The
                ' multi-level branch does not restore earlier values, so switching back shows
                ' these reset values.
                .DepthNumericUpDown2.Value = 0
                .DepthNumericUpDown3.Value = 0
                .BottomTimePicker2.Value = a24Houre001
                .BottomTimePicker3.Value = a24Houre001
            Else
                ' Multi-level layout: the level 2 and 3 controls become visible, and the first
                ' column narrows back to 72 so all three levels fit.
                .DiveProfilePictureBox.Image = My.Resources.MultiLevelProfile
                .PadiRecProfilePanel.BackgroundImage = My.Resources.PadiRecProfileBackgroundMilti
                .DiveRNTLabel2.Visible = True
                .DiveRNTLabel3.Visible = True
                .DiveNStopBTLLabel2.Visible = True
                .DiveNStopBTLLabel3.Visible = True
                .DiveWStopBTLLabel2.Visible = True
                .DiveWStopBTLLabel3.Visible = True
                ' The first depth label reads "D1" to number the levels, while the single-level
                ' branch leaves it empty.
                .ProfDepthLabel1.Text = "D1"
                .ProfDepthLabel2.Visible = True
                .ProfDepthLabel3.Visible = True
                .ProfMinDepthLabel2.Visible = True
                .ProfMinDepthLabel3.Visible = True
                .DepthNumericUpDown2.Visible = True
                .DepthNumericUpDown3.Visible = True
                .BottomTimePicker2.Visible = True
                .BottomTimePicker3.Visible = True
                .EndPGComboBox2.Visible = True
                .EndPGComboBox3.Visible = True
                .EndO2NumericUpDown2.Visible = True
                .EndO2NumericUpDown3.Visible = True
                .ProfDepthLabel.Width = 72
                .ProfBottomTimeLabel.Width = 72
                .ProfPGLabel.Width = 72
                .O2Label.Width = 72
                ' The level 1 inputs return to x = 77 (76 for the combo box). The unit labels move
                ' out to x = 250 so they sit to the right of the level 3 column.
                .DepthNumericUpDown1.Location = New Point(77, 190)
                .BottomTimePicker1.Location = New Point(77, 212)
                .EndPGComboBox1.Location = New Point(76, 238)
                .EndO2NumericUpDown1.Location = New Point(77, 265)
                .ProfDepthMesurmentLabel.Location = New Point(250, 190)
                .ProfHourMinLabel.Location = New Point(250, 214)
                .ProfTablesLabel.Location = New Point(250, 242)
                .ProO2ValueLabel.Location = New Point(250, 266)
                ' The lock picture is visible only in this branch. The single-level branch hides
                ' it.
                .LockBTButtonPictureBox.Visible = True
            End If
        End With
    End Sub

    ''' <summary>
    ''' The start group combo and the start O2 input are always enabled or disabled together. When
    ''' GetLastDiveInfoCheckBox is checked both are locked; otherwise both are editable. Their
    ''' values are not changed either way.
    ''' </summary>
    Public Sub DoEnableStartPG()
        If Form1.GetLastDiveInfoCheckBox.Checked = True Then
            Form1.StartPGComboBox.Enabled = False
            Form1.StartO2NumericUpDown.Enabled = False
        Else
            Form1.StartPGComboBox.Enabled = True
            Form1.StartO2NumericUpDown.Enabled = True
        End If
    End Sub

End Module
