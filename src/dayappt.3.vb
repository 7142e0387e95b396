' Handles the slot cells of a day's appointment grid and sends appointment text messages through
' the SMS COM object imported here. Double-clicking a cell passes the cell, a fixed chair code and
' a fixed slot code to maddaprec, while Button54_Click works out the same chair and slot from the
' chosen cell's name, so the two mappings must stay in step. Both SMS buttons read the login and
' clinic name from the first row of SMSdataBindingSource. They take each slot's caption from the
' text of Button48 (TS01) down to Button29 (TS20). They judge delivery by whether the account
' balance changed across the send. mcheckdoctor scans the loaded appointment rows for the name in
' Label6 at a given slot and date.
Imports HTTP_API_COM_Object

Partial Public Class dayappt
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Slot cells of the grid. WithEvents lets the Handles clauses below attach to them, and the
    ''' number in each name fixes the cell's chair and slot.
    ''' </summary>
    Friend WithEvents TextBox79 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox78 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox69 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox77 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox76 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox68 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox75 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox74 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox67 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox73 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox72 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox66 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox71 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox70 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox84 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox83 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox82 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox81 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox80 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox57 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox56 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox55 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox54 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox53 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox52 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox51 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox49 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox48 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox47 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' For chair C2 the slot is 65 minus the box number. For example, TextBox57 gives 65 - 57 = 8,
    ''' so TS08. These codes must match the arithmetic in Button54_Click.
    ''' </summary>
    Private Sub TextBox57_doubleclick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox57.DoubleClick
        maddaprec(TextBox57, "C2", "TS08")
    End Sub
    Private Sub TextBox56_doubleclick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox56.DoubleClick
        maddaprec(TextBox56, "C2", "TS09")
    End Sub

    Private Sub TextBox55_doubleclick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox55.DoubleClick
        maddaprec(TextBox55, "C2", "TS10")
    End Sub
    Private Sub TextBox54_doubleclick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox54.DoubleClick
        maddaprec(TextBox54, "C2", "TS11")
    End Sub

    Private Sub TextBox53_doubleclick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox53.DoubleClick
        maddaprec(TextBox53, "C2", "TS12")
    End Sub
    Private Sub TextBox52_doubleclick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox52.DoubleClick
        maddaprec(TextBox52, "C2", "TS13")
    End Sub

    Private Sub TextBox51_doubleclick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox51.DoubleClick
        maddaprec(TextBox51, "C2", "TS14")
    End Sub
    Private Sub TextBox50_doubleclick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox50.DoubleClick
        maddaprec(TextBox50, "C2", "TS15")
    End Sub


    Private Sub TextBox49_doubleclick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox49.DoubleClick
        maddaprec(TextBox49, "C2", "TS16")
    End Sub
    Private Sub TextBox48_doubleclick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox48.DoubleClick
        maddaprec(TextBox48, "C2", "TS17")
    End Sub

    Private Sub TextBox47_doubleclick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox47.DoubleClick
        maddaprec(TextBox47, "C2", "TS18")
    End Sub
    Private Sub TextBox46_doubleclick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox46.DoubleClick
        maddaprec(TextBox46, "C2", "TS19")
    End Sub

    Private Sub TextBox45_doubleclick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox45.DoubleClick
        maddaprec(TextBox45, "C2", "TS20")
    End Sub

    ''' <summary>
    ''' For chair C3 the slot is 85 minus the box number. TextBox84 gives TS01, and TextBox66 gives
    ''' 85 - 66 = 19, so TS19.
    ''' </summary>
    Private Sub TextBox84_doubleclick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox84.DoubleClick
        maddaprec(TextBox84, "C3", "TS01")
    End Sub

    Private Sub TextBox83_doubleclick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox83.DoubleClick
        maddaprec(TextBox83, "C3", "TS02")
    End Sub
    Private Sub TextBox82_doubleclick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox82.DoubleClick
        maddaprec(TextBox82, "C3", "TS03")
    End Sub

    Private Sub TextBox81_doubleclick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox81.DoubleClick
        maddaprec(TextBox81, "C3", "TS04")
    End Sub
    Private Sub TextBox80_doubleclick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox80.DoubleClick
        maddaprec(TextBox80, "C3", "TS05")
    End Sub

    Private Sub TextBox79_doubleclick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox79.DoubleClick
        maddaprec(TextBox79, "C3", "TS06")
    End Sub
    Private Sub TextBox78_doubleclick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox78.DoubleClick
        maddaprec(TextBox78, "C3", "TS07")
    End Sub

    Private Sub TextBox77_doubleclick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox77.DoubleClick
        maddaprec(TextBox77, "C3", "TS08")
    End Sub
    Private Sub TextBox76_doubleclick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox76.DoubleClick
        maddaprec(TextBox76, "C3", "TS09")
    End Sub

    Private Sub TextBox75_doubleclick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox75.DoubleClick
        maddaprec(TextBox75, "C3", "TS10")
    End Sub
    Private Sub TextBox74_doubleclick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox74.DoubleClick
        maddaprec(TextBox74, "C3", "TS11")
    End Sub

    Private Sub TextBox73_doubleclick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox73.DoubleClick
        maddaprec(TextBox73, "C3", "TS12")
    End Sub
    Private Sub TextBox72_doubleclick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox72.DoubleClick
        maddaprec(TextBox72, "C3", "TS13")
    End Sub

    Private Sub TextBox71_doubleclick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox71.DoubleClick
        maddaprec(TextBox71, "C3", "TS14")
    End Sub
    Private Sub TextBox70_doubleclick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox70.DoubleClick
        maddaprec(TextBox70, "C3", "TS15")
    End Sub

    Private Sub TextBox69_doubleclick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox69.DoubleClick
        maddaprec(TextBox69, "C3", "TS16")
    End Sub
    Private Sub TextBox68_doubleclick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox68.DoubleClick
        maddaprec(TextBox68, "C3", "TS17")
    End Sub

    Private Sub TextBox67_doubleclick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox67.DoubleClick
        maddaprec(TextBox67, "C3", "TS18")
    End Sub
    Private Sub TextBox66_doubleclick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox66.DoubleClick
        maddaprec(TextBox66, "C3", "TS19")
    End Sub

    ''' <summary>
    ''' Slot TS20 of C3 is TextBox5 rather than the number the rule would give. Button54_Click
    ''' repeats this exception by checking the name.
    ''' </summary>
    Private Sub TextBox5_doubleclick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox5.DoubleClick
        maddaprec(TextBox5, "C3", "TS20")
    End Sub

    ''' <summary>
    ''' Sends each patient marked for sending one message that lists all their slots for the loaded
    ''' day. Their appointment rows are first gathered into two arrays indexed by slot number, then
    ''' joined in slot order after a fixed prefix.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Dim w_txt_Sms As String
        Dim w_txt_mno As String
        Dim w_txt_clinicname As String
        Dim w_srmsdata As DataRowView
        Dim w_txt_message As String
        Dim w_txt_patientname As String
        Dim w_narr As String
        Dim w_opmobile As String
        Dim w_str_detail() As String
        Dim w_str_detail2() As String
        Dim w_ind As Integer
        Dim w_strsmsto As String
        Dim ws_obj_clsHTTP_API_COM_Obj As clsHTTP_API_COM_Obj
        Dim w_bal As String
        Dim w_strtimeslot As String


        w_txt_Sms = "   "
        w_txt_mno = "    "
        w_txt_clinicname = "  "

        ' Only the first row of the SMS setup list is read. If the list is empty, the blank start
        ' values remain, they trim to an empty string, and the check below ends the handler.
        For Each w_srmsdata In SMSdataBindingSource.List
            w_txt_Sms = w_srmsdata.Item("username")
            w_txt_mno = w_srmsdata.Item("password")
            w_txt_clinicname = w_srmsdata.Item("clinicname")
            Exit For
        Next

        If Trim(w_txt_Sms) = "" Then
            MsgBox("SMS setup is not configured")
            Exit Sub
        End If

        w_narr = ""
        ' The prefix is built once and never changed. Each patient's slot text is appended to it
        ' only inside the SendSMS call.
        w_txt_message = "Your schedule at " & Trim(w_txt_clinicname) & " on " & DateTimePicker1.Value.ToShortDateString & " is "
        w_txt_patientname = "   "
        w_opmobile = "    "
        w_strsmsto = "  "

        ' ReDim(20) gives indices 0 to 20. Index 0 is unused, so slot TSnn lands at index nn.
        ' Elements start as Nothing, which Trim turns into an empty string.
        ReDim w_str_detail(20)
        ReDim w_str_detail2(20)
        w_ind = 1
        w_strtimeslot = " "

        ' The sendemail flag picks who is texted. The number sent to is the mobile column with 91
        ' put in front.
        For Each w_srmsdata In OpnameBindingSource.List
            If w_srmsdata.Item("sendemail") Then

                w_txt_patientname = w_srmsdata.Item("opname")
                w_opmobile = "91" & w_srmsdata.Item("mobile")
                ' The slot text is reset here so one patient's slots never carry over to the next.
                w_narr = ""

                For Each newrow As DataRowView In DappointBindingSource.List
                    ' Rows are matched to the patient by exact opname text, and rows whose details
                    ' are DITTO are left out. If two rows share a slot, the later row overwrites
                    ' the earlier one.
                    If w_txt_patientname = newrow.Item("opname") And newrow.Item("pdetails") <> "DITTO" Then
                        If newrow.Item("timeslot") = "TS01" Then
                            ' Each slot index takes its button's text as the caption and pdetails
                            ' as the booked detail.
                            w_str_detail(1) = Button48.Text
                            w_str_detail2(1) = newrow.Item("pdetails")
                        ElseIf newrow.Item("timeslot") = "TS02" Then
                            w_str_detail(2) = Button47.Text
                            w_str_detail2(2) = newrow.Item("pdetails")
                        ElseIf newrow.Item("timeslot") = "TS03" Then
                            w_str_detail(3) = Button46.Text
                            w_str_detail2(3) = newrow.Item("pdetails")
                        ElseIf newrow.Item("timeslot") = "TS04" Then
                            w_str_detail(4) = Button45.Text
                            w_str_detail2(4) = newrow.Item("pdetails")
                        ElseIf newrow.Item("timeslot") = "TS05" Then
                            w_str_detail(5) = Button44.Text
                            w_str_detail2(5) = newrow.Item("pdetails")
                        ElseIf newrow.Item("timeslot") = "TS06" Then
                            w_str_detail(6) = Button43.Text
                            w_str_detail2(6) = newrow.Item("pdetails")
                        ElseIf newrow.Item("timeslot") = "TS07" Then
                            w_str_detail(7) = Button42.Text
                            w_str_detail2(7) = newrow.Item("pdetails")
                        ElseIf newrow.Item("timeslot") = "TS08" Then
                            w_str_detail(8) = Button41.Text
                            w_str_detail2(8) = newrow.Item("pdetails")
                        ElseIf newrow.Item("timeslot") = "TS09" Then
                            w_str_detail(9) = Button40.Text
                            w_str_detail2(9) = newrow.Item("pdetails")
                        ElseIf newrow.Item("timeslot") = "TS10" Then
                            w_str_detail(10) = Button39.Text
                            w_str_detail2(10) = newrow.Item("pdetails")
                        ElseIf newrow.Item("timeslot") = "TS11" Then
                            w_str_detail(11) = Button38.Text
                            w_str_detail2(11) = newrow.Item("pdetails")
                        ElseIf newrow.Item("timeslot") = "TS12" Then
                            w_str_detail(12) = Button37.Text
                            w_str_detail2(12) = newrow.Item("pdetails")
                        ElseIf newrow.Item("timeslot") = "TS13" Then
                            w_str_detail(13) = Button36.Text
                            w_str_detail2(13) = newrow.Item("pdetails")
                        ElseIf newrow.Item("timeslot") = "TS14" Then
                            w_str_detail(14) = Button35.Text
                            w_str_detail2(14) = newrow.Item("pdetails")
                        ElseIf newrow.Item("timeslot") = "TS15" Then
                            w_str_detail(15) = Button34.Text
                            w_str_detail2(15) = newrow.Item("pdetails")
                        ElseIf newrow.Item("timeslot") = "TS16" Then
                            w_str_detail(16) = Button33.Text
                            w_str_detail2(16) = newrow.Item("pdetails")
                        ElseIf newrow.Item("timeslot") = "TS17" Then
                            w_str_detail(17) = Button32.Text
                            w_str_detail2(17) = newrow.Item("pdetails")
                        ElseIf newrow.Item("timeslot") = "TS18" Then
                            w_str_detail(18) = Button31.Text
                            w_str_detail2(18) = newrow.Item("pdetails")
                        ElseIf newrow.Item("timeslot") = "TS19" Then
                            w_str_detail(19) = Button30.Text
                            w_str_detail2(19) = newrow.Item("pdetails")
                        ElseIf newrow.Item("timeslot") = "TS20" Then
                            w_str_detail(20) = Button29.Text
                            w_str_detail2(20) = newrow.Item("pdetails")
                        End If
                    End If
                Next
                w_ind = 1
                w_ind = 1
                ' Walks indices 1 to 20 and clears each one after use, so the next patient starts
                ' empty. An empty slot still adds two spaces. A patient booked only at TS03 gets
                ' four spaces from TS01 and TS02, then 'caption details ', then 34 more spaces.
                Do While w_ind < 21
                    w_narr = w_narr & Trim(w_str_detail(w_ind)) & " " & Trim(w_str_detail2(w_ind)) & " "
                    w_str_detail(w_ind) = ""
                    w_str_detail2(w_ind) = ""
                    w_ind = w_ind + 1
                Loop

                ' Because of that padding the emptiness test trims. A patient with no matching
                ' rows gets no message and no balance query.
                If Trim(w_narr) = "" Then
                Else
                    ' A new COM object is created and given the login for each patient who has
                    ' slots.
                    ws_obj_clsHTTP_API_COM_Obj = New clsHTTP_API_COM_Obj
                    ws_obj_clsHTTP_API_COM_Obj.UserName = Trim(w_txt_Sms)
                    ws_obj_clsHTTP_API_COM_Obj.Passwd = Trim(w_txt_mno)

                    ' Delivery is inferred, not reported. The balance is read before and after
                    ' SendSMS, and an unchanged value is shown as not sent. GetBalance is held as
                    ' a string, so the test compares text. One message box appears per patient.
                    w_bal = ws_obj_clsHTTP_API_COM_Obj.GetBalance

                    ws_obj_clsHTTP_API_COM_Obj.SendSMS(w_opmobile, w_txt_message & w_narr, "DNTSMS")
                    If w_bal = ws_obj_clsHTTP_API_COM_Obj.GetBalance Then
                        MsgBox("SMS to " & Trim(w_opmobile) & " not sent")
                    Else
                        MsgBox("SMS to " & Trim(w_opmobile) & " sent successfully")
                    End If

                End If
            End If
        Next

    End Sub

    ' The slot box the user last chose (entered), for Button54: by its click the button has the focus.
    Private w_slot As Control

    ''' <summary>
    ''' Texts the patient in the last chosen slot cell a confirmation with the clinic name, date and
    ''' slot time. The chair and slot come from that control's name. The mobile number comes
    ''' from the appointment rows reloaded for the picked date.
    ''' </summary>
    Private Sub Button54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button54.Click
        Dim w_txt_Sms As String
        Dim w_txt_mno As String
        Dim w_txt_clinicname As String
        Dim w_srmsdata As DataRowView
        Dim w_txt_message As String
        Dim w_narr As String
        Dim w_index As Integer
        Dim w_pos As Integer
        Dim w_str_chair As String
        Dim w_str_timeslot As String
        Dim w_mobile As String
        Dim w_obj As Control
        Dim w_varname As String
        Dim ws_obj_clsHTTP_API_COM_Obj As clsHTTP_API_COM_Obj
        Dim w_bal As String

        w_txt_Sms = "    "
        w_txt_mno = "    "
        w_txt_clinicname = " "


        For Each w_srmsdata In SMSdataBindingSource.List
            w_txt_Sms = w_srmsdata.Item("username")
            w_txt_mno = w_srmsdata.Item("password")
            w_txt_clinicname = w_srmsdata.Item("clinicname")
            Exit For
        Next

        If Trim(w_txt_Sms) = "" Then
            MsgBox("There is no SMS set up available")
            Exit Sub
        End If

        w_narr = "   "
        w_str_timeslot = "  "

        w_index = 0
        w_pos = 0
        w_str_chair = "  "
        w_mobile = "  "
        w_bal = " "
        ' The slot text boxes are named TextBoxNN. The name is the only link to the chair and slot.
        If w_slot Is Nothing Then Exit Sub
        w_obj = w_slot
        w_varname = w_obj.Name.ToString
        ' Cells showing DITTO or only spaces have no appointment of their own to confirm.
        If w_obj.Text = "DITTO" Or Trim(w_obj.Text) = "" Then
            Exit Sub
        End If

        ' Characters 8 and 9 follow 'TextBox', so 'TextBox57' gives '57'. The string is converted
        ' to Integer implicitly, so a name whose eighth character is not a digit raises
        ' InvalidCastException.
        w_index = Mid(w_varname, 8, 2)
        ' Each chair owns 20 box numbers counted down from the top: C1 is 25 to 44, C2 is 45 to 64
        ' and C3 is 65 to 84. The slot is the distance to the number just past the range. For
        ' example, 57 in C2 gives (57 - 65) * -1 = 8, and 44 in C1 gives 1.
        If w_index > 24 And w_index < 45 Then
            w_str_chair = "C1"
            w_pos = (w_index - 45) * -1
        End If

        If w_index > 44 And w_index < 65 Then
            w_str_chair = "C2"
            w_pos = (w_index - 65) * -1
        End If
        If w_index > 64 And w_index < 85 Then
            w_str_chair = "C3"
            w_pos = (w_index - 85) * -1
        End If

        ' Str puts a leading space before a positive number, so Trim removes it. Slots below 10
        ' get a zero, so 8 becomes TS08 and matches the codes stored in the rows.
        If w_pos < 10 Then
            w_str_timeslot = "TS0" & Trim(Str(w_pos))
        Else
            w_str_timeslot = "TS" & Trim(Str(w_pos))
        End If
        ' TextBox5 yields index 5, which fits no range and leaves w_pos at 0, so its chair and
        ' slot are set here by name. This must agree with TextBox5_doubleclick.
        If w_varname = "TextBox5" Then
            w_str_chair = "C3"
            w_str_timeslot = "TS20"
        End If

        ws_obj_clsHTTP_API_COM_Obj = New clsHTTP_API_COM_Obj
        ws_obj_clsHTTP_API_COM_Obj.UserName = Trim(w_txt_Sms)
        ws_obj_clsHTTP_API_COM_Obj.Passwd = Trim(w_txt_mno)

        ' Uses the same slot-to-button mapping as Button9_Click. The button text becomes the words
        ' after 'at' in the message.
        If w_str_timeslot = "TS01" Then
            w_narr = Button48.Text
        ElseIf w_str_timeslot = "TS02" Then
            w_narr = Button47.Text
        ElseIf w_str_timeslot = "TS03" Then
            w_narr = Button46.Text
        ElseIf w_str_timeslot = "TS04" Then
            w_narr = Button45.Text
        ElseIf w_str_timeslot = "TS05" Then
            w_narr = Button44.Text
        ElseIf w_str_timeslot = "TS06" Then
            w_narr = Button43.Text
        ElseIf w_str_timeslot = "TS07" Then
            w_narr = Button42.Text
        ElseIf w_str_timeslot = "TS08" Then
            w_narr = Button41.Text
        ElseIf w_str_timeslot = "TS09" Then
            w_narr = Button40.Text
        ElseIf w_str_timeslot = "TS10" Then
            w_narr = Button39.Text
        ElseIf w_str_timeslot = "TS11" Then
            w_narr = Button38.Text
        ElseIf w_str_timeslot = "TS12" Then
            w_narr = Button37.Text
        ElseIf w_str_timeslot = "TS13" Then
            w_narr = Button36.Text
        ElseIf w_str_timeslot = "TS14" Then
            w_narr = Button35.Text
        ElseIf w_str_timeslot = "TS15" Then
            w_narr = Button34.Text
        ElseIf w_str_timeslot = "TS16" Then
            w_narr = Button33.Text
        ElseIf w_str_timeslot = "TS17" Then
            w_narr = Button32.Text
        ElseIf w_str_timeslot = "TS18" Then
            w_narr = Button31.Text
        ElseIf w_str_timeslot = "TS19" Then
            w_narr = Button30.Text
        ElseIf w_str_timeslot = "TS20" Then
            w_narr = Button29.Text
        End If

        ' The appointment table is reloaded for the picked date before the lookup, so the number
        ' comes from stored rows rather than the grid's text. The first row with this chair and
        ' slot wins. If none matches, w_mobile keeps its blank start value.
        Me.DappointTableAdapter.FillBydate(Me.DenapptDataSet.dappoint, DateTimePicker1.Value)
        For Each newrow As DataRowView In DappointBindingSource.List
            If newrow.Item("chair") = w_str_chair And newrow.Item("timeslot") = w_str_timeslot Then
                w_mobile = newrow.Item("mobile")
                Exit For
            End If
        Next

        ' Value.Date has no time of day, so the string conversion in the concatenation shows the
        ' date alone.
        w_txt_message = "Your dental appointment at " & w_txt_clinicname & " has been scheduled on " & DateTimePicker1.Value.Date & " at " & w_narr
        ' Uses the same before-and-after balance comparison as Button9_Click to decide which
        ' message box to show.
        w_bal = ws_obj_clsHTTP_API_COM_Obj.GetBalance
        ws_obj_clsHTTP_API_COM_Obj.SendSMS("91" & Trim(w_mobile), w_txt_message, "DNTSMS")
        If w_bal = ws_obj_clsHTTP_API_COM_Obj.GetBalance Then
            MsgBox("SMS to " & Trim(w_mobile) & " not sent")
        Else
            MsgBox("SMS to " & w_mobile & " sent successfully")
        End If
    End Sub

    ''' <summary>
    ''' Returns False when the loaded appointment rows already hold a row for the name in Label6,
    ''' with chair NA, at the given slot on the picked date. Otherwise it returns True. Nothing is
    ''' reloaded here, so the answer reflects whatever DappointBindingSource lists at the time. The
    ''' result is a Boolean returned through an Object return type.
    ''' </summary>
    Public Function mcheckdoctor(ByVal mchair As Object, ByVal mtimeslot As Object)
        Dim newrow As DataRowView

        For Each newrow In DappointBindingSource.List
            ' The date test compares adate with the full DateTimePicker1.Value, time of day
            ' included. A row matches only when both values are exactly equal.
            If newrow.Item("opname") = Trim(Label6.Text) And newrow.Item("chair") = "NA" And newrow.Item("timeslot") = mtimeslot And newrow.Item("adate") = DateTimePicker1.Value Then
                Return False
            End If
        Next

        Return True

    End Function

    ''' <summary>
    ''' Opens the doctordiary form's default instance. Show returns at once, so this form stays
    ''' usable.
    ''' </summary>
    Private Sub Label6_doubleclick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.DoubleClick
        doctordiary.Show()
    End Sub
End Class
