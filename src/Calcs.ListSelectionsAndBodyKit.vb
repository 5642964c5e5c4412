' Fills the main form from a row picked in a club, site or buddy choice dialog, warns when a
' placeholder club, site or log sits in the first row of its grid, and redraws the diver kit
' pictures from the form's check boxes and suit radio buttons. Each selection routine uses the
' dialog's combo-box SelectedIndex directly as the grid row index, passing it through the shared
' aRowNumber, so the combo items must be listed in the same order as the grid rows. The zero
' checks reset and then set the shared ZeroClubExists, ZeroLogExists and ZeroSiteExists flags. The
' kit routines chain: DoHead ends by calling DoBCD, and DoSuit ends by calling DoFeet.
Partial Module Calcs
    Public Sub DoCheckForZeroClub()
        ' The flag is cleared on every call, so it only ever reflects the grid as it is right now.
        ZeroClubExists = False
        ' A RowCount of 0 or 1 skips the test entirely, so a grid holding a single row is never
        ' checked, even if that row is the placeholder.
        If (ClubDetailsDataGridView.RowCount > 1) Then
            ' Only row 0 is examined, so a placeholder club sorted to any other position is not
            ' detected.
            If ClubDetailsDataGridView.Rows.Item(0).Cells("ClubName").Value = "0 New Club" Then
                ZeroClubExists = True
                ' The flag is already set before the box appears. The box offers only an OK button
                ' and blocks until the user dismisses it.
                If MessageBox.Show("A New Sitr Named '0 New Club' Exists" & Environment.NewLine & "Re-Name or Delete The Club Named '0 New Club'.", "Site Named '0 New Club'", MessageBoxButtons.OK, MessageBoxIcon.Information) = Windows.Forms.DialogResult.OK Then

                End If
            End If
        End If
    End Sub

    Public Sub DoClubListSelection()
        With Form1
            ' If nothing is selected, SelectedIndex is -1 and the Rows lookup below throws
            ' ArgumentOutOfRangeException.
            aRowNumber = ClubChoiceDialog.BuddyClubNameComboBox.SelectedIndex
            .BuddyClubNameTextBox.Text = ClubDetailsDataGridView.Rows(aRowNumber).Cells("ClubName").Value
            ' Builds the address as house number and street joined by a comma on the first line,
            ' then town, county, post code and country on their own lines. For example, house 12,
            ' street High St and town Leeds start as "12, High St", a line break, then "Leeds". An
            ' empty cell still contributes its line break, leaving a blank line.
            aBuddyClubAddress = ClubDetailsDataGridView.Rows(aRowNumber).Cells("ClubHouseNumber").Value & ", " & ClubDetailsDataGridView.Rows(aRowNumber).Cells("ClubStreet").Value & Environment.NewLine & ClubDetailsDataGridView.Rows(aRowNumber).Cells("ClubTown").Value & Environment.NewLine & ClubDetailsDataGridView.Rows(aRowNumber).Cells("ClubCounty").Value & Environment.NewLine & ClubDetailsDataGridView.Rows(aRowNumber).Cells("ClubPostCode").Value & Environment.NewLine & ClubDetailsDataGridView.Rows(aRowNumber).Cells("ClubCountry").Value
            .BuddyClubPhoneNumberTextBox.Text = ClubDetailsDataGridView.Rows(aRowNumber).Cells("ClubPhoneNumber").Value
            ' The address is also kept in the shared aBuddyClubAddress, so it remains available
            ' after this call returns.
            .BuddyClubAddressTextBox.Text = aBuddyClubAddress
            .BuddyClubEMailTextBox.Text = ClubDetailsDataGridView.Rows(aRowNumber).Cells("ClubEmail").Value
            .BuddyClubWebPageTextBox.Text = ClubDetailsDataGridView.Rows(aRowNumber).Cells("ClubWebPage").Value
        End With
    End Sub

    Public Sub DoCheckForZeroLog()
        'check if 000000 exists 
        ZeroLogExists = False
        If DiveSiteDataGridView.RowCount > 1 Then
            ' This is a numeric comparison, so the test only matches when the first row's
            ' DiveNumber equals zero.
            If DiveSiteDataGridView.Rows.Item(0).Cells("DiveNumber").Value = 0 Then
                ZeroLogExists = True
                If MessageBox.Show("A New Log Numbered 000000 Exists" & Environment.NewLine & "Re-Number or Delete The Log Numbered 000000.", "Log Numbered 000000", MessageBoxButtons.OK, MessageBoxIcon.Information) = Windows.Forms.DialogResult.OK Then
                End If
            End If
        End If
    End Sub

    Public Sub DoCheckForZeroSite()
        'check if site 0 exists 
        ZeroSiteExists = False
        If SiteDetailsDataGridView.RowCount > 1 Then
            ' Like the club check, only the first row is compared, against the exact text "0 New
            ' Site".
            If SiteDetailsDataGridView.Rows.Item(0).Cells("SiteName").Value = "0 New Site" Then
                ZeroSiteExists = True
                If MessageBox.Show("A New Sitr Named '0 New Site' Exists" & Environment.NewLine & "Re-Name or Delete The Site Named '0 New Site'.", "Site Named '0 New Site'", MessageBoxButtons.OK, MessageBoxIcon.Information) = Windows.Forms.DialogResult.OK Then
                End If
            End If
        End If
    End Sub

    Public Sub DoSiteListSelection()
        ' The same row-index rule as the club selection applies, and -1 when nothing is chosen
        ' makes the lookups below throw.
        aRowNumber = SiteChoiceDialog.DiveSiteNameComboBox.SelectedIndex
        ' Unlike the club selection, each value goes through ToString, so a cell whose Value is
        ' Nothing raises NullReferenceException here.
        Form1.DiveSiteNameTextBox.Text = SiteDetailsDataGridView.Rows.Item(aRowNumber).Cells("SiteName").Value.ToString
        Form1.DiveSiteDiscriptionTextBox.Text = SiteDetailsDataGridView.Rows.Item(aRowNumber).Cells("SiteDetails").Value.ToString
        ' The coordinates and altitude are copied as text, with no numeric parsing or range check.
        Form1.NorthernTextBox.Text = SiteDetailsDataGridView.Rows.Item(aRowNumber).Cells("SiteNorthan").Value.ToString
        Form1.EasternTextBox.Text = SiteDetailsDataGridView.Rows.Item(aRowNumber).Cells("SiteEastern").Value.ToString
        Form1.AltitudeTextBox.Text = SiteDetailsDataGridView.Rows.Item(aRowNumber).Cells("SiteAltatude").Value.ToString
    End Sub

    Public Sub DoBuddyListSelection()
        ' The buddy grid rows must match the order of BuddyComboBox items, because the index is
        ' used unchanged.
        aRowNumber = BuddyChoiceDialog.BuddyComboBox.SelectedIndex
        With Form1
            .BuddyTextBox.Text = BuddyDetailsDataGridView.Rows.Item(aRowNumber).Cells("BuddyFirstAndLastName").Value.ToString
            .BuddyCertificationNumberTextBox.Text = BuddyDetailsDataGridView.Rows.Item(aRowNumber).Cells("BuddyCertificateNumber").Value.ToString
            ' The organization and qualification combo boxes are set through Text, so they are
            ' matched by the stored wording rather than by list position.
            .SiteOganizationComboBox.Text = BuddyDetailsDataGridView.Rows.Item(aRowNumber).Cells("BuddyTrainingOrganization").Value.ToString
            .SiteQualificationComboBox.Text = BuddyDetailsDataGridView.Rows.Item(aRowNumber).Cells("BuddyQualififation").Value.ToString
        End With

    End Sub

    Public Sub DoHead()
        'FrontHead
        Form1.FrontHeadPictureBox.Visible = False
        ' The seven conditions cover every on/off combination of hood, mask and snorkel except
        ' all-off, and they are mutually exclusive, so at most one image is assigned. For example,
        ' hood and snorkel without mask picks FrontHoodSnorkel.
        If Form1.HoodCheckBox.Checked And Form1.MaskCheckBox.Checked And Form1.SnorkelCheckBox.Checked Then
            Form1.FrontHeadPictureBox.Image = My.Resources.FrontHoodMaskSnorkel
            Form1.FrontHeadPictureBox.Visible = True
        End If
        If Form1.HoodCheckBox.Checked And Form1.MaskCheckBox.Checked And Not Form1.SnorkelCheckBox.Checked Then
            Form1.FrontHeadPictureBox.Image = My.Resources.FrontHoodMask
            Form1.FrontHeadPictureBox.Visible = True
        End If
        If Form1.HoodCheckBox.Checked And Not Form1.MaskCheckBox.Checked And Form1.SnorkelCheckBox.Checked Then
            Form1.FrontHeadPictureBox.Image = My.Resources.FrontHoodSnorkel
            Form1.FrontHeadPictureBox.Visible = True
        End If
        If Form1.HoodCheckBox.Checked And Not Form1.MaskCheckBox.Checked And Not Form1.SnorkelCheckBox.Checked Then
            Form1.FrontHeadPictureBox.Image = My.Resources.FrontHood
            Form1.FrontHeadPictureBox.Visible = True
        End If
        If Not Form1.HoodCheckBox.Checked And Form1.MaskCheckBox.Checked And Not Form1.SnorkelCheckBox.Checked Then
            Form1.FrontHeadPictureBox.Image = My.Resources.FrontMask
            Form1.FrontHeadPictureBox.Visible = True
        End If
        If Not Form1.HoodCheckBox.Checked And Form1.MaskCheckBox.Checked And Form1.SnorkelCheckBox.Checked Then
            Form1.FrontHeadPictureBox.Image = My.Resources.FrontMaskSnorkel
            Form1.FrontHeadPictureBox.Visible = True
        End If
        If Not Form1.HoodCheckBox.Checked And Not Form1.MaskCheckBox.Checked And Form1.SnorkelCheckBox.Checked Then
            Form1.FrontHeadPictureBox.Image = My.Resources.FrontSnorkel
            Form1.FrontHeadPictureBox.Visible = True
        End If

        'BackHead
        Form1.BackHeadPictureBox.Visible = False
        If Form1.HoodCheckBox.Checked And Form1.MaskCheckBox.Checked And Form1.SnorkelCheckBox.Checked Then
            Form1.BackHeadPictureBox.Image = My.Resources.BackHoodMaskSnorkel
            Form1.BackHeadPictureBox.Visible = True
        End If
        If Form1.HoodCheckBox.Checked And Form1.MaskCheckBox.Checked And Not Form1.SnorkelCheckBox.Checked Then
            Form1.BackHeadPictureBox.Image = My.Resources.BackHoodMask
            Form1.BackHeadPictureBox.Visible = True
        End If
        If Form1.HoodCheckBox.Checked And Not Form1.MaskCheckBox.Checked And Form1.SnorkelCheckBox.Checked Then
            Form1.BackHeadPictureBox.Image = My.Resources.BackHoodSnokel
            Form1.BackHeadPictureBox.Visible = True
        End If
        If Form1.HoodCheckBox.Checked And Not Form1.MaskCheckBox.Checked And Not Form1.SnorkelCheckBox.Checked Then
            Form1.BackHeadPictureBox.Image = My.Resources.BackHood
            Form1.BackHeadPictureBox.Visible = True
        End If
        If Not Form1.HoodCheckBox.Checked And Form1.MaskCheckBox.Checked And Not Form1.SnorkelCheckBox.Checked Then
            Form1.BackHeadPictureBox.Image = My.Resources.BackMask
            Form1.BackHeadPictureBox.Visible = True
        End If
        If Not Form1.HoodCheckBox.Checked And Form1.MaskCheckBox.Checked And Form1.SnorkelCheckBox.Checked Then
            Form1.BackHeadPictureBox.Image = My.Resources.BackMaskSnorkel
            Form1.BackHeadPictureBox.Visible = True
        End If
        If Not Form1.HoodCheckBox.Checked And Not Form1.MaskCheckBox.Checked And Form1.SnorkelCheckBox.Checked Then
            Form1.BackHeadPictureBox.Image = My.Resources.BackSnorkel
            Form1.BackHeadPictureBox.Visible = True
        End If
        ' Runs after both head pictures are settled, so every head change is followed by DoBCD.
        DoBCD()
    End Sub

    Public Sub DoSuit()
        ' Only suit 5 allows thermals and also forces boots on. Any other suit disables thermals
        ' and unticks them, so they cannot stay selected.
        If Form1.DiveSuitRadioButton5.Checked = True Then
            Form1.ThermalsCheckBox.Enabled = True
            Form1.BootsCheckBox.Checked = True
        Else
            Form1.ThermalsCheckBox.Enabled = False
            Form1.ThermalsCheckBox.Checked = False
        End If
        ' A default background is set first; whichever suit radio button is checked overwrites it.
        ' Suit 4 maps to Background5 and suit 5 to Background4.
        Form1.KitPanel.BackgroundImage = My.Resources.Resources.Background1
        If Form1.DiveSuitRadioButton1.Checked = True Then
            Form1.KitPanel.BackgroundImage = My.Resources.Resources.Background1
        End If
        If Form1.DiveSuitRadioButton2.Checked = True Then
            Form1.KitPanel.BackgroundImage = My.Resources.Resources.Background2
        End If
        If Form1.DiveSuitRadioButton3.Checked = True Then
            Form1.KitPanel.BackgroundImage = My.Resources.Resources.Background3
        End If
        If Form1.DiveSuitRadioButton4.Checked = True Then
            Form1.KitPanel.BackgroundImage = My.Resources.Resources.Background5
        End If
        If Form1.DiveSuitRadioButton5.Checked = True Then
            Form1.KitPanel.BackgroundImage = My.Resources.Resources.Background4
        End If
        ' Called last so that boots forced on for suit 5 show in the feet pictures straight away.
        DoFeet()
    End Sub

    Public Sub DoHands()
        'FrontHands
        Form1.FrontRHandPictureBox.Visible = False
        Form1.FrontLHandPictureBox.Visible = False
        If Form1.GlovesCheckBox.Checked Then
            Form1.FrontRHandPictureBox.Image = My.Resources.FrontRHandGlove
            Form1.FrontLHandPictureBox.Image = My.Resources.FrontLHandGlove
            Form1.FrontRHandPictureBox.Visible = True
            Form1.FrontLHandPictureBox.Visible = True
        End If
        ' Tested after gloves, so when both boxes are checked the mitten images overwrite the
        ' glove images.
        If Form1.MittensCheckBox.Checked Then
            Form1.FrontRHandPictureBox.Image = My.Resources.FrontRHandMitten
            Form1.FrontLHandPictureBox.Image = My.Resources.FrontLHandMitten
            Form1.FrontRHandPictureBox.Visible = True
            Form1.FrontLHandPictureBox.Visible = True
        End If

        'BackHands
        Form1.BackRHandPictureBox.Visible = False
        Form1.BackLHandPictureBox.Visible = False
        If Form1.GlovesCheckBox.Checked Then
            Form1.BackRHandPictureBox.Image = My.Resources.BackRHandGlove
            Form1.BackLHandPictureBox.Image = My.Resources.BackLHandGlove
            Form1.BackRHandPictureBox.Visible = True
            Form1.BackLHandPictureBox.Visible = True
        End If
        If Form1.MittensCheckBox.Checked Then
            Form1.BackRHandPictureBox.Image = My.Resources.BackRHandMitten
            Form1.BackLHandPictureBox.Image = My.Resources.BackLHandMitten
            Form1.BackRHandPictureBox.Visible = True
            Form1.BackLHandPictureBox.Visible = True
        End If
    End Sub

    Public Sub DoKnife()
        ' The front and back knife pictures are always shown or hidden together; no image is
        ' assigned here, so each keeps whatever image it already has.
        If Form1.KnifeCheckBox.Checked Then
            Form1.FrontNifePictureBox.Visible = True
            Form1.BackNifePictureBox.Visible = True
        Else
            Form1.FrontNifePictureBox.Visible = False
            Form1.BackNifePictureBox.Visible = False
        End If
    End Sub

    Public Sub DoFeet()
        'FrontFeet
        Form1.FrontFeetPictureBox.Visible = False
        ' The three conditions are mutually exclusive: boots only, fins only, or both, which picks
        ' the combined image.
        If Form1.BootsCheckBox.Checked And Not Form1.FinsCheckBox.Checked Then
            Form1.FrontFeetPictureBox.Image = My.Resources.FrontBoots
            Form1.FrontFeetPictureBox.Visible = True
        End If
        If Not Form1.BootsCheckBox.Checked And Form1.FinsCheckBox.Checked Then
            Form1.FrontFeetPictureBox.Image = My.Resources.FrontFins
            Form1.FrontFeetPictureBox.Visible = True
        End If
        If Form1.BootsCheckBox.Checked And Form1.FinsCheckBox.Checked Then
            Form1.FrontFeetPictureBox.Image = My.Resources.FrontBootsFins
            Form1.FrontFeetPictureBox.Visible = True
        End If

        'BackFeet
        Form1.BackFeetPictureBox.Visible = False
        If Form1.BootsCheckBox.Checked And Not Form1.FinsCheckBox.Checked Then
            Form1.BackFeetPictureBox.Image = My.Resources.BackBoots
            Form1.BackFeetPictureBox.Visible = True
        End If
        If Not Form1.BootsCheckBox.Checked And Form1.FinsCheckBox.Checked Then
            Form1.BackFeetPictureBox.Image = My.Resources.BackFins
            Form1.BackFeetPictureBox.Visible = True
        End If
        If Form1.BootsCheckBox.Checked And Form1.FinsCheckBox.Checked Then
            Form1.BackFeetPictureBox.Image = My.Resources.BackBootsFins
            Form1.BackFeetPictureBox.Visible = True
        End If
    End Sub

End Module
