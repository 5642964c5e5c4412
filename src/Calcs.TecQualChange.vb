Partial Module Calcs


    ''' <summary>
    ''' Brings all fifteen technical-qualification rows on Form1 into line with their checkboxes.
    ''' Each row is a checkbox, a label, a date picker and a notes text box, numbered 01 to 15 in
    ''' the control names. The method keeps no state of its own and only reads the current controls,
    ''' so calling it again gives the same result.
    ''' </summary>
    Public Sub TecQualChange()


        Dim defaultcolor As Color

        ' Styling and enabling depend only on Checked. Visibility is decided separately below, so
        ' a hidden row still gets its enabled state and colours set and looks right if it is shown
        ' later.
        If Form1.TecQualCheckBox01.Checked = True Then
            ' The date and notes fields are editable only while the qualification is ticked.
            ' Unticking disables them but leaves their values alone, so ticking again brings the
            ' earlier entries back.
            Form1.TecQualDateTimePicker01.Enabled = True
            ' The notes box is switched by the same Checked value as the date picker, so the two
            ' fields are always enabled or disabled as a pair and neither can be editable on its
            ' own.
            Form1.TecQualTextBox01.Enabled = True
            ' The checkbox and its label always get the same colour and font together, so the pair
            ' reads as one item. If the style changes, change both.
            Form1.TecQualCheckBox01.ForeColor = Color.Green
            Form1.TecQualLabel01.ForeColor = Color.Green
            ' New Font takes its size in points, so a ticked caption is 9-point Arial Bold, one
            ' point larger than the unticked 8-point font. Each assignment builds its own Font
            ' object, so the checkbox and the label hold separate instances of equal style.
            Form1.TecQualCheckBox01.Font = New Font("Arial", 9, FontStyle.Bold)
            Form1.TecQualLabel01.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            ' Unticked rows fall back to the smaller regular font in dark violet. This keeps the
            ' caption readable while marking the qualification as not held.
            Form1.TecQualDateTimePicker01.Enabled = False
            Form1.TecQualTextBox01.Enabled = False
            ' The Else is taken whenever Checked is False. If a checkbox were set to three states,
            ' Indeterminate reports Checked as True in WinForms, so that state would get the green
            ' ticked styling and not this branch.
            Form1.TecQualCheckBox01.ForeColor = Color.DarkViolet
            Form1.TecQualLabel01.ForeColor = Color.DarkViolet
            ' Family, size and style are set together in both branches, so toggling a row always
            ' swaps the whole font and never leaves a mix such as Arial in regular weight. If a
            ' named family is not installed, GDI+ substitutes a default family rather than
            ' failing.
            Form1.TecQualCheckBox01.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            Form1.TecQualLabel01.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)

        End If
        ' A caption of "0" marks an unused slot. Such a row is hidden as a whole, all four
        ' controls together, so no loose date or notes field is left on the page.
        If Form1.TecQualCheckBox01.Text = "0" Or Form1.TecQualCheckBox01.Text = "" Then
            ' Besides "0", an empty caption also hides the row. Under Visual Basic string equality
            ' a caption of Nothing compares equal to "", so an unset caption counts as unused too.
            Form1.TecQualCheckBox01.Visible = False
            ' The test is an exact comparison: captions such as " 0", "00" or "O" do not match,
            ' and such a row stays visible.
            Form1.TecQualDateTimePicker01.Visible = False
            ' Only the checkbox caption decides. The label's own text is never examined, so a
            ' label is hidden with its row even if it holds text.
            Form1.TecQualLabel01.Visible = False
            Form1.TecQualTextBox01.Visible = False
        Else
            ' Visibility is set in both branches, so a row that was hidden earlier is shown again
            ' once its caption is no longer "0". Without this Else, a row hidden once would stay
            ' hidden for good.
            Form1.TecQualCheckBox01.Visible = True
            ' In WinForms a control set to visible still stays hidden while its container is
            ' hidden, so this shows the row only when the area around it is itself shown.
            Form1.TecQualDateTimePicker01.Visible = True
            Form1.TecQualLabel01.Visible = True
            Form1.TecQualTextBox01.Visible = True
        End If


        ' Rows 02 to 15 repeat the row 01 logic with their own numbered controls and the same
        ' colours, fonts and hiding rule. A change to one row has to be made in all fifteen to
        ' keep the page consistent.
        If Form1.TecQualCheckBox02.Checked = True Then
            ' Worked example: row 02 ticked with caption "0". The first If enables the date and
            ' notes fields and applies green 9-point bold; the second If then hides all four
            ' controls. The ticked styling is kept and shows once the caption changes and this
            ' method runs again.
            Form1.TecQualDateTimePicker02.Enabled = True
            Form1.TecQualTextBox02.Enabled = True
            Form1.TecQualCheckBox02.ForeColor = Color.Green
            Form1.TecQualLabel02.ForeColor = Color.Green
            Form1.TecQualCheckBox02.Font = New Font("Arial", 9, FontStyle.Bold)
            Form1.TecQualLabel02.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            ' Worked example: row 02 unticked, with a non-empty caption other than "0". This
            ' branch disables the date and notes fields and sets dark violet 8-point regular. The
            ' caption test then fails, so all four controls are shown: the row can be ticked, but
            ' no date or note can be entered until this method runs again.
            Form1.TecQualDateTimePicker02.Enabled = False
            Form1.TecQualTextBox02.Enabled = False
            Form1.TecQualCheckBox02.ForeColor = Color.DarkViolet
            Form1.TecQualLabel02.ForeColor = Color.DarkViolet
            Form1.TecQualCheckBox02.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            Form1.TecQualLabel02.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)


        End If
        ' Within a row the Checked test writes Enabled, colours and fonts, and the caption test
        ' writes only Visible. Because the two Ifs touch separate properties, swapping them would
        ' give the same final state.
        If Form1.TecQualCheckBox02.Text = "0" Or Form1.TecQualCheckBox02.Text = "" Then
            Form1.TecQualCheckBox02.Visible = False
            Form1.TecQualDateTimePicker02.Visible = False
            Form1.TecQualLabel02.Visible = False
            Form1.TecQualTextBox02.Visible = False
        Else
            Form1.TecQualCheckBox02.Visible = True
            Form1.TecQualDateTimePicker02.Visible = True
            Form1.TecQualLabel02.Visible = True
            Form1.TecQualTextBox02.Visible = True
        End If


        ' Each block reads and writes only controls carrying its own number, so rows never affect
        ' one another and the blocks could run in any order with the same result.
        If Form1.TecQualCheckBox03.Checked = True Then
            Form1.TecQualDateTimePicker03.Enabled = True
            Form1.TecQualTextBox03.Enabled = True
            Form1.TecQualCheckBox03.ForeColor = Color.Green
            Form1.TecQualLabel03.ForeColor = Color.Green
            Form1.TecQualCheckBox03.Font = New Font("Arial", 9, FontStyle.Bold)
            Form1.TecQualLabel03.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            ' A disabled DateTimePicker cannot be focused or opened, so no date can be picked for
            ' an unticked row. Its current Value can still be read by code.
            Form1.TecQualDateTimePicker03.Enabled = False
            Form1.TecQualTextBox03.Enabled = False
            Form1.TecQualCheckBox03.ForeColor = Color.DarkViolet
            Form1.TecQualLabel03.ForeColor = Color.DarkViolet
            Form1.TecQualCheckBox03.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            Form1.TecQualLabel03.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)


        End If
        ' Hidden controls cannot take focus or clicks, so an unused slot is out of reach from both
        ' the mouse and the keyboard.
        If Form1.TecQualCheckBox03.Text = "0" Or Form1.TecQualCheckBox03.Text = "" Then
            Form1.TecQualCheckBox03.Visible = False
            Form1.TecQualDateTimePicker03.Visible = False
            Form1.TecQualLabel03.Visible = False
            Form1.TecQualTextBox03.Visible = False
        Else
            Form1.TecQualCheckBox03.Visible = True
            Form1.TecQualDateTimePicker03.Visible = True
            Form1.TecQualLabel03.Visible = True
            Form1.TecQualTextBox03.Visible = True
        End If


        ' Worked example: row 04 ticked with a real caption. Styling takes the first branch and
        ' visibility takes the Else: date and notes are enabled, the row is green and bold, and
        ' all four controls are shown. This is the only combination in which a row's date and
        ' notes can be edited.
        If Form1.TecQualCheckBox04.Checked = True Then
            Form1.TecQualDateTimePicker04.Enabled = True
            Form1.TecQualTextBox04.Enabled = True
            Form1.TecQualCheckBox04.ForeColor = Color.Green
            Form1.TecQualLabel04.ForeColor = Color.Green
            Form1.TecQualCheckBox04.Font = New Font("Arial", 9, FontStyle.Bold)
            Form1.TecQualLabel04.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            Form1.TecQualDateTimePicker04.Enabled = False
            ' A disabled TextBox keeps its Text, and other code can still read or change it. Only
            ' input from the user is blocked.
            Form1.TecQualTextBox04.Enabled = False
            Form1.TecQualCheckBox04.ForeColor = Color.DarkViolet
            Form1.TecQualLabel04.ForeColor = Color.DarkViolet
            Form1.TecQualCheckBox04.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            Form1.TecQualLabel04.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)


        End If
        ' Hiding sets Visible only. Enabled, colours and fonts stay as the styling block above
        ' left them.
        If Form1.TecQualCheckBox04.Text = "0" Or Form1.TecQualCheckBox04.Text = "" Then
            Form1.TecQualCheckBox04.Visible = False
            Form1.TecQualDateTimePicker04.Visible = False
            Form1.TecQualLabel04.Visible = False
            Form1.TecQualTextBox04.Visible = False
        Else
            Form1.TecQualCheckBox04.Visible = True
            Form1.TecQualDateTimePicker04.Visible = True
            Form1.TecQualLabel04.Visible = True
            Form1.TecQualTextBox04.Visible = True
        End If


        ' The checkbox itself is never disabled here, only its date and notes fields, so a visible
        ' row can always be ticked or unticked by the user.
        If Form1.TecQualCheckBox05.Checked = True Then
            Form1.TecQualDateTimePicker05.Enabled = True
            Form1.TecQualTextBox05.Enabled = True
            Form1.TecQualCheckBox05.ForeColor = Color.Green
            Form1.TecQualLabel05.ForeColor = Color.Green
            Form1.TecQualCheckBox05.Font = New Font("Arial", 9, FontStyle.Bold)
            Form1.TecQualLabel05.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            Form1.TecQualDateTimePicker05.Enabled = False
            Form1.TecQualTextBox05.Enabled = False
            Form1.TecQualCheckBox05.ForeColor = Color.DarkViolet
            Form1.TecQualLabel05.ForeColor = Color.DarkViolet
            Form1.TecQualCheckBox05.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            Form1.TecQualLabel05.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        End If


        ' Worked example: row 05 unticked with caption "". It gets the disabled, dark violet
        ' styling and is then hidden. Nothing here clears its date or notes, so those values
        ' survive while the row is hidden.
        If Form1.TecQualCheckBox05.Text = "0" Or Form1.TecQualCheckBox05.Text = "" Then
            Form1.TecQualCheckBox05.Visible = False
            Form1.TecQualDateTimePicker05.Visible = False
            Form1.TecQualLabel05.Visible = False
            Form1.TecQualTextBox05.Visible = False
        Else
            Form1.TecQualCheckBox05.Visible = True
            Form1.TecQualDateTimePicker05.Visible = True
            Form1.TecQualLabel05.Visible = True
            Form1.TecQualTextBox05.Visible = True
        End If


        ' Nothing in this method hooks control events, so ticking a box does not run this code by
        ' itself. The row's fields and colours catch up only when TecQualChange is called again.
        If Form1.TecQualCheckBox06.Checked = True Then
            Form1.TecQualDateTimePicker06.Enabled = True
            Form1.TecQualTextBox06.Enabled = True
            Form1.TecQualCheckBox06.ForeColor = Color.Green
            Form1.TecQualLabel06.ForeColor = Color.Green
            Form1.TecQualCheckBox06.Font = New Font("Arial", 9, FontStyle.Bold)
            Form1.TecQualLabel06.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            Form1.TecQualDateTimePicker06.Enabled = False
            Form1.TecQualTextBox06.Enabled = False
            Form1.TecQualCheckBox06.ForeColor = Color.DarkViolet
            Form1.TecQualLabel06.ForeColor = Color.DarkViolet
            Form1.TecQualCheckBox06.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            Form1.TecQualLabel06.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        End If


        ' A hidden checkbox keeps its Checked value, so hiding a row does not untick it, and the
        ' styling above is still taken from that value.
        If Form1.TecQualCheckBox06.Text = "0" Or Form1.TecQualCheckBox06.Text = "" Then
            Form1.TecQualCheckBox06.Visible = False
            Form1.TecQualDateTimePicker06.Visible = False
            Form1.TecQualLabel06.Visible = False
            Form1.TecQualTextBox06.Visible = False
        Else
            Form1.TecQualCheckBox06.Visible = True
            Form1.TecQualDateTimePicker06.Visible = True
            Form1.TecQualLabel06.Visible = True
            Form1.TecQualTextBox06.Visible = True
        End If

        ' The control names are resolved at compile time, so renaming or removing any numbered
        ' control on Form1 stops this module from compiling until the matching lines here are
        ' changed too.
        If Form1.TecQualCheckBox07.Checked = True Then
            Form1.TecQualDateTimePicker07.Enabled = True
            Form1.TecQualTextBox07.Enabled = True
            Form1.TecQualCheckBox07.ForeColor = Color.Green
            Form1.TecQualLabel07.ForeColor = Color.Green
            Form1.TecQualCheckBox07.Font = New Font("Arial", 9, FontStyle.Bold)
            Form1.TecQualLabel07.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            Form1.TecQualDateTimePicker07.Enabled = False
            Form1.TecQualTextBox07.Enabled = False
            Form1.TecQualCheckBox07.ForeColor = Color.DarkViolet
            Form1.TecQualLabel07.ForeColor = Color.DarkViolet
            Form1.TecQualCheckBox07.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            Form1.TecQualLabel07.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)


        End If
        ' Visibility is set on each of the four controls one by one, not on a shared container, so
        ' every row needs all four assignments. Leaving one out would leave that control showing
        ' alone.
        If Form1.TecQualCheckBox07.Text = "0" Or Form1.TecQualCheckBox07.Text = "" Then
            Form1.TecQualCheckBox07.Visible = False
            Form1.TecQualDateTimePicker07.Visible = False
            Form1.TecQualLabel07.Visible = False
            Form1.TecQualTextBox07.Visible = False
        Else
            Form1.TecQualCheckBox07.Visible = True
            Form1.TecQualDateTimePicker07.Visible = True
            Form1.TecQualLabel07.Visible = True
            Form1.TecQualTextBox07.Visible = True
        End If

        ' Green and DarkViolet are fixed named colours, not system colours, so they do not follow
        ' the Windows colour scheme or a high-contrast setting.
        If Form1.TecQualCheckBox08.Checked = True Then
            Form1.TecQualDateTimePicker08.Enabled = True
            Form1.TecQualTextBox08.Enabled = True
            Form1.TecQualCheckBox08.ForeColor = Color.Green
            Form1.TecQualLabel08.ForeColor = Color.Green
            Form1.TecQualCheckBox08.Font = New Font("Arial", 9, FontStyle.Bold)
            Form1.TecQualLabel08.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            Form1.TecQualDateTimePicker08.Enabled = False
            Form1.TecQualTextBox08.Enabled = False
            Form1.TecQualCheckBox08.ForeColor = Color.DarkViolet
            Form1.TecQualLabel08.ForeColor = Color.DarkViolet
            Form1.TecQualCheckBox08.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            Form1.TecQualLabel08.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)


        End If
        ' The Text read here is the caption shown beside the box, so whatever sets the captions
        ' also decides which rows appear on the page.
        If Form1.TecQualCheckBox08.Text = "0" Or Form1.TecQualCheckBox08.Text = "" Then
            Form1.TecQualCheckBox08.Visible = False
            Form1.TecQualDateTimePicker08.Visible = False
            Form1.TecQualLabel08.Visible = False
            Form1.TecQualTextBox08.Visible = False
        Else
            Form1.TecQualCheckBox08.Visible = True
            Form1.TecQualDateTimePicker08.Visible = True
            Form1.TecQualLabel08.Visible = True
            Form1.TecQualTextBox08.Visible = True
        End If


        ' Setting a property to the value it already holds leaves the control looking the same, so
        ' running this method on an unchanged form changes nothing visible.
        If Form1.TecQualCheckBox09.Checked = True Then
            Form1.TecQualDateTimePicker09.Enabled = True
            Form1.TecQualTextBox09.Enabled = True
            Form1.TecQualCheckBox09.ForeColor = Color.Green
            Form1.TecQualLabel09.ForeColor = Color.Green
            Form1.TecQualCheckBox09.Font = New Font("Arial", 9, FontStyle.Bold)
            Form1.TecQualLabel09.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            Form1.TecQualDateTimePicker09.Enabled = False
            Form1.TecQualTextBox09.Enabled = False
            Form1.TecQualCheckBox09.ForeColor = Color.DarkViolet
            Form1.TecQualLabel09.ForeColor = Color.DarkViolet
            Form1.TecQualCheckBox09.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            Form1.TecQualLabel09.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)

        End If


        ' Worked example: row 09 ticked with caption "0". It is styled as held, then hidden, so a
        ' ticked qualification can sit in a slot that the page does not show.
        If Form1.TecQualCheckBox09.Text = "0" Or Form1.TecQualCheckBox09.Text = "" Then
            Form1.TecQualCheckBox09.Visible = False
            Form1.TecQualDateTimePicker09.Visible = False
            Form1.TecQualLabel09.Visible = False
            Form1.TecQualTextBox09.Visible = False
        Else
            Form1.TecQualCheckBox09.Visible = True
            Form1.TecQualDateTimePicker09.Visible = True
            Form1.TecQualLabel09.Visible = True
            Form1.TecQualTextBox09.Visible = True
        End If


        If Form1.TecQualCheckBox10.Checked = True Then
            Form1.TecQualDateTimePicker10.Enabled = True
            Form1.TecQualTextBox10.Enabled = True
            Form1.TecQualCheckBox10.ForeColor = Color.Green
            Form1.TecQualLabel10.ForeColor = Color.Green
            Form1.TecQualCheckBox10.Font = New Font("Arial", 9, FontStyle.Bold)
            Form1.TecQualLabel10.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            Form1.TecQualDateTimePicker10.Enabled = False
            Form1.TecQualTextBox10.Enabled = False
            Form1.TecQualCheckBox10.ForeColor = Color.DarkViolet
            Form1.TecQualLabel10.ForeColor = Color.DarkViolet
            Form1.TecQualCheckBox10.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            Form1.TecQualLabel10.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)


        End If
        ' Or in Visual Basic evaluates both comparisons. With two plain reads of Text this does
        ' not change the result, and either match hides the row.
        If Form1.TecQualCheckBox10.Text = "0" Or Form1.TecQualCheckBox10.Text = "" Then
            Form1.TecQualCheckBox10.Visible = False
            Form1.TecQualDateTimePicker10.Visible = False
            Form1.TecQualLabel10.Visible = False
            Form1.TecQualTextBox10.Visible = False
        Else
            Form1.TecQualCheckBox10.Visible = True
            Form1.TecQualDateTimePicker10.Visible = True
            Form1.TecQualLabel10.Visible = True
            Form1.TecQualTextBox10.Visible = True
        End If


        ' Worked example: with only rows 01 and 11 ticked, exactly those two rows are enabled and
        ' green and the other thirteen are dark violet with locked fields. Rows are not counted or
        ' renumbered at run time.
        If Form1.TecQualCheckBox11.Checked = True Then
            Form1.TecQualDateTimePicker11.Enabled = True
            Form1.TecQualTextBox11.Enabled = True
            Form1.TecQualCheckBox11.ForeColor = Color.Green
            Form1.TecQualLabel11.ForeColor = Color.Green
            Form1.TecQualCheckBox11.Font = New Font("Arial", 9, FontStyle.Bold)
            Form1.TecQualLabel11.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            Form1.TecQualDateTimePicker11.Enabled = False
            Form1.TecQualTextBox11.Enabled = False
            Form1.TecQualCheckBox11.ForeColor = Color.DarkViolet
            Form1.TecQualLabel11.ForeColor = Color.DarkViolet
            Form1.TecQualCheckBox11.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            Form1.TecQualLabel11.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)


        End If
        ' Text is read fresh on each call, so a caption changed from "0" to a real name makes the
        ' row appear on the next call, and changing it back hides the row again.
        If Form1.TecQualCheckBox11.Text = "0" Or Form1.TecQualCheckBox11.Text = "" Then
            Form1.TecQualCheckBox11.Visible = False
            Form1.TecQualDateTimePicker11.Visible = False
            Form1.TecQualLabel11.Visible = False
            Form1.TecQualTextBox11.Visible = False
        Else
            Form1.TecQualCheckBox11.Visible = True
            Form1.TecQualDateTimePicker11.Visible = True
            Form1.TecQualLabel11.Visible = True
            Form1.TecQualTextBox11.Visible = True
        End If


        ' Both branches write the same six properties, so every row leaves this block in one of
        ' exactly two styles, ticked or unticked, and no row keeps a style set elsewhere.
        If Form1.TecQualCheckBox12.Checked = True Then
            Form1.TecQualDateTimePicker12.Enabled = True
            Form1.TecQualTextBox12.Enabled = True
            Form1.TecQualCheckBox12.ForeColor = Color.Green
            Form1.TecQualLabel12.ForeColor = Color.Green
            Form1.TecQualCheckBox12.Font = New Font("Arial", 9, FontStyle.Bold)
            Form1.TecQualLabel12.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            Form1.TecQualDateTimePicker12.Enabled = False
            Form1.TecQualTextBox12.Enabled = False
            Form1.TecQualCheckBox12.ForeColor = Color.DarkViolet
            Form1.TecQualLabel12.ForeColor = Color.DarkViolet
            Form1.TecQualCheckBox12.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            Form1.TecQualLabel12.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)


        End If
        If Form1.TecQualCheckBox12.Text = "0" Or Form1.TecQualCheckBox12.Text = "" Then
            Form1.TecQualCheckBox12.Visible = False
            Form1.TecQualDateTimePicker12.Visible = False
            Form1.TecQualLabel12.Visible = False
            Form1.TecQualTextBox12.Visible = False
        Else
            Form1.TecQualCheckBox12.Visible = True
            Form1.TecQualDateTimePicker12.Visible = True
            Form1.TecQualLabel12.Visible = True
            Form1.TecQualTextBox12.Visible = True
        End If


        ' Any ForeColor or Font given to these controls in the designer is overwritten on each
        ' call, so a style change has to be made in this method rather than on the form.
        If Form1.TecQualCheckBox13.Checked = True Then
            Form1.TecQualDateTimePicker13.Enabled = True
            Form1.TecQualTextBox13.Enabled = True
            Form1.TecQualCheckBox13.ForeColor = Color.Green
            Form1.TecQualLabel13.ForeColor = Color.Green
            Form1.TecQualCheckBox13.Font = New Font("Arial", 9, FontStyle.Bold)
            Form1.TecQualLabel13.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            Form1.TecQualDateTimePicker13.Enabled = False
            Form1.TecQualTextBox13.Enabled = False
            Form1.TecQualCheckBox13.ForeColor = Color.DarkViolet
            Form1.TecQualLabel13.ForeColor = Color.DarkViolet
            Form1.TecQualCheckBox13.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            Form1.TecQualLabel13.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)


        End If
        If Form1.TecQualCheckBox13.Text = "0" Or Form1.TecQualCheckBox13.Text = "" Then
            Form1.TecQualCheckBox13.Visible = False
            Form1.TecQualDateTimePicker13.Visible = False
            Form1.TecQualLabel13.Visible = False
            Form1.TecQualTextBox13.Visible = False
        Else
            Form1.TecQualCheckBox13.Visible = True
            Form1.TecQualDateTimePicker13.Visible = True
            Form1.TecQualLabel13.Visible = True
            Form1.TecQualTextBox13.Visible = True
        End If


        ' Worked example: row 14 unticked and then ticked, with a call after each change. The
        ' first call locks the fields and shows dark violet; the second unlocks them and shows
        ' green bold, with any date and notes still in place.
        If Form1.TecQualCheckBox14.Checked = True Then
            Form1.TecQualDateTimePicker14.Enabled = True
            Form1.TecQualTextBox14.Enabled = True
            Form1.TecQualCheckBox14.ForeColor = Color.Green
            Form1.TecQualLabel14.ForeColor = Color.Green
            Form1.TecQualCheckBox14.Font = New Font("Arial", 9, FontStyle.Bold)
            Form1.TecQualLabel14.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            Form1.TecQualDateTimePicker14.Enabled = False
            Form1.TecQualTextBox14.Enabled = False
            Form1.TecQualCheckBox14.ForeColor = Color.DarkViolet
            Form1.TecQualLabel14.ForeColor = Color.DarkViolet
            Form1.TecQualCheckBox14.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            Form1.TecQualLabel14.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)


        End If
        ' The caption test runs on every call whether or not the row is ticked, so a row's
        ' visibility never waits on its Checked state.
        If Form1.TecQualCheckBox14.Text = "0" Or Form1.TecQualCheckBox14.Text = "" Then
            Form1.TecQualCheckBox14.Visible = False
            Form1.TecQualDateTimePicker14.Visible = False
            Form1.TecQualLabel14.Visible = False
            Form1.TecQualTextBox14.Visible = False
        Else
            Form1.TecQualCheckBox14.Visible = True
            Form1.TecQualDateTimePicker14.Visible = True
            Form1.TecQualLabel14.Visible = True
            Form1.TecQualTextBox14.Visible = True

        End If


        ' Row 15 is the last. The count of fifteen is fixed by the numbered controls on Form1, so
        ' adding a qualification means adding controls and a matching block here.
        If Form1.TecQualCheckBox15.Checked = True Then
            ' Worked example: row 15 ticked with an empty caption. It is enabled and shown in
            ' green bold, then hidden by the empty-caption test, the same outcome as a caption of
            ' "0".
            Form1.TecQualDateTimePicker15.Enabled = True
            Form1.TecQualTextBox15.Enabled = True
            Form1.TecQualCheckBox15.ForeColor = Color.Green
            Form1.TecQualLabel15.ForeColor = Color.Green
            Form1.TecQualCheckBox15.Font = New Font("Arial", 9, FontStyle.Bold)
            Form1.TecQualLabel15.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            ' No value is returned and nothing else runs after the last block, so callers see the
            ' result only in the state of the controls on Form1.
            Form1.TecQualDateTimePicker15.Enabled = False
            Form1.TecQualTextBox15.Enabled = False
            Form1.TecQualCheckBox15.ForeColor = Color.DarkViolet
            Form1.TecQualLabel15.ForeColor = Color.DarkViolet
            Form1.TecQualCheckBox15.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            Form1.TecQualLabel15.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)


        End If
        ' The row 15 caption test is the last write in the method. Once it finishes, all fifteen
        ' rows carry both their styling and their visibility for the current captions and ticks.
        If Form1.TecQualCheckBox15.Text = "0" Or Form1.TecQualCheckBox15.Text = "" Then
            Form1.TecQualCheckBox15.Visible = False
            Form1.TecQualDateTimePicker15.Visible = False
            Form1.TecQualLabel15.Visible = False
            Form1.TecQualTextBox15.Visible = False
        Else
            Form1.TecQualCheckBox15.Visible = True
            Form1.TecQualDateTimePicker15.Visible = True
            Form1.TecQualLabel15.Visible = True
            Form1.TecQualTextBox15.Visible = True
        End If


    End Sub
End Module
