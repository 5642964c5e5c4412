''' <summary>
''' Two faults of Mono's Windows Forms meet in a navigator's Add New button: BindingSource.AddNew
''' adds the row but leaves the list on the row it was on, so the code's writes to CurrentRow go
''' to the old row and EndEdit drops the new one; and a grid that shows its blank new-user row
''' throws from AddNew while its list is empty. Each navigator's Add New button is therefore
''' handled here: the grids on the list lay their blank row aside while the row is added, and the
''' list moves onto the new row, which sits last until it is committed.
''' </summary>
Module BindingNavigatorAddNew
    Sub MakeAddedRowCurrent(ParamArray navigators() As BindingNavigator)
        For Each navigator In navigators
            Dim n = navigator
            Dim addNewItem = n.AddNewItem
            n.AddNewItem = Nothing
            AddHandler addNewItem.Click, Sub(sender, e) AddNewRow(n.BindingSource)
        Next
    End Sub

    Private Sub AddNewRow(source As BindingSource)
        Dim grids = Form1.Controls.OfType(Of DataGridView)().Where(Function(g) g.DataSource Is source AndAlso g.AllowUserToAddRows).ToList()
        grids.ForEach(Sub(g) g.AllowUserToAddRows = False)
        source.AddNew()
        source.Position = source.Count - 1
        grids.ForEach(Sub(g) g.AllowUserToAddRows = True)
    End Sub
End Module
