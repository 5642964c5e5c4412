''' <summary>
''' Calculate on the profile tab works each dive through the chosen tables and shows its RNT (or
''' BSAC maximum depth), its no-stop and with-stop limits, its end group and its end O2.
''' </summary>
Public Class DiveTablesTests

    ''' <summary>Shown as RNT|no-stop limit|with-stop limit|end group|end O2. Rows: a table row or depth
    ''' band of each kind (no start group in feet, 10-12 m G, 35 ft D, NAUI feet J, 70-80 ft, 14-16 m L,
    ''' SSI in feet), the ppO2 band 1.5-1.6 (end O2 and the limit it sets), and the last-dive option on
    ''' the first entry.</summary>
    <Theory>
    <InlineData("PADI", "Metric", "G", 11, 10, "21", False, "35|88|112|J|1")>
    <InlineData("PADI", "Imperial", "-", 30, 20, "21", False, "0|139|205|C|3")>
    <InlineData("PADI", "Imperial", "D", 30, 10, "21", False, "29|127|178|G|1")>
    <InlineData("NAUI", "Imperial", "J", 30, 5, "21", False, "116|14|34|K|1")>
    <InlineData("PADI", "Imperial", "-", 75, 15, "21", False, "0|21|30|G|3")>
    <InlineData("PADI", "Metric", "L", 15, 5, "21", False, "37|27|35|N|1")>
    <InlineData("SSI", "Imperial", "-", 60, 20, "21", False, "0|50|0|D|3")>
    <InlineData("PADI", "Metric", "-", 21, 20, "50", False, "0|45|45|B|44")>
    <InlineData("NAUI", "Metric", "-", 33, 20, "36", False, "0|25|45|F|44")>
    <InlineData("PADI", "Metric", "", 9, 20, "21", True, "0|145|219|B|3")>
    <InlineData("NAUI", "Metric", "", 9, 20, "21", True, "0|130|150|C|3")>
    Public Sub CalculateShowsTheTablesValues(tables As String, units As String, startGroup As String, depth As Integer,
                                             minutes As Integer, fO2 As String, lastDive As Boolean, expected As String)
        Dim f As Form1 = TestHost.StartForm()
        Try
            If units = "Imperial" Then
                UserClick(f.SettingsPannelButton)
                UserClick(f.SetMesurementRadioButton2)
                UserClick(f.SettingsPannelButton)
            End If
            UserClick(f.ProfileButton)
            UserSets(f.SetOrganizationProfileComboBox, "Text", tables)
            UserSets(f.GetLastDiveInfoCheckBox, "Checked", lastDive)
            UserSets(f.StartPGComboBox, "Text", startGroup)
            UserSets(f.MainTankFO2ComboBox, "Text", fO2)
            UserSets(f.DepthNumericUpDown1, "Value", depth)
            UserSets(f.BottomTimePicker1, "Value", New Date(1960, 3, 9, 0, minutes, 0))
            TestHost.MessageBoxTexts.Clear()
            UserClick(f.CalcPG_Button)

            Assert.Equal(expected, String.Join("|", f.DiveRNTLabel1.Text, f.DiveNStopBTLLabel1.Text, f.DiveWStopBTLLabel1.Text,
                                               f.EndPGComboBox1.Text, Format(f.EndO2NumericUpDown1.Value, "0")))
            ' On the first log entry there is no last dive whose tables could differ.
            Assert.DoesNotContain(TestHost.MessageBoxTexts, Function(t) t.Contains("Conflict"))
        Finally
            TestHost.CloseForm(f)
        End Try
    End Sub

    ' Each row: tables, oxygen %, the depth and minutes of dives 1 and 2, and per dive the shown
    ' maximum depth or RNT, no-stop limit, with-stop limit and end oxygen. 55% at 18 m lies in the
    ' 1.5 to 1.6 oxygen band (45 minutes at most); 30 m for 60 minutes sends dive 2 off the table
    ' ("+"); a dive 2 of depth 0 has no limits; 18 m on air is looked up in the 18 m row.
    <Theory>
    <InlineData("BSAC", "55", 18, 9, 0, 0, "51 45 45 20|0 0 0 20")>
    <InlineData("SSI", "55", 18, 9, 0, 0, "0 45 0 20|0 0 0 20")>
    <InlineData("BSAC", "21", 30, 60, 10, 10, "51 20 47 16.66667|0 0 0 18.38889")>
    <InlineData("BSAC", "21", 18, 20, 0, 0, "51 51 101 2.777778|0 0 0 3")>
    Public Sub CalculateShowsEachDivesLimitsAndOxygen(tables As String, oxygen As String, depth1 As Integer, minutes1 As Integer,
                                                      depth2 As Integer, minutes2 As Integer, expected As String)
        Dim f As Form1 = TestHost.StartForm()
        Try
            UserClick(f.ProfileButton)
            UserSets(f.SetOrganizationProfileComboBox, "Text", tables)
            UserSets(f.StartPGComboBox, "Text", "A")
            UserSets(f.MainTankFO2ComboBox, "Text", oxygen)
            UserSets(f.DepthNumericUpDown1, "Value", depth1)
            UserSets(f.BottomTimePicker1, "Value", New Date(1960, 3, 9).AddMinutes(minutes1))
            UserSets(f.DepthNumericUpDown2, "Value", depth2)
            UserSets(f.BottomTimePicker2, "Value", New Date(1960, 3, 9).AddMinutes(minutes2))
            UserClick(f.CalcPG_Button)

            Assert.Equal(expected, String.Join(" ", f.DiveRNTLabel1.Text, f.DiveNStopBTLLabel1.Text, f.DiveWStopBTLLabel1.Text, f.EndO2NumericUpDown1.Value) & "|" &
                                   String.Join(" ", f.DiveRNTLabel2.Text, f.DiveNStopBTLLabel2.Text, f.DiveWStopBTLLabel2.Text, f.EndO2NumericUpDown2.Value))
        Finally
            TestHost.CloseForm(f)
        End Try
    End Sub

    ' Dive 2 with the last dive info: a Calculate at 11:00, after dive 1 (10:00 to 10:09), carries its oxygen over;
    ' then time in moves to 10:00, before dive 1's time out, and the negative interval starts at 0 oxygen.
    <Theory>
    <InlineData("BSAC")>
    <InlineData("NAUI")>
    <InlineData("PADI")>
    <InlineData("SSI")>
    Public Sub TimeInBeforeTheLastTimeOutStartsWithNoOxygen(tables As String)
        Dim f As Form1 = TestHost.StartForm()
        Try
            CType(DiveSiteBindingSource.Current, DataRowView)("DiveNumber") = 1
            For Each dive In {1, 2}
                If dive = 2 Then
                    UserClick(f.SiteButton)
                    UserClick(f.NewLogButton)
                End If
                UserClick(f.ProfileButton)
                UserSets(f.SetOrganizationProfileComboBox, "Text", tables)
                UserSets(f.GetLastDiveInfoCheckBox, "Checked", dive = 2)
                UserSets(f.MainTankFO2ComboBox, "Text", "55")
                UserSets(f.DepthNumericUpDown1, "Value", 18)
                UserSets(f.BottomTimePicker1, "Value", New Date(1960, 3, 9, 0, 9, 0))
                UserSets(f.TimeInDateTimePicker, "Value", New Date(2020, 6, 1, 9 + dive, 0, 0))
                UserClick(f.CalcPG_Button)
            Next
            Assert.NotEqual(0D, f.StartO2NumericUpDown.Value)
            UserSets(f.TimeInDateTimePicker, "Value", New Date(2020, 6, 1, 10, 0, 0))
            UserClick(f.CalcPG_Button)

            Assert.Equal(0D, f.StartO2NumericUpDown.Value)
        Finally
            TestHost.CloseForm(f)
        End Try
    End Sub

End Class
