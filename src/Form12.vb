Imports Microsoft.Reporting.WinForms
''' <summary>
''' Loads dpatient rows matching four text filters and a date range from the reports form, labels
''' the report with that range through RP1, then renders it.
''' </summary>
Public Class Form12

    Private Sub Form12_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Each of the four texts is trimmed and wrapped in % wildcards; the end date keeps its
        ' time of day.
        dpatientTableAdapter.FillBy(Me.dentalrecords2012DataSet.dpatient, "%" & Trim(reports.TextBox2.Text) & "%", "%" & Trim(reports.TextBox3.Text) & "%", "%" & Trim(reports.TextBox5.Text) & "%", "%" & Trim(reports.TextBox1.Text) & "%", reports.DateTimePicker1.Value.Date, reports.DateTimePicker2.Value)
        Dim sp(1) As Microsoft.Reporting.WinForms.ReportParameter
        Dim s1 As String = "From " & Trim(reports.DateTimePicker1.Value.Date) & " " & "To " & Trim(reports.DateTimePicker2.Value.Date)
        sp(0) = New Microsoft.Reporting.WinForms.ReportParameter("RP1", s1, False)
        ReportViewer1.LocalReport.SetParameters(sp(0))
        Me.ReportViewer1.RefreshReport()
    End Sub

End Class
