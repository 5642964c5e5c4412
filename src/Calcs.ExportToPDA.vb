' Copies the currently selected dive from the main log grids into the PDA sync data set, then
' saves it. DoExportToPDA first clears the sync computer-sample grid and then adds one sync row
' for each sample row of the source computer grid. It then overwrites the current row of the sync
' profile, kit and site grids, field by field, from the current rows of the matching source grids.
' Source grids are reached through DiveLogVariables and targets through CalcsPDA, and every value
' moves by named cell, so both column sets must keep the names used here. Form1's progress bar
' follows the delete and copy loops, and nothing reaches the database until the final UpdateAll.
Imports System.Math
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Data.SqlServerCe


Imports System.Environment
Imports System.Security.Permissions

Imports System.Windows.Forms

Partial Module Calcs

#Region "Pocket Access"

    ''' <summary>
    ''' Needs each source grid in DiveLogVariables to have a current row on the dive being exported,
    ''' and each sync grid in CalcsPDA to have a current row; otherwise a CurrentRow lookup below
    ''' throws. The loop counter and progress values are kept in shared DiveLogVariables fields
    ''' rather than locals, so other code can see them after the method ends.
    ''' </summary>
    Public Sub DoExportToPDA()

        'DELETE CURRENT COMPUTER ROW DATA
        DiveLogVariables.aRowCount = CalcsPDA.PDASyncProfileComputerDataGridView.RowCount.ToString
        ' Deleting runs only when the sync grid shows more than one row. With one or none, there
        ' are no old rows and the copied samples are added to an empty grid.
        If DiveLogVariables.aRowCount > 1 Then
            ' The delete phase counts the bar down from full, so both the control and the shared
            ' running value that the loop subtracts from start at 100.
            Form1.FileTransferProgressBar.Value = 100
            DiveLogVariables.aFileTransferValue = 100
            ' The step is 95 divided by the row count, so the bar never drops below 5 here: with 5
            ' rows the step is 19, and four deletions take it from 100 to 24.
            DiveLogVariables.aFileTransferDivision = 95 / DiveLogVariables.aRowCount
            ' Runs RowCount minus 1 times, one fewer than the grid reports, so with RowCount 5 the
            ' index goes from 0 to 3 and four deletions are made. The index is not used inside the
            ' loop; each pass removes whatever item is current.
            For DiveLogVariables.RowNumber = 0 To (DiveLogVariables.aRowCount - 2)
                ' Clicking the navigator's delete button removes the binding source's current
                ' item, the same route as a user pressing it; the removal stays in the data set
                ' until UpdateAll sends it.
                CalcsPDA.PDASyncProfileComputerBindingNavigator.DeleteItem.PerformClick()
                DiveLogVariables.aFileTransferValue = DiveLogVariables.aFileTransferValue - DiveLogVariables.aFileTransferDivision
                ' ProgressBar.Value takes an Integer within Minimum and Maximum, so the running
                ' value is converted on assignment, and a value outside that range would throw.
                Form1.FileTransferProgressBar.Value = DiveLogVariables.aFileTransferValue
            Next
        End If
        ' Commits any pending edit on the computer-sample binding source before new rows are
        ' added, so the deletions are settled first.
        CalcsPDA.PDASyncProfileComputerBindingSource.EndEdit()

        'FILL THE COMPUTER DATA DETAILS
        Form1.FileTransferProgressBar.Value = 0
        ' The copy phase counts up from zero, using the same step of 95 divided by the row count
        ' as the delete phase.
        DiveLogVariables.aFileTransferValue = 0
        ' The source grid needs more than one row before anything is copied; with RowCount 0 or 1
        ' the loop is skipped and the bar stays at 0.
        If DiveLogVariables.DiveProfileComputerDataGridView.RowCount > 1 Then
            ' Example: RowCount 20 gives a step of 4.75, and 19 copied rows bring the running
            ' value to 90.25 before it is set to 100 after the loop.
            DiveLogVariables.aFileTransferDivision = 95 / DiveLogVariables.DiveProfileComputerDataGridView.RowCount
            ' Copies source rows 0 to RowCount minus 2, so the last row the grid reports is not
            ' copied; this matches the one-less count used in the delete phase. The shared
            ' RowNumber field is the loop counter, so after the loop it holds RowCount minus 1.
            For DiveLogVariables.RowNumber = 0 To (DiveLogVariables.DiveProfileComputerDataGridView.RowCount - 2)
                ' Adding through the navigator makes the new row the current item, which is why
                ' every assignment below writes through CurrentRow rather than by index.
                CalcsPDA.PDASyncProfileComputerBindingNavigator.AddNewItem.PerformClick()
                With CalcsPDA.PDASyncProfileComputerDataGridView
                    ' Each cell is looked up by column name on both sides: the sync grid uses the
                    ' ProfileComputer prefix and the source grid the DiveProfileComputer prefix. A
                    ' name missing from either grid raises an ArgumentException at this point.
                    .CurrentRow.Cells("ProfileComputerTime").Value = DiveLogVariables.DiveProfileComputerDataGridView.Rows(DiveLogVariables.RowNumber).Cells("DiveProfileComputerTime").Value
                    .CurrentRow.Cells("ProfileComputerDepth").Value = DiveLogVariables.DiveProfileComputerDataGridView.Rows(DiveLogVariables.RowNumber).Cells("DiveProfileComputerDepth").Value
                    .CurrentRow.Cells("ProfileComputerTemp").Value = DiveLogVariables.DiveProfileComputerDataGridView.Rows(DiveLogVariables.RowNumber).Cells("DiveProfileComputerTemp").Value
                    .CurrentRow.Cells("ProfileComputerH2").Value = DiveLogVariables.DiveProfileComputerDataGridView.Rows(DiveLogVariables.RowNumber).Cells("DiveProfileComputerH2").Value
                    .CurrentRow.Cells("ProfileComputerO2").Value = DiveLogVariables.DiveProfileComputerDataGridView.Rows(DiveLogVariables.RowNumber).Cells("DiveProfileComputerO2").Value
                    ' The five tank pressure cells are copied one to one by their matching
                    ' two-digit suffix.
                    .CurrentRow.Cells("ProfileComputerTankPressure01").Value = DiveLogVariables.DiveProfileComputerDataGridView.Rows(DiveLogVariables.RowNumber).Cells("DiveProfileComputerTankPressure01").Value
                    .CurrentRow.Cells("ProfileComputerTankPressure02").Value = DiveLogVariables.DiveProfileComputerDataGridView.Rows(DiveLogVariables.RowNumber).Cells("DiveProfileComputerTankPressure02").Value
                    .CurrentRow.Cells("ProfileComputerTankPressure03").Value = DiveLogVariables.DiveProfileComputerDataGridView.Rows(DiveLogVariables.RowNumber).Cells("DiveProfileComputerTankPressure03").Value
                    .CurrentRow.Cells("ProfileComputerTankPressure04").Value = DiveLogVariables.DiveProfileComputerDataGridView.Rows(DiveLogVariables.RowNumber).Cells("DiveProfileComputerTankPressure04").Value
                    .CurrentRow.Cells("ProfileComputerTankPressure05").Value = DiveLogVariables.DiveProfileComputerDataGridView.Rows(DiveLogVariables.RowNumber).Cells("DiveProfileComputerTankPressure05").Value
                End With
                ' The running value never passes 95 inside the loop, since RowCount minus 1 steps
                ' of 95/RowCount add up to less than 95.
                DiveLogVariables.aFileTransferValue = DiveLogVariables.aFileTransferValue + DiveLogVariables.aFileTransferDivision
                Form1.FileTransferProgressBar.Value = DiveLogVariables.aFileTransferValue
            Next
            ' Shows completion once all samples are copied. This line is inside the If, so with
            ' nothing to copy the bar stays at 0.
            Form1.FileTransferProgressBar.Value = 100
        End If

        'FILL THE DIVE PROFILE DETAILS
        With CalcsPDA.PDASyncProfileDataGridView
            ' Unlike the samples, the profile, kit and site details each copy a single row. The
            ' current source row overwrites the sync grid's current row in place and no new row is
            ' added, so whichever sync row is current receives the data.
            .CurrentRow.Cells("ProfileMainFO2").Value = DiveLogVariables.DiveProfileDataGridView.CurrentRow.Cells("DiveProfileMainFO2").Value
            .CurrentRow.Cells("ProfileMainSP").Value = DiveLogVariables.DiveProfileDataGridView.CurrentRow.Cells("DiveProfileMainSP").Value
            .CurrentRow.Cells("ProfileMainEP").Value = DiveLogVariables.DiveProfileDataGridView.CurrentRow.Cells("DiveProfileMainEP").Value
            .CurrentRow.Cells("ProfileMainUP").Value = DiveLogVariables.DiveProfileDataGridView.CurrentRow.Cells("DiveProfileMainUP").Value
            .CurrentRow.Cells("ProfileMainSAC").Value = DiveLogVariables.DiveProfileDataGridView.CurrentRow.Cells("DiveProfileMainSAC").Value
            .CurrentRow.Cells("ProfilePonyFO2").Value = DiveLogVariables.DiveProfileDataGridView.CurrentRow.Cells("DiveProfilePonyFO2").Value
            .CurrentRow.Cells("ProfilePonySP").Value = DiveLogVariables.DiveProfileDataGridView.CurrentRow.Cells("DiveProfilePonySP").Value
            .CurrentRow.Cells("ProfilePonyEP").Value = DiveLogVariables.DiveProfileDataGridView.CurrentRow.Cells("DiveProfilePonyEP").Value
            .CurrentRow.Cells("ProfilePonyUP").Value = DiveLogVariables.DiveProfileDataGridView.CurrentRow.Cells("DiveProfilePonyUP").Value
            .CurrentRow.Cells("ProfileDC1FO2").Value = DiveLogVariables.DiveProfileDataGridView.CurrentRow.Cells("DiveProfileDC1FO2").Value
            .CurrentRow.Cells("ProfileDC1SP").Value = DiveLogVariables.DiveProfileDataGridView.CurrentRow.Cells("DiveProfileDC1SP").Value
            .CurrentRow.Cells("ProfileDC1EP").Value = DiveLogVariables.DiveProfileDataGridView.CurrentRow.Cells("DiveProfileDC1EP").Value
            .CurrentRow.Cells("ProfileDC1UP").Value = DiveLogVariables.DiveProfileDataGridView.CurrentRow.Cells("DiveProfileDC1UP").Value
            .CurrentRow.Cells("ProfileDC2FO2").Value = DiveLogVariables.DiveProfileDataGridView.CurrentRow.Cells("DiveProfileDC2FO2").Value
            .CurrentRow.Cells("ProfileDC2SP").Value = DiveLogVariables.DiveProfileDataGridView.CurrentRow.Cells("DiveProfileDC2SP").Value
            .CurrentRow.Cells("ProfileDC2EP").Value = DiveLogVariables.DiveProfileDataGridView.CurrentRow.Cells("DiveProfileDC2EP").Value
            .CurrentRow.Cells("ProfileDC2UP").Value = DiveLogVariables.DiveProfileDataGridView.CurrentRow.Cells("DiveProfileDC2UP").Value
            ' Cell values are copied as objects without conversion or checking, so whatever the
            ' source cell holds goes across unchanged and must fit the sync column.
            .CurrentRow.Cells("ProfileTypeSingle").Value = DiveLogVariables.DiveProfileDataGridView.CurrentRow.Cells("DiveProfileTypeSingle").Value
            .CurrentRow.Cells("ProfileTypeMulti").Value = DiveLogVariables.DiveProfileDataGridView.CurrentRow.Cells("DiveProfileTypeMulti").Value
            .CurrentRow.Cells("ProfileTablesUsed").Value = DiveLogVariables.DiveProfileDataGridView.CurrentRow.Cells("DiveProfileTablesUsed").Value
            .CurrentRow.Cells("ProfileUseLastDiveInfo").Value = DiveLogVariables.DiveProfileDataGridView.CurrentRow.Cells("DiveProfileUseLastDiveInfo").Value
            .CurrentRow.Cells("ProfileSI").Value = DiveLogVariables.DiveProfileDataGridView.CurrentRow.Cells("DiveProfileSI").Value
            .CurrentRow.Cells("ProfileTI").Value = DiveLogVariables.DiveProfileDataGridView.CurrentRow.Cells("DiveProfileTI").Value
            .CurrentRow.Cells("ProfileStartPG").Value = DiveLogVariables.DiveProfileDataGridView.CurrentRow.Cells("DiveProfileStartPG").Value
            .CurrentRow.Cells("ProfileStartO2").Value = DiveLogVariables.DiveProfileDataGridView.CurrentRow.Cells("DiveProfileStartO2").Value
            ' The three depth blocks, 01 to 03, each carry depth, bottom time, end PG and end O2
            ' under the same suffix on both sides.
            .CurrentRow.Cells("ProfileDepth01").Value = DiveLogVariables.DiveProfileDataGridView.CurrentRow.Cells("DiveProfileDepth01").Value
            .CurrentRow.Cells("ProfileBottomTime01").Value = DiveLogVariables.DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime01").Value
            .CurrentRow.Cells("ProfileEndPG01").Value = DiveLogVariables.DiveProfileDataGridView.CurrentRow.Cells("DiveProfileEndPG01").Value
            .CurrentRow.Cells("ProfileEndO201").Value = DiveLogVariables.DiveProfileDataGridView.CurrentRow.Cells("DiveProfileEndO201").Value
            ' From here the source names drop the Profile part and use single-digit suffixes, as
            ' in DiveWStopLimit1, while the sync columns keep two-digit ones, as in
            ' ProfileWStopLimit01; both spellings must be kept as they stand.
            .CurrentRow.Cells("ProfileWStopLimit01").Value = DiveLogVariables.DiveProfileDataGridView.CurrentRow.Cells("DiveWStopLimit1").Value
            .CurrentRow.Cells("ProfileNStopLimit01").Value = DiveLogVariables.DiveProfileDataGridView.CurrentRow.Cells("DiveNStopLimit1").Value
            .CurrentRow.Cells("ProfileRNT01").Value = DiveLogVariables.DiveProfileDataGridView.CurrentRow.Cells("DiveRNT1").Value
            .CurrentRow.Cells("ProfileDepth02").Value = DiveLogVariables.DiveProfileDataGridView.CurrentRow.Cells("DiveProfileDepth02").Value
            .CurrentRow.Cells("ProfileBottomTime02").Value = DiveLogVariables.DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime02").Value
            .CurrentRow.Cells("ProfileEndPG02").Value = DiveLogVariables.DiveProfileDataGridView.CurrentRow.Cells("DiveProfileEndPG02").Value
            .CurrentRow.Cells("ProfileEndO202").Value = DiveLogVariables.DiveProfileDataGridView.CurrentRow.Cells("DiveProfileEndO202").Value
            .CurrentRow.Cells("ProfileWStopLimit02").Value = DiveLogVariables.DiveProfileDataGridView.CurrentRow.Cells("DiveWStopLimit2").Value
            .CurrentRow.Cells("ProfileNStopLimit02").Value = DiveLogVariables.DiveProfileDataGridView.CurrentRow.Cells("DiveNStopLimit2").Value
            .CurrentRow.Cells("ProfileRNT02").Value = DiveLogVariables.DiveProfileDataGridView.CurrentRow.Cells("DiveRNT2").Value
            .CurrentRow.Cells("ProfileDepth03").Value = DiveLogVariables.DiveProfileDataGridView.CurrentRow.Cells("DiveProfileDepth03").Value
            .CurrentRow.Cells("ProfileBottomTime03").Value = DiveLogVariables.DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime03").Value
            .CurrentRow.Cells("ProfileEndPG03").Value = DiveLogVariables.DiveProfileDataGridView.CurrentRow.Cells("DiveProfileEndPG03").Value
            .CurrentRow.Cells("ProfileEndO203").Value = DiveLogVariables.DiveProfileDataGridView.CurrentRow.Cells("DiveProfileEndO203").Value
            .CurrentRow.Cells("ProfileWStopLimit03").Value = DiveLogVariables.DiveProfileDataGridView.CurrentRow.Cells("DiveWStopLimit3").Value
            .CurrentRow.Cells("ProfileNStopLimit03").Value = DiveLogVariables.DiveProfileDataGridView.CurrentRow.Cells("DiveNStopLimit3").Value
            .CurrentRow.Cells("ProfileRNT03").Value = DiveLogVariables.DiveProfileDataGridView.CurrentRow.Cells("DiveRNT3").Value
            .CurrentRow.Cells("ProfileSafetyStop").Value = DiveLogVariables.DiveProfileDataGridView.CurrentRow.Cells("DiveProfileSafetyStop").Value
            .CurrentRow.Cells("ProfileTimeOut").Value = DiveLogVariables.DiveProfileDataGridView.CurrentRow.Cells("DiveProfileTimeOut").Value
            ' The loading columns are renamed between the grids: the longer source LoadingType and
            ' LoadingValue names map to shorter sync names.
            .CurrentRow.Cells("ProfileLoadingComputer").Value = DiveLogVariables.DiveProfileDataGridView.CurrentRow.Cells("DiveProfileLoadingTypeComputer").Value
            .CurrentRow.Cells("ProfileLoadingTables").Value = DiveLogVariables.DiveProfileDataGridView.CurrentRow.Cells("DiveProfileLoadingTypeTables").Value
            .CurrentRow.Cells("ProfileH2ValueComputer").Value = DiveLogVariables.DiveProfileDataGridView.CurrentRow.Cells("DiveProfileH2LoadingValueComputer").Value
            .CurrentRow.Cells("ProfileO2ValueComputer").Value = DiveLogVariables.DiveProfileDataGridView.CurrentRow.Cells("DiveProfileO2LoadingValueComputer").Value
            .CurrentRow.Cells("ProfileH2ValueTables").Value = DiveLogVariables.DiveProfileDataGridView.CurrentRow.Cells("DiveProfileH2LoadingValueTables").Value
            .CurrentRow.Cells("ProfileO2ValueTables").Value = DiveLogVariables.DiveProfileDataGridView.CurrentRow.Cells("DiveProfileO2LoadingValueTables").Value
            ' DiveProfileTotalDivedHours and DiveProfileTotalDivedMinutes map to ProfileTotalHours
            ' and ProfileTotalMinutes.
            .CurrentRow.Cells("ProfileTotalHours").Value = DiveLogVariables.DiveProfileDataGridView.CurrentRow.Cells("DiveProfileTotalDivedHours").Value
            .CurrentRow.Cells("ProfileTotalMinutes").Value = DiveLogVariables.DiveProfileDataGridView.CurrentRow.Cells("DiveProfileTotalDivedMinutes").Value
            ' The three max-depth cells come from source columns named MaxDiveDepth, with no
            ' DiveProfile prefix.
            .CurrentRow.Cells("ProfileMaxDepth01").Value = DiveLogVariables.DiveProfileDataGridView.CurrentRow.Cells("MaxDiveDepth01").Value
            .CurrentRow.Cells("ProfileMaxDepth02").Value = DiveLogVariables.DiveProfileDataGridView.CurrentRow.Cells("MaxDiveDepth02").Value
            .CurrentRow.Cells("ProfileMaxDepth03").Value = DiveLogVariables.DiveProfileDataGridView.CurrentRow.Cells("MaxDiveDepth03").Value
        End With

        ' The kit copy follows the same single-row pattern: sync columns use the Kit prefix and
        ' source columns the DiveKit prefix.
        With CalcsPDA.PDASyncKitDataGridView
            .CurrentRow.Cells("KitHood").Value = DiveLogVariables.DiveKitDataGridView.CurrentRow.Cells("DiveKitHood").Value
            .CurrentRow.Cells("KitMask").Value = DiveLogVariables.DiveKitDataGridView.CurrentRow.Cells("DiveKitMask").Value
            .CurrentRow.Cells("KitSnorkel").Value = DiveLogVariables.DiveKitDataGridView.CurrentRow.Cells("DiveKitSnorkel").Value
            .CurrentRow.Cells("KitSwim").Value = DiveLogVariables.DiveKitDataGridView.CurrentRow.Cells("DiveKitSwim").Value
            .CurrentRow.Cells("KitHalfWet").Value = DiveLogVariables.DiveKitDataGridView.CurrentRow.Cells("DiveKitHalfWet").Value
            .CurrentRow.Cells("KitFullWet").Value = DiveLogVariables.DiveKitDataGridView.CurrentRow.Cells("DiveKitFullWet").Value
            .CurrentRow.Cells("KitSemiDry").Value = DiveLogVariables.DiveKitDataGridView.CurrentRow.Cells("DiveKitSemiDry").Value
            .CurrentRow.Cells("KitDry").Value = DiveLogVariables.DiveKitDataGridView.CurrentRow.Cells("DiveKitDry").Value
            .CurrentRow.Cells("KitThermals").Value = DiveLogVariables.DiveKitDataGridView.CurrentRow.Cells("DiveKitThermals").Value
            .CurrentRow.Cells("KitGloves").Value = DiveLogVariables.DiveKitDataGridView.CurrentRow.Cells("DiveKitGloves").Value
            .CurrentRow.Cells("KitMittens").Value = DiveLogVariables.DiveKitDataGridView.CurrentRow.Cells("DiveKitMittens").Value
            .CurrentRow.Cells("KitSPG").Value = DiveLogVariables.DiveKitDataGridView.CurrentRow.Cells("DiveKitSPG").Value
            .CurrentRow.Cells("KitComputer").Value = DiveLogVariables.DiveKitDataGridView.CurrentRow.Cells("DiveKitComputer").Value
            .CurrentRow.Cells("KitKnife").Value = DiveLogVariables.DiveKitDataGridView.CurrentRow.Cells("DiveKitKnife").Value
            .CurrentRow.Cells("KitBoots").Value = DiveLogVariables.DiveKitDataGridView.CurrentRow.Cells("DiveKitBoots").Value
            .CurrentRow.Cells("KitFins").Value = DiveLogVariables.DiveKitDataGridView.CurrentRow.Cells("DiveKitFins").Value
            .CurrentRow.Cells("KitBCD").Value = DiveLogVariables.DiveKitDataGridView.CurrentRow.Cells("DiveKitBCD").Value
            .CurrentRow.Cells("KitTank01").Value = DiveLogVariables.DiveKitDataGridView.CurrentRow.Cells("DiveKitTank01").Value
            .CurrentRow.Cells("KitTank02").Value = DiveLogVariables.DiveKitDataGridView.CurrentRow.Cells("DiveKitTank02").Value
            .CurrentRow.Cells("KitPony").Value = DiveLogVariables.DiveKitDataGridView.CurrentRow.Cells("DiveKitPony").Value
            .CurrentRow.Cells("KitDC01").Value = DiveLogVariables.DiveKitDataGridView.CurrentRow.Cells("DiveKitDC01").Value
            .CurrentRow.Cells("KitDC02").Value = DiveLogVariables.DiveKitDataGridView.CurrentRow.Cells("DiveKitDC02").Value
            .CurrentRow.Cells("KitWeights").Value = DiveLogVariables.DiveKitDataGridView.CurrentRow.Cells("DiveKitWeights").Value
            .CurrentRow.Cells("KitWeightBelt").Value = DiveLogVariables.DiveKitDataGridView.CurrentRow.Cells("DiveKitWeightBelt").Value
            ' The two sides spell this column differently, KitWeightItergrated against
            ' DiveKitWeightIntergrated, and each name has to match its own grid exactly.
            .CurrentRow.Cells("KitWeightItergrated").Value = DiveLogVariables.DiveKitDataGridView.CurrentRow.Cells("DiveKitWeightIntergrated").Value
            .CurrentRow.Cells("KitWeightValue").Value = DiveLogVariables.DiveKitDataGridView.CurrentRow.Cells("DiveKitWeightValue").Value
            .CurrentRow.Cells("KitMarkerBuoy").Value = DiveLogVariables.DiveKitDataGridView.CurrentRow.Cells("DiveKitMarkerBuoy").Value
            .CurrentRow.Cells("KitTorch01").Value = DiveLogVariables.DiveKitDataGridView.CurrentRow.Cells("DiveKitTorch01").Value
            .CurrentRow.Cells("KitTorch02").Value = DiveLogVariables.DiveKitDataGridView.CurrentRow.Cells("DiveKitTorch02").Value
            .CurrentRow.Cells("KitReel").Value = DiveLogVariables.DiveKitDataGridView.CurrentRow.Cells("DiveKitReel").Value
            .CurrentRow.Cells("KitSpearGun").Value = DiveLogVariables.DiveKitDataGridView.CurrentRow.Cells("DiveKitSpearGun").Value
            ' The regulator columns are shortened on the sync side: DiveKit1stStageRegulator01
            ' feeds Kit1stStage01, and likewise for both stages from 01 to 05.
            .CurrentRow.Cells("Kit1stStage01").Value = DiveLogVariables.DiveKitDataGridView.CurrentRow.Cells("DiveKit1stStageRegulator01").Value
            .CurrentRow.Cells("Kit1stStage02").Value = DiveLogVariables.DiveKitDataGridView.CurrentRow.Cells("DiveKit1stStageRegulator02").Value
            .CurrentRow.Cells("Kit1stStage03").Value = DiveLogVariables.DiveKitDataGridView.CurrentRow.Cells("DiveKit1stStageRegulator03").Value
            .CurrentRow.Cells("Kit1stStage04").Value = DiveLogVariables.DiveKitDataGridView.CurrentRow.Cells("DiveKit1stStageRegulator04").Value
            .CurrentRow.Cells("Kit1stStage05").Value = DiveLogVariables.DiveKitDataGridView.CurrentRow.Cells("DiveKit1stStageRegulator05").Value
            .CurrentRow.Cells("Kit2ndStage01").Value = DiveLogVariables.DiveKitDataGridView.CurrentRow.Cells("DiveKit2ndStageRegulator01").Value
            .CurrentRow.Cells("Kit2ndStage02").Value = DiveLogVariables.DiveKitDataGridView.CurrentRow.Cells("DiveKit2ndStageRegulator02").Value
            .CurrentRow.Cells("Kit2ndStage03").Value = DiveLogVariables.DiveKitDataGridView.CurrentRow.Cells("DiveKit2ndStageRegulator03").Value
            .CurrentRow.Cells("Kit2ndStage04").Value = DiveLogVariables.DiveKitDataGridView.CurrentRow.Cells("DiveKit2ndStageRegulator04").Value
            .CurrentRow.Cells("Kit2ndStage05").Value = DiveLogVariables.DiveKitDataGridView.CurrentRow.Cells("DiveKit2ndStageRegulator05").Value
            ' The sync column here is KitWSlate, while its source is DiveKitSlate.
            .CurrentRow.Cells("KitWSlate").Value = DiveLogVariables.DiveKitDataGridView.CurrentRow.Cells("DiveKitSlate").Value
            .CurrentRow.Cells("KitCamera").Value = DiveLogVariables.DiveKitDataGridView.CurrentRow.Cells("DiveKitCamera").Value
            .CurrentRow.Cells("KitVideo").Value = DiveLogVariables.DiveKitDataGridView.CurrentRow.Cells("DiveKitVideo").Value
            .CurrentRow.Cells("KitNet").Value = DiveLogVariables.DiveKitDataGridView.CurrentRow.Cells("DiveKitNet").Value
            .CurrentRow.Cells("KitFlag").Value = DiveLogVariables.DiveKitDataGridView.CurrentRow.Cells("DiveKitFlag").Value
            .CurrentRow.Cells("KitBuddyLine").Value = DiveLogVariables.DiveKitDataGridView.CurrentRow.Cells("DiveKitBuddyLine").Value
            .CurrentRow.Cells("KitScooter").Value = DiveLogVariables.DiveKitDataGridView.CurrentRow.Cells("DiveKitScooter").Value
            .CurrentRow.Cells("KitCPRMask").Value = DiveLogVariables.DiveKitDataGridView.CurrentRow.Cells("DiveKitCPRMask").Value
            .CurrentRow.Cells("KitStrobe").Value = DiveLogVariables.DiveKitDataGridView.CurrentRow.Cells("DiveKitStrobe").Value
            .CurrentRow.Cells("KitDepthGuage").Value = DiveLogVariables.DiveKitDataGridView.CurrentRow.Cells("DiveKitDepthGuage").Value
            ' The working-pressure and size columns for the two tanks, the pony and the two DC
            ' entries keep the same suffixes on both sides.
            .CurrentRow.Cells("KitTankWP01").Value = DiveLogVariables.DiveKitDataGridView.CurrentRow.Cells("DiveKitTankWP01").Value
            .CurrentRow.Cells("KitTankWP02").Value = DiveLogVariables.DiveKitDataGridView.CurrentRow.Cells("DiveKitTankWP02").Value
            .CurrentRow.Cells("KitPonyWP").Value = DiveLogVariables.DiveKitDataGridView.CurrentRow.Cells("DiveKitPonyWP").Value
            .CurrentRow.Cells("KitDCWP01").Value = DiveLogVariables.DiveKitDataGridView.CurrentRow.Cells("DiveKitDCWP01").Value
            .CurrentRow.Cells("KitDCWP02").Value = DiveLogVariables.DiveKitDataGridView.CurrentRow.Cells("DiveKitDCWP02").Value
            .CurrentRow.Cells("KitTankSize01").Value = DiveLogVariables.DiveKitDataGridView.CurrentRow.Cells("DiveKitTankSize01").Value
            .CurrentRow.Cells("KitTankSize02").Value = DiveLogVariables.DiveKitDataGridView.CurrentRow.Cells("DiveKitTankSize02").Value
            .CurrentRow.Cells("KitPonySize").Value = DiveLogVariables.DiveKitDataGridView.CurrentRow.Cells("DiveKitPonySize").Value
            .CurrentRow.Cells("KitDCSize01").Value = DiveLogVariables.DiveKitDataGridView.CurrentRow.Cells("DiveKitDCSize01").Value
            .CurrentRow.Cells("KitDCSize02").Value = DiveLogVariables.DiveKitDataGridView.CurrentRow.Cells("DiveKitDCSize02").Value
            .CurrentRow.Cells("KitCompass").Value = DiveLogVariables.DiveKitDataGridView.CurrentRow.Cells("DiveKitCompass").Value
        End With

        'FILL THE DIVE SITE DETAILS
        With CalcsPDA.PDASyncSiteDataGridView
            ' Site columns have the same names in both grids, so each cell copies across under a
            ' single name; the one exception is the east coordinate below.
            .CurrentRow.Cells("DiveDate").Value = DiveLogVariables.DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value
            .CurrentRow.Cells("DiveNumber").Value = DiveLogVariables.DiveSiteDataGridView.CurrentRow.Cells("DiveNumber").Value
            .CurrentRow.Cells("DiveSiteName").Value = DiveLogVariables.DiveSiteDataGridView.CurrentRow.Cells("DiveSiteName").Value
            .CurrentRow.Cells("DiveSiteDiscription").Value = DiveLogVariables.DiveSiteDataGridView.CurrentRow.Cells("DiveSiteDiscription").Value
            .CurrentRow.Cells("DiveSiteType01").Value = DiveLogVariables.DiveSiteDataGridView.CurrentRow.Cells("DiveSiteType01").Value
            .CurrentRow.Cells("DiveSiteType02").Value = DiveLogVariables.DiveSiteDataGridView.CurrentRow.Cells("DiveSiteType02").Value
            .CurrentRow.Cells("DiveSiteType03").Value = DiveLogVariables.DiveSiteDataGridView.CurrentRow.Cells("DiveSiteType03").Value
            .CurrentRow.Cells("DiveSiteType04").Value = DiveLogVariables.DiveSiteDataGridView.CurrentRow.Cells("DiveSiteType04").Value
            .CurrentRow.Cells("DiveSiteType05").Value = DiveLogVariables.DiveSiteDataGridView.CurrentRow.Cells("DiveSiteType05").Value
            .CurrentRow.Cells("DiveSiteType06").Value = DiveLogVariables.DiveSiteDataGridView.CurrentRow.Cells("DiveSiteType06").Value
            .CurrentRow.Cells("DiveSiteType07").Value = DiveLogVariables.DiveSiteDataGridView.CurrentRow.Cells("DiveSiteType07").Value
            .CurrentRow.Cells("DiveSiteType08").Value = DiveLogVariables.DiveSiteDataGridView.CurrentRow.Cells("DiveSiteType08").Value
            .CurrentRow.Cells("DiveSiteVisibility01").Value = DiveLogVariables.DiveSiteDataGridView.CurrentRow.Cells("DiveSiteVisibility01").Value
            .CurrentRow.Cells("DiveSiteVisibility02").Value = DiveLogVariables.DiveSiteDataGridView.CurrentRow.Cells("DiveSiteVisibility02").Value
            .CurrentRow.Cells("DiveSiteVisibility03").Value = DiveLogVariables.DiveSiteDataGridView.CurrentRow.Cells("DiveSiteVisibility03").Value
            .CurrentRow.Cells("DiveSiteVisibility04").Value = DiveLogVariables.DiveSiteDataGridView.CurrentRow.Cells("DiveSiteVisibility04").Value
            .CurrentRow.Cells("DiveSiteVisibility05").Value = DiveLogVariables.DiveSiteDataGridView.CurrentRow.Cells("DiveSiteVisibility05").Value
            .CurrentRow.Cells("DiveSiteVisibility06").Value = DiveLogVariables.DiveSiteDataGridView.CurrentRow.Cells("DiveSiteVisibility06").Value
            .CurrentRow.Cells("DiveSiteVisibility07").Value = DiveLogVariables.DiveSiteDataGridView.CurrentRow.Cells("DiveSiteVisibility07").Value
            .CurrentRow.Cells("DiveSiteVisibility08").Value = DiveLogVariables.DiveSiteDataGridView.CurrentRow.Cells("DiveSiteVisibility08").Value
            .CurrentRow.Cells("DiveSiteBuddyName").Value = DiveLogVariables.DiveSiteDataGridView.CurrentRow.Cells("DiveSiteBuddyName").Value
            .CurrentRow.Cells("DiveSiteBuddyNumber").Value = DiveLogVariables.DiveSiteDataGridView.CurrentRow.Cells("DiveSiteBuddyNumber").Value
            .CurrentRow.Cells("DiveSiteAirTemp").Value = DiveLogVariables.DiveSiteDataGridView.CurrentRow.Cells("DiveSiteAirTemp").Value
            .CurrentRow.Cells("DiveSiteSurfaceTemp").Value = DiveLogVariables.DiveSiteDataGridView.CurrentRow.Cells("DiveSiteSurfaceTemp").Value
            .CurrentRow.Cells("DiveSiteBottomTemp").Value = DiveLogVariables.DiveSiteDataGridView.CurrentRow.Cells("DiveSiteBottomTemp").Value
            .CurrentRow.Cells("DiveSiteNorthCoordinate").Value = DiveLogVariables.DiveSiteDataGridView.CurrentRow.Cells("DiveSiteNorthCoordinate").Value
            ' The source column is spelled DiveSiteEastCooardinate, unlike its sync target, and
            ' renaming either column breaks this lookup.
            .CurrentRow.Cells("DiveSiteEastCoordinate").Value = DiveLogVariables.DiveSiteDataGridView.CurrentRow.Cells("DiveSiteEastCooardinate").Value
            .CurrentRow.Cells("DiveSiteAltitude").Value = DiveLogVariables.DiveSiteDataGridView.CurrentRow.Cells("DiveSiteAltitude").Value
            .CurrentRow.Cells("DiveSiteSataliteView").Value = DiveLogVariables.DiveSiteDataGridView.CurrentRow.Cells("DiveSiteSataliteView").Value
            ' Copied as stored, like every other cell here; no value is rebuilt from DiveNumber
            ' and DiveDate.
            .CurrentRow.Cells("DiveSiteNumberAndDate").Value = DiveLogVariables.DiveSiteDataGridView.CurrentRow.Cells("DiveSiteNumberAndDate").Value
            .CurrentRow.Cells("DiveSiteNotes").Value = DiveLogVariables.DiveSiteDataGridView.CurrentRow.Cells("DiveSiteNotes").Value
        End With

        ' Validating Form1 lets the control that has focus finish its validation before the
        ' binding sources are closed out.
        Form1.Validate()
        ' EndEdit on all four binding sources pushes any edit still pending on the current rows
        ' into PDASyncDataSet; without it, the last values written through CurrentRow might be
        ' missed by UpdateAll.
        CalcsPDA.PDASyncProfileComputerBindingSource.EndEdit()
        CalcsPDA.PDASyncProfileBindingSource.EndEdit()
        CalcsPDA.PDASyncKitBindingSource.EndEdit()
        CalcsPDA.PDASyncSiteBindingSource.EndEdit()
        ' Sends every pending insert, update and delete in PDASyncDataSet to the database through
        ' its table adapters in one call, including the deletions from the first phase. Until this
        ' runs, the export exists only in memory. A database error raised here leaves the method,
        ' since nothing in it catches exceptions.
        CalcsPDA.PDASyncTableAdapterManager.UpdateAll(CalcsPDA.PDASyncDataSet)

    End Sub

#End Region

End Module
