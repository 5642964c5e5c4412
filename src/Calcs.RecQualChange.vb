' Keeps fifteen numbered rows of Form1 controls in step with each row's check box. Each row has a
' check box, a date picker, a text box and a label. The routine walks rows 01 to 15 in a fixed
' order and makes two separate decisions for each one. The Checked value sets whether the picker
' and text box accept input and how the check box and label are coloured and styled. The check
' box's Text sets whether all four controls are shown. Nothing here is wired to events, so the
' display only matches the state at the last call, and the routine must be run again after any
' Checked or Text change.
Partial Module Calcs

    ''' <summary>
    ''' Returns nothing and works only through side effects on Form1 controls, with one copied block
    ''' pair per row instead of a loop, so a change to the styling or the hide rule has to be made
    ''' in all fifteen places. In every If, both branches assign the same set of properties. The
    ''' final look therefore depends only on the current Checked and Text values and not on what an
    ''' earlier call left behind, so calling it twice in a row gives the same result as calling it
    ''' once.
    ''' </summary>
    Public Sub RecQualChange()

        'test for and act on status of RecQual items

        If Form1.RecQualCheckBox01.Checked = True Then
            ' A checked row unlocks its date picker and text box for input. For example, with
            ' check box 01 checked, the picker and text box become editable and both the check box
            ' and label turn green in bold Arial 9.
            Form1.RecQualDateTimePicker01.Enabled = True
            Form1.RecQualTextBox01.Enabled = True
            Form1.RecQualCheckBox01.ForeColor = Color.Green
            Form1.RecQualLabel01.ForeColor = Color.Green
            ' Each control gets its own new Font object with the same family, size and style, so
            ' the checked look differs from the unchecked one in family, size and weight, not only
            ' in colour.
            Form1.RecQualCheckBox01.Font = New Font("Arial", 9, FontStyle.Bold)
            Form1.RecQualLabel01.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            ' Unchecking only disables the picker and text box; their current date and text are
            ' not cleared, so anything already entered is still there when the row is checked
            ' again.
            Form1.RecQualDateTimePicker01.Enabled = False
            Form1.RecQualTextBox01.Enabled = False
            Form1.RecQualCheckBox01.ForeColor = Color.DarkViolet
            Form1.RecQualLabel01.ForeColor = Color.DarkViolet
            ' The unchecked look is Microsoft Sans Serif 8 regular in dark violet, which the else
            ' branch of every row repeats so the two states stay visually distinct.
            Form1.RecQualCheckBox01.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            Form1.RecQualLabel01.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        End If

        ' The check box's Text acts as a show or hide flag for the whole row, independent of
        ' Checked. Only an exact "0" or an empty Text hides it, and in Visual Basic a Nothing
        ' string also compares equal to "". Values such as " 0", "00" or "0.0" do not match and
        ' leave the row visible. Or evaluates both comparisons, which is harmless here because
        ' both are plain string tests.
        If Form1.RecQualCheckBox01.Text = "0" Or Form1.RecQualCheckBox01.Text = "" Then
            ' Hiding leaves Checked, Enabled, colours and fonts as the block above set them, so a
            ' hidden row can still be checked and show as enabled once it is made visible again.
            Form1.RecQualCheckBox01.Visible = False
            Form1.RecQualDateTimePicker01.Visible = False
            Form1.RecQualLabel01.Visible = False
            Form1.RecQualTextBox01.Visible = False
        Else
            ' Any other Text shows all four controls together. In Windows Forms a control only
            ' appears on screen if its parent container is visible too.
            Form1.RecQualCheckBox01.Visible = True
            Form1.RecQualDateTimePicker01.Visible = True
            Form1.RecQualLabel01.Visible = True
            Form1.RecQualTextBox01.Visible = True
        End If


        ' Row 02 follows exactly the rules of row 01 but reads and writes only controls numbered
        ' 02. No row reads another row's controls, so the order in which rows are processed does
        ' not change the outcome.
        If Form1.RecQualCheckBox02.Checked = True Then
            Form1.RecQualDateTimePicker02.Enabled = True
            Form1.RecQualTextBox02.Enabled = True
            ' Green for checked and dark violet for unchecked are used on both the check box and
            ' its label, so a row's label always matches its box.
            Form1.RecQualCheckBox02.ForeColor = Color.Green
            Form1.RecQualLabel02.ForeColor = Color.Green
            Form1.RecQualCheckBox02.Font = New Font("Arial", 9, FontStyle.Bold)
            Form1.RecQualLabel02.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            Form1.RecQualDateTimePicker02.Enabled = False
            Form1.RecQualTextBox02.Enabled = False
            Form1.RecQualCheckBox02.ForeColor = Color.DarkViolet
            Form1.RecQualLabel02.ForeColor = Color.DarkViolet
            Form1.RecQualCheckBox02.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            Form1.RecQualLabel02.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        End If

        ' Worked case for row 02: if Checked is True and Text is "0", the block above enables the
        ' picker and text box and styles them green bold, and then this block hides all four
        ' controls. The row is enabled but not on screen.
        If Form1.RecQualCheckBox02.Text = "0" Or Form1.RecQualCheckBox02.Text = "" Then
            Form1.RecQualCheckBox02.Visible = False
            Form1.RecQualDateTimePicker02.Visible = False
            Form1.RecQualLabel02.Visible = False
            Form1.RecQualTextBox02.Visible = False
        Else
            Form1.RecQualCheckBox02.Visible = True
            Form1.RecQualDateTimePicker02.Visible = True
            Form1.RecQualLabel02.Visible = True
            Form1.RecQualTextBox02.Visible = True
        End If

        ' Row 03 applies the same Checked rule to its own picker, text box, label and check box.
        If Form1.RecQualCheckBox03.Checked = True Then
            Form1.RecQualDateTimePicker03.Enabled = True
            Form1.RecQualTextBox03.Enabled = True
            Form1.RecQualCheckBox03.ForeColor = Color.Green
            Form1.RecQualLabel03.ForeColor = Color.Green
            Form1.RecQualCheckBox03.Font = New Font("Arial", 9, FontStyle.Bold)
            Form1.RecQualLabel03.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            ' Unchecked row 03: the date picker keeps its selected value and the text box keeps
            ' its text while disabled, so code reading these values later still sees them.
            Form1.RecQualDateTimePicker03.Enabled = False
            Form1.RecQualTextBox03.Enabled = False
            Form1.RecQualCheckBox03.ForeColor = Color.DarkViolet
            Form1.RecQualLabel03.ForeColor = Color.DarkViolet
            Form1.RecQualCheckBox03.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            Form1.RecQualLabel03.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        End If

        ' Row 03 is hidden or shown by the same exact-match test on "0" and empty Text.
        If Form1.RecQualCheckBox03.Text = "0" Or Form1.RecQualCheckBox03.Text = "" Then
            Form1.RecQualCheckBox03.Visible = False
            Form1.RecQualDateTimePicker03.Visible = False
            Form1.RecQualLabel03.Visible = False
            Form1.RecQualTextBox03.Visible = False
        Else
            Form1.RecQualCheckBox03.Visible = True
            Form1.RecQualDateTimePicker03.Visible = True
            Form1.RecQualLabel03.Visible = True
            Form1.RecQualTextBox03.Visible = True
        End If

        ' Row 04 repeats the Checked rule; only the numeric suffix differs from the rows before
        ' it.
        If Form1.RecQualCheckBox04.Checked = True Then
            Form1.RecQualDateTimePicker04.Enabled = True
            Form1.RecQualTextBox04.Enabled = True
            Form1.RecQualCheckBox04.ForeColor = Color.Green
            Form1.RecQualLabel04.ForeColor = Color.Green
            Form1.RecQualCheckBox04.Font = New Font("Arial", 9, FontStyle.Bold)
            Form1.RecQualLabel04.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            Form1.RecQualDateTimePicker04.Enabled = False
            Form1.RecQualTextBox04.Enabled = False
            Form1.RecQualCheckBox04.ForeColor = Color.DarkViolet
            Form1.RecQualLabel04.ForeColor = Color.DarkViolet
            Form1.RecQualCheckBox04.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            Form1.RecQualLabel04.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        End If

        ' Row 04 visibility: a Text of "1" shows the four controls, and a Text of "" hides them,
        ' regardless of Checked.
        If Form1.RecQualCheckBox04.Text = "0" Or Form1.RecQualCheckBox04.Text = "" Then
            Form1.RecQualCheckBox04.Visible = False
            Form1.RecQualDateTimePicker04.Visible = False
            Form1.RecQualLabel04.Visible = False
            Form1.RecQualTextBox04.Visible = False
        Else
            Form1.RecQualCheckBox04.Visible = True
            Form1.RecQualDateTimePicker04.Visible = True
            Form1.RecQualLabel04.Visible = True
            Form1.RecQualTextBox04.Visible = True
        End If

        ' Row 05 follows the same enable and styling rule as every other row.
        If Form1.RecQualCheckBox05.Checked = True Then
            Form1.RecQualDateTimePicker05.Enabled = True
            Form1.RecQualTextBox05.Enabled = True
            Form1.RecQualCheckBox05.ForeColor = Color.Green
            Form1.RecQualLabel05.ForeColor = Color.Green
            Form1.RecQualCheckBox05.Font = New Font("Arial", 9, FontStyle.Bold)
            Form1.RecQualLabel05.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            Form1.RecQualDateTimePicker05.Enabled = False
            Form1.RecQualTextBox05.Enabled = False
            Form1.RecQualCheckBox05.ForeColor = Color.DarkViolet
            Form1.RecQualLabel05.ForeColor = Color.DarkViolet
            Form1.RecQualCheckBox05.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            Form1.RecQualLabel05.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        End If

        ' Row 05 visibility follows the same Text rule; clearing the check box's Text to empty
        ' hides the entire row.
        If Form1.RecQualCheckBox05.Text = "0" Or Form1.RecQualCheckBox05.Text = "" Then
            Form1.RecQualCheckBox05.Visible = False
            Form1.RecQualDateTimePicker05.Visible = False
            Form1.RecQualLabel05.Visible = False
            Form1.RecQualTextBox05.Visible = False
        Else
            Form1.RecQualCheckBox05.Visible = True
            Form1.RecQualDateTimePicker05.Visible = True
            Form1.RecQualLabel05.Visible = True
            Form1.RecQualTextBox05.Visible = True
        End If

        ' Row 06 styling: checked gives green bold Arial 9 and an editable picker and text box;
        ' unchecked gives dark violet Microsoft Sans Serif 8 and locks both inputs.
        If Form1.RecQualCheckBox06.Checked = True Then
            Form1.RecQualDateTimePicker06.Enabled = True
            Form1.RecQualTextBox06.Enabled = True
            Form1.RecQualCheckBox06.ForeColor = Color.Green
            Form1.RecQualLabel06.ForeColor = Color.Green
            Form1.RecQualCheckBox06.Font = New Font("Arial", 9, FontStyle.Bold)
            Form1.RecQualLabel06.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            Form1.RecQualDateTimePicker06.Enabled = False
            Form1.RecQualTextBox06.Enabled = False
            Form1.RecQualCheckBox06.ForeColor = Color.DarkViolet
            Form1.RecQualLabel06.ForeColor = Color.DarkViolet
            Form1.RecQualCheckBox06.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            Form1.RecQualLabel06.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        End If

        ' Row 06 visibility comes only from Text, so a row can be checked and styled green yet
        ' stay hidden because its Text is "0".
        If Form1.RecQualCheckBox06.Text = "0" Or Form1.RecQualCheckBox06.Text = "" Then
            Form1.RecQualCheckBox06.Visible = False
            Form1.RecQualDateTimePicker06.Visible = False
            Form1.RecQualLabel06.Visible = False
            Form1.RecQualTextBox06.Visible = False
        Else
            Form1.RecQualCheckBox06.Visible = True
            Form1.RecQualDateTimePicker06.Visible = True
            Form1.RecQualLabel06.Visible = True
            Form1.RecQualTextBox06.Visible = True
        End If

        ' Row 07 applies the same Checked-driven enable and style rules.
        If Form1.RecQualCheckBox07.Checked = True Then
            Form1.RecQualDateTimePicker07.Enabled = True
            Form1.RecQualTextBox07.Enabled = True
            Form1.RecQualCheckBox07.ForeColor = Color.Green
            Form1.RecQualLabel07.ForeColor = Color.Green
            Form1.RecQualCheckBox07.Font = New Font("Arial", 9, FontStyle.Bold)
            Form1.RecQualLabel07.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            Form1.RecQualDateTimePicker07.Enabled = False
            Form1.RecQualTextBox07.Enabled = False
            Form1.RecQualCheckBox07.ForeColor = Color.DarkViolet
            Form1.RecQualLabel07.ForeColor = Color.DarkViolet
            Form1.RecQualCheckBox07.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            Form1.RecQualLabel07.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        End If

        ' Row 07 visibility: all four controls are hidden or shown together, so the label never
        ' appears without its box.
        If Form1.RecQualCheckBox07.Text = "0" Or Form1.RecQualCheckBox07.Text = "" Then
            Form1.RecQualCheckBox07.Visible = False
            Form1.RecQualDateTimePicker07.Visible = False
            Form1.RecQualLabel07.Visible = False
            Form1.RecQualTextBox07.Visible = False
        Else
            Form1.RecQualCheckBox07.Visible = True
            Form1.RecQualDateTimePicker07.Visible = True
            Form1.RecQualLabel07.Visible = True
            Form1.RecQualTextBox07.Visible = True
        End If

        ' Row 08 repeats the Checked rule; the label's colour and font always follow the check
        ' box's own.
        If Form1.RecQualCheckBox08.Checked = True Then
            Form1.RecQualDateTimePicker08.Enabled = True
            Form1.RecQualTextBox08.Enabled = True
            Form1.RecQualCheckBox08.ForeColor = Color.Green
            Form1.RecQualLabel08.ForeColor = Color.Green
            Form1.RecQualCheckBox08.Font = New Font("Arial", 9, FontStyle.Bold)
            Form1.RecQualLabel08.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            Form1.RecQualDateTimePicker08.Enabled = False
            Form1.RecQualTextBox08.Enabled = False
            Form1.RecQualCheckBox08.ForeColor = Color.DarkViolet
            Form1.RecQualLabel08.ForeColor = Color.DarkViolet
            Form1.RecQualCheckBox08.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            Form1.RecQualLabel08.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        End If

        ' Row 08 is hidden only for Text exactly "0" or empty; any other string, including
        ' whitespace, keeps it visible.
        If Form1.RecQualCheckBox08.Text = "0" Or Form1.RecQualCheckBox08.Text = "" Then
            Form1.RecQualCheckBox08.Visible = False
            Form1.RecQualDateTimePicker08.Visible = False
            Form1.RecQualLabel08.Visible = False
            Form1.RecQualTextBox08.Visible = False
        Else
            Form1.RecQualCheckBox08.Visible = True
            Form1.RecQualDateTimePicker08.Visible = True
            Form1.RecQualLabel08.Visible = True
            Form1.RecQualTextBox08.Visible = True
        End If

        ' Row 09 follows the same enable and style rules based on Checked.
        If Form1.RecQualCheckBox09.Checked = True Then
            Form1.RecQualDateTimePicker09.Enabled = True
            Form1.RecQualTextBox09.Enabled = True
            Form1.RecQualCheckBox09.ForeColor = Color.Green
            Form1.RecQualLabel09.ForeColor = Color.Green
            Form1.RecQualCheckBox09.Font = New Font("Arial", 9, FontStyle.Bold)
            Form1.RecQualLabel09.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            Form1.RecQualDateTimePicker09.Enabled = False
            Form1.RecQualTextBox09.Enabled = False
            Form1.RecQualCheckBox09.ForeColor = Color.DarkViolet
            Form1.RecQualLabel09.ForeColor = Color.DarkViolet
            Form1.RecQualCheckBox09.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            Form1.RecQualLabel09.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        End If

        ' Row 09 visibility is decided after its styling, but neither block reads what the other
        ' writes, so swapping them would give the same final state.
        If Form1.RecQualCheckBox09.Text = "0" Or Form1.RecQualCheckBox09.Text = "" Then
            Form1.RecQualCheckBox09.Visible = False
            Form1.RecQualDateTimePicker09.Visible = False
            Form1.RecQualLabel09.Visible = False
            Form1.RecQualTextBox09.Visible = False
        Else
            Form1.RecQualCheckBox09.Visible = True
            Form1.RecQualDateTimePicker09.Visible = True
            Form1.RecQualLabel09.Visible = True
            Form1.RecQualTextBox09.Visible = True
        End If

        ' Row 10 applies the Checked rule to its own four controls only.
        If Form1.RecQualCheckBox10.Checked = True Then
            Form1.RecQualDateTimePicker10.Enabled = True
            Form1.RecQualTextBox10.Enabled = True
            Form1.RecQualCheckBox10.ForeColor = Color.Green
            Form1.RecQualLabel10.ForeColor = Color.Green
            Form1.RecQualCheckBox10.Font = New Font("Arial", 9, FontStyle.Bold)
            Form1.RecQualLabel10.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            Form1.RecQualDateTimePicker10.Enabled = False
            Form1.RecQualTextBox10.Enabled = False
            Form1.RecQualCheckBox10.ForeColor = Color.DarkViolet
            Form1.RecQualLabel10.ForeColor = Color.DarkViolet
            Form1.RecQualCheckBox10.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            Form1.RecQualLabel10.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        End If

        ' Row 10 visibility uses the same "0" or empty test as the earlier rows.
        If Form1.RecQualCheckBox10.Text = "0" Or Form1.RecQualCheckBox10.Text = "" Then
            Form1.RecQualCheckBox10.Visible = False
            Form1.RecQualDateTimePicker10.Visible = False
            Form1.RecQualLabel10.Visible = False
            Form1.RecQualTextBox10.Visible = False
        Else
            Form1.RecQualCheckBox10.Visible = True
            Form1.RecQualDateTimePicker10.Visible = True
            Form1.RecQualLabel10.Visible = True
            Form1.RecQualTextBox10.Visible = True
        End If

        ' Row 11 repeats the enable and styling logic; an unchecked row's inputs stay disabled
        ' even while visible.
        If Form1.RecQualCheckBox11.Checked = True Then
            Form1.RecQualDateTimePicker11.Enabled = True
            Form1.RecQualTextBox11.Enabled = True
            Form1.RecQualCheckBox11.ForeColor = Color.Green
            Form1.RecQualLabel11.ForeColor = Color.Green
            Form1.RecQualCheckBox11.Font = New Font("Arial", 9, FontStyle.Bold)
            Form1.RecQualLabel11.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            Form1.RecQualDateTimePicker11.Enabled = False
            Form1.RecQualTextBox11.Enabled = False
            Form1.RecQualCheckBox11.ForeColor = Color.DarkViolet
            Form1.RecQualLabel11.ForeColor = Color.DarkViolet
            Form1.RecQualCheckBox11.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            Form1.RecQualLabel11.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        End If

        ' Row 11 visibility: with Text "0" the row is hidden even if it was shown before this
        ' call, because each call sets Visible explicitly both ways.
        If Form1.RecQualCheckBox11.Text = "0" Or Form1.RecQualCheckBox11.Text = "" Then
            Form1.RecQualCheckBox11.Visible = False
            Form1.RecQualDateTimePicker11.Visible = False
            Form1.RecQualLabel11.Visible = False
            Form1.RecQualTextBox11.Visible = False
        Else
            Form1.RecQualCheckBox11.Visible = True
            Form1.RecQualDateTimePicker11.Visible = True
            Form1.RecQualLabel11.Visible = True
            Form1.RecQualTextBox11.Visible = True
        End If

        ' Row 12 follows the same Checked-driven rules.
        If Form1.RecQualCheckBox12.Checked = True Then
            Form1.RecQualDateTimePicker12.Enabled = True
            Form1.RecQualTextBox12.Enabled = True
            Form1.RecQualCheckBox12.ForeColor = Color.Green
            Form1.RecQualLabel12.ForeColor = Color.Green
            Form1.RecQualCheckBox12.Font = New Font("Arial", 9, FontStyle.Bold)
            Form1.RecQualLabel12.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            Form1.RecQualDateTimePicker12.Enabled = False
            Form1.RecQualTextBox12.Enabled = False
            Form1.RecQualCheckBox12.ForeColor = Color.DarkViolet
            Form1.RecQualLabel12.ForeColor = Color.DarkViolet
            Form1.RecQualCheckBox12.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            Form1.RecQualLabel12.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        End If

        ' Row 12 is shown or hidden by the same Text test, independent of its Checked state.
        If Form1.RecQualCheckBox12.Text = "0" Or Form1.RecQualCheckBox12.Text = "" Then
            Form1.RecQualCheckBox12.Visible = False
            Form1.RecQualDateTimePicker12.Visible = False
            Form1.RecQualLabel12.Visible = False
            Form1.RecQualTextBox12.Visible = False
        Else
            Form1.RecQualCheckBox12.Visible = True
            Form1.RecQualDateTimePicker12.Visible = True
            Form1.RecQualLabel12.Visible = True
            Form1.RecQualTextBox12.Visible = True
        End If

        ' Row 13 applies the same enable and style rules as the other rows.
        If Form1.RecQualCheckBox13.Checked = True Then
            Form1.RecQualDateTimePicker13.Enabled = True
            Form1.RecQualTextBox13.Enabled = True
            Form1.RecQualCheckBox13.ForeColor = Color.Green
            Form1.RecQualLabel13.ForeColor = Color.Green
            Form1.RecQualCheckBox13.Font = New Font("Arial", 9, FontStyle.Bold)
            Form1.RecQualLabel13.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            Form1.RecQualDateTimePicker13.Enabled = False
            Form1.RecQualTextBox13.Enabled = False
            Form1.RecQualCheckBox13.ForeColor = Color.DarkViolet
            Form1.RecQualLabel13.ForeColor = Color.DarkViolet
            Form1.RecQualCheckBox13.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            Form1.RecQualLabel13.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        End If

        ' Row 13 visibility follows the shared rule on "0" or empty Text.
        If Form1.RecQualCheckBox13.Text = "0" Or Form1.RecQualCheckBox13.Text = "" Then
            Form1.RecQualCheckBox13.Visible = False
            Form1.RecQualDateTimePicker13.Visible = False
            Form1.RecQualLabel13.Visible = False
            Form1.RecQualTextBox13.Visible = False
        Else
            Form1.RecQualCheckBox13.Visible = True
            Form1.RecQualDateTimePicker13.Visible = True
            Form1.RecQualLabel13.Visible = True
            Form1.RecQualTextBox13.Visible = True
        End If

        ' Row 14 repeats the Checked rule for its picker, text box, label and check box.
        If Form1.RecQualCheckBox14.Checked = True Then
            Form1.RecQualDateTimePicker14.Enabled = True
            Form1.RecQualTextBox14.Enabled = True
            Form1.RecQualCheckBox14.ForeColor = Color.Green
            Form1.RecQualLabel14.ForeColor = Color.Green
            Form1.RecQualCheckBox14.Font = New Font("Arial", 9, FontStyle.Bold)
            Form1.RecQualLabel14.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            Form1.RecQualDateTimePicker14.Enabled = False
            Form1.RecQualTextBox14.Enabled = False
            Form1.RecQualCheckBox14.ForeColor = Color.DarkViolet
            Form1.RecQualLabel14.ForeColor = Color.DarkViolet
            Form1.RecQualCheckBox14.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            Form1.RecQualLabel14.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        End If

        ' Row 14 visibility: an empty Text hides the row and any non-matching Text shows it.
        If Form1.RecQualCheckBox14.Text = "0" Or Form1.RecQualCheckBox14.Text = "" Then
            Form1.RecQualCheckBox14.Visible = False
            Form1.RecQualDateTimePicker14.Visible = False
            Form1.RecQualLabel14.Visible = False
            Form1.RecQualTextBox14.Visible = False
        Else
            Form1.RecQualCheckBox14.Visible = True
            Form1.RecQualDateTimePicker14.Visible = True
            Form1.RecQualLabel14.Visible = True
            Form1.RecQualTextBox14.Visible = True
        End If

        ' Row 15 is the last row handled; it applies the same Checked rule as rows 01 to 14.
        If Form1.RecQualCheckBox15.Checked = True Then
            Form1.RecQualDateTimePicker15.Enabled = True
            Form1.RecQualTextBox15.Enabled = True
            Form1.RecQualCheckBox15.ForeColor = Color.Green
            Form1.RecQualLabel15.ForeColor = Color.Green
            Form1.RecQualCheckBox15.Font = New Font("Arial", 9, FontStyle.Bold)
            Form1.RecQualLabel15.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            Form1.RecQualDateTimePicker15.Enabled = False
            Form1.RecQualTextBox15.Enabled = False
            Form1.RecQualCheckBox15.ForeColor = Color.DarkViolet
            Form1.RecQualLabel15.ForeColor = Color.DarkViolet
            Form1.RecQualCheckBox15.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            Form1.RecQualLabel15.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        End If

        ' Row 15 visibility finishes the pass. Once it is set, every one of the fifteen rows
        ' reflects its current Checked and Text values.
        If Form1.RecQualCheckBox15.Text = "0" Or Form1.RecQualCheckBox15.Text = "" Then
            Form1.RecQualCheckBox15.Visible = False
            Form1.RecQualDateTimePicker15.Visible = False
            Form1.RecQualLabel15.Visible = False
            Form1.RecQualTextBox15.Visible = False
        Else
            Form1.RecQualCheckBox15.Visible = True
            Form1.RecQualDateTimePicker15.Visible = True
            Form1.RecQualLabel15.Visible = True
            Form1.RecQualTextBox15.Visible = True
        End If

    End Sub

End Module
