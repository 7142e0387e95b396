''' <summary>
''' Copies records from an older dental records database into the current dataset's tables, then
''' removes the placeholder rows that copying created. On load the user picks the folder holding
''' dentalrecords.mdb, the connection setting is pointed at that file, and both the source tables
''' and the target tables are filled. Each import button stops if its target table already has rows,
''' copies the source rows into new target rows, and saves them with TableAdapterManager.UpdateAll.
''' The family and patient imports add "BLANK BLANK" rows to fill ID gaps, and Button7 and Button8
''' later delete rows with that name.
''' </summary>
Public Class importdata



    Private Sub importdata_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FolderBrowserDialog1.ShowNewFolderButton = False
        ' If the dialog is cancelled, no table is filled, so every import handler then finds empty
        ' source and target tables.
        If FolderBrowserDialog1.ShowDialog() <> DialogResult.OK Then
            Exit Sub
        End If
        Dim TempStorage As String = FolderBrowserDialog1.SelectedPath
        ' The setting is written before any Fill call, so the path is fixed by the chosen folder
        ' plus the fixed file name. Trim drops leading and trailing spaces from the path.
        My.Settings.runtimeconnectionstring2 = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Trim(TempStorage) & "\dentalrecords.mdb"
        ' Button9's caption serves as a progress marker, so a failing Fill leaves the last stage
        ' reached on screen.
        Button9.Text = "This is before loading the data tables"
        Me.DesystemTableAdapter.Fill(Me.DentalRecordsDataSet.desystem)
        Button9.Text = "This is after loading Desystem"
        Me.DeworkTableAdapter.Fill(Me.DentalRecordsDataSet.dework)
        Button9.Text = "This is after loading Work done"
        Me.DepatTableAdapter.Fill(Me.DentalRecordsDataSet.depat)
        Me.DefamilyTableAdapter.Fill(Me.DentalRecordsDataSet.defamily)
        ' The target tables are filled as well so that the row-count checks at the start of each
        ' import handler can see data that is already there.
        Me.DmasterTableAdapter.Fill(Me.Dentalrecords2012DataSet.dmaster)
        Me.DworkTableAdapter.Fill(Me.Dentalrecords2012DataSet.dwork)
        Me.DpatientTableAdapter.Fill(Me.Dentalrecords2012DataSet.dpatient)
        Me.DfamilyTableAdapter.Fill(Dentalrecords2012DataSet.dfamily)

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim counter As Integer = 1, BlankCounter As Integer, CurrentNo As Integer
        Dim ScreenCounter As Integer = 0

        ' Importing is refused when dfamily already has rows, since the gap filling below counts
        ' from 1 and assumes an empty table.
        If Dentalrecords2012DataSet.dfamily.Rows.Count > 0 Then
            TextBox1.Text = "You have already imported or entered data. Please import on a blank database"
            TextBox2.Text = "The Blank Database is available with the set up program."
            Me.Refresh()
            Exit Sub
        End If

        ' counter is the number the next added row would take if rows were numbered 1, 2, 3 in the
        ' order they are added.
        For Each rowview As DataRowView In Me.DefamilyBindingSource
            CurrentNo = rowview("id")
            ' Example: counter = 1 and the first source id is 3, so BlankCounter = 2. Two blank
            ' rows are added, counter becomes 3, and the real row is added third. If an id repeats
            ' or is lower than counter, BlankCounter is zero or negative and no blank row is
            ' added.
            BlankCounter = CurrentNo - counter
            For ab As Integer = 1 To BlankCounter
                Dim newDatarow = Me.Dentalrecords2012DataSet.dfamily.NewRow
                ' The fname "BLANK BLANK" is the marker that Button7 matches when it deletes these
                ' rows.
                newDatarow("fname") = "BLANK BLANK"
                newDatarow("rdate") = Today.Date
                newDatarow("address") = "    "
                newDatarow("city") = "   "
                newDatarow("pin") = "  "
                newDatarow("state") = "  "
                newDatarow("country") = "   "
                newDatarow("phone1") = "   "
                newDatarow("phone2") = "  "
                newDatarow("mail") = False
                newDatarow("lvisit") = Today.Date
                newDatarow("familydue") = 0
                newDatarow("familiypaid") = 0
                newDatarow("fdetails") = ""
                Me.Dentalrecords2012DataSet.dfamily.Rows.Add(newDatarow)
                TextBox1.Text = "BLANK BLANK"
                TextBox2.Text = "Added Record Count is " & Str(counter)
                counter = counter + 1
                ScreenCounter = ScreenCounter + 1
            Next

            ' Once counter reaches 1,000,000, real source rows are no longer added, although blank
            ' rows can still be added by the loop above.
            If counter < 1000000 Then

                Dim newDataRow1 = Me.Dentalrecords2012DataSet.dfamily.NewRow

                newDataRow1("fname") = rowview("name")
                newDataRow1("rdate") = rowview("date")
                ' When add1 is null, address keeps whatever value a new row starts with. When add2
                ' is not null, it is appended after a single space.
                If Not IsDBNull(rowview("add1")) Then
                    newDataRow1("address") = Trim(rowview("add1"))
                End If
                If Not IsDBNull(rowview("add2")) Then
                    newDataRow1("address") = newDataRow1("address") & " " & rowview("add2")
                End If
                newDataRow1("city") = rowview("add3")
                newDataRow1("pin") = "  "
                newDataRow1("state") = "  "
                ' Every imported family gets country "INDIA", with placeholder spaces for pin and
                ' state, because the source rows supply no such fields.
                newDataRow1("country") = "INDIA"
                If Not IsDBNull(rowview("tel")) Then
                    ' Mid keeps at most the first 15 characters of the telephone numbers.
                    newDataRow1("phone1") = Mid(rowview("tel"), 1, 15)
                End If
                If Not IsDBNull(rowview("tel2")) Then
                    newDataRow1("phone2") = Mid(rowview("tel2"), 1, 15)
                End If
                newDataRow1("mail") = False
                newDataRow1("lvisit") = rowview("lvisit")
                newDataRow1("familydue") = rowview("familydue")
                newDataRow1("familiypaid") = rowview("familypaid")
                newDataRow1("fdetails") = ""
                Me.Dentalrecords2012DataSet.dfamily.Rows.Add(newDataRow1)
                TextBox1.Text = rowview("name")
                TextBox2.Text = "Added Record Count is " & Str(counter)
                counter = counter + 1
                ScreenCounter = ScreenCounter + 1
            End If
            ' The form repaints once more than 100 rows have been added since the last repaint, so
            ' after the first 101 rows. Without this the progress text would not show during a
            ' long loop.
            If ScreenCounter > 100 Then
                Me.Refresh()
                ScreenCounter = 0
            End If
        Next

        Me.Validate()
        Me.DfamilyBindingSource.EndEdit()

        Try
            ' The new rows reach the database only here. On failure the message is shown, and the
            ' rows stay in the dataset unsaved. Saved rows take their stored IDs, which the clean-up
            ' buttons (Button7, Button8) delete by.
            Me.TableAdapterManager.UpdateAll(Me.Dentalrecords2012DataSet)
            TextBox1.Text = "Import of Family Records Successfull"
            ' counter starts at 1, so counter - 1 counts every row added, blank rows included.
            TextBox2.Text = "Total Records Imported " & Str(counter - 1)
        Catch ex As Exception
            TextBox1.Text = ex.Message
        End Try
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim counter As Integer = 1, BlankCounter As Integer, CurrentNo As Integer
        Dim ScreenCounter As Integer = 0
        ' Unlike the family check, this one exits without calling Me.Refresh.
        If Dentalrecords2012DataSet.dpatient.Rows.Count > 0 Then
            TextBox1.Text = "You have already imported or entered data. Please import on a blank database"
            TextBox2.Text = "The Blank Database is available with the set up program."
            Exit Sub
        End If

        ' This works the same way as the family import: blank rows fill the gaps between source
        ' ids, and counter tracks the position of the next row.
        For Each rowview As DataRowView In Me.DepatBindingSource.List
            CurrentNo = rowview("id")
            BlankCounter = CurrentNo - counter
            For ab As Integer = 1 To BlankCounter
                Dim newDatarow = Me.Dentalrecords2012DataSet.dpatient.NewRow

                ' Blank patients get familyno 0 and the name "BLANK BLANK". Button8 deletes rows
                ' by that name.
                newDatarow("familyno") = 0
                newDatarow("pname") = "BLANK BLANK"
                newDatarow("rdate") = Today.Date
                newDatarow("birthdate") = Today.Date
                newDatarow("sex") = "M"
                newDatarow("occupation") = "  "
                newDatarow("complaint") = "  "
                newDatarow("health") = "   "
                newDatarow("stat") = " "
                newDatarow("asa") = " "
                newDatarow("category") = "   "
                newDatarow("mobile") = "   "
                newDatarow("emailid") = "   "
                newDatarow("referred") = "  "
                newDatarow("recall") = Today.Date
                newDatarow("lvisit") = Today.Date
                newDatarow("due") = 0
                newDatarow("paid") = 0
                newDatarow("pdetails") = ""
                Me.Dentalrecords2012DataSet.dpatient.Rows.Add(newDatarow)
                TextBox1.Text = "BLANK BLANK"
                TextBox2.Text = "Imported Patient Record count is " & Str(counter)
                counter = counter + 1
                ScreenCounter = ScreenCounter + 1
            Next

            If counter < 1000000 Then

                Dim newDataRow1 = Me.Dentalrecords2012DataSet.dpatient.NewRow

                newDataRow1("familyno") = rowview("familyno")
                newDataRow1("pname") = rowview("name")
                newDataRow1("rdate") = rowview("date")
                newDataRow1("birthdate") = rowview("birthdate")
                newDataRow1("sex") = rowview("sex")
                If Not IsDBNull(rowview("occupation")) Then
                    ' occupation and complaint are cut to 30 characters. A null value leaves the
                    ' column as it is on a new row.
                    newDataRow1("occupation") = Mid(rowview("occupation"), 1, 30)
                End If
                If Not IsDBNull(rowview("complaint")) Then
                    newDataRow1("complaint") = Mid(rowview("complaint"), 1, 30)
                End If

                newDataRow1("health") = rowview("health")
                newDataRow1("stat") = rowview("stat")
                newDataRow1("asa") = rowview("asa")


                ' The empty Then branch means a null mobile is skipped, and any other value is cut
                ' to 15 characters.
                If IsDBNull(rowview("mobile")) Then
                Else
                    newDataRow1("mobile") = Mid(rowview("mobile"), 1, 15)
                End If

                newDataRow1("emailid") = rowview("email")
                newDataRow1("recall") = rowview("recall")
                newDataRow1("lvisit") = rowview("lvisit")
                newDataRow1("due") = rowview("due")
                newDataRow1("paid") = rowview("paid")
                newDataRow1("pdetails") = ""
                Me.Dentalrecords2012DataSet.dpatient.Rows.Add(newDataRow1)
                TextBox1.Text = rowview("name")
                TextBox2.Text = "Imported Patient Record count is " & Str(counter)
                ScreenCounter = ScreenCounter + 1
                counter = counter + 1
            End If
            ' The counter is reset before the repaint here. The effect is the same as in the
            ' family import: one repaint for every 101 rows added.
            If ScreenCounter > 100 Then
                ScreenCounter = 0
                Me.Refresh()
            End If
        Next

        Me.Validate()
        Me.DpatientBindingSource.EndEdit()

        Try
            Me.TableAdapterManager.UpdateAll(Me.Dentalrecords2012DataSet)
            TextBox1.Text = "Import of Patient Records Successfull"
            TextBox2.Text = "Total Record Count " & Str(counter - 1)
        Catch ex As Exception
            TextBox1.Text = ex.Message
        End Try
        Me.Refresh()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' ScreenCounter starts at 1 and is tested with "= 100", so the first repaint comes after
        ' 99 rows and each later one after 100.
        Dim counter As Integer = 1, ScreenCounter As Integer = 1
        If Dentalrecords2012DataSet.dwork.Rows.Count > 0 Then
            TextBox1.Text = "You have already imported or entered data. Please import on a blank database"
            TextBox2.Text = "The Blank Database is available with the set up program"
            Exit Sub
        End If
        ' Work rows are copied one for one, with no gap filling. srno becomes pnumber, the link to
        ' a patient.
        For Each rowview As DataRowView In Me.DeworkBindingSource.List
            Dim newDatarow = Me.Dentalrecords2012DataSet.dwork.NewRow
            newDatarow("pnumber") = rowview("srno")
            newDatarow("wdate") = rowview("date")
            newDatarow("due") = rowview("due")
            newDatarow("paid") = rowview("paid")
            newDatarow("product") = rowview("product")
            newDatarow("wtype") = rowview("type")
            newDatarow("operator") = rowview("operator")
            newDatarow("periods") = rowview("periods")
            newDatarow("CB") = rowview("cb")
            newDatarow("units") = rowview("units")
            newDatarow("workdone") = rowview("work")
            Me.Dentalrecords2012DataSet.dwork.Rows.Add(newDatarow)
            ' Str puts a leading space before non-negative numbers, which appears in the progress
            ' text.
            TextBox1.Text = Str(rowview("srno"))
            TextBox2.Text = "Records Added Count is " & Str(counter)
            counter = counter + 1
            ScreenCounter = ScreenCounter + 1
            If ScreenCounter = 100 Then
                ScreenCounter = 0
                Me.Refresh()
            End If
        Next

        Me.Validate()
        Me.DworkBindingSource.EndEdit()

        Try
            Me.TableAdapterManager.UpdateAll(Me.Dentalrecords2012DataSet)
            TextBox2.Text = "Total Records Count is " & Str(counter - 1)
            TextBox1.Text = "Work Done Records Successfully Imported"
        Catch ex As Exception
            ' The count is shown even when saving fails, but it then counts rows built in memory,
            ' not rows saved.
            TextBox2.Text = "Total Records Count is " & Str(counter - 1)
            TextBox1.Text = ex.Message
        End Try
        Me.Refresh()

    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Dim tempcolor As Color
        If Dentalrecords2012DataSet.dmaster.Rows.Count > 0 Then
            TextBox1.Text = "You have already imported or entered data. Please import on a blank database"
            TextBox2.Text = "The Blank Database is available with the set up program"
            Exit Sub
        End If

        ' The form's background turns beige while the import runs and is restored at the end, even
        ' if saving fails, because the Catch handles the error.
        tempcolor = BackColor
        BackColor = Color.Beige
        ' Each desystem row can produce up to five dmaster rows, one for each non-empty column,
        ' and mtype records which column the text came from.
        For Each rowview1 As DataRowView In Me.DesystemBindingSource
            ' ToString on a DBNull value gives an empty string, so null and empty columns are both
            ' skipped.
            If Not String.IsNullOrEmpty(rowview1("type").ToString) Then
                Dim newdatarow1 = Me.Dentalrecords2012DataSet.dmaster.NewRow
                newdatarow1("mname") = rowview1("type")
                newdatarow1("mtype") = "WTYPE"
                Me.Dentalrecords2012DataSet.dmaster.Rows.Add(newdatarow1)
            End If

            If Not String.IsNullOrEmpty(rowview1("complaint").ToString) Then
                Dim newdatarow1 = Me.Dentalrecords2012DataSet.dmaster.NewRow
                newdatarow1("mname") = rowview1("complaint")
                newdatarow1("mtype") = "COMPL"
                Me.Dentalrecords2012DataSet.dmaster.Rows.Add(newdatarow1)
            End If
            If Not String.IsNullOrEmpty(rowview1("occupation").ToString) Then
                Dim newdatarow1 = Me.Dentalrecords2012DataSet.dmaster.NewRow
                newdatarow1("mname") = rowview1("occupation")
                newdatarow1("mtype") = "OCCUP"
                Me.Dentalrecords2012DataSet.dmaster.Rows.Add(newdatarow1)
            End If

            If Not String.IsNullOrEmpty(rowview1("health").ToString) Then
                Dim newdatarow1 = Me.Dentalrecords2012DataSet.dmaster.NewRow
                newdatarow1("mname") = rowview1("health")
                newdatarow1("mtype") = "HEALT"
                Me.Dentalrecords2012DataSet.dmaster.Rows.Add(newdatarow1)
            End If

            If Not String.IsNullOrEmpty(rowview1("work").ToString) Then
                Dim newdatarow1 = Me.Dentalrecords2012DataSet.dmaster.NewRow
                ' Unlike the other four kinds, work text is stored in mdesc, not mname.
                newdatarow1("mdesc") = rowview1("work")
                newdatarow1("mtype") = "WDESC"
                Me.Dentalrecords2012DataSet.dmaster.Rows.Add(newdatarow1)
            End If
        Next
        Me.Validate()
        Me.DmasterBindingSource.EndEdit()
        ' No success message is shown here, only an error text on failure.
        Try
            Me.TableAdapterManager.UpdateAll(Me.Dentalrecords2012DataSet)
        Catch ex As Exception
            TextBox1.Text = ex.Message
        End Try
        BackColor = tempcolor
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        ' count starts at 0, so the shown figure is the number of rows deleted.
        Dim count As Integer = 0
        ' Delete marks the rows as deleted in the dataset. UpdateAll then sends those deletions to
        ' the database.
        For Each rowview As DataRowView In Me.DfamilyBindingSource.List
            ' Rows are matched only by the exact name that the family import gives its blank rows,
            ' so a real family with that name would be deleted too.
            If rowview("fname") = "BLANK BLANK" Then
                rowview.Delete()
                count = count + 1
            End If
        Next
        TextBox2.Text = "Deleted Records are " & Str(count)
        Me.DfamilyBindingSource.EndEdit()
        Try
            Me.TableAdapterManager.UpdateAll(Me.Dentalrecords2012DataSet)
            TextBox1.Text = "Family Data Blank Records Deleted Successfully"
        Catch ex As Exception
            TextBox1.Text = ex.Message
        End Try
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Same as Button7, but for patient rows whose pname is "BLANK BLANK". count starts at 0, so
    ''' the figure shown is the number of rows deleted.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        Dim count As Integer = 0
        For Each rowview As DataRowView In Me.DpatientBindingSource.List
            If rowview("pname") = "BLANK BLANK" Then
                rowview.Delete()
                count = count + 1
            End If
        Next
        TextBox2.Text = "Deleted Records are " & Str(count)
        Me.DpatientBindingSource.EndEdit()
        Try
            Me.TableAdapterManager.UpdateAll(Me.Dentalrecords2012DataSet)
            TextBox1.Text = "Patient Blank Records Successfully Deleted"
        Catch ex As Exception
            TextBox1.Text = ex.Message
        End Try
        Me.Refresh()
    End Sub


End Class
