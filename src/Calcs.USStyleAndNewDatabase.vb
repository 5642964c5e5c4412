' Switches the main form to US conventions (City/State/Zip labels, US flag images, month-first
' date formats), recomputes running dive-time totals by stepping through every dive record with
' the binding navigator, and prepares a new database by copying template files from the
' application folder. All three subs work through the default Form1 instance and module-level
' variables rather than parameters or return values. DoNewDatabase copies the main template onto
' aDataFileName, so that variable must hold the destination path before the call. It then copies
' each of the five companion files (buddies, clubs, sites, training, kit) only when its stored
' settings path no longer points to an existing file.
Partial Module Calcs


    ''' <summary>
    ''' Only writes display properties; no data or settings are changed, so it can be called
    ''' repeatedly with the same result.
    ''' </summary>
    Public Sub DoSetUSFlag()
        ' The kit check box image changes only when the box is ticked; an unticked box keeps
        ' whatever image it already had.
        If Form1.DiveKitCheckBox15.Checked = True Then
            Form1.DiveKitCheckBox15.Image = My.Resources.dive_flag_US_animated_s_1
        End If
        'Pass the text to the Main forms Labels
        With Form1
            ' The Buddy, Site and Club panels each get the same three captions, so a new address
            ' panel needs its own three lines here to follow the US style.
            .BuddyTownLabel.Text = "City:"
            .BuddyCountyLabel.Text = "State:"
            .BuddyPostCodeLabel.Text = "Zip Code"
            .SiteTownLabel.Text = "City:"
            .SiteCountyLabel.Text = "State:"
            .SitePostCodeLabel.Text = "Zip Code"
            .ClubTownLabel.Text = "City:"
            .ClubCountyLabel.Text = "State:"
            .ClubPostCodeLabel.Text = "Zip Code"
            .FlagPictureBox.Image = My.Resources.dive_flag_US_animated_s_1
            'USA datetimepickers
            .DiveDateTimePicker.CustomFormat = "MMMM dd   yyyy"

            ' The kit pickers show the month and day as two-digit numbers separated by double
            ' spaces, month first.
            .KitPurchasedDateTimePicker.CustomFormat = "MM  dd  yyyyy"
            .KitDispossessedDateTimePicker.CustomFormat = "MM  dd  yyyyy"
            .KitLastVisDateTimePicker.CustomFormat = "MM  dd  yyyyy"
            .KitNextVisDateTimePicker.CustomFormat = "MM  dd  yyyyy"
            .KitLastMecDateTimePicker.CustomFormat = "MM  dd  yyyyy"
            .KitNextMecDateTimePicker.CustomFormat = "MM  dd  yyyyy"
            .KitLastSerDateTimePicker.CustomFormat = "MM  dd  yyyyy"
            .KitNextSerDateTimePicker.CustomFormat = "MM  dd  yyyyy"

            ' The Spec pickers run from 01 to 26. The qualification groups below run from 01 to
            ' 15. A picker added to any group keeps its old format unless a line is added here.
            .SpecDateTimePicker01.CustomFormat = "MM  dd  yyyyy"
            .SpecDateTimePicker02.CustomFormat = "MM  dd  yyyyy"
            .SpecDateTimePicker03.CustomFormat = "MM  dd  yyyyy"
            .SpecDateTimePicker04.CustomFormat = "MM  dd  yyyyy"
            .SpecDateTimePicker05.CustomFormat = "MM  dd  yyyyy"
            .SpecDateTimePicker06.CustomFormat = "MM  dd  yyyyy"
            .SpecDateTimePicker07.CustomFormat = "MM  dd  yyyyy"
            .SpecDateTimePicker08.CustomFormat = "MM  dd  yyyyy"
            .SpecDateTimePicker09.CustomFormat = "MM  dd  yyyyy"
            .SpecDateTimePicker10.CustomFormat = "MM  dd  yyyyy"
            .SpecDateTimePicker11.CustomFormat = "MM  dd  yyyyy"
            .SpecDateTimePicker12.CustomFormat = "MM  dd  yyyyy"
            .SpecDateTimePicker13.CustomFormat = "MM  dd  yyyyy"
            .SpecDateTimePicker14.CustomFormat = "MM  dd  yyyyy"
            .SpecDateTimePicker15.CustomFormat = "MM  dd  yyyyy"
            .SpecDateTimePicker16.CustomFormat = "MM  dd  yyyyy"
            .SpecDateTimePicker17.CustomFormat = "MM  dd  yyyyy"
            .SpecDateTimePicker18.CustomFormat = "MM  dd  yyyyy"
            .SpecDateTimePicker19.CustomFormat = "MM  dd  yyyyy"
            .SpecDateTimePicker20.CustomFormat = "MM  dd  yyyyy"
            .SpecDateTimePicker21.CustomFormat = "MM  dd  yyyyy"
            .SpecDateTimePicker22.CustomFormat = "MM  dd  yyyyy"
            .SpecDateTimePicker23.CustomFormat = "MM  dd  yyyyy"
            .SpecDateTimePicker24.CustomFormat = "MM  dd  yyyyy"
            .SpecDateTimePicker25.CustomFormat = "MM  dd  yyyyy"
            .SpecDateTimePicker26.CustomFormat = "MM  dd  yyyyy"

            ' Cave qualification pickers share the kit pickers' month-first format string.
            .CavQualDateTimePicker01.CustomFormat = "MM  dd  yyyyy"
            .CavQualDateTimePicker02.CustomFormat = "MM  dd  yyyyy"
            .CavQualDateTimePicker03.CustomFormat = "MM  dd  yyyyy"
            .CavQualDateTimePicker04.CustomFormat = "MM  dd  yyyyy"
            .CavQualDateTimePicker05.CustomFormat = "MM  dd  yyyyy"
            .CavQualDateTimePicker06.CustomFormat = "MM  dd  yyyyy"
            .CavQualDateTimePicker07.CustomFormat = "MM  dd  yyyyy"
            .CavQualDateTimePicker08.CustomFormat = "MM  dd  yyyyy"
            .CavQualDateTimePicker09.CustomFormat = "MM  dd  yyyyy"
            .CavQualDateTimePicker10.CustomFormat = "MM  dd  yyyyy"
            .CavQualDateTimePicker11.CustomFormat = "MM  dd  yyyyy"
            .CavQualDateTimePicker12.CustomFormat = "MM  dd  yyyyy"
            .CavQualDateTimePicker13.CustomFormat = "MM  dd  yyyyy"
            .CavQualDateTimePicker14.CustomFormat = "MM  dd  yyyyy"
            .CavQualDateTimePicker15.CustomFormat = "MM  dd  yyyyy"

            ' Tec qualification pickers use the same format string.
            .TecQualDateTimePicker01.CustomFormat = "MM  dd  yyyyy"
            .TecQualDateTimePicker02.CustomFormat = "MM  dd  yyyyy"
            .TecQualDateTimePicker03.CustomFormat = "MM  dd  yyyyy"
            .TecQualDateTimePicker04.CustomFormat = "MM  dd  yyyyy"
            .TecQualDateTimePicker05.CustomFormat = "MM  dd  yyyyy"
            .TecQualDateTimePicker06.CustomFormat = "MM  dd  yyyyy"
            .TecQualDateTimePicker07.CustomFormat = "MM  dd  yyyyy"
            .TecQualDateTimePicker08.CustomFormat = "MM  dd  yyyyy"
            .TecQualDateTimePicker09.CustomFormat = "MM  dd  yyyyy"
            .TecQualDateTimePicker10.CustomFormat = "MM  dd  yyyyy"
            .TecQualDateTimePicker11.CustomFormat = "MM  dd  yyyyy"
            .TecQualDateTimePicker12.CustomFormat = "MM  dd  yyyyy"
            .TecQualDateTimePicker13.CustomFormat = "MM  dd  yyyyy"
            .TecQualDateTimePicker14.CustomFormat = "MM  dd  yyyyy"
            .TecQualDateTimePicker15.CustomFormat = "MM  dd  yyyyy"

            ' Pro qualification pickers use the same format string.
            .ProQualDateTimePicker01.CustomFormat = "MM  dd  yyyyy"
            .ProQualDateTimePicker02.CustomFormat = "MM  dd  yyyyy"
            .ProQualDateTimePicker03.CustomFormat = "MM  dd  yyyyy"
            .ProQualDateTimePicker04.CustomFormat = "MM  dd  yyyyy"
            .ProQualDateTimePicker05.CustomFormat = "MM  dd  yyyyy"
            .ProQualDateTimePicker06.CustomFormat = "MM  dd  yyyyy"
            .ProQualDateTimePicker07.CustomFormat = "MM  dd  yyyyy"
            .ProQualDateTimePicker08.CustomFormat = "MM  dd  yyyyy"
            .ProQualDateTimePicker09.CustomFormat = "MM  dd  yyyyy"
            .ProQualDateTimePicker10.CustomFormat = "MM  dd  yyyyy"
            .ProQualDateTimePicker11.CustomFormat = "MM  dd  yyyyy"
            .ProQualDateTimePicker12.CustomFormat = "MM  dd  yyyyy"
            .ProQualDateTimePicker13.CustomFormat = "MM  dd  yyyyy"
            .ProQualDateTimePicker14.CustomFormat = "MM  dd  yyyyy"
            .ProQualDateTimePicker15.CustomFormat = "MM  dd  yyyyy"

            ' Rec qualification pickers use the same format string.
            .RecQualDateTimePicker01.CustomFormat = "MM  dd  yyyyy"
            .RecQualDateTimePicker02.CustomFormat = "MM  dd  yyyyy"
            .RecQualDateTimePicker03.CustomFormat = "MM  dd  yyyyy"
            .RecQualDateTimePicker04.CustomFormat = "MM  dd  yyyyy"
            .RecQualDateTimePicker05.CustomFormat = "MM  dd  yyyyy"
            .RecQualDateTimePicker06.CustomFormat = "MM  dd  yyyyy"
            .RecQualDateTimePicker07.CustomFormat = "MM  dd  yyyyy"
            .RecQualDateTimePicker08.CustomFormat = "MM  dd  yyyyy"
            .RecQualDateTimePicker09.CustomFormat = "MM  dd  yyyyy"
            .RecQualDateTimePicker10.CustomFormat = "MM  dd  yyyyy"
            .RecQualDateTimePicker11.CustomFormat = "MM  dd  yyyyy"
            .RecQualDateTimePicker12.CustomFormat = "MM  dd  yyyyy"
            .RecQualDateTimePicker13.CustomFormat = "MM  dd  yyyyy"
            .RecQualDateTimePicker14.CustomFormat = "MM  dd  yyyyy"
            .RecQualDateTimePicker15.CustomFormat = "MM  dd  yyyyy"

            ' Com qualification pickers use the same format string.
            .ComQualDateTimePicker01.CustomFormat = "MM  dd  yyyyy"
            .ComQualDateTimePicker02.CustomFormat = "MM  dd  yyyyy"
            .ComQualDateTimePicker03.CustomFormat = "MM  dd  yyyyy"
            .ComQualDateTimePicker04.CustomFormat = "MM  dd  yyyyy"
            .ComQualDateTimePicker05.CustomFormat = "MM  dd  yyyyy"
            .ComQualDateTimePicker06.CustomFormat = "MM  dd  yyyyy"
            .ComQualDateTimePicker07.CustomFormat = "MM  dd  yyyyy"
            .ComQualDateTimePicker08.CustomFormat = "MM  dd  yyyyy"
            .ComQualDateTimePicker09.CustomFormat = "MM  dd  yyyyy"
            .ComQualDateTimePicker10.CustomFormat = "MM  dd  yyyyy"
            .ComQualDateTimePicker11.CustomFormat = "MM  dd  yyyyy"
            .ComQualDateTimePicker12.CustomFormat = "MM  dd  yyyyy"
            .ComQualDateTimePicker13.CustomFormat = "MM  dd  yyyyy"
            .ComQualDateTimePicker14.CustomFormat = "MM  dd  yyyyy"
            .ComQualDateTimePicker15.CustomFormat = "MM  dd  yyyyy"
        End With
    End Sub

    ''' <summary>
    ''' Walks the records from the first row, adding each record's three bottom-time pickers to a
    ''' running total kept as whole hours and minutes. It writes that total to the form's total
    ''' labels on every pass, so the labels end with the cumulative total up to the last record
    ''' visited.
    ''' </summary>
    Public Sub CheckDiveTimeTotals()

        ' The loop runs from 0 to RowCount - 2, one pass fewer than RowCount. For example,
        ' RowCount 5 gives passes 0 to 3. With RowCount 0 or 1 the body never runs and the total
        ' labels are left unchanged.
        aRowCount = DiveSiteDataGridView.RowCount
        ' The bottom-time pickers are read from Form1 on each pass, so the current record must be
        ' moved first for the pickers to show that record's values.
        DiveSiteBindingNavigator.MoveFirstItem.PerformClick()           'move to first row in DB
        ' The running total restarts at zero on every call, so repeated calls do not double count.
        aLastTotalHours = 0
        aLastTotalMinutes = 0
        For aRowNumber = 0 To (aRowCount - 2)                           'loop to last entry in DB
            ' Rebuilds the running total in minutes from the hours/minutes pair, then adds the sum
            ' of the three pickers' TimeOfDay parts. For example, 2 h 15 min gives 135, and bottom
            ' times of 0:40, 0:10 and 0:05 add 55 to give 190.
            aLastTotalDiveTimeInMinutes = (aLastTotalHours * 60) + aLastTotalMinutes        'last total dive time in minutes = Hours x 60 + minues     
            'Add all 3  timespan bottomtime parts (0t minutes, 10t minutes, Deco Time)
            aTotalBottomTime = Form1.BottomTimePicker1.Value.TimeOfDay + Form1.BottomTimePicker2.Value.TimeOfDay + Form1.BottomTimePicker3.Value.TimeOfDay
            'Add total dive time in minutes to Total Bottom Time in minutes(0t + 10t + decotime) to toatl dive time
            aNewTotalDiveTimeInMinutes = aLastTotalDiveTimeInMinutes + aTotalBottomTime.TotalMinutes
            'convert total dive time in minutes to Hours
            Form1.TotalHoursLabel.Text = Int(aNewTotalDiveTimeInMinutes / 60)
            'remaining minutes
            Form1.TotalMinutesLabel.Text = aNewTotalDiveTimeInMinutes - Int(aNewTotalDiveTimeInMinutes / 60) * 60
            ' Splits the new total back into whole hours with Int, which floors. Continuing the
            ' example, 190 gives 3 hours and 190 - 180 = 10 minutes. If the pickers carry seconds,
            ' TotalMinutes is fractional and CInt rounds the leftover minutes.
            aLastTotalHours = CInt(Int(aNewTotalDiveTimeInMinutes / 60))
            aLastTotalMinutes = CInt(aNewTotalDiveTimeInMinutes - Int(aNewTotalDiveTimeInMinutes / 60) * 60)
            ' Advances only after the current record has been added, so the first record is
            ' included and the next pass reads the following record's pickers.
            DiveSiteBindingNavigator.MoveNextItem.PerformClick()
        Next aRowNumber
    End Sub

    ''' <summary>
    ''' The main data file is always overwritten from the "NewDatabase" template. The five companion
    ''' files are copied only when missing, so existing buddy, club, site, training and kit data
    ''' carry over to the new database.
    ''' </summary>
    Public Sub DoNewDatabase()
        ' The template sits beside the executable with no extension. FileCopy raises an exception
        ' if it is absent, and nothing here catches it.
        aPathToFile = Application.StartupPath & "\NewDatabase"
        FileCopy(aPathToFile, aDataFileName)

        ' Each companion file follows the same rule: if the saved path exists it is reused.
        ' Otherwise the template is copied to Documents\My Dive Documents as a .tim file, and that
        ' path is stored in the settings.
        If My.Computer.FileSystem.FileExists(My.Settings.aBuddyFilePath) Then
            aBuddyFileName = My.Settings.aBuddyFilePath
        Else
            aPathToBuddyFile = Application.StartupPath & "\DiveBuddies"
            ' FileCopy does not create folders, so "My Dive Documents" must already exist under
            ' Documents for this copy to succeed.
            aBuddyFileName = My.Computer.FileSystem.SpecialDirectories.MyDocuments() & "\My Dive Documents\" & "DiveBuddies.tim"
            FileCopy(aPathToBuddyFile, aBuddyFileName)
            ' Storing the new path makes the next call find the file and skip the copy.
            My.Settings.aBuddyFilePath = aBuddyFileName
        End If

        ' The club file follows the same reuse-or-copy rule as the buddy file.
        If My.Computer.FileSystem.FileExists(My.Settings.aClubFilePath) Then
            aClubFileName = My.Settings.aClubFilePath
        Else
            aPathToClubFile = Application.StartupPath & "\DiveClubs"
            aClubFileName = My.Computer.FileSystem.SpecialDirectories.MyDocuments() & "\My Dive Documents\" & "DiveClubs.tim"
            FileCopy(aPathToClubFile, aClubFileName)
            My.Settings.aClubFilePath = aClubFileName
        End If

        ' The site file follows the same reuse-or-copy rule.
        If My.Computer.FileSystem.FileExists(My.Settings.aSiteFilePath) Then
            aSiteFileName = My.Settings.aSiteFilePath
        Else
            aPathToSiteFile = Application.StartupPath & "\DiveSites"
            aSiteFileName = My.Computer.FileSystem.SpecialDirectories.MyDocuments() & "\My Dive Documents\" & "DiveSites.tim"
            FileCopy(aPathToSiteFile, aSiteFileName)
            My.Settings.aSiteFilePath = aSiteFileName
        End If

        ' The training file follows the same reuse-or-copy rule.
        If My.Computer.FileSystem.FileExists(My.Settings.aTrainingFilePath) Then
            aTrainingFileName = My.Settings.aTrainingFilePath
        Else
            'Verify training database is avaliable
            aPathToTrainingFile = Application.StartupPath & "\DiveTraining"
            aTrainingFileName = My.Computer.FileSystem.SpecialDirectories.MyDocuments() & "\My Dive Documents\" & "DiveTraining.tim"
            FileCopy(aPathToTrainingFile, aTrainingFileName)
            My.Settings.aTrainingFilePath = aTrainingFileName
        End If
        'Verify kit database is avaliable
        If My.Computer.FileSystem.FileExists(My.Settings.aKitFilePath) Then
            ' The kit file follows the same reuse-or-copy rule. It is the last of the five
            ' companion files.
            aKitFileName = My.Settings.aKitFilePath
        Else
            aPathToKitFile = Application.StartupPath & "\DiveKit"
            aKitFileName = My.Computer.FileSystem.SpecialDirectories.MyDocuments() & "\My Dive Documents\" & "DiveKit.tim"
            FileCopy(aPathToKitFile, aKitFileName)
            My.Settings.aKitFilePath = aKitFileName
        End If
    End Sub

End Module
