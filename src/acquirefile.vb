''' <summary>
''' This form copies or moves JPEG images from a folder the user picks into a patient subfolder
''' under a base path stored in the dmaster table. On load it reads the base path and takes the
''' subfolder name from the addfiles form, and the radio buttons choose the category folder. Button1
''' picks the source folder, Button2 lists that folder's top-level .jpg files and shows the first
''' one, and Button57 and Button58 step through them with mcounter. Button3 copies the current file
''' and Button4 moves it. The captions of Button1 and Button2 serve as the record of whether a
''' source folder and a file have been chosen.
''' </summary>
Public Class acquirefile
    Dim mdpath As String
    Dim mfolder As String
    Dim msubfolder As String = " "
    Dim mspath As String = " "
    ''' <summary>
    ''' Index into filenames and ListBox1. Both hold the same files in the same order, and the
    ''' navigation buttons keep this index within their bounds.
    ''' </summary>
    Dim mcounter As Integer = 0
    Dim mtotf As Integer = 0
    Dim filenames As Object
    Private Sub acquireform_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.DmasterTableAdapter.FillBymtype(Me.Dentalrecords2012DataSet.dmaster, "DPATH")
        ' Only the first row returned for DPATH is used, so the table must contain at least one
        ' such row.
        mdpath = Me.Dentalrecords2012DataSet.dmaster.Rows(0).Item("mname")
        mfolder = "/dpics/"
        Label1.Text = addfiles.Label1.Text
        ' The subfolder name is read from the addfiles form's label, so that label must be filled
        ' before this form loads.
        msubfolder = Trim(Label1.Text)
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        If RadioButton2.Checked = True Then
            mfolder = "/rvg/"
        End If
    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        If RadioButton3.Checked = True Then
            mfolder = "/opg/"
        End If
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        If RadioButton1.Checked = True Then
            mfolder = "/dpics/"
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        FolderBrowserDialog1.ShowNewFolderButton = False
        If FolderBrowserDialog1.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        mspath = FolderBrowserDialog1.SelectedPath
        Button1.Text = "Selected Data Source : " + mspath

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        ' A source folder counts as chosen once Button1_Click has replaced this caption with the
        ' selected path.
        If Button1.Text = "Select Source" Then
            MsgBox("Please select a Data path before selecting a file")
            Exit Sub
        End If
        ListBox1.Items.Clear()
        ' mspath = path of source location
        'filenames will hold list of filenames
        filenames = My.Computer.FileSystem.GetFiles(mspath, Microsoft.VisualBasic.FileIO.SearchOption.SearchTopLevelOnly, "*.jpg")
        'put all the names in the listbox
        For Each itemfiles As String In filenames
            ListBox1.Items.Add(itemfiles)
        Next

        ' For an empty folder, the form exits here, before the navigation buttons are shown and
        ' before Button2's caption changes.
        If ListBox1.Items.Count = 0 Then
            MsgBox("No Files available in the selected folder")
            Exit Sub
        End If

        'put up file 1 in the Picture Box to allow browsing of the files
        ShowPicture(filenames(0))
        Button57.Visible = True
        Button58.Visible = True
        mcounter = 0
        ' Button2's caption now differs from "Load Files". Button3 and Button4 check this caption
        ' to tell that a file is loaded.
        Button2.Text = filenames(0)
    End Sub


    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        If Button2.Text = "Load Files" Then
            MsgBox("Please Select a file prior to inclusion")
            Exit Sub
        End If
        ' This keeps the part of the path after the source folder, including its leading
        ' backslash. For example, with mspath "C:\scans" (8 characters) and file "C:\scans\a.jpg"
        ' (14 characters), Mid starts at 9 and takes 6 characters, giving "\a.jpg".
        Dim mfilename = Mid(filenames(mcounter), Len(Trim(mspath).TrimEnd("\"c)) + 1, Len(Trim(filenames(mcounter))) - Len(Trim(mspath).TrimEnd("\"c)))
        Button3.Text = filenames(mcounter)
        If My.Computer.FileSystem.FileExists(Trim(mdpath) + Trim(mfolder) + Trim(msubfolder) + mfilename) = True Then
            MsgBox("File already exists in the patients subfolder")
        Else
            ' The target is built by plain concatenation: base path + folder such as "/dpics/" +
            ' subfolder + "\a.jpg".
            My.Computer.FileSystem.CopyFile(filenames(mcounter), Trim(mdpath) + Trim(mfolder) + msubfolder + mfilename)
            MsgBox("File inclusion successfull")
        End If
        Button3.Text = "Include File (Make a Copy)"

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If Button2.Text = "Load Files" Then
            MsgBox("Please Select a file prior to inclusion")
            Exit Sub
        End If
        Dim mfilename = Mid(filenames(mcounter), Len(Trim(mspath).TrimEnd("\"c)) + 1, Len(Trim(filenames(mcounter))) - Len(Trim(mspath).TrimEnd("\"c)))
        Button4.Text = filenames(mcounter)
        If My.Computer.FileSystem.FileExists(Trim(mdpath) + Trim(mfolder) + Trim(msubfolder) + mfilename) = True Then
            MsgBox("File already exists in the patients subfolder")
        Else
            ' This works the same way as Button3, but the source file is moved instead of copied.
            My.Computer.FileSystem.MoveFile(filenames(mcounter), Trim(mdpath) + Trim(mfolder) + msubfolder + mfilename)
            MsgBox("File Move successfull")
        End If
        Button4.Text = "Include File (Move from Source)"

    End Sub

    Private Sub Button57_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button57.Click
        If mcounter > 0 Then
            mcounter = mcounter - 1
            ShowPicture(filenames(mcounter))
            Button2.Text = filenames(mcounter)
        End If
    End Sub

    Private Sub Button58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button58.Click
        If mcounter < (ListBox1.Items.Count - 1) Then
            mcounter = mcounter + 1
            ShowPicture(filenames(mcounter))
            Button2.Text = filenames(mcounter)
        End If
    End Sub

    Private Sub ShowPicture(ByVal mpath As String)
        ' The old image is kept here so it can be disposed only after the new one is shown.
        Dim mold As Image = PictureBox1.Image
        Using fs As New System.IO.FileStream(mpath, System.IO.FileMode.Open, System.IO.FileAccess.Read)
            Using img As Image = Image.FromStream(fs)
                ' Copying into a new Bitmap lets the stream close. Without the copy, the image
                ' would keep the file open and Button4 could not move it.
                PictureBox1.Image = New Bitmap(img)
            End Using
        End Using
        If mold IsNot Nothing Then mold.Dispose()
    End Sub
End Class
