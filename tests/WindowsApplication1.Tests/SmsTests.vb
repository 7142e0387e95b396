Imports WindowsApplication1

' The SMS and general settings (SMSinfo, geninfo: both edit the one SMSdata row) and the
' greetings hub (greeting opens birthday and recall for its date), reached from dpopen's tiles.
' The gateway stand-in keeps its outbox and credits in $SMSGATEWAY_DIR, a fresh folder per test.
Public Class SmsTests

    Private Shared ReadOnly Day As New Date(2026, 3, 14)

    ' Starts the main menu on a new data folder and points the gateway at a new folder of its own.
    Private Function OpenMenu(ByRef folder As String) As dpopen
        StartCloser()
        folder = NewDataFolder()
        Environment.SetEnvironmentVariable("SMSGATEWAY_DIR", Path.Combine(folder, "gateway"))
        Dim f As dpopen = MainMenu(folder)
        Return f
    End Function

    Private Sub AddPatient(ByVal folder As String, ByVal name As String, ByVal birth As Date, ByVal mobile As Object, ByVal recall As Object)
        Sql(folder, "dentalrecords2012.mdb", "INSERT INTO dpatient (pname, birthdate, mobile, recall) VALUES (?, ?, ?, ?)", name, birth, mobile, recall)
    End Sub

    ' Types into a box and leaves it, as a user does: leaving it is what writes a bound value.

    Private Function Outbox(ByVal folder As String) As String()
        Dim file As String = Path.Combine(folder, "gateway", "outbox.txt")
        Return If(IO.File.Exists(file), IO.File.ReadAllLines(file), New String() {})
    End Function

    ' SMS settings first (the row SMSinfo makes has no clinic name), then greetings for the day.
    <Fact>
    Public Sub BirthdayGreetingsReachTheOutbox()
        Dim folder As String = Nothing
        Dim menu As dpopen = OpenMenu(folder)
        AddPatient(folder, "ASHA RAO", Day.AddYears(-30), "9876543210", DBNull.Value)
        AddPatient(folder, "VIJAY K", Day.AddYears(-41), "9123456789", DBNull.Value)
        AddPatient(folder, "RAVI S", Day.AddYears(-30).AddDays(1), "9000000000", DBNull.Value)
        menu.Button41.PerformClick()
        Dim s As SMSinfo = Global.WindowsApplication1.My.MyProject.Forms.SMSinfo
        Type(s.UsernameTextBox, "clinic")
        Type(s.PasswordTextBox, "secret")
        Click(s.Button2)

        menu.Button40.PerformClick()
        Dim g As greeting = Global.WindowsApplication1.My.MyProject.Forms.greeting
        g.DateTimePicker1.Value = Day
        g.Button1.PerformClick()
        Dim b As birthday = Global.WindowsApplication1.My.MyProject.Forms.birthday
        Assert.Equal("Patients Birthday List for 14 March", b.Button5.Text)
        Assert.Equal(2, b.DpatientDataGridView.Rows.Count)
        b.TextBox1.Text = "Happy birthday"
        Messages.Clear()
        b.Button1.PerformClick()

        Dim sent As String() = Outbox(folder)
        Assert.Equal(2, sent.Length)
        Assert.EndsWith(vbTab & "919876543210" & vbTab & "SMSDNT" & vbTab & "Happy birthday", sent(0))
        Assert.Contains(vbTab & "919123456789" & vbTab, sent(1))
        Assert.Equal(New String() {"SMS to 919876543210 sent", "SMS to 919123456789 sent"}, Messages.ToArray())
        b.Close()
        g.Close()
        menu.Close()
    End Sub

    ' No SMS login saved: the login stays blank and each send is refused. A patient with no mobile
    ' number does not stop the run: each listed patient gets a reported answer.
    <Fact>
    Public Sub GreetingsReportRefusedSendsAndGoOnPastAMissingMobile()
        Dim folder As String = Nothing
        Dim menu As dpopen = OpenMenu(folder)
        AddPatient(folder, "BABY N", Day.AddYears(-2), DBNull.Value, DBNull.Value)
        AddPatient(folder, "ASHA RAO", Day.AddYears(-30), "9876543210", DBNull.Value)
        menu.Button40.PerformClick()
        Dim g As greeting = Global.WindowsApplication1.My.MyProject.Forms.greeting
        g.DateTimePicker1.Value = Day
        g.Button1.PerformClick()
        Dim b As birthday = Global.WindowsApplication1.My.MyProject.Forms.birthday
        Messages.Clear()
        b.Button1.PerformClick()
        Assert.Equal(2, Messages.Count)
        Assert.All(Messages, Sub(m) Assert.Contains("not sent", m))
        Assert.Contains("919876543210", Messages(1))
        Assert.Empty(Outbox(folder))
        b.Close()
        g.Close()
        menu.Close()
    End Sub

    ' Each click opens a fresh list for the date then picked.
    <Fact>
    Public Sub RecallListsThePatientsDueOnThePickedDate()
        Dim folder As String = Nothing
        Dim menu As dpopen = OpenMenu(folder)
        AddPatient(folder, "ASHA RAO", Day.AddYears(-30), "9876543210", Day)
        AddPatient(folder, "VIJAY K", Day.AddYears(-41), "9123456789", Day.AddDays(1))
        AddPatient(folder, "RAVI S", Day.AddYears(-25), "9000000000", DBNull.Value)
        menu.Button40.PerformClick()
        Dim g As greeting = Global.WindowsApplication1.My.MyProject.Forms.greeting
        g.DateTimePicker1.Value = Day.AddHours(15)
        g.Button2.PerformClick()
        Assert.Equal(New String() {"ASHA RAO"}, RecallNames())
        g.DateTimePicker1.Value = Day.AddDays(1)
        g.Button2.PerformClick()
        Assert.Equal(New String() {"VIJAY K"}, RecallNames())
        Global.WindowsApplication1.My.MyProject.Forms.recall.Close()
        g.Close()
        menu.Close()
    End Sub

    Private Function RecallNames() As String()
        Dim r As recall = Global.WindowsApplication1.My.MyProject.Forms.recall
        Return r.DpatientDataGridView.Rows.Cast(Of DataGridViewRow)().Select(Function(x) CStr(x.Cells(0).Value)).ToArray()
    End Function

    ' Check Balance uses the typed login; Save stores it and closes the screen.
    <Fact>
    Public Sub SmsSettingsAreSavedAndTheBalanceShown()
        Dim folder As String = Nothing
        Dim menu As dpopen = OpenMenu(folder)
        menu.Button41.PerformClick()
        Dim s As SMSinfo = Global.WindowsApplication1.My.MyProject.Forms.SMSinfo
        Type(s.UsernameTextBox, "clinic")
        Type(s.PasswordTextBox, "secret")
        Type(s.SmtpserverTextBox, "smtp.example.org")
        s.Button3.PerformClick()
        Assert.Equal("100", s.Button4.Text)
        Click(s.Button2)
        Assert.Equal("SMS Data has been updated", Messages.Last())
        Assert.True(s.IsDisposed)
        Assert.Equal("clinic|secret|smtp.example.org", Sql(folder, "dentalrecords2012.mdb", "SELECT Username || '|' || [Password] || '|' || smtpserver FROM SMSdata"))
        menu.Close()
    End Sub

    ' geninfo and SMSinfo both edit the one settings row that a new data folder ships with.
    <Fact>
    Public Sub GeneralInformationIsSavedOnTheSettingsRow()
        Dim folder As String = Nothing
        Dim menu As dpopen = OpenMenu(folder)
        menu.Button39.PerformClick()
        Dim f As geninfo = Global.WindowsApplication1.My.MyProject.Forms.geninfo
        Type(f.ClinicnameTextBox, "SMILE CLINIC")
        Type(f.CaddressTextBox, "12 MG ROAD")
        Type(f.IseriesTextBox, "SC")
        Type(f.ItopmarginTextBox, "40")
        Click(f.Button2)
        Assert.Equal("General Data has been updated", Messages.Last())
        Assert.Equal("SMILE CLINIC|12 MG ROAD|SC|40", Sql(folder, "dentalrecords2012.mdb", "SELECT clinicname || '|' || caddress || '|' || iseries || '|' || itopmargin FROM SMSdata"))

        menu.Button41.PerformClick()
        Dim s As SMSinfo = Global.WindowsApplication1.My.MyProject.Forms.SMSinfo
        Type(s.UsernameTextBox, "clinic")
        Click(s.Button2)
        Assert.Equal("1|clinic|SMILE CLINIC", Sql(folder, "dentalrecords2012.mdb", "SELECT count(*) || '|' || max(Username) || '|' || max(clinicname) FROM SMSdata"))
        menu.Close()
    End Sub
End Class
