' Shows end-of-dive tissue and oxygen loadings on two Form1 progress bars. It reads either the two
' numeric loading controls directly or an end pressure-group letter and an end oxygen figure.
' Green marks a reading within the bar's scale of 20 and red marks the top or overflow case.
Option Strict Off
Option Explicit On
Partial Module TablesPADI

    Public Sub DoEndOfDiveLoadings()    'put this here so that ValComvals and other form objects can access it
        Dim EndTissueVal As Single
        ' When the first loading-type option is checked, both bars copy their numeric controls
        ' unchanged, and the oxygen bar keeps whatever colour it already had.
        If Form1.TissueLoadingTypeRadioButton1.Checked = True Then
            Form1.TLLoadingProgressBar.ForeColor = Color.Green
            Form1.TLLoadingProgressBar.Value = Form1.TLValComNumericUpDown.Value
            Form1.O2LoadingProgressBar.Value = Form1.O2ValComNumericUpDown.Value
        Else
            EndTissueVal = 0
            ' The colour is set to green before the lookup so that only the "+" group leaves the
            ' bar red.
            Form1.TLLoadingProgressBar.ForeColor = Color.Green
            ' Letters A to Y step by 0.7, so "C" gives 2.1 and "Y" gives 17.5, while "Z" gives 18.
            ' Blank, "-" and any unlisted text give 0.
            Select Case Form1.EndPGComboBox3.Text
                Case "-"
                    EndTissueVal = 0
                Case "A"
                    EndTissueVal = 0.7
                Case "B"
                    EndTissueVal = 1.4
                Case "C"
                    EndTissueVal = 2.1
                Case "D"
                    EndTissueVal = 2.8
                Case "E"
                    EndTissueVal = 3.5
                Case "F"
                    EndTissueVal = 4.2
                Case "G"
                    EndTissueVal = 4.9
                Case "H"
                    EndTissueVal = 5.6
                Case "I"
                    EndTissueVal = 6.3
                Case "J"
                    EndTissueVal = 7
                Case "K"
                    EndTissueVal = 7.7
                Case "L"
                    EndTissueVal = 8.4
                Case "M"
                    EndTissueVal = 9.1
                Case "N"
                    EndTissueVal = 9.8
                Case "O"
                    EndTissueVal = 10.5
                Case "P"
                    EndTissueVal = 11.2
                Case "Q"
                    EndTissueVal = 11.9
                Case "R"
                    EndTissueVal = 12.6
                Case "S"
                    EndTissueVal = 13.3
                Case "T"
                    EndTissueVal = 14
                Case "U"
                    EndTissueVal = 14.7
                Case "V"
                    EndTissueVal = 15.4
                Case "W"
                    EndTissueVal = 16.1
                Case "X"
                    EndTissueVal = 16.8
                Case "Y"
                    EndTissueVal = 17.5
                Case "Z"
                    EndTissueVal = 18
                Case "+"
                    EndTissueVal = 20
                    Form1.TLLoadingProgressBar.ForeColor = Color.Red
                Case Else
                    EndTissueVal = 0
            End Select
            ' With Option Strict Off, the Single is converted to the bar's Integer value by
            ' rounding, so 2.1 shows as 2.
            Form1.TLLoadingProgressBar.Value = EndTissueVal
            If Form1.EndO2NumericUpDown3.Value > 0 Then
                ' The oxygen figure is scaled by one fifth, so 60 shows as 12 in green. A figure
                ' of 150 gives 30, which is over 20, so the bar is pinned at 20 in red.
                If Form1.EndO2NumericUpDown3.Value / 5 <= 20 Then
                    Form1.O2LoadingProgressBar.ForeColor = Color.Green
                    Form1.O2LoadingProgressBar.Value = (Form1.EndO2NumericUpDown3.Value / 5)
                Else
                    Form1.O2LoadingProgressBar.ForeColor = Color.Red
                    Form1.O2LoadingProgressBar.Value = 20
                End If
            Else
                ' A zero or negative oxygen figure empties the bar.
                Form1.O2LoadingProgressBar.ForeColor = Color.Green
                Form1.O2LoadingProgressBar.Value = 0
            End If
        End If
    End Sub

End Module
