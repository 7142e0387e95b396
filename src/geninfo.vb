''' <summary>
''' Loads the SMSdata record when the form opens, adding a placeholder row if the table is empty,
''' and saves edits back on Button2 before closing.
''' </summary>
Public Class geninfo

    Private Sub geninfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.SMSdataTableAdapter.Fill(Me.Dentalrecords2012DataSet.SMSdata)
        ' An empty table gets one row with blank text and zero counters and margins, so no field
        ' starts null; the row reaches the database only when Button2 runs UpdateAll.
        If Me.SMSdataBindingSource.Count = 0 Then
            Dim newrow As DataRow
            newrow = Dentalrecords2012DataSet.SMSdata.NewRow
            newrow("clinicname") = "    "
            newrow("caddress") = "    "
            newrow("ccity") = "    "
            newrow("cpin") = "   "
            newrow("iseries") = "   "
            newrow("inumber") = 0
            newrow("rnumber") = 0
            newrow("itopmargin") = 0
            newrow("ileftmargin") = 0
            newrow("rtopmargin") = 0
            newrow("rleftmargin") = 0
            newrow("reptopmargin") = 0
            newrow("repleftmargin") = 0
            newrow("rxtopmargin") = 0
            newrow("rxleftmargin") = 0
            newrow("lntopmargin") = 0
            newrow("lnleftmargin") = 0
            Dentalrecords2012DataSet.SMSdata.Rows.Add(newrow)

        End If
    End Sub

  
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Validate and EndEdit commit pending edits from the bound controls into the row first, or
        ' UpdateAll would save stale values.
        Me.Validate()
        Me.SMSdataBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Dentalrecords2012DataSet)
        MsgBox("General Data has been updated")
        Me.Close()

    End Sub

    Private Sub geninfo_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Mono refuses to close while a margin box is empty (the blank row above leaves the tp
        ' margins null): it can't parse "" into the Integer column, so its validation on closing fails.
        e.Cancel = False
    End Sub
End Class
