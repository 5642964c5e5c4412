''' <summary>
''' Calculate on the profile tab, as the user plans a dive with the PADI or NAUI tables: the RNT,
''' the two bottom-time limits, the end group and the end O2 that the tab shows for the dive.
''' </summary>
Public Class PadiNauiTablesTests

    ' The user types or picks a value: the control has the focus when it changes.
    Private Shared Sub UserSets(c As Control, [property] As String, value As Object)
        c.FindForm().Activate()
        c.Focus()
        CallByName(c, [property], CallType.Let, value)
    End Sub

    ''' <summary>Shown as RNT|no-stop limit|with-stop limit|end group|end O2. Rows: a table row or depth
    ''' band of each kind (no start group in feet, 10-12 m G, 35 ft D, NAUI feet J), the ppO2 band
    ''' 1.5-1.6 (end O2 and the limit it sets), and the last-dive option on the first entry.</summary>
    <Theory>
    <InlineData("PADI", "Metric", "G", 11, 10, "21", False, "35|88|112|J|1")>
    <InlineData("PADI", "Imperial", "-", 30, 20, "21", False, "0|139|205|C|3")>
    <InlineData("PADI", "Imperial", "D", 30, 10, "21", False, "29|127|178|G|1")>
    <InlineData("NAUI", "Imperial", "J", 30, 5, "21", False, "116|14|34|K|1")>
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

End Class
