''' <summary>
''' .NET's BindingSource.EndEdit first writes into the current row every bound control whose value
''' changed since the row was shown, by the user or by the program, and only then commits the row;
''' Form1.Validate's part, the focused control, is among them. Mono's EndEdit only commits, and
''' Mono shows the row again whenever a row is added, so what the program writes into bound
''' controls (a chosen buddy, Load Kit, the table results, the totals) never reached the rows.
''' The binding sources whose edits the program ends are made as this class. It notes each such
''' change with the row on show, and writes the changes into that row, in one edit of it as .NET
''' does, before the edit ends, before the row is shown again or the list moves off it, and, for
''' a list under another one, before the list above moves on. Edits left open on rows that are no
''' longer current are ended with the current one, so that UpdateAll misses none of them.
''' </summary>
Public Class WriteBackBindingSource
    Inherits BindingSource
    Implements ComponentModel.ICancelAddNew

    ' Each binding whose control changed since the binding last showed its value, with the row
    ' that was current then.
    Private ReadOnly _changed As New Dictionary(Of Binding, Object)

    Public Sub New()
        AddHandler CurrencyManager.Bindings.CollectionChanged, AddressOf WatchBinding
    End Sub

    Public Shadows Sub EndEdit()
        WriteBack()
        MyBase.EndEdit()
        Dim view = TryCast(List, DataView)
        If view Is Nothing Then Return
        For Each row In view.Table.Rows.Cast(Of DataRow)().Where(Function(r) r.HasVersion(DataRowVersion.Proposed)).ToList()
            row.EndEdit()
        Next
    End Sub

    ' Mono's CurrencyManager, ending the current edit before each move of its position, calls
    ' EndNew with the row being left still current: what changed goes into that row here, left in
    ' an open edit as Mono ends the row's edit first, and BindingSource's own EndNew, private to
    ' it, runs after. A row that a sorted list moved off this index (BindingFollowRow) is not the
    ' one current here, and its changes wait for it.
    Private Sub EndNew(position As Integer) Implements ComponentModel.ICancelAddNew.EndNew
        If _changed.Values.Any(Function(row) row Is Current) Then WriteBack()
        BaseAddNew("EndNew").Invoke(Me, {position})
    End Sub

    Private Sub CancelNew(position As Integer) Implements ComponentModel.ICancelAddNew.CancelNew
        BaseAddNew("CancelNew").Invoke(Me, {position})
    End Sub

    Private Shared Function BaseAddNew(name As String) As Reflection.MethodInfo
        Dim map = GetType(BindingSource).GetInterfaceMap(GetType(ComponentModel.ICancelAddNew))
        Return map.TargetMethods(Array.FindIndex(map.InterfaceMethods, Function(m) m.Name = name))
    End Function

    ' The list above raises CurrentItemChanged before this list turns to the rows of its new item.
    Private Sub WriteBackBindingSource_DataSourceChanged(sender As Object, e As EventArgs) Handles Me.DataSourceChanged
        Dim parent = TryCast(DataSource, BindingSource)
        If parent IsNot Nothing Then AddHandler parent.CurrentItemChanged, Sub() WriteBack()
    End Sub

    ' A change of a bound control counts unless the binding itself makes it, showing the row
    ' (Mono raises no BindingComplete after that, as its bindings keep formatting off). Mono's
    ' NumericUpDown can miss a Text that the program writes, so its text changes count as well.
    Private Sub WatchBinding(sender As Object, e As ComponentModel.CollectionChangeEventArgs)
        Dim binding = TryCast(e.Element, Binding)
        If e.Action <> ComponentModel.CollectionChangeAction.Add OrElse binding Is Nothing Then Return
        ' Mono shows the row again whenever a row is added; what changed goes into it first.
        AddHandler binding.Format, Sub() WriteBack()
        Dim changed As EventHandler =
            Sub()
                If Position < 0 Then Return
                Dim cause = ChangedBy()
                If cause = "PushData" Then Return
                ' Mono's combo takes the current item of a list rebuilt under it (the qualifications
                ' of another organisation, the organisations read again); a DropDown combo on .NET
                ' keeps the row's text, and no one has edited it.
                If cause IsNot Nothing Then
                    binding.ReadValue()
                ElseIf Not _changed.ContainsKey(binding) Then
                    _changed.Add(binding, Current)
                End If
            End Sub
        ComponentModel.TypeDescriptor.GetEvents(binding.Control).Find(binding.PropertyName & "Changed", True)?.AddEventHandler(binding.Control, changed)
        If TypeOf binding.Control Is UpDownBase Then AddHandler binding.Control.TextChanged, changed
        ' Mono's ComboBox raises no TextChanged when its text turns back to the item it showed last.
        If TypeOf binding.Control Is ComboBox Then AddHandler CType(binding.Control, ComboBox).SelectedIndexChanged, changed
    End Sub

    ' The nearest of Mono's calls, a few up, that make a change no one has edited: Binding.PushData
    ' setting the control to show the row, or a ListControl following its list (OnItemChanged,
    ' OnPositionChanged) with none of the program's code between. The frames are looked at one by
    ' one, as taking the whole stack each time is slow under Mono.
    Private Shared Function ChangedBy() As String
        Dim byProgram = False
        For depth As Integer = 1 To 30
            Dim method = New StackFrame(depth).GetMethod()
            If method?.DeclaringType Is GetType(Binding) AndAlso method.Name = "PushData" OrElse
               Not byProgram AndAlso method?.DeclaringType Is GetType(ListControl) AndAlso {"OnItemChanged", "OnPositionChanged"}.Contains(method.Name) Then Return method.Name
            byProgram = byProgram OrElse method?.DeclaringType?.Assembly Is GetType(Form1).Assembly AndAlso method.DeclaringType.DeclaringType IsNot GetType(WriteBackBindingSource)
        Next
        Return Nothing
    End Function

    ' Changes made on a row that is no longer current are dropped, as the controls show another.
    Private Sub WriteBack()
        Dim bindings = _changed.Where(Function(c) c.Value Is Current).Select(Function(c) c.Key).ToList()
        _changed.Clear()
        If bindings.Count > 0 Then TryCast(Current, ComponentModel.IEditableObject)?.BeginEdit()
        For Each binding In bindings
            ' The number that a NumericUpDown shows is the one the user sees; its Value takes it.
            Dim upDown = TryCast(binding.Control, NumericUpDown)
            Dim shown As Decimal
            If upDown IsNot Nothing AndAlso Decimal.TryParse(upDown.Text, shown) AndAlso shown <> Math.Round(upDown.Value, upDown.DecimalPlaces, MidpointRounding.AwayFromZero) Then
                upDown.Value = Math.Min(Math.Max(shown, upDown.Minimum), upDown.Maximum)
            End If
            ' A value the row cannot take is left out, as a .NET binding with formatting on does.
            Try
                binding.WriteValue()
            Catch ex As Exception
            End Try
        Next
        bindings.ForEach(Sub(b) _changed.Remove(b))
    End Sub
End Class
