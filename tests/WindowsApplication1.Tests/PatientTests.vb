Imports WindowsApplication1

' Patient Data (Form4) with Takepic, Family Data and the master lists, from dpopen's tiles.
Public Class PatientTests

    ''' <summary>
    ''' Database file used by every Sql call in this class.
    ''' </summary>
    Private Const Db As String = "dentalrecords2012.mdb"

    ' A data folder with the photo folder, its DPATH master and these patients (name, familyno,
    ' mobile, category).
    Private Function PatientFolder(ByVal ParamArray patients()() As Object) As String
        ' The DPATH master points at the data folder itself, so photos land in its "face"
        ' subfolder.
        Dim f As String = NewDataFolder()
        Directory.CreateDirectory(Path.Combine(f, "face"))
        Sql(f, Db, "INSERT INTO dmaster (mname, mtype) VALUES (?, 'DPATH')", f)
        For Each p In patients
            ' Each patient array supplies the four values in order: name, familyno, mobile,
            ' category.
            Sql(f, Db, "INSERT INTO dpatient (pname, familyno, mobile, category) VALUES (?, ?, ?, ?)", p)
        Next
        Return f
    End Function

    ''' <summary>
    ''' Opens the default Patient Data instance. Pump lets its loading finish before the test reads
    ''' it.
    ''' </summary>
    Private Function Patients() As Form4
        Dim f As Form4 = Global.WindowsApplication1.My.MyProject.Forms.Form4
        f.Show()
        Pump()
        Return f
    End Function

    ' Types into a box as a user does: focus moves there, and on to the next box or button
    ' validates it, which writes the bound value back.

    ' Clicks a button as a user does: focus moves to it first.

    <Fact>
    Public Sub AddPatientBelowTheDemoCap()
        StartCloser()
        ' One patient is below the 10-patient cap, so Button3 starts enabled.
        Dim folder As String = PatientFolder(New Object() {"ASHA RAO", 0, "9800000001", "GENERAL"})
        Dim f As Form4 = Patients()
        Assert.True(f.Button3.Enabled)
        f.Button3.PerformClick()
        Type(f.PnameTextBox, "VIJAY K")
        Type(f.MobileTextBox, "9800000002")
        Click(f.Button1)
        Assert.Equal("ASHA RAO,VIJAY K", Sql(folder, Db, "SELECT group_concat(pname) FROM dpatient"))
        Assert.Equal("VIJAY K", Sql(folder, Db, "SELECT pname FROM dpatient WHERE mobile = '9800000002'"))
        Assert.Contains("The new patient record has been saved", Messages)
        ' After the save, Button3 returns to its "ADD NEW PATIENT" caption.
        Assert.Equal("ADD NEW PATIENT", f.Button3.Text)
        f.Close()
    End Sub

    ' From nine patients, saving the tenth switches adding off in the same visit (the button and
    ' the navigator's "+"), and so does opening the screen again.
    <Fact>
    Public Sub TheTenthPatientSwitchesAddingOff()
        StartCloser()
        Dim folder As String = PatientFolder()
        ' Nine existing rows plus the one saved next reach the cap of 10.
        For i As Integer = 1 To 9
            Sql(folder, Db, "INSERT INTO dpatient (pname) VALUES (?)", "P" & i)
        Next
        Dim f As Form4 = Patients()
        f.Button3.PerformClick()
        Type(f.PnameTextBox, "P10")
        Click(f.Button1)
        Assert.False(f.Button3.Enabled)
        Assert.False(f.BindingNavigatorAddNewItem.Enabled)
        Assert.Contains("This is a demo version and can have only 10 patients", Messages)
        f.Close()
        ' Messages is cleared, so the next check proves the cap message appears again when the
        ' screen is reopened.
        Messages.Clear()
        f = Patients()
        Assert.False(f.Button3.Enabled)
        Assert.False(f.BindingNavigatorAddNewItem.Enabled)
        Assert.Contains("This is a demo version and can have only 10 patients", Messages)
        ' Two clicks on Button2 must not re-enable adding, and no row is added.
        f.Button2.PerformClick()
        f.Button2.PerformClick()
        Assert.False(f.Button3.Enabled)
        Assert.Equal(10L, Sql(folder, Db, "SELECT COUNT(*) FROM dpatient"))
        f.Close()
    End Sub

    <Fact>
    Public Sub EditPatient()
        StartCloser()
        Dim folder As String = PatientFolder(New Object() {"ASHA RAO", 0, "9800000001", "GENERAL"})
        Dim f As Form4 = Patients()
        ' Button2 enables editing, as the enabled MobileTextBox shows.
        f.Button2.PerformClick()
        Assert.True(f.MobileTextBox.Enabled)
        Type(f.MobileTextBox, "9811111111")
        Type(f.HealthTextBox, "BP")
        ' Checking RadioButton2 adds "Hypertension " to the health text: "BP" becomes
        ' "BPHypertension ".
        f.RadioButton2.Select()
        f.RadioButton2.Checked = True
        Click(f.Button1)
        Assert.Equal("9811111111|BPHypertension ", Sql(folder, Db, "SELECT mobile || '|' || health FROM dpatient"))
        f.Close()
    End Sub

    <Fact>
    Public Sub DeleteRefusedWhileThePatientHasWork()
        StartCloser()
        Dim folder As String = PatientFolder(New Object() {"ASHA RAO", 0, "1", "A"}, New Object() {"VIJAY K", 0, "2", "B"})
        Sql(folder, Db, "INSERT INTO dwork (pnumber, due) VALUES (1, 100)")
        Dim f As Form4 = Patients()
        ' Edit mode is entered before the delete. Patient 1 has a work row, so the delete is
        ' refused and both rows stay.
        f.Button2.PerformClick()
        f.BindingNavigatorDeleteItem.PerformClick()
        Assert.Contains("Cannot delete a patient with existing work done data", Messages)
        Assert.Equal(2L, Sql(folder, Db, "SELECT COUNT(*) FROM dpatient"))
        ' Patient 2 has no work, so deleting it leaves only ASHA RAO.
        f.BindingNavigatorMoveNextItem.PerformClick()
        f.BindingNavigatorDeleteItem.PerformClick()
        Assert.Equal("ASHA RAO", Sql(folder, Db, "SELECT group_concat(pname) FROM dpatient"))
        f.Close()
    End Sub

    <Fact>
    Public Sub SearchByNameMobileAndCategory()
        StartCloser()
        Dim folder As String = PatientFolder(New Object() {"ASHA RAO", 0, "9800000001", "GENERAL"}, New Object() {"VIJAY K", 0, "9700000002", "VIP"})
        Dim f As Form4 = Patients()
        ' The name filter ignores case: "vijay" leaves one row.
        f.TextBox2.Text = "vijay"
        Assert.Equal(1, f.DpatientBindingSource.Count)
        Assert.Equal("VIJAY K", f.PnameTextBox.Text)
        ' TextBox5 matches mobile numbers starting with "9800", and TextBox3 matches category.
        ' Clearing the category brings back both patients.
        f.TextBox5.Text = "9800"
        Assert.Equal("ASHA RAO", f.PnameTextBox.Text)
        f.TextBox3.Text = "VIP"
        Assert.Equal("VIJAY K", f.PnameTextBox.Text)
        f.TextBox3.Text = ""
        Assert.Equal(2, f.DpatientBindingSource.Count)
        f.Close()
    End Sub

    <Fact>
    Public Sub FamilyMembersList()
        StartCloser()
        ' ASHA RAO and RANI RAO are in family 1 (RAO), and VIJAY K is in family 2 (K).
        Dim folder As String = PatientFolder(New Object() {"ASHA RAO", 1, "1", "A"}, New Object() {"VIJAY K", 2, "2", "B"}, New Object() {"RANI RAO", 1, "3", "C"})
        Sql(folder, Db, "INSERT INTO dfamily (fname) VALUES ('RAO')")
        Sql(folder, Db, "INSERT INTO dfamily (fname) VALUES ('K')")
        Dim f As Form4 = Patients()
        ' Label11 to Label13 list the members of the current patient's family. An unused label
        ' shows two spaces.
        Assert.Equal("ASHA RAO", f.Label11.Text)
        Assert.Equal("RANI RAO", f.Label12.Text)
        Assert.Equal("  ", f.Label13.Text)
        f.Button2.PerformClick()
        ' Choosing index 1 (family K), then leaving the box, shows K in Label1. The member list
        ' then includes the edited patient next to VIJAY K, and saving stores familyno 2.
        f.ComboBox4.Select()
        f.ComboBox4.SelectedIndex = 1
        f.PnameTextBox.Select()
        Assert.Equal("K", f.Label1.Text)
        Assert.Equal("ASHA RAO", f.Label11.Text)
        Assert.Equal("VIJAY K", f.Label12.Text)
        Click(f.Button1)
        Assert.Equal(2L, Sql(folder, Db, "SELECT familyno FROM dpatient WHERE pname = 'ASHA RAO'"))
        f.Close()
    End Sub

    <Fact>
    Public Sub BalanceRecomputedFromWorkRows()
        StartCloser()
        Dim folder As String = PatientFolder(New Object() {"ASHA RAO", 0, "1", "A"})
        ' Patient 1 has two rows and patient 2 has one. Only patient 1's are summed: due
        ' 500+300=800, paid 200 (the second row has none), balance 600.
        Sql(folder, Db, "INSERT INTO dwork (pnumber, due, paid) VALUES (1, 500, 200)")
        Sql(folder, Db, "INSERT INTO dwork (pnumber, due) VALUES (1, 300)")
        Sql(folder, Db, "INSERT INTO dwork (pnumber, due, paid) VALUES (2, 999, 999)")
        Dim f As Form4 = Patients()
        f.Button6.PerformClick()
        Assert.Equal(" 800", f.DueTextBox.Text)
        Assert.Equal(" 200", f.PaidTextBox.Text)
        Assert.Equal(" 600", f.TextBox1.Text)
        f.Button2.PerformClick()
        ' Saving in edit mode writes the recomputed due, 800, into the patient row.
        Click(f.Button1)
        Assert.Equal(800L, Sql(folder, Db, "SELECT due FROM dpatient"))
        f.Close()
    End Sub

    <Fact>
    Public Sub PhotoTakenShownAndDeleted()
        StartCloser()
        Dim folder As String = PatientFolder(New Object() {"ASHA RAO", 0, "1", "A"}, New Object() {"VIJAY K", 0, "2", "B"})
        Dim f As Form4 = Patients()
        Assert.Null(f.PictureBox1.Image)
        ' OnClick is protected, so it is called through reflection. Clicking the picture opens
        ' Takepic for the current patient.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.PictureBox1, {EventArgs.Empty})
        Pump()
        Dim t As Takepic = Global.WindowsApplication1.My.MyProject.Forms.Takepic
        Assert.Equal("ASHA RAO", t.Label1.Text)
        t.Button1.PerformClick()
        t.Button2.PerformClick()
        Pump()
        ' The photo is named after the patient ID (1), inside the DPATH folder's "face" subfolder.
        Dim photo As String = Path.Combine(folder, "face", "face1.jpg")
        Assert.True(File.Exists(photo))
        Assert.NotNull(f.PictureBox1.Image)
        ' The picture follows the current record: patient 2 has no photo, and moving back shows
        ' patient 1's again.
        f.BindingNavigatorMoveNextItem.PerformClick()
        Assert.Null(f.PictureBox1.Image)
        f.BindingNavigatorMovePreviousItem.PerformClick()
        Assert.NotNull(f.PictureBox1.Image)
        ' Button7 clears the picture and deletes the file.
        f.Button7.PerformClick()
        Pump()
        Assert.Null(f.PictureBox1.Image)
        Assert.False(File.Exists(photo))
        f.Close()
    End Sub

    <Fact>
    Public Sub FamilyAddedSearchedAndKeptWhileItHasPatients()
        StartCloser()
        Dim folder As String = PatientFolder(New Object() {"ASHA RAO", 1, "1", "A"})
        ' A mail value of 1 shows as a checked MailCheckBox.
        Sql(folder, Db, "INSERT INTO dfamily (fname, rdate, mail) VALUES ('RAO', ?, 1)", Today)
        Dim f As family = Global.WindowsApplication1.My.MyProject.Forms.family
        f.Show()
        Pump()
        Assert.True(f.MailCheckBox.Checked)
        ' Button3 starts a new family, and Button1 saves it.
        f.Button3.PerformClick()
        Type(f.FnameTextBox, "SHARMA")
        Type(f.CityTextBox, "PUNE")
        Click(f.Button1)
        Assert.Equal("PUNE", Sql(folder, Db, "SELECT city FROM dfamily WHERE fname = 'SHARMA'"))
        ' The saved row takes the database's ID, so it can be edited again in the same visit.
        f.Button2.PerformClick()
        Type(f.CityTextBox, "GOA")
        Click(f.Button1)
        Assert.Equal("GOA", Sql(folder, Db, "SELECT city FROM dfamily WHERE fname = 'SHARMA'"))
        Assert.Equal("RAO", Sql(folder, Db, "SELECT fname FROM dfamily WHERE ID = 1"))
        ' The new family got ID 2, as the second save's update shows.
        Assert.Equal("2", f.IDTextBox.Text)
        ' Patient Data moves the patient into the new family: deleting it is then refused.
        Sql(folder, Db, "UPDATE dpatient SET familyno = 2")
        f.Button2.PerformClick()
        f.BindingNavigatorDeleteItem.PerformClick()
        Assert.Contains("Cannot delete a family with existing patient members", Messages)
        Assert.Equal(2L, Sql(folder, Db, "SELECT COUNT(*) FROM dfamily"))
        ' The name filter ignores case: "rao" leaves one family.
        f.TextBox1.Text = "rao"
        Assert.Equal(1, f.DfamilyBindingSource.Count)
        ' With no family listed there is nothing to delete.
        f.TextBox1.Text = "nobody"
        f.Button2.PerformClick()
        f.BindingNavigatorDeleteItem.PerformClick()
        Assert.Equal(2L, Sql(folder, Db, "SELECT COUNT(*) FROM dfamily"))
        f.Close()
    End Sub

    <Fact>
    Public Sub DataPathMasterAddedListedByTypeAndReadByPatientData()
        StartCloser()
        Dim folder As String = NewDataFolder()
        Sql(folder, Db, "INSERT INTO dmaster (mname, mtype) VALUES ('TEACHER', 'OCCUP')")
        Dim f As utilmaster = Global.WindowsApplication1.My.MyProject.Forms.utilmaster
        f.Show()
        Pump()
        ' After "+", Button10 sets the new row's type to DPATH, and Label1 shows "DATA PATH
        ' SETTING".
        f.BindingNavigatorAddNewItem.PerformClick()
        Click(f.Button10)
        Assert.Equal("DATA PATH SETTING", f.Label1.Text)
        Type(f.MnameTextBox, folder)
        f.DmasterBindingNavigatorSaveItem.PerformClick()
        Assert.Equal(folder, Sql(folder, Db, "SELECT mname FROM dmaster WHERE mtype = 'DPATH'"))
        Assert.Equal("TEACHER", Sql(folder, Db, "SELECT mname FROM dmaster WHERE mtype = 'OCCUP'"))
        ' TextBox2 filters the list by type, and it leaves the one DPATH row.
        f.TextBox2.Text = "DPATH"
        Assert.Equal(1, f.DmasterBindingSource.Count)
        f.Close()
        ' Patient Data reads the DPATH master into TextBox4.
        Dim p As Form4 = Patients()
        Assert.Equal(folder, p.TextBox4.Text)
        p.Close()
    End Sub

    ' Entries added one after another with "+" and saved once keep their values, can be edited
    ' and left for another row in the same visit, and the type filter ignores case.
    <Fact>
    Public Sub UtilitiesEntriesAddedTogetherKeepTheirValues()
        StartCloser()
        Dim folder As String = NewDataFolder()
        Dim f As utilmaster = Global.WindowsApplication1.My.MyProject.Forms.utilmaster
        f.Show()
        Pump()
        ' Button1 gives type OCCUP and Button2 gives COMPL, as the saved rows show. All three rows
        ' are added before a single save.
        For Each entry In {New Object() {f.Button1, "TEACHER"}, New Object() {f.Button2, "PAIN"}, New Object() {f.Button1, "DRIVER"}}
            f.BindingNavigatorAddNewItem.PerformClick()
            Click(CType(entry(0), Button))
            Type(f.MnameTextBox, CStr(entry(1)))
        Next
        f.DmasterBindingNavigatorSaveItem.PerformClick()
        Assert.Equal("TEACHER/OCCUP,PAIN/COMPL,DRIVER/OCCUP", Sql(folder, Db, "SELECT group_concat(mname || '/' || mtype) FROM dmaster"))
        ' The first row is edited and left for the next one before saving, and the save writes
        ' PROFESSOR over TEACHER.
        f.DmasterBindingSource.Position = 0
        Type(f.MnameTextBox, "PROFESSOR")
        f.BindingNavigatorMoveNextItem.PerformClick()
        f.DmasterBindingNavigatorSaveItem.PerformClick()
        Assert.Equal("PROFESSOR,PAIN,DRIVER", Sql(folder, Db, "SELECT group_concat(mname) FROM dmaster"))
        ' The lowercase "occup" still matches both OCCUP rows.
        f.TextBox2.Text = "occup"
        Assert.Equal(2, f.DmasterBindingSource.Count)
        f.Close()
    End Sub

    <Fact>
    Public Sub MedicalHelpNoteAndRxTemplateSaved()
        StartCloser()
        Dim folder As String = NewDataFolder()
        Sql(folder, Db, "INSERT INTO medicalhelp (condition) VALUES ('Diabetes')")
        Sql(folder, Db, "INSERT INTO rxtypes (rxname, rxdescription) VALUES ('PAIN', 'Tab X')")
        Dim m As medhelp = Global.WindowsApplication1.My.MyProject.Forms.medhelp
        m.Show()
        Pump()
        ' Label1 shows the stored condition of the current medicalhelp row.
        Assert.Equal("Diabetes", m.Label1.Text)
        Type(m.DetailsTextBox, "Check sugar before extraction")
        m.MedicalhelpBindingNavigatorSaveItem.PerformClick()
        Assert.Equal("Check sugar before extraction", Sql(folder, Db, "SELECT details FROM medicalhelp"))
        m.Close()
        Dim r As rxmaster = Global.WindowsApplication1.My.MyProject.Forms.rxmaster
        r.Show()
        Pump()
        ' A new template is added and saved, and the existing PAIN template keeps its text.
        r.BindingNavigatorAddNewItem.PerformClick()
        Type(r.RxnameTextBox, "RCT")
        Type(r.RichTextBox1, "Cap Amoxicillin 500 mg tds x 5 days")
        r.RxtypesBindingNavigatorSaveItem.PerformClick()
        Assert.Equal("Cap Amoxicillin 500 mg tds x 5 days", Sql(folder, Db, "SELECT rxdescription FROM rxtypes WHERE rxname = 'RCT'"))
        Assert.Equal("Tab X", Sql(folder, Db, "SELECT rxdescription FROM rxtypes WHERE rxname = 'PAIN'"))
        Assert.Contains("The Prescription has been saved", Messages)
        r.Close()
    End Sub
End Class
