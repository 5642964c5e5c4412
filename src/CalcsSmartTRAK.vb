''' <summary>
''' Loads dive records from a Jet database file, lists them through one shared BindingSource, and
''' for the selected dive decodes its binary Profile column into DepthArray and TempArray. It then
''' draws a depth and temperature graph and can copy the imported values into the main form's entry
''' controls. ConnectSmartTRAK_Database is the entry point: it fills the Dives table, binds the list
''' box and a grid, binds the import labels, then calls DoImportProfile. DoImportProfile calls
''' ReadSmartTRAKDiveLogByteArray, which picks one DiveComputer_ decoder from the DiveComputerType
''' value, and every decoder that writes TotalProfileSampleCount feeds both the drawing loop and
''' DoImportComputerProfile. The decoders share counters such as ByteCount, ThisByteCount,
''' TempatureByteCount and the hex word strings. Every read uses the grid's CurrentRow, so the grid
''' must be bound and positioned on a dive before decoding.
''' </summary>
Module CalcsSmartTRAK
    ''' <summary>
    ''' Holds the Dives table. It is emptied and refilled each time a database file is opened.
    ''' </summary>
    Public SmartTRAKDataSet As New SmartTRAKDataSet
    Public SmartTRAKTableAdapter As New SmartTRAKDataSetTableAdapters.DivesTableAdapter
    ''' <summary>
    ''' Single currency for the list box, the grid and every import label binding. Picking a dive in
    ''' the list therefore moves the grid's CurrentRow, which the decoders read.
    ''' </summary>
    Public SmartTRAKBindingSource As New BindingSource
    ''' <summary>
    ''' Created in code and added to Form1 by ConnectSmartTRAK_Database. Its CurrentRow is the
    ''' source of the Profile, Log and MaxWaterTemperature cells and of the positional cells 1 and
    ''' 35.
    ''' </summary>
    Public SmartTRAKDataGridView As New DataGridView

    Public Sub ConnectSmartTRAK_Database()
        ' Clearing first keeps rows from a previously opened file out of the Dives table before
        ' Fill runs.
        SmartTRAKDataSet.Clear()
        Form1.DatabaseLocationLabel.Text = aImportFileName
        ' The connection string is built by concatenating aImportFileName into a Jet OLE DB 4.0
        ' string. It has to be set before Fill, because Fill opens this connection.
        SmartTRAKTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & aImportFileName & ";Persist Security Info=True;Jet OLEDB:Database Password=<SMARTTRAK_DB_PASSWORD>"
        SmartTRAKTableAdapter.Fill(SmartTRAKDataSet.Dives)
        SmartTRAKBindingSource.DataSource = SmartTRAKDataSet
        ' The DataMember "Dives" makes the binding source list Dives rows. BindSmartTrakDatabase
        ' binds to the column names of that table.
        SmartTRAKBindingSource.DataMember = "Dives"
        Form1.ImportListBox.DataSource = SmartTRAKBindingSource
        Form1.ImportListBox.DisplayMember = "DiveNumber"
        Form1.ImportListBox.Visible = True
        Form1.ImportListBox.Refresh()
        ' The custom format pads the shown dive number to six digits, so 42 is listed as 000042.
        Form1.ImportListBox.FormatString = "000000"
        ' Binding the grid to the same source keeps its CurrentRow on the dive selected in the
        ' list box.
        SmartTRAKDataGridView.DataSource = SmartTRAKBindingSource
        With SmartTRAKDataGridView
            .Width = 200
            .Height = 90
            .Location = New Point(10, 1000)
            .Visible = True
        End With
        Form1.Controls.Add(SmartTRAKDataGridView)
        SmartTRAKDataGridView.BringToFront()
        ' Sorting a bound grid sorts through its binding source, so the list box shows the same
        ' ascending DiveNumber order. The sort runs only when RowCount is above 2.
        If SmartTRAKDataGridView.RowCount > 2 Then
            SmartTRAKDataGridView.Sort(SmartTRAKDataGridView.Columns("DiveNumber"), System.ComponentModel.ListSortDirection.Ascending)
        End If
        ' Marks the database's pressure, depth and temperature values as metric for the routines
        ' that read these three strings.
        aDatabasePressure = "Metric"
        aDatabaseDepth = "Metric"
        aDatabaseTemperature = "Metric"
        ' Bindings must exist before DoImportProfile, because it reads the current dive's MaxDepth
        ' from ImportMaxDepthMLabel to scale the graph.
        BindSmartTrakDatabase()
        DoImportProfile()
    End Sub
    Public Sub BindSmartTrakDatabase()
        ' Existing bindings are removed first. DataBindings.Add throws when a second binding
        ' targets the same Text property, which would happen whenever a file is opened again.
        DoRemoveImportBindings()
        ' databind the controls
        Form1.DiveComputerTypeLabel.DataBindings.Add(New Binding("Text", SmartTRAKBindingSource, "DiveComputerType", True))
        Form1.ImportSILabel.DataBindings.Add(New Binding("Text", SmartTRAKBindingSource, "Intvl", True))
        Form1.ImportTimeInLabel.DataBindings.Add(New Binding("Text", SmartTRAKBindingSource, "Immersion", True))
        Form1.ImportBottomTimeLabel.DataBindings.Add(New Binding("Text", SmartTRAKBindingSource, "DiveTime", True))
        Form1.ImportTimeOutLabel.DataBindings.Add(New Binding("Text", SmartTRAKBindingSource, "OutTime", True))
        Form1.ImportDateLabel.DataBindings.Add(New Binding("Text", SmartTRAKBindingSource, "Date", True))
        Form1.ImportAirCTempLabel.DataBindings.Add(New Binding("Text", SmartTRAKBindingSource, "AirTemperature", True))
        Form1.ImportSurfaceCTempLabel.DataBindings.Add(New Binding("Text", SmartTRAKBindingSource, "MaxWaterTemperature", True))
        Form1.ImportBottomCTempLabel.DataBindings.Add(New Binding("Text", SmartTRAKBindingSource, "MinWaterTemperature", True))
        Form1.ImportMaxDepthMLabel.DataBindings.Add(New Binding("Text", SmartTRAKBindingSource, "MaxDepth", True))
        Form1.ImportStartBARLabel1.DataBindings.Add(New Binding("Text", SmartTRAKBindingSource, "PStart", True))
        Form1.ImportStartBARLabel2.DataBindings.Add(New Binding("Text", SmartTRAKBindingSource, "PStart2", True))
        Form1.ImportStartBARLabel3.DataBindings.Add(New Binding("Text", SmartTRAKBindingSource, "PStart3", True))
        Form1.ImportEndBARLabel1.DataBindings.Add(New Binding("Text", SmartTRAKBindingSource, "PEnd", True))
        Form1.ImportEndBARLabel2.DataBindings.Add(New Binding("Text", SmartTRAKBindingSource, "PEnd2", True))
        Form1.ImportEndBARLabel3.DataBindings.Add(New Binding("Text", SmartTRAKBindingSource, "PEnd3", True))
        Form1.ImportFO2_Label1.DataBindings.Add(New Binding("Text", SmartTRAKBindingSource, "O2Fraction", True))
        Form1.ImportFO2_Label2.DataBindings.Add(New Binding("Text", SmartTRAKBindingSource, "O2Fraction2", True))
        Form1.ImportFO2_Label3.DataBindings.Add(New Binding("Text", SmartTRAKBindingSource, "O2Fraction3", True))

        ' "HH:mm" shows the time columns as 24-hour hours and minutes. A time of 2:05 pm appears
        ' as 14:05. DoImportValues later appends these texts to the date text.
        Form1.ImportSILabel.DataBindings("Text").FormatString = "HH:mm"
        Form1.ImportTimeInLabel.DataBindings("Text").FormatString = "HH:mm"
        Form1.ImportBottomTimeLabel.DataBindings("Text").FormatString = "HH:mm"
        Form1.ImportTimeOutLabel.DataBindings("Text").FormatString = "HH:mm"

        ' "0.0" rounds temperatures and depth to one decimal, so 12.36 shows as 12.4.
        ' DoImportProfile and DoImportValues read these rounded texts back as numbers.
        Form1.ImportAirCTempLabel.DataBindings("Text").FormatString = "0.0"
        Form1.ImportSurfaceCTempLabel.DataBindings("Text").FormatString = "0.0"
        Form1.ImportBottomCTempLabel.DataBindings("Text").FormatString = "0.0"
        Form1.ImportMaxDepthMLabel.DataBindings("Text").FormatString = "0.0"

        ' Start and end pressures of the three tanks are shown with one decimal as well.
        Form1.ImportStartBARLabel1.DataBindings("Text").FormatString = "0.0"
        Form1.ImportStartBARLabel2.DataBindings("Text").FormatString = "0.0"
        Form1.ImportStartBARLabel3.DataBindings("Text").FormatString = "0.0"
        Form1.ImportEndBARLabel1.DataBindings("Text").FormatString = "0.0"
        Form1.ImportEndBARLabel2.DataBindings("Text").FormatString = "0.0"
        Form1.ImportEndBARLabel3.DataBindings("Text").FormatString = "0.0"

        ' "0" rounds the O2 fractions to whole numbers, so 32.4 shows as 32. DoImportValues then
        ' raises anything below 21 to 21.
        Form1.ImportFO2_Label1.DataBindings("Text").FormatString = "0"
        Form1.ImportFO2_Label2.DataBindings("Text").FormatString = "0"
        Form1.ImportFO2_Label3.DataBindings("Text").FormatString = "0"



    End Sub
    ''' <summary>
    ''' Decodes the current dive and draws it straight onto ImportProfilePanel. Time runs along x
    ''' from 5 to 585 pixels. Depth runs down y from 5 to about 135. Temperature is plotted at 105
    ''' minus its value.
    ''' </summary>
    Public Sub DoImportProfile()
        Form1.DiveComputerTypeLabel.Visible = True
        ' Cleared before decoding. Only DiveComputer_254 sets it True, on a decompression failure,
        ' and that value chooses between the two messages below.
        aComputerProfileFailed = False
        ReadSmartTRAKDiveLogByteArray()
        ' Reset after every decode. This is the zero that DiveComputer_68, _69, _70 and _254 start
        ' from, since they do not reset this counter themselves.
        TempatureByteCount = 0
        Form1.Cursor = Cursors.WaitCursor
        ' CreateGraphics draws on the panel without keeping the drawing. The Refresh below
        ' repaints the panel first, which wipes the previous dive's graph before new lines go on.
        Dim ProfileGraphics As Graphics = Form1.ImportProfilePanel.CreateGraphics
        aTLValue = 0
        aO2Value = 0
        Form1.ImportProfilePanel.Refresh()
        aImportRowCount = TotalProfileSampleCount
        ' Axes: a horizontal line at y 136 from x 5 to 580, and a vertical line at x 5 from y 5 to
        ' 136.
        ProfileGraphics.DrawLine(Pens.Black, 5, 136, 580, 136)
        ProfileGraphics.DrawLine(Pens.Black, 5, 5, 5, 136)
        ' More than two samples are needed to draw. DiveComputer_254 sets the count to -2 when
        ' nothing decompresses, so that case falls through to the failure message.
        If aImportRowCount > 2 Then
            DiveDepth = Form1.ImportMaxDepthMLabel.Text
            ' Maps the maximum depth onto 130 pixels. A MaxDepth text of 26.0 gives 5 pixels per
            ' depth unit, so the deepest sample lands at 130 + 5 = 135, just above the axis.
            DevideDepthBy = 130 / DiveDepth

            ' Samples are 20 seconds apart, as the RowNumber * 20 below shows, so three samples
            ' make a minute. For 135 samples this gives 45 minutes, which is 2700 seconds.
            DiveMinutes = TotalProfileSampleCount / 3
            aTotalBottomTimeSeconds = DiveMinutes * 60
            If aTotalBottomTimeSeconds > 0 Then
                ' For 2700 seconds the hours are Fix(0.75) = 0 and the minutes are 45 - 0 = 45, so
                ' the label text is overwritten with "00:45".
                aBottomTimeHours = Fix((aTotalBottomTimeSeconds / 60) / 60)
                aBottomTimeMinutes = Fix(aTotalBottomTimeSeconds / 60) - (aBottomTimeHours * 60)
                Form1.ImportBottomTimeLabel.Text = Format(aBottomTimeHours, "00") & ":" & Format(aBottomTimeMinutes, "00")
            Else
                Form1.ImportBottomTimeLabel.Text = "00:00"
            End If
            ' Pixels per second across the 580-pixel width. For 2700 seconds this is about 0.2148,
            ' so a sample at 2660 seconds plots near x 576.
            DevideTimeBy = 580 / (DiveMinutes * 60)
            ' The surface temperature from the grid row is the starting point of the temperature
            ' line.
            SurfaceTemp = SmartTRAKDataGridView.CurrentRow.Cells("MaxWaterTemperature").Value
            ' Stops at the second-to-last sample. Each pass draws one segment from the previous
            ' sample to the current one, for depth in blue and temperature in brown.
            For RowNumber = 0 To aImportRowCount - 2
                DiveTimeArray1 = RowNumber * 20
                ' A raw depth of 4000 gives 4000 * 2.42875 / 1000 = 9.715. At 5 pixels per unit
                ' that plots at y 53.6.
                DiveDepthArray1 = (DepthArray(RowNumber) * 2.42875) / 1000
                DiveTempArray1 = TempArray(RowNumber)
                ' The first segment starts at the origin (5, 5), time zero at the surface. The
                ' temperature line starts from the row's MaxWaterTemperature.
                If RowNumber = 0 Then
                    ProfileGraphics.DrawLine(Pens.DarkBlue, 5, 5, (DiveTimeArray1 * DevideTimeBy) + 5, (DiveDepthArray1 * DevideDepthBy) + 5)
                    ' Temperatures are plotted at 105 minus the value, so a value of 20 sits at y
                    ' 85 and warmer water is drawn higher.
                    ProfileGraphics.DrawLine(Pens.Brown, 5, 105 - SurfaceTemp, (DiveTimeArray1 * DevideTimeBy) + 5, 105 - DiveTempArray1)
                End If
                If RowNumber > 0 Then
                    ' The previous sample sits 20 seconds earlier. Its depth and temperature come
                    ' from index RowNumber - 1.
                    DiveTimeArray2 = (RowNumber * 20) - 20
                    DiveDepthArray2 = (DepthArray(RowNumber - 1) * 2.42875) / 1000
                    DiveTempArray2 = TempArray(RowNumber - 1)
                    ProfileGraphics.DrawLine(Pens.DarkBlue, (DiveTimeArray2 * DevideTimeBy) + 5, (DiveDepthArray2 * DevideDepthBy) + 5, (DiveTimeArray1 * DevideTimeBy) + 5, (DiveDepthArray1 * DevideDepthBy) + 5)
                    ProfileGraphics.DrawLine(Pens.Brown, (DiveTimeArray2 * DevideTimeBy) + 5, 105 - DiveTempArray2, (DiveTimeArray1 * DevideTimeBy) + 5, 105 - DiveTempArray1)
                End If
            Next
        Else
            ' The flag separates an empty profile from one whose compressed data could not be
            ' read.
            If aComputerProfileFailed = False Then
                Dim NoDataFont As New Font("Arial", 25, FontStyle.Bold, GraphicsUnit.Point)
                ProfileGraphics.DrawString("There is no Dive profile DATA", NoDataFont, Brushes.CornflowerBlue, 25, 50)
                ' The font and, below, the Graphics object are disposed by hand because both were
                ' created here.
                NoDataFont.Dispose()
            Else
                Dim FailedFont As New Font("Arial", 25, FontStyle.Bold, GraphicsUnit.Point)
                ProfileGraphics.DrawString("Importing Dive Profile Data failed." & aNewLine & "I Have No Idea What The format Is", FailedFont, Brushes.CornflowerBlue, 25, 25)
                FailedFont.Dispose()
            End If
        End If
        ProfileGraphics.Dispose()
        Form1.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Copies the values shown on the import labels into the main form's entry controls. It relies
    ''' on the bindings and on DoImportProfile having already filled those labels for the current
    ''' dive.
    ''' </summary>
    Public Sub DoImportValues()
        Form1.MainTankFO2ComboBox.Enabled = True
        Form1.MainTankStartPressureTextBox.Enabled = True
        Form1.MainTankEndPressureTextBox.Enabled = True
        Form1.MainTankUsedPressureLabel.Enabled = True
        Form1.MainTankSACLabel.Enabled = True
        ' Relies on implicit conversion: the label's date text plus " 00:00:00" is parsed as a
        ' Date using the current culture.
        Form1.DiveDateTimePicker.Value = Form1.ImportDateLabel.Text & " 00:00:00"
        ' Cell 1 is picked by position, so this depends on the column order of the Dives table.
        Form1.DiveNumberTextBox.Text = SmartTRAKDataGridView.CurrentRow.Cells(1).Value
        aDiveNumber = Form1.DiveNumberTextBox.Text
        ' Builds the site label text, so dive 42 shows as "000042" followed by three spaces and
        ' the picker's date.
        Form1.SiteNumberAndDateLabel.Text = Format(aDiveNumber, "000000") & "   " & Form1.DiveDateTimePicker.Value
        aMainTankFO2 = Form1.ImportFO2_Label1.Text
        ' Any O2 value below 21 is raised to 21. An imported 0 becomes 21, while 32 stays 32. The
        ' two deco tanks below follow the same rule.
        If aMainTankFO2 < 21 Then aMainTankFO2 = 21
        Form1.MainTankFO2ComboBox.Text = aMainTankFO2
        aDeCon1TankFO2 = Form1.ImportFO2_Label2.Text
        If aDeCon1TankFO2 < 21 Then aDeCon1TankFO2 = 21
        Form1.Decon1FO2ComboBox.Text = aDeCon1TankFO2
        aDeCon2TankFO2 = Form1.ImportFO2_Label3.Text
        If aDeCon2TankFO2 < 21 Then aDeCon2TankFO2 = 21
        Form1.Decon2FO2ComboBox.Text = aDeCon2TankFO2
        ' Each picker receives the date text joined to an "HH:mm" label text, for example "date
        ' 14:05", parsed as one Date.
        Form1.SurfaceIntervalDateTimePicker.Value = Form1.ImportDateLabel.Text + " " + Form1.ImportSILabel.Text
        Form1.TimeInDateTimePicker.Value = Form1.ImportDateLabel.Text + " " + Form1.ImportTimeInLabel.Text
        ' The fixed date prefix only lets the "HH:mm" bottom-time text parse as a Date. The time
        ' part of the value comes from the label.
        Form1.BottomTimePicker1.Value = "09/03/1960 " + Form1.ImportBottomTimeLabel.Text
        Form1.TimeOutDateTimePicker.Value = Form1.ImportDateLabel.Text + " " + Form1.ImportTimeOutLabel.Text
        ' The metric branch multiplies each pressure label value by 0.068947573 and truncates with
        ' Fix. For example, 3000 becomes 206.84, which shows as 206.
        If aChosenMesurement = "Metric" Then
            aMainTankStartPressure = Form1.ImportStartPSILabel1.Text * 0.068947573
            Form1.MainTankStartPressureTextBox.Text = Fix(aMainTankStartPressure)
            aMainTankEndPressure = Form1.ImportEndPSILabel1.Text * 0.068947573
            Form1.MainTankEndPressureTextBox.Text = Fix(aMainTankEndPressure)
            aDeCon1TankStartPressure = Form1.ImportStartPSILabel2.Text * 0.068947573
            Form1.Decon1TankStartPressureTextBox.Text = Fix(aDeCon1TankStartPressure)
            aDeCon1TankEndPressure = Form1.ImportEndPSILabel2.Text * 0.068947573
            Form1.Decon1TankEndPressureTextBox.Text = Fix(aDeCon1TankEndPressure)
            aDeCon2TankStartPressure = Form1.ImportStartPSILabel3.Text * 0.068947573
            Form1.Decon2TankStartPressureTextBox.Text = Fix(aDeCon2TankStartPressure)
            aDeCon2TankEndPressure = Form1.ImportEndPSILabel3.Text * 0.068947573
            Form1.Decon2TankEndPressureTextBox.Text = Fix(aDeCon2TankEndPressure)
            ' The depth must lie within the control's Minimum and Maximum, or setting Value
            ' throws.
            Form1.DepthNumericUpDown1.Value = Form1.ImportMaxDepthMLabel.Text
            aImportAirTemp = Form1.ImportAirCTempLabel.Text
            ' Fix truncates toward zero, so 12.7 becomes 12 and -1.5 becomes -1.
            Form1.AirTempTextBox.Text = Fix(aImportAirTemp)
            aImportSurfaceTemp = Form1.ImportSurfaceCTempLabel.Text
            Form1.SurfaceTempTextBox.Text = Fix(aImportSurfaceTemp)
            aImportBottomTemp = Form1.ImportBottomCTempLabel.Text
            Form1.BottomTempTextBox.Text = Fix(aImportBottomTemp)
        End If
        ' The imperial branch copies the label texts unchanged. If aChosenMesurement is neither
        ' "Metric" nor "Imperial", no pressure, depth or temperature box is filled.
        If aChosenMesurement = "Imperial" Then
            Form1.MainTankStartPressureTextBox.Text = Form1.ImportStartPSILabel1.Text
            Form1.MainTankEndPressureTextBox.Text = Form1.ImportEndPSILabel1.Text
            Form1.Decon1TankStartPressureTextBox.Text = Form1.ImportStartPSILabel2.Text
            Form1.Decon1TankEndPressureTextBox.Text = Form1.ImportEndPSILabel2.Text
            Form1.Decon2TankStartPressureTextBox.Text = Form1.ImportStartPSILabel3.Text
            Form1.Decon2TankEndPressureTextBox.Text = Form1.ImportEndPSILabel3.Text
            Form1.DepthNumericUpDown1.Value = Form1.ImportMaxDepthFLabel.Text
            Form1.AirTempTextBox.Text = Form1.ImportAirFTempLabel.Text
            Form1.SurfaceTempTextBox.Text = Form1.ImportSurfaceFTempLabel.Text
            Form1.BottomTempTextBox.Text = Form1.ImportBottomFTempLabel.Text
        End If

        ' Called only after the start and end pressure boxes hold the imported values.
        DoUsedPressure()

        Form1.TLValComNumericUpDown.Text = aTLBGValue
        Form1.O2ValComNumericUpDown.Text = aO2BGValue

        ' The computer flag is set and the tables flag cleared, so only one of the two is True
        ' after an import.
        aEndOfDiveLoadingsComputer = True
        aEndOfDiveLoadingsTables = False
    End Sub
    ''' <summary>
    ''' Replaces the rows of the DiveProfileComputer grid with the decoded samples, one row per
    ''' 20-second step.
    ''' </summary>
    Public Sub DoImportComputerProfile()
        aRowCount = DiveProfileComputerDataGridView.RowCount.ToString
        ' Deletes RowCount - 1 rows by clicking the navigator's delete button, which removes the
        ' current row each time. A RowCount of 5 gives 4 clicks.
        If aRowCount > 1 Then
            For RowNumber = 0 To aRowCount - 2
                DiveProfileComputerBindingNavigator.DeleteItem.PerformClick()
            Next
        End If

        ' Commits pending edits on the site record before child rows are added.
        DiveSiteBindingSource.EndEdit()
        ' Runs from 0 to TotalProfileSampleCount inclusive, which is one row more than the count.
        ' Each AddNewItem click makes the new row current, so the CurrentRow writes below fill
        ' that new row.
        For RowNumber = 0 To TotalProfileSampleCount
            DiveProfileComputerBindingNavigator.AddNewItem.PerformClick()
            DiveProfileComputerDataGridView.CurrentRow.Cells(2).Value = RowNumber * 20
            ' The raw depth is scaled as in the graph and then multiplied by 3.280839895013123,
            ' the number of feet in a metre. For example, 4000 gives 9.715 and then about 31.87.
            DiveProfileComputerDataGridView.CurrentRow.Cells(3).Value = ((DepthArray(RowNumber) * 2.42875) / 1000 * 3.280839895013123)
            DiveProfileComputerDataGridView.CurrentRow.Cells(4).Value = TempArray(RowNumber)
        Next
        DiveProfileComputerBindingSource.EndEdit()
        DiveSiteBindingSource.EndEdit()
        ' Column 2 holds the seconds, so the sort puts the rows in time order.
        DiveProfileComputerDataGridView.Sort(DiveProfileComputerDataGridView.Columns(2), System.ComponentModel.ListSortDirection.Ascending)
    End Sub
    ''' <summary>
    ''' Prepares for decoding the current dive. It clears both sample arrays, dumps the Log column
    ''' to LogDataTextBox as 16-bit words, and then calls the decoder chosen by the DiveComputerType
    ''' label.
    ''' </summary>
    Public Sub ReadSmartTRAKDiveLogByteArray()
        ByteCount = 0
        ThisByteCount = 0
        FirstPartHexWord = ""
        SecondPartHexWord = ""
        ' Read from the bound label's text. Select Case below compares it with numbers through
        ' implicit conversion.
        DiveComputerType = Form1.DiveComputerTypeLabel.Text
        Form1.Cursor = Cursors.WaitCursor

        ' Zeroing both arrays keeps values from the previous dive out of indexes the new dive does
        ' not reach. Index 0 also stays 0 as the surface starting point.
        For X As Integer = 0 To DepthArray.Length - 1
            DepthArray(X) = 0
        Next
        ' clear the temp array

        For X As Integer = 0 To TempArray.Length - 1
            TempArray(X) = 0
        Next
        Form1.LogDataTextBox.Text = ""
        ' A DBNull cell gives an empty ToString, so a dive with no Log is skipped. A byte array
        ' gives a non-empty type name and is read.
        If SmartTRAKDataGridView.CurrentRow.Cells("Log").Value.ToString.Length > 0 Then
            ' Bytes are taken in pairs, first byte high, so 0x01 then 0x2C gives "012C" = 300. Hex
            ' of 5 is "5" and gets padded to "05". An odd last byte is read but never written out.
            For Each b As Byte In SmartTRAKDataGridView.CurrentRow.Cells("Log").Value
                If ThisByteCount < 1 Then
                    FirstPartHexWord = Hex(b)
                    If FirstPartHexWord.Length < 2 Then FirstPartHexWord = "0" & FirstPartHexWord
                    ThisByteCount = ThisByteCount + 1
                Else
                    SecondPartHexWord = Hex(b)
                    If SecondPartHexWord.Length < 2 Then SecondPartHexWord = "0" & SecondPartHexWord
                    ' The trailing "&" makes Val read the text as a Long hex literal. This keeps
                    ' words above 7FFF positive: "&HFFFF&" gives 65535, while "&HFFFF" would give
                    ' -1.
                    Form1.LogDataTextBox.Text = Form1.LogDataTextBox.Text & FirstPartHexWord & SecondPartHexWord & " = " & Val("&H" & FirstPartHexWord & SecondPartHexWord & "&")
                    Form1.LogDataTextBox.Text = Form1.LogDataTextBox.Text & aNewLine
                    ThisByteCount = 0
                End If
            Next
        End If

        ' The values 243 and 254 both go to DiveComputer_254. Any value without a case goes to
        ' DiveComputer_0, which decodes nothing.
        Select Case DiveComputerType
            Case Is = 0
                DiveComputer_0()
            Case Is = 16
                DiveComputer_16()
            Case Is = 18
                DiveComputer_18()
            Case Is = 68
                DiveComputer_68()
            Case Is = 69
                DiveComputer_69()
            Case Is = 70
                DiveComputer_70()
            Case Is = 319
                DiveComputer_319()
            Case Is = 243
                DiveComputer_254()
            Case Is = 254
                DiveComputer_254()
            Case Is = 511
                DiveComputer_511()
            Case Else
                DiveComputer_0()
        End Select
        Form1.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Decodes no samples. It only resets the shared counters and hex words and clears the failure
    ''' flag.
    ''' </summary>
    Public Sub DiveComputer_0()
        ByteCount = 0
        ThisByteCount = 0
        FirstPartHexWord = ""
        SecondPartHexWord = ""

        aComputerProfileFailed = False
    End Sub
    ''' <summary>
    ''' Skips byte 0 and writes each later byte as a hex line, counting every byte as one sample.
    ''' DepthArray and TempArray are not written, so they keep the zeros set by
    ''' ReadSmartTRAKDiveLogByteArray.
    ''' </summary>
    Public Sub DiveComputer_16()
        Form1.LogDataTextBox.Visible = False
        Form1.ProfileDataTextBox.Visible = False
        Form1.ProfileDataTextBox.Text = ""
        ByteCount = 0
        ProfileSampleCount = 0
        ThisByteCount = 0
        TempatureByteCount = 0
        If SmartTRAKDataGridView.CurrentRow.Cells("Profile").Value.ToString.Length > 0 Then
            ' Each byte of the array is converted to Single. Hex rounds it back to a whole number,
            ' so byte 200 prints as "C8".
            For Each b As Single In SmartTRAKDataGridView.CurrentRow.Cells("Profile").Value
                If ByteCount >= 1 Then
                    FirstPartHexWord = Hex(b)
                    If FirstPartHexWord.Length < 2 Then FirstPartHexWord = "0" & FirstPartHexWord
                    Form1.ProfileDataTextBox.Text = Form1.ProfileDataTextBox.Text & FirstPartHexWord
                    Form1.ProfileDataTextBox.Text = Form1.ProfileDataTextBox.Text & aNewLine
                    ThisByteCount = ThisByteCount + 1
                    ProfileSampleCount = ProfileSampleCount + 1
                End If
                ByteCount = ByteCount + 1
            Next
        End If
        TotalProfileSampleCount = ProfileSampleCount
    End Sub
    ''' <summary>
    ''' Skips byte 0, then reads big-endian 2-byte depth words with no temperature bytes. The sample
    ''' index is raised on the first byte of each word, so the first word lands at index 1 and index
    ''' 0 stays zero.
    ''' </summary>
    Public Sub DiveComputer_18()
        Form1.LogDataTextBox.Visible = False
        Form1.ProfileDataTextBox.Visible = False
        Form1.ProfileDataTextBox.Text = ""
        ByteCount = 0
        ByteCount = 0
        ByteCount = 0
        ProfileSampleCount = 0
        ThisByteCount = 0
        TempatureByteCount = 0
        If SmartTRAKDataGridView.CurrentRow.Cells("Profile").Value.ToString.Length > 0 Then
            For Each b As Single In SmartTRAKDataGridView.CurrentRow.Cells("Profile").Value
                If ByteCount >= 1 Then
                    If ThisByteCount < 1 Then
                        ' Checked before the index is raised, so the write at ProfileSampleCount
                        ' always fits both arrays. See ProfileHasRoom.
                        If Not ProfileHasRoom() Then Exit For
                        FirstPartHexWord = Hex(b)
                        If FirstPartHexWord.Length < 2 Then FirstPartHexWord = "0" & FirstPartHexWord
                        ThisByteCount = ThisByteCount + 1
                        ProfileSampleCount = ProfileSampleCount + 1
                    Else
                        SecondPartHexWord = Hex(b)
                        If SecondPartHexWord.Length < 2 Then SecondPartHexWord = "0" & SecondPartHexWord
                        aDepthHexWord = FirstPartHexWord & SecondPartHexWord

                        ' For example, bytes 0F and A0 give "0FA0", which is 4000. The text box
                        ' shows "0FA0 = 4000 = 4".
                        DepthArray(ProfileSampleCount) = Val("&H" & aDepthHexWord & "&")
                        ' Each sample copies the previous sample's temperature. With no
                        ' temperature bytes in this layout, every entry keeps the value of
                        ' TempArray(0).
                        TempArray(ProfileSampleCount) = TempArray(ProfileSampleCount - 1)
                        Form1.ProfileDataTextBox.Text = Form1.ProfileDataTextBox.Text & aDepthHexWord & " = " & DepthArray(ProfileSampleCount) & " = " & DepthArray(ProfileSampleCount) / 1000

                        Form1.ProfileDataTextBox.Text = Form1.ProfileDataTextBox.Text & aNewLine
                        ThisByteCount = 0
                        TempatureByteCount = TempatureByteCount + 1

                    End If
                End If
                ByteCount = ByteCount + 1
            Next
        End If
        TotalProfileSampleCount = ProfileSampleCount
    End Sub
    ''' <summary>
    ''' Makes three passes over the same Profile bytes. Bytes 1 to 16 are shown as eight 16-bit
    ''' header words and bytes 17 to 21 as single values. From byte 22 on come repeating groups of
    ''' three 2-byte depth words followed by one temperature byte.
    ''' </summary>
    Public Sub DiveComputer_68()
        Form1.LogDataTextBox.Visible = False
        Form1.ProfileDataTextBox.Visible = False
        ByteCount = 0
        If SmartTRAKDataGridView.CurrentRow.Cells("Profile").Value.ToString.Length > 0 Then
            For Each b As Single In SmartTRAKDataGridView.CurrentRow.Cells("Profile").Value
                If ByteCount > 0 Then
                    If ByteCount < 17 Then
                        If ThisByteCount < 1 Then
                            FirstPartHexWord = Hex(b)
                            If FirstPartHexWord.Length < 2 Then FirstPartHexWord = "0" & FirstPartHexWord
                            ThisByteCount = ThisByteCount + 1
                        Else
                            SecondPartHexWord = Hex(b)
                            If SecondPartHexWord.Length < 2 Then SecondPartHexWord = "0" & SecondPartHexWord
                            ' Val without the trailing "&" reads the word as an Integer, so a word
                            ' such as "FFFF" is shown as -1.
                            Form1.ProfileDataTextBox.Text = Form1.ProfileDataTextBox.Text & FirstPartHexWord & SecondPartHexWord & " = " & Val("&H" & FirstPartHexWord & SecondPartHexWord)
                            Form1.ProfileDataTextBox.Text = Form1.ProfileDataTextBox.Text & aNewLine
                            ThisByteCount = 0
                        End If
                    End If
                End If
                ByteCount = ByteCount + 1
            Next
        End If
        ByteCount = 0
        If SmartTRAKDataGridView.CurrentRow.Cells("Profile").Value.ToString.Length > 0 Then
            For Each b1 As Single In SmartTRAKDataGridView.CurrentRow.Cells("Profile").Value
                ' Only bytes 17 to 21 are shown here, each as hex next to its decimal value.
                If ByteCount > 16 Then
                    If ByteCount < 22 Then
                        FirstPartHexWord = Hex(b1)
                        If FirstPartHexWord.Length < 2 Then FirstPartHexWord = "0" & FirstPartHexWord
                        Form1.ProfileDataTextBox.Text = Form1.ProfileDataTextBox.Text & FirstPartHexWord & " = " & b1
                        Form1.ProfileDataTextBox.Text = Form1.ProfileDataTextBox.Text & aNewLine
                        ThisByteCount = 0

                    End If
                End If
                ByteCount = ByteCount + 1
            Next
        End If
        'Now The Temps ,depth profile
        ByteCount = 0
        ProfileSampleCount = 0
        ThisByteCount = 0
        If SmartTRAKDataGridView.CurrentRow.Cells("Profile").Value.ToString.Length > 0 Then
            For Each b2 As Single In SmartTRAKDataGridView.CurrentRow.Cells("Profile").Value
                If ByteCount > 21 Then
                    ' TempatureByteCount counts depth words in the current group. After three
                    ' words it reaches 3 and the next byte is taken as temperature. It then
                    ' becomes 4, which resets it to 0 for the next 7-byte group.
                    If TempatureByteCount < 3 Then
                        If ThisByteCount < 1 Then
                            If Not ProfileHasRoom() Then Exit For
                            FirstPartHexWord = Hex(b2)
                            If FirstPartHexWord.Length < 2 Then FirstPartHexWord = "0" & FirstPartHexWord
                            ThisByteCount = ThisByteCount + 1
                            ProfileSampleCount = ProfileSampleCount + 1
                        Else
                            SecondPartHexWord = Hex(b2)
                            If SecondPartHexWord.Length < 2 Then SecondPartHexWord = "0" & SecondPartHexWord
                            aDepthHexWord = FirstPartHexWord & SecondPartHexWord

                            DepthArray(ProfileSampleCount) = Val("&H" & aDepthHexWord & "&")
                            ' The temperature is carried forward from the previous sample until a
                            ' temperature byte replaces it.
                            TempArray(ProfileSampleCount) = TempArray(ProfileSampleCount - 1)
                            Form1.ProfileDataTextBox.Text = Form1.ProfileDataTextBox.Text & aDepthHexWord & " = " & DepthArray(ProfileSampleCount) & " = " & DepthArray(ProfileSampleCount) * 2.42875 / 1000
                            Form1.ProfileDataTextBox.Text = Form1.ProfileDataTextBox.Text & aNewLine
                            ThisByteCount = 0
                            TempatureByteCount = TempatureByteCount + 1

                        End If

                    Else
                        aTempHexWord = Hex(b2)
                        If aTempHexWord.Length < 2 Then aTempHexWord = "0" & aTempHexWord

                        ' Overwrites the temperature of the group's third sample. For example, the
                        ' group 00 64 00 C8 01 2C 14 stores depths 100, 200 and 300 and then a
                        ' temperature of 0x14 = 20 on the third of those samples.
                        TempArray(ProfileSampleCount) = Val("&H" & aTempHexWord & "&")
                        Form1.ProfileDataTextBox.Text = Form1.ProfileDataTextBox.Text & Hex(b2) & " = " & TempArray(ProfileSampleCount)
                        Form1.ProfileDataTextBox.Text = Form1.ProfileDataTextBox.Text & aNewLine
                        TempatureByteCount = TempatureByteCount + 1
                        If TempatureByteCount > 3 Then TempatureByteCount = 0
                    End If
                End If
                ByteCount = ByteCount + 1

            Next
        End If
        ' Two fewer samples than were read are reported, so 50 decoded samples give a count of 48.
        TotalProfileSampleCount = ProfileSampleCount - 2
    End Sub
    ''' <summary>
    ''' Uses the same byte layout and steps as DiveComputer_68: 16 header bytes, 5 single bytes,
    ''' then groups of three depth words and one temperature byte from byte 22 on. It also reports
    ''' two samples fewer than it reads.
    ''' </summary>
    Public Sub DiveComputer_69()
        Form1.LogDataTextBox.Visible = False
        Form1.ProfileDataTextBox.Visible = False
        ByteCount = 0
        If SmartTRAKDataGridView.CurrentRow.Cells("Profile").Value.ToString.Length > 0 Then
            For Each b As Single In SmartTRAKDataGridView.CurrentRow.Cells("Profile").Value
                If ByteCount > 0 Then
                    If ByteCount < 17 Then
                        If ThisByteCount < 1 Then
                            FirstPartHexWord = Hex(b)
                            If FirstPartHexWord.Length < 2 Then FirstPartHexWord = "0" & FirstPartHexWord
                            ThisByteCount = ThisByteCount + 1
                        Else
                            SecondPartHexWord = Hex(b)
                            If SecondPartHexWord.Length < 2 Then SecondPartHexWord = "0" & SecondPartHexWord
                            Form1.ProfileDataTextBox.Text = Form1.ProfileDataTextBox.Text & FirstPartHexWord & SecondPartHexWord & " = " & Val("&H" & FirstPartHexWord & SecondPartHexWord)
                            Form1.ProfileDataTextBox.Text = Form1.ProfileDataTextBox.Text & aNewLine
                            ThisByteCount = 0
                        End If
                    End If
                End If
                ByteCount = ByteCount + 1
            Next
        End If
        ByteCount = 0
        If SmartTRAKDataGridView.CurrentRow.Cells("Profile").Value.ToString.Length > 0 Then
            For Each b1 As Single In SmartTRAKDataGridView.CurrentRow.Cells("Profile").Value
                If ByteCount > 16 Then
                    If ByteCount < 22 Then
                        FirstPartHexWord = Hex(b1)
                        If FirstPartHexWord.Length < 2 Then FirstPartHexWord = "0" & FirstPartHexWord
                        Form1.ProfileDataTextBox.Text = Form1.ProfileDataTextBox.Text & FirstPartHexWord & " = " & b1
                        Form1.ProfileDataTextBox.Text = Form1.ProfileDataTextBox.Text & aNewLine
                        ThisByteCount = 0
                    End If
                End If
                ByteCount = ByteCount + 1
            Next
        End If
        'Now The Temps ,depth profile
        ByteCount = 0
        ProfileSampleCount = 0
        ThisByteCount = 0
        If SmartTRAKDataGridView.CurrentRow.Cells("Profile").Value.ToString.Length > 0 Then
            ' This pass does not reset TempatureByteCount. It starts from the zero DoImportProfile
            ' leaves after each import.
            For Each b2 As Single In SmartTRAKDataGridView.CurrentRow.Cells("Profile").Value
                If ByteCount > 21 Then
                    If TempatureByteCount < 3 Then
                        If ThisByteCount < 1 Then
                            If Not ProfileHasRoom() Then Exit For
                            FirstPartHexWord = Hex(b2)
                            If FirstPartHexWord.Length < 2 Then FirstPartHexWord = "0" & FirstPartHexWord
                            ThisByteCount = ThisByteCount + 1
                            ProfileSampleCount = ProfileSampleCount + 1
                        Else
                            SecondPartHexWord = Hex(b2)
                            If SecondPartHexWord.Length < 2 Then SecondPartHexWord = "0" & SecondPartHexWord
                            aDepthHexWord = FirstPartHexWord & SecondPartHexWord

                            DepthArray(ProfileSampleCount) = Val("&H" & aDepthHexWord & "&")
                            TempArray(ProfileSampleCount) = TempArray(ProfileSampleCount - 1)
                            Form1.ProfileDataTextBox.Text = Form1.ProfileDataTextBox.Text & aDepthHexWord & " = " & DepthArray(ProfileSampleCount) & " = " & DepthArray(ProfileSampleCount) * 2.42875 / 1000
                            Form1.ProfileDataTextBox.Text = Form1.ProfileDataTextBox.Text & aNewLine
                            ThisByteCount = 0
                            TempatureByteCount = TempatureByteCount + 1

                        End If

                    Else
                        aTempHexWord = Hex(b2)
                        If aTempHexWord.Length < 2 Then aTempHexWord = "0" & aTempHexWord
                        TempArray(ProfileSampleCount) = Val("&H" & aTempHexWord & "&")
                        Form1.ProfileDataTextBox.Text = Form1.ProfileDataTextBox.Text & Hex(b2) & " = " & TempArray(ProfileSampleCount)
                        Form1.ProfileDataTextBox.Text = Form1.ProfileDataTextBox.Text & aNewLine
                        TempatureByteCount = TempatureByteCount + 1
                        If TempatureByteCount > 3 Then TempatureByteCount = 0
                    End If
                End If
                ByteCount = ByteCount + 1

            Next
        End If
        TotalProfileSampleCount = ProfileSampleCount - 2
    End Sub
    ''' <summary>
    ''' Follows the layout of DiveComputer_68, except that the single-byte block runs from byte 17
    ''' to byte 23 and the grouped profile starts at byte 24. Header words are shown as hex only,
    ''' without decimal values.
    ''' </summary>
    Public Sub DiveComputer_70()
        Form1.LogDataTextBox.Visible = False
        Form1.ProfileDataTextBox.Visible = False
        ByteCount = 0
        If SmartTRAKDataGridView.CurrentRow.Cells("Profile").Value.ToString.Length > 0 Then
            For Each b As Single In SmartTRAKDataGridView.CurrentRow.Cells("Profile").Value
                If ByteCount > 0 Then
                    If ByteCount < 17 Then
                        If ThisByteCount < 1 Then
                            FirstPartHexWord = Hex(b)
                            If FirstPartHexWord.Length < 2 Then FirstPartHexWord = "0" & FirstPartHexWord
                            ThisByteCount = ThisByteCount + 1
                        Else
                            SecondPartHexWord = Hex(b)
                            If SecondPartHexWord.Length < 2 Then SecondPartHexWord = "0" & SecondPartHexWord

                            Form1.ProfileDataTextBox.Text = Form1.ProfileDataTextBox.Text & FirstPartHexWord & SecondPartHexWord
                            Form1.ProfileDataTextBox.Text = Form1.ProfileDataTextBox.Text & aNewLine
                            ThisByteCount = 0
                        End If
                    End If
                End If
                ByteCount = ByteCount + 1
            Next
        End If
        ByteCount = 0
        If SmartTRAKDataGridView.CurrentRow.Cells("Profile").Value.ToString.Length > 0 Then
            For Each b1 As Single In SmartTRAKDataGridView.CurrentRow.Cells("Profile").Value
                If ByteCount > 16 Then
                    ' Bytes 17 to 23 give seven single-byte values here, where DiveComputer_68 has
                    ' five.
                    If ByteCount < 24 Then
                        FirstPartHexWord = Hex(b1)
                        If FirstPartHexWord.Length < 2 Then FirstPartHexWord = "0" & FirstPartHexWord
                        Form1.ProfileDataTextBox.Text = Form1.ProfileDataTextBox.Text & FirstPartHexWord

                        Form1.ProfileDataTextBox.Text = Form1.ProfileDataTextBox.Text & aNewLine
                        ThisByteCount = 0

                    End If
                End If
                ByteCount = ByteCount + 1
            Next
        End If
        'Now The Temps ,depth profile
        ByteCount = 0
        ProfileSampleCount = 0
        ThisByteCount = 0
        If SmartTRAKDataGridView.CurrentRow.Cells("Profile").Value.ToString.Length > 0 Then
            For Each b2 As Single In SmartTRAKDataGridView.CurrentRow.Cells("Profile").Value
                ' Grouped depth and temperature data starts at byte 24.
                If ByteCount > 23 Then
                    If TempatureByteCount < 3 Then
                        If ThisByteCount < 1 Then
                            If Not ProfileHasRoom() Then Exit For
                            FirstPartHexWord = Hex(b2)
                            If FirstPartHexWord.Length < 2 Then FirstPartHexWord = "0" & FirstPartHexWord
                            ThisByteCount = ThisByteCount + 1
                            ProfileSampleCount = ProfileSampleCount + 1
                        Else
                            SecondPartHexWord = Hex(b2)
                            If SecondPartHexWord.Length < 2 Then SecondPartHexWord = "0" & SecondPartHexWord
                            aDepthHexWord = FirstPartHexWord & SecondPartHexWord

                            DepthArray(ProfileSampleCount) = Val("&H" & aDepthHexWord & "&")
                            TempArray(ProfileSampleCount) = TempArray(ProfileSampleCount - 1)
                            Form1.ProfileDataTextBox.Text = Form1.ProfileDataTextBox.Text & aDepthHexWord & " = " & DepthArray(ProfileSampleCount) & " = " & DepthArray(ProfileSampleCount) * 2.42875 / 1000
                            Form1.ProfileDataTextBox.Text = Form1.ProfileDataTextBox.Text & aNewLine
                            ThisByteCount = 0
                            TempatureByteCount = TempatureByteCount + 1

                        End If

                    Else
                        ' The temperature hex is not padded. That changes only the text, not the
                        ' value Val returns.
                        aTempHexWord = Hex(b2)
                        TempArray(ProfileSampleCount) = Val("&H" & aTempHexWord & "&")
                        Form1.ProfileDataTextBox.Text = Form1.ProfileDataTextBox.Text & Hex(b2) & " = " & TempArray(ProfileSampleCount)
                        Form1.ProfileDataTextBox.Text = Form1.ProfileDataTextBox.Text & aNewLine
                        TempatureByteCount = TempatureByteCount + 1
                        If TempatureByteCount > 3 Then TempatureByteCount = 0
                    End If
                End If
                ByteCount = ByteCount + 1

            Next
        End If
        ' Two fewer samples than were read are reported.
        TotalProfileSampleCount = ProfileSampleCount - 2
    End Sub
    ''' <summary>
    ''' Follows DiveComputer_68's offsets: header words in bytes 1 to 16, single bytes 17 to 21, and
    ''' grouped samples from byte 22. It resets TempatureByteCount itself and reports every sample
    ''' it reads.
    ''' </summary>
    Public Sub DiveComputer_319()
        Form1.LogDataTextBox.Visible = False
        Form1.ProfileDataTextBox.Visible = False
        ByteCount = 0
        If SmartTRAKDataGridView.CurrentRow.Cells("Profile").Value.ToString.Length > 0 Then
            For Each b As Single In SmartTRAKDataGridView.CurrentRow.Cells("Profile").Value
                If ByteCount > 0 Then
                    If ByteCount < 17 Then
                        If ThisByteCount < 1 Then
                            FirstPartHexWord = Hex(b)
                            If FirstPartHexWord.Length < 2 Then FirstPartHexWord = "0" & FirstPartHexWord
                            ThisByteCount = ThisByteCount + 1
                        Else
                            SecondPartHexWord = Hex(b)
                            If SecondPartHexWord.Length < 2 Then SecondPartHexWord = "0" & SecondPartHexWord

                            Form1.ProfileDataTextBox.Text = Form1.ProfileDataTextBox.Text & FirstPartHexWord & SecondPartHexWord
                            Form1.ProfileDataTextBox.Text = Form1.ProfileDataTextBox.Text & aNewLine
                            ThisByteCount = 0
                        End If
                    End If
                End If
                ByteCount = ByteCount + 1
            Next
        End If
        ByteCount = 0
        If SmartTRAKDataGridView.CurrentRow.Cells("Profile").Value.ToString.Length > 0 Then
            For Each b1 As Single In SmartTRAKDataGridView.CurrentRow.Cells("Profile").Value
                If ByteCount > 16 Then
                    If ByteCount < 22 Then
                        FirstPartHexWord = Hex(b1)
                        If FirstPartHexWord.Length < 2 Then FirstPartHexWord = "0" & FirstPartHexWord
                        Form1.ProfileDataTextBox.Text = Form1.ProfileDataTextBox.Text & FirstPartHexWord

                        Form1.ProfileDataTextBox.Text = Form1.ProfileDataTextBox.Text & aNewLine
                        ThisByteCount = 0

                    End If
                End If
                ByteCount = ByteCount + 1
            Next
        End If
        'Now The Temps ,depth profile
        ByteCount = 0
        ProfileSampleCount = 0
        ThisByteCount = 0
        ' Resetting here means the first group starts with a depth word whatever value an earlier
        ' run left in the counter.
        TempatureByteCount = 0
        If SmartTRAKDataGridView.CurrentRow.Cells("Profile").Value.ToString.Length > 0 Then
            For Each b2 As Single In SmartTRAKDataGridView.CurrentRow.Cells("Profile").Value
                If ByteCount > 21 Then
                    If TempatureByteCount < 3 Then
                        If ThisByteCount < 1 Then
                            If Not ProfileHasRoom() Then Exit For
                            FirstPartHexWord = Hex(b2)
                            If FirstPartHexWord.Length < 2 Then FirstPartHexWord = "0" & FirstPartHexWord
                            ThisByteCount = ThisByteCount + 1
                            ProfileSampleCount = ProfileSampleCount + 1
                        Else
                            SecondPartHexWord = Hex(b2)
                            If SecondPartHexWord.Length < 2 Then SecondPartHexWord = "0" & SecondPartHexWord
                            aDepthHexWord = FirstPartHexWord & SecondPartHexWord

                            DepthArray(ProfileSampleCount) = Val("&H" & aDepthHexWord & "&")
                            TempArray(ProfileSampleCount) = TempArray(ProfileSampleCount - 1)
                            Form1.ProfileDataTextBox.Text = Form1.ProfileDataTextBox.Text & aDepthHexWord & " = " & DepthArray(ProfileSampleCount) & " = " & DepthArray(ProfileSampleCount) * 2.42875 / 1000
                            Form1.ProfileDataTextBox.Text = Form1.ProfileDataTextBox.Text & aNewLine
                            ThisByteCount = 0
                            TempatureByteCount = TempatureByteCount + 1

                        End If

                    Else
                        aTempHexWord = Hex(b2)
                        TempArray(ProfileSampleCount) = Val("&H" & aTempHexWord & "&")
                        Form1.ProfileDataTextBox.Text = Form1.ProfileDataTextBox.Text & Hex(b2) & " = " & TempArray(ProfileSampleCount)
                        Form1.ProfileDataTextBox.Text = Form1.ProfileDataTextBox.Text & aNewLine
                        TempatureByteCount = TempatureByteCount + 1
                        If TempatureByteCount > 3 Then TempatureByteCount = 0
                    End If
                End If
                ByteCount = ByteCount + 1

            Next
        End If
        ' All decoded samples are reported, with no reduction by two.
        TotalProfileSampleCount = ProfileSampleCount
    End Sub
    ''' <summary>
    ''' Uses DiveComputer_70's offsets, with single bytes 17 to 23 and grouped samples from byte 24.
    ''' Like DiveComputer_319, it resets TempatureByteCount and reports every sample it reads.
    ''' </summary>
    Public Sub DiveComputer_511()
        Form1.LogDataTextBox.Visible = False
        Form1.ProfileDataTextBox.Visible = False
        ByteCount = 0
        If SmartTRAKDataGridView.CurrentRow.Cells("Profile").Value.ToString.Length > 0 Then
            For Each b As Single In SmartTRAKDataGridView.CurrentRow.Cells("Profile").Value
                If ByteCount > 0 Then
                    If ByteCount < 17 Then
                        If ThisByteCount < 1 Then
                            FirstPartHexWord = Hex(b)
                            If FirstPartHexWord.Length < 2 Then FirstPartHexWord = "0" & FirstPartHexWord
                            ThisByteCount = ThisByteCount + 1
                        Else
                            SecondPartHexWord = Hex(b)
                            If SecondPartHexWord.Length < 2 Then SecondPartHexWord = "0" & SecondPartHexWord

                            Form1.ProfileDataTextBox.Text = Form1.ProfileDataTextBox.Text & FirstPartHexWord & SecondPartHexWord
                            Form1.ProfileDataTextBox.Text = Form1.ProfileDataTextBox.Text & aNewLine
                            ThisByteCount = 0
                        End If
                    End If
                End If
                ByteCount = ByteCount + 1
            Next
        End If
        ByteCount = 0
        If SmartTRAKDataGridView.CurrentRow.Cells("Profile").Value.ToString.Length > 0 Then
            For Each b1 As Single In SmartTRAKDataGridView.CurrentRow.Cells("Profile").Value
                If ByteCount > 16 Then
                    If ByteCount < 24 Then
                        FirstPartHexWord = Hex(b1)
                        If FirstPartHexWord.Length < 2 Then FirstPartHexWord = "0" & FirstPartHexWord
                        Form1.ProfileDataTextBox.Text = Form1.ProfileDataTextBox.Text & FirstPartHexWord

                        Form1.ProfileDataTextBox.Text = Form1.ProfileDataTextBox.Text & aNewLine
                        ThisByteCount = 0

                    End If
                End If
                ByteCount = ByteCount + 1
            Next
        End If
        'Now The Temps ,depth profile
        ByteCount = 0
        ProfileSampleCount = 0
        ThisByteCount = 0
        TempatureByteCount = 0
        If SmartTRAKDataGridView.CurrentRow.Cells("Profile").Value.ToString.Length > 0 Then
            For Each b2 As Single In SmartTRAKDataGridView.CurrentRow.Cells("Profile").Value
                ' Grouped depth and temperature data starts at byte 24.
                If ByteCount > 23 Then
                    If TempatureByteCount < 3 Then
                        If ThisByteCount < 1 Then
                            If Not ProfileHasRoom() Then Exit For
                            FirstPartHexWord = Hex(b2)
                            If FirstPartHexWord.Length < 2 Then FirstPartHexWord = "0" & FirstPartHexWord
                            ThisByteCount = ThisByteCount + 1
                            ProfileSampleCount = ProfileSampleCount + 1
                        Else
                            SecondPartHexWord = Hex(b2)
                            If SecondPartHexWord.Length < 2 Then SecondPartHexWord = "0" & SecondPartHexWord
                            aDepthHexWord = FirstPartHexWord & SecondPartHexWord

                            DepthArray(ProfileSampleCount) = Val("&H" & aDepthHexWord & "&")
                            TempArray(ProfileSampleCount) = TempArray(ProfileSampleCount - 1)
                            Form1.ProfileDataTextBox.Text = Form1.ProfileDataTextBox.Text & aDepthHexWord & " = " & DepthArray(ProfileSampleCount) & " = " & DepthArray(ProfileSampleCount) * 2.42875 / 1000
                            Form1.ProfileDataTextBox.Text = Form1.ProfileDataTextBox.Text & aNewLine
                            ThisByteCount = 0
                            TempatureByteCount = TempatureByteCount + 1

                        End If

                    Else
                        aTempHexWord = Hex(b2)
                        TempArray(ProfileSampleCount) = Val("&H" & aTempHexWord & "&")
                        Form1.ProfileDataTextBox.Text = Form1.ProfileDataTextBox.Text & Hex(b2) & " = " & TempArray(ProfileSampleCount)
                        Form1.ProfileDataTextBox.Text = Form1.ProfileDataTextBox.Text & aNewLine
                        TempatureByteCount = TempatureByteCount + 1
                        If TempatureByteCount > 3 Then TempatureByteCount = 0
                    End If
                End If
                ByteCount = ByteCount + 1

            Next
        End If
        ' All decoded samples are reported.
        TotalProfileSampleCount = ProfileSampleCount
    End Sub
    ''' <summary>
    ''' Dumps bytes 2 to 499 of the Profile column as 16-bit words. The samples themselves come from
    ''' decompressing column 35, and on success they are decoded like the grouped layouts, starting
    ''' at decompressed byte 1.
    ''' </summary>
    Public Sub DiveComputer_254()
        ByteCount = 0
        If SmartTRAKDataGridView.CurrentRow.Cells("Profile").Value.ToString.Length > 0 Then
            For Each b As Single In SmartTRAKDataGridView.CurrentRow.Cells("Profile").Value
                ' Bytes 0 and 1 are skipped, and the dump stops after byte 499.
                If ByteCount > 1 Then
                    If ByteCount < 500 Then
                        If ThisByteCount < 1 Then
                            FirstPartHexWord = Hex(b)
                            If FirstPartHexWord.Length < 2 Then FirstPartHexWord = "0" & FirstPartHexWord
                            ThisByteCount = ThisByteCount + 1
                        Else
                            SecondPartHexWord = Hex(b)
                            If SecondPartHexWord.Length < 2 Then SecondPartHexWord = "0" & SecondPartHexWord
                            Form1.ProfileDataTextBox.Text = Form1.ProfileDataTextBox.Text & FirstPartHexWord & SecondPartHexWord & " = " & Val("&H" & FirstPartHexWord & SecondPartHexWord & "&")
                            Form1.ProfileDataTextBox.Text = Form1.ProfileDataTextBox.Text & aNewLine
                            ThisByteCount = 0
                        End If
                    End If
                End If
                ByteCount = ByteCount + 1
            Next
        End If


        Dim HuffMan As CDecomp
        Dim ByteArry() As Byte
        HuffMan = New CDecomp

        Try
            ' Column 35 of the current row (Profile) holds the gzipped samples. The column is picked
            ' by position, so this depends on the column order of the Dives table. DecompressByte
            ' gives Nothing for bytes that are no gzip data, which counts as a failure.
            ByteArry = HuffMan.DecompressByte(SmartTRAKDataGridView.CurrentRow.Cells(35).Value)
            If ByteArry Is Nothing Then Throw New System.IO.InvalidDataException()
            ' A message box is shown each time decompression returns data.
            MsgBox("File decompressed successfully. If You See This Mesage Let Me Know", MsgBoxStyle.OkOnly, "Decompression")
        Catch ex As Exception
            ' A failure is recorded instead of being raised. DoImportProfile then draws the
            ' failure message because the sample count below ends up at -2.
            aComputerProfileFailed = True
        End Try
        ' Reset outside the If, so a dive that does not decompress counts no samples, not the
        ' previous dive's.
        ProfileSampleCount = 0
        ' Decoding needs more than two decompressed bytes. Otherwise ProfileSampleCount stays 0.
        If ByteArry IsNot Nothing AndAlso ByteArry.Length > 2 Then
            ByteCount = 0
            ThisByteCount = 0
            ' Each byte is converted to its decimal string, such as "200". Hex converts that
            ' string back to a number and gives "C8".
            For Each TestValue As String In ByteArry
                If ByteCount > 0 Then
                    ' Here a temperature byte is taken only after 500 depth words. After it the
                    ' counter, now 501, is above 3 and resets to 0. The counter starts from the
                    ' zero DoImportProfile leaves.
                    If TempatureByteCount < 500 Then
                        If ThisByteCount < 1 Then
                            If Not ProfileHasRoom() Then Exit For
                            FirstPartHexWord = Hex(TestValue)
                            If FirstPartHexWord.Length < 2 Then FirstPartHexWord = "0" & FirstPartHexWord
                            ThisByteCount = ThisByteCount + 1
                            ProfileSampleCount = ProfileSampleCount + 1
                        Else
                            SecondPartHexWord = Hex(TestValue)
                            If SecondPartHexWord.Length < 2 Then SecondPartHexWord = "0" & SecondPartHexWord
                            aDepthHexWord = FirstPartHexWord & SecondPartHexWord

                            DepthArray(ProfileSampleCount) = Val("&H" & aDepthHexWord & "&")
                            ' The temperature is carried forward from the previous sample until a
                            ' temperature byte replaces it.
                            TempArray(ProfileSampleCount) = TempArray(ProfileSampleCount - 1)
                            Form1.ProfileDataTextBox.Text = Form1.ProfileDataTextBox.Text & aDepthHexWord & " = " & DepthArray(ProfileSampleCount) & " = " & DepthArray(ProfileSampleCount) * 2.42875 / 1000
                            Form1.ProfileDataTextBox.Text = Form1.ProfileDataTextBox.Text & aNewLine
                            ThisByteCount = 0
                            TempatureByteCount = TempatureByteCount + 1

                        End If

                    Else
                        aTempHexWord = Hex(TestValue)
                        If aTempHexWord.Length < 2 Then aTempHexWord = "0" & aTempHexWord

                        ' Overwrites the temperature of the current sample with the single
                        ' temperature byte.
                        TempArray(ProfileSampleCount) = Val("&H" & aTempHexWord & "&")
                        Form1.ProfileDataTextBox.Text = Form1.ProfileDataTextBox.Text & Hex(TestValue) & " = " & TempArray(ProfileSampleCount)
                        Form1.ProfileDataTextBox.Text = Form1.ProfileDataTextBox.Text & aNewLine
                        TempatureByteCount = TempatureByteCount + 1
                        If TempatureByteCount > 3 Then TempatureByteCount = 0
                    End If
                End If
                ByteCount = ByteCount + 1
            Next
        End If
        ' Reports two fewer samples than were read. With nothing decompressed this gives 0 - 2 =
        ' -2.
        TotalProfileSampleCount = ProfileSampleCount - 2
    End Sub
    ''' <summary>
    ''' True only when index ProfileSampleCount + 1 exists in both DepthArray and TempArray.
    ''' Decoders check it before raising the index, so their writes stay in bounds. With arrays of
    ''' length 1000, a count of 998 allows a write at 999, and a count of 999 stops the loop.
    ''' </summary>
    Private Function ProfileHasRoom() As Boolean
        Return ProfileSampleCount + 1 < DepthArray.Length AndAlso ProfileSampleCount + 1 < TempArray.Length
    End Function

End Module
