Partial Module Calcs
    ''' <summary>
    ''' Adds up the bottom times of every logged dive that used the kit selected in
    ''' KitDetailsDataGridView. It writes four figures in hours to Form1: the overall total, and the
    ''' totals since the last visual, mechanical and service dates. All reads go through the current
    ''' rows of the grids and through the dive-site navigator. Running it moves the user's dive-site
    ''' selection as a side effect, and it needs a selected kit row before it is called.
    ''' </summary>
    Public Sub DoKitDivedHoures()

        ' All four totals start from the same TimeOfDay value, so whatever time a24Houre001
        ' carries is part of every figure shown at the end. Because they start equal, and the
        ' three since-check totals only add when the overall total adds, none of them can end up
        ' larger than the overall total.
        aKitTotalHours = a24Houre001.TimeOfDay
        ' Each call seeds this total again, so a figure built for a kit selected earlier never
        ' carries over into the figure for the kit selected now.
        aKitTotalHoursAftVis = a24Houre001.TimeOfDay
        ' The since-mechanical total is seeded the same way. After the seed it grows only inside a
        ' matching block whose dive date passes the KitMechanicalLast test.
        aKitTotalHoursAftMec = a24Houre001.TimeOfDay
        ' This is the last of the four seeds. From here all four totals hold the same span, so any
        ' later difference between them comes only from the three date tests inside the blocks.
        aKitTotalHoursAftSer = a24Houre001.TimeOfDay
        ' The selected kit's type and number are read once, before the walk.
        ' KitDetailsDataGridView must have a current row. Without one this fails after the totals
        ' are reset but before any label is written, so the labels keep their earlier figures. The
        ' type text decides which blocks below can match at all. It has to be spelled exactly like
        ' the type strings tested there, since each is compared as whole text.
        aKitType = KitDetailsDataGridView.CurrentRow.Cells("DiveKitType").Value
        ' The kit-number cell on each dive is compared with this value. A kit of another type that
        ' shares the same number is kept out only by the type test in each block.
        aKitIDNumber = KitDetailsDataGridView.CurrentRow.Cells("KitIDNumber").Value


        ' RowCount is read once, before any moves, and is not read again if rows change during the
        ' loop. The loop runs RowCount minus 1 times, one pass per navigator position, so the last
        ' row the grid counts is never read. For example, a RowCount of 11 gives ten passes over
        ' positions 0 to 9. With a RowCount of 0 or 1 there are no passes, and all four totals
        ' keep their starting value. aRowNumber only counts the passes; it never picks the row.
        aRowCount = DiveSiteDataGridView.RowCount

        ' Every pass reads the dive kit, kit number and profile grids through their CurrentRow and
        ' never moves them itself. A dive is only read correctly if those grids follow the
        ' dive-site position that this navigator sets. Starting at the first position matters
        ' because the pass count below assumes the walk begins at row 0 and steps one row at a
        ' time.
        DiveSiteBindingNavigator.MoveFirstItem.PerformClick()

        ' Beware this loop works on a different datasaet to all the other
        ' type of loops we have used.
        For aRowNumber = 0 To aRowCount - 2
            ' Each block makes three tests in order. First, the dive's kit slot is ticked. Second,
            ' the selected kit's type is the type this slot holds. Third, the number entered for
            ' this slot on this dive is the selected kit's number. The blocks are separate Ifs,
            ' not an ElseIf chain, so every block is tested on every dive. When several blocks
            ' match the same dive, the dive's bottom time is added once per block. Every other
            ' block repeats these steps with its own column name and type text.
            If DiveKitDataGridView.CurrentRow.Cells("DiveKitBCD").Value = True Then
                ' The type text is compared as a whole string, so "BCD" must match the stored kit
                ' type exactly.
                If aKitType = "BCD" Then
                    ' The number column has the same name as the flag column, but it is read from
                    ' the kit number grid. Both grids must sit on the same dive.
                    If DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitBCD").Value = aKitIDNumber Then
                        ' The three bottom-time cells are read for every matching slot, so all
                        ' three must hold a date value. An empty cell cannot become a date, and it
                        ' stops the whole calculation with no label updated. A dive with fewer
                        ' legs needs a zero time in the unused cells so they add nothing.
                        aDiveBottomDateTime1 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime01").Value
                        ' The second leg comes from the same profile row as the first.
                        ' DiveProfileDataGridView must not move between these three reads, and
                        ' nothing in this block moves it.
                        aDiveBottomDateTime2 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime02").Value
                        ' The third cell is the last leg read. There is no fourth bottom-time
                        ' read, so time logged outside these three cells reaches no total.
                        aDiveBottomDateTime3 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime03").Value
                        ' Only the time-of-day part of each leg is used. Any date stored with it
                        ' is dropped, and each leg counts as less than 24 hours. For example, legs
                        ' of 00:45, 00:30 and 00:00 add 1 hour 15 minutes to each total that takes
                        ' this dive.
                        aDiveBottomTime1 = aDiveBottomDateTime1.TimeOfDay
                        ' For example, a second-leg cell holding 00:25, whatever its date part,
                        ' gives a span of 25 minutes here.
                        aDiveBottomTime2 = aDiveBottomDateTime2.TimeOfDay
                        ' These three spans overwrite whatever an earlier block left in them, so
                        ' no block relies on values from another. After the loop they hold the
                        ' times of the last dive that matched, or their values from before the
                        ' call if nothing matched.
                        aDiveBottomTime3 = aDiveBottomDateTime3.TimeOfDay
                        ' The overall total takes every matching dive, with no date test.
                        aKitTotalHours = aKitTotalHours + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        ' A dive counts towards the since-visual total only when its date is
                        ' strictly later than the kit's last visual check. A dive on the same date
                        ' as the check is left out. For example, a check on the 10th and dives on
                        ' the 10th and 11th add only the dive on the 11th. The check date is read
                        ' again from whichever kit row is current at this moment, so moving
                        ' through dives must not move the kit selection.
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitVisualLast").Value Then
                            ' The same three legs are added here as to the overall total, so the
                            ' since-visual figure is always a part of the overall one.
                            aKitTotalHoursAftVis = aKitTotalHoursAftVis + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        ' The mechanical and service tests are independent of the visual one and
                        ' of each other. One dive can count towards any mix of the three
                        ' since-check totals.
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitMechanicalLast").Value Then
                            ' For example, with a last mechanical check on the 1st and a matching
                            ' dive on the 2nd with legs of 00:40, 00:10 and 00:00, this adds 50
                            ' minutes, so 3 hours 10 minutes becomes 4 hours.
                            aKitTotalHoursAftMec = aKitTotalHoursAftMec + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        ' If the last service date is later than every dive, the since-service
                        ' total stays at its starting value while the overall total still grows.
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitserviceLast").Value Then
                            ' For example, with a last service on the 20th, a matching dive on the
                            ' 19th adds nothing here but still adds to the overall total. A
                            ' matching dive on the 21st with a single 01:00 leg adds exactly one
                            ' hour.
                            aKitTotalHoursAftSer = aKitTotalHoursAftSer + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                    End If
                End If
            End If
            ' The Boots slot pairs with the type text "Boots".
            If DiveKitDataGridView.CurrentRow.Cells("DiveKitBoots").Value = True Then
                ' aKitType is fixed for the whole walk. When the selected kit is not "Boots", this
                ' test fails on every dive and the boots number cell is never read.
                If aKitType = "Boots" Then
                    ' For example, with Boots number 2 selected, a dive that ticks boots and
                    ' records number 2 passes. A dive that ticks boots but records number 1 adds
                    ' nothing to any of the four totals.
                    If DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitBoots").Value = aKitIDNumber Then
                        aDiveBottomDateTime1 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime01").Value
                        aDiveBottomDateTime2 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime02").Value
                        aDiveBottomDateTime3 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime03").Value
                        aDiveBottomTime1 = aDiveBottomDateTime1.TimeOfDay
                        aDiveBottomTime2 = aDiveBottomDateTime2.TimeOfDay
                        aDiveBottomTime3 = aDiveBottomDateTime3.TimeOfDay
                        ' For example, legs of 00:35, 00:15 and 00:00 add 50 minutes, so an
                        ' overall boots total of 10 hours becomes 10 hours 50 minutes. That is
                        ' 10.833 hours, shown later as 10.8.
                        aKitTotalHours = aKitTotalHours + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitVisualLast").Value Then
                            aKitTotalHoursAftVis = aKitTotalHoursAftVis + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitMechanicalLast").Value Then
                            aKitTotalHoursAftMec = aKitTotalHoursAftMec + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitserviceLast").Value Then
                            aKitTotalHoursAftSer = aKitTotalHoursAftSer + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                    End If
                End If
            End If
            ' The type text "Buddy Line" has a space, while the column name does not. The stored
            ' type must include the space.
            If DiveKitDataGridView.CurrentRow.Cells("DiveKitBuddyLine").Value = True Then
                ' The tick cell on the line above is read on every pass for every block, whatever
                ' kit is selected. If the DiveKitBuddyLine column were missing from the dive kit
                ' grid, looking it up by name would fail and stop the calculation for all kit
                ' types, not only buddy lines.
                If aKitType = "Buddy Line" Then
                    ' The number cell is read only after both the tick and the type pass. A blank
                    ' number on a dive where the line is not ticked is never compared.
                    If DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitBuddyLine").Value = aKitIDNumber Then
                        aDiveBottomDateTime1 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime01").Value
                        aDiveBottomDateTime2 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime02").Value
                        aDiveBottomDateTime3 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime03").Value
                        aDiveBottomTime1 = aDiveBottomDateTime1.TimeOfDay
                        aDiveBottomTime2 = aDiveBottomDateTime2.TimeOfDay
                        aDiveBottomTime3 = aDiveBottomDateTime3.TimeOfDay
                        aKitTotalHours = aKitTotalHours + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        ' When KitVisualLast falls between dives, the since-visual figure can
                        ' trail the overall one by many hours. For example, four matching one-hour
                        ' dives before the check and one after add 5 hours to the overall total
                        ' but only 1 hour here.
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitVisualLast").Value Then
                            aKitTotalHoursAftVis = aKitTotalHoursAftVis + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitMechanicalLast").Value Then
                            aKitTotalHoursAftMec = aKitTotalHoursAftMec + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitserviceLast").Value Then
                            aKitTotalHoursAftSer = aKitTotalHoursAftSer + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                    End If
                End If
            End If
            ' The MarkerBuoy columns pair with the type text "Buoy", not "Marker Buoy". A kit
            ' stored under any other type text never matches this slot.
            If DiveKitDataGridView.CurrentRow.Cells("DiveKitMarkerBuoy").Value = True Then
                If aKitType = "Buoy" Then
                    ' For example, with Buoy number 5 selected, a dive that ticks the marker buoy
                    ' but records number 6 is skipped here, even if buoy 6 exists as another kit
                    ' row.
                    If DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitMarkerBuoy").Value = aKitIDNumber Then
                        aDiveBottomDateTime1 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime01").Value
                        aDiveBottomDateTime2 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime02").Value
                        aDiveBottomDateTime3 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime03").Value
                        aDiveBottomTime1 = aDiveBottomDateTime1.TimeOfDay
                        aDiveBottomTime2 = aDiveBottomDateTime2.TimeOfDay
                        aDiveBottomTime3 = aDiveBottomDateTime3.TimeOfDay
                        ' Each matching dive adds the same three-leg sum here and to every date
                        ' total it passes. One dive of 00:45 that passes all three date tests
                        ' raises all four figures by 0.75 hours.
                        aKitTotalHours = aKitTotalHours + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitVisualLast").Value Then
                            aKitTotalHoursAftVis = aKitTotalHoursAftVis + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        ' This test runs whether or not the visual test above passed. A dive can
                        ' miss the visual date yet still count since the last mechanical check
                        ' when that check is older.
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitMechanicalLast").Value Then
                            aKitTotalHoursAftMec = aKitTotalHoursAftMec + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitserviceLast").Value Then
                            aKitTotalHoursAftSer = aKitTotalHoursAftSer + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                    End If
                End If
            End If
            ' The Camera slot pairs with "Camera". Video kit is tested separately under "Video",
            ' so the two never share hours.
            If DiveKitDataGridView.CurrentRow.Cells("DiveKitCamera").Value = True Then
                ' For a selected "Video" kit this test fails on every dive. Ticking the camera
                ' slot and entering the video's number adds nothing to the video's hours.
                If aKitType = "Camera" Then
                    If DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitCamera").Value = aKitIDNumber Then
                        aDiveBottomDateTime1 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime01").Value
                        aDiveBottomDateTime2 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime02").Value
                        aDiveBottomDateTime3 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime03").Value
                        aDiveBottomTime1 = aDiveBottomDateTime1.TimeOfDay
                        aDiveBottomTime2 = aDiveBottomDateTime2.TimeOfDay
                        aDiveBottomTime3 = aDiveBottomDateTime3.TimeOfDay
                        ' For example, a dive with legs of 00:20, 00:20 and 00:20 adds one hour to
                        ' the camera's overall total, a rise of 1.0 in the shown figure.
                        aKitTotalHours = aKitTotalHours + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitVisualLast").Value Then
                            aKitTotalHoursAftVis = aKitTotalHoursAftVis + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitMechanicalLast").Value Then
                            aKitTotalHoursAftMec = aKitTotalHoursAftMec + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        ' Each of the three date tests reads DiveDate again from the dive-site
                        ' row. Nothing moves that row inside the block, so all three tests see the
                        ' same date for this dive.
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitserviceLast").Value Then
                            aKitTotalHoursAftSer = aKitTotalHoursAftSer + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                    End If
                End If
            End If
            ' The Compass slot pairs with "Compass".
            If DiveKitDataGridView.CurrentRow.Cells("DiveKitCompass").Value = True Then
                If aKitType = "Compass" Then
                    ' The number cell is compared with aKitIDNumber as it was read from the kit
                    ' row before the walk. A compass whose number is never entered on any dive
                    ' keeps all four totals at their starting value.
                    If DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitCompass").Value = aKitIDNumber Then
                        ' A dive that matches no block never reaches these reads. Blank
                        ' bottom-time cells on such a dive are not read here and do not stop the
                        ' calculation.
                        aDiveBottomDateTime1 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime01").Value
                        aDiveBottomDateTime2 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime02").Value
                        aDiveBottomDateTime3 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime03").Value
                        aDiveBottomTime1 = aDiveBottomDateTime1.TimeOfDay
                        aDiveBottomTime2 = aDiveBottomDateTime2.TimeOfDay
                        aDiveBottomTime3 = aDiveBottomDateTime3.TimeOfDay
                        ' For example, a compass total of 7 hours 20 minutes plus a matching dive
                        ' with legs of 00:30, 00:10 and 00:00 becomes 8 hours, shown as 8.0.
                        aKitTotalHours = aKitTotalHours + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitVisualLast").Value Then
                            aKitTotalHoursAftVis = aKitTotalHoursAftVis + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitMechanicalLast").Value Then
                            aKitTotalHoursAftMec = aKitTotalHoursAftMec + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitserviceLast").Value Then
                            aKitTotalHoursAftSer = aKitTotalHoursAftSer + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                    End If
                End If
            End If
            ' The Computer slot pairs with "Computer". Only the dive's logged bottom times are
            ' used, not anything the computer itself recorded.
            If DiveKitDataGridView.CurrentRow.Cells("DiveKitComputer").Value = True Then
                If aKitType = "Computer" Then
                    ' For example, with Computer number 1 selected and fifty dives walked, only
                    ' dives that both tick the computer and record number 1 go on to the reads
                    ' below. The other passes still run and leave every total unchanged.
                    If DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitComputer").Value = aKitIDNumber Then
                        aDiveBottomDateTime1 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime01").Value
                        aDiveBottomDateTime2 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime02").Value
                        aDiveBottomDateTime3 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime03").Value
                        aDiveBottomTime1 = aDiveBottomDateTime1.TimeOfDay
                        aDiveBottomTime2 = aDiveBottomDateTime2.TimeOfDay
                        aDiveBottomTime3 = aDiveBottomDateTime3.TimeOfDay
                        ' Each leg is under 24 hours, so one matching slot on one dive adds less
                        ' than 72 hours here.
                        aKitTotalHours = aKitTotalHours + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitVisualLast").Value Then
                            aKitTotalHoursAftVis = aKitTotalHoursAftVis + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        ' The mechanical test compares the same DiveDate as the visual test, but
                        ' against KitMechanicalLast. A computer checked mechanically more recently
                        ' than visually therefore shows a smaller since-mechanical figure than
                        ' since-visual figure.
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitMechanicalLast").Value Then
                            aKitTotalHoursAftMec = aKitTotalHoursAftMec + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitserviceLast").Value Then
                            aKitTotalHoursAftSer = aKitTotalHoursAftSer + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                    End If
                End If
            End If
            ' The Fins slot pairs with "Fins".
            If DiveKitDataGridView.CurrentRow.Cells("DiveKitFins").Value = True Then
                ' With "Fins" selected, this is the only block whose type test can pass. Each dive
                ' therefore adds to the fins figures at most once.
                If aKitType = "Fins" Then
                    If DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitFins").Value = aKitIDNumber Then
                        aDiveBottomDateTime1 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime01").Value
                        aDiveBottomDateTime2 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime02").Value
                        aDiveBottomDateTime3 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime03").Value
                        aDiveBottomTime1 = aDiveBottomDateTime1.TimeOfDay
                        aDiveBottomTime2 = aDiveBottomDateTime2.TimeOfDay
                        aDiveBottomTime3 = aDiveBottomDateTime3.TimeOfDay
                        ' For example, a fins total of 30 minutes plus a matching dive of 00:55,
                        ' 00:00 and 00:00 becomes 1 hour 25 minutes. That is 1.4167 hours, shown
                        ' as 1.4.
                        aKitTotalHours = aKitTotalHours + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitVisualLast").Value Then
                            aKitTotalHoursAftVis = aKitTotalHoursAftVis + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        ' A fins kit with no mechanical date later than its dives gains here on
                        ' every matching dive. Its since-mechanical figure then equals its overall
                        ' figure.
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitMechanicalLast").Value Then
                            aKitTotalHoursAftMec = aKitTotalHoursAftMec + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitserviceLast").Value Then
                            aKitTotalHoursAftSer = aKitTotalHoursAftSer + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                    End If
                End If
            End If
            ' The type text "Spear Gun" has a space, while the column name does not.
            If DiveKitDataGridView.CurrentRow.Cells("DiveKitSpearGun").Value = True Then
                ' A kit stored as "SpearGun", without the space, fails this whole-text comparison
                ' and collects no hours from this slot.
                If aKitType = "Spear Gun" Then
                    ' For example, with Spear Gun number 1 selected, only dives that tick the
                    ' spear gun and record 1 pass. A second spear gun numbered 2 is counted
                    ' separately when it is the selected kit.
                    If DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitSpearGun").Value = aKitIDNumber Then
                        aDiveBottomDateTime1 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime01").Value
                        aDiveBottomDateTime2 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime02").Value
                        aDiveBottomDateTime3 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime03").Value
                        aDiveBottomTime1 = aDiveBottomDateTime1.TimeOfDay
                        aDiveBottomTime2 = aDiveBottomDateTime2.TimeOfDay
                        aDiveBottomTime3 = aDiveBottomDateTime3.TimeOfDay
                        ' For example, two matching dives of 01:00 and 00:20 in their first legs,
                        ' with the other legs at 00:00, add 1 hour 20 minutes. That is 1.333
                        ' hours, shown as a rise of 1.3.
                        aKitTotalHours = aKitTotalHours + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitVisualLast").Value Then
                            aKitTotalHoursAftVis = aKitTotalHoursAftVis + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitMechanicalLast").Value Then
                            aKitTotalHoursAftMec = aKitTotalHoursAftMec + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitserviceLast").Value Then
                            aKitTotalHoursAftSer = aKitTotalHoursAftSer + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                    End If
                End If
            End If
            ' The CPRMask columns pair with the type text "First Aid". This slot has nothing to do
            ' with the "Mask" type tested further down, so a CPR mask and a diving mask never
            ' share hours.
            If DiveKitDataGridView.CurrentRow.Cells("DiveKitCPRMask").Value = True Then
                ' With "First Aid" selected, only this block can pass its type test. A CPR mask's
                ' hours come only from the DiveKitCPRMask tick and number.
                If aKitType = "First Aid" Then
                    If DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitCPRMask").Value = aKitIDNumber Then
                        aDiveBottomDateTime1 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime01").Value
                        aDiveBottomDateTime2 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime02").Value
                        aDiveBottomDateTime3 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime03").Value
                        aDiveBottomTime1 = aDiveBottomDateTime1.TimeOfDay
                        aDiveBottomTime2 = aDiveBottomDateTime2.TimeOfDay
                        aDiveBottomTime3 = aDiveBottomDateTime3.TimeOfDay
                        ' For example, one matching dive with legs of 00:15, 00:15 and 00:15 adds
                        ' 45 minutes, shown as 0.8 in a total that was 0.0.
                        aKitTotalHours = aKitTotalHours + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitVisualLast").Value Then
                            aKitTotalHoursAftVis = aKitTotalHoursAftVis + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        ' As with every slot, the three date tests here are separate Ifs. One dive
                        ' can add to none, some or all of the since-check totals for the CPR mask.
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitMechanicalLast").Value Then
                            aKitTotalHoursAftMec = aKitTotalHoursAftMec + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitserviceLast").Value Then
                            aKitTotalHoursAftSer = aKitTotalHoursAftSer + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                    End If
                End If
            End If
            ' The Flag slot pairs with "Flag". It still adds full bottom time when ticked, even
            ' though the flag may stay at the surface.
            If DiveKitDataGridView.CurrentRow.Cells("DiveKitFlag").Value = True Then
                ' This type test also runs on every dive where the flag is ticked while another
                ' kit type is selected. It simply fails, and the block adds nothing.
                If aKitType = "Flag" Then
                    If DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitFlag").Value = aKitIDNumber Then
                        aDiveBottomDateTime1 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime01").Value
                        aDiveBottomDateTime2 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime02").Value
                        aDiveBottomDateTime3 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime03").Value
                        aDiveBottomTime1 = aDiveBottomDateTime1.TimeOfDay
                        aDiveBottomTime2 = aDiveBottomDateTime2.TimeOfDay
                        aDiveBottomTime3 = aDiveBottomDateTime3.TimeOfDay
                        ' For example, a flag ticked on a dive whose legs are 00:30, 00:30 and
                        ' 00:00 adds a full hour to the flag's overall figure.
                        aKitTotalHours = aKitTotalHours + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitVisualLast").Value Then
                            aKitTotalHoursAftVis = aKitTotalHoursAftVis + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        ' A dive dated exactly on KitMechanicalLast fails this test, so the flag's
                        ' since-mechanical figure leaves out that dive's hour.
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitMechanicalLast").Value Then
                            aKitTotalHoursAftMec = aKitTotalHoursAftMec + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitserviceLast").Value Then
                            aKitTotalHoursAftSer = aKitTotalHoursAftSer + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                    End If
                End If
            End If
            ' The Gloves slot pairs with "Gloves". Mittens are a separate type, tested below.
            If DiveKitDataGridView.CurrentRow.Cells("DiveKitGloves").Value = True Then
                If aKitType = "Gloves" Then
                    ' Suppose a pair of gloves and a pair of mittens both carry number 3.
                    ' Selecting the gloves still counts only dives where the gloves slot holds 3,
                    ' because the mittens slot is tested only against "Mittens".
                    If DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitGloves").Value = aKitIDNumber Then
                        aDiveBottomDateTime1 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime01").Value
                        aDiveBottomDateTime2 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime02").Value
                        aDiveBottomDateTime3 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime03").Value
                        aDiveBottomTime1 = aDiveBottomDateTime1.TimeOfDay
                        aDiveBottomTime2 = aDiveBottomDateTime2.TimeOfDay
                        aDiveBottomTime3 = aDiveBottomDateTime3.TimeOfDay
                        ' For example, gloves at 12 hours plus a matching dive of 00:40, 00:20 and
                        ' 00:00 reach 13 hours, shown as 13.0.
                        aKitTotalHours = aKitTotalHours + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitVisualLast").Value Then
                            aKitTotalHoursAftVis = aKitTotalHoursAftVis + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        ' Gloves inspected visually but never mechanically since their first dive
                        ' gain here on every matching dive. The since-visual figure can stay
                        ' lower.
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitMechanicalLast").Value Then
                            aKitTotalHoursAftMec = aKitTotalHoursAftMec + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitserviceLast").Value Then
                            aKitTotalHoursAftSer = aKitTotalHoursAftSer + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                    End If
                End If
            End If
            ' The Hood slot pairs with "Hood".
            If DiveKitDataGridView.CurrentRow.Cells("DiveKitHood").Value = True Then
                If aKitType = "Hood" Then
                    ' For example, with Hood number 4 selected, a dive that ticks the hood but
                    ' leaves its number cell holding 0 does not pass and adds nothing.
                    If DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitHood").Value = aKitIDNumber Then
                        aDiveBottomDateTime1 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime01").Value
                        aDiveBottomDateTime2 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime02").Value
                        aDiveBottomDateTime3 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime03").Value
                        aDiveBottomTime1 = aDiveBottomDateTime1.TimeOfDay
                        aDiveBottomTime2 = aDiveBottomDateTime2.TimeOfDay
                        aDiveBottomTime3 = aDiveBottomDateTime3.TimeOfDay
                        ' For example, three matching dives of 00:40 each add two hours in all. A
                        ' hood whose seed span is zero then shows 2.0.
                        aKitTotalHours = aKitTotalHours + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitVisualLast").Value Then
                            aKitTotalHoursAftVis = aKitTotalHoursAftVis + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        ' The mechanical and visual tests read different date cells from the same
                        ' kit row. A hood with an empty mechanical history still needs that cell
                        ' to hold a value comparable with DiveDate.
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitMechanicalLast").Value Then
                            aKitTotalHoursAftMec = aKitTotalHoursAftMec + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitserviceLast").Value Then
                            aKitTotalHoursAftSer = aKitTotalHoursAftSer + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                    End If
                End If
            End If
            ' The Knife slot pairs with "Knife".
            If DiveKitDataGridView.CurrentRow.Cells("DiveKitKnife").Value = True Then
                If aKitType = "Knife" Then
                    ' Only this block compares against "Knife", so a knife's four figures depend
                    ' only on the DiveKitKnife tick and number columns.
                    If DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitKnife").Value = aKitIDNumber Then
                        aDiveBottomDateTime1 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime01").Value
                        aDiveBottomDateTime2 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime02").Value
                        aDiveBottomDateTime3 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime03").Value
                        aDiveBottomTime1 = aDiveBottomDateTime1.TimeOfDay
                        aDiveBottomTime2 = aDiveBottomDateTime2.TimeOfDay
                        aDiveBottomTime3 = aDiveBottomDateTime3.TimeOfDay
                        ' For example, two matching dives of 01:10 and 00:50 in their first legs,
                        ' with the other legs at 00:00, add two hours here.
                        aKitTotalHours = aKitTotalHours + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitVisualLast").Value Then
                            aKitTotalHoursAftVis = aKitTotalHoursAftVis + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitMechanicalLast").Value Then
                            aKitTotalHoursAftMec = aKitTotalHoursAftMec + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        ' For example, with a knife last serviced on the 15th, the two dives above
                        ' dated the 14th and the 16th add only the 00:50 of the later dive here.
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitserviceLast").Value Then
                            aKitTotalHoursAftSer = aKitTotalHoursAftSer + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                    End If
                End If
            End If
            ' The "Mask" type pairs only with the DiveKitMask columns, never the CPR mask slot.
            If DiveKitDataGridView.CurrentRow.Cells("DiveKitMask").Value = True Then
                If aKitType = "Mask" Then
                    ' For example, with Mask number 2 selected, a dive that ticks both the mask
                    ' and the CPR mask with number 2 adds once. The CPR slot needs "First Aid".
                    If DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitMask").Value = aKitIDNumber Then
                        aDiveBottomDateTime1 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime01").Value
                        aDiveBottomDateTime2 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime02").Value
                        aDiveBottomDateTime3 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime03").Value
                        aDiveBottomTime1 = aDiveBottomDateTime1.TimeOfDay
                        aDiveBottomTime2 = aDiveBottomDateTime2.TimeOfDay
                        aDiveBottomTime3 = aDiveBottomDateTime3.TimeOfDay
                        ' TimeSpan addition does not depend on order. Moving this block above or
                        ' below the other blocks leaves every total unchanged.
                        aKitTotalHours = aKitTotalHours + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitVisualLast").Value Then
                            aKitTotalHoursAftVis = aKitTotalHoursAftVis + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitMechanicalLast").Value Then
                            aKitTotalHoursAftMec = aKitTotalHoursAftMec + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitserviceLast").Value Then
                            aKitTotalHoursAftSer = aKitTotalHoursAftSer + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                    End If
                End If
            End If
            ' The Mittens slot pairs with "Mittens" and is kept apart from the Gloves slot.
            If DiveKitDataGridView.CurrentRow.Cells("DiveKitMittens").Value = True Then
                If aKitType = "Mittens" Then
                    ' For example, with Mittens number 1 selected, a dive that ticks both gloves
                    ' and mittens with number 1 adds once, through this block alone.
                    If DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitMittens").Value = aKitIDNumber Then
                        aDiveBottomDateTime1 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime01").Value
                        aDiveBottomDateTime2 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime02").Value
                        aDiveBottomDateTime3 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime03").Value
                        aDiveBottomTime1 = aDiveBottomDateTime1.TimeOfDay
                        aDiveBottomTime2 = aDiveBottomDateTime2.TimeOfDay
                        aDiveBottomTime3 = aDiveBottomDateTime3.TimeOfDay
                        ' For example, mittens at 2 hours 40 minutes plus a matching dive of 00:20
                        ' in each of its three legs reach 3 hours 40 minutes. That is 3.667 hours,
                        ' shown as 3.7.
                        aKitTotalHours = aKitTotalHours + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitVisualLast").Value Then
                            aKitTotalHoursAftVis = aKitTotalHoursAftVis + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitMechanicalLast").Value Then
                            aKitTotalHoursAftMec = aKitTotalHoursAftMec + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitserviceLast").Value Then
                            aKitTotalHoursAftSer = aKitTotalHoursAftSer + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                    End If
                End If
            End If
            ' The Net slot pairs with "Net".
            If DiveKitDataGridView.CurrentRow.Cells("DiveKitNet").Value = True Then
                ' The kit row's type must read exactly "Net". A type cell holding "Net " with a
                ' trailing space fails this whole-text test, so no dive adds to it.
                If aKitType = "Net" Then
                    If DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitNet").Value = aKitIDNumber Then
                        aDiveBottomDateTime1 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime01").Value
                        aDiveBottomDateTime2 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime02").Value
                        aDiveBottomDateTime3 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime03").Value
                        aDiveBottomTime1 = aDiveBottomDateTime1.TimeOfDay
                        aDiveBottomTime2 = aDiveBottomDateTime2.TimeOfDay
                        aDiveBottomTime3 = aDiveBottomDateTime3.TimeOfDay
                        ' For example, a net total of 0 plus two matching dives of 00:05 each in
                        ' one leg gives 10 minutes. That is 0.1667 hours, shown as 0.2.
                        aKitTotalHours = aKitTotalHours + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitVisualLast").Value Then
                            aKitTotalHoursAftVis = aKitTotalHoursAftVis + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitMechanicalLast").Value Then
                            aKitTotalHoursAftMec = aKitTotalHoursAftMec + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitserviceLast").Value Then
                            aKitTotalHoursAftSer = aKitTotalHoursAftSer + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                    End If
                End If
            End If
            ' The Reel slot pairs with "Reel".
            If DiveKitDataGridView.CurrentRow.Cells("DiveKitReel").Value = True Then
                If aKitType = "Reel" Then
                    ' For example, with Reel number 3 selected, a dive that ticks the reel and
                    ' records 3 passes. Reel 3 logged on forty dives is added forty times, once
                    ' per dive.
                    If DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitReel").Value = aKitIDNumber Then
                        aDiveBottomDateTime1 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime01").Value
                        aDiveBottomDateTime2 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime02").Value
                        aDiveBottomDateTime3 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime03").Value
                        aDiveBottomTime1 = aDiveBottomDateTime1.TimeOfDay
                        aDiveBottomTime2 = aDiveBottomDateTime2.TimeOfDay
                        aDiveBottomTime3 = aDiveBottomDateTime3.TimeOfDay
                        ' Each matching dive adds its full three-leg time, not a share of it. A
                        ' reel used for only part of a dive is still charged with the whole bottom
                        ' time.
                        aKitTotalHours = aKitTotalHours + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitVisualLast").Value Then
                            aKitTotalHoursAftVis = aKitTotalHoursAftVis + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        ' The mechanical date of the reel is compared with every matching dive's
                        ' date. A reel whose mechanical check is later than all its dives keeps
                        ' its since-mechanical figure at the starting value.
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitMechanicalLast").Value Then
                            aKitTotalHoursAftMec = aKitTotalHoursAftMec + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitserviceLast").Value Then
                            aKitTotalHoursAftSer = aKitTotalHoursAftSer + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                    End If
                End If
            End If
            ' The Scooter slot pairs with "Scooter". Its hours are bottom time, not running time.
            If DiveKitDataGridView.CurrentRow.Cells("DiveKitScooter").Value = True Then
                If aKitType = "Scooter" Then
                    ' For example, with Scooter number 1 selected and a dive recording the scooter
                    ' as number 2, this test fails and that dive adds nothing to scooter 1.
                    If DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitScooter").Value = aKitIDNumber Then
                        aDiveBottomDateTime1 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime01").Value
                        aDiveBottomDateTime2 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime02").Value
                        aDiveBottomDateTime3 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime03").Value
                        aDiveBottomTime1 = aDiveBottomDateTime1.TimeOfDay
                        aDiveBottomTime2 = aDiveBottomDateTime2.TimeOfDay
                        aDiveBottomTime3 = aDiveBottomDateTime3.TimeOfDay
                        ' For example, a scooter dive with legs of 00:50, 00:30 and 00:00 adds 1
                        ' hour 20 minutes, shown as a rise of 1.3.
                        aKitTotalHours = aKitTotalHours + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitVisualLast").Value Then
                            aKitTotalHoursAftVis = aKitTotalHoursAftVis + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        ' For example, a scooter mechanically checked on the 3rd, with matching
                        ' dives on the 2nd and the 4th of 01:00 each, gains one hour here and two
                        ' hours in the overall total.
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitMechanicalLast").Value Then
                            aKitTotalHoursAftMec = aKitTotalHoursAftMec + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitserviceLast").Value Then
                            aKitTotalHoursAftSer = aKitTotalHoursAftSer + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                    End If
                End If
            End If
            ' The Slate slot pairs with "Slate".
            If DiveKitDataGridView.CurrentRow.Cells("DiveKitSlate").Value = True Then
                ' With "Slate" selected, the tick cells of every other slot are still read on each
                ' pass. Only this block goes on to read a number cell and bottom times.
                If aKitType = "Slate" Then
                    If DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitSlate").Value = aKitIDNumber Then
                        aDiveBottomDateTime1 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime01").Value
                        aDiveBottomDateTime2 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime02").Value
                        aDiveBottomDateTime3 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime03").Value
                        aDiveBottomTime1 = aDiveBottomDateTime1.TimeOfDay
                        aDiveBottomTime2 = aDiveBottomDateTime2.TimeOfDay
                        aDiveBottomTime3 = aDiveBottomDateTime3.TimeOfDay
                        ' For example, a slate at 5 hours 50 minutes plus a matching dive of
                        ' 00:10, 00:00 and 00:00 reaches 6 hours, shown as 6.0.
                        aKitTotalHours = aKitTotalHours + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitVisualLast").Value Then
                            aKitTotalHoursAftVis = aKitTotalHoursAftVis + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitMechanicalLast").Value Then
                            aKitTotalHoursAftMec = aKitTotalHoursAftMec + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        ' A slate serviced after its last dive gains nothing here until a matching
                        ' dive is dated after that service.
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitserviceLast").Value Then
                            aKitTotalHoursAftSer = aKitTotalHoursAftSer + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                    End If
                End If
            End If
            ' The Snorkel slot pairs with "Snorkel".
            If DiveKitDataGridView.CurrentRow.Cells("DiveKitSnorkel").Value = True Then
                If aKitType = "Snorkel" Then
                    ' For example, with Snorkel number 2 selected, a dive that ticks the snorkel
                    ' with number 2 passes even if the mask slot on the same dive is unticked.
                    ' Each slot is tested on its own.
                    If DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitSnorkel").Value = aKitIDNumber Then
                        aDiveBottomDateTime1 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime01").Value
                        aDiveBottomDateTime2 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime02").Value
                        aDiveBottomDateTime3 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime03").Value
                        aDiveBottomTime1 = aDiveBottomDateTime1.TimeOfDay
                        aDiveBottomTime2 = aDiveBottomDateTime2.TimeOfDay
                        aDiveBottomTime3 = aDiveBottomDateTime3.TimeOfDay
                        ' For example, a snorkel dive of 00:25, 00:25 and 00:10 adds one hour to
                        ' the overall snorkel figure.
                        aKitTotalHours = aKitTotalHours + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        ' The visual date is the only thing this test reads from the kit row. The
                        ' snorkel's type and number were fixed before the walk.
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitVisualLast").Value Then
                            aKitTotalHoursAftVis = aKitTotalHoursAftVis + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitMechanicalLast").Value Then
                            aKitTotalHoursAftMec = aKitTotalHoursAftMec + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitserviceLast").Value Then
                            aKitTotalHoursAftSer = aKitTotalHoursAftSer + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                    End If
                End If
            End If
            ' The Strobe slot pairs with "Strobe".
            If DiveKitDataGridView.CurrentRow.Cells("DiveKitStrobe").Value = True Then
                If aKitType = "Strobe" Then
                    ' For example, with Strobe number 6 selected, a dive that ticks the strobe but
                    ' records 7 fails here, whatever its bottom times.
                    If DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitStrobe").Value = aKitIDNumber Then
                        aDiveBottomDateTime1 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime01").Value
                        aDiveBottomDateTime2 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime02").Value
                        aDiveBottomDateTime3 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime03").Value
                        aDiveBottomTime1 = aDiveBottomDateTime1.TimeOfDay
                        aDiveBottomTime2 = aDiveBottomDateTime2.TimeOfDay
                        aDiveBottomTime3 = aDiveBottomDateTime3.TimeOfDay
                        ' For example, two strobe dives of 00:45 each in one leg add 1 hour 30
                        ' minutes, shown as a rise of 1.5.
                        aKitTotalHours = aKitTotalHours + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitVisualLast").Value Then
                            aKitTotalHoursAftVis = aKitTotalHoursAftVis + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        ' A strobe visually checked more recently than it was mechanically checked
                        ' gains here on dives between the two dates, but not in the since-visual
                        ' total.
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitMechanicalLast").Value Then
                            aKitTotalHoursAftMec = aKitTotalHoursAftMec + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitserviceLast").Value Then
                            aKitTotalHoursAftSer = aKitTotalHoursAftSer + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                    End If
                End If
            End If
            ' Each suit slot has its own type text in the form "Suit (...)", as DoLoadDefaultKit names it. A suit counts only in
            ' the slot whose text matches its stored type. A suit entered in a different suit slot
            ' adds nothing.
            If DiveKitDataGridView.CurrentRow.Cells("DiveKitSwim").Value = True Then
                If aKitType = "Suit (Swim)" Then
                    ' For example, with "Suit (Swim)" number 1 selected, a dive that ticks
                    ' DiveKitSwim and records 1 passes. A dive recording 2 in the same slot adds
                    ' nothing to suit 1.
                    If DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitSwim").Value = aKitIDNumber Then
                        aDiveBottomDateTime1 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime01").Value
                        aDiveBottomDateTime2 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime02").Value
                        aDiveBottomDateTime3 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime03").Value
                        aDiveBottomTime1 = aDiveBottomDateTime1.TimeOfDay
                        aDiveBottomTime2 = aDiveBottomDateTime2.TimeOfDay
                        aDiveBottomTime3 = aDiveBottomDateTime3.TimeOfDay
                        ' For example, a swim-suit dive with legs of 00:30, 00:00 and 00:00 adds
                        ' 30 minutes, shown as a rise of 0.5.
                        aKitTotalHours = aKitTotalHours + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitVisualLast").Value Then
                            aKitTotalHoursAftVis = aKitTotalHoursAftVis + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitMechanicalLast").Value Then
                            aKitTotalHoursAftMec = aKitTotalHoursAftMec + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        ' The service date is read from the same kit row as the suit's type and
                        ' number. Changing the kit selection during the walk would mix dates of
                        ' one suit with numbers of another.
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitserviceLast").Value Then
                            aKitTotalHoursAftSer = aKitTotalHoursAftSer + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                    End If
                End If
            End If
            ' The type text is "Suit (Half Wet)", with a space, while the column reads HalfWet.
            If DiveKitDataGridView.CurrentRow.Cells("DiveKitHalfWet").Value = True Then
                If aKitType = "Suit (Half Wet)" Then
                    ' For example, with "Suit (Half Wet)" number 3 selected, only dives that tick
                    ' DiveKitHalfWet and record 3 go on to the reads below.
                    If DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitHalfWet").Value = aKitIDNumber Then
                        aDiveBottomDateTime1 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime01").Value
                        aDiveBottomDateTime2 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime02").Value
                        aDiveBottomDateTime3 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime03").Value
                        aDiveBottomTime1 = aDiveBottomDateTime1.TimeOfDay
                        aDiveBottomTime2 = aDiveBottomDateTime2.TimeOfDay
                        aDiveBottomTime3 = aDiveBottomDateTime3.TimeOfDay
                        ' For example, a half wet suit at 20 hours plus a matching dive of 00:45,
                        ' 00:15 and 00:00 reaches 21 hours, shown as 21.0.
                        aKitTotalHours = aKitTotalHours + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitVisualLast").Value Then
                            aKitTotalHoursAftVis = aKitTotalHoursAftVis + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        ' A half wet suit whose mechanical date is earlier than every logged dive
                        ' gains here on every matching dive, so this figure matches its overall
                        ' figure.
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitMechanicalLast").Value Then
                            aKitTotalHoursAftMec = aKitTotalHoursAftMec + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitserviceLast").Value Then
                            aKitTotalHoursAftSer = aKitTotalHoursAftSer + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                    End If
                End If
            End If
            ' The type text is "Suit (Full Wet)", with a space, while the column reads FullWet.
            If DiveKitDataGridView.CurrentRow.Cells("DiveKitFullWet").Value = True Then
                If aKitType = "Suit (Full Wet)" Then
                    ' For example, with "Suit (Full Wet)" number 1 selected, a dive that ticks
                    ' DiveKitFullWet with 1 passes. The same suit recorded in the half wet slot on
                    ' another dive adds nothing.
                    If DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitFullWet").Value = aKitIDNumber Then
                        aDiveBottomDateTime1 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime01").Value
                        aDiveBottomDateTime2 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime02").Value
                        aDiveBottomDateTime3 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime03").Value
                        aDiveBottomTime1 = aDiveBottomDateTime1.TimeOfDay
                        aDiveBottomTime2 = aDiveBottomDateTime2.TimeOfDay
                        aDiveBottomTime3 = aDiveBottomDateTime3.TimeOfDay
                        ' For example, three full wet dives of 00:50 each add 2 hours 30 minutes,
                        ' shown as a rise of 2.5.
                        aKitTotalHours = aKitTotalHours + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitVisualLast").Value Then
                            aKitTotalHoursAftVis = aKitTotalHoursAftVis + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        ' For example, with a mechanical check on the 10th and the three dives
                        ' above on the 9th, 10th and 11th, only the 11th adds its 50 minutes here.
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitMechanicalLast").Value Then
                            aKitTotalHoursAftMec = aKitTotalHoursAftMec + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitserviceLast").Value Then
                            aKitTotalHoursAftSer = aKitTotalHoursAftSer + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                    End If
                End If
            End If
            ' The type text is "Suit (Semi-Dry)", with a hyphen, while the column reads SemiDry.
            If DiveKitDataGridView.CurrentRow.Cells("DiveKitSemiDry").Value = True Then
                If aKitType = "Suit (Semi-Dry)" Then
                    ' For example, with "Suit (Semi-Dry)" number 2 selected, only dives that tick
                    ' DiveKitSemiDry and record 2 pass.
                    If DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitSemiDry").Value = aKitIDNumber Then
                        aDiveBottomDateTime1 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime01").Value
                        aDiveBottomDateTime2 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime02").Value
                        aDiveBottomDateTime3 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime03").Value
                        aDiveBottomTime1 = aDiveBottomDateTime1.TimeOfDay
                        aDiveBottomTime2 = aDiveBottomDateTime2.TimeOfDay
                        aDiveBottomTime3 = aDiveBottomDateTime3.TimeOfDay
                        ' For example, a semi-dry dive with legs of 01:00, 00:10 and 00:00 adds 1
                        ' hour 10 minutes. That is 1.1667 hours, shown as a rise of 1.2.
                        aKitTotalHours = aKitTotalHours + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitVisualLast").Value Then
                            aKitTotalHoursAftVis = aKitTotalHoursAftVis + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitMechanicalLast").Value Then
                            aKitTotalHoursAftMec = aKitTotalHoursAftMec + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        ' The service test runs for this suit only when the two tests above the
                        ' reads passed. Dives where the suit is not recorded never touch this date
                        ' cell.
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitserviceLast").Value Then
                            aKitTotalHoursAftSer = aKitTotalHoursAftSer + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                    End If
                End If
            End If
            ' The type text is "Suit (Dry)", matched only against the DiveKitDry columns.
            If DiveKitDataGridView.CurrentRow.Cells("DiveKitDry").Value = True Then
                If aKitType = "Suit (Dry)" Then
                    ' For example, with "Suit (Dry)" number 1 selected, a dive that ticks
                    ' DiveKitDry and records 1 passes. A dry suit numbered 2 is counted only when
                    ' it is the selected kit.
                    If DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitDry").Value = aKitIDNumber Then
                        aDiveBottomDateTime1 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime01").Value
                        aDiveBottomDateTime2 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime02").Value
                        aDiveBottomDateTime3 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime03").Value
                        aDiveBottomTime1 = aDiveBottomDateTime1.TimeOfDay
                        aDiveBottomTime2 = aDiveBottomDateTime2.TimeOfDay
                        aDiveBottomTime3 = aDiveBottomDateTime3.TimeOfDay
                        ' For example, a dry suit at 40 hours plus a matching dive of 00:50, 00:40
                        ' and 00:30 reaches 42 hours, shown as 42.0.
                        aKitTotalHours = aKitTotalHours + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitVisualLast").Value Then
                            aKitTotalHoursAftVis = aKitTotalHoursAftVis + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        ' A dry suit's mechanical date governs this test alone. Its visual and
                        ' service dates may sit anywhere relative to it without changing this
                        ' result.
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitMechanicalLast").Value Then
                            aKitTotalHoursAftMec = aKitTotalHoursAftMec + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitserviceLast").Value Then
                            aKitTotalHoursAftSer = aKitTotalHoursAftSer + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                    End If
                End If
            End If
            ' Five slots accept the type "Tank": Tank01, Tank02, Pony, DC01 and DC02. A tank's
            ' hours come from all of them. If one tank number is entered in two of these slots on
            ' the same dive, that dive's bottom time is added twice. A tank logged as a pony on
            ' one dive and as the main tank on another counts in both.
            If DiveKitDataGridView.CurrentRow.Cells("DiveKitTank01").Value = True Then
                ' For a kit typed "Tank", this test and the four later "Tank" tests all pass on
                ' every dive. Whether a tank slot adds depends only on its tick and number.
                If aKitType = "Tank" Then
                    ' For example, with tank 4 selected, a dive that ticks Tank01 but records tank
                    ' 5 there fails this test. The dive can still count through Tank02, Pony, DC01
                    ' or DC02 if tank 4 is recorded in one of them.
                    If DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitTank01").Value = aKitIDNumber Then
                        aDiveBottomDateTime1 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime01").Value
                        aDiveBottomDateTime2 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime02").Value
                        aDiveBottomDateTime3 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime03").Value
                        aDiveBottomTime1 = aDiveBottomDateTime1.TimeOfDay
                        aDiveBottomTime2 = aDiveBottomDateTime2.TimeOfDay
                        aDiveBottomTime3 = aDiveBottomDateTime3.TimeOfDay
                        ' For example, a dive of 00:30, 00:20 and 00:00 that records tank 4 in
                        ' both Tank01 and DC02 adds 50 minutes here and another 50 minutes through
                        ' the DC02 block, 1 hour 40 minutes in all, shown as a rise of 1.7.
                        aKitTotalHours = aKitTotalHours + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitVisualLast").Value Then
                            aKitTotalHoursAftVis = aKitTotalHoursAftVis + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitMechanicalLast").Value Then
                            aKitTotalHoursAftMec = aKitTotalHoursAftMec + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitserviceLast").Value Then
                            aKitTotalHoursAftSer = aKitTotalHoursAftSer + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                    End If
                End If
            End If
            ' Second tank slot, also tested against "Tank". It adds on its own even when the
            ' Tank01 block has already added this dive.
            If DiveKitDataGridView.CurrentRow.Cells("DiveKitTank02").Value = True Then
                If aKitType = "Tank" Then
                    ' For example, tank 4 recorded in Tank01 on one dive and in Tank02 on the next
                    ' adds each dive once, the first through the block above and the second
                    ' through this one.
                    If DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitTank02").Value = aKitIDNumber Then
                        aDiveBottomDateTime1 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime01").Value
                        aDiveBottomDateTime2 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime02").Value
                        aDiveBottomDateTime3 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime03").Value
                        aDiveBottomTime1 = aDiveBottomDateTime1.TimeOfDay
                        aDiveBottomTime2 = aDiveBottomDateTime2.TimeOfDay
                        aDiveBottomTime3 = aDiveBottomDateTime3.TimeOfDay
                        ' When Tank01 already matched on this dive, this line adds the same
                        ' three-leg sum a second time. The date totals below follow the same
                        ' doubling for each test the dive passes.
                        aKitTotalHours = aKitTotalHours + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitVisualLast").Value Then
                            aKitTotalHoursAftVis = aKitTotalHoursAftVis + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitMechanicalLast").Value Then
                            aKitTotalHoursAftMec = aKitTotalHoursAftMec + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitserviceLast").Value Then
                            aKitTotalHoursAftSer = aKitTotalHoursAftSer + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                    End If
                End If
            End If
            ' The pony slot counts towards the same "Tank" type, not a separate pony type. Its
            ' hours fold into the selected tank's figures.
            If DiveKitDataGridView.CurrentRow.Cells("DiveKitPony").Value = True Then
                If aKitType = "Tank" Then
                    ' For example, tank 2 used as a pony on one dive of 00:40 and as Tank01 on
                    ' another dive of 00:40 gains 1 hour 20 minutes in all, shown as a rise of
                    ' 1.3.
                    If DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitPony").Value = aKitIDNumber Then
                        aDiveBottomDateTime1 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime01").Value
                        aDiveBottomDateTime2 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime02").Value
                        aDiveBottomDateTime3 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime03").Value
                        aDiveBottomTime1 = aDiveBottomDateTime1.TimeOfDay
                        aDiveBottomTime2 = aDiveBottomDateTime2.TimeOfDay
                        aDiveBottomTime3 = aDiveBottomDateTime3.TimeOfDay
                        ' The pony's whole bottom time is added, the same as for a main tank. A
                        ' pony used for only part of the dive is still charged with all three
                        ' legs.
                        aKitTotalHours = aKitTotalHours + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitVisualLast").Value Then
                            aKitTotalHoursAftVis = aKitTotalHoursAftVis + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitMechanicalLast").Value Then
                            aKitTotalHoursAftMec = aKitTotalHoursAftMec + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitserviceLast").Value Then
                            aKitTotalHoursAftSer = aKitTotalHoursAftSer + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                    End If
                End If
            End If
            ' First DC slot, also typed "Tank". A number here is matched against the same kit
            ' numbers as the main tank slots.
            If DiveKitDataGridView.CurrentRow.Cells("DiveKitDC01").Value = True Then
                If aKitType = "Tank" Then
                    ' For example, tank 7 recorded only in DC01 on a dive of 01:00, 00:00 and
                    ' 00:00 gains one hour from that dive, through this block alone.
                    If DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitDC01").Value = aKitIDNumber Then
                        aDiveBottomDateTime1 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime01").Value
                        aDiveBottomDateTime2 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime02").Value
                        aDiveBottomDateTime3 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime03").Value
                        aDiveBottomTime1 = aDiveBottomDateTime1.TimeOfDay
                        aDiveBottomTime2 = aDiveBottomDateTime2.TimeOfDay
                        aDiveBottomTime3 = aDiveBottomDateTime3.TimeOfDay
                        ' Numbers in the DC slots are compared with the selected kit's number in
                        ' the same way as the main tank slots. One tank numbering serves all five
                        ' slots.
                        aKitTotalHours = aKitTotalHours + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitVisualLast").Value Then
                            aKitTotalHoursAftVis = aKitTotalHoursAftVis + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitMechanicalLast").Value Then
                            aKitTotalHoursAftMec = aKitTotalHoursAftMec + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitserviceLast").Value Then
                            aKitTotalHoursAftSer = aKitTotalHoursAftSer + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                    End If
                End If
            End If
            ' Second DC slot, the last of the five "Tank" slots. Each one is tested independently
            ' on every dive.
            If DiveKitDataGridView.CurrentRow.Cells("DiveKitDC02").Value = True Then
                If aKitType = "Tank" Then
                    ' For example, with tank 3 selected and a dive recording tank 3 in both DC01
                    ' and DC02, this block adds the dive again after the DC01 block has added it.
                    If DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitDC02").Value = aKitIDNumber Then
                        aDiveBottomDateTime1 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime01").Value
                        aDiveBottomDateTime2 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime02").Value
                        aDiveBottomDateTime3 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime03").Value
                        aDiveBottomTime1 = aDiveBottomDateTime1.TimeOfDay
                        aDiveBottomTime2 = aDiveBottomDateTime2.TimeOfDay
                        aDiveBottomTime3 = aDiveBottomDateTime3.TimeOfDay
                        ' When none of the five tank slots records the selected tank on a dive,
                        ' that dive adds nothing to any tank figure, though the pass still runs.
                        aKitTotalHours = aKitTotalHours + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitVisualLast").Value Then
                            aKitTotalHoursAftVis = aKitTotalHoursAftVis + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitMechanicalLast").Value Then
                            aKitTotalHoursAftMec = aKitTotalHoursAftMec + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        ' Repeated matches in tank slots also repeat here. A dive counted twice
                        ' overall is counted twice in each date total it passes.
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitserviceLast").Value Then
                            aKitTotalHoursAftSer = aKitTotalHoursAftSer + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                    End If
                End If
            End If
            ' The Thermals slot pairs with "Thermals" and is kept apart from the suit types.
            If DiveKitDataGridView.CurrentRow.Cells("DiveKitThermals").Value = True Then
                ' With "Thermals" selected, no suit block can pass its type test. Thermals worn
                ' under a suit gain hours only through this slot.
                If aKitType = "Thermals" Then
                    If DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitThermals").Value = aKitIDNumber Then
                        aDiveBottomDateTime1 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime01").Value
                        aDiveBottomDateTime2 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime02").Value
                        aDiveBottomDateTime3 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime03").Value
                        aDiveBottomTime1 = aDiveBottomDateTime1.TimeOfDay
                        aDiveBottomTime2 = aDiveBottomDateTime2.TimeOfDay
                        aDiveBottomTime3 = aDiveBottomDateTime3.TimeOfDay
                        ' For example, thermals at 9 hours 30 minutes plus a matching dive of
                        ' 00:20, 00:10 and 00:00 reach 10 hours, shown as 10.0.
                        aKitTotalHours = aKitTotalHours + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitVisualLast").Value Then
                            aKitTotalHoursAftVis = aKitTotalHoursAftVis + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        ' Thermals with a mechanical date later than every dive keep a
                        ' since-mechanical figure at the starting value, while the overall figure
                        ' still grows.
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitMechanicalLast").Value Then
                            aKitTotalHoursAftMec = aKitTotalHoursAftMec + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitserviceLast").Value Then
                            aKitTotalHoursAftSer = aKitTotalHoursAftSer + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                    End If
                End If
            End If
            ' Two slots accept "Flashlight", the type DoLoadDefaultKit names. A torch's hours come from both Torch01 and Torch02, and
            ' one number entered in both on the same dive adds that dive twice.
            If DiveKitDataGridView.CurrentRow.Cells("DiveKitTorch01").Value = True Then
                ' A kit typed "Torch" fails this test on every dive and collects no hours from
                ' either torch slot.
                If aKitType = "Flashlight" Then
                    ' For example, with flashlight number 1 selected, a dive that ticks Torch01
                    ' with 1 passes here. If Torch02 also records 1 on that dive, the block below
                    ' adds it again.
                    If DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitTorch01").Value = aKitIDNumber Then
                        aDiveBottomDateTime1 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime01").Value
                        aDiveBottomDateTime2 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime02").Value
                        aDiveBottomDateTime3 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime03").Value
                        aDiveBottomTime1 = aDiveBottomDateTime1.TimeOfDay
                        aDiveBottomTime2 = aDiveBottomDateTime2.TimeOfDay
                        aDiveBottomTime3 = aDiveBottomDateTime3.TimeOfDay
                        ' For example, a torch dive of 00:35, 00:25 and 00:00 adds one hour
                        ' through this slot. It adds two hours if the same number is also in
                        ' Torch02 on that dive.
                        aKitTotalHours = aKitTotalHours + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitVisualLast").Value Then
                            aKitTotalHoursAftVis = aKitTotalHoursAftVis + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitMechanicalLast").Value Then
                            aKitTotalHoursAftMec = aKitTotalHoursAftMec + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitserviceLast").Value Then
                            aKitTotalHoursAftSer = aKitTotalHoursAftSer + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                    End If
                End If
            End If
            ' Second torch slot, tested against "Flashlight" on its own.
            If DiveKitDataGridView.CurrentRow.Cells("DiveKitTorch02").Value = True Then
                If aKitType = "Flashlight" Then
                    ' For example, flashlight 2 carried as the second torch on one dive and as the
                    ' first torch on another adds each dive once, through different blocks.
                    If DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitTorch02").Value = aKitIDNumber Then
                        aDiveBottomDateTime1 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime01").Value
                        aDiveBottomDateTime2 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime02").Value
                        aDiveBottomDateTime3 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime03").Value
                        aDiveBottomTime1 = aDiveBottomDateTime1.TimeOfDay
                        aDiveBottomTime2 = aDiveBottomDateTime2.TimeOfDay
                        aDiveBottomTime3 = aDiveBottomDateTime3.TimeOfDay
                        ' This total takes Torch02's match on its own terms, whether or not
                        ' Torch01 already added this dive.
                        aKitTotalHours = aKitTotalHours + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitVisualLast").Value Then
                            aKitTotalHoursAftVis = aKitTotalHoursAftVis + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitMechanicalLast").Value Then
                            aKitTotalHoursAftMec = aKitTotalHoursAftMec + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitserviceLast").Value Then
                            aKitTotalHoursAftSer = aKitTotalHoursAftSer + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                    End If
                End If
            End If
            ' The Video slot pairs with "Video" and is kept apart from the Camera slot.
            If DiveKitDataGridView.CurrentRow.Cells("DiveKitVideo").Value = True Then
                If aKitType = "Video" Then
                    ' For example, with Video number 1 selected, a dive that ticks the camera slot
                    ' with number 1 fails the camera block and adds nothing here unless the video
                    ' slot is also ticked with 1.
                    If DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitVideo").Value = aKitIDNumber Then
                        aDiveBottomDateTime1 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime01").Value
                        aDiveBottomDateTime2 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime02").Value
                        aDiveBottomDateTime3 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime03").Value
                        aDiveBottomTime1 = aDiveBottomDateTime1.TimeOfDay
                        aDiveBottomTime2 = aDiveBottomDateTime2.TimeOfDay
                        aDiveBottomTime3 = aDiveBottomDateTime3.TimeOfDay
                        ' For example, a video dive with legs of 00:10, 00:10 and 00:10 adds 30
                        ' minutes, shown as a rise of 0.5.
                        aKitTotalHours = aKitTotalHours + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitVisualLast").Value Then
                            aKitTotalHoursAftVis = aKitTotalHoursAftVis + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitMechanicalLast").Value Then
                            aKitTotalHoursAftMec = aKitTotalHoursAftMec + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitserviceLast").Value Then
                            aKitTotalHoursAftSer = aKitTotalHoursAftSer + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                    End If
                End If
            End If
            ' The Weights slot pairs with "Weights".
            If DiveKitDataGridView.CurrentRow.Cells("DiveKitWeights").Value = True Then
                If aKitType = "Weights" Then
                    ' For example, with Weights number 1 selected, every dive that ticks weights
                    ' and records 1 adds its full bottom time, however many dives that is.
                    If DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitWeights").Value = aKitIDNumber Then
                        aDiveBottomDateTime1 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime01").Value
                        aDiveBottomDateTime2 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime02").Value
                        aDiveBottomDateTime3 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime03").Value
                        aDiveBottomTime1 = aDiveBottomDateTime1.TimeOfDay
                        aDiveBottomTime2 = aDiveBottomDateTime2.TimeOfDay
                        aDiveBottomTime3 = aDiveBottomDateTime3.TimeOfDay
                        ' For example, weights at 99 hours plus a matching dive of 01:00, 00:00
                        ' and 00:00 reach 100 hours, shown as 100.0.
                        aKitTotalHours = aKitTotalHours + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitVisualLast").Value Then
                            aKitTotalHoursAftVis = aKitTotalHoursAftVis + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        ' Weights checked mechanically on the day of a dive do not gain that dive
                        ' here, because the test needs a later date.
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitMechanicalLast").Value Then
                            aKitTotalHoursAftMec = aKitTotalHoursAftMec + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitserviceLast").Value Then
                            aKitTotalHoursAftSer = aKitTotalHoursAftSer + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                    End If
                End If
            End If
            ' The SPG slot pairs with "SPG", in capitals as written. The text is matched exactly.
            If DiveKitDataGridView.CurrentRow.Cells("DiveKitSPG").Value = True Then
                If aKitType = "SPG" Then
                    ' For example, with SPG number 2 selected, a dive that ticks the SPG with
                    ' number 2 passes. A pressure gauge stored under a type other than "SPG"
                    ' passes no block.
                    If DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitSPG").Value = aKitIDNumber Then
                        aDiveBottomDateTime1 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime01").Value
                        aDiveBottomDateTime2 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime02").Value
                        aDiveBottomDateTime3 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime03").Value
                        aDiveBottomTime1 = aDiveBottomDateTime1.TimeOfDay
                        aDiveBottomTime2 = aDiveBottomDateTime2.TimeOfDay
                        aDiveBottomTime3 = aDiveBottomDateTime3.TimeOfDay
                        ' For example, an SPG dive of 00:40, 00:30 and 00:10 adds 1 hour 20
                        ' minutes, shown as a rise of 1.3.
                        aKitTotalHours = aKitTotalHours + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitVisualLast").Value Then
                            aKitTotalHoursAftVis = aKitTotalHoursAftVis + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitMechanicalLast").Value Then
                            aKitTotalHoursAftMec = aKitTotalHoursAftMec + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitserviceLast").Value Then
                            aKitTotalHoursAftSer = aKitTotalHoursAftSer + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                    End If
                End If
            End If
            ' The type text is "Depth Guage", spelled as here. It must be stored with the same
            ' spelling for this slot to match.
            If DiveKitDataGridView.CurrentRow.Cells("DiveKitDepthGuage").Value = True Then
                If aKitType = "Depth Guage" Then
                    ' For example, with "Depth Guage" number 1 selected, only dives that tick
                    ' DiveKitDepthGuage and record 1 pass.
                    If DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitDepthGuage").Value = aKitIDNumber Then
                        aDiveBottomDateTime1 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime01").Value
                        aDiveBottomDateTime2 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime02").Value
                        aDiveBottomDateTime3 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime03").Value
                        aDiveBottomTime1 = aDiveBottomDateTime1.TimeOfDay
                        aDiveBottomTime2 = aDiveBottomDateTime2.TimeOfDay
                        aDiveBottomTime3 = aDiveBottomDateTime3.TimeOfDay
                        ' For example, a depth gauge at 3 hours plus a matching dive of 00:50,
                        ' 00:10 and 00:00 reaches 4 hours, shown as 4.0.
                        aKitTotalHours = aKitTotalHours + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitVisualLast").Value Then
                            aKitTotalHoursAftVis = aKitTotalHoursAftVis + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        ' A gauge mechanically checked after its last dive keeps this figure at
                        ' the starting value until a later matching dive is logged.
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitMechanicalLast").Value Then
                            aKitTotalHoursAftMec = aKitTotalHoursAftMec + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitserviceLast").Value Then
                            aKitTotalHoursAftSer = aKitTotalHoursAftSer + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                    End If
                End If
            End If
            ' Five slots accept "Regulator(1st)", from DiveKit1stStageRegulator01 to 05. The
            ' selected regulator's hours are the sum over all five. The same number entered in two
            ' slots on one dive adds that dive twice.
            If DiveKitDataGridView.CurrentRow.Cells("DiveKit1stStageRegulator01").Value = True Then
                ' With "Regulator(1st)" selected, this test and the four tests below with the same
                ' text all pass on every dive. Only the tick and number of each slot decide what
                ' is added.
                If aKitType = "Regulator(1st)" Then
                    ' For example, with first stage 5 selected, a dive that ticks slot 01 but
                    ' records 6 fails here. It can still add if first stage 5 is recorded in one
                    ' of slots 02 to 05 on that dive.
                    If DiveKitNumberDataGridView.CurrentRow.Cells("DiveKit1stStageRegulator01").Value = aKitIDNumber Then
                        aDiveBottomDateTime1 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime01").Value
                        aDiveBottomDateTime2 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime02").Value
                        aDiveBottomDateTime3 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime03").Value
                        aDiveBottomTime1 = aDiveBottomDateTime1.TimeOfDay
                        aDiveBottomTime2 = aDiveBottomDateTime2.TimeOfDay
                        aDiveBottomTime3 = aDiveBottomDateTime3.TimeOfDay
                        ' For example, a dive of 00:45, 00:15 and 00:00 that records first stage 5
                        ' in slots 01 and 03 adds one hour here and one hour more through slot 03,
                        ' a rise of 2.0 in all.
                        aKitTotalHours = aKitTotalHours + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitVisualLast").Value Then
                            aKitTotalHoursAftVis = aKitTotalHoursAftVis + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitMechanicalLast").Value Then
                            aKitTotalHoursAftMec = aKitTotalHoursAftMec + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitserviceLast").Value Then
                            aKitTotalHoursAftSer = aKitTotalHoursAftSer + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                    End If
                End If
            End If
            ' Second first-stage slot, tested against the same "Regulator(1st)" text and added on
            ' its own.
            If DiveKitDataGridView.CurrentRow.Cells("DiveKit1stStageRegulator02").Value = True Then
                If aKitType = "Regulator(1st)" Then
                    ' For example, a first stage recorded in slot 02 on one dive and in slot 05 on
                    ' another gains each dive once, through different blocks.
                    If DiveKitNumberDataGridView.CurrentRow.Cells("DiveKit1stStageRegulator02").Value = aKitIDNumber Then
                        aDiveBottomDateTime1 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime01").Value
                        aDiveBottomDateTime2 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime02").Value
                        aDiveBottomDateTime3 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime03").Value
                        aDiveBottomTime1 = aDiveBottomDateTime1.TimeOfDay
                        aDiveBottomTime2 = aDiveBottomDateTime2.TimeOfDay
                        aDiveBottomTime3 = aDiveBottomDateTime3.TimeOfDay
                        ' The sum added here is the same dive's three legs as in slot 01. When
                        ' both slots match, the dive counts twice in this total.
                        aKitTotalHours = aKitTotalHours + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitVisualLast").Value Then
                            aKitTotalHoursAftVis = aKitTotalHoursAftVis + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitMechanicalLast").Value Then
                            aKitTotalHoursAftMec = aKitTotalHoursAftMec + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitserviceLast").Value Then
                            aKitTotalHoursAftSer = aKitTotalHoursAftSer + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                    End If
                End If
            End If
            ' Third first-stage slot, same type text, same independent test.
            If DiveKitDataGridView.CurrentRow.Cells("DiveKit1stStageRegulator03").Value = True Then
                If aKitType = "Regulator(1st)" Then
                    ' The slot number plays no part in the hours. A first stage in slot 03 gains
                    ' the same time as it would in slot 01.
                    If DiveKitNumberDataGridView.CurrentRow.Cells("DiveKit1stStageRegulator03").Value = aKitIDNumber Then
                        aDiveBottomDateTime1 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime01").Value
                        aDiveBottomDateTime2 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime02").Value
                        aDiveBottomDateTime3 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime03").Value
                        aDiveBottomTime1 = aDiveBottomDateTime1.TimeOfDay
                        aDiveBottomTime2 = aDiveBottomDateTime2.TimeOfDay
                        aDiveBottomTime3 = aDiveBottomDateTime3.TimeOfDay
                        ' For example, a first stage at 50 hours recorded in slot 03 on a dive of
                        ' 00:30, 00:30 and 00:00 reaches 51 hours, shown as 51.0.
                        aKitTotalHours = aKitTotalHours + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitVisualLast").Value Then
                            aKitTotalHoursAftVis = aKitTotalHoursAftVis + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitMechanicalLast").Value Then
                            aKitTotalHoursAftMec = aKitTotalHoursAftMec + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitserviceLast").Value Then
                            aKitTotalHoursAftSer = aKitTotalHoursAftSer + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                    End If
                End If
            End If
            ' Fourth first-stage slot, same type text.
            If DiveKitDataGridView.CurrentRow.Cells("DiveKit1stStageRegulator04").Value = True Then
                If aKitType = "Regulator(1st)" Then
                    ' For example, with first stage 1 selected, a dive that ticks slot 04 with
                    ' number 1 passes here even when slots 01 to 03 are unticked.
                    If DiveKitNumberDataGridView.CurrentRow.Cells("DiveKit1stStageRegulator04").Value = aKitIDNumber Then
                        aDiveBottomDateTime1 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime01").Value
                        aDiveBottomDateTime2 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime02").Value
                        aDiveBottomDateTime3 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime03").Value
                        aDiveBottomTime1 = aDiveBottomDateTime1.TimeOfDay
                        aDiveBottomTime2 = aDiveBottomDateTime2.TimeOfDay
                        aDiveBottomTime3 = aDiveBottomDateTime3.TimeOfDay
                        ' Slots earlier in the walk do not change what this slot adds. Each
                        ' first-stage slot adds the full three-leg sum on a match.
                        aKitTotalHours = aKitTotalHours + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitVisualLast").Value Then
                            aKitTotalHoursAftVis = aKitTotalHoursAftVis + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitMechanicalLast").Value Then
                            aKitTotalHoursAftMec = aKitTotalHoursAftMec + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitserviceLast").Value Then
                            aKitTotalHoursAftSer = aKitTotalHoursAftSer + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                    End If
                End If
            End If
            ' Fifth and last first-stage slot, same type text.
            If DiveKitDataGridView.CurrentRow.Cells("DiveKit1stStageRegulator05").Value = True Then
                If aKitType = "Regulator(1st)" Then
                    ' This is the last place a first-stage regulator can gain time on this dive.
                    ' After it, only the second-stage blocks and the move to the next dive remain.
                    If DiveKitNumberDataGridView.CurrentRow.Cells("DiveKit1stStageRegulator05").Value = aKitIDNumber Then
                        aDiveBottomDateTime1 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime01").Value
                        aDiveBottomDateTime2 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime02").Value
                        aDiveBottomDateTime3 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime03").Value
                        aDiveBottomTime1 = aDiveBottomDateTime1.TimeOfDay
                        aDiveBottomTime2 = aDiveBottomDateTime2.TimeOfDay
                        aDiveBottomTime3 = aDiveBottomDateTime3.TimeOfDay
                        ' For example, a first stage recorded in all five slots on one dive of
                        ' 00:10 gains 50 minutes from that dive, shown as a rise of 0.8.
                        aKitTotalHours = aKitTotalHours + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitVisualLast").Value Then
                            aKitTotalHoursAftVis = aKitTotalHoursAftVis + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitMechanicalLast").Value Then
                            aKitTotalHoursAftMec = aKitTotalHoursAftMec + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        ' Duplicate slot matches repeat in each date total as well. A dive
                        ' recorded in three slots and dated after the last service adds three
                        ' times here.
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitserviceLast").Value Then
                            aKitTotalHoursAftSer = aKitTotalHoursAftSer + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                    End If
                End If
            End If
            ' Five slots accept "Regulator(2nd)", from DiveKit2ndStageRegulator01 to 05.
            ' First-stage and second-stage types are different text, so a first-stage kit never
            ' matches here even if its number is entered in one of these slots.
            If DiveKitDataGridView.CurrentRow.Cells("DiveKit2ndStageRegulator01").Value = True Then
                ' With "Regulator(2nd)" selected, the five first-stage type tests above fail on
                ' every dive. Only the five second-stage slots can add time.
                If aKitType = "Regulator(2nd)" Then
                    ' For example, with second stage 3 selected, a dive that ticks slot 01 and
                    ' records 3 passes. A dive that records 3 only in a first-stage slot adds
                    ' nothing here.
                    If DiveKitNumberDataGridView.CurrentRow.Cells("DiveKit2ndStageRegulator01").Value = aKitIDNumber Then
                        aDiveBottomDateTime1 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime01").Value
                        aDiveBottomDateTime2 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime02").Value
                        aDiveBottomDateTime3 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime03").Value
                        aDiveBottomTime1 = aDiveBottomDateTime1.TimeOfDay
                        aDiveBottomTime2 = aDiveBottomDateTime2.TimeOfDay
                        aDiveBottomTime3 = aDiveBottomDateTime3.TimeOfDay
                        ' For example, a second stage at 8 hours 20 minutes plus a matching dive
                        ' of 00:30, 00:10 and 00:00 reaches 9 hours, shown as 9.0.
                        aKitTotalHours = aKitTotalHours + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitVisualLast").Value Then
                            aKitTotalHoursAftVis = aKitTotalHoursAftVis + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitMechanicalLast").Value Then
                            aKitTotalHoursAftMec = aKitTotalHoursAftMec + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitserviceLast").Value Then
                            aKitTotalHoursAftSer = aKitTotalHoursAftSer + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                    End If
                End If
            End If
            ' Second second-stage slot, tested against "Regulator(2nd)" and added on its own.
            If DiveKitDataGridView.CurrentRow.Cells("DiveKit2ndStageRegulator02").Value = True Then
                If aKitType = "Regulator(2nd)" Then
                    ' For example, second stage 2 used as the slot 02 regulator on one dive and in
                    ' slot 01 on another gains each dive once.
                    If DiveKitNumberDataGridView.CurrentRow.Cells("DiveKit2ndStageRegulator02").Value = aKitIDNumber Then
                        aDiveBottomDateTime1 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime01").Value
                        aDiveBottomDateTime2 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime02").Value
                        aDiveBottomDateTime3 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime03").Value
                        aDiveBottomTime1 = aDiveBottomDateTime1.TimeOfDay
                        aDiveBottomTime2 = aDiveBottomDateTime2.TimeOfDay
                        aDiveBottomTime3 = aDiveBottomDateTime3.TimeOfDay
                        ' When slot 01 already matched this dive for the same second stage, this
                        ' line adds the dive's three legs a second time.
                        aKitTotalHours = aKitTotalHours + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitVisualLast").Value Then
                            aKitTotalHoursAftVis = aKitTotalHoursAftVis + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitMechanicalLast").Value Then
                            aKitTotalHoursAftMec = aKitTotalHoursAftMec + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitserviceLast").Value Then
                            aKitTotalHoursAftSer = aKitTotalHoursAftSer + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                    End If
                End If
            End If
            ' Third second-stage slot, same type text.
            If DiveKitDataGridView.CurrentRow.Cells("DiveKit2ndStageRegulator03").Value = True Then
                If aKitType = "Regulator(2nd)" Then
                    ' The slot position does not weight the hours. A second stage in slot 03 gains
                    ' the same time per dive as in slot 01.
                    If DiveKitNumberDataGridView.CurrentRow.Cells("DiveKit2ndStageRegulator03").Value = aKitIDNumber Then
                        aDiveBottomDateTime1 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime01").Value
                        aDiveBottomDateTime2 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime02").Value
                        aDiveBottomDateTime3 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime03").Value
                        aDiveBottomTime1 = aDiveBottomDateTime1.TimeOfDay
                        aDiveBottomTime2 = aDiveBottomDateTime2.TimeOfDay
                        aDiveBottomTime3 = aDiveBottomDateTime3.TimeOfDay
                        ' For example, two dives with this second stage in slot 03, of 00:50 and
                        ' 01:10, add two hours, shown as a rise of 2.0.
                        aKitTotalHours = aKitTotalHours + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitVisualLast").Value Then
                            aKitTotalHoursAftVis = aKitTotalHoursAftVis + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitMechanicalLast").Value Then
                            aKitTotalHoursAftMec = aKitTotalHoursAftMec + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitserviceLast").Value Then
                            aKitTotalHoursAftSer = aKitTotalHoursAftSer + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                    End If
                End If
            End If
            ' Fourth second-stage slot, same type text.
            If DiveKitDataGridView.CurrentRow.Cells("DiveKit2ndStageRegulator04").Value = True Then
                If aKitType = "Regulator(2nd)" Then
                    ' For example, with second stage 4 selected, only dives that tick slot 04 with
                    ' number 4 pass here, whatever the other slots hold.
                    If DiveKitNumberDataGridView.CurrentRow.Cells("DiveKit2ndStageRegulator04").Value = aKitIDNumber Then
                        aDiveBottomDateTime1 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime01").Value
                        aDiveBottomDateTime2 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime02").Value
                        aDiveBottomDateTime3 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime03").Value
                        aDiveBottomTime1 = aDiveBottomDateTime1.TimeOfDay
                        aDiveBottomTime2 = aDiveBottomDateTime2.TimeOfDay
                        aDiveBottomTime3 = aDiveBottomDateTime3.TimeOfDay
                        ' For example, a dive of 00:20, 00:20 and 00:00 adds 40 minutes through
                        ' this slot, shown as a rise of 0.7.
                        aKitTotalHours = aKitTotalHours + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitVisualLast").Value Then
                            aKitTotalHoursAftVis = aKitTotalHoursAftVis + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitMechanicalLast").Value Then
                            aKitTotalHoursAftMec = aKitTotalHoursAftMec + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitserviceLast").Value Then
                            aKitTotalHoursAftSer = aKitTotalHoursAftSer + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                    End If
                End If
            End If
            ' Fifth and last second-stage slot, same type text.
            If DiveKitDataGridView.CurrentRow.Cells("DiveKit2ndStageRegulator05").Value = True Then
                If aKitType = "Regulator(2nd)" Then
                    ' This is the last slot tested on each dive. After it the navigator moves on,
                    ' and no later step can add to this dive's contribution.
                    If DiveKitNumberDataGridView.CurrentRow.Cells("DiveKit2ndStageRegulator05").Value = aKitIDNumber Then
                        aDiveBottomDateTime1 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime01").Value
                        aDiveBottomDateTime2 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime02").Value
                        aDiveBottomDateTime3 = DiveProfileDataGridView.CurrentRow.Cells("DiveProfileBottomTime03").Value
                        aDiveBottomTime1 = aDiveBottomDateTime1.TimeOfDay
                        aDiveBottomTime2 = aDiveBottomDateTime2.TimeOfDay
                        aDiveBottomTime3 = aDiveBottomDateTime3.TimeOfDay
                        ' For example, a second stage recorded in slots 04 and 05 on a dive of
                        ' 01:00 gains two hours from that dive.
                        aKitTotalHours = aKitTotalHours + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitVisualLast").Value Then
                            aKitTotalHoursAftVis = aKitTotalHoursAftVis + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitMechanicalLast").Value Then
                            aKitTotalHoursAftMec = aKitTotalHoursAftMec + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                        ' This is the final date test of the pass. A second stage serviced after
                        ' this dive's date gains nothing here from this slot.
                        If DiveSiteDataGridView.CurrentRow.Cells("DiveDate").Value > KitDetailsDataGridView.CurrentRow.Cells("KitserviceLast").Value Then
                            aKitTotalHoursAftSer = aKitTotalHoursAftSer + aDiveBottomTime1 + aDiveBottomTime2 + aDiveBottomTime3
                        End If
                    End If
                End If
            End If
            ' Moving the navigator is the only step that changes which dive the next pass reads.
            ' It must stay the last step of the loop body and run on every pass, whether or not
            ' anything matched. On the last dive the navigator's next button is disabled, and
            ' PerformClick on a disabled item does nothing. So an extra pass would read the same
            ' dive again and add its times a second time. When the loop ends the navigator is left
            ' on the last dive visited, not on the row the user had selected before the
            ' calculation.
            DiveSiteBindingNavigator.MoveNextItem.PerformClick()
        Next aRowNumber
        ' TotalHours includes whole days, so a total of 1 day 3 hours shows as 27.0 rather than 3.
        ' The "0.0" format rounds to one decimal place. For example, 2 hours 20 minutes is 2.333
        ' hours and shows as 2.3.
        Form1.KitHoursSinceVisInsLabel.Text = Format(aKitTotalHoursAftVis.TotalHours, "0.0")
        ' For example, a since-mechanical span of 4 hours 10 minutes is 4.1667 hours and shows as
        ' 4.2. A span of zero shows as 0.0.
        Form1.KitHoursSinceMecInsLabel.Text = Format(aKitTotalHoursAftMec.TotalHours, "0.0")
        ' For example, a since-service span of 45 minutes shows as 0.8 and one of 5 minutes shows
        ' as 0.1. A label of 0.0 can therefore still stand for up to just under three minutes of
        ' counted time.
        Form1.KitHoursSinceSerInsLabel.Text = Format(aKitTotalHoursAftSer.TotalHours, "0.0")
        ' All four labels are written only after the loop finishes. An exception partway through
        ' the walk leaves every label showing its earlier figure, not a part-built total.
        Form1.KitTotalDivedHoursLabel.Text = Format(aKitTotalHours.TotalHours, "0.0")

    End Sub

End Module
