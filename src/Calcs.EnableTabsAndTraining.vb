' Switches the main form's data-entry controls on, tab by tab, and controls which of its stacked
' panels is shown. DoPannelLocation puts seven main panels at one shared point, so
' DoPannelButtonClick only has to commit pending binding-source edits and bring the chosen panel
' to the front. Training display takes two steps. DoDiveOrganization refills the category list
' from the organisation's row in QualTypeDataGridView and parks all six training panels off to the
' side. DoTrainingPannel then moves the panel that matches the chosen category into view and
' refreshes it. Shared values such as aChosenPannelButton, aOrganizationName and the name fields
' carry state between these steps and the rest of Calcs.
Imports System.Data.SqlServerCe
Imports System.Drawing.Printing

Partial Module Calcs



#Region "Hide Panels"

    ''' <summary>
    ''' Only switches controls on; nothing here disables them. BuddyCertificationNumberTextBox is
    ''' also enabled by DoEnableDiveSiteTab, so either call unlocks it.
    ''' </summary>
    Public Sub DoEnableBuddyPannel()
        With Form1
            .BuddyFirstNameTextBox.Enabled = True
            .BuddyLastNameTextBox.Enabled = True
            .BuddyAddressTextBox.Enabled = True
            .BuddyPhoneNumberTextBox.Enabled = True
            .BuddyEMailTextBox.Enabled = True
            .BuddyWebPageTextBox.Enabled = True
            .BuddyClubNameTextBox.Enabled = True
            .BuddyClubAddressTextBox.Enabled = True
            .BuddyClubPhoneNumberTextBox.Enabled = True
            .BuddyClubEMailTextBox.Enabled = True
            .BuddyClubWebPageTextBox.Enabled = True
            .BuddyNotesTextBox.Enabled = True
            .LoadBuddyPhotoButton.Enabled = True
            .BuddyCertificationNumberTextBox.Enabled = True
        End With
    End Sub

    Public Sub DoEnableDiveSiteTab()
        Form1.DiveDateTimePicker.Enabled = True
        Form1.DiveNumberTextBox.Enabled = True
        Form1.DiveSiteNameTextBox.Enabled = True
        Form1.DiveSiteDiscriptionTextBox.Enabled = True
        Form1.DiveTypeCheckBox1.Enabled = True
        Form1.DiveTypeCheckBox2.Enabled = True
        Form1.DiveTypeCheckBox3.Enabled = True
        Form1.DiveTypeCheckBox4.Enabled = True
        Form1.DiveTypeCheckBox5.Enabled = True
        Form1.DiveTypeCheckBox6.Enabled = True
        Form1.DiveTypeCheckBox7.Enabled = True
        Form1.DiveTypeCheckBox8.Enabled = True
        Form1.VisibilityRadioButton1.Enabled = True
        Form1.VisibilityRadioButton2.Enabled = True
        Form1.VisibilityRadioButton3.Enabled = True
        Form1.VisibilityRadioButton4.Enabled = True
        Form1.VisibilityRadioButton5.Enabled = True
        Form1.VisibilityRadioButton6.Enabled = True
        Form1.DiveCommentsTextBox.Enabled = True
        Form1.BuddyTextBox.Enabled = True
        ' The same certification box is enabled in DoEnableBuddyPannel, so it becomes editable
        ' whichever of the two runs.
        Form1.BuddyCertificationNumberTextBox.Enabled = True
        Form1.AirTempTextBox.Enabled = True
        Form1.SurfaceTempTextBox.Enabled = True
        Form1.BottomTempTextBox.Enabled = True
        Form1.NorthernTextBox.Enabled = True
        Form1.EasternTextBox.Enabled = True
        Form1.AltitudeTextBox.Enabled = True
        Form1.SataliteViewCheckBox.Enabled = True


    End Sub

    ''' <summary>
    ''' Enables every kit selector unconditionally. That includes PonyTankCheckBox,
    ''' DeconTank1CheckBox and DeconTank2CheckBox, whose ticks DoEnableDiveProfileTab later reads to
    ''' decide which tank rows to unlock.
    ''' </summary>
    Public Sub DoEnableDiveKitTab()
        With Form1
            .HoodCheckBox.Enabled = True
            .MaskCheckBox.Enabled = True
            .SnorkelCheckBox.Enabled = True
            .DiveSuitRadioButton1.Enabled = True
            .DiveSuitRadioButton2.Enabled = True
            .DiveSuitRadioButton3.Enabled = True
            .DiveSuitRadioButton5.Enabled = True
            .DiveSuitRadioButton4.Enabled = True


            .ThermalsCheckBox.Enabled = True
            .GlovesCheckBox.Enabled = True
            .MittensCheckBox.Enabled = True
            .KnifeCheckBox.Enabled = True
            .BootsCheckBox.Enabled = True
            .FinsCheckBox.Enabled = True
            .BCDCheckBox.Enabled = True

            .MainTankCheckBox1.Enabled = True
            .MainTankCheckBox2.Enabled = True
            .PonyTankCheckBox.Enabled = True
            .DeconTank1CheckBox.Enabled = True
            .DeconTank2CheckBox.Enabled = True


            .WeightCheckBox.Enabled = True
            .WeightsRadioButton1.Enabled = True
            .WeightsRadioButton2.Enabled = True
            .WeightValueUpDown.Enabled = True


            .DiveKitCheckBox1.Enabled = True
            .DiveKitCheckBox2.Enabled = True
            .DiveKitCheckBox3.Enabled = True
            .DiveKitCheckBox4.Enabled = True
            .DiveKitCheckBox5.Enabled = True
            .DiveKitCheckBox6.Enabled = True
            .DiveKitCheckBox7.Enabled = True
            .DiveKitCheckBox8.Enabled = True
            .DiveKitCheckBox9.Enabled = True
            .DiveKitCheckBox10.Enabled = True
            .DiveKitCheckBox11.Enabled = True
            .DiveKitCheckBox12.Enabled = True
            .DiveKitCheckBox13.Enabled = True
            .DiveKitCheckBox14.Enabled = True
            .DiveKitCheckBox15.Enabled = True
            .DiveKitCheckBox16.Enabled = True

        End With
    End Sub

    ''' <summary>
    ''' The main tank fields are always enabled, while each extra tank row is enabled only when its
    ''' kit check box is ticked. An unticked tank's controls are left as they are, not disabled. A
    ''' row that was enabled earlier and then unticked therefore stays enabled after this call.
    ''' </summary>
    Public Sub DoEnableDiveProfileTab()
        With Form1
            .MainTankFO2ComboBox.Enabled = True
            .MainTankStartPressureTextBox.Enabled = True
            .MainTankEndPressureTextBox.Enabled = True
            .MainTankUsedPressureLabel.Enabled = True
            .MainTankSACLabel.Enabled = True

            ' Example: with the pony tank ticked and both decon tanks unticked, only the pony FO2
            ' box, its two pressure boxes and its used-pressure label are unlocked besides the
            ' main tank.
            If .PonyTankCheckBox.Checked = True Then
                .PonyTankFO2ComboBox.Enabled = True
                .PonyTankStartPressureTextBox.Enabled = True
                .PonyTankEndPressureTextBox.Enabled = True
                .PonyTankUsedPressureLabel.Enabled = True
            End If

            If .DeconTank1CheckBox.Checked = True Then
                .Decon1FO2ComboBox.Enabled = True
                .Decon1TankStartPressureTextBox.Enabled = True
                .Decon1TankEndPressureTextBox.Enabled = True
                .Decon1TankUsedPressureLabel.Enabled = True
            End If

            If .DeconTank2CheckBox.Checked = True Then
                .Decon2FO2ComboBox.Enabled = True
                .Decon2TankStartPressureTextBox.Enabled = True
                .Decon2TankEndPressureTextBox.Enabled = True
                .Decon2TankUsedPressureLabel.Enabled = True
            End If

            .ProfileTypeRadioButton1.Enabled = True
            .ProfileTypeRadioButton2.Enabled = True
            .GetLastDiveInfoCheckBox.Enabled = True

            ' First level: surface interval, time in, starting group and O2, then depth, bottom
            ' time, ending group and O2 for level 1.
            .SurfaceIntervalDateTimePicker.Enabled = True
            .TimeInDateTimePicker.Enabled = True
            .StartPGComboBox.Enabled = True
            .StartO2NumericUpDown.Enabled = True
            .DepthNumericUpDown1.Enabled = True
            .BottomTimePicker1.Enabled = True
            .EndPGComboBox1.Enabled = True
            .EndO2NumericUpDown1.Enabled = True

            ' Levels 2 and 3 repeat the same four controls and are enabled whichever profile type
            ' ProfileTypeRadioButton1 or 2 selects.
            .DepthNumericUpDown2.Enabled = True
            .BottomTimePicker2.Enabled = True
            .EndPGComboBox2.Enabled = True
            .EndO2NumericUpDown2.Enabled = True
            .DepthNumericUpDown3.Enabled = True
            .BottomTimePicker3.Enabled = True
            .EndPGComboBox3.Enabled = True
            .EndO2NumericUpDown3.Enabled = True
            .SafetyStopDateTimePicker01.Enabled = True
            .TimeOutDateTimePicker.Enabled = True
            .SetOrganizationProfileComboBox.Enabled = True


            ' The labels and progress bars here take no input, so enabling them changes only how
            ' they are drawn.
            .TissueLoadingTypeRadioButton1.Enabled = True
            .TissueLoadingTypeRadioButton2.Enabled = True
            .TLLoadingProgressBar.Enabled = True
            .TLLoadingProgressBar.Enabled = True

            .O2LoadingProgressBar.Enabled = True
            .O2LoadingProgressBar.Enabled = True
            .TotalHoursLabel.Enabled = True
            .TotalMinutesLabel.Enabled = True

        End With
    End Sub

    ''' <summary>
    ''' Enables the photo list, the add and remove buttons, and the selected photo's number, name
    ''' and notes fields.
    ''' </summary>
    Public Sub DoEnablePhotosTab()
        With Form1
            .PhotosListBox.Enabled = True
            .AddPhotoLinkButton.Enabled = True
            .RemovePhotoLinkButton.Enabled = True
            .PhotoNumberTextBox.Enabled = True
            .PhotoNameTextBox.Enabled = True
            .PhotoNotesTextBox.Enabled = True


        End With
    End Sub

