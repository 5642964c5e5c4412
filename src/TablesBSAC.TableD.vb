Option Strict Off
Option Explicit On
Partial Module TablesBSAC
	
    ''' <summary>
    ''' Looks up one cell of the metric table from DiveDepth and DiveBTMinutes and writes the result
    ''' to DiveLogVariables. It sets DivePG, sometimes DiveStop, DiveStop9 and DiveWarning, then
    ''' returns at the first matching row. Nothing is returned and nothing is cleared first.
    ''' </summary>
    Public Sub DoTableD()
        ' A holds one comparison at a time; every test below overwrites it just before the If that
        ' reads it, so no earlier result carries into a later branch.
        Dim A As Boolean

        'Find Square in Table
        A = DiveLogVariables.aChosenMesurement = "Metric"
        ' Only an exact match with "Metric" enters the lookup. For any other value the outer If
        ' falls to its empty Else, and the method ends without writing to DiveLogVariables.
        If A = True Then
            ' A depth of zero or below exits before any field is written, so the caller keeps
            ' whatever values it already had.
            A = DiveLogVariables.DiveDepth > 0
            ' Each test has the same inverted shape: the Then branch is empty, so a true result
            ' falls through to the next test, and only a false result runs the Else, which writes
            ' and exits.
            If A = True Then
            Else
                Exit Sub
            End If
            ' Depth bands are tested in ascending order with ">", and each test depends on the
            ' shallower bands having already exited. The bands must stay sorted. The upper limit
            ' of each band is inclusive: a depth of exactly 3 lands here, and 3.1 goes on to the
            ' next band.
            A = DiveLogVariables.DiveDepth > 3
            If A = True Then
            Else
                ' Up to 3 m only the group letter is written, split at 231 minutes; no stop value
                ' is touched in this band.
                A = DiveLogVariables.DiveBTMinutes > 231
                ' Here "greater than 231" picks the second letter, so 231 minutes gives "D" and
                ' 232 or more gives "C". The time has no upper bound in this band.
                If A = True Then
                Else
                    DiveLogVariables.DivePG = "D"
                    Exit Sub
                End If
                DiveLogVariables.DivePG = "C"
                Exit Sub
            End If
            ' In the band above 3 m up to 6 m every bottom time gives "E", whatever its length,
            ' and no stop is written.
            A = DiveLogVariables.DiveDepth > 6
            If A = True Then
            Else
                ' For example, 5 m for 300 minutes gives "E", while 3 m for the same 300 minutes
                ' gives "C" in the band above.
                DiveLogVariables.DivePG = "E"
                Exit Sub
            End If
            ' Inside a band the bottom-time rows also use ">", so each threshold is the last
            ' minute that still belongs to that row. For example, at 9 m a time of 29 gives "F",
            ' and 30 moves on to the first "G" row. The thresholds within a band must stay
            ' ascending, or later rows become unreachable.
            A = DiveLogVariables.DiveDepth > 9
            If A = True Then
            Else

                ' Bottom time is never checked for zero or below, so such a value always takes the
                ' first row of its band; at 9 m, 0 minutes gives "E" just as 8 does.
                A = DiveLogVariables.DiveBTMinutes > 8
                If A = True Then
                Else
                    ' The nine-metre band is the only band past 6 m that still yields "E", and
                    ' only for times up to 8 minutes.
                    DiveLogVariables.DivePG = "E"
                    Exit Sub
                End If
                A = DiveLogVariables.DiveBTMinutes > 29
                If A = True Then
                Else
                    DiveLogVariables.DivePG = "F"
                    Exit Sub
                End If
                ' This is the first row that writes DiveStop. Rows above it set only DivePG, so a
                ' DiveStop left from an earlier call stays in place unless the caller resets it
                ' first.
                A = DiveLogVariables.DiveBTMinutes > 81
                ' Tracing 9 m for 50 minutes: ">8" and ">29" are true and ">81" is false, so the
                ' row gives "G" with DiveStop 1.
                If A = True Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 1
                    Exit Sub
                End If
                ' Each "G" row from here differs from its neighbours only in DiveStop, which rises
                ' through 3, 6, 9, 12, 15, 18 and 21 as the thresholds rise; DivePG stays "G" on
                ' all of them.
                A = DiveLogVariables.DiveBTMinutes > 96
                If A = True Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 3
                    Exit Sub
                End If
                A = DiveLogVariables.DiveBTMinutes > 107
                If A = True Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 6
                    Exit Sub
                End If
                ' Example: 110 minutes passes ">96" and ">107" but fails ">115", which gives
                ' DiveStop 9.
                A = DiveLogVariables.DiveBTMinutes > 115
                If A = True Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 9
                    Exit Sub
                End If
                A = DiveLogVariables.DiveBTMinutes > 122
                If A = True Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 12
                    Exit Sub
                End If
                A = DiveLogVariables.DiveBTMinutes > 129
                If A = True Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 15
                    Exit Sub
                End If
                A = DiveLogVariables.DiveBTMinutes > 136
                If A = True Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 18
                    Exit Sub
                End If
                ' The last lettered row in this band covers times above 136 up to 143 minutes;
                ' anything longer reaches the "+" assignments below.
                A = DiveLogVariables.DiveBTMinutes > 143
                If A = True Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 21
                    Exit Sub
                End If
                ' A time past the last row of a band always gives group "+" with DiveStop 30.
                ' These "+" paths are the only places that write DiveWarning, setting it to 0; the
                ' lettered rows never touch it.
                DiveLogVariables.DivePG = "+"
                DiveLogVariables.DiveStop = 30
                ' DiveStop9 is not assigned in this band, so after a "+" result here it keeps
                ' whatever a deeper band set on an earlier call.
                DiveLogVariables.DiveWarning = 0
                Exit Sub
            End If
            ' Example for the band above 9 m up to 12 m: at 12 m for 40 minutes, ">38" is true and
            ' ">42" is false, which gives "G" with DiveStop 9.
            A = DiveLogVariables.DiveDepth > 12
            If A = True Then
            Else
                ' The shortest-time row in this band is "F", not "E" as at 9 m, so the first
                ' letter moves up as the depth grows.
                A = DiveLogVariables.DiveBTMinutes > 8
                If A = True Then
                Else
                    DiveLogVariables.DivePG = "F"
                    Exit Sub
                End If
                ' Times above 8 up to 26 minutes give "G" with DiveStop 1. Compared with the 9 m
                ' band, the stop rows begin much sooner.
                A = DiveLogVariables.DiveBTMinutes > 26
                If A = True Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 1
                    Exit Sub
                End If
                A = DiveLogVariables.DiveBTMinutes > 33
                If A = True Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 3
                    Exit Sub
                End If
                A = DiveLogVariables.DiveBTMinutes > 38
                If A = True Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 6
                    Exit Sub
                End If
                A = DiveLogVariables.DiveBTMinutes > 42
                If A = True Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 9
                    Exit Sub
                End If
                ' The rows from here are three minutes apart (45, 48, 51, 54), and each one raises
                ' DiveStop by 3.
                A = DiveLogVariables.DiveBTMinutes > 45
                If A = True Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 12
                    Exit Sub
                End If
                A = DiveLogVariables.DiveBTMinutes > 48
                If A = True Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 15
                    Exit Sub
                End If
                A = DiveLogVariables.DiveBTMinutes > 51
                If A = True Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 18
                    Exit Sub
                End If
                A = DiveLogVariables.DiveBTMinutes > 54
                If A = True Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 21
                    Exit Sub
                End If
                ' Example: 12 m for 55 minutes passes every test up to and including ">54", so it
                ' lands here with "+" and DiveStop 30.
                DiveLogVariables.DivePG = "+"
                DiveLogVariables.DiveStop = 30
                DiveLogVariables.DiveWarning = 0
                Exit Sub
            End If
            ' The number of rows shrinks as the bands get deeper, and the time thresholds get
            ' closer together. Each band is a separate block, so a table change has to be made in
            ' every band it affects.
            A = DiveLogVariables.DiveDepth > 15
            If A = True Then
            Else
                ' This band has no "E" or "F" row at all; even the shortest bottom time gives "G"
                ' with DiveStop 1.
                A = DiveLogVariables.DiveBTMinutes > 14
                If A = True Then
                Else
                    ' From this band down, every lettered row writes "G", so DiveStop is the only
                    ' field that tells these rows apart.
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 1
                    Exit Sub
                End If
                A = DiveLogVariables.DiveBTMinutes > 19
                If A = True Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 3
                    Exit Sub
                End If
                ' Example at 15 m for 20 minutes: ">14" and ">19" are true and ">23" is false,
                ' which gives DiveStop 6.
                A = DiveLogVariables.DiveBTMinutes > 23
                If A = True Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 6
                    Exit Sub
                End If
                A = DiveLogVariables.DiveBTMinutes > 25
                If A = True Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 9
                    Exit Sub
                End If
                A = DiveLogVariables.DiveBTMinutes > 27
                If A = True Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 12
                    Exit Sub
                End If
                ' Thresholds 27 and 28 are one minute apart, so this row catches only times above
                ' 27 up to 28.
                A = DiveLogVariables.DiveBTMinutes > 28
                If A = True Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 15
                    Exit Sub
                End If
                A = DiveLogVariables.DiveBTMinutes > 30
                If A = True Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 18
                    Exit Sub
                End If
                A = DiveLogVariables.DiveBTMinutes > 32
                If A = True Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 21
                    Exit Sub
                End If
                ' At this depth, any time above 32 minutes comes to "+".
                DiveLogVariables.DivePG = "+"
                DiveLogVariables.DiveStop = 30
                DiveLogVariables.DiveWarning = 0
                Exit Sub
            End If
            A = DiveLogVariables.DiveDepth > 18
            If A = True Then
            Else
                ' Example at 18 m for 17 minutes: ">9", ">14" and ">16" are true and ">18" is
                ' false, so DiveStop is 9.
                A = DiveLogVariables.DiveBTMinutes > 9
                If A = True Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 1
                    Exit Sub
                End If
                A = DiveLogVariables.DiveBTMinutes > 14
                If A = True Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 3
                    Exit Sub
                End If
                A = DiveLogVariables.DiveBTMinutes > 16
                If A = True Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 6
                    Exit Sub
                End If
                A = DiveLogVariables.DiveBTMinutes > 18
                If A = True Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 9
                    Exit Sub
                End If
                ' From here the thresholds step by one or two minutes. If times are whole minutes,
                ' each of these rows covers at most two values.
                A = DiveLogVariables.DiveBTMinutes > 19
                If A = True Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 12
                    Exit Sub
                End If
                A = DiveLogVariables.DiveBTMinutes > 20
                If A = True Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 15
                    Exit Sub
                End If
                A = DiveLogVariables.DiveBTMinutes > 22
                If A = True Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 18
                    Exit Sub
                End If
                A = DiveLogVariables.DiveBTMinutes > 23
                If A = True Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 21
                    Exit Sub
                End If
                ' At 18 m, any time above 23 minutes reaches this path.
                DiveLogVariables.DivePG = "+"
                DiveLogVariables.DiveStop = 30
                DiveLogVariables.DiveWarning = 0
                Exit Sub
            End If
            A = DiveLogVariables.DiveDepth > 21
            If A = True Then
            Else
                ' The first row here covers every time up to 6 minutes, zero included, and gives
                ' DiveStop 1.
                A = DiveLogVariables.DiveBTMinutes > 6
                If A = True Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 1
                    Exit Sub
                End If
                A = DiveLogVariables.DiveBTMinutes > 10
                If A = True Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 3
                    Exit Sub
                End If
                A = DiveLogVariables.DiveBTMinutes > 13
                If A = True Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 6
                    Exit Sub
                End If
                ' The thresholds from ">14" through ">18" advance one minute at a time while
                ' DiveStop advances by 3, so a single extra minute moves the result to the next
                ' stop value.
                A = DiveLogVariables.DiveBTMinutes > 14
                If A = True Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 9
                    Exit Sub
                End If
                A = DiveLogVariables.DiveBTMinutes > 15
                If A = True Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 12
                    Exit Sub
                End If
                A = DiveLogVariables.DiveBTMinutes > 16
                If A = True Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 15
                    Exit Sub
                End If
                A = DiveLogVariables.DiveBTMinutes > 17
                If A = True Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 18
                    Exit Sub
                End If
                A = DiveLogVariables.DiveBTMinutes > 18
                If A = True Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 21
                    Exit Sub
                End If
                ' At 21 m, "+" begins for times above 18 minutes.
                DiveLogVariables.DivePG = "+"
                DiveLogVariables.DiveStop = 30
                DiveLogVariables.DiveWarning = 0
                Exit Sub
            End If
            ' From this band on there is no DiveStop 1 row; the shortest time row starts at 3.
            A = DiveLogVariables.DiveDepth > 24
            If A = True Then
            Else
                ' Example at 24 m for 12 minutes: ">9" and ">11" are true and ">12" is false,
                ' giving DiveStop 9.
                A = DiveLogVariables.DiveBTMinutes > 9
                If A = True Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 3
                    Exit Sub
                End If
                A = DiveLogVariables.DiveBTMinutes > 11
                If A = True Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 6
                    Exit Sub
                End If
                A = DiveLogVariables.DiveBTMinutes > 12
                If A = True Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 9
                    Exit Sub
                End If
                A = DiveLogVariables.DiveBTMinutes > 13
                If A = True Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 12
                    Exit Sub
                End If
                A = DiveLogVariables.DiveBTMinutes > 14
                If A = True Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 15
                    Exit Sub
                End If
                A = DiveLogVariables.DiveBTMinutes > 15
                If A = True Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 18
                    Exit Sub
                End If
                A = DiveLogVariables.DiveBTMinutes > 16
                If A = True Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 21
                    Exit Sub
                End If
                ' At 24 m, times above 16 minutes give "+".
                DiveLogVariables.DivePG = "+"
                DiveLogVariables.DiveStop = 30
                DiveLogVariables.DiveWarning = 0
                Exit Sub
            End If
            A = DiveLogVariables.DiveDepth > 27
            If A = True Then
            Else
                ' At 27 m, times up to 8 minutes give DiveStop 3. This band has five lettered
                ' rows, against seven at 24 m.
                A = DiveLogVariables.DiveBTMinutes > 8
                If A = True Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 3
                    Exit Sub
                End If
                A = DiveLogVariables.DiveBTMinutes > 10
                If A = True Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 6
                    Exit Sub
                End If
                A = DiveLogVariables.DiveBTMinutes > 11
                If A = True Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 9
                    Exit Sub
                End If
                ' The stop values do not follow a fixed sequence in every band: here 9 is followed
                ' by 15. Copy each row's value as it stands rather than deriving it from the one
                ' before.
                A = DiveLogVariables.DiveBTMinutes > 12
                If A = True Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 15
                    Exit Sub
                End If
                ' The last lettered row ends at 13 minutes with DiveStop 18. There is no DiveStop
                ' 21 row in this band, so after 18 the next value is the "+" value of 30.
                A = DiveLogVariables.DiveBTMinutes > 13
                If A = True Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 18
                    Exit Sub
                End If
                DiveLogVariables.DivePG = "+"
                DiveLogVariables.DiveStop = 30
                DiveLogVariables.DiveWarning = 0
                Exit Sub
            End If
            A = DiveLogVariables.DiveDepth > 30
            If A = True Then
            Else
                ' At 30 m the stop values run 3, 6, 12, 15, 21, leaving out 9 and 18.
                A = DiveLogVariables.DiveBTMinutes > 7
                If A = True Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 3
                    Exit Sub
                End If
                A = DiveLogVariables.DiveBTMinutes > 9
                If A = True Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 6
                    Exit Sub
                End If
                ' Example: 10 minutes passes ">9" and fails ">10", giving DiveStop 12.
                A = DiveLogVariables.DiveBTMinutes > 10
                If A = True Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 12
                    Exit Sub
                End If
                A = DiveLogVariables.DiveBTMinutes > 11
                If A = True Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 15
                    Exit Sub
                End If
                A = DiveLogVariables.DiveBTMinutes > 12
                If A = True Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 21
                    Exit Sub
                End If
                DiveLogVariables.DivePG = "+"
                DiveLogVariables.DiveStop = 30
                DiveLogVariables.DiveWarning = 0
                Exit Sub
            End If
            A = DiveLogVariables.DiveDepth > 33
            If A = True Then
            Else
                ' From 33 m the shortest row already gives DiveStop 6. Above 8 up to 9 minutes
                ' gives 12, above 9 up to 10 gives 18, and above 10 gives "+".
                A = DiveLogVariables.DiveBTMinutes > 8
                If A = True Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 6
                    Exit Sub
                End If
                A = DiveLogVariables.DiveBTMinutes > 9
                If A = True Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 12
                    Exit Sub
                End If
                A = DiveLogVariables.DiveBTMinutes > 10
                If A = True Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 18
                    Exit Sub
                End If
                DiveLogVariables.DivePG = "+"
                DiveLogVariables.DiveStop = 30
                DiveLogVariables.DiveWarning = 0
                Exit Sub
            End If
            A = DiveLogVariables.DiveDepth > 36
            If A = True Then
            Else
                ' At 36 m, times up to 7 minutes give 6, above 7 up to 8 give 9, above 8 up to 9
                ' give 15, and anything longer goes to "+".
                A = DiveLogVariables.DiveBTMinutes > 7
                If A = True Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 6
                    Exit Sub
                End If
                A = DiveLogVariables.DiveBTMinutes > 8
                If A = True Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 9
                    Exit Sub
                End If
                A = DiveLogVariables.DiveBTMinutes > 9
                If A = True Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 15
                    Exit Sub
                End If
                DiveLogVariables.DivePG = "+"
                DiveLogVariables.DiveStop = 30
                DiveLogVariables.DiveWarning = 0
                Exit Sub
            End If
            A = DiveLogVariables.DiveDepth > 39
            If A = True Then
            Else
                ' The 39 m band keeps only two lettered rows: up to 8 minutes for DiveStop 6, and
                ' above 8 up to 9 for DiveStop 12.
                A = DiveLogVariables.DiveBTMinutes > 8
                If A = True Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 6
                    Exit Sub
                End If
                A = DiveLogVariables.DiveBTMinutes > 9
                If A = True Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 12
                    Exit Sub
                End If
                DiveLogVariables.DivePG = "+"
                DiveLogVariables.DiveStop = 30
                DiveLogVariables.DiveWarning = 0
                Exit Sub
            End If
            ' DiveStop9 is written only in the bands above 39 m up to 48 m, and there it is set to
            ' 1 on every row, including "+". Like DiveStop, it is never set back to 0 by this
            ' method.
            A = DiveLogVariables.DiveDepth > 42
            If A = True Then
            Else
                ' Example at 42 m for 9 minutes: ">8" is true and ">9" is false, so the result is
                ' "G" with DiveStop 18 and DiveStop9 set to 1.
                A = DiveLogVariables.DiveBTMinutes > 8
                If A = True Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 9
                    ' Every write in this band and in the two bands below sets DiveStop9 alongside
                    ' DiveStop, so it has to be kept in step whenever a row is added or copied
                    ' here.
                    DiveLogVariables.DiveStop9 = 1
                    Exit Sub
                End If
                A = DiveLogVariables.DiveBTMinutes > 9
                If A = True Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 18
                    DiveLogVariables.DiveStop9 = 1
                    Exit Sub
                End If
                DiveLogVariables.DivePG = "+"
                DiveLogVariables.DiveStop = 30
                DiveLogVariables.DiveStop9 = 1
                DiveLogVariables.DiveWarning = 0
                Exit Sub
            End If
            A = DiveLogVariables.DiveDepth > 45
            If A = True Then
            Else
                ' At 45 m the two lettered rows give DiveStop 12 and 21, and anything above 9
                ' minutes is "+".
                A = DiveLogVariables.DiveBTMinutes > 8
                If A = True Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 12
                    DiveLogVariables.DiveStop9 = 1
                    Exit Sub
                End If
                A = DiveLogVariables.DiveBTMinutes > 9
                If A = True Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 21
                    DiveLogVariables.DiveStop9 = 1
                    Exit Sub
                End If
                DiveLogVariables.DivePG = "+"
                DiveLogVariables.DiveStop = 30
                DiveLogVariables.DiveStop9 = 1
                DiveLogVariables.DiveWarning = 0
                Exit Sub
            End If
            ' The band above 45 m up to 48 m has a single lettered row, up to 8 minutes; any
            ' longer time is "+".
            A = DiveLogVariables.DiveDepth > 48
            If A = True Then
            Else
                ' A depth of exactly 48 still falls in this band, because the test is ">".
                A = DiveLogVariables.DiveBTMinutes > 8
                If A = True Then
                Else
                    DiveLogVariables.DivePG = "G"
                    DiveLogVariables.DiveStop = 15
                    DiveLogVariables.DiveStop9 = 1
                    Exit Sub
                End If
                DiveLogVariables.DivePG = "+"
                DiveLogVariables.DiveStop = 30
                DiveLogVariables.DiveStop9 = 1
                DiveLogVariables.DiveWarning = 0
                Exit Sub
            End If
            ' Depths above 48 m skip the time check altogether. Every bottom time there gives "+"
            ' with DiveStop 30.
            DiveLogVariables.DivePG = "+"
            DiveLogVariables.DiveStop = 30
            DiveLogVariables.DiveWarning = 0
            ' This Exit Sub ends the metric branch. Calls that are not metric pass through the
            ' empty Else that follows and reach End Sub without any writes.
            Exit Sub
        Else
        End If
    End Sub
End Module
