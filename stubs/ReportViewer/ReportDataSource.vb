' Stand-in for Microsoft.Reporting.WinForms.ReportDataSource (part of the Microsoft report viewer stand-in):
' a named data source of a report; Value is a BindingSource, a DataTable or another list.
Namespace Global.Microsoft.Reporting.WinForms

    Public NotInheritable Class ReportDataSource

        Public Sub New()
        End Sub

        Public Property Name() As String

        Public Property Value() As Object

    End Class

End Namespace
