Imports System.ComponentModel

''' <summary>
''' Mono's DataView takes each value written into a row at once (nothing holds the current row in
''' an edit as .NET does), and Mono's CurrencyManager then ignores the change: when a sorted list
''' moves the edited row, Position stays on the old index, so the next write goes to another row,
''' and the list boxes keep the old order; when a value of the current row changes, the controls
''' bound to it are not refreshed. On .NET the current item follows the moved row, and its bound
''' controls show the changed value. Each binding source given here does the same: a moved current
''' row is followed without touching the bound controls (they show that row already, some with
''' values not yet written), and a changed value is shown by the controls bound to its column.
''' </summary>
Module BindingFollowRow
    Private _followed As DataRow

    Sub FollowRows(ParamArray sources() As BindingSource)
        For Each s In sources
            Dim source = s
            AddHandler source.ListChanged, Sub(sender, e) FollowRow(source, e)
        Next
    End Sub

    Private Sub FollowRow(source As BindingSource, e As ListChangedEventArgs)
        Dim followed = _followed
        _followed = Nothing
        If e.ListChangedType = ListChangedType.ItemMoved AndAlso e.OldIndex = source.Position Then
            ' The form's controls, those on the sources of the row's children too, keep what they show.
            SetControlUpdateMode(Form1, ControlUpdateMode.Never)
            ' The lists read the items again in their new order, as on .NET's ItemChanged(-1).
            GetType(CurrencyManager).GetMethod("OnItemChanged", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(source.CurrencyManager,
                {Activator.CreateInstance(GetType(ItemChangedEventArgs), Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance, Nothing, {-1}, Nothing)})
            source.Position = e.NewIndex
            SetControlUpdateMode(Form1, ControlUpdateMode.OnPropertyChanged)
            _followed = CType(source.Current, DataRowView).Row
        ElseIf e.ListChangedType = ListChangedType.ItemAdded AndAlso e.NewIndex <> source.Position AndAlso CType(source(e.NewIndex), DataRowView).Row Is followed Then
            ' A new row, once committed, is moved and then added again, which steps the list off it.
            source.Position = e.NewIndex
        ElseIf e.ListChangedType = ListChangedType.ItemChanged AndAlso e.NewIndex = source.Position Then
            ' A change of the whole row (an edit committed, with the values written while it was open)
            ' names no column; .NET then shows the row again in all its controls.
            For Each b As Binding In source.CurrencyManager.Bindings
                If e.PropertyDescriptor Is Nothing OrElse b.BindingMemberInfo.BindingField = e.PropertyDescriptor.Name Then b.ReadValue()
            Next
        End If
    End Sub

    Private Sub SetControlUpdateMode(parent As Control, mode As ControlUpdateMode)
        For Each c As Control In parent.Controls
            For Each b As Binding In c.DataBindings
                b.ControlUpdateMode = mode
            Next
            SetControlUpdateMode(c, mode)
        Next
    End Sub

    ''' <summary>
    ''' Mono's PictureBox loads an ImageLocation on one WebClient, which throws when the location is
    ''' set again before the load ends, and an empty location then leaves the loaded picture. These
    ''' boxes, whose callers take a missing file in their stride, load the file at once.
    ''' </summary>
    Sub LoadPicturesAtOnce(ParamArray boxes() As PictureBox)
        For Each box In boxes
            box.WaitOnLoad = True
        Next
    End Sub

    ''' <summary>
    ''' A box whose caller sets a missing file itself (the error image shows, as on .NET) loads on its
    ''' own; Mono does not count a picture so loaded as the location's, so an empty location would
    ''' leave it. Each load that ends marks it so.
    ''' </summary>
    Sub ClearPicturesOnEmptyLocation(ParamArray boxes() As PictureBox)
        For Each box In boxes
            RemoveHandler box.LoadCompleted, AddressOf MarkLoadedFromLocation
            AddHandler box.LoadCompleted, AddressOf MarkLoadedFromLocation
        Next
    End Sub

    Private Sub MarkLoadedFromLocation(sender As Object, e As AsyncCompletedEventArgs)
        GetType(PictureBox).GetField("image_from_url", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)?.SetValue(sender, True)
    End Sub

End Module
