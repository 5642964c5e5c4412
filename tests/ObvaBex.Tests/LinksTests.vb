Imports ObvaBex
Imports Xunit

Public Class LinksTests

    ''' <summary>
    ''' The constructor hands this path to launched programs through OBVABEX_LAUNCH_LOG and deletes
    ''' the file, so Launched reads only lines written after the test began; xUnit builds a new
    ''' instance for each test.
    ''' </summary>
    Private ReadOnly LaunchLog As String = IO.Path.Combine(IO.Path.GetTempPath(), "obvabex-launch.log")
    Private ReadOnly StubsBin As String

    ' The stand-ins in stubs/bin record what they were asked to open in OBVABEX_LAUNCH_LOG.
    Public Sub New()
        ' Climbs from the program directory through its parents until one holds stubs/bin, so the
        ' directory is found however deep the build output sits.
        Dim dir As String = TestHost.ProgramDir
        While Not IO.Directory.Exists(IO.Path.Combine(dir, "stubs", "bin"))
            dir = IO.Path.GetDirectoryName(dir)
        End While
        StubsBin = IO.Path.Combine(dir, "stubs", "bin")
        ' Prepended with a Unix ':' separator so its programs win over same-named ones later on
        ' PATH; the StartsWith check keeps each new test instance from adding it again.
        If Not Environment.GetEnvironmentVariable("PATH").StartsWith(StubsBin) Then
            Environment.SetEnvironmentVariable("PATH", StubsBin & ":" & Environment.GetEnvironmentVariable("PATH"))
        End If
        Environment.SetEnvironmentVariable("OBVABEX_LAUNCH_LOG", LaunchLog)
        IO.File.Delete(LaunchLog)
    End Sub

    ''' <summary>
    ''' Polls up to 50 times at 100 ms, about five seconds, until the log has count lines, then
    ''' returns what it holds or an empty array; a test expecting nothing waits the full five
    ''' seconds.
    ''' </summary>
    Private Function Launched(count As Integer) As String()
        For i As Integer = 1 To 50
            If IO.File.Exists(LaunchLog) AndAlso IO.File.ReadAllLines(LaunchLog).Length >= count Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Return If(IO.File.Exists(LaunchLog), IO.File.ReadAllLines(LaunchLog), New String() {})
    End Function

    ' A user reaches a button by opening its panel.
    Private Shared Sub Click(button As Button)
        ' PerformClick raises Click only for a button that can be selected, which needs it and
        ' every parent visible, so the loop shows the whole chain up to the form.
        Dim c As Control = button
        While c IsNot Nothing
            c.Visible = True
            c = c.Parent
        End While
        button.PerformClick()
    End Sub

    ' Added with the navigator's Add New button, as the program adds records.
    Private Shared Sub AddRecord(navigator As BindingNavigator, ParamArray nameValues() As Object)
        ' nameValues alternates column names and values, so it needs an even length: ("ClubName",
        ' "Poole Divers") sets row("ClubName") to "Poole Divers".
        Dim source As BindingSource = navigator.BindingSource
        navigator.AddNewItem.PerformClick()
        Dim row = CType(source.Current, DataRowView)
        For i As Integer = 0 To nameValues.Length - 1 Step 2
            row(CStr(nameValues(i))) = nameValues(i + 1)
        Next
        ' EndEdit commits the new row; the position is set from its index afterwards so it is
        ' still the current record the buttons read, even if committing moved it.
        source.EndEdit()
        source.Position = source.IndexOf(row)
    End Sub

    ''' <summary>
    ''' The web-link and map buttons hand their URL to the browser the settings name, and the
    ''' mail-to buttons hand a mailto: link to the mail handler.
    ''' </summary>
    <Fact>
    Public Sub ButtonsHandTheRecordsLinksToBrowserAndMailHandler()
        Dim f As Form1 = TestHost.StartForm()
        Try
            AddRecord(BuddyListBindingNavigator, "BuddyFirstAndLastName", "Ann Diver", "BuddyHouseNumber", "1", "BuddyStreet", "High Street",
                      "BuddyTown", "Poole", "BuddyCountry", "UK", "BuddyEmail", "ann@example.org", "BuddyWebPage", "http://ann.example.org/")
            AddRecord(ClubListBindingNavigator, "ClubName", "Poole Divers", "ClubTown", "Poole", "ClubPostCode", "BH15 1AA",
                      "ClubEmail", "club@example.org", "ClubWebPage", "http://club.example.org/")
            AddRecord(SiteListBindingNavigator, "SiteName", "Old Harry", "SiteTown", "Studland", "SiteNorthan", 50.64!, "SiteEastern", -1.92!,
                      "SiteEmail", "site@example.org", "SiteWebPage", "http://site.example.org/")
            f.SataliteViewCheckBox.Checked = True

            ' The map buttons build a query from the record: the buddy's "1, High Street, Poole,
            ' UK" is escaped with %2C for commas and %20 for spaces, the club's uses town and post
            ' code, SiteMapButton1 the town, and SiteMapButton2 northing and easting, with &t=k
            ' from the ticked satellite box.
            For Each b As Button In {f.BuddyWebLinkButton, f.BuddyMailToButton, f.BuddyMapButton, f.ClubWebLinkButton, f.ClubMailToButton,
                                     f.ClubMapButton, f.SiteWebLinkButton, f.SiteMailToButton, f.SiteMapButton1, f.SiteMapButton2}
                Click(b)
            Next

            ' Each launch is a process of its own; they may log in any order.
            Assert.Equal({"IExplore.exe http://ann.example.org/",
                          "xdg-open mailto:ann@example.org",
                          "IExplore.exe http://maps.google.com/maps?q=1%2C%20High%20Street%2C%20Poole%2C%20UK",
                          "IExplore.exe http://club.example.org/",
                          "xdg-open mailto:club@example.org",
                          "IExplore.exe http://maps.google.com/maps?q=Poole%2C%20BH15%201AA",
                          "IExplore.exe http://site.example.org/",
                          "xdg-open mailto:site@example.org",
                          "IExplore.exe http://maps.google.com/maps?q=Studland",
                          "IExplore.exe http://maps.google.com/maps?q=50.64%2C-1.92&t=k"}.OrderBy(Function(l) l), Launched(10).OrderBy(Function(l) l))
        Finally
            TestHost.CloseForm(f)
        End Try
    End Sub

    ''' <summary>A record with no e-mail address or web page opens nothing and says so.</summary>
    <Fact>
    Public Sub EmptyAddressOpensNothingAndSaysSo()
        Dim f As Form1 = TestHost.StartForm()
        Try
            AddRecord(ClubListBindingNavigator, "ClubName", "No Links Club")
            ' Cleared after the record is added, so the count of three holds only the messages
            ' from the three clicks, one per button.
            TestHost.MessageBoxTexts.Clear()

            Click(f.ClubMailToButton)
            Click(f.ClubWebLinkButton)
            Click(f.ClubMapButton)

            Assert.Equal(3, TestHost.MessageBoxTexts.Count)
            Assert.Contains(TestHost.MessageBoxTexts, Function(t) t.Contains("No E-Mail Address"))
            Assert.Empty(Launched(1))
        Finally
            TestHost.CloseForm(f)
        End Try
    End Sub

    ''' <summary>
    ''' A browser program picked in the settings opens the web pages, and the choice, like the
    ''' choice of the default browser, is read back from the saved settings on the next load.
    ''' </summary>
    <Fact>
    Public Sub BrowserChoiceIsUsedAndSurvivesARestart()
        Dim f As Form1 = TestHost.StartForm()
        Try
            ' Save, Reload and DoLoadSettings round-trip the choice through the stored settings;
            ' with the first option chosen, the chooser button is disabled.
            f.ExplorerRadioButton1.Checked = True
            ObvaBex.My.MySettings.Default.Save()
            ObvaBex.My.MySettings.Default.Reload()
            Calcs.DoLoadSettings()
            Assert.True(f.ExplorerRadioButton1.Checked)
            Assert.False(f.ChoseExplorerButton.Enabled)

            Dim browser As String = IO.Path.Combine(IO.Path.GetTempPath(), "MyBrowser")
            ' The copy runs the same program under a new name, and the expected log line starts
            ' with MyBrowser, showing the chosen file was launched.
            IO.File.Copy(IO.Path.Combine(StubsBin, "IExplore.exe"), browser, True)
            f.ExplorerRadioButton2.Checked = True
            ' The handler answers the file dialog: its editable drop-down combo box takes the path
            ' and the button whose text contains Open confirms it.
            TestHost.OnModal(Function(dialog)
                                 Dim box = AllControls(dialog).OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
                                 box.Text = browser
                                 AllControls(dialog).OfType(Of Button)().First(Function(c) c.Text.Contains("Open")).PerformClick()
                                 Return True
                             End Function)
            Click(f.ChoseExplorerButton)
            ' Reload replaces the in-memory values with the stored ones, so the asserts pass only
            ' if the click saved the choice.
            ObvaBex.My.MySettings.Default.Reload()
            Calcs.DoLoadSettings()

            Assert.True(f.ExplorerRadioButton2.Checked)
            Assert.Equal("MyBrowser", f.ExplorerLocationLabel.Text)
            Click(f.HelpPannelButton)
            Assert.Equal({"MyBrowser https://example.org/help"}, Launched(1))
        Finally
            ' Clears the modal handler so dialogs in later tests are not answered by this one.
            TestHost.OnModal(Nothing)
            TestHost.CloseForm(f)
        End Try
    End Sub

    Private Shared Function AllControls(c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control)().SelectMany(Function(x) {x}.Concat(AllControls(x)))
    End Function

End Class
