Imports Mono.Data.Sqlite
Imports ObvaBex

''' <summary>
''' Form1's hidden grids under Mono, as rows come and go on their lists: each job runs through and
''' the saved files hold exactly the rows the user made.
''' </summary>
Public Class GridRowsTests

    ''' <summary>The log on show, numbered 1, takes the second Suunto dive with its four samples.</summary>
    Private Shared Sub ImportDiveWithSamples(f As Form1)
        CType(DiveSiteBindingSource.Current, DataRowView)("DiveNumber") = 1
        ImportTests.ChooseDatabase(f, "Suunto", ImportTests.VendorFile("Suunto"))
        ImportTests.SelectDive(f, 1)
        UserClick(f.ImportButton1)
    End Sub

    ''' <summary>
    ''' New Log, and Import 2, from a log with samples: the new log starts with none, or with the
    ''' imported ones, and both logs are saved with their own samples.
    ''' </summary>
    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Public Sub NewLogFromALogWithSamples(import As Boolean)
        Dim f As Form1 = TestHost.StartForm()
        Try
            ImportDiveWithSamples(f)
            If Not import Then
                UserClick(f.SiteButton)
                UserClick(f.NewLogButton)
            Else
                UserClick(f.ImportButton2)
            End If
            Assert.Equal(If(import, 4, 0), DiveProfileComputerBindingSource.Count)
            Assert.Equal(DiveProfileComputerBindingSource.Count + 1, DiveProfileComputerDataGridView.RowCount)
            Calcs.DoSaveDatabase()
            Calcs.DoConnectDatabase()

            Dim samples = A_LogACCESSDatabaseDataSet.DiveSite.Select("", "ID").Select(Function(r) r.GetChildRows("FK_DiveSite_DiveProfileComputer").Length)
            Assert.Equal({4, If(import, 4, 0)}, samples)
        Finally
            TestHost.CloseForm(f)
        End Try
    End Sub

    ''' <summary>
    ''' Import 1 over a log holding a single sample: the old sample goes and the dive's samples
    ''' take its place.
    ''' </summary>
    <Theory>
    <InlineData("Suunto")>
    <InlineData("UWATEC")>
    <InlineData("Mares")>
    <InlineData("Oceanic")>
    Public Sub ImportOverALogWithOneSampleReplacesIt(make As String)
        Dim f As Form1 = TestHost.StartForm()
        Try
            CType(DiveSiteBindingSource.Current, DataRowView)("DiveNumber") = 1
            DiveProfileComputerBindingNavigator.AddNewItem.PerformClick()
            CType(DiveProfileComputerBindingSource.Current, DataRowView)("DiveProfileComputerTime") = 7777
            DiveProfileComputerBindingSource.EndEdit()
            Assert.Equal(2, DiveProfileComputerDataGridView.RowCount)
            ImportTests.ChooseDatabase(f, make, ImportTests.VendorFile(make))
            ImportTests.SelectDive(f, 1)
            UserClick(f.ImportButton1)

            Dim times = DiveProfileComputerBindingSource.Cast(Of DataRowView)().Select(Function(r) Val(r("DiveProfileComputerTime") & "")).ToArray()
            Assert.NotEmpty(times)
            Assert.DoesNotContain(7777.0, times)
        Finally
            TestHost.CloseForm(f)
        End Try
    End Sub

    ''' <summary>
    ''' Export To PDA 3 adds a PDA dive, which sorts first, and exports the log with its samples
    ''' into it, its name with its number; the sync file holds the two dives it had and the exported one.
    ''' </summary>
    <Fact>
    Public Sub ExportToPda3WritesTheLogIntoANewPdaDive()
        Dim f As Form1 = TestHost.StartForm()
        Try
            ImportDiveWithSamples(f)
            Dim handheld = VendorFiles.PDA(Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "ObvaBexGridRows")).FullName)
            Using db As New SqliteConnection("Data Source=" & handheld)
                db.Open()
                Using cmd As New SqliteCommand("INSERT INTO DiveSite (ID, DiveID, DiveNumber) VALUES (2, 2, 2); INSERT INTO DiveKit (ID, DiveID) VALUES (2, 2); INSERT INTO DiveProfile (ID, DiveID) VALUES (2, 2)", db)
                    cmd.ExecuteNonQuery()
                End Using
            End Using
            Directory.CreateDirectory(Path.Combine(TestHost.DocumentsDir, "PDA Sync File"))
            aChosenPannelButton = 6
            Calcs.DoPannelButtonClick()
            f.OpenFileDialog = New OpenFileDialog
            ImportTests.AnswerFileDialog(f.OpenFileDialog, handheld)
            UserClick(f.PDA_To_Temp_Button)
            CType(DiveSiteBindingSource.Current, DataRowView)("DiveSiteName") = "Blue Hole"
            UserClick(f.ExportToPDAButton03)

            Using db As New SqliteConnection("Data Source=" & Path.Combine(TestHost.DocumentsDir, "PDA Sync File", "DiveLog.sdf"))
                db.Open()
                Using cmd As New SqliteCommand("SELECT COUNT(*) FROM DiveSite UNION ALL SELECT COUNT(*) FROM DiveProfileComputer WHERE ID = (SELECT ID FROM DiveSite WHERE DiveNumber = 102 AND DiveSiteName = 'Blue Hole')", db)
                    Using r = cmd.ExecuteReader()
                        Assert.True(r.Read() AndAlso r.GetInt64(0) = 3 AndAlso r.Read() AndAlso r.GetInt64(0) = 4)
                    End Using
                End Using
            End Using
        Finally
            TestHost.CloseForm(f)
        End Try
    End Sub

    ''' <summary>
    ''' Export To PDA 1 over the PDA dive, which holds one sample: the file then holds the log's
    ''' four samples for that dive, not five.
    ''' </summary>
    <Fact>
    Public Sub ExportToPda1ReplacesTheSingleSampleOfThePdaDive()
        Dim f As Form1 = TestHost.StartForm()
        Try
            ImportDiveWithSamples(f)
            Dim handheld = VendorFiles.PDA(Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "ObvaBexGridRows")).FullName)
            Directory.CreateDirectory(Path.Combine(TestHost.DocumentsDir, "PDA Sync File"))
            aChosenPannelButton = 6
            Calcs.DoPannelButtonClick()
            f.OpenFileDialog = New OpenFileDialog
            ImportTests.AnswerFileDialog(f.OpenFileDialog, handheld)
            UserClick(f.PDA_To_Temp_Button)
            Assert.Equal(2, CalcsPDA.PDASyncProfileComputerDataGridView.RowCount)
            UserClick(f.ExportToPDAButton01)

            Using db As New SqliteConnection("Data Source=" & Path.Combine(TestHost.DocumentsDir, "PDA Sync File", "DiveLog.sdf"))
                db.Open()
                Using cmd As New SqliteCommand("SELECT COUNT(*) FROM DiveProfileComputer WHERE ID = 1", db)
                    Assert.Equal(4L, CLng(cmd.ExecuteScalar()))
                End Using
            End Using
        Finally
            TestHost.CloseForm(f)
        End Try
    End Sub

    ''' <summary>
    ''' Load Kit walks every kit type, most with no items: the default mask still reaches the log.
    ''' </summary>
    <Fact>
    Public Sub LoadKitOverTypesWithNoItems()
        Dim f As Form1 = TestHost.StartForm()
        Try
            UserClick(f.EquipmentPannelButton)
            f.KitTypeComboBox.Text = "Mask"
            TestHost.OnModal(Function(d As Form)
                                 CType(d, KitIDDialog).KitIDNumber.Value = 7
                                 CType(d, KitIDDialog).OK_Button.PerformClick()
                                 Return True
                             End Function)
            UserClick(f.AddKitDetailsButton)
            CType(KitDetailsBindingSource.Current, DataRowView)("KitPartOfDefaultKit") = True
            UserClick(f.EquipmentPannelButton)
            UserClick(f.KitButton)
            UserClick(f.LoadKitButton)
            Assert.True(f.MaskCheckBox.Checked)
            Calcs.DoSaveDatabase()
            Calcs.DoConnectDatabase()

            Assert.Equal(7, CInt(A_LogACCESSDatabaseDataSet.DiveKitNumber.Single()("DiveKitMask")))
        Finally
            TestHost.OnModal(Nothing)
            TestHost.CloseForm(f)
        End Try
    End Sub

    ''' <summary>Removing the only log leaves none; the next new log is dive 1.</summary>
    <Fact>
    Public Sub NewLogAfterRemovingTheOnlyLog()
        Dim f As Form1 = TestHost.StartForm()
        Try
            UserClick(f.SiteButton)
            UserClick(f.RemoveLogButton)
            Assert.Equal(0, DiveSiteBindingSource.Count)
            Assert.Equal("Add New Log  000001", f.NewLogButton.Text)
            UserClick(f.NewLogButton)

            Assert.Equal(1, CInt(CType(DiveSiteBindingSource.Current, DataRowView)("DiveNumber")))
        Finally
            TestHost.CloseForm(f)
        End Try
    End Sub

    ''' <summary>The first club of an empty file is listed and shown, and saved once.</summary>
    <Fact>
    Public Sub FirstNewClubOnAnEmptyFile()
        Dim f As Form1 = TestHost.StartForm()
        Try
            UserClick(f.ClubPannelButton)
            UserClick(f.NewClubButton)
            Assert.Single(f.ClubListBox.Items)
            Assert.Equal("0 New Club", f.ClubNameTextBox.Text)
            Calcs.DoSaveDatabase()
            Calcs.DoConnectDatabase()

            Assert.Equal({"0 New Club"}, A_ClubACCESSDatabaseDataSet.ClubDetails.Select(Function(r) r.ClubName))
        Finally
            TestHost.CloseForm(f)
        End Try
    End Sub

    ''' <summary>
    ''' Removing the last buddy leaves none, not a blank one; Remove on the empty list, disabled,
    ''' does nothing.
    ''' </summary>
    <Fact>
    Public Sub RemovingTheLastBuddy()
        Dim f As Form1 = TestHost.StartForm()
        Try
            UserClick(f.BuddyPannelButton)
            f.BuddyListBindingNavigatorAddNewItem.PerformClick()
            CType(BuddyDetailsBindingSource.Current, DataRowView)("BuddyFirstAndLastName") = "Ann Diver"
            Calcs.DoSaveDatabase()
            f.BuddyListBindingNavigatorDeleteItem.PerformClick()
            f.BuddyListBindingNavigatorDeleteItem.PerformClick()
            Calcs.DoSaveDatabase()
            Calcs.DoConnectDatabase()

            Assert.Empty(A_BuddyACCESSDatabaseDataSet.BuddyDetails)
        Finally
            TestHost.CloseForm(f)
        End Try
    End Sub

End Class
