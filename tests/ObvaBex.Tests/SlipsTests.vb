Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports System.Globalization
Imports Mono.Data.Sqlite
Imports ObvaBex
Imports Xunit

''' <summary>
''' Values set under one name and read under another, and slips: each is met as the user meets it
''' and read back from the screen and from the saved file.
''' </summary>
Public Class SlipsTests

    ''' <summary>
    ''' One temporary folder holds the vendor files of every import test; each builder deletes its
    ''' file before writing it, so a rerun starts from a fresh database at the same path.
    ''' </summary>
    Private Shared ReadOnly VendorDir As String = Path.Combine(Path.GetTempPath(), "ObvaBexSlipsVendorFiles")

    ' The user opens the box's panel, goes into the box and types.
    Private Shared Sub Type(box As Control, text As String)
        ' Every ancestor is made visible, as the user opening the panel would, because a control
        ' inside a hidden panel cannot take the focus.
        Dim c As Control = box
        While c IsNot Nothing
            c.Visible = True
            c = c.Parent
        End While
        ' The form is activated first because Mono gives focus only once the form is active; the
        ' assert then fails with the box's name if focus still did not arrive.
        box.FindForm().Activate()
        box.Focus()
        Assert.True(box.Focused, box.Name)
        ' The text changes while the box holds the focus, since Form1's handlers act only on the
        ' focused control.
        box.Text = text
    End Sub

    ''' <summary>
    ''' Imports dive 1 from the chosen vendor file, then saves and reconnects, so the returned row
    ''' comes from the data reloaded from the saved log rather than from the import's in-memory row.
    ''' </summary>
    Private Shared Function ImportedLog(f As Form1, make As String, file As String) As A_DiveLogACCESSDatabaseDataSet.DiveSiteRow
        ImportTests.ChooseDatabase(f, make, file)
        ImportTests.SelectDive(f, 1)
        ' Cleared here so the emptiness check sees only boxes raised by the import, save and
        ' reconnect.
        TestHost.MessageBoxTexts.Clear()
        ImportTests.Click(f.ImportButton1)
        ' The key is read before the save and reconnect, so the same log can be found again by ID
        ' in the refilled table.
        Dim id = CInt(CType(DiveSiteBindingSource.Current, DataRowView)("ID"))
        Calcs.DoSaveDatabase()
        Calcs.DoConnectDatabase()
        Assert.Empty(TestHost.MessageBoxTexts)
        Return A_LogACCESSDatabaseDataSet.DiveSite.FindByID(id)
    End Function

    <Fact>
    Public Sub RenumberedAndRedatedLogShowsItsNumberAndDateInTheListAndTheSavedFile()
        Dim f As Form1 = TestHost.StartForm()
        Try
            Dim id = CInt(CType(DiveSiteBindingSource.Current, DataRowView)("ID"))
            Type(f.DiveNumberTextBox, "41")
            ' The picker gets the focus before its value changes, for the same focused-control
            ' rule the number box follows.
            f.DiveDateTimePicker.Focus()
            f.DiveDateTimePicker.Value = New Date(2024, 8, 21)
            ' Worked example: dive number 41 is padded to six digits, "000041", then three spaces
            ' and the date's default text.
            Dim text = "000041   " & New Date(2024, 8, 21)
            Assert.Equal(text, f.DiveLogsListBox.GetItemText(DiveSiteBindingSource.Current))
            Assert.Equal(text, f.SiteNumberAndDateLabel.Text)
            Calcs.DoSaveDatabase()
            ' A new table filled through the adapter reads what the save wrote to the file, not
            ' the form's dataset.
            Dim saved As New A_DiveLogACCESSDatabaseDataSet.DiveSiteDataTable
            DiveLogVariables.DiveSiteTableAdapter.Fill(saved)
            Assert.Equal(text, saved.FindByID(id).DiveSiteNumberAndDate)
        Finally
            TestHost.CloseForm(f)
        End Try
    End Sub

    ' The cover as the print preview draws it, in PNG form.
    Private Shared Function Cover(f As Form1) As Byte()
        ' The preview controller keeps each printed page as an image instead of sending it to a
        ' printer.
        Dim controller As New PreviewPrintController
        ' The cover takes the log document's page settings, so both prints are drawn at the same
        ' page size.
        f.FrontPagePrintDocument.DefaultPageSettings = f.LogPrintDocument.DefaultPageSettings
        f.FrontPagePrintDocument.PrintController = controller
        f.FrontPagePrintDocument.Print()
        ' The controller is dropped after printing, so later prints of the cover no longer render
        ' into this preview.
        f.FrontPagePrintDocument.PrintController = Nothing
        ' Only the first page is kept; as PNG bytes, two covers compare element by element.
        Using page = controller.GetPreviewPageInfo()(0).Image, stream As New MemoryStream
            page.Save(stream, ImageFormat.Png)
            Return stream.ToArray()
        End Using
    End Function

    <Fact>
    Public Sub CoverCarriesTheNameTypedInTheSettings()
        Dim f As Form1 = TestHost.StartForm()
        Try
            ' Captured before typing, so the inequality below shows that the typed name changed
            ' the drawn cover.
            Dim before = Cover(f)
            Type(f.SetFirstNameTextBox, "Wim")
            Type(f.SetLastNameTextBox, "Waterman")
            Assert.Equal("Wim Waterman", DiveLogVariables.aUserName)
            Assert.NotEqual(before, Cover(f))
        Finally
            TestHost.CloseForm(f)
        End Try
    End Sub

    ''' <summary>LANG=C.UTF-8 gives Mono the invariant culture, which reads a date month first; a
    ''' dive on the 21st is imported on its own day.</summary>
    <Fact>
    Public Sub SuuntoDiveOfTheTwentyFirstIsImportedOnItsDayInTheInvariantCulture()
        Dim culture = Threading.Thread.CurrentThread.CurrentCulture
        Dim f As Form1 = TestHost.StartForm()
        Try
            ' The culture is switched after StartForm, so only the import runs under the invariant
            ' culture; the saved culture is restored in Finally.
            Threading.Thread.CurrentThread.CurrentCulture = CultureInfo.InvariantCulture
            Directory.CreateDirectory(VendorDir)
            Dim file = VendorFiles.Suunto(VendorDir)
            Using db As New SqliteConnection("Data Source=" & file)
                db.Open()
                ' Both times move by twelve days, so the 9th becomes the 21st, a day number that
                ' cannot pass for a month.
                Using cmd As New SqliteCommand("UPDATE Items SET StartTime = datetime(StartTime, '+12 days'), EndTime = datetime(EndTime, '+12 days')", db)
                    cmd.ExecuteNonQuery()
                End Using
            End Using
            Dim site = ImportedLog(f, "Suunto", file)
            Assert.Equal(New Date(2010, 3, 21), site.DiveDate)
            ' The imported dive is the second one written (d = 1), which starts three hours after
            ' DiveStart: 10:15 + 3 h = 13:15.
            Assert.Equal(New Date(2010, 3, 21, 13, 15, 0), site.GetDiveProfileRows().Single().DiveProfileTI)
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
            TestHost.CloseForm(f)
        End Try
    End Sub

    <Fact>
    Public Sub SmartTrakImport1BringsTheDiveNumberAndDateIntoTheOpenLog()
        Dim f As Form1 = TestHost.StartForm()
        Try
            Directory.CreateDirectory(VendorDir)
            Dim site = ImportedLog(f, "UWATEC", VendorFiles.SmartTRAK(VendorDir))
            ' 202 is 201 + d with d = 1, the same second dive that SelectDive(f, 1) picks.
            Assert.Equal(202, site.DiveNumber)
            Assert.Equal(New Date(2010, 3, 9), site.DiveDate)
        Finally
            TestHost.CloseForm(f)
        End Try
    End Sub

    ''' <summary>
    ''' Counts exact name matches in the buddies file on disk, so the result reflects what was saved
    ''' and not the form's data.
    ''' </summary>
    Private Shared Function SavedBuddies(name As String) As Long
        Using db As New SqliteConnection("Data Source=" & Path.Combine(TestHost.DocumentsDir, "DiveBuddies.tim"))
            db.Open()
            Using cmd As New SqliteCommand("SELECT COUNT(*) FROM BuddyDetails WHERE BuddyFirstAndLastName = @name", db)
                cmd.Parameters.AddWithValue("@name", name)
                Return CLng(cmd.ExecuteScalar())
            End Using
        End Using
    End Function

    <Fact>
    Public Sub BuddyRemovedOnTheBuddyPanelIsGoneFromTheFileSavedOnClosing()
        Dim f As Form1 = TestHost.StartForm()
        Try
            BuddyListBindingNavigator.AddNewItem.PerformClick()
            CType(BuddyDetailsBindingSource.Current, DataRowView)("BuddyFirstAndLastName") = "Wim Waterman"
            ' EndEdit commits the edited name to the row before the save writes it.
            BuddyDetailsBindingSource.EndEdit()
            Calcs.DoSaveDatabase()
            ' A count of 1 proves the save wrote the buddy, so a later 0 can come only from the
            ' deletion.
            Assert.Equal(1L, SavedBuddies("Wim Waterman"))

            ' Find gives the row's index; moving Position there makes the delete button remove
            ' this buddy.
            BuddyDetailsBindingSource.Position = BuddyDetailsBindingSource.Find("BuddyFirstAndLastName", "Wim Waterman")
            f.BuddyListBindingNavigatorDeleteItem.PerformClick()
            TestHost.MessageBoxTexts.Clear()
            ' The answer is set before closing, because the save prompt appears during CloseForm
            ' and is answered Yes there.
            TestHost.MessageBoxAnswer = DialogResult.Yes
        Finally
            TestHost.CloseForm(f)
            ' OK is restored in Finally, so later tests get the default answer even if closing
            ' throws.
            TestHost.MessageBoxAnswer = DialogResult.OK
        End Try
        ' These checks follow the Finally because the prompt and the save on closing happen only
        ' inside CloseForm.
        Assert.Contains(TestHost.MessageBoxTexts, Function(t) t.Contains("Do you wish to save changes?"))
        Assert.Equal(0L, SavedBuddies("Wim Waterman"))
    End Sub

End Class
