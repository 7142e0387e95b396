Imports WindowsApplication1

' The report screens, opened from reports with its filters set as a user sets them, and the
' Analysis charts: each test checks the rows bound to the report viewer.
Public Class ReportTests

    ''' <summary>
    ''' The two range ends are nine days apart, and most tests put one row a day before D1 and one a
    ''' day after D2 to show that both end days are kept and nothing outside them is.
    ''' </summary>
    Private Shared ReadOnly D1 As Date = #3/1/2026#
    Private Shared ReadOnly D2 As Date = #3/10/2026#
    Private Const Db As String = "dentalrecords2012.mdb"

    ' Opens reports, picks D1 to D2 (picking a day keeps the time of day the picker already
    ' holds), sets the other filters, clicks the screen's button and returns the screen.
    Private Function Open(Of T As Form)(ByVal filters As Action(Of reports), ByVal button As Func(Of reports, Button)) As T
        Dim r As reports = Global.WindowsApplication1.My.MyProject.Forms.reports
        r.Show()
        Pump()
        ' Adding the picker's own time of day keeps that time: a picker holding 14:30 becomes
        ' 3/1/2026 14:30, and rows stored at midnight of D1 must still be listed.
        r.DateTimePicker1.Value = D1 + r.DateTimePicker1.Value.TimeOfDay
        r.DateTimePicker2.Value = D2 + r.DateTimePicker2.Value.TimeOfDay
        If filters IsNot Nothing Then filters(r)
        button(r).PerformClick()
        ' First throws if the click opened no form of type T, so a report that refuses to open
        ' fails the test here.
        Return Application.OpenForms.OfType(Of T)().First()
    End Function

    ' The named column of the rows bound to the screen's report, after which both forms close.
    Private Function Rows(Of T As Form)(ByVal filters As Action(Of reports), ByVal button As Func(Of reports, Button), ByVal source As Func(Of T, BindingSource), ByVal name As String) As String
        ' Both screens are closed before returning, so the next call to Open gets reports shown
        ' afresh.
        Dim screen As T = Open(Of T)(filters, button)
        Dim text As String = Column(source(screen), name)
        screen.Close()
        Global.WindowsApplication1.My.MyProject.Forms.reports.Close()
        Return text
    End Function

    ''' <summary>
    ''' CStr throws on a DBNull value, so every bound row needs a value in the named column; rows
    ''' are joined in binding order, so the assertions check order as well as membership.
    ''' </summary>
    Private Function Column(ByVal bs As BindingSource, ByVal name As String) As String
        Return String.Join(",", bs.List.Cast(Of DataRowView)().Select(Function(v) CStr(v(name))))
    End Function

    ' Work rows (wdate, pnumber, operator, due, paid, product, wtype, periods, workdone).
    Private Sub Work(ByVal folder As String, ByVal d As Date, ByVal p As Integer, ByVal op As String, ByVal due As Object, ByVal paid As Object, ByVal text As String, Optional ByVal wtype As String = Nothing, Optional ByVal periods As Integer = 0)
        ' Product is always 1. due and paid are Objects so a test can pass DBNull.Value, and wtype
        ' left as Nothing goes in as a parameter.
        Sql(folder, Db, "INSERT INTO dwork (wdate, pnumber, [operator], due, paid, product, wtype, periods, workdone) VALUES (?, ?, ?, ?, ?, 1, ?, ?, ?)", d, p, op, due, paid, wtype, periods, text)
    End Sub

    <Fact>
    Public Sub FamiliesReportListsFamiliesRegisteredInTheRangeByName()
        StartCloser()
        Dim folder As String = NewDataFolder()
        ' RAO C and RAO D fall a day outside the range, and IYER fails the name pattern; only RAO
        ' A and RAO B remain.
        For Each f In {Tuple.Create("RAO A", D1), Tuple.Create("RAO B", D2), Tuple.Create("RAO C", D1.AddDays(-1)), Tuple.Create("RAO D", D2.AddDays(1)), Tuple.Create("IYER", D1)}
            Sql(folder, Db, "INSERT INTO dfamily (fname, rdate) VALUES (?, ?)", f.Item1, f.Item2)
        Next
        Assert.Equal("RAO A,RAO B", Rows(Of Form11)(Sub(r) r.TextBox6.Text = "RAO", Function(r) r.Button1, Function(f) f.dfamilyBindingSource, "fname"))
    End Sub

    <Fact>
    Public Sub PatientListMatchesTheFourPatternsAndTheRange()
        StartCloser()
        Dim folder As String = NewDataFolder()
        Dim ins As String = "INSERT INTO dpatient (pname, mobile, category, occupation, rdate) VALUES (?, ?, ?, ?, ?)"
        ' Each row after the first two fails exactly one filter: ASHA M the range, ASHA N the
        ' mobile pattern, ASHA P the category, ASHA Q the occupation and VIJAY the name.
        Sql(folder, Db, ins, "ASHA RAO", "98450", "VIP", "TEACHER", D1)
        Sql(folder, Db, ins, "ASHA K", "98451", "VIP", "TEACHER", D2)
        Sql(folder, Db, ins, "ASHA M", "98452", "VIP", "TEACHER", D2.AddDays(1))
        Sql(folder, Db, ins, "ASHA N", "77000", "VIP", "TEACHER", D1)
        Sql(folder, Db, ins, "ASHA P", "98453", "GENERAL", "TEACHER", D1)
        Sql(folder, Db, ins, "ASHA Q", "98454", "VIP", "DOCTOR", D1)
        Sql(folder, Db, ins, "VIJAY", "98455", "VIP", "TEACHER", D1)
        Dim filters As Action(Of reports) = Sub(r)
                                                r.TextBox2.Text = "ASHA"
                                                r.TextBox3.Text = "984"
                                                r.TextBox5.Text = "VIP"
                                                r.TextBox1.Text = "TEACH"
                                            End Sub
        ' The expected order is insertion order, not alphabetical, since ASHA K would sort before
        ' ASHA RAO.
        Assert.Equal("ASHA RAO,ASHA K", Rows(Of Form12)(filters, Function(r) r.Button2, Function(f) f.dpatientBindingSource, "pname"))
    End Sub

    <Fact>
    Public Sub PickedPatientsWorkReport()
        StartCloser()
        Dim folder As String = NewDataFolder()
        ' With no patient to pick, the report is refused.
        Dim unpicked As reports = Global.WindowsApplication1.My.MyProject.Forms.reports
        unpicked.Show()
        unpicked.Button3.PerformClick()
        ' The whole message list is compared, so the refusal must be the only message raised so
        ' far.
        Assert.Equal({"Pick a patient first"}, Messages.ToArray())
        Assert.Empty(Application.OpenForms.OfType(Of Form13)())
        unpicked.Close()
        ' With ASHA RAO inserted first and VIJAY K second, index 1 picks VIJAY K, whose work rows
        ' carry pnumber 2: SCALING on D1 and RCT on D2, but not FILLING.
        Sql(folder, Db, "INSERT INTO dpatient (pname) VALUES ('ASHA RAO')")
        Sql(folder, Db, "INSERT INTO dpatient (pname) VALUES ('VIJAY K')")
        Work(folder, D1, 2, "DR A", 100, 0, "SCALING")
        Work(folder, D1, 1, "DR A", 100, 0, "FILLING")
        Work(folder, D2, 2, "DR A", 100, 0, "RCT")
        Assert.Equal("SCALING,RCT", Rows(Of Form13)(Sub(r) r.ListBox1.SelectedIndex = 1, Function(r) r.Button3, Function(f) f.dworkBindingSource, "workdone"))
        ' The instance closed in Rows is replaced, so picking again on a new screen shows number 2
        ' and the heading for VIJAY K.
        Dim picked As reports = Global.WindowsApplication1.My.MyProject.Forms.reports
        picked.Show()
        picked.ListBox1.SelectedIndex = 1
        Assert.Equal({"2", "Work Done : VIJAY K"}, {picked.TextBox9.Text, picked.Label13.Text})
        picked.Close()
    End Sub

    <Fact>
    Public Sub DoctorsWorkInTheRange()
        StartCloser()
        Dim folder As String = NewDataFolder()
        ' Operators come from denappt.mdb, so index 1 in the combo box picks DR B. A1 belongs to
        ' DR A and B3 falls after D2.
        Sql(folder, "denappt.mdb", "INSERT INTO opname (opname) VALUES ('DR A')")
        Sql(folder, "denappt.mdb", "INSERT INTO opname (opname) VALUES ('DR B')")
        Work(folder, D1, 1, "DR B", 100, 0, "B1")
        Work(folder, D2, 1, "DR B", 100, 0, "B2")
        Work(folder, D2.AddDays(1), 1, "DR B", 100, 0, "B3")
        Work(folder, D1, 1, "DR A", 100, 0, "A1")
        Assert.Equal("B1,B2", Rows(Of opwrep)(Sub(r) r.ComboBox1.SelectedIndex = 1, Function(r) r.Button4, Function(f) f.DworkBindingSource, "workdone"))
    End Sub

    <Fact>
    Public Sub DaySummaryTotalsTheEndDaysWork()
        StartCloser()
        Dim folder As String = NewDataFolder()
        ' Only D2's work counts: 600 is 100+200+300 due, and 350 is 50+300 paid, the null paid
        ' adding nothing. The D1 row of 900 is left out.
        Work(folder, D2, 3, "DR A", 100, 50, "X")
        Work(folder, D2, 3, "DR A", 200, DBNull.Value, "X")
        Work(folder, D2, 5, "DR A", 300, 300, "X")
        Work(folder, D1, 5, "DR A", 900, 900, "X")
        ' Two patients are registered on D2, one at 10:00 and one at midnight, giving the 2 new
        ' patients. OLD, registered on D1, is not counted.
        Sql(folder, Db, "INSERT INTO dpatient (pname, rdate) VALUES ('NEW', ?), ('NEW TOO', ?), ('OLD', ?)", D2.AddHours(10), D2, D1)
        Dim s As daysumform = Open(Of daysumform)(Nothing, Function(r) r.Button5)
        ' Each label text begins with a space. The two 3s match the three work rows on D2, and the
        ' other 2 matches the two patients, 3 and 5, worked on.
        Assert.Equal({" 3", " 2", " 3", " 600", " 350", " 2"}, {s.Label14.Text, s.Label8.Text, s.Label10.Text, s.Label11.Text, s.Label12.Text, s.Label9.Text})
        s.Close()
        Global.WindowsApplication1.My.MyProject.Forms.reports.Close()
    End Sub

    <Fact>
    Public Sub WorkReportCoversBothEndDays()
        StartCloser()
        Dim folder As String = NewDataFolder()
        Work(folder, D1.AddDays(-1), 1, "DR A", 100, 0, "W0")
        Work(folder, D1, 1, "DR A", 100, 0, "W1")
        Work(folder, D2, 1, "DR B", 100, 0, "W2")
        Work(folder, D2.AddDays(1), 1, "DR A", 100, 0, "W3")
        ' No filters are set, so DR B's W2 is listed beside DR A's W1. W0 and W3 fall outside the
        ' range.
        Assert.Equal("W1,W2", Rows(Of dailyworkrep)(Nothing, Function(r) r.Button6, Function(f) f.DworkBindingSource, "workdone"))
    End Sub

    <Fact>
    Public Sub PendingBillsListThoseWhoOwe()
        StartCloser()
        Dim folder As String = NewDataFolder()
        Dim ins As String = "INSERT INTO dpatient (pname, due, paid) VALUES (?, ?, ?)"
        ' Only OWES has due above paid. PAID UP owes nothing, and NO BILL's null amounts keep it
        ' off the list.
        Sql(folder, Db, ins, "OWES", 500, 200)
        Sql(folder, Db, ins, "PAID UP", 500, 500)
        Sql(folder, Db, ins, "NO BILL", DBNull.Value, DBNull.Value)
        Assert.Equal("OWES", Rows(Of pendingbill)(Nothing, Function(r) r.Button7, Function(f) f.DpatientBindingSource, "pname"))
    End Sub

    ' Opens Analysis as dpopen's tile does, clicks a chart button and returns the chart rows as
    ' "name=value" pairs.
    Private Function Chart(ByVal click As Func(Of Analysis, Button)) As String
        Dim a As Analysis = Global.WindowsApplication1.My.MyProject.Forms.Analysis
        a.Show()
        Pump()
        click(a).PerformClick()
        ' Rows are joined with semicolons in binding order, and only Analysis is closed because
        ' reports was never opened.
        Dim rows As String = String.Join(";", a.AnalysisBindingSource.List.Cast(Of DataRowView)().Select(Function(v) v("name1") & "=" & v("xseriesy1")))
        a.Close()
        Return rows
    End Function

    <Fact>
    Public Sub NewPatientsPerMonthThisYear()
        StartCloser()
        Dim folder As String = NewDataFolder()
        For Each d In {DateSerial(Today.Year, 1, 5), DateSerial(Today.Year, 1, 31), DateSerial(Today.Year, 3, 1), DateSerial(Today.Year - 1, 1, 5)}
            Sql(folder, Db, "INSERT INTO dpatient (pname, rdate) VALUES ('P', ?)", d)
        Next
        Dim rows As String = Chart(Function(a) a.Button1)
        ' All twelve months appear, those with no patients at zero. January has two (the 5th and
        ' 31st), March one, and last year's January 5 is left out.
        Assert.Equal(12, rows.Split(";"c).Length)
        Assert.StartsWith("January=2;February=0;March=1;April=0;", rows)
    End Sub

    <Fact>
    Public Sub CollectionPerMonthThisYear()
        StartCloser()
        Dim folder As String = NewDataFolder()
        Work(folder, DateSerial(Today.Year, 1, 5), 1, "DR A", 0, 100, "X")
        Work(folder, DateSerial(Today.Year, 1, 9), 1, "DR A", 0, 50, "X")
        Work(folder, DateSerial(Today.Year, 1, 9), 1, "DR A", 0, DBNull.Value, "X")
        Work(folder, DateSerial(Today.Year, 2, 1), 1, "DR A", 0, 30, "X")
        Work(folder, DateSerial(Today.Year - 1, 1, 5), 1, "DR A", 0, 1000, "X")
        ' January is 100+50, the null payment adding nothing; February is 30; last year's 1000 is
        ' left out.
        Assert.StartsWith("January=150;February=30;March=0;", Chart(Function(a) a.Button3))
    End Sub

    ' The default range is the last twelve months, both end days included.
    <Fact>
    Public Sub AveragePerWorkingPeriodByWorkType()
        StartCloser()
        Dim folder As String = NewDataFolder()
        Work(folder, Today.AddYears(-1), 1, "DR A", 3000, 0, "X", "RCT", 2)
        Work(folder, Today, 1, "DR A", 2000, 0, "X", "RCT", 3)
        Work(folder, Today.AddDays(-3), 1, "DR A", 500, 0, "X", "FILLING", 0)
        Work(folder, Today.AddDays(-3), 1, "DR A", 600, 0, "X", "CROWN", 3)
        Work(folder, Today.AddYears(-1).AddDays(-1), 1, "DR A", 9000, 0, "X", "CROWN", 1)
        ' RCT averages 5000 due over 5 periods, giving 1000. CROWN is 600 over 3 periods, giving
        ' 200, because the 9000 row a day past a year is left out. FILLING has 0 periods and gets
        ' no row.
        Assert.Equal("RCT=1000;CROWN=200", Chart(Function(a) a.Button4))
    End Sub

    <Fact>
    Public Sub DoctorsCollectionsAreChartedAndStored()
        StartCloser()
        Dim folder As String = NewDataFolder()
        ' The three old rows must be gone afterwards: the chart replaces the stored Analysis rows
        ' rather than adding to them.
        Sql(folder, Db, "INSERT INTO Analysis (Name1, xseriesy1) VALUES ('OLD', 1), ('OLDER', 2), ('OLDEST', 3)")
        Work(folder, Today.AddDays(-2), 1, "DR A", 100, 0, "X")
        Work(folder, Today, 1, "DR B", 50, 0, "X")
        Work(folder, Today.AddDays(-9), 1, "DR A", 200, 0, "X")
        Work(folder, Today.AddYears(-2), 1, "DR B", 999, 0, "X")
        ' DR A's 100 and 200 give 300. DR B's row from two years back is left out, leaving 50.
        Assert.Equal("DR A=300;DR B=50", Chart(Function(a) a.Button2))
        Assert.Equal("DR A,DR B", Sql(folder, Db, "SELECT group_concat(Name1) FROM Analysis"))
    End Sub

    <Fact>
    Public Sub InventoryPurchasesByItem()
        StartCloser()
        Dim folder As String = NewDataFolder()
        Dim ins As String = "INSERT INTO inventory (iname, pdate, amount) VALUES (?, ?, ?)"
        ' Amounts are inserted as text yet summed as numbers: GLOVES 100+50 gives 150. MASKS' 700
        ' from three years back is left out.
        Sql(folder, Db, ins, "GLOVES", Today.AddDays(-5), "100")
        Sql(folder, Db, ins, "MASKS", Today.AddDays(-4), "30")
        Sql(folder, Db, ins, "GLOVES", Today, "50")
        Sql(folder, Db, ins, "MASKS", Today.AddYears(-3), "700")
        Assert.Equal("GLOVES=150;MASKS=30", Chart(Function(a) a.Button6))
    End Sub
End Class
