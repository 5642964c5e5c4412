Imports System.Data.SqlServerCe
Imports System.Math

Partial Module Calcs

    ''' <summary>
    ''' Brings all 26 specialty entries on Form1 in line with their current state. Each entry gets
    ''' two independent passes. Checked drives the picker's Enabled flag, the colour and the font.
    ''' The entry's own Text drives Visible. The method reads
    ''' state only at the moment it runs, so it has to be called again after any change to those
    ''' Checked or Text values. Form1 here is the VB default instance, so only that instance's
    ''' controls are updated.
    ''' </summary>
    Public Sub SpecQualChange()
        'Last Revision Date:  1/10/12
        If Form1.SpecCheckBox01.Checked = True Then
            ' Checked entries get an editable date picker and a bold green Arial 9 label, one
            ' point larger than the unchecked font.
            Form1.SpecDateTimePicker01.Enabled = True
            ' Reading Form1 through the VB default instance creates that form if none exists yet.
            ' Calling this before the form is shown therefore styles a form that has not been
            ' displayed. Checked is also True when a box's CheckState is Indeterminate, so a
            ' three-state box in that state gets the green style and an enabled picker.
            Form1.SpecCheckBox01.ForeColor = Color.Green
            ' A fresh Font object is built from fixed values for each slot on every call, so the
            ' checked look never depends on the font the box had before. One call builds 26 Font
            ' objects in all. The sizes 9 here and 8 below are in points, the default unit of this
            ' Font constructor.
            Form1.SpecCheckBox01.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            ' Unchecked entries get a disabled picker, which blocks edits but leaves its current
            ' value in place. The label goes back to regular DarkViolet Microsoft Sans Serif 8.
            Form1.SpecDateTimePicker01.Enabled = False
            ' Green and DarkViolet are the only two colours this method assigns. After a run, each
            ' box's ForeColor matches its Checked state, whatever colour the designer gave it.
            Form1.SpecCheckBox01.ForeColor = Color.DarkViolet
            ' For example, a box that has just been unticked stays bold green Arial 9 until the
            ' next call. That call turns it into regular violet Microsoft Sans Serif 8.
            Form1.SpecCheckBox01.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        End If
        ' Visibility is decided apart from the checked styling above, so hiding never clears a
        ' qualification: a checked entry stays checked, with its picker enabled, while hidden.
        ' VB's Or always evaluates both comparisons, which costs nothing here because both are
        ' plain Text reads. The match on "0" is an exact string compare, so "00" or " 0" leaves
        ' the entry visible. An entry whose own Text is blank is hidden.
        If Form1.SpecCheckBox01.Text = "0" Or Form1.SpecCheckBox01.Text = "" Then
            ' The checkbox and its picker are always hidden or shown together, so after this runs
            ' the two never disagree on Visible.
            Form1.SpecCheckBox01.Visible = False
            ' Hiding the picker leaves its Value untouched. A date entered earlier is still there
            ' if the entry is shown again after its Text changes.
            Form1.SpecDateTimePicker01.Visible = False
        Else
            ' A shown entry keeps the Enabled state and style set just above. A visible unchecked
            ' entry therefore appears violet with a disabled picker.
            Form1.SpecCheckBox01.Visible = True
            ' Setting Visible to True shows the control only if its parent containers are visible
            ' too. This method never touches a parent, so a hidden container keeps the whole entry
            ' out of sight.
            Form1.SpecDateTimePicker01.Visible = True
        End If
        ' Slots 02 to 26 repeat slot 01 and differ only in the two-digit suffix. A change to
        ' colours, fonts or the hide rule has to be made in every one of the 26 blocks, or the
        ' entries will be styled or hidden inconsistently.
        If Form1.SpecCheckBox02.Checked = True Then
            ' For example, for slot 02: unchecked with Text "0" ends disabled, violet and hidden.
            ' Checked with Text "00" ends enabled, green and shown, because "00" does not match
            ' "0".
            Form1.SpecDateTimePicker02.Enabled = True
            Form1.SpecCheckBox02.ForeColor = Color.Green
            Form1.SpecCheckBox02.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            ' Disabling the picker only blocks edits by the user. Code elsewhere can still set its
            ' Value while it is disabled.
            Form1.SpecDateTimePicker02.Enabled = False
            Form1.SpecCheckBox02.ForeColor = Color.DarkViolet
            Form1.SpecCheckBox02.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        End If
        ' Every slot is gated on its own text, as slot 01 is.
        If Form1.SpecCheckBox02.Text = "0" Or Form1.SpecCheckBox02.Text = "" Then
            ' In VB, the = compare treats Nothing as equal to "", so a Text of Nothing would hide
            ' the entry the same way a blank one does.
            Form1.SpecCheckBox02.Visible = False
            Form1.SpecDateTimePicker02.Visible = False
        Else
            ' The checkbox itself is never disabled by this method. A shown entry can therefore
            ' always be ticked or unticked by the user, and only its picker is locked.
            Form1.SpecCheckBox02.Visible = True
            Form1.SpecDateTimePicker02.Visible = True
        End If
        ' For example, slot 03 checked with Text "0": the picker is enabled and the label turns
        ' bold green, then both controls are hidden. Ticking it again later changes only the
        ' styling; visibility changes only when its Text changes and this method runs again.
        If Form1.SpecCheckBox03.Checked = True Then
            Form1.SpecDateTimePicker03.Enabled = True
            Form1.SpecCheckBox03.ForeColor = Color.Green
            Form1.SpecCheckBox03.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            Form1.SpecDateTimePicker03.Enabled = False
            Form1.SpecCheckBox03.ForeColor = Color.DarkViolet
            Form1.SpecCheckBox03.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        End If
        ' Each slot reads and writes only its own checkbox and picker. The 26 slots therefore give
        ' the same result in any order, and the styling and visibility passes within a slot could
        ' be swapped.
        If Form1.SpecCheckBox03.Text = "0" Or Form1.SpecCheckBox03.Text = "" Then
            Form1.SpecCheckBox03.Visible = False
            Form1.SpecDateTimePicker03.Visible = False
        Else
            Form1.SpecCheckBox03.Visible = True
            Form1.SpecDateTimePicker03.Visible = True
        End If
        ' This method reads Checked and Text but never writes them. Calling it from a
        ' CheckedChanged or TextChanged handler therefore does not raise those events again.
        If Form1.SpecCheckBox04.Checked = True Then
            Form1.SpecDateTimePicker04.Enabled = True
            Form1.SpecCheckBox04.ForeColor = Color.Green
            Form1.SpecCheckBox04.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            Form1.SpecDateTimePicker04.Enabled = False
            Form1.SpecCheckBox04.ForeColor = Color.DarkViolet
            Form1.SpecCheckBox04.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        End If
        If Form1.SpecCheckBox04.Text = "0" Or Form1.SpecCheckBox04.Text = "" Then
            ' A hidden checkbox cannot be clicked. While the entry is hidden, its Checked value
            ' can be changed only by code.
            Form1.SpecCheckBox04.Visible = False
            Form1.SpecDateTimePicker04.Visible = False
        Else
            Form1.SpecCheckBox04.Visible = True
            Form1.SpecDateTimePicker04.Visible = True
        End If
        ' Per slot, the method makes five property writes: Enabled, ForeColor and Font in the
        ' first pass, and two Visible writes in the second. Over 26 slots that is 130 writes on
        ' each call.
        If Form1.SpecCheckBox05.Checked = True Then
            Form1.SpecDateTimePicker05.Enabled = True
            Form1.SpecCheckBox05.ForeColor = Color.Green
            Form1.SpecCheckBox05.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            Form1.SpecDateTimePicker05.Enabled = False
            Form1.SpecCheckBox05.ForeColor = Color.DarkViolet
            Form1.SpecCheckBox05.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        End If
        ' For example, slot 05 unchecked with Text "X": the entry is shown with a regular violet
        ' label and a greyed picker, which still displays its last date.
        If Form1.SpecCheckBox05.Text = "0" Or Form1.SpecCheckBox05.Text = "" Then
            Form1.SpecCheckBox05.Visible = False
            Form1.SpecDateTimePicker05.Visible = False
        Else
            Form1.SpecCheckBox05.Visible = True
            Form1.SpecDateTimePicker05.Visible = True
        End If
        If Form1.SpecCheckBox06.Checked = True Then
            Form1.SpecDateTimePicker06.Enabled = True
            Form1.SpecCheckBox06.ForeColor = Color.Green
            Form1.SpecCheckBox06.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            Form1.SpecDateTimePicker06.Enabled = False
            Form1.SpecCheckBox06.ForeColor = Color.DarkViolet
            Form1.SpecCheckBox06.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        End If
        ' The "0" test compares the whole Text. A caption such as "0 " with a trailing space, or
        ' "O" typed as a letter, keeps the entry visible.
        If Form1.SpecCheckBox06.Text = "0" Or Form1.SpecCheckBox06.Text = "" Then
            Form1.SpecCheckBox06.Visible = False
            Form1.SpecDateTimePicker06.Visible = False
        Else
            Form1.SpecCheckBox06.Visible = True
            Form1.SpecDateTimePicker06.Visible = True
        End If
        If Form1.SpecCheckBox07.Checked = True Then
            Form1.SpecDateTimePicker07.Enabled = True
            Form1.SpecCheckBox07.ForeColor = Color.Green
            Form1.SpecCheckBox07.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            Form1.SpecDateTimePicker07.Enabled = False
            Form1.SpecCheckBox07.ForeColor = Color.DarkViolet
            Form1.SpecCheckBox07.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        End If
        ' Both passes use the state as it is on entry to this slot. Nothing in the first pass
        ' changes Checked or Text, so the second pass sees the same values.
        If Form1.SpecCheckBox07.Text = "0" Or Form1.SpecCheckBox07.Text = "" Then
            Form1.SpecCheckBox07.Visible = False
            Form1.SpecDateTimePicker07.Visible = False
        Else
            Form1.SpecCheckBox07.Visible = True
            Form1.SpecDateTimePicker07.Visible = True
        End If
        If Form1.SpecCheckBox08.Checked = True Then
            Form1.SpecDateTimePicker08.Enabled = True
            Form1.SpecCheckBox08.ForeColor = Color.Green
            Form1.SpecCheckBox08.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            Form1.SpecDateTimePicker08.Enabled = False
            Form1.SpecCheckBox08.ForeColor = Color.DarkViolet
            Form1.SpecCheckBox08.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        End If
        ' For example, slot 08 checked with Text "" and then unchecked while hidden: on the next
        ' call it turns violet and its picker is disabled, and it stays hidden.
        If Form1.SpecCheckBox08.Text = "0" Or Form1.SpecCheckBox08.Text = "" Then
            Form1.SpecCheckBox08.Visible = False
            Form1.SpecDateTimePicker08.Visible = False
        Else
            Form1.SpecCheckBox08.Visible = True
            Form1.SpecDateTimePicker08.Visible = True
        End If
        If Form1.SpecCheckBox09.Checked = True Then
            Form1.SpecDateTimePicker09.Enabled = True
            Form1.SpecCheckBox09.ForeColor = Color.Green
            Form1.SpecCheckBox09.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            Form1.SpecDateTimePicker09.Enabled = False
            Form1.SpecCheckBox09.ForeColor = Color.DarkViolet
            Form1.SpecCheckBox09.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        End If
        ' No exception handling surrounds these blocks. If a slot's control threw on a property
        ' write, the slots after it would keep their old styling and visibility.
        If Form1.SpecCheckBox09.Text = "0" Or Form1.SpecCheckBox09.Text = "" Then
            Form1.SpecCheckBox09.Visible = False
            Form1.SpecDateTimePicker09.Visible = False
        Else
            Form1.SpecCheckBox09.Visible = True
            Form1.SpecDateTimePicker09.Visible = True
        End If
        If Form1.SpecCheckBox10.Checked = True Then
            Form1.SpecDateTimePicker10.Enabled = True
            Form1.SpecCheckBox10.ForeColor = Color.Green
            Form1.SpecCheckBox10.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            Form1.SpecDateTimePicker10.Enabled = False
            Form1.SpecCheckBox10.ForeColor = Color.DarkViolet
            Form1.SpecCheckBox10.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        End If
        ' The pickers are enabled or disabled only, never given a value. Whatever date they hold
        ' comes from code outside this method.
        If Form1.SpecCheckBox10.Text = "0" Or Form1.SpecCheckBox10.Text = "" Then
            Form1.SpecCheckBox10.Visible = False
            Form1.SpecDateTimePicker10.Visible = False
        Else
            Form1.SpecCheckBox10.Visible = True
            Form1.SpecDateTimePicker10.Visible = True
        End If
        If Form1.SpecCheckBox11.Checked = True Then
            Form1.SpecDateTimePicker11.Enabled = True
            Form1.SpecCheckBox11.ForeColor = Color.Green
            Form1.SpecCheckBox11.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            Form1.SpecDateTimePicker11.Enabled = False
            Form1.SpecCheckBox11.ForeColor = Color.DarkViolet
            Form1.SpecCheckBox11.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        End If
        ' A slot is fully determined by two inputs, Checked and whether Text is "0" or blank. That
        ' gives four outcomes: shown or hidden, each either green and enabled or violet and
        ' disabled.
        If Form1.SpecCheckBox11.Text = "0" Or Form1.SpecCheckBox11.Text = "" Then
            Form1.SpecCheckBox11.Visible = False
            Form1.SpecDateTimePicker11.Visible = False
        Else
            Form1.SpecCheckBox11.Visible = True
            Form1.SpecDateTimePicker11.Visible = True
        End If
        If Form1.SpecCheckBox12.Checked = True Then
            Form1.SpecDateTimePicker12.Enabled = True
            Form1.SpecCheckBox12.ForeColor = Color.Green
            Form1.SpecCheckBox12.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            Form1.SpecDateTimePicker12.Enabled = False
            Form1.SpecCheckBox12.ForeColor = Color.DarkViolet
            Form1.SpecCheckBox12.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        End If
        ' For example, slot 12 checked with Text "Z": shown, bold green Arial 9, picker enabled,
        ' which is the only combination in which a user can edit that slot's date.
        If Form1.SpecCheckBox12.Text = "0" Or Form1.SpecCheckBox12.Text = "" Then
            Form1.SpecCheckBox12.Visible = False
            Form1.SpecDateTimePicker12.Visible = False
        Else
            Form1.SpecCheckBox12.Visible = True
            Form1.SpecDateTimePicker12.Visible = True
        End If
        If Form1.SpecCheckBox13.Checked = True Then
            Form1.SpecDateTimePicker13.Enabled = True
            Form1.SpecCheckBox13.ForeColor = Color.Green
            Form1.SpecCheckBox13.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            Form1.SpecDateTimePicker13.Enabled = False
            Form1.SpecCheckBox13.ForeColor = Color.DarkViolet
            Form1.SpecCheckBox13.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        End If
        ' Setting Visible to the value it already has leaves the control as it was, so repeated
        ' calls with unchanged state cause no visible change.
        If Form1.SpecCheckBox13.Text = "0" Or Form1.SpecCheckBox13.Text = "" Then
            Form1.SpecCheckBox13.Visible = False
            Form1.SpecDateTimePicker13.Visible = False
        Else
            Form1.SpecCheckBox13.Visible = True
            Form1.SpecDateTimePicker13.Visible = True
        End If
        If Form1.SpecCheckBox14.Checked = True Then
            Form1.SpecDateTimePicker14.Enabled = True
            Form1.SpecCheckBox14.ForeColor = Color.Green
            Form1.SpecCheckBox14.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            Form1.SpecDateTimePicker14.Enabled = False
            Form1.SpecCheckBox14.ForeColor = Color.DarkViolet
            Form1.SpecCheckBox14.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        End If
        ' For example, slot 14 unchecked with Text "": hidden, with a disabled picker and a violet
        ' label, which appear only after its Text is set to anything other than "0" or blank and
        ' this method runs.
        If Form1.SpecCheckBox14.Text = "0" Or Form1.SpecCheckBox14.Text = "" Then
            Form1.SpecCheckBox14.Visible = False
            Form1.SpecDateTimePicker14.Visible = False
        Else
            Form1.SpecCheckBox14.Visible = True
            Form1.SpecDateTimePicker14.Visible = True
        End If
        If Form1.SpecCheckBox15.Checked = True Then
            Form1.SpecDateTimePicker15.Enabled = True
            Form1.SpecCheckBox15.ForeColor = Color.Green
            Form1.SpecCheckBox15.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            Form1.SpecDateTimePicker15.Enabled = False
            Form1.SpecCheckBox15.ForeColor = Color.DarkViolet
            Form1.SpecCheckBox15.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        End If
        ' Only Form1's default instance is read here. A second Form1 created with New would not be
        ' updated by this method.
        If Form1.SpecCheckBox15.Text = "0" Or Form1.SpecCheckBox15.Text = "" Then
            Form1.SpecCheckBox15.Visible = False
            Form1.SpecDateTimePicker15.Visible = False
        Else
            Form1.SpecCheckBox15.Visible = True
            Form1.SpecDateTimePicker15.Visible = True
        End If
        If Form1.SpecCheckBox16.Checked = True Then
            Form1.SpecDateTimePicker16.Enabled = True
            Form1.SpecCheckBox16.ForeColor = Color.Green
            Form1.SpecCheckBox16.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            Form1.SpecDateTimePicker16.Enabled = False
            Form1.SpecCheckBox16.ForeColor = Color.DarkViolet
            Form1.SpecCheckBox16.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        End If
        ' Checked drives three properties in the first pass, but none of them feeds into the
        ' Visible decision that follows.
        If Form1.SpecCheckBox16.Text = "0" Or Form1.SpecCheckBox16.Text = "" Then
            Form1.SpecCheckBox16.Visible = False
            Form1.SpecDateTimePicker16.Visible = False
        Else
            Form1.SpecCheckBox16.Visible = True
            Form1.SpecDateTimePicker16.Visible = True
        End If
        If Form1.SpecCheckBox17.Checked = True Then
            Form1.SpecDateTimePicker17.Enabled = True
            Form1.SpecCheckBox17.ForeColor = Color.Green
            Form1.SpecCheckBox17.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            Form1.SpecDateTimePicker17.Enabled = False
            Form1.SpecCheckBox17.ForeColor = Color.DarkViolet
            Form1.SpecCheckBox17.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        End If
        ' For example, slot 17 checked with Text "00": shown and green. Slot 17 with Text "0" in
        ' the same state would be hidden, which shows that the match is on the exact string only.
        If Form1.SpecCheckBox17.Text = "0" Or Form1.SpecCheckBox17.Text = "" Then
            Form1.SpecCheckBox17.Visible = False
            Form1.SpecDateTimePicker17.Visible = False
        Else
            Form1.SpecCheckBox17.Visible = True
            Form1.SpecDateTimePicker17.Visible = True
        End If
        If Form1.SpecCheckBox18.Checked = True Then
            Form1.SpecDateTimePicker18.Enabled = True
            Form1.SpecCheckBox18.ForeColor = Color.Green
            Form1.SpecCheckBox18.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            Form1.SpecDateTimePicker18.Enabled = False
            Form1.SpecCheckBox18.ForeColor = Color.DarkViolet
            Form1.SpecCheckBox18.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        End If
        ' The "= True" test gives the same result as testing Checked directly, since Checked is a
        ' Boolean.
        If Form1.SpecCheckBox18.Text = "0" Or Form1.SpecCheckBox18.Text = "" Then
            Form1.SpecCheckBox18.Visible = False
            Form1.SpecDateTimePicker18.Visible = False
        Else
            Form1.SpecCheckBox18.Visible = True
            Form1.SpecDateTimePicker18.Visible = True
        End If
        If Form1.SpecCheckBox19.Checked = True Then
            Form1.SpecDateTimePicker19.Enabled = True
            Form1.SpecCheckBox19.ForeColor = Color.Green
            Form1.SpecCheckBox19.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            Form1.SpecDateTimePicker19.Enabled = False
            Form1.SpecCheckBox19.ForeColor = Color.DarkViolet
            Form1.SpecCheckBox19.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        End If
        ' Visibility ignores Checked, so a user cannot hide an entry by unticking it. Only its
        ' Text controls whether it appears.
        If Form1.SpecCheckBox19.Text = "0" Or Form1.SpecCheckBox19.Text = "" Then
            Form1.SpecCheckBox19.Visible = False
            Form1.SpecDateTimePicker19.Visible = False
        Else
            Form1.SpecCheckBox19.Visible = True
            Form1.SpecDateTimePicker19.Visible = True
        End If
        If Form1.SpecCheckBox20.Checked = True Then
            Form1.SpecDateTimePicker20.Enabled = True
            Form1.SpecCheckBox20.ForeColor = Color.Green
            Form1.SpecCheckBox20.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            Form1.SpecDateTimePicker20.Enabled = False
            Form1.SpecCheckBox20.ForeColor = Color.DarkViolet
            Form1.SpecCheckBox20.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        End If
        ' For example, slot 20 unchecked with Text "20": shown, violet, picker disabled. Ticking
        ' it and calling this method again turns it green and enables the picker, and it stays
        ' visible.
        If Form1.SpecCheckBox20.Text = "0" Or Form1.SpecCheckBox20.Text = "" Then
            Form1.SpecCheckBox20.Visible = False
            Form1.SpecDateTimePicker20.Visible = False
        Else
            Form1.SpecCheckBox20.Visible = True
            Form1.SpecDateTimePicker20.Visible = True
        End If
        If Form1.SpecCheckBox21.Checked = True Then
            Form1.SpecDateTimePicker21.Enabled = True
            Form1.SpecCheckBox21.ForeColor = Color.Green
            Form1.SpecCheckBox21.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            Form1.SpecDateTimePicker21.Enabled = False
            Form1.SpecCheckBox21.ForeColor = Color.DarkViolet
            Form1.SpecCheckBox21.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        End If
        ' The picker's Enabled and Visible are set separately. A hidden picker can still be
        ' enabled, and a shown picker can be disabled.
        If Form1.SpecCheckBox21.Text = "0" Or Form1.SpecCheckBox21.Text = "" Then
            Form1.SpecCheckBox21.Visible = False
            Form1.SpecDateTimePicker21.Visible = False
        Else
            Form1.SpecCheckBox21.Visible = True
            Form1.SpecDateTimePicker21.Visible = True
        End If
        If Form1.SpecCheckBox22.Checked = True Then
            Form1.SpecDateTimePicker22.Enabled = True
            Form1.SpecCheckBox22.ForeColor = Color.Green
            Form1.SpecCheckBox22.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            Form1.SpecDateTimePicker22.Enabled = False
            Form1.SpecCheckBox22.ForeColor = Color.DarkViolet
            Form1.SpecCheckBox22.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        End If
        ' For example, slot 22 with Text "0" and unchecked: both controls are hidden. If its Text
        ' later becomes "1", they appear with the violet, disabled look already applied by the
        ' first pass.
        If Form1.SpecCheckBox22.Text = "0" Or Form1.SpecCheckBox22.Text = "" Then
            Form1.SpecCheckBox22.Visible = False
            Form1.SpecDateTimePicker22.Visible = False
        Else
            Form1.SpecCheckBox22.Visible = True
            Form1.SpecDateTimePicker22.Visible = True
        End If
        If Form1.SpecCheckBox23.Checked = True Then
            Form1.SpecDateTimePicker23.Enabled = True
            Form1.SpecCheckBox23.ForeColor = Color.Green
            Form1.SpecCheckBox23.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            Form1.SpecDateTimePicker23.Enabled = False
            Form1.SpecCheckBox23.ForeColor = Color.DarkViolet
            Form1.SpecCheckBox23.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        End If
        ' Each slot's first pass runs whether or not the entry ends up hidden. Hidden entries
        ' therefore already carry the right look when they are next shown.
        If Form1.SpecCheckBox23.Text = "0" Or Form1.SpecCheckBox23.Text = "" Then
            Form1.SpecCheckBox23.Visible = False
            Form1.SpecDateTimePicker23.Visible = False
        Else
            Form1.SpecCheckBox23.Visible = True
            Form1.SpecDateTimePicker23.Visible = True
        End If
        If Form1.SpecCheckBox24.Checked = True Then
            Form1.SpecDateTimePicker24.Enabled = True
            Form1.SpecCheckBox24.ForeColor = Color.Green
            Form1.SpecCheckBox24.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            Form1.SpecDateTimePicker24.Enabled = False
            Form1.SpecCheckBox24.ForeColor = Color.DarkViolet
            Form1.SpecCheckBox24.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        End If
        ' For example, slot 24 checked with Text "": hidden but enabled and green. If another part
        ' of the code reads Enabled to tell whether a date applies, it will see True for this
        ' hidden entry.
        If Form1.SpecCheckBox24.Text = "0" Or Form1.SpecCheckBox24.Text = "" Then
            Form1.SpecCheckBox24.Visible = False
            Form1.SpecDateTimePicker24.Visible = False
        Else
            Form1.SpecCheckBox24.Visible = True
            Form1.SpecDateTimePicker24.Visible = True
        End If
        If Form1.SpecCheckBox25.Checked = True Then
            Form1.SpecDateTimePicker25.Enabled = True
            Form1.SpecCheckBox25.ForeColor = Color.Green
            Form1.SpecCheckBox25.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            Form1.SpecDateTimePicker25.Enabled = False
            Form1.SpecCheckBox25.ForeColor = Color.DarkViolet
            Form1.SpecCheckBox25.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        End If
        ' The blank and "0" tests are the only two hide conditions. Any other Text, even a single
        ' space, shows the entry.
        If Form1.SpecCheckBox25.Text = "0" Or Form1.SpecCheckBox25.Text = "" Then
            Form1.SpecCheckBox25.Visible = False
            Form1.SpecDateTimePicker25.Visible = False
        Else
            Form1.SpecCheckBox25.Visible = True
            Form1.SpecDateTimePicker25.Visible = True
        End If
        If Form1.SpecCheckBox26.Checked = True Then
            Form1.SpecDateTimePicker26.Enabled = True
            Form1.SpecCheckBox26.ForeColor = Color.Green
            Form1.SpecCheckBox26.Font = New Font("Arial", 9, FontStyle.Bold)
        Else
            Form1.SpecDateTimePicker26.Enabled = False
            ' Unchecked slot 26 follows the same violet, Microsoft Sans Serif 8 rule as every
            ' earlier slot.
            Form1.SpecCheckBox26.ForeColor = Color.DarkViolet
            Form1.SpecCheckBox26.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
        End If
        ' Slot 26 is the last one. Nothing loops over the controls, so a 27th specialty needs both
        ' blocks copied with its own SpecCheckBox and SpecDateTimePicker.
        If Form1.SpecCheckBox26.Text = "0" Or Form1.SpecCheckBox26.Text = "" Then
            ' Hiding slot 26 has no effect on slots 01 to 25, which were already settled by the
            ' blocks above.
            Form1.SpecCheckBox26.Visible = False
            Form1.SpecDateTimePicker26.Visible = False
        Else
            Form1.SpecCheckBox26.Visible = True
            ' After this block all 52 controls, 26 checkboxes and 26 pickers, have been set from
            ' the current state, and the method returns with nothing further to do.
            Form1.SpecDateTimePicker26.Visible = True
        End If
    End Sub


End Module
