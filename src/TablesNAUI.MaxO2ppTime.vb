' Caps the bottom time limits of up to three dives by the minutes left before oxygen exposure
' reaches 100 percent. Each pass of the loop copies one dive's O2 partial pressure, residual
' nitrogen time and starting O2 percentage from the per-dive module variables into shared working
' variables. It then picks a rate by partial-pressure band and computes the remaining minutes into
' MaxO2ppMinutes. It finally lowers that dive's with-stop and no-stop limits where they are
' larger.
Partial Module TablesNAUI

    Public Sub DoMaxO2ppTime()

        'Max O2 pp time = (100% - Dive Starting O2 Percentage) / Rate - Dive RNT

        aDiveCount = 1
        Do While aDiveCount < 4
            ' MaxO2ppMinutes is reset on every pass so that no result from the previous dive
            ' carries over.
            Select Case aDiveCount
                Case 1
                    MaxO2ppMinutes = 0
                    DiveO2pp = aDiveO2pp1
                    DiveRNT = aDiveRNT1
                    DiveO2Exp = aDiveStartO21
                Case 2
                    MaxO2ppMinutes = 0
                    DiveO2pp = aDiveO2pp2
                    DiveRNT = aDiveRNT2
                    DiveO2Exp = aDiveStartO22
                Case 3
                    MaxO2ppMinutes = 0
                    DiveO2pp = aDiveO2pp3
                    DiveRNT = aDiveRNT3
                    DiveO2Exp = aDiveStartO23
            End Select

            ' Each test falls into its Else only when DiveO2pp is at or below its threshold. The
            ' tests rise in steps of 0.1, so the first threshold not exceeded picks the rate, and
            ' GoTo bn skips the rest. For example, with O2pp 1.2, starting O2 20 and RNT 10, the
            ' 1.2 band gives (100 - 20) / 0.476190 - 10 = 168 - 10 = 158.
            If DiveO2pp > 0.1 Then
            Else
                ' Any DiveO2pp at or below 0.1, including zero or a negative value, uses this
                ' first rate.
                MaxO2ppMinutes = ((100.0F - DiveO2Exp) / 0.0520833333333333) - DiveRNT
                GoTo bn
            End If
            If DiveO2pp > 0.2 Then
            Else
                MaxO2ppMinutes = ((100.0F - DiveO2Exp) / 0.0617283950617284) - DiveRNT
                GoTo bn
            End If
            If DiveO2pp > 0.3 Then
            Else
                MaxO2ppMinutes = ((100.0F - DiveO2Exp) / 0.0740740740740741) - DiveRNT
                GoTo bn
            End If
            If DiveO2pp > 0.4 Then
            Else
                MaxO2ppMinutes = ((100.0F - DiveO2Exp) / 0.0900900900900901) - DiveRNT
                GoTo bn
            End If
            If DiveO2pp > 0.5 Then
            Else
                MaxO2ppMinutes = ((100.0F - DiveO2Exp) / 0.1111111111111111) - DiveRNT
                GoTo bn
            End If
            If DiveO2pp > 0.6 Then
            Else
                MaxO2ppMinutes = ((100.0F - DiveO2Exp) / 0.1388888888888889) - DiveRNT
                GoTo bn
            End If
            If DiveO2pp > 0.7 Then
            Else
                MaxO2ppMinutes = ((100.0F - DiveO2Exp) / 0.1754385964912281) - DiveRNT
                GoTo bn
            End If
            If DiveO2pp > 0.8 Then
            Else
                MaxO2ppMinutes = ((100.0F - DiveO2Exp) / 0.2222222222222222) - DiveRNT
                GoTo bn
            End If
            If DiveO2pp > 0.9 Then
            Else
                MaxO2ppMinutes = ((100.0F - DiveO2Exp) / 0.2777777777777778) - DiveRNT
                GoTo bn
            End If
            If DiveO2pp > 1.0 Then
            Else
                MaxO2ppMinutes = ((100.0F - DiveO2Exp) / 0.3333333333333333) - DiveRNT
                GoTo bn
            End If
            If DiveO2pp > 1.1 Then
            Else
                MaxO2ppMinutes = ((100.0F - DiveO2Exp) / 0.4166666666666667) - DiveRNT
                GoTo bn
            End If
            If DiveO2pp > 1.2 Then
            Else
                MaxO2ppMinutes = ((100.0F - DiveO2Exp) / 0.4761904761904762) - DiveRNT
                GoTo bn
            End If
            If DiveO2pp > 1.3 Then
            Else
                MaxO2ppMinutes = ((100.0F - DiveO2Exp) / 0.5555555555555556) - DiveRNT
                GoTo bn
            End If
            If DiveO2pp > 1.4 Then
            Else
                MaxO2ppMinutes = ((100.0F - DiveO2Exp) / 0.6666666666666667) - DiveRNT
                GoTo bn
            End If
            If DiveO2pp > 1.5 Then
            Else
                MaxO2ppMinutes = ((100.0F - DiveO2Exp) / 0.8333333333333333) - DiveRNT
                GoTo bn
            End If
            If DiveO2pp > 1.6 Then
            Else
                ' This is the last band and covers values above 1.5 up to 1.6.
                MaxO2ppMinutes = ((100.0F - DiveO2Exp) / 2.2222222222222222) - DiveRNT
                GoTo bn
            End If
            ' Above 1.6 the result is zero, which pulls any positive limit for this dive down to
            ' 0.
            MaxO2ppMinutes = 0
bn:

            Select Case aDiveCount
                Case 1
                    ' Limits are only ever lowered, never raised. Fix truncates toward zero, so
                    ' 158.7 becomes 158. When RNT exceeds the computed time the result is
                    ' negative, and the limit becomes negative.
                    If MaxO2ppMinutes < aDiveWStopBTL1 Then
                        aDiveWStopBTL1 = Fix(MaxO2ppMinutes)
                    End If
                    If MaxO2ppMinutes < aDiveNStopBTL1 Then
                        aDiveNStopBTL1 = Fix(MaxO2ppMinutes)
                    End If
                Case 2
                    If MaxO2ppMinutes < aDiveWStopBTL2 Then
                        aDiveWStopBTL2 = Fix(MaxO2ppMinutes)
                    End If
                    If MaxO2ppMinutes < aDiveNStopBTL2 Then
                        aDiveNStopBTL2 = Fix(MaxO2ppMinutes)
                    End If
                Case 3
                    If MaxO2ppMinutes < aDiveWStopBTL3 Then
                        aDiveWStopBTL3 = Fix(MaxO2ppMinutes)
                    End If
                    If MaxO2ppMinutes < aDiveNStopBTL3 Then
                        aDiveNStopBTL3 = Fix(MaxO2ppMinutes)
                    End If
            End Select

            ' Advancing the counter to 4 ends the loop.
            aDiveCount = aDiveCount + 1
        Loop

    End Sub
End Module
