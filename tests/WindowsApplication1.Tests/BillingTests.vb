Imports WindowsApplication1

' Billing, inventory, treatment plans and data files, as dpopen's tiles open them.
Public Class BillingTests

    ' A patient and the SMSdata row (invoice series A, counter 41, margins 0) the screens read.
    Private Function BillFolder() As String
        ' The first patient inserted into a fresh folder is the one the later queries find as
        ' pnumber 1, and the only one in ListBox1 unless a test adds more.
        Dim folder As String = NewDataFolder()
        Sql(folder, "dentalrecords2012.mdb", "INSERT INTO dpatient (pname) VALUES ('ASHA RAO')")
        ' Series A with counter 41 gives the next new invoice the number A\00042: the series, a
        ' backslash, then the counter plus one padded to five digits.
        Sql(folder, "dentalrecords2012.mdb", "UPDATE SMSdata SET clinicname = 'SMILE CLINIC', iseries = 'A', inumber = 41")
        Return folder
    End Function

    ' Opens Invoices, picks the patient and starts a new invoice with two amounts.
    Private Function NewInvoice() As Invoices
        ' My.Forms hands out a default instance; once that form is closed and disposed, the same
        ' expression yields a new one, which the first test relies on when it reopens Invoices.
        Dim f As Invoices = Global.WindowsApplication1.My.MyProject.Forms.Invoices
        f.Show()
        Pump()
        ' Index 0 picks ASHA RAO, and Button3 starts the new invoice. The amounts 1500 and 250
        ' make the 1750 total that the printing and words tests check.
        f.ListBox1.SelectedIndex = 0
        f.Button3.PerformClick()
        Type(f.Ihead01TextBox, "SCALING")
        Type(f.Amt01TextBox, "1500")
        Type(f.Amt02TextBox, "250")
        Return f
    End Function

    ' Types into a box as a user does: focus moves there, and on to the next box or button
    ' validates it, which writes the bound value back.

    ' Raises a control's protected On<Event> as a click or double-click by the user does.

    <Fact>
    Public Sub InvoiceIsSavedWithTheNextNumberOfTheSeriesAndOnlyAnAddBumpsTheCounter()
        StartCloser()
        Dim folder As String = BillFolder()
        ' An earlier invoice holding the current counter's number, A\00041, must survive the add
        ' untouched; the assert after the save checks its 900 is unchanged.
        Sql(folder, "dentalrecords2012.mdb", "INSERT INTO Invoice (pnumber, inumber, amt01) VALUES (1, 'A\00041', 900)")
        Dim f As Invoices = NewInvoice()
        Assert.Equal("A\00042", f.InumberTextBox.Text)
        ' Selecting the button first moves focus off Amt02TextBox, so it validates and writes 250
        ' into the bound row before the save runs.
        f.Button1.Select()
        f.Button1.PerformClick()
        Pump()
        Assert.Equal("A\00042", Sql(folder, "dentalrecords2012.mdb", "SELECT inumber FROM Invoice WHERE pnumber = 1 AND ihead01 = 'SCALING' AND amt02 = 250"))
        Assert.Equal(900L, Sql(folder, "dentalrecords2012.mdb", "SELECT amt01 FROM Invoice WHERE inumber = 'A\00041'"))
        ' Only the add moves the SMSdata counter from 41 to 42; the edit below must leave it
        ' there.
        Assert.Equal(42L, Sql(folder, "dentalrecords2012.mdb", "SELECT inumber FROM SMSdata"))
        Assert.Contains("Will Now Update Bill Counter", Messages)
        Assert.True(f.IsDisposed) ' closed, so the next opening rereads the counter
        f = Global.WindowsApplication1.My.MyProject.Forms.Invoices
        f.Show()
        Pump()
        ' On the reopened form, Button2 edits a stored invoice, and the change of amt01 to 1600
        ' lands on A\00041, not on the newly added row.
        f.Button2.PerformClick()
        Type(f.Amt01TextBox, "1600")
        Click(f.Button1)
        Assert.Equal(1600L, Sql(folder, "dentalrecords2012.mdb", "SELECT amt01 FROM Invoice WHERE inumber = 'A\00041'"))
        Assert.Equal(42L, Sql(folder, "dentalrecords2012.mdb", "SELECT inumber FROM SMSdata")) ' an edit takes no number
    End Sub

    <Fact>
    Public Sub BillHeadPickedWithTheMouseFillsTheHeadBox()
        StartCloser()
        Dim folder As String = BillFolder()
        Sql(folder, "dentalrecords2012.mdb", "INSERT INTO dmaster (mname, mtype) VALUES ('SCALING', 'WTYPE')")
        Dim f As Invoices = NewInvoice()
        ' Focus is put on the second head box so that the head picked from the list fills that
        ' box, not the first.
        f.Ihead02TextBox.Focus()
        Click(f.Button7)
        Assert.True(f.ListBox2.Visible)
        ' ListBox2 lists the dmaster rows of type WTYPE. After the double-click the head box is
        ' filled, and Button7's caption is back to its prompt text.
        Raise(f.ListBox2, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 5, 5, 0))
        Assert.Equal("SCALING", f.Ihead02TextBox.Text)
        Assert.Equal("Press Alt B for &Bill Heads", f.Button7.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub InvoiceTotalsItsAmountsInFiguresAndWords()
        StartCloser()
        BillFolder()
        Dim f As Invoices = NewInvoice()
        ' A non-numeric amount adds nothing: 1500 + 250 + "abc" totals 1750, shown with a leading
        ' space.
        f.Amt03TextBox.Text = "abc"
        Assert.Equal(" 1750", f.Label2.Text)
        Assert.Equal("Rs. One thousand, seven hundred fifty only.", f.Label3.Text)
        ' 1000000 + 250 = 1000250 is spelled "One million, two hundred fifty"; then -2000 + 250 =
        ' -1750 starts with "Minus".
        Type(f.Amt01TextBox, "1000000")
        Assert.Equal("Rs. One million, two hundred fifty only.", f.Label3.Text)
        Type(f.Amt01TextBox, "-2000")
        Assert.Equal("Rs. Minus one thousand, seven hundred fifty only.", f.Label3.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub PrintedInvoiceReachesThePdfPrinter()
        StartCloser()
        BillFolder()
        ' The time is taken a second before the print, so PrintedText looks for output from then
        ' on and does not miss a file stamped within the same second.
        Dim started As Date = Now.AddSeconds(-1)
        Dim f As Invoices = NewInvoice()
        f.Button6.Select()
        f.Button6.PerformClick()
        Dim text As String = PrintedText(started)
        f.Close()
        Assert.Contains("SMILE CLINIC", text)
        Assert.Contains("A\00042", text)
        Assert.Contains("SCALING", text)
        Assert.Contains("Rs. One thousand, seven hundred fifty only.", text)
    End Sub

    <Fact>
    Public Sub InventoryEntryIsSavedAndFilteredByVendor()
        StartCloser()
        Dim folder As String = NewDataFolder()
        ' The ACME row exists before the form opens; the second assert shows that adding GLOVES
        ' leaves it as it was.
        Sql(folder, "dentalrecords2012.mdb", "INSERT INTO inventory (iname, vendor, pdate, ldate, units, status, category) VALUES ('BURS', 'ACME', ?, ?, 5, 'IN STOCK', 'EQUIPMENT')", Today, Today)
        Dim f As inventory = Global.WindowsApplication1.My.MyProject.Forms.inventory
        f.Show()
        Pump()
        f.Button3.PerformClick()
        Type(f.ComboBox1, "GLOVES")
        Type(f.VendorTextBox, "DENTO SUPPLIES")
        Type(f.UnitsTextBox, "12")
        Type(f.AmountTextBox, "600")
        f.Button1.Select()
        f.Button1.PerformClick()
        ' The new row has category EQUIPMENT even though no category was typed.
        Assert.Equal(1L, Sql(folder, "dentalrecords2012.mdb", "SELECT COUNT(*) FROM inventory WHERE iname = 'GLOVES' AND vendor = 'DENTO SUPPLIES' AND units = 12 AND category = 'EQUIPMENT'"))
        Assert.Equal("BURS", Sql(folder, "dentalrecords2012.mdb", "SELECT iname FROM inventory WHERE vendor = 'ACME'"))
        ' Typing in TextBox1 filters the inventory on vendor text: "DENTO" matches DENTO SUPPLIES
        ' only, and "XYZ" empties the binding source.
        f.TextBox1.Text = "DENTO"
        Assert.Equal(1, f.InventoryBindingSource.Count)
        Assert.Equal("GLOVES", f.Dentalrecords2012DataSet.inventory(0).iname)
        f.TextBox1.Text = "XYZ"
        Assert.Equal(0, f.InventoryBindingSource.Count)
        f.Close()
    End Sub

    <Fact>
    Public Sub TreatmentPlanIsSavedForThePickedPatient()
        StartCloser()
        Dim folder As String = BillFolder()
        ' VIJAY K is pnumber 2 and list index 1, and already has a plan from a week ago.
        Sql(folder, "dentalrecords2012.mdb", "INSERT INTO dpatient (pname) VALUES ('VIJAY K')")
        Sql(folder, "dentalrecords2012.mdb", "INSERT INTO trplan (tdate, pnumber, [plan]) VALUES (?, 2, 'Scaling')", Today.AddDays(-7))
        Dim f As trplan = Global.WindowsApplication1.My.MyProject.Forms.trplan
        f.Show()
        Pump()
        f.ListBox1.SelectedIndex = 1
        f.BindingNavigatorAddNewItem.PerformClick()
        Pump()
        Type(f.RichTextBox1, "RCT 36, crown")
        f.TrplanBindingNavigatorSaveItem.PerformClick()
        Assert.Equal(2L, Sql(folder, "dentalrecords2012.mdb", "SELECT pnumber FROM trplan WHERE [plan] = 'RCT 36, crown'"))
        ' Two plans for pnumber 2 show that the save added a row rather than overwriting the older
        ' plan.
        Assert.Equal(2L, Sql(folder, "dentalrecords2012.mdb", "SELECT COUNT(*) FROM trplan WHERE pnumber = 2"))
        f.Close()
    End Sub

    <Fact>
    Public Sub AcquiredFileLandsInThePatientsFolderAndKeepsItsKeyword()
        StartCloser()
        Dim folder As String = NewDataFolder()
        ' A uniquely named temporary folder keeps test runs from sharing scans. The DPATH row in
        ' dmaster points the program at it, and the KEYWO row supplies the keyword list.
        Dim dpath As String = Path.Combine(Path.GetTempPath(), "dp" & Guid.NewGuid().ToString("N").Substring(0, 6))
        Dim source As String = Path.Combine(dpath, "scans")
        Directory.CreateDirectory(source)
        Using b As New Drawing.Bitmap(40, 30)
            b.Save(Path.Combine(source, "a.jpg"), Drawing.Imaging.ImageFormat.Jpeg)
        End Using
        Sql(folder, "dentalrecords2012.mdb", "INSERT INTO dpatient (pname) VALUES ('ASHA RAO')")
        Sql(folder, "dentalrecords2012.mdb", "INSERT INTO dmaster (mname, mtype) VALUES (?, 'DPATH')", dpath)
        Sql(folder, "dentalrecords2012.mdb", "INSERT INTO dmaster (mname, mtype) VALUES ('CARIES', 'KEYWO')")
        Dim f As addfiles = Global.WindowsApplication1.My.MyProject.Forms.addfiles
        f.Show()
        Pump()
        ' acquirefile is a dialog of addfiles' Button4; here it is shown plainly so the closer
        ' leaves it open; the folder dialog is answered with OK on the path set.
        Dim a As acquirefile = Global.WindowsApplication1.My.MyProject.Forms.acquirefile
        a.Show()
        ' A cancelled folder dialog leaves no source chosen, so loading asks for one.
        Answer = DialogResult.Cancel
        ' Button1 opens the folder dialog, which the set Answer closes, and Button2 loads a file
        ' from the chosen source.
        a.Button1.PerformClick()
        a.Button2.PerformClick()
        Assert.Contains("Please select a Data path before selecting a file", Messages)
        a.FolderBrowserDialog1.SelectedPath = source
        Answer = DialogResult.OK
        a.Button1.PerformClick()
        a.Button2.PerformClick()
        Assert.NotNull(a.PictureBox1.Image)
        ' Button3 stores the loaded file, copied into dpics under the patient's name, as the
        ' File.Exists assert shows.
        a.Button3.PerformClick()
        a.Close()
        Assert.True(File.Exists(Path.Combine(dpath, "dpics", "ASHA RAO", "a.jpg")))
        ' Switching the radio buttons away and back makes addfiles reload its pictures, so the
        ' newly stored file shows.
        f.RadioButton2.Checked = True
        f.RadioButton1.Checked = True
        Assert.NotNull(f.PictureBox1.Image)
        Raise(f.PictureBox1, "OnClick", EventArgs.Empty)
        Dim s As singledf = Global.WindowsApplication1.My.MyProject.Forms.singledf
        s.ListBox2.SelectedIndex = 0
        ' Double-clicking a keyword in singledf saves it to the ddigital row of pnumber 1 and adds
        ' it to ListBox1.
        Raise(s.ListBox2, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 5, 5, 0))
        Assert.Equal("CARIES", Sql(folder, "dentalrecords2012.mdb", "SELECT keyword FROM ddigital WHERE pnumber = 1"))
        Assert.Contains(CObj("CARIES"), s.ListBox1.Items.Cast(Of Object)())
        s.Close()
        f.TextBox3.Text = "CARIES"
        ' SEARCH with keyword CARIES finds the tagged file.
        f.Button3.PerformClick()
        Assert.NotNull(f.PictureBox1.Image)
        ' Searching all patients needs no patient picked.
        f.TextBox1.Text = "NOBODY"
        f.Button3.PerformClick()
        Assert.NotNull(f.PictureBox1.Image)
        ' With the filter box empty SEARCH lists the top of the files folder.
        f.TextBox3.Text = ""
        f.Button3.PerformClick()
        Assert.Null(f.PictureBox1.Image)
        f.Close()
    End Sub
End Class
