Imports Mono.Data.Sqlite

''' <summary>
''' Makes the small databases the import tests choose: for each dive-computer make a vendor file
''' holding two dives with their profile samples, and a PDA DiveLog.sdf. Each table is created from
''' the program's own typed DataTable, in its column order.
''' </summary>
Friend Module VendorFiles

    ' Profile samples shared by every make: seconds, depth (m), temperature (C).
    Private ReadOnly Samples(,) As Double = {{60, 5, 22}, {600, 18.5, 18}, {1200, 12, 19}, {1800, 0, 22}}
    ''' <summary>
    ''' Each dive d starts 3 h after this, so dive 0 begins at 10:15 and dive 1 at 13:15 on the same
    ''' day.
    ''' </summary>
    Private ReadOnly DiveStart As New Date(2010, 3, 9, 10, 15, 0)

    Friend Function Suunto(dir As String) As String
        Return Build(IO.Path.Combine(dir, "Suunto.mdb"), New Global.ObvaBex.SuuntoDataSet,
            Sub(db)
                ' A Type 0 row is written ahead of the dives; the two Type 33 rows follow with
                ' ItemIDs 10 and 11, which their track points reuse.
                Add(db, "Items", "Type", 0, "UserID", 1, "Name", "Test Diver")
                For d As Integer = 0 To 1
                    Add(db, "Items", "ItemID", 10 + d, "Type", 33, "UserID", 1, "Name", "Dive", "StartTime", DiveStart.AddHours(3 * d),
                        "EndTime", DiveStart.AddHours(3 * d).AddMinutes(30), "Distance", 1800, "d_custom1", 5400, "d_custom9", 18.5,
                        "d_custom13", 200, "d_custom14", 60, "i_custom8", 21, "i_custom11", 101 + d, "i_custom13", 24, "i_custom14", 18, "i_custom15", 22)
                    For s As Integer = 0 To Samples.GetUpperBound(0)
                        ' Temperature is stored times 10000, so 22 C becomes 220000.
                        Add(db, "TrackPoints", "ItemID", 10 + d, "Seconds", Samples(s, 0), "Depth", Samples(s, 1), "Temperature", Samples(s, 2) * 10000)
                    Next
                Next
            End Sub)
    End Function

    Friend Function SmartTRAK(dir As String) As String
        Return Build(IO.Path.Combine(dir, "SmartTRAK.mdb"), New Global.ObvaBex.SmartTRAKDataSet,
            Sub(db)
                For d As Integer = 0 To 1
                    ' Model 18 profile: one leading byte, then a two-byte depth word in units of
                    ' 2.42875 mm for each 20 s of the 30 minutes (the bottom time is counted from them).
                    Dim profile As New List(Of Byte) From {0}
                    ' 90 samples of 20 s each cover 1800 s, the 30 minutes; with the leading byte
                    ' the profile is 181 bytes.
                    For t As Integer = 0 To 30 * 3 - 1
                        Dim s As Integer = 0
                        ' Picks the last sample whose seconds are at most t × 20, giving a step
                        ' profile: at 0 s the depth is 5 m, and from 600 s it is 18.5 m.
                        While s < Samples.GetUpperBound(0) AndAlso Samples(s + 1, 0) <= t * 20 : s += 1 : End While
                        ' Worked example: 18.5 m gives 18500 / 2.42875 ≈ 7617, stored high byte
                        ' first as 29 and 193; a depth must stay below about 159 m for both bytes
                        ' to fit.
                        Dim raw As Integer = CInt(Samples(s, 1) * 1000 / 2.42875)
                        profile.Add(CByte(raw \ 256))
                        profile.Add(CByte(raw Mod 256))
                    Next
                    Dim start As Date = DiveStart.AddHours(3 * d)
                    Add(db, "Dives", "DiveNumber", 201 + d, "Date", start.Date, "Immersion", start, "Intvl", New Date(1899, 12, 30, 1, 30, 0),
                        "DiveTime", New Date(1899, 12, 30, 0, 30, 0), "OutTime", start.AddMinutes(30), "MaxDepth", 18.5, "AirTemperature", 24,
                        "MinWaterTemperature", 18, "MaxWaterTemperature", 22, "PStart", 200, "PEnd", 60, "PStart2", 0, "PEnd2", 0, "PStart3", 0,
                        "PEnd3", 0, "O2Fraction", 21, "O2Fraction2", 21, "O2Fraction3", 21, "DiveComputerType", 18, "Profile", profile.ToArray())
                Next
            End Sub)
    End Function

    Friend Function IRIS(dir As String, Optional modelId As Integer = 1) As String
        Return Build(IO.Path.Combine(dir, "IRIS.mdb"), New Global.ObvaBex.IRISDataSet,
            Sub(db)
                Add(db, "FILE", "ID", 1, "NAME", "IRIS", "MODEL_ID", modelId)
                For d As Integer = 0 To 1
                    ' 16-character samples whose first four characters are the depth in tenths of a
                    ' metre.
                    Dim sample As String = ""
                    For s As Integer = 0 To Samples.GetUpperBound(0)
                        ' Worked example: 18.5 m becomes "0185" plus twelve zeros; four samples
                        ' make a 64-character string.
                        sample &= CInt(Samples(s, 1) * 10).ToString("0000") & New String("0"c, 12)
                    Next
                    Dim values As New List(Of Object) From {"FILE_ID", 1, "SAMPLE", sample, "DATETIME", DiveStart.AddHours(3 * d), "DIVE_TIME", 30,
                        "MAX_DEPTH", 18.5, "MIN_TEMP", 18, "AIR_TEMPERATURE", "24", "START_TANK_PRESSURE", 200, "STOP_TANK_PRESSURE", 60,
                        "MIX_NITROX", 21, "ACTIVITY", 0, "WEATHER", 0, "WETSUIT", 0, "IS_SIMUL", False}
                    For t As Integer = 1 To 11
                        ' Adds columns TISSUE_1 to TISSUE_11 with value t + d, so the two dives'
                        ' tissue values differ by one.
                        values.AddRange({"TISSUE_" & t, t + d})
                    Next
                    Add(db, "DIVE", values.ToArray())
                Next
            End Sub)
    End Function

    Friend Function Oceanic(dir As String) As String
        Return Build(IO.Path.Combine(dir, "Oceanic.mdb"), New Global.ObvaBex.OceanicImportDataSet,
            Sub(db)
                For d As Integer = 0 To 1
                    ' Both dives share DiveStart's date text; only the HH:mm time differs, "10:15"
                    ' and "13:15".
                    Add(db, "DIVEDATA", "LIFETIMEDIVENO", 301 + d, "DIVEDATE", DiveStart.ToString("dd/MM/yyyy"), "DIVETIME", DiveStart.AddHours(3 * d).ToString("HH:mm"),
                        "AIR", 76, "MINIMUM", 64, "SURFACE", 72, "STIME", "01:30", "BTIME", 30, "MDEPTH", 61, "SPSI", 3000, "EPSI", 900,
                        "SPSI2", 0, "EPSI2", 0, "SPSI3", 0, "EPSI3", 0, "FO2", 21, "FO2GAS2", 21, "FO2GAS3", 21)
                    For s As Integer = 0 To Samples.GetUpperBound(0)
                        ' SAMPLENO 10 × d + s gives 0–3 and 10–13, unique across dives; depth is
                        ' in feet (18.5 m ≈ 60.7) and temperature in Fahrenheit (22 C = 71.6 F).
                        Add(db, "DIVEDETAILS", "SAMPLENO", 10 * d + s, "LIFETIMEDIVENO", 301 + d, "SAMPLETIME", Samples(s, 0), "DEPTH", Samples(s, 1) * 3.2808,
                            "PSI", 3000 - 500 * s, "N2LOADING", s + 1, "O2LOADING", s / 2, "TEMPERATURE", Samples(s, 2) * 9 / 5 + 32)
                    Next
                Next
            End Sub)
    End Function

    Friend Function PDA(dir As String) As String
        Return Build(IO.Path.Combine(dir, "DiveLog.sdf"), New Global.ObvaBex.PDADiveLogDataSet,
            Sub(db)
                Add(db, "DiveSite", "ID", 1, "DiveID", 1, "DiveDate", DiveStart.Date, "DiveNumber", 1, "DiveSiteName", "PDA Site")
                Add(db, "DiveKit", "ID", 1, "DiveID", 1)
                Add(db, "DiveProfile", "ID", 1, "DiveID", 1)
                ' Each table gets one row keyed by ID 1 and tied to dive 1; its time and depth are
                ' the only computer sample.
                Add(db, "DiveProfileComputer", "ID", 1, "DiveID", 1, "ProfileComputerTime", 60, "ProfileComputerDepth", 16.4)
            End Sub)
    End Function

    Private Function Build(path As String, ds As DataSet, fill As Action(Of SqliteConnection)) As String
        ' Deleting first makes each call create a fresh database; File.Delete does not throw when
        ' the file is missing.
        IO.File.Delete(path)
        Using db As New SqliteConnection("Data Source=" & path)
            db.Open()
            ' Tables are created from the typed DataSet, so column names and order match what the
            ' program's import expects.
            For Each t As DataTable In ds.Tables
                Dim cols As New List(Of String)
                For Each c As DataColumn In t.Columns
                    cols.Add("[" & c.ColumnName & "] " & SqlType(c.DataType) & If(t.PrimaryKey.Contains(c), " PRIMARY KEY", ""))
                Next
                Using cmd As New SqliteCommand("CREATE TABLE [" & t.TableName & "] (" & String.Join(", ", cols) & ")", db)
                    cmd.ExecuteNonQuery()
                End Using
            Next
            ' Rows are filled on the same open connection, after every table exists.
            fill(db)
        End Using
        Return path
    End Function

    Private Function SqlType(t As Type) As String
        ' Any type not listed, strings included, falls through to TEXT.
        Select Case t
            Case GetType(Integer), GetType(Short), GetType(Byte) : Return "INTEGER"
            Case GetType(Single), GetType(Double) : Return "REAL"
            Case GetType(Decimal) : Return "NUMERIC"
            Case GetType(Date) : Return "DATETIME"
            Case GetType(Boolean) : Return "BIT"
            Case GetType(Byte()) : Return "BLOB"
            Case Else : Return "TEXT"
        End Select
    End Function

    ' Inserts one row from column name / value pairs.
    Private Sub Add(db As SqliteConnection, table As String, ParamArray nameValues() As Object)
        Dim names As New List(Of String), marks As New List(Of String)
        Using cmd As New SqliteCommand(db)
            ' The arguments must alternate name and value; an odd count makes nameValues(i + 1)
            ' read past the end.
            For i As Integer = 0 To nameValues.Length - 1 Step 2
                names.Add("[" & CStr(nameValues(i)) & "]")
                ' Parameters are named after the even index, @p0, @p2 and so on, so names never
                ' repeat within one row.
                marks.Add("@p" & i)
                cmd.Parameters.AddWithValue("@p" & i, nameValues(i + 1))
            Next
            cmd.CommandText = "INSERT INTO [" & table & "] (" & String.Join(", ", names) & ") VALUES (" & String.Join(", ", marks) & ")"
            cmd.ExecuteNonQuery()
        End Using
    End Sub

End Module
