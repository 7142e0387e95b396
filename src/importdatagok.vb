''' <summary>
''' Rewrites patient numbers in the dwork table. Loading asks for a folder, points the runtime
''' connection setting at its dentalrecords.mdb and fills depat and dwork. Button1 looks up depat by
''' each dwork pnumber, writes the number shown in IdTextBox into that dwork row, then saves the
''' dataset.
''' </summary>
Public Class importdatagok

    Private Sub importdatagok_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The previous version's dentalrecords.mdb is read from the folder picked here, as importdata does.
        FolderBrowserDialog1.ShowNewFolderButton = False
        ' Cancelling leaves both tables unfilled, so Button1 then has no rows to process.
        If FolderBrowserDialog1.ShowDialog() <> DialogResult.OK Then
            Exit Sub
        End If
        My.Settings.runtimeconnectionstring2 = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Trim(FolderBrowserDialog1.SelectedPath) & "\dentalrecords.mdb"
        Me.DepatTableAdapter.Fill(Me.DentalRecordsDataSet.depat)
        Me.DworkTableAdapter.Fill(Me.Dentalrecords2012DataSet.dwork)
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Dim rc As Integer
        Dim p As Integer
        Dim rowcount As Integer = 1

        rc = 0
        For Each row As DataRowView In Me.DworkBindingSource.List()
            p = row("pnumber")
            Me.DepatTableAdapter.FillBysrno(Me.DentalRecordsDataSet.depat, p)
            Label2.Text = rc

            ' Val turns blank or non-numeric text into 0, which is then stored as pnumber.
            Dim strNum As Integer = Val(IdTextBox.Text)

            TextBox2.Text = strNum

            Dentalrecords2012DataSet.dwork.Rows(rc).Item("pnumber") = strNum
            TextBox1.Text = "Working on Record " + Str(rc)
            TextBox3.Text = rc
            rc = rc + 1
            IdTextBox.Text = "         "
            Me.Refresh()
        Next

        Me.Validate()
        ' Commits pending edits so UpdateAll writes the changed rows.
        Me.DworkBindingSource.EndEdit()

        Me.TableAdapterManager.UpdateAll(Me.Dentalrecords2012DataSet)

        TextBox1.Text = "Job done and validated"

    End Sub
End Class
