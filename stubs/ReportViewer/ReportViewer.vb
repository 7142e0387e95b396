' Stand-in for the Microsoft report viewer control (Microsoft.Reporting.WinForms.ReportViewer), whose renderer is
' not served on this platform. RefreshReport shows the report's parameters in a label and the rows of its bound
' data sources in a grid; like the real viewer, it shows only an error when the report definition is not embedded.
Namespace Global.Microsoft.Reporting.WinForms

    Public Class ReportViewer
        Inherits System.Windows.Forms.UserControl

        Private ReadOnly _localReport As New LocalReport()
        Private ReadOnly _label As New System.Windows.Forms.Label()
        Private ReadOnly _grid As New System.Windows.Forms.DataGridView()

        Public Sub New()
            _label.Dock = System.Windows.Forms.DockStyle.Top
            _label.Height = 40
            _grid.Dock = System.Windows.Forms.DockStyle.Fill
            _grid.ReadOnly = True
            _grid.AllowUserToAddRows = False
            _grid.AllowUserToDeleteRows = False
            Me.Controls.Add(_grid)
            Me.Controls.Add(_label)
        End Sub

        Public ReadOnly Property LocalReport() As LocalReport
            Get
                Return _localReport
            End Get
        End Property

        Public Property DocumentMapWidth() As Integer

        Public Sub RefreshReport()
            _grid.DataSource = Nothing
            If Not _localReport.IsDefinitionEmbedded() Then
                _label.Text = "An error occurred during local report processing." & vbCrLf &
                    "The report definition for report '" & _localReport.ReportEmbeddedResource & "' has not been specified"
                Return
            End If
            Dim text As String = ""
            For Each p As ReportParameter In _localReport.Parameters
                text &= p.Name & ": " & String.Join(", ", p.Values.Cast(Of String)()) & vbCrLf
            Next
            _label.Text = text
            ' One row per item of each data source; the first column names the data source.
            Dim table As New System.Data.DataTable()
            table.Columns.Add("DataSet")
            For Each source As ReportDataSource In _localReport.DataSources
                Dim props As System.ComponentModel.PropertyDescriptorCollection = System.Windows.Forms.ListBindingHelper.GetListItemProperties(source.Value)
                For Each prop As System.ComponentModel.PropertyDescriptor In props
                    If Not table.Columns.Contains(prop.Name) Then table.Columns.Add(prop.Name, GetType(Object))
                Next
                For Each item As Object In CType(System.Windows.Forms.ListBindingHelper.GetList(source.Value), System.Collections.IEnumerable)
                    Dim row As System.Data.DataRow = table.NewRow()
                    row("DataSet") = source.Name
                    For Each prop As System.ComponentModel.PropertyDescriptor In props
                        row(prop.Name) = If(prop.GetValue(item), DBNull.Value)
                    Next
                    table.Rows.Add(row)
                Next
            Next
            _grid.DataSource = table
        End Sub

    End Class

End Namespace
