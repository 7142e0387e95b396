' Stand-in for Microsoft.Reporting.WinForms.LocalReport (the Microsoft report viewer's local report), part of the
' report viewer stand-in: it keeps the embedded report's name, the data sources and the parameters set.
Namespace Global.Microsoft.Reporting.WinForms

    Public NotInheritable Class LocalReport

        Private _reportEmbeddedResource As String
        Private _resourceAssembly As System.Reflection.Assembly
        Private ReadOnly _dataSources As New ReportDataSourceCollection()
        Friend ReadOnly Parameters As New List(Of ReportParameter)

        ' As with the real viewer, the definition is looked up in the assembly that names it.
        Public Property ReportEmbeddedResource() As String
            Get
                Return _reportEmbeddedResource
            End Get
            <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>
            Set(ByVal value As String)
                _reportEmbeddedResource = value
                _resourceAssembly = System.Reflection.Assembly.GetCallingAssembly()
            End Set
        End Property

        Public ReadOnly Property DataSources() As ReportDataSourceCollection
            Get
                Return _dataSources
            End Get
        End Property

        ' A parameter set again by name replaces the earlier value.
        Public Sub SetParameters(ByVal parameter As ReportParameter)
            Parameters.RemoveAll(Function(p) String.Equals(p.Name, parameter.Name, StringComparison.OrdinalIgnoreCase))
            Parameters.Add(parameter)
        End Sub

        Friend Function IsDefinitionEmbedded() As Boolean
            Return _resourceAssembly IsNot Nothing AndAlso _resourceAssembly.GetManifestResourceNames().Contains(_reportEmbeddedResource)
        End Function

    End Class

    Public NotInheritable Class ReportDataSourceCollection
        Inherits System.Collections.ObjectModel.Collection(Of ReportDataSource)
    End Class

End Namespace
