' Loads six Access database files into typed datasets held at module level, saves them back, and
' works out the next dive log number. DoConnectDatabase fills each dataset from its stored file
' path and assigns each adapter to its database's table adapter manager. DoSaveDatabase relies on
' those assignments, because each manager's UpdateAll writes only through the adapters it holds.
' If loading fails, the error path calls the save routine before closing Form1, so the two
' routines share the datasets, adapters and managers. DoLastLogNumber reads the rows shown in
' DiveSiteDataGridView and shows the next log number on Form1.
Partial Module Calcs
#Region "Connect To Database"

    ''' <summary>
    ''' Loads the databases in a fixed order: Buddy, Club, Site, Training, Kit, then DiveLogs.
    ''' Before each group it stores the group's name in aConnectingDatabaseName and points On Error
    ''' at that group's own handler, so a failing Fill reports the database being read. On success
    ''' it also shows the log file's name on Form1.
    ''' </summary>
    Sub DoConnectDatabase()

PleaseTryAgain1:

        aConnectingDatabaseName = "BuddyDetails"

        On Error GoTo CouldNotConnect1

        ' Clearing first stops rows from an earlier load staying mixed with rows from the current
        ' file when this routine runs again.
        A_BuddyACCESSDatabaseDataSet.Clear()
        ' The connection string is rebuilt on every call from the Jet 4.0 OLE DB provider and
        ' aBuddyFileName, so the adapter reads whatever path the variable holds now.
        BuddyDetailsTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & aBuddyFileName

        ' Fill runs the adapter's select query against that file; a missing or unreadable file
        ' raises the error that jumps to CouldNotConnect1.
        BuddyDetailsTableAdapter.Fill(A_BuddyACCESSDatabaseDataSet.BuddyDetails)
        ' Assigning the adapter to the manager lets UpdateAll in DoSaveDatabase write this table
        ' back; a table whose adapter is not assigned is not written by that manager.
        BuddyTabelAdapterManager.BuddyDetailsTableAdapter = BuddyDetailsTableAdapter


PleaseTryAgain2:
        ' Each later section sets the name first and then switches the handler, so the error text
        ' matches the section that failed.
        aConnectingDatabaseName = "Club"

        On Error GoTo CouldNotConnect2

        A_ClubACCESSDatabaseDataSet.Clear()
        ClubDetailsTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & aClubFileName

        ClubDetailsTableAdapter.Fill(A_ClubACCESSDatabaseDataSet.ClubDetails)
        ClubTabelAdapterManager.ClubDetailsTableAdapter = ClubDetailsTableAdapter


PleaseTryAgain3:
        aConnectingDatabaseName = "Site"

        On Error GoTo CouldNotConnect3

        A_SiteACCESSDatabaseDataSet.Clear()
        SiteDetailsTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & aSiteFileName

        SiteDetailsTableAdapter.Fill(A_SiteACCESSDatabaseDataSet.SiteDetails)
        SiteTabelAdapterManager.SiteDetailsTableAdapter = SiteDetailsTableAdapter


