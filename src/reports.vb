''' <summary>
''' Opens a report screen from each of seven buttons and holds the inputs those screens read:
''' picking in ListBox1 writes the selected value into TextBox9 and the shown text into Label13.
''' Only the screen behind Button3 is held back until TextBox9 is not blank.
''' </summary>
Public Class reports

    ''' <summary>
    ''' The report screens read their filters from this form's controls, so it stays open while
    ''' they load: the dates, the four patient patterns, the family name, the doctor and the patient.
    ''' </summary>
    Private Sub reports_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.OpnameTableAdapter.Fill(Me.DenapptDataSet.opname)
        ' The patient table is loaded whole; nothing here narrows it by name.
        Me.DpatientTableAdapter.Fill(Me.Dentalrecords2012DataSet.dpatient)
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        ' With no item selected SelectedValue is Nothing; returning then keeps the last pick's ID
        ' and label.
        If ListBox1.SelectedValue Is Nothing Then Exit Sub
        TextBox9.Text = ListBox1.SelectedValue.ToString
        Label13.Text = "Work Done : " & ListBox1.Text
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form11.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Form12.Show()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Only blankness is checked, so any non-space text in TextBox9 opens the screen.
        If Trim(TextBox9.Text) = "" Then
            MsgBox("Pick a patient first")
            Exit Sub
        End If
        Form13.Show()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        opwrep.Show()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        daysumform.Show()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        dailyworkrep.Show()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        pendingbill.Show()
    End Sub
End Class
