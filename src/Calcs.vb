' Restores the saved preferences into the main form and into module-level variables, and builds
' the shared fonts, day suffixes and drawing paths used when printing the log. DoLoadSettings
' reads My.Settings, writes a default back when a value is missing or not one of the allowed
' choices, and pushes each value into Form1's controls. Later steps depend on earlier ones: the
' organization combo must be selected before its text is read, and the page margins must be set
' before the page-edge paths are measured from them. It needs UserDetailsDataGridView to have a
' current row, and it ends by handing off to the lock, kit, tool tip and log number routines.
Imports System.IO
Imports System.Data.Sql
Imports System.Data.SqlServerCe
Imports System.Drawing.Printing
Imports Microsoft.Win32
Imports System.Drawing.Drawing2D

Partial Module Calcs
    'reload settings
    Public Sub DoLoadSettings()
        Call DoPannelLocation()

        ' The stored index must be valid for the combo's items, because the name on the next lines
        ' is read back from the combo's Text after selection, not from settings.
        aOrganizationIndex = My.Settings.Organization
        Form1.SetOrganizationTrainingComboBox.SelectedIndex = aOrganizationIndex
        aOrganizationName = Form1.SetOrganizationTrainingComboBox.Text

        Form1.PrintAllOrgTrainingButton.Text = "Print All " & aOrganizationName & " Training"
        ' The button takes the qualification label's text as it stands at load time.
        Form1.PrintTrainingButton.Text = "Print " & Form1.QualificationLabel.Text

        Call DoDiveOrganization()
        'enable org
        If Form1.EnOrgPictureBox.Enabled = True Then
            Form1.EnOrgPictureBox.Image = My.Resources.Green_Lamp
            Form1.ChosenOrganizationLabel.ForeColor = Color.Green
        Else
            Form1.EnOrgPictureBox.Image = My.Resources.Red_Lamp
            Form1.ChosenOrganizationLabel.ForeColor = Color.Red
        End If

        'mesurement
        If My.Settings.ChosenMesurement <> "Metric" And My.Settings.ChosenMesurement <> "Imperial" Then
            My.Settings.ChosenMesurement = "Metric"
        End If
        aChosenMesurement = My.Settings.ChosenMesurement
        If aChosenMesurement = "Metric" Then
            Form1.SetMesurementRadioButton1.Checked = True
            Call DoMetricMesurement()
        End If
        If aChosenMesurement = "Imperial" Then
            Form1.SetMesurementRadioButton2.Checked = True
            Call DoImperialMesurement()
        End If

        'set user names
        If IsDBNull(UserDetailsDataGridView.CurrentRow.Cells("FirstName").Value) = False Then
            aFirstName = UserDetailsDataGridView.CurrentRow.Cells("FirstName").Value
        End If
        If IsDBNull(UserDetailsDataGridView.CurrentRow.Cells("LastName").Value) = False Then
            aLastName = UserDetailsDataGridView.CurrentRow.Cells("LastName").Value
        End If
        aUserName = aFirstName & " " & aLastName
        Form1.UserNameTextLabel.Text = aUserName

        'set DiveBuddy serial number
        If IsDBNull(UserDetailsDataGridView.CurrentRow.Cells("SerialNumber").Value) = False Then
            aSerialNumber = UserDetailsDataGridView.CurrentRow.Cells("SerialNumber").Value
        End If

        'flags
        If My.Settings.ChosenFlag <> "UKFlag" And My.Settings.ChosenFlag <> "USFlag" Then
            My.Settings.ChosenFlag = "UKFlag"
        End If
        aChosenFlag = My.Settings.ChosenFlag
        With Form1
            If aChosenFlag = "UKFlag" Then
                .FlagRadioButton1.Checked = True
                Call DoSetUKFlag()
            End If
            If aChosenFlag = "USFlag" Then
                .FlagRadioButton2.Checked = True
                Call DoSetUSFlag()
            End If
        End With

        ' An empty manufacturer falls back to Oceanic, which also leaves the user name controls
        ' disabled below.
        If My.Settings.DiveComputerManufacturer <> "" Then
            aComputerMake = My.Settings.DiveComputerManufacturer
            Form1.DiveComputerMakesComboBox.Text = aComputerMake
        Else
            aComputerMake = "Oceanic"
            Form1.DiveComputerMakesComboBox.Text = aComputerMake
        End If

        ' Only the exact text Suunto enables the user name label and field.
        If aComputerMake = "Suunto" Then
            Form1.UserNameLabelLabel.Enabled = True
            Form1.UserNameLabel.Enabled = True
        Else
            Form1.UserNameLabelLabel.Enabled = False
            Form1.UserNameLabel.Enabled = False
        End If

        ' An empty model falls back to Pro Plus 2, matching the Oceanic default above.
        If My.Settings.DiveComputerModel <> "" Then
            aComputerModel = My.Settings.DiveComputerModel
            Form1.DiveComputerModelComboBox.Text = aComputerModel
        Else
            aComputerModel = "Pro Plus 2"
            Form1.DiveComputerModelComboBox.Text = aComputerModel
        End If

        If My.Settings.DatabaseUserName <> "" Then
            aDatabaseUserName = My.Settings.DatabaseUserName
            Form1.UserNameLabel.Text = aDatabaseUserName
        Else
            aDatabaseUserName = "Example Diver"
            Form1.UserNameLabel.Text = aDatabaseUserName
        End If

        ' The setting is compared with an empty string; when it is empty the ID falls back to 1.
        If My.Settings.SuuntoUserID <> "" Then
            aSuuntoUserID = My.Settings.SuuntoUserID
        Else
            aSuuntoUserID = 1
        End If

        ' Comparing with Nothing treats a zero or empty stored value as unset, so such a value
        ' becomes 1.
        If My.Settings.ComputerID <> Nothing Then
            aComputerModelID = My.Settings.ComputerID
        Else
            aComputerModelID = 1
        End If

        ' As above, a zero or empty stored length is replaced with 16.
        If My.Settings.DiveSampleLength <> Nothing Then
            aDiveSampleLength = My.Settings.DiveSampleLength
        Else
            aDiveSampleLength = 16
        End If

        ' Copied with no fallback, so an empty setting gives an empty sync path.
        aPDASyncFileName = My.Settings.aPDASyncFilePath

        ' The dialog is bound to the log document, and its page settings come from settings when
        ' saved ones exist.
        With aPageSetupDialog1
            .Document = Form1.LogPrintDocument
            If My.Settings.DiveLogPageSettings Is Nothing Then
                .PageSettings = .PageSettings
            Else
                .PageSettings = My.Settings.DiveLogPageSettings
            End If

            ' Whichever page settings were chosen, their margins are overwritten with the module
            ' margin values; Margins are in hundredths of an inch.
            .PageSettings.Margins.Top = aTopMargin
            .PageSettings.Margins.Left = aLeftMargin
            .PageSettings.Margins.Right = aRightMargin
            .PageSettings.Margins.Bottom = aBottomMargin
        End With

        ' Without saved printer settings, the document uses the printer settings held by the page
        ' setup dialog.
        If My.Settings.DiveLogPrinterSettings Is Nothing Then
            Form1.LogPrintDocument.PrinterSettings = aPageSetupDialog1.PrinterSettings
        Else
            Form1.LogPrintDocument.PrinterSettings = My.Settings.DiveLogPrinterSettings
        End If

        ' This must precede the path code below, which reads the margins back through
        ' DefaultPageSettings.
        Form1.LogPrintDocument.DefaultPageSettings = aPageSetupDialog1.PageSettings
        Form1.TextBox1.Text = aPageSetupDialog1.PageSettings.ToString

        ' Near places text at the start of the layout rectangle, which is the left side for
        ' left-to-right text.
        FormatTextLeft.Alignment = StringAlignment.Near
        ' Center alignment places text in the middle of the layout rectangle.
        FormatTextCenter.Alignment = StringAlignment.Center

        ' Miter joins give sharp corners where the wave segments meet.
        DarkBlueFelt.LineJoin = LineJoin.Miter
        GrayShadow.LineJoin = LineJoin.Miter
        ' normal bottom wavey path
        With Path1a
            .Reset()
            .AddLine(0, 3, 166, 3) 'normal 1..2
            .AddLine(122, 109, 271, 109) 'normal 3..4
            .AddLine(316, 3, 361, 3) 'normal 5..6
        End With
        'normal bottom wavey path shadow
        With Path2a
            .Reset()
            .AddLine(3, 6, 169, 6) 'normal shadow 1..2
            .AddLine(125, 112, 274, 112) 'normal shadow 3..4
            .AddLine(319, 6, 364, 6) 'normal shadow 5..6
        End With

        'repetative bottom wavey path
        With Path3a
            .Reset()
            .AddLine(0, 3, 166, 3) 'repetative 1..2
            .AddLine(122, 109, 189, 109) 'repetative 3..4
            .AddLine(198, 84, 240, 84) '5..6
            .AddLine(250, 59, 292, 59) '7..8
            .AddLine(313, 3, 361, 3) 'repetative 9..10
        End With
        'repetative bottom wavey path shadow
        With Path4a
            .Reset()
            .AddLine(3, 6, 169, 6) 'repetative shadow 1..2
            .AddLine(125, 112, 192, 112) 'repetative shadow 3..4
            .AddLine(201, 87, 243, 87) '5..6
            .AddLine(253, 62, 295, 62) '7..8
            .AddLine(316, 6, 364, 6) 'repetative shadow 9..10
        End With

        ' Two joined edges measured from the current margins: a horizontal line at y = 827 minus
        ' the top margin, then a vertical line at x = 551 minus the left margin up to y 0. With
        ' both margins at 50 that is y 777 and x 501.
        With aPageLayoutPath
            .Reset()
            .AddLine(0, 827 - Form1.LogPrintDocument.DefaultPageSettings.Margins.Top, 551 - Form1.LogPrintDocument.DefaultPageSettings.Margins.Left, 827 - Form1.LogPrintDocument.DefaultPageSettings.Margins.Top) 'Top
            .AddLine(551 - Form1.LogPrintDocument.DefaultPageSettings.Margins.Left, 827 - Form1.LogPrintDocument.DefaultPageSettings.Margins.Top, 551 - Form1.LogPrintDocument.DefaultPageSettings.Margins.Left, 0) 'Right 
        End With

        ' The same vertical edge as the second line of the layout path, on its own.
        With aPageRightEdgePath
            .Reset()
            .AddLine(551 - Form1.LogPrintDocument.DefaultPageSettings.Margins.Left, 827 - Form1.LogPrintDocument.DefaultPageSettings.Margins.Top, 551 - Form1.LogPrintDocument.DefaultPageSettings.Margins.Left, 0) 'Right 
        End With

        ' The same horizontal edge as the first line of the layout path, on its own.
        With aPageBottomEdgePath
            .Reset()
            .AddLine(0, 827 - Form1.LogPrintDocument.DefaultPageSettings.Margins.Top, 551 - Form1.LogPrintDocument.DefaultPageSettings.Margins.Left, 827 - Form1.LogPrintDocument.DefaultPageSettings.Margins.Top) 'Top
        End With

        ' Built around (0,0): a circle of radius 10, then horizontal and vertical cross lines
        ' reaching 12 either side. Because the figure stays open, each added piece is joined to
        ' the end of the one before.
        With aPunchHolePath
            .Reset()
            .AddArc(-10, -10, 20, 20, 0, 360) 'circle 
            .AddLine(-12, 0, 12, 0)
            .AddLine(0, 0, 0, -12)
            .AddLine(0, -12, 0, 12)
        End With

        'Set the Panels back
        With Form1
            .SitePanel.Height = 450
            .SitePanel.Width = 600
            .KitPanel.Height = 450
            .KitPanel.Width = 600
            .ProfilePanel.Height = 450
            .ProfilePanel.Width = 600
            .PrintPanel.Height = 450
            .PrintPanel.Width = 600
            .ImportPanel.Height = 450
            .ImportPanel.Width = 600
            .DownloaddPanel.Height = 450
            .DownloaddPanel.Width = 600
            .PhotosPanel.Height = 450
            .PhotosPanel.Width = 600
            .TrainingPanel.Height = 493
            .TrainingPanel.Width = 762
            .TrainingPanel.Visible = False
            .EquipmentPanel.Height = 493
            .EquipmentPanel.Width = 762
            .EquipmentPanel.Visible = False
            .BuddyPanel.Height = 493
            .BuddyPanel.Width = 762
            .BuddyPanel.Visible = False
            .ClubPannel.Height = 493
            .ClubPannel.Width = 762
            .ClubPannel.Visible = False
            .SitePannel.Height = 493
            .SitePannel.Width = 762
            .SitePannel.Visible = False
            .SettingsPanel.Height = 493
            .SettingsPanel.Width = 762
            .SettingsPanel.Visible = False
        End With

        ' Only the exact value IExplore.exe selects the first option and disables the browse
        ' button.
        If My.Settings.aChosenInternetExplorer = "IExplore.exe" Then
            aExplorerChoice = "IExplore.exe"
            Form1.ExplorerLocationLabel.Text = aExplorerChoice
            Form1.ExplorerRadioButton1.Checked = True
            Form1.ChoseExplorerButton.Enabled = False
        Else
            ' The location label ends up showing the saved browser name, because the second
            ' assignment replaces the path. When the saved path is empty or the file does not
            ' exist, the choice falls back to IExplore.exe, but the second radio button is still
            ' checked.
            Form1.ExplorerLocationLabel.Text = My.Settings.aChosenInternetExplorer
            aExplorerChoice = My.Settings.aChosenInternetExplorer
            aExplorerName = My.Settings.aChosenWebBrowserName
            Form1.ExplorerLocationLabel.Text = aExplorerName
            If FileIO.FileSystem.FileExists(aExplorerChoice) = True Then
            Else
                aExplorerChoice = "IExplore.exe"
            End If
            Form1.ExplorerRadioButton2.Checked = True
            Form1.ChoseExplorerButton.Enabled = True
        End If

        'add tool tips
        Call DoProfileBottomTimeLock() 'lock Bottom Time Button
        ' These run after the settings above, so they see the restored values; DoToolTips is the
        ' routine below.
        Call DoDisableKitDetails()
        Call DoToolTips()
        Call DoLastLogNumber()
    End Sub

    ''' <summary>
    ''' Builds the ordinal suffix table indexed by day of month, so day 22 gives 22nd and days 11 to
    ''' 13 give th. Index 0 is never set, and index 32 is set, so aDateAppend needs an upper bound
    ''' of at least 32.
    ''' </summary>
    Public Sub DoDayNumberAppend()
        aDateAppend(1) = "st"
        aDateAppend(2) = "nd"
        aDateAppend(3) = "rd"
        aDateAppend(4) = "th"
        aDateAppend(5) = "th"
        aDateAppend(6) = "th"
        aDateAppend(7) = "th"
        aDateAppend(8) = "th"
        aDateAppend(9) = "th"
        aDateAppend(10) = "th"
        aDateAppend(11) = "th"
        aDateAppend(12) = "th"
        aDateAppend(13) = "th"
        aDateAppend(14) = "th"
        aDateAppend(15) = "th"
        aDateAppend(16) = "th"
        aDateAppend(17) = "th"
        aDateAppend(18) = "th"
        aDateAppend(19) = "th"
        aDateAppend(20) = "th"
        aDateAppend(21) = "st"
        aDateAppend(22) = "nd"
        aDateAppend(23) = "rd"
        aDateAppend(24) = "th"
        aDateAppend(25) = "th"
        aDateAppend(26) = "th"
        aDateAppend(27) = "th"
        aDateAppend(28) = "th"
        aDateAppend(29) = "th"
        aDateAppend(30) = "th"
        aDateAppend(31) = "st"
        aDateAppend(32) = "nd"
    End Sub

    ''' <summary>
    ''' Delays are in milliseconds: a tip appears after one second of hovering, stays five seconds,
    ''' and takes 100 ms between controls. ShowAlways shows tips even while the form is inactive.
    ''' Calling SetToolTip again on a control replaces its text, so running this more than once does
    ''' not stack tips.
    ''' </summary>
    Public Sub DoToolTips()
        With Form1
            .aToolTips.AutoPopDelay = 5000
            .aToolTips.InitialDelay = 1000
            .aToolTips.ReshowDelay = 100
            .aToolTips.ShowAlways = True
            .aToolTips.IsBalloon = True

            .aToolTips.SetToolTip(.NewDatabasButton, "Create A New Dive Log's Database")
            .aToolTips.SetToolTip(.SaveDatabaseButton, "Save Current Database")
            .aToolTips.SetToolTip(.OpenDatabaseButton, "Open A Different Dive Log's Database")
            .aToolTips.SetToolTip(.TrainingPannelButton, "View / Edit Training Database")
            .aToolTips.SetToolTip(.EquipmentPannelButton, "View / Edit Equipment Database")
            .aToolTips.SetToolTip(.BuddyPannelButton, "View / Edit Buddy Details Database")
            .aToolTips.SetToolTip(.ClubPannelButton, "View / Edit Clubs Database")
            .aToolTips.SetToolTip(.SitePannelButton, "View / Edit Dive Sites Database")
            ' Button1 gets only spaces as its tip.
            .aToolTips.SetToolTip(.Button1, "   ")
            .aToolTips.SetToolTip(.SettingsPannelButton, "View / Edit Preferences")
            .aToolTips.SetToolTip(.EmailButton, "Send Me An E-Mail")
            .aToolTips.SetToolTip(.HelpPannelButton, "Open Web Page")

            .aToolTips.SetToolTip(.ChooseSiteButton, "Select Site From Database")
            .aToolTips.SetToolTip(.WebLocationButton, "Show In Google Earth")
            .aToolTips.SetToolTip(.ChooseBuddyButton, "Select Buddy From Database")
            .aToolTips.SetToolTip(.CopyPSiteDiscriptionButton, "Copy Description from Previous Log")
            .aToolTips.SetToolTip(.CopyPSiteNotesButton, "Copy Notes from Previous Log")
            .aToolTips.SetToolTip(.LockBTButtonPictureBox, "Lock / UnLock Total Bottom Time")

            .aToolTips.SetToolTip(.PrintLogButton, "Print")
            .aToolTips.SetToolTip(.DatabaseLocationButton, "Locate Database")

            .aToolTips.SetToolTip(.SiteMapButton1, "Show In Google Earth")
            .aToolTips.SetToolTip(.SiteMapButton2, "Show In Google Earth")
            .aToolTips.SetToolTip(.SiteMailToButton, "Send E-Mail")
            .aToolTips.SetToolTip(.SiteWebLinkButton, "Open Web Page")

            .aToolTips.SetToolTip(.ClubMapButton, "Show In Google Earth")
            .aToolTips.SetToolTip(.ClubMailToButton, "Send E-Mail")
            .aToolTips.SetToolTip(.ClubWebLinkButton, "Open Web Page")

            .aToolTips.SetToolTip(.BuddyMapButton, "Show In Google Earth")
            .aToolTips.SetToolTip(.BuddyMailToButton, "Send E-Mail")
            .aToolTips.SetToolTip(.BuddyWebLinkButton, "Open Web Page")

            .aToolTips.SetToolTip(.ChooseClubButton, "Select Club From Database")

            .aToolTips.SetToolTip(.PreviewBuddyDetailsButton, "Print Preview")
            .aToolTips.SetToolTip(.PreviewBuddyListButton, "Print Preview")
            .aToolTips.SetToolTip(.TrainingPreviewButton, "Print Preview")
            .aToolTips.SetToolTip(.AllTrainingPreviewButton, "Print Preview")
            .aToolTips.SetToolTip(.LogCoverPreviewButton, "Print Preview")
            .aToolTips.SetToolTip(.KitPreviewButton, "Print Preview")
            .aToolTips.SetToolTip(.KitAllListPreviewButton, "Print Preview")
            .aToolTips.SetToolTip(.KitDefaultListPreviewButton, "Print Preview")
            .aToolTips.SetToolTip(.PrintKitCheckListPreviewButton, "Print Preview")
            .aToolTips.SetToolTip(.ClubPreviewButton, "Print Preview")
            .aToolTips.SetToolTip(.ClubListPreviewButton, "Print Preview")
            .aToolTips.SetToolTip(.SitePreviewButton, "Print Preview")
            .aToolTips.SetToolTip(.SiteListPreviewButton, "Print Preview")
            .aToolTips.SetToolTip(.SiteScetchPreviewButton, "Print Preview")

        End With
    End Sub


    ''' <summary>
    ''' Each call creates new Font objects and assigns them to the shared font variables. Sizes are
    ''' in points, the Font default, so the explicit GraphicsUnit.Point on the three larger fonts
    ''' gives the same result. Style follows the constructor, not the variable name: aFont7R is
    ''' italic, and aFont20 is bold.
    ''' </summary>
    Public Sub DoResetFonts()
        aFont4 = New Font("Arial", 4, FontStyle.Regular)
        aFont6 = New Font("Arial", 6, FontStyle.Regular)
        aFont7R = New Font("Arial", 7, FontStyle.Italic)
        aFont8 = New Font("Arial", 8, FontStyle.Regular)
        aFont10 = New Font("Arial", 10, FontStyle.Regular)
        aFont12 = New Font("Arial", 12, FontStyle.Regular)
        aFont14b = New Font("Arial", 14, FontStyle.Bold)
        aFont18 = New Font("Arial", 18, FontStyle.Regular)
        aFont18b = New Font("Arial", 18, FontStyle.Bold)
        aFont20 = New Font("Arial", 20, FontStyle.Bold, GraphicsUnit.Point)
        aFont25b = New Font("Arial", 25, FontStyle.Bold, GraphicsUnit.Point)
        aFont50b = New Font("Arial", 50, FontStyle.Bold, GraphicsUnit.Point)
        aBoxLabelFont = New Font("Arial", 10, FontStyle.Italic)
        aTinyLabelFont = New Font("Arial", 6, FontStyle.Italic)
        aBoxLabelFont8i = New Font("Arial", 8, FontStyle.Italic)
        aBoxLabelFontR = New Font("Arial", 10, FontStyle.Regular)
        aBoxFillFont = New Font("Arial", 12, FontStyle.Bold)
    End Sub

End Module
