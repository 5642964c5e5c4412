' Stand-in for System.Data.SqlServerCe (SQL Server Compact, Windows only): the members that
' PDADiveLogDataSetTableAdapters call, handing the work to SQLite (see SqliteStandIn.vb); the PDA sync file
' DiveLog.sdf is a SQLite file here. Parameters bind by their "@pN" names.
Imports ObvaBex.SqliteStandIn

Namespace Global.System.Data.SqlServerCe

    Public Class SqlCeConnection
        Inherits SqliteBridgeConnection

        Protected Overrides Function CreateTransaction(inner As Global.Mono.Data.Sqlite.SqliteTransaction) As Global.System.Data.Common.DbTransaction
            Return New SqlCeTransaction(Me, inner)
        End Function

        Protected Overrides Function CreateDbCommand() As Global.System.Data.Common.DbCommand
            Return New SqlCeCommand() With {.Connection = Me}
        End Function
    End Class

    Public Class SqlCeTransaction
        Inherits SqliteBridgeTransaction

        Friend Sub New(connection As SqlCeConnection, inner As Global.Mono.Data.Sqlite.SqliteTransaction)
            MyBase.New(connection, inner)
        End Sub
    End Class

    Public Class SqlCeCommand
        Inherits SqliteBridgeCommand(Of SqlCeConnection, SqlCeTransaction, SqlCeParameter, SqlCeParameterCollection)
    End Class

    Public Class SqlCeParameterCollection
        Inherits SqliteBridgeParameterCollection(Of SqlCeParameter)
    End Class

    Public Class SqlCeDataAdapter
        Inherits SqliteBridgeDataAdapter(Of SqlCeCommand)
    End Class

    Public Class SqlCeParameter
        Inherits SqliteBridgeParameter

        Public Property SqlDbType As SqlDbType

        Public Sub New()
        End Sub

        ''' <summary>
        ''' Precision and scale are dropped, and setting SqlDbType leaves DbType at Object;
        ''' SqlCeParameter keeps both and ties DbType to SqlDbType.
        ''' </summary>
        Public Sub New(parameterName As String, dbType As SqlDbType, size As Integer, direction As ParameterDirection, isNullable As Boolean, precision As Byte, scale As Byte, sourceColumn As String, sourceVersion As DataRowVersion, value As Object)
            Init(parameterName, size, direction, isNullable, sourceColumn, sourceVersion, False, value)
            SqlDbType = dbType
        End Sub
    End Class

End Namespace
