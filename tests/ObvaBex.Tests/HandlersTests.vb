Imports ObvaBex
Imports Xunit

' Form1's handlers act only on the control the user is in (the Focused guard), so each test
' focuses the control first, then changes or clicks it (Mono gives focus once the form is activated).
Public Class HandlersTests

    ''' <summary>
    ''' Focus is asserted before the change, with the box's name as the failure message, so a box
    ''' Mono fails to focus is reported instead of passing through a change the handlers ignore.
    ''' Checked is flipped rather than set, so two calls bring the box back to where it started.
    ''' </summary>
    Private Shared Sub UserTick(c As CheckBox)
        c.FindForm().Activate()
        c.Focus()
        Assert.True(c.Focused, c.Name)
        c.Checked = Not c.Checked
    End Sub

    ''' <summary>
    ''' The first click may hide a panel that was already up, hence the conditional second click.
    ''' Child index 0 is the front of the form's z-order. Another panel's button swaps panels, and a
    ''' second click on the same button hides its panel.
    ''' </summary>
    <Fact>
    Public Sub DatabasePanelButtonBringsItsPanelUpAndASecondClickHidesIt()
        Dim f As Form1 = TestHost.StartForm()
        Try
            UserClick(f.ClubPannelButton)
            If Not f.ClubPannel.Visible Then UserClick(f.ClubPannelButton)
            Assert.Equal(0, f.Controls.GetChildIndex(f.ClubPannel))
            UserClick(f.TrainingPannelButton)
            Assert.True(f.TrainingPanel.Visible)
            Assert.False(f.ClubPannel.Visible)
            UserClick(f.TrainingPannelButton)
            Assert.False(f.TrainingPanel.Visible)
        Finally
            TestHost.CloseForm(f)
        End Try
    End Sub

    ''' <summary>
    ''' A log numbered 0 blocks New Log: the list keeps its count and the message names 000000. Once
    ''' that log is renumbered, the new log takes the highest number plus one, and the button offers
    ''' the number after that. For example, if 41 is the highest, the new log is 42 and the button
    ''' reads "Add New Log  000043".
    ''' </summary>
    <Fact>
    Public Sub NewLogWaitsForTheBlankLogToBeNumberedThenAppearsAndIsSaved()
        Dim f As Form1 = TestHost.StartForm()
        Try
            UserClick(f.SiteButton)
            Dim logs As Integer = f.DiveLogsListBox.Items.Count
            Dim first As DataRow = DiveLogVariables.A_LogACCESSDatabaseDataSet.DiveSite.Select("", "DiveNumber")(0)
            first("DiveNumber") = 0
            UserClick(f.NewLogButton)
            Assert.Equal(logs, f.DiveLogsListBox.Items.Count)
            Assert.Contains(TestHost.MessageBoxTexts, Function(t) t.Contains("000000"))

            first("DiveNumber") = 41
            Dim number As Integer = DiveLogVariables.A_LogACCESSDatabaseDataSet.DiveSite.Compute("Max(DiveNumber)", "") + 1
            UserClick(f.NewLogButton)
            Assert.Equal(logs + 1, f.DiveLogsListBox.Items.Count)
            Assert.True(DiveLogVariables.aLogFileChanged)
            Assert.Equal("Add New Log  " & Format(number + 1, "000000"), f.NewLogButton.Text)
            UserClick(f.SaveDatabaseButton)
            ' The saved rows are filled into fresh tables through the table adapters, so they come
            ' from the file rather than the in-memory dataset. The new log's kit row is found by
            ' the log's own ID.
            Dim saved As New A_DiveLogACCESSDatabaseDataSet.DiveSiteDataTable
            DiveLogVariables.DiveSiteTableAdapter.Fill(saved)
            Dim newLog = saved.Select("DiveNumber = " & number)
            Assert.Equal(1, newLog.Length)
            Dim kit As New A_DiveLogACCESSDatabaseDataSet.DiveKitDataTable
            DiveLogVariables.DiveKitTableAdapter.Fill(kit)
            Assert.Equal(1, kit.Select("ID = " & newLog(0)("ID")).Length)
        Finally
            TestHost.CloseForm(f)
        End Try
    End Sub

    ''' <summary>
    ''' Choosing the Recreational category shows its panel. Ticking box 06 turns its text green and
    ''' marks the training file as changed. The saved Rec006 column is read back by the ID of the
    ''' current row.
    ''' </summary>
    <Fact>
    Public Sub TrainingTickIsShownAndStored()
        Dim f As Form1 = TestHost.StartForm()
        Try
            If Not f.TrainingPanel.Visible Then UserClick(f.TrainingPannelButton)
            f.SetCategoryTrainingComboBox.SelectedItem = "Recreational"
            Assert.True(f.RecTrainingPanelPanel.Visible)
            UserTick(f.RecQualCheckBox06)
            Assert.Equal(Color.Green, f.RecQualCheckBox06.ForeColor)
            Assert.True(DiveLogVariables.aQualificationFileChanged)
            UserClick(f.SaveDatabaseButton)
            Dim saved As New A_TrainingACCESSDatabaseDataSet.TrainingCheckBox_RecDataTable
            DiveLogVariables.TrainingCheckBox_RecTableAdapter.Fill(saved)
            Dim row = CType(DiveLogVariables.TrainingCheckBox_RecBindingSource.Current, DataRowView)
            Assert.Equal(True, saved.Select("ID = " & row("ID"))(0)("Rec006"))
        Finally
            TestHost.CloseForm(f)
        End Try
    End Sub

    ''' <summary>
    ''' The three boxes are cleared while unfocused, so the handlers skip them. DoHead then hides
    ''' the head picture to match. A ticked mask shows it again and marks the log as changed.
    ''' </summary>
    <Fact>
    Public Sub KitBoxChangesTheKitPicture()
        Dim f As Form1 = TestHost.StartForm()
        Try
            f.MaskCheckBox.Checked = False
            f.SnorkelCheckBox.Checked = False
            f.HoodCheckBox.Checked = False
            Calcs.DoHead()
            Assert.False(f.FrontHeadPictureBox.Visible)
            UserTick(f.MaskCheckBox)
            Assert.True(f.FrontHeadPictureBox.Visible)
            Assert.True(DiveLogVariables.aLogFileChanged)
        Finally
            TestHost.CloseForm(f)
        End Try
    End Sub

    <Fact>
    Public Sub NewKitItemTakesTheNumberGivenInKitIDDialog()
        Dim f As Form1 = TestHost.StartForm()
        Try
            If Not f.EquipmentPanel.Visible Then UserClick(f.EquipmentPannelButton)
            ' The answer applies only to a KitIDDialog, returning False for any other modal form.
            ' The Finally block clears it so that later tests are not answered.
            TestHost.OnModal(Function(d As Form)
                                 If TypeOf d IsNot KitIDDialog Then Return False
                                 CType(d, KitIDDialog).KitIDNumber.Value = 7
                                 CType(d, KitIDDialog).OK_Button.PerformClick()
                                 Return True
                             End Function)
            UserClick(f.AddKitDetailsButton)
            Dim item = CType(DiveLogVariables.KitDetailsBindingSource.Current, DataRowView)
            ' The item is named by its type, two spaces and its three-digit number, e.g. "Mask
            ' 007".
            Assert.Equal(f.KitTypeComboBox.Text & "  007", item("KitTypeAndNumber"))
            Assert.Equal(7, CInt(item("KitIDNumber")))
            Assert.True(f.KitMakeTextBox.Enabled)
            Assert.True(DiveLogVariables.aKitDetailsFileChanged)
        Finally
            TestHost.OnModal(Nothing)
            TestHost.CloseForm(f)
        End Try
    End Sub

    <Fact>
    Public Sub TotalsButtonAddsUpTheBottomTimesOfEveryLog()
        Dim f As Form1 = TestHost.StartForm()
        Try
            ' Every log, and the one on show, lasts 0:45 + 0:20 + 0:10.
            For Each profile As DataRow In DiveLogVariables.A_LogACCESSDatabaseDataSet.DiveProfile.Rows
                ' Only the time of day of these dates counts: 45 + 20 + 10 gives 75 minutes a log.
                profile("DiveProfileBottomTime01") = New Date(1960, 3, 9, 0, 45, 0)
                profile("DiveProfileBottomTime02") = New Date(1960, 3, 9, 0, 20, 0)
                profile("DiveProfileBottomTime03") = New Date(1960, 3, 9, 0, 10, 0)
            Next
            f.BottomTimePicker1.Value = New Date(1960, 3, 9, 0, 45, 0)
            f.BottomTimePicker2.Value = New Date(1960, 3, 9, 0, 20, 0)
            f.BottomTimePicker3.Value = New Date(1960, 3, 9, 0, 10, 0)
            ' With 3 logs this is 225 minutes, expected as hours "3" and minutes "45".
            Dim minutes As Integer = 75 * DiveLogVariables.DiveSiteBindingSource.Count
            UserClick(f.CheckTotalTimesButton)
            Assert.Equal(CStr(minutes \ 60), f.TotalHoursLabel.Text)
            Assert.Equal(CStr(minutes Mod 60), f.TotalMinutesLabel.Text)
        Finally
            TestHost.CloseForm(f)
        End Try
    End Sub

    <Fact>
    Public Sub UntickingTheBCDClosesTheTanks()
        Dim f As Form1 = TestHost.StartForm()
        Try
            ' Cleared without focus so no handler acts. The first tick then opens the tanks panel
            ' and the second closes it.
            f.BCDCheckBox.Checked = False
            UserTick(f.BCDCheckBox)
            Assert.True(f.TanksPanel.Enabled)
            UserTick(f.BCDCheckBox)
            Assert.False(f.TanksPanel.Enabled)
        Finally
            TestHost.CloseForm(f)
        End Try
    End Sub

    ''' <summary>
    ''' Load Kit puts the most dived default flashlight in the first torch slot and the next
    ''' default one in the second.
    ''' </summary>
    <Fact>
    Public Sub LoadKitFillsEachTorchSlotWithItsOwnDefaultFlashlight()
        Dim f As Form1 = TestHost.StartForm()
        Try
            ' Flashlight 3 has 17 dived hours and flashlight 8 has 12, so 3 is the most dived and
            ' takes the first torch box. The grid's second torch column holds 8.
            For Each id In {3, 8}
                Dim torch = A_KitRecordACCESSDatabaseDataSet.KitDetails.NewRow()
                torch("DiveKitType") = "Flashlight"
                torch("KitIDNumber") = id
                torch("KitTotalDivedHours3") = 20 - id
                torch("KitPartOfDefaultKit") = True
                A_KitRecordACCESSDatabaseDataSet.KitDetails.Rows.Add(torch)
            Next
            UserClick(f.LoadKitButton)
            Assert.Equal("Flashlight 003", f.DiveKitCheckBox4.Text)
            Assert.Equal("Flashlight 008", f.DiveKitCheckBox5.Text)
            Assert.Equal(8, CInt(DiveLogVariables.DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitTorch02").Value))
        Finally
            TestHost.CloseForm(f)
        End Try
    End Sub

    ''' <summary>
    ''' A click into the pony tank end pressure selects its value, as in the other pressure boxes;
    ''' moving the pointer over it afterwards leaves the caret where the user put it.
    ''' </summary>
    <Fact>
    Public Sub PonyEndPressureKeepsTheCaretWhenThePointerMoves()
        Dim f As Form1 = TestHost.StartForm()
        Try
            Dim box = f.PonyTankEndPressureTextBox
            box.Text = "150"
            UserFocus(box)
            ' The protected OnMouseClick and OnMouseMove of Control are invoked through reflection
            ' on the box, raising its mouse events as the pointer would.
            Dim raise = Sub(name As String, e As MouseEventArgs) GetType(Control).GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(box, {e})
            raise("OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
            ' The click selects all three characters of "150".
            Assert.Equal(3, box.SelectionLength)
            ' The caret is put after the first character with nothing selected. The pointer move
            ' that follows must leave it there.
            box.Select(1, 0)
            raise("OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 6, 5, 0))
            Assert.Equal(0, box.SelectionLength)
            Assert.Equal(1, box.SelectionStart)
        Finally
            TestHost.CloseForm(f)
        End Try
    End Sub

End Class
