' Fills in the form's dive-kit selection with the user's default items, one equipment type at a
' time. For each type it sets the form's kit type text, sorts KitDetailsDataGridView by
' KitTotalDivedHours3 in descending order, and checks whether the leading row is flagged in
' KitPartOfDefaultKit. If it is, the routine reads that row's KitIDNumber, ticks the matching form
' control, shows the ID padded to three digits, and stores the ID in the matching column of the
' current DiveKitNumberDataGridView row. The second flashlight and the second-stage regulators
' scan rows beyond the leading one. Once every type is done, a chain of follow-up routines runs
' and two change flags are raised.
Imports System.Data.SqlServerCe

Partial Module Calcs

    ''' <summary>
    ''' Takes no arguments and returns nothing. All input comes from the two grids. All output goes
    ''' to Form1 controls, the current row of DiveKitNumberDataGridView, the shared variables
    ''' aDiveKitIDNumber, aRowNumber, aRowCount and aCount, and the two flags set at the end. Each
    ''' type block reads Rows(0) with no count check, so KitDetailsDataGridView must hold at least
    ''' one row after each type text is set. Asking for Rows(0) on a grid with no rows raises an
    ''' ArgumentOutOfRangeException.
    ''' </summary>
    Public Sub DoLoadDefaultKit()

        ' Names that start with a dot are members of Form1. KitDetailsDataGridView,
        ' DiveKitNumberDataGridView and the variables beginning with a have no dot, so they are
        ' resolved outside the With block rather than on the form.
        With Form1

            '***********************************************************
            'HOOD
            '***********************************************************

            .KitTypeComboBox.Text = "Hood"

            ' The sort comes after the type text is set, so row 0 is the row with the largest
            ' KitTotalDivedHours3 value among the rows the grid holds at that moment. Example:
            ' items with 120, 45 and 300 in that column come out as 300, 120, 45, and the 300-hour
            ' item is the only one the next test looks at.
            KitDetailsDataGridView.Sort(KitDetailsDataGridView.Columns("KitTotalDivedHours3"), System.ComponentModel.ListSortDirection.Descending)

            ' Only the leading row is tested. If the 300-hour item is not flagged but the 120-hour
            ' one is, no hood is chosen at all. The comparison works on the cell's Object value
            ' with late binding, so any cell value that compares equal to True passes.
            If KitDetailsDataGridView.Rows(0).Cells("KitPartOfDefaultKit").Value = True Then
                ' aDiveKitIDNumber is shared by every block. Each type that finds a default
                ' overwrites it, so it only holds this type's ID until the next block assigns it
                ' again.
                aDiveKitIDNumber = KitDetailsDataGridView.Rows(0).Cells("KitIDNumber").Value
                ' Checking is one-way. This routine sets Checked to True when a default is found
                ' and never sets it to False, so a type with no default keeps whatever state and
                ' caption its control already had.
                .HoodCheckBox.Checked = True
                ' For a numeric ID, the "000" pattern pads to at least three digits. ID 7 shows as
                ' "Hood 007" and 42 as "Hood 042", while 1234 stays "Hood 1234" because the
                ' pattern sets a minimum width, not a maximum.
                .HoodCheckBox.Text = "Hood " & Format(aDiveKitIDNumber, "000")
                ' The ID is copied into the dive grid only when DiveKitNumberDataGridView has two
                ' or more rows. With zero or one row, the form control is still updated but no
                ' grid cell is written.
                If DiveKitNumberDataGridView.RowCount > 1 Then
                    ' CurrentRow is whichever row the grid has current when this runs; this
                    ' routine does not move it. The intended row therefore has to be current
                    ' before the call. Each type writes a fixed column by name, here DiveKitHood.
                    DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitHood").Value = aDiveKitIDNumber
                End If
            End If

            '***********************************************************
            'MASK
            '***********************************************************


            .KitTypeComboBox.Text = "Mask"

            ' The sort is redone after the type text changes, so row 0 is read from a freshly
            ' sorted grid rather than from the order the hood block left behind.
            KitDetailsDataGridView.Sort(KitDetailsDataGridView.Columns("KitTotalDivedHours3"), System.ComponentModel.ListSortDirection.Descending)

            ' Mask maps to MaskCheckBox and column DiveKitMask. A default mask with ID 15 would be
            ' captioned "Mask 015".
            If KitDetailsDataGridView.Rows(0).Cells("KitPartOfDefaultKit").Value = True Then
                aDiveKitIDNumber = KitDetailsDataGridView.Rows(0).Cells("KitIDNumber").Value
                .MaskCheckBox.Checked = True
                .MaskCheckBox.Text = "Mask " & Format(aDiveKitIDNumber, "000")
                If DiveKitNumberDataGridView.RowCount > 1 Then
                    DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitMask").Value = aDiveKitIDNumber
                End If
            End If

            '***********************************************************
            'SNORKEL
            '***********************************************************

            .KitTypeComboBox.Text = "Snorkel"

            KitDetailsDataGridView.Sort(KitDetailsDataGridView.Columns("KitTotalDivedHours3"), System.ComponentModel.ListSortDirection.Descending)

            ' When the leading row's KitPartOfDefaultKit is not True, the whole block is skipped.
            ' The snorkel box, its caption and the DiveKitSnorkel cell all keep their previous
            ' values.
            If KitDetailsDataGridView.Rows(0).Cells("KitPartOfDefaultKit").Value = True Then
                aDiveKitIDNumber = KitDetailsDataGridView.Rows(0).Cells("KitIDNumber").Value
                .SnorkelCheckBox.Checked = True
                .SnorkelCheckBox.Text = "Snorkel " & Format(aDiveKitIDNumber, "000")
                If DiveKitNumberDataGridView.RowCount > 1 Then
                    DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitSnorkel").Value = aDiveKitIDNumber
                End If
            End If

            '***********************************************************
            'SUIT (Swim)
            '***********************************************************

            .KitTypeComboBox.Text = "Suit (Swim)"

            KitDetailsDataGridView.Sort(KitDetailsDataGridView.Columns("KitTotalDivedHours3"), System.ComponentModel.ListSortDirection.Descending)

            If KitDetailsDataGridView.Rows(0).Cells("KitPartOfDefaultKit").Value = True Then
                aDiveKitIDNumber = KitDetailsDataGridView.Rows(0).Cells("KitIDNumber").Value
                ' The five suit types use DiveSuitRadioButton1 to 5 in the order Swim, Half Wet,
                ' Full Wet, Semi-Dry, Dry. Their columns are DiveKitSwim, DiveKitHalfWet,
                ' DiveKitFullWet, DiveKitSemiDry and DiveKitDry.
                .DiveSuitRadioButton1.Checked = True
                .DiveSuitRadioButton1.Text = "Suit (Swim) " & Format(aDiveKitIDNumber, "000")
                If DiveKitNumberDataGridView.RowCount > 1 Then
                    DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitSwim").Value = aDiveKitIDNumber
                End If
            End If

            '***********************************************************
            'SUIT (Half Wet)
            '***********************************************************

            .KitTypeComboBox.Text = "Suit (Half Wet)"

            KitDetailsDataGridView.Sort(KitDetailsDataGridView.Columns("KitTotalDivedHours3"), System.ComponentModel.ListSortDirection.Descending)

            ' Each suit type is looked up on its own. With defaults for both Swim and Half Wet,
            ' both DiveKitSwim and DiveKitHalfWet receive an ID.
            If KitDetailsDataGridView.Rows(0).Cells("KitPartOfDefaultKit").Value = True Then
                aDiveKitIDNumber = KitDetailsDataGridView.Rows(0).Cells("KitIDNumber").Value
                .DiveSuitRadioButton2.Checked = True
                .DiveSuitRadioButton2.Text = "Suit (Half Wet) " & Format(aDiveKitIDNumber, "000")
                If DiveKitNumberDataGridView.RowCount > 1 Then
                    DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitHalfWet").Value = aDiveKitIDNumber
                End If
            End If

            '***********************************************************
            'SUIT (Full Wet)
            '***********************************************************

            .KitTypeComboBox.Text = "Suit (Full Wet)"

            KitDetailsDataGridView.Sort(KitDetailsDataGridView.Columns("KitTotalDivedHours3"), System.ComponentModel.ListSortDirection.Descending)

            If KitDetailsDataGridView.Rows(0).Cells("KitPartOfDefaultKit").Value = True Then
                aDiveKitIDNumber = KitDetailsDataGridView.Rows(0).Cells("KitIDNumber").Value
                .DiveSuitRadioButton3.Checked = True
                ' Caption example: a default full wet suit with ID 3 becomes "Suit (Full Wet)
                ' 003".
                .DiveSuitRadioButton3.Text = "Suit (Full Wet) " & Format(aDiveKitIDNumber, "000")
                If DiveKitNumberDataGridView.RowCount > 1 Then
                    DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitFullWet").Value = aDiveKitIDNumber
                End If
            End If

            '***********************************************************
            'SUIT (Semi-Dry)
            '***********************************************************

            .KitTypeComboBox.Text = "Suit (Semi-Dry)"

            KitDetailsDataGridView.Sort(KitDetailsDataGridView.Columns("KitTotalDivedHours3"), System.ComponentModel.ListSortDirection.Descending)

            If KitDetailsDataGridView.Rows(0).Cells("KitPartOfDefaultKit").Value = True Then
                aDiveKitIDNumber = KitDetailsDataGridView.Rows(0).Cells("KitIDNumber").Value
                .DiveSuitRadioButton4.Checked = True
                ' The semi-dry caption keeps the hyphen exactly as in the type text.
                .DiveSuitRadioButton4.Text = "Suit (Semi-Dry) " & Format(aDiveKitIDNumber, "000")
                If DiveKitNumberDataGridView.RowCount > 1 Then
                    DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitSemiDry").Value = aDiveKitIDNumber
                End If
            End If

            '***********************************************************
            'SUIT (Dry)
            '***********************************************************

            .KitTypeComboBox.Text = "Suit (Dry)"

            KitDetailsDataGridView.Sort(KitDetailsDataGridView.Columns("KitTotalDivedHours3"), System.ComponentModel.ListSortDirection.Descending)

            If KitDetailsDataGridView.Rows(0).Cells("KitPartOfDefaultKit").Value = True Then
                aDiveKitIDNumber = KitDetailsDataGridView.Rows(0).Cells("KitIDNumber").Value
                ' Radio buttons that share a parent and have AutoCheck on uncheck each other. When
                ' more than one suit type has a default, the one processed last stays checked on
                ' screen, though each still writes its own DiveKit column.
                .DiveSuitRadioButton5.Checked = True
                .DiveSuitRadioButton5.Text = "Suit (Dry) " & Format(aDiveKitIDNumber, "000")
                If DiveKitNumberDataGridView.RowCount > 1 Then
                    DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitDry").Value = aDiveKitIDNumber
                End If
            End If

            '***********************************************************
            'THERMALS
            '***********************************************************

            .KitTypeComboBox.Text = "Thermals"

            KitDetailsDataGridView.Sort(KitDetailsDataGridView.Columns("KitTotalDivedHours3"), System.ComponentModel.ListSortDirection.Descending)

            ' Thermals uses a checkbox rather than one of the suit radio buttons, so it can be
            ' ticked alongside any suit.
            If KitDetailsDataGridView.Rows(0).Cells("KitPartOfDefaultKit").Value = True Then
                aDiveKitIDNumber = KitDetailsDataGridView.Rows(0).Cells("KitIDNumber").Value
                .ThermalsCheckBox.Checked = True
                .ThermalsCheckBox.Text = "Thermals " & Format(aDiveKitIDNumber, "000")
                If DiveKitNumberDataGridView.RowCount > 1 Then
                    DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitThermals").Value = aDiveKitIDNumber
                End If
            End If

            '***********************************************************
            'COMPASS
            '***********************************************************

            .KitTypeComboBox.Text = "Compass"

            KitDetailsDataGridView.Sort(KitDetailsDataGridView.Columns("KitTotalDivedHours3"), System.ComponentModel.ListSortDirection.Descending)

            If KitDetailsDataGridView.Rows(0).Cells("KitPartOfDefaultKit").Value = True Then
                aDiveKitIDNumber = KitDetailsDataGridView.Rows(0).Cells("KitIDNumber").Value
                .DiveKitCheckBox1.Checked = True
                .DiveKitCheckBox1.Text = "Compass " & Format(aDiveKitIDNumber, "000")
                If DiveKitNumberDataGridView.RowCount > 1 Then
                    DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitCompass").Value = aDiveKitIDNumber
                End If
            End If

            '***********************************************************
            'GLOVES
            '***********************************************************

            .KitTypeComboBox.Text = "Gloves"

            KitDetailsDataGridView.Sort(KitDetailsDataGridView.Columns("KitTotalDivedHours3"), System.ComponentModel.ListSortDirection.Descending)

            If KitDetailsDataGridView.Rows(0).Cells("KitPartOfDefaultKit").Value = True Then
                aDiveKitIDNumber = KitDetailsDataGridView.Rows(0).Cells("KitIDNumber").Value
                ' Gloves and mittens are separate types with separate boxes and columns, so both
                ' can be ticked when each has its own default.
                .GlovesCheckBox.Checked = True
                .GlovesCheckBox.Text = "Gloves " & Format(aDiveKitIDNumber, "000")
                If DiveKitNumberDataGridView.RowCount > 1 Then
                    DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitGloves").Value = aDiveKitIDNumber
                End If
            End If

            '***********************************************************
            'MITTENS
            '***********************************************************

            .KitTypeComboBox.Text = "Mittens"

            KitDetailsDataGridView.Sort(KitDetailsDataGridView.Columns("KitTotalDivedHours3"), System.ComponentModel.ListSortDirection.Descending)

            If KitDetailsDataGridView.Rows(0).Cells("KitPartOfDefaultKit").Value = True Then
                aDiveKitIDNumber = KitDetailsDataGridView.Rows(0).Cells("KitIDNumber").Value
                ' Mittens writes DiveKitMittens. An ID of 210 is already three digits and shows as
                ' "Mittens 210".
                .MittensCheckBox.Checked = True
                .MittensCheckBox.Text = "Mittens " & Format(aDiveKitIDNumber, "000")
                If DiveKitNumberDataGridView.RowCount > 1 Then
                    DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitMittens").Value = aDiveKitIDNumber
                End If
            End If

            '***********************************************************
            'SPG
            '***********************************************************

            .KitTypeComboBox.Text = "SPG"

            KitDetailsDataGridView.Sort(KitDetailsDataGridView.Columns("KitTotalDivedHours3"), System.ComponentModel.ListSortDirection.Descending)

            If KitDetailsDataGridView.Rows(0).Cells("KitPartOfDefaultKit").Value = True Then
                aDiveKitIDNumber = KitDetailsDataGridView.Rows(0).Cells("KitIDNumber").Value
                ' SPG maps to SPGCheckBox and column DiveKitSPG, with the caption prefix "SPG ".
                .SPGCheckBox.Checked = True
                .SPGCheckBox.Text = "SPG " & Format(aDiveKitIDNumber, "000")
                If DiveKitNumberDataGridView.RowCount > 1 Then
                    DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitSPG").Value = aDiveKitIDNumber
                End If
            End If

            '***********************************************************
            'DIVING COMPUTER
            '***********************************************************

            .KitTypeComboBox.Text = "Computer"

            KitDetailsDataGridView.Sort(KitDetailsDataGridView.Columns("KitTotalDivedHours3"), System.ComponentModel.ListSortDirection.Descending)

            If KitDetailsDataGridView.Rows(0).Cells("KitPartOfDefaultKit").Value = True Then
                aDiveKitIDNumber = KitDetailsDataGridView.Rows(0).Cells("KitIDNumber").Value
                ' The type text is "Computer", the control is DiveKitCheckBox2 and the column is
                ' DiveKitComputer.
                .DiveKitCheckBox2.Checked = True
                .DiveKitCheckBox2.Text = "Computer " & Format(aDiveKitIDNumber, "000")
                If DiveKitNumberDataGridView.RowCount > 1 Then
                    DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitComputer").Value = aDiveKitIDNumber
                End If
            End If

            '***********************************************************
            'KNIFE
            '***********************************************************

            .KitTypeComboBox.Text = "Knife"

            KitDetailsDataGridView.Sort(KitDetailsDataGridView.Columns("KitTotalDivedHours3"), System.ComponentModel.ListSortDirection.Descending)

            If KitDetailsDataGridView.Rows(0).Cells("KitPartOfDefaultKit").Value = True Then
                aDiveKitIDNumber = KitDetailsDataGridView.Rows(0).Cells("KitIDNumber").Value
                ' Knife fills KnifeCheckBox and DiveKitKnife. The follow-up routines at the end
                ' are called after all blocks, so the knife state they see is the one set here.
                .KnifeCheckBox.Checked = True
                .KnifeCheckBox.Text = "Knife " & Format(aDiveKitIDNumber, "000")
                If DiveKitNumberDataGridView.RowCount > 1 Then
                    DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitKnife").Value = aDiveKitIDNumber
                End If
            End If

            '***********************************************************
            'BOOTS
            '***********************************************************

            .KitTypeComboBox.Text = "Boots"

            KitDetailsDataGridView.Sort(KitDetailsDataGridView.Columns("KitTotalDivedHours3"), System.ComponentModel.ListSortDirection.Descending)

            If KitDetailsDataGridView.Rows(0).Cells("KitPartOfDefaultKit").Value = True Then
                aDiveKitIDNumber = KitDetailsDataGridView.Rows(0).Cells("KitIDNumber").Value
                ' Boots and fins are checked independently. Each needs its own default item at the
                ' top of its sorted list.
                .BootsCheckBox.Checked = True
                .BootsCheckBox.Text = "Boots " & Format(aDiveKitIDNumber, "000")
                If DiveKitNumberDataGridView.RowCount > 1 Then
                    DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitBoots").Value = aDiveKitIDNumber
                End If
            End If

            '***********************************************************
            'FINS
            '***********************************************************

            .KitTypeComboBox.Text = "Fins"

            KitDetailsDataGridView.Sort(KitDetailsDataGridView.Columns("KitTotalDivedHours3"), System.ComponentModel.ListSortDirection.Descending)

            If KitDetailsDataGridView.Rows(0).Cells("KitPartOfDefaultKit").Value = True Then
                aDiveKitIDNumber = KitDetailsDataGridView.Rows(0).Cells("KitIDNumber").Value
                ' Fins writes DiveKitFins. With ID 1 the caption reads "Fins 001".
                .FinsCheckBox.Checked = True
                .FinsCheckBox.Text = "Fins " & Format(aDiveKitIDNumber, "000")
                If DiveKitNumberDataGridView.RowCount > 1 Then
                    DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitFins").Value = aDiveKitIDNumber
                End If
            End If

            '***********************************************************
            'BCD
            '***********************************************************

            .KitTypeComboBox.Text = "BCD"

            KitDetailsDataGridView.Sort(KitDetailsDataGridView.Columns("KitTotalDivedHours3"), System.ComponentModel.ListSortDirection.Descending)

            If KitDetailsDataGridView.Rows(0).Cells("KitPartOfDefaultKit").Value = True Then
                aDiveKitIDNumber = KitDetailsDataGridView.Rows(0).Cells("KitIDNumber").Value
                ' BCD fills BCDCheckBox and column DiveKitBCD. The shared variable is overwritten
                ' again by the next block.
                .BCDCheckBox.Checked = True
                .BCDCheckBox.Text = "BCD " & Format(aDiveKitIDNumber, "000")
                If DiveKitNumberDataGridView.RowCount > 1 Then
                    DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitBCD").Value = aDiveKitIDNumber
                End If
            End If

            '***********************************************************
            'TANK 01
            '***********************************************************

            .KitTypeComboBox.Text = "Tank"

            KitDetailsDataGridView.Sort(KitDetailsDataGridView.Columns("KitTotalDivedHours3"), System.ComponentModel.ListSortDirection.Descending)

            If KitDetailsDataGridView.Rows(0).Cells("KitPartOfDefaultKit").Value = True Then
                aDiveKitIDNumber = KitDetailsDataGridView.Rows(0).Cells("KitIDNumber").Value
                ' Besides the ID, the tank block copies two more cells from the same leading row:
                ' KitSize1 into PPMainSizeLabel1 and KitSize2 into MainTankWPTextBox1. Because
                ' both come from row 0, the label, the text box and the Tank(1) caption all
                ' describe one item.
                .PPMainSizeLabel1.Text = KitDetailsDataGridView.Rows(0).Cells("KitSize1").Value
                .MainTankWPTextBox1.Text = KitDetailsDataGridView.Rows(0).Cells("KitSize2").Value
                .MainTankCheckBox1.Checked = True
                ' Only the first tank slot is filled here. ID 3 gives the caption "Tank(1) 003"
                ' and goes into DiveKitTank01.
                .MainTankCheckBox1.Text = "Tank(1) " & Format(aDiveKitIDNumber, "000")
                If DiveKitNumberDataGridView.RowCount > 1 Then
                    DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitTank01").Value = aDiveKitIDNumber
                End If
            End If

            '***********************************************************
            'WEIGHTS
            '***********************************************************

            .KitTypeComboBox.Text = "Weights"

            KitDetailsDataGridView.Sort(KitDetailsDataGridView.Columns("KitTotalDivedHours3"), System.ComponentModel.ListSortDirection.Descending)

            If KitDetailsDataGridView.Rows(0).Cells("KitPartOfDefaultKit").Value = True Then
                aDiveKitIDNumber = KitDetailsDataGridView.Rows(0).Cells("KitIDNumber").Value
                ' KitSize3 from the leading row becomes the weight control's Text. The caption
                ' prefix is "Weight " even though the type text is "Weights".
                .WeightValueUpDown.Text = KitDetailsDataGridView.Rows(0).Cells("KitSize3").Value
                .WeightCheckBox.Checked = True
                .WeightCheckBox.Text = "Weight " & Format(aDiveKitIDNumber, "000")
                If DiveKitNumberDataGridView.RowCount > 1 Then
                    DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitWeights").Value = aDiveKitIDNumber
                End If
            End If

            '***********************************************************
            'BUOY
            '***********************************************************

            .KitTypeComboBox.Text = "Buoy"

            KitDetailsDataGridView.Sort(KitDetailsDataGridView.Columns("KitTotalDivedHours3"), System.ComponentModel.ListSortDirection.Descending)

            If KitDetailsDataGridView.Rows(0).Cells("KitPartOfDefaultKit").Value = True Then
                aDiveKitIDNumber = KitDetailsDataGridView.Rows(0).Cells("KitIDNumber").Value
                ' Buoy is shown on DiveKitCheckBox6 but stored in the column DiveKitMarkerBuoy, so
                ' the column name and the type text differ.
                .DiveKitCheckBox6.Checked = True
                .DiveKitCheckBox6.Text = "Buoy " & Format(aDiveKitIDNumber, "000")
                If DiveKitNumberDataGridView.RowCount > 1 Then
                    DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitMarkerBuoy").Value = aDiveKitIDNumber
                End If
            End If

            '***********************************************************
            'TORCH 01
            '***********************************************************

            .KitTypeComboBox.Text = "Flashlight"

            KitDetailsDataGridView.Sort(KitDetailsDataGridView.Columns("KitTotalDivedHours3"), System.ComponentModel.ListSortDirection.Descending)

            If KitDetailsDataGridView.Rows(0).Cells("KitPartOfDefaultKit").Value = True Then
                aDiveKitIDNumber = KitDetailsDataGridView.Rows(0).Cells("KitIDNumber").Value
                ' The Flashlight type feeds two slots. This block takes the leading row for the
                ' first slot (DiveKitCheckBox4, column DiveKitTorch01), and the next block reuses
                ' the same type text and ordering for the second slot.
                .DiveKitCheckBox4.Checked = True
                .DiveKitCheckBox4.Text = "Flashlight " & Format(aDiveKitIDNumber, "000")
                If DiveKitNumberDataGridView.RowCount > 1 Then
                    DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitTorch01").Value = aDiveKitIDNumber
                End If
            End If

            '***********************************************************
            'TORCH 02
            '***********************************************************

            .KitTypeComboBox.Text = "Flashlight"

            ' The type text is the same as for the first torch. Row 0 belongs to the first torch,
            ' so the scan starts at row 1 and takes the first default found there, which is the
            ' second default flashlight in dived-hours order.
            KitDetailsDataGridView.Sort(KitDetailsDataGridView.Columns("KitTotalDivedHours3"), System.ComponentModel.ListSortDirection.Descending)

            ' When the grid holds only row 0, the range 1 To 0 is empty and no second torch is
            ' set. The loop does not check whether row 0 was a default. With rows A (200 h, not
            ' default), B (150 h, default) and C (90 h, default), the first torch stays unset and
            ' B becomes the second torch.
            For aRowNumber = 1 To KitDetailsDataGridView.RowCount - 1
                ' IsNewRow is tested first and AndAlso short-circuits, so a placeholder row for
                ' new entries is never read for its default flag.
                If Not KitDetailsDataGridView.Rows(aRowNumber).IsNewRow AndAlso KitDetailsDataGridView.Rows(aRowNumber).Cells("KitPartOfDefaultKit").Value = True Then
                    aDiveKitIDNumber = KitDetailsDataGridView.Rows(aRowNumber).Cells("KitIDNumber").Value
                    .DiveKitCheckBox5.Checked = True
                    .DiveKitCheckBox5.Text = "Flashlight " & Format(aDiveKitIDNumber, "000")
                    If DiveKitNumberDataGridView.RowCount > 1 Then
                        DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitTorch02").Value = aDiveKitIDNumber
                    End If
                    ' Exit For stops at the first match, so at most one second torch is chosen.
                    ' With defaults at rows 2 and 4, only row 2 is used and DiveKitTorch02 gets
                    ' its ID.
                    Exit For
                End If
            Next

            '***********************************************************
            'REEL
            '***********************************************************

            .KitTypeComboBox.Text = "Reel"

            KitDetailsDataGridView.Sort(KitDetailsDataGridView.Columns("KitTotalDivedHours3"), System.ComponentModel.ListSortDirection.Descending)

            If KitDetailsDataGridView.Rows(0).Cells("KitPartOfDefaultKit").Value = True Then
                aDiveKitIDNumber = KitDetailsDataGridView.Rows(0).Cells("KitIDNumber").Value
                .DiveKitCheckBox7.Checked = True
                .DiveKitCheckBox7.Text = "Reel " & Format(aDiveKitIDNumber, "000")
                If DiveKitNumberDataGridView.RowCount > 1 Then
                    DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitReel").Value = aDiveKitIDNumber
                End If
            End If

            '***********************************************************
            'SPEARGUN
            '***********************************************************

            .KitTypeComboBox.Text = "Spear Gun"

            KitDetailsDataGridView.Sort(KitDetailsDataGridView.Columns("KitTotalDivedHours3"), System.ComponentModel.ListSortDirection.Descending)

            ' Spear Gun uses DiveKitCheckBox12 and the column DiveKitSpearGun. The type text has a
            ' space, but the column name does not.
            If KitDetailsDataGridView.Rows(0).Cells("KitPartOfDefaultKit").Value = True Then
                aDiveKitIDNumber = KitDetailsDataGridView.Rows(0).Cells("KitIDNumber").Value
                .DiveKitCheckBox12.Checked = True
                .DiveKitCheckBox12.Text = "Spear Gun " & Format(aDiveKitIDNumber, "000")
                If DiveKitNumberDataGridView.RowCount > 1 Then
                    DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitSpearGun").Value = aDiveKitIDNumber
                End If
            End If

            '***********************************************************
            'REG (1st)
            '***********************************************************

            .KitTypeComboBox.Text = "Regulator(1st)"

            KitDetailsDataGridView.Sort(KitDetailsDataGridView.Columns("KitTotalDivedHours3"), System.ComponentModel.ListSortDirection.Descending)

            If KitDetailsDataGridView.Rows(0).Cells("KitPartOfDefaultKit").Value = True Then
                aDiveKitIDNumber = KitDetailsDataGridView.Rows(0).Cells("KitIDNumber").Value
                .PriRegCheckBox1.Checked = True
                ' The regulator captions hold only the padded ID, with no type prefix; ID 9 shows
                ' as "009". The ID goes to DiveKit1stStageRegulator01.
                .PriRegCheckBox1.Text = Format(aDiveKitIDNumber, "000")
                If DiveKitNumberDataGridView.RowCount > 1 Then
                    DiveKitNumberDataGridView.CurrentRow.Cells("DiveKit1stStageRegulator01").Value = aDiveKitIDNumber
                End If
            End If

            '***********************************************************
            'REG (2nd)
            '***********************************************************

            .KitTypeComboBox.Text = "Regulator(2nd)"

            KitDetailsDataGridView.Sort(KitDetailsDataGridView.Columns("KitTotalDivedHours3"), System.ComponentModel.ListSortDirection.Descending)

            ' aRowCount is read after the sort, and aCount becomes the last row index the loop
            ' visits.
            aRowCount = KitDetailsDataGridView.RowCount

            ' With more than five rows the scan stops at index 4, so at most five regulators are
            ' considered, matching SecRegCheckBox1 to 5. With five rows or fewer the bound is
            ' RowCount minus 2, which leaves out the last row. For example, 6 rows give indexes 0
            ' to 4, 5 rows give 0 to 3, 3 rows give 0 and 1, and 1 row gives -1, so the loop does
            ' not run.
            If aRowCount > 5 Then
                aCount = 4
            Else
                aCount = aRowCount - 2
            End If

            For aRowNumber = 0 To aCount
                ' Unlike the single-item blocks, every visited row is tested on its own, so
                ' several second stages can be chosen and gaps can appear. If only rows 0 and 2
                ' are defaults, SecRegCheckBox1 and SecRegCheckBox3 are set and box 2 is left
                ' alone.
                If KitDetailsDataGridView.Rows(aRowNumber).Cells("KitPartOfDefaultKit").Value = True Then
                    aDiveKitIDNumber = KitDetailsDataGridView.Rows(aRowNumber).Cells("KitIDNumber").Value
                    ' The row's position in dived-hours order picks the slot. Row 0 fills
                    ' SecRegCheckBox1 and DiveKit2ndStageRegulator01, and so on up to row 4, which
                    ' fills box 5 and column 05. The loop bound keeps aRowNumber between 0 and 4,
                    ' so these five cases cover every index visited.
                    Select Case aRowNumber
                        Case 0
                            ' The second-stage boxes are also enabled here, which no other block
                            ' does. Enabling is one-way as well: nothing in this routine disables
                            ' them again.
                            .SecRegCheckBox1.Enabled = True
                            .SecRegCheckBox1.Checked = True
                            .SecRegCheckBox1.Text = Format(aDiveKitIDNumber, "000")
                            If DiveKitNumberDataGridView.RowCount > 1 Then
                                DiveKitNumberDataGridView.CurrentRow.Cells("DiveKit2ndStageRegulator01").Value = aDiveKitIDNumber
                            End If
                        Case 1
                            .SecRegCheckBox2.Enabled = True
                            .SecRegCheckBox2.Checked = True
                            .SecRegCheckBox2.Text = Format(aDiveKitIDNumber, "000")
                            If DiveKitNumberDataGridView.RowCount > 1 Then
                                DiveKitNumberDataGridView.CurrentRow.Cells("DiveKit2ndStageRegulator02").Value = aDiveKitIDNumber
                            End If
                        Case 2
                            .SecRegCheckBox3.Enabled = True
                            .SecRegCheckBox3.Checked = True
                            .SecRegCheckBox3.Text = Format(aDiveKitIDNumber, "000")
                            If DiveKitNumberDataGridView.RowCount > 1 Then
                                DiveKitNumberDataGridView.CurrentRow.Cells("DiveKit2ndStageRegulator03").Value = aDiveKitIDNumber
                            End If
                        Case 3
                            .SecRegCheckBox4.Enabled = True
                            .SecRegCheckBox4.Checked = True
                            .SecRegCheckBox4.Text = Format(aDiveKitIDNumber, "000")
                            If DiveKitNumberDataGridView.RowCount > 1 Then
                                DiveKitNumberDataGridView.CurrentRow.Cells("DiveKit2ndStageRegulator04").Value = aDiveKitIDNumber
                            End If
                        ' Case 4 is reached only when the grid has more than five rows, because
                        ' with five or fewer the bound stops at index 3 or below.
                        Case 4
                            .SecRegCheckBox5.Enabled = True
                            .SecRegCheckBox5.Checked = True
                            .SecRegCheckBox5.Text = Format(aDiveKitIDNumber, "000")
                            If DiveKitNumberDataGridView.RowCount > 1 Then
                                DiveKitNumberDataGridView.CurrentRow.Cells("DiveKit2ndStageRegulator05").Value = aDiveKitIDNumber
                            End If
                    End Select
                End If
            Next

            '***********************************************************
            'SLATE
            '***********************************************************

            .KitTypeComboBox.Text = "Slate"

            KitDetailsDataGridView.Sort(KitDetailsDataGridView.Columns("KitTotalDivedHours3"), System.ComponentModel.ListSortDirection.Descending)

            If KitDetailsDataGridView.Rows(0).Cells("KitPartOfDefaultKit").Value = True Then
                aDiveKitIDNumber = KitDetailsDataGridView.Rows(0).Cells("KitIDNumber").Value
                ' Slate uses DiveKitCheckBox9 and the column DiveKitSlate, following the same
                ' leading-row rule as the other single-item types.
                .DiveKitCheckBox9.Checked = True
                .DiveKitCheckBox9.Text = "Slate " & Format(aDiveKitIDNumber, "000")
                If DiveKitNumberDataGridView.RowCount > 1 Then
                    DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitSlate").Value = aDiveKitIDNumber
                End If
            End If

            '***********************************************************
            'CAMERA
            '***********************************************************

            .KitTypeComboBox.Text = "Camera"

            KitDetailsDataGridView.Sort(KitDetailsDataGridView.Columns("KitTotalDivedHours3"), System.ComponentModel.ListSortDirection.Descending)

            If KitDetailsDataGridView.Rows(0).Cells("KitPartOfDefaultKit").Value = True Then
                aDiveKitIDNumber = KitDetailsDataGridView.Rows(0).Cells("KitIDNumber").Value
                ' Camera and video are separate types, so a default camera and a default video
                ' item can both be recorded.
                .DiveKitCheckBox10.Checked = True
                .DiveKitCheckBox10.Text = "Camera " & Format(aDiveKitIDNumber, "000")
                If DiveKitNumberDataGridView.RowCount > 1 Then
                    DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitCamera").Value = aDiveKitIDNumber
                End If
            End If

            '***********************************************************
            'VIDEO
            '***********************************************************

            .KitTypeComboBox.Text = "Video"

            KitDetailsDataGridView.Sort(KitDetailsDataGridView.Columns("KitTotalDivedHours3"), System.ComponentModel.ListSortDirection.Descending)

            If KitDetailsDataGridView.Rows(0).Cells("KitPartOfDefaultKit").Value = True Then
                aDiveKitIDNumber = KitDetailsDataGridView.Rows(0).Cells("KitIDNumber").Value
                .DiveKitCheckBox11.Checked = True
                .DiveKitCheckBox11.Text = "Video " & Format(aDiveKitIDNumber, "000")
                If DiveKitNumberDataGridView.RowCount > 1 Then
                    DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitVideo").Value = aDiveKitIDNumber
                End If
            End If

            '***********************************************************
            'NET
            '***********************************************************

            .KitTypeComboBox.Text = "Net"

            KitDetailsDataGridView.Sort(KitDetailsDataGridView.Columns("KitTotalDivedHours3"), System.ComponentModel.ListSortDirection.Descending)

            If KitDetailsDataGridView.Rows(0).Cells("KitPartOfDefaultKit").Value = True Then
                aDiveKitIDNumber = KitDetailsDataGridView.Rows(0).Cells("KitIDNumber").Value
                ' Net fills DiveKitCheckBox8 and DiveKitNet, with an ID of 5 captioned "Net 005".
                .DiveKitCheckBox8.Checked = True
                .DiveKitCheckBox8.Text = "Net " & Format(aDiveKitIDNumber, "000")
                If DiveKitNumberDataGridView.RowCount > 1 Then
                    DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitNet").Value = aDiveKitIDNumber
                End If
            End If

            '***********************************************************
            'FLAG
            '***********************************************************

            .KitTypeComboBox.Text = "Flag"

            KitDetailsDataGridView.Sort(KitDetailsDataGridView.Columns("KitTotalDivedHours3"), System.ComponentModel.ListSortDirection.Descending)

            If KitDetailsDataGridView.Rows(0).Cells("KitPartOfDefaultKit").Value = True Then
                aDiveKitIDNumber = KitDetailsDataGridView.Rows(0).Cells("KitIDNumber").Value
                ' Flag uses DiveKitCheckBox15 and the column DiveKitFlag.
                .DiveKitCheckBox15.Checked = True
                .DiveKitCheckBox15.Text = "Flag " & Format(aDiveKitIDNumber, "000")
                If DiveKitNumberDataGridView.RowCount > 1 Then
                    DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitFlag").Value = aDiveKitIDNumber
                End If
            End If

            '***********************************************************
            'BUDDY LINE
            '***********************************************************

            .KitTypeComboBox.Text = "Buddy Line"

            KitDetailsDataGridView.Sort(KitDetailsDataGridView.Columns("KitTotalDivedHours3"), System.ComponentModel.ListSortDirection.Descending)

            If KitDetailsDataGridView.Rows(0).Cells("KitPartOfDefaultKit").Value = True Then
                aDiveKitIDNumber = KitDetailsDataGridView.Rows(0).Cells("KitIDNumber").Value
                ' Buddy Line writes the column DiveKitBuddyLine; the type text has a space, but
                ' the column name does not.
                .DiveKitCheckBox14.Checked = True
                .DiveKitCheckBox14.Text = "Buddy Line " & Format(aDiveKitIDNumber, "000")
                If DiveKitNumberDataGridView.RowCount > 1 Then
                    DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitBuddyLine").Value = aDiveKitIDNumber
                End If
            End If

            '***********************************************************
            'SCOOTER
            '***********************************************************

            .KitTypeComboBox.Text = "Scooter"

            KitDetailsDataGridView.Sort(KitDetailsDataGridView.Columns("KitTotalDivedHours3"), System.ComponentModel.ListSortDirection.Descending)

            If KitDetailsDataGridView.Rows(0).Cells("KitPartOfDefaultKit").Value = True Then
                aDiveKitIDNumber = KitDetailsDataGridView.Rows(0).Cells("KitIDNumber").Value
                ' Scooter fills DiveKitCheckBox13 and DiveKitScooter.
                .DiveKitCheckBox13.Checked = True
                .DiveKitCheckBox13.Text = "Scooter " & Format(aDiveKitIDNumber, "000")
                If DiveKitNumberDataGridView.RowCount > 1 Then
                    DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitScooter").Value = aDiveKitIDNumber
                End If
            End If

            '***********************************************************
            'FIRST AID
            '***********************************************************

            .KitTypeComboBox.Text = "First Aid"

            KitDetailsDataGridView.Sort(KitDetailsDataGridView.Columns("KitTotalDivedHours3"), System.ComponentModel.ListSortDirection.Descending)

            If KitDetailsDataGridView.Rows(0).Cells("KitPartOfDefaultKit").Value = True Then
                aDiveKitIDNumber = KitDetailsDataGridView.Rows(0).Cells("KitIDNumber").Value
                .DiveKitCheckBox16.Checked = True
                .DiveKitCheckBox16.Text = "First Aid " & Format(aDiveKitIDNumber, "000")
                If DiveKitNumberDataGridView.RowCount > 1 Then
                    ' The First Aid item's ID is stored in the column DiveKitCPRMask, so that
                    ' column holds whatever First Aid default is found.
                    DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitCPRMask").Value = aDiveKitIDNumber
                End If
            End If

            '***********************************************************
            'STROBE
            '***********************************************************

            .KitTypeComboBox.Text = "Strobe"

            KitDetailsDataGridView.Sort(KitDetailsDataGridView.Columns("KitTotalDivedHours3"), System.ComponentModel.ListSortDirection.Descending)

            If KitDetailsDataGridView.Rows(0).Cells("KitPartOfDefaultKit").Value = True Then
                aDiveKitIDNumber = KitDetailsDataGridView.Rows(0).Cells("KitIDNumber").Value
                ' Strobe is shown on DiveKitCheckBox3 and stored in DiveKitStrobe.
                .DiveKitCheckBox3.Checked = True
                .DiveKitCheckBox3.Text = "Strobe " & Format(aDiveKitIDNumber, "000")
                If DiveKitNumberDataGridView.RowCount > 1 Then
                    DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitStrobe").Value = aDiveKitIDNumber
                End If
            End If

            '***********************************************************
            'DEPTH GUAGE
            '***********************************************************

            .KitTypeComboBox.Text = "Depth Guage"

            KitDetailsDataGridView.Sort(KitDetailsDataGridView.Columns("KitTotalDivedHours3"), System.ComponentModel.ListSortDirection.Descending)

            If KitDetailsDataGridView.Rows(0).Cells("KitPartOfDefaultKit").Value = True Then
                aDiveKitIDNumber = KitDetailsDataGridView.Rows(0).Cells("KitIDNumber").Value
                ' The type text, the control and the column all use the spelling Guage as it
                ' stands, so any rename has to change all three together.
                .DepthGuageCheckBox.Checked = True
                .DepthGuageCheckBox.Text = "Depth Guage " & Format(aDiveKitIDNumber, "000")
                If DiveKitNumberDataGridView.RowCount > 1 Then
                    DiveKitNumberDataGridView.CurrentRow.Cells("DiveKitDepthGuage").Value = aDiveKitIDNumber
                End If
            End If

            ' These follow-up routines run only after every type block, so each sees the full set
            ' of controls this routine ticked. They run even when no type found a default.
            DoHead()
            DoSuit()
            DoHands()
            DoKnife()
            DoFeet()
            DoTankPannels()
            DoEnableDisableTankText()
            DoEnableDisableWeightsPannel()
            DoBCD()
            DoKitImages()
            ' Both flags are set to True unconditionally, even when no block found a default and
            ' no control or cell was changed.
            aDatabaseHasChanged = True
            aLogFileChanged = True
        End With
    End Sub
End Module
