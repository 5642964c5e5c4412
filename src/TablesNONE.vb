''' <summary>
''' Sets up the main form for a table mode whose pressure groups are the three symbols "-", "$" and
''' "+". DoLabels sets the label texts and the module-level strings aSILable and aPGLable, shows the
''' first stop and hides the second. It then fixes the profile type through DoRecProfileType and
''' refills the combo boxes through DoPGComboBoxes and DoFO2ComboBoxes. DoEndOfDiveLoadings fills
''' the two loading bars from either the numeric inputs or the last dive's end group and O2 value,
''' depending on the loading-type radio button.
''' </summary>
Module TablesNONE
    Public Sub DoTable_Calculations()
        'nothing needed here
    End Sub
    Public Sub DoLabels()                   'labels on form
        ' aSILable and aPGLable hold the same text as the form labels set just below.
        aSILable = "SI"
        'Surface Intervals
        Form1.SurfaceTimeLabel.Text = "SI"         'surface time
        'PGs
        aPGLable = "PG"
        Form1.StartPGLabel.Text = "PG"                      'start PG
        Form1.ProfPGLabel.Text = "End PG -"                'Profile any dive's end PG
        'RNT
        With Form1.ProfileRNTLabel          'RNT
            .Text = "RNT"
            .Visible = True
        End With
        Form1.DiveRNTLabel1.Visible = True  'RNT diveview
        'Profile NoStop Limit for this dive
        With Form1.ProfileNoStopLabel
            .Text = "N Stop"
            .Visible = True
        End With
        Form1.DiveNStopBTLLabel1.Visible = True
        'Profile WithStop Limit for this dive
        With Form1.ProfileWithStopLabel
            .Text = "W Stop"
            .Visible = True
        End With
        Form1.DiveWStopBTLLabel1.Visible = True
        'treatment of TNT for removal
        Form1.ProfileTNTLabel.Visible = False    'TNT
        'treatment of End BT
        Form1.ProfBottomTimeLabel.Text = "Bottom Time -"       'Profile any dive's end BT
        'make D05 Stop Lable Visible
        With Form1
            .StopLabelValue01.Visible = True
            .StopLabelUnit01.Visible = True
            ' Only the exact string "Metric" gives 5; any other value of aChosenMesurement gives
            ' 15.
            If aChosenMesurement = "Metric" Then
                .StopLabelValue01.Text = 5
            Else
                .StopLabelValue01.Text = 15
            End If
        End With
        'make D20 Stop Lable Non-Visible and un-checkable
        With Form1
            .SafetyStopPictureBox02.Visible = False
            .SafetyStopDateTimePicker02.Visible = False
            .StopLabelValue02.Visible = False
            .StopLabelUnit02.Visible = False
            ' The hidden second stop still gets a unit-dependent value, so its text matches the
            ' chosen units.
            If aChosenMesurement = "Metric" Then
                .StopLabelValue02.Text = 9
            Else
                .StopLabelValue02.Text = 30
            End If
        End With
        ' The radio button is checked before DoRecProfileType runs so that call sees the first
        ' profile type. The panel is then hidden, so the user cannot change it.
        Form1.ProfileTypeRadioButton1.Checked = True
        DoRecProfileType()       'directs to UW=dive
        Form1.ProfileTypePanel.Visible = False
        Form1.ProfileTypeLabel.Visible = False
        'clear and reload combo boxes
        DoPGComboBoxes()
        DoFO2ComboBoxes()
    End Sub
    Public Sub DoPGComboBoxes()
        With Form1.StartPGComboBox
            ' Clearing before adding means repeated calls never duplicate items; each box ends
            ' with the three symbols and shows "-".
            .Items.Clear()
            .Items.Add("-")
            .Items.Add("$")
            .Items.Add("+")
            .Text = "-"
        End With
        With Form1.EndPGComboBox1
            .Items.Clear()
            .Items.Add("-")
            .Items.Add("$")
            .Items.Add("+")
            .Text = "-"
        End With
        With Form1.EndPGComboBox2
            .Items.Clear()
            .Items.Add("-")
            .Items.Add("$")
            .Items.Add("+")
            .Text = "-"
        End With
        With Form1.EndPGComboBox3
            .Items.Clear()
            .Items.Add("-")
            .Items.Add("$")
            .Items.Add("+")
            .Text = "-"
        End With
    End Sub
    Public Sub DoFO2ComboBoxes()
        With Form1.MainTankFO2ComboBox
            ' Each FO2 box is left with a single choice of 21.
            .Items.Clear()
            .Items.Add("21")
            .Text = "21"
        End With
        With Form1.PonyTankFO2ComboBox
            .Items.Clear()
            .Items.Add("21")
            .Text = "21"
        End With
        With Form1.Decon1FO2ComboBox
            .Items.Clear()
            .Items.Add("21")
            .Text = "21"
        End With
        With Form1.Decon2FO2ComboBox
            .Items.Clear()
            .Items.Add("21")
            .Text = "21"
        End With
    End Sub
    Public Sub DoEndOfDiveLoadings()
        'coming from save, so Set ends into start values
        If Form1.TissueLoadingTypeRadioButton1.Checked = True Then
            Form1.TLLoadingProgressBar.ForeColor = Color.Green
            Form1.TLLoadingProgressBar.Value = Form1.TLValComNumericUpDown.Value
            Form1.O2LoadingProgressBar.Value = Form1.O2ValComNumericUpDown.Value
        Else
            Dim PGPoint As Single = 0
            Dim PGLoad As String = ""

            With Form1.TLLoadingProgressBar
                .ForeColor = Color.Green
                PGLoad = Form1.EndPGComboBox3.Text
                ' The end group maps to a bar value: "-" gives 0, "$" gives 10 and "+" gives 20
                ' and turns the bar red. Any other text gives 0.
                If PGLoad = "-" Then
                    PGPoint = 0
                ElseIf PGLoad = "$" Then
                    PGPoint = 10
                ElseIf PGLoad = "+" Then
                    PGPoint = 20
                    .ForeColor = Color.Red
                Else
                    PGPoint = 0
                End If
                .Value = PGPoint
            End With
            ' The O2 value is divided by 5 and capped at 20. For example, 60 gives 12 in green,
            ' while 150 gives 30, so the bar is set to 20 and turned red. Zero or less gives 0 in
            ' green.
            If Form1.EndO2NumericUpDown3.Value > 0 Then
                If Form1.EndO2NumericUpDown3.Value / 5 <= 20 Then
                    Form1.O2LoadingProgressBar.ForeColor = Color.Green
                    Form1.O2LoadingProgressBar.Value = Form1.EndO2NumericUpDown3.Value / 5
                Else
                    Form1.O2LoadingProgressBar.ForeColor = Color.Red
                    Form1.O2LoadingProgressBar.Value = 20
                End If
            Else
                Form1.O2LoadingProgressBar.ForeColor = Color.Green
                Form1.O2LoadingProgressBar.Value = 0
            End If
        End If
    End Sub
End Module
