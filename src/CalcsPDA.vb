' Loads a working copy of the compact PDA dive log database into one shared dataset and shows its
' four tables on the main form so dives can be lined up with another database.
' ConnectPDALog_Database points each table adapter at the copy's path, fills its table and hands
' the adapter to the shared manager. It then chains binding sources so that kit, profile and
' profile computer rows follow the selected site through the dataset's relations. The grids and
' navigators are module-level objects, created once and placed on Form1 by that method.
Imports System.Data.SqlServerCe
Imports System.Resources

Module CalcsPDA
    ''' <summary>
    ''' Shared by every binding source below; ConnectPDALog_Database clears and refills it from the
    ''' PDA copy.
    ''' </summary>
    Public PDASyncDataSet As PDADiveLogDataSet = New PDADiveLogDataSet
    ''' <summary>
    ''' Holds the four adapters only after ConnectPDALog_Database has assigned them, each carrying
    ''' the connection string of the PDA copy.
    ''' </summary>
    Public PDASyncTableAdapterManager As ObvaBex.PDADiveLogDataSetTableAdapters.TableAdapterManager = New ObvaBex.PDADiveLogDataSetTableAdapters.TableAdapterManager
    Public PDASyncSiteTableAdapter As ObvaBex.PDADiveLogDataSetTableAdapters.DiveSiteTableAdapter = New ObvaBex.PDADiveLogDataSetTableAdapters.DiveSiteTableAdapter
    Public PDASyncKitTableAdapter As ObvaBex.PDADiveLogDataSetTableAdapters.DiveKitTableAdapter = New ObvaBex.PDADiveLogDataSetTableAdapters.DiveKitTableAdapter
    Public PDASyncProfileTableAdapter As New ObvaBex.PDADiveLogDataSetTableAdapters.DiveProfileTableAdapter
    Public PDASyncProfileComputerTableAdapter As New ObvaBex.PDADiveLogDataSetTableAdapters.DiveProfileComputerTableAdapter
    ''' <summary>
    ''' Passing True makes each navigator create its standard move, add and delete buttons.
    ''' </summary>
    Public PDASyncSiteBindingNavigator As New System.Windows.Forms.BindingNavigator(True)
    Public PDASyncKitBindingNavigator As New System.Windows.Forms.BindingNavigator(True)
    Public PDASyncProfileBindingNavigator As New System.Windows.Forms.BindingNavigator(True)
    Public PDASyncProfileComputerBindingNavigator As New System.Windows.Forms.BindingNavigator(True)
    Public PDASyncSiteBindingSource As New System.Windows.Forms.BindingSource
    Public PDASyncKitBindingSource As New System.Windows.Forms.BindingSource
    Public PDASyncProfileBindingSource As New System.Windows.Forms.BindingSource
    Public PDASyncProfileComputerBindingSource As New System.Windows.Forms.BindingSource
    Public PDASyncSiteDataGridView As New System.Windows.Forms.DataGridView
    Public PDASyncKitDataGridView As New System.Windows.Forms.DataGridView
    Public PDASyncProfileDataGridView As New System.Windows.Forms.DataGridView
    Public PDASyncProfileComputerDataGridView As New System.Windows.Forms.DataGridView

    ''' <summary>
    ''' DiveLogVariables.aPDASyncFileCopy must already hold the copy's file path, because every Fill
    ''' below opens that file; if it cannot be opened, the exception stops the method before any
    ''' grid is bound.
    ''' </summary>
    Public Sub ConnectPDALog_Database()

        ' This will connect to a copy of the "compact" PDA database that will be synchronized.

        ' Copy Dataset
        PDASyncDataSet.Clear()

        ' Sites PDA ======================================================================================
        'Copy Adapters and dataset
        PDASyncSiteTableAdapter.Connection.ConnectionString = "Data Source=" & DiveLogVariables.aPDASyncFileCopy
        ' DiveSite is filled before the three child tables, so their foreign-key relations find
        ' the parent rows while constraints are enforced.
        PDASyncSiteTableAdapter.Fill(PDASyncDataSet.DiveSite)
        PDASyncTableAdapterManager.DiveSiteTableAdapter = PDASyncSiteTableAdapter

        ' Kit PDA =========================================================================================
        PDASyncKitTableAdapter.Connection.ConnectionString = "Data Source=" & DiveLogVariables.aPDASyncFileCopy
        PDASyncKitTableAdapter.Fill(PDASyncDataSet.DiveKit)
        PDASyncTableAdapterManager.DiveKitTableAdapter = PDASyncKitTableAdapter

        ' Profile PDA ======================================================================================
        PDASyncProfileTableAdapter.Connection.ConnectionString = "Data Source=" & DiveLogVariables.aPDASyncFileCopy
        PDASyncProfileTableAdapter.Fill(PDASyncDataSet.DiveProfile)
        PDASyncTableAdapterManager.DiveProfileTableAdapter = PDASyncProfileTableAdapter

        ' Profile Computer PDA ======================================================================================
        PDASyncProfileComputerTableAdapter.Connection.ConnectionString = "Data Source=" & DiveLogVariables.aPDASyncFileCopy
        PDASyncProfileComputerTableAdapter.Fill(PDASyncDataSet.DiveProfileComputer)
        PDASyncTableAdapterManager.DiveProfileComputerTableAdapter = PDASyncProfileComputerTableAdapter


        ' Now binding sources to populate the datagrids.
        PDASyncSiteBindingSource.DataSource = PDASyncDataSet
        PDASyncSiteBindingSource.DataMember = "DiveSite"
        ' Binding to the site source through a relation name makes this source show only the kit
        ' rows of the current site; moving the site position refilters kit, profile and profile
        ' computer together.
        PDASyncKitBindingSource.DataSource = PDASyncSiteBindingSource
        PDASyncKitBindingSource.DataMember = "FK_DiveSite_DiveKit"
        PDASyncProfileBindingSource.DataSource = PDASyncSiteBindingSource
        PDASyncProfileBindingSource.DataMember = "FK_DiveSite_DiveProfile"
        PDASyncProfileComputerBindingSource.DataSource = PDASyncSiteBindingSource
        PDASyncProfileComputerBindingSource.DataMember = "FK_DiveSite_DiveProfileComputer"

        ' The following is just for convenience, so I can see which dive lines up with another database
        With My.Forms.Form1
            ' The list shares the site binding source, so choosing an entry moves the same current
            ' row that the grids and navigators follow.
            .PDASyncListBox.DataSource = PDASyncSiteBindingSource
            .PDASyncListBox.DisplayMember = "DiveNumber"
            .PDASyncListBox.Refresh()
            ' When the list's formatting is enabled, dive numbers are zero-padded to six digits,
            ' e.g. 42 shows as 000042.
            .PDASyncListBox.FormatString = "000000"

            ' Controls are added to Form1 here, not at declaration, so the form exists before they
            ' are parented.
            .Controls.Add(PDASyncSiteDataGridView)
            .Controls.Add(PDASyncKitDataGridView)
            .Controls.Add(PDASyncProfileDataGridView)
            .Controls.Add(PDASyncProfileComputerDataGridView)
            .Controls.Add(PDASyncSiteBindingNavigator)
            .Controls.Add(PDASyncKitBindingNavigator)
            .Controls.Add(PDASyncProfileBindingNavigator)
            .Controls.Add(PDASyncProfileComputerBindingNavigator)
        End With

        ' Site datagrid.
        With PDASyncSiteDataGridView
            .DataSource = PDASyncSiteBindingSource
            .Width = 380
            .Height = 90
            ' The grids are stacked at 90 px steps (510, 600, 690, 780), which matches their 90 px
            ' height, so they touch without overlapping.
            .Location = New System.Drawing.Point(1110, 510)
            .Visible = True
        End With

        ' Site bindingnavigator.
        With PDASyncSiteBindingNavigator
            .BindingSource = PDASyncSiteBindingSource
            .Height = 25
            .Width = 200
            .Dock = System.Windows.Forms.DockStyle.None
            ' Placed 10 px right of the grid's left edge at the same top, the navigator covers the
            ' grid's header strip; BringToFront keeps it drawn above the grid.
            .Location = New System.Drawing.Point(1120, 510)
            .Visible = True
            .BringToFront()
        End With

        ' Kit Datagrid
        With PDASyncKitDataGridView
            .DataSource = PDASyncKitBindingSource
            .Width = 380
            .Height = 90
            .Location = New System.Drawing.Point(1110, 600)
            .Visible = True
        End With

        ' Kit bindingnavigator.
        With PDASyncKitBindingNavigator
            .BindingSource = PDASyncKitBindingSource
            .Height = 25
            .Width = 200
            .Dock = System.Windows.Forms.DockStyle.None
            .Location = New System.Drawing.Point(1120, 600)
            .Visible = True
            .BringToFront()
        End With

        ' Profile Datagrid
        With PDASyncProfileDataGridView
            .DataSource = PDASyncProfileBindingSource
            .Width = 380
            .Height = 90
            .Location = New System.Drawing.Point(1110, 690)
            .Visible = True
        End With

        ' Profile BindingNavigator
        With PDASyncProfileBindingNavigator
            .BindingSource = PDASyncProfileBindingSource
            .Height = 25
            .Width = 200
            .Dock = System.Windows.Forms.DockStyle.None
            .Location = New System.Drawing.Point(1120, 690)
            .Visible = True
            .BringToFront()
        End With

        ' Profile Computer Datagrid
        With PDASyncProfileComputerDataGridView
            .DataSource = PDASyncProfileComputerBindingSource
            .Width = 380
            .Height = 90
            .Location = New System.Drawing.Point(1110, 780)
            .Visible = True
        End With

        ' Profile Computer BindingNavigator
        With PDASyncProfileComputerBindingNavigator
            .BindingSource = PDASyncProfileComputerBindingSource
            .Height = 25
            .Width = 200
            .Dock = System.Windows.Forms.DockStyle.None
            .Location = New System.Drawing.Point(1120, 780)
            .Visible = True
            .BringToFront()
        End With

        ' RowCount includes the grid's new-row placeholder while adding rows is allowed, so a
        ' count of 3 means two real sites, the fewest worth sorting.
        If PDASyncSiteDataGridView.RowCount > 2 Then
            ' Sorting a bound grid sorts the site binding source, so the list box order changes
            ' too; this needs a column named DiveNumber in DiveSite.
            PDASyncSiteDataGridView.Sort(PDASyncSiteDataGridView.Columns("DiveNumber"), System.ComponentModel.ListSortDirection.Ascending)
        End If

    End Sub

    Public Sub DoSaveToPDA()

    End Sub

End Module
