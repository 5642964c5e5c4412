Imports Mono.Data.Sqlite

''' <summary>
''' What the program's handlers write into bound controls reaches the rows and the saved files,
''' as .NET's ending of edits takes it in (WriteBackBindingSource).
''' </summary>
Public Class WriteBackTests

    ' A choice dialog answered as the user does: the item is picked in its focused list.
    Private Shared Sub Choose(button As Button, list As Func(Of Form, ComboBox), item As String)
        TestHost.OnModal(Function(d)
                             If list(d) Is Nothing Then Return False
                             list(d).Focus()
                             list(d).SelectedIndex = list(d).FindStringExact(item)
                             Return True
                         End Function)
        UserClick(button)
        TestHost.OnModal(Nothing)
    End Sub

    ' Added with the navigator's Add New, as the program adds records; the last one added is current.
    Private Shared Sub AddRecord(navigator As BindingNavigator, ParamArray nameValues() As Object)
        navigator.AddNewItem.PerformClick()
        Dim row = CType(navigator.BindingSource.Current, DataRowView)
        For i As Integer = 0 To nameValues.Length - 1 Step 2
            row(CStr(nameValues(i))) = nameValues(i + 1)
        Next
        navigator.BindingSource.EndEdit()
    End Sub

    ' Load Kit needs an item of every kit type; Hood 007, Gloves 008 and the 12 litre Tank 003
    ' are the default kit, with the tanks numbered in moreTanks as default tanks too. They are
    ' saved and the program started again on its files, as a grid whose list was empty at the
    ' start does not follow its kit type under Mono.
    Private Shared Function WithKitItems(f As Form1, ParamArray moreTanks() As Integer) As Form1
        Dim defaults As New Dictionary(Of String, Integer) From {{"Hood", 7}, {"Gloves", 8}, {"Tank", 3}}
        Dim items = A_KitRecordACCESSDatabaseDataSet.KitDetails
        For Each type As DataRow In A_KitRecordACCESSDatabaseDataSet.KitType.Rows
            Dim isDefault = defaults.ContainsKey(type("DiveKitType"))
            Dim number As Integer = If(isDefault, defaults(type("DiveKitType")), 1)
            For Each n In If(type("DiveKitType") = "Tank", {number}.Concat(moreTanks), {number})
                Dim item = items.NewRow()
                For Each column As DataColumn In items.Columns
                    If column.DataType Is GetType(Date) Then item(column) = Today
                Next
                item("DiveKitType") = type("DiveKitType")
                item("KitIDNumber") = n
                item("KitTypeAndNumber") = type("DiveKitType") & "  " & Format(n, "000")
                item("KitPartOfDefaultKit") = isDefault
                item("KitTotalDivedHours3") = 0
                item("KitSize1") = "12"
                items.Rows.Add(item)
            Next
        Next
        UserClick(f.SaveDatabaseButton)
        Return Restart(f)
    End Function

    ' Closes the program and starts it again on the files and settings it left.
    Private Shared Function Restart(f As Form1) As Form1
        TestHost.CloseForm(f)
        f = ObvaBex.My.MyProject.Forms.Form1
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    Private Shared Function Saved(file As String, sql As String) As Object
        Using connection As New SqliteConnection("Data Source=" & Path.Combine(TestHost.DocumentsDir, file))
            connection.Open()
            Using command = connection.CreateCommand()
                command.CommandText = sql
                Return command.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Choose Buddy and Choose Site fill the site tab, Copy P Site Discription copies the previous
    ''' log's description and a visibility button unticks the one before it; all of it is saved.
    ''' </summary>
    <Fact>
    Public Sub ChosenBuddyAndSiteAndCopiedDescriptionAreSaved()
        Dim f As Form1 = TestHost.StartForm()
        Try
            AddRecord(BuddyListBindingNavigator, "BuddyFirstAndLastName", "Ann Lee", "BuddyCertificateNumber", "C-111", "BuddyTrainingOrganization", "PADI")
            AddRecord(BuddyListBindingNavigator, "BuddyFirstAndLastName", "Bob Ray")
            AddRecord(SiteListBindingNavigator, "SiteName", "A Reef", "SiteDetails", "Coral wall", "SiteNorthan", "51.5", "SiteAltatude", "12")
            AddRecord(SiteListBindingNavigator, "SiteName", "Z Bay")
            A_LogACCESSDatabaseDataSet.DiveSite.Rows(0)("DiveNumber") = 1
            UserClick(f.SiteButton)
            Choose(f.ChooseBuddyButton, Function(d) TryCast(d, BuddyChoiceDialog)?.BuddyComboBox, "Ann Lee")
            Choose(f.ChooseSiteButton, Function(d) TryCast(d, SiteChoiceDialog)?.DiveSiteNameComboBox, "A Reef")
            UserClick(f.VisibilityRadioButton1)
            UserClick(f.VisibilityRadioButton3)
            UserClick(f.NewLogButton)
            UserClick(f.CopyPSiteDiscriptionButton)
            UserClick(f.SaveDatabaseButton)

            Assert.Equal("Ann Lee|C-111|PADI|A Reef|Coral wall|51.5|12.0|0|1", Saved("NewDatabase.Log",
                "SELECT DiveSiteBuddyName || '|' || DiveSiteBuddyNumber || '|' || DiveSiteBuddyOrganization || '|' || DiveSiteName || '|' || DiveSiteDiscription || '|' ||
                 DiveSiteNorthCoordinate || '|' || DiveSiteAltitude || '|' || DiveSiteVisibility01 || '|' || DiveSiteVisibility03 FROM DiveSite WHERE DiveNumber = 1"))
            Assert.Equal("Coral wall", Saved("NewDatabase.Log", "SELECT DiveSiteDiscription FROM DiveSite WHERE DiveNumber = 2"))
        Finally
            TestHost.CloseForm(f)
        End Try
    End Sub

    ''' <summary>
    ''' Load Kit ticks the default items and Clear Selection unticks them; the suit the user picks
    ''' last is the only one saved.
    ''' </summary>
    <Fact>
    Public Sub LoadKitAndClearSelectionAreSaved()
        Dim f As Form1 = TestHost.StartForm()
        Try
            f = WithKitItems(f)
            UserClick(f.KitButton)
            UserClick(f.DiveSuitRadioButton3)
            UserClick(f.DiveSuitRadioButton4)
            UserClick(f.LoadKitButton)
            UserClick(f.SaveDatabaseButton)
            Assert.Equal("1|1|0|1|7|8", Saved("NewDatabase.Log", "SELECT k.DiveKitHood || '|' || k.DiveKitGloves || '|' || k.DiveKitFullWet || '|' || k.DiveKitSemiDry || '|' ||
                n.DiveKitHood || '|' || n.DiveKitGloves FROM DiveKit k JOIN DiveKitNumber n ON n.ID = k.ID"))

            ' A new log has no kit loaded: its boxes and its labels row have the plain captions.
            UserClick(f.SiteButton)
            A_LogACCESSDatabaseDataSet.DiveSite.Rows(0)("DiveNumber") = 1
            UserClick(f.NewLogButton)
            UserClick(f.KitButton)
            Assert.Equal("Hood", f.HoodCheckBox.Text)
            Assert.Equal("Hood", f.HoodCheckBox.Text)
            UserClick(f.SaveDatabaseButton)
            Assert.Equal("Hood 007|Hood", Saved("NewDatabase.Log", "SELECT group_concat(DiveKitHood, '|') FROM (SELECT DiveKitHood FROM DiveKitLabels ORDER BY ID)"))
            DiveSiteBindingSource.Position = 0

            UserClick(f.ClearSelectionButton)
            UserClick(f.SaveDatabaseButton)
            Assert.Equal("0|0|1", Saved("NewDatabase.Log", "SELECT DiveKitHood || '|' || DiveKitGloves || '|' || DiveKitSwim FROM DiveKit"))
        Finally
            TestHost.CloseForm(f)
        End Try
    End Sub

    ''' <summary>
    ''' The PADI results and the SAC of a dive are saved, and the end group is still shown after
    ''' leaving the tab; a repeat dive then starts from them and keeps its time out.
    ''' </summary>
    <Fact>
    Public Sub PadiResultsAndSacAreSavedAndCarryToTheRepeatDive()
        Dim f As Form1 = TestHost.StartForm()
        Try
            f = WithKitItems(f)
            A_LogACCESSDatabaseDataSet.DiveSite.Rows(0)("DiveNumber") = 1
            ' Time in, depth, bottom minutes and end pressure of a dive and of its repeat dive.
            For Each dive In {New Object() {"10:00", 18, 40, 60}, New Object() {"11:40", 12, 30, 100}}
                UserClick(f.KitButton)
                UserClick(f.LoadKitButton)
                UserClick(f.ProfileButton)
                UserSets(f.SetOrganizationProfileComboBox, "Text", "PADI")
                UserSets(f.TimeInDateTimePicker, "Value", CDate("1960-03-09 " & dive(0)))
                UserSets(f.DepthNumericUpDown1, "Value", dive(1))
                UserSets(f.BottomTimePicker1, "Value", New Date(1960, 3, 9, 0, dive(2), 0))
                UserSets(f.MainTankStartPressureTextBox, "Text", "200")
                UserSets(f.MainTankEndPressureTextBox, "Text", CStr(dive(3)))
                UserClick(f.CalcPG_Button)
                UserClick(f.SiteButton)
                If dive(1) = 18 Then UserClick(f.NewLogButton)
            Next
            UserClick(f.ProfileButton)
            Assert.Equal("N", f.EndPGComboBox1.Text)
            UserClick(f.SaveDatabaseButton)

            Assert.Equal("PADI|P|41.0|56.0|0.0|40.0|140.0|15.0|10:40", Saved("NewDatabase.Log", "SELECT DiveProfileTablesUsed || '|' || DiveProfileEndPG01 || '|' ||
                DiveNStopLimit1 || '|' || DiveWStopLimit1 || '|' || DiveProfileTotalDivedHours || '|' || DiveProfileTotalDivedMinutes || '|' || DiveProfileMainUP || '|' ||
                DiveProfileMainSAC || '|' || strftime('%H:%M', DiveProfileTimeOut) FROM DiveProfile p JOIN DiveSite s ON s.ID = p.ID WHERE DiveNumber = 1"))
            Assert.Equal("E|N|1.0|10.0|12:10", Saved("NewDatabase.Log", "SELECT DiveProfileStartPG || '|' || DiveProfileEndPG01 || '|' || DiveProfileTotalDivedHours || '|' ||
                DiveProfileTotalDivedMinutes || '|' || strftime('%H:%M', DiveProfileTimeOut) FROM DiveProfile p JOIN DiveSite s ON s.ID = p.ID WHERE DiveNumber = 2"))
        Finally
            TestHost.CloseForm(f)
        End Try
    End Sub

    ''' <summary>
    ''' Totals writes each log's running total and Kit Hours the hours of the chosen tank, and both
    ''' are saved, with the tank's model typed before another kit type was chosen.
    ''' </summary>
    <Fact>
    Public Sub TotalsKitHoursAndTheEditedItemAreSaved()
        Dim f As Form1 = TestHost.StartForm()
        Try
            f = WithKitItems(f)
            A_LogACCESSDatabaseDataSet.DiveSite.Rows(0)("DiveNumber") = 1
            For Each minutes In {40, 30}
                UserClick(f.KitButton)
                UserClick(f.LoadKitButton)
                UserClick(f.ProfileButton)
                UserSets(f.BottomTimePicker1, "Value", New Date(1960, 3, 9, 0, minutes, 0))
                UserClick(f.SiteButton)
                If minutes = 40 Then UserClick(f.NewLogButton)
            Next
            UserClick(f.CheckTotalTimesButton)
            If Not f.EquipmentPanel.Visible Then UserClick(f.EquipmentPannelButton)
            UserSets(f.KitTypeComboBox, "Text", "Tank")
            UserSets(f.KitDetailsListBox, "SelectedIndex", -1)
            UserSets(f.KitDetailsListBox, "SelectedIndex", 0)
            UserClick(f.KitHoursButton)
            UserSets(f.KitModelTextBox, "Text", "T-12")
            UserSets(f.KitTypeComboBox, "Text", "Mask")
            UserClick(f.SaveDatabaseButton)

            Assert.Equal("0.0 40.0|1.0 10.0", Saved("NewDatabase.Log", "SELECT group_concat(DiveProfileTotalDivedHours || ' ' || DiveProfileTotalDivedMinutes, '|')
                FROM (SELECT p.* FROM DiveProfile p JOIN DiveSite s ON s.ID = p.ID ORDER BY DiveNumber)"))
            Assert.Equal("1.2|T-12", Saved("DiveKit.tim", "SELECT KitTotalDivedHours1 || '|' || KitModel FROM KitDetails WHERE DiveKitType = 'Tank'"))
        Finally
            TestHost.CloseForm(f)
        End Try
    End Sub

    ''' <summary>
    ''' Choose Club fills the buddy's club details, and the box typed last before the navigator's
    ''' Add New keeps its value; both are saved.
    ''' </summary>
    <Fact>
    Public Sub ChosenClubAndLastTypedBoxAreSaved()
        Dim f As Form1 = TestHost.StartForm()
        Try
            AddRecord(ClubListBindingNavigator, "ClubName", "A Divers", "ClubEMail", "a@club.example", "ClubPhoneNumber", "0123")
            AddRecord(ClubListBindingNavigator, "ClubName", "Z Club")
            AddRecord(BuddyListBindingNavigator, "BuddyFirstName", "Ann")
            If Not f.BuddyPanel.Visible Then UserClick(f.BuddyPannelButton)
            Choose(f.ChooseClubButton, Function(d) TryCast(d, ClubChoiceDialog)?.BuddyClubNameComboBox, "A Divers")
            UserSets(f.BuddyMobileNumberTextBox, "Text", "07700")
            BuddyListBindingNavigator.AddNewItem.PerformClick()
            UserClick(f.SaveDatabaseButton)

            Assert.Equal("A Divers|a@club.example|0123|07700", Saved("DiveBuddies.tim",
                "SELECT BuddyClubName || '|' || BuddyClubEMail || '|' || BuddyClubPhoneNumber || '|' || BuddyMobileNumber FROM BuddyDetails WHERE BuddyFirstName = 'Ann'"))
        Finally
            TestHost.CloseForm(f)
        End Try
    End Sub

    ''' <summary>
    ''' The importer writes the computer's tissue loadings as the text of their NumericUpDowns; the
    ''' numbers shown are saved.
    ''' </summary>
    <Fact>
    Public Sub ImportedLoadingsAreSaved()
        Dim f As Form1 = TestHost.StartForm()
        Try
            Dim folder = Path.Combine(Path.GetTempPath(), "ObvaBexWriteBackTests")
            Directory.CreateDirectory(folder)
            ObvaBex.My.MySettings.Default.aImportFilePath = VendorFiles.Oceanic(folder)
            ObvaBex.My.MySettings.Default.DiveComputerManufacturer = "Oceanic"
            f = Restart(f)
            UserClick(f.ImportButton)
            UserSets(f.ImportListBox, "SelectedIndex", 1)
            UserClick(f.ImportButton1)
            UserClick(f.SaveDatabaseButton)

            Assert.Equal("6.4|4.95", Saved("NewDatabase.Log", "SELECT DiveProfileH2LoadingValueComputer || '|' || DiveProfileO2LoadingValueComputer FROM DiveProfile"))
        Finally
            TestHost.CloseForm(f)
        End Try
    End Sub

    ''' <summary>
    ''' Kit Hours on one tank and then, picked in the list, on another: the hours of the tank left
    ''' go into it as the list moves on, so both are saved.
    ''' </summary>
    <Fact>
    Public Sub KitHoursOfTheTankLeftAreSaved()
        Dim f As Form1 = TestHost.StartForm()
        Try
            f = WithKitItems(f, 5)
            A_LogACCESSDatabaseDataSet.DiveSite.Rows(0)("DiveNumber") = 1
            For Each dive In {New Integer() {40, 3}, New Integer() {50, 3}, New Integer() {65, 5}}
                UserClick(f.KitButton)
                UserClick(f.LoadKitButton)
                CType(DiveKitNumberBindingSource.Current, DataRowView)("DiveKitTank01") = dive(1)
                UserClick(f.ProfileButton)
                UserSets(f.BottomTimePicker1, "Value", New Date(1960, 3, 9).AddMinutes(dive(0)))
                UserClick(f.SiteButton)
                If dive(0) <> 65 Then UserClick(f.NewLogButton)
            Next
            If Not f.EquipmentPanel.Visible Then UserClick(f.EquipmentPannelButton)
            UserSets(f.KitTypeComboBox, "Text", "Tank")
            For Each tank In {"Tank  005", "Tank  003"}
                UserSets(f.KitDetailsListBox, "SelectedIndex", f.KitDetailsListBox.FindStringExact(tank))
                UserClick(f.KitHoursButton)
            Next
            UserClick(f.SaveDatabaseButton)

            Assert.Equal("3 1.5|5 1.1", Saved("DiveKit.tim", "SELECT group_concat(KitIDNumber || ' ' || KitTotalDivedHours1, '|')
                FROM (SELECT * FROM KitDetails WHERE DiveKitType = 'Tank' ORDER BY KitIDNumber)"))
        Finally
            TestHost.CloseForm(f)
        End Try
    End Sub

End Class
