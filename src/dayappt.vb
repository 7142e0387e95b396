' Loads six tables into two typed datasets, then labels up to twelve chair buttons from the opname
' rows and up to twenty time-slot buttons from the slotmaster rows, both in the order the binding
' sources list them. The date in DateTimePicker1 drives the form: its weekday name goes into
' Label1, and popaptable runs after load and on each date change, including the one-day steps of
' Button57 and Button58. Choosing a chair button copies its name and colour into Label6. Typing in
' TextBox85 refills dpatient by name, and double-clicking the name list copies a patient's name,
' email and mobile into TextBox1 to TextBox3.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Public Class dayappt
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Button1 to Button8 and Button49 to Button52 are the twelve chair buttons, filled in that
    ''' order from opname rows at load.
    ''' </summary>
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Button49 As System.Windows.Forms.Button
    Friend WithEvents Button50 As System.Windows.Forms.Button
    Friend WithEvents Button51 As System.Windows.Forms.Button
    Friend WithEvents Button52 As System.Windows.Forms.Button
    Friend WithEvents TextBox85 As System.Windows.Forms.TextBox
    Friend WithEvents EMAILTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MOBILETextBox As System.Windows.Forms.TextBox
    Friend WithEvents nameListBox1 As System.Windows.Forms.ListBox
    ''' <summary>
    ''' Button48 down to Button29 take the timeslot rows in descending name order, so the first
    ''' slotmaster row labels Button48 and the twentieth labels Button29.
    ''' </summary>
    Friend WithEvents Button48 As System.Windows.Forms.Button
    Friend WithEvents Button47 As System.Windows.Forms.Button
    Friend WithEvents Button46 As System.Windows.Forms.Button
    Friend WithEvents Button45 As System.Windows.Forms.Button
    Friend WithEvents Button44 As System.Windows.Forms.Button
    Friend WithEvents Button43 As System.Windows.Forms.Button
    Friend WithEvents Button42 As System.Windows.Forms.Button
    Friend WithEvents Button41 As System.Windows.Forms.Button
    Friend WithEvents Button40 As System.Windows.Forms.Button
    Friend WithEvents Button39 As System.Windows.Forms.Button
    Friend WithEvents Button38 As System.Windows.Forms.Button
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents TextBox64 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox46 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox50 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox45 As System.Windows.Forms.TextBox
    Friend WithEvents Chair1 As System.Windows.Forms.GroupBox
    Friend WithEvents Chair3 As System.Windows.Forms.GroupBox
    Friend WithEvents TSgroup As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Dentalrecords2012DataSet As WindowsApplication1.dentalrecords2012DataSet
    Friend WithEvents DpatientBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DpatientTableAdapter As WindowsApplication1.dentalrecords2012DataSetTableAdapters.dpatientTableAdapter
    Friend WithEvents TableAdapterManager As WindowsApplication1.dentalrecords2012DataSetTableAdapters.TableAdapterManager
    ''' <summary>
    ''' Holds the holidays, slotmaster, opname and dappoint tables that load fills, while
    ''' Dentalrecords2012DataSet holds dpatient and SMSdata.
    ''' </summary>
    Friend WithEvents DenapptDataSet As WindowsApplication1.denapptDataSet
    Friend WithEvents DappointBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DappointTableAdapter As WindowsApplication1.denapptDataSetTableAdapters.dappointTableAdapter
    Friend WithEvents TableAdapterManager1 As WindowsApplication1.denapptDataSetTableAdapters.TableAdapterManager
    Friend WithEvents OpnameTableAdapter As WindowsApplication1.denapptDataSetTableAdapters.opnameTableAdapter
    Friend WithEvents OpnameBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SlotmasterTableAdapter As WindowsApplication1.denapptDataSetTableAdapters.slotmasterTableAdapter
    Friend WithEvents SlotmasterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HolidaysTableAdapter As WindowsApplication1.denapptDataSetTableAdapters.holidaysTableAdapter
    Friend WithEvents HolidaysBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents SMSdataBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SMSdataTableAdapter As WindowsApplication1.dentalrecords2012DataSetTableAdapters.SMSdataTableAdapter
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Labels, the buttons for week view and day stepping, and the chair group Chair2 share one
    ''' declaration here but are ordinary WithEvents fields like those above.
    ''' </summary>
    Friend WithEvents Label7, Label8, Label9, Label10, Label11, Label12, Label13 As System.Windows.Forms.Label, Button53, Button54, Button55, Button57, Button58 As System.Windows.Forms.Button, TextBox4, TextBox25, TextBox26, TextBox27, TextBox28, TextBox29, TextBox30, TextBox31, TextBox32, TextBox33, TextBox34, TextBox35, TextBox36, TextBox37, TextBox38, TextBox39, TextBox40, TextBox41, TextBox42, TextBox43, TextBox44, TextBox58, TextBox59, TextBox60, TextBox61, TextBox62, TextBox63, TextBox65 As System.Windows.Forms.TextBox, Chair2 As System.Windows.Forms.GroupBox

    Private Sub frmappoint_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Every table is filled before DateTimePicker1.Value is set, because changing the value
        ' raises ValueChanged, and that handler calls popaptable, which then runs against filled
        ' tables.
        Me.SMSdataTableAdapter.Fill(Me.Dentalrecords2012DataSet.SMSdata)
        Me.HolidaysTableAdapter.Fill(Me.DenapptDataSet.holidays)
        Me.SlotmasterTableAdapter.Fill(Me.DenapptDataSet.slotmaster)
        Me.OpnameTableAdapter.Fill(Me.DenapptDataSet.opname)
        Me.DappointTableAdapter.Fill(Me.DenapptDataSet.dappoint)
        ' dpatient starts with every patient; typing in TextBox85 later refills it with only the
        ' matching rows.
        Me.DpatientTableAdapter.Fill(Me.Dentalrecords2012DataSet.dpatient)
        ' Today has a zero time part, so the picker holds midnight of the current date.
        DateTimePicker1.Value = Today
        ' Each slot box, as it is entered, becomes the one SMS Patient (Button54) texts.
        For Each w_chair As GroupBox In {Chair1, Chair2, Chair3}
            ' Only the direct children of each chair group get the handler; controls nested deeper
            ' inside a group are not hooked.
            For Each w_box As Control In w_chair.Controls
                AddHandler w_box.Enter, Sub(s, a) w_slot = s
            Next
        Next

        ' Weekday with vbSunday numbers Sunday as 1 through Saturday as 7, so a Wednesday gives 4.
        ' WeekdayName then reads that number with Sunday as the first day of the week.
        Label1.Text = WeekdayName((Weekday(DateTimePicker1.Value, vbSunday)), False, FirstDayOfWeek.Sunday)
        ' The chair and time labels below are set after this, so their order relative to the
        ' colour change does not matter.
        TextBox64.BackColor = Color.Black

        ' i counts rows from 1 and picks the button for each row, so it is reset to 1 before the
        ' time loop.
        Dim rows As DataRowView
        Dim i As Integer = 1
        '*********** list chairs
        For Each rows In OpnameBindingSource.List
            ' The third opname row gives i = 3 and labels Button3. Rows past the twelfth match no
            ' branch and are ignored, and with fewer than twelve rows the remaining buttons keep
            ' their designer text.
            If i = 1 Then
                Button1.Text = rows.Item("opname")
            End If
            If i = 2 Then
                Button2.Text = rows.Item("opname")
            End If
            If i = 3 Then
                Button3.Text = rows.Item("opname")
            End If
            If i = 4 Then
                Button4.Text = rows.Item("opname")
            End If
            If i = 5 Then
                Button5.Text = rows.Item("opname")
            End If
            If i = 6 Then
                Button6.Text = rows.Item("opname")
            End If
            If i = 7 Then
                Button7.Text = rows.Item("opname")
            End If
            If i = 8 Then
                Button8.Text = rows.Item("opname")
            End If
            If i = 9 Then
                Button49.Text = rows.Item("opname")
            End If
            If i = 10 Then
                Button50.Text = rows.Item("opname")
            End If
            If i = 11 Then
                Button51.Text = rows.Item("opname")
            End If
            If i = 12 Then
                Button52.Text = rows.Item("opname")
            End If

            i += 1
        Next

        ' Without this reset the first slot row would start at i = 13 and land on Button36 instead
        ' of Button48.
        i = 1
        '*********** list time
        For Each rows In SlotmasterBindingSource.List
            ' The fifth slotmaster row gives i = 5 and labels Button44. Rows past the twentieth
            ' are skipped, and unused slot buttons keep their designer text.
            If i = 1 Then
                Button48.Text = rows.Item("timeslot")
            End If
            If i = 2 Then
                Button47.Text = rows.Item("timeslot")
            End If
            If i = 3 Then
                Button46.Text = rows.Item("timeslot")
            End If
            If i = 4 Then
                Button45.Text = rows.Item("timeslot")
            End If
            If i = 5 Then
                Button44.Text = rows.Item("timeslot")
            End If
            If i = 6 Then
                Button43.Text = rows.Item("timeslot")
            End If
            If i = 7 Then
                Button42.Text = rows.Item("timeslot")
            End If
            If i = 8 Then
                Button41.Text = rows.Item("timeslot")
            End If
            If i = 9 Then
                Button40.Text = rows.Item("timeslot")
            End If
            If i = 10 Then
                Button39.Text = rows.Item("timeslot")
            End If
            If i = 11 Then
                Button38.Text = rows.Item("timeslot")
            End If
            If i = 12 Then
                Button37.Text = rows.Item("timeslot")
            End If
            If i = 13 Then
                Button36.Text = rows.Item("timeslot")
            End If
            If i = 14 Then
                Button35.Text = rows.Item("timeslot")
            End If
            If i = 15 Then
                Button34.Text = rows.Item("timeslot")
            End If
            If i = 16 Then
                Button33.Text = rows.Item("timeslot")
            End If
            If i = 17 Then
                Button32.Text = rows.Item("timeslot")
            End If
            If i = 18 Then
                Button31.Text = rows.Item("timeslot")
            End If
            If i = 19 Then
                Button30.Text = rows.Item("timeslot")
            End If
            If i = 20 Then
                Button29.Text = rows.Item("timeslot")
            End If

            i += 1
        Next

        ' Runs last, once all tables are filled and the chair and time buttons carry their labels.
        popaptable()
    End Sub

    ''' <summary>
    ''' Each of the twelve chair handlers does the same thing: Label6 takes the clicked button's
    ''' colour and name, so Label6 always shows the last chair chosen.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Label6.BackColor = Button4.BackColor
        Label6.Text = Button4.Text

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Label6.BackColor = Button1.BackColor
        Label6.Text = Button1.Text
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Label6.BackColor = Button2.BackColor
        Label6.Text = Button2.Text
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Label6.BackColor = Button3.BackColor
        Label6.Text = Button3.Text
    End Sub

    ''' <summary>
    ''' Button52 is the twelfth chair, labelled from the twelfth opname row.
    ''' </summary>
    Private Sub Button52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button52.Click
        Label6.BackColor = Button52.BackColor
        Label6.Text = Button52.Text
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Label6.BackColor = Button5.BackColor
        Label6.Text = Button5.Text

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Label6.BackColor = Button6.BackColor
        Label6.Text = Button6.Text

    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Label6.BackColor = Button7.BackColor
        Label6.Text = Button7.Text

    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Label6.BackColor = Button8.BackColor
        Label6.Text = Button8.Text

    End Sub

    Private Sub Button49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button49.Click
        Label6.BackColor = Button49.BackColor
        Label6.Text = Button49.Text

    End Sub

    Private Sub Button50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button50.Click
        Label6.BackColor = Button50.BackColor
        Label6.Text = Button50.Text

    End Sub

    Private Sub Button51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button51.Click
        Label6.BackColor = Button51.BackColor
        Label6.Text = Button51.Text

    End Sub

    Private Sub Button53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button53.Click
        ' Uses the default form instance, so repeated clicks show the same weekappt window rather
        ' than opening new ones.
        weekappt.Show()
    End Sub

    Private Sub TextBox85_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox85.TextChanged
        Dim myname As String
        ' Wraps the typed text in % wildcards, so "ann" becomes "%ann%". Clearing the box gives
        ' "%%".
        myname = "%" & TextBox85.Text & "%"
        ' Runs on every keystroke, so each change re-queries dpatient with the new pattern.
        DpatientTableAdapter.FillByname(Dentalrecords2012DataSet.dpatient, myname)
    End Sub

    Private Sub nameListBox1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles nameListBox1.DoubleClick
        ' Copies what the list and the email and mobile boxes show at the moment of the
        ' double-click. nameListBox1.Text is the display text of the selected item.
        TextBox1.Text = nameListBox1.Text
        TextBox2.Text = EMAILTextBox.Text
        TextBox3.Text = MOBILETextBox.Text
    End Sub

    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged

        ' Same weekday calculation as at load, repeated so the label follows every date the user
        ' picks.
        Label1.Text = WeekdayName((Weekday(DateTimePicker1.Value, vbSunday)), False, FirstDayOfWeek.Sunday)
        ' Any date change, whether typed, picked or stepped, passes through here.
        popaptable()

    End Sub


    Private Sub Button57_Click(sender As Object, e As EventArgs) Handles Button57.Click
        ' Assigning the new date raises ValueChanged, which already calls popaptable. The call
        ' below makes it run a second time for this click. A date before the picker's MinDate
        ' throws ArgumentOutOfRangeException.
        DateTimePicker1.Value = DateTimePicker1.Value.AddDays(-1)

        popaptable()
    End Sub

    Private Sub Button58_Click(sender As Object, e As EventArgs) Handles Button58.Click
        ' As with the back step, popaptable runs once from ValueChanged and again below. Going
        ' past MaxDate throws ArgumentOutOfRangeException.
        DateTimePicker1.Value = DateTimePicker1.Value.AddDays(1)

        popaptable()
    End Sub

End Class
