' Stand-in for System.Data.OleDb.OleDbConnection (the Jet OLE DB provider is not served on this platform):
' it keeps the Jet connection string and opens its Data Source file as a SQLite database through Mono.Data.Sqlite.
Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbConnection
        Inherits Global.System.Data.Common.DbConnection

        Private _connectionString As String

        Friend Sqlite As Global.Mono.Data.Sqlite.SqliteConnection

        Public Overrides Property ConnectionString() As String
            Get
                Return Me._connectionString
            End Get
            Set(value As String)
                Me._connectionString = value
            End Set
        End Property

        Public Overrides ReadOnly Property Database() As String
            Get
                Return ""
            End Get
        End Property

        ' The Data Source value of the Jet connection string, with \ read as /.
        Public Overrides ReadOnly Property DataSource() As String
            Get
                Dim builder As New Global.System.Data.Common.DbConnectionStringBuilder()
                builder.ConnectionString = Me._connectionString
                Return CStr(builder("Data Source")).Replace("\", "/")
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion() As String
            Get
                Return Me.Sqlite.ServerVersion
            End Get
        End Property

        Public Overrides ReadOnly Property State() As Global.System.Data.ConnectionState
            Get
                If Me.Sqlite Is Nothing Then Return Global.System.Data.ConnectionState.Closed
                Return Me.Sqlite.State
            End Get
        End Property

        Public Overrides Sub Open()
            Dim path As String = Me.DataSource
            If Not Global.System.IO.File.Exists(path) Then
                Throw New Global.System.IO.FileNotFoundException("Could not find file '" & path & "'.", path)
            End If
            Me.Sqlite = New Global.Mono.Data.Sqlite.SqliteConnection("Data Source=" & path)
            Me.Sqlite.Open()
        End Sub

        Public Overrides Sub Close()
            If Me.Sqlite Is Nothing Then Return
            Me.Sqlite.Dispose()
            Me.Sqlite = Nothing
        End Sub

        Public Overrides Sub ChangeDatabase(databaseName As String)
            Throw New Global.System.NotSupportedException()
        End Sub

        Protected Overrides Function BeginDbTransaction(isolationLevel As Global.System.Data.IsolationLevel) As Global.System.Data.Common.DbTransaction
            Return New OleDbTransaction(Me, Me.Sqlite.BeginTransaction())
        End Function

        Protected Overrides Function CreateDbCommand() As Global.System.Data.Common.DbCommand
            Dim command As New OleDbCommand()
            command.Connection = Me
            Return command
        End Function
    End Class

End Namespace
