''' <summary>
''' Shows a report of patient rows returned by the FillBypbill query, with no filter from the user.
''' Parameter RP1 is set to a single space, so the report's caption is blank.
''' </summary>
Public Class pendingbill

    Private Sub pendingbill_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.DpatientTableAdapter.FillBypbill(Me.Dentalrecords2012DataSet.dpatient)
        Dim r1 As String
        Dim params(1) As Microsoft.Reporting.WinForms.ReportParameter
        r1 = " "
        params(0) = New Microsoft.Reporting.WinForms.ReportParameter("RP1", r1, False)
        ReportViewer1.LocalReport.SetParameters(params(0))
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
