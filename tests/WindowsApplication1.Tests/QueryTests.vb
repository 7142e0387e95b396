Imports WindowsApplication1

' The query rules the screens rest on: recalls by date, inventory's range ends, text compared
' without regard to case (as Jet does), one day's appointments.
Public Class QueryTests

    Private Const Db As String = "dentalrecords2012.mdb"
    Private Shared ReadOnly D1 As Date = #3/1/2026#

    Private Shared Function Names(ByVal bs As BindingSource, ByVal column As String) As String
        Return String.Join(",", bs.List.Cast(Of DataRowView)().Select(Function(v) CStr(v(column))))
    End Function

    ' A recall stored with a time of day (a picker's value, or imported as is by importdata.vb:212)
    ' is listed for its day: recall asks for midnight of greeting's date (recall.vb).
    <Fact>
    Public Sub RecallListIncludesRecallsSavedWithATimeOfDay()
        StartCloser()
        Dim folder As String = NewDataFolder()
        Dim ins As String = "INSERT INTO dpatient (pname, recall) VALUES (?, ?)"
        Sql(folder, Db, ins, "ASHA", D1.AddHours(10.25))
        Sql(folder, Db, ins, "VIJAY", D1)
        Sql(folder, Db, ins, "RAVI", D1.AddDays(1))
        Dim t As New dentalrecords2012DataSet.dpatientDataTable()
        Call New dentalrecords2012DataSetTableAdapters.dpatientTableAdapter().FillByrecall(t, D1)
        Assert.Equal("ASHA,VIJAY", String.Join(",", t.Select(Function(r) r.pname)))
    End Sub

    ' inventory's range runs from midnight ten years back to midnight today (set on load); both
    ' end days are kept. The vendor pattern matches in any case.
    <Fact>
    Public Sub InventoryRangeKeepsBothEndDays()
        StartCloser()
        Dim folder As String = NewDataFolder()
        ' Rows as the screen saves them: on Mono a row without a last date or units keeps the form
        ' from showing it and from closing.
        Dim ins As String = "INSERT INTO inventory (iname, units, [status], category, vendor, pdate, ldate) VALUES ('GLOVES', 1, 'IN STOCK', 'EQUIPMENT', ?, ?, ?)"
        Dim tenYears As Date = DateAdd(DateInterval.Year, -10, Today)
        For Each r In {Tuple.Create("ACME OLD", tenYears), Tuple.Create("ACME NEW", Today), Tuple.Create("ACME OLDER", tenYears.AddDays(-1)), Tuple.Create("ZEN", Today)}
            Sql(folder, Db, ins, r.Item1, r.Item2, Today)
        Next
        Dim inv As inventory = Global.WindowsApplication1.My.MyProject.Forms.inventory
        inv.Show()
        inv.TextBox1.Text = "acme"
        Assert.Equal("ACME OLD,ACME NEW", Names(inv.InventoryBindingSource, "vendor"))
        inv.Close()
    End Sub

    ' Jet compares text without regard to case: a lab job typed "Delivered" is not pending.
    <Fact>
    Public Sub DeliveredInAnyCaseIsNotPending()
        StartCloser()
        Dim folder As String = NewDataFolder()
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
