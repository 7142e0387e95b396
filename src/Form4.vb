' Manages patient records bound to the dpatient table of a typed dataset: browsing, searching,
' adding, editing and deleting them, with photos kept on disk and a list of each patient's family
' members. Lookup lists for the combo boxes all come from the shared dmaster table, which each
' combo refills when it gets focus. Add and edit modes are tracked through the captions of Button3
' and Button2, with fsettrue and fsetfalse unlocking and locking the fields. The patient count in
' mtotpat is shared by load, save and leaving edit mode to enforce a ten-patient cap. Every write
' goes through TableAdapterManager.UpdateAll.
Imports System.Data.OleDb
Public Class Form4

    ''' <summary>
    ''' Holds the family member names shown in Label11 to Label22; popfammem fills only indexes 1
    ''' through 12.
    ''' </summary>
    Dim mfammem(20) As String
    ''' <summary>
    ''' Root folder for patient photos, read once on load from the first dmaster row of type DPATH;
    ''' it stays unset when there is no such row.
    ''' </summary>
    Dim mdpath As String
    ''' <summary>
    ''' Patient count for the demo cap; it only grows during a session, by the rows each save adds.
    ''' </summary>
    Dim mtotpat As Int16
    ''' <summary>
    ''' Order matters here: dmaster is first filled with the DPATH rows to read the photo folder,
    ''' then refilled with occupation rows, because every lookup combo shares that one table.
    ''' </summary>
    Private Sub Form4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.DworkTableAdapter.Fill(Me.Dentalrecords2012DataSet.dwork)
        Me.DmasterTableAdapter.FillBymtype(Me.Dentalrecords2012DataSet.dmaster, "DPATH")
        If DmasterBindingSource.Count > 0 Then
            mdpath = Trim(Dentalrecords2012DataSet.dmaster.Rows(0)("mname"))
            TextBox4.Text = mdpath
        End If
        Me.DmasterTableAdapter.FillByoccup(Me.Dentalrecords2012DataSet.dmaster)
        Me.DfamilyTableAdapter.Fill(Me.Dentalrecords2012DataSet.dfamily)
        Me.DpatientTableAdapter.Fill(Me.Dentalrecords2012DataSet.dpatient)
        ' The count is taken from the full unfiltered fill, and a save adds the new patients to it.
        ' With 10 or more, adding is switched off.
        mtotpat = DpatientBindingSource.Count
        If mtotpat > 9 Then
            Button3.Enabled = False
            DpatientBindingSource.AllowNew = False ' and the navigator's "+" with it
            MsgBox("This is a demo version and can have only 10 patients")
        End If
        ' Runs after the patient fill so the labels show the first patient's family.
        popfammem()

    End Sub
    
    ''' <summary>
    ''' Each of the seven health buttons appends its caption and a space, and only on becoming
    ''' checked, since CheckedChanged also fires on uncheck. With an empty box and a caption "X" the
    ''' text becomes "X ". Picking the same button again appends the caption a second time.
    ''' </summary>
    Private Sub RadioButton7_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton7.CheckedChanged
        If RadioButton7.Checked Then
            HealthTextBox.Text = LTrim(HealthTextBox.Text) + RadioButton7.Text + " "

        End If
    End Sub

    
    Private Sub RadioButton1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        If RadioButton1.Checked Then
            HealthTextBox.Text = LTrim(HealthTextBox.Text) + RadioButton1.Text + " "

        End If
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        If RadioButton2.Checked Then
            HealthTextBox.Text = LTrim(HealthTextBox.Text) + RadioButton2.Text + " "

        End If
    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        If RadioButton3.Checked Then
            HealthTextBox.Text = LTrim(HealthTextBox.Text) + RadioButton3.Text + " "

        End If
    End Sub

 
    Private Sub RadioButton4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        If RadioButton4.Checked Then
            HealthTextBox.Text = LTrim(HealthTextBox.Text) + RadioButton4.Text + " "

        End If
    End Sub

    Private Sub RadioButton5_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        If RadioButton5.Checked Then
            HealthTextBox.Text = LTrim(HealthTextBox.Text) + RadioButton5.Text + " "

        End If
    End Sub

    
    Private Sub RadioButton6_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton6.CheckedChanged
        If RadioButton6.Checked Then
            HealthTextBox.Text = LTrim(HealthTextBox.Text) + RadioButton6.Text + " "

        End If
    End Sub

    
    Private Sub TextBox2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        ' The % wrappers make a substring LIKE match; an empty box gives "%%", which matches every
        ' non-null name. The refill replaces the dpatient rows, so the family labels are rebuilt
        ' from the new list.
        Dim mname As String = "%" + Trim(TextBox2.Text) + "%"
        Me.DpatientTableAdapter.FillByname(Me.Dentalrecords2012DataSet.dpatient, mname)
        popfammem()
    End Sub

    ''' <summary>
    ''' The combo binds to the shared dmaster source and then refills it with its own rows, so
    ''' whichever combo has focus sees its own list.
    ''' </summary>
    Private Sub ComboBox2_gotfocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox2.GotFocus
        ComboBox2.DataSource = Me.DmasterBindingSource
        ComboBox2.DisplayMember = "mname"
        Me.DmasterTableAdapter.FillBycompl(Me.Dentalrecords2012DataSet.dmaster)
    End Sub

    Private Sub ComboBox2_leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox2.Leave
        ' The text is saved before the data source is cleared, because clearing it resets the
        ' combo's text; detaching also keeps a later refill by another combo from changing this
        ' one.
        Dim mselect As String = ComboBox2.Text
        ComboBox2.DataSource = Nothing
        ComboBox2.Text = mselect
    End Sub

    Private Sub ComboBox3_gotfocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox3.GotFocus
        ComboBox3.DataSource = Me.DmasterBindingSource
        ComboBox3.DisplayMember = "mname"
        Me.DmasterTableAdapter.FillBycateg(Me.Dentalrecords2012DataSet.dmaster)
    End Sub

    Private Sub ComboBox3_leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox3.Leave
        Dim mselect As String = ComboBox3.Text
        ComboBox3.DataSource = Nothing
        ComboBox3.Text = mselect
    End Sub

    Private Sub ComboBox4_gotfocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox4.GotFocus

    End Sub

    ''' <summary>
    ''' Leaving with no selected value, such as after free typing, changes nothing. Otherwise the
    ''' chosen family number goes into the bound field, the family name into Label1, and the family
    ''' list is rebuilt.
    ''' </summary>
    Private Sub ComboBox4_leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox4.Leave
        If ComboBox4.SelectedValue Is Nothing Then
            Exit Sub
        End If
        FamilynoTextBox.Text = ComboBox4.SelectedValue.ToString
        FamilynoTextBox.DataBindings("Text").WriteValue() ' Mono's EndEdit leaves a value set in code unwritten.
        Label1.Text = ComboBox4.Text
        popfammem()
        
    End Sub

    Private Sub ComboBox1_gotfocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.GotFocus
        ComboBox1.DataSource = Me.DmasterBindingSource
        ComboBox1.DisplayMember = "mname"
        Me.DmasterTableAdapter.FillByoccup(Me.Dentalrecords2012DataSet.dmaster)
    End Sub

    Private Sub ComboBox1_leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.Leave
        Dim mselect As String = ComboBox1.Text
        ComboBox1.DataSource = Nothing
        ComboBox1.Text = mselect
    End Sub

  
    Private Sub FamilynoTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles FamilynoTextBox.TextChanged

    End Sub
    ''' <summary>
    ''' Despite its name, this handler is wired to MouseLeave, so the blank-name check runs whenever
    ''' the pointer leaves the box.
    ''' </summary>
    Private Sub PnameTextBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles PnameTextBox.MouseLeave
        If Trim(PnameTextBox.Text) = "" Or PnameTextBox.Text = "         " Then
            MsgBox("Blank Name is not allowed")
            PnameTextBox.Focus()
        End If
    End Sub
   
    ''' <summary>
    ''' Rebuilds the twelve family labels from the patient rows whose familyno equals the current
    ''' family number. An empty family box gives 0; a non-numeric one makes CInt throw. Slots are
    ''' reset to two spaces first, so names from an earlier family don't linger.
    ''' </summary>
    Private Sub popfammem()
        Dim i As Integer = 1
        Dim mfno As Integer = 0
        Dim mfaml As String
        mfaml = FamilynoTextBox.Text
        If Trim(mfaml) <> "" Then
            mfno = CInt(mfaml)
        End If
        For i = 1 To 12
            mfammem(i) = "  "
        Next
        i = 1
        ' Scans the binding list, which reflects the current search filter, so family members
        ' filtered out by a search are not shown. The current patient is listed too. For example,
        ' family 3 with patients A and B gives A in Label11, B in Label12 and blanks elsewhere.
        For Each dr As DataRowView In DpatientBindingSource.List
            If Not (IsDBNull(dr("familyno"))) Then
                If (dr("familyno") = mfno) Then
                    mfammem(i) = dr("pname")
                    i = i + 1
                End If
            End If
            ' Stops after the twelfth match, since only twelve labels exist.
            If (i > 12) Then
                Exit For
            End If
        Next
        Label11.Text = mfammem(1)
        Label12.Text = mfammem(2)
        Label13.Text = mfammem(3)
        Label14.Text = mfammem(4)
        Label15.Text = mfammem(5)
        Label16.Text = mfammem(6)
        Label17.Text = mfammem(7)
        Label18.Text = mfammem(8)
        Label19.Text = mfammem(9)
        Label20.Text = mfammem(10)
        Label21.Text = mfammem(11)
        Label22.Text = mfammem(12)

    End Sub
    ''' <summary>
    ''' Saves all pending changes. Validate and EndEdit commit the edits in progress before the
    ''' blank-name check.
    ''' </summary>
    Private Sub button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Validate()
        HealthTextBox.DataBindings("Text").WriteValue() ' The Health buttons set it in code, which Mono's EndEdit leaves unwritten.
        Me.DpatientBindingSource.EndEdit()
        Try
            If Trim(PnameTextBox.Text) = "" Then
                MsgBox("Blank Patient names not allowed")
                PnameTextBox.Focus()
            Else
                ' Added rows are counted before UpdateAll, because once saved they are no longer
                ' in the Added state. With mtotpat at 8 and two new rows it becomes 10, which
                ' passes 9 and switches adding off below.
                mtotpat += Me.Dentalrecords2012DataSet.dpatient.Select("", "", DataViewRowState.Added).Length
                Me.TableAdapterManager.UpdateAll(Me.Dentalrecords2012DataSet)
                Me.DpatientBindingSource.ResetBindings(False) ' Mono's bound boxes don't show the ID a new patient was given.
                fsetfalse()
                Button2.Text = "EDIT PATIENT"
                Me.BackColor = Color.Thistle
                Button3.Enabled = True
                If mtotpat > 9 Then
                    Button3.Enabled = False
                    DpatientBindingSource.AllowNew = False
                    MsgBox("This is a demo version and can have only 10 patients")
                End If
                Button3.Text = "ADD NEW PATIENT"
                BindingNavigatorDeleteItem.Enabled = False
                BindingNavigatorMoveFirstItem.Available = True
                BindingNavigatorMoveLastItem.Available = True
                BindingNavigatorMoveNextItem.Available = True
                BindingNavigatorMovePreviousItem.Available = True
                MsgBox("The new patient record has been saved")
            End If
        Catch ex As Exception
            ' Any exception lands here; the changes stay pending in the dataset, so a later save
            ' tries them again.
            MsgBox("There was an Error. Data is not saved")
        End Try

    End Sub

    ''' <summary>
    ''' The default registration date is set to today for new rows. The add item is disabled and the
    ''' move buttons hidden so the user stays on the one new row until it is saved or cancelled.
    ''' </summary>
    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        Dentalrecords2012DataSet.dpatient.rdateColumn.DefaultValue = Today.Date
        fsettrue()
        Me.BackColor = Color.LemonChiffon
        BindingNavigatorAddNewItem.Enabled = False
        BindingNavigatorMoveFirstItem.Available = False
        BindingNavigatorMoveLastItem.Available = False
        BindingNavigatorMoveNextItem.Available = False
        BindingNavigatorMovePreviousItem.Available = False
    End Sub

    ''' <summary>
    ''' The caption doubles as the mode flag. Adding enables the navigator's add item and clicks it
    ''' in code, so the add goes through the same handler as a click by the user.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If Button3.Text = "ADD NEW PATIENT" Then
            Button3.Text = "CANCEL ADDITION"
            BindingNavigatorAddNewItem.Enabled = True
            BindingNavigatorAddNewItem.Select()
            BindingNavigatorAddNewItem.PerformClick()
            Me.DpatientBindingSource.MoveLast() ' Mono's AddNew leaves the old row current.
        Else
            ' Cancelling removes the current row, which is the new one because of the MoveLast
            ' above. UpdateAll then writes any other pending dataset changes too.
            BindingNavigatorMoveFirstItem.Available = True
            BindingNavigatorMoveLastItem.Available = True
            BindingNavigatorMoveNextItem.Available = True
            BindingNavigatorMovePreviousItem.Available = True
            Button3.Text = "ADD NEW PATIENT"
            Me.DpatientBindingSource.RemoveCurrent()
            Me.DpatientBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.Dentalrecords2012DataSet)

            Me.BackColor = Color.Thistle
            fsetfalse()
        End If
    End Sub
    

    ''' <summary>
    ''' An ID of exactly "-" (Like with no wildcards) removes the row without the work check. Any
    ''' other ID is parsed with CInt, which throws on empty or non-numeric text, and the patient's
    ''' work rows are loaded into dwork; any such row blocks the delete.
    ''' </summary>
    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        Dim mid As String
        Dim tid As Integer = 0
        mid = pidtextbox.Text
        If mid Like "-" Then
            Me.DpatientBindingSource.RemoveCurrent()
            Me.DpatientBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.Dentalrecords2012DataSet)
        Else
            tid = CInt(mid)
            Me.DworkTableAdapter.FillBypatient(Me.Dentalrecords2012DataSet.dwork, tid)
            If DworkBindingSource.Count > 0 Then
                MsgBox("Cannot delete a patient with existing work done data")
            Else
                Me.DpatientBindingSource.RemoveCurrent()
                Me.DpatientBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(Me.Dentalrecords2012DataSet)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Toggles edit mode by caption. Entering it unlocks the fields, enables delete and blocks
    ''' adding. Leaving it relocks them and applies the cap check again.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If Button2.Text = "EDIT PATIENT" Then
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
                If mtotpat > 9 Then
                    Button3.Enabled = False
                    MsgBox("This is a demo version and can have only 10 patients")
                End If

                Button2.Text = "EDIT PATIENT"
                Me.BackColor = Color.Thistle
            End If
        End If

    End Sub
    ''' <summary>
    ''' Locks the patient fields for browsing; fsettrue unlocks the same controls, so a new field
    ''' must be added to both lists.
    ''' </summary>
    Private Sub fsetfalse()
        PnameTextBox.Enabled = False
        Label1.Enabled = False
        SexTextBox.Enabled = False
        BirthdateDateTimePicker.Enabled = False
        RdateDateTimePicker.Enabled = False
        ComboBox1.Enabled = False
        ComboBox2.Enabled = False
        ComboBox3.Enabled = False
        ComboBox4.Enabled = False
        AsaTextBox.Enabled = False
        MobileTextBox.Enabled = False
        EmailidTextBox.Enabled = False
        HealthTextBox.Enabled = False
        ReferredTextBox.Enabled = False
        PdetailsTextBox.Enabled = False
        StatTextBox.Enabled = False
        RecallDateTimePicker.Enabled = False
        LvisitDateTimePicker.Enabled = False

    End Sub
    Private Sub fsettrue()
        PnameTextBox.Enabled = True
        Label1.Enabled = True
        SexTextBox.Enabled = True
        BirthdateDateTimePicker.Enabled = True
        RdateDateTimePicker.Enabled = True
        ComboBox1.Enabled = True
        ComboBox2.Enabled = True
        ComboBox3.Enabled = True
        ComboBox4.Enabled = True
        AsaTextBox.Enabled = True
        MobileTextBox.Enabled = True
        EmailidTextBox.Enabled = True
        HealthTextBox.Enabled = True
        ReferredTextBox.Enabled = True
        PdetailsTextBox.Enabled = True
        StatTextBox.Enabled = True
        RecallDateTimePicker.Enabled = True
        LvisitDateTimePicker.Enabled = True

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        resetbal()

    End Sub
    ''' <summary>
    ''' Totals the due and paid amounts of the current patient's work rows, skipping nulls; CInt
    ''' rounds any fractions. Str puts a leading space before a non-negative number: due rows of 100
    ''' and 50 and a paid row of 120 give " 150", " 120" and a balance of " 30". Due and Paid are
    ''' written through their bindings, but the balance is only displayed.
    ''' </summary>
    Private Sub resetbal()
        If Trim(pidtextbox.Text) = "" Then
            Exit Sub
        End If
        Dim pid As Integer = CInt(pidtextbox.Text)
        Me.DworkTableAdapter.FillBypatient(Me.Dentalrecords2012DataSet.dwork, pid)
        Dim tdue As Integer = 0
        Dim tpaid As Integer = 0
        For Each dr As DataRowView In DworkBindingSource.List
            If Not (IsDBNull(dr("due"))) Then
                tdue = tdue + CInt(dr("due"))
            End If
            If Not (IsDBNull(dr("paid"))) Then
                tpaid = tpaid + CInt(dr("paid"))
            End If
        Next
        DueTextBox.Text = Str(tdue)
        PaidTextBox.Text = Str(tpaid)
        DueTextBox.DataBindings("Text").WriteValue() ' Mono's EndEdit leaves a value set in code unwritten.
        PaidTextBox.DataBindings("Text").WriteValue()
        TextBox1.Text = Str(tdue - tpaid)

    End Sub
    
    Private Sub PnameTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PnameTextBox.TextChanged
        ' The photo path is <mdpath>/face/face<ID>.jpg, so ID 7 gives ".../face/face7.jpg". This
        ' runs whenever the bound name changes, including on navigation.
        Dim dirname As String = mdpath + "/face/face" + Trim(pidtextbox.Text) + ".jpg"
        ' The old image is disposed only after the box holds its replacement, which keeps it from
        ' painting a disposed image; disposing also releases the file that Image.FromFile keeps
        ' locked.
        Dim oldimg As Image = PictureBox1.Image
        If My.Computer.FileSystem.FileExists(dirname) Then
            PictureBox1.Image = Image.FromFile(dirname)
        Else
            PictureBox1.Image = Nothing
        End If
        If oldimg IsNot Nothing Then
            oldimg.Dispose()
        End If
        ' A name change also marks a move to another patient, so the family labels are rebuilt.
        popfammem()

    End Sub
    
  
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' Opens the photo form without waiting; the picture here is reloaded only on the next name
        ' change.
        Takepic.Show()
    End Sub
    
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim dirname As String = mdpath + "/face/face" + Trim(pidtextbox.Text) + ".jpg"
        If My.Computer.FileSystem.FileExists(dirname) Then
            ' The image is disposed first to release the file lock from Image.FromFile, so the
            ' delete can succeed. The picture is cleared even if the user cancels the recycle
            ' dialog.
            If PictureBox1.Image IsNot Nothing Then
                PictureBox1.Image.Dispose()
            End If
            PictureBox1.Image = Nothing
            My.Computer.FileSystem.DeleteFile(dirname, FileIO.UIOption.AllDialogs, FileIO.RecycleOption.SendToRecycleBin, FileIO.UICancelOption.DoNothing)
        End If


    End Sub

    Private Sub TextBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox5.TextChanged
        ' Same substring LIKE search as the name box, on mobile numbers. Unlike the name search,
        ' it does not rebuild the family labels.
        Dim mmobile As String = "%" + Trim(TextBox5.Text) + "%"
        Me.DpatientTableAdapter.FillBymobile(Me.Dentalrecords2012DataSet.dpatient, mmobile)

    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
        ' Category search with the same % pattern; it too leaves the family labels as they were.
        Dim mcat As String = "%" + Trim(TextBox3.Text) + "%"
        Me.DpatientTableAdapter.FillBycategory(Me.Dentalrecords2012DataSet.dpatient, mcat)

    End Sub
End Class
