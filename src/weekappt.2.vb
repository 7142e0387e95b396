' Loads the patient, slotmaster, opname, holidays and dappoint tables when the form opens and sets
' the picker to today. Two buttons then move the picker one day back or forward, each calling
' wpopappt and then wpoplabel for the new date.
Partial Public Class weekappt
    Inherits System.Windows.Forms.Form

    Private Sub weekappt_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.DpatientTableAdapter.Fill(Me.Dentalrecords2012DataSet.dpatient)
        Me.SlotmasterTableAdapter.Fill(Me.DenapptDataSet.slotmaster)
        Me.OpnameTableAdapter.Fill(Me.DenapptDataSet.opname)
        Me.HolidaysTableAdapter.Fill(Me.DenapptDataSet.holidays)
        ' All five tables are filled before the date is set, so they are loaded before wpopappt
        ' and wpoplabel run.
        Me.DappointTableAdapter.Fill(Me.DenapptDataSet.dappoint)
        DateTimePicker1.Value = Today
        ' Weekday counts from 1 for Sunday to 7 for Saturday. wpopappt sets the label again, also
        ' after each day button.
        dlabel.Text = (WeekdayName(Weekday(DateTimePicker1.Value)))
        Call wpopappt()
        Call wpoplabel()

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' AddDays rolls across month and year ends, so 1 March steps back to 28 or 29 February.
        DateTimePicker1.Value = DateTimePicker1.Value.AddDays(-1)
        Call wpopappt()
        Call wpoplabel()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        DateTimePicker1.Value = DateTimePicker1.Value.AddDays(1)
        Call wpopappt()
        Call wpoplabel()

    End Sub

End Class
