Imports ObvaBex
Imports Xunit

Public Class ViewTests

    ' DoPannelButtonClick brings one log panel to the front; the controls each tab's code fills
    ' must sit in that panel, and New/Remove log are offered only on the site tab.
    <Fact>
    Public Sub EachLogTabBringsItsPanelWithItsControlsToTheFront()
        Dim f As Form1 = TestHost.StartForm()
        Try
            Dim panels() As Panel = {f.SitePanel, f.KitPanel, f.ProfilePanel, f.PrintPanel, f.ImportPanel, f.DownloaddPanel, f.PhotosPanel}
            Dim used() As Control = {f.AirTempTextBox, f.HoodCheckBox, f.BottomTimePicker1, f.LogPrintPreviewControl, f.ImportListBox,
                                     f.PDASyncListBox, f.PhotosListBox}
            For i As Integer = 0 To 6
                DiveLogVariables.aChosenPannelButton = i + 1
                Calcs.DoPannelButtonClick()
                Assert.Equal(0, f.Controls.GetChildIndex(panels(i)))
                Assert.True(panels(i).Contains(used(i)), used(i).Name)
                Assert.Equal(i = 0, f.NewLogButton.Enabled)
            Next
            Assert.True(f.DiveLogsListBox.Items.Count > 0)
            Assert.Equal(DiveLogVariables.DiveSiteBindingSource.Count, f.DiveLogsListBox.Items.Count)
            Assert.False(f.TrainingPanel.Visible)
            Assert.True(f.TrainingPanel.Contains(f.SpecCheckBox18))
        Finally
            TestHost.CloseForm(f)
        End Try
    End Sub

    ' Each training slot is one line: its label, tick, date and number side by side in that order,
    ' below the slot before it and inside the category's panel.
    <Fact>
    Public Sub EachTrainingSlotLiesOnItsOwnLineBelowThePreviousOne()
        Dim f As Form1 = TestHost.StartForm()
        Try
            For Each category In {"Rec", "Com", "Pro", "Tec", "Cav"}
                Dim previousBottom As Integer = 0
                For slot As Integer = 1 To 15
                    Dim row = {"QualLabel", "QualCheckBox", "QualDateTimePicker", "QualTextBox"}.Select(
                        Function(kind) f.Controls.Find(category & kind & slot.ToString("00"), True).Single()).ToArray()
                    Dim name As String = category & slot.ToString("00")
                    Assert.True(row.Max(Function(c) c.Top) < row.Min(Function(c) c.Bottom), name & " shares one line")
                    Assert.True(row.Min(Function(c) c.Top) >= previousBottom, name & " lies below the slot before it")
                    For i As Integer = 1 To 3
                        Assert.True(row(i - 1).Right <= row(i).Left, name & " reads label, tick, date, number")
                    Next
                    Assert.True(row.Max(Function(c) c.Bottom) <= row(0).Parent.ClientSize.Height, name & " fits its panel")
                    previousBottom = row.Max(Function(c) c.Bottom)
                Next
            Next
        Finally
            TestHost.CloseForm(f)
        End Try
    End Sub

End Class
