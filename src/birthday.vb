Public Class birthday

    Private Sub birthday_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.SMSdataTableAdapter.Fill(Me.Dentalrecords2012DataSet.SMSdata)
        Dim bmonth, bday As Integer
        bmonth = greeting.DateTimePicker1.Value.Month
        bday = greeting.DateTimePicker1.Value.Day
        ' Matches the day and month picked on the greeting form; the day is passed as text, the
        ' month as a number.
        Me.DpatientTableAdapter.FillBybd(Me.Dentalrecords2012DataSet.dpatient, CStr(bday), bmonth)

        TextBox1.Text = "Wish you a very happy birthday and a great year ahead"
        Button5.Text = "Patients Birthday List for " & greeting.DateTimePicker1.Value.Day.ToString() & " " & MonthName(greeting.DateTimePicker1.Value.Month)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim rowIDkaf As System.Data.DataRowView 'creates the object datarowview 
        Dim email As String = "    " 'This is a variable for our SMS user name 
        Dim email1 As String = "    " 'This is a variable for our SMS password 
        Dim email2 As String = " " 'This is a variable for our clinic name 
        Dim email3 As String = " " 'This is a variable for our Mobile No 

        ' Only the first SMSdata row is read; with no rows the login stays blank after Trim.
        For Each rowIDkaf In Me.SMSdataBindingSource.List 'reads the first row of SMS settings 
            email = rowIDkaf("username")
            email1 = rowIDkaf("password")
            email2 = rowIDkaf("clinicname").ToString()
            Exit For

        Next

        'SMS module 
        Dim SMS As New HTTP_API_COM_Object.clsHTTP_API_COM_Obj
        SMS.UserName = Trim(email)
        SMS.Passwd = Trim(email1)

        Dim rowID As System.Data.DataRowView 'creates the object datarowview 

        For Each rowID In Me.DpatientBindingSource.List 'sends the greeting to each listed patient 
            email3 = rowID("mobile").ToString()
            ' Prepends "91" to the first 15 characters of the mobile number, so "9876543210"
            ' becomes "919876543210". Each send result shows in its own message box.
            MsgBox(SMS.SendSMS("91" & Mid(email3, 1, 15), TextBox1.Text, "SMSDNT")) 'TextBox.Text = message box 
        Next

    End Sub

End Class
