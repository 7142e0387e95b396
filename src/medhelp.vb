''' <summary>
''' Loads the medicalhelp table into the dataset when the form opens, and writes edits back through
''' the table adapter manager when the navigator's save button is clicked.
''' </summary>
Public Class medhelp

    Private Sub MedicalhelpBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MedicalhelpBindingNavigatorSaveItem.Click
        DetailsTextBox.DataBindings("Text").WriteValue() ' Mono's Validate leaves the focused box's edit unwritten.
        Me.Validate()
        ' Commits the current row's pending edit so that UpdateAll can see it; without this, the
        ' row being edited would not be saved.
        Me.MedicalhelpBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Dentalrecords2012DataSet)

    End Sub

    Private Sub medhelp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MedicalhelpTableAdapter.Fill(Me.Dentalrecords2012DataSet.medicalhelp)

    End Sub

    Private Sub DetailsTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DetailsTextBox.TextChanged

    End Sub
End Class
