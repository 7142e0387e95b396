''' <summary>
''' Maintains lab master records through a data-bound binding source, and each button's caption
''' doubles as its mode flag: the click handlers compare the text and rewrite it to move between
''' browsing, editing, adding and pending deletion. fsettrue and fsetfalse toggle all field boxes
''' together, and the back color marks editing (LemonChiffon) versus browsing (Thistle). Changes
''' stay in the dataset until Button1 commits them with UpdateAll, which also returns every control
''' to browsing. Adding goes through the navigator's add item, whose handler hides the movement
''' items so the new row stays current until it is saved or cancelled.
''' </summary>
Public Class addlab

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim bmessage As String
        ' Button1 both saves and confirms a deletion, and its caption picks the message; any
        ' caption other than "SAVE LAB", such as "CONFIRM DELETION", counts as a deletion.
        If Button1.Text = "SAVE LAB" Then
            bmessage = "The Lab Master entry has been saved"
        Else : bmessage = "The entry has been permanenty deleted"
        End If
        ' Validate and EndEdit must run before UpdateAll so the pending edit in the bound boxes is
        ' pushed into the dataset row, or the last typed values would not be written.
        Validate()
        LabmasterBindingSource.EndEdit()
        TableAdapterManager.UpdateAll(Dentalrecords2012DataSet)
        LabmasterBindingSource.ResetBindings(False) ' Mono's bound boxes don't show the ID a new lab was given.
        fsetfalse()
        Button2.Text = "EDIT LAB"
        Button2.Enabled = True
        Button1.Text = "SAVE LAB"
        BackColor = Color.Thistle
        Button3.Enabled = True
        Button3.Text = "ADD NEW LAB"
        BindingNavigatorDeleteItem.Enabled = False
        BindingNavigatorMoveFirstItem.Available = True
        BindingNavigatorMoveLastItem.Available = True
        BindingNavigatorMoveNextItem.Available = True
        BindingNavigatorMovePreviousItem.Available = True
        MsgBox(bmessage)

    End Sub

    Private Sub addlab_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Loads the whole labmaster table into the dataset once when the form opens, and all later
        ' edits work on this copy.
        Me.LabmasterTableAdapter.Fill(Me.Dentalrecords2012DataSet.labmaster)

    End Sub
    Private Sub fsettrue()
        LnameTextBox.Enabled = True
        LaddressTextBox.Enabled = True
        LcityTextBox.Enabled = True
        LpinTextBox.Enabled = True
        Lphone1TextBox.Enabled = True
        Lphone2TextBox.Enabled = True
        LmobileTextBox.Enabled = True
        LemailTextBox.Enabled = True
        LcontactTextBox.Enabled = True
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Add toggles with cancel by caption; clicking the navigator's add item runs its handler,
        ' which enables the fields and hides navigation.
        If Button3.Text = "ADD NEW LAB" Then
            Button3.Text = "CANCEL ADDITION"
            Button2.Enabled = False
            Button1.Enabled = True
            BindingNavigatorAddNewItem.Enabled = True
            BindingNavigatorAddNewItem.Select()
            BindingNavigatorAddNewItem.PerformClick()
            LabmasterBindingSource.MoveLast() ' Mono's AddNew leaves the position on the old row.
        Else : BindingNavigatorMoveFirstItem.Available = True
            BindingNavigatorMoveLastItem.Available = True
            BindingNavigatorMoveNextItem.Available = True
            BindingNavigatorMovePreviousItem.Available = True
            Button3.Text = "ADD NEW LAB"
            Button2.Enabled = True
            ' Cancelling removes the current row, which is the new unsaved one because navigation
            ' stayed hidden while adding.
            LabmasterBindingSource.RemoveCurrent()
            BackColor = Color.Thistle
            fsetfalse()
        End If
    End Sub
    Private Sub fsetfalse()
        LnameTextBox.Enabled = False
        LaddressTextBox.Enabled = False
        LcityTextBox.Enabled = False
        LpinTextBox.Enabled = False
        Lphone1TextBox.Enabled = False
        Lphone2TextBox.Enabled = False
        LmobileTextBox.Enabled = False
        LemailTextBox.Enabled = False
        LcontactTextBox.Enabled = False
    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click

        ' Removal only changes the dataset, and it reaches the database when Button1, now
        ' captioned "CONFIRM DELETION", calls UpdateAll.
        LabmasterBindingSource.RemoveCurrent()

        Button1.Text = "CONFIRM DELETION"
        Button2.Enabled = False
        fsetfalse()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If Button2.Text = "EDIT LAB" Then
            fsettrue()
            Button3.Enabled = False
            Button1.Enabled = True
            Button2.Text = "EXIT EDIT MODE"
            BackColor = Color.LemonChiffon
            BindingNavigatorDeleteItem.Enabled = True ' Delete is offered in edit mode, as leaving it disables it again.
        ElseIf Button2.Text = "EXIT EDIT MODE" Then
            ' Leaving edit mode only locks the fields; nothing here saves or discards typed
            ' values.
            fsetfalse()
            BindingNavigatorDeleteItem.Enabled = False
            Button1.Enabled = False
            Button3.Enabled = True
            Button2.Text = "EDIT LAB"
            BackColor = Color.Thistle
        End If
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        fsettrue()
        BackColor = Color.LemonChiffon
        ' Disabled so a second row cannot be added meanwhile; Button3's add branch re-enables it
        ' before clicking.
        BindingNavigatorAddNewItem.Enabled = False
        BindingNavigatorMoveFirstItem.Available = False
        BindingNavigatorMoveLastItem.Available = False
        BindingNavigatorMoveNextItem.Available = False
        BindingNavigatorMovePreviousItem.Available = False
    End Sub
End Class
