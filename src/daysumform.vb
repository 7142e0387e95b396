''' <summary>
''' Loads all patients and the work rows for the day chosen on the reports form, then writes day
''' totals to labels. One pass over the work rows sums product, due and paid, and counts changes of
''' patient number. A second pass over all patients counts those whose registration date falls on
''' that day.
''' </summary>
Public Class daysumform

    Private Sub daysumform_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.DpatientTableAdapter.Fill(Me.Dentalrecords2012DataSet.dpatient)
        ' The date passed has its time of day stripped, so the chosen day is given without a time
        ' part.
        Me.DworkTableAdapter.FillBydate(Me.Dentalrecords2012DataSet.dwork, reports.DateTimePicker2.Value.Date)
        Dim count As Integer = DworkBindingSource.Count
        Dim totalprod = 0
        Dim totaldue = 0
        Dim totalpaid = 0
        Dim newpatientcount = 0
        Dim oldnumber As Integer = 0
        Dim totalsittings As Integer = DpatientBindingSource.Count
        Label7.Text = reports.DateTimePicker2.Value.Date
        Label14.Text = Str(count)
        DworkBindingSource.MoveFirst()
        For Each record As DataRowView In DworkBindingSource
            ' Null fields are skipped, so they add nothing to the totals.
            If Not IsDBNull(record("product")) Then
                totalprod = totalprod + record("product")
            End If
            If Not IsDBNull(record("due")) Then
                totaldue = totaldue + record("due")
            End If
            If Not IsDBNull(record("paid")) Then
                totalpaid = totalpaid + record("paid")
            End If
            'code to add new patient
            If oldnumber <> record("pnumber") Then 'this is the logic to read unique pnumbers
                oldnumber = record("pnumber")
                newpatientcount = newpatientcount + 1
            End If
        Next
        Label8.Text = Str(newpatientcount)
        Label10.Text = Str(totalprod)
        Label11.Text = Str(totaldue)
        Label12.Text = Str(totalpaid)
        Label14.Text = Str(count)
        ' New patients: those registered (rdate) on the summary's day.
        Dim registered As Integer = 0
        For Each patient As DataRowView In DpatientBindingSource
            ' AndAlso keeps CDate from running on a null rdate.
            If Not IsDBNull(patient("rdate")) AndAlso CDate(patient("rdate")).Date = reports.DateTimePicker2.Value.Date Then registered += 1
        Next
        Label9.Text = Str(registered)
        refresh()

    End Sub

End Class
