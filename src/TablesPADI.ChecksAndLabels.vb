' Works on dive state shared at module level: it maps a dive depth onto a table depth, works out
' equivalent air depth, oxygen partial pressure and oxygen exposure for three dives, shows a stop
' warning dialog, and resets Form1 captions and combo boxes from the current grid row. DoEAD
' passes each dive through DiveDepth, DiveBTMinutes, DiveO2pp and DiveO2Exp to DoO2Exposure and
' copies the results back into the per-dive variables. DoCheckForMesages reads DiveStop and
' aEndDivePG3, which are set elsewhere, and zeroes DiveStop, DiveStop9 and DiveWarning when it
' finishes. DoLabels runs DoRecProfileType, DoPGComboBoxes and DoFO2ComboBoxes in that order.
Option Strict Off
Option Explicit On

Imports System.Data.SqlServerCe

Partial Module TablesPADI

    ''' <summary>
    ''' Maps aDiveDepth to a table depth in aDiveMaxDepth. The Ifs are not chained with Else, so
    ''' each larger threshold that is passed overwrites the one before, and the last true test
    ''' decides the result. A negative depth passes no test and leaves aDiveMaxDepth unchanged.
    ''' </summary>
    Public Sub DoNextMaxDepth()

        ' Only the exact text "Metric" takes this branch; every other value is treated as feet.
        If aChosenMesurement = "Metric" Then

            ' Any depth of 0 or more starts at 0, so depths up to 14 inclusive end at 0. Worked
            ' example: 22 is above 14 (gives 12) and above 20 (gives 16) but not above 26, so the
            ' result is 16.
            If aDiveDepth >= 0 Then
                aDiveMaxDepth = 0
            End If

            If aDiveDepth > (14) Then
                aDiveMaxDepth = 12
            End If

            If aDiveDepth > (20) Then
                aDiveMaxDepth = 16
            End If

            If aDiveDepth > (26) Then
                aDiveMaxDepth = 20
            End If

            If aDiveDepth > (32) Then
                aDiveMaxDepth = 24
            End If

            If aDiveDepth > (38) Then
                aDiveMaxDepth = 26
            End If
        Else

            ' Feet example: 100 is above 45, 60, 75 and 90 but not 110, so the assignments run 40,
            ' 50, 60, 70 and the result is 70.
            If aDiveDepth >= 0 Then
                aDiveMaxDepth = 0
            End If

            If aDiveDepth > (45) Then
                aDiveMaxDepth = 40
            End If

            If aDiveDepth > (60) Then
                aDiveMaxDepth = 50
            End If

            If aDiveDepth > (75) Then
                aDiveMaxDepth = 60
            End If

            If aDiveDepth > (90) Then
                aDiveMaxDepth = 70
            End If

            If aDiveDepth > (110) Then
                aDiveMaxDepth = 80
            End If
        End If

    End Sub

    ''' <summary>
    ''' Clears message labels 1 to 5, then fills and shows MessageBoxDialogvb only when a stop
    ''' longer than aDiveSafetyStop3 is needed or the end group is "+". The shared stop values are
    ''' zeroed afterwards whether or not the dialog appeared.
    ''' </summary>
    Public Sub DoCheckForMesages()

        MessageBoxDialogvb.MessageLabel1.Text = ""
        MessageBoxDialogvb.MessageLabel2.Text = ""
        MessageBoxDialogvb.MessageLabel3.Text = ""
        MessageBoxDialogvb.MessageLabel4.Text = ""
        MessageBoxDialogvb.MessageLabel5.Text = ""

        ' Or is not short-circuiting, so both comparisons are always evaluated.
        If DiveStop > aDiveSafetyStop3.TotalMinutes Or aEndDivePG3 = "+" Then

            If DiveStop > aDiveSafetyStop3.TotalMinutes Then
                MessageBoxDialogvb.MessageLabel1.Text = "Diving to this Depth and Time Require's You Had a Safety Stop"
                ' The "00" format pads to two digits, so a 3 minute stop reads "For 03 Minutes".
                MessageBoxDialogvb.MessageLabel2.Text = "For " + Format(DiveStop, "00") + " Minutes"
                MessageBoxDialogvb.MessageLabel3.Text = ""
            Else
                MessageBoxDialogvb.MessageLabel1.Text = ""
                MessageBoxDialogvb.MessageLabel2.Text = ""
                MessageBoxDialogvb.MessageLabel3.Text = ""
                MessageBoxDialogvb.MessageLabel4.Text = ""
                MessageBoxDialogvb.MessageLabel5.Text = ""
            End If

            ' This block runs after the stop block, so when both conditions hold it overwrites
            ' labels 1 and 2 and the "+" wording is the one shown.
            If aEndDivePG3 = "+" Then
                MessageBoxDialogvb.MessageLabel1.Text = "Diving to this Depth and Time Require's You Had a Safety/Deco Stop"
                If aChosenMesurement = "Metric" Then
                    MessageBoxDialogvb.MessageLabel2.Text = "For as long as posible at 5 Meters"
                Else
                    MessageBoxDialogvb.MessageLabel2.Text = "For as long as posible at 15 feet"
                End If
                MessageBoxDialogvb.MessageLabel4.Text = "The Depth or Time Has Exceeded The Tables"
                MessageBoxDialogvb.MessageLabel5.Text = "You Should Not Dive For 24 Hours"
            End If

            ' Label 6 is not cleared at the top; it is only ever given this one text, and only on
            ' this path.
            MessageBoxDialogvb.MessageLabel6.Text = "If You Change Any Value, Press The Calculate Button Again"

            ' The dialog result is not used; both branches are empty, so the call only waits for
            ' the user to close the dialog.
            If MessageBoxDialogvb.ShowDialog() = DialogResult.OK Then
            Else
            End If

        End If

        ' Zeroing these here means a later call starts from no pending stop unless other code sets
        ' them again.
        DiveWarning = 0
        DiveStop = 0
        DiveStop9 = 0
    End Sub

    ''' <summary>
    ''' Runs the three dives in turn. Each pass loads that dive's depth and bottom time, computes
    ''' EAD and O2 partial pressure from the main tank mix, runs DoO2Exposure, and stores the
    ''' results. aDiveDepth1 to aDiveDepth3 are overwritten with the EAD, so code that reads them
    ''' afterwards sees the equivalent air depth and not the depth that was entered.
    ''' </summary>
    Public Sub DoEAD()

        'This is for 3 dives

        aDiveCount = 1

        Do
            ' aMainTankFO2 holds a percentage, so 32 becomes 0.32. All three dives use the main
            ' tank mix.
            DiveFO2 = aMainTankFO2 / 100
            Select Case aDiveCount

                Case 1
                    DiveDepth = aDiveDepth1
                    ' The total minutes are stored as text. With Option Strict Off this is
                    ' converted back to a number implicitly when DoO2Exposure multiplies it.
                    DiveBTMinutes = (aDiveBottomTime1.TotalMinutes).ToString
                Case 2
                    DiveDepth = aDiveDepth2
                    DiveBTMinutes = (aDiveBottomTime2.TotalMinutes).ToString
                Case 3
                    DiveDepth = aDiveDepth3
                    DiveBTMinutes = (aDiveBottomTime3.TotalMinutes).ToString

            End Select

            ' A depth of 0 marks a dive that was not made. DoO2Exposure still runs for it and,
            ' with O2pp 0, takes its lowest band.
            If DiveDepth = 0 Then

                DiveEAD = 0
                DiveO2pp = 0

            Else


                If (aChosenMesurement = "Metric") Then
                    ' Metric example on 32%: 30 m gives (0.68 * 40 / 0.79) - 10 = 24.43 m EAD, and
                    ' (40 / 10) * 0.32 = 1.28 partial pressure.
                    DiveEAD = (((1 - DiveFO2) * (DiveDepth + 10) / 0.79) - 10)

                    DiveO2pp = ((DiveDepth + 10) / 10) * DiveFO2
                Else
                    ' Feet example on 32%: 100 ft gives (0.68 * 133 / 0.79) - 33 = 81.48 ft EAD,
                    ' and (133 / 33) * 0.32 = 1.29 partial pressure.
                    DiveEAD = (((1 - DiveFO2) * (DiveDepth + 33) / 0.79) - 33)

                    DiveO2pp = ((DiveDepth + 33) / 33) * DiveFO2
                End If

            End If

            ' Must run after DiveO2pp and DiveBTMinutes are set for this dive and before DiveO2Exp
            ' is copied out below.
            Call DoO2Exposure()

            Select Case aDiveCount
                Case 1
                    aDiveDepth1 = DiveEAD
                    aDiveO2pp1 = DiveO2pp
                    aDiveO2Exp1 = DiveO2Exp
                Case 2
                    aDiveDepth2 = DiveEAD
                    aDiveO2pp2 = DiveO2pp
                    aDiveO2Exp2 = DiveO2Exp
                Case 3
                    aDiveDepth3 = DiveEAD
                    aDiveO2pp3 = DiveO2pp
                    aDiveO2Exp3 = DiveO2Exp

            End Select

            ' The loop body runs at least once and stops after pass 3; aDiveCount is left at 4.
            aDiveCount = aDiveCount + 1

        Loop While aDiveCount <= 3

    End Sub

    ''' <summary>
    ''' Steps up through partial pressure bands and exits at the first threshold DiveO2pp does not
    ''' exceed. Exposure is bottom minutes times 6 divided by that band's divisor. Example: O2pp
    ''' 1.28 passes 1.2 but not 1.3, so 40 minutes gives 40 * 6 / 10.8 = 22.2.
    ''' </summary>
    Public Sub DoO2Exposure()

        ' Covers every value up to 0.6, including the 0 set for an unused dive.
        If DiveO2pp > (0.6) Then
        Else
            DiveO2Exp = DiveBTMinutes * (6 / 43.2)
            Exit Sub
        End If

        If DiveO2pp > (0.7) Then
        Else
            DiveO2Exp = DiveBTMinutes * (6 / 34.2)
            Exit Sub
        End If

        If DiveO2pp > (0.8) Then
        Else
            DiveO2Exp = DiveBTMinutes * (6 / 27)
            Exit Sub
        End If

        If DiveO2pp > (0.9) Then
        Else
            DiveO2Exp = DiveBTMinutes * (6 / 21.6)
            Exit Sub
        End If

        If DiveO2pp > (1.0) Then
        Else
            DiveO2Exp = DiveBTMinutes * (6 / 18)
            Exit Sub
        End If

        If DiveO2pp > (1.1) Then
        Else
            DiveO2Exp = DiveBTMinutes * (6 / 14.4)
            Exit Sub
        End If

        If DiveO2pp > (1.2) Then
        Else
            DiveO2Exp = DiveBTMinutes * (6 / 12.6)
            Exit Sub
        End If

        If DiveO2pp > (1.3) Then
        Else
            DiveO2Exp = DiveBTMinutes * (6 / 10.8)
            Exit Sub
        End If

        If DiveO2pp > (1.4) Then
        Else
            DiveO2Exp = DiveBTMinutes * (6 / 9)
            Exit Sub
        End If

        If DiveO2pp > (1.5) Then
        Else
            DiveO2Exp = DiveBTMinutes * (6 / 7.2)
            Exit Sub
        End If

        If DiveO2pp > (1.6) Then
        Else
            DiveO2Exp = DiveBTMinutes * (6 / 2.7)
            Exit Sub
        End If

        ' Reached only when O2pp is above 1.6; the result is the fixed value 101, whatever the
        ' bottom time.
        DiveO2Exp = 101

    End Sub

    ''' <summary>
    ''' Resets Form1 profile captions and visibility to their defaults, sets the stop depth labels
    ''' for the chosen unit, and then refreshes the profile type and the combo boxes.
    ''' </summary>
    Public Sub DoLabels()

        'Surface Time Label
        aSILable = "SI"
        Form1.SurfaceTimeLabel.Text = "SI"

        'Start PG Label
        aPGLable = "PG"
        Form1.StartPGLabel.Text = aPGLable

        'Profile End PG label
        Form1.ProfPGLabel.Text = "End PG" + " " + "-"

        'Profile RNT Label 
        Form1.ProfileRNTLabel.Text = "RNT"
        Form1.ProfileRNTLabel.Visible = True

        Form1.DiveRNTLabel1.Visible = True

        'Profile No Stop Label
        Form1.ProfileNoStopLabel.Text = "N Stop"
        Form1.ProfileNoStopLabel.Visible = True

        Form1.DiveNStopBTLLabel1.Visible = True

        'Profile With Stop Label
        Form1.ProfileWithStopLabel.Text = "W Stop"
        Form1.ProfileWithStopLabel.Visible = True
        Form1.DiveWStopBTLLabel1.Visible = True

        Form1.ProfileTNTLabel.Visible = False

        Form1.ProfBottomTimeLabel.Text = "Bottom Time" + " " + "-"
        Form1.StopLabelValue01.Visible = True
        Form1.StopLabelUnit01.Visible = True

        If aChosenMesurement = "Metric" Then
            ' The number is converted to text implicitly under Option Strict Off; the first stop
            ' row shows 5 for metres or 15 for feet.
            Form1.StopLabelValue01.Text = 5
        Else
            Form1.StopLabelValue01.Text = 15
        End If

        'Safety Stop Label 02
        Form1.SafetyStopPictureBox02.Visible = False
        Form1.SafetyStopDateTimePicker02.Visible = False
        Form1.StopLabelValue02.Visible = False
        Form1.StopLabelUnit02.Visible = False

        ' The second stop row is hidden above, but its depth is still set to 9 for metres or 30
        ' for feet.
        If aChosenMesurement = "Metric" Then
            Form1.StopLabelValue02.Text = 9
        Else
            Form1.StopLabelValue02.Text = 30
        End If

        ' DoRecProfileType runs before the profile type panel and label are made visible.
        DoRecProfileType()
        Form1.ProfileTypePanel.Visible = True
        Form1.ProfileTypeLabel.Visible = True

        DoPGComboBoxes()
        DoFO2ComboBoxes()

    End Sub

    ''' <summary>
    ''' Fills each pressure group box with "-", A to Z and "+" (28 entries), then shows the value
    ''' stored in the current row of DiveProfileDataGridView. A current row must exist, because
    ''' CurrentRow is Nothing when the grid has no current cell.
    ''' </summary>
    Public Sub DoPGComboBoxes()

        With Form1.StartPGComboBox
            ' Clearing first keeps repeated calls from adding the list twice.
            .Items.Clear()

            .Items.Add("-")
            .Items.Add("A")
            .Items.Add("B")
            .Items.Add("C")
            .Items.Add("D")
            .Items.Add("E")
            .Items.Add("F")
            .Items.Add("G")
            .Items.Add("H")
            .Items.Add("I")
            .Items.Add("J")
            .Items.Add("K")
            .Items.Add("L")
            .Items.Add("M")
            .Items.Add("N")
            .Items.Add("O")
            .Items.Add("P")
            .Items.Add("Q")
            .Items.Add("R")
            .Items.Add("S")
            .Items.Add("T")
            .Items.Add("U")
            .Items.Add("V")
            .Items.Add("W")
            .Items.Add("X")
            .Items.Add("Y")
            .Items.Add("Z")
            .Items.Add("+")
            ' Text is set directly, so a stored value that is not in the list is still shown.
            .Text = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileStartPG").Value
            .Refresh()
        End With

        ' Same list as the start group; it shows the end group of the first dive column.
        With Form1.EndPGComboBox1
            .Items.Clear()
            .Items.Add("-")
            .Items.Add("A")
            .Items.Add("B")
            .Items.Add("C")
            .Items.Add("D")
            .Items.Add("E")
            .Items.Add("F")
            .Items.Add("G")
            .Items.Add("H")
            .Items.Add("I")
            .Items.Add("J")
            .Items.Add("K")
            .Items.Add("L")
            .Items.Add("M")
            .Items.Add("N")
            .Items.Add("O")
            .Items.Add("P")
            .Items.Add("Q")
            .Items.Add("R")
            .Items.Add("S")
            .Items.Add("T")
            .Items.Add("U")
            .Items.Add("V")
            .Items.Add("W")
            .Items.Add("X")
            .Items.Add("Y")
            .Items.Add("Z")
            .Items.Add("+")
            .Text = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileEndPG01").Value
            .Refresh()
        End With

        ' Same list; it shows the value of the DiveProfileEndPG02 column.
        With Form1.EndPGComboBox2
            .Items.Clear()
            .Items.Add("-")
            .Items.Add("A")
            .Items.Add("B")
            .Items.Add("C")
            .Items.Add("D")
            .Items.Add("E")
            .Items.Add("F")
            .Items.Add("G")
            .Items.Add("H")
            .Items.Add("I")
            .Items.Add("J")
            .Items.Add("K")
            .Items.Add("L")
            .Items.Add("M")
            .Items.Add("N")
            .Items.Add("O")
            .Items.Add("P")
            .Items.Add("Q")
            .Items.Add("R")
            .Items.Add("S")
            .Items.Add("T")
            .Items.Add("U")
            .Items.Add("V")
            .Items.Add("W")
            .Items.Add("X")
            .Items.Add("Y")
            .Items.Add("Z")
            .Items.Add("+")
            .Text = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileEndPG02").Value
            .Refresh()
        End With

        ' Same list; it shows the value of the DiveProfileEndPG03 column.
        With Form1.EndPGComboBox3
            .Items.Clear()
            .Items.Add("-")
            .Items.Add("A")
            .Items.Add("B")
            .Items.Add("C")
            .Items.Add("D")
            .Items.Add("E")
            .Items.Add("F")
            .Items.Add("G")
            .Items.Add("H")
            .Items.Add("I")
            .Items.Add("J")
            .Items.Add("K")
            .Items.Add("L")
            .Items.Add("M")
            .Items.Add("N")
            .Items.Add("O")
            .Items.Add("P")
            .Items.Add("Q")
            .Items.Add("R")
            .Items.Add("S")
            .Items.Add("T")
            .Items.Add("U")
            .Items.Add("V")
            .Items.Add("W")
            .Items.Add("X")
            .Items.Add("Y")
            .Items.Add("Z")
            .Items.Add("+")

            .Text = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileEndPG03").Value
            .Refresh()
        End With

    End Sub

    ''' <summary>
    ''' Fills the main, pony and two decompression mix boxes with 21 and then 30 to 50 (22 entries,
    ''' nothing from 22 to 29). Each box then shows the percentage stored in its column of the
    ''' current grid row.
    ''' </summary>
    Public Sub DoFO2ComboBoxes()

        With Form1.MainTankFO2ComboBox
            .Items.Clear()
            .Items.Add("21")
            .Items.Add("30")
            .Items.Add("31")
            .Items.Add("32")
            .Items.Add("33")
            .Items.Add("34")
            .Items.Add("35")
            .Items.Add("36")
            .Items.Add("37")
            .Items.Add("38")
            .Items.Add("39")
            .Items.Add("40")
            .Items.Add("41")
            .Items.Add("42")
            .Items.Add("43")
            .Items.Add("44")
            .Items.Add("45")
            .Items.Add("46")
            .Items.Add("47")
            .Items.Add("48")
            .Items.Add("49")
            .Items.Add("50")

            ' DoEAD later reads the main mix as a percentage through aMainTankFO2, so these
            ' entries are whole percents and not fractions.
            .Text = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileMainFO2").Value

        End With
        With Form1.PonyTankFO2ComboBox
            .Items.Clear()
            .Items.Add("21")
            .Items.Add("30")
            .Items.Add("31")
            .Items.Add("32")
            .Items.Add("33")
            .Items.Add("34")
            .Items.Add("35")
            .Items.Add("36")
            .Items.Add("37")
            .Items.Add("38")
            .Items.Add("39")
            .Items.Add("40")
            .Items.Add("41")
            .Items.Add("42")
            .Items.Add("43")
            .Items.Add("44")
            .Items.Add("45")
            .Items.Add("46")
            .Items.Add("47")
            .Items.Add("48")
            .Items.Add("49")
            .Items.Add("50")

            ' Pony tank mix taken from the DiveProfilePonyFO2 column.
            .Text = DiveProfileDataGridView.CurrentRow.Cells("DiveProfilePonyFO2").Value

        End With

        With Form1.Decon1FO2ComboBox
            .Items.Clear()
            .Items.Add("21")
            .Items.Add("30")
            .Items.Add("31")
            .Items.Add("32")
            .Items.Add("33")
            .Items.Add("34")
            .Items.Add("35")
            .Items.Add("36")
            .Items.Add("37")
            .Items.Add("38")
            .Items.Add("39")
            .Items.Add("40")
            .Items.Add("41")
            .Items.Add("42")
            .Items.Add("43")
            .Items.Add("44")
            .Items.Add("45")
            .Items.Add("46")
            .Items.Add("47")
            .Items.Add("48")
            .Items.Add("49")
            .Items.Add("50")

            ' First decompression mix taken from the DiveProfileDC1FO2 column.
            .Text = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileDC1FO2").Value

        End With


        With Form1.Decon2FO2ComboBox
            .Items.Clear()
            .Items.Add("21")
            .Items.Add("30")
            .Items.Add("31")
            .Items.Add("32")
            .Items.Add("33")
            .Items.Add("34")
            .Items.Add("35")
            .Items.Add("36")
            .Items.Add("37")
            .Items.Add("38")
            .Items.Add("39")
            .Items.Add("40")
            .Items.Add("41")
            .Items.Add("42")
            .Items.Add("43")
            .Items.Add("44")
            .Items.Add("45")
            .Items.Add("46")
            .Items.Add("47")
            .Items.Add("48")
            .Items.Add("49")
            .Items.Add("50")

            ' Second decompression mix taken from the DiveProfileDC2FO2 column.
            .Text = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileDC2FO2").Value

        End With

    End Sub


End Module
