Imports WindowsApplication1

' Laboratory Work (dpopen's tile) with the lab master and the pending jobs it opens.
Public Class LabTests

    ''' <summary>
    ''' Seeds one patient, one lab, one LWORK type and one operator, so each list on the job form
    ''' has exactly one entry.
    ''' </summary>
    Private Function LabFolder() As String
        Dim folder As String = NewDataFolder()
        Sql(folder, "dentalrecords2012.mdb", "INSERT INTO dpatient (pname) VALUES ('ASHA RAO')")
        Sql(folder, "dentalrecords2012.mdb", "INSERT INTO labmaster (lname) VALUES ('CERA LAB')")
        Sql(folder, "dentalrecords2012.mdb", "INSERT INTO dmaster (mname, mtype) VALUES ('CROWN', 'LWORK')")
        ' This delivered job is the patient's first Labwork row, and it counts toward
        ' LabworkBindingSource later.
        Sql(folder, "dentalrecords2012.mdb", "INSERT INTO Labwork (lname, status, pnumber) VALUES ('CERA LAB', 'DELIVERED', 1)")
        Sql(folder, "denappt.mdb", "INSERT INTO opname (opname) VALUES ('DR MEHTA')")
        Return folder
    End Function

    <Fact>
    Public Sub LabJobIsRecordedForThePickedPatient()
        StartCloser()
        Dim folder As String = LabFolder()
        Dim f As labwork = Global.WindowsApplication1.My.MyProject.Forms.labwork
        f.Show()
        Pump()
        f.ListBox1.SelectedIndex = 0
        ' Button1 starts a new job for the patient selected in ListBox1.
        f.Button1.PerformClick()
        ' Each list holds one entry, which the user picks.
        f.ComboBox1.Select()
        f.ComboBox1.SelectedIndex = 0
        f.ComboBox2.Select()
        f.ComboBox2.SelectedIndex = 0
        f.ComboBox3.Select()
        f.ComboBox3.SelectedIndex = 0
        f.WdescTextBox.Select()
        f.WdescTextBox.Text = "PFM crown 36"
        ' A new job's status reads PENDING before anything is typed.
        Assert.Equal("PENDING", f.StatusTextBox.Text)
        f.StatusTextBox.Select()
        f.StatusTextBox.Text = "SENT"
        f.Button2.Select()
        f.Button2.PerformClick()
        Assert.Equal("CERA LAB|CROWN|DR MEHTA|PFM crown 36|SENT", Sql(folder, "dentalrecords2012.mdb", "SELECT lname||'|'||lwtype||'|'||operator||'|'||wdesc||'|'||status FROM Labwork WHERE status = 'SENT'"))
        ' The patient now has two jobs: the seeded delivered one and the one just saved.
        Assert.Equal(2, f.LabworkBindingSource.Count)
        ' A job saved without touching its status is pending.
        f.Button1.PerformClick()
        Type(f.WdescTextBox, "Bridge 14-16")
        Click(f.Button2)
        Assert.Equal("Bridge 14-16", Sql(folder, "dentalrecords2012.mdb", "SELECT wdesc FROM Labwork WHERE status = 'PENDING'"))
        ' Find returns the index of the SENT row, and setting Position moves the form to it. After
        ' the edit, that row and the seeded one make two DELIVERED rows.
        f.LabworkBindingSource.Position = f.LabworkBindingSource.Find("status", "SENT")
        f.StatusTextBox.Select()
        f.StatusTextBox.Text = "DELIVERED"
        f.Button2.Select()
        f.Button2.PerformClick()
        Assert.Equal(2L, Sql(folder, "dentalrecords2012.mdb", "SELECT COUNT(*) FROM Labwork WHERE status = 'DELIVERED'"))
        f.Close()
    End Sub

    <Fact>
    Public Sub LabMasterAddsALaboratoryAndPendingListLeavesDeliveredJobsOut()
        StartCloser()
        Dim folder As String = LabFolder()
        ' Adds a SENT job. With the seeded DELIVERED job, the pending list must show only this
        ' one.
        Sql(folder, "dentalrecords2012.mdb", "INSERT INTO Labwork (lname, status, pnumber) VALUES ('CERA LAB', 'SENT', 1)")
        Dim f As labwork = Global.WindowsApplication1.My.MyProject.Forms.labwork
        f.Show()
        Pump()
        f.Button3.PerformClick()
        Dim a As addlab = Global.WindowsApplication1.My.MyProject.Forms.addlab
        ' Button3 starts a new lab. Only its name is filled before the save, which gives it ID 2.
        a.Button3.PerformClick()
        a.LnameTextBox.Select()
        a.LnameTextBox.Text = "SMILE DENTAL LAB"
        a.Button1.Select()
        a.Button1.PerformClick()
        Assert.Equal("CERA LAB,SMILE DENTAL LAB", Sql(folder, "dentalrecords2012.mdb", "SELECT group_concat(lname) FROM labmaster"))
        Assert.Equal("2", a.IDTextBox.Text)
        Assert.Contains("The Lab Master entry has been saved", Messages)
        ' Button4 opens the pending list. Its only row is the SENT job.
        f.Button4.PerformClick()
        Dim p As labpending = Global.WindowsApplication1.My.MyProject.Forms.labpending
        Assert.Equal(1, p.LabworkBindingSource.Count)
        Assert.Equal("SENT", p.Dentalrecords2012DataSet.Labwork(0).status)
        a.Close()
        p.Close()
        f.Close()
    End Sub
End Class
