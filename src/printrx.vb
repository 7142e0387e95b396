Public Class printrx

    Private Sub printrx_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.SMSdataTableAdapter.Fill(Me.Dentalrecords2012DataSet.SMSdata)
        Me.SMSdataBindingSource.MoveFirst()
        ' Row 0 must exist; an empty SMSdata table throws here.
        Dim tm As Integer = Dentalrecords2012DataSet.SMSdata(0).rxtopmargin
        Dim lm As Integer = Dentalrecords2012DataSet.SMSdata(0).rxleftmargin
        ' Copies from the default dwdone instance, which must already hold the entries.
        Me.Label6.Text = dwdone.Label10.Text
        Me.Label4.Text = dwdone.PnameTextBox.Text
        Me.Label1.Text = dwdone.WdateDateTimePicker.Value.Date.ToString
        Me.Label5.Text = dwdone.ComboBox2.Text
        Me.Close()
    End Sub
End Class
