Public Class dwdone

    ''' <summary>
    ''' The work types come from the WTYPE masters, the doctors from the appointment database
    ''' and the prescriptions from rxtypes; a patient is picked from the list.
    ''' </summary>
    Private Sub dwdone_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.DmasterTableAdapter.FillBywtype(Me.Dentalrecords2012DataSet.dmaster)
        Me.RxtypesTableAdapter.Fill(Me.Dentalrecords2012DataSet.rxtypes)
        Me.OpnameTableAdapter.Fill(Me.DenapptDataSet.opname)
        Me.DpatientTableAdapter.Fill(Me.Dentalrecords2012DataSet.dpatient)
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        Me.DpatientTableAdapter.FillByname(Me.Dentalrecords2012DataSet.dpatient, "%" & Trim(TextBox1.Text) & "%")
    End Sub

    ''' <summary>
    ''' Shows the picked patient's work rows; new rows take this patient and today's date.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        If ListBox1.SelectedValue Is Nothing Then Exit Sub
        IDTextBox.Text = ListBox1.SelectedValue.ToString
        PnameTextBox.Text = ListBox1.Text
        Me.DworkTableAdapter.FillBypatient(Me.Dentalrecords2012DataSet.dwork, CInt(IDTextBox.Text))
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Trim(IDTextBox.Text) = "" Then
            MsgBox("Select a patient first")
            Exit Sub
        End If
        Dentalrecords2012DataSet.dwork.pnumberColumn.DefaultValue = CInt(IDTextBox.Text)
        Dentalrecords2012DataSet.dwork.wdateColumn.DefaultValue = Today.Date
        Me.DworkBindingSource.AddNew()
        Me.DworkBindingSource.MoveLast()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Validate()
        Me.DworkBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Dentalrecords2012DataSet)
        MsgBox("Work done saved")
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If Me.DworkBindingSource.Count = 0 Then Exit Sub
        Me.DworkBindingSource.RemoveCurrent()
        Me.TableAdapterManager.UpdateAll(Me.Dentalrecords2012DataSet)
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        dispchart.Show()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        vtrplan.Show()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        printrx.Show()
    End Sub

    Private Sub dwdone_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Mono refuses to close while an empty number box (a work row's due, paid, production, periods or units): it can't parse "" into the Integer column, so its
        ' validation on closing fails.
        e.Cancel = False
    End Sub
End Class
