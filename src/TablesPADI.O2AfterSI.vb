' Computes the starting oxygen value by halving the last dive's value once per 90 minutes of
' surface time.
Partial Module TablesPADI

	Public Sub O2_AfterSI() 'Page 23
		' See online calculator - http://diversalert.org/N2_Half-Time_Calculator.html

		If Not SerfaceTimeTotalMinutes < 0 Then
			' Example: 180 minutes gives 2 half-lives, so the last value is divided by 4.
			aNumberOfHalfLifes = SerfaceTimeTotalMinutes / 90

			DiveStartO2 = (aLastDiveO2 / 2 ^ aNumberOfHalfLifes)
		Else
			' Negative surface time gives zero.
			DiveStartO2 = 0
		End If
	End Sub

End Module
