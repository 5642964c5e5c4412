''' <summary>
''' Opens the dive log database named by aImportFileName, binds its FILE and DIVE tables to Form1,
''' and turns the selected dive's stored sample string into depth, time and optional LPM arrays.
''' Those arrays are drawn on a panel and copied into the form's log fields. ConnectIRIS_Database
''' fills the shared dataset, builds the master-detail binding sources and grids, then calls
''' DoBindIRISDatabase and DoComputerID. DoComputerID picks the computer model, makes a matching
''' FILE row current and calls DoImportProfile, which calls ReadIRISDiveLogByteArray and DoTimeOut.
''' Every method here uses the module-level dataset, adapters, binding sources and grids, and
''' DoImportValues and DoImportComputerProfile later read the arrays and counters these calls fill.
''' Grid cells are read by column position, so the column order of FILE and DIVE matters throughout.
''' </summary>
Module CalcsIRIS
    ''' <summary>
    ''' One shared dataset; ConnectIRIS_Database clears and refills it, and both binding sources
    ''' below read from it.
    ''' </summary>
    Public IRISDataSet As New IRISDataSet
    Public FILETableAdapter As New IRISDataSetTableAdapters.FILETableAdapter
    Public DIVETableAdapter As New IRISDataSetTableAdapters.DIVETableAdapter
    ''' <summary>
    ''' FILEBindingSource is the master and DIVEBindingSource is chained to it through the FILEDIVE
    ''' relation, so moving the current FILE row changes which dives are listed.
    ''' </summary>
    Public FILEBindingSource As New BindingSource
    Public DIVEBindingSource As New BindingSource
    ''' <summary>
    ''' The grids are built in code, and other methods read their CurrentRow cells by index: DIVE
    ''' column 2 holds the sample string, DIVE columns 33 to 43 hold the values maxed in
    ''' DoImportProfile, and FILE column 2 holds the computer model ID.
    ''' </summary>
    Public FILEDataGridView As New DataGridView
    Public DIVEDataGridView As New DataGridView

    Public Sub ConnectIRIS_Database()
        ' Clearing first keeps a second connect from appending rows to the ones already loaded.
        IRISDataSet.Clear()

        Form1.DatabaseLocationLabel.Text = aImportFileName
        ' Each adapter has its own connection, so both must point at the chosen file before either
        ' Fill runs.
        FILETableAdapter.Connection.ConnectionString = ("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + (aImportFileName + ";Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DATABASE_PASSWORD"))

        DIVETableAdapter.Connection.ConnectionString = ("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + (aImportFileName + ";Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DATABASE_PASSWORD"))

        ' FILE is filled before DIVE, and the FILEDIVE relation used below links each dive row to
        ' its parent file row.
        FILETableAdapter.Fill(IRISDataSet.FILE)
        DIVETableAdapter.Fill(IRISDataSet.DIVE)

        FILEBindingSource.DataSource = IRISDataSet
        FILEBindingSource.DataMember = "FILE"

        ' Binding to the master source with the relation name as DataMember makes this a child
        ' list that holds only the dives of the current FILE row.
        DIVEBindingSource.DataSource = FILEBindingSource
        DIVEBindingSource.DataMember = "FILEDIVE"
        DIVEBindingSource.Sort = "DATETIME"

        With FILEDataGridView
            .DataSource = FILEBindingSource
            .Width = 200
            .Height = 90
            .Location = New Point(10, 1000)
            .Visible = True
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            ' Rows can only be changed from code, so clicking this grid selects a file but never
            ' edits it.
            .EditMode = DataGridViewEditMode.EditProgrammatically
            .BringToFront()
        End With
        Form1.Controls.Add(FILEDataGridView)

        With DIVEDataGridView
            .DataSource = DIVEBindingSource
            .Width = 200
            .Height = 90
            .Location = New Point(250, 1000)
            .Visible = True
            .BringToFront()
        End With
        Form1.Controls.Add(DIVEDataGridView)

        ' Column 4 is sorted only when the grid holds more than one row; DoComputerID repeats this
        ' sort after it changes the current file.
        If DIVEDataGridView.RowCount > 1 Then
            DIVEDataGridView.Sort(DIVEDataGridView.Columns(4), System.ComponentModel.ListSortDirection.Ascending)
        End If

        ' The list shows one entry per dive of the current file. Choosing an entry moves
        ' DIVEBindingSource, which in turn updates every label bound in DoBindIRISDatabase.
        With Form1.ImportListBox
            ' Kept unsorted so the order comes from the DATETIME sort on the binding source.
            .Sorted = False
            .Refresh()
            .DataSource = DIVEBindingSource
            .DisplayMember = "DATETIME"
            ' The standard "d" format shows each entry as a short date in the current culture.
            .FormatString = "d"
            .Refresh()
        End With

        ' The source database is read as metric for pressure, depth and temperature.
        aDatabasePressure = "Metric"
        aDatabaseDepth = "Metric"
        aDatabaseTemperature = "Metric"
        ' Bindings must exist before DoComputerID runs, because DoImportProfile reads the bound
        ' depth and bottom time label texts.
        DoBindIRISDatabase()
        DoComputerID()

    End Sub

    ''' <summary>
    ''' DoRemoveImportBindings is called first because a label's bindings collection rejects a
    ''' second Text binding on the same property.
    ''' </summary>
    Public Sub DoBindIRISDatabase()
        DoRemoveImportBindings()
        ' The final True turns formatting on; without it the FormatString values set below would
        ' have no effect.
        Form1.ImportTimeInLabel.DataBindings.Add(New Binding("Text", DIVEBindingSource, "DATETIME", True))
        Form1.ImportBottomTimeLabelVal.DataBindings.Add(New Binding("Text", DIVEBindingSource, "DIVE_TIME", True))
        Form1.ImportDateLabel.DataBindings.Add(New Binding("Text", DIVEBindingSource, "DATETIME", True))
        Form1.ImportAirCTempLabel.DataBindings.Add(New Binding("Text", DIVEBindingSource, "AIR_TEMPERATURE", True))
        Form1.ImportBottomCTempLabel.DataBindings.Add(New Binding("Text", DIVEBindingSource, "MIN_TEMP", True))
        Form1.ImportMaxDepthMLabel.DataBindings.Add(New Binding("Text", DIVEBindingSource, "MAX_DEPTH", True))
        Form1.ImportStartBARLabel1.DataBindings.Add(New Binding("Text", DIVEBindingSource, "START_TANK_PRESSURE", True))
        Form1.ImportEndBARLabel1.DataBindings.Add(New Binding("Text", DIVEBindingSource, "STOP_TANK_PRESSURE", True))
        Form1.ImportFO2_Label1.DataBindings.Add(New Binding("Text", DIVEBindingSource, "MIX_NITROX", True))

        ' ImportTimeInLabel and ImportDateLabel share the DATETIME column but show its time and
        ' its date. DoImportValues and DoTimeOut parse these exact HH:mm and dd/MM/yyyy texts
        ' back, so these formats must stay in step with those methods.
        Form1.ImportTimeInLabel.DataBindings.Item("Text").FormatString = "HH:mm"
        Form1.ImportDateLabel.DataBindings.Item("Text").FormatString = "dd/MM/yyyy"
        ' Measured values show one decimal place, so 18.27 is shown as 18.3.
        Form1.ImportAirCTempLabel.DataBindings.Item("Text").FormatString = "0.0"
        Form1.ImportBottomCTempLabel.DataBindings.Item("Text").FormatString = "0.0"
        Form1.ImportMaxDepthMLabel.DataBindings.Item("Text").FormatString = "0.0"
        Form1.ImportStartBARLabel1.DataBindings.Item("Text").FormatString = "0.0"
        Form1.ImportEndBARLabel1.DataBindings.Item("Text").FormatString = "0.0"
        ' The mix value is shown as a whole number, which DoImportValues then raises to at least
        ' 21.
        Form1.ImportFO2_Label1.DataBindings.Item("Text").FormatString = "0"
        ' Mono shows the values as they were when added; this shows them again in their formats.
        DIVEBindingSource.ResetCurrentItem()

    End Sub

    ''' <summary>
    ''' Rebuilds the sample arrays and draws the depth profile, plus the LPM line when the model has
    ''' one, on ImportProfilePanel. It then sets twenty bar images from the largest of eleven DIVE
    ''' columns and recomputes the time out.
    ''' </summary>
    Public Sub DoImportProfile()

        ' Must run first, because it fills DepthArray, TimeArray, LPMArray and aDiveSampleCount,
        ' all read below. When no sample exists it returns with the count at 0, which leads to the
        ' message branch.
        ReadIRISDiveLogByteArray()

        Dim g As Graphics
        ' Lines drawn through CreateGraphics are not kept by the panel, so the panel's next
        ' repaint erases them.
        g = Form1.ImportProfilePanel.CreateGraphics
        aTLValue = 0
        aO2Value = 0

        ' Refresh repaints the panel at once and clears the previous profile; it has to come
        ' before the lines are drawn or it would wipe them.
        Form1.ImportProfilePanel.Refresh()
        aImportRowCount = aDiveSampleCount
        ' Axes: the baseline at y=136 spans 575 pixels from x=5, and the depth axis at x=5 runs
        ' from the top margin at y=5.
        g.DrawLine(Pens.Black, 5, 136, 580, 136)
        g.DrawLine(Pens.Black, 5, 5, 5, 136)
        ' At least two samples are needed to draw a profile; with fewer, the message is shown.
        If aImportRowCount > 1 Then
            DiveDepth = Form1.ImportMaxDepthMLabel.Text 'depth value
            ' Pixels per metre: a 26 m maximum gives 130 / 26 = 5, so a 13 m sample lands at y =
            ' 13 * 5 + 5 = 70 and the deepest sample at 135, just above the baseline.
            DevideDepthBy = 130 / DiveDepth 'number of pixels on screen = 130
            ' LPM values are plotted one pixel per unit with no scaling.
            DevideLpmBy = 1
            DiveMinutes = Form1.ImportBottomTimeLabelVal.Text 'time value
            ' Pixels per minute: a 46 minute dive gives 575 / 46 = 12.5, so a sample at 600 s (10
            ' minutes) lands at x = 10 * 12.5 + 5 = 130.
            DevideTimeBy = 575 / DiveMinutes 'number of pixels on screen = 575
            SurfaceTemp = Form1.ImportSurfaceCTempLabel.Text
            For RowNumber = 0 To aImportRowCount - 1 'number of entries in the array

                'plot line from previous row
                DiveTimeArray1 = (TimeArray(RowNumber) / 60)
                ' TimeArray holds seconds, divided by 60 here to match the per-minute scale.
                DiveDepthArray1 = DepthArray(RowNumber)
                If aComputerHasLPM = True Then
                    LPMArray1 = LPMArray(RowNumber)
                End If
                ' The first sample is joined to the surface point (5, 5), the top-left corner of
                ' the plot.
                If RowNumber = 0 Then 'check if this is first row. If it is, then set first line
                    g.DrawLine(Pens.DarkBlue, 5, 5, (DiveTimeArray1 * DevideTimeBy) + 5, (DiveDepthArray1 * DevideDepthBy) + 5) 'plot depth line
                    If aComputerHasLPM = True Then
                        g.DrawLine(Pens.SteelBlue, 5, 5, (DiveTimeArray1 * DevideTimeBy) + 5, (LPMArray1 * DevideLpmBy) + 5) 'plot LPM line
                    End If
                End If
                ' Every later sample is joined to the one before it, so the line runs through the
                ' samples in array order.
                If RowNumber > 0 Then
                    DiveTimeArray2 = (TimeArray(RowNumber - 1) / 60)
                    DiveDepthArray2 = DepthArray(RowNumber - 1)
                    If aComputerHasLPM = True Then
                        LPMArray2 = LPMArray(RowNumber - 1)
                    End If
                    g.DrawLine(Pens.DarkBlue, (DiveTimeArray2 * DevideTimeBy) + 5, (DiveDepthArray2 * DevideDepthBy) + 5, (DiveTimeArray1 * DevideTimeBy) + 5, (DiveDepthArray1 * DevideDepthBy) + 5) 'plot depth line
                    If aComputerHasLPM = True Then
                        g.DrawLine(Pens.SteelBlue, (DiveTimeArray2 * DevideTimeBy) + 5, (LPMArray2 * DevideLpmBy) + 5, (DiveTimeArray1 * DevideTimeBy) + 5, (LPMArray1 * DevideLpmBy) + 5) 'plot LPM line
                    End If
                End If

            Next
        Else 'there is no profile to show so display message
            Dim strFont As New Font("Arial", 25, FontStyle.Bold, GraphicsUnit.Point) 'set font
            g.DrawString("There is no Dive profile DATA", strFont, Brushes.CornflowerBlue, 25, 50) 'display msg
            strFont.Dispose()
        End If
        g.Dispose()


        'calculate MAX TL value for unknown N2 loadings at the beginning of the dive.
        If aImportRowCount > 1 Then
            ' Starts from column 33 and keeps the largest of columns 33 to 43, eleven values in
            ' all; with one sample or none, aTLValue stays at the 0 set above.
            aTLValue = DIVEDataGridView.CurrentRow.Cells(33).Value
            If DIVEDataGridView.CurrentRow.Cells(34).Value > aTLValue Then
                aTLValue = DIVEDataGridView.CurrentRow.Cells(34).Value
            End If
            If DIVEDataGridView.CurrentRow.Cells(35).Value > aTLValue Then
                aTLValue = DIVEDataGridView.CurrentRow.Cells(35).Value
            End If
            If DIVEDataGridView.CurrentRow.Cells(36).Value > aTLValue Then
                aTLValue = DIVEDataGridView.CurrentRow.Cells(36).Value
            End If
            If DIVEDataGridView.CurrentRow.Cells(37).Value > aTLValue Then
                aTLValue = DIVEDataGridView.CurrentRow.Cells(37).Value
            End If
            If DIVEDataGridView.CurrentRow.Cells(38).Value > aTLValue Then
                aTLValue = DIVEDataGridView.CurrentRow.Cells(38).Value
            End If
            If DIVEDataGridView.CurrentRow.Cells(39).Value > aTLValue Then
                aTLValue = DIVEDataGridView.CurrentRow.Cells(39).Value
            End If
            If DIVEDataGridView.CurrentRow.Cells(40).Value > aTLValue Then
                aTLValue = DIVEDataGridView.CurrentRow.Cells(40).Value
            End If
            If DIVEDataGridView.CurrentRow.Cells(41).Value > aTLValue Then
                aTLValue = DIVEDataGridView.CurrentRow.Cells(41).Value
            End If
            If DIVEDataGridView.CurrentRow.Cells(42).Value > aTLValue Then
                aTLValue = DIVEDataGridView.CurrentRow.Cells(42).Value
            End If
            If DIVEDataGridView.CurrentRow.Cells(43).Value > aTLValue Then
                aTLValue = DIVEDataGridView.CurrentRow.Cells(43).Value
            End If
        End If

        ' Each bar stands for 10 units: an aTLValue of 120 gives 12, so boxes 1 to 12 turn green
        ' (12 > 0 through 12 > 11) and boxes 13 to 20 stay white.
        aTLBGValue = aTLValue / 10 'Change TL value to display No of Segments on Import Graph

        ' Box n lights when aTLBGValue exceeds n - 1. Boxes 1 to 16 use green, 17 and 18 orange,
        ' and 19 and 20 red. Any box not reached is reset to white so the previous dive's bars do
        ' not remain.
        If aTLBGValue > 0 Then
            Form1.ImportN2Box01.Image = My.Resources.Resources.GreenBar
        Else
            Form1.ImportN2Box01.Image = My.Resources.Resources.WhiteBar
        End If
        If aTLBGValue > 1 Then
            Form1.ImportN2Box02.Image = My.Resources.Resources.GreenBar
        Else
            Form1.ImportN2Box02.Image = My.Resources.Resources.WhiteBar
        End If
        If aTLBGValue > 2 Then
            Form1.ImportN2Box03.Image = My.Resources.Resources.GreenBar
        Else
            Form1.ImportN2Box03.Image = My.Resources.Resources.WhiteBar
        End If
        If aTLBGValue > 3 Then
            Form1.ImportN2Box04.Image = My.Resources.Resources.GreenBar
        Else
            Form1.ImportN2Box04.Image = My.Resources.Resources.WhiteBar
        End If
        If aTLBGValue > 4 Then
            Form1.ImportN2Box05.Image = My.Resources.Resources.GreenBar
        Else
            Form1.ImportN2Box05.Image = My.Resources.Resources.WhiteBar
        End If
        If aTLBGValue > 5 Then
            Form1.ImportN2Box06.Image = My.Resources.Resources.GreenBar
        Else
            Form1.ImportN2Box06.Image = My.Resources.Resources.WhiteBar
        End If
        If aTLBGValue > 6 Then
            Form1.ImportN2Box07.Image = My.Resources.Resources.GreenBar
        Else
            Form1.ImportN2Box07.Image = My.Resources.Resources.WhiteBar
        End If
        If aTLBGValue > 7 Then
            Form1.ImportN2Box08.Image = My.Resources.Resources.GreenBar
        Else
            Form1.ImportN2Box08.Image = My.Resources.Resources.WhiteBar
        End If

        If aTLBGValue > 8 Then
            Form1.ImportN2Box09.Image = My.Resources.Resources.GreenBar
        Else
            Form1.ImportN2Box09.Image = My.Resources.Resources.WhiteBar
        End If
        If aTLBGValue > 9 Then
            Form1.ImportN2Box10.Image = My.Resources.Resources.GreenBar
        Else
            Form1.ImportN2Box10.Image = My.Resources.Resources.WhiteBar
        End If
        If aTLBGValue > 10 Then
            Form1.ImportN2Box11.Image = My.Resources.Resources.GreenBar
        Else
            Form1.ImportN2Box11.Image = My.Resources.Resources.WhiteBar
        End If
        If aTLBGValue > 11 Then
            Form1.ImportN2Box12.Image = My.Resources.Resources.GreenBar
        Else
            Form1.ImportN2Box12.Image = My.Resources.Resources.WhiteBar
        End If
        If aTLBGValue > 12 Then
            Form1.ImportN2Box13.Image = My.Resources.Resources.GreenBar
        Else
            Form1.ImportN2Box13.Image = My.Resources.Resources.WhiteBar
        End If
        If aTLBGValue > 13 Then
            Form1.ImportN2Box14.Image = My.Resources.Resources.GreenBar
        Else
            Form1.ImportN2Box14.Image = My.Resources.Resources.WhiteBar
        End If
        If aTLBGValue > 14 Then
            Form1.ImportN2Box15.Image = My.Resources.Resources.GreenBar
        Else
            Form1.ImportN2Box15.Image = My.Resources.Resources.WhiteBar
        End If
        If aTLBGValue > 15 Then
            Form1.ImportN2Box16.Image = My.Resources.Resources.GreenBar
        Else
            Form1.ImportN2Box16.Image = My.Resources.Resources.WhiteBar
        End If
        If aTLBGValue > 16 Then
            Form1.ImportN2Box17.Image = My.Resources.Resources.OrangeBar
        Else
            Form1.ImportN2Box17.Image = My.Resources.Resources.WhiteBar
        End If
        If aTLBGValue > 17 Then
            Form1.ImportN2Box18.Image = My.Resources.Resources.OrangeBar
        Else
            Form1.ImportN2Box18.Image = My.Resources.Resources.WhiteBar
        End If
        If aTLBGValue > 18 Then
            Form1.ImportN2Box19.Image = My.Resources.Resources.RedBar
        Else
            Form1.ImportN2Box19.Image = My.Resources.Resources.WhiteBar
        End If
        If aTLBGValue > 19 Then
            Form1.ImportN2Box20.Image = My.Resources.Resources.RedBar
        Else
            Form1.ImportN2Box20.Image = My.Resources.Resources.WhiteBar
        End If

        ' Recomputes ImportTimeOutLabel for the dive that is now current.
        DoTimeOut()

    End Sub

    ''' <summary>
    ''' Copies the imported dive into the log entry fields: first gas mixes, date and times, then
    ''' pressures, depth and temperatures in the unit system named by aChosenMesurement, then the
    ''' bar values from DoImportProfile.
    ''' </summary>
    Public Sub DoImportValues()

        Form1.MainTankFO2ComboBox.Enabled = True
        Form1.MainTankStartPressureTextBox.Enabled = True
        Form1.MainTankEndPressureTextBox.Enabled = True
        Form1.MainTankUsedPressureLabel.Enabled = True
        Form1.MainTankSACLabel.Enabled = True

        ' The date label is formatted dd/MM/yyyy and read back in that form, whatever the
        ' culture's day and month order.
        Form1.DiveDateTimePicker.Value = Date.ParseExact(Form1.ImportDateLabel.Text, "dd/MM/yyyy", Nothing)
        aDiveNumber = Form1.DiveNumberTextBox.Text
        ' Format pads a numeric dive number to six digits, so 42 becomes 000042, followed by the
        ' picker's date.
        Form1.SiteNumberAndDateLabel.Text = Format(aDiveNumber, "000000") & "   " & Form1.DiveDateTimePicker.Value
        aMainTankFO2 = Form1.ImportFO2_Label1.Text
        ' Mixes below 21 are raised to 21, so a value of 0 imports as 21; the same rule applies to
        ' both decompression tanks.
        If aMainTankFO2 < 21 Then
            aMainTankFO2 = 21
        End If
        Form1.MainTankFO2ComboBox.Text = aMainTankFO2
        aDeCon1TankFO2 = Form1.ImportFO2_Label2.Text
        If aDeCon1TankFO2 < 21 Then
            aDeCon1TankFO2 = 21
        End If
        Form1.Decon1FO2ComboBox.Text = aDeCon1TankFO2
        aDeCon2TankFO2 = Form1.ImportFO2_Label3.Text
        If aDeCon2TankFO2 < 21 Then
            aDeCon2TankFO2 = 21
        End If
        Form1.Decon2FO2ComboBox.Text = aDeCon2TankFO2
        ' Each time label is joined to the dive date and parsed with an exact format, so it must
        ' hold the HH:mm text that the bindings and DoTimeOut produce.
        Form1.SurfaceIntervalDateTimePicker.Value = Date.ParseExact(Form1.ImportDateLabel.Text & " " & Form1.ImportSILabel.Text, "dd/MM/yyyy HH:mm", Nothing)
        Form1.TimeInDateTimePicker.Value = Date.ParseExact(Form1.ImportDateLabel.Text & " " & Form1.ImportTimeInLabel.Text, "dd/MM/yyyy HH:mm", Nothing)
        ' Only the time of day of the bottom time matters; it is put on a fixed date the same way
        ' DoTimeOut reads it.
        Form1.BottomTimePicker1.Value = "09/03/1960" & " " & Form1.ImportBottomTimeLabel.Text
        Form1.TimeOutDateTimePicker.Value = Date.ParseExact(Form1.ImportDateLabel.Text & " " & Form1.ImportTimeOutLabel.Text, "dd/MM/yyyy HH:mm", Nothing)

        'Import Gas Pressure Values
        If aChosenMesurement = "Metric" Then
            ' Only "Metric" and "Imperial" are handled, and any other value leaves pressures,
            ' depth and temperatures unchanged.
            Form1.MainTankStartPressureTextBox.Text = Form1.ImportStartBARLabel1.Text
            Form1.MainTankEndPressureTextBox.Text = Form1.ImportEndBARLabel1.Text
            Form1.Decon1TankStartPressureTextBox.Text = Form1.ImportStartBARLabel2.Text
            Form1.Decon1TankEndPressureTextBox.Text = Form1.ImportEndBARLabel2.Text
            Form1.Decon2TankStartPressureTextBox.Text = Form1.ImportStartBARLabel3.Text
            Form1.Decon2TankEndPressureTextBox.Text = Form1.ImportEndBARLabel3.Text

            'import Dive Depth and Temperature Values (Deg C)

            Form1.DepthNumericUpDown1.Value = Form1.ImportMaxDepthMLabel.Text
            Form1.AirTempTextBox.Text = Form1.ImportAirCTempLabel.Text
            Form1.SurfaceTempTextBox.Text = Form1.ImportSurfaceCTempLabel.Text
            Form1.BottomTempTextBox.Text = Form1.ImportBottomCTempLabel.Text

        End If

        If aChosenMesurement = "Imperial" Then
            Form1.MainTankStartPressureTextBox.Text = Form1.ImportStartPSILabel1.Text
            Form1.MainTankEndPressureTextBox.Text = Form1.ImportEndPSILabel1.Text
            Form1.Decon1TankStartPressureTextBox.Text = Form1.ImportStartPSILabel2.Text
            Form1.Decon1TankEndPressureTextBox.Text = Form1.ImportEndPSILabel2.Text
            Form1.Decon2TankStartPressureTextBox.Text = Form1.ImportStartPSILabel3.Text
            Form1.Decon2TankEndPressureTextBox.Text = Form1.ImportEndPSILabel3.Text

            'import Dive Depth and Temperature Values (Deg F)

            Form1.DepthNumericUpDown1.Value = Form1.ImportMaxDepthFLabel.Text
            Form1.AirTempTextBox.Text = Form1.ImportAirFTempLabel.Text
            Form1.SurfaceTempTextBox.Text = Form1.ImportSurfaceFTempLabel.Text
            Form1.BottomTempTextBox.Text = Form1.ImportBottomFTempLabel.Text

        End If

        ' Called only after the start and end pressure boxes have been filled from the import
        ' labels.
        DoUsedPressure()

        ' aTLBGValue comes from the last DoImportProfile run, so the profile must be drawn for
        ' this dive before its values are imported.
        Form1.TLValComNumericUpDown.Text = aTLBGValue
        Form1.O2ValComNumericUpDown.Text = aO2BGValue


        aEndOfDiveLoadingsComputer = True ' next two lines mean that bottom time is freezed until 
        aEndOfDiveLoadingsTables = False ' it is updated from actual imported computer length

    End Sub

    ''' <summary>
    ''' Replaces the rows of the computer profile grid with the samples from the last profile read,
    ''' converting depth to feet, and sorts them by time.
    ''' </summary>
    Public Sub DoImportComputerProfile()
        ' RowCount is stored as text here and compared as a number below.
        aRowCount = DiveProfileComputerDataGridView.RowCount.ToString
        ' Deletes RowCount - 1 rows, each the current one; with 1 or fewer rows nothing is
        ' deleted.
        If aRowCount > 1 Then
            For RowNumber = 0 To aRowCount - 2 'number of entries in the array
                'clear data in inport computer
                DiveProfileComputerBindingNavigator.DeleteItem.PerformClick()
            Next
        End If
        ' Pending edits on the site record are committed before new profile rows are added.
        DiveSiteBindingSource.EndEdit()

        ' aImportRowCount was set by DoImportProfile, so that method must have run for the current
        ' dive first.
        For RowNumber = 0 To aImportRowCount - 1 'number of entries in the array
            'save time here.
            DiveProfileComputerBindingNavigator.AddNewItem.PerformClick()
            ' Adding through the navigator makes the new row current, which is why these lines
            ' write to CurrentRow.
            DiveProfileComputerDataGridView.CurrentRow.Cells(2).Value = TimeArray(RowNumber)
            ' Metres to feet: 10 m is stored as 32.8084 ft.
            DiveProfileComputerDataGridView.CurrentRow.Cells(3).Value = DepthArray(RowNumber) * 3.280839895013123

        Next

        ' Both sources are committed so the last added row is not left in edit mode.
        DiveProfileComputerBindingSource.EndEdit()
        DiveSiteBindingSource.EndEdit()

        ' Sorting by column 2 orders the rows by elapsed seconds.
        DiveProfileComputerDataGridView.Sort(DiveProfileComputerDataGridView.Columns(2), System.ComponentModel.ListSortDirection.Ascending)
    End Sub

    ''' <summary>
    ''' Time out is time in plus bottom time. Both label texts are put on the same fixed date and
    ''' the bottom time's time of day is added as a span. For example, 10:15 plus 00:47 gives 11:02,
    ''' and 23:30 plus 01:00 passes midnight and shows 00:30.
    ''' </summary>
    Public Sub DoTimeOut()
        aDiveImpTimeIn = "09/03/1960" & " " & Form1.ImportTimeInLabel.Text
        aDiveImpBottomTime = "09/03/1960" & " " & Form1.ImportBottomTimeLabel.Text
        aDiveImpTimeOut = aDiveImpTimeIn.Add(aDiveImpBottomTime.TimeOfDay)
        Form1.ImportTimeOutLabel.Text = Format(aDiveImpTimeOut, "HH:mm")

    End Sub

    ''' <summary>
    ''' Sets the sample layout for the model chosen in DiveComputerModelComboBox, saves it to the
    ''' settings, makes the last FILE row with that model ID current, and redraws the profile.
    ''' </summary>
    Public Sub DoComputerID()

        ' Cases 5 and 6 share ID 64 and cases 9 and 11 share ID 128, so each pair selects the same
        ' FILE row. An index outside 0 to 11, including -1 when nothing is selected, gets the same
        ' values as case 3.
        Select Case Form1.DiveComputerModelComboBox.SelectedIndex

            Case 0 'viper 1.2
                aComputerModelID = 8
                aDiveSampleLength = 20
                aComputerHasAir = False
                aComputerHasLPM = False
            Case 1 'dive logger
                aComputerModelID = 16
                aDiveSampleLength = 20
                aComputerHasAir = False
                aComputerHasLPM = False
            Case 2 'oceanic
                aComputerModelID = 2
                aDiveSampleLength = 16
                aComputerHasAir = False
                aComputerHasLPM = False
            Case 3 'computer
                aComputerModelID = 1
                aDiveSampleLength = 16
                aComputerHasAir = False
                aComputerHasLPM = False
            Case 4 'gekko
                aComputerModelID = 4
                aDiveSampleLength = 16
                aComputerHasAir = False
                aComputerHasLPM = False
            Case 5 'Uwatec Aladin Sport
                aComputerModelID = 64
                aDiveSampleLength = 16
                aComputerHasAir = False
                aComputerHasLPM = False
            Case 6 'Dive Info Micro 2 V2
                aComputerModelID = 64
                aDiveSampleLength = 16
                aComputerHasAir = False
                aComputerHasLPM = False
            Case 7 'Sub Air
                aComputerModelID = 1
                ' Case 7 is the only case with the LPM flag set, and ReadIRISDiveLogByteArray
                ' takes the LPM values from characters 25 to 28 of each 28-character block.
                aDiveSampleLength = 28
                aComputerHasAir = True
                aComputerHasLPM = True
            Case 8 'Obermer WolfDive
                aComputerModelID = 32
                aDiveSampleLength = 28
                aComputerHasAir = False
                aComputerHasLPM = False
            Case 9 'Oceanic-Ocean Wizard
                aComputerModelID = 128
                aDiveSampleLength = 16
                aComputerHasAir = False
                aComputerHasLPM = False
            Case 10 'Oceanic-Veo 2000 Nitrox
                aComputerModelID = 2
                aDiveSampleLength = 28
                aComputerHasAir = True
                aComputerHasLPM = False
            Case 11 'Oceanic-Ocean Wizard Nitrox
                aComputerModelID = 128
                aDiveSampleLength = 16
                aComputerHasAir = False
                aComputerHasLPM = False
            Case Else
                aComputerModelID = 1
                aDiveSampleLength = 16
                aComputerHasAir = False
                aComputerHasLPM = False

        End Select

        ' SampleLenth keeps the model's length because ReadIRISDiveLogByteArray overwrites
        ' aDiveSampleLength with 4 for profiles that start with *.
        SampleLenth = aDiveSampleLength
        My.Settings.ComputerID = aComputerModelID
        My.Settings.DiveSampleLength = aDiveSampleLength

        '####################################################################################

        aDiveSampleExists = False 'set sample flag to False

        ' Each matching row becomes current in turn, so the last file with this model ID is the
        ' one left current. Through the FILEDIVE relation, that choice decides which dives the
        ' list and the DIVE grid show.
        If FILEDataGridView.RowCount > 1 Then
            aRowCount = FILEDataGridView.RowCount - 2 'mysterious extra row !!!
            For RowNumber = 0 To aRowCount
                If FILEDataGridView.Rows(RowNumber).Cells(2).Value = aComputerModelID Then
                    FILEDataGridView.ClearSelection()
                    FILEDataGridView.CurrentCell = FILEDataGridView.Rows(RowNumber).Cells(0)
                    aDiveSampleExists = True
                End If
            Next
        End If

        ' When no file matches, the list is hidden and ReadIRISDiveLogByteArray returns before
        ' reading any sample string.
        If aDiveSampleExists = False Then
            Form1.ImportListBox.Visible = False
        Else
            Form1.ImportListBox.Visible = True
        End If

        ' Sorted again because changing the current file changes the child dive list.
        If DIVEDataGridView.RowCount > 1 Then
            DIVEDataGridView.Sort(DIVEDataGridView.Columns(4), System.ComponentModel.ListSortDirection.Ascending)
        End If
        Form1.ImportListBox.Refresh()
        '#######################################################################################
        DoImportProfile()

    End Sub

    ''' <summary>
    ''' Splits the current dive's sample string into fixed-length blocks and turns the first four
    ''' characters of each block into a depth. Each complete block also adds a line to
    ''' ProfileDataTextBox, and sample times are spread evenly over the bottom time.
    ''' </summary>
    Public Sub ReadIRISDiveLogByteArray()

        ' All counters and partial strings are reset so a second call does not carry anything over
        ' from the previous dive.
        ByteCount = 0
        ThisByteCount = 0
        FirstPartHexWord = ""
        SecondPartHexWord = ""
        aDiveSample = ""
        aDiveSampleCount = 0
        ByteCountAir = 0
        ThisByteCountAir = 0
        FirstPartHexWordAir = ""
        SecondPartHexWordAir = ""
        aDiveSampleAir = ""
        aDiveSampleCountAir = 0
        ByteCountLPM = 0
        ThisByteCountLPM = 0
        FirstPartHexWordLPM = ""
        SecondPartHexWordLPM = ""
        aDiveSampleLPM = ""
        aDiveSampleCountLPM = 0

        Dim i As Integer = 0
        Dim aHexPart As String
        Dim aHexPartLPM As String
        '---------------------------------------------------------------------------------
        'Clear Dive Profile array.
        '-----------------------------------------
        Form1.Cursor = Cursors.WaitCursor
        ' Depths and temperatures are zeroed before the early exit, so the previous dive's values
        ' are not left behind when no file matches; TimeArray and LPMArray are not cleared here.
        For i = 0 To DepthArray.Length - 1
            DepthArray(i) = 0
            TempArray(i) = 0
        Next

        If aDiveSampleExists = False Then
            Form1.Cursor = Cursors.Default
            Exit Sub
        End If

        aDiveProfileString = DIVEDataGridView.CurrentRow.Cells(2).Value

        ' A leading * selects 4-character blocks; otherwise the model's length from DoComputerID
        ' is used.
        If aDiveProfileString.StartsWith("*") Then
            aDiveSampleLength = 4
        Else
            aDiveSampleLength = SampleLenth
        End If

        ' The string length divided by the block length is used as the upper bound, so 160
        ' characters in 16-character blocks gives a bound of 10 and 11 slots, one more than the 10
        ' full blocks.
        DepthArray = New Double((aDiveProfileString.Length / (aDiveSampleLength))) {}
        TempArray = New Double((aDiveProfileString.Length / (aDiveSampleLength))) {}
        TimeArray = New Double((aDiveProfileString.Length / (aDiveSampleLength))) {}
        LPMArray = New Double((aDiveProfileString.Length / (aDiveSampleLength))) {}

        ' The first-pass flag lets a leading * be skipped, while any * after the first character
        ' ends the parse.
        aDiveSampleFirstPass = True
        aFirstSampleMissed = False

        Form1.ProfileDataTextBox.Text = ""


        ' Iterating a String yields its characters one at a time.
        For Each aHexPart In DIVEDataGridView.CurrentRow.Cells(2).Value
            If aHexPart = "*" And aDiveSampleFirstPass = True Then
                aFirstSampleMissed = True
            Else
                If aHexPart = "*" Then
                    Exit For
                End If

                aDiveSample += aHexPart
                ThisByteCount += 1

                If ThisByteCount = 4 Then
                    ' The first four characters are read as a number and divided by 10, so "0123"
                    ' gives a depth of 12.3.
                    DepthArray(aDiveSampleCount) = aDiveSample / 10 'alert
                End If
                ' A block is complete after aDiveSampleLength characters, and only then is the
                ' count advanced. A trailing partial block of four or more characters still writes
                ' its depth into the next slot but is not counted.
                If ThisByteCount > (aDiveSampleLength - 1) Then

                    Form1.ProfileDataTextBox.Text = Form1.ProfileDataTextBox.Text & aDiveSample & " = " & DepthArray(aDiveSampleCount)
                    Form1.ProfileDataTextBox.Text = Form1.ProfileDataTextBox.Text & aNewLine


                    ThisByteCount = 0
                    aDiveSample = ""
                    aDiveSampleCount += 1
                End If
                ByteCount += 1
            End If
            aDiveSampleFirstPass = False


        Next

        ' Samples are taken as evenly spaced: a 40 minute dive with 20 blocks gives 2400 / 20 =
        ' 120 s.
        aDiveSampleInterval = (Form1.ImportBottomTimeLabelVal.Text * 60) / aDiveSampleCount
        'Create array for sample time intervals
        For aRowCount = 0 To aDiveSampleCount
            ' Slot n gets the interval times n + 1, so TimeArray holds 120, 240 and up to 2400.
            ' The shared aRowCount serves as the loop counter and ends at one past
            ' aDiveSampleCount.
            TimeArray(aRowCount) = aDiveSampleInterval * (aRowCount + 1)
        Next
        '------------------------------------------------------------------------------
        If aComputerHasAir = True Then ' next set of code deals with Air Pressure data


        End If
        ' Reads LPM values from the same string: a counter skips the first 24 characters of each
        ' block and the next four become one value, then the counter restarts. With 28-character
        ' blocks, characters 25 to 28 of each block are used.
        If aComputerHasLPM = True Then ' next set of code deals IRIS LPM


            '---------------------------------------------------------------------------------
            aDiveSampleCountLPM = 0
            '-----------------------------------------
            For Each aHexPartLPM In DIVEDataGridView.CurrentRow.Cells(2).Value
                ByteCountLPM += 1
                If ByteCountLPM < 25 Then
                    Continue For
                End If
                aDiveSampleLPM += aHexPartLPM
                ThisByteCountLPM += 1

                If ThisByteCountLPM = 4 Then
                    ' The four characters are stored as a number with no division, unlike depth.
                    LPMArray(aDiveSampleCountLPM) = aDiveSampleLPM 'alert
                    Form1.ProfileDataTextBox.Text = Form1.ProfileDataTextBox.Text & aDiveSampleLPM & " = " & LPMArray(aDiveSampleCountLPM) 'alert
                    Form1.ProfileDataTextBox.Text = Form1.ProfileDataTextBox.Text & aNewLine
                    aDiveSampleCountLPM += 1
                    ThisByteCountLPM = 0
                    ByteCountLPM = 0
                    aDiveSampleLPM = ""
                End If

            Next
        End If
        '####################################################################################
        '####################################################################################
        Form1.Cursor = Cursors.Default

    End Sub

End Module
