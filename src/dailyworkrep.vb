''' <summary>
''' Fills the patient table and the work entries dated between the reports form's two pickers, then
''' redraws the report from both tables.
''' </summary>
Public Class dailyworkrep

    Private Sub dialyworkrep_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.DpatientTableAdapter.Fill(Me.Dentalrecords2012DataSet.dpatient)
        ' .Date drops the time of day, so both end days are passed as whole dates.
        Me.DworkTableAdapter.FillByfrtodate(Me.Dentalrecords2012DataSet.dwork, reports.DateTimePicker1.Value.Date, reports.DateTimePicker2.Value.Date)
        ' Comes after both fills so the report reads the loaded rows.
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
