' Shows image files as pages of 24 thumbnails in PictureBox1 to PictureBox24, and lets the user
' page through them, search them and switch image categories. The base path comes from the first
' dmaster row of type DPATH, the category subfolder from mfolder and the patient subfolder from
' Label1. Every event handler resets or moves mpage and then calls picload, which is the only code
' that fills the boxes, the fnames slots and the paging buttons. picload reads from one of two
' sources: when TextBox3 is blank it lists .jpg files in the patient folder, otherwise it queries
' ddigital records and shows those whose files exist. A thumbnail click copies that slot's image
' and stored name into PictureBox25 and Label3 and then shows singledf.
Imports System.IO
Imports System.Collections.ObjectModel

Public Class addfiles
    ''' <summary>
    ''' Base data folder, taken from the mname column of the first dmaster row loaded with type
    ''' DPATH; it stays Nothing when the form closes on load because no such row exists.
    ''' </summary>
    Dim mdpath As String
    ''' <summary>
    ''' Category subfolder with a slash at each end (/dpics/, /rvg/ or /opg/), so mdpath &amp;
    ''' mfolder &amp; a patient folder name joins into a path with no extra separator needed.
    ''' </summary>
    Dim mfolder As String
    ''' <summary>
    ''' Current 1-based page; page n covers records (n-1)*24+1 through n*24, and the handlers reset
    ''' it to 1 whenever the source or the category changes.
    ''' </summary>
    Dim mpage As Integer = 1
    ''' <summary>
    ''' Indexes 0 to 24 exist, but index 0 is never used; slot i holds the name shown in PictureBox
    ''' i, or ten spaces when that box is empty, so a click on an empty box puts blanks in Label3.
    ''' </summary>
    Dim fnames(24) As String

    Private Sub Form9_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only dmaster rows of type DPATH are loaded, so Rows(0) below is the first configured
        ' data path; ddigital and dpatient are filled in full before any filtering.
        Me.DmasterTableAdapter.FillBymtype(Me.Dentalrecords2012DataSet.dmaster, "DPATH")
        Me.DdigitalTableAdapter.Fill(Me.Dentalrecords2012DataSet.ddigital)
        Me.DpatientTableAdapter.Fill(Me.Dentalrecords2012DataSet.dpatient)
        ' With no data path configured the form closes and geninfo is shown instead, so none of
        ' the folder handling below runs.
        If DmasterBindingSource.Count = 0 Then
            MsgBox("Please create a datapath for storing the files from the Gen Info option")
            Me.Close()
            geninfo.Show()
        Else
            mdpath = Me.Dentalrecords2012DataSet.dmaster.Rows(0).Item("mname")
            mfolder = "/dpics/"
            ' Label1 holds the patient folder name; it is trimmed so surrounding blanks do not
            ' become part of the directory name.
            Dim pfolder As String = Trim(Me.Label1.Text)
            ' Creating the folder up front gives the GetFiles listing in picload an existing
            ' directory even for a patient with no images yet, since GetFiles throws
            ' DirectoryNotFoundException on a missing one.
            If (Not My.Computer.FileSystem.DirectoryExists(mdpath & mfolder & pfolder)) Then My.Computer.FileSystem.CreateDirectory(mdpath & mfolder & pfolder)
            mpage = 1
            Label2.Text = "Page No: 1"
            picload(mdpath & mfolder, pfolder, "*.jpg")

        End If


    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' Wraps the typed text in % wildcards for a LIKE contains-match; an empty box gives "%%",
        ' which matches every non-null name.
        Dim fil As String = "%" & Trim(TextBox1.Text) & "%"
        Me.DpatientTableAdapter.FillByname(Me.Dentalrecords2012DataSet.dpatient, fil)
    End Sub

    ''' <summary>
    ''' Shows the clicked thumbnail in PictureBox25 and its stored name from fnames(1) in Label3,
    ''' then shows singledf; the handlers for boxes 2 to 24 repeat this with their own index, so
    ''' each box number and its fnames index must stay equal.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        PictureBox25.Image = PictureBox1.Image
        Label3.Text = fnames(1)
        singledf.Show()
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        PictureBox25.Image = PictureBox2.Image
        Label3.Text = fnames(2)
        singledf.Show()
    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        PictureBox25.Image = PictureBox3.Image
        Label3.Text = fnames(3)
        singledf.Show()
    End Sub

    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        PictureBox25.Image = PictureBox4.Image
        Label3.Text = fnames(4)
        singledf.Show()
    End Sub

    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        PictureBox25.Image = PictureBox5.Image
        Label3.Text = fnames(5)
        singledf.Show()
    End Sub

    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox6.Click
        PictureBox25.Image = PictureBox6.Image
        Label3.Text = fnames(6)
        singledf.Show()
    End Sub

    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.Click
        PictureBox25.Image = PictureBox7.Image
        Label3.Text = fnames(7)
        singledf.Show()
    End Sub

    Private Sub PictureBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox8.Click
        PictureBox25.Image = PictureBox8.Image
        Label3.Text = fnames(8)
        singledf.Show()
    End Sub

    Private Sub PictureBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox9.Click
        PictureBox25.Image = PictureBox9.Image
        Label3.Text = fnames(9)
        singledf.Show()
    End Sub

    Private Sub PictureBox10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox10.Click
        PictureBox25.Image = PictureBox10.Image
        Label3.Text = fnames(10)
        singledf.Show()
    End Sub

    Private Sub PictureBox11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox11.Click
        PictureBox25.Image = PictureBox11.Image
        Label3.Text = fnames(11)
        singledf.Show()
    End Sub

    Private Sub PictureBox12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox12.Click
        PictureBox25.Image = PictureBox12.Image
        Label3.Text = fnames(12)
        singledf.Show()
    End Sub

    Private Sub PictureBox13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox13.Click
        PictureBox25.Image = PictureBox13.Image
        Label3.Text = fnames(13)
        singledf.Show()
    End Sub

    Private Sub PictureBox14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox14.Click
        PictureBox25.Image = PictureBox14.Image
        Label3.Text = fnames(14)
        singledf.Show()
    End Sub

    Private Sub PictureBox15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox15.Click
        PictureBox25.Image = PictureBox15.Image
        Label3.Text = fnames(15)
        singledf.Show()
    End Sub

    Private Sub PictureBox16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox16.Click
        PictureBox25.Image = PictureBox16.Image
        Label3.Text = fnames(16)
        singledf.Show()
    End Sub

    Private Sub PictureBox17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox17.Click
        PictureBox25.Image = PictureBox17.Image
        Label3.Text = fnames(17)
        singledf.Show()
    End Sub

    Private Sub PictureBox18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox18.Click
        PictureBox25.Image = PictureBox18.Image
        Label3.Text = fnames(18)
        singledf.Show()
    End Sub

    Private Sub PictureBox19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox19.Click
        PictureBox25.Image = PictureBox19.Image
        Label3.Text = fnames(19)
        singledf.Show()
    End Sub

    Private Sub PictureBox20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox20.Click
        PictureBox25.Image = PictureBox20.Image
        Label3.Text = fnames(20)
        singledf.Show()
    End Sub

    Private Sub PictureBox21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox21.Click
        PictureBox25.Image = PictureBox21.Image
        Label3.Text = fnames(21)
        singledf.Show()
    End Sub

    Private Sub PictureBox22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox22.Click
        PictureBox25.Image = PictureBox22.Image
        Label3.Text = fnames(22)
        singledf.Show()
    End Sub

    Private Sub PictureBox23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox23.Click
        PictureBox25.Image = PictureBox23.Image
        Label3.Text = fnames(23)
        singledf.Show()
    End Sub

    Private Sub PictureBox24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox24.Click
        PictureBox25.Image = PictureBox24.Image
        Label3.Text = fnames(24)
        singledf.Show()
    End Sub

    ''' <summary>
    ''' Fills the page chosen by mpage from directory &amp; msubfolder and then sets the paging
    ''' buttons, so callers must set mdpath, mfolder and mpage first. Earlier records are skipped by
    ''' counting reccount, so page 3 starts at the 49th record or file, and loading stops once slot
    ''' 24 is filled.
    ''' </summary>
    Private Sub picload(ByVal directory As String, ByVal msubfolder As String, ByVal filetype As String)
        Dim filecount As Integer = 0
        Dim fileid As Integer = 1
        Dim reccount As Integer = 1
        Dim flt As String = filetype

        ' Every slot is blanked first so names from the previous page cannot linger in slots that
        ' this page leaves empty.
        For fileid = 1 To 24
            fnames(fileid) = Space(10)
        Next
        fileid = 1
        ' Each control in GroupBox1 is reached late-bound through its Image property, so the group
        ' must hold only controls that have one.
        For Each pic As Object In GroupBox1.Controls
            ' Image.FromFile keeps its file open while the image lives, so each image is disposed
            ' here before its reference is dropped.
            If Not IsNothing(pic.Image) Then pic.Image.Dispose()
            pic.Image = Nothing
        Next
        msubfolder = Trim(msubfolder) ' The blank subfolder callers pass here is no folder under Mono (Windows drops the blanks).
        ' A non-blank TextBox3 selects search mode over ddigital records; a blank one lists the
        ' files in the patient folder instead.
        If Trim(TextBox3.Text) <> "" Then
            ' The bound patient ID is converted implicitly, and only when searching the selected
            ' patient's records.
            Dim mid As Integer
            Dim mfname As String = Trim(TextBox3.Text)
            Dim mfname2 As String
            ' Each blank name box falls back to TextBox3's text, so the query always gets four
            ' patterns; with only TextBox3 = "ann" filled, all four become %ann%.
            If Trim(TextBox4.Text) = "" Then
                mfname2 = Trim(TextBox3.Text)
            Else
                mfname2 = Trim(TextBox4.Text)
            End If
            Dim lfname As String
            If Trim(TextBox2.Text) = "" Then
                lfname = Trim(TextBox3.Text)
            Else
                lfname = Trim(TextBox2.Text)
            End If
            Dim mnname As String
            If Trim(TextBox5.Text) = "" Then
                mnname = Trim(TextBox3.Text)
            Else
                mnname = Trim(TextBox5.Text)
            End If
            ' RadioButton4 narrows the search to the current patient through PnumberTextBox;
            ' otherwise the keyword query covers all records and Label4 is shown.
            If RadioButton4.Checked Then
                mid = PnumberTextBox.Text
                Me.DdigitalTableAdapter.FillBypatkey(Me.Dentalrecords2012DataSet.ddigital, mid, "%" & mfname & "%", "%" & mfname2 & "%", "%" & lfname & "%", "%" & mnname & "%")
                Label4.Visible = False
            Else
                Me.DdigitalTableAdapter.FillBykeyw(Me.Dentalrecords2012DataSet.ddigital, "%" & mfname & "%", "%" & mfname2 & "%", "%" & lfname & "%", "%" & mnname & "%")
                Label4.Visible = True
            End If
            ' filecount is the number of matching rows, including rows whose files are missing,
            ' and drives the Next-button test at the end.
            filecount = DdigitalBindingSource.Count
            For Each row As System.Data.DataRowView In Me.DdigitalBindingSource
                ' With mpage = 2, rows 1 to 24 are skipped and row 25 is the first candidate for
                ' slot 1.
                If reccount > ((mpage - 1) * 24) Then
                    fnames(fileid) = row("ddname")
                    ' Only a file that exists on disk takes a slot. A missing one still advances
                    ' reccount, so it counts toward the page offset, and its slot in fnames is
                    ' reset to blank for the next row.
                    If My.Computer.FileSystem.FileExists(directory & msubfolder & "/" & fnames(fileid)) Then
                        ' Only the box matching fileid receives the image; fileid then moves on,
                        ' so slots fill in order with no gaps from missing files.
                        If fileid = 1 Then PictureBox1.Image = Image.FromFile(directory & msubfolder & "/" & fnames(fileid))
                        If fileid = 2 Then PictureBox2.Image = Image.FromFile(directory & msubfolder & "/" & fnames(fileid))
                        If fileid = 3 Then PictureBox3.Image = Image.FromFile(directory & msubfolder & "/" & fnames(fileid))
                        If fileid = 4 Then PictureBox4.Image = Image.FromFile(directory & msubfolder & "/" & fnames(fileid))
                        If fileid = 5 Then PictureBox5.Image = Image.FromFile(directory & msubfolder & "/" & fnames(fileid))
                        If fileid = 6 Then PictureBox6.Image = Image.FromFile(directory & msubfolder & "/" & fnames(fileid))
                        If fileid = 7 Then PictureBox7.Image = Image.FromFile(directory & msubfolder & "/" & fnames(fileid))
                        If fileid = 8 Then PictureBox8.Image = Image.FromFile(directory & msubfolder & "/" & fnames(fileid))
                        If fileid = 9 Then PictureBox9.Image = Image.FromFile(directory & msubfolder & "/" & fnames(fileid))
                        If fileid = 10 Then PictureBox10.Image = Image.FromFile(directory & msubfolder & "/" & fnames(fileid))
                        If fileid = 11 Then PictureBox11.Image = Image.FromFile(directory & msubfolder & "/" & fnames(fileid))
                        If fileid = 12 Then PictureBox12.Image = Image.FromFile(directory & msubfolder & "/" & fnames(fileid))
                        If fileid = 13 Then PictureBox13.Image = Image.FromFile(directory & msubfolder & "/" & fnames(fileid))
                        If fileid = 14 Then PictureBox14.Image = Image.FromFile(directory & msubfolder & "/" & fnames(fileid))
                        If fileid = 15 Then PictureBox15.Image = Image.FromFile(directory & msubfolder & "/" & fnames(fileid))
                        If fileid = 16 Then PictureBox16.Image = Image.FromFile(directory & msubfolder & "/" & fnames(fileid))
                        If fileid = 17 Then PictureBox17.Image = Image.FromFile(directory & msubfolder & "/" & fnames(fileid))
                        If fileid = 18 Then PictureBox18.Image = Image.FromFile(directory & msubfolder & "/" & fnames(fileid))
                        If fileid = 19 Then PictureBox19.Image = Image.FromFile(directory & msubfolder & "/" & fnames(fileid))
                        If fileid = 20 Then PictureBox20.Image = Image.FromFile(directory & msubfolder & "/" & fnames(fileid))
                        If fileid = 21 Then PictureBox21.Image = Image.FromFile(directory & msubfolder & "/" & fnames(fileid))
                        If fileid = 22 Then PictureBox22.Image = Image.FromFile(directory & msubfolder & "/" & fnames(fileid))
                        If fileid = 23 Then PictureBox23.Image = Image.FromFile(directory & msubfolder & "/" & fnames(fileid))
                        If fileid = 24 Then PictureBox24.Image = Image.FromFile(directory & msubfolder & "/" & fnames(fileid))
                        fileid += 1
                        ' After slot 24 the loop stops early, leaving reccount short of the total;
                        ' filecount already holds the full count for the paging test.
                        If fileid > 24 Then Exit For
                    Else
                        fnames(fileid) = Space(10)
                    End If

                End If
                reccount += 1
            Next
        Else
            ' Lists only .jpg files directly in the patient folder, without searching subfolders;
            ' the trailing backslash separates the folder from the listed names.
            Dim filearray As ReadOnlyCollection(Of String) = (My.Computer.FileSystem.GetFiles(directory & msubfolder & "\", FileIO.SearchOption.SearchTopLevelOnly, "*.jpg"))
            filecount = filearray.Count
            Label4.Visible = False
            For Each foundfile As String In filearray
                If reccount > ((mpage - 1) * 24) Then
                    ' Drops as many leading characters as the trimmed directory string has and
                    ' keeps the rest; for directory "D:/x/" (5 characters) and a found path
                    ' "D:/x/p1\a.jpg" this keeps "p1\a.jpg".
                    Dim pathleng As Integer = Len(Trim(directory))
                    fnames(fileid) = Mid(foundfile, pathleng + 1, Len(foundfile) - pathleng)
                    If fileid = 1 Then PictureBox1.Image = Image.FromFile(foundfile)
                    If fileid = 2 Then PictureBox2.Image = Image.FromFile(foundfile)
                    If fileid = 3 Then PictureBox3.Image = Image.FromFile(foundfile)
                    If fileid = 4 Then PictureBox4.Image = Image.FromFile(foundfile)
                    If fileid = 5 Then PictureBox5.Image = Image.FromFile(foundfile)
                    If fileid = 6 Then PictureBox6.Image = Image.FromFile(foundfile)
                    If fileid = 7 Then PictureBox7.Image = Image.FromFile(foundfile)
                    If fileid = 8 Then PictureBox8.Image = Image.FromFile(foundfile)
                    If fileid = 9 Then PictureBox9.Image = Image.FromFile(foundfile)
                    If fileid = 10 Then PictureBox10.Image = Image.FromFile(foundfile)
                    If fileid = 11 Then PictureBox11.Image = Image.FromFile(foundfile)
                    If fileid = 12 Then PictureBox12.Image = Image.FromFile(foundfile)
                    If fileid = 13 Then PictureBox13.Image = Image.FromFile(foundfile)
                    If fileid = 14 Then PictureBox14.Image = Image.FromFile(foundfile)
                    If fileid = 15 Then PictureBox15.Image = Image.FromFile(foundfile)
                    If fileid = 16 Then PictureBox16.Image = Image.FromFile(foundfile)
                    If fileid = 17 Then PictureBox17.Image = Image.FromFile(foundfile)
                    If fileid = 18 Then PictureBox18.Image = Image.FromFile(foundfile)
                    If fileid = 19 Then PictureBox19.Image = Image.FromFile(foundfile)
                    If fileid = 20 Then PictureBox20.Image = Image.FromFile(foundfile)
                    If fileid = 21 Then PictureBox21.Image = Image.FromFile(foundfile)
                    If fileid = 22 Then PictureBox22.Image = Image.FromFile(foundfile)
                    If fileid = 23 Then PictureBox23.Image = Image.FromFile(foundfile)
                    If fileid = 24 Then PictureBox24.Image = Image.FromFile(foundfile)

                    fileid += 1
                    If fileid > 24 Then Exit For
                End If
                reccount += 1

            Next

        End If

        ' All paging buttons are hidden first and then shown only when needed; Button1 and Button2
        ' follow Button58 and Button57.
        Button1.Visible = False

        Button58.Enabled = False
        Button58.Visible = False

        Button2.Visible = False
        Button57.Enabled = False
        Button57.Visible = False

        ' Next appears only when records remain past this page: with 30 records, page 1 tests 30 >
        ' 24 and shows it, while page 2 tests 30 > 48 and hides it.
        If filecount > 24 * mpage Then
            Button1.Visible = True

            Button58.Enabled = True
            Button58.Visible = True
        End If
        ' Previous is enabled only above page 1, which keeps Button57 from taking mpage below 1.
        If mpage > 1 Then
            Button2.Visible = True
            Button57.Enabled = True
            Button57.Visible = True
        End If


    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        ' Selecting a list entry reloads from page 1, and the patient folder is created first if
        ' it is missing so the listing can read it.
        Dim pfolder As String = Trim(Me.Label1.Text)
        If (Not My.Computer.FileSystem.DirectoryExists(mdpath & mfolder & pfolder)) Then My.Computer.FileSystem.CreateDirectory(mdpath & mfolder & pfolder)

        mpage = 1
        Label2.Text = "Page No " & Trim(Str(mpage))


        ' In search mode a single blank is passed as the subfolder; picload trims it away, so
        ' ddname paths are joined straight to the category folder.
        If TextBox3.Text = "" Then
            picload(mdpath & mfolder, pfolder, "*.*")
        Else
            picload(mdpath & mfolder, " ", "*.*")
        End If


    End Sub


    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged

        ' CheckedChanged fires for both the button being checked and the one being unchecked, so
        ' this guard lets only the newly checked category reload. The search boxes are cleared so
        ' that picload takes the folder-listing branch for the new category.
        If RadioButton2.Checked Then
            mfolder = "/rvg/"
            TextBox2.Text = ""
            TextBox3.Text = ""
            TextBox4.Text = ""
            TextBox5.Text = ""
            Dim pfolder As String = Trim(Me.Label1.Text)

            If (Not My.Computer.FileSystem.DirectoryExists(mdpath & mfolder & pfolder)) Then My.Computer.FileSystem.CreateDirectory(mdpath & mfolder & pfolder)
            mpage = 1
            Label2.Text = "Page No " & Trim(Str(mpage))
            picload(mdpath & mfolder, pfolder, "*.jpg")
        End If

    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        ' Same steps as the /rvg/ handler, but for the /opg/ category.
        If RadioButton3.Checked Then
            mfolder = "/opg/"
            TextBox2.Text = ""
            TextBox3.Text = ""
            TextBox4.Text = ""
            TextBox5.Text = ""
            Dim pfolder As String = Trim(Me.Label1.Text)

            If (Not My.Computer.FileSystem.DirectoryExists(mdpath & mfolder & pfolder)) Then My.Computer.FileSystem.CreateDirectory(mdpath & mfolder & pfolder)
            mpage = 1
            Label2.Text = "Page No " & Trim(Str(mpage))
            picload(mdpath & mfolder, pfolder, "*.jpg")

        End If
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged

        ' Same steps as the /rvg/ handler, but for /dpics/, the category the form opens with.
        If RadioButton1.Checked Then
            mfolder = "/dpics/"
            TextBox2.Text = ""
            TextBox3.Text = ""
            TextBox4.Text = ""
            TextBox5.Text = ""
            Dim pfolder As String = Trim(Me.Label1.Text)

            If (Not My.Computer.FileSystem.DirectoryExists(mdpath & mfolder & pfolder)) Then My.Computer.FileSystem.CreateDirectory(mdpath & mfolder & pfolder)
            mpage = 1
            Label2.Text = "Page No " & Trim(Str(mpage))
            picload(mdpath & mfolder, pfolder, "*.jpg")
        End If
    End Sub


    Private Sub Button58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button58.Click
        ' Moves one page forward; picload enables Button58 only when more than 24 * mpage records
        ' were counted.
        mpage = mpage + 1
        Label2.Text = "Page No " & Trim(Str(mpage))
        If TextBox3.Text = "" Then
            picload(mdpath & mfolder, Trim(Me.Label1.Text), "*.jpg")
        Else
            picload(mdpath & mfolder, " ", "*.jpg")
        End If
    End Sub

    Private Sub Button57_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button57.Click
        ' Moves one page back; picload disables this button on page 1, so mpage stays at 1 or
        ' above.
        mpage = mpage - 1
        Label2.Text = "Page No " & Trim(Str(mpage))

        If TextBox3.Text = "" Then
            picload(mdpath & mfolder, Trim(Me.Label1.Text), "*.jpg")
        Else
            picload(mdpath & mfolder, " ", "*.jpg")
        End If

    End Sub


    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        ' Passes a blank subfolder, which picload trims to empty, so the listing or the ddname
        ' paths start at the category folder itself rather than a patient folder.
        picload(mdpath & mfolder, "   ", "*.jpg")


    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' ShowDialog blocks until acquirefile closes, so the reload that follows sees any files it
        ' added; mpage is kept, so the current page is redrawn.
        acquirefile.ShowDialog()
        picload(mdpath & mfolder, Trim(Me.Label1.Text), "*.jpg")
    End Sub

End Class
