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
        ' The filled labels are printed at the Rx margins, which are in hundredths of an inch.
        Me.PrintDocument1.OriginAtMargins = True
        Me.PrintDocument1.DefaultPageSettings.Margins.Top = tm
        Me.PrintDocument1.DefaultPageSettings.Margins.Left = lm
        Me.PrintDocument1.Print()
        Me.Close()
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Each label is printed where it stands on the form.
        For Each mlabel As Control In Me.Controls
            e.Graphics.DrawString(mlabel.Text, mlabel.Font, Brushes.Black, New RectangleF(mlabel.Left, mlabel.Top, mlabel.Width, 0))
        Next
    End Sub
End Class
