Imports System.Diagnostics
Imports Mono.Data.Sqlite

' The start job: the program is created and loaded as My.Application does it.
Public Class StartTests

    Private Shared ReadOnly DataFiles As String() = {"NewDatabase.Log", "DiveTraining.tim", "DiveKit.tim", "DiveBuddies.tim", "DiveClubs.tim", "DiveSites.tim"}

    Private Shared Function TemplateLogCount() As Integer
        Using cn As New SqliteConnection("Data Source=" & Path.Combine(TestHost.ProgramDir, "NewDatabase"))
            cn.Open()
            Using cmd = cn.CreateCommand()
                cmd.CommandText = "SELECT COUNT(*) FROM [DiveSite]"
                Return CInt(cmd.ExecuteScalar())
            End Using
        End Using
    End Function

    <Fact>
    Public Sub LoadRunsThroughAndShowsTheTemplateLogsUnregistered()
        TestHost.MessageBoxTexts.Clear()
        Dim f As Form1 = TestHost.StartForm()
        Try
            Assert.Empty(TestHost.MessageBoxTexts)
            Assert.Equal(TemplateLogCount(), f.DiveLogsListBox.Items.Count)
            Assert.Contains("UnRegistered", f.Text)
        Finally
            TestHost.CloseForm(f)
        End Try
    End Sub

    ' Runs the program itself in a home of its own until its start has made the six data files,
    ' calls check while it runs, then ends it and removes the home.
    Private Shared Sub RunProgramIn(home As String, check As Action)
        Dim docs = Path.Combine(home, "My Dive Documents")
        Dim start As New ProcessStartInfo("mono", """" & Path.Combine(TestHost.ProgramDir, "ObvaBex.exe") & """") With {
            .UseShellExecute = False, .WorkingDirectory = TestHost.ProgramDir}
        start.EnvironmentVariables("HOME") = home
        start.EnvironmentVariables("MONO_IOMAP") = "all"
        Using p = Process.Start(start)
            Try
                Dim deadline = Date.Now.AddSeconds(60)
                Do Until DataFiles.All(Function(n) File.Exists(Path.Combine(docs, n))) OrElse p.HasExited OrElse Date.Now > deadline
                    Threading.Thread.Sleep(250)
                Loop
                Threading.Thread.Sleep(2000)
                Assert.False(p.HasExited, "the program ended during its start")
                check()
            Finally
                If Not p.HasExited Then p.Kill()
                p.WaitForExit()
                Directory.Delete(home, True)
            End Try
        End Using
    End Sub

    ' Form1_Load copies the templates from the program's own folder, so this runs the program itself
    ' in a home of its own where only the documents folder exists, as after an install.
    <Fact>
    Public Sub FirstStartCopiesTheSixTemplatesIntoMyDiveDocuments()
        Dim home = Path.Combine(Path.GetTempPath(), "obvabex-start-" & Guid.NewGuid().ToString("N"))
        Dim docs = Path.Combine(home, "My Dive Documents")
        Directory.CreateDirectory(docs)
        RunProgramIn(home,
            Sub()
                For Each n In DataFiles
                    Assert.True(File.Exists(Path.Combine(docs, n)), n)
                Next
                Assert.Equal(File.ReadAllBytes(Path.Combine(TestHost.ProgramDir, "DiveTraining")), File.ReadAllBytes(Path.Combine(docs, "DiveTraining.tim")))
            End Sub)
    End Sub

    ' With no stored log path (a fresh HOME holds no settings) the start opens the log already at
    ' the default place, and does not copy the blank template over the user's dives.
    <Fact>
    Public Sub StartWithoutAStoredPathKeepsTheDivesOfTheDefaultLog()
        Dim home = Path.Combine(Path.GetTempPath(), "obvabex-start-" & Guid.NewGuid().ToString("N"))
        Dim docs = Path.Combine(home, "My Dive Documents")
        Directory.CreateDirectory(docs)
        Dim log = Path.Combine(docs, "NewDatabase.Log")
        File.Copy(Path.Combine(TestHost.ProgramDir, "NewDatabase"), log)
        Using cn As New SqliteConnection("Data Source=" & log)
            cn.Open()
            Using cmd = cn.CreateCommand()
                cmd.CommandText = "INSERT INTO [DiveSite] ([DiveNumber], [DiveSiteName]) VALUES (?, ?)"
                cmd.Parameters.AddWithValue(Nothing, 7)
                cmd.Parameters.AddWithValue(Nothing, "Kept Reef")
                cmd.ExecuteNonQuery()
            End Using
        End Using
        RunProgramIn(home,
            Sub()
                Using cn As New SqliteConnection("Data Source=" & log)
                    cn.Open()
                    Using cmd = cn.CreateCommand()
                        cmd.CommandText = "SELECT COUNT(*) FROM [DiveSite]"
                        Assert.Equal(TemplateLogCount() + 1, CInt(cmd.ExecuteScalar()))
                    End Using
                End Using
            End Sub)
    End Sub
End Class
