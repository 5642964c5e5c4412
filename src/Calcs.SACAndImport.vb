' Computes a dive's surface air consumption from three depth and time segments and the tank
' readings on Form1, copies the chosen visibility option into a label, sends log and profile
' imports to a per-make module according to aComputerMake, and resets the import tab. Results and
' settings pass through module-level fields such as aTotalBottomTime, aSAC and aComputerMake and
' through Form1 controls. DoImportTabClear removes every import binding before writing its default
' texts.
Option Strict Off
Option Explicit On

Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Math

Partial Module Calcs

  Public Sub DoSAC()

    '------------------------------------------------------------------------------------------
    'SAC Calculation

    aTotalBottomTime = Form1.BottomTimePicker1.Value.TimeOfDay + Form1.BottomTimePicker2.Value.TimeOfDay + Form1.BottomTimePicker3.Value.TimeOfDay
    ' Time-weighted average depth: each depth is multiplied by its segment's minutes and the sum
    ' is divided by the total minutes. For example, 20 for 10 min and 10 for 20 min gives
    ' (200+200)/30 ≈ 13.3. A zero total bottom time gives a non-finite result rather than an
    ' exception.
    aAvarageDepth = CSng((CDbl(Form1.DepthNumericUpDown1.Value) * (Form1.BottomTimePicker1.Value.TimeOfDay.TotalMinutes) + (CDbl(Form1.DepthNumericUpDown2.Value) * Form1.BottomTimePicker2.Value.TimeOfDay.TotalMinutes) + (CDbl(Form1.DepthNumericUpDown3.Value) * Form1.BottomTimePicker3.Value.TimeOfDay.TotalMinutes)) / aTotalBottomTime.TotalMinutes)


    ' Only the exact string "Metric" takes this branch, and every other value is treated as
    ' imperial.
    If aChosenMesurement = "Metric" Then

      ' Each 10 m of water adds one atmosphere to the surface one, so 20 m gives 3 ATA.
      aATA = CSng((aAvarageDepth / 10) + 1)
      ' Used pressure times tank size, e.g. 150 × 12 = 1800. CDbl throws if either label holds
      ' non-numeric text.
      aVolumeOfAir = CSng(CDbl(Form1.MainTankUsedPressureLabel.Text) * CDbl(Form1.PPMainSizeLabel1.Text))
      ' Volume per minute of bottom time, e.g. 1800 / 30 = 60.
      aRateAirUsed = CSng(aVolumeOfAir / aTotalBottomTime.TotalMinutes)
      ' Dividing by ATA scales the rate back to surface pressure, e.g. 60 / 3 = 20.
      aSAC = aRateAirUsed / aATA

      Form1.MainTankSACLabel.Text = Format(aSAC, "0.0")

    Else

      ' Depth is converted from feet to metres first, so 66 ft becomes about 20.1 m, or about 3.01
      ' ATA.
      aATA = CSng(((aAvarageDepth * 0.3048) / 10) + 1)
      ' Pressure is converted from psi to bar and size from cubic feet to litres, so the rest of
      ' the calculation matches the metric branch.
      aVolumeOfAir = CSng(((CDbl(Form1.MainTankUsedPressureLabel.Text) * 0.06894757) * (CDbl(Form1.PPMainSizeLabel1.Text) * 28.31685)))
      aRateAirUsed = CSng(aVolumeOfAir / aTotalBottomTime.TotalMinutes)
      aSAC = aRateAirUsed / aATA

      ' The metric SAC is converted back to cubic feet before display.
      Form1.MainTankSACLabel.Text = Format((aSAC * 0.035314662471284765), "0.0")

    End If

  End Sub


  ''' <summary>
  ''' The buttons are checked in order, so if several are checked the last one wins. If none is
  ''' checked, the label is left unchanged.
  ''' </summary>
  Public Sub DoVisability()

    With Form1

      If .VisibilityRadioButton1.Checked Then .PPVLabel.Text = .VisibilityRadioButton1.Text
      If .VisibilityRadioButton2.Checked Then .PPVLabel.Text = .VisibilityRadioButton2.Text
      If .VisibilityRadioButton3.Checked Then .PPVLabel.Text = .VisibilityRadioButton3.Text
      If .VisibilityRadioButton4.Checked Then .PPVLabel.Text = .VisibilityRadioButton4.Text
      If .VisibilityRadioButton5.Checked Then .PPVLabel.Text = .VisibilityRadioButton5.Text
      If .VisibilityRadioButton6.Checked Then .PPVLabel.Text = .VisibilityRadioButton6.Text

    End With

  End Sub


  Public Sub ImportLogData()

    ' Oceanic, Aeris and Sherwood share the OceanLog connector. An unrecognised make does nothing.
    If aComputerMake = "Oceanic" Then CalcsOceanLog.ConnectOceanLog_Database()

    If aComputerMake = "Suunto" Then CalcsSuunto.ConnectSuunto_Database()

    If aComputerMake = "Mares" Then CalcsIRIS.ConnectIRIS_Database()

    If aComputerMake = "Aeris" Then CalcsOceanLog.ConnectOceanLog_Database()

    If aComputerMake = "Sherwood" Then CalcsOceanLog.ConnectOceanLog_Database()

    If aComputerMake = "UWATEC" Then CalcsSmartTRAK.ConnectSmartTRAK_Database()

  End Sub


  ''' <summary>
  ''' This uses the same make-to-module mapping as ImportLogData, so the two must change together.
  ''' </summary>
  Public Sub DoImportlogProfile()

    If aComputerMake = "Oceanic" Then CalcsOceanLog.DoImportProfile()

    If aComputerMake = "Suunto" Then CalcsSuunto.DoImportProfile()

    If aComputerMake = "Mares" Then CalcsIRIS.DoImportProfile()

    If aComputerMake = "Aeris" Then CalcsOceanLog.DoImportProfile()

    If aComputerMake = "Sherwood" Then CalcsOceanLog.DoImportProfile()

    If aComputerMake = "UWATEC" Then CalcsSmartTRAK.DoImportProfile()

  End Sub


  Public Sub DoImportTabClear()

    ' Bindings are removed first so the default texts below are not tied to any data source.
    DoRemoveImportBindings()    'Remove any bindings

    'Clear all info fields.
    Form1.aImportLabelsResetting = True
    ' These resets are bracketed by the aImportLabelsResetting flag, which is set False again
    ' after the FO2 defaults.
    Form1.ImportSILabel.Text = "00:00"
    Form1.ImportTimeInLabel.Text = "00:00"
    Form1.ImportBottomTimeLabel.Text = "00:00"
    Form1.ImportTimeOutLabel.Text = "00:00"
    Form1.ImportDateLabel.Text = "09/03/1960"
    Form1.ImportAirFTempLabel.Text = "0"
    Form1.ImportSurfaceFTempLabel.Text = "0"
    Form1.ImportBottomFTempLabel.Text = "0"
    Form1.ImportMaxDepthFLabel.Text = "0"

    'Clear all gas info
    Form1.ImportStartPSILabel1.Text = "0"
    Form1.ImportStartPSILabel2.Text = "0"
    Form1.ImportStartPSILabel3.Text = "0"
    Form1.ImportEndPSILabel1.Text = "0"
    Form1.ImportEndPSILabel2.Text = "0"
    Form1.ImportEndPSILabel3.Text = "0"

    ' The FO2 defaults are 21, the fraction for air.
    Form1.ImportFO2_Label1.Text = "21"
    Form1.ImportFO2_Label2.Text = "21"
    Form1.ImportFO2_Label3.Text = "21"
    Form1.aImportLabelsResetting = False

    'Clear profile graph
    Form1.ImportProfilePanel.Refresh()

    ' The import list, user name and import button stay disabled after a clear.
    Form1.ImportListBox.Enabled = False
    Form1.UserNameLabelLabel.Enabled = False
    Form1.UserNameLabel.Enabled = False
    Form1.ImportButton1.Enabled = False

  End Sub


  ''' <summary>
  ''' This clears more labels than DoImportTabClear resets, including the metric and Val labels,
  ''' whose texts are left as they were.
  ''' </summary>
  Public Sub DoRemoveImportBindings()

    Form1.DiveComputerTypeLabel.DataBindings.Clear()

    Form1.ImportSILabel.DataBindings.Clear()
    Form1.ImportSILabelVal.DataBindings.Clear()

    Form1.ImportTimeInLabel.DataBindings.Clear()
    Form1.ImportBottomTimeLabel.DataBindings.Clear()
    Form1.ImportBottomTimeLabelVal.DataBindings.Clear()
    Form1.ImportTimeOutLabel.DataBindings.Clear()

    Form1.ImportDateLabel.DataBindings.Clear()
    Form1.ImportAirFTempLabel.DataBindings.Clear()
    Form1.ImportAirCTempLabel.DataBindings.Clear()
    Form1.ImportSurfaceFTempLabel.DataBindings.Clear()
    Form1.ImportSurfaceCTempLabel.DataBindings.Clear()
    Form1.ImportBottomFTempLabel.DataBindings.Clear()
    Form1.ImportBottomCTempLabel.DataBindings.Clear()
    Form1.ImportMaxDepthMLabel.DataBindings.Clear()
    Form1.ImportMaxDepthFLabel.DataBindings.Clear()

    Form1.ImportStartPSILabel1.DataBindings.Clear()
    Form1.ImportStartBARLabel1.DataBindings.Clear()
    Form1.ImportStartBARLabel1Val.DataBindings.Clear()
    Form1.ImportStartPSILabel2.DataBindings.Clear()
    Form1.ImportStartBARLabel2.DataBindings.Clear()
    Form1.ImportStartPSILabel3.DataBindings.Clear()
    Form1.ImportStartBARLabel3.DataBindings.Clear()

    Form1.ImportEndPSILabel1.DataBindings.Clear()
    Form1.ImportEndBARLabel1.DataBindings.Clear()
    Form1.ImportEndBARLabel1Val.DataBindings.Clear()
    Form1.ImportEndPSILabel2.DataBindings.Clear()
    Form1.ImportEndBARLabel2.DataBindings.Clear()
    Form1.ImportEndPSILabel3.DataBindings.Clear()
    Form1.ImportEndBARLabel3.DataBindings.Clear()

    Form1.ImportFO2_Label1.DataBindings.Clear()
    Form1.ImportFO2_Label1Val.DataBindings.Clear()
    Form1.ImportFO2_Label2.DataBindings.Clear()
    Form1.ImportFO2_Label3.DataBindings.Clear()

  End Sub

End Module
