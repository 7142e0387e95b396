''' <summary>
''' Keeps the rows of the dmaster table, each with a type code, a name and a description, in
''' Dentalrecords2012DataSet. Rows are loaded through DmasterTableAdapter, edited in text boxes
''' bound through DmasterBindingSource with the navigator, and written back to the database by the
''' save button through TableAdapterManager. The type code reaches MtypeTextBox by typing, by
''' clicking a code button or by dragging a button onto the box. Each change to that box reruns
''' mastertype to relabel Label1 and shows the description box only for WDESC. TextBox2 acts as a
''' filter: a typed or dropped code refills the table through FillBymtype, and clearing the box
''' reloads every row.
''' </summary>
Public Class utilmaster

    Private Sub DmasterBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmasterBindingNavigatorSaveItem.Click
        ' Mono's Validate and EndEdit leave the type set by the buttons and the focused box's edit unwritten.
        MtypeTextBox.DataBindings("Text").WriteValue()
        MnameTextBox.DataBindings("Text").WriteValue()
        MdescTextBox.DataBindings("Text").WriteValue()
        ' Validate and EndEdit commit the current row's pending edit into the dataset. UpdateAll
        ' must come after them, or that row's changes would not reach the database.
        Me.Validate()
        Me.DmasterBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Dentalrecords2012DataSet)
        ' This message is shown only after UpdateAll returns. If UpdateAll throws, the message is
        ' never reached.
        MsgBox("Your Data has been saved")
    End Sub

    Private Sub Form6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The table is filled before mastertype runs, so Label1 matches the code bound from the
        ' first row. With no rows the code box is empty, no branch matches, and Label1 keeps its
        ' designer text.
        Me.DmasterTableAdapter.Fill(Me.Dentalrecords2012DataSet.dmaster)
        mastertype()
        ' Mono's AddNew leaves the current row selected: after "+" (whose own handler runs first) move to the new, last row.
        AddHandler BindingNavigatorAddNewItem.Click, Sub() Me.DmasterBindingSource.MoveLast()
    End Sub

    ''' <summary>
    ''' This handler runs when the user or a button changes the code, and also when the binding
    ''' moves to another row. That keeps the label and the description box in step with the current
    ''' row's type.
    ''' </summary>
    Private Sub MtypeTextBox_TextChanged(sender As Object, e As EventArgs) Handles MtypeTextBox.TextChanged
        mastertype()
        If (MtypeTextBox.Text = "WDESC") Then
            MdescTextBox.Visible = True
        Else
            MdescTextBox.Visible = False
        End If

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Each code button only sets the text. TextChanged then does the relabelling, and the
        ' binding carries the code into the row, which the save handler writes out explicitly.
        MtypeTextBox.Text = "OCCUP"
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        MtypeTextBox.Text = "COMPL"
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        MtypeTextBox.Text = "CATEG"
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        MtypeTextBox.Text = "WTYPE"
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        MtypeTextBox.Text = "WDESC"
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        MtypeTextBox.Text = "HEALT"
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        MtypeTextBox.Text = "LWORK"
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        MtypeTextBox.Text = "DPATH"
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        MtypeTextBox.Text = "INAME"
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs)
        MtypeTextBox.Text = "ITYPE"
    End Sub

    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        MtypeTextBox.Text = "KEYWO"
    End Sub

    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs) Handles TextBox2.TextChanged
        ' An empty filter reloads every row and leaves the description box visible or hidden as it
        ' already was.
        If (TextBox2.Text = "") Then
            Call DmasterTableAdapter.Fill(Me.Dentalrecords2012DataSet.dmaster)
        Else
            ' Any other text, whether typed or dropped, is passed to FillBymtype as its parameter.
            ' The description box follows the filter code: for example, WDESC shows it and OCCUP
            ' hides it.
            Call DmasterTableAdapter.FillBymtype(Me.Dentalrecords2012DataSet.dmaster, TextBox2.Text)
            If (TextBox2.Text = "WDESC") Then
                MdescTextBox.Visible = True
            Else
                MdescTextBox.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Maps each known five-letter code to a caption for Label1. A code with no branch, such as
    ''' "OCC" partway through typing, leaves the previous caption in place. LABNA has a caption
    ''' here, but none of the wired buttons sets it.
    ''' </summary>
    Private Sub mastertype()


        If (MtypeTextBox.Text = "OCCUP") Then
            Label1.Text = "OCCUPATION"
        ElseIf (MtypeTextBox.Text = "COMPL") Then
            Label1.Text = "COMPLAINT"
        ElseIf (MtypeTextBox.Text = "CATEG") Then
            Label1.Text = "CATEGORY"
        ElseIf (MtypeTextBox.Text = "WTYPE") Then
            Label1.Text = "WORK TYPE"
        ElseIf (MtypeTextBox.Text = "WDESC") Then
            Label1.Text = "WORK DESCRIPTION"
        ElseIf (MtypeTextBox.Text = "HEALT") Then
            Label1.Text = "HEALTH STATUS"
        ElseIf (MtypeTextBox.Text = "LABNA") Then
            Label1.Text = "LAB NAMES"
        ElseIf (MtypeTextBox.Text = "LWORK") Then
            Label1.Text = "LAB WORK TYPE"
        ElseIf (MtypeTextBox.Text = "DPATH") Then
            Label1.Text = "DATA PATH SETTING"
        ElseIf (MtypeTextBox.Text = "INAME") Then
            Label1.Text = "MATERIAL NAME"
        ElseIf (MtypeTextBox.Text = "ITYPE") Then
            Label1.Text = "MATERIAL CATEGORY"
        ElseIf (MtypeTextBox.Text = "KEYWO") Then
            Label1.Text = "KEYWORDS"
        End If

    End Sub


    ''' <summary>
    ''' When the pointer moves over the button with the left button held, a copy drag starts that
    ''' carries the button's code as text. DoDragDrop returns only when the drag ends.
    ''' </summary>
    Private Sub Button1_mousemove(sender As Object, e As EventArgs) Handles Button1.MouseMove
        If Control.MouseButtons = MouseButtons.Left Then Button1.DoDragDrop("OCCUP", DragDropEffects.Copy)
    End Sub

    Private Sub Button2_mousemove(sender As Object, e As EventArgs) Handles Button2.MouseMove
        If Control.MouseButtons = MouseButtons.Left Then Button2.DoDragDrop("COMPL", DragDropEffects.Copy)
    End Sub

    Private Sub Button3_mousemove(sender As Object, e As EventArgs) Handles Button3.MouseMove
        If Control.MouseButtons = MouseButtons.Left Then Button3.DoDragDrop("CATEG", DragDropEffects.Copy)
    End Sub

    Private Sub Button4_mousemove(sender As Object, e As EventArgs) Handles Button4.MouseMove
        If Control.MouseButtons = MouseButtons.Left Then Button4.DoDragDrop("WTYPE", DragDropEffects.Copy)
    End Sub

    Private Sub Button6_mousemove(sender As Object, e As EventArgs) Handles Button6.MouseMove
        If Control.MouseButtons = MouseButtons.Left Then Button6.DoDragDrop("WDESC", DragDropEffects.Copy)
    End Sub

    Private Sub Button7_mousemove(sender As Object, e As EventArgs) Handles Button7.MouseMove
        If Control.MouseButtons = MouseButtons.Left Then Button7.DoDragDrop("HEALT", DragDropEffects.Copy)
    End Sub

    Private Sub Button9_mousemove(sender As Object, e As EventArgs) Handles Button9.MouseMove
        If Control.MouseButtons = MouseButtons.Left Then Button9.DoDragDrop("LWORK", DragDropEffects.Copy)
    End Sub

    Private Sub Button10_mousemove(sender As Object, e As EventArgs) Handles Button10.MouseMove
        If Control.MouseButtons = MouseButtons.Left Then Button10.DoDragDrop("DPATH", DragDropEffects.Copy)
    End Sub


    Private Sub Button11_mousemove(sender As Object, e As EventArgs) Handles Button11.MouseMove
        If Control.MouseButtons = MouseButtons.Left Then Button11.DoDragDrop("INAME", DragDropEffects.Copy)
    End Sub

    Private Sub Button13_mousemove(sender As Object, e As EventArgs) Handles Button13.MouseMove
        If Control.MouseButtons = MouseButtons.Left Then Button13.DoDragDrop("KEYWO", DragDropEffects.Copy)
    End Sub

    Private Sub TextBox2_DragDrop(sender As Object, e As DragEventArgs) Handles TextBox2.DragDrop
        ' The dropped code becomes the filter, which raises TextChanged and refills the table.
        TextBox2.Text = e.Data.GetData(DataFormats.Text).ToString

    End Sub

    Private Sub TextBox2_dragenter(ByVal sender As Object, ByVal e As DragEventArgs) Handles TextBox2.DragEnter
        ' Only text data gets the Copy effect. With None the drop is refused and DragDrop is not
        ' raised, so GetData in the drop handlers only ever receives text.
        If e.Data.GetDataPresent(DataFormats.Text) Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub

    Private Sub mtyptextbox_DragDrop(sender As Object, e As DragEventArgs) Handles MtypeTextBox.DragDrop
        ' The dropped code replaces the current row's type in the box, and TextChanged then
        ' relabels the form.
        MtypeTextBox.Text = e.Data.GetData(DataFormats.Text).ToString

    End Sub

    Private Sub mtypetextbox_dragenter(ByVal sender As Object, ByVal e As DragEventArgs) Handles MtypeTextBox.DragEnter
        If e.Data.GetDataPresent(DataFormats.Text) Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub



    Private Sub BindingNavigatorAddNewItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorAddNewItem.Click
        ' This handler runs before the MoveLast handler added in Load. It sets the description box
        ' from the filter code in TextBox2, not from the type box.
        If (TextBox2.Text = "WDESC") Then
            MdescTextBox.Visible = True
        Else
            MdescTextBox.Visible = False
        End If
    End Sub

End Class
