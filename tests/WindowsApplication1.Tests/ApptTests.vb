Imports WindowsApplication1

' The appointment diary from dpopen's tiles: dayappt (book, cancel, blocked slots), its weekly
' view and doctor's diary, and the masters it reads: doctors (docmaster) and time slots (aslots).
Public Class ApptTests

    Private Const Db As String = "denappt.mdb"

    ' The main menu on a new data folder with three doctors and four time slots; the gateway
    ' stand-in writes to a folder of its own.
    Private Function OpenMenu(ByRef folder As String) As dpopen
        StartCloser()
        folder = NewDataFolder()
        Environment.SetEnvironmentVariable("SMSGATEWAY_DIR", Path.Combine(folder, "gateway"))
        For Each d In {"DR ASHA", "DR BALA", "DR CHITRA"}
            Sql(folder, Db, "INSERT INTO opname (opname, mobile, sendemail, sendtomaster) VALUES (?, '9000000000', 0, 0)", d)
        Next
        For Each t In {"09:00", "09:30", "10:00", "10:30"}
            Sql(folder, Db, "INSERT INTO slotmaster (timeslot) VALUES (?)", t)
        Next
        Dim f As dpopen = MainMenu(folder)
        Messages.Clear()
        Return f
    End Function

    ' dayappt from the menu with DR ASHA picked as the doctor.
    Private Function OpenDay(ByVal menu As dpopen) As dayappt
        menu.Button26.PerformClick()
        Dim d As dayappt = Global.WindowsApplication1.My.MyProject.Forms.dayappt
        d.Button1.PerformClick()
        Return d
    End Function


    Private Sub Close(ByVal ParamArray forms() As Form)
        For Each f In forms
            f.Close()
        Next
    End Sub

    ' Search the patient, double-click the name, double-click a slot: the row is saved for the
    ' picked doctor and day, and the patient gets an SMS with the slot's time.
    <Fact>
    Public Sub BookingASlotSavesTheRowAndTextsThePatient()
        Dim folder As String = Nothing
        Dim menu As dpopen = OpenMenu(folder)
        Sql(folder, "dentalrecords2012.mdb", "UPDATE SMSdata SET Username = 'clinic', [Password] = 'secret', clinicname = 'SMILE CARE'")
        Sql(folder, "dentalrecords2012.mdb", "INSERT INTO dpatient (pname, mobile, emailid) VALUES ('ASHA RAO', '9876543210', 'asha@x.in')")
        Dim d As dayappt = OpenDay(menu)
        d.TextBox85.Text = "RAO"
        d.nameListBox1.SelectedIndex = 0
        Raise(d.nameListBox1, "OnDoubleClick", EventArgs.Empty)
        d.TextBox4.Text = "CLEANING"
        Raise(d.TextBox43, "OnDoubleClick", EventArgs.Empty)
        Assert.Equal("ASHA RAO, CLEANING|9876543210|asha@x.in|DR ASHA|" & Today.ToString("yyyy-MM-dd HH:mm:ss"),
                     Sql(folder, Db, "SELECT pdetails || '|' || mobile || '|' || pemail || '|' || opname || '|' || adate FROM dappoint WHERE chair = 'C1' AND timeslot = 'TS02'"))
        Assert.Equal("ASHA RAO, CLEANING", d.TextBox43.Text)
        Dim sent As String() = IO.File.ReadAllLines(Path.Combine(folder, "gateway", "outbox.txt"))
        Assert.Single(sent)
        Assert.EndsWith(vbTab & "919876543210" & vbTab & "CLINIC" & vbTab & "Your dental appointment at SMILE CARE has been scheduled on " & CStr(Today) & " at 09:30", sent(0))
        Assert.Empty(Messages)
        Close(d, menu)
    End Sub

    ' A slot booked in this session is cancelled by blanking the name and double-clicking it.
    <Fact>
    Public Sub CancellingAFreshBookingDeletesIt()
        Dim folder As String = Nothing
        Dim menu As dpopen = OpenMenu(folder)
        Dim d As dayappt = OpenDay(menu)
        d.TextBox1.Text = "RAVI"
        Raise(d.TextBox64, "OnDoubleClick", EventArgs.Empty)
        Assert.Equal(1L, Sql(folder, Db, "SELECT COUNT(*) FROM dappoint WHERE chair = 'C2' AND timeslot = 'TS01'"))
        d.TextBox1.Text = ""
        Raise(d.TextBox64, "OnDoubleClick", EventArgs.Empty)
        Assert.Equal(0L, Sql(folder, Db, "SELECT COUNT(*) FROM dappoint"))
        Assert.Equal("", d.TextBox64.Text)
        Close(d, menu)
    End Sub

    ' A slot the doctor has blocked (chair NA) is refused for that doctor only.
    <Fact>
    Public Sub ABlockedSlotIsRefused()
        Dim folder As String = Nothing
        Dim menu As dpopen = OpenMenu(folder)
        Sql(folder, Db, "INSERT INTO dappoint (adate, chair, timeslot, pdetails, opname) VALUES (?, 'NA', 'TS03', 'LUNCH', 'DR ASHA')", Today)
        Dim d As dayappt = OpenDay(menu)
        d.TextBox1.Text = "RAVI"
        Raise(d.TextBox42, "OnDoubleClick", EventArgs.Empty)
        Assert.Equal({"The doctor is not available for the selected appointment slot !!!"}, Messages.ToArray())
        Assert.Equal(0L, Sql(folder, Db, "SELECT COUNT(*) FROM dappoint WHERE chair = 'C1'"))
        d.Button2.PerformClick()
        Raise(d.TextBox42, "OnDoubleClick", EventArgs.Empty)
        Assert.Equal("DR BALA", Sql(folder, Db, "SELECT opname FROM dappoint WHERE chair = 'C1' AND timeslot = 'TS03'"))
        Close(d, menu)
    End Sub

    ' The week from today shows each booking in its day, chair and slot cell, in its doctor's colour.
    <Fact>
    Public Sub TheWeeklyViewShowsBookings()
        Dim folder As String = Nothing
        Dim menu As dpopen = OpenMenu(folder)
        Sql(folder, Db, "INSERT INTO dappoint (adate, chair, timeslot, pdetails, opname) VALUES (?, 'C1', 'TS01', 'RAVI, RCT', 'DR ASHA')", Today)
        Sql(folder, Db, "INSERT INTO dappoint (adate, chair, timeslot, pdetails, opname) VALUES (?, 'C2', 'TS06', 'MEENA, CHECKUP', 'DR BALA')", Today.AddDays(5))
        Dim d As dayappt = OpenDay(menu)
        d.Button53.PerformClick()
        Dim w As weekappt = Global.WindowsApplication1.My.MyProject.Forms.weekappt
        Pump()
        Assert.Equal("RAVI, RCT", w.D1C101.Text)
        Assert.Equal(w.Button5.BackColor, w.D1C101.BackColor)
        Assert.Equal("MEENA, CHECKUP", w.DD6C206.Text)
        Assert.Equal(w.Button6.BackColor, w.DD6C206.BackColor)
        Assert.Equal("09:00", w.Button48.Text)
        Close(w, d, menu)
    End Sub

    ' In the doctor's diary (double-click the doctor label) a note blocks a slot and a blank frees it.
    <Fact>
    Public Sub TheDoctorsDiaryBlocksAndFreesASlot()
        Dim folder As String = Nothing
        Dim menu As dpopen = OpenMenu(folder)
        Dim d As dayappt = OpenDay(menu)
        Raise(d.Label6, "OnDoubleClick", EventArgs.Empty)
        Dim dd As doctordiary = Global.WindowsApplication1.My.MyProject.Forms.doctordiary
        Assert.Equal("DR ASHA", dd.Label6.Text)
        dd.TextBox41.Text = "MEETING"
        Raise(dd.TextBox41, "OnDoubleClick", EventArgs.Empty)
        Assert.Equal("MEETING|DR ASHA|" & Today.ToString("yyyy-MM-dd HH:mm:ss"), Sql(folder, Db, "SELECT pdetails || '|' || opname || '|' || adate FROM dappoint WHERE chair = 'NA' AND timeslot = 'TS04'"))
        Assert.Equal(System.Drawing.Color.LightGray, dd.TextBox41.BackColor)
        Raise(dd.TextBox41, "OnDoubleClick", EventArgs.Empty)
        Assert.Equal(1L, Sql(folder, Db, "SELECT COUNT(*) FROM dappoint"))
        dd.TextBox41.Text = ""
        Raise(dd.TextBox41, "OnDoubleClick", EventArgs.Empty)
        Assert.Equal(0L, Sql(folder, Db, "SELECT COUNT(*) FROM dappoint"))
        Close(dd, d, menu)
    End Sub

    ' "+", type the name, save: the new doctor is stored (the others unchanged). At twelve
    ' doctors "+" says so and closes the screen.
    <Fact>
    Public Sub AddingADoctorStopsAtTwelve()
        Dim folder As String = Nothing
        Dim menu As dpopen = OpenMenu(folder)
        For i As Integer = 4 To 11
            Sql(folder, Db, "INSERT INTO opname (opname) VALUES (?)", "DR " & i)
        Next
        menu.Button38.PerformClick()
        Dim f As docmaster = Global.WindowsApplication1.My.MyProject.Forms.docmaster
        f.BindingNavigatorAddNewItem.PerformClick()
        f.OpnameTextBox.Focus()
        f.OpnameTextBox.Text = "DR TWELVE"
        f.OpnameBindingNavigatorSaveItem.PerformClick()
        Assert.Equal("DR ASHA,DR BALA,DR CHITRA,DR 4,DR 5,DR 6,DR 7,DR 8,DR 9,DR 10,DR 11,DR TWELVE", Sql(folder, Db, "SELECT group_concat(opname) FROM (SELECT opname FROM opname ORDER BY ID)"))
        Assert.Equal({"Doctors Data Saved"}, Messages.ToArray())
        f.BindingNavigatorAddNewItem.PerformClick()
        Assert.Equal("Maximum Dentist/Operators have been created", Messages.Last())
        Assert.True(f.IsDisposed)
        Assert.Equal(12L, Sql(folder, Db, "SELECT COUNT(*) FROM opname"))
        menu.Close()
    End Sub

    ' Two doctors added one after the other keep their mobiles and flags (an untouched box is
    ' No), are edited in the same visit, and show as stored when the screen opens again; the
    ' diary's "SMS Doctors Schedule" then texts only the flagged doctor.
    <Fact>
    Public Sub DoctorsAddedInOneVisitKeepTheirMobilesAndFlags()
        Dim folder As String = Nothing
        Dim menu As dpopen = OpenMenu(folder)
        Sql(folder, Db, "DELETE FROM opname")
        Sql(folder, "dentalrecords2012.mdb", "UPDATE SMSdata SET Username = 'clinic', [Password] = 'secret'")
        menu.Button38.PerformClick()
        Dim f As docmaster = Global.WindowsApplication1.My.MyProject.Forms.docmaster
        f.BindingNavigatorAddNewItem.PerformClick()
        Type(f.OpnameTextBox, "DR ASHA")
        Type(f.MobileTextBox, "9000000001")
        f.SendemailCheckBox.Checked = True
        f.BindingNavigatorAddNewItem.PerformClick()
        Type(f.OpnameTextBox, "DR BALA")
        Type(f.MobileTextBox, "9000000002")
        f.OpnameBindingNavigatorSaveItem.PerformClick()
        Type(f.MobileTextBox, "9000000003")
        f.OpnameBindingNavigatorSaveItem.PerformClick()
        Assert.Equal("DR ASHA/9000000001/1/0,DR BALA/9000000003/0/0", Sql(folder, Db, "SELECT group_concat(opname || '/' || mobile || '/' || sendemail || '/' || sendtomaster) FROM opname"))
        f.Close()
        menu.Button38.PerformClick()
        f = Global.WindowsApplication1.My.MyProject.Forms.docmaster
        Assert.True(f.SendemailCheckBox.Checked)
        f.BindingNavigatorMoveNextItem.PerformClick()
        Assert.Equal("DR BALA", f.OpnameTextBox.Text)
        Assert.False(f.SendemailCheckBox.Checked)
        f.Close()
        Sql(folder, Db, "INSERT INTO dappoint (adate, chair, timeslot, pdetails, opname) VALUES (?, 'C1', 'TS01', 'RAVI', 'DR ASHA'), (?, 'C2', 'TS01', 'MEENA', 'DR BALA')", Today, Today)
        Dim d As dayappt = OpenDay(menu)
        Click(d.Button9)
        Dim sent As String() = IO.File.ReadAllLines(Path.Combine(folder, "gateway", "outbox.txt"))
        Assert.Single(sent)
        Assert.Contains(vbTab & "919000000001" & vbTab, sent(0))
        Close(d, menu)
    End Sub

    ' With two slots booked, "SMS Patient" texts the patient of the slot last chosen.
    <Fact>
    Public Sub SmsPatientTextsThePatientOfTheChosenSlot()
        Dim folder As String = Nothing
        Dim menu As dpopen = OpenMenu(folder)
        Sql(folder, "dentalrecords2012.mdb", "UPDATE SMSdata SET Username = 'clinic', [Password] = 'secret', clinicname = 'SMILE CARE'")
        Sql(folder, "dentalrecords2012.mdb", "INSERT INTO dpatient (pname, mobile) VALUES ('ASHA RAO', '9876543210'), ('VIJAY K', '9123456789')")
        Dim d As dayappt = OpenDay(menu)
        For Each booking In {New Object() {"RAO", d.TextBox44}, New Object() {"VIJAY", d.TextBox43}}
            d.TextBox85.Text = CStr(booking(0))
            d.nameListBox1.SelectedIndex = 0
            Raise(d.nameListBox1, "OnDoubleClick", EventArgs.Empty)
            Raise(CType(booking(1), TextBox), "OnDoubleClick", EventArgs.Empty)
        Next
        d.TextBox44.Focus()
        Click(d.Button54)
        Dim sent As String() = IO.File.ReadAllLines(Path.Combine(folder, "gateway", "outbox.txt"))
        Assert.Equal(3, sent.Length)
        Assert.EndsWith(vbTab & "919876543210" & vbTab & "DNTSMS" & vbTab & "Your dental appointment at SMILE CARE has been scheduled on " & CStr(Today) & " at 09:00", sent(2))
        Assert.Equal({"SMS to 9876543210 sent successfully"}, Messages.ToArray())
        Close(d, menu)
    End Sub

    ' "+", type the time, save: the slot is stored after the others and dayappt shows it.
    <Fact>
    Public Sub AddingATimeSlotShowsInTheDay()
        Dim folder As String = Nothing
        Dim menu As dpopen = OpenMenu(folder)
        menu.Button37.PerformClick()
        Dim f As aslots = Global.WindowsApplication1.My.MyProject.Forms.aslots
        f.BindingNavigatorAddNewItem.PerformClick()
        f.TimeslotTextBox.Focus()
        f.TimeslotTextBox.Text = "11:00"
        f.SlotmasterBindingNavigatorSaveItem.PerformClick()
        Assert.Equal("09:00,09:30,10:00,10:30,11:00", Sql(folder, Db, "SELECT group_concat(timeslot) FROM (SELECT timeslot FROM slotmaster ORDER BY ID)"))
        Assert.Equal("5", f.IDTextBox.Text)
        f.Close()
        Dim d As dayappt = OpenDay(menu)
        Assert.Equal("11:00", d.Button44.Text)
        Close(d, menu)
    End Sub
End Class
