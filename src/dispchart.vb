' Shows one patient's dental chart as it stood on a chosen date. Load reads an image folder from
' the master table and the patient's chart rows, then upchartfromdata paints each tooth button
' with a bitmap chosen from a condition code and the button's name. The two label handlers move
' the date picker to a neighbouring chart date and repaint. Button1 captures PictureBox1's screen
' area and saves it as a JPEG. mpath and mpnumber are set once in Load and read by the other
' methods.
Imports System.Drawing.Imaging
Public Class dispchart
    ''' <summary>
    ''' Folder prefix for every tooth bitmap: the first DPATH master row's mname, trimmed, plus
    ''' "/dch/".
    ''' </summary>
    Dim mpath As String
    ''' <summary>
    ''' Patient ID read from dwdone's ID box; it selects the chart rows that are loaded.
    ''' </summary>
    Dim mpnumber As Integer

    Private Sub dispchart_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.DmasterTableAdapter.Fill(Me.Dentalrecords2012DataSet.dmaster)
        Me.DmasterTableAdapter.FillBymtype(Me.Dentalrecords2012DataSet.dmaster, "DPATH")
        ' Rows(0) is the first row in dmaster after the DPATH fill, so at least one row must be
        ' present here.
        mpath = Me.Dentalrecords2012DataSet.dmaster.Rows(0).Item("mname")
        mpath = Trim(mpath) + "/dch/"
        ' CInt throws unless dwdone's ID box holds a number.
        mpnumber = CInt(dwdone.IDTextBox.Text)
        Me.ChartTableAdapter.FillByp(Me.Dentalrecords2012DataSet.chart, mpnumber)
        PnameTextBox.Text = dwdone.PnameTextBox.Text
        DateTimePicker1.Value = Today.Date
        TextBox4.Text = DateTimePicker1.Value.Date
        ' Must come after mpath and the chart rows are loaded, because the drawing depends on
        ' both.
        upchartfromdata()

    End Sub
    ''' <summary>
    ''' Builds the file name from the code plus two digits of the button's own name. Example:
    ''' Button11 with "Z" gives Mid(...,7,2) = "11", so mpath + "NO11.bmp". Button011 with "Y" gives
    ''' Mid(...,8,2) = "11", so mpath + "NO11O.bmp". sender is an Object, so name and
    ''' BackgroundImage are resolved late-bound at run time.
    ''' </summary>
    Private Sub psetimage(ByVal sender As System.Object, ByVal mcode As String, ByVal mtype As String)
        Dim mfilenm As String
        mfilenm = mpath
        If mtype = "Y" Then
            mfilenm = mpath + mcode + Mid$(sender.name.ToString, 8, 2) + "O.bmp"
        Else
            mfilenm = mpath + mcode + Mid$(sender.name.ToString, 7, 2) + ".bmp"
        End If
        ' If the bitmap file is absent, the button keeps its current image. A code with no file
        ' therefore leaves the earlier picture showing.
        If My.Computer.FileSystem.FileExists(mfilenm) Then
            Dim moldimage As Image = sender.BackgroundImage
            ' Copying into a new Bitmap and disposing the loaded image releases the file that
            ' Image.FromFile holds open. The old background is disposed only after the new one is
            ' assigned.
            Using mloaded As Image = Image.FromFile(mfilenm)
                sender.BackgroundImage = New Drawing.Bitmap(mloaded)
            End Using
            If moldimage IsNot Nothing Then moldimage.Dispose()
        End If
    End Sub
    Private Sub upchartfromdata()
        Dim mxdate As Date = DateTimePicker1.Value
        Dim mcounter As Integer = 0
        Dim mctooth, mccode As String
        Dim mvdate As Date = Today.Date
        ' Every tooth starts from its normal image, so a tooth charted only after mxdate is shown
        ' normal again when an earlier date is picked.
        For Each mtooth As Control In Me.Controls
            ' "##" needs exactly two digits, so this matches Button11 but not Button1 or
            ' Button011. The next line matches the three-digit set. Only controls placed directly
            ' on the form are visited.
            If mtooth.Name Like "Button##" Then Call psetimage(mtooth, "NO", "Z")
            If mtooth.Name Like "Button0##" Then Call psetimage(mtooth, "NO", "Y")
        Next
        ' Rows are applied in list order. When a tooth has several rows up to mxdate, the last one
        ' whose bitmap exists decides its image.
        For Each RowView As DataRowView In ChartBindingSource.List
            mvdate = RowView.Item("cdate")
            mctooth = RowView.Item("tooth")
            mccode = RowView.Item("ccode")
            ' Rows dated after the picker value are skipped, so the chart shows only entries made
            ' up to the chosen date.
            If mvdate <= mxdate Then
                If mctooth = "11" Then
                    Call psetimage(Button11, mccode, "Z")
                    Call psetimage(Button011, mccode, "Y")
                ElseIf mctooth = "12" Then
                    Call psetimage(Button12, mccode, "Z")
                    Call psetimage(Button012, mccode, "Y")
                ElseIf mctooth = "13" Then
                    Call psetimage(Button13, mccode, "Z")
                    Call psetimage(Button013, mccode, "Y")
                ElseIf mctooth = "14" Then
                    Call psetimage(Button14, mccode, "Z")
                    Call psetimage(Button014, mccode, "Y")
                ElseIf mctooth = "15" Then
                    Call psetimage(Button15, mccode, "Z")
                    Call psetimage(Button015, mccode, "Y")
                ElseIf mctooth = "16" Then
                    Call psetimage(Button16, mccode, "Z")
                    Call psetimage(Button016, mccode, "Y")
                ElseIf mctooth = "17" Then
                    Call psetimage(Button17, mccode, "Z")
                    Call psetimage(Button017, mccode, "Y")
                ElseIf mctooth = "18" Then
                    Call psetimage(Button18, mccode, "Z")
                    Call psetimage(Button018, mccode, "Y")
                ElseIf mctooth = "21" Then
                    Call psetimage(Button21, mccode, "Z")
                    Call psetimage(Button021, mccode, "Y")
                ElseIf mctooth = "22" Then
                    Call psetimage(Button22, mccode, "Z")
                    Call psetimage(Button022, mccode, "Y")
                ElseIf mctooth = "23" Then
                    Call psetimage(Button23, mccode, "Z")
                    Call psetimage(Button023, mccode, "Y")
                ElseIf mctooth = "24" Then
                    Call psetimage(Button24, mccode, "Z")
                    Call psetimage(Button024, mccode, "Y")
                ElseIf mctooth = "25" Then
                    Call psetimage(Button25, mccode, "Z")
                    Call psetimage(Button025, mccode, "Y")
                ElseIf mctooth = "26" Then
                    Call psetimage(Button26, mccode, "Z")
                    Call psetimage(Button026, mccode, "Y")
                ElseIf mctooth = "27" Then
                    Call psetimage(Button27, mccode, "Z")
                    Call psetimage(Button027, mccode, "Y")
                ElseIf mctooth = "28" Then
                    Call psetimage(Button28, mccode, "Z")
                    Call psetimage(Button028, mccode, "Y")
                End If
                ' This second chain covers tooth codes 31 to 48. A code found in neither chain
                ' changes nothing.
                If mctooth = "31" Then
                    Call psetimage(Button31, mccode, "Z")
                    Call psetimage(Button031, mccode, "Y")
                ElseIf mctooth = "32" Then
                    Call psetimage(Button32, mccode, "Z")
                    Call psetimage(Button032, mccode, "Y")
                ElseIf mctooth = "33" Then
                    Call psetimage(Button33, mccode, "Z")
                    Call psetimage(Button033, mccode, "Y")
                ElseIf mctooth = "34" Then
                    Call psetimage(Button34, mccode, "Z")
                    Call psetimage(Button034, mccode, "Y")
                ElseIf mctooth = "35" Then
                    Call psetimage(Button35, mccode, "Z")
                    Call psetimage(Button035, mccode, "Y")
                ElseIf mctooth = "36" Then
                    Call psetimage(Button36, mccode, "Z")
                    Call psetimage(Button036, mccode, "Y")
                ElseIf mctooth = "37" Then
                    Call psetimage(Button37, mccode, "Z")
                    Call psetimage(Button037, mccode, "Y")
                ElseIf mctooth = "38" Then
                    Call psetimage(Button38, mccode, "Z")
                    Call psetimage(Button038, mccode, "Y")
                ElseIf mctooth = "41" Then
                    Call psetimage(Button41, mccode, "Z")
                    Call psetimage(Button041, mccode, "Y")
                ElseIf mctooth = "42" Then
                    Call psetimage(Button42, mccode, "Z")
                    Call psetimage(Button042, mccode, "Y")
                ElseIf mctooth = "43" Then
                    Call psetimage(Button43, mccode, "Z")
                    Call psetimage(Button043, mccode, "Y")
                ElseIf mctooth = "44" Then
                    Call psetimage(Button44, mccode, "Z")
                    Call psetimage(Button044, mccode, "Y")
                ElseIf mctooth = "45" Then
                    Call psetimage(Button45, mccode, "Z")
                    Call psetimage(Button045, mccode, "Y")
                ElseIf mctooth = "46" Then
                    Call psetimage(Button46, mccode, "Z")
                    Call psetimage(Button046, mccode, "Y")
                ElseIf mctooth = "47" Then
                    Call psetimage(Button47, mccode, "Z")
                    Call psetimage(Button047, mccode, "Y")
                ElseIf mctooth = "48" Then
                    Call psetimage(Button48, mccode, "Z")
                    Call psetimage(Button048, mccode, "Y")
                End If
            End If
        Next
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' A name in TextBox6 is required, because it becomes the JPEG file name.
        If Trim(TextBox6.Text) = "" Then
            MsgBox("Please create a valid file name before saving a graphic image")
            Exit Sub
        End If
        ' The bitmap has a fixed size. CopyFromScreen copies PictureBox1.Bounds.Size into it, so a
        ' larger box is cut off and a smaller one leaves part of the bitmap blank.
        Dim bitMapRegion As Drawing.Bitmap = New Drawing.Bitmap(742, 375, Drawing.Imaging.PixelFormat.Format32bppArgb)
        Dim moldpicture As Image = PictureBox1.Image
        Using imageGraphic As Drawing.Graphics = Drawing.Graphics.FromImage(bitMapRegion)
            ' PictureBox1.Location is relative to its parent's client area, so the parent converts
            ' it to screen coordinates.
            Dim mscreenpt As Drawing.Point = PictureBox1.Parent.PointToScreen(PictureBox1.Location)
            ' Pixels come from the screen itself, so whatever is drawn over the box at that moment
            ' is captured too.
            imageGraphic.CopyFromScreen(mscreenpt.X, mscreenpt.Y, 0, 0, PictureBox1.Bounds.Size, CopyPixelOperation.SourceCopy)
        End Using
        PictureBox1.Image = bitMapRegion
        ' The previous picture is disposed only after the new bitmap replaces it.
        If moldpicture IsNot Nothing Then moldpicture.Dispose()
        FolderBrowserDialog1.ShowNewFolderButton = False
        FolderBrowserDialog1.Description = "Select Folder for the Graphic Image File"
        ' On cancel, the captured image stays in PictureBox1, but no file is written.
        If FolderBrowserDialog1.ShowDialog() <> DialogResult.OK Then
            Exit Sub
        End If
        Dim mdir As String
        mdir = FolderBrowserDialog1.SelectedPath
        ' The user's folder and TextBox6's name, both trimmed, are joined with "/" and saved as
        ' JPEG.
        PictureBox1.Image.Save(Trim(mdir) + "/" + Trim(TextBox6.Text) + ".jpg", ImageFormat.Jpeg)
        MsgBox("A Graphic image file named " & Trim(TextBox6.Text) & ".jpg has been created and saved")
    End Sub

    ''' <summary>
    ''' Jumps to the first row, in list order, dated after the picker value. That is the next chart
    ''' date only when the list is sorted by ascending cdate.
    ''' </summary>
    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        Dim mxdate As Date = DateTimePicker1.Value.ToString
        Dim mvdate As Object
        For Each RowView As DataRowView In ChartBindingSource.List
            mvdate = RowView.Item("cdate")
            ' mvdate is an Object, so this comparison is late-bound against the Date.
            If mvdate > mxdate Then
                DateTimePicker1.Value = mvdate
                TextBox4.Text = DateTimePicker1.Value.Date
                Call upchartfromdata()
                ' Stops at the first later row. If no row is later, the picker and chart stay
                ' unchanged.
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Searches for the latest row date before the picker. Example: rows on days 10, 20 and 30 with
    ''' the picker on day 30 stop the loop at day 30, leaving mrdate at day 20.
    ''' </summary>
    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
        Dim mxdate As Date = DateTimePicker1.Value.ToString
        Dim mvdate As Object
        ' Floor 3650 days before today. Older rows never replace it, and if no row qualifies the
        ' picker moves to this floor.
        Dim mrdate As Date = Today.AddDays(-3650)
        For Each RowView As DataRowView In ChartBindingSource.List
            mvdate = RowView.Item("cdate")
            ' Stopping at the first row on or after the picker value relies on the list being in
            ' ascending date order.
            If mvdate >= mxdate Then
                Exit For
            ElseIf mvdate > mrdate Then
                mrdate = mvdate
            End If
        Next
        DateTimePicker1.Value = mrdate
        TextBox4.Text = DateTimePicker1.Value.Date
        Call upchartfromdata()
    End Sub
End Class
