''' <summary>
''' Calculate on the profile panel works each dive through the chosen tables and shows its
''' maximum depth (BSAC) or RNT, its no-stop and with-stop limits and its end oxygen.
''' </summary>
Public Class BsacTablesTests

    Private Shared Sub UserSets(c As Control, [property] As String, value As Object)
        c.FindForm().Activate()
        c.Focus()
        CallByName(c, [property], CallType.Let, value)
    End Sub

    ' Each row: tables, oxygen %, the depth and minutes of dives 1 and 2, and per dive the shown
    ' maximum depth or RNT, no-stop limit, with-stop limit and end oxygen. 55% at 18 m lies in the
    ' 1.5 to 1.6 oxygen band (45 minutes at most); 30 m for 60 minutes sends dive 2 off the table
    ' ("+"); a dive 2 of depth 0 has no limits.
    <Theory>
    <InlineData("BSAC", "55", 18, 9, 0, 0, "51 45 45 20|0 0 0 20")>
    <InlineData("SSI", "55", 18, 9, 0, 0, "0 45 0 20|0 0 0 20")>
    <InlineData("BSAC", "21", 30, 60, 10, 10, "51 20 47 16.66667|0 0 0 18.38889")>
    <InlineData("BSAC", "21", 18, 20, 0, 0, "51 37 77 2.777778|0 0 0 3")>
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

End Class
