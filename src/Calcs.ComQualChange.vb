Partial Module Calcs

    ''' <summary>
    ''' Re-applies the look of all fifteen commercial-qualification rows on the default Form1
    ''' instance. Each row is four controls sharing a two-digit suffix: check box, date picker,
    ''' label and text box. Every row is fully recomputed on each call, and nothing from an earlier
    ''' call is read back, so calling it again after any single change gives the same result.
    ''' Because it goes through the Visual Basic default form instance, a Form1 created separately
    ''' with New is not touched.
    ''' </summary>
    Public Sub ComQualChange()

        ' The tick only controls whether the date picker and text box can be used. The check box
        ' itself is never disabled here, so an unticked row can always be ticked again.
        If Form1.ComQualCheckBox01.Checked = True Then
            ' Checked is True for both the Checked and Indeterminate check states. A three-state
            ' box shown as indeterminate therefore opens its row for input just as a full tick
            ' does.
            Form1.ComQualDateTimePicker01.Enabled = True
            ' A disabled text box cannot take focus, so on unticked rows the Tab key passes over
            ' the text box and date picker and lands on the next enabled control.
            Form1.ComQualTextBox01.Enabled = True
            ' The label's colour and font follow the check box so the row reads as one unit. The
            ' ticked font is Arial 9 bold and the unticked one is Microsoft Sans Serif 8 regular,
            ' so the caption grows when ticked and the layout needs room for the wider text.
            Form1.ComQualCheckBox01.ForeColor = Color.Green
            ' Color.Green is RGB 0, 128, 0 and Color.DarkViolet is RGB 148, 0, 211. The two states
            ' therefore differ in hue as well as in font.
            Form1.ComQualLabel01.ForeColor = Color.Green
            ' The size argument is in points, the default unit of this Font constructor. At 96
            ' DPI, 9 points gives a 12 pixel em height (9 × 96 / 72), against about 10.7 pixels
            ' for the unticked 8 point font.
            Form1.ComQualCheckBox01.Font = New Font("Arial", 9, FontStyle.Bold)
            ' Every call creates two Font objects per row, one for the check box and one for the
            ' label, so thirty in all for the fifteen rows.
            Form1.ComQualLabel01.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            ' Setting Enabled to False does not clear the date or the text. Whatever was entered
            ' is kept and shows again when the box is re-ticked.
            Form1.ComQualDateTimePicker01.Enabled = False
            ' Enabled = False here only covers these two controls. If a container above them is
            ' also disabled, re-ticking the row still leaves them unusable, because their Enabled
            ' getter reads False while any parent is disabled.
            Form1.ComQualTextBox01.Enabled = False
            Form1.ComQualCheckBox01.ForeColor = Color.DarkViolet
            ' Only ForeColor and Font are written on the check box, never Checked or Text. Calling
            ' this method from that box's CheckedChanged or TextChanged handler therefore cannot
            ' raise those events again.
            Form1.ComQualLabel01.ForeColor = Color.DarkViolet
            ' With AutoSize on, the smaller regular font makes the check box and label shrink.
            ' Neighbouring controls anchored to them can appear to move when the row is toggled.
            Form1.ComQualCheckBox01.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            Form1.ComQualLabel01.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        End If
        ' Visibility is decided after the tick state and separately from it. Hiding a row does not
        ' untick it and does not reset its colours or fonts, so a hidden row keeps its Checked
        ' value. A caption of "0" hides the row. Visual Basic's Or evaluates both sides, but both
        ' are plain property reads, so their order does not matter.
        If Form1.ComQualCheckBox01.Text = "0" Or Form1.ComQualCheckBox01.Text = "" Then
            ' All four controls are hidden together, so a row is never left partly shown.
            Form1.ComQualCheckBox01.Visible = False
            ' WinForms moves keyboard focus off a control that is hidden. A row hidden while the
            ' user is typing in its text box takes the caret elsewhere.
            Form1.ComQualDateTimePicker01.Visible = False
            Form1.ComQualLabel01.Visible = False
            Form1.ComQualTextBox01.Visible = False
        Else
            ' This branch always sets all four controls visible again, so a row hidden on an
            ' earlier call returns once its caption changes.
            Form1.ComQualCheckBox01.Visible = True
            ' Visible = True sets only the control's own flag. If Form1 or a container holding the
            ' row is hidden, the row appears only when that parent is shown, and the getter reads
            ' False until then.
            Form1.ComQualDateTimePicker01.Visible = True
            Form1.ComQualLabel01.Visible = True
            Form1.ComQualTextBox01.Visible = True
        End If


        ' Rows 02 to 15 repeat the row 01 pattern with their own suffix. A change to one row's
        ' styling or visibility rule has to be copied into all fifteen blocks, or the rows will no
        ' longer look and behave alike.
        If Form1.ComQualCheckBox02.Checked = True Then
            ' Worked example: row 02 ticked with caption "Diver" takes this branch, so its date
            ' picker and text box accept input and its caption turns green Arial 9 bold. The
            ' caption is neither "0" nor "", so the next block shows all four controls.
            Form1.ComQualDateTimePicker02.Enabled = True
            Form1.ComQualTextBox02.Enabled = True
            Form1.ComQualCheckBox02.ForeColor = Color.Green
            Form1.ComQualLabel02.ForeColor = Color.Green
            Form1.ComQualCheckBox02.Font = New Font("Arial", 9, FontStyle.Bold)
            Form1.ComQualLabel02.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            ' Worked example: row 02 unticked with caption "" is disabled and DarkViolet here and
            ' then hidden by the next block. It stays that way until the caption or the tick
            ' changes and this method runs again.
            Form1.ComQualDateTimePicker02.Enabled = False
            Form1.ComQualTextBox02.Enabled = False
            Form1.ComQualCheckBox02.ForeColor = Color.DarkViolet
            Form1.ComQualLabel02.ForeColor = Color.DarkViolet
            Form1.ComQualCheckBox02.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            Form1.ComQualLabel02.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        End If
        ' VB's = on strings treats Nothing as equal to "", so a Nothing caption hides the row like
        ' an empty one. Text such as "00" or " 0" is no exact match and leaves the row shown.
        If Form1.ComQualCheckBox02.Text = "0" Or Form1.ComQualCheckBox02.Text = "" Then
            Form1.ComQualCheckBox02.Visible = False
            Form1.ComQualDateTimePicker02.Visible = False
            Form1.ComQualLabel02.Visible = False
            Form1.ComQualTextBox02.Visible = False
        Else
            ' The caption tested above is also the text drawn beside the check box. A row is
            ' therefore shown exactly when there is a caption other than "0" to display.
            Form1.ComQualCheckBox02.Visible = True
            Form1.ComQualDateTimePicker02.Visible = True
            Form1.ComQualLabel02.Visible = True
            Form1.ComQualTextBox02.Visible = True
        End If


        ' Every statement writes control properties directly, so this method must run on the
        ' thread that created Form1. A caller on a worker thread has to marshal the call through
        ' Form1.Invoke.
        If Form1.ComQualCheckBox03.Checked = True Then
            Form1.ComQualDateTimePicker03.Enabled = True
            Form1.ComQualTextBox03.Enabled = True
            Form1.ComQualCheckBox03.ForeColor = Color.Green
            Form1.ComQualLabel03.ForeColor = Color.Green
            Form1.ComQualCheckBox03.Font = New Font("Arial", 9, FontStyle.Bold)
            Form1.ComQualLabel03.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            Form1.ComQualDateTimePicker03.Enabled = False
            Form1.ComQualTextBox03.Enabled = False
            Form1.ComQualCheckBox03.ForeColor = Color.DarkViolet
            Form1.ComQualLabel03.ForeColor = Color.DarkViolet
            Form1.ComQualCheckBox03.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            Form1.ComQualLabel03.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        End If
        ' Hidden controls cannot take focus. Tab therefore skips all four controls of a hidden
        ' row, the check box included.
        If Form1.ComQualCheckBox03.Text = "0" Or Form1.ComQualCheckBox03.Text = "" Then
            Form1.ComQualCheckBox03.Visible = False
            Form1.ComQualDateTimePicker03.Visible = False
            Form1.ComQualLabel03.Visible = False
            Form1.ComQualTextBox03.Visible = False
        Else
            Form1.ComQualCheckBox03.Visible = True
            Form1.ComQualDateTimePicker03.Visible = True
            Form1.ComQualLabel03.Visible = True
            Form1.ComQualTextBox03.Visible = True
        End If


        ' Each row costs ten property writes per call, six in the styling block and four in the
        ' visibility block. That is 150 writes across the fifteen rows, whatever their state.
        If Form1.ComQualCheckBox04.Checked = True Then
            Form1.ComQualDateTimePicker04.Enabled = True
            Form1.ComQualTextBox04.Enabled = True
            Form1.ComQualCheckBox04.ForeColor = Color.Green
            Form1.ComQualLabel04.ForeColor = Color.Green
            Form1.ComQualCheckBox04.Font = New Font("Arial", 9, FontStyle.Bold)
            Form1.ComQualLabel04.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            Form1.ComQualDateTimePicker04.Enabled = False
            Form1.ComQualTextBox04.Enabled = False
            Form1.ComQualCheckBox04.ForeColor = Color.DarkViolet
            Form1.ComQualLabel04.ForeColor = Color.DarkViolet
            Form1.ComQualCheckBox04.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            Form1.ComQualLabel04.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        End If
        ' Worked example: captions "1" and "A" leave row 04 shown, ticked or not. Only the exact
        ' captions "0" and "" hide it.
        If Form1.ComQualCheckBox04.Text = "0" Or Form1.ComQualCheckBox04.Text = "" Then
            Form1.ComQualCheckBox04.Visible = False
            Form1.ComQualDateTimePicker04.Visible = False
            Form1.ComQualLabel04.Visible = False
            Form1.ComQualTextBox04.Visible = False
        Else
            Form1.ComQualCheckBox04.Visible = True
            Form1.ComQualDateTimePicker04.Visible = True
            Form1.ComQualLabel04.Visible = True
            Form1.ComQualTextBox04.Visible = True
        End If


        ' ComQualLabel05's own Text is never read. A label caption of "0" therefore does not hide
        ' the row; only the check box caption decides.
        If Form1.ComQualCheckBox05.Checked = True Then
            Form1.ComQualDateTimePicker05.Enabled = True
            Form1.ComQualTextBox05.Enabled = True
            Form1.ComQualCheckBox05.ForeColor = Color.Green
            Form1.ComQualLabel05.ForeColor = Color.Green
            Form1.ComQualCheckBox05.Font = New Font("Arial", 9, FontStyle.Bold)
            Form1.ComQualLabel05.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            Form1.ComQualDateTimePicker05.Enabled = False
            Form1.ComQualTextBox05.Enabled = False
            Form1.ComQualCheckBox05.ForeColor = Color.DarkViolet
            Form1.ComQualLabel05.ForeColor = Color.DarkViolet
            Form1.ComQualCheckBox05.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            Form1.ComQualLabel05.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        End If
        ' Row 05's blocks read and write only controls with the 05 suffix. The row can be moved or
        ' changed without affecting any other row's result.
        If Form1.ComQualCheckBox05.Text = "0" Or Form1.ComQualCheckBox05.Text = "" Then
            Form1.ComQualCheckBox05.Visible = False
            Form1.ComQualDateTimePicker05.Visible = False
            Form1.ComQualLabel05.Visible = False
            Form1.ComQualTextBox05.Visible = False
        Else
            Form1.ComQualCheckBox05.Visible = True
            Form1.ComQualDateTimePicker05.Visible = True
            Form1.ComQualLabel05.Visible = True
            Form1.ComQualTextBox05.Visible = True
        End If


        ' Worked example: row 06 is ticked, then unticked, and the method runs again. The date
        ' picker and text box lose input, the check box and label swap green Arial 9 bold for
        ' DarkViolet Microsoft Sans Serif 8, and the row stays shown or hidden because its caption
        ' did not change.
        If Form1.ComQualCheckBox06.Checked = True Then
            Form1.ComQualDateTimePicker06.Enabled = True
            Form1.ComQualTextBox06.Enabled = True
            Form1.ComQualCheckBox06.ForeColor = Color.Green
            Form1.ComQualLabel06.ForeColor = Color.Green
            Form1.ComQualCheckBox06.Font = New Font("Arial", 9, FontStyle.Bold)
            Form1.ComQualLabel06.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            Form1.ComQualDateTimePicker06.Enabled = False
            Form1.ComQualTextBox06.Enabled = False
            Form1.ComQualCheckBox06.ForeColor = Color.DarkViolet
            Form1.ComQualLabel06.ForeColor = Color.DarkViolet
            Form1.ComQualCheckBox06.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            Form1.ComQualLabel06.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        End If
        ' Worked example: a hidden row 06 whose caption becomes "Surface" is shown again on the
        ' next call, with whatever styling its current tick gives it.
        If Form1.ComQualCheckBox06.Text = "0" Or Form1.ComQualCheckBox06.Text = "" Then
            Form1.ComQualCheckBox06.Visible = False
            Form1.ComQualDateTimePicker06.Visible = False
            Form1.ComQualLabel06.Visible = False
            Form1.ComQualTextBox06.Visible = False
        Else
            Form1.ComQualCheckBox06.Visible = True
            Form1.ComQualDateTimePicker06.Visible = True
            Form1.ComQualLabel06.Visible = True
            Form1.ComQualTextBox06.Visible = True
        End If


        ' Nothing in this styling block reads the text box or date picker. Data a user entered
        ' therefore never affects a row's colour, font or enabled state.
        If Form1.ComQualCheckBox07.Checked = True Then
            Form1.ComQualDateTimePicker07.Enabled = True
            Form1.ComQualTextBox07.Enabled = True
            Form1.ComQualCheckBox07.ForeColor = Color.Green
            Form1.ComQualLabel07.ForeColor = Color.Green
            Form1.ComQualCheckBox07.Font = New Font("Arial", 9, FontStyle.Bold)
            Form1.ComQualLabel07.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            Form1.ComQualDateTimePicker07.Enabled = False
            Form1.ComQualTextBox07.Enabled = False
            Form1.ComQualCheckBox07.ForeColor = Color.DarkViolet
            Form1.ComQualLabel07.ForeColor = Color.DarkViolet
            Form1.ComQualCheckBox07.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            Form1.ComQualLabel07.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        End If
        ' Visibility is assigned even when unchanged, so every call sets 60 Visible flags, four
        ' for each of the fifteen rows.
        If Form1.ComQualCheckBox07.Text = "0" Or Form1.ComQualCheckBox07.Text = "" Then
            Form1.ComQualCheckBox07.Visible = False
            Form1.ComQualDateTimePicker07.Visible = False
            Form1.ComQualLabel07.Visible = False
            Form1.ComQualTextBox07.Visible = False
        Else
            Form1.ComQualCheckBox07.Visible = True
            Form1.ComQualDateTimePicker07.Visible = True
            Form1.ComQualLabel07.Visible = True
            Form1.ComQualTextBox07.Visible = True
        End If


        ' Only the picker's Enabled flag is touched. Its Value is neither read nor set by this
        ' method.
        If Form1.ComQualCheckBox08.Checked = True Then
            Form1.ComQualDateTimePicker08.Enabled = True
            Form1.ComQualTextBox08.Enabled = True
            Form1.ComQualCheckBox08.ForeColor = Color.Green
            Form1.ComQualLabel08.ForeColor = Color.Green
            Form1.ComQualCheckBox08.Font = New Font("Arial", 9, FontStyle.Bold)
            Form1.ComQualLabel08.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            Form1.ComQualDateTimePicker08.Enabled = False
            Form1.ComQualTextBox08.Enabled = False
            Form1.ComQualCheckBox08.ForeColor = Color.DarkViolet
            Form1.ComQualLabel08.ForeColor = Color.DarkViolet
            Form1.ComQualCheckBox08.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            Form1.ComQualLabel08.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        End If
        ' Hiding row 08 leaves its controls on Form1 with their values. Other code can still read
        ' them while the row is out of view.
        If Form1.ComQualCheckBox08.Text = "0" Or Form1.ComQualCheckBox08.Text = "" Then
            Form1.ComQualCheckBox08.Visible = False
            Form1.ComQualDateTimePicker08.Visible = False
            Form1.ComQualLabel08.Visible = False
            Form1.ComQualTextBox08.Visible = False
        Else
            Form1.ComQualCheckBox08.Visible = True
            Form1.ComQualDateTimePicker08.Visible = True
            Form1.ComQualLabel08.Visible = True
            Form1.ComQualTextBox08.Visible = True
        End If


        ' Each row ends in one of four states from two inputs: ticked or not, and hidden or shown.
        ' Row 09 ticked with caption "0" ends enabled and green but hidden.
        If Form1.ComQualCheckBox09.Checked = True Then
            Form1.ComQualDateTimePicker09.Enabled = True
            Form1.ComQualTextBox09.Enabled = True
            Form1.ComQualCheckBox09.ForeColor = Color.Green
            Form1.ComQualLabel09.ForeColor = Color.Green
            Form1.ComQualCheckBox09.Font = New Font("Arial", 9, FontStyle.Bold)
            Form1.ComQualLabel09.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            Form1.ComQualDateTimePicker09.Enabled = False
            Form1.ComQualTextBox09.Enabled = False
            Form1.ComQualCheckBox09.ForeColor = Color.DarkViolet
            Form1.ComQualLabel09.ForeColor = Color.DarkViolet
            Form1.ComQualCheckBox09.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            Form1.ComQualLabel09.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        End If
        ' Row 09's visibility depends on CheckBox09.Text alone. Neither the picker's date nor the
        ' text box contents can show or hide the row.
        If Form1.ComQualCheckBox09.Text = "0" Or Form1.ComQualCheckBox09.Text = "" Then
            Form1.ComQualCheckBox09.Visible = False
            Form1.ComQualDateTimePicker09.Visible = False
            Form1.ComQualLabel09.Visible = False
            Form1.ComQualTextBox09.Visible = False
        Else
            Form1.ComQualCheckBox09.Visible = True
            Form1.ComQualDateTimePicker09.Visible = True
            Form1.ComQualLabel09.Visible = True
            Form1.ComQualTextBox09.Visible = True
        End If


        ' Worked example: row 10 unticked with caption "Offshore" is disabled and DarkViolet but
        ' still shown. The user sees the entry and can tick it to open its date and text fields.
        If Form1.ComQualCheckBox10.Checked = True Then
            Form1.ComQualDateTimePicker10.Enabled = True
            Form1.ComQualTextBox10.Enabled = True
            Form1.ComQualCheckBox10.ForeColor = Color.Green
            Form1.ComQualLabel10.ForeColor = Color.Green
            Form1.ComQualCheckBox10.Font = New Font("Arial", 9, FontStyle.Bold)
            Form1.ComQualLabel10.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            Form1.ComQualDateTimePicker10.Enabled = False
            Form1.ComQualTextBox10.Enabled = False
            Form1.ComQualCheckBox10.ForeColor = Color.DarkViolet
            Form1.ComQualLabel10.ForeColor = Color.DarkViolet
            Form1.ComQualCheckBox10.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            Form1.ComQualLabel10.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        End If
        ' This test runs on every call, so a caption changed elsewhere since the last call is
        ' picked up here even when the call was caused by a tick.
        If Form1.ComQualCheckBox10.Text = "0" Or Form1.ComQualCheckBox10.Text = "" Then
            Form1.ComQualCheckBox10.Visible = False
            Form1.ComQualDateTimePicker10.Visible = False
            Form1.ComQualLabel10.Visible = False
            Form1.ComQualTextBox10.Visible = False
        Else
            Form1.ComQualCheckBox10.Visible = True
            Form1.ComQualDateTimePicker10.Visible = True
            Form1.ComQualLabel10.Visible = True
            Form1.ComQualTextBox10.Visible = True
        End If


        ' Row 11 takes both of its decisions from ComQualCheckBox11 alone. A suffix slip in any
        ' name below would make that control follow another row while still sitting in row 11.
        If Form1.ComQualCheckBox11.Checked = True Then
            Form1.ComQualDateTimePicker11.Enabled = True
            Form1.ComQualTextBox11.Enabled = True
            Form1.ComQualCheckBox11.ForeColor = Color.Green
            Form1.ComQualLabel11.ForeColor = Color.Green
            Form1.ComQualCheckBox11.Font = New Font("Arial", 9, FontStyle.Bold)
            Form1.ComQualLabel11.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            Form1.ComQualDateTimePicker11.Enabled = False
            Form1.ComQualTextBox11.Enabled = False
            Form1.ComQualCheckBox11.ForeColor = Color.DarkViolet
            Form1.ComQualLabel11.ForeColor = Color.DarkViolet
            Form1.ComQualCheckBox11.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            Form1.ComQualLabel11.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        End If
        ' Worked example: row 11 with caption "0 " (trailing space) is no exact match for "0", so
        ' it stays shown.
        If Form1.ComQualCheckBox11.Text = "0" Or Form1.ComQualCheckBox11.Text = "" Then
            Form1.ComQualCheckBox11.Visible = False
            Form1.ComQualDateTimePicker11.Visible = False
            Form1.ComQualLabel11.Visible = False
            Form1.ComQualTextBox11.Visible = False
        Else
            Form1.ComQualCheckBox11.Visible = True
            Form1.ComQualDateTimePicker11.Visible = True
            Form1.ComQualLabel11.Visible = True
            Form1.ComQualTextBox11.Visible = True
        End If


        ' Assigning Font raises FontChanged and can relayout the row, even when the new font
        ' matches the one already in place.
        If Form1.ComQualCheckBox12.Checked = True Then
            Form1.ComQualDateTimePicker12.Enabled = True
            Form1.ComQualTextBox12.Enabled = True
            Form1.ComQualCheckBox12.ForeColor = Color.Green
            Form1.ComQualLabel12.ForeColor = Color.Green
            Form1.ComQualCheckBox12.Font = New Font("Arial", 9, FontStyle.Bold)
            Form1.ComQualLabel12.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            Form1.ComQualDateTimePicker12.Enabled = False
            Form1.ComQualTextBox12.Enabled = False
            Form1.ComQualCheckBox12.ForeColor = Color.DarkViolet
            Form1.ComQualLabel12.ForeColor = Color.DarkViolet
            Form1.ComQualCheckBox12.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            Form1.ComQualLabel12.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        End If
        ' The test compares the whole caption string. A caption that merely starts or ends with
        ' "0", such as "10", keeps row 12 shown.
        If Form1.ComQualCheckBox12.Text = "0" Or Form1.ComQualCheckBox12.Text = "" Then
            Form1.ComQualCheckBox12.Visible = False
            Form1.ComQualDateTimePicker12.Visible = False
            Form1.ComQualLabel12.Visible = False
            Form1.ComQualTextBox12.Visible = False
        Else
            Form1.ComQualCheckBox12.Visible = True
            Form1.ComQualDateTimePicker12.Visible = True
            Form1.ComQualLabel12.Visible = True
            Form1.ComQualTextBox12.Visible = True
        End If


        ' Worked example: row 13 in a three-state box left indeterminate counts as ticked, so it
        ' is enabled and drawn green Arial 9 bold.
        If Form1.ComQualCheckBox13.Checked = True Then
            Form1.ComQualDateTimePicker13.Enabled = True
            Form1.ComQualTextBox13.Enabled = True
            Form1.ComQualCheckBox13.ForeColor = Color.Green
            Form1.ComQualLabel13.ForeColor = Color.Green
            Form1.ComQualCheckBox13.Font = New Font("Arial", 9, FontStyle.Bold)
            Form1.ComQualLabel13.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            Form1.ComQualDateTimePicker13.Enabled = False
            Form1.ComQualTextBox13.Enabled = False
            Form1.ComQualCheckBox13.ForeColor = Color.DarkViolet
            Form1.ComQualLabel13.ForeColor = Color.DarkViolet
            Form1.ComQualCheckBox13.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            Form1.ComQualLabel13.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        End If
        ' Row 13 is handled between rows 12 and 14. No row reads another row's controls, so this
        ' order does not change the outcome.
        If Form1.ComQualCheckBox13.Text = "0" Or Form1.ComQualCheckBox13.Text = "" Then
            Form1.ComQualCheckBox13.Visible = False
            Form1.ComQualDateTimePicker13.Visible = False
            Form1.ComQualLabel13.Visible = False
            Form1.ComQualTextBox13.Visible = False
        Else
            Form1.ComQualCheckBox13.Visible = True
            Form1.ComQualDateTimePicker13.Visible = True
            Form1.ComQualLabel13.Visible = True
            Form1.ComQualTextBox13.Visible = True
        End If


        ' Worked example: row 14 ticked with caption "Supervisor" ends enabled, green and shown.
        ' With the tick cleared on the next call, it ends disabled, DarkViolet and still shown.
        If Form1.ComQualCheckBox14.Checked = True Then
            Form1.ComQualDateTimePicker14.Enabled = True
            Form1.ComQualTextBox14.Enabled = True
            Form1.ComQualCheckBox14.ForeColor = Color.Green
            Form1.ComQualLabel14.ForeColor = Color.Green
            Form1.ComQualCheckBox14.Font = New Font("Arial", 9, FontStyle.Bold)
            Form1.ComQualLabel14.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            Form1.ComQualDateTimePicker14.Enabled = False
            Form1.ComQualTextBox14.Enabled = False
            Form1.ComQualCheckBox14.ForeColor = Color.DarkViolet
            Form1.ComQualLabel14.ForeColor = Color.DarkViolet
            Form1.ComQualCheckBox14.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            Form1.ComQualLabel14.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        End If
        ' Bold Arial 9 is wider than regular Microsoft Sans Serif 8. A ticked row 14 caption that
        ' fits when unticked may need more room once it becomes visible in its ticked style.
        If Form1.ComQualCheckBox14.Text = "0" Or Form1.ComQualCheckBox14.Text = "" Then
            Form1.ComQualCheckBox14.Visible = False
            Form1.ComQualDateTimePicker14.Visible = False
            Form1.ComQualLabel14.Visible = False
            Form1.ComQualTextBox14.Visible = False
        Else
            Form1.ComQualCheckBox14.Visible = True
            Form1.ComQualDateTimePicker14.Visible = True
            Form1.ComQualLabel14.Visible = True
            Form1.ComQualTextBox14.Visible = True
        End If


        ' Row 15 is the last row handled, and the styling below assigns the same colours and fonts
        ' as every earlier row, so all fifteen rows match in each state.
        If Form1.ComQualCheckBox15.Checked = True Then
            Form1.ComQualDateTimePicker15.Enabled = True
            Form1.ComQualTextBox15.Enabled = True
            Form1.ComQualCheckBox15.ForeColor = Color.Green
            Form1.ComQualLabel15.ForeColor = Color.Green
            Form1.ComQualCheckBox15.Font = New Font("Arial", 9, FontStyle.Bold)
            Form1.ComQualLabel15.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            Form1.ComQualDateTimePicker15.Enabled = False
            Form1.ComQualTextBox15.Enabled = False
            Form1.ComQualCheckBox15.ForeColor = Color.DarkViolet
            Form1.ComQualLabel15.ForeColor = Color.DarkViolet
            Form1.ComQualCheckBox15.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            Form1.ComQualLabel15.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        End If
        ' The method returns right after this block. Every row's enabled state, colours, fonts and
        ' visibility then reflect only its current Checked value and caption.
        If Form1.ComQualCheckBox15.Text = "0" Or Form1.ComQualCheckBox15.Text = "" Then
            Form1.ComQualCheckBox15.Visible = False
            Form1.ComQualDateTimePicker15.Visible = False
            Form1.ComQualLabel15.Visible = False
            Form1.ComQualTextBox15.Visible = False
        Else
            Form1.ComQualCheckBox15.Visible = True
            Form1.ComQualDateTimePicker15.Visible = True
            Form1.ComQualLabel15.Visible = True
            Form1.ComQualTextBox15.Visible = True
        End If

    End Sub

End Module
