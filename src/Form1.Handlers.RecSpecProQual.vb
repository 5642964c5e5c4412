Partial Public Class Form1
    Inherits System.Windows.Forms.Form


#Region "Recreational qualification changed"

    ''' <summary>
    ''' Handles a tick or untick of this recreational certification. Both directions raise
    ''' CheckedChanged, so removing a certification recalculates and marks the record for saving
    ''' just as adding one does. Every recreational row here has the same three handlers: checkbox,
    ''' date and notes. A new row needs all three wired up, or edits to the missing control are
    ''' never flagged.
    ''' </summary>
    Private Sub RecQualCheckBox07_CheckedChanged(sender As Object, e As EventArgs) Handles RecQualCheckBox07.CheckedChanged
        ' CheckedChanged also fires when Checked is set from code while this box does not have
        ' focus. The Focused test limits the work to the diver's own click or key press. Without
        ' it, filling the form from code would rerun the recalculation for each box and mark an
        ' unchanged record as needing a save.
        If RecQualCheckBox07.Focused Then
            ' Only the checkbox handler recalculates. The date and notes handlers for the same row
            ' set the flags and nothing else, so the certifications held depend on which boxes are
            ' ticked, not on their dates or text.
            Calcs.RecQualChange()
            ' Both flags are set together on every edit. Leaving out either one means that part is
            ' not treated as changed and may not be saved.
            DiveLogVariables.aDatabaseHasChanged = True
            ' The flags are only ever set to True here; nothing in these handlers clears them.
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' A date edit changes no certification, so it only marks the record and database as changed.
    ''' It does not call the recalculation.
    ''' </summary>
    Private Sub RecQualDateTimePicker07_ValueChanged(sender As Object, e As EventArgs) Handles RecQualDateTimePicker07.ValueChanged
        ' ValueChanged also fires when Value is assigned from code. The Focused test keeps those
        ' assignments from marking the record as edited.
        If RecQualDateTimePicker07.Focused Then
            ' The handler never reads Value, so the chosen date is not copied anywhere here. The
            ' two flags only note that an edit happened, and the date itself stays in the picker.
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' TextChanged fires on every keystroke, so the flags are set again for each character. That is
    ''' harmless because it only assigns True.
    ''' </summary>
    Private Sub RecQualTextBox07_TextChanged(sender As Object, e As EventArgs) Handles RecQualTextBox07.TextChanged
        ' Assigning Text from code also raises TextChanged. The Focused test keeps that from
        ' counting as an edit by the diver.
        If RecQualTextBox07.Focused Then
            ' A paste into the focused box changes the text in one step and raises TextChanged
            ' once, so it flags the record the same way one keystroke does. Typing "Deep" raises
            ' the event four times, and each time ends with the same two True values.
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as row 07: the checkbox recalculates and flags, while the date and notes
    ''' handlers below only flag.
    ''' </summary>
    Private Sub RecQualCheckBox08_CheckedChanged(sender As Object, e As EventArgs) Handles RecQualCheckBox08.CheckedChanged
        ' The guard names RecQualCheckBox08 directly instead of using sender. A copy of this
        ' method for a new row must change the control name in both the Handles clause and this
        ' test; otherwise the new row's clicks fail the test and are ignored.
        If RecQualCheckBox08.Focused Then
            ' CheckedChanged is raised after Checked has taken its new value, so RecQualChange
            ' runs while this box already shows the diver's choice.
            Calcs.RecQualChange()
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Row 08 date: pressing Up or Down on a focused picker steps the selected date field and
    ''' raises ValueChanged once per step. Five presses set both flags five times, with the same end
    ''' result as one.
    ''' </summary>
    Private Sub RecQualDateTimePicker08_ValueChanged(sender As Object, e As EventArgs) Handles RecQualDateTimePicker08.ValueChanged
        If RecQualDateTimePicker08.Focused Then
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Row 08 notes: sender and e are ignored and the test names RecQualTextBox08 itself. If
    ''' another control were added to the Handles clause, its changes would arrive while that
    ''' control had focus and would fail this test.
    ''' </summary>
    Private Sub RecQualTextBox08_TextChanged(sender As Object, e As EventArgs) Handles RecQualTextBox08.TextChanged
        If RecQualTextBox08.Focused Then
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Row 09: a mouse click moves focus to the box before its Checked value flips, and Space
    ''' toggles it while it already has focus, so both ways pass the Focused test.
    ''' </summary>
    Private Sub RecQualCheckBox09_CheckedChanged(sender As Object, e As EventArgs) Handles RecQualCheckBox09.CheckedChanged
        If RecQualCheckBox09.Focused Then
            ' The recalculation runs before the flags are set. If RecQualChange throws, the
            ' exception leaves this handler before either flag becomes True.
            Calcs.RecQualChange()
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Row 09 date: an earlier and a later date take the same two assignments. Picking the date
    ''' already shown leaves Value unchanged, so ValueChanged is not raised and nothing is flagged.
    ''' </summary>
    Private Sub RecQualDateTimePicker09_ValueChanged(sender As Object, e As EventArgs) Handles RecQualDateTimePicker09.ValueChanged
        If RecQualDateTimePicker09.Focused Then
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Row 09 notes: deleting counts the same as typing. Backspace on "abc" leaves "ab" and raises
    ''' TextChanged, so a removal marks the record just as an addition does.
    ''' </summary>
    Private Sub RecQualTextBox09_TextChanged(sender As Object, e As EventArgs) Handles RecQualTextBox09.TextChanged
        If RecQualTextBox09.Focused Then
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Row 10: ticking and then unticking this box calls RecQualChange twice and leaves both flags
    ''' True, even though Checked is back where it started. Nothing here compares the box with an
    ''' earlier value.
    ''' </summary>
    Private Sub RecQualCheckBox10_CheckedChanged(sender As Object, e As EventArgs) Handles RecQualCheckBox10.CheckedChanged
        If RecQualCheckBox10.Focused Then
            ' RecQualChange gets no argument naming the row, so the same call serves every
            ' recreational row from 07 through 15. Any difference between rows has to come from
            ' what that call reads for itself.
            Calcs.RecQualChange()
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Row 10 date: Focused is read when the event arrives. If code assigns Value while this picker
    ''' itself holds focus, the test passes and the assignment counts as the diver's edit.
    ''' </summary>
    Private Sub RecQualDateTimePicker10_ValueChanged(sender As Object, e As EventArgs) Handles RecQualDateTimePicker10.ValueChanged
        If RecQualDateTimePicker10.Focused Then
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Row 10 notes: clearing the box to empty text still raises TextChanged and still flags the
    ''' record. The handler places no condition on what the text holds.
    ''' </summary>
    Private Sub RecQualTextBox10_TextChanged(sender As Object, e As EventArgs) Handles RecQualTextBox10.TextChanged
        If RecQualTextBox10.Focused Then
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Row 11: if code sets Checked on all nine recreational boxes, 07 to 15, while focus is
    ''' elsewhere, none of these handlers calls RecQualChange. Any recalculation after such a change
    ''' has to be started by that code.
    ''' </summary>
    Private Sub RecQualCheckBox11_CheckedChanged(sender As Object, e As EventArgs) Handles RecQualCheckBox11.CheckedChanged
        If RecQualCheckBox11.Focused Then
            ' Each tick makes exactly one call, so three clicks on this box in a row mean three
            ' recalculations and three rounds of flag assignments.
            Calcs.RecQualChange()
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Row 11 date: only this picker's own focus is tested. Focus on the row's checkbox or notes
    ''' box does not let a date set from code through.
    ''' </summary>
    Private Sub RecQualDateTimePicker11_ValueChanged(sender As Object, e As EventArgs) Handles RecQualDateTimePicker11.ValueChanged
        If RecQualDateTimePicker11.Focused Then
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Row 11 notes: the two flag lines are the whole effect. The text is not trimmed, measured or
    ''' copied here.
    ''' </summary>
    Private Sub RecQualTextBox11_TextChanged(sender As Object, e As EventArgs) Handles RecQualTextBox11.TextChanged
        If RecQualTextBox11.Focused Then
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Row 12: nothing reads the two flags between their assignments, so their order makes no
    ''' difference. What matters is that both lines are reached.
    ''' </summary>
    Private Sub RecQualCheckBox12_CheckedChanged(sender As Object, e As EventArgs) Handles RecQualCheckBox12.CheckedChanged
        If RecQualCheckBox12.Focused Then
            Calcs.RecQualChange()
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Row 12 date: a date edit never calls RecQualChange. Changing only the date of a ticked
    ''' certification leaves the recalculated set as the last tick left it.
    ''' </summary>
    Private Sub RecQualDateTimePicker12_ValueChanged(sender As Object, e As EventArgs) Handles RecQualDateTimePicker12.ValueChanged
        If RecQualDateTimePicker12.Focused Then
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Row 12 notes: when the text changes while another control holds focus, this handler does
    ''' nothing at all.
    ''' </summary>
    Private Sub RecQualTextBox12_TextChanged(sender As Object, e As EventArgs) Handles RecQualTextBox12.TextChanged
        If RecQualTextBox12.Focused Then
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Row 13: row numbers restart in each region. RecQualCheckBox13 and SpecCheckBox13 are
    ''' separate controls with separate handlers, and this one calls RecQualChange only.
    ''' </summary>
    Private Sub RecQualCheckBox13_CheckedChanged(sender As Object, e As EventArgs) Handles RecQualCheckBox13.CheckedChanged
        If RecQualCheckBox13.Focused Then
            Calcs.RecQualChange()
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Row 13 date: ValueChanged is raised after Value has changed, so the picker already holds the
    ''' new date when the flags are set.
    ''' </summary>
    Private Sub RecQualDateTimePicker13_ValueChanged(sender As Object, e As EventArgs) Handles RecQualDateTimePicker13.ValueChanged
        If RecQualDateTimePicker13.Focused Then
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Row 13 notes: keystrokes reach only the control that has focus, so typing into this box
    ''' always passes its own Focused test.
    ''' </summary>
    Private Sub RecQualTextBox13_TextChanged(sender As Object, e As EventArgs) Handles RecQualTextBox13.TextChanged
        If RecQualTextBox13.Focused Then
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Row 14: the handler never reads Checked. It leaves RecQualChange to work out the effect of a
    ''' tick or an untick alike.
    ''' </summary>
    Private Sub RecQualCheckBox14_CheckedChanged(sender As Object, e As EventArgs) Handles RecQualCheckBox14.CheckedChanged
        If RecQualCheckBox14.Focused Then
            Calcs.RecQualChange()
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Row 14 date: any focused change flags the record, including a date later than today. No
    ''' range check is made here.
    ''' </summary>
    Private Sub RecQualDateTimePicker14_ValueChanged(sender As Object, e As EventArgs) Handles RecQualDateTimePicker14.ValueChanged
        If RecQualDateTimePicker14.Focused Then
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Row 14 notes: undoing with Ctrl+Z restores earlier text, but the restore is itself a text
    ''' change. It sets the flags again rather than clearing them.
    ''' </summary>
    Private Sub RecQualTextBox14_TextChanged(sender As Object, e As EventArgs) Handles RecQualTextBox14.TextChanged
        If RecQualTextBox14.Focused Then
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Row 15 is the last recreational row in this region. A row 16 would need its own checkbox,
    ''' date and notes methods, each naming its own control in both the Handles clause and the
    ''' Focused test.
    ''' </summary>
    Private Sub RecQualCheckBox15_CheckedChanged(sender As Object, e As EventArgs) Handles RecQualCheckBox15.CheckedChanged
        If RecQualCheckBox15.Focused Then
            Calcs.RecQualChange()
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    Private Sub RecQualDateTimePicker15_ValueChanged(sender As Object, e As EventArgs) Handles RecQualDateTimePicker15.ValueChanged
        If RecQualDateTimePicker15.Focused Then
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    Private Sub RecQualTextBox15_TextChanged(sender As Object, e As EventArgs) Handles RecQualTextBox15.TextChanged
        If RecQualTextBox15.Focused Then
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

