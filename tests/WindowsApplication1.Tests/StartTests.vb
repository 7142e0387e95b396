Imports WindowsApplication1

' The start: dpopen asks for the data folder, points both databases at it and scrolls today's
' birthdays in its banner.
Public Class StartTests

    <Fact>
    Public Sub MainMenuListsTodaysBirthdaysFromTheChosenFolder()
        Dim folder As String = NewDataFolder()
        Sql(folder, "dentalrecords2012.mdb", "INSERT INTO dpatient (pname, birthdate) VALUES ('ASHA RAO', ?)", Today.AddYears(-30))
        Sql(folder, "dentalrecords2012.mdb", "INSERT INTO dpatient (pname, birthdate) VALUES ('VIJAY K', ?)", Today.AddYears(-30).AddDays(1))
        Global.WindowsApplication1.My.MySettings.Default.runtimeconnectionstring = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=/nonexistent/x.mdb"
        Dim f As dpopen = Global.WindowsApplication1.My.MyProject.Forms.dpopen
        f.FolderBrowserDialog1.SelectedPath = folder
        StartCloser()
        Answer = DialogResult.OK
        f.Show()
        Pump()
        Assert.Contains("ASHA RAO,", f.Label2.Text)
        Assert.DoesNotContain("VIJAY K", f.Label2.Text)
        Assert.Contains(folder, f.Text)
        f.Close()
    End Sub

    ' Without a folder picked the menu opens on the settings' own data path.
    <Fact>
    Public Sub MainMenuOpensWhenTheFolderDialogIsCancelled()
        Dim f As dpopen = Global.WindowsApplication1.My.MyProject.Forms.dpopen
        StartCloser()
        Answer = DialogResult.Cancel
        f.Show()
        Pump()
        Assert.True(f.Visible)
        Assert.DoesNotContain("Data Path", f.Text)
        f.Close()
    End Sub
End Class
