Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices
Imports ObvaBex
Imports Xunit

''' <summary>
''' Documents are rendered through the program's own PrintPage handlers with a preview controller
''' (the CUPS stand-in queue of stubs/printer.sh must be running), and the data is found drawn by
''' comparing the ink on the page with the data present and with it left out.
''' </summary>
Public Class PrintingTests

    ' Renders doc as the print buttons do: with the log's page settings.
    Private Shared Function Render(f As Form1, doc As PrintDocument) As Bitmap()
        ' A PreviewPrintController keeps each page as an image instead of sending it to a printer;
        ' copying the log document's DefaultPageSettings gives every document the same paper and
        ' margins.
        Dim controller As New PreviewPrintController
        doc.DefaultPageSettings = f.LogPrintDocument.DefaultPageSettings
        doc.PrintController = controller
        Try
            doc.Print()
        Finally
            ' Reset in Finally, even when Print throws, so a print button used later sends the
            ' document through its default controller rather than this preview one.
            doc.PrintController = Nothing
        End Try
        ' Each preview image is copied into a new Bitmap for the caller to read.
        Return controller.GetPreviewPageInfo().Select(Function(p) New Bitmap(p.Image)).ToArray()
    End Function

    ' The number of dark pixels: text and black or dark blue drawing, not the gray rules.
    Private Shared Function Ink(page As Bitmap) As Integer
        ' 32-bit ARGB is stored B, G, R, A, four bytes a pixel with no row padding; alpha above
        ' 128 and B+G+R below 300 counts, so black (0) and dark blue (0,0,139 sums to 139) count
        ' while gray (128,128,128 sums to 384) does not.
        Dim data = page.LockBits(New Rectangle(0, 0, page.Width, page.Height), ImageLockMode.ReadOnly, PixelFormat.Format32bppArgb)
        Dim bytes(data.Stride * page.Height - 1) As Byte
        Marshal.Copy(data.Scan0, bytes, 0, bytes.Length)
        page.UnlockBits(data)
        Dim count = 0
        For i = 0 To bytes.Length - 4 Step 4
            ' CInt makes the sum Integer, since Byte plus Byte stays Byte in Visual Basic and
            ' white, 255+255+255 = 765, would overflow it.
            If bytes(i + 3) > 128 AndAlso CInt(bytes(i)) + bytes(i + 1) + bytes(i + 2) < 300 Then count += 1
        Next
        Return count
    End Function

    ''' <summary>
    ''' Fails the test unless the document fits on exactly one page, then counts that page's ink.
    ''' </summary>
    Private Shared Function InkOf(f As Form1, doc As PrintDocument) As Integer
        Dim pages = Render(f, doc)
        Assert.Single(pages)
        Return Ink(pages(0))
    End Function

    ' Adds a record as the program does, through its navigator's Add New, and fills in its fields.
    Private Shared Function AddRow(navigator As BindingNavigator, source As BindingSource, ParamArray values() As Object) As DataRow
        ' The Add New click makes source.Current the new row; the DataRow is returned so a test
        ' can change fields later, and those changes show in the next render.
        navigator.AddNewItem.PerformClick()
        Dim record = CType(source.Current, DataRowView)
        For i = 0 To values.Length - 1 Step 2
            record(CStr(values(i))) = values(i + 1)
        Next
        source.EndEdit()
        Return record.Row
    End Function

    <Fact>
    Public Sub LogPageIsDrawnByItsHandler()
        Dim f As Form1 = TestHost.StartForm()
        Try
            f.PrintFormCheckBox.Checked = True
            f.PrintDataCheckBox.Checked = True
            f.DiveSiteNameTextBox.Text = ""
            ' The same page is rendered with the site name empty and then filled; only more ink on
            ' the second shows the handler draws the text box's contents.
            Dim nameless = InkOf(f, f.LogPrintDocument)
            Assert.True(nameless > 0)
            f.DiveSiteNameTextBox.Text = "North Reef Wreck"
            Assert.True(InkOf(f, f.LogPrintDocument) > nameless)
        Finally
            TestHost.CloseForm(f)
        End Try
    End Sub

    ' An empty northing or easting box counts as no position; the other one still prints it.
    <Fact>
    Public Sub LogPageWithAnEmptyPositionBoxPrints()
        Dim f As Form1 = TestHost.StartForm()
        Try
            f.PrintDataCheckBox.Checked = True
            f.NorthernTextBox.Text = ""
            f.EasternTextBox.Text = ""
            ' Baseline with both position boxes empty; filling only the easting must add ink.
            Dim noPosition = InkOf(f, f.LogPrintDocument)
            f.EasternTextBox.Text = "12.5"
            Assert.True(InkOf(f, f.LogPrintDocument) > noPosition)
        Finally
            TestHost.CloseForm(f)
        End Try
    End Sub

    ' A log without a surface temperature prints the computer profile drawn on the profile panel.
    <Fact>
    Public Sub LogPageWithAnEmptySurfaceTemperaturePrintsTheProfile()
        Dim f As Form1 = TestHost.StartForm()
        Try
            f.PrintDataCheckBox.Checked = True
            ' Three profile rows at 0, 600 and 1200 seconds, all at depth 10, added through the
            ' computer-profile navigator as the program adds them.
            For Each time In {0, 600, 1200}
                AddRow(DiveProfileComputerBindingNavigator, DiveProfileComputerBindingSource, "DiveProfileComputerTime", time, "DiveProfileComputerDepth", 10, "DiveProfileComputerTemp", 68, "DiveProfileComputerH2", 1, "DiveProfileComputerO2", 1)
            Next
            ' Clears the surface temperature on the current dive site row before the Profile
            ' button draws the profile from these rows.
            CType(DiveSiteBindingSource.Current, DataRowView)("DiveSiteSurfaceTemp") = DBNull.Value
            UserClick(f.ProfileButton)
            Assert.Equal("", f.SurfaceTempTextBox.Text)
            Assert.Equal(4, DiveLogVariables.aDiveComputerProfileRowCount)
            Assert.True(InkOf(f, f.LogPrintDocument) > 0)
        Finally
            TestHost.CloseForm(f)
        End Try
    End Sub

    ' The buddy list shows only the rows a test marks as its own.
    Private Const Marked As String = "BuddyNotes = 'printing test'"

    <Fact>
    Public Sub EmptyBuddyListEndsAfterOnePage()
        Dim f As Form1 = TestHost.StartForm()
        Try
            ' No row added here carries that note, so the filtered list is empty and its document
            ' must still end after a single page.
            BuddyDetailsBindingSource.Filter = Marked
            Assert.Single(Render(f, f.BuddyListPrintDocument))
        Finally
            TestHost.CloseForm(f)
        End Try
    End Sub

    <Fact>
    Public Sub BuddyListDrawsEachBuddyAndRunsOntoMorePages()
        Dim f As Form1 = TestHost.StartForm()
        Try
            ' Ink must rise with each added buddy: empty list, one buddy, then three.
            Dim empty = InkOf(f, f.BuddyListPrintDocument)
            AddRow(BuddyListBindingNavigator, BuddyDetailsBindingSource, "BuddyFirstAndLastName", "Wim Waterman", "BuddyPhoneNumber", "0123 456789")
            Dim one = InkOf(f, f.BuddyListPrintDocument)
            AddRow(BuddyListBindingNavigator, BuddyDetailsBindingSource, "BuddyFirstAndLastName", "Mary Marsh", "BuddyEMail", "mary@example.com")
            AddRow(BuddyListBindingNavigator, BuddyDetailsBindingSource, "BuddyFirstAndLastName", "Bob Bell")
            Dim three = InkOf(f, f.BuddyListPrintDocument)
            Assert.True(one > empty)
            Assert.True(three > one)

            ' Sixty more names make 63 rows, which must spill onto a second page carrying more ink
            ' than the empty list's render.
            For i = 1 To 60
                AddRow(BuddyListBindingNavigator, BuddyDetailsBindingSource, "BuddyFirstAndLastName", "Buddy " & i.ToString("00"))
            Next
            Dim pages = Render(f, f.BuddyListPrintDocument)
            Assert.Equal(2, pages.Length)
            Assert.True(Ink(pages(1)) > empty)
            ' A second job starts again from the first buddy.
            Assert.Equal(2, Render(f, f.BuddyListPrintDocument).Length)
        Finally
            TestHost.CloseForm(f)
        End Try
    End Sub

    <Fact>
    Public Sub DetailsSheetsDrawTheCurrentRecord()
        Dim f As Form1 = TestHost.StartForm()
        Try
            ' AddRow leaves the new buddy current, the record the details sheet draws; fields
            ' filled afterwards through the returned row must add ink.
            Dim buddy = AddRow(BuddyListBindingNavigator, BuddyDetailsBindingSource, "BuddyFirstAndLastName", "Wim Waterman")
            Dim bare = InkOf(f, f.BuddyDetailsPrintDocument)
            buddy("BuddyStreet") = "Harbour Road"
            buddy("BuddyPhoneNumber") = "0123 456789"
            buddy("BuddyNotes") = "Prefers cold water wreck dives"
            Assert.True(InkOf(f, f.BuddyDetailsPrintDocument) > bare)

            Dim club = AddRow(ClubListBindingNavigator, ClubDetailsBindingSource, "ClubName", "Deep Blue Club")
            bare = InkOf(f, f.ClubDetailsPrintDocument)
            club("ClubTown") = "Plymouth"
            club("ClubDetails") = "Meets every Thursday at the quay"
            Assert.True(InkOf(f, f.ClubDetailsPrintDocument) > bare)
        Finally
            TestHost.CloseForm(f)
        End Try
    End Sub

    <Fact>
    Public Sub SketchPagesDrawTheLinkedSketch()
        Dim f As Form1 = TestHost.StartForm()
        Try
            ' A 200 by 100 all-black PNG: every pixel counts as ink, so the drawn sketch is easy
            ' to tell from the sheet's text.
            Dim sketchFile = Path.Combine(TestHost.DocumentsDir, "sketch.png")
            Using sketch As New Bitmap(200, 100)
                Using g = Graphics.FromImage(sketch)
                    g.Clear(Color.Black)
                End Using
                sketch.Save(sketchFile, ImageFormat.Png)
            End Using
            Dim site = AddRow(SiteListBindingNavigator, SiteDetailsBindingSource, "SiteName", "North Reef")
            Dim club = AddRow(ClubListBindingNavigator, ClubDetailsBindingSource, "ClubName", "Deep Blue Club")
            Dim siteBare = InkOf(f, f.SiteMapPrintDocument)
            Dim clubBare = InkOf(f, f.ClubMapPrintDocument)
            ' Storing the file's path in the sketch fields makes both map documents load and draw
            ' it.
            site("SiteSketch") = sketchFile
            club("ClubSketch") = sketchFile
            ' Scaled to the page width the 2:1 sketch covers far more than its own 20,000 pixels.
            Assert.True(InkOf(f, f.SiteMapPrintDocument) - siteBare > 50000)
            Assert.True(InkOf(f, f.ClubMapPrintDocument) - clubBare > 50000)
        Finally
            TestHost.CloseForm(f)
        End Try
    End Sub

    <Fact>
    Public Sub DefaultKitListHoldsOnlyKitMarkedDefault()
        Dim f As Form1 = TestHost.StartForm()
        Try
            ' With the kit type set to Mask, an item with KitPartOfDefaultKit False must add ink
            ' to the kit list but leave the default kit list unchanged; setting it True must then
            ' add ink there.
            f.KitTypeComboBox.Text = "Mask"
            Dim kitBefore = InkOf(f, f.KitListPrintDocument)
            Dim defaultBefore = InkOf(f, f.DefaultKitListPrintDocument)
            Dim item = AddRow(KitDetailsBindingNavigator, KitDetailsBindingSource, "DiveKitType", "Mask", "KitTypeAndNumber", "Mask  007", "KitMake", "Wavemaster", "KitModel", "Wide View", "KitPartOfDefaultKit", False)
            Assert.True(InkOf(f, f.KitListPrintDocument) > kitBefore)
            Assert.Equal(defaultBefore, InkOf(f, f.DefaultKitListPrintDocument))
            item("KitPartOfDefaultKit") = True
            Assert.True(InkOf(f, f.DefaultKitListPrintDocument) > defaultBefore)
        Finally
            TestHost.CloseForm(f)
        End Try
    End Sub

    ''' <summary>
    ''' The check list holds the first item of a kit type when it is ticked for it, and the kit
    ''' type and item on show are the same after printing as before.
    ''' </summary>
    <Fact>
    Public Sub CheckListHoldsTheFirstItemAndLeavesTheKitOnShow()
        Dim f As Form1 = TestHost.StartForm()
        Try
            f.KitTypeComboBox.Text = "Mask"
            ' Two Mask items, IDs 3 and 5; after the second AddRow the ID 5 item is current, and
            ' printing the check list must leave that item and the Mask type on show while ticking
            ' the ID 3 item adds ink.
            Dim first = AddRow(KitDetailsBindingNavigator, KitDetailsBindingSource, "DiveKitType", "Mask", "KitIDNumber", 3, "KitTypeAndNumber", "Mask  003", "KitMake", "Wavemaster", "KitAddToCheckList", False)
            Dim shown = AddRow(KitDetailsBindingNavigator, KitDetailsBindingSource, "DiveKitType", "Mask", "KitIDNumber", 5, "KitTypeAndNumber", "Mask  005", "KitAddToCheckList", False)
            Dim unticked = InkOf(f, f.PrintKitCheckLitsDocument)
            Assert.Equal("Mask", f.KitTypeComboBox.Text)
            Assert.Same(shown, CType(KitDetailsBindingSource.Current, DataRowView).Row)
            first("KitAddToCheckList") = True
            Assert.True(InkOf(f, f.PrintKitCheckLitsDocument) > unticked)
        Finally
            TestHost.CloseForm(f)
        End Try
    End Sub

    <Fact>
    Public Sub TrainingPageListsTheTickedQualifications()
        Dim f As Form1 = TestHost.StartForm()
        Try
            ' The qualification box is given its text and rendered unticked as a baseline; ticking
            ' it must add ink.
            f.SetCategoryTrainingComboBox.Text = "Recreational"
            f.RecQualCheckBox01.Text = "Open Water Diver"
            f.RecQualCheckBox01.Checked = False
            Dim unticked = InkOf(f, f.TrainingPrintDocument)
            f.RecQualCheckBox01.Checked = True
            Assert.True(InkOf(f, f.TrainingPrintDocument) > unticked)
        Finally
            TestHost.CloseForm(f)
        End Try
    End Sub

    <Fact>
    Public Sub CoverCarriesTheUserName()
        Dim f As Form1 = TestHost.StartForm()
        Try
            ' The cover is rendered with an empty user name and then with a name, which must add
            ' ink.
            DiveLogVariables.aUserName = ""
            Dim nameless = InkOf(f, f.FrontPagePrintDocument)
            DiveLogVariables.aUserName = "Wim Waterman"
            Assert.True(InkOf(f, f.FrontPagePrintDocument) > nameless)
        Finally
            TestHost.CloseForm(f)
        End Try
    End Sub

    <Fact>
    Public Sub PrintButtonOnAnUnregisteredCopyPrintsNothing()
        Dim f As Form1 = TestHost.StartForm()
        Try
            Dim printed = 0
            ' This extra handler counts PrintPage calls; on an unregistered copy the button must
            ' show a message starting Print Disabled and no page is ever requested.
            AddHandler f.BuddyListPrintDocument.PrintPage, Sub(s, e) printed += 1
            Assert.False(DiveLogVariables.IsRegistered)
            TestHost.MessageBoxTexts.Clear()
            ClickFocused(f.PrintBuddyListButton)
            Assert.Contains(TestHost.MessageBoxTexts, Function(t) t.StartsWith("Print Disabled"))
            Assert.Equal(0, printed)
        Finally
            TestHost.CloseForm(f)
        End Try
    End Sub

    <Fact>
    Public Sub PreviewsShowTheDocumentOfTheirButton()
        Dim f As Form1 = TestHost.StartForm()
        Try
            AddRow(BuddyListBindingNavigator, BuddyDetailsBindingSource, "BuddyFirstAndLastName", "Wim Waterman")
            Dim pages = 0, before = 0
            ' Both documents' PrintPage calls add to one counter, so each preview is detected by
            ' the counter moving past before.
            AddHandler f.BuddyListPrintDocument.PrintPage, Sub(s, e) pages += 1
            AddHandler f.SiteMapPrintDocument.PrintPage, Sub(s, e) pages += 1
            Dim shown As New List(Of PrintDocument)
            TestHost.OnModal(Function(form)
                                 If TypeOf form IsNot PrintPreviewForm Then Return False
                                 ' A document counts as shown once the preview has drawn its page.
                                 Dim deadline = Now.AddSeconds(20)
                                 ' Pumps messages for up to 20 seconds until a page has been
                                 ' drawn, then records the shown document and cancels the form; a
                                 ' preview that never draws adds nothing and fails the final order
                                 ' check.
                                 While pages = before AndAlso Now < deadline
                                     Application.DoEvents()
                                     Threading.Thread.Sleep(20)
                                 End While
                                 If pages > before Then shown.Add(CType(form, PrintPreviewForm).PrintPreviewControl.Document)
                                 form.DialogResult = DialogResult.Cancel
                                 Return True
                             End Function)
            TestHost.MessageBoxTexts.Clear()
            ClickFocused(f.PreviewBuddyListButton)
            ' The watcher answers a form once; the next preview gets a new default instance.
            ObvaBex.My.MyProject.Forms.PrintPreviewForm = Nothing
            ' Resets the baseline so the site map preview must draw a page of its own.
            before = pages
            ' A sketch picture is not focusable; a click on it opens the preview all the same.
            Dim click = GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            ' OnClick is protected, so reflection calls it to raise Click without focus or mouse
            ' input.
            click.Invoke(f.SiteSketchPictureBox, {EventArgs.Empty})
            ' Order matters: the buddy list preview first, then the site map.
            Assert.Equal({f.BuddyListPrintDocument, f.SiteMapPrintDocument}, shown)
            ' A page that fails to draw shows its error in a message box.
            Assert.Empty(TestHost.MessageBoxTexts)
        Finally
            TestHost.OnModal(Nothing)
            TestHost.CloseForm(f)
        End Try
    End Sub

End Class
