Public Class rxmaster

    Private Sub RxtypesBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RxtypesBindingNavigatorSaveItem.Click
        ' Validate and EndEdit commit pending box edits to the row; otherwise UpdateAll misses the
        ' last change.
        Me.Validate()
        Me.RxtypesBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Dentalrecords2012DataSet)
        MsgBox("The Prescription has been saved")

    End Sub

    Private Sub rxmaster_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.RxtypesTableAdapter.Fill(Me.Dentalrecords2012DataSet.rxtypes)

    End Sub
End Class
