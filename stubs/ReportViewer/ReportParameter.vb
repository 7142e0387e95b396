' Stand-in for Microsoft.Reporting.WinForms.ReportParameter (part of the Microsoft report viewer stand-in):
' a report parameter's name, value and visibility.
Namespace Global.Microsoft.Reporting.WinForms

    Public NotInheritable Class ReportParameter

        Private ReadOnly _values As New System.Collections.Specialized.StringCollection()

        Public Sub New(ByVal name As String, ByVal value As String, ByVal visible As Boolean)
            Me.Name = name
            _values.Add(value)
            Me.Visible = visible
        End Sub

        Public Property Name() As String

        Public ReadOnly Property Values() As System.Collections.Specialized.StringCollection
            Get
                Return _values
            End Get
        End Property

        Public Property Visible() As Boolean

    End Class

End Namespace
