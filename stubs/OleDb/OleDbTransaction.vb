' Stand-in for System.Data.OleDb.OleDbTransaction (the Jet OLE DB provider is not served on this platform):
' a transaction on the SQLite database behind an OleDbConnection, through Mono.Data.Sqlite.
Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbTransaction
        Inherits Global.System.Data.Common.DbTransaction

        Private ReadOnly _connection As OleDbConnection

        Friend ReadOnly Sqlite As Global.Mono.Data.Sqlite.SqliteTransaction

        Friend Sub New(connection As OleDbConnection, transaction As Global.Mono.Data.Sqlite.SqliteTransaction)
            Me._connection = connection
            Me.Sqlite = transaction
        End Sub

        Protected Overrides ReadOnly Property DbConnection() As Global.System.Data.Common.DbConnection
            Get
                Return Me._connection
            End Get
        End Property

        Public Overrides ReadOnly Property IsolationLevel() As Global.System.Data.IsolationLevel
            Get
                Return Me.Sqlite.IsolationLevel
            End Get
        End Property

        Public Overrides Sub Commit()
            Me.Sqlite.Commit()
        End Sub

        Public Overrides Sub Rollback()
            Me.Sqlite.Rollback()
        End Sub
    End Class

End Namespace
