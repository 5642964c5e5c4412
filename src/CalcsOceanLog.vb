' Opens a password-protected Jet database of dive logs through OleDb and loads its dive summary
' table and per-sample detail table into a typed dataset. ConnectOceanLog_Database fills both
' tables, chains a detail binding source to the dive binding source through their relation, and
' places two grids on Form1. It then calls DoBindOceanLogDatabase, which binds Form1's import
' labels to the current dive, and DoImportProfile, which draws the dive graph, sets the bar graphs
' and ends by calling DoTimeOut. DoImportValues and DoImportComputerProfile come after that: they
' read the bound labels, the time-out label, aImportRowCount, aTLBGValue and aO2BGValue that the
' earlier steps left in module-level state.
Imports System.Data.OleDb
Imports System.ComponentModel

Module CalcsOceanLog

    ''' <summary>
    ''' One dataset holds both imported tables for the whole module. Each connect clears and refills
    ''' it, so at any time it reflects only the last file opened.
    ''' </summary>
    Public OceanLogImportDataSet As OceanicImportDataSet = New OceanicImportDataSet
    ''' <summary>
    ''' Both adapters get a new connection string on every connect, so whatever connection they were
    ''' built with is replaced before any Fill.
    ''' </summary>
    Public DIVEDATATableAdapter As OceanicImportDataSetTableAdapters.DIVEDATATableAdapter = New OceanicImportDataSetTableAdapters.DIVEDATATableAdapter()
    Public DIVEDETAILSTableAdapter As OceanicImportDataSetTableAdapters.DIVEDETAILSTableAdapter = New OceanicImportDataSetTableAdapters.DIVEDETAILSTableAdapter()
    ''' <summary>
    ''' Master source over the dive table. Its current position decides which dive every bound
    ''' label, the detail source and the dive grid's CurrentRow show.
    ''' </summary>
    Public DIVEDATABindingSource As BindingSource = New BindingSource
    ''' <summary>
    ''' Points at DIVEDATABindingSource through the relation rather than at the dataset, so its rows
    ''' are only the details of the current dive.
    ''' </summary>
    Public DIVEDETAILSBindingSource As BindingSource = New BindingSource
    ''' <summary>
    ''' These grids are built in code. The profile drawing and import routines read their cells by
    ''' column index and rely on their sort order, so they act as the ordered view of the data.
    ''' </summary>
    Public DIVEDATADataGridView As DataGridView = New DataGridView
    Public DIVEDETAILSDataGridView As DataGridView = New DataGridView

    ''' <summary>
    ''' Must run before any other routine here, because they all read the tables, binding sources,
    ''' grids or labels it sets up. aImportFileName has to hold the database path first.
    ''' </summary>
    Public Sub ConnectOceanLog_Database()

        ' Clearing first keeps a second import from merging with the rows of the previous file.
        OceanLogImportDataSet.Clear()
        Form1.DatabaseLocationLabel.Text = aImportFileName
        ' Both adapters need the same file, and the string must be set before Fill opens the
        ' connection.
        DIVEDATATableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & aImportFileName & ";Persist Security Info=True;Jet OLEDB:Database Password=<database-password>"
        DIVEDETAILSTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & aImportFileName & ";Persist Security Info=True;Jet OLEDB:Database Password=<database-password>"

        ' Both tables are filled before the binding sources are attached, so the relation has
        ' parent and child rows when the detail source resolves it.
        DIVEDATATableAdapter.Fill(OceanLogImportDataSet.DIVEDATA)
        DIVEDETAILSTableAdapter.Fill(OceanLogImportDataSet.DIVEDETAILS)

        DIVEDATABindingSource.DataSource = OceanLogImportDataSet
        DIVEDATABindingSource.DataMember = "DIVEDATA"
        ' DataMember names the dataset relation, so it has to match the relation name in
        ' OceanicImportDataSet exactly or the binding fails.
        DIVEDETAILSBindingSource.DataSource = DIVEDATABindingSource
        DIVEDETAILSBindingSource.DataMember = "DIVEDATA_DIVEDETAILS"

        ' The list shares the master binding source, so picking a dive in it moves every label,
        ' grid and detail view to that dive.
        Form1.ImportListBox.DataSource = DIVEDATABindingSource
        Form1.ImportListBox.DisplayMember = "LIFETIMEDIVENO"
        Form1.ImportListBox.Refresh()
        ' The six-digit pattern pads dive numbers, e.g. 42 shows as 000042.
        Form1.ImportListBox.FormatString = "000000"

        ' Bound to the same master source, so CurrentRow is the selected dive; DoImportProfile and
        ' DoImportValues read its cells by index.
        DIVEDATADataGridView.DataSource = DIVEDATABindingSource
        With DIVEDATADataGridView
            .Width = 200
            .Height = 90
            .Location = New Point(10, 1000)
            .Visible = True
        End With
        Form1.Controls.Add(DIVEDATADataGridView)
        DIVEDATADataGridView.BringToFront()

        ' RowCount includes the trailing new-row placeholder, so more than two means at least two
        ' real dives. The same placeholder explains why the loops elsewhere stop at RowCount - 2.
        If DIVEDATADataGridView.RowCount > 2 Then
            DIVEDATADataGridView.Sort(DIVEDATADataGridView.Columns(0), ListSortDirection.Ascending)
        End If

        DIVEDETAILSDataGridView.DataSource = DIVEDETAILSBindingSource
        With DIVEDETAILSDataGridView
            .Width = 200
            .Height = 90
            .Location = New Point(250, 1000)
            .Visible = True
        End With
        Form1.Controls.Add(DIVEDETAILSDataGridView)
        DIVEDETAILSDataGridView.BringToFront()

        ' Values in this source are treated as imperial, which matches the F and PSI labels they
        ' are bound to.
        aDatabasePressure = "Imperial"
        aDatabaseDepth = "Imperial"
        aDatabaseTemperature = "Imperial"

        ' Bindings must exist before DoImportProfile, because it reads ImportMaxDepthFLabel and
        ' ImportBottomTimeLabelVal for its scaling.
        DoBindOceanLogDatabase()
        DoImportProfile()

    End Sub

