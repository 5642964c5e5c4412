' Asks whether unsaved edits should be saved, and connects the buddy, club and site tables of
' their datasets to the main form, a navigator, a grid and a choice dialog. Each Bind routine
' points one BindingSource at one table and sorts it, then attaches a navigator, a grid, a list
' box, a dialog combo box and every detail control to that same source, so all of them share one
' current row. DoBindDatabases runs the Bind routines first and only then hands the configured
' binding sources and picture boxes to FollowRows, LoadPicturesAtOnce and
' ClearPicturesOnEmptyLocation. DoDatabaseChangedMessage depends on the module-level change flags
' and either saves or resets them.
Imports System.Data.OleDb

Partial Module Calcs

    Public Sub DoDatabaseChangedMessage()
        ' Only the combined aDatabaseHasChanged flag is tested, so if it is False nothing happens
        ' even when one of the per-file flags is still True.
        If aDatabaseHasChanged = True Then
            ' And the data base has changed 
            Dim result As DialogResult = MessageBox.Show("Do you wish to save changes?", _
                                                         "You Have Made Changes", _
                                                         MessageBoxButtons.YesNo, _
                                                         MessageBoxIcon.Question)
            ' On Yes the flags are left for DoSaveDatabase to handle; on No all six flags are
            ' reset, which stops later prompts but does not undo any edits already held in the
            ' datasets.
            If result = DialogResult.Yes Then
                ' Save Database
                DoSaveDatabase()
            Else
                ' clear changes Flags
                aLogFileChanged = False
                aBuddyFileChanged = False
                aClubFileChanged = False
                aSiteFileChanged = False
                aLogHasBeenDeleted = False
                aDatabaseHasChanged = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' The detail tables are bound before the dive log tables, and the three calls at the end come
    ''' last because they receive binding sources and picture boxes that the Bind routines
    ''' configure, such as the ImageLocation bindings on the club and site sketch boxes.
    ''' </summary>
    Public Sub DoBindDatabases()

        ' Dive Details 
        BindQualificationType()
        BindBuddyDetails()
        BindClubDetails()
        BindSiteDetails()
        BindKitType()
        BindKitDetails()
        BindDiveComputerMakes()
        BindDiveComputerModel()


        ' Dive Log
        BindDiveSite()
        BindDiveKit()
        BindDiveKitNumbers()
        BindDiveKitLabels()
        BindDiveProfile()
        BindDiveProfileComputer()
        BindDivePhotos()
        ' Six binding sources are passed, one of them belonging to CalcsPDA, and each has had its
        ' DataSource set by the time this call runs.
        FollowRows(BuddyDetailsBindingSource, ClubDetailsBindingSource, SiteDetailsBindingSource, KitDetailsBindingSource, DiveSiteBindingSource, CalcsPDA.PDASyncSiteBindingSource)
        LoadPicturesAtOnce(Form1.ClubSketchPictureBox, Form1.SiteSketchPictureBox, Form1.BuddyPictureBox)
        ClearPicturesOnEmptyLocation(Form1.PhotosPictureBox)

    End Sub

    ''' <summary>
    ''' Adds new Binding objects each time it runs, and Windows Forms throws an ArgumentException
    ''' when a second binding targets the same property of a control, so this routine can succeed
    ''' only once per form instance.
    ''' </summary>
    Public Sub BindBuddyDetails()
        With BuddyDetailsBindingSource
            .DataSource = A_BuddyACCESSDatabaseDataSet
            .DataMember = "BuddyDetails"
            ' The sort string must name a column of the BuddyDetails table, and because the
            ' navigator, grid, list box and dialog combo box all share this source, they all show
            ' rows in this order.
            .Sort = "BuddyFirstAndLastName"
        End With

        With BuddyListBindingNavigator
            .BindingSource = BuddyDetailsBindingSource
            ' Dock must be None for the Location below to take effect, because a docked control is
            ' placed by its container.
            .Dock = DockStyle.None
            ' The grid is placed directly under the navigator, at y 510 + 25 = 535, and the club
            ' pair starts where this grid ends, at 535 + 90 = 625.
            .Location = New Point(800, 510)
            .Height = 25
            .Width = 300
            .Visible = True
        End With

        With BuddyDetailsDataGridView
            .DataSource = BuddyDetailsBindingSource
            .Location = New Point(800, 535)
            .Height = 90
            .Width = 300
            .Visible = True
        End With

        ' BuddyChoiceDialog
        BuddyChoiceDialog.BuddyComboBox.DataSource = BuddyDetailsBindingSource
        ' The dialog's combo box uses the same BindingSource, which keeps its own position, so
        ' choosing a name there also moves the current record shown on Form1.
        BuddyChoiceDialog.BuddyComboBox.DisplayMember = "BuddyFirstAndLastName"

        With Form1
            ' The grid and navigator are module-level controls, so they become visible only once
            ' they are added to Form1's Controls collection here.
            .Controls.Add(BuddyDetailsDataGridView)
            .Controls.Add(BuddyListBindingNavigator)
            .BuddyListBox.DataSource = BuddyDetailsBindingSource
            .BuddyListBox.DisplayMember = "BuddyFirstAndLastName"

            ' The final True enables formatting, so DBNull and non-text column values are
            ' converted for display, and edits are parsed back into the column's type.
            .BuddyFirstNameTextBox.DataBindings.Add(New Binding("Text", BuddyDetailsBindingSource, "BuddyFirstName", True))
            .BuddyLastNameTextBox.DataBindings.Add(New Binding("Text", BuddyDetailsBindingSource, "BuddyLastName", True))
            .FirstAndLastNameLabel.DataBindings.Add(New Binding("Text", BuddyDetailsBindingSource, "BuddyFirstAndLastName", True))
            .BuddyHouseNumberTextBox.DataBindings.Add(New Binding("Text", BuddyDetailsBindingSource, "BuddyHouseNumber", True))
            .BuddyStreetTextBox.DataBindings.Add(New Binding("Text", BuddyDetailsBindingSource, "BuddyStreet", True))
            .BuddyTownTextBox.DataBindings.Add(New Binding("Text", BuddyDetailsBindingSource, "BuddyTown", True))
            .BuddyCountyTextBox.DataBindings.Add(New Binding("Text", BuddyDetailsBindingSource, "BuddyCounty", True))
            .BuddyCountryTextBox.DataBindings.Add(New Binding("Text", BuddyDetailsBindingSource, "BuddyCountry", True))
            .BuddyPostCodeTextBox.DataBindings.Add(New Binding("Text", BuddyDetailsBindingSource, "BuddyPostCode", True))
            .BuddyAddressTextBox.DataBindings.Add(New Binding("Text", BuddyDetailsBindingSource, "BuddyAddress", True))
            .BuddyPhoneNumberTextBox.DataBindings.Add(New Binding("Text", BuddyDetailsBindingSource, "BuddyPhoneNumber", True))
            .BuddyMobileNumberTextBox.DataBindings.Add(New Binding("Text", BuddyDetailsBindingSource, "BuddyMobileNumber", True))
            .BuddyEMailTextBox.DataBindings.Add(New Binding("Text", BuddyDetailsBindingSource, "BuddyEMail", True))
            .BuddyWebPageTextBox.DataBindings.Add(New Binding("Text", BuddyDetailsBindingSource, "BuddyWebPage", True))
            .BuddyClubNameTextBox.DataBindings.Add(New Binding("Text", BuddyDetailsBindingSource, "BuddyClubName", True))
            .BuddyClubAddressTextBox.DataBindings.Add(New Binding("Text", BuddyDetailsBindingSource, "BuddyClubAddress", True))
            .BuddyClubPhoneNumberTextBox.DataBindings.Add(New Binding("Text", BuddyDetailsBindingSource, "BuddyClubPhoneNumber", True))
            .BuddyClubEMailTextBox.DataBindings.Add(New Binding("Text", BuddyDetailsBindingSource, "BuddyClubEMail", True))
            .BuddyClubWebPageTextBox.DataBindings.Add(New Binding("Text", BuddyDetailsBindingSource, "BuddyClubWebPage", True))
            .BuddyNotesTextBox.DataBindings.Add(New Binding("Text", BuddyDetailsBindingSource, "BuddyNotes", True))
            .BuddyPhotoLocationLabel.DataBindings.Add(New Binding("Text", BuddyDetailsBindingSource, "BuddyPhoto", True))
            ' The combo boxes are bound on Text, not SelectedValue, so whatever text the user
            ' types is written to the column, whether or not it is in the list.
            .BuddyOganizationComboBox.DataBindings.Add(New Binding("Text", BuddyDetailsBindingSource, "BuddyTrainingOrganization", True))
            ' Column names are used exactly as they are spelled in the dataset, and a name that
            ' does not match a column makes the binding fail.
            .BuddyQualificationComboBox.DataBindings.Add(New Binding("Text", BuddyDetailsBindingSource, "BuddyQualififation", True))
            .BuddyCertificationTextBox.DataBindings.Add(New Binding("Text", BuddyDetailsBindingSource, "BuddyCertificateNumber", True))

        End With
    End Sub

    Public Sub BindClubDetails()
        With ClubDetailsBindingSource
            ' These lines name ClubDetailsBindingSource in full inside the With block, which has
            ' the same effect as the shorter .DataSource form used in the other routines.
            ClubDetailsBindingSource.DataSource = A_ClubACCESSDatabaseDataSet
            ClubDetailsBindingSource.DataMember = "ClubDetails"
            .Sort = "ClubName"
        End With

        With ClubListBindingNavigator
            .BindingSource = ClubDetailsBindingSource
            .Dock = DockStyle.None
            ' This navigator sits directly under the buddy grid, and its own grid sits below it at
            ' 625 + 25 = 650.
            .Location = New Point(800, 625)
            .Height = 25
            .Width = 300
            .Visible = True
        End With
        With ClubDetailsDataGridView
            .DataSource = ClubDetailsBindingSource
            .Location = New Point(800, 650)
            .Height = 90
            .Width = 300
            .Visible = True
        End With

        ' ClubChoiceDialog
        ClubChoiceDialog.BuddyClubNameComboBox.DataSource = ClubDetailsBindingSource
        ClubChoiceDialog.BuddyClubNameComboBox.DisplayMember = "ClubName"

        With Form1
            .Controls.Add(ClubDetailsDataGridView)
            .Controls.Add(ClubListBindingNavigator)
            .ClubListBox.DataSource = ClubDetailsBindingSource
            .ClubListBox.DisplayMember = "ClubName"

            .ClubNameTextBox.DataBindings.Add(New Binding("Text", ClubDetailsBindingSource, "ClubName", True))
            .ClubHouseNumberTextBox.DataBindings.Add(New Binding("Text", ClubDetailsBindingSource, "ClubHouseNumber", True))
            .ClubStreetTextBox.DataBindings.Add(New Binding("Text", ClubDetailsBindingSource, "ClubStreet", True))
            .ClubTownTextBox.DataBindings.Add(New Binding("Text", ClubDetailsBindingSource, "ClubTown", True))
            .ClubCountyTextBox.DataBindings.Add(New Binding("Text", ClubDetailsBindingSource, "ClubCounty", True))
            .ClubCountryTextBox.DataBindings.Add(New Binding("Text", ClubDetailsBindingSource, "ClubCountry", True))
            .ClubPostCodeTextBox.DataBindings.Add(New Binding("Text", ClubDetailsBindingSource, "ClubPostCode", True))
            .ClubPhoneNumberTextBox.DataBindings.Add(New Binding("Text", ClubDetailsBindingSource, "ClubPhoneNumber", True))
            .ClubMobileNumberTextBox.DataBindings.Add(New Binding("Text", ClubDetailsBindingSource, "ClubMobileNumber", True))
            .ClubEMailTextBox.DataBindings.Add(New Binding("Text", ClubDetailsBindingSource, "ClubEMail", True))
            .ClubWebPageTextBox.DataBindings.Add(New Binding("Text", ClubDetailsBindingSource, "ClubWebPage", True))
            .ClubDescriptionTextBox.DataBindings.Add(New Binding("Text", ClubDetailsBindingSource, "ClubDetails", True))
            .ClubNotesTextBox.DataBindings.Add(New Binding("Text", ClubDetailsBindingSource, "ClubNotes", True))
            ' ImageLocation is bound instead of Image, so the column holds a path, and the
            ' PictureBox loads the picture from that path whenever the current club row changes.
            .ClubSketchPictureBox.DataBindings.Add(New Binding("ImageLocation", ClubDetailsBindingSource, "ClubSketch", True))
        End With
    End Sub

    Public Sub BindSiteDetails()

        With SiteDetailsBindingSource
            .DataSource = A_SiteACCESSDatabaseDataSet
            .DataMember = "SiteDetails"
            ' Sorting by SiteName sets the order used by the site list box, the grid and the
            ' SiteChoiceDialog combo box.
            .Sort = "SiteName"
        End With

        With SiteListBindingNavigator
            .BindingSource = SiteDetailsBindingSource
            .Dock = DockStyle.None
            ' This navigator is placed below the club grid, at 650 + 90 = 740, and its grid below
            ' it at 740 + 25 = 765.
            .Location = New Point(800, 740)
            .Height = 25
            .Width = 300
            .Visible = True
        End With

        With SiteDetailsDataGridView
            .DataSource = SiteDetailsBindingSource
            .Location = New Point(800, 765)
            .Height = 90
            .Width = 300
            .Visible = True
        End With

        ' SiteChoiceDialog
        SiteChoiceDialog.DiveSiteNameComboBox.DataSource = SiteDetailsBindingSource
        SiteChoiceDialog.DiveSiteNameComboBox.DisplayMember = "SiteName"

        With Form1
            .Controls.Add(SiteDetailsDataGridView)
            .Controls.Add(SiteListBindingNavigator)
            .SiteListBox.DataSource = SiteDetailsBindingSource
            .SiteListBox.DisplayMember = "SiteName"

            .SiteNameTextBox.DataBindings.Add(New Binding("Text", SiteDetailsBindingSource, "SiteName", True))
            .SiteHouseNumberTextBox.DataBindings.Add(New Binding("Text", SiteDetailsBindingSource, "SiteHouseNumber", True))
            .SiteStreetTextBox.DataBindings.Add(New Binding("Text", SiteDetailsBindingSource, "SiteStreet", True))
            .SiteTownTextBox.DataBindings.Add(New Binding("Text", SiteDetailsBindingSource, "SiteTown", True))
            .SiteCountyTextBox.DataBindings.Add(New Binding("Text", SiteDetailsBindingSource, "SiteCounty", True))
            .SiteCountryTextBox.DataBindings.Add(New Binding("Text", SiteDetailsBindingSource, "SiteCountry", True))
            .SitePostCodeTextBox.DataBindings.Add(New Binding("Text", SiteDetailsBindingSource, "SitePostCode", True))
            .SitePhoneNumberTextBox.DataBindings.Add(New Binding("Text", SiteDetailsBindingSource, "SitePhoneNumber", True))
            .SiteMobileNumberTextBox.DataBindings.Add(New Binding("Text", SiteDetailsBindingSource, "SiteMobileNumber", True))
            .SiteEMailTextBox.DataBindings.Add(New Binding("Text", SiteDetailsBindingSource, "SiteEmail", True))
            .SiteWebPageTextBox.DataBindings.Add(New Binding("Text", SiteDetailsBindingSource, "SiteWebPage", True))
            .SiteDescriptionTextBox.DataBindings.Add(New Binding("Text", SiteDetailsBindingSource, "SiteDetails", True))
            .SiteNotesTextBox.DataBindings.Add(New Binding("Text", SiteDetailsBindingSource, "SiteNotes", True))

            .SiteNorthTextBox.DataBindings.Add(New Binding("Text", SiteDetailsBindingSource, "SiteNorthan", True))
            ' The format string applies only because formatting is enabled on this binding; a
            ' northing of 51.5 is shown as 051.500000, and -0.1275 as -000.127500.
            .SiteNorthTextBox.DataBindings("Text").FormatString = "000.000000"

            .SiteEastTextBox.DataBindings.Add(New Binding("Text", SiteDetailsBindingSource, "SiteEastern", True))
            .SiteEastTextBox.DataBindings("Text").FormatString = "000.000000"

            ' The "000" format pads and rounds to a whole number, so an altitude of 12.6 is shown
            ' as 013.
            .SiteAltTextBox.DataBindings.Add(New Binding("Text", SiteDetailsBindingSource, "SiteAltatude", True))
            .SiteAltTextBox.DataBindings("Text").FormatString = "000"

            ' Four label and number pairs are bound, using controls numbered 01 to 04 and columns
            ' numbered 001 to 004.
            .ENumberTextTextBox01.DataBindings.Add(New Binding("Text", SiteDetailsBindingSource, "SiteEmergencyText001", True))
            .ENumberTextBox01.DataBindings.Add(New Binding("Text", SiteDetailsBindingSource, "SiteEmergencyNumber001", True))
            .ENumberTextTextBox02.DataBindings.Add(New Binding("Text", SiteDetailsBindingSource, "SiteEmergencyText002", True))
            .ENumberTextBox02.DataBindings.Add(New Binding("Text", SiteDetailsBindingSource, "SiteEmergencyNumber002", True))
            .ENumberTextTextBox03.DataBindings.Add(New Binding("Text", SiteDetailsBindingSource, "SiteEmergencyText003", True))
            .ENumberTextBox03.DataBindings.Add(New Binding("Text", SiteDetailsBindingSource, "SiteEmergencyNumber003", True))
            .ENumberTextTextBox04.DataBindings.Add(New Binding("Text", SiteDetailsBindingSource, "SiteEmergencyText004", True))
            .ENumberTextBox04.DataBindings.Add(New Binding("Text", SiteDetailsBindingSource, "SiteEmergencyNumber004", True))

            ' Like the club sketch, this binds a stored path to ImageLocation, so the picture
            ' reloads as the current site row changes.
            .SiteSketchPictureBox.DataBindings.Add(New Binding("ImageLocation", SiteDetailsBindingSource, "SiteSketch", True))

        End With

    End Sub

End Module
