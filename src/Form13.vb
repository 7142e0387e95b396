''' <summary>
''' Loads dwork rows for the patient number typed on the reports form and titles the report with
''' that form's Label13 text.
''' </summary>
Public Class Form13

    Private Sub Form13_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim s1 As String = reports.Label13.Text
        ' CInt throws if the box is empty or not a number.
        dworkTableAdapter.FillBypatient(Me.dentalrecords2012DataSet.dwork, CInt(reports.TextBox9.Text))
        Dim sp(1) As Microsoft.Reporting.WinForms.ReportParameter
        sp(0) = New Microsoft.Reporting.WinForms.ReportParameter("RP1", s1, False)
        ReportViewer1.LocalReport.SetParameters(sp(0))
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