#Region "Database Bindings"


    ''' <summary>
    ''' Binds Form1's import labels to fields of the current dive. Old bindings are removed first,
    ''' because adding a second Text binding to the same control throws when this runs again for a
    ''' new file.
    ''' </summary>
    Public Sub DoBindOceanLogDatabase()

        DoRemoveImportBindings()

        If aAirTemperature = 1 Then
            aAirTemperature = 1
        End If

        With Form1

            ' The True argument turns on formatting, which the FormatString settings below need in
            ' order to take effect.
            .ImportSILabel.DataBindings.Add(New Binding("Text", DIVEDATABindingSource, "STIME", True))
            .ImportTimeInLabel.DataBindings.Add(New Binding("Text", DIVEDATABindingSource, "DIVETIME", True))
            .ImportBottomTimeLabelVal.DataBindings.Add(New Binding("Text", DIVEDATABindingSource, "BTIME", True))
            .ImportDateLabel.DataBindings.Add(New Binding("Text", DIVEDATABindingSource, "DIVEDATE", True))
            .ImportAirFTempLabel.DataBindings.Add(New Binding("Text", DIVEDATABindingSource, "AIR", True))
            .ImportSurfaceFTempLabel.DataBindings.Add(New Binding("Text", DIVEDATABindingSource, "SURFACE", True))
            .ImportBottomFTempLabel.DataBindings.Add(New Binding("Text", DIVEDATABindingSource, "MINIMUM", True))
            .ImportMaxDepthFLabel.DataBindings.Add(New Binding("Text", DIVEDATABindingSource, "MDEPTH", True))
            .ImportStartPSILabel1.DataBindings.Add(New Binding("Text", DIVEDATABindingSource, "SPSI", True))
            .ImportStartPSILabel2.DataBindings.Add(New Binding("Text", DIVEDATABindingSource, "SPSI2", True))
            .ImportStartPSILabel3.DataBindings.Add(New Binding("Text", DIVEDATABindingSource, "SPSI3", True))
            .ImportEndPSILabel1.DataBindings.Add(New Binding("Text", DIVEDATABindingSource, "EPSI", True))
            .ImportEndPSILabel2.DataBindings.Add(New Binding("Text", DIVEDATABindingSource, "EPSI2", True))
            .ImportEndPSILabel3.DataBindings.Add(New Binding("Text", DIVEDATABindingSource, "EPSI3", True))
            .ImportFO2_Label1.DataBindings.Add(New Binding("Text", DIVEDATABindingSource, "FO2", True))
            .ImportFO2_Label2.DataBindings.Add(New Binding("Text", DIVEDATABindingSource, "FO2GAS2", True))
            .ImportFO2_Label3.DataBindings.Add(New Binding("Text", DIVEDATABindingSource, "FO2GAS3", True))
            ' The "0" pattern rounds to a whole number, e.g. 87.6 shows as 88.
            .ImportAirFTempLabel.DataBindings("Text").FormatString = "0"
            .ImportSurfaceFTempLabel.DataBindings("Text").FormatString = "0"
            .ImportBottomFTempLabel.DataBindings("Text").FormatString = "0"
            .ImportMaxDepthFLabel.DataBindings("Text").FormatString = "0"
            .ImportStartPSILabel1.DataBindings("Text").FormatString = "0"
            .ImportStartPSILabel2.DataBindings("Text").FormatString = "0"
            .ImportStartPSILabel3.DataBindings("Text").FormatString = "0"
            .ImportEndPSILabel1.DataBindings("Text").FormatString = "0"
            .ImportEndPSILabel2.DataBindings("Text").FormatString = "0"
            .ImportEndPSILabel3.DataBindings("Text").FormatString = "0"
            .ImportFO2_Label1.DataBindings("Text").FormatString = "0"
            .ImportFO2_Label2.DataBindings("Text").FormatString = "0"
            .ImportFO2_Label3.DataBindings("Text").FormatString = "0"
        End With

    End Sub
#End Region

#Region "Import Profile"

    ''' <summary>
    ''' Draws depth, temperature and two scaled gauge lines for the current dive's samples on
    ''' ImportProfilePanel, then fills the two 20-box bar graphs from the last sample.
    ''' </summary>
    Public Sub DoImportProfile()

        ' Drawing goes straight onto the panel through CreateGraphics and is not kept, so any
        ' later repaint of the panel wipes it.
        Dim aDrawingSurface = Form1.ImportProfilePanel.CreateGraphics
        Dim aText As System.Drawing.Font
        ' Reset so that, when there are no samples, both bar graph values end up zero and every
        ' box is shown white.
        aTLValue = 0
        aO2Value = 0
        ' Refresh repaints the panel now, which erases the previous dive's graph before the new
        ' lines are drawn.
        Form1.ImportProfilePanel.Refresh()
        ' Kept in module state because DoImportComputerProfile uses it later to decide how many
        ' samples to copy.
        aImportRowCount = DIVEDETAILSDataGridView.RowCount
        ' Axes: the bottom line runs at y = 136 from x 5 to 580, and the left line runs at x = 5.
        ' Every point is offset by 5 to sit inside them.
        aDrawingSurface.DrawLine(Pens.Black, 5, 136, 580, 136)
        aDrawingSurface.DrawLine(Pens.Black, 5, 5, 5, 136)

        ' More than two rows means at least two samples plus the placeholder row.
        If aImportRowCount > 2 Then

            ' Sorted by the first column so that each row and the row before it form one segment
            ' in order.
            DIVEDETAILSDataGridView.Sort(DIVEDETAILSDataGridView.Columns(0), ListSortDirection.Ascending)
            DiveDepth = Form1.ImportMaxDepthFLabel.Text
            ' Maps depth onto 130 pixels with depth growing downward. Example: max depth 65 gives
            ' 2 px per unit, so a sample at 65 lands at y = 135, just above the axis.
            DevideDepthBy = 130 / DiveDepth
            DiveMinutes = Form1.ImportBottomTimeLabelVal.Text
            ' The time axis spreads 575 pixels over the dive length in seconds, so sample times
            ' from column 2 are scaled as seconds. Example: 50 minutes gives 575 / 3000 px per
            ' second, so t = 3000 lands at x = 580.
            DevideTimeBy = 575 / (DiveMinutes * 60)
            ' Surface temperature of the current dive, converted from Fahrenheit to Celsius,
            ' starts the temperature line.
            SurfaceTemp = (DIVEDATADataGridView.CurrentRow.Cells(5).Value - 32) * 5 / 9

            ' Stopping at RowCount - 2 leaves out the placeholder row.
            For RowNumber = 0 To aImportRowCount - 2
                DiveTimeArray1 = DIVEDETAILSDataGridView.Rows(RowNumber).Cells(2).Value
                DiveDepthArray1 = DIVEDETAILSDataGridView.Rows(RowNumber).Cells(3).Value
                ' Celsius value plotted at 105 minus the temperature, e.g. 20 °C lands at y = 85,
                ' so warmer is higher.
                DiveTempArray1 = (DIVEDETAILSDataGridView.Rows(RowNumber).Cells(7).Value - 32) * 5 / 9
                aTLValue = DIVEDETAILSDataGridView.Rows(RowNumber).Cells(5).Value
                ' Column 5 is scaled by 10.8 and plotted at 140 minus the result, e.g. 5 becomes
                ' 54 and lands at y = 86.
                TLBG1 = aTLValue * 10.8
                aO2Value = DIVEDETAILSDataGridView.Rows(RowNumber).Cells(6).Value
                ' Column 6 is scaled by 21.6 and plotted downward from the top, at the scaled
                ' value plus 5.
                O2BG1 = aO2Value * 21.6
                ' The first sample has no predecessor. Depth starts at the origin, temperature
                ' starts at the surface value, and the two gauge lines run flat at the first
                ' sample's level.
                If RowNumber = 0 Then
                    aDrawingSurface.DrawLine(Pens.DarkBlue, 5, 5, DiveTimeArray1 * DevideTimeBy + 5, DiveDepthArray1 * DevideDepthBy + 5)
                    aDrawingSurface.DrawLine(Pens.Brown, 5, 105 - SurfaceTemp, DiveTimeArray1 * DevideTimeBy + 5, 105 - DiveTempArray1)
                    aDrawingSurface.DrawLine(Pens.Green, 5, 140 - TLBG1, DiveTimeArray1 * DevideTimeBy + 5, 140 - TLBG1)
                    aDrawingSurface.DrawLine(Pens.Teal, 5, O2BG1 + 5, DiveTimeArray1 * DevideTimeBy + 5, O2BG1 + 5)
                End If
                ' Each later sample is joined to the one before it, using the same scaling for all
                ' four lines.
                If RowNumber > 0 Then
                    DiveTimeArray2 = DIVEDETAILSDataGridView.Rows(RowNumber - 1).Cells(2).Value
                    DiveDepthArray2 = DIVEDETAILSDataGridView.Rows(RowNumber - 1).Cells(3).Value
                    DiveTempArray2 = (DIVEDETAILSDataGridView.Rows(RowNumber - 1).Cells(7).Value - 32) * 5 / 9
                    TLBG2 = DIVEDETAILSDataGridView.Rows(RowNumber - 1).Cells(5).Value * 10.8
                    O2BG2 = DIVEDETAILSDataGridView.Rows(RowNumber - 1).Cells(6).Value * 21.6
                    aDrawingSurface.DrawLine(Pens.DarkBlue, DiveTimeArray2 * DevideTimeBy + 5, DiveDepthArray2 * DevideDepthBy + 5, DiveTimeArray1 * DevideTimeBy + 5, DiveDepthArray1 * DevideDepthBy + 5)
                    aDrawingSurface.DrawLine(Pens.Brown, DiveTimeArray2 * DevideTimeBy + 5, 105 - DiveTempArray2, DiveTimeArray1 * DevideTimeBy + 5, 105 - DiveTempArray1)
                    aDrawingSurface.DrawLine(Pens.Green, DiveTimeArray2 * DevideTimeBy + 5, 140 - TLBG2, DiveTimeArray1 * DevideTimeBy + 5, 140 - TLBG1)
                    aDrawingSurface.DrawLine(Pens.Teal, DiveTimeArray2 * DevideTimeBy + 5, O2BG2 + 5, DiveTimeArray1 * DevideTimeBy + 5, O2BG1 + 5)
                End If
            Next
        Else
            ' With fewer than two samples, only a message is drawn, and the bars below fall back
            ' to their zeroed values.
            aText = New Font("Arial", 25, FontStyle.Bold, GraphicsUnit.Point)
            aDrawingSurface.DrawString("There is no Dive profile DATA", aText, Brushes.CornflowerBlue, 25, 50)
            aText.Dispose()
        End If
        ' Graphics objects from CreateGraphics must be disposed here, since nothing else releases
        ' them.
        aDrawingSurface.Dispose()

        ' After the loop, aTLValue holds the last sample's value. Example: 5 × 1.6 = 8.0 lights
        ' boxes 1 to 8 (tests > 0 to > 7), and box 9 needs more than 8. Boxes 17 and 18 use orange
        ' and 19 and 20 use red.
        aTLBGValue = aTLValue * 1.6
        If aTLBGValue > 0 Then
            Form1.ImportN2Box01.Image = My.Resources.GreenBar
        Else
            Form1.ImportN2Box01.Image = My.Resources.WhiteBar
        End If
        If aTLBGValue > 1 Then
            Form1.ImportN2Box02.Image = My.Resources.GreenBar
        Else
            Form1.ImportN2Box02.Image = My.Resources.WhiteBar
        End If
        If aTLBGValue > 2 Then
            Form1.ImportN2Box03.Image = My.Resources.GreenBar
        Else
            Form1.ImportN2Box03.Image = My.Resources.WhiteBar
        End If
        If aTLBGValue > 3 Then
            Form1.ImportN2Box04.Image = My.Resources.GreenBar
        Else
            Form1.ImportN2Box04.Image = My.Resources.WhiteBar
        End If
        If aTLBGValue > 4 Then
            Form1.ImportN2Box05.Image = My.Resources.GreenBar
        Else
            Form1.ImportN2Box05.Image = My.Resources.WhiteBar
        End If
        If aTLBGValue > 5 Then
            Form1.ImportN2Box06.Image = My.Resources.GreenBar
        Else
            Form1.ImportN2Box06.Image = My.Resources.WhiteBar
        End If
        If aTLBGValue > 6 Then
            Form1.ImportN2Box07.Image = My.Resources.GreenBar
        Else
            Form1.ImportN2Box07.Image = My.Resources.WhiteBar
        End If
        If aTLBGValue > 7 Then
            Form1.ImportN2Box08.Image = My.Resources.GreenBar
        Else
            Form1.ImportN2Box08.Image = My.Resources.WhiteBar
        End If
        If aTLBGValue > 8 Then
            Form1.ImportN2Box09.Image = My.Resources.GreenBar
        Else
            Form1.ImportN2Box09.Image = My.Resources.WhiteBar
        End If
        If aTLBGValue > 9 Then
            Form1.ImportN2Box10.Image = My.Resources.GreenBar
        Else
            Form1.ImportN2Box10.Image = My.Resources.WhiteBar
        End If
        If aTLBGValue > 10 Then
            Form1.ImportN2Box11.Image = My.Resources.GreenBar
        Else
            Form1.ImportN2Box11.Image = My.Resources.WhiteBar
        End If
        If aTLBGValue > 11 Then
            Form1.ImportN2Box12.Image = My.Resources.GreenBar
        Else
            Form1.ImportN2Box12.Image = My.Resources.WhiteBar
        End If
        If aTLBGValue > 12 Then
            Form1.ImportN2Box13.Image = My.Resources.GreenBar
        Else
            Form1.ImportN2Box13.Image = My.Resources.WhiteBar
        End If
        If aTLBGValue > 13 Then
            Form1.ImportN2Box14.Image = My.Resources.GreenBar
        Else
            Form1.ImportN2Box14.Image = My.Resources.WhiteBar
        End If
        If aTLBGValue > 14 Then
            Form1.ImportN2Box15.Image = My.Resources.GreenBar
        Else
            Form1.ImportN2Box15.Image = My.Resources.WhiteBar
        End If
        If aTLBGValue > 15 Then
            Form1.ImportN2Box16.Image = My.Resources.GreenBar
        Else
            Form1.ImportN2Box16.Image = My.Resources.WhiteBar
        End If
        If aTLBGValue > 16 Then
            Form1.ImportN2Box17.Image = My.Resources.OrangeBar
        Else
            Form1.ImportN2Box17.Image = My.Resources.WhiteBar
        End If
        If aTLBGValue > 17 Then
            Form1.ImportN2Box18.Image = My.Resources.OrangeBar
        Else
            Form1.ImportN2Box18.Image = My.Resources.WhiteBar
        End If
        If aTLBGValue > 18 Then
            Form1.ImportN2Box19.Image = My.Resources.RedBar
        Else
            Form1.ImportN2Box19.Image = My.Resources.WhiteBar
        End If
        If aTLBGValue > 19 Then
            Form1.ImportN2Box20.Image = My.Resources.RedBar
        Else
            Form1.ImportN2Box20.Image = My.Resources.WhiteBar
        End If
        'O2 Bar Graph values
        aO2BGValue = aO2Value * 3.3
        ' Same rule for the last sample's O2 value scaled by 3.3. Example: 4 gives 13.2, which
        ' lights boxes 1 to 14 (test > 13 passes, > 14 fails).
        If aO2BGValue > 0 Then
            Form1.ImportO2Box01.Image = My.Resources.GreenBar
        Else
            Form1.ImportO2Box01.Image = My.Resources.WhiteBar
        End If
        If aO2BGValue > 1 Then
            Form1.ImportO2Box02.Image = My.Resources.GreenBar
        Else
            Form1.ImportO2Box02.Image = My.Resources.WhiteBar
        End If
        If aO2BGValue > 2 Then
            Form1.ImportO2Box03.Image = My.Resources.GreenBar
        Else
            Form1.ImportO2Box03.Image = My.Resources.WhiteBar
        End If
        If aO2BGValue > 3 Then
            Form1.ImportO2Box04.Image = My.Resources.GreenBar
        Else
            Form1.ImportO2Box04.Image = My.Resources.WhiteBar
        End If
        If aO2BGValue > 4 Then
            Form1.ImportO2Box05.Image = My.Resources.GreenBar
        Else
            Form1.ImportO2Box05.Image = My.Resources.WhiteBar
        End If
        If aO2BGValue > 5 Then
            Form1.ImportO2Box06.Image = My.Resources.GreenBar
        Else
            Form1.ImportO2Box06.Image = My.Resources.WhiteBar
        End If
        If aO2BGValue > 6 Then
            Form1.ImportO2Box07.Image = My.Resources.GreenBar
        Else
            Form1.ImportO2Box07.Image = My.Resources.WhiteBar
        End If
        If aO2BGValue > 7 Then
            Form1.ImportO2Box08.Image = My.Resources.GreenBar
        Else
            Form1.ImportO2Box08.Image = My.Resources.WhiteBar
        End If
        If aO2BGValue > 8 Then
            Form1.ImportO2Box09.Image = My.Resources.GreenBar
        Else
            Form1.ImportO2Box09.Image = My.Resources.WhiteBar
        End If
        If aO2BGValue > 9 Then
            Form1.ImportO2Box10.Image = My.Resources.GreenBar
        Else
            Form1.ImportO2Box10.Image = My.Resources.WhiteBar
        End If
        If aO2BGValue > 10 Then
            Form1.ImportO2Box11.Image = My.Resources.GreenBar
        Else
            Form1.ImportO2Box11.Image = My.Resources.WhiteBar
        End If
        If aO2BGValue > 11 Then
            Form1.ImportO2Box12.Image = My.Resources.GreenBar
        Else
            Form1.ImportO2Box12.Image = My.Resources.WhiteBar
        End If
        If aO2BGValue > 12 Then
            Form1.ImportO2Box13.Image = My.Resources.GreenBar
        Else
            Form1.ImportO2Box13.Image = My.Resources.WhiteBar
        End If
        If aO2BGValue > 13 Then
            Form1.ImportO2Box14.Image = My.Resources.GreenBar
        Else
            Form1.ImportO2Box14.Image = My.Resources.WhiteBar
        End If
        If aO2BGValue > 14 Then
            Form1.ImportO2Box15.Image = My.Resources.GreenBar
        Else
            Form1.ImportO2Box15.Image = My.Resources.WhiteBar
        End If
        If aO2BGValue > 15 Then
            Form1.ImportO2Box16.Image = My.Resources.GreenBar
        Else
            Form1.ImportO2Box16.Image = My.Resources.WhiteBar
        End If
        If aO2BGValue > 16 Then
            Form1.ImportO2Box17.Image = My.Resources.OrangeBar
        Else
            Form1.ImportO2Box17.Image = My.Resources.WhiteBar
        End If
        If aO2BGValue > 17 Then
            Form1.ImportO2Box18.Image = My.Resources.OrangeBar
        Else
            Form1.ImportO2Box18.Image = My.Resources.WhiteBar
        End If
        If aO2BGValue > 18 Then
            Form1.ImportO2Box19.Image = My.Resources.RedBar
        Else
            Form1.ImportO2Box19.Image = My.Resources.WhiteBar
        End If
        If aO2BGValue > 19 Then
            Form1.ImportO2Box20.Image = My.Resources.RedBar
        Else
            Form1.ImportO2Box20.Image = My.Resources.WhiteBar
        End If


        ' Computes ImportTimeOutLabel, which DoImportValues later parses.
        DoTimeOut()

    End Sub

    ''' <summary>
    ''' Copies the imported dive into the main entry controls. It relies on the labels bound for the
    ''' current dive, the time-out label from DoTimeOut and the bar values from DoImportProfile, so
    ''' those must already have run for this dive.
    ''' </summary>
    Public Sub DoImportValues()

        Form1.MainTankFO2ComboBox.Enabled = True
        Form1.MainTankStartPressureTextBox.Enabled = True
        Form1.MainTankEndPressureTextBox.Enabled = True
        Form1.MainTankUsedPressureLabel.Enabled = True
        Form1.MainTankSACLabel.Enabled = True
        ' The date label is joined with midnight, so only the date part comes from the import.
        Form1.DiveDateTimePicker.Value = CDate(Form1.ImportDateLabel.Text + " " + "00:00:00")
        ' The dive number comes from the first column of the selected dive row in the
        ' hidden-from-list grid rather than from a label.
        Form1.DiveNumberTextBox.Text = DIVEDATADataGridView.CurrentRow.Cells(0).Value
        aDiveNumber = CInt(Form1.DiveNumberTextBox.Text)
        ' Example: dive 42 becomes "000042" followed by three spaces and the picker's date.
        Form1.SiteNumberAndDateLabel.Text = (Format(aDiveNumber, ("000000"))) + "   " + Form1.DiveDateTimePicker.Value
        ' Any FO2 below 21, such as 0 for an unused tank, is raised to 21. The same rule applies
        ' to both deco tanks below.
        aMainTankFO2 = CInt(Form1.ImportFO2_Label1.Text)
        If aMainTankFO2 < 21 Then
            aMainTankFO2 = 21
        End If
        Form1.MainTankFO2ComboBox.Text = aMainTankFO2
        aDeCon1TankFO2 = CInt(Form1.ImportFO2_Label2.Text)
        If aDeCon1TankFO2 < 21 Then
            aDeCon1TankFO2 = 21
        End If
        Form1.Decon1FO2ComboBox.Text = aDeCon1TankFO2
        aDeCon2TankFO2 = CInt(Form1.ImportFO2_Label3.Text)
        If aDeCon2TankFO2 < 21 Then
            aDeCon2TankFO2 = 21
        End If
        Form1.Decon2FO2ComboBox.Text = aDeCon2TankFO2


        ' Remove(2) keeps the first two characters, the hour. An hour over 23, e.g. "25:10", would
        ' make the CDate below throw, so the interval is reset to "00:00" instead.
        If CDbl(Form1.ImportSILabel.Text.Remove(2)) > 23 Then
            Form1.ImportSILabel.Text = "00:00"
        End If

        Form1.SurfaceIntervalDateTimePicker.Value = CDate(Form1.ImportDateLabel.Text + " " + Form1.ImportSILabel.Text)
        Form1.TimeInDateTimePicker.Value = CDate(Form1.ImportDateLabel.Text + " " + Form1.ImportTimeInLabel.Text)
        ' The bottom time is joined with a constant date, so only its time of day carries any
        ' meaning.
        Form1.BottomTimePicker1.Value = CDate("09/03/1960" + " " + Form1.ImportBottomTimeLabel.Text)
        Form1.TimeOutDateTimePicker.Value = CDate(Form1.ImportDateLabel.Text + " " + Form1.ImportTimeOutLabel.Text)
        ' Metric path: each psi label is multiplied by the psi-to-bar factor and truncated with
        ' Fix, e.g. 3000 psi becomes 206.84 and then 206. Depth and temperatures come from the
        ' metric and Celsius labels instead.
        If aChosenMesurement = "Metric" Then
            aMainTankStartPressure = CDbl(Form1.ImportStartPSILabel1.Text) * 0.068947573
            Form1.MainTankStartPressureTextBox.Text = Fix(aMainTankStartPressure)
            aMainTankEndPressure = CDbl(Form1.ImportEndPSILabel1.Text) * 0.068947573
            Form1.MainTankEndPressureTextBox.Text = Fix(aMainTankEndPressure)
            aDeCon1TankStartPressure = CDbl(Form1.ImportStartPSILabel2.Text) * 0.068947573
            Form1.Decon1TankStartPressureTextBox.Text = Fix(aDeCon1TankStartPressure)
            aDeCon1TankEndPressure = CDbl(Form1.ImportEndPSILabel2.Text) * 0.068947573
            Form1.Decon1TankEndPressureTextBox.Text = Fix(aDeCon1TankEndPressure)
            aDeCon2TankStartPressure = CDbl(Form1.ImportStartPSILabel3.Text) * 0.068947573
            Form1.Decon2TankStartPressureTextBox.Text = Fix(aDeCon2TankStartPressure)
            aDeCon2TankEndPressure = CDbl(Form1.ImportEndPSILabel3.Text) * 0.068947573
            Form1.Decon2TankEndPressureTextBox.Text = Fix(aDeCon2TankEndPressure)

            Form1.DepthNumericUpDown1.Value = CDec(Form1.ImportMaxDepthMLabel.Text)
            aImportAirTemp = CSng(Form1.ImportAirCTempLabel.Text)
            Form1.AirTempTextBox.Text = Fix(aImportAirTemp)
            aImportSurfaceTemp = CSng(Form1.ImportSurfaceCTempLabel.Text)
            Form1.SurfaceTempTextBox.Text = Fix(aImportSurfaceTemp)
            aImportBottomTemp = CSng(Form1.ImportBottomCTempLabel.Text)
            Form1.BottomTempTextBox.Text = Fix(aImportBottomTemp)
        End If
        ' Imperial path: the label text is copied as shown, already rounded by the "0" binding
        ' format.
        If aChosenMesurement = "Imperial" Then
            Form1.MainTankStartPressureTextBox.Text = Form1.ImportStartPSILabel1.Text
            Form1.MainTankEndPressureTextBox.Text = Form1.ImportEndPSILabel1.Text
            Form1.Decon1TankStartPressureTextBox.Text = Form1.ImportStartPSILabel2.Text
            Form1.Decon1TankEndPressureTextBox.Text = Form1.ImportEndPSILabel2.Text
            Form1.Decon2TankStartPressureTextBox.Text = Form1.ImportStartPSILabel3.Text
            Form1.Decon2TankEndPressureTextBox.Text = Form1.ImportEndPSILabel3.Text
            Form1.DepthNumericUpDown1.Value = CDec(Form1.ImportMaxDepthFLabel.Text)
            Form1.AirTempTextBox.Text = Form1.ImportAirFTempLabel.Text
            Form1.SurfaceTempTextBox.Text = Form1.ImportSurfaceFTempLabel.Text
            Form1.BottomTempTextBox.Text = Form1.ImportBottomFTempLabel.Text
        End If

        ' Run after the pressure boxes are filled, because DoUsedPressure works from them.
        DoUsedPressure()

        ' These are the bar graph values DoImportProfile derived from the last sample.
        Form1.TLValComNumericUpDown.Text = aTLBGValue
        Form1.O2ValComNumericUpDown.Text = aO2BGValue

        ' Marks the end-of-dive loadings as coming from the computer import rather than from
        ' tables.
        aEndOfDiveLoadingsComputer = True
        aEndOfDiveLoadingsTables = False
        ' Commits pending edits on the current profile record so the copied values reach its data
        ' source.
        DiveProfileBindingSource.EndEdit()

    End Sub

    ''' <summary>
    ''' Replaces the computer profile rows with the detail samples of the current dive. It needs
    ''' aImportRowCount from DoImportProfile for that same dive. Columns map 2, 3, 7, 5, 6 of the
    ''' source onto 2 to 6, and temperature is copied without the Celsius conversion the graph uses.
    ''' </summary>
    Public Sub DoImportComputerProfile()
        'This sub deletes any existing profile records so it does not duplicate when saving and then re-opening.
        ' before doing any import a for loop should be used to check the number of existing records in the Computer Profile and delete as required

        aRowCount = DiveProfileComputerDataGridView.RowCount.ToString

        ' RowCount includes the placeholder, so RowCount - 1 delete clicks remove every real row,
        ' each click deleting the current one.
        If aRowCount > 1 Then
            For RowNumber = 0 To aRowCount - 2
                DiveProfileComputerBindingNavigator.DeleteItem.PerformClick()
            Next
        End If

        DiveSiteBindingSource.EndEdit()

        ' The loop bound skips the placeholder, matching how the samples were counted when the
        ' graph was drawn.
        For RowNumber = 0 To aImportRowCount - 2

            ' Clicking AddNewItem adds a row and makes it current, which is why the next lines
            ' write into CurrentRow.
            DiveProfileComputerBindingNavigator.AddNewItem.PerformClick()
            DiveProfileComputerDataGridView.CurrentRow.Cells(2).Value = DIVEDETAILSDataGridView.Rows(RowNumber).Cells(2).Value
            DiveProfileComputerDataGridView.CurrentRow.Cells(3).Value = DIVEDETAILSDataGridView.Rows(RowNumber).Cells(3).Value
            DiveProfileComputerDataGridView.CurrentRow.Cells(4).Value = DIVEDETAILSDataGridView.Rows(RowNumber).Cells(7).Value
            DiveProfileComputerDataGridView.CurrentRow.Cells(5).Value = DIVEDETAILSDataGridView.Rows(RowNumber).Cells(5).Value
            DiveProfileComputerDataGridView.CurrentRow.Cells(6).Value = DIVEDETAILSDataGridView.Rows(RowNumber).Cells(6).Value

        Next

        ' Commits the last added row before the profile is sorted and saved.
        DiveProfileComputerBindingSource.EndEdit()
        DiveSiteBindingSource.EndEdit()
        ' Puts the copied samples back in order by the first column after the adds.
        DiveProfileComputerDataGridView.Sort(DiveProfileComputerDataGridView.Columns(0), ListSortDirection.Ascending)
    End Sub

    ''' <summary>
    ''' Adds the bottom time to the time in and writes the result as HH:mm. Example: 10:15 with 75
    ''' minutes gives 1 hour and 15 minutes, so the label shows 11:30. A result past midnight shows
    ''' only its clock time, e.g. 23:30 plus 45 minutes shows 00:15.
    ''' </summary>
    Public Sub DoTimeOut()

        aDiveImpTimeIn = "09/03/1960" & " " + Form1.ImportTimeInLabel.Text
        aTotalDiveMinutes = Form1.ImportBottomTimeLabelVal.Text
        ' Fix truncates to whole hours, e.g. 75 / 60 = 1.25 becomes 1, and the remainder becomes
        ' 15 minutes.
        aDiveHours = Fix(aTotalDiveMinutes / 60)
        DiveMinutes = aTotalDiveMinutes - (aDiveHours * 60)
        aDiveImpBottomTime = "09/03/1960" & " " + aDiveHours.ToString + ":" + DiveMinutes.ToString
        ' Only TimeOfDay of the bottom time is added, so the hour part has to stay below 24 for
        ' the string above to parse as a time.
        aDiveImpTimeOut = aDiveImpTimeIn.Add(aDiveImpBottomTime.TimeOfDay)
        Form1.ImportTimeOutLabel.Text = Format(aDiveImpTimeOut, "HH:mm")

    End Sub
#End Region

End Module
