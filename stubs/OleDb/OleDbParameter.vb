' Stand-in for System.Data.OleDb.OleDbParameter (the Jet OLE DB provider is not served on this platform):
' a positional ? parameter, bound by OleDbCommand to the SQLite database through Mono.Data.Sqlite.
Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbParameter
        Inherits Global.System.Data.Common.DbParameter

        Private _parameterName As String
        Private _dbType As Global.System.Data.DbType = Global.System.Data.DbType.String
        Private _oleDbType As OleDbType = OleDbType.VarWChar
        Private _size As Integer
        Private _direction As Global.System.Data.ParameterDirection = Global.System.Data.ParameterDirection.Input
        Private _isNullable As Boolean
        Private _sourceColumn As String
        Private _sourceColumnNullMapping As Boolean
        Private _sourceVersion As Global.System.Data.DataRowVersion = Global.System.Data.DataRowVersion.Current
        Private _value As Object

        Public Sub New()
        End Sub

        ''' <summary>
        ''' Precision and scale are dropped and DbType stays String, whereas OleDbParameter keeps
        ''' both and sets DbType from the OleDbType given.
        ''' </summary>
        Public Sub New(parameterName As String, dbType As OleDbType, size As Integer, direction As Global.System.Data.ParameterDirection, precision As Byte, scale As Byte, sourceColumn As String, sourceVersion As Global.System.Data.DataRowVersion, sourceColumnNullMapping As Boolean, value As Object)
            Me._parameterName = parameterName
            Me._oleDbType = dbType
            Me._size = size
            Me._direction = direction
            Me._sourceColumn = sourceColumn
            Me._sourceVersion = sourceVersion
            Me._sourceColumnNullMapping = sourceColumnNullMapping
            Me._value = value
        End Sub

        Public Overrides Property ParameterName() As String
            Get
                Return Me._parameterName
            End Get
            Set(value As String)
                Me._parameterName = value
            End Set
        End Property

        Public Overrides Property DbType() As Global.System.Data.DbType
            Get
                Return Me._dbType
            End Get
            Set(value As Global.System.Data.DbType)
                ' Setting DbType leaves OleDbType as it was, and the reverse; in OleDbParameter
                ' each setter changes the other to match.
                Me._dbType = value
            End Set
        End Property

        Public Property OleDbType() As OleDbType
            Get
                Return Me._oleDbType
            End Get
            Set(value As OleDbType)
                Me._oleDbType = value
            End Set
        End Property

        ''' <summary>
        ''' ResetDbType here fixes String and VarWChar, while OleDbParameter's goes back to
        ''' inferring the types from Value.
        ''' </summary>
        Public Overrides Sub ResetDbType()
            Me._dbType = Global.System.Data.DbType.String
            Me._oleDbType = OleDbType.VarWChar
        End Sub

        Public Overrides Property Size() As Integer
            Get
                Return Me._size
            End Get
            Set(value As Integer)
                Me._size = value
            End Set
        End Property

        Public Overrides Property Direction() As Global.System.Data.ParameterDirection
            Get
                Return Me._direction
            End Get
            Set(value As Global.System.Data.ParameterDirection)
                Me._direction = value
            End Set
        End Property

        Public Overrides Property IsNullable() As Boolean
            Get
                Return Me._isNullable
            End Get
            Set(value As Boolean)
                Me._isNullable = value
            End Set
        End Property

        Public Overrides Property SourceColumn() As String
            Get
                Return Me._sourceColumn
            End Get
            Set(value As String)
                Me._sourceColumn = value
            End Set
        End Property

        Public Overrides Property SourceColumnNullMapping() As Boolean
            Get
                Return Me._sourceColumnNullMapping
            End Get
            Set(value As Boolean)
                Me._sourceColumnNullMapping = value
            End Set
        End Property

        Public Overrides Property SourceVersion() As Global.System.Data.DataRowVersion
            Get
                Return Me._sourceVersion
            End Get
            Set(value As Global.System.Data.DataRowVersion)
                Me._sourceVersion = value
            End Set
        End Property

        Public Overrides Property Value() As Object
            Get
                Return Me._value
            End Get
            Set(value As Object)
                Me._value = value
            End Set
        End Property
    End Class

End Namespace
