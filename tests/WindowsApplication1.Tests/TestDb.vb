Imports Mono.Data.Sqlite

' Test helpers: a fresh database from the shipped schema in a temp folder, with the program's
' runtime connection strings pointed at it, and a closer for the message boxes the screens show.
Public Module TestDb

    Public ReadOnly SrcDir As String = Path.GetFullPath(Path.Combine(Path.GetDirectoryName(GetType(TestDb).Assembly.Location), "..", "..", "..", "..", "..", "src"))

    ' Makes <temp>\dentalrecords2012.mdb and denappt.mdb from the schema files and points the
    ' program at them, as dpopen does for the folder the user picks. Returns the folder.
    Public Function NewDataFolder() As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), "dental-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        MakeDb(Path.Combine(folder, "dentalrecords2012.mdb"), "dentalrecords2012.sql")
        MakeDb(Path.Combine(folder, "denappt.mdb"), "denappt.sql")
        Global.WindowsApplication1.My.MySettings.Default.runtimeconnectionstring = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & folder & "\dentalrecords2012.mdb"
        Global.WindowsApplication1.My.MySettings.Default.runtimeconnectionstring1 = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & folder & "\denappt.mdb"
        Return folder
    End Function

    Public Sub MakeDb(ByVal file As String, ByVal schema As String)
        SqliteConnection.CreateFile(file)
        Using cn As New SqliteConnection("Data Source=" & file)
            cn.Open()
            Using cmd As SqliteCommand = cn.CreateCommand()
                cmd.CommandText = IO.File.ReadAllText(Path.Combine(SrcDir, schema))
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ' Runs SQL with ? parameters on a database file of the folder; returns the first value.
    Public Function Sql(ByVal folder As String, ByVal db As String, ByVal text As String, ByVal ParamArray values() As Object) As Object
        Using cn As New SqliteConnection("Data Source=" & Path.Combine(folder, db))
            cn.Open()
            Using cmd As SqliteCommand = cn.CreateCommand()
                cmd.CommandText = text
                For Each v In values
                    If TypeOf v Is Date Then v = CDate(v).ToString("yyyy-MM-dd HH:mm:ss")
                    cmd.Parameters.Add(New SqliteParameter() With {.Value = v})
                Next
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    ' Every message box text that Closer closed, oldest first.
    Public ReadOnly Messages As New List(Of String)

    ' Closes each modal message box or dialog as it opens (answering with the button named in
    ' Answer, default the first), keeping its text in Messages.
    Public Answer As DialogResult = DialogResult.None
    Private Closer As Timer

    ' Call on the test's own thread before the screen opens: the timer ticks on that thread's
    ' message loop, including a modal dialog's. Clears Messages and sets Answer back to OK.
    Public Sub StartCloser()
        If Closer IsNot Nothing Then Closer.Dispose()
        Messages.Clear()
        Answer = DialogResult.None
        Closer = New Timer With {.Interval = 50}
        AddHandler Closer.Tick, AddressOf Closer_Tick
        Closer.Start()
    End Sub

    Private Sub Closer_Tick(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If f.Modal Then
                ' Mono's message box draws its text from a private field.
                Dim field As Reflection.FieldInfo = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                Messages.Add(If(field IsNot Nothing, CStr(field.GetValue(f)), f.Text))
                f.DialogResult = If(Answer = DialogResult.None, DialogResult.OK, Answer)
            End If
        Next
    End Sub

    ' Opens the main menu on the folder, answering its folder dialog as the user who picks it.
    Public Function MainMenu(ByVal folder As String) As Global.WindowsApplication1.dpopen
        Dim f As Global.WindowsApplication1.dpopen = Global.WindowsApplication1.My.MyProject.Forms.dpopen
        f.FolderBrowserDialog1.SelectedPath = folder
        Answer = DialogResult.OK
        f.Show()
        Pump()
        Answer = DialogResult.None
        Return f
    End Function

    ' Types into a box as a user does: the box takes the focus, so moving on from it later writes
    ' the bound value (Mono's Validate does nothing).
    Public Sub Type(ByVal box As Control, ByVal text As String)
        box.Focus()
        box.Text = text
    End Sub

    ' Clicks a button as a user does: the button takes the focus first.
    Public Sub Click(ByVal b As Button)
        b.Select()
        b.PerformClick()
        Pump()
    End Sub

    ' Raises a control's event through its protected On<Event> method, e.g. "OnDoubleClick".
    Public Sub Raise(ByVal c As Control, ByVal name As String, ByVal e As EventArgs)
        GetType(Control).GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, New Object() {e})
        Pump()
    End Sub

    ' The text of the first PDF that the CUPS PDF printer writes to ~/PDF after started, or "" if
    ' none comes within 30 seconds.
    Public Function PrintedText(ByVal started As Date) As String
        Dim pdfs As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        Dim text As String = ""
        For i As Integer = 1 To 60
            Dim found = If(Directory.Exists(pdfs), New DirectoryInfo(pdfs).GetFiles("*.pdf").Where(Function(x) x.LastWriteTime >= started).ToList(), New List(Of FileInfo))
            If found.Count > 0 Then
                Threading.Thread.Sleep(500)
                Dim p As Process = Process.Start(New ProcessStartInfo("pdftotext", """" & found(0).FullName & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
                text = p.StandardOutput.ReadToEnd()
                p.WaitForExit()
                Exit For
            End If
            Threading.Thread.Sleep(500)
        Next
        Return text
    End Function

    ' Lets the form's queued events run.
    Public Sub Pump()
        For i As Integer = 1 To 5
            Application.DoEvents()
        Next
    End Sub
End Module
