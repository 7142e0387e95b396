Public Class aslots

    Private Sub SlotmasterBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SlotmasterBindingNavigatorSaveItem.Click
        ' ValidateChildren and EndEdit commit the pending box edit first (Validate alone does not
        ' on Mono), or UpdateAll would skip it.
        Me.ValidateChildren()
        Me.SlotmasterBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DenapptDataSet)
        Me.SlotmasterBindingSource.ResetBindings(False) ' Mono's bound boxes don't show the ID a new slot was given.
        MsgBox("Time Slots Saved")
    End Sub

    Private Sub aslots_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.SlotmasterTableAdapter.Fill(Me.DenapptDataSet.slotmaster)
        ' Mono's AddNew leaves the current row selected: after "+" (whose own handler runs first) move to the new, last row.
        AddHandler BindingNavigatorAddNewItem.Click, Sub() Me.SlotmasterBindingSource.MoveLast()

    End Sub
End Class
