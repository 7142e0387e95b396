''' <summary>
''' On load, fills the trplan table for the ListBox1 selection on dwdone and captions Button5 with
''' dwdone's PnameTextBox text.
''' </summary>
Public Class vtrplan

    Private Sub vtrplan_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim pid As Integer
        pid = dwdone.ListBox1.SelectedValue
        Me.TrplanTableAdapter.FillBypname(Me.Dentalrecords2012DataSet.trplan, pid)
        Button5.Text = dwdone.PnameTextBox.Text

    End Sub
End Class
