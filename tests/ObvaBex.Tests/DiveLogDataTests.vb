Imports ObvaBex
Imports Xunit

Public Class DiveLogDataTests

    ''' <summary>
    ''' A new dive with a profile and a computer sample is written by DoSaveDatabase and read back
    ''' by a fresh DoConnectDatabase.
    ''' </summary>
    <Fact>
    Public Sub NewDiveIsSavedAndReadBackAfterReconnect()
        ' The form is started before the rows are built and closed in Finally, since
        ' DoSaveDatabase and DoConnectDatabase are run while it is open.
        Dim f As Form1 = TestHost.StartForm()
        Try
            Dim log = A_LogACCESSDatabaseDataSet
            Dim site = log.DiveSite.NewDiveSiteRow()
            site.DiveNumber = 1
            site.DiveSiteName = "Test Wreck"
            ' The site is added first because the profile and the computer sample are linked to it
            ' through their DiveSiteRow setters.
            log.DiveSite.AddDiveSiteRow(site)
            Dim profile = log.DiveProfile.NewDiveProfileRow()
            profile.DiveSiteRow = site
            profile.DiveProfileDepth01 = 18.5!
            log.DiveProfile.AddDiveProfileRow(profile)
            Dim sample = log.DiveProfileComputer.NewDiveProfileComputerRow()
            sample.DiveSiteRow = site
            sample.DiveProfileComputerDepth = 12.5!
            log.DiveProfileComputer.AddDiveProfileComputerRow(sample)
            ' Clearing the collected message box texts here means the check below sees only
            ' messages raised by the save and the reconnect.
            TestHost.MessageBoxTexts.Clear()

            Calcs.DoSaveDatabase()
            Calcs.DoConnectDatabase()

            Assert.Empty(TestHost.MessageBoxTexts)
            ' After the reconnect the table must hold the new site plus exactly one other row, so
            ' a site written twice would show as three.
            Assert.Equal(2, log.DiveSite.Count)
            Dim saved = log.DiveSite.Select("DiveSiteName = 'Test Wreck'")
            Assert.Single(saved)
            Dim row = CType(saved(0), A_DiveLogACCESSDatabaseDataSet.DiveSiteRow)
            Assert.Equal(1, row.DiveNumber)
            ' The relation is followed from the reloaded site to its profile rows. Single fails if
            ' the child row was lost or saved twice.
            Assert.Equal(18.5!, row.GetDiveProfileRows().Single().DiveProfileDepth01)
            Assert.Equal(12.5!, row.GetDiveProfileComputerRows().Single().DiveProfileComputerDepth)
        Finally
            TestHost.CloseForm(f)
        End Try
    End Sub

End Class
