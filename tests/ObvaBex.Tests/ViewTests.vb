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

End Class
