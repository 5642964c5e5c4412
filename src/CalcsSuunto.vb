' Loads a Jet database file of dive records into a shared dataset, binds the selected record to
' Form1's import labels, draws its depth and temperature profile, and copies the imported values
' into the main dive entry controls. ConnectSuunto_Database is the entry point: it fills the
' tables, wires the binding sources and grids, then calls DoBindSuuntoDatabase and then
' DoImportProfile. The module-level binding sources and grids are shared state. Because
' TrackPointsBindingSource follows the current row of ItemsBindingSource, every later step reads
' the track points of whichever record is selected. DoImportValues and DoImportComputerProfile
' read the label texts and the TrackPoints grid filled by those earlier steps, and
' DoImportComputerProfile also depends on aImportRowCount, which DoImportProfile sets.
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe

Module CalcsSuunto

    ''' <summary>
    ''' These members are shared by every method here: the dataset holds the Items and TrackPoints
    ''' tables, the adapters fill it, and the binding sources and grids are created once and rebound
    ''' on each connect.
    ''' </summary>
    Public SuuntoDataSet As New ObvaBex.SuuntoDataSet
    Public ItemsTableAdapter As New ObvaBex.SuuntoDataSetTableAdapters.ItemsTableAdapter
    Public TrackPointsTableAdapter As New ObvaBex.SuuntoDataSetTableAdapters.TrackPointsTableAdapter
    Public ItemsBindingSource As New BindingSource
    Public TrackPointsBindingSource As New BindingSource
    Public SuuntoUserNamesBindingSource As New BindingSource
    Public ItemsDataGridView As New DataGridView
    Public SuuntoUserNamesDataGridView As New DataGridView
    Public TrackPointsDataGridView As New DataGridView

    Public Sub ConnectSuunto_Database()
        ' Clearing first drops the rows of any previously opened file, so the fills below do not
        ' mix old and new records.
        SuuntoDataSet.Clear()
        Form1.DatabaseLocationLabel.Text = aImportFileName
        ' Both adapters point at the file named by aImportFileName, and the connection string is
        ' rebuilt on every call, so opening another file takes effect.
        ItemsTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & aImportFileName & ";Persist Security Info=True;Jet OLEDB:Database Password=DATABASE_PASSWORD"
        TrackPointsTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & aImportFileName & ";Persist Security Info=True;Jet OLEDB:Database Password=DATABASE_PASSWORD"
        ' Items is filled before TrackPoints so that each track point's parent row already exists
        ' for the ItemsTrackPoints relation used below.
        ItemsTableAdapter.Fill(SuuntoDataSet.Items)
        TrackPointsTableAdapter.Fill(SuuntoDataSet.TrackPoints)
        ' The user-name list and the record list are two views of the same Items table, told apart
        ' only by their filters: Type '0' rows here, and Type '33' rows for the chosen user below.
        SuuntoUserNamesBindingSource.DataSource = SuuntoDataSet
        SuuntoUserNamesBindingSource.DataMember = "Items"
        SuuntoUserNamesBindingSource.Filter = "Type ='0'"
        ItemsBindingSource.DataSource = SuuntoDataSet
        ItemsBindingSource.DataMember = "Items"
        ' Binding through the ItemsTrackPoints relation makes this source show only the track
        ' points of the current Items row, so it changes whenever the selection in the list box
        ' moves.
        TrackPointsBindingSource.DataSource = ItemsBindingSource
        TrackPointsBindingSource.DataMember = "ItemsTrackPoints"
        ' The user ID is concatenated into the filter expression between quotes, so aSuuntoUserID
        ' must hold the chosen user before this runs.
        ItemsBindingSource.Filter = "Type = '33' And UserID = '" & aSuuntoUserID & "'"
        Form1.ImportListBox.DataSource = ItemsBindingSource
        Form1.ImportListBox.DisplayMember = "i_custom11"
        Form1.ImportListBox.Refresh()
        ' The format string only pads what is displayed, so 42 shows as 000042; the column value
        ' itself is unchanged.
        Form1.ImportListBox.FormatString = "000000"
        SuuntoUserNameChoiceDialog.SuuntoUserNameComboBox.DataSource = SuuntoUserNamesBindingSource
        SuuntoUserNameChoiceDialog.SuuntoUserNameComboBox.DisplayMember = "Name"
        SuuntoUserNameChoiceDialog.SuuntoUserNameComboBox.Refresh()
        ' The grids are created in code and added to the forms here. Later methods read their
        ' cells by column index, so they must be bound before DoImportProfile runs.
        With ItemsDataGridView
            .DataSource = ItemsBindingSource
            .Width = 200
            .Height = 90
            .Location = New Point(10, 1000)
            .Visible = True
        End With
        Form1.Controls.Add(ItemsDataGridView)
        ItemsDataGridView.BringToFront()

        ' Sorting by column 6 happens only when the grid has more than two rows; with fewer rows
        ' the loaded order is kept.
        If ItemsDataGridView.RowCount > 2 Then
            ItemsDataGridView.Sort(ItemsDataGridView.Columns(6), System.ComponentModel.ListSortDirection.Ascending)
        End If

        With TrackPointsDataGridView
            .DataSource = TrackPointsBindingSource
            .Width = 200
            .Height = 90
            .Location = New Point(250, 1000)
            .Visible = True
        End With
        Form1.Controls.Add(TrackPointsDataGridView)
        TrackPointsDataGridView.BringToFront()
        With SuuntoUserNamesDataGridView
            .DataSource = SuuntoUserNamesBindingSource
            .Width = 300
            .Height = 90
            .Location = New Point(10, 810)
            .Visible = True
        End With
        SuuntoUserNameChoiceDialog.Controls.Add(SuuntoUserNamesDataGridView)
        SuuntoUserNamesDataGridView.BringToFront()
        ' The three database unit settings are fixed to "Metric" for this source, independent of
        ' aChosenMesurement, which DoImportValues checks separately.
        aDatabasePressure = "Metric"
        aDatabaseDepth = "Metric"
        aDatabaseTemperature = "Metric"

        ' The labels must be bound first, because DoImportProfile reads the maximum depth and the
        ' bottom time back from their formatted text.
        DoBindSuuntoDatabase()
        DoImportProfile()
    End Sub
    Public Sub DoBindSuuntoDatabase()
        ' Old bindings are removed first because WinForms raises an ArgumentException when a
        ' second "Text" binding is added to the same control; this lets the method run again on
        ' every connect.
        DoRemoveImportBindings()
        If aAirTemperature = 1 Then
            aAirTemperature = 1
        End If
        ' Each binding passes True for formatting so that the FormatString values set below take
        ' effect. Labels without a format string show the column's default text.
        Form1.ImportSILabelVal.DataBindings.Add(New Binding("Text", ItemsBindingSource, "d_custom1", True))
        ' The time-in label and the date label both read StartTime and differ only in the format
        ' string applied below.
        Form1.ImportTimeInLabel.DataBindings.Add(New Binding("Text", ItemsBindingSource, "StartTime", True))
        Form1.ImportBottomTimeLabelVal.DataBindings.Add(New Binding("Text", ItemsBindingSource, "Distance", True))
        Form1.ImportTimeOutLabel.DataBindings.Add(New Binding("Text", ItemsBindingSource, "EndTime", True))
        Form1.ImportDateLabel.DataBindings.Add(New Binding("Text", ItemsBindingSource, "StartTime", True))
        Form1.ImportAirCTempLabel.DataBindings.Add(New Binding("Text", ItemsBindingSource, "i_custom13", True))
        Form1.ImportSurfaceCTempLabel.DataBindings.Add(New Binding("Text", ItemsBindingSource, "i_custom15", True))
        Form1.ImportBottomCTempLabel.DataBindings.Add(New Binding("Text", ItemsBindingSource, "i_custom14", True))
        Form1.ImportMaxDepthMLabel.DataBindings.Add(New Binding("Text", ItemsBindingSource, "d_custom9", True))
        Form1.ImportStartBARLabel1Val.DataBindings.Add(New Binding("Text", ItemsBindingSource, "d_custom13", True))
        Form1.ImportEndBARLabel1Val.DataBindings.Add(New Binding("Text", ItemsBindingSource, "d_custom14", True))
        Form1.ImportFO2_Label1Val.DataBindings.Add(New Binding("Text", ItemsBindingSource, "i_custom8", True))
        ' These formats decide what other methods parse back. DoImportValues expects HH:mm and
        ' dd/MM/yyyy in its ParseExact calls, and "0.0" rounds depth and temperatures to one
        ' decimal before they are read again. Formatting here and parsing there both use the
        ' current culture's separators, so they match.
        Form1.ImportTimeInLabel.DataBindings("Text").FormatString = "HH:mm"
        Form1.ImportTimeOutLabel.DataBindings("Text").FormatString = "HH:mm"
        Form1.ImportDateLabel.DataBindings("Text").FormatString = "dd/MM/yyyy"
        Form1.ImportAirCTempLabel.DataBindings("Text").FormatString = "0.0"
        Form1.ImportSurfaceCTempLabel.DataBindings("Text").FormatString = "0.0"
        Form1.ImportBottomCTempLabel.DataBindings("Text").FormatString = "0.0"
        Form1.ImportMaxDepthMLabel.DataBindings("Text").FormatString = "0.0"
    End Sub
    Public Sub DoImportProfile()
        ' Drawing goes straight to the panel through CreateGraphics rather than a Paint handler,
        ' so the lines last only until the panel next repaints.
        Dim g As Graphics = Form1.ImportProfilePanel.CreateGraphics
        aTLValue = 0
        aO2Value = 0
        ' Refresh repaints the panel first, erasing the previous profile, and the new lines are
        ' then drawn on top.
        Form1.ImportProfilePanel.Refresh()
        ' This count is stored globally because DoImportComputerProfile loops over the same track
        ' point rows.
        aImportRowCount = TrackPointsDataGridView.RowCount
        ' In the plot area, time spans x from 5 to 580 and depth spans y from 5 to 135; the time
        ' axis sits one pixel below that, at 136.
        g.DrawLine(Pens.Black, 5, (135 + 1), 580, (135 + 1)) 'X Axis
        g.DrawLine(Pens.Black, 5, 5, 5, (135 + 1)) 'Y Axis
        ' A profile needs more than two rows; otherwise the message below is drawn instead.
        If aImportRowCount > 2 Then 'there are profile points
            ' Rows are sorted by column 3, the seconds value, so that consecutive rows join in
            ' time order.
            TrackPointsDataGridView.Sort(TrackPointsDataGridView.Columns(3), System.ComponentModel.ListSortDirection.Ascending)
            ' Depth and duration come from the label text bound in DoBindSuuntoDatabase, so the
            ' depth has already been rounded to one decimal.
            DiveDepth = Form1.ImportMaxDepthMLabel.Text
            ' This scale makes the maximum depth reach 130 pixels below the top margin. For a 30
            ' max depth it is 4.333 pixels per unit, so a point at 15 lands at y = 15 × 4.333 + 5
            ' = 70.
            DevideDepthBy = 130 / DiveDepth
            DiveMinutes = Form1.ImportBottomTimeLabelVal.Text / 60
            ' Dividing by 60 and then multiplying by 60 gives back the bottom-time value in
            ' seconds, so 575 pixels span the whole record. With 2400 s, each second is 0.2396 px,
            ' and a point at 1200 s sits at x = 287.5 + 5 = 292.5.
            DevideTimeBy = 575 / (DiveMinutes * 60)
            ' The first temperature segment starts from column 31 of the currently selected Items
            ' row.
            SurfaceTemp = ItemsDataGridView.CurrentRow.Cells(31).Value
            ' The upper bound stops one short of the last grid row, so that row is never plotted.
            For RowNumber = 0 To aImportRowCount - 2
                DiveTimeArray1 = TrackPointsDataGridView.Rows(RowNumber).Cells(3).Value 'Seconds
                DiveDepthArray1 = TrackPointsDataGridView.Rows(RowNumber).Cells(6).Value 'Depth
                ' Temperature cells are divided by 10000 and plotted at y = 105 − value, so higher
                ' values are drawn higher up; a value of 20 lands at y = 85.
                DiveTempArray1 = TrackPointsDataGridView.Rows(RowNumber).Cells(16).Value / 10000 'Temp
                ' The first point has no earlier point, so its depth line starts at the origin (5,
                ' 5) and its temperature line starts from the surface temperature at x = 5.
                If RowNumber = 0 Then
                    g.DrawLine(Pens.DarkBlue, 5, 5, (DiveTimeArray1 * DevideTimeBy) + 5, (DiveDepthArray1 * DevideDepthBy) + 5)
                    g.DrawLine(Pens.Brown, 5, (105 - SurfaceTemp), (DiveTimeArray1 * DevideTimeBy) + 5, (105 - DiveTempArray1))
                End If
                ' Every later point is joined to the previous row, giving one depth segment and
                ' one temperature segment per pair of rows.
                If RowNumber > 0 Then
                    DiveTimeArray2 = TrackPointsDataGridView.Rows(RowNumber - 1).Cells(3).Value 'Seconds
                    DiveDepthArray2 = TrackPointsDataGridView.Rows(RowNumber - 1).Cells(6).Value 'Depth
                    DiveTempArray2 = TrackPointsDataGridView.Rows(RowNumber - 1).Cells(16).Value / 10000 'Temp
                    g.DrawLine(Pens.DarkBlue, (DiveTimeArray2 * DevideTimeBy) + 5, (DiveDepthArray2 * DevideDepthBy) + 5, (DiveTimeArray1 * DevideTimeBy) + 5, (DiveDepthArray1 * DevideDepthBy) + 5)
                    g.DrawLine(Pens.Brown, (DiveTimeArray2 * DevideTimeBy) + 5, (105 - DiveTempArray2), (DiveTimeArray1 * DevideTimeBy) + 5, (105 - DiveTempArray1))
                End If
            Next

        Else
            Dim aFont As New Font("Arial", 25, FontStyle.Bold, GraphicsUnit.Point)
            g.DrawString("There is no Dive profile DATA", aFont, Brushes.CornflowerBlue, 25, 50)
            aFont.Dispose()
        End If
        g.Dispose()
        ' aTLValue, reset to 0 at the start of this method, is scaled by 1.6 onto a 20-box gauge,
        ' and box n is lit when the scaled value exceeds n − 1. For example, 5 × 1.6 = 8.0 lights
        ' boxes 1 to 8 and leaves 9 to 20 white. Boxes 1 to 16 use the green image, 17 and 18
        ' orange, and 19 and 20 red. A value of 0 or below leaves every box white.
        aTLBGValue = aTLValue * 1.6
        If aTLBGValue > 0 Then
            Form1.ImportN2Box01.Image = My.Resources.GreenBar
        Else : Form1.ImportN2Box01.Image = My.Resources.WhiteBar
        End If
        If aTLBGValue > 1 Then
            Form1.ImportN2Box02.Image = My.Resources.GreenBar
        Else : Form1.ImportN2Box02.Image = My.Resources.WhiteBar
        End If
        If aTLBGValue > 2 Then
            Form1.ImportN2Box03.Image = My.Resources.GreenBar
        Else : Form1.ImportN2Box03.Image = My.Resources.WhiteBar
        End If
        If aTLBGValue > 3 Then
            Form1.ImportN2Box04.Image = My.Resources.GreenBar
        Else : Form1.ImportN2Box04.Image = My.Resources.WhiteBar
        End If
        If aTLBGValue > 4 Then
            Form1.ImportN2Box05.Image = My.Resources.GreenBar
        Else : Form1.ImportN2Box05.Image = My.Resources.WhiteBar
        End If
        If aTLBGValue > 5 Then
            Form1.ImportN2Box06.Image = My.Resources.GreenBar
        Else : Form1.ImportN2Box06.Image = My.Resources.WhiteBar
        End If
        If aTLBGValue > 6 Then
            Form1.ImportN2Box07.Image = My.Resources.GreenBar
        Else : Form1.ImportN2Box07.Image = My.Resources.WhiteBar
        End If
        If aTLBGValue > 7 Then
            Form1.ImportN2Box08.Image = My.Resources.GreenBar
        Else : Form1.ImportN2Box08.Image = My.Resources.WhiteBar
        End If
        If aTLBGValue > 8 Then
            Form1.ImportN2Box09.Image = My.Resources.GreenBar
        Else : Form1.ImportN2Box09.Image = My.Resources.WhiteBar
        End If
        If aTLBGValue > 9 Then
            Form1.ImportN2Box10.Image = My.Resources.GreenBar
        Else : Form1.ImportN2Box10.Image = My.Resources.WhiteBar
        End If
        If aTLBGValue > 10 Then
            Form1.ImportN2Box11.Image = My.Resources.GreenBar
        Else : Form1.ImportN2Box11.Image = My.Resources.WhiteBar
        End If
        If aTLBGValue > 11 Then
            Form1.ImportN2Box12.Image = My.Resources.GreenBar
        Else : Form1.ImportN2Box12.Image = My.Resources.WhiteBar
        End If
        If aTLBGValue > 12 Then
            Form1.ImportN2Box13.Image = My.Resources.GreenBar
        Else : Form1.ImportN2Box13.Image = My.Resources.WhiteBar
        End If
        If aTLBGValue > 13 Then
            Form1.ImportN2Box14.Image = My.Resources.GreenBar
        Else : Form1.ImportN2Box14.Image = My.Resources.WhiteBar
        End If
        If aTLBGValue > 14 Then
            Form1.ImportN2Box15.Image = My.Resources.GreenBar
        Else : Form1.ImportN2Box15.Image = My.Resources.WhiteBar
        End If
        If aTLBGValue > 15 Then
            Form1.ImportN2Box16.Image = My.Resources.GreenBar
        Else : Form1.ImportN2Box16.Image = My.Resources.WhiteBar
        End If
        If aTLBGValue > 16 Then
            Form1.ImportN2Box17.Image = My.Resources.OrangeBar
        Else : Form1.ImportN2Box17.Image = My.Resources.WhiteBar
        End If
        If aTLBGValue > 17 Then
            Form1.ImportN2Box18.Image = My.Resources.OrangeBar
        Else : Form1.ImportN2Box18.Image = My.Resources.WhiteBar
        End If
        If aTLBGValue > 18 Then
            Form1.ImportN2Box19.Image = My.Resources.RedBar
        Else : Form1.ImportN2Box19.Image = My.Resources.WhiteBar
        End If
        If aTLBGValue > 19 Then
            Form1.ImportN2Box20.Image = My.Resources.RedBar
        Else : Form1.ImportN2Box20.Image = My.Resources.WhiteBar
        End If

        ' The O2 gauge follows the same rule and colours with a factor of 3.3, so 2 × 3.3 = 6.6
        ' lights boxes 1 to 7.
        aO2BGValue = aO2Value * 3.3
        If aO2BGValue > 0 Then
            Form1.ImportO2Box01.Image = My.Resources.GreenBar
        Else : Form1.ImportO2Box01.Image = My.Resources.WhiteBar
        End If
        If aO2BGValue > 1 Then
            Form1.ImportO2Box02.Image = My.Resources.GreenBar
        Else : Form1.ImportO2Box02.Image = My.Resources.WhiteBar
        End If
        If aO2BGValue > 2 Then
            Form1.ImportO2Box03.Image = My.Resources.GreenBar
        Else : Form1.ImportO2Box03.Image = My.Resources.WhiteBar
        End If
        If aO2BGValue > 3 Then
            Form1.ImportO2Box04.Image = My.Resources.GreenBar
        Else : Form1.ImportO2Box04.Image = My.Resources.WhiteBar
        End If
        If aO2BGValue > 4 Then
            Form1.ImportO2Box05.Image = My.Resources.GreenBar
        Else : Form1.ImportO2Box05.Image = My.Resources.WhiteBar
        End If
        If aO2BGValue > 5 Then
            Form1.ImportO2Box06.Image = My.Resources.GreenBar
        Else : Form1.ImportO2Box06.Image = My.Resources.WhiteBar
        End If
        If aO2BGValue > 6 Then
            Form1.ImportO2Box07.Image = My.Resources.GreenBar
        Else : Form1.ImportO2Box07.Image = My.Resources.WhiteBar
        End If
        If aO2BGValue > 7 Then
            Form1.ImportO2Box08.Image = My.Resources.GreenBar
        Else : Form1.ImportO2Box08.Image = My.Resources.WhiteBar
        End If
        If aO2BGValue > 8 Then
            Form1.ImportO2Box09.Image = My.Resources.GreenBar
        Else : Form1.ImportO2Box09.Image = My.Resources.WhiteBar
        End If
        If aO2BGValue > 9 Then
            Form1.ImportO2Box10.Image = My.Resources.GreenBar
        Else : Form1.ImportO2Box10.Image = My.Resources.WhiteBar
        End If
        If aO2BGValue > 10 Then
            Form1.ImportO2Box11.Image = My.Resources.GreenBar
        Else : Form1.ImportO2Box11.Image = My.Resources.WhiteBar
        End If
        If aO2BGValue > 11 Then
            Form1.ImportO2Box12.Image = My.Resources.GreenBar
        Else : Form1.ImportO2Box12.Image = My.Resources.WhiteBar
        End If
        If aO2BGValue > 12 Then
            Form1.ImportO2Box13.Image = My.Resources.GreenBar
        Else : Form1.ImportO2Box13.Image = My.Resources.WhiteBar
        End If
        If aO2BGValue > 13 Then
            Form1.ImportO2Box14.Image = My.Resources.GreenBar
        Else : Form1.ImportO2Box14.Image = My.Resources.WhiteBar
        End If
        If aO2BGValue > 14 Then
            Form1.ImportO2Box15.Image = My.Resources.GreenBar
        Else : Form1.ImportO2Box15.Image = My.Resources.WhiteBar
        End If
        If aO2BGValue > 15 Then
            Form1.ImportO2Box16.Image = My.Resources.GreenBar
        Else : Form1.ImportO2Box16.Image = My.Resources.WhiteBar
        End If
        If aO2BGValue > 16 Then
            Form1.ImportO2Box17.Image = My.Resources.OrangeBar
        Else : Form1.ImportO2Box17.Image = My.Resources.WhiteBar
        End If
        If aO2BGValue > 17 Then
            Form1.ImportO2Box18.Image = My.Resources.OrangeBar
        Else : Form1.ImportO2Box18.Image = My.Resources.WhiteBar
        End If
        If aO2BGValue > 18 Then
            Form1.ImportO2Box19.Image = My.Resources.RedBar
        Else : Form1.ImportO2Box19.Image = My.Resources.WhiteBar
        End If
        If aO2BGValue > 19 Then
            Form1.ImportO2Box20.Image = My.Resources.RedBar
        Else : Form1.ImportO2Box20.Image = My.Resources.WhiteBar
        End If
    End Sub

    Public Sub DoImportValues()

        ' The main tank controls are enabled before the imported values are written into them.
        Form1.MainTankFO2ComboBox.Enabled = True
        Form1.MainTankStartPressureTextBox.Enabled = True
        Form1.MainTankEndPressureTextBox.Enabled = True
        Form1.MainTankUsedPressureLabel.Enabled = True
        Form1.MainTankSACLabel.Enabled = True
        aDateString = Form1.ImportDateLabel.Text
        ' The label text is in dd/MM/yyyy form, as its binding wrote it, and is read back in that
        ' form whatever the culture's day and month order.
        aDiveDate = Date.ParseExact(aDateString, "dd/MM/yyyy", Nothing)
        Form1.DiveDateTimePicker.Value = aDiveDate
        ' The number comes from column 27 of the selected Items row and is padded to six digits in
        ' the site label, so 42 becomes 000042.
        Form1.DiveNumberTextBox.Text = (ItemsDataGridView.CurrentRow.Cells(27).Value)
        aDiveNumber = CInt(Form1.DiveNumberTextBox.Text)
        Form1.SiteNumberAndDateLabel.Text = Format(aDiveNumber, "000000") & "   " & Form1.DiveDateTimePicker.Value
        aMainTankFO2 = Form1.ImportFO2_Label1.Text
        ' Each tank's FO2 is raised to at least 21, so a lower reading such as 0 is written as 21.
        If aMainTankFO2 < 21 Then aMainTankFO2 = 21
        Form1.MainTankFO2ComboBox.Text = aMainTankFO2
        aDeCon1TankFO2 = Form1.ImportFO2_Label2.Text
        If aDeCon1TankFO2 < 21 Then aDeCon1TankFO2 = 21
        Form1.Decon1FO2ComboBox.Text = aDeCon1TankFO2
        aDeCon2TankFO2 = Form1.ImportFO2_Label3.Text
        If aDeCon2TankFO2 < 21 Then aDeCon2TankFO2 = 21
        Form1.Decon2FO2ComboBox.Text = aDeCon2TankFO2

        'SI
        aDateString = Form1.ImportDateLabel.Text & " " & Form1.ImportSILabel.Text
        ' Surface interval, time in and time out are each parsed from the bound date plus an HH:mm
        ' time, so each picker receives both the date and the time.
        aDiveDateSurfaceInterval1 = Date.ParseExact(aDateString, "dd/MM/yyyy HH:mm", Nothing)
        Form1.SurfaceIntervalDateTimePicker.Value = aDiveDateSurfaceInterval1
        'TimeIn
        aDateString = Form1.ImportDateLabel.Text & " " & Form1.ImportTimeInLabel.Text
        aDiveDateTimeIn1 = Date.ParseExact(aDateString, "dd/MM/yyyy HH:mm", Nothing)
        Form1.TimeInDateTimePicker.Value = aDiveDateTimeIn1
        'BottomTime
        aDateString = "09/03/1960" & " " & Form1.ImportBottomTimeLabel.Text
        ' Bottom time is parsed with Convert.ToDateTime, which follows the current culture rather
        ' than a fixed pattern. Its date part is a constant, so only the time portion varies from
        ' record to record.
        aDiveDateBottomTime1 = Convert.ToDateTime(aDateString)
        Form1.BottomTimePicker1.Value = aDiveDateBottomTime1
        'TimeOut
        aDateString = Form1.ImportDateLabel.Text & " " & Form1.ImportTimeOutLabel.Text
        aDiveDateTimeOut1 = Date.ParseExact(aDateString, "dd/MM/yyyy HH:mm", Nothing)
        Form1.TimeOutDateTimePicker.Value = aDiveDateTimeOut1

        ' Only "Metric" and "Imperial" are handled. Any other value of aChosenMesurement leaves
        ' the pressure, depth and temperature fields as they were.
        If aChosenMesurement = "Metric" Then

            ' Each pressure is multiplied by 0.068947573 and truncated with Fix rather than
            ' rounded, so 3000 × 0.068947573 = 206.84 is written as 206.
            aMainTankStartPressure = (Form1.ImportStartPSILabel1.Text * 0.068947573)
            Form1.MainTankStartPressureTextBox.Text = (Fix(aMainTankStartPressure))
            aMainTankEndPressure = (Form1.ImportEndPSILabel1.Text * 0.068947573)
            Form1.MainTankEndPressureTextBox.Text = (Fix(aMainTankEndPressure))

            aDeCon1TankStartPressure = (Form1.ImportStartPSILabel2.Text * 0.068947573)
            Form1.Decon1TankStartPressureTextBox.Text = (Fix(aDeCon1TankStartPressure))
            aDeCon1TankEndPressure = (Form1.ImportEndPSILabel2.Text * 0.068947573)
            Form1.Decon1TankEndPressureTextBox.Text = (Fix(aDeCon1TankEndPressure))

            aDeCon2TankStartPressure = (Form1.ImportStartPSILabel3.Text * 0.068947573)
            Form1.Decon2TankStartPressureTextBox.Text = (Fix(aDeCon2TankStartPressure))
            aDeCon2TankEndPressure = (Form1.ImportEndPSILabel3.Text * 0.068947573)
            Form1.Decon2TankEndPressureTextBox.Text = (Fix(aDeCon2TankEndPressure))

            'Depth
            Form1.DepthNumericUpDown1.Value = Form1.ImportMaxDepthMLabel.Text

            ' Temperatures are truncated toward zero, so 24.9 becomes 24 and −1.5 becomes −1.
            aImportAirTemp = Form1.ImportAirCTempLabel.Text
            Form1.AirTempTextBox.Text = Fix(aImportAirTemp)
            aImportSurfaceTemp = Form1.ImportSurfaceCTempLabel.Text
            Form1.SurfaceTempTextBox.Text = Fix(aImportSurfaceTemp)
            aImportBottomTemp = Form1.ImportBottomCTempLabel.Text
            Form1.BottomTempTextBox.Text = Fix(aImportBottomTemp)
        End If

        If aChosenMesurement = "Imperial" Then

            ' The imperial branch copies the label texts as they are, with no conversion.
            Form1.MainTankStartPressureTextBox.Text = (Form1.ImportStartPSILabel1.Text)
            Form1.MainTankEndPressureTextBox.Text = (Form1.ImportEndPSILabel1.Text)

            Form1.Decon1TankStartPressureTextBox.Text = (Form1.ImportStartPSILabel2.Text)
            Form1.Decon1TankEndPressureTextBox.Text = (Form1.ImportEndPSILabel2.Text)

            Form1.Decon2TankStartPressureTextBox.Text = (Form1.ImportStartPSILabel3.Text)
            Form1.Decon2TankEndPressureTextBox.Text = (Form1.ImportEndPSILabel3.Text)

            Form1.DepthNumericUpDown1.Value = Form1.ImportMaxDepthFLabel.Text

            Form1.AirTempTextBox.Text = (Form1.ImportAirFTempLabel.Text)
            Form1.SurfaceTempTextBox.Text = (Form1.ImportSurfaceFTempLabel.Text)
            Form1.BottomTempTextBox.Text = (Form1.ImportBottomFTempLabel.Text)

        End If

        ' DoUsedPressure is called only after every pressure field above has been written.
        DoUsedPressure()

        ' These are the gauge values computed by DoImportProfile, so that method must already have
        ' run for the current record.
        Form1.TLValComNumericUpDown.Text = aTLBGValue
        Form1.O2ValComNumericUpDown.Text = aO2BGValue

        ' These two flags are always set to opposite values here.
        aEndOfDiveLoadingsComputer = True
        aEndOfDiveLoadingsTables = False

    End Sub

    Public Sub DoImportComputerProfile()
        ' aRowCount includes the grid's last row, so the loop clicks Delete RowCount − 1 times: 6
        ' rows give 5 deletions, and a grid with one row or fewer is left untouched.
        aRowCount = DiveProfileComputerDataGridView.RowCount.ToString
        If aRowCount > 1 Then
            'Delete the data
            For RowNumber = 0 To aRowCount - 2
                ' Each click deletes the navigator's current item; the repeated clicks rely on
                ' another row becoming current after each deletion.
                DiveProfileComputerBindingNavigator.DeleteItem.PerformClick()
            Next
        End If
        DiveSiteBindingSource.EndEdit()
        ' This loop uses aImportRowCount from DoImportProfile, so that method must run for the
        ' same record first; it copies the same rows the plot drew.
        For RowNumber = 0 To aImportRowCount - 2

            ' AddNewItem makes the new row current, so CurrentRow in the next three lines refers
            ' to the row just added.
            DiveProfileComputerBindingNavigator.AddNewItem.PerformClick()
            DiveProfileComputerDataGridView.CurrentRow.Cells(2).Value = TrackPointsDataGridView.Rows(RowNumber).Cells(3).Value 'Seconds
            ' Depth is stored in feet, so 10 × 3.2808 = 32.81. Temperature keeps the same division
            ' by 10000 used in the plot.
            DiveProfileComputerDataGridView.CurrentRow.Cells(3).Value = TrackPointsDataGridView.Rows(RowNumber).Cells(6).Value * 3.280839895013123 'Depth meters to feet
            DiveProfileComputerDataGridView.CurrentRow.Cells(4).Value = TrackPointsDataGridView.Rows(RowNumber).Cells(16).Value / 10000 'Temperature

        Next
        ' Both sources are committed so the added rows are stored before the grid is re-sorted by
        ' column 0.
        DiveProfileComputerBindingSource.EndEdit()
        DiveSiteBindingSource.EndEdit()
        DiveProfileComputerDataGridView.Sort(DiveProfileComputerDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
    End Sub
End Module
