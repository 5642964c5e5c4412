Imports System.Data
Imports System.Data.SqlServerCe
Imports ObvaBex.A_DiveLogACCESSDatabaseDataSetTableAdapters

' The database engines as the program's TableAdapters use them: rows saved into a database file
' and read back from it by a new Fill.
Public Class EngineTests

    ''' <summary>
    ''' Each call makes its own folder with a GUID name (32 hex digits in "N" format), so tests
    ''' never share database files.
    ''' </summary>
    Private Shared Function NewDir() As String
        Return Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "EngineTests-" & Guid.NewGuid().ToString("N"))).FullName
    End Function

    ' A copy of the NewDatabase template, named with backslashes as Form1 names its files.
    Private Shared Function NewLogFile() As String
        Dim dir = NewDir()
        File.Copy(Path.Combine(TestHost.ProgramDir, "NewDatabase"), Path.Combine(dir, "Test.Log"))
        Return dir & "\Test.Log"
    End Function

    Private Shared Function NewSiteAdapter(file As String) As DiveSiteTableAdapter
        Dim adapter As New DiveSiteTableAdapter()
        ' The Jet 4.0 OLE DB connection string points the adapter at the copied file rather than
        ' at its built-in default.
        adapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & file
        Return adapter
    End Function

    Private Shared Function Load(file As String) As A_DiveLogACCESSDatabaseDataSet
        Dim log As New A_DiveLogACCESSDatabaseDataSet()
        ' Only the DiveSite table is filled. The dataset's other tables stay empty.
        NewSiteAdapter(file).Fill(log.DiveSite)
        Return log
    End Function

    Private Shared Sub Save(file As String, log As A_DiveLogACCESSDatabaseDataSet)
        ' Only the DiveSite adapter is set, so UpdateAll writes the pending inserts, changes and
        ' deletes of that table alone.
        Dim manager As New TableAdapterManager()
        manager.DiveSiteTableAdapter = NewSiteAdapter(file)
        manager.UpdateAll(log)
    End Sub

    ' A site added as the program adds one: to the rows filled from the file, then saved.
    Private Shared Function AddSite(file As String) As Integer
        Dim log = Load(file)
        Dim site = log.DiveSite.NewDiveSiteRow()
        site.DiveNumber = 7
        site.DiveDate = #6/15/2010 9:30:00 AM#
        site.DiveSiteName = "Stoney Cove"
        site.DiveSiteType01 = True
        site.DiveSiteAirTemp = 21.3!
        log.DiveSite.AddDiveSiteRow(site)
        Save(file, log)
        ' The ID is read after Save, and the tests use it to find the row again in a fresh Load.
        Return site.ID
    End Function

    <Fact>
    Public Sub LogSiteIsAddedChangedAndDeletedInTheFile()
        Dim file = NewLogFile()
        Dim id = AddSite(file)

        Dim log = Load(file)
        Dim site = log.DiveSite.FindByID(id)
        Assert.Equal(7, site.DiveNumber)
        ' The date, the Boolean and the Single temperature are compared exactly, so any value
        ' changed by the round trip fails here.
        Assert.Equal(#6/15/2010 9:30:00 AM#, site.DiveDate)
        Assert.Equal("Stoney Cove", site.DiveSiteName)
        Assert.True(site.DiveSiteType01)
        Assert.Equal(21.3!, site.DiveSiteAirTemp)

        site.DiveSiteName = "Stoney Cove North"
        site.DiveSiteType01 = False
        Save(file, log)
        Dim changed = Load(file).DiveSite.FindByID(id)
        Assert.Equal("Stoney Cove North", changed.DiveSiteName)
        Assert.False(changed.DiveSiteType01)

        ' Delete only marks the row. The following Save sends the delete for it to the file.
        site.Delete()
        Save(file, log)
        Assert.Null(Load(file).DiveSite.FindByID(id))
    End Sub

    <Fact>
    Public Sub ChangeToASiteSavedMeanwhileIsRefused()
        Dim file = NewLogFile()
        Dim id = AddSite(file)
        Dim mine = Load(file)
        ' These are two separate loads of the same stored row, acting as two users of one file.
        Dim theirs = Load(file)
        theirs.DiveSite.FindByID(id).DiveSiteName = "Theirs"
        Save(file, theirs)

        mine.DiveSite.FindByID(id).DiveSiteName = "Mine"
        ' The mine dataset still holds the values read before theirs was saved, so its update
        ' matches no stored row and Update raises DBConcurrencyException.
        Assert.Throws(Of DBConcurrencyException)(Sub() Save(file, mine))
        Assert.Equal("Theirs", Load(file).DiveSite.FindByID(id).DiveSiteName)
    End Sub

    <Fact>
    Public Sub PdaSiteRoundTripsThroughTheSyncFile()
        Dim syncFile = Path.Combine(NewDir(), "DiveLog.sdf")
        Dim pda As New PDADiveLogDataSet()
        Dim adapter As New PDADiveLogDataSetTableAdapters.DiveSiteTableAdapter()
        ' This is a SQL Server Compact connection string to the .sdf path, which is created below.
        adapter.Connection.ConnectionString = "Data Source=" & syncFile
        ' an empty sync file holding the DiveSite table of the PDA's DataSet
        File.WriteAllBytes(syncFile, New Byte() {})
        ' Column types are mapped to SQL types: String becomes TEXT, Date becomes DATETIME,
        ' Boolean becomes BIT, and every other type becomes NUMERIC. For example, the Decimal air
        ' temperature becomes NUMERIC.
        Dim columns = pda.DiveSite.Columns.Cast(Of DataColumn)().Select(
            Function(c) "[" & c.ColumnName & "] " & If(c.DataType Is GetType(String), "TEXT", If(c.DataType Is GetType(Date), "DATETIME", If(c.DataType Is GetType(Boolean), "BIT", "NUMERIC"))))
        Dim create As New SqlCeCommand()
        create.Connection = adapter.Connection
        create.CommandText = "CREATE TABLE [DiveSite] (" & String.Join(", ", columns) & ")"
        ' The connection is opened only for the CREATE TABLE and then closed again, so the
        ' adapter's Update below uses it as it normally would.
        adapter.Connection.Open()
        create.ExecuteNonQuery()
        adapter.Connection.Close()

        Dim site = pda.DiveSite.NewDiveSiteRow()
        site.DiveDate = #7/8/2009 2:15:00 PM#
        site.DiveSiteName = "Chepstow"
        site.DiveSiteVisibility02 = True
        site.DiveSiteAirTemp = 19.5D
        pda.DiveSite.AddDiveSiteRow(site)
        ' The one Added row is inserted into the sync file.
        adapter.Update(pda.DiveSite)

        Dim read As New PDADiveLogDataSet()
        ' A new dataset and adapter are used so the checked values come from the file and not from
        ' the rows written above.
        Dim readAdapter As New PDADiveLogDataSetTableAdapters.DiveSiteTableAdapter()
        readAdapter.Connection.ConnectionString = "Data Source=" & syncFile
        readAdapter.Fill(read.DiveSite)
        Assert.Equal(1, read.DiveSite.Count)
        Assert.Equal("Chepstow", read.DiveSite(0).DiveSiteName)
        Assert.Equal(#7/8/2009 2:15:00 PM#, read.DiveSite(0).DiveDate)
        Assert.True(read.DiveSite(0).DiveSiteVisibility02)
        Assert.Equal(19.5D, read.DiveSite(0).DiveSiteAirTemp)
    End Sub

End Class
