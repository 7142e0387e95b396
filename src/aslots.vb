Public Class aslots

    Private Sub SlotmasterBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SlotmasterBindingNavigatorSaveItem.Click
        ' Validate and EndEdit commit the grid's pending cell edit first, or UpdateAll would skip
        ' it.
        Me.Validate()
        Me.SlotmasterBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DenapptDataSet)
        MsgBox("Time Slots Saved")
    End Sub

    Private Sub aslots_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.SlotmasterTableAdapter.Fill(Me.DenapptDataSet.slotmaster)

    End Sub
End Class
