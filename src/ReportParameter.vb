''' <summary>
''' Empty sealed class with only a public parameterless constructor.
''' </summary>
Public NotInheritable Class ReportParameter
    Public Sub New()
    End Sub
End Class
