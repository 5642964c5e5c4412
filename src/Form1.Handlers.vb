Partial Public Class Form1

#Region "Panels"

    ''' <summary>
    ''' The seven log buttons pick the panel by its number in DoPannelButtonClick: 1 site, 2 kit,
    ''' 3 profile, 4 print, 5 import, 6 download, 7 photos.
    ''' </summary>
    Private Sub LogPannelButtons_Click(sender As Object, e As EventArgs) _
    Handles SiteButton.Click, KitButton.Click, ProfileButton.Click, PrintButton.Click, ImportButton.Click, DownloadButton.Click, PhotosButton.Click
        ' Only a click on the focused button counts, so a Click raised from code while another
        ' control holds the focus does nothing here.
        If DirectCast(sender, Control).Focused Then
            ' Array.IndexOf returns a 0-based place, and adding 1 gives the panel number. For
            ' example, PrintButton sits at index 3, so aChosenPannelButton becomes 4. The array
            ' order must stay in step with the numbering in DoPannelButtonClick and
            ' DoChosenPannelTab.
            aChosenPannelButton = Array.IndexOf(New Control() {SiteButton, KitButton, ProfileButton, PrintButton, ImportButton, DownloadButton, PhotosButton}, sender) + 1
            ' DoPannelButtonClick switches to the panel for the new number first, so the record is
            ' then drawn on the panel that is now in front.
            DoPannelButtonClick()
            DoChosenPannelTab()
        End If
    End Sub

    ''' <summary>
    ''' Shows the log record on the panel in front with that panel's own routine.
    ''' </summary>
    Private Sub DoChosenPannelTab()
        ' Numbers 5 (import) and 6 (download) have no case. Choosing those panels, or moving in
        ' the log list while one of them is in front, runs no refresh routine.
        Select Case aChosenPannelButton
            Case 1
                DoDiveSiteTab()
            Case 2
                DoDiveKitTab()
            Case 3
                DoDiveProfileTab()
            Case 4
                DoPrintPreviewTab()
            Case 7
                DoPhotosTab()
        End Select
    End Sub

    ''' <summary>
    ''' The database panels lie over the log panels and start hidden. A button brings its own panel
    ''' up and hides the others; a second click on the same button hides it again.
    ''' </summary>
    Private Sub DatabasePannelButtons_Click(sender As Object, e As EventArgs) _
    Handles TrainingPannelButton.Click, EquipmentPannelButton.Click, BuddyPannelButton.Click, ClubPannelButton.Click, SitePannelButton.Click, SettingsPannelButton.Click
        ' Each flag becomes True only for the clicked button, and only if it was False before;
        ' every other flag becomes False. With Club open, a click on Club gives True And Not True
        ' = False, so all flags are False. A click on Buddy with Club open gives Buddy True and
        ' Club False.
        If DirectCast(sender, Control).Focused Then
            aTrainingPannelActive = sender Is TrainingPannelButton And Not aTrainingPannelActive
            aKitPannelActive = sender Is EquipmentPannelButton And Not aKitPannelActive
            aBuddyPannelActive = sender Is BuddyPannelButton And Not aBuddyPannelActive
            aClubPannelActive = sender Is ClubPannelButton And Not aClubPannelActive
            aSitePannelActive = sender Is SitePannelButton And Not aSitePannelActive
            aSettingsPannelActive = sender Is SettingsPannelButton And Not aSettingsPannelActive
            ' The log panels count as active only when no database panel is up, as after a second
            ' click on the open panel's button.
            aLogPannelActive = Not (aTrainingPannelActive Or aKitPannelActive Or aBuddyPannelActive Or aClubPannelActive Or aSitePannelActive Or aSettingsPannelActive)

            ' The visibility follows the flags set above, so at most one database panel shows at a
            ' time.
            TrainingPanel.Visible = aTrainingPannelActive
            EquipmentPanel.Visible = aKitPannelActive
            BuddyPanel.Visible = aBuddyPannelActive
            ClubPannel.Visible = aClubPannelActive
            SitePannel.Visible = aSitePannelActive
            SettingsPanel.Visible = aSettingsPannelActive

            ' BringToFront lifts the shown panel over the log panels it lies upon.
            If aTrainingPannelActive Then TrainingPanel.BringToFront()
            If aKitPannelActive Then EquipmentPanel.BringToFront()
            ' The buddy panel is refilled from the current buddy record each time it opens.
            If aBuddyPannelActive Then
                BuddyPanel.BringToFront()
                DoBuddyPanel()
            End If
            ' The club and site lamps follow their own panel: green while it is up, red otherwise.
            ' Opening any other panel, or closing this one, turns the lamp red again.
            If aClubPannelActive Then
                ClubPannel.BringToFront()
                DoClubPanel()
                ClubLampPictureBox.Image = My.Resources.Green_Lamp
            Else
                ClubLampPictureBox.Image = My.Resources.Red_Lamp
            End If
            If aSitePannelActive Then
                SitePannel.BringToFront()
                DoSitePanel()
                SiteLampPictureBox.Image = My.Resources.Green_Lamp
            Else
                SiteLampPictureBox.Image = My.Resources.Red_Lamp
            End If
            If aSettingsPannelActive Then SettingsPanel.BringToFront()
        End If
    End Sub

    ''' <summary>
    ''' The list moves the log's binding source itself; the panel in front is then refreshed.
    ''' </summary>
    Private Sub DiveLogsListBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles DiveLogsListBox.SelectedIndexChanged
        ' Only a focused list triggers the refresh, so binding position changes made by code do
        ' not redraw the panel from here.
        If DiveLogsListBox.Focused Then
            DoChosenPannelTab()
        End If
    End Sub

