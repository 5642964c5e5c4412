''' <summary>
''' Two faults of Mono's Windows Forms meet where rows come and go under a grid that shows its blank
''' new-user row. BindingSource.AddNew adds the row but leaves the list on the row it was on, so
''' the code's writes to CurrentRow go to the old row and EndEdit drops the new one. And while a
''' grid's list is empty the grid adds rows of its own: AddNew throws from inside it, and a
''' DataSet.Clear before a Fill leaves empty new rows pending, which the next save then writes.
''' So each navigator's Add New button is handled here, and DoConnectDatabase lays the blank rows
''' aside while it clears and fills: the list moves onto the new row, which sits last until it is
''' committed.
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

    ''' <summary>Takes the blank row off Form1's grids on the list, or off all of them.</summary>
    Sub LayAsideBlankRows(Optional source As BindingSource = Nothing)
        _laidAside.Clear()
        _laidAside.AddRange(Form1.Controls.OfType(Of DataGridView)().Where(Function(g) g.AllowUserToAddRows AndAlso (source Is Nothing OrElse g.DataSource Is source)))
        _laidAside.ForEach(Sub(g) g.AllowUserToAddRows = False)
    End Sub

    Sub PutBackBlankRows()
        _laidAside.ForEach(Sub(g) g.AllowUserToAddRows = True)
        _laidAside.Clear()
    End Sub

    Private Sub MoveOntoAddedRow(source As BindingSource)
        source.Position = source.Count - 1
        PutBackBlankRows()
        ' A list that was empty stays at Position 0, so a grid on it is not told to take a current row.
        For Each g In Form1.Controls.OfType(Of DataGridView)().Where(Function(x) x.DataSource Is source AndAlso x.CurrentRow Is Nothing AndAlso source.Position >= 0 AndAlso x.Rows.Count > source.Position)
            g.CurrentCell = g.Rows(source.Position).Cells(0)
        Next
    End Sub
End Module
