#Region "Imports"
Imports System
Imports System.Data.SqlServerCe
Imports System.Math
Imports System.Convert
#End Region

Partial Module Calcs

    ''' <summary>
    ''' Refreshes the fifteen cave-diving qualification rows, 01 to 15, on Form1. Each row has a
    ''' checkbox, a label, a date picker and a text box. Each row goes through two independent
    ''' steps. The first step sets enabled state and styling from the checkbox's Checked value. The
    ''' second step sets visibility from the checkbox's Text. Because the two steps do not interact,
    ''' a ticked row can be enabled yet hidden, and a hidden row keeps whatever enabled state and
    ''' styling the first step gave it. The method reads only control state and writes only control
    ''' properties, so calling it repeatedly gives the same result for the same input.
    ''' </summary>
    Public Sub CavQualChange()
        Dim ForeColor As Color
        ' Ticked row: the date picker and text box accept input, and the checkbox and label are
        ' drawn in bold green Arial 9. Only the checkbox and label are restyled, and the other two
        ' controls keep their own font and colour. The checkbox itself stays enabled in both
        ' branches so the row can always be toggled back.
        If Form1.CavQualCheckBox01.Checked = True Then
            ' Checked reads True for both the Checked and Indeterminate check states. A
            ' three-state box left indeterminate therefore takes this branch, and its row becomes
            ' editable.
            Form1.CavQualDateTimePicker01.Enabled = True
            Form1.CavQualTextBox01.Enabled = True
            ' Only ForeColor and Font are written on the check box. Its Checked and Text are never
            ' assigned anywhere in this method, so running it from that box's CheckedChanged or
            ' TextChanged handler cannot raise those events again.
            Form1.CavQualCheckBox01.ForeColor = Color.Green
            Form1.CavQualLabel01.ForeColor = Color.Green
            ' Font objects cannot be changed in place, so switching style or size means assigning
            ' a new Font instance. Every call creates new fonts for every row.
            Form1.CavQualCheckBox01.Font = New Font("Arial", 9, FontStyle.Bold)
            ' The size argument is in points, the unit this Font constructor uses by default. At
            ' 96 DPI the ticked 9 point font has a 12 pixel em height (9 × 96 / 72), against about
            ' 10.7 pixels for the unticked 8 point font.
            Form1.CavQualLabel01.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            ' Unticked row: the date picker and text box are disabled. The checkbox and label
            ' switch to regular Microsoft Sans Serif 8 in DarkViolet. This differs from the ticked
            ' style in family, size and weight, not just colour.
            Form1.CavQualDateTimePicker01.Enabled = False
            ' Only the two input controls are disabled. The label is never disabled in either
            ' branch and only changes colour and font, so it stays fully drawn in both states.
            Form1.CavQualTextBox01.Enabled = False
            ' Color.DarkViolet is RGB 148, 0, 211 and Color.Green is RGB 0, 128, 0. The two states
            ' therefore differ clearly in hue as well as in weight and size.
            Form1.CavQualCheckBox01.ForeColor = Color.DarkViolet
            Form1.CavQualLabel01.ForeColor = Color.DarkViolet
            ' If the check box or label has AutoSize on, the smaller regular font shrinks it.
            ' Controls placed beside it can then appear to move whenever the row is toggled.
            Form1.CavQualCheckBox01.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            Form1.CavQualLabel01.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        End If

        ' Row 01 is hidden when its checkbox text is "0" or empty. All four controls of the row
        ' are hidden or shown together so they stay in step. The comparisons are exact string
        ' matches, so text such as " " or "00" leaves the row visible. VB's Or evaluates both
        ' operands, so both comparisons are always read.
        If Form1.CavQualCheckBox01.Text = "0" Or Form1.CavQualCheckBox01.Text = "" Then
            ' WinForms moves keyboard focus away from a control that is hidden. A row hidden while
            ' its text box is being edited therefore takes the caret away from the user.
            Form1.CavQualCheckBox01.Visible = False
            Form1.CavQualDateTimePicker01.Visible = False
            Form1.CavQualLabel01.Visible = False
            Form1.CavQualTextBox01.Visible = False
        Else
            ' Visible is set explicitly in both branches, so a row that was hidden on an earlier
            ' call reappears once its checkbox text becomes a real value.
            Form1.CavQualCheckBox01.Visible = True
            ' Visible = True only sets the control's own flag. If Form1 or a container holding the
            ' row is hidden, the row appears only once that parent is shown, and the Visible
            ' getter reads False until then.
            Form1.CavQualDateTimePicker01.Visible = True
            Form1.CavQualLabel01.Visible = True
            Form1.CavQualTextBox01.Visible = True
        End If

        ' Row 02 applies the same styling rules as row 01, using its own checkbox, label, date
        ' picker and text box. Any change to colours, fonts or enabled state has to be repeated in
        ' all fifteen styling blocks to keep the rows consistent.
        If Form1.CavQualCheckBox02.Checked = True Then
            ' Worked example: row 02 ticked with caption "Full Cave" takes this branch, so its
            ' date picker and text box accept input and its caption turns green Arial 9 bold. The
            ' caption is neither "0" nor "", so the block below then shows all four controls.
            Form1.CavQualDateTimePicker02.Enabled = True
            Form1.CavQualTextBox02.Enabled = True
            Form1.CavQualCheckBox02.ForeColor = Color.Green
            Form1.CavQualLabel02.ForeColor = Color.Green
            Form1.CavQualCheckBox02.Font = New Font("Arial", 9, FontStyle.Bold)
            Form1.CavQualLabel02.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            ' Worked example: row 02 unticked with caption "0" is disabled and drawn in DarkViolet
            ' here, then hidden below. It stays both unavailable and out of view until either the
            ' tick or the caption changes on a later call.
            Form1.CavQualDateTimePicker02.Enabled = False
            Form1.CavQualTextBox02.Enabled = False
            Form1.CavQualCheckBox02.ForeColor = Color.DarkViolet
            Form1.CavQualLabel02.ForeColor = Color.DarkViolet
            Form1.CavQualCheckBox02.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            Form1.CavQualLabel02.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        End If

        ' Row 02 visibility. As in every row, all four of its controls are switched together.
        If Form1.CavQualCheckBox02.Text = "0" Or Form1.CavQualCheckBox02.Text = "" Then
            ' Each row's two blocks read and write only controls carrying that row's suffix. The
            ' rows can therefore be reordered, or one row's rules changed, without affecting any
            ' other row.
            Form1.CavQualCheckBox02.Visible = False
            Form1.CavQualDateTimePicker02.Visible = False
            Form1.CavQualLabel02.Visible = False
            Form1.CavQualTextBox02.Visible = False
        Else
            Form1.CavQualCheckBox02.Visible = True
            Form1.CavQualDateTimePicker02.Visible = True
            Form1.CavQualLabel02.Visible = True
            Form1.CavQualTextBox02.Visible = True
        End If

        ' Row 03 takes both of its decisions from CavQualCheckBox03 alone. A suffix slip in any
        ' name below would make that control follow another row's tick or caption while still
        ' sitting in row 03.
        If Form1.CavQualCheckBox03.Checked = True Then
            ' Only the picker's Enabled flag is touched here. Its Value is neither set nor read by
            ' this method, so whatever date it holds survives any number of calls.
            Form1.CavQualDateTimePicker03.Enabled = True
            Form1.CavQualTextBox03.Enabled = True
            Form1.CavQualCheckBox03.ForeColor = Color.Green
            Form1.CavQualLabel03.ForeColor = Color.Green
            Form1.CavQualCheckBox03.Font = New Font("Arial", 9, FontStyle.Bold)
            Form1.CavQualLabel03.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            Form1.CavQualDateTimePicker03.Enabled = False
            Form1.CavQualTextBox03.Enabled = False
            Form1.CavQualCheckBox03.ForeColor = Color.DarkViolet
            Form1.CavQualLabel03.ForeColor = Color.DarkViolet
            Form1.CavQualCheckBox03.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            Form1.CavQualLabel03.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        End If

        ' VB's = on strings treats Nothing as equal to "", so a caption of Nothing hides the row
        ' just as an empty caption does. "0" contains no letters, so Option Compare Text and
        ' Option Compare Binary give the same answer here.
        If Form1.CavQualCheckBox03.Text = "0" Or Form1.CavQualCheckBox03.Text = "" Then
            Form1.CavQualCheckBox03.Visible = False
            Form1.CavQualDateTimePicker03.Visible = False
            Form1.CavQualLabel03.Visible = False
            Form1.CavQualTextBox03.Visible = False
        Else
            Form1.CavQualCheckBox03.Visible = True
            Form1.CavQualDateTimePicker03.Visible = True
            Form1.CavQualLabel03.Visible = True
            Form1.CavQualTextBox03.Visible = True
        End If

        ' Each call makes ten property writes per row, six in the styling block and four in the
        ' visibility block. That is 150 writes for the fifteen rows, plus 30 new Font objects, two
        ' per row.
        If Form1.CavQualCheckBox04.Checked = True Then
            Form1.CavQualDateTimePicker04.Enabled = True
            Form1.CavQualTextBox04.Enabled = True
            Form1.CavQualCheckBox04.ForeColor = Color.Green
            Form1.CavQualLabel04.ForeColor = Color.Green
            Form1.CavQualCheckBox04.Font = New Font("Arial", 9, FontStyle.Bold)
            Form1.CavQualLabel04.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            Form1.CavQualDateTimePicker04.Enabled = False
            Form1.CavQualTextBox04.Enabled = False
            Form1.CavQualCheckBox04.ForeColor = Color.DarkViolet
            Form1.CavQualLabel04.ForeColor = Color.DarkViolet
            Form1.CavQualCheckBox04.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            Form1.CavQualLabel04.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        End If

        ' Worked example: a caption of "1" or "A" leaves row 04 shown whatever its tick state.
        ' Only the exact captions "0" and "" hide it.
        If Form1.CavQualCheckBox04.Text = "0" Or Form1.CavQualCheckBox04.Text = "" Then
            Form1.CavQualCheckBox04.Visible = False
            Form1.CavQualDateTimePicker04.Visible = False
            Form1.CavQualLabel04.Visible = False
            Form1.CavQualTextBox04.Visible = False
        Else
            Form1.CavQualCheckBox04.Visible = True
            Form1.CavQualDateTimePicker04.Visible = True
            Form1.CavQualLabel04.Visible = True
            Form1.CavQualTextBox04.Visible = True
        End If

        ' Every statement here writes control properties directly, so the method has to run on the
        ' thread that created Form1. A caller on a worker thread would have to marshal the call
        ' through Form1.Invoke first.
        If Form1.CavQualCheckBox05.Checked = True Then
            Form1.CavQualDateTimePicker05.Enabled = True
            Form1.CavQualTextBox05.Enabled = True
            Form1.CavQualCheckBox05.ForeColor = Color.Green
            Form1.CavQualLabel05.ForeColor = Color.Green
            Form1.CavQualCheckBox05.Font = New Font("Arial", 9, FontStyle.Bold)
            Form1.CavQualLabel05.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            ' A disabled date picker and text box cannot take focus. Tab therefore skips them on
            ' unticked rows, while still stopping on the check box, which stays enabled.
            Form1.CavQualDateTimePicker05.Enabled = False
            Form1.CavQualTextBox05.Enabled = False
            Form1.CavQualCheckBox05.ForeColor = Color.DarkViolet
            Form1.CavQualLabel05.ForeColor = Color.DarkViolet
            Form1.CavQualCheckBox05.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            Form1.CavQualLabel05.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        End If

        If Form1.CavQualCheckBox05.Text = "0" Or Form1.CavQualCheckBox05.Text = "" Then
            ' Hidden controls cannot take focus either, so for a hidden row Tab skips all four
            ' controls, the check box included.
            Form1.CavQualCheckBox05.Visible = False
            Form1.CavQualDateTimePicker05.Visible = False
            Form1.CavQualLabel05.Visible = False
            Form1.CavQualTextBox05.Visible = False
        Else
            ' The caption tested above is also the text drawn beside the check box. A row is
            ' therefore shown exactly when it has a caption other than "0" to display.
            Form1.CavQualCheckBox05.Visible = True
            Form1.CavQualDateTimePicker05.Visible = True
            Form1.CavQualLabel05.Visible = True
            Form1.CavQualTextBox05.Visible = True
        End If

        ' Worked example: row 06 is ticked, then the user unticks it and the method runs again.
        ' The date picker and text box lose input, the check box and label swap green Arial 9 bold
        ' for DarkViolet Microsoft Sans Serif 8, and visibility is recomputed from the unchanged
        ' caption, so the row stays shown or hidden as before.
        If Form1.CavQualCheckBox06.Checked = True Then
            Form1.CavQualDateTimePicker06.Enabled = True
            Form1.CavQualTextBox06.Enabled = True
            Form1.CavQualCheckBox06.ForeColor = Color.Green
            Form1.CavQualLabel06.ForeColor = Color.Green
            Form1.CavQualCheckBox06.Font = New Font("Arial", 9, FontStyle.Bold)
            Form1.CavQualLabel06.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            Form1.CavQualDateTimePicker06.Enabled = False
            Form1.CavQualTextBox06.Enabled = False
            Form1.CavQualCheckBox06.ForeColor = Color.DarkViolet
            Form1.CavQualLabel06.ForeColor = Color.DarkViolet
            Form1.CavQualCheckBox06.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            Form1.CavQualLabel06.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        End If

        ' Form1 here is the Visual Basic default instance, which is created on first access.
        ' Calling this method before that form exists creates it and styles a form that has not
        ' yet been shown.
        If Form1.CavQualCheckBox06.Text = "0" Or Form1.CavQualCheckBox06.Text = "" Then
            Form1.CavQualCheckBox06.Visible = False
            Form1.CavQualDateTimePicker06.Visible = False
            Form1.CavQualLabel06.Visible = False
            Form1.CavQualTextBox06.Visible = False
        Else
            Form1.CavQualCheckBox06.Visible = True
            Form1.CavQualDateTimePicker06.Visible = True
            Form1.CavQualLabel06.Visible = True
            Form1.CavQualTextBox06.Visible = True
        End If

        ' Enabled = True lets these controls take input only if every container above them is also
        ' enabled. Inside a disabled panel their Enabled getter still reads False.
        If Form1.CavQualCheckBox07.Checked = True Then
            Form1.CavQualDateTimePicker07.Enabled = True
            Form1.CavQualTextBox07.Enabled = True
            Form1.CavQualCheckBox07.ForeColor = Color.Green
            Form1.CavQualLabel07.ForeColor = Color.Green
            Form1.CavQualCheckBox07.Font = New Font("Arial", 9, FontStyle.Bold)
            Form1.CavQualLabel07.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            Form1.CavQualDateTimePicker07.Enabled = False
            Form1.CavQualTextBox07.Enabled = False
            Form1.CavQualCheckBox07.ForeColor = Color.DarkViolet
            Form1.CavQualLabel07.ForeColor = Color.DarkViolet
            Form1.CavQualCheckBox07.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            Form1.CavQualLabel07.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        End If

        ' Each row ends in one of four states from its two inputs: ticked or not, and hidden or
        ' shown. Row 07 ticked with caption "Sump" ends enabled, green and shown.
        If Form1.CavQualCheckBox07.Text = "0" Or Form1.CavQualCheckBox07.Text = "" Then
            Form1.CavQualCheckBox07.Visible = False
            Form1.CavQualDateTimePicker07.Visible = False
            Form1.CavQualLabel07.Visible = False
            Form1.CavQualTextBox07.Visible = False
        Else
            Form1.CavQualCheckBox07.Visible = True
            Form1.CavQualDateTimePicker07.Visible = True
            Form1.CavQualLabel07.Visible = True
            Form1.CavQualTextBox07.Visible = True
        End If

        ' Bold text is wider than regular text at the same size. With AutoSize on, the ticked
        ' caption in Arial 9 bold needs more width than the unticked one.
        If Form1.CavQualCheckBox08.Checked = True Then
            Form1.CavQualDateTimePicker08.Enabled = True
            Form1.CavQualTextBox08.Enabled = True
            Form1.CavQualCheckBox08.ForeColor = Color.Green
            Form1.CavQualLabel08.ForeColor = Color.Green
            Form1.CavQualCheckBox08.Font = New Font("Arial", 9, FontStyle.Bold)
            Form1.CavQualLabel08.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            Form1.CavQualDateTimePicker08.Enabled = False
            Form1.CavQualTextBox08.Enabled = False
            Form1.CavQualCheckBox08.ForeColor = Color.DarkViolet
            Form1.CavQualLabel08.ForeColor = Color.DarkViolet
            Form1.CavQualCheckBox08.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            Form1.CavQualLabel08.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        End If

        ' Worked example: row 08 unticked with caption "" is disabled and DarkViolet, and then
        ' hidden. It reappears on the first call after its caption is set to anything other than
        ' "0" or "".
        If Form1.CavQualCheckBox08.Text = "0" Or Form1.CavQualCheckBox08.Text = "" Then
            Form1.CavQualCheckBox08.Visible = False
            Form1.CavQualDateTimePicker08.Visible = False
            Form1.CavQualLabel08.Visible = False
            Form1.CavQualTextBox08.Visible = False
        Else
            Form1.CavQualCheckBox08.Visible = True
            Form1.CavQualDateTimePicker08.Visible = True
            Form1.CavQualLabel08.Visible = True
            Form1.CavQualTextBox08.Visible = True
        End If

        ' The styling block never reads the text box or date picker, so data a user has typed into
        ' row 09 never affects its colour, font or enabled state.
        If Form1.CavQualCheckBox09.Checked = True Then
            Form1.CavQualDateTimePicker09.Enabled = True
            Form1.CavQualTextBox09.Enabled = True
            Form1.CavQualCheckBox09.ForeColor = Color.Green
            Form1.CavQualLabel09.ForeColor = Color.Green
            Form1.CavQualCheckBox09.Font = New Font("Arial", 9, FontStyle.Bold)
            Form1.CavQualLabel09.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            Form1.CavQualDateTimePicker09.Enabled = False
            Form1.CavQualTextBox09.Enabled = False
            Form1.CavQualCheckBox09.ForeColor = Color.DarkViolet
            Form1.CavQualLabel09.ForeColor = Color.DarkViolet
            Form1.CavQualCheckBox09.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            Form1.CavQualLabel09.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        End If

        ' CavQualLabel09's own Text is not read. A label caption of "0" therefore does not hide
        ' the row; only the check box caption counts.
        If Form1.CavQualCheckBox09.Text = "0" Or Form1.CavQualCheckBox09.Text = "" Then
            Form1.CavQualCheckBox09.Visible = False
            Form1.CavQualDateTimePicker09.Visible = False
            Form1.CavQualLabel09.Visible = False
            Form1.CavQualTextBox09.Visible = False
        Else
            Form1.CavQualCheckBox09.Visible = True
            Form1.CavQualDateTimePicker09.Visible = True
            Form1.CavQualLabel09.Visible = True
            Form1.CavQualTextBox09.Visible = True
        End If

        ' Worked example: row 10 unticked with caption "Intro" is disabled and DarkViolet but
        ' still shown. The user sees the entry and can tick it to open its date and text fields.
        If Form1.CavQualCheckBox10.Checked = True Then
            Form1.CavQualDateTimePicker10.Enabled = True
            Form1.CavQualTextBox10.Enabled = True
            Form1.CavQualCheckBox10.ForeColor = Color.Green
            Form1.CavQualLabel10.ForeColor = Color.Green
            Form1.CavQualCheckBox10.Font = New Font("Arial", 9, FontStyle.Bold)
            Form1.CavQualLabel10.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            Form1.CavQualDateTimePicker10.Enabled = False
            Form1.CavQualTextBox10.Enabled = False
            Form1.CavQualCheckBox10.ForeColor = Color.DarkViolet
            Form1.CavQualLabel10.ForeColor = Color.DarkViolet
            Form1.CavQualCheckBox10.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            Form1.CavQualLabel10.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        End If

        ' The visibility test runs on every call, even when only a tick changed. A caption edited
        ' elsewhere since the last call is therefore picked up here too.
        If Form1.CavQualCheckBox10.Text = "0" Or Form1.CavQualCheckBox10.Text = "" Then
            Form1.CavQualCheckBox10.Visible = False
            Form1.CavQualDateTimePicker10.Visible = False
            Form1.CavQualLabel10.Visible = False
            Form1.CavQualTextBox10.Visible = False
        Else
            Form1.CavQualCheckBox10.Visible = True
            Form1.CavQualDateTimePicker10.Visible = True
            Form1.CavQualLabel10.Visible = True
            Form1.CavQualTextBox10.Visible = True
        End If

        ' Assigning Font raises the control's FontChanged event and can trigger a relayout of the
        ' row, even when the new font matches the one already in place.
        If Form1.CavQualCheckBox11.Checked = True Then
            Form1.CavQualDateTimePicker11.Enabled = True
            Form1.CavQualTextBox11.Enabled = True
            Form1.CavQualCheckBox11.ForeColor = Color.Green
            Form1.CavQualLabel11.ForeColor = Color.Green
            Form1.CavQualCheckBox11.Font = New Font("Arial", 9, FontStyle.Bold)
            Form1.CavQualLabel11.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            Form1.CavQualDateTimePicker11.Enabled = False
            Form1.CavQualTextBox11.Enabled = False
            Form1.CavQualCheckBox11.ForeColor = Color.DarkViolet
            Form1.CavQualLabel11.ForeColor = Color.DarkViolet
            Form1.CavQualCheckBox11.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            Form1.CavQualLabel11.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        End If

        ' Row 11 is decided by CavQualCheckBox11.Text alone. Neither the date picker's value nor
        ' the text box contents play any part in whether the row is shown.
        If Form1.CavQualCheckBox11.Text = "0" Or Form1.CavQualCheckBox11.Text = "" Then
            Form1.CavQualCheckBox11.Visible = False
            Form1.CavQualDateTimePicker11.Visible = False
            Form1.CavQualLabel11.Visible = False
            Form1.CavQualTextBox11.Visible = False
        Else
            Form1.CavQualCheckBox11.Visible = True
            Form1.CavQualDateTimePicker11.Visible = True
            Form1.CavQualLabel11.Visible = True
            Form1.CavQualTextBox11.Visible = True
        End If

        ' Worked example: row 12 with CheckState Indeterminate in a three-state box counts as
        ' ticked, so it is enabled and drawn green Arial 9 bold like a fully ticked row.
        If Form1.CavQualCheckBox12.Checked = True Then
            Form1.CavQualDateTimePicker12.Enabled = True
            Form1.CavQualTextBox12.Enabled = True
            Form1.CavQualCheckBox12.ForeColor = Color.Green
            Form1.CavQualLabel12.ForeColor = Color.Green
            Form1.CavQualCheckBox12.Font = New Font("Arial", 9, FontStyle.Bold)
            Form1.CavQualLabel12.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            Form1.CavQualDateTimePicker12.Enabled = False
            Form1.CavQualTextBox12.Enabled = False
            Form1.CavQualCheckBox12.ForeColor = Color.DarkViolet
            Form1.CavQualLabel12.ForeColor = Color.DarkViolet
            Form1.CavQualCheckBox12.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            Form1.CavQualLabel12.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        End If

        ' Worked example: row 12 with caption "0 " (trailing space) is not an exact match for "0",
        ' so the row stays shown.
        If Form1.CavQualCheckBox12.Text = "0" Or Form1.CavQualCheckBox12.Text = "" Then
            Form1.CavQualCheckBox12.Visible = False
            Form1.CavQualDateTimePicker12.Visible = False
            Form1.CavQualLabel12.Visible = False
            Form1.CavQualTextBox12.Visible = False
        Else
            Form1.CavQualCheckBox12.Visible = True
            Form1.CavQualDateTimePicker12.Visible = True
            Form1.CavQualLabel12.Visible = True
            Form1.CavQualTextBox12.Visible = True
        End If

        ' Row 13 is handled after row 12 and before row 14. No row reads another row's controls,
        ' so this order has no effect on the final result.
        If Form1.CavQualCheckBox13.Checked = True Then
            Form1.CavQualDateTimePicker13.Enabled = True
            Form1.CavQualTextBox13.Enabled = True
            Form1.CavQualCheckBox13.ForeColor = Color.Green
            Form1.CavQualLabel13.ForeColor = Color.Green
            Form1.CavQualCheckBox13.Font = New Font("Arial", 9, FontStyle.Bold)
            Form1.CavQualLabel13.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            Form1.CavQualDateTimePicker13.Enabled = False
            Form1.CavQualTextBox13.Enabled = False
            Form1.CavQualCheckBox13.ForeColor = Color.DarkViolet
            Form1.CavQualLabel13.ForeColor = Color.DarkViolet
            Form1.CavQualCheckBox13.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            Form1.CavQualLabel13.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        End If

        ' Hiding row 13 does not free or remove its controls. They stay on Form1 with their values
        ' and can be read by other code while hidden.
        If Form1.CavQualCheckBox13.Text = "0" Or Form1.CavQualCheckBox13.Text = "" Then
            Form1.CavQualCheckBox13.Visible = False
            Form1.CavQualDateTimePicker13.Visible = False
            Form1.CavQualLabel13.Visible = False
            Form1.CavQualTextBox13.Visible = False
        Else
            Form1.CavQualCheckBox13.Visible = True
            Form1.CavQualDateTimePicker13.Visible = True
            Form1.CavQualLabel13.Visible = True
            Form1.CavQualTextBox13.Visible = True
        End If

        ' Worked example: row 14 ticked with caption "Cavern" ends enabled, green and shown. Run
        ' again with the tick cleared, it ends disabled, DarkViolet and still shown.
        If Form1.CavQualCheckBox14.Checked = True Then
            Form1.CavQualDateTimePicker14.Enabled = True
            Form1.CavQualTextBox14.Enabled = True
            Form1.CavQualCheckBox14.ForeColor = Color.Green
            Form1.CavQualLabel14.ForeColor = Color.Green
            Form1.CavQualCheckBox14.Font = New Font("Arial", 9, FontStyle.Bold)
            Form1.CavQualLabel14.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            Form1.CavQualDateTimePicker14.Enabled = False
            Form1.CavQualTextBox14.Enabled = False
            Form1.CavQualCheckBox14.ForeColor = Color.DarkViolet
            Form1.CavQualLabel14.ForeColor = Color.DarkViolet
            Form1.CavQualCheckBox14.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            Form1.CavQualLabel14.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        End If

        ' Visible is assigned even when it already holds the same value. Each call therefore sets
        ' all 60 Visible flags, four for each of the fifteen rows.
        If Form1.CavQualCheckBox14.Text = "0" Or Form1.CavQualCheckBox14.Text = "" Then
            Form1.CavQualCheckBox14.Visible = False
            Form1.CavQualDateTimePicker14.Visible = False
            Form1.CavQualLabel14.Visible = False
            Form1.CavQualTextBox14.Visible = False
        Else
            Form1.CavQualCheckBox14.Visible = True
            Form1.CavQualDateTimePicker14.Visible = True
            Form1.CavQualLabel14.Visible = True
            Form1.CavQualTextBox14.Visible = True
        End If

        ' Row 15 is the last row handled. A new row needs both a styling block and a visibility
        ' block, each naming that row's four controls by its two-digit suffix.
        If Form1.CavQualCheckBox15.Checked = True Then
            ' Row 15 follows the same tick rule as every earlier row. The styling block below
            ' assigns the same colours and fonts, so all fifteen rows look identical in each
            ' state.
            Form1.CavQualDateTimePicker15.Enabled = True
            Form1.CavQualTextBox15.Enabled = True
            Form1.CavQualCheckBox15.ForeColor = Color.Green
            Form1.CavQualLabel15.ForeColor = Color.Green
            Form1.CavQualCheckBox15.Font = New Font("Arial", 9, FontStyle.Bold)
            Form1.CavQualLabel15.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            Form1.CavQualDateTimePicker15.Enabled = False
            Form1.CavQualTextBox15.Enabled = False
            Form1.CavQualCheckBox15.ForeColor = Color.DarkViolet
            Form1.CavQualLabel15.ForeColor = Color.DarkViolet
            Form1.CavQualCheckBox15.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            Form1.CavQualLabel15.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        End If

        ' Row 15 visibility, the final step. Nothing after it depends on the state set here.
        If Form1.CavQualCheckBox15.Text = "0" Or Form1.CavQualCheckBox15.Text = "" Then
            ' The method ends right after this block. On return, every row's enabled state,
            ' colours, fonts and visibility reflect only its current Checked value and caption.
            Form1.CavQualCheckBox15.Visible = False
            Form1.CavQualDateTimePicker15.Visible = False
            Form1.CavQualLabel15.Visible = False
            Form1.CavQualTextBox15.Visible = False
        Else
            Form1.CavQualCheckBox15.Visible = True
            Form1.CavQualDateTimePicker15.Visible = True
            Form1.CavQualLabel15.Visible = True
            Form1.CavQualTextBox15.Visible = True
        End If

    End Sub

End Module
