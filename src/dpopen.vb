''' <summary>
''' Main menu form that, on load, asks for a data folder, points the two runtime connection strings
''' in My.Settings at the Access files in it, and lists the patients matched for today's day and
''' month. The names are joined into Label2, which Timer1 rotates one character per tick so they
''' scroll as a marquee. Load is handled by two separate handlers, so the timer starts even when the
''' folder choice is cancelled. Each remaining button opens another form.
''' </summary>
Public Class dpopen

    Private Sub dpopen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FolderBrowserDialog1.ShowNewFolderButton = False
        ' On cancel or an empty path, the connection settings, title and patient list are left as
        ' they were.
        If FolderBrowserDialog1.ShowDialog() <> DialogResult.OK OrElse FolderBrowserDialog1.SelectedPath = "" Then
            Exit Sub
        End If
        Dim dpath As String = FolderBrowserDialog1.SelectedPath
        Label1.Text = "Selected Data Path is " & dpath.ToString

        ' Both database files must sit directly in the chosen folder. Trim removes stray spaces
        ' before the file name is appended, so "C:\data " becomes "C:\data\dentalrecords2012.mdb".
        ' These settings are written before the fill below runs.
        My.Settings.runtimeconnectionstring = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Trim(dpath) & "\dentalrecords2012.mdb"
        My.Settings.runtimeconnectionstring1 = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Trim(dpath) & "\denappt.mdb"
        Me.Text = Trim(Me.Text) & "       Data Path : " & dpath

        ' FillBybd takes the day first and the month second, so on 5 March it receives 5 and 3.
        Dim x As Integer = Date.Now.Month
        Dim z As Integer = Date.Now.Day
        Me.DpatientTableAdapter.FillBybd(Me.Dentalrecords2012DataSet.dpatient, z, x)
        ' Reads the binding source's list rather than the table, so any filter or sort on
        ' DpatientBindingSource decides which names appear and in what order.
        For Each dr As DataRowView In Me.DpatientBindingSource.List
            ' Each name gets a trailing comma, so patients A and B add "A,B," to the existing
            ' text.
            Label2.Text = Label2.Text & dr.Item("pname") & ","
        Next
        ' The separator marks where the scrolling list wraps back to its start. It is appended
        ' even when no patient matched.
        Label2.Text = Label2.Text & " ---  "
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' Show opens the form through its default instance without blocking, so this menu stays
        ' usable. Every button handler below follows this pattern.
        importdata.Show()
    End Sub

    ''' <summary>
    ''' Moves the first character to the end, so "abc" becomes "bca". An empty string would throw,
    ''' but Label2 starts as " " and load only adds to it.
    ''' </summary>
    Function MarqueeLeft(ByVal Text As String)
        Return Text.Remove(0, 1) + Text(0)
    End Function

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' One character moves per tick, so a 12-character label returns to its starting text after
        ' 12 ticks.
        Label2.Text = MarqueeLeft(Label2.Text)
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Because this is its own Load handler, scrolling runs even if dpopen_Load exits early at
        ' the folder prompt.
        Timer1.Start()
    End Sub

    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        inventory.Show()
    End Sub

    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        Invoices.Show()
    End Sub

    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        Analysis.Show()
    End Sub

    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        reports.Show()
    End Sub

    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        Form4.Show()
    End Sub

    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        dwdone.Show()
    End Sub

    Private Sub Button36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button36.Click
        dchartnew.Show()
    End Sub

    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click
        trplan.Show()
    End Sub

    Private Sub Button35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button35.Click
        addfiles.Show()
    End Sub

    Private Sub Button34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button34.Click
        utilmaster.Show()
    End Sub

    Private Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button33.Click
        rxmaster.Show()
    End Sub

    Private Sub Button32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button32.Click
        medhelp.Show()
    End Sub

    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click
        labwork.Show()
    End Sub

    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        family.Show()
    End Sub

    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        dayappt.Show()
    End Sub

    Private Sub Button37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button37.Click
        aslots.Show()
    End Sub

    Private Sub Button38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button38.Click
        docmaster.Show()
    End Sub

    Private Sub Button41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button41.Click
        SMSinfo.Show()
    End Sub

    Private Sub Button39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button39.Click
        geninfo.Show()
    End Sub

    Private Sub Button40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button40.Click
        greeting.Show()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' This is a different form from importdata, which Button9 opens.
        importdatagok.Show()
    End Sub
End Class
