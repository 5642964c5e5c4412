' Works out, for each of three dives, how many minutes of oxygen exposure remain at that dive's
' O2pp, and lowers that dive's with-stop and no-stop bottom time limits to it. DoMaxO2ppTime
' copies each dive's values into DiveO2pp, DiveRNT and DiveO2Exp, picks a divisor by O2pp band,
' then writes the capped limits back. CalcDivePG separately dispatches on the starting group
' letter.
Option Strict Off
Option Explicit On

Partial Module TablesBSAC
    Sub DoMaxO2ppTime()
        'O2pp calculated over the Max O2 ppMinutes in BTL
        aDiveCount = 1
        ' aDiveCount is not declared here, so it is left at 4 after the loop.
        Do Until aDiveCount > 3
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

            ' Bands are tested in rising order, and each Else runs only when DiveO2pp is at or
            ' below the threshold, so the first threshold not exceeded picks the divisor and
            ' reordering would pick the wrong band. A value of exactly 0.2 falls in the 0.2 band,
            ' not the 0.3 band.
            If DiveO2pp > 0.1 Then
            Else
                ' Minutes left are the unused exposure, 100 minus DiveO2Exp, divided by the band
                ' divisor, less the dive's RNT. For example, 100 / 0.0520833 - 0 gives 1920.
                MaxO2ppMinutes = ((100 - DiveO2Exp) / 0.0520833333333333) - DiveRNT
                GoTo ExitLoop
            End If
            If DiveO2pp > 0.2 Then
            Else
                MaxO2ppMinutes = ((100 - DiveO2Exp) / 0.0617283950617284) - DiveRNT
                GoTo ExitLoop
            End If
            If DiveO2pp > 0.3 Then
            Else
                MaxO2ppMinutes = ((100 - DiveO2Exp) / 0.0740740740740741) - DiveRNT
                GoTo ExitLoop
            End If
            If DiveO2pp > 0.4 Then
            Else
                MaxO2ppMinutes = ((100 - DiveO2Exp) / 0.0900900900900901) - DiveRNT
                GoTo ExitLoop
            End If
            If DiveO2pp > 0.5 Then
            Else
                MaxO2ppMinutes = ((100 - DiveO2Exp) / 0.1111111111111111) - DiveRNT
                GoTo ExitLoop
            End If
            If DiveO2pp > 0.6 Then
            Else
                MaxO2ppMinutes = ((100 - DiveO2Exp) / 0.1388888888888889) - DiveRNT
                GoTo ExitLoop
            End If
            If DiveO2pp > 0.7 Then
            Else
                MaxO2ppMinutes = ((100 - DiveO2Exp) / 0.1754385964912281) - DiveRNT
                GoTo ExitLoop
            End If
            If DiveO2pp > 0.8 Then
            Else
                MaxO2ppMinutes = ((100 - DiveO2Exp) / 0.2222222222222222) - DiveRNT
                GoTo ExitLoop
            End If
            If DiveO2pp > 0.9 Then
            Else
                MaxO2ppMinutes = ((100 - DiveO2Exp) / 0.2777777777777778) - DiveRNT
                GoTo ExitLoop
            End If
            If DiveO2pp > 1.0 Then
            Else
                ' DiveO2pp 1.0 is not above 1.0, so with DiveO2Exp 20 and DiveRNT 10 this gives 80
                ' / 0.3333 - 10 = 230.
                MaxO2ppMinutes = ((100 - DiveO2Exp) / 0.3333333333333333) - DiveRNT
                GoTo ExitLoop
            End If
            If DiveO2pp > 1.1 Then
            Else
                MaxO2ppMinutes = ((100 - DiveO2Exp) / 0.4166666666666667) - DiveRNT
                GoTo ExitLoop
            End If
            If DiveO2pp > 1.2 Then
            Else
                MaxO2ppMinutes = ((100 - DiveO2Exp) / 0.4761904761904762) - DiveRNT
                GoTo ExitLoop
            End If
            If DiveO2pp > 1.3 Then
            Else
                MaxO2ppMinutes = ((100 - DiveO2Exp) / 0.5555555555555556) - DiveRNT
                GoTo ExitLoop
            End If
            If DiveO2pp > 1.4 Then
            Else
                MaxO2ppMinutes = ((100 - DiveO2Exp) / 0.6666666666666667) - DiveRNT
                GoTo ExitLoop
            End If
            If DiveO2pp > 1.5 Then
            Else
                MaxO2ppMinutes = ((100 - DiveO2Exp) / 0.8333333333333333) - DiveRNT
                GoTo ExitLoop
            End If
            If DiveO2pp > 1.6 Then
            Else
                MaxO2ppMinutes = ((100 - DiveO2Exp) / 2.2222222222222222) - DiveRNT
                GoTo ExitLoop
            End If
            ' An O2pp above 1.6 matches no band, so any positive limit is cut to zero.
            MaxO2ppMinutes = 0
ExitLoop:   'Move to here when found correct range of values
            ' A limit is replaced only when the oxygen minutes are smaller, so it never rises
            ' here. Fix truncates toward zero, so 230.9 becomes 230, and -3.7 becomes -3 when RNT
            ' exceeds the available time.
            Select Case aDiveCount
                Case 1
                    If MaxO2ppMinutes < aDiveWStopBTL1 Then aDiveWStopBTL1 = Fix(MaxO2ppMinutes)
                    If MaxO2ppMinutes < aDiveNStopBTL1 Then aDiveNStopBTL1 = Fix(MaxO2ppMinutes)
                Case 2
                    If MaxO2ppMinutes < aDiveWStopBTL2 Then aDiveWStopBTL2 = Fix(MaxO2ppMinutes)
                    If MaxO2ppMinutes < aDiveNStopBTL2 Then aDiveNStopBTL2 = Fix(MaxO2ppMinutes)
                Case 3
                    If MaxO2ppMinutes < aDiveWStopBTL3 Then aDiveWStopBTL3 = Fix(MaxO2ppMinutes)
                    If MaxO2ppMinutes < aDiveNStopBTL3 Then aDiveNStopBTL3 = Fix(MaxO2ppMinutes)
            End Select
            aDiveCount = aDiveCount + 1
        Loop

    End Sub
    ''' <summary>
    ''' A DiveStartPG value other than A to G or "+" calls no table routine.
    ''' </summary>
    Sub CalcDivePG()
        Select Case DiveStartPG
            Case "A" : DoTableA()
            Case "B" : DoTableB()
            Case "C" : DoTableC()
            Case "D" : DoTableD()
            Case "E" : DoTableE()
            Case "F" : DoTableF()
            Case "G" : DoTableG()
            Case "+" : DoTableEx()
        End Select
    End Sub
End Module