PleaseTryAgain4:
        aConnectingDatabaseName = "Training"

        On Error GoTo CouldNotConnect4

        ' One dataset holds all the training tables, so it is cleared once here and every adapter
        ' up to the Kit section reads the same aTrainingFileName. A failure anywhere in that span
        ' is reported as Training.
        A_TrainingRecordACCESSDatabaseDataSet.Clear()
        UserDetailsTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & aTrainingFileName

        UserDetailsTableAdapter.Fill(A_TrainingRecordACCESSDatabaseDataSet.UserDetails)
        A_TrainingRecordACCESSDatabaseTabelAdapterManager.UserDetailsTableAdapter = UserDetailsTableAdapter


        QualificationTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & aTrainingFileName

        QualificationTableAdapter.Fill(A_TrainingRecordACCESSDatabaseDataSet.BuddyQual)
        A_TrainingRecordACCESSDatabaseTabelAdapterManager.BuddyQualTableAdapter = QualificationTableAdapter


        QualTypeTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & aTrainingFileName

        QualTypeTableAdapter.Fill(A_TrainingRecordACCESSDatabaseDataSet.QualType)
        A_TrainingRecordACCESSDatabaseTabelAdapterManager.QualTypeTableAdapter = QualTypeTableAdapter

        ' Four families of training tables follow, each with the same six suffixes, and every
        ' table is filled and assigned the same way. A new table needs a connection string, a Fill
        ' and a manager assignment here, plus an EndEdit in DoSaveDatabase if it has a binding
        ' source.
        TrainingCheckBox_RecTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & aTrainingFileName

        TrainingCheckBox_RecTableAdapter.Fill(A_TrainingRecordACCESSDatabaseDataSet.TrainingCheckBox_Rec)
        A_TrainingRecordACCESSDatabaseTabelAdapterManager.TrainingCheckBox_RecTableAdapter = TrainingCheckBox_RecTableAdapter

        TrainingCheckBox_ProTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & aTrainingFileName

        TrainingCheckBox_ProTableAdapter.Fill(A_TrainingRecordACCESSDatabaseDataSet.TrainingCheckBox_Pro)
        A_TrainingRecordACCESSDatabaseTabelAdapterManager.TrainingCheckBox_ProTableAdapter = TrainingCheckBox_ProTableAdapter

        TrainingCheckBox_TecTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & aTrainingFileName

        TrainingCheckBox_TecTableAdapter.Fill(A_TrainingRecordACCESSDatabaseDataSet.TrainingCheckBox_Tec)
        A_TrainingRecordACCESSDatabaseTabelAdapterManager.TrainingCheckBox_TecTableAdapter = TrainingCheckBox_TecTableAdapter

        TrainingCheckBox_CavTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & aTrainingFileName

        TrainingCheckBox_CavTableAdapter.Fill(A_TrainingRecordACCESSDatabaseDataSet.TrainingCheckBox_Cav)
        A_TrainingRecordACCESSDatabaseTabelAdapterManager.TrainingCheckBox_CavTableAdapter = TrainingCheckBox_CavTableAdapter

        TrainingCheckBox_ComTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & aTrainingFileName

        TrainingCheckBox_ComTableAdapter.Fill(A_TrainingRecordACCESSDatabaseDataSet.TrainingCheckBox_Com)
        A_TrainingRecordACCESSDatabaseTabelAdapterManager.TrainingCheckBox_ComTableAdapter = TrainingCheckBox_ComTableAdapter

        TrainingCheckBox_SpecTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & aTrainingFileName

        TrainingCheckBox_SpecTableAdapter.Fill(A_TrainingRecordACCESSDatabaseDataSet.TrainingCheckBox_Spec)
        A_TrainingRecordACCESSDatabaseTabelAdapterManager.TrainingCheckBox_SpecTableAdapter = TrainingCheckBox_SpecTableAdapter


        TrainingCertificateNumber_RecTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & aTrainingFileName

        TrainingCertificateNumber_RecTableAdapter.Fill(A_TrainingRecordACCESSDatabaseDataSet.TrainingCertificateNumber_Rec)
        A_TrainingRecordACCESSDatabaseTabelAdapterManager.TrainingCertificateNumber_RecTableAdapter = TrainingCertificateNumber_RecTableAdapter

        TrainingCertificateNumber_ProTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & aTrainingFileName

        TrainingCertificateNumber_ProTableAdapter.Fill(A_TrainingRecordACCESSDatabaseDataSet.TrainingCertificateNumber_Pro)
        A_TrainingRecordACCESSDatabaseTabelAdapterManager.TrainingCertificateNumber_ProTableAdapter = TrainingCertificateNumber_ProTableAdapter

        TrainingCertificateNumber_TecTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & aTrainingFileName

        TrainingCertificateNumber_TecTableAdapter.Fill(A_TrainingRecordACCESSDatabaseDataSet.TrainingCertificateNumber_Tec)
        A_TrainingRecordACCESSDatabaseTabelAdapterManager.TrainingCertificateNumber_TecTableAdapter = TrainingCertificateNumber_TecTableAdapter

        TrainingCertificateNumber_CavTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & aTrainingFileName

        TrainingCertificateNumber_CavTableAdapter.Fill(A_TrainingRecordACCESSDatabaseDataSet.TrainingCertificateNumber_Cav)
        A_TrainingRecordACCESSDatabaseTabelAdapterManager.TrainingCertificateNumber_CavTableAdapter = TrainingCertificateNumber_CavTableAdapter

        TrainingCertificateNumber_ComTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & aTrainingFileName

        TrainingCertificateNumber_ComTableAdapter.Fill(A_TrainingRecordACCESSDatabaseDataSet.TrainingCertificateNumber_Com)
        A_TrainingRecordACCESSDatabaseTabelAdapterManager.TrainingCertificateNumber_ComTableAdapter = TrainingCertificateNumber_ComTableAdapter

        TrainingCertificateNumber_SpecTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & aTrainingFileName

        TrainingCertificateNumber_SpecTableAdapter.Fill(A_TrainingRecordACCESSDatabaseDataSet.TrainingCertificateNumber_Spec)
        A_TrainingRecordACCESSDatabaseTabelAdapterManager.TrainingCertificateNumber_SpecTableAdapter = TrainingCertificateNumber_SpecTableAdapter

        TrainingCheckBoxLabel_RecTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & aTrainingFileName

        TrainingCheckBoxLabel_RecTableAdapter.Fill(A_TrainingRecordACCESSDatabaseDataSet.TrainingCheckBoxLabel_Rec)
        A_TrainingRecordACCESSDatabaseTabelAdapterManager.TrainingCheckBoxLabel_RecTableAdapter = TrainingCheckBoxLabel_RecTableAdapter

        TrainingCheckBoxLabel_ProTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & aTrainingFileName

        TrainingCheckBoxLabel_ProTableAdapter.Fill(A_TrainingRecordACCESSDatabaseDataSet.TrainingCheckBoxLabel_Pro)
        A_TrainingRecordACCESSDatabaseTabelAdapterManager.TrainingCheckBoxLabel_ProTableAdapter = TrainingCheckBoxLabel_ProTableAdapter

        TrainingCheckBoxLabel_TecTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & aTrainingFileName

        TrainingCheckBoxLabel_TecTableAdapter.Fill(A_TrainingRecordACCESSDatabaseDataSet.TrainingCheckBoxLabel_Tec)
        A_TrainingRecordACCESSDatabaseTabelAdapterManager.TrainingCheckBoxLabel_TecTableAdapter = TrainingCheckBoxLabel_TecTableAdapter

        TrainingCheckBoxLabel_CavTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & aTrainingFileName

        TrainingCheckBoxLabel_CavTableAdapter.Fill(A_TrainingRecordACCESSDatabaseDataSet.TrainingCheckBoxLabel_Cav)
        A_TrainingRecordACCESSDatabaseTabelAdapterManager.TrainingCheckBoxLabel_CavTableAdapter = TrainingCheckBoxLabel_CavTableAdapter

        TrainingCheckBoxLabel_ComTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & aTrainingFileName

        TrainingCheckBoxLabel_ComTableAdapter.Fill(A_TrainingRecordACCESSDatabaseDataSet.TrainingCheckBoxLabel_Com)
        A_TrainingRecordACCESSDatabaseTabelAdapterManager.TrainingCheckBoxLabel_ComTableAdapter = TrainingCheckBoxLabel_ComTableAdapter

        TrainingCheckBoxLabel_SpecTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & aTrainingFileName

        TrainingCheckBoxLabel_SpecTableAdapter.Fill(A_TrainingRecordACCESSDatabaseDataSet.TrainingCheckBoxLabel_Spec)
        A_TrainingRecordACCESSDatabaseTabelAdapterManager.TrainingCheckBoxLabel_SpecTableAdapter = TrainingCheckBoxLabel_SpecTableAdapter


        TrainingDate_RecTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & aTrainingFileName

        TrainingDate_RecTableAdapter.Fill(A_TrainingRecordACCESSDatabaseDataSet.TrainingDate_Rec)
        A_TrainingRecordACCESSDatabaseTabelAdapterManager.TrainingDate_RecTableAdapter = TrainingDate_RecTableAdapter


        TrainingDate_ProTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & aTrainingFileName

        TrainingDate_ProTableAdapter.Fill(A_TrainingRecordACCESSDatabaseDataSet.TrainingDate_Pro)
        A_TrainingRecordACCESSDatabaseTabelAdapterManager.TrainingDate_ProTableAdapter = TrainingDate_ProTableAdapter

        TrainingDate_TecTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & aTrainingFileName

        TrainingDate_TecTableAdapter.Fill(A_TrainingRecordACCESSDatabaseDataSet.TrainingDate_Tec)
        A_TrainingRecordACCESSDatabaseTabelAdapterManager.TrainingDate_TecTableAdapter = TrainingDate_TecTableAdapter

        TrainingDate_CavTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & aTrainingFileName

        TrainingDate_CavTableAdapter.Fill(A_TrainingRecordACCESSDatabaseDataSet.TrainingDate_Cav)
        A_TrainingRecordACCESSDatabaseTabelAdapterManager.TrainingDate_CavTableAdapter = TrainingDate_CavTableAdapter

        TrainingDate_ComTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & aTrainingFileName

        TrainingDate_ComTableAdapter.Fill(A_TrainingRecordACCESSDatabaseDataSet.TrainingDate_Com)
        A_TrainingRecordACCESSDatabaseTabelAdapterManager.TrainingDate_ComTableAdapter = TrainingDate_ComTableAdapter

        TrainingDate_SpecTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & aTrainingFileName

        TrainingDate_SpecTableAdapter.Fill(A_TrainingRecordACCESSDatabaseDataSet.TrainingDate_Spec)
        A_TrainingRecordACCESSDatabaseTabelAdapterManager.TrainingDate_SpecTableAdapter = TrainingDate_SpecTableAdapter


        ' Kit types and kit details both come from aKitFileName and share one dataset, which is
        ' cleared before either Fill.
        aConnectingDatabaseName = "Kit"

        On Error GoTo CouldNotConnect5

        A_KitRecordACCESSDatabaseDataSet.Clear()
        KitTypeTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & aKitFileName

        KitTypeTableAdapter.Fill(A_KitRecordACCESSDatabaseDataSet.KitType)
        A_KitRecordACCESSDatabaseTabelAdapterManager.KitTypeTableAdapter = KitTypeTableAdapter


        KitDetailsTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & aKitFileName

        KitDetailsTableAdapter.Fill(A_KitRecordACCESSDatabaseDataSet.KitDetails)
        A_KitRecordACCESSDatabaseTabelAdapterManager.KitDetailsTableAdapter = KitDetailsTableAdapter


        aConnectingDatabaseName = "DiveLogs"

        On Error GoTo CouldNotConnect6

        A_LogACCESSDatabaseDataSet.Clear()


        ' DiveComputerMakes and DiveComputerModel are filled but not assigned to
        ' A_LogACCESSTabelAdapterManager, so that manager holds no adapter for them.
        DiveComputerMakesTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & aDataFileName
        DiveComputerMakesTableAdapter.Fill(A_LogACCESSDatabaseDataSet.DiveComputerMakes)

        DiveComputerModelTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & aDataFileName
        DiveComputerModelTableAdapter.Fill(A_LogACCESSDatabaseDataSet.DiveComputerModel)


        DiveSiteTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & aDataFileName
        DiveSiteTableAdapter.Fill(A_LogACCESSDatabaseDataSet.DiveSite)
        A_LogACCESSTabelAdapterManager.DiveSiteTableAdapter = DiveSiteTableAdapter

        DiveKitTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & aDataFileName
        DiveKitTableAdapter.Fill(A_LogACCESSDatabaseDataSet.DiveKit)
        A_LogACCESSTabelAdapterManager.DiveKitTableAdapter = DiveKitTableAdapter

        DiveKitNumberTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & aDataFileName
        DiveKitNumberTableAdapter.Fill(A_LogACCESSDatabaseDataSet.DiveKitNumber)
        A_LogACCESSTabelAdapterManager.DiveKitNumberTableAdapter = DiveKitNumberTableAdapter

        DiveKitLabelsTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & aDataFileName
        DiveKitLabelsTableAdapter.Fill(A_LogACCESSDatabaseDataSet.DiveKitLabels)
        A_LogACCESSTabelAdapterManager.DiveKitLabelsTableAdapter = DiveKitLabelsTableAdapter


        DiveProfileTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & aDataFileName
        DiveProfileTableAdapter.Fill(A_LogACCESSDatabaseDataSet.DiveProfile)
        A_LogACCESSTabelAdapterManager.DiveProfileTableAdapter = DiveProfileTableAdapter


        DiveProfileComputerTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & aDataFileName
        DiveProfileComputerTableAdapter.Fill(A_LogACCESSDatabaseDataSet.DiveProfileComputer)
        A_LogACCESSTabelAdapterManager.DiveProfileComputerTableAdapter = DiveProfileComputerTableAdapter

        DivePhotosTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & aDataFileName
        DivePhotosTableAdapter.Fill(A_LogACCESSDatabaseDataSet.DivePhotos)
        A_LogACCESSTabelAdapterManager.DivePhotosTableAdapter = DivePhotosTableAdapter


        ' Shows the file name without its folder and without its last four characters, which drops
        ' a dot and a three-letter extension. For example, "MyDives.mdb" has length 11, so
        ' Remove(7) leaves "MyDives". A name shorter than four characters makes Remove throw, and
        ' that error lands in the DiveLogs handler, which is still active.
        Dim DBName As String = FileIO.FileSystem.GetName(aDataFileName)

        Dim DBNamelength As Integer = DBName.Length
        Form1.DatabaseNameLabel.Text = DBName.Remove((DBNamelength) - 4)

        ' Leaving here keeps the successful path from falling through into the handler blocks
        ' below.
        Exit Sub

