Imports WindowsApplication1

' The lab master's edit and delete (addlab, from labwork), General Information closing, and the
' raw chart grid (Form2, which nothing opens).
Public Class GridTests

    ''' <summary>
    ''' The two labs get IDs 1 and 2. labwork's Button3 opens the lab master screen.
    ''' </summary>
    <Fact>
    Public Sub LabIsEditedAndDeletedInTheLabMaster()
        StartCloser()
        Dim folder As String = NewDataFolder()
        Sql(folder, "dentalrecords2012.mdb", "INSERT INTO labmaster (lname) VALUES ('CERA LAB')")
        Sql(folder, "dentalrecords2012.mdb", "INSERT INTO labmaster (lname) VALUES ('SMILE LAB')")
        Dim f As labwork = Global.WindowsApplication1.My.MyProject.Forms.labwork
        f.Show()
        Pump()
        f.Button3.PerformClick()
        Dim a As addlab = Global.WindowsApplication1.My.MyProject.Forms.addlab
        ' Button2 switches addlab to editing. Each box is selected before its text is set, and
        ' Button1 before its click, so every value is written before the save.
        a.Button2.PerformClick()
        a.LnameTextBox.Select()
        a.LnameTextBox.Text = "CERA LABS"
        a.LcityTextBox.Select()
        a.LcityTextBox.Text = "PUNE"
        a.Button1.Select()
        a.Button1.PerformClick()
        Assert.Equal("CERA LABS|PUNE", Sql(folder, "dentalrecords2012.mdb", "SELECT lname || '|' || lcity FROM labmaster WHERE ID = 1"))
        ' Moves to the second lab (SMILE LAB) and enters edit mode. The navigator's delete only
        ' turns Button1 into a confirmation; the row goes when Button1 is clicked.
        a.BindingNavigatorMoveNextItem.PerformClick()
        a.Button2.PerformClick()
        Assert.True(a.BindingNavigatorDeleteItem.Enabled) ' Mono's PerformClick runs even a disabled item.
        a.BindingNavigatorDeleteItem.PerformClick()
        Assert.Equal("CONFIRM DELETION", a.Button1.Text)
        a.Button1.PerformClick()
        Assert.Equal("CERA LABS", Sql(folder, "dentalrecords2012.mdb", "SELECT group_concat(lname) FROM labmaster"))
        Assert.Equal("The entry has been permanenty deleted", Messages.Last())
        a.Close()
        f.Close()
    End Sub

    ' On a folder without the settings row geninfo makes it itself, with its tp margins left empty.
    <Fact>
    Public Sub GeneralInformationClosesAfterSavingOnAFolderWithoutSettings()
        StartCloser()
        Dim folder As String = NewDataFolder()
        ' With SMSdata emptied, saving must create exactly one settings row and then close the
        ' form.
        Sql(folder, "dentalrecords2012.mdb", "DELETE FROM SMSdata")
        Dim f As geninfo = Global.WindowsApplication1.My.MyProject.Forms.geninfo
        f.Show()
        Pump()
        f.Button2.PerformClick()
        Assert.Equal(1L, Sql(folder, "dentalrecords2012.mdb", "SELECT COUNT(*) FROM SMSdata"))
        ' The form has to be disposed, not just hidden, after Button2 saves.
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub ChartGridShowsTheChartRows()
        StartCloser()
        Dim folder As String = NewDataFolder()
        ' Neither row has a date. The grid only has to show them.
        Sql(folder, "dentalrecords2012.mdb", "INSERT INTO chart (Pnumber, Tooth, ccode) VALUES (1, '36', 'EX')")
        Sql(folder, "dentalrecords2012.mdb", "INSERT INTO chart (Pnumber, Tooth, ccode) VALUES (1, '37', 'CR')")
        Dim f As Form2 = Global.WindowsApplication1.My.MyProject.Forms.Form2
        f.Show()
        Pump()
        ' Two chart rows plus the grid's empty row for new entries gives 3 rows.
        Assert.Equal(3, f.ChartDataGridView.Rows.Count)
        ' Column 4 holds ccode, and the second row is tooth 37's CR row.
        Assert.Equal("CR", f.ChartDataGridView.Rows(1).Cells(4).Value)
        Assert.True(f.ChartDataGridView.Rows(2).IsNewRow)
        f.Close()
    End Sub
End Class
