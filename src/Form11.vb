''' <summary>
''' Loads dfamily rows filtered by the reports form's inputs, passes the date range as parameter
''' RP1, and renders the report.
''' </summary>
Public Class Form11

    Private Sub Form11_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Start is cut to midnight while the end keeps its time of day; the trimmed text gets %
        ' wildcards on both sides.
        dfamilyTableAdapter.FillBydfilter(Me.dentalrecords2012DataSet.dfamily, reports.DateTimePicker1.Value.Date, reports.DateTimePicker2.Value, "%" & Trim(reports.TextBox6.Text) & "%")
        Dim sp(1) As Microsoft.Reporting.WinForms.ReportParameter
        Dim s1 As String = "From " & Trim(reports.DateTimePicker1.Value.Date) & " " & "To" & " " & Trim(reports.DateTimePicker2.Value.Date)
        sp(0) = New Microsoft.Reporting.WinForms.ReportParameter("RP1", s1, False)
        ReportViewer1.LocalReport.SetParameters(sp(0))
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
