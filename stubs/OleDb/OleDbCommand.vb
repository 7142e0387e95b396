' Stand-in for System.Data.OleDb.OleDbCommand (the Jet OLE DB provider is not served on this platform):
' runs its Jet SQL on the SQLite database of its OleDbConnection through Mono.Data.Sqlite. The ? parameters bind in order;
' Date values go in as text "yyyy-MM-dd HH:mm:ss", the form the stored dates have, so = and BETWEEN compare them.
Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbCommand
        Inherits Global.System.Data.Common.DbCommand

        Private _connection As OleDbConnection
        Private _transaction As OleDbTransaction
        Private ReadOnly _parameters As New OleDbParameterCollection()
        Private _commandText As String
        Private _commandTimeout As Integer = 30
        Private _commandType As Global.System.Data.CommandType = Global.System.Data.CommandType.Text
        Private _designTimeVisible As Boolean = True
        Private _updatedRowSource As Global.System.Data.UpdateRowSource = Global.System.Data.UpdateRowSource.Both
        Private _sqlite As Global.Mono.Data.Sqlite.SqliteCommand

        Public Overrides Property CommandText() As String
            Get
                Return Me._commandText
            End Get
            Set(value As String)
                Me._commandText = value
            End Set
        End Property

        Public Overrides Property CommandTimeout() As Integer
            Get
                Return Me._commandTimeout
            End Get
            Set(value As Integer)
                ' Negative values are kept here and the timeout never reaches the SQLite command,
                ' while OleDbCommand throws ArgumentException on a negative one.
                Me._commandTimeout = value
            End Set
        End Property

        Public Overrides Property CommandType() As Global.System.Data.CommandType
            Get
                Return Me._commandType
            End Get
            Set(value As Global.System.Data.CommandType)
                Me._commandType = value
            End Set
        End Property

        Public Overrides Property DesignTimeVisible() As Boolean
            Get
                Return Me._designTimeVisible
            End Get
            Set(value As Boolean)
                Me._designTimeVisible = value
            End Set
        End Property

        Public Overrides Property UpdatedRowSource() As Global.System.Data.UpdateRowSource
            Get
                Return Me._updatedRowSource
            End Get
            Set(value As Global.System.Data.UpdateRowSource)
                Me._updatedRowSource = value
            End Set
        End Property

        Public Shadows Property Connection() As OleDbConnection
            Get
                Return Me._connection
            End Get
            Set(value As OleDbConnection)
                Me._connection = value
            End Set
        End Property

        ' SQLite runs every command of a connection inside that connection's open transaction, so this is only kept.
        Public Shadows Property Transaction() As OleDbTransaction
            Get
                Return Me._transaction
            End Get
            Set(value As OleDbTransaction)
                Me._transaction = value
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters() As OleDbParameterCollection
            Get
                Return Me._parameters
            End Get
        End Property

        Protected Overrides Property DbConnection() As Global.System.Data.Common.DbConnection
            Get
                Return Me._connection
            End Get
            Set(value As Global.System.Data.Common.DbConnection)
                Me._connection = CType(value, OleDbConnection)
            End Set
        End Property

        Protected Overrides Property DbTransaction() As Global.System.Data.Common.DbTransaction
            Get
                Return Me._transaction
            End Get
            Set(value As Global.System.Data.Common.DbTransaction)
                Me._transaction = CType(value, OleDbTransaction)
            End Set
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection() As Global.System.Data.Common.DbParameterCollection
            Get
                Return Me._parameters
            End Get
        End Property

        Public Overrides Sub Cancel()
        End Sub

        ''' <summary>
        ''' Cancel above and Prepare here do nothing in this stub; OleDbCommand's Prepare throws
        ''' when the connection is not open.
        ''' </summary>
        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As Global.System.Data.Common.DbParameter
            Return New OleDbParameter()
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Return Me.Bind().ExecuteNonQuery()
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Return Me.Bind().ExecuteScalar()
        End Function

        Protected Overrides Function ExecuteDbDataReader(behavior As Global.System.Data.CommandBehavior) As Global.System.Data.Common.DbDataReader
            Return Me.Bind().ExecuteReader(behavior)
        End Function

        ' A SQLite command on the open connection with this command's text and its parameter values in order.
        Private Function Bind() As Global.Mono.Data.Sqlite.SqliteCommand
            If Me._sqlite IsNot Nothing Then Me._sqlite.Dispose()
            ' Without a connection, or before Open, this throws NullReferenceException;
            ' OleDbCommand throws InvalidOperationException instead.
            Me._sqlite = Me._connection.Sqlite.CreateCommand()
            Me._sqlite.CommandText = Me._commandText
            ' Direction and the type settings are not read, so output parameters never get a value
            ' back, unlike in OleDbCommand.
            For Each parameter As OleDbParameter In Me._parameters
                Dim value As Object = parameter.Value
                If value Is Nothing Then value = Global.System.DBNull.Value
                If TypeOf value Is Date Then value = CDate(value).ToString("yyyy-MM-dd HH:mm:ss", Global.System.Globalization.CultureInfo.InvariantCulture)
                Dim sqliteParameter As New Global.Mono.Data.Sqlite.SqliteParameter()
                sqliteParameter.Value = value
                Me._sqlite.Parameters.Add(sqliteParameter)
            Next
            Return Me._sqlite
        End Function
    End Class

End Namespace
