Public Class labwork

    ''' <summary>
    ''' Laboratories come from the lab master, work types from the LWORK masters and doctors from
    ''' the appointment database; the grid shows the picked patient's lab jobs.
    ''' </summary>
    Private Sub labwork_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.LabmasterTableAdapter.Fill(Me.Dentalrecords2012DataSet.labmaster)
        Me.DmasterTableAdapter.FillBymtype(Me.Dentalrecords2012DataSet.dmaster, "LWORK")
        Me.OpnameTableAdapter.Fill(Me.DenapptDataSet.opname)
        Me.LabworkTableAdapter.Fill(Me.Dentalrecords2012DataSet.Labwork)
        Me.LabworkBindingSource.Filter = "pnumber = 0"
        Me.DpatientTableAdapter.Fill(Me.Dentalrecords2012DataSet.dpatient)
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        Me.DpatientTableAdapter.FillByname(Me.Dentalrecords2012DataSet.dpatient, "%" & Trim(TextBox1.Text) & "%")
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        If ListBox1.SelectedValue Is Nothing Then Exit Sub
        IDTextBox.Text = ListBox1.SelectedValue.ToString
        PnameTextBox.Text = ListBox1.Text
        Me.LabworkBindingSource.Filter = "pnumber = " & CInt(IDTextBox.Text)
    End Sub

    ' Mono keeps a list's selection when the bound text is emptied (as on a new job), so picking
    ' that entry again left the box empty; clearing the selection lets the pick take.
    Private Sub ComboBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.TextChanged, ComboBox2.TextChanged, ComboBox3.TextChanged
        If sender.Text = "" Then sender.SelectedIndex = -1
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Trim(IDTextBox.Text) = "" Then
            MsgBox("Select a patient first")
            Exit Sub
        End If
        Dentalrecords2012DataSet.Labwork.pnumberColumn.DefaultValue = CInt(IDTextBox.Text)
        Dentalrecords2012DataSet.Labwork.wdateColumn.DefaultValue = Today.Date
        Dentalrecords2012DataSet.Labwork.cdateColumn.DefaultValue = Today.Date
        Dentalrecords2012DataSet.Labwork.statusColumn.DefaultValue = "PENDING" ' a new job is pending until delivered
        Me.LabworkBindingSource.AddNew()
        Me.LabworkBindingSource.MoveLast()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Validate()
        Me.LabworkBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Dentalrecords2012DataSet)
        ' Reloaded: without it Mono's grid loses step with the filtered jobs, and picking one throws.
        Me.LabworkTableAdapter.Fill(Me.Dentalrecords2012DataSet.Labwork)
        MsgBox("Lab work saved")
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        addlab.Show()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        labpending.Show()
    End Sub
End Class
