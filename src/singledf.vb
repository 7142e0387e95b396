''' <summary>
''' Shows one patient picture passed from the addfiles form and edits the comma-separated keyword
''' string kept with it in the ddigital table. Load fills the keyword master table and the ddigital
''' rows that match the patient number and file name, and TextBox1 holds the bound keyword string of
''' the current row. Button6 splits that string into ListBox1 and adds two command entries.
''' Double-clicking those entries opens ListBox2 to add a keyword from the master list, or ListBox3
''' to remove one. Each add or remove rewrites TextBox1, saves through UpdateAll, then reruns
''' Button6 so ListBox1 shows the saved list.
''' </summary>
Public Class singledf

    ''' <summary>
    ''' The addfiles form must still be open with its number, label and picture set; the number text
    ''' is converted to Integer here, so a non-numeric value fails.
    ''' </summary>
    Private Sub Form10_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.DmasterTableAdapter.FillBymtype(Me.Dentalrecords2012DataSet.dmaster, "KEYWO")
        Dim id As Integer = addfiles.PnumberTextBox.Text
        Dim fname As String
        fname = Trim(addfiles.Label3.Text)
        Label1.Text = fname

        ' Both values filter the query, so the binding source holds only rows for this picture, or
        ' none when no keywords have been saved yet.
        Me.DdigitalTableAdapter.FillBypic(Me.Dentalrecords2012DataSet.ddigital, id, fname)
        PictureBox1.Image = addfiles.PictureBox25.Image

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        PictureBox1.SizeMode = PictureBoxSizeMode.AutoSize

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ListBox1.Visible = False
        ListBox1.Enabled = False
        PictureBox1.SizeMode = PictureBoxSizeMode.Zoom

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ListBox1.Visible = True
        ListBox1.Enabled = True
        ' The list is rebuilt from scratch on every call, including the reruns after each add or
        ' remove.
        ListBox1.Items.Clear()
        If DdigitalBindingSource.Count > 0 Then
            TextBox1.Visible = True
            Dim mstring As String
            Dim pos As Integer

            mstring = Trim(TextBox1.Text)
            TextBox1.Visible = False
            ' Splits at each comma, at most 100 pieces: "A,B,C" yields "A" and leaves "B,C", then
            ' "B", then the Else branch adds "C"; only that last piece is trimmed, and an empty
            ' tail is dropped.
            For K = 1 To 100
                pos = InStr(mstring, ",")
                If pos > 0 Then
                    ListBox1.Items.Add(Mid(mstring, 1, pos - 1))
                    mstring = Mid(mstring, pos + 1, Len(mstring) - pos)
                Else
                    If Trim(mstring) <> "" Then ListBox1.Items.Add(Trim(mstring))
                    Exit For
                End If
            Next
        End If
        ' The two command entries are added even when no row exists, and the double-click handler
        ' below matches them by exact text.
        ListBox1.Items.Add("<< ADD NEW >>")
        ListBox1.Items.Add("<< REMOVE >>")

    End Sub

    ''' <summary>
    ''' Runs on double-click despite its name; selecting any other item does nothing.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.MouseDoubleClick

        If ListBox1.SelectedItem = "<< ADD NEW >>" Then

            ListBox2.Visible = True
            ListBox2.Focus()
        End If
        If ListBox1.SelectedItem = "<< REMOVE >>" Then

            ListBox3.Visible = True
            ListBox3.Items.Clear()
            If DdigitalBindingSource.Count > 0 Then
                TextBox1.Visible = True
                Dim mstring As String
                Dim pos As Integer

                mstring = Trim(TextBox1.Text)
                TextBox1.Visible = False
                For K = 1 To 100
                    pos = InStr(mstring, ",")
                    If pos > 0 Then
                        ListBox3.Items.Add(Mid(mstring, 1, pos - 1))
                        mstring = Mid(mstring, pos + 1, Len(mstring) - pos)
                    Else
                        If Trim(mstring) <> "" Then ListBox3.Items.Add(Trim(mstring))
                        Exit For
                    End If
                Next
            End If
            ListBox3.Focus()
        End If


    End Sub

    Private Sub listbox3_mousedoubleclick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox3.MouseDoubleClick
        Dim pos As Integer
        Dim lenx As Integer
        Dim leng As Integer

        lenx = Len(Trim(ListBox3.SelectedItem))
        leng = Len(TextBox1.Text)

        ' Wrapping both strings in commas matches a whole keyword, not part of a longer one; since
        ' the wrapped text gains one leading comma, pos = 1 means the first keyword.
        pos = InStr("," & TextBox1.Text & ",", "," & Trim(ListBox3.SelectedItem) & ",")

        If pos = 1 Then
            ' Removing the first keyword also drops its comma: "A,BB,C" without "A" takes Mid from
            ' 3 for 5 characters, giving "BB,C".
            TextBox1.Text = Mid(Trim(TextBox1.Text), pos + lenx + 1, leng - pos - lenx + 1)
        Else
            ' For "A,BB,C" and "BB", pos is 3, lenx 2 and leng 6: Mid(1,1) keeps "A" and Mid(5,2)
            ' keeps ",C", giving "A,C".
            TextBox1.Text = Mid(TextBox1.Text, 1, pos - 2) + Mid(TextBox1.Text, pos + lenx, leng - pos - lenx + 1)
        End If

        TextBox1.DataBindings("Text").WriteValue() ' Mono's Validate and EndEdit leave a value set in code unwritten.
        Me.Validate()
        Me.DdigitalBindingSource.EndEdit()
        ' Commits the edited row to the database before the lists are rebuilt from it.
        Me.TableAdapterManager.UpdateAll(Me.Dentalrecords2012DataSet)
        TextBox1.Visible = False
        ListBox3.Visible = False
        Button6.PerformClick()

    End Sub

    Private Sub ListBox2_mousedoubleclick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.MouseDoubleClick

        TextBox1.Visible = True
        If InStr(TextBox1.Text, ListBox2.SelectedValue) > 0 Then
            MsgBox("Keyword already exists")
            TextBox1.Visible = False
            ListBox2.Visible = False
            Exit Sub
        End If

        ' With no stored row, a new PIC row is created for this patient and picture; its keyword
        ' column takes the string as it stood before the chosen keyword is put in TextBox1.
        If DdigitalBindingSource.Count = 0 Then

            Dim newRow As DataRow = Dentalrecords2012DataSet.ddigital.NewRow()
            newRow("pnumber") = addfiles.PnumberTextBox.Text
            newRow("dtype") = "PIC"
            newRow("ddname") = Label1.Text
            newRow("keyword") = TextBox1.Text
            Dentalrecords2012DataSet.ddigital.Rows.Add(newRow)
            TextBox1.Text = ListBox2.SelectedValue

        Else


            If Trim(TextBox1.Text) = "" Then
                TextBox1.Text = ListBox2.SelectedValue
            Else
                ' New keywords go after a comma, the separator both splitting loops read back.
                TextBox1.Text = Trim(TextBox1.Text) + "," & ListBox2.SelectedValue
            End If

        End If
        TextBox1.DataBindings("Text").WriteValue() ' Mono's Validate and EndEdit leave a value set in code unwritten.
        Me.Validate()
        Me.DdigitalBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Dentalrecords2012DataSet)
        TextBox1.Visible = False
        ListBox2.Visible = False
        Button6.PerformClick()

    End Sub
End Class