#End Region


#Region "Log database"

    Private Sub NewDatabasButton_Click(sender As Object, e As EventArgs) Handles NewDatabasButton.Click
        If NewDatabasButton.Focused Then
            ' DoDatabaseChangedMessage runs before any new file is chosen, while the current
            ' database is still connected.
            DoDatabaseChangedMessage()
            NewFileDialog.Filter = "Dive Log (*.Log) | *.Log"
            If NewFileDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' The chosen path is kept both in aDataFileName and in My.Settings.aDataFilePath.
                aDataFileName = NewFileDialog.FileName
                My.Settings.aDataFilePath = aDataFileName
                ' DoNewDatabase runs before DoConnectDatabase opens aDataFileName. The open
                ' handler below follows the same steps, without DoNewDatabase.
                DoNewDatabase()
                DoConnectDatabase()
                DoLastLogNumber()
                DoChosenPannelTab()
            End If
        End If
    End Sub

    Private Sub OpenDatabaseButton_Click(sender As Object, e As EventArgs) Handles OpenDatabaseButton.Click
        If OpenDatabaseButton.Focused Then
            DoDatabaseChangedMessage()
            ' OpenFileDialog is shared with the photo, buddy photo and sketch buttons, so its
            ' FileName is cleared before each use here.
            OpenFileDialog.FileName = ""
            OpenFileDialog.Filter = "Dive Log (*.Log) | *.Log"
            If OpenFileDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
                aDataFileName = OpenFileDialog.FileName
                My.Settings.aDataFilePath = aDataFileName
                DoConnectDatabase()
                DoLastLogNumber()
                DoChosenPannelTab()
            End If
        End If
    End Sub

    Private Sub SaveDatabaseButton_Click(sender As Object, e As EventArgs) Handles SaveDatabaseButton.Click
        If SaveDatabaseButton.Focused Then
            ' Saving sets no flags here; only DoSaveDatabase acts.
            DoSaveDatabase()
        End If
    End Sub

    ''' <summary>
    ''' A new log takes the number after the last log, with the kit and profile rows that every log
    ''' has. A log still numbered 000000 must be numbered first.
    ''' </summary>
    Private Sub NewLogButton_Click(sender As Object, e As EventArgs) Handles NewLogButton.Click
        If NewLogButton.Focused Then
            ' DoNewLog returns False while a 000000 log exists. Then the site tab is not redrawn
            ' and no change is flagged.
            If DoNewLog() Then
                DoDiveSiteTab()
                aDatabaseHasChanged = True
                aLogFileChanged = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Adds a log numbered after the last one, dated today, with the kit and profile rows every
    ''' log has, and moves onto it. While a log is still numbered 000000 (DoCheckForZeroLog says
    ''' so) nothing is added.
    ''' </summary>
    Private Function DoNewLog() As Boolean
        ' DoCheckForZeroLog sets ZeroLogExists, which is read on the next line.
        DoCheckForZeroLog()
        If ZeroLogExists Then Return False
        ' aNewDiveNumber is read right after this call, so the new log takes the number as
        ' DoLastLogNumber leaves it.
        DoLastLogNumber()
        Dim aNewLog As DataRow = A_LogACCESSDatabaseDataSet.DiveSite.NewRow()
        aNewLog("DiveNumber") = aNewDiveNumber
        aNewLog("DiveDate") = Today
        ' This builds the same caption as DoSiteNumberAndDate. For example, number 42 gives
        ' 000042, then three spaces, then today's date, which has no time part.
        aNewLog("DiveSiteNumberAndDate") = Format(aNewDiveNumber, "000000") & "   " & Today
        ' The child rows below copy aNewLog("ID") only after this Add, so they take whatever ID
        ' the row holds once it is in the table.
        A_LogACCESSDatabaseDataSet.DiveSite.Rows.Add(aNewLog)
        ' One row is added to each of the four tables, each with the log's ID. This is the set of
        ' kit, kit number, kit label and profile rows that every log is given.
        For Each aTable As DataTable In New DataTable() {A_LogACCESSDatabaseDataSet.DiveKit, A_LogACCESSDatabaseDataSet.DiveKitNumber, _
                                                         A_LogACCESSDatabaseDataSet.DiveKitLabels, A_LogACCESSDatabaseDataSet.DiveProfile}
            Dim aRow As DataRow = aTable.NewRow()
            aRow("ID") = aNewLog("ID")
            aTable.Rows.Add(aRow)
        Next
        ' Find returns the row's place in the binding source, and moving there makes the new log
        ' current for the bound fields and the site tab.
        DiveSiteBindingSource.Position = DiveSiteBindingSource.Find("ID", aNewLog("ID"))
        ' No kit is loaded yet: the kit boxes take the plain captions that Clear Selection gives.
        Calcs.DoClearKit()
        ' DoLastLogNumber is called again now that the new log is in the table.
        DoLastLogNumber()
        Return True
    End Function

    Private Sub RemoveLogButton_Click(sender As Object, e As EventArgs) Handles RemoveLogButton.Click
        If RemoveLogButton.Focused Then
            ' The navigator's DeleteItem removes the log current in DiveSiteBindingSource, just as
            ' its own delete button does.
            DiveSiteBindingNavigator.DeleteItem.PerformClick()
            ' The last log number is read again after the removal. aLogHasBeenDeleted is set as
            ' well as the two usual change flags.
            DoLastLogNumber()
            DoDiveSiteTab()
            aDatabaseHasChanged = True
            aLogFileChanged = True
            aLogHasBeenDeleted = True
        End If
    End Sub

    Private Sub CheckTotalTimesButton_Click(sender As Object, e As EventArgs) Handles CheckTotalTimesButton.Click
        If CheckTotalTimesButton.Focused Then
            ' Acts only when the button has focus, as the other buttons do.
            CheckDiveTimeTotals()
        End If
    End Sub

#End Region


#Region "Log fields"

    ''' <summary>
    ''' Fields bound to the log record: an edit by the diver marks the log as changed; values that
    ''' arrive from the data or from code, with the field not focused, do not.
    ''' </summary>
    Private Sub LogFields_Changed(sender As Object, e As EventArgs) _
    Handles DiveSiteDiscriptionTextBox.TextChanged, DiveCommentsTextBox.TextChanged, BuddyTextBox.TextChanged, BuddyCertificationNumberTextBox.TextChanged, _
            SiteOganizationComboBox.SelectedIndexChanged, SiteQualificationComboBox.SelectedIndexChanged, _
            DiveTypeCheckBox1.CheckedChanged, DiveTypeCheckBox2.CheckedChanged, DiveTypeCheckBox3.CheckedChanged, DiveTypeCheckBox4.CheckedChanged, _
            DiveTypeCheckBox5.CheckedChanged, DiveTypeCheckBox6.CheckedChanged, DiveTypeCheckBox7.CheckedChanged, DiveTypeCheckBox8.CheckedChanged, _
            VisibilityRadioButton1.CheckedChanged, VisibilityRadioButton2.CheckedChanged, VisibilityRadioButton3.CheckedChanged, _
            VisibilityRadioButton4.CheckedChanged, VisibilityRadioButton5.CheckedChanged, VisibilityRadioButton6.CheckedChanged, _
            AirTempTextBox.TextChanged, SurfaceTempTextBox.TextChanged, BottomTempTextBox.TextChanged, _
            NorthernTextBox.TextChanged, EasternTextBox.TextChanged, AltitudeTextBox.TextChanged, _
            ThermalsCheckBox.CheckedChanged, MainTankFO2ComboBox.SelectedIndexChanged, _
            PriRegCheckBox1.CheckedChanged, PriRegCheckBox2.CheckedChanged, PriRegCheckBox3.CheckedChanged, PriRegCheckBox4.CheckedChanged, PriRegCheckBox5.CheckedChanged, _
            SecRegCheckBox1.CheckedChanged, SecRegCheckBox2.CheckedChanged, SecRegCheckBox3.CheckedChanged, SecRegCheckBox4.CheckedChanged, SecRegCheckBox5.CheckedChanged, _
            PhotoNumberTextBox.TextChanged, PhotoNameTextBox.TextChanged, PhotoNotesTextBox.TextChanged
        ' Any of the fields named above marks both the database and the log file as changed.
        If DirectCast(sender, Control).Focused Then
            aDatabaseHasChanged = True
            aLogFileChanged = True
        End If
    End Sub

    Private Sub DiveNumberTextBox_TextChanged(sender As Object, e As EventArgs) Handles DiveNumberTextBox.TextChanged
        ' An edit of the number also sets aDiveNumberChanged, and the caption is rebuilt at once
        ' from the typed text.
        If DiveNumberTextBox.Focused Then
            aDatabaseHasChanged = True
            aLogFileChanged = True
            aDiveNumberChanged = True
            DoSiteNumberAndDate()
        End If
    End Sub

    ''' <summary>
    ''' The profile times keep their time of day and move onto the new dive date.
    ''' </summary>
    Private Sub DiveDateTimePicker_ValueChanged(sender As Object, e As EventArgs) Handles DiveDateTimePicker.ValueChanged
        If DiveDateTimePicker.Focused Then
            ' DoProfileTimesDate runs before the caption is rebuilt, and only for a date the diver
            ' picked with the focus on the picker.
            DoProfileTimesDate()
            aDatabaseHasChanged = True
            aLogFileChanged = True
            aDiveDateChanged = True
            DoSiteNumberAndDate()
        End If
    End Sub

    ''' <summary>
    ''' The list and SiteNumberAndDateLabel show DiveSiteNumberAndDate, built as DoNewLog builds it.
    ''' </summary>
    Private Sub DoSiteNumberAndDate()
        ' Val reads the leading number of the text, and text that does not start with a number
        ' gives 0. For example, "17" becomes 000017, then three spaces, then the date. Value.Date
        ' drops the time, so the caption matches the one DoNewLog builds from Today.
        SiteNumberAndDateLabel.Text = Format(Val(DiveNumberTextBox.Text), "000000") & "   " & DiveDateTimePicker.Value.Date
        ' The caption is written to the current row through its DataRowView, and the list is
        ' redrawn to show it.
        CType(DiveSiteBindingSource.Current, DataRowView)("DiveSiteNumberAndDate") = SiteNumberAndDateLabel.Text
        DiveLogsListBox.Refresh()
    End Sub

    Private Sub SataliteViewCheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles SataliteViewCheckBox.CheckedChanged
        ' DoDiveSiteTab runs again so the site tab reflects the new check box state, and the log
        ' is marked as changed.
        If SataliteViewCheckBox.Focused Then
            DoDiveSiteTab()
            aDatabaseHasChanged = True
            aLogFileChanged = True
        End If
    End Sub

    Private Sub MainTankStartPressureTextBox_TextChanged(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles MainTankStartPressureTextBox.TextChanged
        If MainTankStartPressureTextBox.Focused Then
            ' An empty box is accepted, as is anything IsNumeric takes, such as "200" or "200.5".
            ' Any other text shows the message, and the box is set to 0, which Visual Basic turns
            ' into the text "0".
            If MainTankStartPressureTextBox.Text = "" OrElse IsNumeric(MainTankStartPressureTextBox.Text) Then
                ' Calcs.DoUsedPressure is called on each accepted change of the start pressure.
                Calcs.DoUsedPressure()
                aDatabaseHasChanged = True
                aLogFileChanged = True
            Else
                MsgBox("Enter A Number Only")
                MainTankStartPressureTextBox.Text = 0
            End If
        End If
    End Sub

    ''' <summary>
    ''' Clicking into one of these boxes selects its whole value, so typing replaces it.
    ''' </summary>
    Private Sub SelectAllTextBoxes_Mouse(sender As Object, e As MouseEventArgs) _
    Handles DiveNumberTextBox.MouseClick, MainTankStartPressureTextBox.MouseClick, MainTankEndPressureTextBox.MouseClick, PhotoNumberTextBox.MouseClick, _
            BuddyHouseNumberTextBox.MouseDown, BuddyStreetTextBox.MouseDown, BuddyTownTextBox.MouseDown, BuddyCountyTextBox.MouseDown, _
            BuddyPostCodeTextBox.MouseDown, BuddyCountryTextBox.MouseDown, BuddyMobileNumberTextBox.MouseDown
        ' The four log boxes come here on MouseClick and the buddy address boxes on MouseDown.
        ' SelectAll runs only once the box has focus.
        If DirectCast(sender, TextBox).Focused Then
            DirectCast(sender, TextBox).SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' The choice dialogs drop down under their button and fill the fields themselves; the fields
    ''' are not focused then, so the change is flagged here.
    ''' </summary>
    Private Sub ChooseBuddyButton_Click(sender As Object, e As EventArgs) Handles ChooseBuddyButton.Click
        If ChooseBuddyButton.Focused Then
            ' PointToScreen of (0, Height) is the button's bottom-left corner in screen
            ' coordinates, so the dialog's top-left corner sits just below the button.
            BuddyChoiceDialog.Location = ChooseBuddyButton.PointToScreen(New Point(0, ChooseBuddyButton.Height))
            ' Only OK marks the change; a cancelled dialog leaves the flags as they were.
            If BuddyChoiceDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
                aDatabaseHasChanged = True
                aLogFileChanged = True
            End If
        End If
    End Sub

    Private Sub ChooseSiteButton_Click(sender As Object, e As EventArgs) Handles ChooseSiteButton.Click
        If ChooseSiteButton.Focused Then
            ' The site dialog is placed and flagged just as the buddy dialog is above.
            SiteChoiceDialog.Location = ChooseSiteButton.PointToScreen(New Point(0, ChooseSiteButton.Height))
            If SiteChoiceDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
                aDatabaseHasChanged = True
                aLogFileChanged = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Copies the description or the notes of the log before this one in the list.
    ''' </summary>
    Private Sub CopyPSiteDiscriptionButton_Click(sender As Object, e As EventArgs) Handles CopyPSiteDiscriptionButton.Click
        ' The first grid row, index 0, has no row before it, so nothing is copied there. The
        ' description comes from the grid row just above the current one; a DBNull value gives an
        ' empty string through ToString.
        If CopyPSiteDiscriptionButton.Focused And DiveSiteDataGridView.CurrentRow.Index > 0 Then
            DiveSiteDiscriptionTextBox.Text = DiveSiteDataGridView.Rows(DiveSiteDataGridView.CurrentRow.Index - 1).Cells("DiveSiteDiscription").Value.ToString
            aDatabaseHasChanged = True
            aLogFileChanged = True
        End If
    End Sub

    Private Sub CopyPSiteNotesButton_Click(sender As Object, e As EventArgs) Handles CopyPSiteNotesButton.Click
        ' The same rule as above applies, with the DiveSiteNotes column going into
        ' DiveCommentsTextBox. The box is filled from code while the button holds focus, so
        ' LogFields_Changed does not flag it, and the flags are set here.
        If CopyPSiteNotesButton.Focused And DiveSiteDataGridView.CurrentRow.Index > 0 Then
            DiveCommentsTextBox.Text = DiveSiteDataGridView.Rows(DiveSiteDataGridView.CurrentRow.Index - 1).Cells("DiveSiteNotes").Value.ToString
            aDatabaseHasChanged = True
            aLogFileChanged = True
        End If
    End Sub

#End Region


#Region "Photos"

    Private Sub PhotosListBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles PhotosListBox.SelectedIndexChanged
        ' Only a focused list redraws the photos tab, so position changes made by code do not.
        If PhotosListBox.Focused Then
            DoPhotosTab()
        End If
    End Sub

    ''' <summary>
    ''' A photo is linked by its file path, in the column DoPhotosTab shows, and numbered after the
    ''' photos the log already has.
    ''' </summary>
    Private Sub AddPhotoLinkButton_Click(sender As Object, e As EventArgs) Handles AddPhotoLinkButton.Click
        If AddPhotoLinkButton.Focused Then
            OpenFileDialog.FileName = ""
            OpenFileDialog.Filter = "All Files (*.*) | *.*"
            If OpenFileDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' The full path of the chosen file is stored, not the file itself.
                aPhotoFileName = OpenFileDialog.FileName
                Dim aNewPhoto As DataRow = A_LogACCESSDatabaseDataSet.DivePhotos.NewRow()
                ' The photo takes the ID of the current log, which links it to that log.
                aNewPhoto("ID") = DirectCast(DiveSiteBindingSource.Current, DataRowView).Item("ID")
                ' The count of photos the log already has, plus 1, gives the number. With 3
                ' photos, the new one is number 4.
                aNewPhoto("DivePhotosNumber") = DivePhotosBindingSource.Count + 1
                aNewPhoto("DivePhotosPath") = aPhotoFileName
                A_LogACCESSDatabaseDataSet.DivePhotos.Rows.Add(aNewPhoto)
                ' Finding the row by its new number makes it the current photo before DoPhotosTab
                ' shows it.
                DivePhotosBindingSource.Position = DivePhotosBindingSource.Find("DivePhotosNumber", aNewPhoto("DivePhotosNumber"))
                DoPhotosTab()
                aDatabaseHasChanged = True
                aLogFileChanged = True
            End If
        End If
    End Sub

    Private Sub RemovePhotoLinkButton_Click(sender As Object, e As EventArgs) Handles RemovePhotoLinkButton.Click
        If RemovePhotoLinkButton.Focused Then
            ' The navigator removes the photo current in DivePhotosBindingSource, and the tab is
            ' then redrawn.
            DivePhotosBindingNavigator.DeleteItem.PerformClick()
            DoPhotosTab()
            aDatabaseHasChanged = True
            aLogFileChanged = True
        End If
    End Sub

#End Region


#Region "Buddies"

    Private Sub BuddyListBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles BuddyListBox.SelectedIndexChanged
        ' Only a focused list redraws the buddy panel.
        If BuddyListBox.Focused Then
            DoBuddyPanel()
        End If
    End Sub

    Private Sub BuddyFields_Changed(sender As Object, e As EventArgs) _
    Handles BuddyHouseNumberTextBox.TextChanged, BuddyStreetTextBox.TextChanged, _
            BuddyTownTextBox.TextChanged, BuddyCountyTextBox.TextChanged, BuddyCountryTextBox.TextChanged, BuddyPostCodeTextBox.TextChanged, _
            BuddyAddressTextBox.TextChanged, BuddyPhoneNumberTextBox.TextChanged, BuddyMobileNumberTextBox.TextChanged, BuddyEMailTextBox.TextChanged, _
            BuddyWebPageTextBox.TextChanged, BuddyNotesTextBox.TextChanged, BuddyCertificationTextBox.TextChanged, BuddyClubNameTextBox.TextChanged, _
            BuddyClubAddressTextBox.TextChanged, BuddyClubPhoneNumberTextBox.TextChanged, BuddyClubEMailTextBox.TextChanged, BuddyClubWebPageTextBox.TextChanged
        ' Buddy field edits set aBuddyFileChanged rather than aLogFileChanged, since they belong
        ' to the buddy data.
        If DirectCast(sender, Control).Focused Then
            aDatabaseHasChanged = True
            aBuddyFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' The buddy list, the choice dialog and the name label show BuddyFirstAndLastName, which
    ''' follows the two names as they are typed.
    ''' </summary>
    Private Sub BuddyName_Changed(sender As Object, e As EventArgs) Handles BuddyFirstNameTextBox.TextChanged, BuddyLastNameTextBox.TextChanged
        If DirectCast(sender, Control).Focused Then
            ' The two names are joined with one space and written into the current buddy row, so
            ' "Ann" and "Lee" give "Ann Lee". An empty last name leaves a trailing space after the
            ' first name.
            CType(BuddyDetailsBindingSource.Current, DataRowView)("BuddyFirstAndLastName") = BuddyFirstNameTextBox.Text & " " & BuddyLastNameTextBox.Text
            aDatabaseHasChanged = True
            aBuddyFileChanged = True
        End If
    End Sub

    Private Sub ChooseClubButton_Click(sender As Object, e As EventArgs) Handles ChooseClubButton.Click
        If ChooseClubButton.Focused Then
            ' The club is chosen for the buddy record, so aBuddyFileChanged is set, not
            ' aClubFileChanged. The dialog drops down under its button as the other choice dialogs
            ' do.
            ClubChoiceDialog.Location = ChooseClubButton.PointToScreen(New Point(0, ChooseClubButton.Height))
            If ClubChoiceDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
                aDatabaseHasChanged = True
                aBuddyFileChanged = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' The photo is kept as a file path in BuddyPhoto; DoBuddyPanel shows it, or the blank buddy
    ''' when there is none.
    ''' </summary>
    Private Sub LoadBuddyPhotoButton_Click(sender As Object, e As EventArgs) Handles LoadBuddyPhotoButton.Click
        If LoadBuddyPhotoButton.Focused Then
            OpenFileDialog.FileName = ""
            OpenFileDialog.Filter = "All Files (*.*) | *.*"
            If OpenFileDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' The path goes into the grid's current buddy row. EndEdit then commits that edit
                ' to the data before DoBuddyPanel reads it.
                BuddyDetailsDataGridView.CurrentRow.Cells("BuddyPhoto").Value = OpenFileDialog.FileName
                BuddyDetailsBindingSource.EndEdit()
                DoBuddyPanel()
                aDatabaseHasChanged = True
                aBuddyFileChanged = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' The buddy panel's navigator removes the buddy; the removal is a change to be saved, as an
    ''' edit is.
    ''' </summary>
    Private Sub BuddyListBindingNavigatorDeleteItem_Click(sender As Object, e As EventArgs) Handles BuddyListBindingNavigatorDeleteItem.Click
        ' This handler has no focus test, so every click of the navigator's delete item sets both
        ' flags.
        aDatabaseHasChanged = True
        aBuddyFileChanged = True
    End Sub

    Private Sub RemoveBuddyPhotoButton_Click(sender As Object, e As EventArgs) Handles RemoveBuddyPhotoButton.Click
        If RemoveBuddyPhotoButton.Focused Then
            ' An empty path leaves the buddy with no photo, which DoBuddyPanel shows as the blank
            ' buddy.
            BuddyDetailsDataGridView.CurrentRow.Cells("BuddyPhoto").Value = ""
            BuddyDetailsBindingSource.EndEdit()
            DoBuddyPanel()
            aDatabaseHasChanged = True
            aBuddyFileChanged = True
        End If
    End Sub

#End Region


#Region "Clubs and sites"

    Private Sub ClubListBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ClubListBox.SelectedIndexChanged
        ' Only a focused list redraws the club panel.
        If ClubListBox.Focused Then
            DoClubPanel()
        End If
    End Sub

    Private Sub SiteListBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles SiteListBox.SelectedIndexChanged
        ' Only a focused list redraws the site panel.
        If SiteListBox.Focused Then
            DoSitePanel()
        End If
    End Sub

    Private Sub ClubFields_Changed(sender As Object, e As EventArgs) _
    Handles ClubNameTextBox.TextChanged, ClubHouseNumberTextBox.TextChanged, ClubStreetTextBox.TextChanged, ClubTownTextBox.TextChanged, _
            ClubCountyTextBox.TextChanged, ClubCountryTextBox.TextChanged, ClubPostCodeTextBox.TextChanged, ClubPhoneNumberTextBox.TextChanged, _
            ClubMobileNumberTextBox.TextChanged, ClubEMailTextBox.TextChanged, ClubWebPageTextBox.TextChanged, ClubNotesTextBox.TextChanged
        ' Club field edits set aClubFileChanged.
        If DirectCast(sender, Control).Focused Then
            aDatabaseHasChanged = True
            aClubFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' The emergency numbers 02 to 04 join the handlers of Form1.SiteDetailsPrintAndFields.vb.
    ''' </summary>
    Private Sub ENumbers_TextChanged(sender As Object, e As EventArgs) _
    Handles ENumberTextBox02.TextChanged, ENumberTextBox03.TextChanged, ENumberTextBox04.TextChanged, ENumberTextTextBox03.TextChanged, ENumberTextTextBox04.TextChanged
        ' These site fields set aSiteFileChanged, as the site details handlers do.
        If DirectCast(sender, Control).Focused Then
            aDatabaseHasChanged = True
            aSiteFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' A new club or site starts under the name that DoCheckForZeroClub and DoCheckForZeroSite
    ''' look for, and is made current so it can be renamed.
    ''' </summary>
    Private Sub NewClubButton_Click(sender As Object, e As EventArgs) Handles NewClubButton.Click
        If NewClubButton.Focused Then
            ' DoCheckForZeroClub sets ZeroClubExists. While a club named "0 New Club" is still
            ' there, no second one is added.
            DoCheckForZeroClub()
            If ZeroClubExists = False Then
                Dim aNewClub As DataRow = A_ClubACCESSDatabaseDataSet.ClubDetails.NewRow()
                aNewClub("ClubName") = "0 New Club"
                A_ClubACCESSDatabaseDataSet.ClubDetails.Rows.Add(aNewClub)
                ' The new club is found by its name, and that name is unique at this point because
                ' of the check above.
                ClubDetailsBindingSource.Position = ClubDetailsBindingSource.Find("ClubName", "0 New Club")
                DoClubPanel()
                aDatabaseHasChanged = True
                aClubFileChanged = True
            End If
        End If
    End Sub

    Private Sub NewSiteButton_Click(sender As Object, e As EventArgs) Handles NewSiteButton.Click
        If NewSiteButton.Focused Then
            ' The same rule as for clubs applies, through DoCheckForZeroSite and the name "0 New
            ' Site".
            DoCheckForZeroSite()
            If ZeroSiteExists = False Then
                Dim aNewSite As DataRow = A_SiteACCESSDatabaseDataSet.SiteDetails.NewRow()
                aNewSite("SiteName") = "0 New Site"
                A_SiteACCESSDatabaseDataSet.SiteDetails.Rows.Add(aNewSite)
                SiteDetailsBindingSource.Position = SiteDetailsBindingSource.Find("SiteName", "0 New Site")
                DoSitePanel()
                aDatabaseHasChanged = True
                aSiteFileChanged = True
            End If
        End If
    End Sub

    Private Sub RemoveClubButton_Click(sender As Object, e As EventArgs) Handles RemoveClubButton.Click
        If RemoveClubButton.Focused Then
            ' The navigator removes the club current in ClubDetailsBindingSource, and the panel is
            ' then redrawn.
            ClubListBindingNavigator.DeleteItem.PerformClick()
            DoClubPanel()
            aDatabaseHasChanged = True
            aClubFileChanged = True
        End If
    End Sub

    Private Sub RemoveSiteButton_Click(sender As Object, e As EventArgs) Handles RemoveSiteButton.Click
        If RemoveSiteButton.Focused Then
            ' The navigator removes the site current in SiteDetailsBindingSource, and the panel is
            ' then redrawn.
            SiteListBindingNavigator.DeleteItem.PerformClick()
            DoSitePanel()
            aDatabaseHasChanged = True
            aSiteFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' A sketch is linked by its file path; the picture box shows the file of that column.
    ''' </summary>
    Private Sub LinkToClubSketchButton_Click(sender As Object, e As EventArgs) Handles LinkToClubSketchButton.Click
        If LinkToClubSketchButton.Focused Then
            OpenFileDialog.FileName = ""
            OpenFileDialog.Filter = "All Files (*.*) | *.*"
            If OpenFileDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' The path goes into the current club row, and EndEdit commits it to the data.
                ClubDetailsDataGridView.CurrentRow.Cells("ClubSketch").Value = OpenFileDialog.FileName
                ClubDetailsBindingSource.EndEdit()
                aDatabaseHasChanged = True
                aClubFileChanged = True
            End If
        End If
    End Sub

    Private Sub RemoveLinkToClubSketchButton_Click(sender As Object, e As EventArgs) Handles RemoveLinkToClubSketchButton.Click
        If RemoveLinkToClubSketchButton.Focused Then
            ' An empty path unlinks the sketch.
            ClubDetailsDataGridView.CurrentRow.Cells("ClubSketch").Value = ""
            ClubDetailsBindingSource.EndEdit()
            aDatabaseHasChanged = True
            aClubFileChanged = True
        End If
    End Sub

    Private Sub LinkToSiteSketchButton_Click(sender As Object, e As EventArgs) Handles LinkToSiteSketchButton.Click
        If LinkToSiteSketchButton.Focused Then
            OpenFileDialog.FileName = ""
            OpenFileDialog.Filter = "All Files (*.*) | *.*"
            If OpenFileDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' The path goes into the current site row, and EndEdit commits it to the data.
                SiteDetailsDataGridView.CurrentRow.Cells("SiteSketch").Value = OpenFileDialog.FileName
                SiteDetailsBindingSource.EndEdit()
                aDatabaseHasChanged = True
                aSiteFileChanged = True
            End If
        End If
    End Sub

    Private Sub RemoveLinkToSiteSketchButton_Click(sender As Object, e As EventArgs) Handles RemoveLinkToSiteSketchButton.Click
        If RemoveLinkToSiteSketchButton.Focused Then
            ' An empty path unlinks the site sketch.
            SiteDetailsDataGridView.CurrentRow.Cells("SiteSketch").Value = ""
            SiteDetailsBindingSource.EndEdit()
            aDatabaseHasChanged = True
            aSiteFileChanged = True
        End If
    End Sub

#End Region


#Region "Settings"

    Private Sub SetUserName_TextChanged(sender As Object, e As EventArgs) _
    Handles SetFirstNameTextBox.TextChanged, SetLastNameTextBox.TextChanged
        ' Either name box runs DoUserName, then marks the settings as changed.
        If DirectCast(sender, Control).Focused Then
            DoUserName()
            aDatabaseHasChanged = True
            aSettingsFileChanged = True
        End If
    End Sub

    Private Sub SetUserDetails_TextChanged(sender As Object, e As EventArgs) _
    Handles SetAddressTextBox.TextChanged, SetEMailTextBox.TextChanged, SetMobileNumberTextBox.TextChanged, SetPhoneNumberTextBox.TextChanged
        ' These detail boxes only mark the settings as changed.
        If DirectCast(sender, Control).Focused Then
            aDatabaseHasChanged = True
            aSettingsFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' The serial number is checked against the user name as it is typed; SerialCheck sets the
    ''' registration and the window title.
    ''' </summary>
    Private Sub SetSerialNumberTextBox_TextChanged(sender As Object, e As EventArgs) Handles SetSerialNumberTextBox.TextChanged
        If SetSerialNumberTextBox.Focused Then
            ' aUserName is built from aFirstName and aLastName as they stand when SerialCheck
            ' runs.
            aSerialNumber = SetSerialNumberTextBox.Text
            aUserName = aFirstName & " " & aLastName
            SerialCheck()
            aDatabaseHasChanged = True
            aSettingsFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' The choice is kept in the settings that DoLoadSettings reads at the next start.
    ''' </summary>
    Private Sub SetMesurementRadioButtons_CheckedChanged(sender As Object, e As EventArgs) _
    Handles SetMesurementRadioButton1.CheckedChanged, SetMesurementRadioButton2.CheckedChanged
        ' CheckedChanged fires on both buttons when the choice moves: once on the one cleared and
        ' once on the one set. The Checked test keeps only the second, so the work runs once per
        ' switch. These choices go to My.Settings and set no change flag.
        If DirectCast(sender, RadioButton).Focused And DirectCast(sender, RadioButton).Checked Then
            ' Button 1 stands for metric, and any other checked button falls to imperial.
            If SetMesurementRadioButton1.Checked Then
                aChosenMesurement = "Metric"
                My.Settings.ChosenMesurement = aChosenMesurement
                DoMetricMesurement()
            Else
                aChosenMesurement = "Imperial"
                My.Settings.ChosenMesurement = aChosenMesurement
                DoImperialMesurement()
            End If
        End If
    End Sub

    Private Sub FlagRadioButtons_CheckedChanged(sender As Object, e As EventArgs) _
    Handles FlagRadioButton1.CheckedChanged, FlagRadioButton2.CheckedChanged
        ' The same single-run rule applies here. Button 1 gives the UK flag, and any other gives
        ' the US flag; each choice is stored in My.Settings.ChosenFlag.
        If DirectCast(sender, RadioButton).Focused And DirectCast(sender, RadioButton).Checked Then
            If FlagRadioButton1.Checked Then
                aChosenFlag = "UKFlag"
                My.Settings.ChosenFlag = aChosenFlag
                DoSetUKFlag()
            Else
                aChosenFlag = "USFlag"
                My.Settings.ChosenFlag = aChosenFlag
                DoSetUSFlag()
            End If
        End If
    End Sub

#End Region

End Class
