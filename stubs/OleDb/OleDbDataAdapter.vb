' Stand-in for System.Data.OleDb.OleDbDataAdapter (the Jet OLE DB provider is not served on this platform):
' DbDataAdapter's own Fill and Update, run with OleDbCommands on the SQLite database through Mono.Data.Sqlite.
' A row that it inserts takes the ID that the database gave it (SQLite's last_insert_rowid, read into the row's AutoIncrement
' column), as a Jet program does by reading @@IDENTITY after the insert, so that the row can be updated or deleted next.
Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbDataAdapter
        Inherits Global.System.Data.Common.DbDataAdapter

        Public Shadows Property SelectCommand() As OleDbCommand
            Get
                Return CType(MyBase.SelectCommand, OleDbCommand)
            End Get
            Set(value As OleDbCommand)
                MyBase.SelectCommand = value
            End Set
        End Property

        Public Shadows Property InsertCommand() As OleDbCommand
            Get
                Return CType(MyBase.InsertCommand, OleDbCommand)
            End Get
            Set(value As OleDbCommand)
                MyBase.InsertCommand = value
            End Set
        End Property

        Public Shadows Property UpdateCommand() As OleDbCommand
            Get
                Return CType(MyBase.UpdateCommand, OleDbCommand)
            End Get
            Set(value As OleDbCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property

        Public Shadows Property DeleteCommand() As OleDbCommand
            Get
                Return CType(MyBase.DeleteCommand, OleDbCommand)
            End Get
            Set(value As OleDbCommand)
                MyBase.DeleteCommand = value
            End Set
        End Property

        Protected Overrides Sub OnRowUpdated(value As Global.System.Data.Common.RowUpdatedEventArgs)
            MyBase.OnRowUpdated(value)
            If value.StatementType <> Global.System.Data.StatementType.Insert OrElse value.Status <> Global.System.Data.UpdateStatus.Continue Then Return
            For Each column As Global.System.Data.DataColumn In value.Row.Table.Columns
                If column.AutoIncrement Then
                    Using command As Global.Mono.Data.Sqlite.SqliteCommand = CType(value.Command.Connection, OleDbConnection).Sqlite.CreateCommand()
                        command.CommandText = "SELECT last_insert_rowid()"
                        value.Row(column) = command.ExecuteScalar()
                    End Using
                End If
            Next
        End Sub
    End Class

End Namespace
