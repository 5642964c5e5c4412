' Handles the form's import from dive computer databases and the import panel's unit labels. A
' chosen file, or a Suunto user name, leads through DoImportTabClear into DoConnectImportDatabase,
' which runs ImportLogData and DoImportRefresh. Picking a dive in ImportListBox shows its profile
' and enables ImportButton1. Either import button ends in DoImportDive, which sends aComputerMake
' to one Calcs importer and then commits the profile and site sources. Once the handle exists,
' bindings added to import labels apply their own FormatString, and each pair of unit labels keeps
' its partner converted, using aImportUnitConverting and aImportLabelsResetting as shared guards.
Partial Public Class Form1

#Region "Import From Dive Computer Databases"

    ' Set while one unit label writes its partner, so the partner does not write back.
    Private aImportUnitConverting As Boolean
    ' Set while the labels take values from code (the designer's, DoImportTabClear's resets): such a
    ' value reaches the partner as it is, not converted as if it had been read.
    Friend aImportLabelsResetting As Boolean = True

    Private Sub DatabaseLocationButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DatabaseLocationButton.Click

        ' The path goes into My.Settings before the connect is tried, so a file that then fails to
        ' open is still the stored import path.
        OpenFileDialog.FileName = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        OpenFileDialog.Filter = "All Files (*.*) | *.*"
        If OpenFileDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            aImportFileName = OpenFileDialog.FileName
            My.Settings.aImportFilePath = aImportFileName
            DoImportTabClear()
            DoConnectImportDatabase()
        End If

    End Sub

    ''' <summary>
    ''' Opens aImportFileName with the importer of aComputerMake, as Form1_Load does; a file that
    ''' does not open shows the same message and the program goes on.
    ''' </summary>
    Private Sub DoConnectImportDatabase()

        ' If ImportLogData or DoImportRefresh throws, the message shows and the lines after it are
        ' skipped, so ImportListBox and the user name labels keep the state they had.
        Try
            ImportLogData()
            DoImportRefresh()
            ImportListBox.Enabled = True
            ' Only Suunto turns the user name labels on; for other makes this leaves them as they
            ' were and does not turn them off.
            If aComputerMake = "Suunto" Then
                UserNameLabelLabel.Enabled = True
                UserNameLabel.Enabled = True
            End If
        Catch ex As Exception
            MessageBox.Show("An Error Has Occured Loading Import Database" & System.Environment.NewLine &
                          "Check Correct Path is in the Import Section", "Error Loading Database", MessageBoxButtons.OK, MessageBoxIcon.Question)
        End Try

    End Sub

    Private Sub DiveComputerMakesComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DiveComputerMakesComboBox.SelectedIndexChanged
        ' Selections made while the combo lacks focus, such as those set from code, leave
        ' aComputerMake and the stored setting untouched.
        If DiveComputerMakesComboBox.Focused Then
            aComputerMake = DiveComputerMakesComboBox.Text
            My.Settings.DiveComputerManufacturer = aComputerMake
            DoImportTabClear()
            ' Nothing here reconnects. The file is opened with the new make's importer only by a
            ' later file pick or user name choice.
            If aComputerMake = "Suunto" Then
                UserNameLabelLabel.Enabled = True
                UserNameLabel.Enabled = True
            End If
        End If
    End Sub

    Private Sub DiveComputerModelComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DiveComputerModelComboBox.SelectedIndexChanged
        If DiveComputerModelComboBox.Focused Then
            aComputerModel = DiveComputerModelComboBox.Text
            My.Settings.DiveComputerModel = aComputerModel
            ' Of all the makes, only Mares acts on a model change, through CalcsIRIS.DoComputerID.
            If aComputerMake = "Mares" Then CalcsIRIS.DoComputerID()
        End If
    End Sub

    Private Sub UserNameLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UserNameLabel.Click
        If SuuntoUserNameChoiceDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            aDatabaseUserName = SuuntoUserNameChoiceDialog.SuuntoUserNameComboBox.Text
            ' The name is taken from the dialog's combo text and the ID from the current row of
            ' SuuntoUserNamesBindingSource, read late-bound by its column name. Both are stored as
            ' a pair before the database is reopened.
            aSuuntoUserID = SuuntoUserNamesBindingSource.Current("UserID").ToString
            My.Settings.DatabaseUserName = aDatabaseUserName
            My.Settings.SuuntoUserID = aSuuntoUserID
            UserNameLabel.Text = aDatabaseUserName
            ' The dive list is filtered on aSuuntoUserID when the database connects.
            DoImportTabClear()
            DoConnectImportDatabase()
        End If
    End Sub

    Private Sub ImportListBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportListBox.SelectedIndexChanged
        ' Only a selection made by the user shows the profile and enables ImportButton1, so no
        ' dive can be imported before one has been chosen.
        If ImportListBox.Focused Then
            DoImportlogProfile()
            ImportButton1.Enabled = True
        End If
    End Sub

    ' Import 1 brings the chosen dive into the log that is open.
    Private Sub ImportButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportButton1.Click
        ' Only a click that has given the button focus starts the import.
        If ImportButton1.Focused Then
            DoImportDive()
        End If
    End Sub

    ' Import 2 adds a new log as NewLogButton does on the site panel, where alone that button is
    ' enabled, and brings the chosen dive into it.
    Private Sub ImportButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportButton2.Click
        If ImportButton2.Focused Then
            ' When DoNewLog returns False, no log was added and no dive is imported.
            If DoNewLog() Then DoImportDive()
        End If
    End Sub

    ' Pushes the chosen dive into the import labels again, now with their formats.
    Private Sub DoImportRefresh()
        ' ResetCurrentItem makes the controls bound to the chosen dive read it again, now through
        ' ImportLabelBinding_Format. When the list is not bound to a BindingSource, for example
        ' before any connect, nothing happens.
        If TypeOf ImportListBox.DataSource Is BindingSource Then CType(ImportListBox.DataSource, BindingSource).ResetCurrentItem()
    End Sub

    ''' <summary>
    ''' Same mapping of makes to importers as ImportLogData and DoImportlogProfile.
    ''' </summary>
    Private Sub DoImportDive()

        ' The labels are refreshed before any importer runs.
        DoImportRefresh()

        ' Oceanic, Aeris and Sherwood share one importer. Each make matches at most one of the
        ' blocks below. An unknown make matches none, yet the sources are still committed and both
        ' flags are still set.
        If aComputerMake = "Oceanic" Or aComputerMake = "Aeris" Or aComputerMake = "Sherwood" Then
            CalcsOceanLog.DoImportValues()
            CalcsOceanLog.DoImportComputerProfile()
        End If

        If aComputerMake = "Suunto" Then
            CalcsSuunto.DoImportValues()
            CalcsSuunto.DoImportComputerProfile()
        End If

        If aComputerMake = "Mares" Then
            CalcsIRIS.DoImportValues()
            CalcsIRIS.DoImportComputerProfile()
        End If

        If aComputerMake = "UWATEC" Then
            CalcsSmartTRAK.DoImportValues()
            CalcsSmartTRAK.DoImportComputerProfile()
        End If

        ' EndEdit takes in the values the importers wrote into bound controls (WriteBackBindingSource).
        DiveProfileBindingSource.EndEdit()
        DiveSiteBindingSource.EndEdit()
        ' Both flags are set whether or not an importer matched.
        aDatabaseHasChanged = True
        aLogFileChanged = True

    End Sub

#End Region

#Region "Import Unit Labels"

    ' Mono's Binding does not apply FormatString, which the importers set on the labels they
    ' bind (HH:mm, dd/MM/yyyy, 0.0); each binding added to an import label applies it itself.
    Private Sub Form1_Imports_HandleCreated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.HandleCreated
        ' Values written before this point, by the designer, are copied to the partner label
        ' unconverted. From here on, label changes are converted.
        aImportLabelsResetting = False
        ' The Format handler reaches only bindings added after this walk, because it is attached
        ' when a label's DataBindings collection reports an Add.
        DoImportLabelBindings(ImportPanel)
        ' Removing before adding keeps a single handler if the handle is created again. The same
        ' pattern is used in DoImportLabelBindings and ImportLabelBindings_CollectionChanged.
        RemoveHandler SmartTRAKDataGridView.DataBindingComplete, AddressOf SmartTRAKDataGridView_DataBindingComplete
        AddHandler SmartTRAKDataGridView.DataBindingComplete, AddressOf SmartTRAKDataGridView_DataBindingComplete
    End Sub

    ' Mono's DataGridView makes no column for a Byte() field; the SmartTRAK decoders read the
    ' Log and Profile cells of the current row, and other cells by their place in the Dives table,
    ' so the two go in at their own places once the grid has made the others.
    Private Sub SmartTRAKDataGridView_DataBindingComplete(ByVal sender As System.Object, ByVal e As DataGridViewBindingCompleteEventArgs)
        ' Each column is inserted at its ordinal in the Dives table, so its grid index matches the
        ' table's. For example, a Log column at ordinal 3 goes to grid index 3. The Contains check
        ' keeps a rebind that already has the columns from adding them twice.
        For Each aName As String In New String() {"Log", "Profile"}
            If Not SmartTRAKDataGridView.Columns.Contains(aName) Then
                SmartTRAKDataGridView.Columns.Insert(CalcsSmartTRAK.SmartTRAKDataSet.Dives.Columns(aName).Ordinal, New DataGridViewTextBoxColumn With {.Name = aName, .DataPropertyName = aName})
            End If
        Next
    End Sub

    Private Sub DoImportLabelBindings(ByVal aParent As Control)
        For Each aControl As Control In aParent.Controls
            ' Labels inside containers are reached too, because the walk recurses into every child
            ' control whether or not it is a label.
            If TypeOf aControl Is Label Then
                RemoveHandler aControl.DataBindings.CollectionChanged, AddressOf ImportLabelBindings_CollectionChanged
                AddHandler aControl.DataBindings.CollectionChanged, AddressOf ImportLabelBindings_CollectionChanged
            End If
            DoImportLabelBindings(aControl)
        Next
    End Sub

    Private Sub ImportLabelBindings_CollectionChanged(ByVal sender As System.Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        If e.Action = System.ComponentModel.CollectionChangeAction.Add Then
            RemoveHandler CType(e.Element, Binding).Format, AddressOf ImportLabelBinding_Format
            AddHandler CType(e.Element, Binding).Format, AddressOf ImportLabelBinding_Format
        End If
    End Sub

    Private Sub ImportLabelBinding_Format(ByVal sender As System.Object, ByVal e As ConvertEventArgs)
        ' Formatting applies only when the binding has a FormatString and the value is
        ' IFormattable, such as a Double or a DateTime. For example, 12.345 with "0.0" becomes
        ' "12.3". DBNull is not IFormattable, so it passes through unchanged. The Nothing provider
        ' means the current culture is used.
        If CType(sender, Binding).FormatString <> "" AndAlso TypeOf e.Value Is IFormattable Then
            e.Value = CType(e.Value, IFormattable).ToString(CType(sender, Binding).FormatString, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Each importer fills one unit of a pair; this writes the other, value x aFactor + aOffset.
    ''' </summary>
    Private Sub DoImportUnit(ByVal aFrom As Label, ByVal aTo As Label, ByVal aFactor As Double, ByVal aOffset As Double, ByVal aFormat As String)
        ' Text that is not numeric, such as empty text, leaves the partner alone. The flag stops
        ' the partner's own TextChanged, which calls this in reverse, from writing back and
        ' reformatting the label that started the change.
        If aImportUnitConverting Or Not IsNumeric(aFrom.Text) Then Exit Sub
        aImportUnitConverting = True
        ' Example: 20 °C gives 20 × 9/5 + 32 = 68, shown as "68". 68 °F gives 68 × 5/9 − 160/9 =
        ' 20, shown as "20.0". While aImportLabelsResetting is set, the text is copied as it
        ' stands.
        aTo.Text = If(aImportLabelsResetting, aFrom.Text, Format(CDbl(aFrom.Text) * aFactor + aOffset, aFormat))
        aImportUnitConverting = False
    End Sub

    Private Sub ImportAirCTempLabel_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportAirCTempLabel.TextChanged
        ' Fahrenheit is shown in whole degrees and Celsius to one decimal. The two factors and
        ' offsets are exact inverses of each other.
        DoImportUnit(ImportAirCTempLabel, ImportAirFTempLabel, 9 / 5, 32, "0")
    End Sub

    Private Sub ImportAirFTempLabel_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportAirFTempLabel.TextChanged
        DoImportUnit(ImportAirFTempLabel, ImportAirCTempLabel, 5 / 9, -32 * 5 / 9, "0.0")
    End Sub

    Private Sub ImportSurfaceCTempLabel_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportSurfaceCTempLabel.TextChanged
        DoImportUnit(ImportSurfaceCTempLabel, ImportSurfaceFTempLabel, 9 / 5, 32, "0")
    End Sub

    Private Sub ImportSurfaceFTempLabel_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportSurfaceFTempLabel.TextChanged
        DoImportUnit(ImportSurfaceFTempLabel, ImportSurfaceCTempLabel, 5 / 9, -32 * 5 / 9, "0.0")
    End Sub

    Private Sub ImportBottomCTempLabel_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportBottomCTempLabel.TextChanged
        DoImportUnit(ImportBottomCTempLabel, ImportBottomFTempLabel, 9 / 5, 32, "0")
    End Sub

    Private Sub ImportBottomFTempLabel_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportBottomFTempLabel.TextChanged
        DoImportUnit(ImportBottomFTempLabel, ImportBottomCTempLabel, 5 / 9, -32 * 5 / 9, "0.0")
    End Sub

    Private Sub ImportMaxDepthMLabel_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportMaxDepthMLabel.TextChanged
        ' 30 m gives 98.43 ft, shown as "98". 100 ft gives 30.48 m, shown as "30.5".
        DoImportUnit(ImportMaxDepthMLabel, ImportMaxDepthFLabel, 3.280839895013123, 0, "0")
    End Sub

    Private Sub ImportMaxDepthFLabel_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportMaxDepthFLabel.TextChanged
        DoImportUnit(ImportMaxDepthFLabel, ImportMaxDepthMLabel, 1 / 3.280839895013123, 0, "0.0")
    End Sub

    Private Sub ImportStartBARLabel1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportStartBARLabel1.TextChanged
        ' 200 bar divided by 0.068947573 is 2900.75 psi, shown as "2901". 3000 psi gives 206.84
        ' bar, shown as "206.8". The same factor serves all three tanks below.
        DoImportUnit(ImportStartBARLabel1, ImportStartPSILabel1, 1 / 0.068947573, 0, "0")
    End Sub

    Private Sub ImportStartPSILabel1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportStartPSILabel1.TextChanged
        DoImportUnit(ImportStartPSILabel1, ImportStartBARLabel1, 0.068947573, 0, "0.0")
    End Sub

    Private Sub ImportStartBARLabel2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportStartBARLabel2.TextChanged
        DoImportUnit(ImportStartBARLabel2, ImportStartPSILabel2, 1 / 0.068947573, 0, "0")
    End Sub

    Private Sub ImportStartPSILabel2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportStartPSILabel2.TextChanged
        DoImportUnit(ImportStartPSILabel2, ImportStartBARLabel2, 0.068947573, 0, "0.0")
    End Sub

    Private Sub ImportStartBARLabel3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportStartBARLabel3.TextChanged
        DoImportUnit(ImportStartBARLabel3, ImportStartPSILabel3, 1 / 0.068947573, 0, "0")
    End Sub

    Private Sub ImportStartPSILabel3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportStartPSILabel3.TextChanged
        DoImportUnit(ImportStartPSILabel3, ImportStartBARLabel3, 0.068947573, 0, "0.0")
    End Sub

    Private Sub ImportEndBARLabel1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportEndBARLabel1.TextChanged
        DoImportUnit(ImportEndBARLabel1, ImportEndPSILabel1, 1 / 0.068947573, 0, "0")
    End Sub

    Private Sub ImportEndPSILabel1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportEndPSILabel1.TextChanged
        DoImportUnit(ImportEndPSILabel1, ImportEndBARLabel1, 0.068947573, 0, "0.0")
    End Sub

    Private Sub ImportEndBARLabel2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportEndBARLabel2.TextChanged
        DoImportUnit(ImportEndBARLabel2, ImportEndPSILabel2, 1 / 0.068947573, 0, "0")
    End Sub

    Private Sub ImportEndPSILabel2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportEndPSILabel2.TextChanged
        DoImportUnit(ImportEndPSILabel2, ImportEndBARLabel2, 0.068947573, 0, "0.0")
    End Sub

    Private Sub ImportEndBARLabel3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportEndBARLabel3.TextChanged
        DoImportUnit(ImportEndBARLabel3, ImportEndPSILabel3, 1 / 0.068947573, 0, "0")
    End Sub

    Private Sub ImportEndPSILabel3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportEndPSILabel3.TextChanged
        DoImportUnit(ImportEndPSILabel3, ImportEndBARLabel3, 0.068947573, 0, "0.0")
    End Sub

    ' The *Val labels hold the database's own value; they feed the shown label one way.
    Private Sub ImportStartBARLabel1Val_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportStartBARLabel1Val.TextChanged
        ' Writing the BAR label raises its TextChanged, which fills the PSI partner, so one
        ' database value fills both units. 207 is shown as "207.0".
        If IsNumeric(ImportStartBARLabel1Val.Text) Then ImportStartBARLabel1.Text = Format(CDbl(ImportStartBARLabel1Val.Text), "0.0")
    End Sub

    Private Sub ImportEndBARLabel1Val_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportEndBARLabel1Val.TextChanged
        If IsNumeric(ImportEndBARLabel1Val.Text) Then ImportEndBARLabel1.Text = Format(CDbl(ImportEndBARLabel1Val.Text), "0.0")
    End Sub

    Private Sub ImportFO2_Label1Val_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportFO2_Label1Val.TextChanged
        ' The "0" format rounds to a whole number, so 32.4 is shown as "32".
        If IsNumeric(ImportFO2_Label1Val.Text) Then ImportFO2_Label1.Text = Format(CDbl(ImportFO2_Label1Val.Text), "0")
    End Sub

    ''' <summary>
    ''' Bottom time is held in seconds by Suunto and in minutes by the others: 2520 s or 42 min
    ''' shows as 00:42.
    ''' </summary>
    Private Sub ImportBottomTimeLabelVal_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportBottomTimeLabelVal.TextChanged
        ' The computed hours, minutes and total seconds are kept in the form's fields as well as
        ' shown. For a non-Suunto make, 95 minutes becomes 5700 s, which is 1 hour and 95 − 60 =
        ' 35 minutes, shown as "01:35". Leftover seconds are dropped, so 2550 s is also shown as
        ' "00:42".
        If IsNumeric(ImportBottomTimeLabelVal.Text) Then
            aTotalBottomTimeSeconds = CDbl(ImportBottomTimeLabelVal.Text)
            If aComputerMake <> "Suunto" Then aTotalBottomTimeSeconds = aTotalBottomTimeSeconds * 60
            aBottomTimeHours = Fix((aTotalBottomTimeSeconds / 60) / 60)
            aBottomTimeMinutes = Fix(aTotalBottomTimeSeconds / 60) - (aBottomTimeHours * 60)
            ImportBottomTimeLabel.Text = Format(aBottomTimeHours, "00") & ":" & Format(aBottomTimeMinutes, "00")
        End If
    End Sub

    ' The surface interval is held in seconds: 5400 shows as 01:30.
    Private Sub ImportSILabelVal_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportSILabelVal.TextChanged
        If IsNumeric(ImportSILabelVal.Text) Then
            aTotalSISeconds = CDbl(ImportSILabelVal.Text)
            ' Fix truncates, so 3599 s is shown as "00:59". Hours of 100 or more need three digits
            ' under "00", so 360000 s is shown as "100:00".
            aSIHours = Fix((aTotalSISeconds / 60) / 60)
            aSIMinutes = Fix(aTotalSISeconds / 60) - (aSIHours * 60)
            ImportSILabel.Text = Format(aSIHours, "00") & ":" & Format(aSIMinutes, "00")
        End If
    End Sub

#End Region

End Class
