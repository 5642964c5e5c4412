' Stand-in for System.Data.OleDb with the Jet provider (Mono throws NotImplementedException from every OleDb
' class): the members the program's TableAdapters call, handing the work to SQLite (see SqliteStandIn.vb).
' The Access files are SQLite files here; Provider, Persist Security Info and Jet OLEDB:* keys are ignored.
Imports ObvaBex.SqliteStandIn

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Inherits SqliteBridgeConnection

        Protected Overrides Function CreateTransaction(inner As Global.Mono.Data.Sqlite.SqliteTransaction) As Global.System.Data.Common.DbTransaction
            Return New OleDbTransaction(Me, inner)
        End Function

        Protected Overrides Function CreateDbCommand() As Global.System.Data.Common.DbCommand
            Return New OleDbCommand() With {.Connection = Me}
        End Function
    End Class

    Public Class OleDbTransaction
        Inherits SqliteBridgeTransaction

        Friend Sub New(connection As OleDbConnection, inner As Global.Mono.Data.Sqlite.SqliteTransaction)
            MyBase.New(connection, inner)
        End Sub
    End Class

    Public Class OleDbCommand
        Inherits SqliteBridgeCommand(Of OleDbConnection, OleDbTransaction, OleDbParameter, OleDbParameterCollection)
    End Class

    Public Class OleDbParameterCollection
        Inherits SqliteBridgeParameterCollection(Of OleDbParameter)
    End Class

    Public Class OleDbDataAdapter
        Inherits SqliteBridgeDataAdapter(Of OleDbCommand)
    End Class

    ' Parameters bind by position to the "?" marks of the command text.
    Public Class OleDbParameter
        Inherits SqliteBridgeParameter

        ''' <summary>
        ''' Setting OleDbType leaves DbType at Object, whereas in System.Data.OleDb setting either
        ''' of the two properties sets the other.
        ''' </summary>
        Public Property OleDbType As OleDbType

        Public Sub New()
        End Sub

        ''' <summary>
        ''' Precision and scale are taken but dropped, where OleDbParameter keeps them on the
        ''' parameter.
        ''' </summary>
        Public Sub New(parameterName As String, dbType As OleDbType, size As Integer, direction As ParameterDirection, isNullable As Boolean, precision As Byte, scale As Byte, sourceColumn As String, sourceVersion As DataRowVersion, value As Object)
            Init(parameterName, size, direction, isNullable, sourceColumn, sourceVersion, False, value)
            OleDbType = dbType
        End Sub

        Public Sub New(parameterName As String, dbType As OleDbType, size As Integer, direction As ParameterDirection, precision As Byte, scale As Byte, sourceColumn As String, sourceVersion As DataRowVersion, sourceColumnNullMapping As Boolean, value As Object)
            Init(parameterName, size, direction, False, sourceColumn, sourceVersion, sourceColumnNullMapping, value)
            OleDbType = dbType
        End Sub
    End Class

    Public Enum OleDbType
        Empty = 0
        SmallInt = 2
        [Integer] = 3
        [Single] = 4
        [Double] = 5
        Currency = 6
        [Date] = 7
        BSTR = 8
        IDispatch = 9
        [Error] = 10
        [Boolean] = 11
        [Variant] = 12
        IUnknown = 13
        [Decimal] = 14
        TinyInt = 16
        UnsignedTinyInt = 17
        UnsignedSmallInt = 18
        UnsignedInt = 19
        BigInt = 20
        UnsignedBigInt = 21
        Filetime = 64
        Guid = 72
        Binary = 128
        [Char] = 129
        WChar = 130
        Numeric = 131
        DBDate = 133
        DBTime = 134
        DBTimeStamp = 135
        PropVariant = 138
        VarNumeric = 139
        VarChar = 200
        LongVarChar = 201
        VarWChar = 202
        LongVarWChar = 203
        VarBinary = 204
        LongVarBinary = 205
    End Enum

End Namespace
