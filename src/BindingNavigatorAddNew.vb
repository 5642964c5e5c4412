''' <summary>
''' Faults of Mono's Windows Forms where rows come and go under Form1's grids, which show their
''' blank new-user row. A grid takes each change of its list before the list's position is in step:
''' when a list empties, when a row is added or removed at the ends, and on a list of child rows
''' whose parent moves (Mono keeps the child position, past the end of a shorter list, where .NET
''' starts it at the first row), it throws, or lands on its blank row and adds a row of its own that
''' the next save writes; and a row added through AddNew it adds twice. BindingSource.AddNew adds the
''' row but leaves the list on the row it was on, so the code's writes to CurrentRow go to the old
''' row and EndEdit drops the new one. PerformClick fires a navigator item even while it is disabled.
''' So every grid added to Form1 takes its list's changes and moves here, with its blank row laid
''' aside and put back after (the code's row counts include it), and each navigator's items pass
''' through here: a disabled item does nothing, and Add New moves onto the added row, which sits
''' last until it is committed.
''' </summary>
Module BindingNavigatorAddNew
    Private Const Hidden As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
    Private ReadOnly GridListChanged As Reflection.MethodInfo = GetType(DataGridView).GetMethod("OnListChanged", Hidden)
    Private ReadOnly GridPositionChanged As Reflection.MethodInfo = GetType(DataGridView).GetMethod("OnListPositionChanged", Hidden)
    Private ReadOnly _released As New Dictionary(Of DataGridView, Action)

    Sub LayAsideBlankRows(form As Form, ParamArray navigators() As BindingNavigator)
        AddHandler form.ControlAdded, Sub(sender, e) If TypeOf e.Control Is DataGridView Then TakeListChangesAside(CType(e.Control, DataGridView))
        For Each navigator In navigators
            Dim n = navigator
            For Each name In {"AddNewItem", "DeleteItem", "MoveFirstItem", "MovePreviousItem", "MoveNextItem", "MoveLastItem"}
                Dim slot = GetType(BindingNavigator).GetProperty(name)
                Dim item = CType(slot.GetValue(n), ToolStripItem)
                Dim held As BindingSource = Nothing
                ' Taken off and put back, so that the navigator's own handler runs between the two.
                slot.SetValue(n, Nothing)
                AddHandler item.Click, Sub(sender, e)
                                           held = If(item.Enabled, Nothing, n.BindingSource)
                                           If held IsNot Nothing Then n.BindingSource = Nothing
                                       End Sub
                slot.SetValue(n, item)
                AddHandler item.Click, Sub(sender, e)
                                           If held IsNot Nothing Then
                                               n.BindingSource = held
                                           ElseIf item.Enabled AndAlso item Is n.AddNewItem Then
                                               n.BindingSource.Position = n.BindingSource.Count - 1
                                           End If
                                       End Sub
            Next
        Next
    End Sub

    ''' <summary>The grid's own handlers of its list's changes and moves run through WithBlankRowAside, again
    ''' each time the grid binds.</summary>
    Private Sub TakeListChangesAside(grid As DataGridView)
        If _released.ContainsKey(grid) Then
            _released(grid)()
        Else
            AddHandler grid.DataBindingComplete, Sub(sender, e) TakeListChangesAside(grid)
        End If
        _released(grid) = Sub()
                          End Sub
        If grid.DataSource Is Nothing OrElse grid.BindingContext Is Nothing Then Return
        Dim list = CType(grid.BindingContext(grid.DataSource, grid.DataMember), CurrencyManager)
        Dim changed = CType([Delegate].CreateDelegate(GetType(ComponentModel.ListChangedEventHandler), grid, GridListChanged), ComponentModel.ListChangedEventHandler)
        Dim moved = CType([Delegate].CreateDelegate(GetType(EventHandler), grid, GridPositionChanged), EventHandler)
        ' A row added through AddNew is announced again when it is committed; the grid, which shows
        ' it already, does not add it twice.
        Dim onChanged As ComponentModel.ListChangedEventHandler =
            Sub(sender, e) WithBlankRowAside(grid, list, Sub() If e.ListChangedType <> ComponentModel.ListChangedType.ItemAdded OrElse grid.RowCount < list.Count Then changed(sender, e))
        Dim onMoved As EventHandler = Sub(sender, e) WithBlankRowAside(grid, list, Sub() moved(sender, e))
        ' As on .NET, a list of child rows starts at its first row when the parent row changes.
        Dim source = TryCast(grid.DataSource, BindingSource)
        Dim parent = TryCast(source?.DataSource, BindingSource)
        Dim onParentMoved As EventHandler = Sub(sender, e) source.Position = 0
        RemoveHandler list.ListChanged, changed
        RemoveHandler list.PositionChanged, moved
        AddHandler list.ListChanged, onChanged
        AddHandler list.PositionChanged, onMoved
        If parent IsNot Nothing Then AddHandler parent.CurrentChanged, onParentMoved
        _released(grid) = Sub()
                              RemoveHandler list.ListChanged, onChanged
                              RemoveHandler list.PositionChanged, onMoved
                              If parent IsNot Nothing Then RemoveHandler parent.CurrentChanged, onParentMoved
                          End Sub
    End Sub

    Private Sub WithBlankRowAside(grid As DataGridView, list As CurrencyManager, take As Action)
        Dim blank = grid.AllowUserToAddRows
        grid.AllowUserToAddRows = False
        Try
            take()
            ' A grid on a list that was empty is not moved onto the row the list gains.
            If grid.CurrentRow Is Nothing AndAlso list.Position >= 0 AndAlso list.Position < grid.RowCount Then grid.CurrentCell = grid.Rows(list.Position).Cells(0)
        Finally
            grid.AllowUserToAddRows = blank
        End Try
    End Sub
End Module
