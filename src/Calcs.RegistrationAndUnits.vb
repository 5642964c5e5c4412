' Holds the registration check and the display-setting routines, all working on Form1 and on
' shared module fields. SerialCheck derives a letter string from aUserName and compares it with
' aSerialNumber. It then sets IsRegistered and writes the registration state into the main window
' title. DoUnregisterdMessage shows the notice used when printing is refused. DoMetricMesurement
' and DoImperialMesurement each relabel the same unit-bearing controls and input steps for one
' unit system, and DoSetUKFlag switches flag images, address captions and date patterns to UK
' conventions. No routine returns a value; results land in module fields or on the form, so the
' fields each one reads must be set before it is called.
Partial Module Calcs
    ''' <summary>
    ''' Builds GeneratedSerialNumber with at most one letter per name character, and registers only
    ''' when the stored serial matches it. aUserName and aSerialNumber must be set first; a Nothing
    ''' user name fails at .Length. The per-character arrays are indexed from 0 to the name length
    ''' minus one, so each must hold at least as many entries as the name has characters.
    ''' </summary>
    Public Sub SerialCheck()

        aNameLength = aUserName.Length
        ' Cleared so that a repeated call builds a fresh serial instead of appending to the
        ' previous result.
        GeneratedSerialNumber = ""
        For aCount = 0 To aNameLength - 1
            ' Upper-casing makes the name case-insensitive, so "b" and "B" produce the same serial
            ' letter.
            TheCharacterIs(aCount) = aUserName(aCount).ToString.ToUpper
            ' This reset gives every character outside A to Z, including digits and punctuation,
            ' the value 0, because the chain below assigns only on a match; the explicit space
            ' line gives the same value.
            CharacterNumberIs(aCount) = 0
            NewCharacterNumberIs(aCount) = 0
            aDevideBy = 0

            ' Letters map to their alphabet position, from A = 1 to Z = 26; only one line can
            ' match any single character.
            If TheCharacterIs(aCount) = " " Then CharacterNumberIs(aCount) = 0
            If TheCharacterIs(aCount) = "A" Then CharacterNumberIs(aCount) = 1
            If TheCharacterIs(aCount) = "B" Then CharacterNumberIs(aCount) = 2
            If TheCharacterIs(aCount) = "C" Then CharacterNumberIs(aCount) = 3
            If TheCharacterIs(aCount) = "D" Then CharacterNumberIs(aCount) = 4
            If TheCharacterIs(aCount) = "E" Then CharacterNumberIs(aCount) = 5
            If TheCharacterIs(aCount) = "F" Then CharacterNumberIs(aCount) = 6
            If TheCharacterIs(aCount) = "G" Then CharacterNumberIs(aCount) = 7
            If TheCharacterIs(aCount) = "H" Then CharacterNumberIs(aCount) = 8
            If TheCharacterIs(aCount) = "I" Then CharacterNumberIs(aCount) = 9
            If TheCharacterIs(aCount) = "J" Then CharacterNumberIs(aCount) = 10
            If TheCharacterIs(aCount) = "K" Then CharacterNumberIs(aCount) = 11
            If TheCharacterIs(aCount) = "L" Then CharacterNumberIs(aCount) = 12
            If TheCharacterIs(aCount) = "M" Then CharacterNumberIs(aCount) = 13
            If TheCharacterIs(aCount) = "N" Then CharacterNumberIs(aCount) = 14
            If TheCharacterIs(aCount) = "O" Then CharacterNumberIs(aCount) = 15
            If TheCharacterIs(aCount) = "P" Then CharacterNumberIs(aCount) = 16
            If TheCharacterIs(aCount) = "Q" Then CharacterNumberIs(aCount) = 17
            If TheCharacterIs(aCount) = "R" Then CharacterNumberIs(aCount) = 18
            If TheCharacterIs(aCount) = "S" Then CharacterNumberIs(aCount) = 19
            If TheCharacterIs(aCount) = "T" Then CharacterNumberIs(aCount) = 20
            If TheCharacterIs(aCount) = "U" Then CharacterNumberIs(aCount) = 21
            If TheCharacterIs(aCount) = "V" Then CharacterNumberIs(aCount) = 22
            If TheCharacterIs(aCount) = "W" Then CharacterNumberIs(aCount) = 23
            If TheCharacterIs(aCount) = "X" Then CharacterNumberIs(aCount) = 24
            If TheCharacterIs(aCount) = "Y" Then CharacterNumberIs(aCount) = 25
            If TheCharacterIs(aCount) = "Z" Then CharacterNumberIs(aCount) = 26

            ' Halves the letter value and adds the character's zero-based position, so the same
            ' letter gives different results at different places. For example, "B" at position 0
            ' gives 2 / 2 + 0 = 1, and "D" at position 1 gives 4 / 2 + 1 = 3. An odd letter value
            ' halves to a fraction, and what is kept then depends on the declared type of
            ' NewCharacterNumberIs.
            NewCharacterNumberIs(aCount) = CharacterNumberIs(aCount) / 2 + aCount

            ' Totals above 26 are pulled back by subtracting 26 times one less than the quotient.
            ' For 52, the quotient is 52 / 26 = 2, so the result is 52 - 26 * 1 = 26, which maps
            ' to "A". How a non-whole quotient is held depends on the declared type of aDevideBy.
            If NewCharacterNumberIs(aCount) > 26 Then
                aDevideBy = NewCharacterNumberIs(aCount) / 26
                NewCharacterNumberIs(aCount) = NewCharacterNumberIs(aCount) - (26 * (aDevideBy - 1))
            End If
            ' Cleared first so that a value the chain below does not match, such as 0 from a space
            ' at position 0 or any value outside 1 to 26, appends nothing. The serial can
            ' therefore be shorter than the name.
            NewCharacterIs(aCount) = ""

            ' The mapping runs in reverse alphabet order, 1 to "Z" through 26 to "A", so the two
            ' examples above yield "Z" and "X".
            If NewCharacterNumberIs(aCount) = 1 Then NewCharacterIs(aCount) = "Z"
            If NewCharacterNumberIs(aCount) = 2 Then NewCharacterIs(aCount) = "Y"
            If NewCharacterNumberIs(aCount) = 3 Then NewCharacterIs(aCount) = "X"
            If NewCharacterNumberIs(aCount) = 4 Then NewCharacterIs(aCount) = "W"
            If NewCharacterNumberIs(aCount) = 5 Then NewCharacterIs(aCount) = "V"
            If NewCharacterNumberIs(aCount) = 6 Then NewCharacterIs(aCount) = "U"
            If NewCharacterNumberIs(aCount) = 7 Then NewCharacterIs(aCount) = "T"
            If NewCharacterNumberIs(aCount) = 8 Then NewCharacterIs(aCount) = "S"
            If NewCharacterNumberIs(aCount) = 9 Then NewCharacterIs(aCount) = "R"
            If NewCharacterNumberIs(aCount) = 10 Then NewCharacterIs(aCount) = "Q"
            If NewCharacterNumberIs(aCount) = 11 Then NewCharacterIs(aCount) = "P"
            If NewCharacterNumberIs(aCount) = 12 Then NewCharacterIs(aCount) = "O"
            If NewCharacterNumberIs(aCount) = 13 Then NewCharacterIs(aCount) = "N"
            If NewCharacterNumberIs(aCount) = 14 Then NewCharacterIs(aCount) = "M"
            If NewCharacterNumberIs(aCount) = 15 Then NewCharacterIs(aCount) = "L"
            If NewCharacterNumberIs(aCount) = 16 Then NewCharacterIs(aCount) = "K"
            If NewCharacterNumberIs(aCount) = 17 Then NewCharacterIs(aCount) = "J"
            If NewCharacterNumberIs(aCount) = 18 Then NewCharacterIs(aCount) = "I"
            If NewCharacterNumberIs(aCount) = 19 Then NewCharacterIs(aCount) = "H"
            If NewCharacterNumberIs(aCount) = 20 Then NewCharacterIs(aCount) = "G"
            If NewCharacterNumberIs(aCount) = 21 Then NewCharacterIs(aCount) = "F"
            If NewCharacterNumberIs(aCount) = 22 Then NewCharacterIs(aCount) = "E"
            If NewCharacterNumberIs(aCount) = 23 Then NewCharacterIs(aCount) = "D"
            If NewCharacterNumberIs(aCount) = 24 Then NewCharacterIs(aCount) = "C"
            If NewCharacterNumberIs(aCount) = 25 Then NewCharacterIs(aCount) = "B"
            If NewCharacterNumberIs(aCount) = 26 Then NewCharacterIs(aCount) = "A"
            ' Letters are appended in name order, so the position of each serial letter follows
            ' the name; every letter added is upper case.
            GeneratedSerialNumber = GeneratedSerialNumber & NewCharacterIs(aCount)
        Next aCount
        ' The stored serial must equal the whole generated string; a matching prefix or a longer
        ' serial does not register.
        If aSerialNumber = GeneratedSerialNumber Then IsRegistered = True Else IsRegistered = False
        ' Runs after the match test, so an empty serial can never register. Without it, an empty
        ' name, for which the loop runs zero times and GeneratedSerialNumber stays empty, would
        ' register against an empty serial.
        If aSerialNumber = "" Then IsRegistered = False
        ' The window title is where the program shows the result. It includes the build from
        ' Form1.ProductVersion and, in the unregistered case, notes that printing is disabled.
        If IsRegistered = True Then
            Form1.Text = "Tim's Dive Log 4      (Build " & Form1.ProductVersion & ") Registered"
        Else

            Form1.Text = "Tim's Dive Log 4      (Build " & Form1.ProductVersion & ") UnRegistered (Print Disbled)"

        End If


    End Sub

    ''' <summary>
    ''' Shows an information box with only an OK button, so the caller simply carries on once the
    ''' user dismisses it. It neither reads nor changes IsRegistered; callers decide when to show
    ''' it.
    ''' </summary>
    Public Sub DoUnregisterdMessage()
        Dim ans As DialogResult
        Dim temptext As String = "Printing Has Been Disabled For UnRegistered Version" & Environment.NewLine & _
        "Registration is Free, Just Send Me An Email."
        ans = MessageBox.Show(temptext, "Print Disabled", MessageBoxButtons.OK, MessageBoxIcon.Information)
        If ans = Windows.Forms.DialogResult.OK Then
        End If

    End Sub
    ''' <summary>
    ''' Sets captions, unit labels and input precision on Form1 for metric units. It sets exactly
    ''' the same controls as DoImperialMesurement, so either call fully replaces what the other left
    ''' behind. Only text and input steps change; no value already entered is converted between
    ''' units.
    ''' </summary>
    Public Sub DoMetricMesurement()

        With Form1
            ' Echoes aChosenMesurement, which must already hold the chosen system before the call.
            .ChosenMesurementLabel.Text = aChosenMesurement
            ' All three temperature labels are set together so that no field is left showing the
            ' other system's unit.
            .TempTypeLabel1.Text = "C"
            .TempTypeLabel2.Text = "C"
            .TempTypeLabel3.Text = "C"
            ' Visibility bands are given in metres here; the imperial routine uses foot bands of
            ' roughly matching size.
            .VisibilityRadioButton1.Text = "< 1 m"
            .VisibilityRadioButton2.Text = "1 to 5 m"
            .VisibilityRadioButton3.Text = "5 to 10 m"
            .VisibilityRadioButton4.Text = "10 to 15 m"
            .VisibilityRadioButton5.Text = "15 to 20 m"
            .VisibilityRadioButton6.Text = "> 20 m"
            .HightTypeLabel.Text = "m"
            .TanksPanel.Text = "Tank Size"
            .WeightLabel.Text = "Kg"
            .KitSizeLabel4.Text = "Kg"
            ' Metric weight accepts tenths, with one decimal place and a 0.1 step;
            ' DepthNumericUpDown1 below is set the same way.
            .WeightValueUpDown.DecimalPlaces = 1
            .WeightValueUpDown.Increment = 0.1D
            ' All five tank unit labels read litres, matching the "Tank Size" caption on
            ' TanksPanel above.
            .TankUnitLabel01.Text = "L"
            .TankUnitLabel02.Text = "L"
            .TankUnitLabel03.Text = "L"
            .TankUnitLabel04.Text = "L"
            .TankUnitLabel05.Text = "L"
            .ProfDepthMesurmentLabel.Text = " -   Meters"
            .ProTanksLabel.Text = "Tanks FO2 (%) and Presure (Bar)"
            .DepthNumericUpDown1.DecimalPlaces = 1
            .DepthNumericUpDown1.Increment = 0.1D
            .StopLabelUnit01.Text = "m"
            .StopLabelUnit02.Text = "m"
            ' One legend listing every unit in force, kept in step with the individual labels set
            ' above.
            .UnitsOfMeshureLabel.Text = "FO2 = %, Tank Size = Liter, Tank Pressure = BAR, " & _
                                        "Depth = Meter, Temperature = Celsius, O2 = %, Weight = Kilogram"

        End With
    End Sub
    ''' <summary>
    ''' Imperial counterpart of DoMetricMesurement. It writes the same controls with feet, pounds,
    ''' cubic feet, PSI and Fahrenheit, and limits weight and depth entry to whole-number steps.
    ''' </summary>
    Public Sub DoImperialMesurement()
        With Form1
            .ChosenMesurementLabel.Text = aChosenMesurement
            .TempTypeLabel1.Text = "F"
            .TempTypeLabel2.Text = "F"
            .TempTypeLabel3.Text = "F"
            .VisibilityRadioButton1.Text = "< 3 ft"
            .VisibilityRadioButton2.Text = "3 to 15 ft"
            .VisibilityRadioButton3.Text = "15 to 30 ft"
            .VisibilityRadioButton4.Text = "30 to 45 ft"
            .VisibilityRadioButton5.Text = "45 to 60 ft"
            .VisibilityRadioButton6.Text = "> 60 ft"
            .HightTypeLabel.Text = "ft"
            ' The panel caption changes to "Tank Capacity" while the tank labels switch to cubic
            ' feet.
            .TanksPanel.Text = "Tank Capacity"
            .WeightLabel.Text = "Lb"
            .KitSizeLabel4.Text = "Lb"
            ' No decimal places and a step of 1, so the arrows move weight in whole pounds.
            .WeightValueUpDown.DecimalPlaces = 0
            .WeightValueUpDown.Increment = 1
            .TankUnitLabel01.Text = "cf"
            .TankUnitLabel02.Text = "cf"
            .TankUnitLabel03.Text = "cf"
            .TankUnitLabel04.Text = "cf"
            .TankUnitLabel05.Text = "cf"
            .ProfDepthMesurmentLabel.Text = " -   Feet"
            .ProTanksLabel.Text = "Tanks FO2 (%) and Presure (PSI)"
            ' Depth likewise steps in whole feet, unlike the tenth-metre step in metric.
            .DepthNumericUpDown1.DecimalPlaces = 0
            .DepthNumericUpDown1.Increment = 1
            .StopLabelUnit01.Text = "ft"
            .StopLabelUnit02.Text = "ft"
            ' Legend for the imperial units, mirroring the metric legend line by line.
            .UnitsOfMeshureLabel.Text = "FO2 = %, Tank Size = Cubic Feet, Tank Pressure = PSI, " & _
                                         "Depth = Feet, Temperature = Fahrenheit, O2 = %, Weight = Pound"

        End With
    End Sub
    ''' <summary>
    ''' Applies UK conventions. It sets flag images, gives the buddy, site and club address blocks
    ''' the captions Town, County and Post Code, and puts day-first patterns on the date pickers.
    ''' </summary>
    Public Sub DoSetUKFlag()

        ' DiveKitCheckBox15 gets the UK flag image only while it is ticked; when unticked, its
        ' image is left as it was.
        If Form1.DiveKitCheckBox15.Checked = True Then
            Form1.DiveKitCheckBox15.Image = My.Resources.dive_flag_UK_animated_s_1
        End If
        With Form1

            ' The same three captions are set for each of the buddy, site and club address groups.
            .BuddyTownLabel.Text = "Town:"
            .BuddyCountyLabel.Text = "County:"
            .BuddyPostCodeLabel.Text = "Post Code"

            .SiteTownLabel.Text = "Town:"
            .SiteCountyLabel.Text = "County:"
            .SitePostCodeLabel.Text = "Post Code"

            .ClubTownLabel.Text = "Town:"
            .ClubCountyLabel.Text = "County:"
            .ClubPostCodeLabel.Text = "Post Code"


            ' FlagPictureBox always gets the image, unlike the check box above.
            .FlagPictureBox.Image = My.Resources.dive_flag_UK_animated_s_1
            ' The dive date shows day, full month name, then year. Like every pattern below, it
            ' takes effect only while the picker's Format is Custom.
            .DiveDateTimePicker.CustomFormat = "dd MMMM   yyyy"
            ' Each kit, specialty and qualification picker from here on gets the same numeric day,
            ' month, year pattern. A new picker of these kinds follows UK style only if it gets
            ' its own line here.
            .KitPurchasedDateTimePicker.CustomFormat = "dd  MM  yyyyy"
            .KitDispossessedDateTimePicker.CustomFormat = "dd  MM  yyyyy"
            .KitLastVisDateTimePicker.CustomFormat = "dd  MM  yyyyy"
            .KitNextVisDateTimePicker.CustomFormat = "dd  MM  yyyyy"
            .KitLastMecDateTimePicker.CustomFormat = "dd  MM  yyyyy"
            .KitNextMecDateTimePicker.CustomFormat = "dd  MM  yyyyy"
            .KitLastSerDateTimePicker.CustomFormat = "dd  MM  yyyyy"
            .KitNextSerDateTimePicker.CustomFormat = "dd  MM  yyyyy"
            ' Specialty pickers run from 01 to 26, each set individually.
            .SpecDateTimePicker01.CustomFormat = "dd  MM  yyyyy"
            .SpecDateTimePicker02.CustomFormat = "dd  MM  yyyyy"
            .SpecDateTimePicker03.CustomFormat = "dd  MM  yyyyy"
            .SpecDateTimePicker04.CustomFormat = "dd  MM  yyyyy"
            .SpecDateTimePicker05.CustomFormat = "dd  MM  yyyyy"
            .SpecDateTimePicker06.CustomFormat = "dd  MM  yyyyy"
            .SpecDateTimePicker07.CustomFormat = "dd  MM  yyyyy"
            .SpecDateTimePicker08.CustomFormat = "dd  MM  yyyyy"
            .SpecDateTimePicker09.CustomFormat = "dd  MM  yyyyy"
            .SpecDateTimePicker10.CustomFormat = "dd  MM  yyyyy"
            .SpecDateTimePicker11.CustomFormat = "dd  MM  yyyyy"
            .SpecDateTimePicker12.CustomFormat = "dd  MM  yyyyy"
            .SpecDateTimePicker13.CustomFormat = "dd  MM  yyyyy"
            .SpecDateTimePicker14.CustomFormat = "dd  MM  yyyyy"
            .SpecDateTimePicker15.CustomFormat = "dd  MM  yyyyy"
            .SpecDateTimePicker16.CustomFormat = "dd  MM  yyyyy"
            .SpecDateTimePicker17.CustomFormat = "dd  MM  yyyyy"
            .SpecDateTimePicker18.CustomFormat = "dd  MM  yyyyy"
            .SpecDateTimePicker19.CustomFormat = "dd  MM  yyyyy"
            .SpecDateTimePicker20.CustomFormat = "dd  MM  yyyyy"
            .SpecDateTimePicker21.CustomFormat = "dd  MM  yyyyy"
            .SpecDateTimePicker22.CustomFormat = "dd  MM  yyyyy"
            .SpecDateTimePicker23.CustomFormat = "dd  MM  yyyyy"
            .SpecDateTimePicker24.CustomFormat = "dd  MM  yyyyy"
            .SpecDateTimePicker25.CustomFormat = "dd  MM  yyyyy"
            .SpecDateTimePicker26.CustomFormat = "dd  MM  yyyyy"
            ' The five qualification groups (Cav, Tec, Pro, Rec, Com) have fifteen pickers each,
            ' numbered 01 to 15.
            .CavQualDateTimePicker01.CustomFormat = "dd  MM  yyyyy"
            .CavQualDateTimePicker02.CustomFormat = "dd  MM  yyyyy"
            .CavQualDateTimePicker03.CustomFormat = "dd  MM  yyyyy"
            .CavQualDateTimePicker04.CustomFormat = "dd  MM  yyyyy"
            .CavQualDateTimePicker05.CustomFormat = "dd  MM  yyyyy"
            .CavQualDateTimePicker06.CustomFormat = "dd  MM  yyyyy"
            .CavQualDateTimePicker07.CustomFormat = "dd  MM  yyyyy"
            .CavQualDateTimePicker08.CustomFormat = "dd  MM  yyyyy"
            .CavQualDateTimePicker09.CustomFormat = "dd  MM  yyyyy"
            .CavQualDateTimePicker10.CustomFormat = "dd  MM  yyyyy"
            .CavQualDateTimePicker11.CustomFormat = "dd  MM  yyyyy"
            .CavQualDateTimePicker12.CustomFormat = "dd  MM  yyyyy"
            .CavQualDateTimePicker13.CustomFormat = "dd  MM  yyyyy"
            .CavQualDateTimePicker14.CustomFormat = "dd  MM  yyyyy"
            .CavQualDateTimePicker15.CustomFormat = "dd  MM  yyyyy"
            .TecQualDateTimePicker01.CustomFormat = "dd  MM  yyyyy"
            .TecQualDateTimePicker02.CustomFormat = "dd  MM  yyyyy"
            .TecQualDateTimePicker03.CustomFormat = "dd  MM  yyyyy"
            .TecQualDateTimePicker04.CustomFormat = "dd  MM  yyyyy"
            .TecQualDateTimePicker05.CustomFormat = "dd  MM  yyyyy"
            .TecQualDateTimePicker06.CustomFormat = "dd  MM  yyyyy"
            .TecQualDateTimePicker07.CustomFormat = "dd  MM  yyyyy"
            .TecQualDateTimePicker08.CustomFormat = "dd  MM  yyyyy"
            .TecQualDateTimePicker09.CustomFormat = "dd  MM  yyyyy"
            .TecQualDateTimePicker10.CustomFormat = "dd  MM  yyyyy"
            .TecQualDateTimePicker11.CustomFormat = "dd  MM  yyyyy"
            .TecQualDateTimePicker12.CustomFormat = "dd  MM  yyyyy"
            .TecQualDateTimePicker13.CustomFormat = "dd  MM  yyyyy"
            .TecQualDateTimePicker14.CustomFormat = "dd  MM  yyyyy"
            .TecQualDateTimePicker15.CustomFormat = "dd  MM  yyyyy"
            .ProQualDateTimePicker01.CustomFormat = "dd  MM  yyyyy"
            .ProQualDateTimePicker02.CustomFormat = "dd  MM  yyyyy"
            .ProQualDateTimePicker03.CustomFormat = "dd  MM  yyyyy"
            .ProQualDateTimePicker04.CustomFormat = "dd  MM  yyyyy"
            .ProQualDateTimePicker05.CustomFormat = "dd  MM  yyyyy"
            .ProQualDateTimePicker06.CustomFormat = "dd  MM  yyyyy"
            .ProQualDateTimePicker07.CustomFormat = "dd  MM  yyyyy"
            .ProQualDateTimePicker08.CustomFormat = "dd  MM  yyyyy"
            .ProQualDateTimePicker09.CustomFormat = "dd  MM  yyyyy"
            .ProQualDateTimePicker10.CustomFormat = "dd  MM  yyyyy"
            .ProQualDateTimePicker11.CustomFormat = "dd  MM  yyyyy"
            .ProQualDateTimePicker12.CustomFormat = "dd  MM  yyyyy"
            .ProQualDateTimePicker13.CustomFormat = "dd  MM  yyyyy"
            .ProQualDateTimePicker14.CustomFormat = "dd  MM  yyyyy"
            .ProQualDateTimePicker15.CustomFormat = "dd  MM  yyyyy"
            .RecQualDateTimePicker01.CustomFormat = "dd  MM  yyyyy"
            .RecQualDateTimePicker02.CustomFormat = "dd  MM  yyyyy"
            .RecQualDateTimePicker03.CustomFormat = "dd  MM  yyyyy"
            .RecQualDateTimePicker04.CustomFormat = "dd  MM  yyyyy"
            .RecQualDateTimePicker05.CustomFormat = "dd  MM  yyyyy"
            .RecQualDateTimePicker06.CustomFormat = "dd  MM  yyyyy"
            .RecQualDateTimePicker07.CustomFormat = "dd  MM  yyyyy"
            .RecQualDateTimePicker08.CustomFormat = "dd  MM  yyyyy"
            .RecQualDateTimePicker09.CustomFormat = "dd  MM  yyyyy"
            .RecQualDateTimePicker10.CustomFormat = "dd  MM  yyyyy"
            .RecQualDateTimePicker11.CustomFormat = "dd  MM  yyyyy"
            .RecQualDateTimePicker12.CustomFormat = "dd  MM  yyyyy"
            .RecQualDateTimePicker13.CustomFormat = "dd  MM  yyyyy"
            .RecQualDateTimePicker14.CustomFormat = "dd  MM  yyyyy"
            .RecQualDateTimePicker15.CustomFormat = "dd  MM  yyyyy"
            .ComQualDateTimePicker01.CustomFormat = "dd  MM  yyyyy"
            .ComQualDateTimePicker02.CustomFormat = "dd  MM  yyyyy"
            .ComQualDateTimePicker03.CustomFormat = "dd  MM  yyyyy"
            .ComQualDateTimePicker04.CustomFormat = "dd  MM  yyyyy"
            .ComQualDateTimePicker05.CustomFormat = "dd  MM  yyyyy"
            .ComQualDateTimePicker06.CustomFormat = "dd  MM  yyyyy"
            .ComQualDateTimePicker07.CustomFormat = "dd  MM  yyyyy"
            .ComQualDateTimePicker08.CustomFormat = "dd  MM  yyyyy"
            .ComQualDateTimePicker09.CustomFormat = "dd  MM  yyyyy"
            .ComQualDateTimePicker10.CustomFormat = "dd  MM  yyyyy"
            .ComQualDateTimePicker11.CustomFormat = "dd  MM  yyyyy"
            .ComQualDateTimePicker12.CustomFormat = "dd  MM  yyyyy"
            .ComQualDateTimePicker13.CustomFormat = "dd  MM  yyyyy"
            .ComQualDateTimePicker14.CustomFormat = "dd  MM  yyyyy"
            .ComQualDateTimePicker15.CustomFormat = "dd  MM  yyyyy"

        End With

    End Sub
End Module
