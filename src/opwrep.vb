''' <summary>
''' Shows a local report of work records selected on the reports form. On load it fills all patient
''' rows and the work rows matching that form's combo box text and date range. It then passes a
''' caption built from the same values to the report as parameter RP1.
''' </summary>
Public Class opwrep

    Private Sub opwrep_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.DpatientTableAdapter.Fill(Me.Dentalrecords2012DataSet.dpatient)
        ' The start date is cut to midnight by .Date, while the end date keeps its time of day.
        Me.DworkTableAdapter.FillByopdate(Me.Dentalrecords2012DataSet.dwork, My.Forms.reports.ComboBox1.Text, My.Forms.reports.DateTimePicker1.Value.Date, My.Forms.reports.DateTimePicker2.Value)

        Dim r1 As String
        r1 = My.Forms.reports.ComboBox1.Text & " From Date " & My.Forms.reports.DateTimePicker1.Value & " To " & My.Forms.reports.DateTimePicker2.Value
        Dim params(1) As Microsoft.Reporting.WinForms.ReportParameter
        params(0) = New Microsoft.Reporting.WinForms.ReportParameter("RP1", r1, False)

        ReportViewer1.LocalReport.SetParameters(params(0))
        Me.ReportViewer1.RefreshReport()

    End Sub

    Private Sub DworkBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.DworkBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Dentalrecords2012DataSet)

    End Sub


End Class
