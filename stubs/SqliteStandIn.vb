' What the stand-ins for System.Data.OleDb (Jet) and System.Data.SqlServerCe have in common: a connection,
' command, parameter, parameter collection, transaction and data adapter that hand the work to SQLite
' through Mono.Data.Sqlite. Only "Data Source" of a connection string is read; "\" is a path separator.
Imports System.Data.Common
Imports System.Globalization
Imports Mono.Data.Sqlite

Namespace SqliteStandIn

    Public MustInherit Class SqliteBridgeConnection
        Inherits DbConnection

        Private _connectionString As String = ""
        Private _inner As SqliteConnection

        Public Overrides Property ConnectionString As String
            Get
                Return _connectionString
            End Get
            Set(value As String)
                _connectionString = If(value, "")
            End Set
        End Property

        Public Overrides ReadOnly Property DataSource As String
            Get
                For Each part As String In _connectionString.Split(";"c)
                    Dim eq As Integer = part.IndexOf("="c)
                    If eq > 0 AndAlso String.Equals(part.Substring(0, eq).Trim(), "Data Source", StringComparison.OrdinalIgnoreCase) Then
                        ' Backslashes in the path become forward slashes, and no key but Data
                        ' Source is read, while OleDbConnection gives the data source as written.
                        Return part.Substring(eq + 1).Trim().Trim(""""c, "'"c).Replace("\"c, "/"c)
                    End If
                Next
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                ' The version is the SQLite library's own, not one of Jet or of SQL Server
                ' Compact.
                Return Inner.ServerVersion
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return If(_inner Is Nothing, ConnectionState.Closed, ConnectionState.Open)
            End Get
        End Property

        Friend ReadOnly Property Inner As SqliteConnection
            Get
                If _inner Is Nothing Then Throw New InvalidOperationException("The connection is not open.")
                Return _inner
            End Get
        End Property

        Public Overrides Sub Open()
            If _inner IsNot Nothing Then Throw New InvalidOperationException("The connection is already open.")
            Dim cn As New SqliteConnection("Data Source=" & DataSource & ";FailIfMissing=True")
            cn.Open()
            _inner = cn
        End Sub

        Public Overrides Sub Close()
            If _inner Is Nothing Then Return
            _inner.Dispose()
            _inner = Nothing
        End Sub

        Public Overrides Sub ChangeDatabase(databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
            ' The isolation level asked for is dropped and SQLite's default is used, while
            ' OleDbConnection.BeginTransaction passes the level on to the provider.
            Return CreateTransaction(Inner.BeginTransaction())
        End Function

        Protected MustOverride Function CreateTransaction(inner As SqliteTransaction) As DbTransaction

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub

    End Class

    Public MustInherit Class SqliteBridgeTransaction
        Inherits DbTransaction

        Private ReadOnly _connection As DbConnection
        Friend ReadOnly Inner As SqliteTransaction

        Protected Sub New(connection As DbConnection, inner As SqliteTransaction)
            _connection = connection
            Me.Inner = inner
        End Sub

        Protected Overrides ReadOnly Property DbConnection As DbConnection
            Get
                Return _connection
            End Get
        End Property

        Public Overrides ReadOnly Property IsolationLevel As IsolationLevel
            Get
                Return Inner.IsolationLevel
            End Get
        End Property

        Public Overrides Sub Commit()
            Inner.Commit()
        End Sub

        Public Overrides Sub Rollback()
            Inner.Rollback()
        End Sub

    End Class

    Public MustInherit Class SqliteBridgeParameter
        Inherits DbParameter

        Public Overrides Property DbType As DbType = DbType.Object
        Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable As Boolean
        Public Overrides Property ParameterName As String = ""
        Public Overrides Property Size As Integer
        Public Overrides Property SourceColumn As String = ""
        Public Overrides Property SourceColumnNullMapping As Boolean
        Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Value As Object

        Protected Sub Init(name As String, size As Integer, direction As ParameterDirection, isNullable As Boolean, sourceColumn As String, sourceVersion As DataRowVersion, sourceColumnNullMapping As Boolean, value As Object)
            Me.ParameterName = name
            Me.Size = size
            Me.Direction = direction
            Me.IsNullable = isNullable
            Me.SourceColumn = sourceColumn
            Me.SourceVersion = sourceVersion
            Me.SourceColumnNullMapping = sourceColumnNullMapping
            Me.Value = value
        End Sub

        Public Overrides Sub ResetDbType()
            DbType = DbType.Object
        End Sub

        ' SQLite stores integers, reals, text and blobs: Boolean as 0/1, Date as sortable text.
        Friend Function ToSqlite() As SqliteParameter
            Dim result As New SqliteParameter()
            If ParameterName.StartsWith("@") Then result.ParameterName = ParameterName
            Dim v As Object = Value
            If v Is Nothing OrElse TypeOf v Is DBNull Then
                v = DBNull.Value
            Else
                Select Case Type.GetTypeCode(v.GetType())
                    Case TypeCode.Boolean
                        v = If(CBool(v), 1L, 0L)
                    Case TypeCode.DateTime
                        v = CDate(v).ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
                    Case TypeCode.Byte, TypeCode.SByte, TypeCode.Int16, TypeCode.UInt16, TypeCode.Int32, TypeCode.UInt32
                        v = Convert.ToInt64(v)
                    Case TypeCode.Single
                        ' by its shortest text, so 21.3! is stored (and compared) as 21.3, as a template writes it
                        v = Double.Parse(CSng(v).ToString("R", CultureInfo.InvariantCulture), CultureInfo.InvariantCulture)
                    Case TypeCode.Decimal
                        ' Decimal goes over as Double, so digits past a Double's precision are
                        ' lost, where OleDb hands the provider the Decimal itself.
                        v = Convert.ToDouble(v)
                End Select
            End If
            result.Value = v
            Return result
        End Function

    End Class

    Public Class SqliteBridgeParameterCollection(Of TParameter As SqliteBridgeParameter)
        Inherits DbParameterCollection

        Private ReadOnly _items As New List(Of TParameter)

        Public Overloads Function Add(value As TParameter) As TParameter
            _items.Add(value)
            Return value
        End Function

        ''' <summary>
        ''' No check turns away a null or a parameter already held by another collection, both of
        ''' which OleDbParameterCollection.Add rejects with an exception.
        ''' </summary>
        Public Overrides Function Add(value As Object) As Integer
            _items.Add(CType(value, TParameter))
            Return _items.Count - 1
        End Function

        Default Public Shadows Property Item(index As Integer) As TParameter
            Get
                Return _items(index)
            End Get
            Set(value As TParameter)
                _items(index) = value
            End Set
        End Property

        Default Public Shadows Property Item(parameterName As String) As TParameter
            Get
                ' A name that is not found gives index -1, so List throws
                ' ArgumentOutOfRangeException, where OleDbParameterCollection throws
                ' IndexOutOfRangeException.
                Return _items(IndexOf(parameterName))
            End Get
            Set(value As TParameter)
                _items(IndexOf(parameterName)) = value
            End Set
        End Property

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return _items.Count
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return _items
            End Get
        End Property

        Public Overrides Sub AddRange(values As Array)
            For Each value As Object In values
                Add(value)
            Next
        End Sub

        Public Overrides Sub Clear()
            _items.Clear()
        End Sub

        Public Overrides Function Contains(value As Object) As Boolean
            Return _items.Contains(TryCast(value, TParameter))
        End Function

        Public Overrides Function Contains(value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(array As Array, index As Integer)
            CType(_items, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides Function GetEnumerator() As IEnumerator
            Return _items.GetEnumerator()
        End Function

        Public Overrides Function IndexOf(value As Object) As Integer
            Return _items.IndexOf(TryCast(value, TParameter))
        End Function

        Public Overrides Function IndexOf(parameterName As String) As Integer
            Return _items.FindIndex(Function(p) String.Equals(p.ParameterName, parameterName, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Overrides Sub Insert(index As Integer, value As Object)
            _items.Insert(index, CType(value, TParameter))
        End Sub

        Public Overrides Sub Remove(value As Object)
            _items.Remove(CType(value, TParameter))
        End Sub

        Public Overrides Sub RemoveAt(index As Integer)
            _items.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(parameterName As String)
            _items.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overrides Function GetParameter(index As Integer) As DbParameter
            Return _items(index)
        End Function

        Protected Overrides Function GetParameter(parameterName As String) As DbParameter
            Return Item(parameterName)
        End Function

        Protected Overrides Sub SetParameter(index As Integer, value As DbParameter)
            _items(index) = CType(value, TParameter)
        End Sub

        Protected Overrides Sub SetParameter(parameterName As String, value As DbParameter)
            Item(parameterName) = CType(value, TParameter)
        End Sub

    End Class

    Public MustInherit Class SqliteBridgeCommand(Of TConnection As SqliteBridgeConnection, TTransaction As SqliteBridgeTransaction, TParameter As {SqliteBridgeParameter, New}, TParameters As {SqliteBridgeParameterCollection(Of TParameter), New})
        Inherits DbCommand

        Private ReadOnly _parameters As New TParameters()

        Public Shadows Property Connection As TConnection
        Public Shadows Property Transaction As TTransaction
        Public Overrides Property CommandText As String = ""
        ''' <summary>
        ''' This timeout is never handed to the SQLite command, so it limits nothing, unlike
        ''' OleDbCommand.CommandTimeout.
        ''' </summary>
        Public Overrides Property CommandTimeout As Integer = 30
        ''' <summary>
        ''' CommandType is never read: the command text always runs as SQL, so StoredProcedure and
        ''' TableDirect are not honoured.
        ''' </summary>
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean = True
        ' Rows are saved through ExecuteNonQuery, whose count tells the data adapter of a concurrency violation.
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.None

        Public Shadows ReadOnly Property Parameters As TParameters
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return Connection
            End Get
            Set(value As DbConnection)
                Connection = CType(value, TConnection)
            End Set
        End Property

        Protected Overrides Property DbTransaction As DbTransaction
            Get
                Return Transaction
            End Get
            Set(value As DbTransaction)
                Transaction = CType(value, TTransaction)
            End Set
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        ''' <summary>
        ''' Cancel and Prepare do nothing here, where OleDbCommand passes both on to the provider.
        ''' </summary>
        Public Overrides Sub Cancel()
        End Sub

        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New TParameter()
        End Function

        Private Function NewSqliteCommand() As SqliteCommand
            If Connection Is Nothing Then Throw New InvalidOperationException("The Connection property has not been initialized.")
            Dim cmd As SqliteCommand = Connection.Inner.CreateCommand()
            cmd.CommandText = CommandText
            ' No InvalidOperationException is thrown when the connection has a transaction open
            ' and Transaction is unset, as OleDbCommand throws; the command simply runs.
            If Transaction IsNot Nothing Then cmd.Transaction = Transaction.Inner
            ' Direction is never read: every parameter goes in as an input, and no output or
            ' return value is copied back into it.
            For Each p As TParameter In _parameters
                cmd.Parameters.Add(p.ToSqlite())
            Next
            Return cmd
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Using cmd As SqliteCommand = NewSqliteCommand()
                Return cmd.ExecuteNonQuery()
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using cmd As SqliteCommand = NewSqliteCommand()
                Return cmd.ExecuteScalar()
            End Using
        End Function

        ' Rows are read into memory; REAL columns come back as Double (Mono.Data.Sqlite would narrow them to
        ' Single), and the data adapter converts each value to the DataColumn's type.
        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
            ' behavior is ignored, so CommandBehavior.CloseConnection leaves the connection open;
            ' every row is read before the reader is handed back.
            Dim table As New DataTable()
            Using cmd As SqliteCommand = NewSqliteCommand(), reader As SqliteDataReader = cmd.ExecuteReader()
                For i As Integer = 0 To reader.FieldCount - 1
                    Dim fieldType As Type = reader.GetFieldType(i)
                    table.Columns.Add(reader.GetName(i), If(fieldType Is GetType(Single), GetType(Double), fieldType))
                Next
                Dim values(reader.FieldCount - 1) As Object
                While reader.Read()
                    For i As Integer = 0 To reader.FieldCount - 1
                        If table.Columns(i).DataType Is GetType(Double) AndAlso Not reader.IsDBNull(i) Then
                            values(i) = reader.GetDouble(i)
                        Else
                            values(i) = reader.GetValue(i)
                        End If
                    Next
                    table.Rows.Add(values)
                End While
            End Using
            Return table.CreateDataReader()
        End Function

    End Class

    Public Class SqliteBridgeDataAdapter(Of TCommand As DbCommand)
        Inherits DbDataAdapter

        Public Shadows Property SelectCommand As TCommand
            Get
                Return CType(MyBase.SelectCommand, TCommand)
            End Get
            Set(value As TCommand)
                MyBase.SelectCommand = value
            End Set
        End Property

        Public Shadows Property InsertCommand As TCommand
            Get
                Return CType(MyBase.InsertCommand, TCommand)
            End Get
            Set(value As TCommand)
                MyBase.InsertCommand = value
            End Set
        End Property

        Public Shadows Property UpdateCommand As TCommand
            Get
                Return CType(MyBase.UpdateCommand, TCommand)
            End Get
            Set(value As TCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property

        Public Shadows Property DeleteCommand As TCommand
            Get
                Return CType(MyBase.DeleteCommand, TCommand)
            End Get
            Set(value As TCommand)
                MyBase.DeleteCommand = value
            End Set
        End Property

    End Class

End Namespace
