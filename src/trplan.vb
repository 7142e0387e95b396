' Edits, saves and prints treatment plans for one patient at a time. Typing in TextBox1 filters
' the patient list by name, and choosing a patient reloads the trplan rows for that patient's ID.
' New plans take today's date and the selected patient as default values. Saving pushes pending
' edits through the binding source and then the TableAdapterManager. Printing uses margins from
' the first SMSdata row and spreads the RichTextBox1 text over as many pages as needed.
Imports Microsoft.VisualBasic.DateAndTime
Public Class trplan

    Private Sub TrplanBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrplanBindingNavigatorSaveItem.Click
        ' Links the plan row to the chosen patient before the edit is committed.
        PnumberTextBox.Text = ListBox1.SelectedValue
        RichTextBox1.DataBindings("Text").WriteValue() ' Mono's Validate leaves the focused box's edit unwritten.
        Me.Validate()
        Me.TrplanBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Dentalrecords2012DataSet)
        MsgBox("Treatment Plan has been saved")

    End Sub
    Private mtopmargin As Integer
    Private mleftmargin As Integer
    ''' <summary>
    ''' Character offset into RichTextBox1 text where the next printed page starts, kept between
    ''' PrintPage calls.
    ''' </summary>
    Private mprintpos As Integer
    Private Sub trplan_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.DpatientTableAdapter.Fill(Me.Dentalrecords2012DataSet.dpatient)
        Me.SMSdataTableAdapter.Fill(Me.Dentalrecords2012DataSet.SMSdata)
        Me.SMSdataBindingSource.MoveFirst()
        ' SMSdata must hold at least one row, or indexing row 0 fails and the form does not load.
        mtopmargin = Me.Dentalrecords2012DataSet.SMSdata(0).tptopmargin
        mleftmargin = Me.Dentalrecords2012DataSet.SMSdata(0).tpleftmargin
        Me.DpatientTableAdapter.Fill(Me.Dentalrecords2012DataSet.dpatient)
        Me.TrplanTableAdapter.FillBypname(Me.Dentalrecords2012DataSet.trplan, ListBox1.SelectedValue)
        PnumberTextBox.Text = IDTextBox.Text

    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        PnumberTextBox.Text = IDTextBox.Text
        Me.TrplanTableAdapter.FillBypname(Me.Dentalrecords2012DataSet.trplan, IDTextBox.Text)

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

        ' Wraps the trimmed input in wildcards for a substring match, so " smi " becomes "%smi%".
        Dim nametext As String = "%" & Trim(TextBox1.Text) & "%"
        Me.DpatientTableAdapter.FillByname(Me.Dentalrecords2012DataSet.dpatient, nametext)

    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        ' These defaults must be set before the navigator adds the row, so the new row picks them
        ' up.
        Me.Dentalrecords2012DataSet.trplan.tdateColumn.DefaultValue = Today.Date
        PnumberTextBox.Text = IDTextBox.Text
        Me.Dentalrecords2012DataSet.trplan.pnumberColumn.DefaultValue = ListBox1.SelectedValue
        BeginInvoke(New MethodInvoker(AddressOf TrplanBindingSource.MoveLast)) ' After the navigator's AddNew, which Mono leaves off the new row.

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        PrintDocument1.OriginAtMargins = True
        PrintDocument1.DefaultPageSettings.Margins.Top = mtopmargin
        PrintDocument1.DefaultPageSettings.Margins.Left = mleftmargin
        ' Restarts pagination at the first character for each print job.
        mprintpos = 0
        PrintDocument1.Print()

    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage

        Dim printFont As New Font("arial", 10)
        Dim boldFont As New Font("arial", 10, FontStyle.Bold)
        Dim titleFont As New Font("arial", 14, FontStyle.Bold)
        Dim headerFont As New Font("arial", 10, FontStyle.Bold)
        e.Graphics.DrawString("TREATMENT PLAN", titleFont, Brushes.Black, 180, 10)
        e.Graphics.DrawString("Date", printFont, Brushes.Black, 10, 50)
        e.Graphics.DrawString(DateTimePicker1.Value.Date, printFont, Brushes.Black, 45, 50)
        e.Graphics.DrawString(PnameTextBox.Text, printFont, Brushes.Black, 10, 80)

        Dim remaining As String = RichTextBox1.Text.Substring(mprintpos)
        ' Keeps the text below the 110-unit header, which is redrawn on every page.
        Dim area As New SizeF(e.MarginBounds.Width - 10, e.MarginBounds.Height - 110)
        Dim fmt As New StringFormat()
        Dim charsFitted, linesFilled As Integer
        e.Graphics.MeasureString(remaining, printFont, area, fmt, charsFitted, linesFilled)
        e.Graphics.DrawString(remaining, printFont, Brushes.Black, New RectangleF(10, 110, area.Width, area.Height), fmt)
        mprintpos += charsFitted
        ' For example, with 2500 characters: page one fits 1800, so mprintpos becomes 1800 and
        ' another page follows. Page two fits 700, so mprintpos reaches 2500 and printing stops.
        ' If no characters fit, printing also stops instead of producing blank pages forever.
        e.HasMorePages = charsFitted > 0 And mprintpos < RichTextBox1.Text.Length
        fmt.Dispose()
        printFont.Dispose()
        boldFont.Dispose()
        titleFont.Dispose()
        headerFont.Dispose()

    End Sub
End Class
