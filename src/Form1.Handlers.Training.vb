Partial Public Class Form1

#Region "Training rows"

    ''' <summary>
    ''' The rows that Form1.Handlers.RecSpecProQual.vb leaves out, in the pattern of its RecQual and ProQual rows: a tick
    ''' reruns the category's qualification change, and every edit flags the training file.
    ''' </summary>
    Private Sub RecQualCheckBox01to06_CheckedChanged(sender As Object, e As EventArgs) _
    Handles RecQualCheckBox01.CheckedChanged, RecQualCheckBox02.CheckedChanged, RecQualCheckBox03.CheckedChanged, RecQualCheckBox04.CheckedChanged, RecQualCheckBox05.CheckedChanged, _
            RecQualCheckBox06.CheckedChanged
        ' The Focused test separates user edits from values written by code. A box whose state is
        ' set while it lacks focus, as when bound data is loaded, leaves both the calculation and
        ' the flags untouched. DirectCast to Control suits every control listed in Handles. Wiring
        ' a source that is not a Control to this handler would throw InvalidCastException here.
        If DirectCast(sender, Control).Focused Then
            ' Only a tick or untick reruns the category work. For example, clicking
            ' RecQualCheckBox03 gives it focus, so RecQualChange runs once for the whole category
            ' before the flags are set. The same happens whichever of the six boxes was clicked.
            Calcs.RecQualChange()
            ' These handlers only ever set the two flags to True and never clear them, so repeated
            ' edits leave them unchanged after the first.
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' The six date pickers share one handler. A date change only marks the data as changed and
    ''' reruns no qualification calculation, unlike the check boxes.
    ''' </summary>
    Private Sub RecQualDateTimePicker01to06_ValueChanged(sender As Object, e As EventArgs) _
    Handles RecQualDateTimePicker01.ValueChanged, RecQualDateTimePicker02.ValueChanged, RecQualDateTimePicker03.ValueChanged, RecQualDateTimePicker04.ValueChanged, RecQualDateTimePicker05.ValueChanged, _
            RecQualDateTimePicker06.ValueChanged
        ' As with the check boxes, a date written from code while the picker is unfocused is not
        ' counted as an edit.
        If DirectCast(sender, Control).Focused Then
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' TextChanged fires on every keystroke, so typing a ten-letter note sets the two flags ten
    ''' times. After the first time the assignments change nothing.
    ''' </summary>
    Private Sub RecQualTextBox01to06_TextChanged(sender As Object, e As EventArgs) _
    Handles RecQualTextBox01.TextChanged, RecQualTextBox02.TextChanged, RecQualTextBox03.TextChanged, RecQualTextBox04.TextChanged, RecQualTextBox05.TextChanged, _
            RecQualTextBox06.TextChanged
        ' Text filled in from code or binding while the box is unfocused does not mark the data as
        ' changed.
        If DirectCast(sender, Control).Focused Then
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' The professional rows handled here run from 12 to 15, four boxes in all, rather than from 01
    ''' like the other categories.
    ''' </summary>
    Private Sub ProQualCheckBox12to15_CheckedChanged(sender As Object, e As EventArgs) _
    Handles ProQualCheckBox12.CheckedChanged, ProQualCheckBox13.CheckedChanged, ProQualCheckBox14.CheckedChanged, ProQualCheckBox15.CheckedChanged
        If DirectCast(sender, Control).Focused Then
            ' ProQualChange is called only from this tick handler, not from the professional date
            ' or text handlers below.
            Calcs.ProQualChange()
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Date edits on rows 12 to 15 only raise the dirty flags.
    ''' </summary>
    Private Sub ProQualDateTimePicker12to15_ValueChanged(sender As Object, e As EventArgs) _
    Handles ProQualDateTimePicker12.ValueChanged, ProQualDateTimePicker13.ValueChanged, ProQualDateTimePicker14.ValueChanged, ProQualDateTimePicker15.ValueChanged
        If DirectCast(sender, Control).Focused Then
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    Private Sub ProQualTextBox12to15_TextChanged(sender As Object, e As EventArgs) _
    Handles ProQualTextBox12.TextChanged, ProQualTextBox13.TextChanged, ProQualTextBox14.TextChanged, ProQualTextBox15.TextChanged
        ' Only typing into a focused box counts, as in the other text handlers.
        If DirectCast(sender, Control).Focused Then
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' The technical, cave and commercial categories each cover fifteen rows, 01 to 15, with one
    ''' handler per kind of control.
    ''' </summary>
    Private Sub TecQualCheckBox01to15_CheckedChanged(sender As Object, e As EventArgs) _
    Handles TecQualCheckBox01.CheckedChanged, TecQualCheckBox02.CheckedChanged, TecQualCheckBox03.CheckedChanged, TecQualCheckBox04.CheckedChanged, TecQualCheckBox05.CheckedChanged, _
            TecQualCheckBox06.CheckedChanged, TecQualCheckBox07.CheckedChanged, TecQualCheckBox08.CheckedChanged, TecQualCheckBox09.CheckedChanged, TecQualCheckBox10.CheckedChanged, _
            TecQualCheckBox11.CheckedChanged, TecQualCheckBox12.CheckedChanged, TecQualCheckBox13.CheckedChanged, TecQualCheckBox14.CheckedChanged, TecQualCheckBox15.CheckedChanged
        If DirectCast(sender, Control).Focused Then
            ' For instance, ticking TecQualCheckBox07 with the mouse focuses it, so TecQualChange
            ' runs and then both flags become True. The same tick set from code runs neither.
            Calcs.TecQualChange()
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' There is no TecQualChange call here, so a new date alone does not rerun the technical
    ''' calculation.
    ''' </summary>
    Private Sub TecQualDateTimePicker01to15_ValueChanged(sender As Object, e As EventArgs) _
    Handles TecQualDateTimePicker01.ValueChanged, TecQualDateTimePicker02.ValueChanged, TecQualDateTimePicker03.ValueChanged, TecQualDateTimePicker04.ValueChanged, TecQualDateTimePicker05.ValueChanged, _
            TecQualDateTimePicker06.ValueChanged, TecQualDateTimePicker07.ValueChanged, TecQualDateTimePicker08.ValueChanged, TecQualDateTimePicker09.ValueChanged, TecQualDateTimePicker10.ValueChanged, _
            TecQualDateTimePicker11.ValueChanged, TecQualDateTimePicker12.ValueChanged, TecQualDateTimePicker13.ValueChanged, TecQualDateTimePicker14.ValueChanged, TecQualDateTimePicker15.ValueChanged
        If DirectCast(sender, Control).Focused Then
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    Private Sub TecQualTextBox01to15_TextChanged(sender As Object, e As EventArgs) _
    Handles TecQualTextBox01.TextChanged, TecQualTextBox02.TextChanged, TecQualTextBox03.TextChanged, TecQualTextBox04.TextChanged, TecQualTextBox05.TextChanged, _
            TecQualTextBox06.TextChanged, TecQualTextBox07.TextChanged, TecQualTextBox08.TextChanged, TecQualTextBox09.TextChanged, TecQualTextBox10.TextChanged, _
            TecQualTextBox11.TextChanged, TecQualTextBox12.TextChanged, TecQualTextBox13.TextChanged, TecQualTextBox14.TextChanged, TecQualTextBox15.TextChanged
        ' Focus is checked on the sender itself, so a text change in one box while another control
        ' holds focus is ignored.
        If DirectCast(sender, Control).Focused Then
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    Private Sub CavQualCheckBox01to15_CheckedChanged(sender As Object, e As EventArgs) _
    Handles CavQualCheckBox01.CheckedChanged, CavQualCheckBox02.CheckedChanged, CavQualCheckBox03.CheckedChanged, CavQualCheckBox04.CheckedChanged, CavQualCheckBox05.CheckedChanged, _
            CavQualCheckBox06.CheckedChanged, CavQualCheckBox07.CheckedChanged, CavQualCheckBox08.CheckedChanged, CavQualCheckBox09.CheckedChanged, CavQualCheckBox10.CheckedChanged, _
            CavQualCheckBox11.CheckedChanged, CavQualCheckBox12.CheckedChanged, CavQualCheckBox13.CheckedChanged, CavQualCheckBox14.CheckedChanged, CavQualCheckBox15.CheckedChanged
        If DirectCast(sender, Control).Focused Then
            ' A cave tick reruns only the cave calculation; this handler recalculates no other
            ' category.
            Calcs.CavQualChange()
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Cave date edits mark the data as changed without recalculating.
    ''' </summary>
    Private Sub CavQualDateTimePicker01to15_ValueChanged(sender As Object, e As EventArgs) _
    Handles CavQualDateTimePicker01.ValueChanged, CavQualDateTimePicker02.ValueChanged, CavQualDateTimePicker03.ValueChanged, CavQualDateTimePicker04.ValueChanged, CavQualDateTimePicker05.ValueChanged, _
            CavQualDateTimePicker06.ValueChanged, CavQualDateTimePicker07.ValueChanged, CavQualDateTimePicker08.ValueChanged, CavQualDateTimePicker09.ValueChanged, CavQualDateTimePicker10.ValueChanged, _
            CavQualDateTimePicker11.ValueChanged, CavQualDateTimePicker12.ValueChanged, CavQualDateTimePicker13.ValueChanged, CavQualDateTimePicker14.ValueChanged, CavQualDateTimePicker15.ValueChanged
        If DirectCast(sender, Control).Focused Then
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    Private Sub CavQualTextBox01to15_TextChanged(sender As Object, e As EventArgs) _
    Handles CavQualTextBox01.TextChanged, CavQualTextBox02.TextChanged, CavQualTextBox03.TextChanged, CavQualTextBox04.TextChanged, CavQualTextBox05.TextChanged, _
            CavQualTextBox06.TextChanged, CavQualTextBox07.TextChanged, CavQualTextBox08.TextChanged, CavQualTextBox09.TextChanged, CavQualTextBox10.TextChanged, _
            CavQualTextBox11.TextChanged, CavQualTextBox12.TextChanged, CavQualTextBox13.TextChanged, CavQualTextBox14.TextChanged, CavQualTextBox15.TextChanged
        ' A cave text box that is updated from code while it is unfocused leaves the flags as they
        ' were.
        If DirectCast(sender, Control).Focused Then
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    Private Sub ComQualCheckBox01to15_CheckedChanged(sender As Object, e As EventArgs) _
    Handles ComQualCheckBox01.CheckedChanged, ComQualCheckBox02.CheckedChanged, ComQualCheckBox03.CheckedChanged, ComQualCheckBox04.CheckedChanged, ComQualCheckBox05.CheckedChanged, _
            ComQualCheckBox06.CheckedChanged, ComQualCheckBox07.CheckedChanged, ComQualCheckBox08.CheckedChanged, ComQualCheckBox09.CheckedChanged, ComQualCheckBox10.CheckedChanged, _
            ComQualCheckBox11.CheckedChanged, ComQualCheckBox12.CheckedChanged, ComQualCheckBox13.CheckedChanged, ComQualCheckBox14.CheckedChanged, ComQualCheckBox15.CheckedChanged
        If DirectCast(sender, Control).Focused Then
            ' ComQualChange reruns the commercial category's work for a tick in any of its fifteen
            ' rows.
            Calcs.ComQualChange()
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Commercial date edits set only the flags.
    ''' </summary>
    Private Sub ComQualDateTimePicker01to15_ValueChanged(sender As Object, e As EventArgs) _
    Handles ComQualDateTimePicker01.ValueChanged, ComQualDateTimePicker02.ValueChanged, ComQualDateTimePicker03.ValueChanged, ComQualDateTimePicker04.ValueChanged, ComQualDateTimePicker05.ValueChanged, _
            ComQualDateTimePicker06.ValueChanged, ComQualDateTimePicker07.ValueChanged, ComQualDateTimePicker08.ValueChanged, ComQualDateTimePicker09.ValueChanged, ComQualDateTimePicker10.ValueChanged, _
            ComQualDateTimePicker11.ValueChanged, ComQualDateTimePicker12.ValueChanged, ComQualDateTimePicker13.ValueChanged, ComQualDateTimePicker14.ValueChanged, ComQualDateTimePicker15.ValueChanged
        If DirectCast(sender, Control).Focused Then
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    Private Sub ComQualTextBox01to15_TextChanged(sender As Object, e As EventArgs) _
    Handles ComQualTextBox01.TextChanged, ComQualTextBox02.TextChanged, ComQualTextBox03.TextChanged, ComQualTextBox04.TextChanged, ComQualTextBox05.TextChanged, _
            ComQualTextBox06.TextChanged, ComQualTextBox07.TextChanged, ComQualTextBox08.TextChanged, ComQualTextBox09.TextChanged, ComQualTextBox10.TextChanged, _
            ComQualTextBox11.TextChanged, ComQualTextBox12.TextChanged, ComQualTextBox13.TextChanged, ComQualTextBox14.TextChanged, ComQualTextBox15.TextChanged
        ' A commercial text edit raises the flags only when the box whose text changed holds the
        ' focus.
        If DirectCast(sender, Control).Focused Then
            DiveLogVariables.aDatabaseHasChanged = True
            DiveLogVariables.aQualificationFileChanged = True
        End If
    End Sub

    ''' <summary>
    ''' The captions come from the data once it is bound. Each row hides while its own caption is
    ''' empty, so a new caption reruns every category.
    ''' </summary>
    Private Sub RecQualCheckBox01_TextChanged(sender As Object, e As EventArgs) Handles RecQualCheckBox01.TextChanged
        ' Caption changes made before any binding exists are skipped. Once a binding is present,
        ' every caption change counts. There is no Focused test here, because the caption comes
        ' from the data rather than from typing.
        If RecQualCheckBox01.DataBindings.Count > 0 Then
            ' Only RecQualCheckBox01's caption is watched, yet this single call covers the
            ' training rows of all categories.
            Calcs.CheckTrainingChanges()
        End If
    End Sub

    ''' <summary>
    ''' This handler has no Focused test, so the panel is redone whenever the index changes, whether
    ''' by the user or by code.
    ''' </summary>
    Private Sub SetCategoryTrainingComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles SetCategoryTrainingComboBox.SelectedIndexChanged
        Calcs.DoTrainingPannel()
    End Sub

    ''' <summary>
    ''' The organisation is kept in the settings by its index, which DoLoadSettings selects again at
    ''' the next start.
    ''' </summary>
    Private Sub SetOrganizationTrainingComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles SetOrganizationTrainingComboBox.SelectedIndexChanged
        ' A selection made by code while the box lacks focus, such as restoring the saved index at
        ' start-up, skips the saving, the recalculation and the caption update.
        If SetOrganizationTrainingComboBox.Focused Then
            ' The shared index is written before it goes to the settings and before
            ' DoDiveOrganization runs.
            DiveLogVariables.aOrganizationIndex = SetOrganizationTrainingComboBox.SelectedIndex
            ' The setting holds the position, not the name. It therefore points to the right
            ' organisation only while the combo box lists the organisations in the same order.
            My.Settings.Organization = DiveLogVariables.aOrganizationIndex
            Calcs.DoDiveOrganization()
            ' The caption is built after DoDiveOrganization returns, so it uses whatever
            ' aOrganizationName holds at that point. For example, a name of ABC gives "Print All
            ' ABC Training".
            PrintAllOrgTrainingButton.Text = "Print All " & DiveLogVariables.aOrganizationName & " Training"
        End If
    End Sub

#End Region

End Class
