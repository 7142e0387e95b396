Imports WindowsApplication1

' Work Done (dwdone) and the dental chart: dchartnew from dpopen's "Charting" tile, dispchart
' from dwdone. The chart symbols are files under <folder>/dch; here "NO" is 1 pixel wide and
' every other code 2, so a tooth's image tells which code it shows.
Public Class ChartTests

    ''' <summary>
    ''' Database file that this class's Sql calls use, except the operator insert, which goes to the
    ''' appointment database.
    ''' </summary>
    Private Const Db As String = "dentalrecords2012.mdb"
    ''' <summary>
    ''' These are the 26 chart codes that get symbol files. "NO" is the only code drawn 1 pixel
    ''' wide, so an image width of 1 means a tooth shows no finding and 2 means it shows one.
    ''' </summary>
    Private Shared ReadOnly Codes() As String = {"NO", "AB", "CO", "MO", "DO", "EX", "RC", "OF", "MF", "DF", "CR", "PO", "PA", "IM", "AF", "IC", "TC", "RP", "VE", "RQ", "RT", "RN", "MD", "ZF", "PT", "RK"}

    ''' <summary>
    ''' Writes 1,664 bitmaps: 26 codes, 32 permanent teeth (quadrants 1 to 4, positions 1 to 8) and
    ''' two names per tooth. For example, code CO on tooth 46 gives "CO46.bmp" and "CO46O.bmp".
    ''' </summary>
    Private Shared Sub MakeSymbols(ByVal folder As String)
        ' CreateDirectory does not fail when the folder already exists, so the tests can call
        ' MakeSymbols on any folder.
        Directory.CreateDirectory(Path.Combine(folder, "dch"))
        For Each c In Codes
            ' One bitmap per code is saved under all of that code's names. Its width is the only
            ' thing the assertions read back.
            Using b As New System.Drawing.Bitmap(If(c = "NO", 1, 2), 1)
                For Each t In {11, 12, 13, 14, 15, 16, 17, 18, 21, 22, 23, 24, 25, 26, 27, 28, 31, 32, 33, 34, 35, 36, 37, 38, 41, 42, 43, 44, 45, 46, 47, 48}
                    b.Save(Path.Combine(folder, "dch", c & t & ".bmp"))
                    ' The second name adds a trailing "O" and uses the same bitmap. Whichever of
                    ' the two names the chart loads, the width is the same.
                    b.Save(Path.Combine(folder, "dch", c & t & "O.bmp"))
                Next
            End Using
        Next
    End Sub

    ' dpopen started on the folder (its dialog answered OK on the path set beforehand).

    ' dpopen's "Charting" tile, with the symbols in the folder dpopen is started on.
    Private Shared Function Charting(ByVal folder As String) As dchartnew
        ' The symbols are written before the tile is clicked, because the width assertions run as
        ' soon as the chart form is open.
        MakeSymbols(folder)
        ' Button36 is the menu's Charting tile. Pump lets the chart form finish opening before it
        ' is returned.
        MainMenu(folder).Button36.PerformClick()
        Pump()
        ' Returns the My.Forms default instance, which is the same form the tile showed, so the
        ' test reads the live screen.
        Return Global.WindowsApplication1.My.MyProject.Forms.dchartnew
    End Function

    ' A new data folder with these patients (IDs 1, 2, ...). Patient Data binds their dates to
    ' pickers, so they have them as Form4 saves them.
    Private Shared Function PatientsFolder(ByVal ParamArray names() As String) As String
        ' Each test starts from a new data folder, so the patient IDs begin at 1 in the order the
        ' names are passed.
        Dim folder As String = NewDataFolder()
        For Each n In names
            ' All four dates are set to today, so every date column the screens bind to has a
            ' value.
            Sql(folder, Db, "INSERT INTO dpatient (pname, rdate, birthdate, recall, lvisit) VALUES (?, ?, ?, ?, ?)", n, Today, Today, Today, Today)
        Next
        Return folder
    End Function

    ''' <summary>
    ''' days is an offset from today: -40 records the code as charted 40 days ago. This lets the
    ''' date tests put rows before or after the day they view.
    ''' </summary>
    Private Shared Sub Charted(ByVal folder As String, ByVal pnumber As Integer, ByVal tooth As String, ByVal code As String, ByVal days As Integer)
        Sql(folder, Db, "INSERT INTO chart (Pnumber, Tooth, cdate, ccode) VALUES (?, ?, ?, ?)", pnumber, tooth, Today.AddDays(days), code)
    End Sub

    ' A symbol dropped on a tooth, raised through the tooth button as a drag would.
    Private Shared Sub Drop(ByVal tooth As Control, ByVal code As String)
        ' The drag data carries the code as text, at position 0,0 with no keys held, and both the
        ' allowed and chosen effect are Copy.
        Dim e As New DragEventArgs(New DataObject(DataFormats.Text, code), 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy)
        ' OnDragDrop is protected on Control, so it is called through reflection. This raises the
        ' button's DragDrop event, and the form's own handler runs as it would for a real drop.
        GetType(Control).GetMethod("OnDragDrop", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(tooth, {e})
        ' Pump lets anything the drop handler queued finish before the test reads images or the
        ' database.
        Pump()
    End Sub

    ' Typed into a box as a user does: focus moves there, and leaving it later writes the value.

    <Fact>
    Public Sub WorkDoneRecordsWorkForAPatientPrintsItsRxAndPatientDataTotalsIt()
        StartCloser()
        Dim folder As String = PatientsFolder("ASHA RAO")
        ' These two master rows become the only choices typed into ComboBox1 and ComboBox2. The
        ' operator comes from the appointment database's opname table for ComboBox3.
        Sql(folder, Db, "INSERT INTO dmaster (mname, mtype) VALUES ('FILLING', 'WTYPE')")
        Sql(folder, Db, "INSERT INTO rxtypes (rxname, rxdescription) VALUES ('PAIN', 'Tab. 500mg twice a day')")
        Sql(folder, "denappt.mdb", "INSERT INTO opname (opname) VALUES ('DR MEHTA')")
        Dim f As dwdone = Global.WindowsApplication1.My.MyProject.Forms.dwdone
        f.Show()
        Pump()
        ' Typing "ASHA" narrows ListBox1 to the one matching patient. Selecting entry 0 loads her,
        ' as the PnameTextBox check confirms.
        f.TextBox1.Text = "ASHA"
        f.ListBox1.SelectedIndex = 0
        Assert.Equal("ASHA RAO", f.PnameTextBox.Text)
        f.Button1.PerformClick()
        Type(f.ComboBox1, "FILLING")
        Type(f.ComboBox3, "DR MEHTA")
        Type(f.WorkdoneTextBox, "36 composite")
        Type(f.DueTextBox, "500")
        Type(f.PaidTextBox, "200")
        Type(f.ComboBox2, "PAIN")
        ' Focus moves to Button2 before the click, so ComboBox2 is left and "PAIN" is written
        ' before Label10 is checked.
        f.Button2.Focus()
        f.Button2.PerformClick()
        ' Label10 shows the description stored in rxtypes for the chosen rxname.
        Assert.Equal("Tab. 500mg twice a day", f.Label10.Text)
        ' The start time is taken one second early, so printed output produced during Button6
        ' counts as newer than it.
        Dim started As Date = Now.AddSeconds(-1)
        f.Button6.PerformClick()
        Dim rx As String = PrintedText(started)
        Assert.Contains("ASHA RAO", rx)
        Assert.Contains("Tab. 500mg twice a day", rx)
        ' A single row must match every typed value. The patient number comes from IDTextBox, and
        ' wdate must be today.
        Assert.Equal(CLng(1), Sql(folder, Db, "SELECT COUNT(*) FROM dwork WHERE pnumber = ? AND wtype = 'FILLING' AND [operator] = 'DR MEHTA' AND due = 500 AND paid = 200 AND rxname = 'PAIN' AND wdate = ?", CInt(f.IDTextBox.Text), Today))
        Dim p As Form4 = Global.WindowsApplication1.My.MyProject.Forms.Form4
        p.Show()
        Pump()
        ' Button6 on Patient Data totals the work rows: due 500 minus paid 200 gives the balance "
        ' 300", with a leading space.
        p.Button6.PerformClick()
        Assert.Equal(" 300", p.TextBox1.Text)
        p.Close()
        f.Close()
        ' Closing must dispose the form even with a work row on screen. The next My.Forms access
        ' then builds a new instance.
        Assert.True(f.IsDisposed, "Work Done closes with a work row shown")
        f = Global.WindowsApplication1.My.MyProject.Forms.dwdone
        f.Show()
        Pump()
        ' Selecting the patient again and clicking Button3 removes the only work row, so dwork
        ' ends up empty.
        f.ListBox1.SelectedIndex = 0
        f.Button3.PerformClick()
        Assert.Equal(CLng(0), Sql(folder, Db, "SELECT COUNT(*) FROM dwork"))
        f.Close()
    End Sub

    <Fact>
    Public Sub ChartingAToothSavesARowAndNormalClearsItOnlyAfterYes()
        StartCloser()
        Dim folder As String = PatientsFolder("ASHA RAO")
        ' Tooth 11 starts with an EX row from 40 days ago, so it opens with a 2-pixel symbol.
        Charted(folder, 1, "11", "EX", -40)
        Dim f As dchartnew = Charting(folder)
        Assert.True(f.Visible)
        ' Buttond03 and Button11 must both show a code other than NO as soon as the chart opens.
        Assert.Equal(2, f.Buttond03.BackgroundImage.Width)
        Assert.Equal(2, f.Button11.BackgroundImage.Width)
        ' A drop updates both Button46 and Button046, and it writes a chart row for patient 1
        ' dated today.
        Drop(f.Button46, "CO")
        Assert.Equal(2, f.Button46.BackgroundImage.Width)
        Assert.Equal(2, f.Button046.BackgroundImage.Width)
        Assert.Equal(CLng(1), Sql(folder, Db, "SELECT COUNT(*) FROM chart WHERE Pnumber = 1 AND Tooth = '46' AND ccode = 'CO' AND cdate = ?", Today))
        ' Dropping NO asks for confirmation first. Answered No, tooth 11 keeps its symbol and both
        ' chart rows stay.
        Answer = DialogResult.No
        Drop(f.Button11, "NO")
        Assert.Equal(2, f.Button11.BackgroundImage.Width)
        Assert.Equal(CLng(2), Sql(folder, Db, "SELECT COUNT(*) FROM chart"))
        ' Answered Yes, NO clears the tooth: its image becomes the 1-pixel symbol and its chart
        ' row is deleted, leaving only tooth 46's row.
        Answer = DialogResult.Yes
        Drop(f.Button11, "NO")
        Assert.Equal(1, f.Button11.BackgroundImage.Width)
        Assert.Equal(CLng(0), Sql(folder, Db, "SELECT COUNT(*) FROM chart WHERE Tooth = '11'"))
        ' TextBox5 shows the patient number with a leading space.
        Assert.Equal(" 1", f.TextBox5.Text)
        f.Close()
        ' Charting opened the main menu, so it is closed here as well.
        Global.WindowsApplication1.My.MyProject.Forms.dpopen.Close()
    End Sub

    <Fact>
    Public Sub ChartAsOfAnEarlierDateShowsOnlyWhatWasChartedByThen()
        StartCloser()
        ' Both chart rows belong to patient 2, dated 10 days and 2 days ago. Patient 1 has none.
        Dim folder As String = PatientsFolder("ASHA RAO", "VIJAY K")
        Charted(folder, 2, "21", "CO", -10)
        Charted(folder, 2, "36", "RC", -2)
        Dim f As dchartnew = Charting(folder)
        ' Index 1 is the second patient, VIJAY K, as TextBox5's " 2" confirms.
        f.ListBox1.SelectedIndex = 1
        Assert.Equal(" 2", f.TextBox5.Text)
        Assert.Equal(2, f.Button36.BackgroundImage.Width)
        ' Viewing as of 5 days ago, tooth 21 (charted 10 days ago) still shows CO. Tooth 36
        ' (charted 2 days ago) falls back to NO.
        f.DateTimePicker1.Value = Today.AddDays(-5)
        Assert.Equal(2, f.Button21.BackgroundImage.Width)
        Assert.Equal(1, f.Button36.BackgroundImage.Width)
        ' After six clicks on Button57, the viewed date must be earlier than day -10, so tooth 21
        ' also reverts to NO.
        For i As Integer = 1 To 6
            f.Button57.PerformClick()
        Next
        Assert.Equal(1, f.Button21.BackgroundImage.Width)
        f.Close()
        Global.WindowsApplication1.My.MyProject.Forms.dpopen.Close()
    End Sub

    <Fact>
    Public Sub WorkDoneShowsThePatientsChartAndPlans()
        StartCloser()
        Dim folder As String = PatientsFolder("ASHA RAO", "VIJAY K")
        ' The symbols go to a separate temp folder named with 8 hex characters of a GUID.
        ' dispchart can only find them through the DPATH master inserted next.
        Dim dpath As String = Path.Combine(Path.GetTempPath(), "dc" & Guid.NewGuid().ToString("N").Substring(0, 8))
        MakeSymbols(dpath)
        Sql(folder, Db, "INSERT INTO dmaster (mname, mtype) VALUES (?, 'DPATH')", dpath)
        ' Both rows are 3 days old, but tooth 14 belongs to patient 2 and tooth 15 to patient 1.
        ' Only the selected patient's tooth may show a symbol.
        Charted(folder, 2, "14", "EX", -3)
        Charted(folder, 1, "15", "EX", -3)
        ' A treatment plan exists only for patient 2, and Button5 must show it.
        Sql(folder, Db, "INSERT INTO trplan (pnumber, [plan]) VALUES (2, 'RCT 36 then crown')")
        Dim f As dwdone = Global.WindowsApplication1.My.MyProject.Forms.dwdone
        f.Show()
        Pump()
        f.TextBox1.Text = "VIJAY"
        f.ListBox1.SelectedIndex = 0
        ' Button4 opens the chart display for the selected patient. Pump lets it finish loading.
        f.Button4.PerformClick()
        Pump()
        Dim d As dispchart = Global.WindowsApplication1.My.MyProject.Forms.dispchart
        Assert.Equal("VIJAY K", d.PnameTextBox.Text)
        Assert.Equal(2, d.Button14.BackgroundImage.Width)
        Assert.Equal(2, d.Button014.BackgroundImage.Width)
        ' Tooth 15 has a row only for the other patient, so its button must have no image or one
        ' other than the 2-pixel symbol.
        Assert.NotEqual(2, If(d.Button15.BackgroundImage Is Nothing, 0, d.Button15.BackgroundImage.Width))
        Raise(d.Label3, "OnClick", EventArgs.Empty) ' to the day tooth 14 was charted
        Raise(d.Label3, "OnClick", EventArgs.Empty) ' to before it
        ' After two steps back the date is before tooth 14's row, so both of its buttons show NO.
        Assert.Equal(1, d.Button14.BackgroundImage.Width)
        Assert.Equal(1, d.Button014.BackgroundImage.Width)
        d.Close()
        ' Button5 opens the plan viewer. Its Button5 caption carries the patient name, and its
        ' dataset holds that patient's plan row.
        f.Button5.PerformClick()
        Dim v As vtrplan = Global.WindowsApplication1.My.MyProject.Forms.vtrplan
        Assert.Equal("VIJAY K", v.Button5.Text)
        Assert.Equal("RCT 36 then crown", v.Dentalrecords2012DataSet.trplan(0).plan)
        v.Close()
        f.Close()
    End Sub
End Class
