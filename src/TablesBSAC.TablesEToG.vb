' Maps a dive's depth and bottom time to a result letter in DivePG and, for deeper or longer
' dives, to a stop value in DiveStop, using one hard-coded lookup per table (E, F and G) plus a
' fixed overflow result. Each lookup reads the shared DiveDepth, DiveBTMinutes and
' aChosenMesurement values and writes the shared DivePG, DiveStop and DiveWarning values, so a
' caller must set the inputs before the call and read the outputs after it. Depth is tested in
' bands three units wide, and within a band the bottom time is tested against rising limits; the
' first limit that is not exceeded decides the result. A time past a band's last limit, a depth
' past the last band, and every call to DoTableEx all give "+" with DiveStop 30 and DiveWarning 0.
Option Strict Off
Option Explicit On

Partial Module TablesBSAC
	
	''' <summary>
	''' Table E lookup; it returns through Exit Sub as soon as a band and time limit match, so only
	''' one result is ever written per call.
	''' </summary>
	Public Sub DoTableE()
		
		' Only the exact string "Metric" is handled; for any other value the sub returns without
		' writing DivePG, DiveStop or DiveWarning.
		If aChosenMesurement = "Metric" Then
			
			' A depth of zero or less also leaves all outputs unchanged.
			If DiveDepth > 0 Then
				' Each test has an empty Then branch, so a value that exceeds the limit falls
				' through to the next, deeper band or longer time. A value equal to the limit
				' takes the Else branch, so limits are inclusive: a depth of exactly 3 belongs to
				' this first band.
				If DiveDepth > 3 Then
				Else
					' Results in the two shallowest bands set only DivePG, so DiveStop and
					' DiveWarning keep whatever values they held before the call.
					If DiveBTMinutes > 8 Then
					Else
						DivePG = "E"
						Exit Sub
					End If
					If DiveBTMinutes > 271 Then
					Else
						DivePG = "D"
						Exit Sub
					End If
					DivePG = "C"
					Exit Sub
				End If
				' In the band above 3 and up to 6, the result is "E" for any bottom time.
				If DiveDepth > 6 Then
				Else
					DivePG = "E"
					Exit Sub
				End If
				' Example: depth 8 and 70 minutes pass the 9, 50 and 63 limits and stop at 73,
				' giving "G" with DiveStop 6.
				If DiveDepth > 9 Then
				Else
					If DiveBTMinutes > 9 Then
					Else
						DivePG = "F"
						Exit Sub
					End If
					If DiveBTMinutes > 50 Then
					Else
						DivePG = "G"
						DiveStop = 1
						Exit Sub
					End If
					If DiveBTMinutes > 63 Then
					Else
						DivePG = "G"
						DiveStop = 3
						Exit Sub
					End If
					If DiveBTMinutes > 73 Then
					Else
						DivePG = "G"
						DiveStop = 6
						Exit Sub
					End If
					If DiveBTMinutes > 81 Then
					Else
						DivePG = "G"
						DiveStop = 9
						Exit Sub
					End If
					If DiveBTMinutes > 88 Then
					Else
						DivePG = "G"
						DiveStop = 12
						Exit Sub
					End If
					If DiveBTMinutes > 94 Then
					Else
						DivePG = "G"
						DiveStop = 15
						Exit Sub
					End If
					If DiveBTMinutes > 101 Then
					Else
						DivePG = "G"
						DiveStop = 18
						Exit Sub
					End If
					If DiveBTMinutes > 107 Then
					Else
						DivePG = "G"
						DiveStop = 21
						Exit Sub
					End If
					' Past 107 minutes in this band, the lookup gives the overflow result, the
					' same values that DoTableEx sets.
					DivePG = "+"
					DiveStop = 30
					DiveWarning = 0
					Exit Sub
				End If
				' Example: depth 10 and 20 minutes exceed 14 but not 22, giving "G" with DiveStop
				' 3.
				If DiveDepth > 12 Then
				Else
					If DiveBTMinutes > 14 Then
					Else
						DivePG = "G"
						DiveStop = 1
						Exit Sub
					End If
					If DiveBTMinutes > 22 Then
					Else
						DivePG = "G"
						DiveStop = 3
						Exit Sub
					End If
					If DiveBTMinutes > 26 Then
					Else
						DivePG = "G"
						DiveStop = 6
						Exit Sub
					End If
					If DiveBTMinutes > 28 Then
					Else
						DivePG = "G"
						DiveStop = 9
						Exit Sub
					End If
					If DiveBTMinutes > 31 Then
					Else
						DivePG = "G"
						DiveStop = 12
						Exit Sub
					End If
					If DiveBTMinutes > 33 Then
					Else
						DivePG = "G"
						DiveStop = 15
						Exit Sub
					End If
					If DiveBTMinutes > 36 Then
					Else
						DivePG = "G"
						DiveStop = 18
						Exit Sub
					End If
					If DiveBTMinutes > 38 Then
					Else
						DivePG = "G"
						DiveStop = 21
						Exit Sub
					End If
					DivePG = "+"
					DiveStop = 30
					DiveWarning = 0
					Exit Sub
				End If
				If DiveDepth > 15 Then
				Else
					If DiveBTMinutes > 8 Then
					Else
						DivePG = "G"
						DiveStop = 1
						Exit Sub
					End If
					If DiveBTMinutes > 13 Then
					Else
						DivePG = "G"
						DiveStop = 3
						Exit Sub
					End If
					If DiveBTMinutes > 16 Then
					Else
						DivePG = "G"
						DiveStop = 6
						Exit Sub
					End If
					If DiveBTMinutes > 17 Then
					Else
						DivePG = "G"
						DiveStop = 9
						Exit Sub
					End If
					If DiveBTMinutes > 19 Then
					Else
						DivePG = "G"
						DiveStop = 12
						Exit Sub
					End If
					If DiveBTMinutes > 20 Then
					Else
						DivePG = "G"
						DiveStop = 15
						Exit Sub
					End If
					If DiveBTMinutes > 21 Then
					Else
						DivePG = "G"
						DiveStop = 18
						Exit Sub
					End If
					If DiveBTMinutes > 23 Then
					Else
						DivePG = "G"
						DiveStop = 21
						Exit Sub
					End If
					DivePG = "+"
					DiveStop = 30
					DiveWarning = 0
					Exit Sub
				End If
				If DiveDepth > 18 Then
				Else
					If DiveBTMinutes > 9 Then
					Else
						DivePG = "G"
						DiveStop = 3
						Exit Sub
					End If
					If DiveBTMinutes > 11 Then
					Else
						DivePG = "G"
						DiveStop = 6
						Exit Sub
					End If
					If DiveBTMinutes > 12 Then
					Else
						DivePG = "G"
						DiveStop = 9
						Exit Sub
					End If
					If DiveBTMinutes > 13 Then
					Else
						DivePG = "G"
						DiveStop = 12
						Exit Sub
					End If
					If DiveBTMinutes > 14 Then
					Else
						DivePG = "G"
						DiveStop = 15
						Exit Sub
					End If
					If DiveBTMinutes > 15 Then
					Else
						DivePG = "G"
						DiveStop = 18
						Exit Sub
					End If
					If DiveBTMinutes > 16 Then
					Else
						DivePG = "G"
						DiveStop = 21
						Exit Sub
					End If
					DivePG = "+"
					DiveStop = 30
					DiveWarning = 0
					Exit Sub
				End If
				' The stop values in this band run 3, 6, 9, 15, 18 and 21; each limit maps to the
				' stop value shown beside it, not to a fixed step.
				If DiveDepth > 21 Then
				Else
					If DiveBTMinutes > 7 Then
					Else
						DivePG = "G"
						DiveStop = 3
						Exit Sub
					End If
					If DiveBTMinutes > 9 Then
					Else
						DivePG = "G"
						DiveStop = 6
						Exit Sub
					End If
					If DiveBTMinutes > 10 Then
					Else
						DivePG = "G"
						DiveStop = 9
						Exit Sub
					End If
					If DiveBTMinutes > 11 Then
					Else
						DivePG = "G"
						DiveStop = 15
						Exit Sub
					End If
					If DiveBTMinutes > 12 Then
					Else
						DivePG = "G"
						DiveStop = 18
						Exit Sub
					End If
					If DiveBTMinutes > 13 Then
					Else
						DivePG = "G"
						DiveStop = 21
						Exit Sub
					End If
					DivePG = "+"
					DiveStop = 30
					DiveWarning = 0
					Exit Sub
				End If
				If DiveDepth > 24 Then
				Else
					If DiveBTMinutes > 7 Then
					Else
						DivePG = "G"
						DiveStop = 3
						Exit Sub
					End If
					If DiveBTMinutes > 8 Then
					Else
						DivePG = "G"
						DiveStop = 6
						Exit Sub
					End If
					If DiveBTMinutes > 9 Then
					Else
						DivePG = "G"
						DiveStop = 9
						Exit Sub
					End If
					If DiveBTMinutes > 10 Then
					Else
						DivePG = "G"
						DiveStop = 12
						Exit Sub
					End If
					If DiveBTMinutes > 11 Then
					Else
						DivePG = "G"
						DiveStop = 18
						Exit Sub
					End If
					If DiveBTMinutes > 12 Then
					Else
						DivePG = "G"
						DiveStop = 21
						Exit Sub
					End If
					DivePG = "+"
					DiveStop = 30
					DiveWarning = 0
					Exit Sub
				End If
				If DiveDepth > 27 Then
				Else
					If DiveBTMinutes > 7 Then
					Else
						DivePG = "G"
						DiveStop = 6
						Exit Sub
					End If
					If DiveBTMinutes > 8 Then
					Else
						DivePG = "G"
						DiveStop = 9
						Exit Sub
					End If
					If DiveBTMinutes > 9 Then
					Else
						DivePG = "G"
						DiveStop = 15
						Exit Sub
					End If
					If DiveBTMinutes > 10 Then
					Else
						DivePG = "G"
						DiveStop = 21
						Exit Sub
					End If
					DivePG = "+"
					DiveStop = 30
					DiveWarning = 0
					Exit Sub
				End If
				If DiveDepth > 30 Then
				Else
					If DiveBTMinutes > 7 Then
					Else
						DivePG = "G"
						DiveStop = 9
						Exit Sub
					End If
					If DiveBTMinutes > 8 Then
					Else
						DivePG = "G"
						DiveStop = 15
						Exit Sub
					End If
					If DiveBTMinutes > 9 Then
					Else
						DivePG = "G"
						DiveStop = 21
						Exit Sub
					End If
					DivePG = "+"
					DiveStop = 30
					DiveWarning = 0
					Exit Sub
				End If
				' Deeper bands have fewer time limits, so bottom time reaches the overflow result
				' sooner; here anything over 8 minutes gives "+".
				If DiveDepth > 33 Then
				Else
					If DiveBTMinutes > 7 Then
					Else
						DivePG = "G"
						DiveStop = 12
						Exit Sub
					End If
					If DiveBTMinutes > 8 Then
					Else
						DivePG = "G"
						DiveStop = 18
						Exit Sub
					End If
					DivePG = "+"
					DiveStop = 30
					DiveWarning = 0
					Exit Sub
				End If
				If DiveDepth > 36 Then
				Else
					If DiveBTMinutes > 7 Then
					Else
						DivePG = "G"
						DiveStop = 15
						Exit Sub
					End If
					DivePG = "+"
					DiveStop = 30
					DiveWarning = 0
					Exit Sub
				End If
				' Any depth over 36 gives the overflow result whatever the bottom time.
				DivePG = "+"
				DiveStop = 30
				DiveWarning = 0
				Exit Sub
			End If
		Else
		End If
	End Sub
	
	''' <summary>
	''' Table F lookup, with the same band structure and early exits as Table E but with its own
	''' limits and results.
	''' </summary>
	Public Sub DoTableF()
		
		If aChosenMesurement = "Metric" Then
			
			If DiveDepth > 0 Then
				If DiveDepth > 3 Then
				Else
					' Example: depth 2 and 30 minutes exceed 5 and 25 but not 303, giving "D";
					' more than 303 minutes gives "C".
					If DiveBTMinutes > 5 Then
					Else
						DivePG = "F"
						Exit Sub
					End If
					If DiveBTMinutes > 25 Then
					Else
						DivePG = "E"
						Exit Sub
					End If
					If DiveBTMinutes > 303 Then
					Else
						DivePG = "D"
						Exit Sub
					End If
					DivePG = "C"
					Exit Sub
				End If
				' In the band above 3 and up to 6, only "D" (up to 339 minutes) or "C" can result,
				' and neither sets DiveStop.
				If DiveDepth > 6 Then
				Else
					If DiveBTMinutes > 339 Then
					Else
						DivePG = "D"
						Exit Sub
					End If
					DivePG = "C"
					Exit Sub
				End If
				' Example: depth 8 and 45 minutes pass the 23, 33 and 40 limits and stop at 46,
				' giving "G" with DiveStop 9.
				If DiveDepth > 9 Then
				Else
					If DiveBTMinutes > 23 Then
					Else
						DivePG = "G"
						DiveStop = 1
						Exit Sub
					End If
					If DiveBTMinutes > 33 Then
					Else
						DivePG = "G"
						DiveStop = 3
						Exit Sub
					End If
					If DiveBTMinutes > 40 Then
					Else
						DivePG = "G"
						DiveStop = 6
						Exit Sub
					End If
					If DiveBTMinutes > 46 Then
					Else
						DivePG = "G"
						DiveStop = 9
						Exit Sub
					End If
					If DiveBTMinutes > 52 Then
					Else
						DivePG = "G"
						DiveStop = 12
						Exit Sub
					End If
					If DiveBTMinutes > 57 Then
					Else
						DivePG = "G"
						DiveStop = 15
						Exit Sub
					End If
					If DiveBTMinutes > 63 Then
					Else
						DivePG = "G"
						DiveStop = 18
						Exit Sub
					End If
					If DiveBTMinutes > 69 Then
					Else
						DivePG = "G"
						DiveStop = 21
						Exit Sub
					End If
					DivePG = "+"
					DiveStop = 30
					DiveWarning = 0
					Exit Sub
				End If
				If DiveDepth > 12 Then
				Else
					If DiveBTMinutes > 6 Then
					Else
						DivePG = "G"
						DiveStop = 1
						Exit Sub
					End If
					If DiveBTMinutes > 11 Then
					Else
						DivePG = "G"
						DiveStop = 3
						Exit Sub
					End If
					If DiveBTMinutes > 14 Then
					Else
						DivePG = "G"
						DiveStop = 6
						Exit Sub
					End If
					If DiveBTMinutes > 16 Then
					Else
						DivePG = "G"
						DiveStop = 9
						Exit Sub
					End If
					If DiveBTMinutes > 18 Then
					Else
						DivePG = "G"
						DiveStop = 12
						Exit Sub
					End If
					If DiveBTMinutes > 20 Then
					Else
						DivePG = "G"
						DiveStop = 15
						Exit Sub
					End If
					If DiveBTMinutes > 22 Then
					Else
						DivePG = "G"
						DiveStop = 18
						Exit Sub
					End If
					If DiveBTMinutes > 24 Then
					Else
						DivePG = "G"
						DiveStop = 21
						Exit Sub
					End If
					DivePG = "+"
					DiveStop = 30
					DiveWarning = 0
					Exit Sub
				End If
				If DiveDepth > 15 Then
				Else
					If DiveBTMinutes > 7 Then
					Else
						DivePG = "G"
						DiveStop = 3
						Exit Sub
					End If
					If DiveBTMinutes > 9 Then
					Else
						DivePG = "G"
						DiveStop = 6
						Exit Sub
					End If
					If DiveBTMinutes > 10 Then
					Else
						DivePG = "G"
						DiveStop = 9
						Exit Sub
					End If
					If DiveBTMinutes > 11 Then
					Else
						DivePG = "G"
						DiveStop = 12
						Exit Sub
					End If
					If DiveBTMinutes > 12 Then
					Else
						DivePG = "G"
						DiveStop = 15
						Exit Sub
					End If
					If DiveBTMinutes > 13 Then
					Else
						DivePG = "G"
						DiveStop = 18
						Exit Sub
					End If
					If DiveBTMinutes > 14 Then
					Else
						DivePG = "G"
						DiveStop = 21
						Exit Sub
					End If
					DivePG = "+"
					DiveStop = 30
					DiveWarning = 0
					Exit Sub
				End If
				If DiveDepth > 18 Then
				Else
					' From this band on, the first limit already carries a stop of 6 or more, so
					' no bottom time here gives DiveStop 1 or 3.
					If DiveBTMinutes > 6 Then
					Else
						DivePG = "G"
						DiveStop = 6
						Exit Sub
					End If
					If DiveBTMinutes > 7 Then
					Else
						DivePG = "G"
						DiveStop = 9
						Exit Sub
					End If
					If DiveBTMinutes > 8 Then
					Else
						DivePG = "G"
						DiveStop = 12
						Exit Sub
					End If
					If DiveBTMinutes > 9 Then
					Else
						DivePG = "G"
						DiveStop = 15
						Exit Sub
					End If
					If DiveBTMinutes > 10 Then
					Else
						DivePG = "G"
						DiveStop = 18
						Exit Sub
					End If
					DivePG = "+"
					DiveStop = 30
					DiveWarning = 0
					Exit Sub
				End If
				If DiveDepth > 21 Then
				Else
					If DiveBTMinutes > 6 Then
					Else
						DivePG = "G"
						DiveStop = 9
						Exit Sub
					End If
					If DiveBTMinutes > 7 Then
					Else
						DivePG = "G"
						DiveStop = 15
						Exit Sub
					End If
					If DiveBTMinutes > 8 Then
					Else
						DivePG = "G"
						DiveStop = 18
						Exit Sub
					End If
					DivePG = "+"
					DiveStop = 30
					DiveWarning = 0
					Exit Sub
				End If
				If DiveDepth > 24 Then
				Else
					If DiveBTMinutes > 7 Then
					Else
						DivePG = "G"
						DiveStop = 15
						Exit Sub
					End If
					DivePG = "+"
					DiveStop = 30
					DiveWarning = 0
					Exit Sub
				End If
				' Up to 7 minutes gives "G" with DiveStop 21, and anything longer gives the
				' overflow result.
				If DiveDepth > 27 Then
				Else
					If DiveBTMinutes > 7 Then
					Else
						DivePG = "G"
						DiveStop = 21
						Exit Sub
					End If
					DivePG = "+"
					DiveStop = 30
					DiveWarning = 0
					Exit Sub
				End If
				' Any depth over 27 gives the overflow result, so Table F covers fewer bands than
				' Table E.
				DivePG = "+"
				DiveStop = 30
				DiveWarning = 0
				Exit Sub
			End If
		Else
		End If
	End Sub
	
	''' <summary>
	''' Table G lookup, with the same band structure and early exits; it covers only depths up to 15
	''' before the overflow result.
	''' </summary>
	Public Sub DoTableG()
		
		If aChosenMesurement = "Metric" Then
			
			If DiveDepth > 0 Then
				
				If DiveDepth > 3 Then
				Else
					' Example: depth 2 and 30 minutes exceed 7 and 19 but not 45, giving "E". The
					' letters run G, F, E, D, C as bottom time grows.
					If DiveBTMinutes > 7 Then
					Else
						DivePG = "G"
						Exit Sub
					End If
					If DiveBTMinutes > 19 Then
					Else
						DivePG = "F"
						Exit Sub
					End If
					If DiveBTMinutes > 45 Then
					Else
						DivePG = "E"
						Exit Sub
					End If
					If DiveBTMinutes > 332 Then
					Else
						DivePG = "D"
						Exit Sub
					End If
					DivePG = "C"
					Exit Sub
				End If
				
				' In the band above 3 and up to 6, up to 81 minutes gives "G", up to 484 gives "F"
				' and longer gives "E". None of these sets DiveStop.
				If DiveDepth > 6 Then
				Else
					If DiveBTMinutes > 81 Then
					Else
						DivePG = "G"
						Exit Sub
					End If
					If DiveBTMinutes > 484 Then
					Else
						DivePG = "F"
						Exit Sub
					End If
					DivePG = "E"
					Exit Sub
				End If
				If DiveDepth > 9 Then
				Else
					' Example: depth 7 and 15 minutes exceed 9 and 12 but not 16, giving "G" with
					' DiveStop 12.
					If DiveBTMinutes > 9 Then
					Else
						DivePG = "G"
						DiveStop = 6
						Exit Sub
					End If
					If DiveBTMinutes > 12 Then
					Else
						DivePG = "G"
						DiveStop = 9
						Exit Sub
					End If
					If DiveBTMinutes > 16 Then
					Else
						DivePG = "G"
						DiveStop = 12
						Exit Sub
					End If
					If DiveBTMinutes > 19 Then
					Else
						DivePG = "G"
						DiveStop = 15
						Exit Sub
					End If
					If DiveBTMinutes > 23 Then
					Else
						DivePG = "G"
						DiveStop = 18
						Exit Sub
					End If
					If DiveBTMinutes > 27 Then
					Else
						DivePG = "G"
						DiveStop = 21
						Exit Sub
					End If
					DivePG = "+"
					DiveStop = 30
					DiveWarning = 0
					Exit Sub
				End If
				If DiveDepth > 12 Then
				Else
					If DiveBTMinutes > 6 Then
					Else
						DivePG = "G"
						DiveStop = 12
						Exit Sub
					End If
					If DiveBTMinutes > 7 Then
					Else
						DivePG = "G"
						DiveStop = 15
						Exit Sub
					End If
					If DiveBTMinutes > 8 Then
					Else
						DivePG = "G"
						DiveStop = 18
						Exit Sub
					End If
					If DiveBTMinutes > 10 Then
					Else
						DivePG = "G"
						DiveStop = 21
						Exit Sub
					End If
					DivePG = "+"
					DiveStop = 30
					DiveWarning = 0
					Exit Sub
				End If
				' The deepest banded range accepts only up to 6 minutes, with DiveStop 21.
				If DiveDepth > 15 Then
				Else
					If DiveBTMinutes > 6 Then
					Else
						DivePG = "G"
						DiveStop = 21
						Exit Sub
					End If
					DivePG = "+"
					DiveStop = 30
					DiveWarning = 0
					Exit Sub
				End If
				' Any depth over 15 gives the overflow result.
				DivePG = "+"
				DiveStop = 30
				DiveWarning = 0
				Exit Sub
			End If
		Else
		End If
	End Sub
	
	''' <summary>
	''' Sets the overflow result with no checks, ignoring aChosenMesurement, DiveDepth and
	''' DiveBTMinutes. Its three values match what the E, F and G lookups write when a dive falls
	''' past their limits.
	''' </summary>
	Public Sub DoTableEx()
		
		DivePG = "+"
		DiveStop = 30
		DiveWarning = 0
		
	End Sub
End Module
