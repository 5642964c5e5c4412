''' <summary>
''' Two faults of Mono's Windows Forms meet in a navigator's Add New button: BindingSource.AddNew
''' adds the row but leaves the list on the row it was on, so the code's writes to CurrentRow go
''' to the old row and EndEdit drops the new one; and a grid that shows its blank new-user row
''' throws from AddNew while its list is empty. Each navigator's Add New button is therefore
''' handled here: the grids on the list lay their blank row aside while the row is added, and the
''' list moves onto the new row, which sits last until it is committed.
''' </summary>
Module BindingNavigatorAddNew
    Private ReadOnly _laidAside As New List(Of DataGridView)

    Sub MakeAddedRowCurrent(ParamArray navigators() As BindingNavigator)
        For Each navigator In navigators
            Dim n = navigator
            Dim addNewItem = n.AddNewItem
            ' Taken off and put back, so that the navigator's own Add New runs between the two.
            n.AddNewItem = Nothing
            AddHandler addNewItem.Click, Sub(sender, e) LayAsideBlankRows(n.BindingSource)
            n.AddNewItem = addNewItem
            AddHandler addNewItem.Click, Sub(sender, e) MoveOntoAddedRow(n.BindingSource)
        Next
    End Sub

    Private Sub LayAsideBlankRows(source As BindingSource)
        _laidAside.Clear()
        _laidAside.AddRange(Form1.Controls.OfType(Of DataGridView)().Where(Function(g) g.DataSource Is source AndAlso g.AllowUserToAddRows))
        _laidAside.ForEach(Sub(g) g.AllowUserToAddRows = False)
    End Sub

    Private Sub MoveOntoAddedRow(source As BindingSource)
        source.Position = source.Count - 1
        _laidAside.ForEach(Sub(g) g.AllowUserToAddRows = True)
        _laidAside.Clear()
    End Sub
End Module
