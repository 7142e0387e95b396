Imports WindowsApplication1

' Import from the previous version: dpopen's logo tiles open importdata (Button9), which reads
' <folder>\dentalrecords.mdb and fills the current database, and importdatagok (Button1), which
' points each work row at the new patient ID.
Public Class ImportTests

    ' A fresh data folder that also holds an old-version database made from DentalRecords.sql.
    Private Function OldFolder() As String
        ' Every open form is closed first, so default instances left by earlier tests do not carry
        ' over. ToList copies the collection, because closing a form changes OpenForms while the
        ' loop runs.
        StartCloser()
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Close()
        Next
        Dim folder As String = NewDataFolder()
        ' Alongside the current database, the folder gets dentalrecords.mdb, built from the
        ' old-version script.
        MakeDb(Path.Combine(folder, "dentalrecords.mdb"), "DentalRecords.sql")
        Return folder
    End Function

    ''' <summary>
    ''' Shortcut that runs a statement against the old-version database in the folder.
    ''' </summary>
    Private Function Old(ByVal folder As String, ByVal text As String, ByVal ParamArray values() As Object) As Object
        Return Sql(folder, "dentalrecords.mdb", text, values)
    End Function

    ' ID:value of every row of a current-database table, in ID order.
    Private Function Rows(ByVal folder As String, ByVal table As String, ByVal expr As String) As String
        ' Produces text like "1:RAO;2:BLANK BLANK;3:SHAH". table is spliced into the subquery as
        ' text, so callers can add a WHERE clause. The inner ORDER BY sets the join order.
        Return CStr(Sql(folder, "dentalrecords2012.mdb", "SELECT group_concat(ID || ':' || " & expr & ", ';') FROM (SELECT * FROM " & table & " ORDER BY ID)"))
    End Function

    ' Opens the main menu on the folder and clicks one of its logo tiles; the folder dialogs are
    ' answered with OK on the preset path.
    Private Sub ClickTile(ByVal folder As String, ByVal tile As Func(Of dpopen, Button))
        ' The answer and the dialog path are set before the menu opens. The menu is closed after
        ' the click, and the form the tile opened stays on screen.
        Answer = DialogResult.OK
        Dim menu As dpopen = Global.WindowsApplication1.My.MyProject.Forms.dpopen
        menu.FolderBrowserDialog1.SelectedPath = folder
        menu.Show()
        tile(menu).PerformClick()
        Pump()
        menu.Close()
    End Sub

    Private Function OpenImport(ByVal folder As String) As importdata
        Dim f As importdata = Global.WindowsApplication1.My.MyProject.Forms.importdata
        ' The tile shows this same default instance, so the path set here is what importdata's
        ' folder dialog returns.
        f.FolderBrowserDialog1.SelectedPath = folder
        ClickTile(folder, Function(m) m.Button9)
        Return f
    End Function

    <Fact>
    Public Sub FamiliesKeepTheirOldNumbersAndTheBlankPaddingIsDeleted()
        Dim folder As String = OldFolder()
        ' The old families have IDs 1 and 3. The import fills the gap at 2 with a "BLANK BLANK"
        ' row, so the old numbers survive and 3 rows are counted.
        Old(folder, "INSERT INTO defamily VALUES (1, 'RAO', ?, ' 12 MG ROAD ', 'CAMP', 'PUNE', '020-1234567890123', NULL, ?, 100, 50)", #1/5/2010#, #2/1/2012#)
        Old(folder, "INSERT INTO defamily VALUES (3, 'SHAH', ?, NULL, NULL, 'MUMBAI', NULL, NULL, ?, 0, 0)", #1/6/2010#, #2/2/2012#)
        Dim f As importdata = OpenImport(folder)
        f.Button2.PerformClick()
        Assert.Equal("Import of Family Records Successfull", f.TextBox1.Text)
        Assert.Equal("Total Records Imported  3", f.TextBox2.Text)
        Assert.Equal("1:RAO;2:BLANK BLANK;3:SHAH", Rows(folder, "dfamily", "fname"))
        ' Address ' 12 MG ROAD ' is trimmed and joined with 'CAMP'. The 17-character phone is cut
        ' to its first 15 characters, and familiypaid takes the last column, 50.
        Assert.Equal("1:12 MG ROAD CAMP/PUNE/020-12345678901/50", Rows(folder, "dfamily WHERE ID = 1", "address || '/' || city || '/' || phone1 || '/' || familiypaid"))
        ' Button7 removes the single padding row, leaving IDs 1 and 3.
        f.Button7.PerformClick()
        Assert.Equal("Family Data Blank Records Deleted Successfully", f.TextBox1.Text)
        Assert.Equal("Deleted Records are  1", f.TextBox2.Text)
        Assert.Equal("1:RAO;3:SHAH", Rows(folder, "dfamily", "fname"))
        ' A second import into a table that has rows is refused.
        f.Button2.PerformClick()
        Assert.StartsWith("You have already imported", f.TextBox1.Text)
        Assert.Equal("1:RAO;3:SHAH", Rows(folder, "dfamily", "fname"))
        f.Close()
    End Sub

    <Fact>
    Public Sub PatientsKeepTheirOldIdsAndTheBlankPaddingIsDeleted()
        Dim folder As String = OldFolder()
        ' Only old ID 2 exists, so ID 1 becomes a BLANK BLANK row with familyno 0. The mobile is
        ' cut to its first 15 characters, and the birth date is kept.
        Old(folder, "INSERT INTO depat (ID, SRNO, FAMILYNO, [NAME], [DATE], BIRTHDATE, SEX, HEALTH, STAT, ASA, RECALL, LVISIT, DUE, PAID, MOBILE, EMAIL) VALUES (2, 101, 4, 'ASHA RAO', ?, ?, 'F', 'NONE', 'A', '1', ?, ?, 10, 5, '98765 43210 / 020 555', 'a@b.in')", #1/5/2010#, #3/4/1980#, #6/1/2012#, #2/1/2012#)
        Dim f As importdata = OpenImport(folder)
        ' The count of 2 includes the padding row.
        f.Button3.PerformClick()
        Assert.Equal("Import of Patient Records Successfull", f.TextBox1.Text)
        Assert.Equal("Total Record Count  2", f.TextBox2.Text)
        Assert.Equal("1:BLANK BLANK/0;2:ASHA RAO/4", Rows(folder, "dpatient", "pname || '/' || familyno"))
        Assert.Equal("2:98765 43210 / 0/a@b.in/1980-03-04", Rows(folder, "dpatient WHERE ID = 2", "mobile || '/' || emailid || '/' || substr(birthdate, 1, 10)"))
        f.Button8.PerformClick()
        Assert.Equal("Patient Blank Records Successfully Deleted", f.TextBox1.Text)
        Assert.Equal("Deleted Records are  1", f.TextBox2.Text)
        Assert.Equal("2:ASHA RAO/4", Rows(folder, "dpatient", "pname || '/' || familyno"))
        f.Close()
    End Sub

    <Fact>
    Public Sub WorkDoneAndMastersAreCopied()
        Dim folder As String = OldFolder()
        ' Old work row for serial number 103, copied as is. The due, paid, type, operator, CB and
        ' text values all reach dwork.
        Old(folder, "INSERT INTO dework VALUES (103, ?, 500, 200, 1, 'FILLING', 'DR A', 1, 'C', 1, 'GIC 36')", #2/2/2012#)
        ' Columns map in order to WTYPE, COMPL, OCCUP, HEALT and WDESC. NULL and empty values make
        ' no master, so the second row yields only WTYPE/FILLING, and the rows keep this insertion
        ' order.
        Old(folder, "INSERT INTO desystem VALUES ('SCALING', 'PAIN', 'TEACHER', 'DIABETES', 'CLEANING')")
        Old(folder, "INSERT INTO desystem VALUES ('FILLING', NULL, '', NULL, NULL)")
        Dim f As importdata = OpenImport(folder)
        f.Button4.PerformClick()
        Assert.Equal("Work Done Records Successfully Imported", f.TextBox1.Text)
        Assert.Equal("Total Records Count is  1", f.TextBox2.Text)
        Assert.Equal("1:103/2012-02-02/500/200/FILLING/DR A/C/GIC 36", Rows(folder, "dwork", "pnumber || '/' || substr(wdate, 1, 10) || '/' || due || '/' || paid || '/' || wtype || '/' || operator || '/' || CB || '/' || workdone"))
        ' Button6 copies the desystem rows into dmaster.
        f.Button6.PerformClick()
        ' One master per filled column; the work text goes to mdesc.
        Assert.Equal("1:WTYPE/SCALING/;2:COMPL/PAIN/;3:OCCUP/TEACHER/;4:HEALT/DIABETES/;5:WDESC//CLEANING;6:WTYPE/FILLING/",
                     Rows(folder, "dmaster", "mtype || '/' || ifnull(mname, '') || '/' || ifnull(mdesc, '')"))
        f.Close()
    End Sub

    <Fact>
    Public Sub RectifyPointsEachWorkEntryAtTheNewPatientId()
        Dim folder As String = OldFolder()
        ' Each old patient maps SRNO to ID: 103 to 3 and 101 to 5. No old patient has SRNO 999.
        Old(folder, "INSERT INTO depat (ID, SRNO, [NAME]) VALUES (3, 103, 'VIJAY SHAH')")
        Old(folder, "INSERT INTO depat (ID, SRNO, [NAME]) VALUES (5, 101, 'ASHA RAO')")
        For Each srno As Integer In {103, 101, 999}
            ' These work rows hold old serial numbers as pnumber, and are inserted in the order
            ' 103, 101, 999.
            Sql(folder, "dentalrecords2012.mdb", "INSERT INTO dwork (pnumber, workdone) VALUES (?, 'X')", srno)
        Next
        ' A visit where importdata wasn't opened: the repair screen asks for the old folder itself.
        Global.WindowsApplication1.My.MySettings.Default.runtimeconnectionstring2 = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=E:\dentaldata\DentalRecords.mdb"
        Dim g As importdatagok = Global.WindowsApplication1.My.MyProject.Forms.importdatagok
        ' The repair screen's own folder dialog returns the test folder, so it reads that folder's
        ' old database.
        g.FolderBrowserDialog1.SelectedPath = folder
        ClickTile(folder, Function(m) m.Button1)
        ' Button1 replaces each pnumber with the old ID whose SRNO matches: 103 becomes 3 and 101
        ' becomes 5.
        g.Button1.PerformClick()
        Assert.Equal("Job done and validated", g.TextBox1.Text)
        ' An entry whose serial number has no old patient gets 0.
        Assert.Equal("1:3;2:5;3:0", Rows(folder, "dwork", "pnumber"))
        g.Close()
    End Sub
End Class
