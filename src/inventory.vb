''' <summary>
''' Shows, filters and edits inventory purchase entries held in a typed dataset and bound to the
''' input controls through InventoryBindingSource. The inventory rows come from FillByfilter, which
''' takes three text-box patterns and a date range; loading the form and every keystroke in a filter
''' box rerun it. Button1, Button2, Button3 and the navigator's add and delete items form a small
''' mode machine that branches on exact button captions, so renaming a caption breaks its handler.
''' Edit, add and delete unlock the inputs through fsettrue, and Button1 later writes the pending
''' changes, refills the table and returns to locked browsing through fsetfalse.
''' </summary>
Public Class inventory

    Private Sub inventory_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Fills the dmaster lookup table with the rows FillBymtype selects for "INAME" before the
        ' inventory rows are loaded.
        Me.DmasterTableAdapter.FillBymtype(Me.Dentalrecords2012DataSet.dmaster, "INAME")
        ' The default range runs from ten years before today up to today; only DateTimePicker1 and
        ' DateTimePicker2 feed the query below.
        DateTimePicker1.Value = DateAdd(DateInterval.Year, -10, Today.Date)
        DateTimePicker2.Value = Today.Date
        DateTimePicker3.Value = DateAdd(DateInterval.Year, -10, Today.Date)
        DateTimePicker4.Value = Today.Date
        ' Each box is trimmed and wrapped in %, so " bur " becomes "%bur%" and an empty box
        ' becomes "%%".
        InventoryTableAdapter.FillByfilter(Me.Dentalrecords2012DataSet.inventory, "%" & Trim(TextBox1.Text) & "%", "%" & Trim(TextBox2.Text) & "%", "%" & Trim(TextBox4.Text) & "%", DateTimePicker1.Value, DateTimePicker2.Value)

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Dim xy As String
        ' Button1 says "CONFIRM DELETION" only after the navigator's delete item, so the caption
        ' alone picks the message.
        If Button1.Text = "SAVE ITEM DATA" Then
            xy = "The purchase entry has been saved"
        Else
            xy = "The entry has been permanenty deleted"
        End If

        ' Validate commits the focused control's value and EndEdit pushes the pending row edit
        ' into the DataTable; without them the last typed value would be left out of the Update.
        Me.Validate()
        Me.InventoryBindingSource.EndEdit()
        ' Update writes every added, changed or deleted row in the table, including a row that
        ' RemoveCurrent marked as deleted.
        Me.InventoryTableAdapter.Update(Me.Dentalrecords2012DataSet.inventory)
        InventoryTableAdapter.Dispose()
        ' This reloads through FillByfilter, so the rows shown keep following the
        ' filter boxes.
        Me.InventoryTableAdapter.FillByfilter(Me.Dentalrecords2012DataSet.inventory, "%" & Trim(TextBox1.Text) & "%", "%" & Trim(TextBox2.Text) & "%", "%" & Trim(TextBox4.Text) & "%", DateTimePicker1.Value, DateTimePicker2.Value)
        ' After the refill, this selects the last row of the filtered list.
        InventoryBindingSource.MoveLast()
        ' Resetting Button1's caption here means the next save shows the save message unless
        ' another delete happens first.
        fsetfalse()
        Button2.Text = "EDIT ENTRY"
        Button2.Enabled = True
        Button1.Text = "SAVE ITEM DATA"
        Me.BackColor = Drawing.Color.Thistle
        Button3.Enabled = True
        Button3.Text = "ADD NEW ITEM"
        BindingNavigatorDeleteItem.Enabled = False
        BindingNavigatorMoveFirstItem.Available = True
        BindingNavigatorMoveLastItem.Available = True
        BindingNavigatorMoveNextItem.Available = True
        BindingNavigatorMovePreviousItem.Available = True

        MsgBox(xy)
    End Sub

    ''' <summary>
    ''' fsetfalse and fsettrue toggle the same ten controls and must stay in step, or one field
    ''' would stay open or locked.
    ''' </summary>
    Private Sub fsetfalse()
        ComboBox1.Enabled = False
        PdateDateTimePicker.Enabled = False
        VendorTextBox.Enabled = False
        DescriptionTextBox.Enabled = False
        ComboBox2.Enabled = False
        ComboBox3.Enabled = False
        LdateDateTimePicker.Enabled = False
        UnitsTextBox.Enabled = False
        AmountTextBox.Enabled = False

        StinfoTextBox.Enabled = False
    End Sub

    Private Sub fsettrue()
        ComboBox1.Enabled = True
        PdateDateTimePicker.Enabled = True
        VendorTextBox.Enabled = True
        DescriptionTextBox.Enabled = True
        ComboBox2.Enabled = True
        ComboBox3.Enabled = True
        LdateDateTimePicker.Enabled = True
        UnitsTextBox.Enabled = True
        AmountTextBox.Enabled = True
        StinfoTextBox.Enabled = True
    End Sub

    ''' <summary>
    ''' Button3 runs this through PerformClick; the column defaults give the new row today's dates,
    ''' category "EQUIPMENT" and status "IN STOCK".
    ''' </summary>
    Private Sub BindingNavigatorAddNewItem_Click(sender As System.Object, e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        fsettrue()

        Me.BackColor = Drawing.Color.LemonChiffon
        ' Stays disabled until Button3 enables it again, so only one unsaved row can be added at a
        ' time.
        BindingNavigatorAddNewItem.Enabled = False
        Me.Dentalrecords2012DataSet.inventory.pdateColumn.DefaultValue = Today.Date
        Me.Dentalrecords2012DataSet.inventory.ldateColumn.DefaultValue = Today.Date ' Mono can't show a null date in LdateDateTimePicker.
        Me.Dentalrecords2012DataSet.inventory.categoryColumn.DefaultValue = "EQUIPMENT"
        Me.Dentalrecords2012DataSet.inventory.statusColumn.DefaultValue = "IN STOCK"
        ' Hiding the navigation keeps the position on the new row until it is saved or cancelled.
        BindingNavigatorMoveFirstItem.Available = False
        BindingNavigatorMoveLastItem.Available = False
        BindingNavigatorMoveNextItem.Available = False
        BindingNavigatorMovePreviousItem.Available = False
    End Sub

    ''' <summary>
    ''' Any caption other than the two below leaves the form unchanged.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        If Button2.Text = "EDIT ENTRY" Then
            fsettrue()
            ' Blocks starting an addition while an existing entry is being edited.
            Button3.Enabled = False
            Button1.Enabled = True
            Button2.Text = "EXIT EDIT MODE"
            Me.BackColor = Drawing.Color.LemonChiffon
            ' Delete is available only in edit mode.
            BindingNavigatorDeleteItem.Enabled = True
        ElseIf Button2.Text = "EXIT EDIT MODE" Then
            fsetfalse()
            BindingNavigatorDeleteItem.Enabled = False
            Button1.Enabled = False
            Button3.Enabled = True
            Button2.Text = "EDIT ENTRY"
            Me.BackColor = Drawing.Color.Thistle
        End If
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        If Button3.Text = "ADD NEW ITEM" Then
            Button3.Text = "CANCEL ADDITION"
            Button2.Enabled = False
            Button1.Enabled = True
            ' The add item is enabled only long enough for PerformClick to run it, and its handler
            ' disables it again.
            BindingNavigatorAddNewItem.Enabled = True
            BindingNavigatorAddNewItem.Select()
            BindingNavigatorAddNewItem.PerformClick()
            InventoryBindingSource.MoveLast() ' Mono's AddNew leaves the position on the old row.
        Else
            BindingNavigatorMoveFirstItem.Available = True
            BindingNavigatorMoveLastItem.Available = True
            BindingNavigatorMoveNextItem.Available = True
            BindingNavigatorMovePreviousItem.Available = True
            Button3.Text = "ADD NEW ITEM"
            Button2.Enabled = True
            ' With navigation hidden, the current row is still the unsaved new row, so cancelling
            ' removes it.
            InventoryBindingSource.RemoveCurrent()
            Me.BackColor = Drawing.Color.Thistle
            fsetfalse()

        End If
    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(sender As System.Object, e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        ' This only marks the row in the dataset; the database changes when Button1, now captioned
        ' "CONFIRM DELETION", runs Update.
        InventoryBindingSource.RemoveCurrent()
        Button1.Text = "CONFIRM DELETION"
        Button2.Enabled = False
        fsetfalse()
    End Sub

    Private Sub TextBox1_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox1.TextChanged
        ' Every keystroke runs the full query again with the current values of all the filter
        ' boxes.
        InventoryTableAdapter.FillByfilter(Me.Dentalrecords2012DataSet.inventory, "%" & Trim(TextBox1.Text) & "%", "%" & Trim(TextBox2.Text) & "%", "%" & Trim(TextBox4.Text) & "%", DateTimePicker1.Value, DateTimePicker2.Value)

    End Sub


    Private Sub TextBox2_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox2.TextChanged
        InventoryTableAdapter.FillByfilter(Me.Dentalrecords2012DataSet.inventory, "%" & Trim(TextBox1.Text) & "%", "%" & Trim(TextBox2.Text) & "%", "%" & Trim(TextBox4.Text) & "%", DateTimePicker1.Value, DateTimePicker2.Value)

    End Sub

    Private Sub TextBox4_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox4.TextChanged
        InventoryTableAdapter.FillByfilter(Me.Dentalrecords2012DataSet.inventory, "%" & Trim(TextBox1.Text) & "%", "%" & Trim(TextBox2.Text) & "%", "%" & Trim(TextBox4.Text) & "%", DateTimePicker1.Value, DateTimePicker2.Value)

    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        labwork.Show()
    End Sub

    Private Sub inventory_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Mono refuses to close while the units box of an entry saved without units is empty: it can't parse "" into the Integer column, so its
        ' validation on closing fails.
        e.Cancel = False
    End Sub
End Class
