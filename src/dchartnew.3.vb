' Shows a patient's dental chart as 32 tooth buttons, each paired with a second button (Button42
' with Button042), whose background images are bitmap files named by condition code and tooth
' number. Text dropped on a tooth is stored as a condition row for the patient in the chart table,
' and the code "NO" removes every row for that tooth; each change is saved through the table
' adapter manager and the table is then reloaded. The chart table, ChartBindingSource, IDTextBox
' and DateTimePicker1 are shared state. Choosing a patient, changing the date, the day buttons and
' the two date-jump labels all end in upchartfromdata, which redraws the chart as of the picked
' date.
Partial Public Class dchartnew
    Inherits System.Windows.Forms.Form

#Region "tooth"

    ''' <summary>
    ''' Each tooth takes text dropped on it as a condition code. The matching DragEnter sets Copy
    ''' only for text, so no other data is dropped.
    ''' </summary>
    Private Sub Button42_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Button42.DragDrop
        ' The dropped text becomes the code part of both image file names. A code with no matching
        ' bitmap leaves the images unchanged, but psetimage still stores the row.
        Dim mcode As String = e.Data.GetData(DataFormats.Text).ToString
        Call psetimage(sender, mcode, "A", Button042)
    End Sub
    Private Sub Button43_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Button43.DragEnter
        If e.Data.GetDataPresent(DataFormats.Text) Then e.Effect = DragDropEffects.Copy
    End Sub
    Private Sub Button43_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Button43.DragDrop
        Dim mcode As String = e.Data.GetData(DataFormats.Text).ToString
        Call psetimage(sender, mcode, "A", Button043)
    End Sub

    Private Sub Button44_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Button44.DragEnter
        If e.Data.GetDataPresent(DataFormats.Text) Then e.Effect = DragDropEffects.Copy
    End Sub
    Private Sub Button44_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Button44.DragDrop
        Dim mcode As String = e.Data.GetData(DataFormats.Text).ToString
        Call psetimage(sender, mcode, "A", Button044)
    End Sub
    Private Sub Button45_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Button45.DragEnter
        If e.Data.GetDataPresent(DataFormats.Text) Then e.Effect = DragDropEffects.Copy
    End Sub
    Private Sub Button45_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Button45.DragDrop
        Dim mcode As String = e.Data.GetData(DataFormats.Text).ToString
        Call psetimage(sender, mcode, "A", Button045)
    End Sub

    Private Sub Button46_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Button46.DragEnter
        If e.Data.GetDataPresent(DataFormats.Text) Then e.Effect = DragDropEffects.Copy
    End Sub
    Private Sub Button46_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Button46.DragDrop
        Dim mcode As String = e.Data.GetData(DataFormats.Text).ToString
        Call psetimage(sender, mcode, "A", Button046)
    End Sub

    Private Sub Button47_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Button47.DragEnter
        If e.Data.GetDataPresent(DataFormats.Text) Then e.Effect = DragDropEffects.Copy
    End Sub
    Private Sub Button47_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Button47.DragDrop
        Dim mcode As String = e.Data.GetData(DataFormats.Text).ToString
        Call psetimage(sender, mcode, "A", Button047)
    End Sub

    Private Sub Button48_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Button48.DragEnter
        If e.Data.GetDataPresent(DataFormats.Text) Then e.Effect = DragDropEffects.Copy
    End Sub
    Private Sub Button48_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Button48.DragDrop
        Dim mcode As String = e.Data.GetData(DataFormats.Text).ToString
        Call psetimage(sender, mcode, "A", Button048)
    End Sub
#End Region

    ''' <summary>
    ''' SelectedValue is passed to FillByp as the patient number, so the chart table then holds only
    ''' that patient's rows. The redraw shows only the rows dated up to the picker's value.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        Dim x As Integer = 0
        Dim mid As Integer
        mid = ListBox1.SelectedValue
        Me.ChartTableAdapter.FillByp(Me.Dentalrecords2012DataSet.chart, mid)
        Me.TextBox5.Text = Str(Me.ChartBindingSource.Count)
        Call upchartfromdata()
    End Sub

    ''' <summary>
    ''' With mtype "A", a user drop, this changes the database as well as the images. Any other
    ''' value ("Z" is used here) only sets images, so redraws never prompt, write or delete.
    ''' </summary>
    Private Sub psetimage(ByVal sender As Object, ByVal mcode As String, ByVal mtype As String, ByVal obutton As Object)
        Dim myImage As String = mpath
        Dim m1Image As String = mpath
        ' The two buttons' names have different lengths, so different Mid offsets pick out the
        ' tooth digits. Example: code "CA" on Button42 and Button042 gives mpath + "CA42O.bmp" for
        ' the paired button and mpath + "CA42.bmp" for the tooth.
        m1Image = mpath + mcode + Mid(obutton.name.ToString, 8, 2) + "O.bmp"
        myImage = mpath + mcode + Mid(sender.name.ToString, 7, 2) + ".bmp"
        ' The prompt comes before any image or row changes, so answering No leaves both the chart
        ' and the table untouched.
        If mtype = "A" And mcode = "NO" Then
            If MsgBox("The Normal state will remove all past updates for this tooth. Continue", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                Exit Sub
            End If
        End If
        ' Only the tooth's file is checked for existence, and the paired button's file is then
        ' loaded as well.
        If My.Computer.FileSystem.FileExists(myImage) Then
            Dim oldImage As Drawing.Image = sender.BackgroundImage
            Dim oldOImage As Drawing.Image = obutton.BackgroundImage
            sender.BackgroundImage = Drawing.Image.FromFile(myImage)
            obutton.BackgroundImage = Drawing.Image.FromFile(m1Image)
            ' The old images are disposed only after the new ones are assigned, so a button never
            ' shows a disposed image. Image.FromFile keeps its file open until the image is
            ' disposed.
            If oldImage IsNot Nothing Then oldImage.Dispose()
            If oldOImage IsNot Nothing Then oldOImage.Dispose()
        End If
        If mtype = "A" Then
            If mcode = "NO" Then
                ' This deletes every row for this patient and tooth, whatever its date, so the
                ' tooth shows as normal at every date after the save.
                For Each dr As DataRowView In Me.ChartBindingSource.List
                    If dr("pnumber") = IDTextBox.Text And dr("tooth") = Mid(sender.name, 7, 2) Then
                        dr.Delete()
                    End If
                Next
            Else
                Dim newrow As DataRow = Dentalrecords2012DataSet.chart.NewRow
                newrow("pnumber") = IDTextBox.Text
                newrow("tooth") = Mid(sender.name, 7, 2)
                newrow("ccode") = mcode
                ' Only the date part of the picker is stored, so the row is drawn for that day and
                ' every later picked date.
                newrow("cdate") = DateTimePicker1.Value.Date
                Dentalrecords2012DataSet.chart.Rows.Add(newrow)
            End If
            ' Pending edits are committed first, so that UpdateAll writes both the added row and
            ' the deleted rows.
            Me.Validate()
            Me.ChartBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.Dentalrecords2012DataSet)
            Me.ChartTableAdapter.Dispose()
            Dim mpid As Integer = Trim(IDTextBox.Text)
            ' The reload brings back the saved rows for the patient in IDTextBox, so the binding
            ' source and the count in TextBox5 match the database.
            Me.ChartTableAdapter.FillByp(Me.Dentalrecords2012DataSet.chart, IDTextBox.Text)
            Me.TextBox5.Text = Str(Me.ChartBindingSource.Count)
        End If
    End Sub
    ''' <summary>
    ''' Draws the chart as it stood on the picked date, using the rows already loaded in
    ''' ChartBindingSource. It is called after every patient or date change.
    ''' </summary>
    Private Sub upchartfromdata()
        Dim mdate, mdate1 As Date
        Dim mtooth, mcode As String
        Dim m0 As Integer = 0
        ' Going through a string keeps the picker's time of day, so rows are compared against the
        ' full value and not just the date.
        mdate1 = DateTimePicker1.Value.ToString
        mdate = Today.Date
        ' Every tooth is reset to its NO image first, so a tooth with no rows up to the picked
        ' date shows as normal.
        Call fnormalchart()
        ' Rows are applied in list order, so when one tooth has several rows up to the picked
        ' date, the last one in the list decides its images.
        For Each dr As DataRowView In Me.ChartBindingSource.List
            mdate = dr("cdate")
            mtooth = dr("tooth")
            mcode = dr("ccode")
            ' These boxes end up showing the last row in the list, even when that row is dated
            ' after the picked date and is not drawn.
            TextBox2.Text = mtooth
            TextBox3.Text = mcode
            ' Example: if tooth 16 has rows dated two days before and two days after the picked
            ' date, only the earlier row's code is drawn.
            If mdate <= mdate1 Then
                If mtooth = "11" Then
                    Call psetimage(Button11, mcode, "Z", Button011)
                ElseIf mtooth = "12" Then
                    Call psetimage(Button12, mcode, "Z", Button012)
                ElseIf mtooth = "13" Then
                    Call psetimage(Button13, mcode, "Z", Button013)
                ElseIf mtooth = "14" Then
                    Call psetimage(Button14, mcode, "Z", Button014)
                ElseIf mtooth = "15" Then
                    Call psetimage(Button15, mcode, "Z", Button015)
                ElseIf mtooth = "16" Then
                    Call psetimage(Button16, mcode, "Z", Button016)
                ElseIf mtooth = "17" Then
                    Call psetimage(Button17, mcode, "Z", Button017)
                ElseIf mtooth = "18" Then
                    Call psetimage(Button18, mcode, "Z", Button018)
                ElseIf mtooth = "21" Then
                    Call psetimage(Button21, mcode, "Z", Button021)
                ElseIf mtooth = "22" Then
                    Call psetimage(Button22, mcode, "Z", Button022)
                ElseIf mtooth = "23" Then
                    Call psetimage(Button23, mcode, "Z", Button023)
                ElseIf mtooth = "24" Then
                    Call psetimage(Button24, mcode, "Z", Button024)
                ElseIf mtooth = "25" Then
                    Call psetimage(Button25, mcode, "Z", Button025)
                ElseIf mtooth = "26" Then
                    Call psetimage(Button26, mcode, "Z", Button026)
                ElseIf mtooth = "27" Then
                    Call psetimage(Button27, mcode, "Z", Button027)
                ElseIf mtooth = "28" Then
                    Call psetimage(Button28, mcode, "Z", Button028)
                End If
                ' The second chain covers teeth 31 to 48. A tooth value matches at most one branch
                ' in the two chains, and a value outside the 32 codes draws nothing.
                If mtooth = "31" Then
                    Call psetimage(Button31, mcode, "Z", Button031)
                ElseIf mtooth = "32" Then
                    Call psetimage(Button32, mcode, "Z", Button032)
                ElseIf mtooth = "33" Then
                    Call psetimage(Button33, mcode, "Z", Button033)
                ElseIf mtooth = "34" Then
                    Call psetimage(Button34, mcode, "Z", Button034)
                ElseIf mtooth = "35" Then
                    Call psetimage(Button35, mcode, "Z", Button035)
                ElseIf mtooth = "36" Then
                    Call psetimage(Button36, mcode, "Z", Button036)
                ElseIf mtooth = "37" Then
                    Call psetimage(Button37, mcode, "Z", Button037)
                ElseIf mtooth = "38" Then
                    Call psetimage(Button38, mcode, "Z", Button038)
                ElseIf mtooth = "41" Then
                    Call psetimage(Button41, mcode, "Z", Button041)
                ElseIf mtooth = "42" Then
                    Call psetimage(Button42, mcode, "Z", Button042)
                ElseIf mtooth = "43" Then
                    Call psetimage(Button43, mcode, "Z", Button043)
                ElseIf mtooth = "44" Then
                    Call psetimage(Button44, mcode, "Z", Button044)
                ElseIf mtooth = "45" Then
                    Call psetimage(Button45, mcode, "Z", Button045)
                ElseIf mtooth = "46" Then
                    Call psetimage(Button46, mcode, "Z", Button046)
                ElseIf mtooth = "47" Then
                    Call psetimage(Button47, mcode, "Z", Button047)
                ElseIf mtooth = "48" Then
                    Call psetimage(Button48, mcode, "Z", Button048)
                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' Uses mode "Z", so resetting to normal never asks for confirmation or deletes rows. A tooth
    ''' with no NO bitmap keeps whatever image it had.
    ''' </summary>
    Private Sub fnormalchart()
        psetimage(Button11, "NO", "Z", Button011)
        psetimage(Button12, "NO", "Z", Button012)
        psetimage(Button13, "NO", "Z", Button013)
        psetimage(Button14, "NO", "Z", Button014)
        psetimage(Button15, "NO", "Z", Button015)
        psetimage(Button16, "NO", "Z", Button016)
        psetimage(Button17, "NO", "Z", Button017)
        psetimage(Button18, "NO", "Z", Button018)
        psetimage(Button21, "NO", "Z", Button021)
        psetimage(Button22, "NO", "Z", Button022)
        psetimage(Button23, "NO", "Z", Button023)
        psetimage(Button24, "NO", "Z", Button024)
        psetimage(Button25, "NO", "Z", Button025)
        psetimage(Button26, "NO", "Z", Button026)
        psetimage(Button27, "NO", "Z", Button027)
        psetimage(Button28, "NO", "Z", Button028)
        psetimage(Button31, "NO", "Z", Button031)
        psetimage(Button32, "NO", "Z", Button032)
        psetimage(Button33, "NO", "Z", Button033)
        psetimage(Button34, "NO", "Z", Button034)
        psetimage(Button35, "NO", "Z", Button035)
        psetimage(Button36, "NO", "Z", Button036)
        psetimage(Button37, "NO", "Z", Button037)
        psetimage(Button38, "NO", "Z", Button038)
        psetimage(Button41, "NO", "Z", Button041)
        psetimage(Button42, "NO", "Z", Button042)
        psetimage(Button43, "NO", "Z", Button043)
        psetimage(Button44, "NO", "Z", Button044)
        psetimage(Button45, "NO", "Z", Button045)
        psetimage(Button46, "NO", "Z", Button046)
        psetimage(Button47, "NO", "Z", Button047)
        psetimage(Button48, "NO", "Z", Button048)
    End Sub
    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged
        ' Weekday with vbSunday counts Sunday as 1, and WeekdayName reads the number with the same
        ' Sunday base, so the label names the picked day.
        Label1.Text = WeekdayName(Weekday(DateTimePicker1.Value, vbSunday), False, FirstDayOfWeek.Sunday)
        TextBox4.Text = DateTimePicker1.Value.Date
        Call upchartfromdata()
    End Sub


    Private Sub Button57_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button57.Click
        ' Assigning a different Value raises ValueChanged, which also updates Label1 and redraws
        ' the chart.
        DateTimePicker1.Value = DateTimePicker1.Value.AddDays(-1)
        TextBox4.Text = DateTimePicker1.Value.Date
        Call upchartfromdata()
    End Sub

    Private Sub Button58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button58.Click
        DateTimePicker1.Value = DateTimePicker1.Value.AddDays(1)
        TextBox4.Text = DateTimePicker1.Value.Date
        Call upchartfromdata()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Trim(TextBox6.Text) = "" Then
            MsgBox("Please create a valid file name before saving a graphic image")
        Else
            ' The bitmap is a fixed 742 by 375 pixels, while the copy area is the picture box
            ' size, so any part of a larger box is cut off.
            Dim capture As New Bitmap(742, 375, Imaging.PixelFormat.Format32bppArgb)
            Dim g As Graphics = Graphics.FromImage(capture)
            ' This copies screen pixels, so the window must be visible and uncovered. The source
            ' point is the picture box position, which its parent converts to screen coordinates.
            Dim mscreenpt As Point = Me.PictureBox1.Parent.PointToScreen(Me.PictureBox1.Location)
            g.CopyFromScreen(mscreenpt.X, mscreenpt.Y, 0, 0, Me.PictureBox1.Bounds.Size, CopyPixelOperation.SourceCopy)
            g.Dispose()
            ' The snapshot replaces the picture box image, and the previous image is disposed
            ' after the swap. The box then shows the captured chart.
            Dim moldpicture As Image = Me.PictureBox1.Image
            Me.PictureBox1.Image = capture
            If moldpicture IsNot Nothing Then moldpicture.Dispose()
            FolderBrowserDialog1.ShowNewFolderButton = False
            FolderBrowserDialog1.Description = "Select Folder for the Graphic Image File"
            ' A cancelled dialog ends here without saving.
            If FolderBrowserDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
            ' The path is joined with "/", which Windows file APIs accept as a separator.
            Dim savefolder As String = FolderBrowserDialog1.SelectedPath
            ' The JPEG encoder is named so the file matches its ".jpg" extension.
            Me.PictureBox1.Image.Save(Trim(savefolder) & "/" & Trim(TextBox6.Text) & ".jpg", Imaging.ImageFormat.Jpeg)
            MsgBox("A Graphic image file named " & Trim(TextBox6.Text) & ".jpg has been created and saved")

        End If


    End Sub

    ''' <summary>
    ''' Moves the picker forward to the first row in list order whose date is later than the current
    ''' value. If no row is later, nothing changes.
    ''' </summary>
    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        Dim mdate, mdate1 As Date
        Dim x As Object
        ' The comparison uses the picker's full value with its time of day, so a row dated on the
        ' picked day itself does not count as later.
        mdate1 = DateTimePicker1.Value.ToString
        For Each dr As DataRowView In Me.ChartBindingSource.List
            x = dr("cdate")
            ' This finds the next recorded date only when the list is sorted by ascending date;
            ' otherwise it finds the first later row in the list.
            If x > mdate1 Then
                DateTimePicker1.Value = x
                TextBox4.Text = DateTimePicker1.Value.Date
                Call upchartfromdata()
                Exit For
            End If
        Next

    End Sub

    ''' <summary>
    ''' Moves the picker back to the latest row date before the picked day. It scans in list order
    ''' and stops at the first row on or after that day.
    ''' </summary>
    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
        Dim mdate, mdate1 As Date
        Dim x As Object
        mdate1 = DateTimePicker1.Value.Date
        ' The floor is 3650 days before today. If no row is dated between the floor and the picked
        ' day, the picker jumps to the floor date itself.
        mdate = Today.Date.AddDays(-3650)
        For Each dr As DataRowView In Me.ChartBindingSource.List
            x = dr("cdate")
            ' Example: rows dated 12, 7 and 3 days ago, with the picker at 5 days ago. The floor
            ' moves to 12 days ago and then to 7 days ago, and the 3-day row stops the scan, so
            ' the picker goes to 7 days ago.
            If x >= mdate1 Then
                Exit For
            ElseIf x > mdate Then
                mdate = x
            End If
        Next
        DateTimePicker1.Value = mdate
        TextBox4.Text = DateTimePicker1.Value.Date
        Call upchartfromdata()

    End Sub

End Class
