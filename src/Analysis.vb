''' <summary>
''' Builds chart data for a report viewer. Each button click empties the dataset's Analysis table,
''' aggregates rows from the dpatient, dwork or inventory tables that were filled at load, and
''' writes one Analysis row per bar, with a label in name1 and a value in xseriesy1. The two monthly
''' views (Button1, Button3) cover the calendar year of today's date. The grouped views (Button4,
''' Button2, Button6) keep only rows dated between the two pickers and collect totals in fixed-size
''' parallel arrays, claiming slots in order of first appearance and marking free slots with a
''' sentinel string. After the rows are built, three text parameters RP1 to RP3 are set and the
''' viewer is shown and refreshed.
''' </summary>
Public Class Analysis

    ''' <summary>
    ''' Fills the four tables that the click handlers read from or write to, and the handlers
    ''' aggregate only the rows loaded here, so no button should run before this.
    ''' </summary>
    Private Sub Analysis_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.InventoryTableAdapter.Fill(Me.Dentalrecords2012DataSet.inventory)
        Me.DworkTableAdapter.Fill(Me.Dentalrecords2012DataSet.dwork)
        Me.DpatientTableAdapter.Fill(Me.Dentalrecords2012DataSet.dpatient)
        Me.AnalysisTableAdapter.Fill(Me.Dentalrecords2012DataSet.Analysis)

        ' Both pickers start at the current date and time; From steps back one year from the start
        ' of today, so the default range is the last twelve months with both end days whole. Opened
        ' on 15 March, From shows 15 March of the previous year.
        Me.DateTimePicker1.Value = DateAdd(DateInterval.Year, -1, Me.DateTimePicker1.Value.Date)

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim dv As System.Data.DataRowView
        ' tempcount is indexed by month number 1 to 12, and element 0 is declared but not used.
        Dim currentyear, yearmonth, tempcount(12) As Integer
        Dim rpl(3) As Microsoft.Reporting.WinForms.ReportParameter

        Me.DateTimePicker1.Visible = False
        Me.DateTimePicker2.Visible = False
        Me.Label1.Visible = False
        Me.Label2.Visible = False
        Me.Panel1.Visible = False

        currentyear = DateAndTime.Year(Today.Date)
        yearmonth = 1
        For i = 1 To 12 Step 1
            tempcount(i) = 0
        Next
        ' Deleting through the binding list marks the previous chart's rows as deleted, so only
        ' the twelve rows added below stay current; this handler does not save the deletion to the
        ' database.
        For Each dv In AnalysisBindingSource.List
            dv.Delete()
        Next
        For Each dv In DpatientBindingSource.List
            ' Only rows whose rdate falls in today's calendar year are counted; a row dated 10
            ' February of this year adds one to tempcount(2).
            If DateAndTime.Year(dv.Item("rdate")) = currentyear Then
                yearmonth = DateAndTime.Month(dv.Item("rdate"))
                tempcount(yearmonth) = tempcount(yearmonth) + 1
            End If
        Next
        ' A row is added for every month even when its count is zero, so the chart always runs
        ' January to December; MonthName with False gives the full, unabbreviated name.
        For i = 1 To 12 Step 1
            Dim productRow As System.Data.DataRow
            productRow = Me.Dentalrecords2012DataSet.Analysis.NewRow()
            productRow("name1") = MonthName(i, False)
            productRow("xseriesy1") = tempcount(i)
            Me.Dentalrecords2012DataSet.Analysis.Rows.Add(productRow)
        Next
        Me.AnalysisBindingSource.MoveFirst()
        ReDim rpl(3)
        rpl(0) = New Microsoft.Reporting.WinForms.ReportParameter("RP1", "New Patients for the Year - Month Wise Graph", False)
        rpl(1) = New Microsoft.Reporting.WinForms.ReportParameter("RP2", "Number of Patients", False)
        rpl(2) = New Microsoft.Reporting.WinForms.ReportParameter("RP3", "Months", False)
        ' Each parameter is passed on its own; the third constructor argument, False, keeps it out
        ' of the viewer's parameter prompt area.
        Me.ReportViewer1.LocalReport.SetParameters(rpl(0))
        Me.ReportViewer1.LocalReport.SetParameters(rpl(1))
        Me.ReportViewer1.LocalReport.SetParameters(rpl(2))
        ' Assigning the integer 1 to a Boolean property converts it to True.
        Me.ReportViewer1.Visible = 1

        ' Re-renders the report from the rebuilt Analysis rows and the new parameter values.
        Me.ReportViewer1.RefreshReport()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim dv As System.Data.DataRowView
        Dim currentyear, yearmonth, tempcount(12) As Integer
        Dim rpl(3) As Microsoft.Reporting.WinForms.ReportParameter

        Me.DateTimePicker1.Visible = False
        Me.DateTimePicker2.Visible = False
        Me.Label1.Visible = False
        Me.Label2.Visible = False
        Me.Panel1.Visible = False

        currentyear = DateAndTime.Year(Today.Date)
        yearmonth = 1
        For i = 1 To 12 Step 1
            tempcount(i) = 0
        Next
        For Each dv In AnalysisBindingSource.List
            dv.Delete()
        Next
        For Each dv In DworkBindingSource.List
            ' Null paid values are skipped; the others are added into an Integer, so a fractional
            ' amount is rounded when stored. With paid values of 500 and 750 in March,
            ' tempcount(3) becomes 1250.
            If DateAndTime.Year(dv.Item("wdate")) = currentyear Then
                yearmonth = DateAndTime.Month(dv.Item("wdate"))
                If IsDBNull(dv.Item("paid")) Then
                Else
                    tempcount(yearmonth) = tempcount(yearmonth) + dv.Item("paid")
                End If
            End If
        Next
        For i = 1 To 12 Step 1
            Dim productRow As System.Data.DataRow
            productRow = Me.Dentalrecords2012DataSet.Analysis.NewRow()
            productRow("name1") = MonthName(i, False)
            productRow("xseriesy1") = tempcount(i)
            Me.Dentalrecords2012DataSet.Analysis.Rows.Add(productRow)
        Next
        Me.AnalysisBindingSource.MoveFirst()
        ReDim rpl(3)
        rpl(0) = New Microsoft.Reporting.WinForms.ReportParameter("RP1", "Centre collection for the Year - Month Wise Graph", False)
        rpl(1) = New Microsoft.Reporting.WinForms.ReportParameter("RP2", "Collection Amount", False)
        rpl(2) = New Microsoft.Reporting.WinForms.ReportParameter("RP3", "Months", False)
        Me.ReportViewer1.LocalReport.SetParameters(rpl(0))
        Me.ReportViewer1.LocalReport.SetParameters(rpl(1))
        Me.ReportViewer1.LocalReport.SetParameters(rpl(2))
        Me.ReportViewer1.Visible = 1

        Me.ReportViewer1.RefreshReport()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Dim dv As System.Data.DataRowView
        Dim wtype, wname(100) As String
        Dim wtypeexists As Boolean
        Dim iname1, due, extra, wtcount(100), wtdue(100), wtextra(100) As Integer
        Dim rpl(3) As Microsoft.Reporting.WinForms.ReportParameter

        Me.DateTimePicker1.Visible = False
        Me.DateTimePicker2.Visible = False
        Me.Label1.Visible = False
        Me.Label2.Visible = False
        Me.Panel1.Visible = False

        ' Only slots 1 to 100 are set to the three-space marker; slot 0 stays Nothing, which
        ' matches neither a non-blank type nor the marker, so the first work type lands in slot 1
        ' and slot 0 is skipped on output because its totals stay zero.
        For i = 1 To 100 Step 1
            wname(i) = "   "
            wtdue(i) = 0
            wtextra(i) = 0
            wtcount(i) = 0
        Next

        For Each dv In AnalysisBindingSource.List
            dv.Delete()
        Next
        For Each dv In DworkBindingSource.List
            If IsDBNull(dv.Item("wtype")) Then
                wtype = "   "
            Else
                wtype = dv.Item("wtype")
            End If
            ' The lower bound is the start of DateTimePicker1's day and the upper bound is
            ' DateTimePicker2's full value including time of day; rows with a null or blank wtype
            ' are ignored.
            If (dv.Item("wdate") >= DateTimePicker1.Value.Date) And (dv.Item("wdate") <= DateTimePicker2.Value) And (Trim(wtype) <> "") Then
                wtypeexists = False
                ' Returns the first slot that already holds this type or is still free; because
                ' slots fill in order, reaching a free slot means the type is new. If slots 1 to
                ' 99 all hold other types, wtypeexists stays False and the row is dropped.
                For i = 0 To 99 Step 1
                    If wname(i) = wtype Or wname(i) = "   " Then
                        wtypeexists = True
                        iname1 = i
                        Exit For
                    End If
                Next

                If wtypeexists = True Then
                    If IsDBNull(dv.Item("due")) Then
                        due = 0
                    Else
                        due = dv.Item("due")
                    End If
                    ' wtcount sums the periods column, not the number of rows, and a null periods
                    ' value counts as zero.
                    If IsDBNull(dv.Item("periods")) Then
                        extra = 0
                    Else
                        extra = dv.Item("periods")
                    End If
                    wname(iname1) = wtype
                    wtdue(iname1) = wtdue(iname1) + due
                    wtcount(iname1) = wtcount(iname1) + extra
                End If
            End If
        Next
        ' Output stops at the first free slot. A type is charted only when both totals are
        ' positive, which also keeps the divisor above zero; the division is floating point, so
        ' 3000 due over 4 periods gives 750.
        For i = 0 To 99 Step 1
            If wname(i) = "   " Then
                Exit For
            Else
                If wtdue(i) > 0 And wtcount(i) > 0 Then
                    Dim productRow As System.Data.DataRow
                    productRow = Me.Dentalrecords2012DataSet.Analysis.NewRow()
                    productRow("name1") = wname(i)
                    productRow("xseriesy1") = wtdue(i) / wtcount(i)
                    Me.Dentalrecords2012DataSet.Analysis.Rows.Add(productRow)
                End If
            End If
        Next

        AnalysisBindingSource.MoveFirst()
        ReDim rpl(3)
        rpl(0) = New Microsoft.Reporting.WinForms.ReportParameter("RP1", "Per Working Period Analysis  - Work Type Wise Graph", False)
        rpl(1) = New Microsoft.Reporting.WinForms.ReportParameter("RP2", "Amount per Period", False)
        rpl(2) = New Microsoft.Reporting.WinForms.ReportParameter("RP3", "Work Types", False)
        ReportViewer1.LocalReport.SetParameters(rpl(0))
        ReportViewer1.LocalReport.SetParameters(rpl(1))
        ReportViewer1.LocalReport.SetParameters(rpl(2))
        ReportViewer1.Visible = 1

        ReportViewer1.RefreshReport()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim dv As System.Data.DataRowView
        Dim wtype, wname(10) As String
        Dim wtypeexists As Boolean
        Dim iname1, due, wtcount(10) As Integer
        Dim rpl(3) As Microsoft.Reporting.WinForms.ReportParameter

        Me.DateTimePicker1.Visible = False
        Me.DateTimePicker2.Visible = False
        Me.Label1.Visible = False
        Me.Label2.Visible = False
        Me.Panel1.Visible = False

        For Each dv In AnalysisBindingSource.List
            dv.Delete()
        Next
        ' UpdateAll writes the deletions to the database at once, so the stored Analysis table is
        ' cleared before the new rows are built.
        Me.Validate()
        TableAdapterManager.UpdateAll(Dentalrecords2012DataSet)

        ' Ten slots are available; the rows of an eleventh distinct operator find no slot and are
        ' dropped.
        For i = 0 To 9 Step 1
            wname(i) = "BLANK"
            wtcount(i) = 0
        Next

        For Each dv In DworkBindingSource.List
            If IsDBNull(dv.Item("operator")) Then
                wtype = "   "
            Else
                wtype = dv.Item("operator")
            End If
            ' Same date window as Button4: from the start of DateTimePicker1's day up to
            ' DateTimePicker2's exact value, and only rows with a non-blank operator.
            If (dv.Item("wdate") >= DateTimePicker1.Value.Date) And (dv.Item("wdate") <= DateTimePicker2.Value) And (Trim(wtype) <> "") Then
                wtypeexists = False
                For i = 0 To 9 Step 1
                    If wname(i) = wtype Or wname(i) = "BLANK" Then
                        wtypeexists = True
                        iname1 = i
                        Exit For
                    End If
                Next

                If wtypeexists = True Then
                    If IsDBNull(dv.Item("due")) Then
                        due = 0
                    Else
                        due = dv.Item("due")
                    End If
                    wname(iname1) = wtype
                    ' Due amounts are summed per operator; null due counts as zero, and operators
                    ' whose total is not positive are left off the chart below.
                    wtcount(iname1) = wtcount(iname1) + due
                End If
            End If
        Next
        For i = 0 To 9 Step 1
            If wname(i) = "BLANK" Then
                Exit For
            Else
                If wtcount(i) > 0 Then
                    Dim productRow As System.Data.DataRow
                    productRow = Me.Dentalrecords2012DataSet.Analysis.NewRow()
                    productRow("name1") = wname(i)
                    productRow("xseriesy1") = wtcount(i)
                    Me.Dentalrecords2012DataSet.Analysis.Rows.Add(productRow)
                End If
            End If
        Next
        ' Saves the newly added rows, so the stored Analysis table holds the same data as the
        ' chart.
        Me.Validate()
        TableAdapterManager.UpdateAll(Dentalrecords2012DataSet)

        AnalysisBindingSource.MoveFirst()
        ReDim rpl(3)
        rpl(0) = New Microsoft.Reporting.WinForms.ReportParameter("RP1", "Doctors Collections Graph", False)
        rpl(1) = New Microsoft.Reporting.WinForms.ReportParameter("RP2", "Amount", False)
        rpl(2) = New Microsoft.Reporting.WinForms.ReportParameter("RP3", "Doctors", False)
        ReportViewer1.LocalReport.SetParameters(rpl(0))
        ReportViewer1.LocalReport.SetParameters(rpl(1))
        ReportViewer1.LocalReport.SetParameters(rpl(2))
        ReportViewer1.Visible = 1

        ReportViewer1.RefreshReport()
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Dim dv As System.Data.DataRowView
        Dim wtype, wname(100) As String
        Dim wtypeexists As Boolean
        Dim iname1, due, wtcount(100) As Integer
        Dim rpl(3) As Microsoft.Reporting.WinForms.ReportParameter
        Me.DateTimePicker1.Visible = False
        Me.DateTimePicker2.Visible = False
        Me.Label1.Visible = False
        Me.Label2.Visible = False
        Me.Panel1.Visible = False
        For Each dv In AnalysisBindingSource.List
            dv.Delete()
        Next
        Me.Validate()
        TableAdapterManager.UpdateAll(Dentalrecords2012DataSet)
        ' Unlike Button4, all slots from 0 to 99 start as the sentinel, so the first item name
        ' goes into slot 0 and search and output both cover slots 0 to 99.
        For i = 0 To 99 Step 1
            wname(i) = "BLANK"
            wtcount(i) = 0
        Next
        For Each dv In InventoryBindingSource.List
            If IsDBNull(dv.Item("iname")) Then
                wtype = "   "
            Else
                wtype = dv.Item("iname")
            End If
            ' Purchases are filtered on pdate with the same window rule, and rows with a null or
            ' blank iname are ignored.
            If (dv.Item("pdate") >= DateTimePicker1.Value.Date) And (dv.Item("pdate") <= DateTimePicker2.Value) And (Trim(wtype) <> "") Then
                wtypeexists = False
                For i = 0 To 99 Step 1
                    If wname(i) = wtype Or wname(i) = "BLANK" Then
                        wtypeexists = True
                        iname1 = i
                        Exit For
                    End If
                Next

                If wtypeexists = True Then
                    If IsDBNull(dv.Item("amount")) Then
                        due = 0
                    Else
                        due = dv.Item("amount")
                    End If
                    wname(iname1) = wtype
                    ' Amounts are summed per item name, so two purchases of the same name for 400
                    ' and 600 give a single bar of 1000; a null amount adds nothing.
                    wtcount(iname1) = wtcount(iname1) + due
                End If
            End If
        Next
        For i = 0 To 99 Step 1
            If wname(i) = "BLANK" Then
                Exit For
            Else
                If wtcount(i) > 0 Then
                    Dim productRow As System.Data.DataRow
                    productRow = Me.Dentalrecords2012DataSet.Analysis.NewRow()
                    productRow("name1") = wname(i)
                    productRow("xseriesy1") = wtcount(i)
                    Me.Dentalrecords2012DataSet.Analysis.Rows.Add(productRow)
                End If
            End If
        Next
        Me.Validate()
        ' Saves the new rows; after this, the cursor moves to the first row and the parameters are
        ' set before the refresh.
        TableAdapterManager.UpdateAll(Dentalrecords2012DataSet)
        AnalysisBindingSource.MoveFirst()
        ReDim rpl(3)
        rpl(0) = New Microsoft.Reporting.WinForms.ReportParameter("RP1", "Inventory Items Purchase Graph", False)
        rpl(1) = New Microsoft.Reporting.WinForms.ReportParameter("RP2", "Amount", False)
        rpl(2) = New Microsoft.Reporting.WinForms.ReportParameter("RP3", "Items Purchased", False)
        ReportViewer1.LocalReport.SetParameters(rpl(0))
        ReportViewer1.LocalReport.SetParameters(rpl(1))
        ReportViewer1.LocalReport.SetParameters(rpl(2))
        ReportViewer1.Visible = 1

        ReportViewer1.RefreshReport()
    End Sub
End Class
