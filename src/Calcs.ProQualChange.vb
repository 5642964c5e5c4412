' Applies a checked or unchecked look and a shown or hidden state to fifteen numbered rows of
' controls on Form1, each row made of a checkbox, a date picker, a label and a text box. Row by
' row, the checkbox's Checked value decides whether the picker and text box can be edited and how
' the checkbox and label are coloured and styled. The checkbox's Text then decides whether all
' four controls of that row are shown. Checked and Text are only read, and the rows share no
' state, so rerunning the procedure on unchanged controls gives the same screen.
Imports System.Data.SqlClient
Imports System.Math

Partial Module Calcs

    ''' <summary>
    ''' Takes no arguments and returns nothing; its whole effect is on the form's controls. Being a
    ''' plain Sub rather than an event handler, it updates the rows only when something calls it, so
    ''' it has to run after Checked or Text of any row changes. Module members are shared, so the
    ''' call needs no instance.
    ''' </summary>
    Public Sub ProQualChange()
        'code used to control the Pro-Qual section on the certificate tab
        'if the Pro-Qual row is checked then the date field for that row
        'is enabled so the date can be entered. The associated row textbox
        'is enabled too
        'if the Pro-Qual row is not checked then the date field and the textbox
        'are disabled so they cannot be edited
        If Form1.ProQualCheckBox01.Checked Then
            ' Form1 is reached through the Visual Basic default form instance, so only that
            ' instance is updated. A Form1 created elsewhere with New would keep its old state.
            Form1.ProQualDateTimePicker01.Enabled = True
            ' The picker and the text box are switched together, so a row's date and its text can
            ' be edited only while that row is checked.
            Form1.ProQualTextBox01.Enabled = True

            ' Only the checkbox and the label change colour; the picker and text box keep their
            ' own colours and show their state through Enabled alone.
            Form1.ProQualCheckBox01.ForeColor = Color.Green
            Form1.ProQualLabel01.ForeColor = Color.Green

            ' Size 9 in this Font constructor is in points. A checked row therefore draws one
            ' point larger and bold compared with an unchecked one.
            Form1.ProQualCheckBox01.Font = New Font("Arial", 9, FontStyle.Bold)
            Form1.ProQualLabel01.Font = New Font("Arial", 9, FontStyle.Bold)

        Else
            ' Setting Enabled to False does not clear the picker's Value or the text box's Text. A
            ' date entered while checked stays in the control and shows again when the row is
            ' rechecked.
            Form1.ProQualDateTimePicker01.Enabled = False
            Form1.ProQualTextBox01.Enabled = False

            ' Both branches set colour and font on the same two controls, so the result depends
            ' only on the current Checked value. It does not depend on which branch ran on an
            ' earlier call.
            Form1.ProQualCheckBox01.ForeColor = Color.DarkViolet
            Form1.ProQualLabel01.ForeColor = Color.DarkViolet

            ' Besides the size drop from 9 to 8, the font family changes too, so toggling a row
            ' switches typeface as well as weight.
            Form1.ProQualCheckBox01.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            Form1.ProQualLabel01.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)

        End If

        ' A row is hidden when its checkbox text is exactly "0" or empty. Text holding "0 " with
        ' a trailing space leaves the row visible. Or evaluates both sides, which is harmless
        ' here because both are plain property reads.
        If Form1.ProQualCheckBox01.Text = "0" Or Form1.ProQualCheckBox01.Text = "" Then
            ' The checkbox itself is hidden along with the rest, so the user cannot change a
            ' hidden row. Its Checked value is left as it is, so a hidden row may still be checked
            ' with its picker enabled from the block above.
            Form1.ProQualCheckBox01.Visible = False
            Form1.ProQualDateTimePicker01.Visible = False
            Form1.ProQualLabel01.Visible = False
            Form1.ProQualTextBox01.Visible = False
        Else
            ' Visible is set back to True explicitly rather than left alone. A row hidden by an
            ' earlier call therefore comes back as soon as its text is no longer "0" or empty.
            Form1.ProQualCheckBox01.Visible = True
            Form1.ProQualDateTimePicker01.Visible = True
            Form1.ProQualLabel01.Visible = True
            Form1.ProQualTextBox01.Visible = True
        End If
        ' Row 02 reads only its own checkbox. Checking or unchecking row 01 never changes how row
        ' 02 looks or whether it is shown.
        If Form1.ProQualCheckBox02.Checked Then
            Form1.ProQualDateTimePicker02.Enabled = True
            Form1.ProQualTextBox02.Enabled = True

            Form1.ProQualCheckBox02.ForeColor = Color.Green
            Form1.ProQualLabel02.ForeColor = Color.Green

            Form1.ProQualCheckBox02.Font = New Font("Arial", 9, FontStyle.Bold)
            Form1.ProQualLabel02.Font = New Font("Arial", 9, FontStyle.Bold)

        Else
            Form1.ProQualDateTimePicker02.Enabled = False
            Form1.ProQualTextBox02.Enabled = False

            Form1.ProQualCheckBox02.ForeColor = Color.DarkViolet
            Form1.ProQualLabel02.ForeColor = Color.DarkViolet

            Form1.ProQualCheckBox02.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            Form1.ProQualLabel02.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)

        End If

        ' Each row's visibility is gated on its own text, as for row 01.
        If Form1.ProQualCheckBox02.Text = "0" Or Form1.ProQualCheckBox02.Text = "" Then
            Form1.ProQualCheckBox02.Visible = False
            Form1.ProQualDateTimePicker02.Visible = False
            Form1.ProQualLabel02.Visible = False
            Form1.ProQualTextBox02.Visible = False
        Else
            Form1.ProQualCheckBox02.Visible = True
            Form1.ProQualDateTimePicker02.Visible = True
            Form1.ProQualLabel02.Visible = True
            Form1.ProQualTextBox02.Visible = True
        End If
        ' Worked case for row 03: Checked True with Text "First aid". The picker and text box are
        ' enabled, the checkbox and label turn green Arial 9 bold, and the visibility test below
        ' keeps all four shown.
        If Form1.ProQualCheckBox03.Checked Then
            Form1.ProQualDateTimePicker03.Enabled = True
            Form1.ProQualTextBox03.Enabled = True

            Form1.ProQualCheckBox03.ForeColor = Color.Green
            Form1.ProQualLabel03.ForeColor = Color.Green

            Form1.ProQualCheckBox03.Font = New Font("Arial", 9, FontStyle.Bold)
            Form1.ProQualLabel03.Font = New Font("Arial", 9, FontStyle.Bold)

        Else
            Form1.ProQualDateTimePicker03.Enabled = False
            Form1.ProQualTextBox03.Enabled = False

            Form1.ProQualCheckBox03.ForeColor = Color.DarkViolet
            Form1.ProQualLabel03.ForeColor = Color.DarkViolet

            Form1.ProQualCheckBox03.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            Form1.ProQualLabel03.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)

        End If

        ' The Visual Basic = operator treats Nothing as equal to "", so a checkbox whose Text is
        ' Nothing is hidden the same way as an empty one.
        If Form1.ProQualCheckBox03.Text = "0" Or Form1.ProQualCheckBox03.Text = "" Then
            Form1.ProQualCheckBox03.Visible = False
            Form1.ProQualDateTimePicker03.Visible = False
            Form1.ProQualLabel03.Visible = False
            Form1.ProQualTextBox03.Visible = False
        Else
            Form1.ProQualCheckBox03.Visible = True
            Form1.ProQualDateTimePicker03.Visible = True
            Form1.ProQualLabel03.Visible = True
            Form1.ProQualTextBox03.Visible = True
        End If
        ' Worked case for row 04: Checked False with Text "0". The picker and text box are
        ' disabled, the checkbox and label go DarkViolet in Microsoft Sans Serif 8 regular, and
        ' the next block hides all four controls.
        If Form1.ProQualCheckBox04.Checked Then
            Form1.ProQualDateTimePicker04.Enabled = True
            Form1.ProQualTextBox04.Enabled = True

            Form1.ProQualCheckBox04.ForeColor = Color.Green
            Form1.ProQualLabel04.ForeColor = Color.Green

            Form1.ProQualCheckBox04.Font = New Font("Arial", 9, FontStyle.Bold)
            Form1.ProQualLabel04.Font = New Font("Arial", 9, FontStyle.Bold)

        Else
            Form1.ProQualDateTimePicker04.Enabled = False
            Form1.ProQualTextBox04.Enabled = False

            Form1.ProQualCheckBox04.ForeColor = Color.DarkViolet
            Form1.ProQualLabel04.ForeColor = Color.DarkViolet

            Form1.ProQualCheckBox04.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            Form1.ProQualLabel04.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)

        End If

        ' Only the exact strings "0" and "" match. Text "00" or " 0" leaves the row visible,
        ' because no trimming or numeric parsing happens before the comparison.
        If Form1.ProQualCheckBox04.Text = "0" Or Form1.ProQualCheckBox04.Text = "" Then
            Form1.ProQualCheckBox04.Visible = False
            Form1.ProQualDateTimePicker04.Visible = False
            Form1.ProQualLabel04.Visible = False
            Form1.ProQualTextBox04.Visible = False
        Else
            Form1.ProQualCheckBox04.Visible = True
            Form1.ProQualDateTimePicker04.Visible = True
            Form1.ProQualLabel04.Visible = True
            Form1.ProQualTextBox04.Visible = True
        End If
        ' The enabling block and the visibility block set different properties, Enabled, ForeColor
        ' and Font against Visible, so swapping their order within a row would give the same
        ' result.
        If Form1.ProQualCheckBox05.Checked Then
            Form1.ProQualDateTimePicker05.Enabled = True
            Form1.ProQualTextBox05.Enabled = True

            Form1.ProQualCheckBox05.ForeColor = Color.Green
            Form1.ProQualLabel05.ForeColor = Color.Green

            Form1.ProQualCheckBox05.Font = New Font("Arial", 9, FontStyle.Bold)
            Form1.ProQualLabel05.Font = New Font("Arial", 9, FontStyle.Bold)

        Else
            Form1.ProQualDateTimePicker05.Enabled = False
            Form1.ProQualTextBox05.Enabled = False

            Form1.ProQualCheckBox05.ForeColor = Color.DarkViolet
            Form1.ProQualLabel05.ForeColor = Color.DarkViolet

            Form1.ProQualCheckBox05.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            Form1.ProQualLabel05.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)

        End If

        ' Visibility rests only on Text and enabling only on Checked. A visible row can be
        ' disabled, and a hidden row can be enabled.
        If Form1.ProQualCheckBox05.Text = "0" Or Form1.ProQualCheckBox05.Text = "" Then
            Form1.ProQualCheckBox05.Visible = False
            Form1.ProQualDateTimePicker05.Visible = False
            Form1.ProQualLabel05.Visible = False
            Form1.ProQualTextBox05.Visible = False
        Else
            Form1.ProQualCheckBox05.Visible = True
            Form1.ProQualDateTimePicker05.Visible = True
            Form1.ProQualLabel05.Visible = True
            Form1.ProQualTextBox05.Visible = True
        End If
        ' To add a row, both blocks need the new two-digit suffix on all four controls. A suffix
        ' left from a copied row would drive one row's look from another row's checkbox.
        If Form1.ProQualCheckBox06.Checked Then
            Form1.ProQualDateTimePicker06.Enabled = True
            Form1.ProQualTextBox06.Enabled = True

            Form1.ProQualCheckBox06.ForeColor = Color.Green
            Form1.ProQualLabel06.ForeColor = Color.Green

            Form1.ProQualCheckBox06.Font = New Font("Arial", 9, FontStyle.Bold)
            Form1.ProQualLabel06.Font = New Font("Arial", 9, FontStyle.Bold)

        Else
            Form1.ProQualDateTimePicker06.Enabled = False
            Form1.ProQualTextBox06.Enabled = False

            Form1.ProQualCheckBox06.ForeColor = Color.DarkViolet
            Form1.ProQualLabel06.ForeColor = Color.DarkViolet

            Form1.ProQualCheckBox06.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            Form1.ProQualLabel06.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)

        End If

        ' Hiding sets Visible on each of the four controls one by one, since no shared container
        ' is hidden. A control added to a row later stays visible unless it is added to this list
        ' as well.
        If Form1.ProQualCheckBox06.Text = "0" Or Form1.ProQualCheckBox06.Text = "" Then
            Form1.ProQualCheckBox06.Visible = False
            Form1.ProQualDateTimePicker06.Visible = False
            Form1.ProQualLabel06.Visible = False
            Form1.ProQualTextBox06.Visible = False
        Else
            Form1.ProQualCheckBox06.Visible = True
            Form1.ProQualDateTimePicker06.Visible = True
            Form1.ProQualLabel06.Visible = True
            Form1.ProQualTextBox06.Visible = True
        End If
        ' Row 07 follows the same two-step pattern. The first step reads the box's Checked value
        ' and the second reads its Text.
        If Form1.ProQualCheckBox07.Checked Then
            Form1.ProQualDateTimePicker07.Enabled = True
            Form1.ProQualTextBox07.Enabled = True

            Form1.ProQualCheckBox07.ForeColor = Color.Green
            Form1.ProQualLabel07.ForeColor = Color.Green

            Form1.ProQualCheckBox07.Font = New Font("Arial", 9, FontStyle.Bold)
            Form1.ProQualLabel07.Font = New Font("Arial", 9, FontStyle.Bold)

        Else
            Form1.ProQualDateTimePicker07.Enabled = False
            Form1.ProQualTextBox07.Enabled = False

            Form1.ProQualCheckBox07.ForeColor = Color.DarkViolet
            Form1.ProQualLabel07.ForeColor = Color.DarkViolet

            Form1.ProQualCheckBox07.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            Form1.ProQualLabel07.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)

        End If

        ' An empty Text hides the row even when its checkbox is checked. Its date and text stay in
        ' the controls, just out of view.
        If Form1.ProQualCheckBox07.Text = "0" Or Form1.ProQualCheckBox07.Text = "" Then
            Form1.ProQualCheckBox07.Visible = False
            Form1.ProQualDateTimePicker07.Visible = False
            Form1.ProQualLabel07.Visible = False
            Form1.ProQualTextBox07.Visible = False
        Else
            Form1.ProQualCheckBox07.Visible = True
            Form1.ProQualDateTimePicker07.Visible = True
            Form1.ProQualLabel07.Visible = True
            Form1.ProQualTextBox07.Visible = True
        End If
        ' The font assignments build new Font objects on every call rather than reusing one, so
        ' each call replaces the Font of these two controls.
        If Form1.ProQualCheckBox08.Checked Then
            Form1.ProQualDateTimePicker08.Enabled = True
            Form1.ProQualTextBox08.Enabled = True

            Form1.ProQualCheckBox08.ForeColor = Color.Green
            Form1.ProQualLabel08.ForeColor = Color.Green

            Form1.ProQualCheckBox08.Font = New Font("Arial", 9, FontStyle.Bold)
            Form1.ProQualLabel08.Font = New Font("Arial", 9, FontStyle.Bold)

        Else
            Form1.ProQualDateTimePicker08.Enabled = False
            Form1.ProQualTextBox08.Enabled = False

            Form1.ProQualCheckBox08.ForeColor = Color.DarkViolet
            Form1.ProQualLabel08.ForeColor = Color.DarkViolet

            Form1.ProQualCheckBox08.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            Form1.ProQualLabel08.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)

        End If

        ' Row 08 is hidden or shown regardless of rows 01 to 07, so gaps can appear between
        ' visible rows when a middle row's Text is "0".
        If Form1.ProQualCheckBox08.Text = "0" Or Form1.ProQualCheckBox08.Text = "" Then
            Form1.ProQualCheckBox08.Visible = False
            Form1.ProQualDateTimePicker08.Visible = False
            Form1.ProQualLabel08.Visible = False
            Form1.ProQualTextBox08.Visible = False
        Else
            Form1.ProQualCheckBox08.Visible = True
            Form1.ProQualDateTimePicker08.Visible = True
            Form1.ProQualLabel08.Visible = True
            Form1.ProQualTextBox08.Visible = True
        End If
        ' Worked case for row 09: Checked False with Text "Level 2". The row stays visible but
        ' read-only for date and text, with the checkbox and label in violet.
        If Form1.ProQualCheckBox09.Checked Then
            Form1.ProQualDateTimePicker09.Enabled = True
            Form1.ProQualTextBox09.Enabled = True

            Form1.ProQualCheckBox09.ForeColor = Color.Green
            Form1.ProQualLabel09.ForeColor = Color.Green

            Form1.ProQualCheckBox09.Font = New Font("Arial", 9, FontStyle.Bold)
            Form1.ProQualLabel09.Font = New Font("Arial", 9, FontStyle.Bold)

        Else
            Form1.ProQualDateTimePicker09.Enabled = False
            Form1.ProQualTextBox09.Enabled = False

            Form1.ProQualCheckBox09.ForeColor = Color.DarkViolet
            Form1.ProQualLabel09.ForeColor = Color.DarkViolet

            Form1.ProQualCheckBox09.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            Form1.ProQualLabel09.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)

        End If

        ' Text "0" or "" is the only way this procedure hides a row. Any other caption, even blank
        ' spaces, shows all four controls.
        If Form1.ProQualCheckBox09.Text = "0" Or Form1.ProQualCheckBox09.Text = "" Then
            Form1.ProQualCheckBox09.Visible = False
            Form1.ProQualDateTimePicker09.Visible = False
            Form1.ProQualLabel09.Visible = False
            Form1.ProQualTextBox09.Visible = False
        Else
            Form1.ProQualCheckBox09.Visible = True
            Form1.ProQualDateTimePicker09.Visible = True
            Form1.ProQualLabel09.Visible = True
            Form1.ProQualTextBox09.Visible = True
        End If
        ' Row 10 uses the same green and Arial 9 bold for checked as every other row, so all
        ' checked rows look alike.
        If Form1.ProQualCheckBox10.Checked Then
            Form1.ProQualDateTimePicker10.Enabled = True
            Form1.ProQualTextBox10.Enabled = True

            Form1.ProQualCheckBox10.ForeColor = Color.Green
            Form1.ProQualLabel10.ForeColor = Color.Green

            Form1.ProQualCheckBox10.Font = New Font("Arial", 9, FontStyle.Bold)
            Form1.ProQualLabel10.Font = New Font("Arial", 9, FontStyle.Bold)

        Else
            Form1.ProQualDateTimePicker10.Enabled = False
            Form1.ProQualTextBox10.Enabled = False

            Form1.ProQualCheckBox10.ForeColor = Color.DarkViolet
            Form1.ProQualLabel10.ForeColor = Color.DarkViolet

            Form1.ProQualCheckBox10.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            Form1.ProQualLabel10.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)

        End If

        ' Row 10's visibility depends on the caption set on ProQualCheckBox10 before this call,
        ' since the procedure never writes Text.
        If Form1.ProQualCheckBox10.Text = "0" Or Form1.ProQualCheckBox10.Text = "" Then
            Form1.ProQualCheckBox10.Visible = False
            Form1.ProQualDateTimePicker10.Visible = False
            Form1.ProQualLabel10.Visible = False
            Form1.ProQualTextBox10.Visible = False
        Else
            Form1.ProQualCheckBox10.Visible = True
            Form1.ProQualDateTimePicker10.Visible = True
            Form1.ProQualLabel10.Visible = True
            Form1.ProQualTextBox10.Visible = True
        End If
        ' For row 11 the date picker's Enabled follows Checked, and the picker's own Checked or
        ' ShowCheckBox settings are not touched here.
        If Form1.ProQualCheckBox11.Checked Then
            Form1.ProQualDateTimePicker11.Enabled = True
            Form1.ProQualTextBox11.Enabled = True

            Form1.ProQualCheckBox11.ForeColor = Color.Green
            Form1.ProQualLabel11.ForeColor = Color.Green

            Form1.ProQualCheckBox11.Font = New Font("Arial", 9, FontStyle.Bold)
            Form1.ProQualLabel11.Font = New Font("Arial", 9, FontStyle.Bold)

        Else
            Form1.ProQualDateTimePicker11.Enabled = False
            Form1.ProQualTextBox11.Enabled = False

            Form1.ProQualCheckBox11.ForeColor = Color.DarkViolet
            Form1.ProQualLabel11.ForeColor = Color.DarkViolet

            Form1.ProQualCheckBox11.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            Form1.ProQualLabel11.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)

        End If

        ' The four Visible assignments run one after another. Between them the row can briefly be
        ' half hidden, though the screen is not repainted until the procedure returns.
        If Form1.ProQualCheckBox11.Text = "0" Or Form1.ProQualCheckBox11.Text = "" Then
            Form1.ProQualCheckBox11.Visible = False
            Form1.ProQualDateTimePicker11.Visible = False
            Form1.ProQualLabel11.Visible = False
            Form1.ProQualTextBox11.Visible = False
        Else
            Form1.ProQualCheckBox11.Visible = True
            Form1.ProQualDateTimePicker11.Visible = True
            Form1.ProQualLabel11.Visible = True
            Form1.ProQualTextBox11.Visible = True
        End If
        ' Row 12 repeats the pattern with its own controls. A change to the colours or fonts has
        ' to be made in every one of the fifteen rows to keep them consistent.
        If Form1.ProQualCheckBox12.Checked Then
            Form1.ProQualDateTimePicker12.Enabled = True
            Form1.ProQualTextBox12.Enabled = True

            Form1.ProQualCheckBox12.ForeColor = Color.Green
            Form1.ProQualLabel12.ForeColor = Color.Green

            Form1.ProQualCheckBox12.Font = New Font("Arial", 9, FontStyle.Bold)
            Form1.ProQualLabel12.Font = New Font("Arial", 9, FontStyle.Bold)

        Else
            Form1.ProQualDateTimePicker12.Enabled = False
            Form1.ProQualTextBox12.Enabled = False

            Form1.ProQualCheckBox12.ForeColor = Color.DarkViolet
            Form1.ProQualLabel12.ForeColor = Color.DarkViolet

            Form1.ProQualCheckBox12.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            Form1.ProQualLabel12.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)

        End If

        ' Row 12 is hidden on "0" or an empty caption, exactly as in row 01.
        If Form1.ProQualCheckBox12.Text = "0" Or Form1.ProQualCheckBox12.Text = "" Then
            Form1.ProQualCheckBox12.Visible = False
            Form1.ProQualDateTimePicker12.Visible = False
            Form1.ProQualLabel12.Visible = False
            Form1.ProQualTextBox12.Visible = False
        Else
            Form1.ProQualCheckBox12.Visible = True
            Form1.ProQualDateTimePicker12.Visible = True
            Form1.ProQualLabel12.Visible = True
            Form1.ProQualTextBox12.Visible = True
        End If
        ' For row 13, as elsewhere, the label shares the checkbox's colour and font, so the pair
        ' always looks the same.
        If Form1.ProQualCheckBox13.Checked Then
            Form1.ProQualDateTimePicker13.Enabled = True
            Form1.ProQualTextBox13.Enabled = True

            Form1.ProQualCheckBox13.ForeColor = Color.Green
            Form1.ProQualLabel13.ForeColor = Color.Green

            Form1.ProQualCheckBox13.Font = New Font("Arial", 9, FontStyle.Bold)
            Form1.ProQualLabel13.Font = New Font("Arial", 9, FontStyle.Bold)

        Else
            Form1.ProQualDateTimePicker13.Enabled = False
            Form1.ProQualTextBox13.Enabled = False

            Form1.ProQualCheckBox13.ForeColor = Color.DarkViolet
            Form1.ProQualLabel13.ForeColor = Color.DarkViolet

            Form1.ProQualCheckBox13.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            Form1.ProQualLabel13.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)

        End If

        ' Hiding row 13 does not uncheck it or clear its fields, so the row reappears unchanged
        ' once its caption becomes non-empty and not "0".
        If Form1.ProQualCheckBox13.Text = "0" Or Form1.ProQualCheckBox13.Text = "" Then
            Form1.ProQualCheckBox13.Visible = False
            Form1.ProQualDateTimePicker13.Visible = False
            Form1.ProQualLabel13.Visible = False
            Form1.ProQualTextBox13.Visible = False
        Else
            Form1.ProQualCheckBox13.Visible = True
            Form1.ProQualDateTimePicker13.Visible = True
            Form1.ProQualLabel13.Visible = True
            Form1.ProQualTextBox13.Visible = True
        End If
        ' Row 14 is enabled purely from ProQualCheckBox14.Checked. Nothing here checks that a date
        ' has been entered before enabling or after disabling.
        If Form1.ProQualCheckBox14.Checked Then
            Form1.ProQualDateTimePicker14.Enabled = True
            Form1.ProQualTextBox14.Enabled = True

            Form1.ProQualCheckBox14.ForeColor = Color.Green
            Form1.ProQualLabel14.ForeColor = Color.Green

            Form1.ProQualCheckBox14.Font = New Font("Arial", 9, FontStyle.Bold)
            Form1.ProQualLabel14.Font = New Font("Arial", 9, FontStyle.Bold)

        Else
            Form1.ProQualDateTimePicker14.Enabled = False
            Form1.ProQualTextBox14.Enabled = False

            Form1.ProQualCheckBox14.ForeColor = Color.DarkViolet
            Form1.ProQualLabel14.ForeColor = Color.DarkViolet

            Form1.ProQualCheckBox14.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            Form1.ProQualLabel14.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)

        End If

        ' The visibility branch for row 14 writes Visible on all four controls in both branches,
        ' so no control in the row is left in a state from an earlier call.
        If Form1.ProQualCheckBox14.Text = "0" Or Form1.ProQualCheckBox14.Text = "" Then
            Form1.ProQualCheckBox14.Visible = False
            Form1.ProQualDateTimePicker14.Visible = False
            Form1.ProQualLabel14.Visible = False
            Form1.ProQualTextBox14.Visible = False
        Else
            Form1.ProQualCheckBox14.Visible = True
            Form1.ProQualDateTimePicker14.Visible = True
            Form1.ProQualLabel14.Visible = True
            Form1.ProQualTextBox14.Visible = True
        End If
        ' Row 15 is the last row handled. Controls numbered above 15 would get no styling or
        ' visibility from this procedure.
        If Form1.ProQualCheckBox15.Checked Then
            Form1.ProQualDateTimePicker15.Enabled = True
            Form1.ProQualTextBox15.Enabled = True

            Form1.ProQualCheckBox15.ForeColor = Color.Green
            Form1.ProQualLabel15.ForeColor = Color.Green

            Form1.ProQualCheckBox15.Font = New Font("Arial", 9, FontStyle.Bold)
            Form1.ProQualLabel15.Font = New Font("Arial", 9, FontStyle.Bold)

        Else
            Form1.ProQualDateTimePicker15.Enabled = False
            Form1.ProQualTextBox15.Enabled = False

            Form1.ProQualCheckBox15.ForeColor = Color.DarkViolet
            Form1.ProQualLabel15.ForeColor = Color.DarkViolet

            Form1.ProQualCheckBox15.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            Form1.ProQualLabel15.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)


        End If

        ' Row 15 is the final visibility test. After it the procedure returns with every row's
        ' Enabled, ForeColor, Font and Visible set from its current Checked and Text.
        If Form1.ProQualCheckBox15.Text = "0" Or Form1.ProQualCheckBox15.Text = "" Then
            Form1.ProQualCheckBox15.Visible = False
            Form1.ProQualDateTimePicker15.Visible = False
            Form1.ProQualLabel15.Visible = False
            Form1.ProQualTextBox15.Visible = False
        Else
            ' As with every other row, the four controls are shown again explicitly, so a caption
            ' change from "0" to a real value brings row 15 back on the next call.
            Form1.ProQualCheckBox15.Visible = True
            Form1.ProQualDateTimePicker15.Visible = True
            Form1.ProQualLabel15.Visible = True
            Form1.ProQualTextBox15.Visible = True
        End If
    End Sub


End Module
