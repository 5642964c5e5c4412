Imports ObvaBex
Imports Xunit

''' <summary>
''' The current row of a sorted list, and the pictures a row names, follow that row as the user
''' edits it: sites sorted by name, club sketches shown from the path in the row.
''' </summary>
Public Class FollowRowTests

    Private Shared Sub UserType(box As TextBox, text As String, nextControl As Control)
        UserFocus(box)
        box.Text = text
        ' Leaving the box hands its text to the row.
        UserFocus(nextControl)
    End Sub

    Private Shared Sub UserChoose(list As ListBox, index As Integer)
        UserFocus(list)
        list.SelectedIndex = index
    End Sub

    ''' <summary>
    ''' A site renamed so that it sorts first stays the one shown: the town typed next is its
    ''' own, and Remove then takes the site chosen after it. Both are saved as typed.
    ''' </summary>
    <Fact>
    Public Sub RenamedSiteKeepsTheNextEditAndRemoveTakesTheChosenSite()
        Dim f As Form1 = TestHost.StartForm()
        Try
            UserClick(f.SitePannelButton)
            For Each site In {"Coral Garden|Sharm", "Reef|Dahab", "Wreck|Hurghada"}
                UserClick(f.NewSiteButton)
                UserType(f.SiteNameTextBox, site.Split("|"c)(0), f.SiteTownTextBox)
                UserType(f.SiteTownTextBox, site.Split("|"c)(1), f.SiteListBox)
            Next

            UserChoose(f.SiteListBox, 2)
            Assert.Equal("Wreck", f.SiteNameTextBox.Text)
            UserType(f.SiteNameTextBox, "Anchor Wreck", f.SiteTownTextBox)
            Assert.Equal("Anchor Wreck", f.SiteListBox.Text)
            UserType(f.SiteTownTextBox, "Safaga", f.SiteListBox)
            UserChoose(f.SiteListBox, 1)
            Assert.Equal("Coral Garden", f.SiteNameTextBox.Text)
            UserClick(f.RemoveSiteButton)
            Calcs.DoSaveDatabase()
            Calcs.DoConnectDatabase()

            Assert.Equal({"Anchor Wreck|Safaga", "Reef|Dahab"},
                         A_SiteACCESSDatabaseDataSet.SiteDetails.Select("", "SiteName").Select(Function(r) r("SiteName") & "|" & r("SiteTown")))
        Finally
            TestHost.CloseForm(f)
        End Try
    End Sub

    ''' <summary>
    ''' Link To Club Sketch shows the sketch at once; another club shows none, coming back shows it
    ''' again, and Remove Link takes it away.
    ''' </summary>
    <Fact>
    Public Sub ClubSketchFollowsLinkRowsAndUnlink()
        Dim f As Form1 = TestHost.StartForm()
        Try
            Dim sketch = Path.Combine(TestHost.DocumentsDir, "sketch.png")
            Using picture As New Bitmap(20, 10)
                picture.Save(sketch, Imaging.ImageFormat.Png)
            End Using
            UserClick(f.ClubPannelButton)
            For Each club In {"Alpha Club", "Beta Club"}
                UserClick(f.NewClubButton)
                UserType(f.ClubNameTextBox, club, f.ClubListBox)
            Next
            UserChoose(f.ClubListBox, 1)
            f.OpenFileDialog = New OpenFileDialog
            ImportTests.AnswerFileDialog(f.OpenFileDialog, sketch)
            UserClick(f.LinkToClubSketchButton)
            Assert.Equal(20, If(f.ClubSketchPictureBox.Image?.Width, 0))
            UserChoose(f.ClubListBox, 0)
            Assert.Null(f.ClubSketchPictureBox.Image)
            UserChoose(f.ClubListBox, 1)
            Assert.Equal(20, If(f.ClubSketchPictureBox.Image?.Width, 0))
            UserClick(f.RemoveLinkToClubSketchButton)
            Assert.Null(f.ClubSketchPictureBox.Image)
            Assert.Equal("", CType(ClubDetailsBindingSource.Current, DataRowView)("ClubSketch"))
        Finally
            TestHost.CloseForm(f)
        End Try
    End Sub

    ''' <summary>
    ''' A sketch linked to a new club after its name and town were typed shows at once (the edit
    ''' that holds it is committed as a whole), and again after another club.
    ''' </summary>
    <Fact>
    Public Sub SketchLinkedAfterTypingShowsAtOnce()
        Dim f As Form1 = TestHost.StartForm()
        Try
            Dim sketch = Path.Combine(TestHost.DocumentsDir, "typed.png")
            Using picture As New Bitmap(80, 60)
                picture.Save(sketch, Imaging.ImageFormat.Png)
            End Using
            UserClick(f.ClubPannelButton)
            UserClick(f.NewClubButton)
            UserType(f.ClubNameTextBox, "Plymouth", f.ClubTownTextBox)
            UserType(f.ClubTownTextBox, "Exeter", f.ClubListBox)
            f.OpenFileDialog = New OpenFileDialog
            ImportTests.AnswerFileDialog(f.OpenFileDialog, sketch)
            UserClick(f.LinkToClubSketchButton)
            Assert.Equal(sketch, f.ClubSketchPictureBox.ImageLocation)
            Assert.Equal(80, If(f.ClubSketchPictureBox.Image?.Width, 0))
            UserClick(f.NewClubButton)
            Assert.Null(f.ClubSketchPictureBox.Image)
            UserChoose(f.ClubListBox, 1)
            Assert.Equal("Plymouth", f.ClubNameTextBox.Text)
            Assert.Equal(80, If(f.ClubSketchPictureBox.Image?.Width, 0))
        Finally
            TestHost.CloseForm(f)
        End Try
    End Sub

    ''' <summary>
    ''' A qualification typed for a buddy (the organisations list only 'None') is the one shown
    ''' when the buddy file is read again and each buddy is picked, and the one saved.
    ''' </summary>
    <Fact>
    Public Sub TypedQualificationIsShownAndSavedWithItsBuddy()
        Dim f As Form1 = TestHost.StartForm()
        Try
            UserClick(f.BuddyPannelButton)
            For Each buddy In {"Adam|Reef|PADI|Rescue Diver", "Zoe|Marsh|BSAC|Sports Diver"}
                Dim fields = buddy.Split("|"c)
                f.BuddyListBindingNavigatorAddNewItem.PerformClick()
                UserType(f.BuddyFirstNameTextBox, fields(0), f.BuddyLastNameTextBox)
                UserType(f.BuddyLastNameTextBox, fields(1), f.BuddyOganizationComboBox)
                f.BuddyOganizationComboBox.Text = fields(2)
                UserFocus(f.BuddyQualificationComboBox)
                f.BuddyQualificationComboBox.Text = fields(3)
                UserFocus(f.BuddyListBox)
            Next
            ' The file is read again, as Open does, and the organisations with it.
            Calcs.DoSaveDatabase()
            Calcs.DoConnectDatabase()
            For Each pick In {"Adam Reef|Rescue Diver", "Zoe Marsh|Sports Diver", "Adam Reef|Rescue Diver"}
                UserChoose(f.BuddyListBox, f.BuddyListBox.FindStringExact(pick.Split("|"c)(0)))
                Assert.Equal(pick.Split("|"c)(1), f.BuddyQualificationComboBox.Text)
            Next
            Calcs.DoSaveDatabase()
            Calcs.DoConnectDatabase()

            Assert.Equal({"Adam Reef|PADI|Rescue Diver", "Zoe Marsh|BSAC|Sports Diver"},
                         A_BuddyACCESSDatabaseDataSet.BuddyDetails.Select("", "BuddyFirstAndLastName").Select(
                             Function(r) r("BuddyFirstAndLastName") & "|" & r("BuddyTrainingOrganization") & "|" & r("BuddyQualififation")))
        Finally
            TestHost.CloseForm(f)
        End Try
    End Sub

End Class
