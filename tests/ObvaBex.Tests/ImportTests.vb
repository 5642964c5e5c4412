Imports Mono.Data.Sqlite
Imports ObvaBex
Imports Xunit

''' <summary>
''' The import tab and the PDA sync file, driven as the user does: make, Database Location and its
''' file dialog, the dive list, the import buttons; PDA to Temp and Export to PDA.
''' </summary>
Public Class ImportTests

    Private Shared ReadOnly VendorDir As String = Path.Combine(Path.GetTempPath(), "ObvaBexVendorFiles")

    ' Mono's file dialog is a modal form: the name is typed into its file name box and Open is
    ' clicked, which sets FileName and closes it with OK. A name that does not exist gets the
    ' dialog's own message box and the dialog stays open: the user then cancels it.
    Friend Shared Sub AnswerFileDialog(dialog As FileDialog, file As String)
        TestHost.OnModal(Function(m As Form)
                             Dim box = GetType(FileDialog).GetField("fileNameComboBox", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                             CType(box.GetValue(dialog), ComboBox).Text = file
                             m.Controls.OfType(Of Button)().First(Function(b) b.Text = "Open").PerformClick()
                             If m.DialogResult = DialogResult.None Then m.DialogResult = DialogResult.Cancel
                             Return True
                         End Function)
    End Sub

    Friend Shared Sub Click(b As Button)
        b.Focus()
        b.PerformClick()
    End Sub

    Friend Shared Sub ChooseDatabase(f As Form1, make As String, file As String)
        aChosenPannelButton = 5
        Calcs.DoPannelButtonClick()
        f.Activate()
        Application.DoEvents()
        f.DiveComputerMakesComboBox.Focus()
        Application.DoEvents()
        f.DiveComputerMakesComboBox.Text = make
        ' TestHost answers a modal form once and Mono's file dialog shows the same form each time.
        f.OpenFileDialog = New OpenFileDialog
        AnswerFileDialog(f.OpenFileDialog, file)
        f.DatabaseLocationButton.PerformClick()
    End Sub

    Friend Shared Sub SelectDive(f As Form1, index As Integer)
        f.ImportListBox.Focus()
        f.ImportListBox.SelectedIndex = index
    End Sub

    Friend Shared Function VendorFile(make As String) As String
        Directory.CreateDirectory(VendorDir)
        Select Case make
            Case "Suunto" : Return VendorFiles.Suunto(VendorDir)
            Case "UWATEC" : Return VendorFiles.SmartTRAK(VendorDir)
            Case "Mares" : Return VendorFiles.IRIS(VendorDir)
            Case Else : Return VendorFiles.Oceanic(VendorDir)
        End Select
    End Function

    ''' <summary>
    ''' Each make's database lists its two dives; choosing the second shows its times, depth,
    ''' temperature and pressure in both units and reads its profile samples.
    ''' </summary>
    <Theory>
    <InlineData("Suunto")>
    <InlineData("UWATEC")>
    <InlineData("Mares")>
    <InlineData("Oceanic")>
    Public Sub ChosenDatabaseListsDivesAndShowsTheSelectedOne(make As String)
        Dim f As Form1 = TestHost.StartForm()
        Try
            TestHost.MessageBoxTexts.Clear()
            ChooseDatabase(f, make, VendorFile(make))

            Assert.Empty(TestHost.MessageBoxTexts)
            Assert.Equal(make, ObvaBex.My.MySettings.Default.DiveComputerManufacturer)
            Assert.Equal(2, f.ImportListBox.Items.Count)
            Assert.False(f.ImportButton1.Enabled)

            SelectDive(f, 1)

            Assert.True(f.ImportButton1.Enabled)
            Assert.Equal("13:15", f.ImportTimeInLabel.Text)
            Assert.Equal("00:30", f.ImportBottomTimeLabel.Text)
            Assert.InRange(CDbl(f.ImportMaxDepthMLabel.Text), 18.4, 18.7)
            Assert.InRange(CDbl(f.ImportMaxDepthFLabel.Text), 60, 62)
            Assert.InRange(CDbl(f.ImportAirCTempLabel.Text), 23.5, 24.5)
            Assert.InRange(CDbl(f.ImportAirFTempLabel.Text), 75, 76)
            Assert.InRange(CDbl(f.ImportStartBARLabel1.Text), 199, 207)
            Assert.InRange(CDbl(f.ImportStartPSILabel1.Text), 2890, 3000)
            Assert.True(aImportRowCount >= 4, "profile samples read: " & aImportRowCount)
        Finally
            TestHost.CloseForm(f)
        End Try
    End Sub

    ''' <summary>
    ''' A model 254 dive keeps its profile gzipped: choosing it reads the samples from the unpacked
    ''' bytes. A dive whose profile does not unpack then shows the failed import, with none of the
    ''' previous dive's samples.
    ''' </summary>
    <Fact>
    Public Sub SmartTRAK254ProfileIsReadFromItsUnpackedBytes()
        Dim f As Form1 = TestHost.StartForm()
        Try
            ChooseDatabase(f, "UWATEC", VendorFile("UWATEC"))
            Dim dives = CalcsSmartTRAK.SmartTRAKDataSet.Dives
            ' The second dive gets its profile (a leading byte, then 90 depth words) gzipped; the
            ' first keeps plain bytes, which are no gzip data.
            Dim packed As New IO.MemoryStream
            Using zip As New IO.Compression.GZipStream(packed, IO.Compression.CompressionMode.Compress)
                zip.Write(dives(1).Profile, 0, dives(1).Profile.Length)
            End Using
            dives(1).Profile = packed.ToArray()
            dives(0).DiveComputerType = 254
            dives(1).DiveComputerType = 254
            TestHost.MessageBoxTexts.Clear()

            SelectDive(f, 1)

            Assert.False(aComputerProfileFailed)
            Assert.Equal(88, TotalProfileSampleCount)
            Assert.InRange(DepthArray(1) * 2.42875 / 1000, 4.9, 5.1)
            Assert.InRange(DepthArray(31) * 2.42875 / 1000, 18.4, 18.6)
            Assert.Equal("00:29", f.ImportBottomTimeLabel.Text)

            SelectDive(f, 0)

            Assert.True(aComputerProfileFailed)
            Assert.True(TotalProfileSampleCount <= 2, "samples counted: " & TotalProfileSampleCount)
            Assert.All(DepthArray, Sub(d) Assert.Equal(0.0, d))
            Assert.Single(TestHost.MessageBoxTexts)
        Finally
            TestHost.CloseForm(f)
        End Try
    End Sub

    ''' <summary>
    ''' Import 2 adds a new log and fills it from the chosen dive, Import 1 fills the open log; both
    ''' are saved with the computer profile.
    ''' </summary>
    <Theory>
    <InlineData("Suunto", True)>
    <InlineData("Oceanic", False)>
    Public Sub ImportButtonsBringTheDiveIntoTheLogWhereItIsSaved(make As String, newLog As Boolean)
        Dim f As Form1 = TestHost.StartForm()
        Try
            Dim log = A_LogACCESSDatabaseDataSet
            ' The new database's log is numbered 000000, which must be renumbered before a new log.
            If newLog Then CType(DiveSiteBindingSource.Current, DataRowView)("DiveNumber") = 1
            Dim sites = log.DiveSite.Count
            ChooseDatabase(f, make, VendorFile(make))
            SelectDive(f, 1)
            TestHost.MessageBoxTexts.Clear()

            Click(If(newLog, f.ImportButton2, f.ImportButton1))
            Dim id = CInt(CType(DiveSiteBindingSource.Current, DataRowView)("ID"))
            Calcs.DoSaveDatabase()
            Calcs.DoConnectDatabase()

            Assert.Empty(TestHost.MessageBoxTexts)
            Assert.Equal(If(newLog, sites + 1, sites), log.DiveSite.Count)
            Dim site = log.DiveSite.FindByID(id)
            Assert.Equal(24, CInt(Val(site.DiveSiteAirTemp)))
            Dim profile = site.GetDiveProfileRows().Single()
            Assert.InRange(CDbl(profile.DiveProfileDepth01), 18.4, 18.7)
            Assert.Equal(New TimeSpan(13, 15, 0), profile.DiveProfileTI.TimeOfDay)
            Assert.Equal(New TimeSpan(0, 30, 0), profile.DiveProfileBottomTime01.TimeOfDay)
            Assert.InRange(CDbl(profile.DiveProfileMainSP), 199, 207)
            Dim samples = site.GetDiveProfileComputerRows().OrderBy(Function(r) r.DiveProfileComputerTime).ToArray()
            Assert.Equal(4, samples.Length)
            Assert.InRange(CDbl(samples(1).DiveProfileComputerDepth), 60, 61)
        Finally
            TestHost.CloseForm(f)
        End Try
    End Sub

    ''' <summary>A missing file is refused by the file dialog and nothing is opened; a file that is no
    ''' database, or one of another make, shows the program's message; the import tab goes on to
    ''' open a good one.</summary>
    <Fact>
    Public Sub MissingOrWrongFileShowsTheLoadingMessageAndTheProgramGoesOn()
        Dim f As Form1 = TestHost.StartForm()
        Try
            Dim wrong = Path.Combine(VendorDir, "notes.txt")
            Directory.CreateDirectory(VendorDir)
            File.WriteAllText(wrong, "not a database")
            TestHost.MessageBoxTexts.Clear()
            ChooseDatabase(f, "Suunto", Path.Combine(VendorDir, "missing.mdb"))
            Assert.Contains(TestHost.MessageBoxTexts, Function(t) t.Contains("does not exist"))
            Assert.DoesNotContain(TestHost.MessageBoxTexts, Function(t) t.Contains("Loading Import Database"))
            Assert.Empty(f.ImportListBox.Items)

            For Each bad In {wrong, VendorFile("Oceanic")}
                TestHost.MessageBoxTexts.Clear()
                ChooseDatabase(f, "Suunto", bad)
                Assert.Contains(TestHost.MessageBoxTexts, Function(t) t.Contains("Error Has Occured Loading Import Database"))
            Next

            TestHost.MessageBoxTexts.Clear()
            ChooseDatabase(f, "Suunto", VendorFile("Suunto"))
            Assert.Empty(TestHost.MessageBoxTexts)
            Assert.Equal(2, f.ImportListBox.Items.Count)
        Finally
            TestHost.CloseForm(f)
        End Try
    End Sub

    ''' <summary>
    ''' PDA to Temp copies the handheld's DiveLog.sdf in and lists its dives; Export to PDA writes
    ''' the open log over the current PDA dive, which is read back from the file.
    ''' </summary>
    <Fact>
    Public Sub PdaSyncFileIsCopiedInAndTheExportedLogIsReadBack()
        Dim f As Form1 = TestHost.StartForm()
        Try
            ' The installer makes this folder; FileCopy does not.
            Directory.CreateDirectory(Path.Combine(TestHost.DocumentsDir, "PDA Sync File"))
            Directory.CreateDirectory(Path.Combine(VendorDir, "PDA"))
            Dim handheld = VendorFiles.PDA(Path.Combine(VendorDir, "PDA"))
            aChosenPannelButton = 6
            Calcs.DoPannelButtonClick()
            AnswerFileDialog(f.OpenFileDialog, handheld)
            Click(f.PDA_To_Temp_Button)
            Assert.Single(f.PDASyncListBox.Items)

            Dim name = CStr(CType(DiveSiteBindingSource.Current, DataRowView)("DiveSiteName"))
            TestHost.MessageBoxTexts.Clear()
            Click(f.ExportToPDAButton01)

            Assert.Empty(TestHost.MessageBoxTexts)
            Using db As New SqliteConnection("Data Source=" & Path.Combine(TestHost.DocumentsDir, "PDA Sync File", "DiveLog.sdf"))
                db.Open()
                Using cmd As New SqliteCommand("SELECT DiveSiteName FROM DiveSite", db)
                    Assert.Equal(name, CStr(cmd.ExecuteScalar()))
                End Using
            End Using
        Finally
            TestHost.CloseForm(f)
        End Try
    End Sub

End Class