#End Region


#Region "Pannels"

    ''' <summary>
    ''' All seven panels share the corner (170, 90), so they overlap exactly and only their z-order
    ''' decides which one shows. DoPannelButtonClick relies on this layout, so this has to run
    ''' before the first switch.
    ''' </summary>
    Public Sub DoPannelLocation()
        Form1.SitePanel.Location = New Point(170, 90)
        Form1.KitPanel.Location = New Point(170, 90)
        Form1.ProfilePanel.Location = New Point(170, 90)
        Form1.PrintPanel.Location = New Point(170, 90)
        Form1.ImportPanel.Location = New Point(170, 90)
        Form1.DownloaddPanel.Location = New Point(170, 90)
        Form1.PhotosPanel.Location = New Point(170, 90)

    End Sub

    Public Sub DoPannelButtonClick()
        ' EndEdit pushes any value still being edited into its bound row before the panel changes.
        ' This keeps edits made on the panel being left from sitting uncommitted while another
        ' panel is in front.
        DiveKitBindingSource.EndEdit()
        DiveKitNumberBindingSource.EndEdit()
        DiveKitLabelsBindingSource.EndEdit()
        DiveProfileBindingSource.EndEdit()
        DiveProfileComputerBindingSource.EndEdit()
        DivePhotosBindingSource.EndEdit()
        DiveSiteBindingSource.EndEdit()

        ' Creating and removing logs is allowed only on panel 1, the site panel. Any other value,
        ' including one outside 1 to 7, disables both buttons.
        If aChosenPannelButton <> 1 Then
            Form1.NewLogButton.Enabled = False
            Form1.RemoveLogButton.Enabled = False
        Else
            Form1.NewLogButton.Enabled = True
            Form1.RemoveLogButton.Enabled = True
        End If

        ' Values 1 to 7 map to the site, kit, profile, print, import, download and photos panels.
        ' Any other value leaves whichever panel is already in front.
        If aChosenPannelButton = 1 Then Form1.SitePanel.BringToFront()
        If aChosenPannelButton = 2 Then Form1.KitPanel.BringToFront()
        If aChosenPannelButton = 3 Then Form1.ProfilePanel.BringToFront()
        If aChosenPannelButton = 4 Then Form1.PrintPanel.BringToFront()
        If aChosenPannelButton = 5 Then Form1.ImportPanel.BringToFront()
        If aChosenPannelButton = 6 Then Form1.DownloaddPanel.BringToFront()
        If aChosenPannelButton = 7 Then Form1.PhotosPanel.BringToFront()


    End Sub

    ''' <summary>
    ''' The name is kept in aFirstName, aLastName and aUserName (drawn on the cover) as well as
    ''' shown; with both boxes empty the label holds a single space.
    ''' </summary>
    Public Sub DoUserName()
        aFirstName = Form1.SetFirstNameTextBox.Text
        aLastName = Form1.SetLastNameTextBox.Text

        ' Example: first name "Ann" with an empty last name gives "Ann " with a trailing space.
        aUserName = aFirstName & " " & aLastName
        Form1.UserNameTextLabel.Text = aUserName

    End Sub

    ''' <summary>
    ''' The label and aOrganizationName take the combo's text even when nothing is selected (index
    ''' -1). In that case the category list is not rebuilt and keeps its previous items.
    ''' </summary>
    Public Sub DoDiveOrganization()
        Form1.ChosenOrganizationLabel.Text = Form1.SetOrganizationTrainingComboBox.Text
        aOrganizationName = Form1.SetOrganizationTrainingComboBox.Text

        If Form1.SetOrganizationTrainingComboBox.SelectedIndex >= 0 Then
            Form1.SetCategoryTrainingComboBox.Items.Clear()
            ' The grid row is picked by the combo's SelectedIndex, so the organisation list and
            ' the rows of QualTypeDataGridView must be in the same order. Each category whose cell
            ' is True is added, always in the order Commercial, Recreational, Profesional,
            ' Tecnical, Cave, Specialities. Example: a row with only Recreational and Cave set
            ' gives the list Recreational, Cave.
            If QualTypeDataGridView.Rows(Form1.SetOrganizationTrainingComboBox.SelectedIndex).Cells("Commercial").Value = True Then Form1.SetCategoryTrainingComboBox.Items.Add("Commercial")
            If QualTypeDataGridView.Rows(Form1.SetOrganizationTrainingComboBox.SelectedIndex).Cells("Recreational").Value = True Then Form1.SetCategoryTrainingComboBox.Items.Add("Recreational")
            If QualTypeDataGridView.Rows(Form1.SetOrganizationTrainingComboBox.SelectedIndex).Cells("Profesional").Value = True Then Form1.SetCategoryTrainingComboBox.Items.Add("Profesional")
            If QualTypeDataGridView.Rows(Form1.SetOrganizationTrainingComboBox.SelectedIndex).Cells("Tecnical").Value = True Then Form1.SetCategoryTrainingComboBox.Items.Add("Tecnical")
            If QualTypeDataGridView.Rows(Form1.SetOrganizationTrainingComboBox.SelectedIndex).Cells("Cave").Value = True Then Form1.SetCategoryTrainingComboBox.Items.Add("Cave")
            If QualTypeDataGridView.Rows(Form1.SetOrganizationTrainingComboBox.SelectedIndex).Cells("Specialities").Value = True Then Form1.SetCategoryTrainingComboBox.Items.Add("Specialities")
        End If

        With Form1

            ' Every training panel is moved to x 900, away from the view position (10, 30).
            ' DoTrainingPannel then brings back only the one that matches the category. The panels
            ' are moved, not hidden.
            .ComTrainingPanelPanel.Location = New Point(900, 30)
            .RecTrainingPanelPanel.Location = New Point(900, 30)
            .ProTrainingPanel.Location = New Point(900, 30)
            .TecTrainingPanel.Location = New Point(900, 30)
            .CavTrainingPanel.Location = New Point(900, 30)
            .SpecTrainingPanelPanel.Location = New Point(900, 30)

        End With

        ' Runs with the category text as it stands after the rebuild. If that text matches no
        ' category, every training panel stays parked.
        DoTrainingPannel()

    End Sub

    ''' <summary>
    ''' At most one branch can match, since each compares the combo text with a different exact
    ''' string. A match makes the panel visible, raises it, moves it to (10, 30) and refreshes it
    ''' through its QualChange routine. Only then does it retitle QualificationLabel and
    ''' PrintTrainingButton.
    ''' </summary>
    Public Sub DoTrainingPannel()

        With Form1
            If .SetCategoryTrainingComboBox.Text = "Commercial" Then
                .ComTrainingPanelPanel.Visible = True
                .ComTrainingPanelPanel.BringToFront()
                .ComTrainingPanelPanel.Location = New Point(10, 30)
                ComQualChange()
                ' Example: with aOrganizationName "X" the title is "X Commercial Training" and the
                ' button reads "Print X Com Training". The name comes from the last
                ' DoDiveOrganization call, so calling this alone keeps the earlier name.
                .QualificationLabel.Text = aOrganizationName & " Commercial Training"
                .PrintTrainingButton.Text = "Print " & aOrganizationName & " Com Training"
            End If
            If .SetCategoryTrainingComboBox.Text = "Recreational" Then
                .RecTrainingPanelPanel.Visible = True
                .RecTrainingPanelPanel.BringToFront()
                .RecTrainingPanelPanel.Location = New Point(10, 30)
                RecQualChange()
                .QualificationLabel.Text = aOrganizationName & " Recreational Training"
                .PrintTrainingButton.Text = "Print " & aOrganizationName & " Rec Training"
            End If

            ' "Profesional" and "Tecnical" must be spelled exactly as they are added in
            ' DoDiveOrganization, or this branch never matches.
            If .SetCategoryTrainingComboBox.Text = "Profesional" Then
                .ProTrainingPanel.Visible = True
                .ProTrainingPanel.BringToFront()
                .ProTrainingPanel.Location = New Point(10, 30)
                ProQualChange()
                .QualificationLabel.Text = aOrganizationName & " Profesional Training"
                .PrintTrainingButton.Text = "Print " & aOrganizationName & " Pro Training"
            End If

            If .SetCategoryTrainingComboBox.Text = "Tecnical" Then
                .TecTrainingPanel.Visible = True
                .TecTrainingPanel.BringToFront()
                .TecTrainingPanel.Location = New Point(10, 30)
                TecQualChange()
                .QualificationLabel.Text = aOrganizationName & " Tecnical Training"
                .PrintTrainingButton.Text = "Print " & aOrganizationName & " Tec Training"
            End If


            If .SetCategoryTrainingComboBox.Text = "Cave" Then
                .CavTrainingPanel.Visible = True
                .CavTrainingPanel.BringToFront()
                .CavTrainingPanel.Location = New Point(10, 30)
                CavQualChange()
                .QualificationLabel.Text = aOrganizationName & " Cave Training"
                .PrintTrainingButton.Text = "Print " & aOrganizationName & " Cav Training"
            End If

            If .SetCategoryTrainingComboBox.Text = "Specialities" Then
                .SpecTrainingPanelPanel.Visible = True
                .SpecTrainingPanelPanel.BringToFront()
                .SpecTrainingPanelPanel.Location = New Point(10, 30)
                SpecQualChange()
                .QualificationLabel.Text = aOrganizationName & " Specialities Training"
                .PrintTrainingButton.Text = "Print " & aOrganizationName & " Spe Training"
            End If
        End With
    End Sub

    ''' <summary>
    ''' Refreshes all six qualification sets in a fixed order whatever category is selected.
    ''' DoTrainingPannel, by contrast, refreshes only the one that matches.
    ''' </summary>
    Public Sub CheckTrainingChanges()
        ComQualChange()
        RecQualChange()
        ProQualChange()
        TecQualChange()
        CavQualChange()
        SpecQualChange()
    End Sub

#End Region


End Module
