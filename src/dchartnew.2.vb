' Lets the user place two-letter chart codes on tooth buttons by dragging them from a palette of
' image buttons. On load, the form fills its dataset tables, works out the data folder from
' another form's label, and stops if the base bitmap is missing. It then gives each palette button
' its bitmap and calls upchartfromdata. Each palette button starts a copy drag that carries its
' code as a String. Each target ButtonNN accepts text in DragEnter, and in DragDrop passes itself,
' the code, the letter "A" and its partner control Button0NN to psetimage. The shared mpath field
' is set in Load before any image is read.
Partial Public Class dchartnew
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The order of steps matters. The folder check runs before the patient and chart fills and
    ''' before any image load, so a missing folder closes the form without touching those tables.
    ''' upchartfromdata runs last, after the chart rows for this patient and all 26 palette images
    ''' are in place.
    ''' </summary>
    Private Sub dchart_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' Fills dmaster through the adapter's FillBymtype query with the argument "DPATH". Nothing
        ' else in Load reads dmaster; the folder comes from the other form's label instead.
        Me.DmasterTableAdapter.FillBymtype(Me.DentalRecords2012DataSet.dmaster, "DPATH")


        ' Drops the first 22 characters of dpopen.Label1.Text and keeps the rest as the data
        ' folder. For example, a 30-character label gives Mid(text, 23, 8), and the folder becomes
        ' those last 8 characters plus "/dch/". A label of exactly 22 characters gives "/dch/"
        ' alone. A shorter one gives a negative length, and Mid throws ArgumentException.
        mpath = Mid(dpopen.Label1.Text, 23, Len(dpopen.Label1.Text) - 22) & "/dch/"
        ' Only NO11.bmp is tested. If it exists but any of the other 25 listed bitmaps is absent,
        ' Image.FromFile below raises FileNotFoundException for that file.
        If My.Computer.FileSystem.FileExists(mpath & "NO11.bmp") = False Then
            MsgBox("Please create the 'DCH' folder with graphics file in your data folder to enable Dental Charting")
            ' Close does not end this handler by itself. Exit Sub is what stops the fills and
            ' image loads from running on a form that is already closing.
            Me.Close()
            Exit Sub
        End If

        ' Loads every patient row. Later typing in TextBox1 replaces this table's contents with a
        ' name-filtered set.
        Me.DpatientTableAdapter.Fill(Me.DentalRecords2012DataSet.dpatient)
        Dim c As Integer
        ' Under implicit conversion the text becomes an Integer. For example, "42" gives 42, while
        ' empty or non-numeric text raises InvalidCastException before any chart rows are loaded.
        c = IDTextBox.Text

        ' Loads only the chart rows that FillByp selects for patient c, so ChartBindingSource then
        ' holds just this patient's entries.
        Me.ChartTableAdapter.FillByp(Me.DentalRecords2012DataSet.chart, c)
        ' Str puts a leading space before non-negative numbers, so three chart rows show as " 3"
        ' rather than "3".
        TextBox5.Text = Str(ChartBindingSource.Count)

        ' Weekday with Sunday as the first day returns 1 to 7. WeekdayName with the same first day
        ' maps that number back, so a Monday gives 2 and then "Monday". False asks for the full
        ' name, not the abbreviation.
        Label1.Text = WeekdayName(Weekday(DateTimePicker1.Value, FirstDayOfWeek.Sunday), False, FirstDayOfWeek.Sunday)
        ' .Date sets the time to midnight, so converting to String gives only the short date in
        ' the current culture, with no time part.
        TextBox4.Text = DateTimePicker1.Value.Date

        ' Each palette button shows the bitmap whose first two letters match the code its
        ' MouseDown handler drags. For example, Buttond03 shows CO11.bmp and drags "CO". Keep the
        ' two lists in step when adding a code. Image.FromFile holds the file open for as long as
        ' the image is in use.
        Buttond01.BackgroundImage = Image.FromFile(mpath & "NO11.bmp")
        Buttond02.BackgroundImage = Image.FromFile(mpath & "AB11.bmp")
        Buttond03.BackgroundImage = Image.FromFile(mpath & "CO11.bmp")
        Buttond04.BackgroundImage = Image.FromFile(mpath & "MO11.bmp")
        Buttond05.BackgroundImage = Image.FromFile(mpath & "DO11.bmp")
        Buttond06.BackgroundImage = Image.FromFile(mpath & "EX11.bmp")
        Buttond07.BackgroundImage = Image.FromFile(mpath & "RC11.bmp")
        Buttond08.BackgroundImage = Image.FromFile(mpath & "OF11.bmp")
        Buttond09.BackgroundImage = Image.FromFile(mpath & "MF11.bmp")
        Buttond10.BackgroundImage = Image.FromFile(mpath & "DF11.bmp")
        Buttond11.BackgroundImage = Image.FromFile(mpath & "CR11.bmp")
        Buttond12.BackgroundImage = Image.FromFile(mpath & "PO11.bmp")
        Buttond13.BackgroundImage = Image.FromFile(mpath & "PA11.bmp")
        Buttond14.BackgroundImage = Image.FromFile(mpath & "IM11.bmp")
        Buttond15.BackgroundImage = Image.FromFile(mpath & "AF11.bmp")
        Buttond16.BackgroundImage = Image.FromFile(mpath & "IC11.bmp")
        Buttond17.BackgroundImage = Image.FromFile(mpath & "TC11.bmp")
        Buttond18.BackgroundImage = Image.FromFile(mpath & "RP11.bmp")
        Buttond19.BackgroundImage = Image.FromFile(mpath & "VE11.bmp")
        Buttond20.BackgroundImage = Image.FromFile(mpath & "RQ11.bmp")
        Buttond21.BackgroundImage = Image.FromFile(mpath & "RT11.bmp")
        Buttond22.BackgroundImage = Image.FromFile(mpath & "RN11.bmp")
        Buttond23.BackgroundImage = Image.FromFile(mpath & "MD11.bmp")
        Buttond24.BackgroundImage = Image.FromFile(mpath & "ZF11.bmp")
        Buttond25.BackgroundImage = Image.FromFile(mpath & "PT11.bmp")
        ' Buttond26 is the last palette entry. Its code "RK" is the one dragged by
        ' buttond26_mousedown.
        Buttond26.BackgroundImage = Image.FromFile(mpath & "RK11.bmp")
        ' now dropin all charting
        upchartfromdata()
    End Sub

    ''' <summary>
    ''' Runs on every change to the text, so each keystroke sends a new query and replaces the rows
    ''' in dpatient.
    ''' </summary>
    Private Sub TextBox1_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox1.TextChanged
        Dim a As String
        ' Trims the input and wraps it in % wildcards. Typing " ann " sends "%ann%", and an empty
        ' box sends "%%".
        a = "%" & Trim(TextBox1.Text) & "%"
        Me.DpatientTableAdapter.FillByname(Me.DentalRecords2012DataSet.dpatient, a)
    End Sub

    ''' <summary>
    ''' DoDragDrop does not return until the drag ends. Passing a String makes the data available in
    ''' text format, which is what every target's DragEnter checks for. Only Copy is offered, which
    ''' is why the targets set Copy as their effect.
    ''' </summary>
    Private Sub buttond01_mousedown(sender As System.Object, e As System.EventArgs) Handles Buttond01.MouseDown
        DoDragDrop("NO", DragDropEffects.Copy)
    End Sub
    Private Sub buttond02_mousedown(sender As System.Object, e As System.EventArgs) Handles Buttond02.MouseDown
        DoDragDrop("AB", DragDropEffects.Copy)
    End Sub
    Private Sub buttond03_mousedown(sender As System.Object, e As System.EventArgs) Handles Buttond03.MouseDown
        DoDragDrop("CO", DragDropEffects.Copy)
    End Sub
    Private Sub buttond04_mousedown(sender As System.Object, e As System.EventArgs) Handles Buttond04.MouseDown
        DoDragDrop("MO", DragDropEffects.Copy)
    End Sub
    Private Sub buttond05_mousedown(sender As System.Object, e As System.EventArgs) Handles Buttond05.MouseDown
        DoDragDrop("DO", DragDropEffects.Copy)
    End Sub
    Private Sub buttond06_mousedown(sender As System.Object, e As System.EventArgs) Handles Buttond06.MouseDown
        DoDragDrop("EX", DragDropEffects.Copy)
    End Sub
    Private Sub buttond07_mousedown(sender As System.Object, e As System.EventArgs) Handles Buttond07.MouseDown
        DoDragDrop("RC", DragDropEffects.Copy)
    End Sub
    Private Sub buttond08_mousedown(sender As System.Object, e As System.EventArgs) Handles Buttond08.MouseDown
        DoDragDrop("OF", DragDropEffects.Copy)
    End Sub
    Private Sub buttond09_mousedown(sender As System.Object, e As System.EventArgs) Handles Buttond09.MouseDown
        DoDragDrop("MF", DragDropEffects.Copy)
    End Sub
    ''' <summary>
    ''' The Handles clause, not the method name, ties this handler to Buttond10. The extra 0 in the
    ''' name has no effect. The same holds for the handlers for 12, 13 and 15.
    ''' </summary>
    Private Sub buttond010_mousedown(sender As System.Object, e As System.EventArgs) Handles Buttond10.MouseDown
        DoDragDrop("DF", DragDropEffects.Copy)
    End Sub
    Private Sub buttond11_mousedown(sender As System.Object, e As System.EventArgs) Handles Buttond11.MouseDown
        DoDragDrop("CR", DragDropEffects.Copy)
    End Sub
    Private Sub buttond012_mousedown(sender As System.Object, e As System.EventArgs) Handles Buttond12.MouseDown
        DoDragDrop("PO", DragDropEffects.Copy)
    End Sub
    Private Sub buttond013_mousedown(sender As System.Object, e As System.EventArgs) Handles Buttond13.MouseDown
        DoDragDrop("PA", DragDropEffects.Copy)
    End Sub
    Private Sub buttond14_mousedown(sender As System.Object, e As System.EventArgs) Handles Buttond14.MouseDown
        DoDragDrop("IM", DragDropEffects.Copy)
    End Sub
    Private Sub buttond015_mousedown(sender As System.Object, e As System.EventArgs) Handles Buttond15.MouseDown
        DoDragDrop("AF", DragDropEffects.Copy)
    End Sub
    Private Sub buttond16_mousedown(sender As System.Object, e As System.EventArgs) Handles Buttond16.MouseDown
        DoDragDrop("IC", DragDropEffects.Copy)
    End Sub
    Private Sub buttond17_mousedown(sender As System.Object, e As System.EventArgs) Handles Buttond17.MouseDown
        DoDragDrop("TC", DragDropEffects.Copy)
    End Sub
    Private Sub buttond18_mousedown(sender As System.Object, e As System.EventArgs) Handles Buttond18.MouseDown
        DoDragDrop("RP", DragDropEffects.Copy)
    End Sub
    ''' <summary>
    ''' The handlers for 20 and 19 are listed in swapped order. Each is bound by its own Handles
    ''' clause, so the order of the methods does not change behaviour.
    ''' </summary>
    Private Sub buttond20_mousedown(sender As System.Object, e As System.EventArgs) Handles Buttond20.MouseDown
        DoDragDrop("RQ", DragDropEffects.Copy)
    End Sub
    Private Sub buttond19_mousedown(sender As System.Object, e As System.EventArgs) Handles Buttond19.MouseDown
        DoDragDrop("VE", DragDropEffects.Copy)
    End Sub
    Private Sub buttond21_mousedown(sender As System.Object, e As System.EventArgs) Handles Buttond21.MouseDown
        DoDragDrop("RT", DragDropEffects.Copy)
    End Sub
    Private Sub buttond22_mousedown(sender As System.Object, e As System.EventArgs) Handles Buttond22.MouseDown
        DoDragDrop("RN", DragDropEffects.Copy)
    End Sub
    Private Sub buttond23_mousedown(sender As System.Object, e As System.EventArgs) Handles Buttond23.MouseDown
        DoDragDrop("MD", DragDropEffects.Copy)
    End Sub
    Private Sub buttond24_mousedown(sender As System.Object, e As System.EventArgs) Handles Buttond24.MouseDown
        DoDragDrop("ZF", DragDropEffects.Copy)
    End Sub
    Private Sub buttond25_mousedown(sender As System.Object, e As System.EventArgs) Handles Buttond25.MouseDown
        DoDragDrop("PT", DragDropEffects.Copy)
    End Sub
    Private Sub buttond26_mousedown(sender As System.Object, e As System.EventArgs) Handles Buttond26.MouseDown
        DoDragDrop("RK", DragDropEffects.Copy)
    End Sub

    '11
    Private Sub Button11_DragEnter(sender As Object, e As DragEventArgs) Handles Button11.DragEnter
        ' Copy is accepted only when the dragged data has a text format. Setting an effect outside
        ' the allowed Copy would show the no-drop cursor and block the drop.
        If e.Data.GetDataPresent(DataFormats.Text) Then e.Effect = DragDropEffects.Copy
    End Sub
    ''' <summary>
    ''' This runs only when DragEnter has set an allowed effect. Without the text check there, a
    ''' drop of non-text data would reach GetData and fail on ToString.
    ''' </summary>
    Private Sub Button11_DragDrop(sender As Object, e As DragEventArgs) Handles Button11.DragDrop
        ' DragEnter lets only text through, so GetData finds the code.
        Dim mfound As String = e.Data.GetData(DataFormats.Text).ToString()
        ' Passes the drop target as sender, the dropped code such as "CO", the fixed letter "A",
        ' and Button011, the control named with the same digits plus a leading 0. Each target
        ' below repeats this pairing with its own digits.
        psetimage(sender, mfound, "A", Button011)
    End Sub
    '12
    Private Sub Button12_DragEnter(sender As Object, e As DragEventArgs) Handles Button12.DragEnter
        ' Same text-only acceptance as Button11. A drag from elsewhere carrying text is also
        ' accepted, and its whole text is passed on as the code.
        If e.Data.GetDataPresent(DataFormats.Text) Then e.Effect = DragDropEffects.Copy
    End Sub
    Private Sub Button12_DragDrop(sender As Object, e As DragEventArgs) Handles Button12.DragDrop
        Dim mfound As String = e.Data.GetData(DataFormats.Text).ToString()
        ' Button12 pairs with Button012, following the same pattern as 11.
        psetimage(sender, mfound, "A", Button012)
    End Sub
    '13
    Private Sub Button13_DragEnter(sender As Object, e As DragEventArgs) Handles Button13.DragEnter
        If e.Data.GetDataPresent(DataFormats.Text) Then e.Effect = DragDropEffects.Copy
    End Sub
    Private Sub Button13_DragDrop(sender As Object, e As DragEventArgs) Handles Button13.DragDrop
        Dim mfound As String = e.Data.GetData(DataFormats.Text).ToString()
        psetimage(sender, mfound, "A", Button013)
    End Sub
    '14
    Private Sub Button14_DragEnter(sender As Object, e As DragEventArgs) Handles Button14.DragEnter
        If e.Data.GetDataPresent(DataFormats.Text) Then e.Effect = DragDropEffects.Copy
    End Sub
    Private Sub Button14_DragDrop(sender As Object, e As DragEventArgs) Handles Button14.DragDrop
        Dim mfound As String = e.Data.GetData(DataFormats.Text).ToString()
        ' The label comment above each pair gives the digits shared by the target ButtonNN and its
        ' partner Button0NN.
        psetimage(sender, mfound, "A", Button014)
    End Sub
    '15
    Private Sub Button15_DragEnter(sender As Object, e As DragEventArgs) Handles Button15.DragEnter
        If e.Data.GetDataPresent(DataFormats.Text) Then e.Effect = DragDropEffects.Copy
    End Sub
    Private Sub Button15_DragDrop(sender As Object, e As DragEventArgs) Handles Button15.DragDrop
        Dim mfound As String = e.Data.GetData(DataFormats.Text).ToString()
        psetimage(sender, mfound, "A", Button015)
    End Sub
    '16
    Private Sub Button16_DragEnter(sender As Object, e As DragEventArgs) Handles Button16.DragEnter
        If e.Data.GetDataPresent(DataFormats.Text) Then e.Effect = DragDropEffects.Copy
    End Sub
    Private Sub Button16_DragDrop(sender As Object, e As DragEventArgs) Handles Button16.DragDrop
        Dim mfound As String = e.Data.GetData(DataFormats.Text).ToString()
        psetimage(sender, mfound, "A", Button016)
    End Sub
    '17
    Private Sub Button17_DragEnter(sender As Object, e As DragEventArgs) Handles Button17.DragEnter
        If e.Data.GetDataPresent(DataFormats.Text) Then e.Effect = DragDropEffects.Copy
    End Sub
    Private Sub Button17_DragDrop(sender As Object, e As DragEventArgs) Handles Button17.DragDrop
        Dim mfound As String = e.Data.GetData(DataFormats.Text).ToString()
        psetimage(sender, mfound, "A", Button017)
    End Sub
    '18
    Private Sub Button18_DragEnter(sender As Object, e As DragEventArgs) Handles Button18.DragEnter
        If e.Data.GetDataPresent(DataFormats.Text) Then e.Effect = DragDropEffects.Copy
    End Sub
    Private Sub Button18_DragDrop(sender As Object, e As DragEventArgs) Handles Button18.DragDrop
        Dim mfound As String = e.Data.GetData(DataFormats.Text).ToString()
        ' Button18 pairs with Button018. Targets run 11 to 18 here, and the numbering resumes at
        ' 21.
        psetimage(sender, mfound, "A", Button018)
    End Sub

    '21
    Private Sub Button21_DragEnter(sender As Object, e As DragEventArgs) Handles Button21.DragEnter
        ' Targets 21 to 28 work like 11 to 18: the same text check on enter, and a drop pairs
        ' ButtonNN with Button0NN.
        If e.Data.GetDataPresent(DataFormats.Text) Then e.Effect = DragDropEffects.Copy
    End Sub
    Private Sub Button21_DragDrop(sender As Object, e As DragEventArgs) Handles Button21.DragDrop
        Dim mfound As String = e.Data.GetData(DataFormats.Text).ToString()
        psetimage(sender, mfound, "A", Button021)
    End Sub
    '22
    Private Sub Button22_DragEnter(sender As Object, e As DragEventArgs) Handles Button22.DragEnter
        If e.Data.GetDataPresent(DataFormats.Text) Then e.Effect = DragDropEffects.Copy
    End Sub
    Private Sub Button22_DragDrop(sender As Object, e As DragEventArgs) Handles Button22.DragDrop
        Dim mfound As String = e.Data.GetData(DataFormats.Text).ToString()
        ' Button22 pairs with Button022. Only the partner control changes between handlers; the
        ' code and "A" are passed through unchanged.
        psetimage(sender, mfound, "A", Button022)
    End Sub
    '23
    Private Sub Button23_DragEnter(sender As Object, e As DragEventArgs) Handles Button23.DragEnter
        If e.Data.GetDataPresent(DataFormats.Text) Then e.Effect = DragDropEffects.Copy
    End Sub
    Private Sub Button23_DragDrop(sender As Object, e As DragEventArgs) Handles Button23.DragDrop
        Dim mfound As String = e.Data.GetData(DataFormats.Text).ToString()
        psetimage(sender, mfound, "A", Button023)
    End Sub
    '24
    Private Sub Button24_DragEnter(sender As Object, e As DragEventArgs) Handles Button24.DragEnter
        If e.Data.GetDataPresent(DataFormats.Text) Then e.Effect = DragDropEffects.Copy
    End Sub
    Private Sub Button24_DragDrop(sender As Object, e As DragEventArgs) Handles Button24.DragDrop
        Dim mfound As String = e.Data.GetData(DataFormats.Text).ToString()
        psetimage(sender, mfound, "A", Button024)
    End Sub
    '25
    Private Sub Button25_DragEnter(sender As Object, e As DragEventArgs) Handles Button25.DragEnter
        If e.Data.GetDataPresent(DataFormats.Text) Then e.Effect = DragDropEffects.Copy
    End Sub
    Private Sub Button25_DragDrop(sender As Object, e As DragEventArgs) Handles Button25.DragDrop
        Dim mfound As String = e.Data.GetData(DataFormats.Text).ToString()
        ' Button25 pairs with Button025. A drop places whatever code the drag carried, so dropping
        ' again on the same button passes a new code to psetimage.
        psetimage(sender, mfound, "A", Button025)
    End Sub
    '26
    Private Sub Button26_DragEnter(sender As Object, e As DragEventArgs) Handles Button26.DragEnter
        If e.Data.GetDataPresent(DataFormats.Text) Then e.Effect = DragDropEffects.Copy
    End Sub
    Private Sub Button26_DragDrop(sender As Object, e As DragEventArgs) Handles Button26.DragDrop
        Dim mfound As String = e.Data.GetData(DataFormats.Text).ToString()
        psetimage(sender, mfound, "A", Button026)
    End Sub
    '27
    Private Sub Button27_DragEnter(sender As Object, e As DragEventArgs) Handles Button27.DragEnter
        If e.Data.GetDataPresent(DataFormats.Text) Then e.Effect = DragDropEffects.Copy
    End Sub
    Private Sub Button27_DragDrop(sender As Object, e As DragEventArgs) Handles Button27.DragDrop
        Dim mfound As String = e.Data.GetData(DataFormats.Text).ToString()
        psetimage(sender, mfound, "A", Button027)
    End Sub
    '28
    Private Sub Button28_DragEnter(sender As Object, e As DragEventArgs) Handles Button28.DragEnter
        If e.Data.GetDataPresent(DataFormats.Text) Then e.Effect = DragDropEffects.Copy
    End Sub
    Private Sub Button28_DragDrop(sender As Object, e As DragEventArgs) Handles Button28.DragDrop
        Dim mfound As String = e.Data.GetData(DataFormats.Text).ToString()
        ' Button28 pairs with Button028, the last target in the 21 to 28 run.
        psetimage(sender, mfound, "A", Button028)
    End Sub

    '31
    Private Sub Button31_DragEnter(sender As Object, e As DragEventArgs) Handles Button31.DragEnter
        ' Targets 31 to 38 repeat the same accept-and-forward pattern, each pairing ButtonNN with
        ' Button0NN.
        If e.Data.GetDataPresent(DataFormats.Text) Then e.Effect = DragDropEffects.Copy
    End Sub
    Private Sub Button31_DragDrop(sender As Object, e As DragEventArgs) Handles Button31.DragDrop
        Dim mfound As String = e.Data.GetData(DataFormats.Text).ToString()
        psetimage(sender, mfound, "A", Button031)
    End Sub
    '32
    Private Sub Button32_DragEnter(sender As Object, e As DragEventArgs) Handles Button32.DragEnter
        If e.Data.GetDataPresent(DataFormats.Text) Then e.Effect = DragDropEffects.Copy
    End Sub
    Private Sub Button32_DragDrop(sender As Object, e As DragEventArgs) Handles Button32.DragDrop
        Dim mfound As String = e.Data.GetData(DataFormats.Text).ToString()
        psetimage(sender, mfound, "A", Button032)
    End Sub
    '33
    Private Sub Button33_DragEnter(sender As Object, e As DragEventArgs) Handles Button33.DragEnter
        If e.Data.GetDataPresent(DataFormats.Text) Then e.Effect = DragDropEffects.Copy
    End Sub
    Private Sub Button33_DragDrop(sender As Object, e As DragEventArgs) Handles Button33.DragDrop
        Dim mfound As String = e.Data.GetData(DataFormats.Text).ToString()
        ' Button33 pairs with Button033.
        psetimage(sender, mfound, "A", Button033)
    End Sub
    '34
    Private Sub Button34_DragEnter(sender As Object, e As DragEventArgs) Handles Button34.DragEnter
        If e.Data.GetDataPresent(DataFormats.Text) Then e.Effect = DragDropEffects.Copy
    End Sub
    Private Sub Button34_DragDrop(sender As Object, e As DragEventArgs) Handles Button34.DragDrop
        Dim mfound As String = e.Data.GetData(DataFormats.Text).ToString()
        psetimage(sender, mfound, "A", Button034)
    End Sub
    '35
    Private Sub Button35_DragEnter(sender As Object, e As DragEventArgs) Handles Button35.DragEnter
        If e.Data.GetDataPresent(DataFormats.Text) Then e.Effect = DragDropEffects.Copy
    End Sub
    Private Sub Button35_DragDrop(sender As Object, e As DragEventArgs) Handles Button35.DragDrop
        Dim mfound As String = e.Data.GetData(DataFormats.Text).ToString()
        psetimage(sender, mfound, "A", Button035)
    End Sub
    '36
    Private Sub Button36_DragEnter(sender As Object, e As DragEventArgs) Handles Button36.DragEnter
        If e.Data.GetDataPresent(DataFormats.Text) Then e.Effect = DragDropEffects.Copy
    End Sub
    Private Sub Button36_DragDrop(sender As Object, e As DragEventArgs) Handles Button36.DragDrop
        Dim mfound As String = e.Data.GetData(DataFormats.Text).ToString()
        ' Button36 pairs with Button036.
        psetimage(sender, mfound, "A", Button036)
    End Sub
    '37
    Private Sub Button37_DragEnter(sender As Object, e As DragEventArgs) Handles Button37.DragEnter
        If e.Data.GetDataPresent(DataFormats.Text) Then e.Effect = DragDropEffects.Copy
    End Sub
    Private Sub Button37_DragDrop(sender As Object, e As DragEventArgs) Handles Button37.DragDrop
        Dim mfound As String = e.Data.GetData(DataFormats.Text).ToString()
        psetimage(sender, mfound, "A", Button037)
    End Sub
    '38
    Private Sub Button38_DragEnter(sender As Object, e As DragEventArgs) Handles Button38.DragEnter
        If e.Data.GetDataPresent(DataFormats.Text) Then e.Effect = DragDropEffects.Copy
    End Sub
    Private Sub Button38_DragDrop(sender As Object, e As DragEventArgs) Handles Button38.DragDrop
        Dim mfound As String = e.Data.GetData(DataFormats.Text).ToString()
        ' Button38 pairs with Button038, the last target in the 31 to 38 run.
        psetimage(sender, mfound, "A", Button038)
    End Sub
    '41
    Private Sub Button41_DragEnter(sender As Object, e As DragEventArgs) Handles Button41.DragEnter
        ' Targets from 41 onward keep the same text-only check.
        If e.Data.GetDataPresent(DataFormats.Text) Then e.Effect = DragDropEffects.Copy
    End Sub
    Private Sub Button41_DragDrop(sender As Object, e As DragEventArgs) Handles Button41.DragDrop
        Dim mfound As String = e.Data.GetData(DataFormats.Text).ToString()
        ' Button41 pairs with Button041, passing the dropped code and "A" like every other target.
        psetimage(sender, mfound, "A", Button041)
    End Sub
    '42
    Private Sub Button42_DragEnter(sender As Object, e As DragEventArgs) Handles Button42.DragEnter
        ' Accepts a text drag over Button42 with the Copy effect, in the same way as the other
        ' targets.
        If e.Data.GetDataPresent(DataFormats.Text) Then e.Effect = DragDropEffects.Copy
    End Sub

End Class
