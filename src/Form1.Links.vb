Partial Public Class Form1

    ' No source names the help page or the address behind "Send Me An E-Mail"; these stand in for
    ' them until the real ones are known.
    Private Const HelpWebPage As String = "https://example.org/help"
    Private Const AuthorEMail As String = "author@example.org"
    ''' <summary>
    ''' The map address ends with the query key "q=", so DoShowMap appends the escaped place
    ''' straight after it as the query value, and any view parameters after that.
    ''' </summary>
    Private Const MapWebPage As String = "http://maps.google.com/maps?q="

#Region "Browser Choice"

    ''' <summary>
    ''' The first option sets the browser to IExplore.exe and stores that value as both the path and
    ''' the name. It also disables the picker button, which only the second option enables.
    ''' </summary>
    Private Sub ExplorerRadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExplorerRadioButton1.CheckedChanged
        If ExplorerRadioButton1.Checked = True Then
            aExplorerChoice = "IExplore.exe"
            aExplorerName = aExplorerChoice
            My.Settings.aChosenInternetExplorer = aExplorerChoice
            My.Settings.aChosenWebBrowserName = aExplorerName
            ExplorerLocationLabel.Text = aExplorerChoice
            ChoseExplorerButton.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' This only enables the picker. The stored browser stays as it was until a file is chosen in
    ''' ChoseExplorerButton_Click.
    ''' </summary>
    Private Sub ExplorerRadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExplorerRadioButton2.CheckedChanged
        If ExplorerRadioButton2.Checked = True Then
            ChoseExplorerButton.Enabled = True
        End If
    End Sub

    Private Sub ChoseExplorerButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChoseExplorerButton.Click
        ' OpenFileDialog is shared with the PDA location button, which sets FileName to My
        ' Documents. Clearing it here stops that path showing in this dialog. Cancelling keeps the
        ' previous browser.
        OpenFileDialog.FileName = ""
        OpenFileDialog.Filter = "All Files (*.*) | *.*"
        If OpenFileDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            aExplorerChoice = OpenFileDialog.FileName
            ' The full path is kept for Process.Start, while the label and the name setting get
            ' only the file name without extension. For example, a chosen file
            ' "C:\Tools\browser.exe" shows as "browser".
            aExplorerName = IO.Path.GetFileNameWithoutExtension(aExplorerChoice)
            My.Settings.aChosenInternetExplorer = aExplorerChoice
            My.Settings.aChosenWebBrowserName = aExplorerName
            ExplorerLocationLabel.Text = aExplorerName
            My.Settings.Save()
        End If
    End Sub
#End Region

