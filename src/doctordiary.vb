''' <summary>
''' Shows one operator's diary for one day as up to twenty time slots, and lets the user book or
''' clear a slot by double-clicking it. On load it takes the operator name, colour and date from the
''' dayappt form and labels the slot buttons from slotmaster. Each date change runs popdocd, which
''' reloads that day's dappoint rows into the Group1 text boxes. Double-clicks and Button1 go
''' through maddna, which inserts or deletes one dappoint row, saves it through TableAdapterManager
''' and calls popdocd again. Text boxes map to slots by name: TextBox(45-n) holds slot TSnn.
''' </summary>
Public Class doctordiary

    Private Sub DappointBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)

        ' Validate and EndEdit come first so that a pending edit in the bound controls is
        ' committed to DenapptDataSet before UpdateAll writes all changed tables.
        Me.Validate()
        Me.DappointBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DenapptDataSet)
    End Sub

    Private Sub doctordiary_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim timecount = 1
        ' slotmaster must be filled before the loop below, because that loop reads its rows
        ' through SlotmasterBindingSource.
        Me.SlotmasterTableAdapter.Fill(Me.DenapptDataSet.slotmaster)
        Me.DappointTableAdapter.Fill(Me.DenapptDataSet.dappoint)
        ' The operator name and colour come from the dayappt form. popdocd and maddna read them to
        ' pick this operator's rows and to colour booked slots.
        Label6.Text = dayappt.Label6.Text
        Label6.BackColor = dayappt.Label6.BackColor
        timecount = 1
        ' Slot rows are applied in list order, one button per row counting down: the first row
        ' labels Button48 and the twentieth labels Button29. Rows after the twentieth change no
        ' button.
        For Each row As DataRowView In Me.SlotmasterBindingSource.List


            If timecount = 1 Then
                Button48.Text = row.Item("timeslot")
            End If
            If timecount = 2 Then
                Button47.Text = row.Item("timeslot")
            End If
            If timecount = 3 Then
                Button46.Text = row.Item("timeslot")
            End If
            If timecount = 4 Then
                Button45.Text = row.Item("timeslot")
            End If
            If timecount = 5 Then
                Button44.Text = row.Item("timeslot")
            End If
            If timecount = 6 Then
                Button43.Text = row.Item("timeslot")
            End If
            If timecount = 7 Then
                Button42.Text = row.Item("timeslot")
            End If
            If timecount = 8 Then
                Button41.Text = row.Item("timeslot")
            End If
            If timecount = 9 Then
                Button40.Text = row.Item("timeslot")
            End If
            If timecount = 10 Then
                Button39.Text = row.Item("timeslot")
            End If
            If timecount = 11 Then
                Button38.Text = row.Item("timeslot")
            End If
            If timecount = 12 Then
                Button37.Text = row.Item("timeslot")
            End If
            If timecount = 13 Then
                Button36.Text = row.Item("timeslot")
            End If
            If timecount = 14 Then
                Button35.Text = row.Item("timeslot")
            End If
            If timecount = 15 Then
                Button34.Text = row.Item("timeslot")
            End If
            If timecount = 16 Then
                Button33.Text = row.Item("timeslot")
            End If
            If timecount = 17 Then
                Button32.Text = row.Item("timeslot")
            End If
            If timecount = 18 Then
                Button31.Text = row.Item("timeslot")
            End If
            If timecount = 19 Then
                Button30.Text = row.Item("timeslot")
            End If
            If timecount = 20 Then
                Button29.Text = row.Item("timeslot")
            End If
            timecount = timecount + 1
        Next
        ' Setting the date raises DateTimePicker1_ValueChanged when the value changes, and that
        ' handler also reloads the slots.
        DateTimePicker1.Value = dayappt.DateTimePicker1.Value.Date
        Call popdocd()
    End Sub

    Private Sub DateTimePicker1_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker1.ValueChanged
        ' Shows the weekday name of the chosen date, for example "Monday".
        Label1.Text = WeekdayName(Weekday(DateTimePicker1.Value), False, FirstDayOfWeek.Sunday)
        Call popdocd()
    End Sub

    Private Sub Button57_Click(sender As Object, e As EventArgs) Handles Button57.Click
        ' Steps back one day. The change also passes through DateTimePicker1_ValueChanged.
        DateTimePicker1.Value = DateTimePicker1.Value.AddDays(-1)
        Call popdocd()
    End Sub

    Private Sub Button58_Click(sender As Object, e As EventArgs) Handles Button58.Click
        DateTimePicker1.Value = DateTimePicker1.Value.AddDays(1)
        Call popdocd()
    End Sub

    Private Sub popdocd()
        Dim dts = "    "
        Dim ct = 0
        ' Every control in Group1 is blanked first, so slots with no appointment on the new date
        ' don't keep the previous text or colour. The controls are late-bound, so each one needs
        ' Text and BackColor.
        For Each textboxcontrol In Group1.Controls
            textboxcontrol.backcolor = Color.White
            textboxcontrol.text = ""
        Next
        ' Reloads dappoint with the rows FillBydate returns for the picker's date. The loop below
        ' reads them through DappointBindingSource.
        DappointTableAdapter.FillBydate(DenapptDataSet.dappoint, DateTimePicker1.Value)
        For Each rowc As DataRowView In DappointBindingSource.List
            ' Only rows for the operator shown on dayappt are placed.
            If rowc.Item("opname") = dayappt.Label6.Text Then
                dts = rowc.Item("timeslot")

                For Each textboxcontrol In Group1.Controls
                    ' Takes characters 8 and 9 of the control name and subtracts them from 45.
                    ' TextBox44 gives 1 and TextBox25 gives 20. Every Group1 control name must
                    ' have digits in those two places, or CInt throws.
                    ct = CInt(Mid(textboxcontrol.name, 8, 2)) - 45
                    ct = ct * -1
                    ' Compares with the digits of the slot code, so "TS01" gives 1 and matches
                    ' TextBox44.
                    If ct = CInt(Mid(dts, 3, 2)) Then
                        textboxcontrol.text = rowc.Item("pdetails")
                        ' Rows with chair "NA", which is what maddna writes, show light gray.
                        ' Other rows take the operator colour.
                        If rowc.Item("chair") = "NA" Then
                            textboxcontrol.backcolor = Color.LightGray
                        Else
                            textboxcontrol.backcolor = Label6.BackColor
                        End If
                    End If
                Next
            End If
        Next

    End Sub
    ''' <summary>
    ''' Adds or clears one slot for the operator in Label6 on the picker's date. Blank text deletes
    ''' the matching row and any other text inserts a new row. Either path saves to the database and
    ''' redraws through popdocd.
    ''' </summary>
    Private Sub maddna(mdets As String, mts As String)
        If Trim(mdets) = "" Then
            Dim dname = Label6.Text
            ' Searches the rows last loaded by popdocd. Only the first row with a matching
            ' operator and slot is deleted.
            For Each rowc As DataRowView In Me.DappointBindingSource
                If rowc.Item("opname") = Trim(dname) And rowc.Item("timeslot") = mts Then
                    rowc.Delete()
                    Me.Validate()
                    Me.DappointBindingSource.EndEdit()
                    Me.TableAdapterManager.UpdateAll(Me.DenapptDataSet)
                    Call popdocd()
                    ' Leaves the loop at once, because the delete and the reload have just changed
                    ' the list being enumerated.
                    Exit For
                End If
            Next
        Else
            ' If the slot is already booked, the call returns without overwriting it. To change
            ' its text, the slot must be cleared first.
            For Each rowc As DataRowView In Me.DappointBindingSource
                If rowc.Item("opname") = Trim(Label6.Text) And rowc.Item("timeslot") = mts Then
                    Exit Sub
                End If
            Next
            Dim nnrowA = DenapptDataSet.dappoint.NewRow
            nnrowA("pdetails") = mdets
            nnrowA("adate") = DateTimePicker1.Value
            ' New rows get chair "NA", so popdocd shows them light gray.
            nnrowA("chair") = "NA"
            nnrowA("timeslot") = mts
            nnrowA("opname") = Label6.Text
            DenapptDataSet.dappoint.Rows.Add(nnrowA)
            Me.Validate()
            Me.DappointBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DenapptDataSet)
            Call popdocd()
        End If
    End Sub

    Private Sub TextBox44_DoubleClick(sender As Object, e As EventArgs) Handles TextBox44.DoubleClick
        ' Each handler passes the box's own text and its slot code. The box number plus the slot
        ' number is always 45, matching popdocd: TextBox44 goes with TS01 and TextBox25 with TS20.
        Call maddna(sender.text, "TS01")
    End Sub

    Private Sub TextBox43_DoubleClick(sender As Object, e As EventArgs) Handles TextBox43.DoubleClick
        Call maddna(sender.text, "TS02")
    End Sub

    Private Sub TextBox42_DoubleClick(sender As Object, e As EventArgs) Handles TextBox42.DoubleClick
        Call maddna(sender.text, "TS03")
    End Sub

    Private Sub TextBox41_DoubleClick(sender As Object, e As EventArgs) Handles TextBox41.DoubleClick
        Call maddna(sender.text, "TS04")
    End Sub

    Private Sub TextBox40_DoubleClick(sender As Object, e As EventArgs) Handles TextBox40.DoubleClick
        Call maddna(sender.text, "TS05")
    End Sub

    Private Sub TextBox39_DoubleClick(sender As Object, e As EventArgs) Handles TextBox39.DoubleClick
        Call maddna(sender.text, "TS06")
    End Sub

    Private Sub TextBox38_DoubleClick(sender As Object, e As EventArgs) Handles TextBox38.DoubleClick
        Call maddna(sender.text, "TS07")
    End Sub

    Private Sub TextBox37_DoubleClick(sender As Object, e As EventArgs) Handles TextBox37.DoubleClick
        Call maddna(sender.text, "TS08")
    End Sub

    Private Sub TextBox36_DoubleClick(sender As Object, e As EventArgs) Handles TextBox36.DoubleClick
        Call maddna(sender.text, "TS09")
    End Sub

    Private Sub TextBox35_DoubleClick(sender As Object, e As EventArgs) Handles TextBox35.DoubleClick
        Call maddna(sender.text, "TS10")
    End Sub

    Private Sub TextBox34_DoubleClick(sender As Object, e As EventArgs) Handles TextBox34.DoubleClick
        Call maddna(sender.text, "TS11")
    End Sub

    Private Sub TextBox33_DoubleClick(sender As Object, e As EventArgs) Handles TextBox33.DoubleClick
        Call maddna(sender.text, "TS12")
    End Sub

    Private Sub TextBox32_DoubleClick(sender As Object, e As EventArgs) Handles TextBox32.DoubleClick
        Call maddna(sender.text, "TS13")
    End Sub

    Private Sub TextBox31_DoubleClick(sender As Object, e As EventArgs) Handles TextBox31.DoubleClick
        Call maddna(sender.text, "TS14")
    End Sub

    Private Sub TextBox30_DoubleClick(sender As Object, e As EventArgs) Handles TextBox30.DoubleClick
        Call maddna(sender.text, "TS15")
    End Sub

    Private Sub TextBox29_DoubleClick(sender As Object, e As EventArgs) Handles TextBox29.DoubleClick
        Call maddna(sender.text, "TS16")
    End Sub

    Private Sub TextBox28_DoubleClick(sender As Object, e As EventArgs) Handles TextBox28.DoubleClick
        Call maddna(sender.text, "TS17")
    End Sub
    Private Sub TextBox27_DoubleClick(sender As Object, e As EventArgs) Handles TextBox27.DoubleClick
        Call maddna(sender.text, "TS18")
    End Sub
    Private Sub TextBox26_DoubleClick(sender As Object, e As EventArgs) Handles TextBox26.DoubleClick
        Call maddna(sender.text, "TS19")
    End Sub
    Private Sub TextBox25_DoubleClick(sender As Object, e As EventArgs) Handles TextBox25.DoubleClick
        Call maddna(sender.text, "TS20")
    End Sub

    ''' <summary>
    ''' Writes TextBox1's text into every slot, or clears every slot when that text is blank, with
    ''' one maddna call per Group1 control.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim dts = "  "
        Dim ct = 1

        For Each textboxcontrol In Group1.Controls

            ' The slot code follows the enumeration order of Group1.Controls, not the control's
            ' name. Str puts a leading space before a positive number, so Trim is needed: ct 9
            ' gives "TS09" and ct 10 gives "TS10".
            If ct < 10 Then
                dts = "TS0" & Trim(Str(ct))
            Else
                dts = "TS" & Trim(Str(ct))
            End If

            ' maddna reloads every box through popdocd. The next line then sets this control's
            ' text to TextBox1's text, even when the slot was already booked and maddna left it
            ' unchanged.
            Call maddna(TextBox1.Text, dts)
            textboxcontrol.text = TextBox1.Text
            ct = ct + 1
        Next

    End Sub
End Class
