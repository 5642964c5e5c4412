' Sets up Windows Forms data binding for two record sets: dive kit (types and items) and the dive
' log (computer makes and models, dive sites). Each routine points a BindingSource at a dataset
' table, or at a parent BindingSource through a relation name, then places a navigator and grid on
' Form1 and binds Form1's controls to the current row. The kit type source feeds the kit details
' source, and the computer makes source feeds the models source, so moving the parent's position
' changes which child rows are listed. The parent routine should run first so the relation name
' can resolve. Each routine should run only once, because adding a second binding to the same
' control property throws.
Imports System.Data.SqlServerCe

Partial Module Calcs

    ''' <summary>
    ''' Binds the kit type table and shows its navigator and grid. It also hooks the form's kit type
    ''' selectors and size captions to the same source, so a choice in any of them moves one shared
    ''' position.
    ''' </summary>
    Public Sub BindKitType()

        With KitTypeBindingSource
            .DataSource = A_KitRecordACCESSDatabaseDataSet
            .DataMember = "KitType"
            ' Orders the rows by type name, and that order applies to every control bound below.
            .Sort = "DiveKitType"
        End With

        With KitTypeBindingNavigator
            .BindingSource = KitTypeBindingSource
            ' Docking is turned off so the fixed Location and size take effect and the toolbar
            ' does not stretch across the form.
            .Dock = DockStyle.None
            ' The navigator is 25 high and the grid below it starts at Y 995, so the two stack
            ' with no gap, below the kit details grid that ends at Y 970.
            .Location = New Point(900, 970)
            .Height = 25
            .Width = 300
            .Visible = True
        End With

        With KitTypeDataGridView
            .DataSource = KitTypeBindingSource '---Binds a DataGridView to a Bindingsource or it all gets screwed up.
            .Location = New Point(900, 995)
            .Height = 90
            .Width = 500
            .Visible = True
        End With

        With Form1
            .Controls.Add(KitTypeBindingNavigator)
            .Controls.Add(KitTypeDataGridView)
            ' Both combo boxes share KitTypeBindingSource, so picking a type in either one moves
            ' the other. It also moves the size labels and refilters the kit details rows that
            ' hang off this source.
            .KitTypeComboBox.DataSource = KitTypeBindingSource
            .KitTypeComboBox.DisplayMember = "DiveKitType"
            .EditEquipmentListComboBox.DataSource = KitTypeBindingSource
            .EditEquipmentListComboBox.DisplayMember = "DiveKitType"
            ' Each kit type row supplies its own captions for the two size fields, so the labels
            ' change with the selected type. The trailing True turns on formatting, which converts
            ' non-string values for display.
            .KitSizeLabel1.DataBindings.Add(New Binding("Text", KitTypeBindingSource, "KitSizeLabel01", True))
            .KitSizeLabel2.DataBindings.Add(New Binding("Text", KitTypeBindingSource, "KitSizeLabel02", True))
        End With
    End Sub
    ''' <summary>
    ''' Binds the kit items that belong to the current kit type and wires the full item editor to
    ''' them. Call it after BindKitType, because the relation below is resolved through that source.
    ''' </summary>
    Public Sub BindKitDetails()

        With KitDetailsBindingSource
            .DataSource = KitTypeBindingSource
            ' A relation name, not a table, is used as the member, so only the detail rows whose
            ' key matches the current kit type are exposed.
            .DataMember = "FK_KitType_KitDetails"
            ' Sorting applies within the filtered subset, so the item numbers of the selected type
            ' appear in order.
            .Sort = "KitIDNumber"
        End With

        ' Selecting in the list box moves KitDetailsBindingSource, and every control bound below
        ' follows it to the same row.
        Form1.KitDetailsListBox.DataSource = KitDetailsBindingSource
        Form1.KitDetailsListBox.DisplayMember = "KitTypeAndNumber"

        With KitDetailsBindingNavigator
            .BindingSource = KitDetailsBindingSource
            .Dock = DockStyle.None
            ' The navigator sits at Y 855 and the grid at Y 880. The grid's height of 90 ends it
            ' at 970, where the kit type navigator starts.
            .Location = New Point(900, 855)
            .Height = 25
            .Width = 300
            .Visible = True
        End With

        With KitDetailsDataGridView
            .DataSource = KitDetailsBindingSource
            .Location = New Point(900, 880)
            .Height = 90
            .Width = 500
            .Visible = True
        End With

        With Form1
            .Controls.Add(KitDetailsBindingNavigator)
            .Controls.Add(KitDetailsDataGridView)
            .KitMakeTextBox.DataBindings.Add(New Binding("Text", KitDetailsBindingSource, "KitMake", True))
            .KitModelTextBox.DataBindings.Add(New Binding("Text", KitDetailsBindingSource, "KitModel", True))
            .KitSerialaNumberTextBox.DataBindings.Add(New Binding("Text", KitDetailsBindingSource, "KitSerialNumber", True))
            .KitTypeTextBox.DataBindings.Add(New Binding("Text", KitDetailsBindingSource, "KitType", True))
            .KitSizeTextBox1.DataBindings.Add(New Binding("Text", KitDetailsBindingSource, "KitSize1", True))
            .KitSizeTextBox2.DataBindings.Add(New Binding("Text", KitDetailsBindingSource, "KitSize2", True))
            .KitSizeNumericUpDown3.DataBindings.Add(New Binding("Text", KitDetailsBindingSource, "KitSize3", True))
            .KitPurchasedDateTimePicker.DataBindings.Add(New Binding("Value", KitDetailsBindingSource, "KitDatePurchased", True))
            .KitPurchasedFromTextBox.DataBindings.Add(New Binding("Text", KitDetailsBindingSource, "KitFrom", True))
            .KitDispossessedCheckBox.DataBindings.Add(New Binding("Checked", KitDetailsBindingSource, "KitDespossesed", True))
            .KitDispossessedDateTimePicker.DataBindings.Add(New Binding("Value", KitDetailsBindingSource, "KitDisposesedDate", True))
            .KitIDLabel.DataBindings.Add(New Binding("Text", KitDetailsBindingSource, "KitIDNumber", True))
            ' The format string needs formatting enabled on the binding. A numeric ID of 7
            ' displays as 007.
            .KitIDLabel.DataBindings("Text").FormatString = "000"
            .KitNotesTextBox.DataBindings.Add(New Binding("Text", KitDetailsBindingSource, "KitNotes", True))
            .KitPartOfDefaultCheckBox.DataBindings.Add(New Binding("Checked", KitDetailsBindingSource, "KitPartOfDefaultKit", True))
            .KitCheckListCheckBox.DataBindings.Add(New Binding("Checked", KitDetailsBindingSource, "KitAddToCheckList", True))
            .KitLastVisDateTimePicker.DataBindings.Add(New Binding("Value", KitDetailsBindingSource, "KitVisualLast", True))
            .KitRecVisComboBox.DataBindings.Add(New Binding("Text", KitDetailsBindingSource, "KitVisualInterval", True))
            .KitNextVisDateTimePicker.DataBindings.Add(New Binding("Value", KitDetailsBindingSource, "KitVisualNext", True))
            .KitLastMecDateTimePicker.DataBindings.Add(New Binding("Value", KitDetailsBindingSource, "KitMechanicalLast", True))
            .KitRecMecComboBox.DataBindings.Add(New Binding("Text", KitDetailsBindingSource, "KitMechanicalInterval", True))
            .KitNextMecDateTimePicker.DataBindings.Add(New Binding("Value", KitDetailsBindingSource, "KitMechanicalNext", True))
            .KitLastSerDateTimePicker.DataBindings.Add(New Binding("Value", KitDetailsBindingSource, "KitServiceLast", True))
            .KitRecSerComboBox.DataBindings.Add(New Binding("Text", KitDetailsBindingSource, "KitServiceInterval", True))
            .KitNextSerDateTimePicker.DataBindings.Add(New Binding("Value", KitDetailsBindingSource, "KitServiceNext", True))
            .KitServiceTextBox.DataBindings.Add(New Binding("Text", KitDetailsBindingSource, "KitServiceInstructions", True))
            ' Labels can't be edited, so these hour totals only display the stored values.
            .KitHoursSinceVisInsLabel.DataBindings.Add(New Binding("Text", KitDetailsBindingSource, "KitDiveHoursSinceVisual", True))
            .KitHoursSinceMecInsLabel.DataBindings.Add(New Binding("Text", KitDetailsBindingSource, "KitDiveHoursSinceMechanical", True))
            .KitHoursSinceSerInsLabel.DataBindings.Add(New Binding("Text", KitDetailsBindingSource, "KitDiveHoursSinceService", True))
            .KitTotalDivedHoursLabel.DataBindings.Add(New Binding("Text", KitDetailsBindingSource, "KitTotalDivedHours1", True))
        End With
    End Sub

    ''' <summary>
    ''' Makes come from the log dataset, not the kit dataset. No sort is set, so the combo box shows
    ''' rows in table order.
    ''' </summary>
    Public Sub BindDiveComputerMakes()

        DiveComputerMakesBindingSource.DataSource = A_LogACCESSDatabaseDataSet
        DiveComputerMakesBindingSource.DataMember = "DiveComputerMakes"

        Form1.DiveComputerMakesComboBox.DataSource = DiveComputerMakesBindingSource
        Form1.DiveComputerMakesComboBox.DisplayMember = "Manufacturer"
    End Sub

    Public Sub BindDiveComputerModel()

        ' Chaining to the makes source means the model list follows whatever make is current.
        DiveComputerModelBindingSource.DataSource = DiveComputerMakesBindingSource
        DiveComputerModelBindingSource.DataMember = "FK_DiveComputerMakes_DiveComputerModel"

        ' Picking a make therefore reduces this combo box to that maker's models through the
        ' FK_DiveComputerMakes_DiveComputerModel relation.
        Form1.DiveComputerModelComboBox.DataSource = DiveComputerModelBindingSource
        Form1.DiveComputerModelComboBox.DisplayMember = "Model"
    End Sub

    ''' <summary>
    ''' Binds the dive site log, ordered by dive number, to the log list box, a navigator, a grid
    ''' and the site detail editor.
    ''' </summary>
    Public Sub BindDiveSite()

        With DiveSiteBindingSource
            .DataSource = A_LogACCESSDatabaseDataSet
            .DataMember = "DiveSite"
            .Sort = "DiveNumber"
        End With

        Form1.DiveLogsListBox.DataSource = DiveSiteBindingSource
        ' The same column is shown again on SiteNumberAndDateLabel, so the list entry and the
        ' label always match the current row.
        Form1.DiveLogsListBox.DisplayMember = "DiveSiteNumberAndDate"

        With DiveSiteBindingNavigator
            .BindingSource = DiveSiteBindingSource
            .Dock = DockStyle.None
            ' The navigator is 25 high at Y 620, so the grid placed at Y 645 sits directly beneath
            ' it.
            .Location = New Point(10, 620)
            .Height = 25
            .Width = 250
            .Visible = True
        End With

        With DiveSiteDataGridView
            .DataSource = DiveSiteBindingSource
            .Location = New Point(10, 645)
            .Width = 700
            .Height = 90
            .Visible = True
        End With

        With Form1
            .Controls.Add(DiveSiteDataGridView)
            .Controls.Add(DiveSiteBindingNavigator)
            .DiveDateTimePicker.DataBindings.Add(New Binding("value", DiveSiteBindingSource, "DiveDate", True))
            .DiveNumberTextBox.DataBindings.Add(New Binding("Text", DiveSiteBindingSource, "DiveNumber", True))
            ' The six-digit pad keeps dive numbers aligned; dive 42 displays as 000042.
            .DiveNumberTextBox.DataBindings("Text").FormatString = "000000"
            .DiveSiteNameTextBox.DataBindings.Add(New Binding("Text", DiveSiteBindingSource, "DiveSiteName", True))
            .DiveSiteDiscriptionTextBox.DataBindings.Add(New Binding("Text", DiveSiteBindingSource, "DiveSiteDiscription", True))
            ' Each of the eight dive type check boxes maps to its own boolean column, so any
            ' combination can be stored.
            .DiveTypeCheckBox1.DataBindings.Add(New Binding("Checked", DiveSiteBindingSource, "DiveSiteType01", True))
            .DiveTypeCheckBox2.DataBindings.Add(New Binding("Checked", DiveSiteBindingSource, "DiveSiteType02", True))
            .DiveTypeCheckBox3.DataBindings.Add(New Binding("Checked", DiveSiteBindingSource, "DiveSiteType03", True))
            .DiveTypeCheckBox4.DataBindings.Add(New Binding("Checked", DiveSiteBindingSource, "DiveSiteType04", True))
            .DiveTypeCheckBox5.DataBindings.Add(New Binding("Checked", DiveSiteBindingSource, "DiveSiteType05", True))
            .DiveTypeCheckBox6.DataBindings.Add(New Binding("Checked", DiveSiteBindingSource, "DiveSiteType06", True))
            .DiveTypeCheckBox7.DataBindings.Add(New Binding("Checked", DiveSiteBindingSource, "DiveSiteType07", True))
            .DiveTypeCheckBox8.DataBindings.Add(New Binding("Checked", DiveSiteBindingSource, "DiveSiteType08", True))
            ' Each of the six visibility radio buttons is bound to a separate column rather than
            ' to a single value.
            .VisibilityRadioButton1.DataBindings.Add(New Binding("Checked", DiveSiteBindingSource, "DiveSiteVisibility01", True))
            .VisibilityRadioButton2.DataBindings.Add(New Binding("Checked", DiveSiteBindingSource, "DiveSiteVisibility02", True))
            .VisibilityRadioButton3.DataBindings.Add(New Binding("Checked", DiveSiteBindingSource, "DiveSiteVisibility03", True))
            .VisibilityRadioButton4.DataBindings.Add(New Binding("Checked", DiveSiteBindingSource, "DiveSiteVisibility04", True))
            .VisibilityRadioButton5.DataBindings.Add(New Binding("Checked", DiveSiteBindingSource, "DiveSiteVisibility05", True))
            .VisibilityRadioButton6.DataBindings.Add(New Binding("Checked", DiveSiteBindingSource, "DiveSiteVisibility06", True))
            .BuddyTextBox.DataBindings.Add(New Binding("Text", DiveSiteBindingSource, "DiveSiteBuddyName", True))
            .BuddyCertificationNumberTextBox.DataBindings.Add(New Binding("Text", DiveSiteBindingSource, "DiveSiteBuddyNumber", True))
            .SiteOganizationComboBox.DataBindings.Add(New Binding("Text", DiveSiteBindingSource, "DiveSiteBuddyOrganization", True))
            .SiteQualificationComboBox.DataBindings.Add(New Binding("Text", DiveSiteBindingSource, "DiveSiteBuddyQualification", True))
            .AirTempTextBox.DataBindings.Add(New Binding("Text", DiveSiteBindingSource, "DiveSiteAirTemp", True))
            .SurfaceTempTextBox.DataBindings.Add(New Binding("Text", DiveSiteBindingSource, "DiveSiteSurfaceTemp", True))
            .BottomTempTextBox.DataBindings.Add(New Binding("Text", DiveSiteBindingSource, "DiveSiteBottomTemp", True))
            .NorthernTextBox.DataBindings.Add(New Binding("Text", DiveSiteBindingSource, "DiveSiteNorthCoordinate", True))
            ' The format pads the whole part to three digits and fixes six decimals; 51.5 displays
            ' as 051.500000 and -1.25 as -001.250000.
            .NorthernTextBox.DataBindings("Text").FormatString = "000.000000"
            .EasternTextBox.DataBindings.Add(New Binding("Text", DiveSiteBindingSource, "DiveSiteEastCooardinate", True))
            .EasternTextBox.DataBindings("Text").FormatString = "000.000000"
            .AltitudeTextBox.DataBindings.Add(New Binding("Text", DiveSiteBindingSource, "DiveSiteAltitude", True))
            .SataliteViewCheckBox.DataBindings.Add(New Binding("Checked", DiveSiteBindingSource, "DiveSiteSataliteView", True))
            .SiteNumberAndDateLabel.DataBindings.Add(New Binding("Text", DiveSiteBindingSource, "DiveSiteNumberAndDate", True))
            .DiveCommentsTextBox.DataBindings.Add(New Binding("Text", DiveSiteBindingSource, "DiveSiteNotes", True))
        End With
    End Sub

End Module
