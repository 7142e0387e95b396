Imports WindowsApplication1
Imports WindowsApplication1.dentalrecords2012DataSetTableAdapters

' The query rules the screens rest on: birthdays by day and month, recalls by date, whole-day
' ranges, text matched without regard to case (as Jet does), one day's appointments.
Public Class QueryTests

    Private Const Db As String = "dentalrecords2012.mdb"
    Private Shared ReadOnly D1 As Date = #3/1/2026#
    Private Shared ReadOnly D2 As Date = #3/10/2026#

    Private Shared Function Names(ByVal bs As BindingSource, ByVal column As String) As String
        Return String.Join(",", bs.List.Cast(Of DataRowView)().Select(Function(v) CStr(v(column))))
    End Function

    ' birthday passes the day as text; a birthday in any year on that day and month is listed.
    <Fact>
    Public Sub BirthdayListMatchesDayAndMonthInAnyYear()
        StartCloser()
        Dim folder As String = NewDataFolder()
        Dim ins As String = "INSERT INTO dpatient (pname, birthdate) VALUES (?, ?)"
        Sql(folder, Db, ins, "ASHA", #3/5/1990 8:00:00 AM#)
        Sql(folder, Db, ins, "VIJAY", #3/6/1990#)
        Sql(folder, Db, ins, "RAVI", #5/3/1980#)
        Sql(folder, Db, ins, "MEERA", DBNull.Value)
        Dim g As greeting = Global.WindowsApplication1.My.MyProject.Forms.greeting
        g.Show()
        g.DateTimePicker1.Value = #3/5/2026 10:15:00 AM#
        g.Button1.PerformClick()
        Dim b As birthday = Global.WindowsApplication1.My.MyProject.Forms.birthday
        Assert.Equal("ASHA", Names(b.DpatientBindingSource, "pname"))
        b.Close()
        g.Close()
    End Sub

    ' Form4 saves the recall picker's value with the time of day it holds; recall asks for
    ' midnight of greeting's date (recall.vb), and the patient is still listed.
    <Fact>
    Public Sub RecallListIncludesRecallsSavedWithATimeOfDay()
        StartCloser()
        Dim folder As String = NewDataFolder()
        Dim ins As String = "INSERT INTO dpatient (pname, recall) VALUES (?, ?)"
        Sql(folder, Db, ins, "ASHA", D1.AddHours(10.25))
        Sql(folder, Db, ins, "VIJAY", D1)
        Sql(folder, Db, ins, "RAVI", D1.AddDays(1))
        Dim t As New dentalrecords2012DataSet.dpatientDataTable()
        Call New dpatientTableAdapter().FillByrecall(t, D1.AddHours(10.25).Date)
        Assert.Equal("ASHA,VIJAY", String.Join(",", t.Select(Function(r) r.pname)))
    End Sub

    ' Report ranges come from pickers holding a time of day (opwrep, Form11); inventory's from
    ' its own, set to midnight on load. Both end days count whole.
    <Fact>
    Public Sub RangesIncludeBothEndDays()
        StartCloser()
        Dim folder As String = NewDataFolder()
        Dim work As String = "INSERT INTO dwork (wdate, [operator], workdone) VALUES (?, ?, ?)"
        Sql(folder, Db, work, D1.AddDays(-1), "DR B", "B0")
        Sql(folder, Db, work, D1, "DR B", "B1")
        Sql(folder, Db, work, D2.AddHours(17), "DR B", "B2")
        Sql(folder, Db, work, D2.AddDays(1), "DR B", "B3")
        Sql(folder, Db, work, D1, "DR A", "A1")
        Dim w As New dentalrecords2012DataSet.dworkDataTable()
        Call New dworkTableAdapter().FillByopdate(w, "DR B", D1.AddHours(10.25), D2.AddHours(10.25))
        Assert.Equal("B1,B2", String.Join(",", w.Select(Function(r) r.workdone)))
        For Each fam In {Tuple.Create("RAO A", D1), Tuple.Create("RAO B", D2), Tuple.Create("RAO C", D2.AddDays(1)), Tuple.Create("IYER", D1)}
            Sql(folder, Db, "INSERT INTO dfamily (fname, rdate) VALUES (?, ?)", fam.Item1, fam.Item2)
        Next
        Dim f As New dentalrecords2012DataSet.dfamilyDataTable()
        Call New dfamilyTableAdapter().FillBydfilter(f, D1.AddHours(10.25), D2.AddHours(10.25), "%RAO%")
        Assert.Equal("RAO A,RAO B", String.Join(",", f.Select(Function(r) r.fname)))
        Dim ins As String = "INSERT INTO inventory (iname, [status], category, vendor, pdate) VALUES ('GLOVES', 'IN STOCK', 'EQUIPMENT', ?, ?)"
        Sql(folder, Db, ins, "ACME OLD", DateAdd(DateInterval.Year, -10, Today))
        Sql(folder, Db, ins, "ACME NEW", Today)
        Sql(folder, Db, ins, "ACME OLDER", DateAdd(DateInterval.Year, -10, Today).AddDays(-1))
        Sql(folder, Db, ins, "ZEN", Today)
        Dim inv As inventory = Global.WindowsApplication1.My.MyProject.Forms.inventory
        inv.Show()
        inv.TextBox1.Text = "acme"
        Assert.Equal("ACME OLD,ACME NEW", Names(inv.InventoryBindingSource, "vendor"))
        inv.Close()
    End Sub

    ' Family search matches part of the name in any case; a lab job typed "Delivered" is not pending.
    <Fact>
    Public Sub TextMatchesIgnoreCaseAsJetDoes()
        StartCloser()
        Dim folder As String = NewDataFolder()
        For Each n In {"SHARMA", "RAO", "Sharan"}
            Sql(folder, Db, "INSERT INTO dfamily (fname) VALUES (?)", n)
        Next
        Dim fam As family = Global.WindowsApplication1.My.MyProject.Forms.family
        fam.Show()
        fam.TextBox1.Text = "sha"
        Assert.Equal("SHARMA,Sharan", Names(fam.DfamilyBindingSource, "fname"))
        fam.Close()
        For Each s In {"DELIVERED", "Delivered", "SENT"}
            Sql(folder, Db, "INSERT INTO Labwork (lname, [status]) VALUES (?, ?)", "LAB " & s, s)
        Next
        Dim lp As labpending = Global.WindowsApplication1.My.MyProject.Forms.labpending
        lp.Show()
        Assert.Equal("LAB SENT", Names(lp.LabworkBindingSource, "lname"))
        lp.Close()
    End Sub

    <Fact>
    Public Sub AppointmentsForADayAreThatDaysOnly()
        StartCloser()
        Dim folder As String = NewDataFolder()
        For Each a In {Tuple.Create(D1.AddDays(-1), "A"), Tuple.Create(D1, "B"), Tuple.Create(D1, "C"), Tuple.Create(D1.AddDays(1), "D")}
            Sql(folder, "denappt.mdb", "INSERT INTO dappoint (adate, chair, pdetails) VALUES (?, 'C1', ?)", a.Item1, a.Item2)
        Next
        Dim t As New denapptDataSet.dappointDataTable()
        Call New denapptDataSetTableAdapters.dappointTableAdapter().FillBydate(t, D1)
        Assert.Equal("B,C", String.Join(",", t.Select(Function(r) r.pdetails)))
    End Sub
End Class
