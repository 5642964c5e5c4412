Imports ObvaBex
Imports Xunit

Public Class SettingsTests

    ''' <summary>
    ''' The paths Form1_Load stores are saved as the program saves its settings and read back on the
    ''' next load, where they still open; a setting the program never assigned keeps its default.
    ''' </summary>
    <Fact>
    Public Sub StoredPathsAndUnassignedDefaultsSurviveASave()
        Dim f As Form1 = TestHost.StartForm()
        Try
            Dim trainingFile As String = ObvaBex.My.MySettings.Default.aTrainingFilePath
            Assert.Contains("\My Dive Documents\DiveTraining.tim", trainingFile)

            ObvaBex.My.MySettings.Default.Save()
            ObvaBex.My.MySettings.Default.Reload()
            Calcs.DoLoadSettings()

            Assert.Equal(trainingFile, ObvaBex.My.MySettings.Default.aTrainingFilePath)
            Assert.True(My.Computer.FileSystem.FileExists(ObvaBex.My.MySettings.Default.aTrainingFilePath))
            Assert.Equal("Oceanic", ObvaBex.My.MySettings.Default.DiveComputerManufacturer)
            Assert.Equal("Oceanic", aComputerMake)
            Assert.Equal("Metric", ObvaBex.My.MySettings.Default.ChosenMesurement)
        Finally
            TestHost.CloseForm(f)
        End Try
    End Sub

End Class
