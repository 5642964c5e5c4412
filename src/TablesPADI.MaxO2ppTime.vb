' Works out, for each of three dives in turn, how many minutes remain before 100 minus the dive's
' starting exposure is used up, and lowers that dive's two limits to that figure when it is
' smaller. Each pass copies one dive's numbered fields into shared module-level working variables,
' picks a divisor from the pp band, then writes back only into that dive's numbered limit fields.
Option Strict Off
Option Explicit On
Partial Module TablesPADI
	
	Public Sub DoMaxO2ppTime()
		' aDiveCount is module-level, so after return it holds 4 and the working variables keep
		' dive 3's values.
		aDiveCount = 1
		Do 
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
			' Bands are tested in ascending order, so the first bound reached wins, and a larger
			' pp selects a larger divisor and fewer minutes. Example: DiveO2Exp 40, DiveRNT 10, pp
			' 1.0 gives 60 / 0.3333 = 180, minus 10 = 170.
			If DiveO2pp <= 0.1 Then
                MaxO2ppMinutes = CSng((((100 - DiveO2Exp) / 0.0520833333333333) - DiveRNT))
			ElseIf DiveO2pp <= 0.2 Then 
                MaxO2ppMinutes = CSng(((100 - DiveO2Exp) / 0.0617283950617284) - DiveRNT)
			ElseIf DiveO2pp <= 0.3 Then 
                MaxO2ppMinutes = CSng(((100 - DiveO2Exp) / 0.0740740740740741) - DiveRNT)
			ElseIf DiveO2pp <= 0.4 Then 
                MaxO2ppMinutes = CSng(((100 - DiveO2Exp) / 0.0900900900900901) - DiveRNT)
			ElseIf DiveO2pp <= 0.5 Then 
                MaxO2ppMinutes = CSng(((100 - DiveO2Exp) / 0.1111111111111111) - DiveRNT)
			ElseIf DiveO2pp <= 0.6 Then 
                MaxO2ppMinutes = CSng(((100 - DiveO2Exp) / 0.1388888888888889) - DiveRNT)
			ElseIf DiveO2pp <= 0.7 Then 
                MaxO2ppMinutes = CSng(((100 - DiveO2Exp) / 0.1754385964912281) - DiveRNT)
			ElseIf DiveO2pp <= 0.8 Then 
                MaxO2ppMinutes = CSng(((100 - DiveO2Exp) / 0.2222222222222222) - DiveRNT)
			ElseIf DiveO2pp <= 0.9 Then 
                MaxO2ppMinutes = CSng(((100 - DiveO2Exp) / 0.2777777777777778) - DiveRNT)
			ElseIf DiveO2pp <= 1 Then 
                MaxO2ppMinutes = CSng(((100 - DiveO2Exp) / 0.3333333333333333) - DiveRNT)
			ElseIf DiveO2pp <= 1.1 Then 
                MaxO2ppMinutes = CSng(((100 - DiveO2Exp) / 0.4166666666666667) - DiveRNT)
			ElseIf DiveO2pp <= 1.2 Then 
                MaxO2ppMinutes = CSng((100 - DiveO2Exp) / 0.4761904761904762 - DiveRNT)
			ElseIf DiveO2pp <= 1.3 Then 
                MaxO2ppMinutes = CSng((100 - DiveO2Exp) / 0.5555555555555556 - DiveRNT)
			ElseIf DiveO2pp <= 1.4 Then 
                MaxO2ppMinutes = CSng((100 - DiveO2Exp) / 0.6666666666666667 - DiveRNT)
			ElseIf DiveO2pp <= 1.5 Then 
                MaxO2ppMinutes = CSng((100 - DiveO2Exp) / 0.8333333333333333 - DiveRNT)
			ElseIf DiveO2pp <= 1.6 Then 
                MaxO2ppMinutes = CSng((100 - DiveO2Exp) / 2.2222222222222222 - DiveRNT)
			Else
				' Any pp above 1.6 yields zero minutes, so both of that dive's limits drop to zero
				' unless they are already zero or lower.
				MaxO2ppMinutes = 0
			End If
			' Limits are only ever lowered here, never raised. Fix truncates toward zero, so 170.9
			' becomes 170, and a negative result pushes the limit below zero.
			Select Case aDiveCount
				Case 1
					If MaxO2ppMinutes < aDiveWStopBTL1 Then aDiveWStopBTL1 = CInt(Fix(MaxO2ppMinutes))
					If MaxO2ppMinutes < aDiveNStopBTL1 Then aDiveNStopBTL1 = CInt(Fix(MaxO2ppMinutes))
				Case 2
					If MaxO2ppMinutes < aDiveWStopBTL2 Then aDiveWStopBTL2 = CInt(Fix(MaxO2ppMinutes))
					If MaxO2ppMinutes < aDiveNStopBTL2 Then aDiveNStopBTL2 = CInt(Fix(MaxO2ppMinutes))
				Case 3
					If MaxO2ppMinutes < aDiveWStopBTL3 Then aDiveWStopBTL3 = CInt(Fix(MaxO2ppMinutes))
					If MaxO2ppMinutes < aDiveNStopBTL3 Then aDiveNStopBTL3 = CInt(Fix(MaxO2ppMinutes))
			End Select
			aDiveCount = aDiveCount + 1
		Loop Until aDiveCount > 3
	End Sub
	
	
End Module