#Region "Links"

    ' The page opens in the browser chosen in the settings.
    Private Sub DoOpenWebPage(ByVal aWebPage As String)
        ' Trim makes a field holding only spaces count as empty, so the message appears instead of
        ' the browser starting with no page.
        If Trim(aWebPage) = "" Then
            MessageBox.Show("There Is No Web Page To Open", "Open Web Page", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            ' aExplorerChoice is the program that runs, and the trimmed page is passed to it as
            ' its command-line argument.
            Process.Start(aExplorerChoice, Trim(aWebPage))
        End If
    End Sub

    ' A new mail goes through the system's mail handler. Mono's Process.Start runs only programs,
    ' so there the mailto: link is handed to xdg-open, the desktop's handler.
    Private Sub DoSendEMail(ByVal aEMail As String)
        ' This is the same blank check as DoOpenWebPage, and the address is trimmed before
        ' "mailto:" is put in front of it.
        If Trim(aEMail) = "" Then
            MessageBox.Show("There Is No E-Mail Address To Send To", "Send E-Mail", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ElseIf Environment.OSVersion.Platform = PlatformID.Unix Then
            Process.Start("xdg-open", "mailto:" & Trim(aEMail))
        Else
            Process.Start("mailto:" & Trim(aEMail))
        End If
    End Sub

    ' The place is the address parts that are filled in, or "north,east"; aView adds the map type.
    Private Sub DoShowMap(ByVal aPlace As String, ByVal aView As String)
        ' This check does not trim, because DoAddress and DoCoordinates already return "" when
        ' nothing usable is filled in.
        If aPlace = "" Then
            MessageBox.Show("There Is No Address To Show", "Show In Google Earth", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            ' Only the place is escaped; aView is appended as it stands, so it must already begin
            ' with "&". For example, the place "1, High St" becomes "1%2C%20High%20St".
            Process.Start(aExplorerChoice, MapWebPage & Uri.EscapeDataString(aPlace) & aView)
        End If
    End Sub

    Private Function DoAddress(ByVal ParamArray aParts() As String) As String
        ' Each part is trimmed and blank parts are dropped before joining. For example, "12", " "
        ' and "Main St " give "12, Main St". With every part blank the result is "", which
        ' DoShowMap reports as no address.
        Return String.Join(", ", aParts.Select(Function(aPart) Trim(aPart)).Where(Function(aPart) aPart <> ""))
    End Function

    Private Function DoCoordinates(ByVal aNorth As String, ByVal aEast As String) As String
        ' If either coordinate is blank, "" is returned, so a position with only one coordinate is
        ' never sent.
        If Trim(aNorth) = "" Or Trim(aEast) = "" Then Return ""
        ' Val reads the leading number and ignores any text after it. Invariant culture keeps a
        ' dot as the decimal point, so the comma only separates the two values. For example,
        ' "50.5N" and "-3.2" give "50.5,-3.2".
        Return Val(aNorth).ToString(Globalization.CultureInfo.InvariantCulture) & "," & Val(aEast).ToString(Globalization.CultureInfo.InvariantCulture)
    End Function

    Private Sub BuddyMailToButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BuddyMailToButton.Click
        DoSendEMail(BuddyEMailTextBox.Text)
    End Sub

    Private Sub BuddyWebLinkButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BuddyWebLinkButton.Click
        DoOpenWebPage(BuddyWebPageTextBox.Text)
    End Sub

    Private Sub BuddyMapButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BuddyMapButton.Click
        ' The parts are joined in the order house, street, town, county, post code, country. The
        ' empty view string adds no map type.
        DoShowMap(DoAddress(BuddyHouseNumberTextBox.Text, BuddyStreetTextBox.Text, BuddyTownTextBox.Text, BuddyCountyTextBox.Text, BuddyPostCodeTextBox.Text, BuddyCountryTextBox.Text), "")
    End Sub

    Private Sub ClubMailToButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClubMailToButton.Click
        DoSendEMail(ClubEMailTextBox.Text)
    End Sub

    Private Sub ClubWebLinkButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClubWebLinkButton.Click
        DoOpenWebPage(ClubWebPageTextBox.Text)
    End Sub

    Private Sub ClubMapButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClubMapButton.Click
        DoShowMap(DoAddress(ClubHouseNumberTextBox.Text, ClubStreetTextBox.Text, ClubTownTextBox.Text, ClubCountyTextBox.Text, ClubPostCodeTextBox.Text, ClubCountryTextBox.Text), "")
    End Sub

    Private Sub SiteMailToButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SiteMailToButton.Click
        DoSendEMail(SiteEMailTextBox.Text)
    End Sub

    Private Sub SiteWebLinkButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SiteWebLinkButton.Click
        DoOpenWebPage(SiteWebPageTextBox.Text)
    End Sub

    Private Sub SiteMapButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SiteMapButton1.Click
        DoShowMap(DoAddress(SiteHouseNumberTextBox.Text, SiteStreetTextBox.Text, SiteTownTextBox.Text, SiteCountyTextBox.Text, SitePostCodeTextBox.Text, SiteCountryTextBox.Text), "")
    End Sub

    Private Sub SiteMapButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SiteMapButton2.Click
        Call DoDiveSiteTab()
        ' Unlike the address buttons, this one shows the position by coordinates and appends "&t="
        ' with aSatVeiwChosen to pick the map type.
        DoShowMap(DoCoordinates(SiteNorthTextBox.Text, SiteEastTextBox.Text), "&t=" & aSatVeiwChosen)
    End Sub

    Private Sub WebLocationButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebLocationButton.Click
        Call DoDiveSiteTab()
        ' This works like SiteMapButton2, but it reads the coordinates from NorthernTextBox and
        ' EasternTextBox.
        DoShowMap(DoCoordinates(NorthernTextBox.Text, EasternTextBox.Text), "&t=" & aSatVeiwChosen)
    End Sub

    Private Sub HelpPannelButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpPannelButton.Click
        ' The constants go through the same helpers, so the same blank checks apply to them.
        DoOpenWebPage(HelpWebPage)
    End Sub

    Private Sub EmailButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EmailButton.Click
        DoSendEMail(AuthorEMail)
    End Sub
#End Region

End Class
