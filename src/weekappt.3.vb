' Fills a seven-day appointment grid on the form, starting from the date in DateTimePicker1.
' wpopappt writes the time-slot, optician and day captions onto buttons. wpoplabel then blanks
' every control in the Day1 to Day7 containers and places each bound appointment in the control
' whose name encodes its chair and time slot. adddataappt writes the appointment text and copies
' the colour of the optician button whose caption equals the appointment's optician name. The
' optician buttons must therefore be captioned by wpopappt before wpoplabel runs, or the colours
' are not applied.
Partial Public Class weekappt
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies up to 20 time slots and 12 optician names from their binding sources onto fixed
    ''' buttons, then captions seven day buttons with consecutive dates.
    ''' </summary>
    Private Sub wpopappt()

        ' d is a 1-based row counter, shared by both loops and reset to 1 before each one.
        Dim d As Integer = 1

        dlabel.Text = WeekdayName(Weekday(DateTimePicker1.Value), False, FirstDayOfWeek.Sunday)
        '/////////////////populate time slot////////////////////////////////

        d = 1
        ' Rows are taken in list order, so the first slot lands on Button48 and the twentieth on
        ' Button29. Rows after the twentieth are skipped, and if there are fewer than 20 rows the
        ' remaining buttons keep their previous text.
        For Each T As DataRowView In SlotmasterBindingSource.List
            If d = 1 Then Button48.Text = (T("timeslot"))
            If d = 2 Then Button47.Text = (T("timeslot"))
            If d = 3 Then Button46.Text = (T("timeslot"))
            If d = 4 Then Button45.Text = (T("timeslot"))
            If d = 5 Then Button44.Text = (T("timeslot"))
            If d = 6 Then Button43.Text = (T("timeslot"))
            If d = 7 Then Button42.Text = (T("timeslot"))
            If d = 8 Then Button41.Text = (T("timeslot"))
            If d = 9 Then Button40.Text = (T("timeslot"))
            If d = 10 Then Button39.Text = (T("timeslot"))
            If d = 11 Then Button38.Text = (T("timeslot"))
            If d = 12 Then Button37.Text = (T("timeslot"))
            If d = 13 Then Button36.Text = (T("timeslot"))
            If d = 14 Then Button35.Text = (T("timeslot"))
            If d = 15 Then Button34.Text = (T("timeslot"))
            If d = 16 Then Button33.Text = (T("timeslot"))
            If d = 17 Then Button32.Text = (T("timeslot"))
            If d = 18 Then Button31.Text = (T("timeslot"))
            If d = 19 Then Button30.Text = (T("timeslot"))
            If d = 20 Then Button29.Text = (T("timeslot"))
            d = d + 1
        Next
        '///////////////////////////populate optician/////////
        d = 1
        ' The first row goes to Button5 and the twelfth to Button16. An optician after the twelfth
        ' gets no button, so adddataappt cannot colour that optician's appointments.
        For Each T As DataRowView In OpnameBindingSource.List
            If d = 1 Then Button5.Text = (T("opname"))
            If d = 2 Then Button6.Text = (T("opname"))
            If d = 3 Then Button7.Text = (T("opname"))
            If d = 4 Then Button8.Text = (T("opname"))
            If d = 5 Then Button9.Text = (T("opname"))
            If d = 6 Then Button10.Text = (T("opname"))
            If d = 7 Then Button11.Text = (T("opname"))
            If d = 8 Then Button12.Text = (T("opname"))
            If d = 9 Then Button13.Text = (T("opname"))
            If d = 10 Then Button14.Text = (T("opname"))
            If d = 11 Then Button15.Text = (T("opname"))
            If d = 12 Then Button16.Text = (T("opname"))
            d = d + 1
        Next
        '////////////////////////////////////////////////////
        wdate2 = DateTimePicker1.Value.AddDays(1)
        ' wdate2 to wdate7 hold the six days after the picked date, so a picked Friday gives
        ' Saturday through the following Thursday.
        wdate3 = DateTimePicker1.Value.AddDays(2)
        wdate4 = DateTimePicker1.Value.AddDays(3)
        wdate5 = DateTimePicker1.Value.AddDays(4)
        wdate6 = DateTimePicker1.Value.AddDays(5)
        wdate7 = DateTimePicker1.Value.AddDays(6)
        ' Each caption is the date with its full weekday name appended directly, with no
        ' separator. Weekday and WeekdayName both treat Sunday as day 1, so the name agrees with
        ' the date.
        Button1.Text = DateTimePicker1.Value.Date & WeekdayName(Weekday(DateTimePicker1.Value), False, FirstDayOfWeek.Sunday)
        Button2.Text = wdate2.Date & WeekdayName(Weekday(wdate2), False, FirstDayOfWeek.Sunday)
        Button17.Text = wdate3.Date & WeekdayName(Weekday(wdate3), False, FirstDayOfWeek.Sunday)
        Button18.Text = wdate4.Date & WeekdayName(Weekday(wdate4), False, FirstDayOfWeek.Sunday)
        Button19.Text = wdate5.Date & WeekdayName(Weekday(wdate5), False, FirstDayOfWeek.Sunday)
        Button20.Text = wdate6.Date & WeekdayName(Weekday(wdate6), False, FirstDayOfWeek.Sunday)
        Button21.Text = wdate7.Date & WeekdayName(Weekday(wdate7), False, FirstDayOfWeek.Sunday)

    End Sub
    ''' <summary>
    ''' Clears the grid, then walks every appointment row and places it in a day container chosen by
    ''' how many days its date falls after the picked date.
    ''' </summary>
    Private Sub wpoplabel()

        Dim tlabel As String
        Dim labelc As Object
        Dim chair2 As String
        Dim opname As String
        Dim pdetails As String
        Dim adate As Date
        Dim timeslot As String
        '/////////////////////////clear all////////////////
        opname = "   "
        pdetails = "  "
        adate = Today
        chair2 = "  "
        timeslot = "  "
        ' Every control in the seven containers, of whatever type, is reset to white with this run
        ' of spaces, so slots without an appointment show blank. Its members are reached
        ' late-bound through Object.
        tlabel = "                            "
        For Each labelc In Day1.Controls
            labelc.backcolor = Color.White
            labelc.text = tlabel
        Next
        For Each labelc In Day2.Controls
            labelc.backcolor = Color.White
            labelc.text = tlabel
        Next
        For Each labelc In Day3.Controls
            labelc.backcolor = Color.White
            labelc.text = tlabel
        Next
        For Each labelc In Day4.Controls
            labelc.backcolor = Color.White
            labelc.text = tlabel
        Next
        For Each labelc In Day5.Controls
            labelc.backcolor = Color.White
            labelc.text = tlabel
        Next
        For Each labelc In Day6.Controls
            labelc.backcolor = Color.White
            labelc.text = tlabel
        Next
        For Each labelc In Day7.Controls
            labelc.backcolor = Color.White
            labelc.text = tlabel
        Next
        '///////////////////////////////////////////////////////////
        For Each R As DataRowView In DappointBindingSource.List
            opname = R("opname")
            pdetails = R("pdetails")
            adate = R("adate")
            chair2 = R("chair")
            timeslot = R("timeslot")
            ' This compares only the date part, ignoring any time of day on either value.
            If adate.Date = DateTimePicker1.Value.Date Then
                For Each labelc In Day1.Controls
                    ' A control matches when characters 5 and 6 of its name equal characters 3 and
                    ' 4 of timeslot, and characters 3 and 4 of its name equal the trimmed chair.
                    ' For example, a control named "ab0205" matches chair "02" with timeslot
                    ' "0905". A chair stored as "2" would not match "02".
                    If Mid(labelc.name, 5, 2) = Mid(timeslot, 3, 2) And Mid(labelc.name, 3, 2) = Trim(chair2) Then
                        adddataappt(labelc, opname, pdetails)
                        ToolTip1.SetToolTip(labelc, labelc.Text)
                        ' Only the first matching control in enumeration order is filled. A later
                        ' appointment for the same chair, slot and day rewrites that same control,
                        ' replacing its text and its colour whenever its optician matches a
                        ' button.
                        Exit For
                    End If
                Next
            End If

            If adate.Date = DateTimePicker1.Value.Date.AddDays(1) Then
                For Each labelc In Day2.Controls
                    If Mid(labelc.name, 5, 2) = Mid(timeslot, 3, 2) And Mid(labelc.name, 3, 2) = Trim(chair2) Then
                        adddataappt(labelc, opname, pdetails)
                        ToolTip1.SetToolTip(labelc, labelc.Text)
                        Exit For
                    End If
                Next
            End If

            If adate.Date = DateTimePicker1.Value.Date.AddDays(2) Then
                For Each labelc In Day3.Controls
                    If Mid(labelc.name, 5, 2) = Mid(timeslot, 3, 2) And Mid(labelc.name, 3, 2) = Trim(chair2) Then
                        adddataappt(labelc, opname, pdetails)
                        ToolTip1.SetToolTip(labelc, labelc.Text)
                        Exit For
                    End If
                Next
            End If

            If adate.Date = DateTimePicker1.Value.Date.AddDays(3) Then
                For Each labelc In Day4.Controls
                    If Mid(labelc.name, 5, 2) = Mid(timeslot, 3, 2) And Mid(labelc.name, 3, 2) = Trim(chair2) Then
                        adddataappt(labelc, opname, pdetails)
                        ToolTip1.SetToolTip(labelc, labelc.Text)
                        Exit For
                    End If
                Next
            End If
            If adate.Date = DateTimePicker1.Value.Date.AddDays(4) Then
                For Each labelc In Day5.Controls
                    If Mid(labelc.name, 5, 2) = Mid(timeslot, 3, 2) And Mid(labelc.name, 3, 2) = Trim(chair2) Then
                        adddataappt(labelc, opname, pdetails)
                        ToolTip1.SetToolTip(labelc, labelc.Text)
                        Exit For
                    End If
                Next
            End If
            If adate.Date = DateTimePicker1.Value.Date.AddDays(5) Then
                For Each labelc In Day6.Controls
                    If Mid(labelc.name, 5, 2) = Mid(timeslot, 3, 2) And Mid(labelc.name, 3, 2) = Trim(chair2) Then
                        adddataappt(labelc, opname, pdetails)
                        ToolTip1.SetToolTip(labelc, labelc.Text)
                        Exit For
                    End If
                Next
            End If
            If adate.Date = DateTimePicker1.Value.Date.AddDays(6) Then
                For Each labelc In Day7.Controls
                    If Mid(labelc.name, 5, 2) = Mid(timeslot, 3, 2) And Mid(labelc.name, 3, 2) = Trim(chair2) Then
                        adddataappt(labelc, opname, pdetails)
                        ToolTip1.SetToolTip(labelc, labelc.Text)
                        Exit For
                    End If
                Next
            End If
        Next
    End Sub
    ''' <summary>
    ''' Writes the patient details into the target control, then colours it like the optician button
    ''' whose caption equals mopname.
    ''' </summary>
    Private Sub adddataappt(ByRef sender As Object, ByVal mopname As String, ByVal mpdetails As String)

        sender.text = mpdetails
        ' All twelve buttons are tested without exiting early, so if several share the caption,
        ' the colour of the last matching button wins. With no match the control keeps its current
        ' colour, which is white after wpoplabel's clearing unless an earlier appointment coloured
        ' it.
        If Button5.Text = mopname Then
            sender.BackColor = Button5.BackColor
        End If
        If Button6.Text = mopname Then
            sender.BackColor = Button6.BackColor
        End If
        If Button7.Text = mopname Then
            sender.backcolor = Button7.BackColor
        End If
        If Button8.Text = mopname Then
            sender.BackColor = Button8.BackColor
        End If
        If mopname = Button9.Text Then
            sender.BackColor = Button9.BackColor
        End If
        If mopname = Button10.Text Then
            sender.BackColor = Button10.BackColor
        End If
        If mopname = Button11.Text Then
            sender.BackColor = Button11.BackColor
        End If
        If mopname = Button12.Text Then
            sender.BackColor = Button12.BackColor
        End If
        If mopname = Button13.Text Then
            sender.BackColor = Button13.BackColor
        End If
        If mopname = Button14.Text Then
            sender.BackColor = Button14.BackColor
        End If
        If mopname = Button15.Text Then
            sender.BackColor = Button15.BackColor
        End If
        If mopname = Button16.Text Then
            sender.BackColor = Button16.BackColor
        End If
    End Sub
End Class
