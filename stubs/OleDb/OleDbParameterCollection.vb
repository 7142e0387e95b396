' Stand-in for System.Data.OleDb.OleDbParameterCollection (the Jet OLE DB provider is not served on this platform):
' the ordered ? parameters of an OleDbCommand, which binds them to SQLite through Mono.Data.Sqlite.
Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbParameterCollection
        Inherits Global.System.Data.Common.DbParameterCollection

        Private ReadOnly _items As New Global.System.Collections.Generic.List(Of OleDbParameter)()

        Friend Sub New()
        End Sub

        Default Public Shadows Property Item(index As Integer) As OleDbParameter
            Get
                Return Me._items(index)
            End Get
            Set(value As OleDbParameter)
                Me._items(index) = value
            End Set
        End Property

        Public Overloads Function Add(value As OleDbParameter) As OleDbParameter
            ' Nothing and a parameter already in another collection are both added here;
            ' OleDbParameterCollection throws ArgumentNullException or ArgumentException for them.
            Me._items.Add(value)
            Return value
        End Function

        Public Overloads Overrides Function Add(value As Object) As Integer
            Me._items.Add(CType(value, OleDbParameter))
            Return Me._items.Count - 1
        End Function

        Public Overrides Sub AddRange(values As Global.System.Array)
            For Each value As OleDbParameter In values
                Me._items.Add(value)
            Next
        End Sub

        Public Overrides ReadOnly Property Count() As Integer
            Get
                Return Me._items.Count
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot() As Object
            Get
                Return Me._items
            End Get
        End Property

        Public Overrides Sub Clear()
            Me._items.Clear()
        End Sub

        Public Overrides Function Contains(value As Object) As Boolean
            Return Me._items.Contains(TryCast(value, OleDbParameter))
        End Function

        Public Overrides Function Contains(value As String) As Boolean
            Return Me.IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(array As Global.System.Array, index As Integer)
            CType(Me._items, Global.System.Collections.ICollection).CopyTo(array, index)
        End Sub

        Public Overrides Function GetEnumerator() As Global.System.Collections.IEnumerator
            Return Me._items.GetEnumerator()
        End Function

        Public Overrides Function IndexOf(value As Object) As Integer
            Return Me._items.IndexOf(TryCast(value, OleDbParameter))
        End Function

        Public Overrides Function IndexOf(parameterName As String) As Integer
            Return Me._items.FindIndex(Function(p) String.Equals(p.ParameterName, parameterName, Global.System.StringComparison.OrdinalIgnoreCase))
        End Function

        Public Overrides Sub Insert(index As Integer, value As Object)
            Me._items.Insert(index, CType(value, OleDbParameter))
        End Sub

        Public Overrides Sub Remove(value As Object)
            Me._items.Remove(CType(value, OleDbParameter))
        End Sub

        Public Overrides Sub RemoveAt(index As Integer)
            Me._items.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(parameterName As String)
            Me._items.RemoveAt(Me.IndexOf(parameterName))
        End Sub

        Protected Overrides Function GetParameter(index As Integer) As Global.System.Data.Common.DbParameter
            Return Me._items(index)
        End Function

        Protected Overrides Function GetParameter(parameterName As String) As Global.System.Data.Common.DbParameter
            ' A name not in the list gives index -1, so List throws ArgumentOutOfRangeException
            ' here and in the named RemoveAt and SetParameter, where OleDbParameterCollection
            ' throws IndexOutOfRangeException.
            Return Me._items(Me.IndexOf(parameterName))
        End Function

        Protected Overrides Sub SetParameter(index As Integer, value As Global.System.Data.Common.DbParameter)
            Me._items(index) = CType(value, OleDbParameter)
        End Sub

        Protected Overrides Sub SetParameter(parameterName As String, value As Global.System.Data.Common.DbParameter)
            Me._items(Me.IndexOf(parameterName)) = CType(value, OleDbParameter)
        End Sub
    End Class

End Namespace
