''' <summary>
''' A Windows Forms screen for browsing, searching, adding, editing and deleting family rows in a
''' typed dataset, written back through a table adapter manager. The form switches between a browse
''' state (thistle background, fields disabled by fsetfalse) and an edit or add state (lemon
''' chiffon, fields enabled by fsettrue). The current mode lives only in the captions of Button2 and
''' Button3. Button3 starts an addition by clicking the navigator's add item, and Button1 saves and
''' restores browse state. Deleting is refused while patients still belong to the family.
''' </summary>
Public Class family

    Private Sub Form2_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Loads every family at start. Typing in the search box later replaces this table's
        ' contents.
        Me.DfamilyTableAdapter.Fill(Me.Dentalrecords2012DataSet.dfamily)


    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        If Trim(FnameTextBox.Text) = "" Then
            MsgBox("A blank family cannot be saved")
            FnameTextBox.Focus()
        Else
            ' Validate runs the focused control's validation, and EndEdit pushes pending edits
            ' into the row. UpdateAll then writes all inserts, updates and deletes, so without
            ' EndEdit the last typed values would be lost.
            Validate()
            Me.DfamilyBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Dentalrecords2012DataSet)
            Me.DfamilyBindingSource.ResetBindings(False) ' Mono's bound boxes don't show the ID a new family was given.
            fsetfalse()


            ' Returns to browse mode: the edit caption comes back, adding is allowed, delete is
            ' off, and the navigation arrows hidden during an addition reappear.
            Button2.Text = "EDIT FAMILY DATA"
            BackColor = Color.Thistle
            Button3.Enabled = True
            Button3.Text = "ADD NEW FAMILY"
            BindingNavigatorDeleteItem.Enabled = False
            BindingNavigatorMoveFirstItem.Available = True
            BindingNavigatorMoveLastItem.Available = True
            BindingNavigatorMoveNextItem.Available = True
            BindingNavigatorMovePreviousItem.Available = True

            MsgBox("The new family has been saved")

        End If

    End Sub

    Private Sub TextBox1_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox1.TextChanged
        Dim m As String
        ' Puts SQL LIKE wildcards on both sides of the trimmed text, so "sha" becomes "%sha%". An
        ' empty box gives "%%".
        m = "%" & Trim(TextBox1.Text) & "%"
        Me.DfamilyTableAdapter.FillByname(Me.Dentalrecords2012DataSet.dfamily, m)
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(sender As System.Object, e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click

        ' Rows created after this get today's date as their rdate default.
        Dentalrecords2012DataSet.dfamily.rdateColumn.DefaultValue = Today.Date
        fsettrue()

        BackColor = Color.LemonChiffon
        ' Disabling add prevents starting a second new row, and hiding the arrows keeps the new
        ' row current. The only way out is Button3's cancel or Button1's save.
        BindingNavigatorAddNewItem.Enabled = False
        BindingNavigatorMoveFirstItem.Available = False
        BindingNavigatorMoveLastItem.Available = False
        BindingNavigatorMoveNextItem.Available = False
        BindingNavigatorMovePreviousItem.Available = False


    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ' These comparisons must match, character for character, the captions set here and in
        ' Button1.
        If Button2.Text = "EDIT FAMILY DATA" Then
            fsettrue()
            BindingNavigatorDeleteItem.Enabled = True
            ' Adding is blocked while editing, so the two modes never overlap.
            Button3.Enabled = False
            Button2.Text = "EXIT EDIT MODE"
            BackColor = Color.LemonChiffon

        ElseIf Button2.Text = "EXIT EDIT MODE" Then

            fsetfalse()

            BindingNavigatorDeleteItem.Enabled = False
            Button3.Enabled = True
            Button2.Text = "EDIT FAMILY DATA"
            BackColor = Color.Thistle
        End If
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        ' Enables and programmatically clicks the navigator's add item, which runs
        ' BindingNavigatorAddNewItem_Click.
        If Button3.Text = "ADD NEW FAMILY" Then
            Button3.Text = "CANCEL ADDITION"
            BindingNavigatorAddNewItem.Enabled = True
            BindingNavigatorAddNewItem.Select()
            BindingNavigatorAddNewItem.PerformClick()
            Me.DfamilyBindingSource.MoveLast() ' Mono's AddNew leaves the old row current.
        Else
            ' Cancel path: removes the current row, which is the unsaved new one, and commits.
            ' UpdateAll also writes any other pending changes in the dataset.
            BindingNavigatorMoveFirstItem.Available = True
            BindingNavigatorMoveLastItem.Available = True
            BindingNavigatorMoveNextItem.Available = True
            BindingNavigatorMovePreviousItem.Available = True
            Button3.Text = "ADD NEW FAMILY"
            Me.DfamilyBindingSource.RemoveCurrent()
            Me.DfamilyBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.Dentalrecords2012DataSet)
            BackColor = Color.Thistle
            fsetfalse()
        End If
    End Sub

    Private Sub FnameTextBox_Validating(sender As Object, e As EventArgs) Handles FnameTextBox.Validating

        ' Shows a warning and returns focus. Saving a blank name is separately refused by Button1.
        If Trim(FnameTextBox.Text) = "" Then
            MsgBox("Family Name cannot be blank")
            FnameTextBox.Focus()
        End If

    End Sub

    ''' <summary>
    ''' fsetfalse and fsettrue must cover the same controls, so a new bound field has to be added to
    ''' both.
    ''' </summary>
    Private Sub fsetfalse()
        FnameTextBox.Enabled = False
        RdateDateTimePicker.Enabled = False
        AddressTextBox.Enabled = False
        CityTextBox.Enabled = False
        PinTextBox.Enabled = False
        StateTextBox.Enabled = False
        CountryTextBox.Enabled = False
        FdetailsTextBox.Enabled = False
        Phone1TextBox.Enabled = False
        Phone2TextBox.Enabled = False

    End Sub
    Private Sub fsettrue()
        FnameTextBox.Enabled = True
        RdateDateTimePicker.Enabled = True
        AddressTextBox.Enabled = True
        CityTextBox.Enabled = True
        PinTextBox.Enabled = True
        StateTextBox.Enabled = True
        CountryTextBox.Enabled = True
        FdetailsTextBox.Enabled = True
        Phone1TextBox.Enabled = True
        Phone2TextBox.Enabled = True

    End Sub


    Private Sub BindingNavigatorDeleteItem_Click(sender As System.Object, e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click

        Dim fam As Integer
        ' IDTextBox is bound to the current row's ID. The navigator's DeleteItem is set to
        ' Nothing, so this handler does all deleting itself. With no family listed (Mono's box then
        ' keeps the last ID) or a row without an ID there is nothing to delete.
        If DfamilyBindingSource.Current Is Nothing OrElse Trim(IDTextBox.Text) = "" Then Exit Sub
        fam = CInt(IDTextBox.Text)

        ' Reloads dpatient with only this family's patients. DpatientBindingSource's count is then
        ' used as the number of members.
        DpatientTableAdapter.FillByfamily(Dentalrecords2012DataSet.dpatient, CType(fam, System.Nullable(Of Integer)))
        If DpatientBindingSource.Count > 0 Then
            MsgBox("Cannot delete a family with existing patient members")
        Else

            ' Uses the same remove, EndEdit and UpdateAll order as the cancel path, so the delete
            ' reaches the database at once.
            Me.DfamilyBindingSource.RemoveCurrent()
            Me.DfamilyBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.Dentalrecords2012DataSet)
        End If


    End Sub



End Class
