' A Windows Forms screen for writing, editing, saving and printing patient invoices and receipts,
' backed by table adapters over one typed dataset. Loading reads the settings row for print
' margins, clinic header text and the invoice series and counter, then fills patients, bill heads
' and invoices. The captions of Button2 and Button3 hold the edit and add modes, and fsettrue and
' fsetfalse unlock and lock the entry boxes to match. Button1 writes the invoice, bumps the stored
' counter after an addition and closes the form. The ten amount boxes feed maketotal, whose figure
' and words both PrintPage handlers draw.
Option Strict Off
Public Class Invoices
    ''' <summary>
    ''' cfocus is set by Button7, which is also the only place that shows ListBox2, so the list
    ''' handlers find it set, and by the bill head boxes as they are entered.
    ''' </summary>
    Dim cfocus As Control
    ''' <summary>
    ''' Next invoice number to issue: the stored counter plus one, set at load and written back as
    ''' the counter only after an added invoice is saved.
    ''' </summary>
    Dim minno As Integer
    ''' <summary>
    ''' Series prefix placed before the backslash in a new invoice number.
    ''' </summary>
    Dim miseries As String
    ''' <summary>
    ''' Invoice print margins used by PrintDocument1; a top margin of zero also makes the invoice
    ''' print the clinic header itself.
    ''' </summary>
    Dim mtopmargin As Integer
    Dim mleftmargin As Integer
    ''' <summary>
    ''' Receipt print margins used by PrintDocument2, with the same zero top margin rule for the
    ''' header.
    ''' </summary>
    Dim mrtopmargin As Integer
    Dim mrleftmargin As Integer
    ''' <summary>
    ''' Clinic header lines for printing; they keep these blank strings when the settings row holds
    ''' nulls.
    ''' </summary>
    Dim mclinicname As String = "   "
    Dim mcaddress As String = "   "
    Dim mccity As String = "  "
    Dim mcpin As String = "   "
    ''' <summary>
    ''' Settings come from row 0 of SMSdata before anything else needs them, and the counter becomes
    ''' minno, so a stored 41 gives the next new invoice 42. The invoice table is filled last and
    ''' maketotal runs once so the labels match the first invoice shown before any amount box
    ''' changes.
    ''' </summary>
    Private Sub Invoices_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim curid As Integer
        Me.DpatientTableAdapter.Fill(Me.Dentalrecords2012DataSet.dpatient)
        curid = Dentalrecords2012DataSet.dpatient(0).ID
        Me.SMSdataTableAdapter.Fill(Me.Dentalrecords2012DataSet.SMSdata)
        Me.SMSdataBindingSource.MoveFirst()
        mtopmargin = Me.Dentalrecords2012DataSet.SMSdata(0).itopmargin
        mleftmargin = Me.Dentalrecords2012DataSet.SMSdata(0).ileftmargin
        mrtopmargin = Me.Dentalrecords2012DataSet.SMSdata(0).rtopmargin
        mrleftmargin = Me.Dentalrecords2012DataSet.SMSdata(0).rleftmargin
        miseries = Me.Dentalrecords2012DataSet.SMSdata(0).iseries
        minno = Me.Dentalrecords2012DataSet.SMSdata(0).inumber + 1
        If Me.SMSdataBindingSource.Count > 0 Then ' There will always be just one row
            With Me.Dentalrecords2012DataSet.SMSdata.Rows(0)
                ' The IsDBNull checks keep the blank defaults, since converting a DBNull to a
                ' String field would throw.
                If Not IsDBNull(.Item("clinicname")) Then mclinicname = .Item("clinicname")
                If Not IsDBNull(.Item("caddress")) Then mcaddress = .Item("caddress")
                If Not IsDBNull(.Item("ccity")) Then mccity = .Item("ccity")
                If Not IsDBNull(.Item("cpin")) Then mcpin = .Item("cpin")
            End With
        End If
        Me.DmasterTableAdapter.FillBywtype(Me.Dentalrecords2012DataSet.dmaster)
        Me.InvoiceTableAdapter.Fill(Me.Dentalrecords2012DataSet.Invoice)
        maketotal()
        Exit Sub
    End Sub
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        Dim searchtext As String
        ' Percent signs, the SQL LIKE wildcard, go on both sides of the trimmed text, so typing
        ' "ram" searches with "%ram%"; the patient table is refilled on every keystroke.
        searchtext = "%" & Trim(TextBox1.Text) & "%"
        Me.DpatientTableAdapter.FillByname(Me.Dentalrecords2012DataSet.dpatient, searchtext)
        Exit Sub
    End Sub
    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        Dim mstr As String = " "
        ' The entry boxes are unlocked before the new row appears.
        fsettrue()
        ' Column defaults are set here so the row added through the navigator starts with today's
        ' date and the next number.
        Me.Dentalrecords2012DataSet.Invoice.idateColumn.DefaultValue = Today.Date
        ' Pads minno to five digits after the series and a backslash; Str puts a leading space for
        ' the sign, which Trim drops. With series "A", 7 becomes "A\00007" and 1234 becomes
        ' "A\01234". From 100000 up no branch matches and mstr keeps its single space.
        If minno < 10 Then
            mstr = miseries + "\" + "0000" + Trim(Str(minno))
        Else
            If minno < 100 Then
                mstr = miseries + "\" + "000" + Trim(Str(minno))
            Else
                If minno < 1000 Then
                    mstr = miseries + "\" + "00" + Trim(Str(minno))
                Else
                    If minno < 10000 Then
                        mstr = miseries + "\" + "0" + Trim(Str(minno))
                    Else
                        If minno < 100000 Then
                            mstr = miseries + "\" + Trim(Str(minno))
                        End If
                    End If
                End If
            End If
        End If
        Me.Dentalrecords2012DataSet.Invoice.inumberColumn.DefaultValue = mstr
        ' The colour and the hidden navigation buttons mark add mode and keep the user on the new
        ' row until it is saved or cancelled; Button3's cancel branch restores them.
        Me.BackColor = Color.LemonChiffon
        BindingNavigatorAddNewItem.Enabled = False
        BindingNavigatorMoveFirstItem.Available = False
        BindingNavigatorMoveLastItem.Available = False
        BindingNavigatorMoveNextItem.Available = False
        BindingNavigatorMovePreviousItem.Available = False
        Exit Sub
    End Sub
    ''' <summary>
    ''' The caption doubles as the mode flag, so the captions tested here must match those set here
    ''' and in Button1 exactly. Entering edit mode unlocks the boxes, allows deletion and disables
    ''' adding; leaving reverses each step.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If Button2.Text = "EDIT INVOICE" Then
            fsettrue()
            BindingNavigatorDeleteItem.Enabled = True
            Button3.Enabled = False
            Button2.Text = "EXIT EDIT MODE"
            Me.BackColor = Color.LemonChiffon
        Else
            If Button2.Text = "EXIT EDIT MODE" Then
                fsetfalse()
                BindingNavigatorDeleteItem.Enabled = False
                Button3.Enabled = True
                Button2.Text = "EDIT INVOICE"
                Me.BackColor = Color.Thistle
            End If
        End If
        Exit Sub
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' The caption again holds the state: ADD INVOICE starts an addition, any other caption
        ' cancels one.
        If Button3.Text = "ADD INVOICE" Then
            Button3.Text = "CANCEL ADDITION"
            ' The navigator's add item is enabled first, since PerformClick does nothing on a
            ' disabled item and the add handler disables it again after adding.
            BindingNavigatorAddNewItem.Enabled = True
            BindingNavigatorAddNewItem.Select()
            BindingNavigatorAddNewItem.PerformClick()
            InvoiceBindingSource.MoveLast() ' Mono's AddNew leaves the position on the old row.
        Else
            BindingNavigatorMoveFirstItem.Available = True
            BindingNavigatorMoveLastItem.Available = True
            BindingNavigatorMoveNextItem.Available = True
            BindingNavigatorMovePreviousItem.Available = True
            Button3.Text = "ADD INVOICE"
            ' Cancelling removes the current row, which is the one just added because the add
            ' branch moved to the last position, then relocks the boxes.
            InvoiceBindingSource.RemoveCurrent()
            Me.BackColor = Color.Thistle
            fsetfalse()
        End If
        Exit Sub
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Add mode is read from Button3's caption before this handler resets it to ADD INVOICE,
        ' after which it could no longer tell whether the row was new.
        Dim madded As Boolean = (Button3.Text = "CANCEL ADDITION")
        ' The patient selected in ListBox1 supplies the invoice's patient number, on edits as well
        ' as additions.
        PnumberTextBox.Text = ListBox1.SelectedValue
        PnumberTextBox.DataBindings("Text").WriteValue() ' Mono's Validate and EndEdit leave a value set in code unwritten.
        Me.Validate()
        Me.InvoiceBindingSource.EndEdit()
        ' Update must come before AcceptChanges: AcceptChanges clears the added, modified and
        ' deleted states that Update uses to choose its inserts, updates and deletes, so the other
        ' order would write nothing.
        Me.InvoiceTableAdapter.Update(Me.Dentalrecords2012DataSet.Invoice)
        Me.Dentalrecords2012DataSet.AcceptChanges()
        fsetfalse()
        Button2.Text = "EDIT INVOICE"
        Me.BackColor = Color.Thistle
        Button3.Enabled = True
        Button3.Text = "ADD INVOICE"
        MsgBox("The new invoice has been saved")
        ' Only an added invoice takes the number computed at load; saving an edit leaves it free.
        If madded Then
            MsgBox("Will Now Update Bill Counter")
            ' Storing minno makes the next load start one higher; the settings row is then
            ' committed and saved the same way as the invoice.
            Me.Dentalrecords2012DataSet.SMSdata(0).inumber = minno
        End If
        Me.Validate()
        Me.SMSdataBindingSource.EndEdit()
        Me.SMSdataTableAdapter.Update(Me.Dentalrecords2012DataSet.SMSdata)
        Me.Dentalrecords2012DataSet.AcceptChanges()
        ' Closing ends the session, so minno and the column defaults are worked out afresh the
        ' next time the form loads.
        Me.Close()
        Exit Sub
    End Sub

    ''' <summary>
    ''' Clearing Cancel lets the form close even when validation on closing failed; nothing here
    ''' saves pending edits, and in this form only Button1 calls the adapters' Update.
    ''' </summary>
    Private Sub Invoices_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Mono refuses to close while an amount or unit box is empty: it can't parse "" into the
        ' Integer column, so its validation on closing fails.
        e.Cancel = False
    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        ' Marks the current invoice deleted in the dataset; the delete reaches the database only
        ' when Button1 runs the adapter's Update.
        Me.InvoiceBindingSource.RemoveCurrent()
    End Sub

    ''' <summary>
    ''' Adds the ten amount boxes, counting blank or non-numeric boxes as zero, and shows the figure
    ''' and its words. Amounts 500 and 1250 give Label2 " 1750", with Str's leading space, and
    ''' Label3 "Rs. One thousand, seven hundred fifty only.".
    ''' </summary>
    Private Sub maketotal()
        Dim mtotal As Integer = 0
        mtotal = mtotal + fgetval(Amt01TextBox) + fgetval(Amt02TextBox) + fgetval(Amt03TextBox) + fgetval(Amt04TextBox) + fgetval(Amt05TextBox)
        mtotal = mtotal + fgetval(Amt06TextBox) + fgetval(Amt07TextBox) + fgetval(Amt08TextBox) + fgetval(Amt09TextBox) + fgetval(Amt10TextBox)
        Label2.Text = Str(mtotal)
        Label3.Text = "Rs. " & NumberToString(mtotal) & " only."
        Exit Sub
    End Sub
    ''' <summary>
    ''' Takes any control untyped and reads .text late bound under Option Strict Off; numeric text
    ''' is converted to Integer, so a decimal entry is rounded, and anything IsNumeric rejects, such
    ''' as an empty box, gives 0. With no declared type the function returns Object.
    ''' </summary>
    Function fgetval(ByVal sender)
        Dim mresult As Integer = 0
        If IsNumeric(sender.text) Then
            mresult = sender.text
        Else
            mresult = 0
        End If
        fgetval = mresult
        Exit Function
    End Function
    ''' <summary>
    ''' Each amount box recomputes the total on every change, including when data binding fills it
    ''' while moving between invoices, so the labels follow the current record.
    ''' </summary>
    Private Sub Amt01TextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Amt01TextBox.TextChanged
        maketotal()
    End Sub
    Private Sub Amt02TextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Amt02TextBox.TextChanged
        maketotal()
    End Sub
    Private Sub Amt03TextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Amt03TextBox.TextChanged
        maketotal()
    End Sub
    Private Sub Amt04TextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Amt04TextBox.TextChanged
        maketotal()
    End Sub
    Private Sub Amt05TextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Amt05TextBox.TextChanged
        maketotal()
    End Sub
    Private Sub Amt06TextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Amt06TextBox.TextChanged
        maketotal()
    End Sub
    Private Sub Amt07TextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Amt07TextBox.TextChanged
        maketotal()
    End Sub
    Private Sub Amt08TextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Amt08TextBox.TextChanged
        maketotal()
    End Sub
    Private Sub Amt09TextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Amt09TextBox.TextChanged
        maketotal()
    End Sub
    Private Sub Amt10TextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Amt10TextBox.TextChanged
        maketotal()
    End Sub

    ''' <summary>
    ''' Locks the invoice number, date, heads, units, amounts and details so a record is read-only
    ''' outside add and edit modes; fsettrue is its counterpart and the two lists must be kept in
    ''' step.
    ''' </summary>
    Private Sub fsetfalse()
        Me.InumberTextBox.Enabled = False
        Me.DateTimePicker1.Enabled = False
        Me.Ihead01TextBox.Enabled = False
        Me.Ihead02TextBox.Enabled = False
        Me.Ihead03TextBox.Enabled = False
        Me.Ihead04TextBox.Enabled = False
        Me.Ihead05TextBox.Enabled = False
        Me.Ihead06TextBox.Enabled = False
        Me.Ihead07TextBox.Enabled = False
        Me.Ihead08TextBox.Enabled = False
        Me.Ihead09TextBox.Enabled = False
        Me.Ihead10TextBox.Enabled = False
        Me.Unit01TextBox.Enabled = False
        Me.Unit02TextBox.Enabled = False
        Me.Unit03TextBox.Enabled = False
        Me.Unit04TextBox.Enabled = False
        Me.Unit05TextBox.Enabled = False
        Me.Unit06TextBox.Enabled = False
        Me.Unit06TextBox.Enabled = False
        Me.Unit07TextBox.Enabled = False
        Me.Unit08TextBox.Enabled = False
        Me.Unit09TextBox.Enabled = False
        Me.Unit10TextBox.Enabled = False
        Me.Amt01TextBox.Enabled = False
        Me.Amt02TextBox.Enabled = False
        Me.Amt03TextBox.Enabled = False
        Me.Amt04TextBox.Enabled = False
        Me.Amt05TextBox.Enabled = False
        Me.Amt06TextBox.Enabled = False
        Me.Amt07TextBox.Enabled = False
        Me.Amt08TextBox.Enabled = False
        Me.Amt09TextBox.Enabled = False
        Me.Amt10TextBox.Enabled = False
        Me.DetailsTextBox.Enabled = False
        Exit Sub
    End Sub
    Private Sub fsettrue()
        Me.InumberTextBox.Enabled = True
        Me.DateTimePicker1.Enabled = True
        Me.Ihead01TextBox.Enabled = True
        Me.Ihead02TextBox.Enabled = True
        Me.Ihead03TextBox.Enabled = True
        Me.Ihead04TextBox.Enabled = True
        Me.Ihead05TextBox.Enabled = True
        Me.Ihead06TextBox.Enabled = True
        Me.Ihead07TextBox.Enabled = True
        Me.Ihead08TextBox.Enabled = True
        Me.Ihead09TextBox.Enabled = True
        Me.Ihead10TextBox.Enabled = True
        Me.Unit01TextBox.Enabled = True
        Me.Unit02TextBox.Enabled = True
        Me.Unit03TextBox.Enabled = True
        Me.Unit04TextBox.Enabled = True
        Me.Unit05TextBox.Enabled = True
        Me.Unit06TextBox.Enabled = True
        Me.Unit06TextBox.Enabled = True
        Me.Unit07TextBox.Enabled = True
        Me.Unit08TextBox.Enabled = True
        Me.Unit09TextBox.Enabled = True
        Me.Unit10TextBox.Enabled = True
        Me.Amt01TextBox.Enabled = True
        Me.Amt02TextBox.Enabled = True
        Me.Amt03TextBox.Enabled = True
        Me.Amt04TextBox.Enabled = True
        Me.Amt05TextBox.Enabled = True
        Me.Amt06TextBox.Enabled = True
        Me.Amt07TextBox.Enabled = True
        Me.Amt08TextBox.Enabled = True
        Me.Amt09TextBox.Enabled = True
        Me.Amt10TextBox.Enabled = True
        Me.DetailsTextBox.Enabled = True
        Exit Sub
    End Sub
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' The chosen bill head is written into whatever control is active when this runs (Alt B
        ' leaves focus in the field). A mouse click makes Button7 active, so the head box last
        ' entered is kept.
        If Me.ActiveControl IsNot Button7 OrElse cfocus Is Nothing Then cfocus = Me.ActiveControl
        ' The list is both shown and enabled here, and the Enter, Escape and double-click handlers
        ' hide and disable it again before returning focus.
        ListBox2.Visible = True
        ListBox2.Enabled = True
        ListBox2.Focus()
        Exit Sub
    End Sub
    Private Sub Ihead_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ihead01TextBox.Enter, Ihead02TextBox.Enter, Ihead03TextBox.Enter, Ihead04TextBox.Enter, Ihead05TextBox.Enter, Ihead06TextBox.Enter, Ihead07TextBox.Enter, Ihead08TextBox.Enter, Ihead09TextBox.Enter, Ihead10TextBox.Enter
        cfocus = sender
    End Sub
    Private Sub ListBox2_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ListBox2.KeyPress
        ' Enter (13) copies the selected head's text into the remembered control and sends focus
        ' back there; Escape (27) closes the list and returns focus without writing anything;
        ' other keys are left to the list. Hiding comes first so the list is gone when focus
        ' moves.
        If e.KeyChar = Chr(13) Then
            ListBox2.Enabled = False
            ListBox2.Visible = False
            cfocus.Text = ListBox2.Text
            cfocus.Focus()
        End If
        If e.KeyChar = Chr(27) Then
            ListBox2.Enabled = False
            ListBox2.Visible = False
            cfocus.Focus()
        End If
        Exit Sub
    End Sub
    ''' <summary>
    ''' A double click chooses the head the same way Enter does.
    ''' </summary>
    Private Sub ListBox2_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListBox2.MouseDoubleClick
        ListBox2.Enabled = False
        ListBox2.Visible = False
        cfocus.Text = ListBox2.Text
        cfocus.Focus()
        Exit Sub
    End Sub
    ''' <summary>
    ''' This handler serves Button9 and prints the receipt through PrintDocument2_PrintPage. With
    ''' OriginAtMargins the drawing coordinates start at the margins, in hundredths of an inch, so
    ''' these settings shift the whole page.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Me.PrintDocument2.OriginAtMargins = True
        Me.PrintDocument2.DefaultPageSettings.Margins.Top = mrtopmargin
        Me.PrintDocument2.DefaultPageSettings.Margins.Left = mrleftmargin
        Me.PrintDocument2.Print()
        Exit Sub
    End Sub
    ''' <summary>
    ''' Words a whole number in groups of three digits, joining each non-zero group's words and
    ''' scale name with commas; zero gives "Zero". Tracing 1750: group 750 gives "seven hundred
    ''' fifty , ", group 1 puts "one thousand, " in front, the trailing comma and space are cut and
    ''' the first letter raised, giving "One thousand, seven hundred fifty". A total of -40 gives
    ''' "Minus forty".
    ''' </summary>
    Private Function NumberToString(ByVal num As Double) As String

        ' Strip the fractional part for now.
        num = Int(num)
        If num = 0 Then Return "Zero"
        ' A negative total is worded from its size, as the loop below takes only positive numbers.
        If num < 0 Then Return "Minus " & LCase(NumberToString(-num))

        Static groups() As String = {"", "thousand", "million", "billion", _
            "trillion", "quadrillion", "?", "??", "???", "????"}

        Dim int_part As Double
        Dim group As Integer

        ' Make the result.
        Dim result As String = ""

        ' Convert this part of the number.
        group = 0
        ' Each pass splits off the lowest three digits by dividing by 1000 and moves to the next
        ' scale name; an all-zero group is skipped but still advances the scale, so 1000005
        ' becomes "One million, five".
        While (num > 0)
            ' Get the last three digits.
            int_part = Int(num / 1000)
            ' Both parts are whole numbers here, so the remainder converted to Int32 is exact and
            ' lies from 0 to 999.
            Dim three_digits As Int32 = num - int_part * 1000

            ' Convert this group into words.
            If three_digits > 0 Then result = GroupToWords(three_digits) & " " & groups(group) & _
                ", " & result

            ' Get the next group of digits.
            num = int_part
            group = group + 1
        End While

        ' Remove any trailing ", ".
        If result.EndsWith(", ") Then _
            result = result.Substring(0, result.Length - 2)

        ' Capitalize.
        result = result.Substring(0, 1).ToUpper & _
            result.Substring(1, result.Length - 1)
        Return result.Trim
    End Function

    ' Convert a three digit number into words.
    Private Function GroupToWords(ByVal num As Integer) As String
        Static digits() As String = {"zero", "one", "two", "three", _
            "four", "five", "six", "seven", "eight", "nine", "ten", _
            "eleven", "twelve", "thirteen", "fourteen", _
            "fifteen", "sixteen", "seventeen", "eighteen", "nineteen"}
        Static tens() As String = {"twenty", "thirty", "forty", _
            "fifty", "sixty", "seventy", "eighty", "ninety"}

        GroupToWords = ""
        If (num = 0) Then Return ""

        Dim digit As Integer

        ' See if there's a hundreds part.
        Dim result As String = ""
        If num > 99 Then
            digit = num \ 100
            num = num Mod 100
            result = digits(digit) & " hundred"
        End If

        ' See if there's a tens part. This is < 20 or
        ' it's 20, 30, ..., or 90 or it's something like 74.
        If num = 0 Then
            ' Do nothing. We're finished.
        ElseIf num < 20 Then
            ' This is < 20. Use the digits array.
            result = result & " " & digits(num)
        Else
            ' This is >= 20 and num < 100.
            digit = num \ 10
            num = num Mod 10

            ' Display the tens part.
            result = result & " " & tens(digit - 2)

            ' See if we also have a non-zero ones digit.
            If num > 0 Then _
                result = result & " " & digits(num)
        End If

        Return result.Trim
    End Function

    ''' <summary>
    ''' Prints the invoice through PrintDocument1_PrintPage using the invoice margins read at load.
    ''' </summary>
    Private Sub Button6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Me.PrintDocument1.OriginAtMargins = True
        Me.PrintDocument1.DefaultPageSettings.Margins.Top = mtopmargin
        Me.PrintDocument1.DefaultPageSettings.Margins.Left = mleftmargin
        Me.PrintDocument1.Print()
        Exit Sub
    End Sub

    ''' <summary>
    ''' Draws one invoice page from the form's current boxes and labels, not the dataset, so unsaved
    ''' entries print as shown, and HasMorePages stays false so one page prints. When the invoice
    ''' top margin is zero the clinic header is drawn and extra moves every later line down 120
    ''' units. Heads sit at x 16, units at 538 and amounts at 581, with the ten rows 30 apart from y
    ''' 180, so row 4 lands at 270, or 390 with the header.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim ffont As New Font("arial", 10)
        Dim ff2 As New Font("arial", 10, FontStyle.Bold)
        Dim ffheader As New Font("arial", 14, FontStyle.Bold)
        Dim ff10b As New Font("arial", 10, FontStyle.Bold)
        Dim extra As Integer = 0
        If mtopmargin = 0 Then
            e.Graphics.DrawString(mclinicname, ffheader, Brushes.Black, 0, 1)
            e.Graphics.DrawString(mcaddress, ffheader, Brushes.Black, 0, 31)
            e.Graphics.DrawString((mccity & " " & mcpin), ffheader, Brushes.Black, 9, 61)
            extra = 120
        End If
        e.Graphics.DrawString("INVOICE", ffheader, Brushes.Black, 250, 9 + extra)
        e.Graphics.DrawString("Invoice No : ", ffont, Brushes.Black, 16, 54 + extra)
        e.Graphics.DrawString(InumberTextBox.Text, ffont, Brushes.Black, 110, 54 + extra)
        e.Graphics.DrawString("Invoice Date : ", ffont, Brushes.Black, 396, 54 + extra)
        ' The Date becomes text through the implicit conversion that Option Strict Off allows.
        e.Graphics.DrawString((DateTimePicker1.Value.Date), ffont, Brushes.Black, 500, 54 + extra)
        e.Graphics.DrawString(TextBox2.Text, ff2, Brushes.Black, 16, 84 + extra)
        e.Graphics.DrawString("__________________________________________________________________________________", ffont, Brushes.Black, 16, 105 + extra)
        e.Graphics.DrawString("BILLING HEAD", ff10b, Brushes.Black, 16, 130 + extra)
        e.Graphics.DrawString("UNITS", ff10b, Brushes.Black, 520, 130 + extra)
        e.Graphics.DrawString("AMOUNT", ff10b, Brushes.Black, 581, 130 + extra)
        e.Graphics.DrawString("__________________________________________________________________________________", ffont, Brushes.Black, 16, 135 + extra)
        e.Graphics.DrawString(Ihead01TextBox.Text, ffont, Brushes.Black, 16, 180 + extra)
        e.Graphics.DrawString(Unit01TextBox.Text, ffont, Brushes.Black, 538, 180 + extra)
        e.Graphics.DrawString(Amt01TextBox.Text, ffont, Brushes.Black, 581, 180 + extra)
        e.Graphics.DrawString(Ihead02TextBox.Text, ffont, Brushes.Black, 16, 210 + extra)
        e.Graphics.DrawString(Unit02TextBox.Text, ffont, Brushes.Black, 538, 210 + extra)
        e.Graphics.DrawString(Amt02TextBox.Text, ffont, Brushes.Black, 581, 210 + extra)
        e.Graphics.DrawString(Ihead03TextBox.Text, ffont, Brushes.Black, 16, 240 + extra)
        e.Graphics.DrawString(Unit03TextBox.Text, ffont, Brushes.Black, 538, 240 + extra)
        e.Graphics.DrawString(Amt03TextBox.Text, ffont, Brushes.Black, 581, 240 + extra)
        e.Graphics.DrawString(Ihead04TextBox.Text, ffont, Brushes.Black, 16, 270 + extra)
        e.Graphics.DrawString(Unit04TextBox.Text, ffont, Brushes.Black, 538, 270 + extra)
        e.Graphics.DrawString(Amt04TextBox.Text, ffont, Brushes.Black, 581, 270 + extra)
        e.Graphics.DrawString(Ihead05TextBox.Text, ffont, Brushes.Black, 16, 300 + extra)
        e.Graphics.DrawString(Unit05TextBox.Text, ffont, Brushes.Black, 538, 300 + extra)
        e.Graphics.DrawString(Amt05TextBox.Text, ffont, Brushes.Black, 581, 300 + extra)
        e.Graphics.DrawString(Ihead06TextBox.Text, ffont, Brushes.Black, 16, 330 + extra)
        e.Graphics.DrawString(Unit06TextBox.Text, ffont, Brushes.Black, 538, 330 + extra)
        e.Graphics.DrawString(Amt06TextBox.Text, ffont, Brushes.Black, 581, 330 + extra)
        e.Graphics.DrawString(Ihead07TextBox.Text, ffont, Brushes.Black, 16, 360 + extra)
        e.Graphics.DrawString(Unit07TextBox.Text, ffont, Brushes.Black, 538, 360 + extra)
        e.Graphics.DrawString(Amt07TextBox.Text, ffont, Brushes.Black, 581, 360 + extra)
        e.Graphics.DrawString(Ihead08TextBox.Text, ffont, Brushes.Black, 16, 390 + extra)
        e.Graphics.DrawString(Unit08TextBox.Text, ffont, Brushes.Black, 538, 390 + extra)
        e.Graphics.DrawString(Amt08TextBox.Text, ffont, Brushes.Black, 581, 390 + extra)
        e.Graphics.DrawString(Ihead09TextBox.Text, ffont, Brushes.Black, 16, 420 + extra)
        e.Graphics.DrawString(Unit09TextBox.Text, ffont, Brushes.Black, 538, 420 + extra)
        e.Graphics.DrawString(Amt09TextBox.Text, ffont, Brushes.Black, 581, 420 + extra)
        e.Graphics.DrawString(Ihead10TextBox.Text, ffont, Brushes.Black, 16, 450 + extra)
        e.Graphics.DrawString(Unit10TextBox.Text, ffont, Brushes.Black, 538, 450 + extra)
        e.Graphics.DrawString(Amt10TextBox.Text, ffont, Brushes.Black, 581, 450 + extra)
        e.Graphics.DrawString("Details", ff10b, Brushes.Black, 16, 480 + extra)
        e.Graphics.DrawString(DetailsTextBox.Text, ffont, Brushes.Black, 16, 495 + extra)
        e.Graphics.DrawString("___________________", ffont, Brushes.Black, 510, 525 + extra)
        e.Graphics.DrawString("TOTAL", ffont, Brushes.Black, 520, 550 + extra)
        ' The total and its words come from the labels maketotal keeps current.
        e.Graphics.DrawString(Label2.Text, ffont, Brushes.Black, 581, 550 + extra)
        e.Graphics.DrawString("___________________", ffont, Brushes.Black, 510, 565 + extra)
        e.Graphics.DrawString(Label3.Text, ffont, Brushes.Black, 13, 565 + extra)
        Exit Sub
    End Sub

    ''' <summary>
    ''' Draws the receipt the same way from the current boxes and labels, with the receipt top
    ''' margin deciding on the clinic header and the same 120-unit shift.
    ''' </summary>
    Private Sub PrintDocument2_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument2.PrintPage
        Dim ffont As New Font("arial", 10)
        Dim ff2 As New Font("arial", 10, FontStyle.Bold)
        Dim ffheader As New Font("arial", 14, FontStyle.Bold)
        Dim ff10b As New Font("arial", 10, FontStyle.Bold)
        Dim extra As Integer = 0
        If mrtopmargin = 0 Then
            e.Graphics.DrawString(mclinicname, ffheader, Brushes.Black, 0, 1)
            e.Graphics.DrawString(mcaddress, ffheader, Brushes.Black, 0, 31)
            e.Graphics.DrawString((mccity & " " & mcpin), ffheader, Brushes.Black, 9, 61)
            extra = 120
        End If
        e.Graphics.DrawString("RECEIPT", ffheader, Brushes.Black, 178, 9 + extra)
        e.Graphics.DrawString("Receipt No:", ffont, Brushes.Black, 9, 84 + extra)
        e.Graphics.DrawString(InumberTextBox.Text, ffont, Brushes.Black, 108, 84 + extra)
        e.Graphics.DrawString("Date : ", ffont, Brushes.Black, 285, 84 + extra)
        e.Graphics.DrawString((DateTimePicker1.Value.Date), ffont, Brushes.Black, 343, 84 + extra)
        e.Graphics.DrawString("Received a sum of Rs: ", ffont, Brushes.Black, 9, 160 + extra)
        e.Graphics.DrawString(Label2.Text, ffont, Brushes.Black, 170, 160 + extra)
        e.Graphics.DrawString(Label3.Text, ffont, Brushes.Black, 9, 190 + extra)
        e.Graphics.DrawString("From ", ffont, Brushes.Black, 9, 220 + extra)
        e.Graphics.DrawString(TextBox2.Text, ffont, Brushes.Black, 45, 220 + extra)
        e.Graphics.DrawString("Towards dental treatment carried out", ffont, Brushes.Black, 9, 250 + extra)
        e.Graphics.DrawString("Authorised Signatory", ffont, Brushes.Black, 350, 370 + extra)
        Exit Sub
    End Sub

    ''' <summary>
    ''' Choosing a patient refills the invoice table through FillBypat with the ID shown in
    ''' IDTextBox1; a blank or non-numeric ID passes 0.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        Dim current As Integer = 0
        If IsNumeric(Trim(IDTextBox1.Text)) Then current = Trim(IDTextBox1.Text)
        Me.InvoiceTableAdapter.FillBypat(Me.Dentalrecords2012DataSet.Invoice, current)
    End Sub
End Class
