''' <summary>
''' Edits SMS settings through a bound data table: loading fills the table and adds a starting row
''' when it is empty, saving writes every dataset change back, and another button asks an HTTP API
''' for the balance.
''' </summary>
Public Class SMSinfo

    Private Sub SMSinfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.SMSdataTableAdapter.Fill(Me.Dentalrecords2012DataSet.SMSdata)
        ' With no stored row, a new one is added so the bound controls have a record to edit.
        If Me.SMSdataBindingSource.Count = 0 Then
            Dim RoWs As DataRow = Me.Dentalrecords2012DataSet.SMSdata.NewRow
            RoWs("username") = "   "
            RoWs("password") = "   "
            RoWs("ginfo") = "    "
            RoWs("vdate") = VdateDateTimePicker.Value.Date
            RoWs("baldate") = BaldateDateTimePicker.Value.Date
            Me.Dentalrecords2012DataSet.SMSdata.Rows.Add(RoWs)
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' These calls commit pending control edits to the row first, so UpdateAll does not miss
        ' the latest input.
        Me.Validate()
        Me.SMSdataBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Dentalrecords2012DataSet)
        MsgBox("SMS Data has been updated")
        Me.Close()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim objHttp_API As New HTTP_API_COM_Object.clsHTTP_API_COM_Obj
        objHttp_API.UserName = Trim(UsernameTextBox.Text) 'HTTP API UserName
        objHttp_API.Passwd = Trim(PasswordTextBox.Text) 'HTTP API Password
        ' The balance request uses the trimmed text boxes, not the saved row.
        Button4.Text = objHttp_API.GetBalance
    End Sub

End Class