' The six handlers are identical except for their labels and variable names. Having one per
' section lets each On Error target follow the section being loaded, while aConnectingDatabaseName
' supplies the name in the message. The box offers only an OK button, so pressing it runs the
' save.
CouldNotConnect1:

        If MessageBox.Show("An Error Has Occured Loading " & aConnectingDatabaseName & " Database" & Environment.NewLine & "Dive Log Will Not Start Untill This Is Rectified", "Error Loading Database", MessageBoxButtons.OK, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.OK Then
            ' The save uses whichever adapters the managers hold at this point, including those
            ' assigned earlier in this call before the failure.
            DoSaveDatabase()
        End If

        ' Err.GetException turns the current Err state into an exception object, and its Message
        ' is shown in a second box after the general one.
        Dim myException1 As System.Exception = Err.GetException
        MsgBox(myException1.Message)
        ' Form1 is closed instead of being left open on partly loaded data, and Exit Sub stops
        ' execution from running on into the next handler.
        Form1.Close()
        Exit Sub

CouldNotConnect2:

        If MessageBox.Show("An Error Has Occured Loading " & aConnectingDatabaseName & " Database" & Environment.NewLine & "Dive Log Will Not Start Untill This Is Rectified", "Error Loading Database", MessageBoxButtons.OK, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.OK Then
            DoSaveDatabase()
        End If

        Dim myException2 As System.Exception = Err.GetException
        MsgBox(myException2.Message)
        Form1.Close()
        Exit Sub

CouldNotConnect3:

        If MessageBox.Show("An Error Has Occured Loading " & aConnectingDatabaseName & " Database" & Environment.NewLine & "Dive Log Will Not Start Untill This Is Rectified", "Error Loading Database", MessageBoxButtons.OK, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.OK Then
            DoSaveDatabase()
        End If

        Dim myException3 As System.Exception = Err.GetException
        MsgBox(myException3.Message)
        Form1.Close()
        Exit Sub

CouldNotConnect4:

        If MessageBox.Show("An Error Has Occured Loading " & aConnectingDatabaseName & " Database" & Environment.NewLine & "Dive Log Will Not Start Untill This Is Rectified", "Error Loading Database", MessageBoxButtons.OK, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.OK Then
            DoSaveDatabase()
        End If

        Dim myException4 As System.Exception = Err.GetException
        MsgBox(myException4.Message)
        Form1.Close()
        Exit Sub

CouldNotConnect5:

        If MessageBox.Show("An Error Has Occured Loading " & aConnectingDatabaseName & " Database" & Environment.NewLine & "Dive Log Will Not Start Untill This Is Rectified", "Error Loading Database", MessageBoxButtons.OK, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.OK Then
            DoSaveDatabase()
        End If

        Dim myException5 As System.Exception = Err.GetException
        MsgBox(myException5.Message)
        Form1.Close()
        Exit Sub

CouldNotConnect6:

        If MessageBox.Show("An Error Has Occured Loading " & aConnectingDatabaseName & " Database" & Environment.NewLine & "Dive Log Will Not Start Untill This Is Rectified", "Error Loading Database", MessageBoxButtons.OK, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.OK Then
            DoSaveDatabase()
        End If

        Dim myException6 As System.Exception = Err.GetException
        MsgBox(myException6.Message)
        Form1.Close()
        Exit Sub

    End Sub
    ''' <summary>
    ''' Writes pending edits back to the files. Form1.Validate first commits the value in the
    ''' focused control. Each BindingSource's EndEdit then moves its current row's pending edit into
    ''' the dataset, and each manager's UpdateAll then sends the dataset's inserts, updates and
    ''' deletes through its assigned adapters. Calling UpdateAll before EndEdit would leave the row
    ''' still being edited unsaved.
    ''' </summary>
    Sub DoSaveDatabase()

        Form1.Validate()
        BuddyDetailsBindingSource.EndEdit()
        ' Each database is saved right after its own binding sources are ended. This routine has
        ' no error handler, so a failing UpdateAll stops it and the databases after that one are
        ' not written.
        BuddyTabelAdapterManager.UpdateAll(A_BuddyACCESSDatabaseDataSet)

        ClubDetailsBindingSource.EndEdit()
        ClubTabelAdapterManager.UpdateAll(A_ClubACCESSDatabaseDataSet)

        SiteDetailsBindingSource.EndEdit()
        SiteTabelAdapterManager.UpdateAll(A_SiteACCESSDatabaseDataSet)


        ' UpdateAll below saves every changed row in the training dataset that has an assigned
        ' adapter, including tables whose binding source is not ended here, as long as their edits
        ' are already committed to the dataset.
        UserDetailsBindingSource.EndEdit()

        TrainingCheckBox_RecBindingSource.EndEdit()
        TrainingCheckBox_ProBindingSource.EndEdit()
        TrainingCheckBox_TecBindingSource.EndEdit()
        TrainingCheckBox_CavBindingSource.EndEdit()
        TrainingCheckBox_ComBindingSource.EndEdit()
        TrainingCheckBox_SpecBindingSource.EndEdit()


        TrainingCheckBoxLabel_RecBindingSource.EndEdit()
        TrainingCheckBoxLabel_ProBindingSource.EndEdit()
        TrainingCheckBoxLabel_TecBindingSource.EndEdit()
        TrainingCheckBoxLabel_CavBindingSource.EndEdit()
        TrainingCheckBoxLabel_ComBindingSource.EndEdit()
        TrainingCheckBoxLabel_SpecBindingSource.EndEdit()


        TrainingCertificateNumber_RecBindingSource.EndEdit()
        TrainingCertificateNumber_ProBindingSource.EndEdit()
        TrainingCertificateNumber_TecBindingSource.EndEdit()
        TrainingCertificateNumber_CavBindingSource.EndEdit()
        TrainingCertificateNumber_ComBindingSource.EndEdit()
        TrainingCertificateNumber_SpecBindingSource.EndEdit()

        TrainingDate_RecBindingSource.EndEdit()
        TrainingDate_ProBindingSource.EndEdit()
        TrainingDate_TecBindingSource.EndEdit()
        TrainingDate_CavBindingSource.EndEdit()
        TrainingDate_ComBindingSource.EndEdit()
        TrainingDate_SpecBindingSource.EndEdit()

        A_TrainingRecordACCESSDatabaseTabelAdapterManager.UpdateAll(A_TrainingRecordACCESSDatabaseDataSet)

        KitDetailsBindingSource.EndEdit()
        KitTypeBindingSource.EndEdit()
        A_KitRecordACCESSDatabaseTabelAdapterManager.UpdateAll(A_KitRecordACCESSDatabaseDataSet)

        DiveKitBindingSource.EndEdit()
        DiveKitNumberBindingSource.EndEdit()
        DiveKitLabelsBindingSource.EndEdit()
        DiveProfileBindingSource.EndEdit()
        DiveProfileComputerBindingSource.EndEdit()
        DivePhotosBindingSource.EndEdit()
        DiveSiteBindingSource.EndEdit()
        A_LogACCESSTabelAdapterManager.UpdateAll(A_LogACCESSDatabaseDataSet)

        ' The change flags are cleared only after every UpdateAll has returned, so if any save
        ' throws, the flags still show that changes are waiting to be saved.
        aLogFileChanged = False
        aBuddyFileChanged = False
        aClubFileChanged = False
        aSiteFileChanged = False
        aLogHasBeenDeleted = False
        aDatabaseHasChanged = False

    End Sub

    ''' <summary>
    ''' Works out the next log number from the last data row of DiveSiteDataGridView, stores it in
    ''' aLastDiveNumber and aNewDiveNumber, and shows it on Form1.NewLogButton. It reads the last
    ''' row in the grid's current order, so the result is the highest dive number only while the
    ''' grid lists logs in ascending order.
    ''' </summary>
    Sub DoLastLogNumber()

        aCount = DiveSiteDataGridView.RowCount

        ' Index RowCount - 2 skips that final blank row. For example, four logs give RowCount 5,
        ' so row 3 is read.
        ' With no logs yet only the blank row is present, so the last dive number is taken as 0.
        If aCount > 1 Then
            ' CInt throws on an empty cell or non-numeric text, and this routine has no error
            ' handler to catch that.
            aLastDiveNumber = CInt(DiveSiteDataGridView.Rows.Item(aCount - 2).Cells("DiveNumber").Value)
        Else
            aLastDiveNumber = 0
        End If

        ' For example, a last dive number of 57 gives 58, shown as "Add New Log  000058"; a number
        ' longer than six digits is shown in full.
        aNewDiveNumber = aLastDiveNumber + 1
        Form1.NewLogButton.Text = "Add New Log  " & Format(aNewDiveNumber, "000000") '"000000" sets the display to include leading zeros

    End Sub

#End Region

End Module
