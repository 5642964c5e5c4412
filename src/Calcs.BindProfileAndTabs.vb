' Connects the dive log's child tables to Form1 and refreshes each tab's derived display. The Bind
' routines chain a child BindingSource to DiveSiteBindingSource through a relation name, so each
' child list holds only the rows of the current dive site. They then place a navigator and a small
' grid on the form and add control bindings to the child columns. The DoXxxTab routines redraw one
' tab from the form's current values, and the DoDisableXxx routines switch off that tab's editing
' controls. Each Bind routine must run only once, because adding a second binding to the same
' control property throws an ArgumentException.
Imports System.Data.SqlServerCe
Imports System.Drawing.Printing

Partial Module Calcs

    ''' <summary>
    ''' Using DiveSiteBindingSource as the data source and a relation as DataMember makes this
    ''' source a filtered child list. Moving to another dive site swaps the profile rows, and every
    ''' control bound below follows the new current row.
    ''' </summary>
    Public Sub BindDiveProfile()

        DiveProfileBindingSource.DataSource = DiveSiteBindingSource
        ' The relation name must match a relation in the underlying dataset, or assigning
        ' DataMember fails at runtime.
        DiveProfileBindingSource.DataMember = "FK_DiveSite_DiveProfile"
        ' The navigator and the grid are laid out side by side by hand. The grid is 100 wide at
        ' x=310, so it ends at x=410, which is where the navigator starts.
        With DiveProfileBindingNavigator
            .BindingSource = DiveProfileBindingSource
            .Dock = DockStyle.None
            .Location = New System.Drawing.Point(410, 840)
            .Height = 25
            .Width = 300
            .Visible = True
        End With
        With DiveProfileDataGridView
            .DataSource = DiveProfileBindingSource
            .Width = 100
            .Height = 90
            .Location = New System.Drawing.Point(310, 840)
            .Visible = True
        End With

        ' Both the navigator and the grid are added to Form1, so they show only once these calls
        ' run. A second call would add the controls again and repeat every binding below.
        With Form1
            .Controls.Add(DiveProfileBindingNavigator)
            .Controls.Add(DiveProfileDataGridView)
            ' The fourth Binding argument, True, turns on formatting, so values are converted
            ' between the column type and the control property. Without it, numeric columns shown
            ' through Text would not be formatted or parsed.
            .MainTankFO2ComboBox.DataBindings.Add(New Binding("Text", DiveProfileBindingSource, "DiveProfileMainFO2", True))
            .MainTankStartPressureTextBox.DataBindings.Add(New Binding("Text", DiveProfileBindingSource, "DiveProfileMainSP", True))
            .MainTankEndPressureTextBox.DataBindings.Add(New Binding("Text", DiveProfileBindingSource, "DiveProfileMainEP", True))
            .MainTankUsedPressureLabel.DataBindings.Add(New Binding("Text", DiveProfileBindingSource, "DiveProfileMainUP", True))
            .MainTankSACLabel.DataBindings.Add(New Binding("Text", DiveProfileBindingSource, "DiveProfileMainSAC", True))
            .PonyTankFO2ComboBox.DataBindings.Add(New Binding("Text", DiveProfileBindingSource, "DiveProfilePonyFO2", True))
            .PonyTankStartPressureTextBox.DataBindings.Add(New Binding("Text", DiveProfileBindingSource, "DiveProfilePonySP", True))
            .PonyTankEndPressureTextBox.DataBindings.Add(New Binding("Text", DiveProfileBindingSource, "DiveProfilePonyEP", True))
            .PonyTankUsedPressureLabel.DataBindings.Add(New Binding("Text", DiveProfileBindingSource, "DiveProfilePonyUP", True))
            .Decon1FO2ComboBox.DataBindings.Add(New Binding("Text", DiveProfileBindingSource, "DiveProfileDC1FO2", True))
            .Decon1TankStartPressureTextBox.DataBindings.Add(New Binding("Text", DiveProfileBindingSource, "DiveProfileDC1SP", True))
            .Decon1TankEndPressureTextBox.DataBindings.Add(New Binding("Text", DiveProfileBindingSource, "DiveProfileDC1EP", True))
            .Decon1TankUsedPressureLabel.DataBindings.Add(New Binding("Text", DiveProfileBindingSource, "DiveProfileDC1UP", True))
            .Decon2FO2ComboBox.DataBindings.Add(New Binding("Text", DiveProfileBindingSource, "DiveProfileDC2FO2", True))
            .Decon2TankStartPressureTextBox.DataBindings.Add(New Binding("Text", DiveProfileBindingSource, "DiveProfileDC2SP", True))
            .Decon2TankEndPressureTextBox.DataBindings.Add(New Binding("Text", DiveProfileBindingSource, "DiveProfileDC2EP", True))
            .Decon2TankUsedPressureLabel.DataBindings.Add(New Binding("Text", DiveProfileBindingSource, "DiveProfileDC2UP", True))

            ' Each radio button is bound to its own Boolean column, so the single-or-multi choice
            ' is stored as two flags rather than as one value.
            .ProfileTypeRadioButton1.DataBindings.Add(New Binding("Checked", DiveProfileBindingSource, "DiveProfileTypeSingle", True))
            .ProfileTypeRadioButton2.DataBindings.Add(New Binding("Checked", DiveProfileBindingSource, "DiveProfileTypeMulti", True))
            ' The organisation combo is bound to the profile row, so its text changes with the
            ' current row, and DoDiveProfileTab dispatches on that text.
            .SetOrganizationProfileComboBox.DataBindings.Add(New Binding("Text", DiveProfileBindingSource, "DiveProfileTablesUsed", True))
            .GetLastDiveInfoCheckBox.DataBindings.Add(New Binding("Checked", DiveProfileBindingSource, "DiveProfileUseLastDiveInfo", True))
            ' DateTimePicker values are bound through Value, not Text, so the column's date value
            ' goes straight into the picker.
            .SurfaceIntervalDateTimePicker.DataBindings.Add(New Binding("Value", DiveProfileBindingSource, "DiveProfileSI", True))
            .TimeInDateTimePicker.DataBindings.Add(New Binding("Value", DiveProfileBindingSource, "DiveProfileTI", True))
            .StartPGComboBox.DataBindings.Add(New Binding("Text", DiveProfileBindingSource, "DiveProfileStartPG", True))
            .StartO2NumericUpDown.DataBindings.Add(New Binding("Value", DiveProfileBindingSource, "DiveProfileStartO2", True))
            .DepthNumericUpDown1.DataBindings.Add(New Binding("Value", DiveProfileBindingSource, "DiveProfileDepth01", True))
            ' The binding is found by its property name, "Value", so this line depends on the Add
            ' on the line above. Moving it earlier would look up a binding that does not yet
            ' exist.
            .DepthNumericUpDown1.DataBindings("Value").FormatString = "000.0"
            .BottomTimePicker1.DataBindings.Add(New Binding("Value", DiveProfileBindingSource, "DiveProfileBottomTime01", True))
            .EndPGComboBox1.DataBindings.Add(New Binding("Text", DiveProfileBindingSource, "DiveProfileEndPG01", True))
            .EndO2NumericUpDown1.DataBindings.Add(New Binding("Value", DiveProfileBindingSource, "DiveProfileEndO201", True))
            ' These labels only display the stored stop limits and residual time; the user cannot
            ' edit them, and the row supplies their values.
            .DiveWStopBTLLabel1.DataBindings.Add(New Binding("Text", DiveProfileBindingSource, "DiveWStopLimit1", True))
            .DiveNStopBTLLabel1.DataBindings.Add(New Binding("Text", DiveProfileBindingSource, "DiveNStopLimit1", True))
            .DiveRNTLabel1.DataBindings.Add(New Binding("Text", DiveProfileBindingSource, "DiveRNT1", True))
            .DepthNumericUpDown2.DataBindings.Add(New Binding("Value", DiveProfileBindingSource, "DiveProfileDepth02", True))
            .DepthNumericUpDown2.DataBindings("Value").FormatString = "000.0"
            .BottomTimePicker2.DataBindings.Add(New Binding("Value", DiveProfileBindingSource, "DiveProfileBottomTime02", True))
            .EndPGComboBox2.DataBindings.Add(New Binding("Text", DiveProfileBindingSource, "DiveProfileEndPG02", True))
            .EndO2NumericUpDown2.DataBindings.Add(New Binding("Value", DiveProfileBindingSource, "DiveProfileEndO202", True))
            .DiveWStopBTLLabel2.DataBindings.Add(New Binding("Text", DiveProfileBindingSource, "DiveWStopLimit2", True))
            .DiveNStopBTLLabel2.DataBindings.Add(New Binding("Text", DiveProfileBindingSource, "DiveNStopLimit2", True))
            .DiveRNTLabel2.DataBindings.Add(New Binding("Text", DiveProfileBindingSource, "DiveRNT2", True))
            .DepthNumericUpDown3.DataBindings.Add(New Binding("Value", DiveProfileBindingSource, "DiveProfileDepth03", True))
            .DepthNumericUpDown3.DataBindings("Value").FormatString = "000.0"
            .BottomTimePicker3.DataBindings.Add(New Binding("Value", DiveProfileBindingSource, "DiveProfileBottomTime03", True))
            .EndPGComboBox3.DataBindings.Add(New Binding("Text", DiveProfileBindingSource, "DiveProfileEndPG03", True))
            .EndO2NumericUpDown3.DataBindings.Add(New Binding("Value", DiveProfileBindingSource, "DiveProfileEndO203", True))
            .DiveWStopBTLLabel3.DataBindings.Add(New Binding("Text", DiveProfileBindingSource, "DiveWStopLimit3", True))
            .DiveNStopBTLLabel3.DataBindings.Add(New Binding("Text", DiveProfileBindingSource, "DiveNStopLimit3", True))
            .DiveRNTLabel3.DataBindings.Add(New Binding("Text", DiveProfileBindingSource, "DiveRNT3", True))
            ' The two safety-stop pickers are bound to two different columns, as named here.
            .SafetyStopDateTimePicker01.DataBindings.Add(New Binding("Value", DiveProfileBindingSource, "DiveProfileSafetyStop", True))
            .SafetyStopDateTimePicker02.DataBindings.Add(New Binding("Value", DiveProfileBindingSource, "DiveProfileDate001", True))
            .TimeOutDateTimePicker.DataBindings.Add(New Binding("Value", DiveProfileBindingSource, "DiveProfileTimeOut", True))
            .TissueLoadingTypeRadioButton1.DataBindings.Add(New Binding("Checked", DiveProfileBindingSource, "DiveProfileLoadingTypeComputer", True))
            .TissueLoadingTypeRadioButton2.DataBindings.Add(New Binding("Checked", DiveProfileBindingSource, "DiveProfileLoadingTypeTables", True))
            .TLValComNumericUpDown.DataBindings.Add(New Binding("Value", DiveProfileBindingSource, "DiveProfileH2LoadingValueComputer", True))
            .O2ValComNumericUpDown.DataBindings.Add(New Binding("Value", DiveProfileBindingSource, "DiveProfileO2LoadingValueComputer", True))
            .TLValTabLabel.DataBindings.Add(New Binding("Text", DiveProfileBindingSource, "DiveProfileH2LoadingValueTables", True))
            .O2ValTabLabel.DataBindings.Add(New Binding("Text", DiveProfileBindingSource, "DiveProfileO2LoadingValueTables", True))
            .TotalHoursLabel.DataBindings.Add(New Binding("Text", DiveProfileBindingSource, "DiveProfileTotalDivedHours", True))
            .TotalMinutesLabel.DataBindings.Add(New Binding("Text", DiveProfileBindingSource, "DiveProfileTotalDivedMinutes", True))
            ' The depth labels for the second and third dive are bound to the MaxDiveDepth columns
            ' as named.
            .ProfMinDepthLabel2.DataBindings.Add(New Binding("Text", DiveProfileBindingSource, "MaxDiveDepth02", True))
            .ProfMinDepthLabel3.DataBindings.Add(New Binding("Text", DiveProfileBindingSource, "MaxDiveDepth03", True))
        End With


    End Sub

    ''' <summary>
    ''' Follows the same chaining pattern as BindDiveProfile, with sorting added. Each child table's
    ''' navigator and grid move 100 px right and 30 px down from the one before: 310,840, then
    ''' 410,870, then 510,900.
    ''' </summary>
    Public Sub BindDiveProfileComputer()

        With DiveProfileComputerBindingSource
            .DataSource = DiveSiteBindingSource
            .DataMember = "FK_DiveSite_DiveProfileComputer"
            ' Sort takes a column name, so the computer samples for the current site are listed in
            ' DiveProfileComputerTime order, whatever order they were stored in.
            .Sort = "DiveProfileComputerTime"
        End With

        With DiveProfileComputerBindingNavigator
            .BindingSource = DiveProfileComputerBindingSource
            .Dock = DockStyle.None
            .Location = New System.Drawing.Point(510, 870)
            .Height = 25
            .Width = 300
            .Visible = True
        End With


        With DiveProfileComputerDataGridView
            .DataSource = DiveProfileComputerBindingSource
            .Width = 100
            .Height = 90
            .Location = New System.Drawing.Point(410, 870)
            .Visible = True
        End With

        With Form1
            .Controls.Add(DiveProfileComputerBindingNavigator)
            .Controls.Add(DiveProfileComputerDataGridView)
        End With

    End Sub

    ''' <summary>
    ''' The photos list box and the photo text boxes share one BindingSource. Selecting an item in
    ''' the list moves the source's Position, and the text boxes then show that photo's fields.
    ''' </summary>
    Public Sub BindDivePhotos()

        With DivePhotosBindingSource
            .DataSource = DiveSiteBindingSource
            .DataMember = "FK_DiveSite_DivePhotos"
            ' Sorting by number sets the order of the list box, the grid and the navigator
            ' together, since all three read this one source.
            .Sort = "DivePhotosNumber"
        End With

        With Form1
            .PhotosListBox.DataSource = DivePhotosBindingSource
            .PhotosListBox.DisplayMember = "DivePhotosNumber"
            ' When the list box has formatting enabled, "000000" pads each number to six digits,
            ' so 42 is shown as 000042.
            .PhotosListBox.FormatString = "000000"
        End With

        With DivePhotosBindingNavigator
            .BindingSource = DivePhotosBindingSource
            .Dock = DockStyle.None
            .Location = New System.Drawing.Point(610, 900)
            .Height = 25
            .Width = 300
            .Visible = True
        End With

        With DivePhotosDataGridView
            .DataSource = DivePhotosBindingSource
            .Width = 100
            .Height = 90
            .Location = New System.Drawing.Point(510, 900)
            .Visible = True
        End With

        With Form1
            .Controls.Add(DivePhotosBindingNavigator)
            .Controls.Add(DivePhotosDataGridView)
            .PhotoNumberTextBox.DataBindings.Add(New Binding("Text", DivePhotosBindingSource, "DivePhotosNumber", True))
            ' Formatting is enabled on this binding, so the stored number is shown padded to six
            ' digits, for example 7 as 000007. Typed text is parsed back into the column.
            .PhotoNumberTextBox.DataBindings("Text").FormatString = "000000"
            .PhotoNameTextBox.DataBindings.Add(New Binding("Text", DivePhotosBindingSource, "DivePhotosName", True))
            .PhotoNotesTextBox.DataBindings.Add(New Binding("Text", DivePhotosBindingSource, "DivePhotosNotes", True))

        End With

    End Sub

    ''' <summary>
    ''' The label's text is used as a file path. If the file exists, the picture is loaded from that
    ''' path and zoomed to fit. An empty or missing path shows the BlankBuddy resource centred at
    ''' its own size instead.
    ''' </summary>
    Public Sub DoBuddyPanel()
        If FileIO.FileSystem.FileExists(Form1.BuddyPhotoLocationLabel.Text) Then
            Form1.BuddyPictureBox.ImageLocation = Form1.BuddyPhotoLocationLabel.Text
            Form1.BuddyPictureBox.SizeMode = PictureBoxSizeMode.Zoom
        Else
            Form1.BuddyPictureBox.Image = My.Resources.BlankBuddy
            Form1.BuddyPictureBox.SizeMode = PictureBoxSizeMode.CenterImage
        End If
    End Sub

    Public Sub DoClubPanel()

    End Sub

    Public Sub DoSitePanel()

    End Sub

    ''' <summary>
    ''' The choice of letter depends only on the aSatView flag, taken from SataliteViewCheckBox.
    ''' </summary>
    Public Sub DoDiveSiteTab()

        ' The checkbox state is copied into the module-level aSatView, and the chosen letter is
        ' kept in aSatVeiwChosen. Both stay in module state after this routine returns.
        aSatView = Form1.SataliteViewCheckBox.Checked
        If aSatView = True Then
            aSatVeiwChosen = "k"
        Else
            aSatVeiwChosen = "g"
        End If

    End Sub

    ''' <summary>
    ''' Rebuilds the kit tab from the current control states by calling the helper routines in a
    ''' fixed sequence. Only the weights-panel rule is worked out inline here.
    ''' </summary>
    Public Sub DoDiveKitTab()
        DoEnableDisableTankText()

        DoHead()

        DoSuit()

        DoHands()

        DoKnife()

        DoBCD()

        ' The weights panel's Enabled state simply mirrors the checkbox: ticked enables the panel,
        ' unticked disables it.
        If Form1.WeightCheckBox.Checked = True Then
            Form1.WeightsPanel.Enabled = True
        Else
            Form1.WeightsPanel.Enabled = False
        End If


        DoTankPannels()

        DoKitImages()

    End Sub

    ''' <summary>
    ''' Runs the table routines chosen by the organisation text. Only SSI and NAUI also call
    ''' DoTotalNitrogenTime. The computer profile and the bottom-time lock are refreshed afterwards
    ''' in every case.
    ''' </summary>
    Public Sub DoDiveProfileTab()


        ' Select Case matches the exact text; under the default binary comparison, case counts
        ' too. Any other text, including an empty combo or "padi", falls through to TablesNONE.
        Select Case Form1.SetOrganizationProfileComboBox.Text
            Case "PADI"
                TablesPADI.DoLabels()
                TablesPADI.DoEndOfDiveLoadings()
            Case "BSAC"
                TablesBSAC.DoLabels()
                TablesBSAC.DoEndOfDiveLoadings()
            Case "SSI"
                TablesSSI.DoLabels()
                TablesSSI.DoEndOfDiveLoadings()
                TablesSSI.DoTotalNitrogenTime()
            Case "NAUI"
                TablesNAUI.DoLabels()
                TablesNAUI.DoEndOfDiveLoadings()
                TablesNAUI.DoTotalNitrogenTime()
            Case Else ' None
                TablesNONE.DoLabels()
                TablesNONE.DoEndOfDiveLoadings()
        End Select

        DoComputerProfile()

        DoProfileBottomTimeLock()
    End Sub

    ''' <summary>
    ''' DoVisability runs before the preview is rebuilt. The form's print document is stored in the
    ''' module field DocToPrint and then handed to the preview control.
    ''' </summary>
    Public Sub DoPrintPreviewTab()

        DoVisability()

        DocToPrint = Form1.LogPrintDocument

        Form1.LogPrintPreviewControl.Document = DocToPrint
        ' InvalidatePreview makes the control regenerate its pages, so current data is shown even
        ' when the same document was already assigned.
        Form1.LogPrintPreviewControl.InvalidatePreview()


    End Sub

    ''' <summary>
    ''' Shows the current photo row's file in the picture box. The column is taken by position, so
    ''' the path must stay in the sixth cell (index 5).
    ''' </summary>
    Public Sub DoPhotosTab()

        ' With the grid's new-row line enabled, a RowCount of 1 means there are no data rows, so
        ' at least one stored photo is needed before a path is read.
        If DivePhotosDataGridView.RowCount > 1 Then
            Form1.PhotosPictureBox.ImageLocation = CStr(DivePhotosDataGridView.CurrentRow.Cells(5).Value)
        Else
            ' Setting ImageLocation to an empty string clears any photo left from a previous site.
            Form1.PhotosPictureBox.ImageLocation = ""
        End If

    End Sub

    ''' <summary>
    ''' Makes the buddy details read-only by disabling each editing control and the photo button.
    ''' The controls still show their bound values, and nothing in this routine turns them back on.
    ''' </summary>
    Public Sub DoDisableBuddyPannel()

        With Form1
            .BuddyFirstNameTextBox.Enabled = False
            .BuddyLastNameTextBox.Enabled = False

            .BuddyAddressTextBox.Enabled = False
            .BuddyPhoneNumberTextBox.Enabled = False
            .BuddyEMailTextBox.Enabled = False
            .BuddyWebPageTextBox.Enabled = False

            .BuddyClubNameTextBox.Enabled = False
            .BuddyClubAddressTextBox.Enabled = False
            .BuddyClubPhoneNumberTextBox.Enabled = False
            .BuddyClubEMailTextBox.Enabled = False
            .BuddyClubWebPageTextBox.Enabled = False

            .BuddyNotesTextBox.Enabled = False
            .LoadBuddyPhotoButton.Enabled = False
            ' The certification number box is also disabled by DoDisableDiveSiteTab, so either
            ' routine locks it.
            .BuddyCertificationNumberTextBox.Enabled = False

        End With


    End Sub

    ''' <summary>
    ''' Locks every editing control on the dive-site tab, including the satellite-view checkbox that
    ''' DoDiveSiteTab reads. A locked checkbox keeps its last Checked value.
    ''' </summary>
    Public Sub DoDisableDiveSiteTab()

        With Form1
            .DiveDateTimePicker.Enabled = False
            .DiveNumberTextBox.Enabled = False
            .DiveSiteNameTextBox.Enabled = False
            .DiveSiteDiscriptionTextBox.Enabled = False
            .DiveTypeCheckBox1.Enabled = False
            .DiveTypeCheckBox2.Enabled = False
            .DiveTypeCheckBox3.Enabled = False
            .DiveTypeCheckBox4.Enabled = False
            .DiveTypeCheckBox5.Enabled = False
            .DiveTypeCheckBox6.Enabled = False
            .DiveTypeCheckBox7.Enabled = False
            .DiveTypeCheckBox8.Enabled = False
            .VisibilityRadioButton1.Enabled = False
            .VisibilityRadioButton2.Enabled = False
            .VisibilityRadioButton3.Enabled = False
            .VisibilityRadioButton4.Enabled = False
            .VisibilityRadioButton5.Enabled = False
            .VisibilityRadioButton6.Enabled = False
            .DiveCommentsTextBox.Enabled = False
            .BuddyTextBox.Enabled = False
            .BuddyCertificationNumberTextBox.Enabled = False
            .AirTempTextBox.Enabled = False
            .SurfaceTempTextBox.Enabled = False
            .BottomTempTextBox.Enabled = False
            .NorthernTextBox.Enabled = False
            .EasternTextBox.Enabled = False
            .AltitudeTextBox.Enabled = False
            .SataliteViewCheckBox.Enabled = False
        End With


    End Sub

    ''' <summary>
    ''' Disables each kit checkbox, suit radio button and weight control. The weights panel keeps
    ''' its own Enabled state, but the controls inside it are disabled one by one.
    ''' </summary>
    Public Sub DoDisableDiveKitTab()

        With Form1
            .HoodCheckBox.Enabled = False
            .MaskCheckBox.Enabled = False
            .SnorkelCheckBox.Enabled = False
            .DiveSuitRadioButton1.Enabled = False
            .DiveSuitRadioButton2.Enabled = False
            .DiveSuitRadioButton3.Enabled = False
            .DiveSuitRadioButton5.Enabled = False
            .DiveSuitRadioButton4.Enabled = False
            .ThermalsCheckBox.Enabled = False
            .GlovesCheckBox.Enabled = False
            .MittensCheckBox.Enabled = False
            .KnifeCheckBox.Enabled = False
            .BootsCheckBox.Enabled = False
            .FinsCheckBox.Enabled = False
            .BCDCheckBox.Enabled = False
            .MainTankCheckBox1.Enabled = False
            .MainTankCheckBox2.Enabled = False
            .PonyTankCheckBox.Enabled = False
            .DeconTank1CheckBox.Enabled = False
            .DeconTank2CheckBox.Enabled = False
            .WeightCheckBox.Enabled = False
            .WeightsRadioButton1.Enabled = False
            .WeightsRadioButton2.Enabled = False
            .WeightValueUpDown.Enabled = False
            .DiveKitCheckBox1.Enabled = False
            .DiveKitCheckBox2.Enabled = False
            .DiveKitCheckBox3.Enabled = False
            .DiveKitCheckBox4.Enabled = False
            .DiveKitCheckBox5.Enabled = False
            .DiveKitCheckBox6.Enabled = False
            .DiveKitCheckBox7.Enabled = False
            .DiveKitCheckBox8.Enabled = False
            .DiveKitCheckBox9.Enabled = False
            .DiveKitCheckBox10.Enabled = False
            .DiveKitCheckBox11.Enabled = False
            .DiveKitCheckBox12.Enabled = False
            .DiveKitCheckBox13.Enabled = False
            .DiveKitCheckBox14.Enabled = False
            .DiveKitCheckBox15.Enabled = False
            .DiveKitCheckBox16.Enabled = False
        End With
    End Sub

    ''' <summary>
    ''' Disables the tank, profile and timing inputs. TLValComNumericUpDown, O2ValComNumericUpDown,
    ''' SafetyStopDateTimePicker02 and the limit and RNT labels are not in this list, so they keep
    ''' whatever Enabled state they already had.
    ''' </summary>
    Public Sub DoDisableDiveProfileTab()
        With Form1
            .MainTankFO2ComboBox.Enabled = False
            .MainTankStartPressureTextBox.Enabled = False
            .MainTankEndPressureTextBox.Enabled = False
            .MainTankUsedPressureLabel.Enabled = False
            .MainTankSACLabel.Enabled = False
            .PonyTankFO2ComboBox.Enabled = False
            .PonyTankStartPressureTextBox.Enabled = False
            .PonyTankEndPressureTextBox.Enabled = False
            .PonyTankUsedPressureLabel.Enabled = False
            .Decon1FO2ComboBox.Enabled = False
            .Decon1TankStartPressureTextBox.Enabled = False
            .Decon1TankEndPressureTextBox.Enabled = False
            .Decon1TankUsedPressureLabel.Enabled = False
            .Decon2FO2ComboBox.Enabled = False
            .Decon2TankStartPressureTextBox.Enabled = False
            .Decon2TankEndPressureTextBox.Enabled = False
            .Decon2TankUsedPressureLabel.Enabled = False
            .ProfileTypeRadioButton1.Enabled = False
            .ProfileTypeRadioButton2.Enabled = False
            .GetLastDiveInfoCheckBox.Enabled = False
            .SurfaceIntervalDateTimePicker.Enabled = False
            .TimeInDateTimePicker.Enabled = False
            .StartPGComboBox.Enabled = False
            .StartO2NumericUpDown.Enabled = False
            .DepthNumericUpDown1.Enabled = False
            .BottomTimePicker1.Enabled = False
            .EndPGComboBox1.Enabled = False
            .EndO2NumericUpDown1.Enabled = False
            .DepthNumericUpDown2.Enabled = False
            .BottomTimePicker2.Enabled = False
            .EndPGComboBox2.Enabled = False
            .EndO2NumericUpDown2.Enabled = False
            .DepthNumericUpDown3.Enabled = False
            .BottomTimePicker3.Enabled = False
            .EndPGComboBox3.Enabled = False
            .EndO2NumericUpDown3.Enabled = False
            .SafetyStopDateTimePicker01.Enabled = False
            .TimeOutDateTimePicker.Enabled = False
            .SetOrganizationProfileComboBox.Enabled = False
            .TissueLoadingTypeRadioButton1.Enabled = False
            .TissueLoadingTypeRadioButton2.Enabled = False
            .TotalHoursLabel.Enabled = False
            .TotalMinutesLabel.Enabled = False
        End With
    End Sub

    Public Sub DoDisablePhotosTab()


    End Sub

End Module