#End Region

#Region "Specialist qualification changed"

    ''' <summary>
    ''' Specialty rows call SpecQualChange, not RecQualChange, so a tick here recalculates the
    ''' specialty set only. These rows have a checkbox and a date picker, with no notes handler.
    ''' </summary>
    Private Sub SpecCheckBox01_CheckedChanged(sender As Object, e As EventArgs) Handles SpecCheckBox01.CheckedChanged
        ' Same Focused guard as the recreational rows: values set from code while the box lacks
        ' focus are ignored.
        If SpecCheckBox01.Focused Then
            ' SpecQualChange takes no argument, so this same call is made from every specialty
            ' checkbox, 01 through 26.
            Calcs.SpecQualChange()
            ' Both flags are set after the recalculation, as in the other regions, so a specialty
            ' edit is saved with the qualification record and the database.
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' A specialty date edit only flags the record as changed. It does not call SpecQualChange.
    ''' </summary>
    Private Sub SpecDateTimePicker01_ValueChanged(sender As Object, e As EventArgs) Handles SpecDateTimePicker01.ValueChanged
        ' There is no notes handler for specialty rows. This date handler and the checkbox handler
        ' above are all the edit tracking that specialty row 01 has.
        If SpecDateTimePicker01.Focused Then
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as specialty row 01.
    ''' </summary>
    Private Sub SpecCheckBox02_CheckedChanged(sender As Object, e As EventArgs) Handles SpecCheckBox02.CheckedChanged
        ' Row 02: a specialty tick calls only SpecQualChange. Neither RecQualChange nor
        ' ProQualChange is reached from this region.
        If SpecCheckBox02.Focused Then
            Calcs.SpecQualChange()
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Row 02 date: arrow-key steps on the focused picker raise ValueChanged once per step, as with
    ''' the recreational pickers.
    ''' </summary>
    Private Sub SpecDateTimePicker02_ValueChanged(sender As Object, e As EventArgs) Handles SpecDateTimePicker02.ValueChanged
        If SpecDateTimePicker02.Focused Then
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Row 03: the guard reads SpecCheckBox03 by name. Another control's event pointed at this
    ''' method would arrive while that control had focus and would never pass the test.
    ''' </summary>
    Private Sub SpecCheckBox03_CheckedChanged(sender As Object, e As EventArgs) Handles SpecCheckBox03.CheckedChanged
        If SpecCheckBox03.Focused Then
            Calcs.SpecQualChange()
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    Private Sub SpecDateTimePicker03_ValueChanged(sender As Object, e As EventArgs) Handles SpecDateTimePicker03.ValueChanged
        If SpecDateTimePicker03.Focused Then
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Row 04: if SpecQualChange throws, the handler stops before the flags are set, as in the
    ''' recreational rows.
    ''' </summary>
    Private Sub SpecCheckBox04_CheckedChanged(sender As Object, e As EventArgs) Handles SpecCheckBox04.CheckedChanged
        If SpecCheckBox04.Focused Then
            Calcs.SpecQualChange()
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    Private Sub SpecDateTimePicker04_ValueChanged(sender As Object, e As EventArgs) Handles SpecDateTimePicker04.ValueChanged
        If SpecDateTimePicker04.Focused Then
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Row 05: two clicks call SpecQualChange twice and return the box to where it began. Both
    ''' flags are still left True.
    ''' </summary>
    Private Sub SpecCheckBox05_CheckedChanged(sender As Object, e As EventArgs) Handles SpecCheckBox05.CheckedChanged
        If SpecCheckBox05.Focused Then
            Calcs.SpecQualChange()
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    Private Sub SpecDateTimePicker05_ValueChanged(sender As Object, e As EventArgs) Handles SpecDateTimePicker05.ValueChanged
        If SpecDateTimePicker05.Focused Then
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Row 06: CheckedChanged is raised only when Checked actually changes. Assigning the current
    ''' value again raises nothing and runs no recalculation.
    ''' </summary>
    Private Sub SpecCheckBox06_CheckedChanged(sender As Object, e As EventArgs) Handles SpecCheckBox06.CheckedChanged
        If SpecCheckBox06.Focused Then
            Calcs.SpecQualChange()
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    Private Sub SpecDateTimePicker06_ValueChanged(sender As Object, e As EventArgs) Handles SpecDateTimePicker06.ValueChanged
        If SpecDateTimePicker06.Focused Then
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    Private Sub SpecCheckBox07_CheckedChanged(sender As Object, e As EventArgs) Handles SpecCheckBox07.CheckedChanged
        If SpecCheckBox07.Focused Then
            Calcs.SpecQualChange()
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    Private Sub SpecDateTimePicker07_ValueChanged(sender As Object, e As EventArgs) Handles SpecDateTimePicker07.ValueChanged
        If SpecDateTimePicker07.Focused Then
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Row 08: pressing Space on the focused box toggles it and raises CheckedChanged with focus
    ''' already in place, so a keyboard tick counts the same as a mouse click.
    ''' </summary>
    Private Sub SpecCheckBox08_CheckedChanged(sender As Object, e As EventArgs) Handles SpecCheckBox08.CheckedChanged
        If SpecCheckBox08.Focused Then
            Calcs.SpecQualChange()
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    Private Sub SpecDateTimePicker08_ValueChanged(sender As Object, e As EventArgs) Handles SpecDateTimePicker08.ValueChanged
        If SpecDateTimePicker08.Focused Then
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    Private Sub SpecCheckBox09_CheckedChanged(sender As Object, e As EventArgs) Handles SpecCheckBox09.CheckedChanged
        If SpecCheckBox09.Focused Then
            Calcs.SpecQualChange()
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    Private Sub SpecDateTimePicker09_ValueChanged(sender As Object, e As EventArgs) Handles SpecDateTimePicker09.ValueChanged
        If SpecDateTimePicker09.Focused Then
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Row 10: the new Checked value is never read here. SpecQualChange is left to work out the
    ''' effect of both ticking and unticking.
    ''' </summary>
    Private Sub SpecCheckBox10_CheckedChanged(sender As Object, e As EventArgs) Handles SpecCheckBox10.CheckedChanged
        If SpecCheckBox10.Focused Then
            Calcs.SpecQualChange()
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Row 10 date: changing a specialty date does not call SpecQualChange, so the specialty set
    ''' stays as the last tick left it.
    ''' </summary>
    Private Sub SpecDateTimePicker10_ValueChanged(sender As Object, e As EventArgs) Handles SpecDateTimePicker10.ValueChanged
        If SpecDateTimePicker10.Focused Then
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    Private Sub SpecCheckBox11_CheckedChanged(sender As Object, e As EventArgs) Handles SpecCheckBox11.CheckedChanged
        If SpecCheckBox11.Focused Then
            Calcs.SpecQualChange()
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    Private Sub SpecDateTimePicker11_ValueChanged(sender As Object, e As EventArgs) Handles SpecDateTimePicker11.ValueChanged
        If SpecDateTimePicker11.Focused Then
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Row 12: a disabled box can neither be clicked nor take focus, so neither path reaches
    ''' SpecQualChange for it.
    ''' </summary>
    Private Sub SpecCheckBox12_CheckedChanged(sender As Object, e As EventArgs) Handles SpecCheckBox12.CheckedChanged
        If SpecCheckBox12.Focused Then
            Calcs.SpecQualChange()
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    Private Sub SpecDateTimePicker12_ValueChanged(sender As Object, e As EventArgs) Handles SpecDateTimePicker12.ValueChanged
        If SpecDateTimePicker12.Focused Then
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    Private Sub SpecCheckBox13_CheckedChanged(sender As Object, e As EventArgs) Handles SpecCheckBox13.CheckedChanged
        If SpecCheckBox13.Focused Then
            Calcs.SpecQualChange()
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    Private Sub SpecDateTimePicker13_ValueChanged(sender As Object, e As EventArgs) Handles SpecDateTimePicker13.ValueChanged
        If SpecDateTimePicker13.Focused Then
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Row 14: SpecCheckBox14 and RecQualCheckBox14 share a number but not a handler. This one
    ''' recalculates through SpecQualChange only.
    ''' </summary>
    Private Sub SpecCheckBox14_CheckedChanged(sender As Object, e As EventArgs) Handles SpecCheckBox14.CheckedChanged
        If SpecCheckBox14.Focused Then
            Calcs.SpecQualChange()
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    Private Sub SpecDateTimePicker14_ValueChanged(sender As Object, e As EventArgs) Handles SpecDateTimePicker14.ValueChanged
        If SpecDateTimePicker14.Focused Then
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    Private Sub SpecCheckBox15_CheckedChanged(sender As Object, e As EventArgs) Handles SpecCheckBox15.CheckedChanged
        If SpecCheckBox15.Focused Then
            Calcs.SpecQualChange()
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    Private Sub SpecDateTimePicker15_ValueChanged(sender As Object, e As EventArgs) Handles SpecDateTimePicker15.ValueChanged
        If SpecDateTimePicker15.Focused Then
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Row 16: from here on, the specialty numbers run past both the recreational rows, which end
    ''' at 15, and the professional rows, which end at 11.
    ''' </summary>
    Private Sub SpecCheckBox16_CheckedChanged(sender As Object, e As EventArgs) Handles SpecCheckBox16.CheckedChanged
        If SpecCheckBox16.Focused Then
            Calcs.SpecQualChange()
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    Private Sub SpecDateTimePicker16_ValueChanged(sender As Object, e As EventArgs) Handles SpecDateTimePicker16.ValueChanged
        If SpecDateTimePicker16.Focused Then
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    Private Sub SpecCheckBox17_CheckedChanged(sender As Object, e As EventArgs) Handles SpecCheckBox17.CheckedChanged
        If SpecCheckBox17.Focused Then
            Calcs.SpecQualChange()
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    Private Sub SpecDateTimePicker17_ValueChanged(sender As Object, e As EventArgs) Handles SpecDateTimePicker17.ValueChanged
        If SpecDateTimePicker17.Focused Then
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Row 18: the flags are plain assignments of True. They record that some edit happened, not
    ''' how many; a second edit after the first changes nothing in them.
    ''' </summary>
    Private Sub SpecCheckBox18_CheckedChanged(sender As Object, e As EventArgs) Handles SpecCheckBox18.CheckedChanged
        If SpecCheckBox18.Focused Then
            Calcs.SpecQualChange()
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    Private Sub SpecDateTimePicker18_ValueChanged(sender As Object, e As EventArgs) Handles SpecDateTimePicker18.ValueChanged
        If SpecDateTimePicker18.Focused Then
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    Private Sub SpecCheckBox19_CheckedChanged(sender As Object, e As EventArgs) Handles SpecCheckBox19.CheckedChanged
        If SpecCheckBox19.Focused Then
            Calcs.SpecQualChange()
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    Private Sub SpecDateTimePicker19_ValueChanged(sender As Object, e As EventArgs) Handles SpecDateTimePicker19.ValueChanged
        If SpecDateTimePicker19.Focused Then
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Row 20: focus is read when the event arrives. If code sets Checked on this box while it
    ''' holds focus, the change counts as the diver's and SpecQualChange runs.
    ''' </summary>
    Private Sub SpecCheckBox20_CheckedChanged(sender As Object, e As EventArgs) Handles SpecCheckBox20.CheckedChanged
        If SpecCheckBox20.Focused Then
            Calcs.SpecQualChange()
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    Private Sub SpecDateTimePicker20_ValueChanged(sender As Object, e As EventArgs) Handles SpecDateTimePicker20.ValueChanged
        If SpecDateTimePicker20.Focused Then
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    Private Sub SpecCheckBox21_CheckedChanged(sender As Object, e As EventArgs) Handles SpecCheckBox21.CheckedChanged
        If SpecCheckBox21.Focused Then
            Calcs.SpecQualChange()
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    Private Sub SpecDateTimePicker21_ValueChanged(sender As Object, e As EventArgs) Handles SpecDateTimePicker21.ValueChanged
        If SpecDateTimePicker21.Focused Then
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    Private Sub SpecCheckBox22_CheckedChanged(sender As Object, e As EventArgs) Handles SpecCheckBox22.CheckedChanged
        If SpecCheckBox22.Focused Then
            Calcs.SpecQualChange()
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Row 22 date: choosing the date already shown leaves Value unchanged and raises no
    ''' ValueChanged, so nothing is flagged.
    ''' </summary>
    Private Sub SpecDateTimePicker22_ValueChanged(sender As Object, e As EventArgs) Handles SpecDateTimePicker22.ValueChanged
        If SpecDateTimePicker22.Focused Then
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    Private Sub SpecCheckBox23_CheckedChanged(sender As Object, e As EventArgs) Handles SpecCheckBox23.CheckedChanged
        If SpecCheckBox23.Focused Then
            Calcs.SpecQualChange()
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    Private Sub SpecDateTimePicker23_ValueChanged(sender As Object, e As EventArgs) Handles SpecDateTimePicker23.ValueChanged
        If SpecDateTimePicker23.Focused Then
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Row 24: each specialty tick makes its own call. Ticking rows 01, 05 and 24 in turn makes
    ''' three separate SpecQualChange calls, one per click.
    ''' </summary>
    Private Sub SpecCheckBox24_CheckedChanged(sender As Object, e As EventArgs) Handles SpecCheckBox24.CheckedChanged
        If SpecCheckBox24.Focused Then
            Calcs.SpecQualChange()
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    Private Sub SpecDateTimePicker24_ValueChanged(sender As Object, e As EventArgs) Handles SpecDateTimePicker24.ValueChanged
        If SpecDateTimePicker24.Focused Then
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    Private Sub SpecCheckBox25_CheckedChanged(sender As Object, e As EventArgs) Handles SpecCheckBox25.CheckedChanged
        If SpecCheckBox25.Focused Then
            Calcs.SpecQualChange()
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    Private Sub SpecDateTimePicker25_ValueChanged(sender As Object, e As EventArgs) Handles SpecDateTimePicker25.ValueChanged
        If SpecDateTimePicker25.Focused Then
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Row 26 is the last specialty row. Adding a row 27 means a new checkbox handler and a new
    ''' date handler, each naming its own control twice: in the Handles clause and in the Focused
    ''' test.
    ''' </summary>
    Private Sub SpecCheckBox26_CheckedChanged(sender As Object, e As EventArgs) Handles SpecCheckBox26.CheckedChanged
        If SpecCheckBox26.Focused Then
            Calcs.SpecQualChange()
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Row 26 date: all three regions set the same two shared flags. Reading the flags alone cannot
    ''' tell which region, row or control was edited.
    ''' </summary>
    Private Sub SpecDateTimePicker26_ValueChanged(sender As Object, e As EventArgs) Handles SpecDateTimePicker26.ValueChanged
        If SpecDateTimePicker26.Focused Then
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

#End Region

#Region "Professional qualification changed"

    ''' <summary>
    ''' Professional rows call ProQualChange, so a tick here recalculates the professional set only.
    ''' Like the recreational rows, each row has a checkbox, a date picker and a notes box.
    ''' </summary>
    Private Sub ProQualCheckBox01_CheckedChanged(sender As Object, e As EventArgs) Handles ProQualCheckBox01.CheckedChanged
        ' The Focused test limits this to a click or key press by the diver, not Checked being set
        ' from code while another control has focus.
        If ProQualCheckBox01.Focused Then
            ' ProQualChange, like the other two calculations, takes no argument. This one call
            ' serves professional rows 01 through 11.
            Calcs.ProQualChange()
            ' Both flags are needed so the professional change is saved with both the
            ' qualification record and the database.
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' A professional date edit marks the record changed without recalculating.
    ''' </summary>
    Private Sub ProQualDateTimePicker01_ValueChanged(sender As Object, e As EventArgs) Handles ProQualDateTimePicker01.ValueChanged
        ' Row 01 date: ValueChanged arrives after the new date is in place, and the handler does
        ' not read it.
        If ProQualDateTimePicker01.Focused Then
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Notes text fires on every keystroke. Each one simply reassigns True to both flags.
    ''' </summary>
    Private Sub ProQualTextBox01_TextChanged(sender As Object, e As EventArgs) Handles ProQualTextBox01.TextChanged
        ' Row 01 notes: a paste raises TextChanged once, while Backspace raises it once for each
        ' character removed. Either way the result is the same two True values.
        If ProQualTextBox01.Focused Then
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as professional row 01.
    ''' </summary>
    Private Sub ProQualCheckBox02_CheckedChanged(sender As Object, e As EventArgs) Handles ProQualCheckBox02.CheckedChanged
        ' Row 02: only ProQualChange is called here. Neither RecQualChange nor SpecQualChange is
        ' invoked from a professional row.
        If ProQualCheckBox02.Focused Then
            Calcs.ProQualChange()
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    Private Sub ProQualDateTimePicker02_ValueChanged(sender As Object, e As EventArgs) Handles ProQualDateTimePicker02.ValueChanged
        If ProQualDateTimePicker02.Focused Then
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    Private Sub ProQualTextBox02_TextChanged(sender As Object, e As EventArgs) Handles ProQualTextBox02.TextChanged
        If ProQualTextBox02.Focused Then
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Row 03: the test names ProQualCheckBox03 rather than using sender. A copied handler must
    ''' have the name changed in both places, or it never passes.
    ''' </summary>
    Private Sub ProQualCheckBox03_CheckedChanged(sender As Object, e As EventArgs) Handles ProQualCheckBox03.CheckedChanged
        If ProQualCheckBox03.Focused Then
            Calcs.ProQualChange()
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    Private Sub ProQualDateTimePicker03_ValueChanged(sender As Object, e As EventArgs) Handles ProQualDateTimePicker03.ValueChanged
        If ProQualDateTimePicker03.Focused Then
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    Private Sub ProQualTextBox03_TextChanged(sender As Object, e As EventArgs) Handles ProQualTextBox03.TextChanged
        If ProQualTextBox03.Focused Then
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Row 04: unticking and reticking this box calls ProQualChange twice. Both flags stay True
    ''' even though the box ends where it began.
    ''' </summary>
    Private Sub ProQualCheckBox04_CheckedChanged(sender As Object, e As EventArgs) Handles ProQualCheckBox04.CheckedChanged
        If ProQualCheckBox04.Focused Then
            Calcs.ProQualChange()
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    Private Sub ProQualDateTimePicker04_ValueChanged(sender As Object, e As EventArgs) Handles ProQualDateTimePicker04.ValueChanged
        If ProQualDateTimePicker04.Focused Then
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    Private Sub ProQualTextBox04_TextChanged(sender As Object, e As EventArgs) Handles ProQualTextBox04.TextChanged
        If ProQualTextBox04.Focused Then
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Row 05: the calculation comes first. An exception from ProQualChange leaves the handler
    ''' before either flag is set.
    ''' </summary>
    Private Sub ProQualCheckBox05_CheckedChanged(sender As Object, e As EventArgs) Handles ProQualCheckBox05.CheckedChanged
        If ProQualCheckBox05.Focused Then
            Calcs.ProQualChange()
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    Private Sub ProQualDateTimePicker05_ValueChanged(sender As Object, e As EventArgs) Handles ProQualDateTimePicker05.ValueChanged
        If ProQualDateTimePicker05.Focused Then
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    Private Sub ProQualTextBox05_TextChanged(sender As Object, e As EventArgs) Handles ProQualTextBox05.TextChanged
        If ProQualTextBox05.Focused Then
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Row 06: Space on the focused box and a mouse click both pass the Focused test, so either one
    ''' triggers the recalculation.
    ''' </summary>
    Private Sub ProQualCheckBox06_CheckedChanged(sender As Object, e As EventArgs) Handles ProQualCheckBox06.CheckedChanged
        If ProQualCheckBox06.Focused Then
            Calcs.ProQualChange()
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    Private Sub ProQualDateTimePicker06_ValueChanged(sender As Object, e As EventArgs) Handles ProQualDateTimePicker06.ValueChanged
        If ProQualDateTimePicker06.Focused Then
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    Private Sub ProQualTextBox06_TextChanged(sender As Object, e As EventArgs) Handles ProQualTextBox06.TextChanged
        If ProQualTextBox06.Focused Then
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Row 07: ProQualCheckBox07, RecQualCheckBox07 and SpecCheckBox07 are three distinct controls
    ''' sharing a number. Each one calls only its own region's calculation.
    ''' </summary>
    Private Sub ProQualCheckBox07_CheckedChanged(sender As Object, e As EventArgs) Handles ProQualCheckBox07.CheckedChanged
        If ProQualCheckBox07.Focused Then
            Calcs.ProQualChange()
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    Private Sub ProQualDateTimePicker07_ValueChanged(sender As Object, e As EventArgs) Handles ProQualDateTimePicker07.ValueChanged
        If ProQualDateTimePicker07.Focused Then
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    Private Sub ProQualTextBox07_TextChanged(sender As Object, e As EventArgs) Handles ProQualTextBox07.TextChanged
        If ProQualTextBox07.Focused Then
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Row 08: setting Checked to the value it already has raises no CheckedChanged, so no
    ''' recalculation runs and nothing is flagged.
    ''' </summary>
    Private Sub ProQualCheckBox08_CheckedChanged(sender As Object, e As EventArgs) Handles ProQualCheckBox08.CheckedChanged
        If ProQualCheckBox08.Focused Then
            Calcs.ProQualChange()
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    Private Sub ProQualDateTimePicker08_ValueChanged(sender As Object, e As EventArgs) Handles ProQualDateTimePicker08.ValueChanged
        If ProQualDateTimePicker08.Focused Then
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    Private Sub ProQualTextBox08_TextChanged(sender As Object, e As EventArgs) Handles ProQualTextBox08.TextChanged
        If ProQualTextBox08.Focused Then
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Row 09: if code sets Checked while this box holds focus, the guard passes and the change is
    ''' handled as the diver's own.
    ''' </summary>
    Private Sub ProQualCheckBox09_CheckedChanged(sender As Object, e As EventArgs) Handles ProQualCheckBox09.CheckedChanged
        If ProQualCheckBox09.Focused Then
            Calcs.ProQualChange()
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    Private Sub ProQualDateTimePicker09_ValueChanged(sender As Object, e As EventArgs) Handles ProQualDateTimePicker09.ValueChanged
        If ProQualDateTimePicker09.Focused Then
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    Private Sub ProQualTextBox09_TextChanged(sender As Object, e As EventArgs) Handles ProQualTextBox09.TextChanged
        If ProQualTextBox09.Focused Then
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Row 10: a disabled box cannot take focus or be clicked, so neither path reaches
    ''' ProQualChange for it.
    ''' </summary>
    Private Sub ProQualCheckBox10_CheckedChanged(sender As Object, e As EventArgs) Handles ProQualCheckBox10.CheckedChanged
        If ProQualCheckBox10.Focused Then
            Calcs.ProQualChange()
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    Private Sub ProQualDateTimePicker10_ValueChanged(sender As Object, e As EventArgs) Handles ProQualDateTimePicker10.ValueChanged
        If ProQualDateTimePicker10.Focused Then
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    Private Sub ProQualTextBox10_TextChanged(sender As Object, e As EventArgs) Handles ProQualTextBox10.TextChanged
        If ProQualTextBox10.Focused Then
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Row 11 is the last professional row. A new row needs three methods, for its checkbox, date
    ''' and notes, each naming its own control in the Handles clause and the Focused test.
    ''' </summary>
    Private Sub ProQualCheckBox11_CheckedChanged(sender As Object, e As EventArgs) Handles ProQualCheckBox11.CheckedChanged
        If ProQualCheckBox11.Focused Then
            Calcs.ProQualChange()
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Row 11 date: Up or Down on the focused picker raises ValueChanged once per step, and each
    ''' step sets the same two flags.
    ''' </summary>
    Private Sub ProQualDateTimePicker11_ValueChanged(sender As Object, e As EventArgs) Handles ProQualDateTimePicker11.ValueChanged
        If ProQualDateTimePicker11.Focused Then
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Row 11 notes: clearing the text to empty still raises TextChanged and flags the record, as
    ''' in every notes handler above.
    ''' </summary>
    Private Sub ProQualTextBox11_TextChanged(sender As Object, e As EventArgs) Handles ProQualTextBox11.TextChanged
        If ProQualTextBox11.Focused Then
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

#End Region

End Class
