' Shows and edits one day's appointment grid: three chairs (C1–C3) with twenty time slots
' (TS01–TS20) each, every slot being a text box on the form. popaptable clears every cell in the
' Chair1–Chair3 containers. It then reloads the dappoint rows for the date in DateTimePicker1 and
' paints each row into the cell chosen by its chair and timeslot, with adddataappt supplying the
' text and an operator colour. Double-clicking a cell runs its handler, which passes that cell
' with a fixed chair and slot code to maddaprec. maddaprec either saves a new row built from the
' form's entry fields and sends an SMS confirmation, or, when TextBox1 is blank, deletes that
' chair and slot's rows for the day. The cell-to-slot mapping is written out separately in
' popaptable and in the handlers, so the two must be changed together.
Partial Class dayappt
    Inherits System.Windows.Forms.Form

    Private Sub popaptable()
        ' Blank text written into every cell during clearing; cells that get an appointment are
        ' overwritten below.
        Dim taken As String = "                            "
        Dim mopname As String = "   "
        Dim mpdetails As String = "    "
        Dim insideobject As Object
        Dim mdate As Date
        Dim mchair As String = "C1"
        Dim mtimeslot As String = " "
        ' The clearing loops use late binding through an Object variable, so every child control
        ' of Chair1–Chair3 must have BackColor and Text properties. Resetting all cells first
        ' means a slot whose row has been removed since the last draw shows as empty again.
        For Each insideobject In Chair1.Controls
            insideobject.backcolor = Color.White
            insideobject.text = taken
        Next
        For Each insideobject In Chair2.Controls
            insideobject.backcolor = Color.White
            insideobject.text = taken
        Next
        For Each insideobject In Chair3.Controls
            insideobject.backcolor = Color.White
            insideobject.text = taken
        Next
        ' The loop below reads rows through DappointBindingSource.List, so it sees the rows that
        ' binding source exposes over the freshly filled dappoint table.
        Me.DappointTableAdapter.FillBydate(Me.DenapptDataSet.dappoint, DateTimePicker1.Value)
        Dim mrds As DataRowView
        For Each mrds In Me.DappointBindingSource.List
            ' CStr on a DBNull value throws, so a null in any of these five columns stops the
            ' whole draw at that row.
            mopname = CStr(mrds("opname"))
            mpdetails = CStr(mrds("pdetails"))
            mdate = CDate(mrds("adate"))
            mchair = CStr(mrds("chair"))
            mtimeslot = CStr(mrds("timeslot"))
            ' The match uses only the calendar date, not the time of day that maddaprec stores
            ' from the same picker. Rows whose chair is not C1, C2 or C3 are not drawn.
            If mdate.Date = DateTimePicker1.Value.Date And mchair = "C1" Then
                ' TextBox44 is preset as the target, so a timeslot outside TS01–TS20 lands in the
                ' TS01 cell. For C1, slot n maps to TextBox(45 − n): for example, TS05 gives
                ' TextBox40 and TS20 gives TextBox25.
                insideobject = TextBox44
                If mtimeslot = "TS01" Then
                    insideobject = TextBox44
                End If
                If mtimeslot = "TS02" Then
                    insideobject = TextBox43
                End If
                If mtimeslot = "TS03" Then
                    insideobject = TextBox42
                End If
                If mtimeslot = "TS04" Then
                    insideobject = TextBox41
                End If
                If mtimeslot = "TS05" Then
                    insideobject = TextBox40
                End If
                If mtimeslot = "TS06" Then
                    insideobject = TextBox39
                End If
                If mtimeslot = "TS07" Then
                    insideobject = TextBox38
                End If
                If mtimeslot = "TS08" Then
                    insideobject = TextBox37
                End If
                If mtimeslot = "TS09" Then
                    insideobject = TextBox36
                End If
                If mtimeslot = "TS10" Then
                    insideobject = TextBox35
                End If
                If mtimeslot = "TS11" Then
                    insideobject = TextBox34
                End If
                If mtimeslot = "TS12" Then
                    insideobject = TextBox33
                End If
                If mtimeslot = "TS13" Then
                    insideobject = TextBox32
                End If
                If mtimeslot = "TS14" Then
                    insideobject = TextBox31
                End If
                If mtimeslot = "TS15" Then
                    insideobject = TextBox30
                End If
                If mtimeslot = "TS16" Then
                    insideobject = TextBox29
                End If
                If mtimeslot = "TS17" Then
                    insideobject = TextBox28
                End If
                If mtimeslot = "TS18" Then
                    insideobject = TextBox27
                End If
                If mtimeslot = "TS19" Then
                    insideobject = TextBox26
                End If
                If mtimeslot = "TS20" Then
                    insideobject = TextBox25
                End If
                ' adddataappt overwrites the cell's text, so if two rows share a chair and slot,
                ' the one later in list order is the one shown.
                adddataappt(insideobject, mopname, mpdetails)
            End If
            If mdate.Date = DateTimePicker1.Value.Date And mchair = "C2" Then
                ' For C2, slot n maps to TextBox(65 − n): for example, TS03 gives TextBox62. An
                ' unknown timeslot falls back to TextBox64, the TS01 cell.
                insideobject = TextBox64
                If mtimeslot = "TS01" Then
                    insideobject = TextBox64
                End If
                If mtimeslot = "TS02" Then
                    insideobject = TextBox63
                End If
                If mtimeslot = "TS03" Then
                    insideobject = TextBox62
                End If
                If mtimeslot = "TS04" Then
                    insideobject = TextBox61
                End If
                If mtimeslot = "TS05" Then
                    insideobject = TextBox60
                End If
                If mtimeslot = "TS06" Then
                    insideobject = TextBox59
                End If
                If mtimeslot = "TS07" Then
                    insideobject = TextBox58
                End If
                If mtimeslot = "TS08" Then
                    insideobject = TextBox57
                End If
                If mtimeslot = "TS09" Then
                    insideobject = TextBox56
                End If
                If mtimeslot = "TS10" Then
                    insideobject = TextBox55
                End If
                If mtimeslot = "TS11" Then
                    insideobject = TextBox54
                End If
                If mtimeslot = "TS12" Then
                    insideobject = TextBox53
                End If
                If mtimeslot = "TS13" Then
                    insideobject = TextBox52
                End If
                If mtimeslot = "TS14" Then
                    insideobject = TextBox51
                End If
                If mtimeslot = "TS15" Then
                    insideobject = TextBox50
                End If
                If mtimeslot = "TS16" Then
                    insideobject = TextBox49
                End If
                If mtimeslot = "TS17" Then
                    insideobject = TextBox48
                End If
                If mtimeslot = "TS18" Then
                    insideobject = TextBox47
                End If
                If mtimeslot = "TS19" Then
                    insideobject = TextBox46
                End If
                If mtimeslot = "TS20" Then
                    insideobject = TextBox45
                End If
                adddataappt(insideobject, mopname, mpdetails)
            End If
            If mdate.Date = DateTimePicker1.Value.Date And mchair = "C3" Then
                ' For C3, slots TS01–TS19 map to TextBox(85 − n), e.g. TS10 gives TextBox75, while
                ' TS20 is drawn into TextBox5; an unknown timeslot falls back to TextBox84.
                insideobject = TextBox84
                If mtimeslot = "TS01" Then
                    insideobject = TextBox84
                End If
                If mtimeslot = "TS02" Then
                    insideobject = TextBox83
                End If
                If mtimeslot = "TS03" Then
                    insideobject = TextBox82
                End If
                If mtimeslot = "TS04" Then
                    insideobject = TextBox81
                End If
                If mtimeslot = "TS05" Then
                    insideobject = TextBox80
                End If
                If mtimeslot = "TS06" Then
                    insideobject = TextBox79
                End If
                If mtimeslot = "TS07" Then
                    insideobject = TextBox78
                End If
                If mtimeslot = "TS08" Then
                    insideobject = TextBox77
                End If
                If mtimeslot = "TS09" Then
                    insideobject = TextBox76
                End If
                If mtimeslot = "TS10" Then
                    insideobject = TextBox75
                End If
                If mtimeslot = "TS11" Then
                    insideobject = TextBox74
                End If
                If mtimeslot = "TS12" Then
                    insideobject = TextBox73
                End If
                If mtimeslot = "TS13" Then
                    insideobject = TextBox72
                End If
                If mtimeslot = "TS14" Then
                    insideobject = TextBox71
                End If
                If mtimeslot = "TS15" Then
                    insideobject = TextBox70
                End If
                If mtimeslot = "TS16" Then
                    insideobject = TextBox69
                End If
                If mtimeslot = "TS17" Then
                    insideobject = TextBox68
                End If
                If mtimeslot = "TS18" Then
                    insideobject = TextBox67
                End If
                If mtimeslot = "TS19" Then
                    insideobject = TextBox66
                End If
                If mtimeslot = "TS20" Then
                    insideobject = TextBox5
                End If
                adddataappt(insideobject, mopname, mpdetails)
            End If

        Next
    End Sub
    ''' <summary>
    ''' Sets the cell text to the patient details, then copies the colour of whichever operator
    ''' button has text equal to mopname. Each test is independent, so if several buttons share that
    ''' text, the last match in the order Button1–8 then Button49–52 decides. With no match, the
    ''' cell keeps the white set by popaptable's clearing loops.
    ''' </summary>
    Private Sub adddataappt(ByRef sender As Object, ByVal mopname As String, ByVal mpdetails As String)
        sender.text = mpdetails
        If Button1.Text = mopname Then
            sender.BackColor = Button1.BackColor
        End If
        If Button2.Text = mopname Then
            sender.BackColor = Button2.BackColor
        End If
        If Button3.Text = mopname Then
            sender.backcolor = Button3.BackColor
        End If
        If Button4.Text = mopname Then
            sender.BackColor = Button4.BackColor
        End If
        If mopname = Button5.Text Then
            sender.BackColor = Button5.BackColor
        End If
        If mopname = Button6.Text Then
            sender.BackColor = Button6.BackColor
        End If
        If mopname = Button7.Text Then
            sender.BackColor = Button7.BackColor
        End If
        If mopname = Button8.Text Then
            sender.BackColor = Button8.BackColor
        End If
        If mopname = Button49.Text Then
            sender.BackColor = Button49.BackColor
        End If
        If mopname = Button50.Text Then
            sender.BackColor = Button50.BackColor
        End If
        If mopname = Button51.Text Then
            sender.BackColor = Button51.BackColor
        End If
        If mopname = Button52.Text Then
            sender.BackColor = Button52.BackColor
        End If
    End Sub

    ''' <summary>
    ''' Books or cancels the given chair and slot on the picker's date for the double-clicked cell
    ''' passed in as sender. Nothing is done beyond the message when mcheckdoctor returns False for
    ''' this chair and slot.
    ''' </summary>
    Private Sub maddaprec(ByRef sender As Object, ByVal mchair As String, ByVal mtimeslot As String)
        If Not mcheckdoctor(mchair, mtimeslot) Then
            MsgBox("The doctor is not available for the selected appointment slot !!!")
            Exit Sub
        End If
        Dim musername As String = "    "
        Dim mpassword As String = "    "
        Dim msmstext As String
        Dim mtime As String = "   "
        Dim mbf As String = "  "
        Dim mclinicname As String = "  "
        Dim mrds As DataRowView
        Dim mrow As DataRow
        ' Exit For runs on the first pass whatever the test results, so only the first SMS data
        ' row is looked at. Its values are adopted only if all three fields are non-null and the
        ' username and password are non-blank. Otherwise musername stays as spaces, which Trim
        ' later reduces to empty, and no SMS is sent.
        For Each mrds In Me.SMSdataBindingSource.List
            If Not IsDBNull(mrds("username")) And Not IsDBNull(mrds("password")) And Not IsDBNull(mrds("clinicname")) Then
                If Trim(CStr(mrds("username"))) <> "" And Trim(CStr(mrds("password"))) <> "" Then
                    musername = mrds("username")
                    mpassword = mrds("password")
                    mclinicname = mrds("clinicname")
                End If
            End If
            Exit For
        Next
        ' A non-blank TextBox1 means book the slot; a blank one means cancel whatever is booked
        ' there.
        If Trim(TextBox1.Text) <> "" Then
            mrow = Me.DenapptDataSet.dappoint.NewRow
            ' The DITTO marker is stored and shown as-is, without the mobile text, and it also
            ' skips the SMS after saving.
            If TextBox1.Text = "DITTO" Then
                sender.text = "DITTO"
                mrow("pdetails") = "DITTO"
            Else
                ' Only TextBox1 is trimmed: for example, "  A " in TextBox1 and "B" in TextBox4
                ' give "A, B" in both the cell and pdetails.
                sender.Text = Trim(TextBox1.Text) & ", " & TextBox4.Text

                mrow("pdetails") = Trim(TextBox1.Text) & ", " & TextBox4.Text
            End If
            ' The cell takes Label6's colour now, and opname is stored from Label6.Text, so on the
            ' next redraw adddataappt recolours it from whichever operator button's text matches
            ' that label.
            sender.BackColor = Label6.BackColor
            ' Stores the picker's full value, which popaptable later compares by date only.
            mrow("adate") = DateTimePicker1.Value
            mrow("chair") = mchair
            mrow("timeslot") = mtimeslot
            ' Mid keeps at most the first 15 characters; shorter numbers are kept whole.
            mrow("mobile") = Mid(MOBILETextBox.Text, 1, 15)
            mrow("pemail") = EMAILTextBox.Text
            mrow("opname") = Label6.Text
            ' The row is added and written to the database (Validate, EndEdit, UpdateAll) before
            ' any SMS work, so a later SMS failure or early exit leaves the booking saved. No
            ' check is made for an existing row in this chair and slot, so booking an occupied
            ' cell adds a second row.
            Me.DenapptDataSet.dappoint.Rows.Add(mrow)
            Validate()
            Me.DappointBindingSource.EndEdit()
            Me.TableAdapterManager1.UpdateAll(Me.DenapptDataSet)

            ' Time label from the column of slot buttons: slot n uses Button(49 − n), e.g. TS01
            ' gives Button48 and TS20 gives Button29. An unrecognised timeslot leaves mtime as its
            ' initial spaces.
            If mtimeslot = "TS01" Then
                mtime = Button48.Text
            ElseIf mtimeslot = "TS02" Then
                mtime = Button47.Text
            ElseIf mtimeslot = "TS03" Then
                mtime = Button46.Text
            ElseIf mtimeslot = "TS04" Then
                mtime = Button45.Text
            ElseIf mtimeslot = "TS05" Then
                mtime = Button44.Text
            ElseIf mtimeslot = "TS06" Then
                mtime = Button43.Text
            ElseIf mtimeslot = "TS07" Then
                mtime = Button42.Text
            ElseIf mtimeslot = "TS08" Then
                mtime = Button41.Text
            ElseIf mtimeslot = "TS09" Then
                mtime = Button40.Text
            ElseIf mtimeslot = "TS10" Then
                mtime = Button39.Text
            ElseIf mtimeslot = "TS11" Then
                mtime = Button38.Text
            ElseIf mtimeslot = "TS12" Then
                mtime = Button37.Text
            ElseIf mtimeslot = "TS13" Then
                mtime = Button36.Text
            ElseIf mtimeslot = "TS14" Then
                mtime = Button35.Text
            ElseIf mtimeslot = "TS15" Then
                mtime = Button34.Text
            ElseIf mtimeslot = "TS16" Then
                mtime = Button33.Text
            ElseIf mtimeslot = "TS17" Then
                mtime = Button32.Text
            ElseIf mtimeslot = "TS18" Then
                mtime = Button31.Text
            ElseIf mtimeslot = "TS19" Then
                mtime = Button30.Text
            ElseIf mtimeslot = "TS20" Then
                mtime = Button29.Text
            End If

            ' The date part has a zero time, so CStr renders only the date, in the current
            ' culture's short date format.
            msmstext = "Your dental appointment at " & mclinicname & " has been scheduled on " & CStr(Me.DateTimePicker1.Value.Date) & " at " & mtime

            ' Without usable SMS credentials, the method ends here with the booking already saved.
            If Trim(musername) = "" Then
                Exit Sub
            End If
            If TextBox1.Text = "DITTO" Then
                Exit Sub
            End If
            ' Success is judged only by comparing the account balance read before and after the
            ' send. If the balance is unchanged, the send is reported as not delivered. The number
            ' is sent with "91" prepended to the same 15-character slice that was saved.
            Dim objSMS As New HTTP_API_COM_Object.clsHTTP_API_COM_Obj

            objSMS.UserName = Trim(musername)
            objSMS.Passwd = Trim(mpassword)
            mbf = objSMS.GetBalance
            objSMS.SendSMS("91" & Mid(MOBILETextBox.Text, 1, 15), msmstext, "CLINIC")

            If mbf = objSMS.GetBalance Then
                MsgBox("SMS Not Delivered")
            End If
        Else
            Dim mrows As DataRowView
            ' Reloads the day's rows and marks for deletion every row matching this timeslot and
            ' chair, including any duplicates; UpdateAll then sends those deletions to the
            ' database.
            Me.DappointTableAdapter.FillBydate(Me.DenapptDataSet.dappoint, DateTimePicker1.Value)
            For Each mrows In Me.DappointBindingSource.List
                If mrows("timeslot") = mtimeslot And mrows("chair") = mchair Then
                    mrows.Delete()
                End If
            Next
            Validate()
            Me.DappointBindingSource.EndEdit()
            Me.TableAdapterManager1.UpdateAll(Me.DenapptDataSet)
            ' The cell is cleared directly instead of through a redraw, leaving it empty and white
            ' like the state popaptable's clearing loops leave.
            sender.text = ""
            sender.backcolor = System.Drawing.Color.White
        End If
    End Sub
    ''' <summary>
    ''' Each handler passes its own text box with a fixed chair and slot. The mapping must match
    ''' popaptable: C1 runs from TextBox44 for TS01 down to TextBox25 for TS20.
    ''' </summary>
    Private Sub TextBox44_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox44.DoubleClick
        maddaprec(TextBox44, "C1", "TS01")
    End Sub
    Private Sub TextBox43_doubleclick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox43.DoubleClick
        maddaprec(TextBox43, "C1", "TS02")
    End Sub

    Private Sub TextBox42_doubleclick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox42.DoubleClick
        maddaprec(TextBox42, "C1", "TS03")
    End Sub

    Private Sub TextBox41_doubleclick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox41.DoubleClick
        maddaprec(TextBox41, "C1", "TS04")
    End Sub

    Private Sub TextBox40_doubleclick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox40.DoubleClick
        maddaprec(TextBox40, "C1", "TS05")
    End Sub

    Private Sub TextBox39_doubleclick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox39.DoubleClick
        maddaprec(TextBox39, "C1", "TS06")
    End Sub

    Private Sub TextBox38_doubleclick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox38.DoubleClick
        maddaprec(TextBox38, "C1", "TS07")
    End Sub

    Private Sub TextBox37_doubleclick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox37.DoubleClick
        maddaprec(TextBox37, "C1", "TS08")
    End Sub

    Private Sub TextBox36_doubleclick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox36.DoubleClick
        maddaprec(TextBox36, "C1", "TS09")
    End Sub

    Private Sub TextBox35_doubleclick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox35.DoubleClick
        maddaprec(TextBox35, "C1", "TS10")
    End Sub

    Private Sub TextBox34_doubleclick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox34.DoubleClick
        maddaprec(TextBox34, "C1", "TS11")
    End Sub

    Private Sub TextBox33_doubcleclick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox33.DoubleClick
        maddaprec(TextBox33, "C1", "TS12")
    End Sub

    Private Sub TextBox32_doubleclick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox32.DoubleClick
        maddaprec(TextBox32, "C1", "TS13")
    End Sub

    Private Sub TextBox31_doubleclick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox31.DoubleClick
        maddaprec(TextBox31, "C1", "TS14")
    End Sub

    Private Sub TextBox30_doubleclick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox30.DoubleClick
        maddaprec(TextBox30, "C1", "TS15")
    End Sub

    Private Sub TextBox29_doubleclick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox29.DoubleClick
        maddaprec(TextBox29, "C1", "TS16")
    End Sub

    Private Sub TextBox28_doubleclick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox28.DoubleClick
        maddaprec(TextBox28, "C1", "TS17")
    End Sub

    Private Sub TextBox27_doubleclick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox27.DoubleClick
        maddaprec(TextBox27, "C1", "TS18")
    End Sub

    Private Sub TextBox26_doubleclick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox26.DoubleClick
        maddaprec(TextBox26, "C1", "TS19")
    End Sub

    Private Sub TextBox25_doubleclick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox25.DoubleClick
        maddaprec(TextBox25, "C1", "TS20")
    End Sub

    ''' <summary>
    ''' The C2 handlers follow popaptable's C2 mapping, TextBox(65 − n) for slot n, starting with
    ''' TextBox64 for TS01.
    ''' </summary>
    Private Sub TextBox64_doubleclick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox64.DoubleClick
        maddaprec(TextBox64, "C2", "TS01")
    End Sub

    Private Sub TextBox63_doubleclick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox63.DoubleClick
        maddaprec(TextBox63, "C2", "TS02")
    End Sub

    Private Sub TextBox62_doubleclick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox62.DoubleClick
        maddaprec(TextBox62, "C2", "TS03")
    End Sub

    Private Sub TextBox61_doubleclick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox61.DoubleClick
        maddaprec(TextBox61, "C2", "TS04")
    End Sub

    Private Sub TextBox60_doubleclick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox60.DoubleClick
        maddaprec(TextBox60, "C2", "TS05")
    End Sub

    Private Sub TextBox59_doubleclick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox59.DoubleClick
        maddaprec(TextBox59, "C2", "TS06")
    End Sub

    ''' <summary>
    ''' TextBox58 is C2 TS07, as 65 − 7 gives in the mapping popaptable draws with.
    ''' </summary>
    Private Sub TextBox58_doubleclick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox58.DoubleClick
        maddaprec(TextBox58, "C2", "TS07")
    End Sub

End Class
