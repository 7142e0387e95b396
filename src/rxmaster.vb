Public Class rxmaster

    Private Sub RxtypesBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RxtypesBindingNavigatorSaveItem.Click
        ' Validate and EndEdit commit pending box edits to the row; otherwise UpdateAll misses the
        ' last change.
        RxnameTextBox.DataBindings("Text").WriteValue() ' Mono's Validate leaves the focused box's edit unwritten.
        RichTextBox1.DataBindings("Text").WriteValue()
        Me.Validate()
        Me.RxtypesBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Dentalrecords2012DataSet)
        MsgBox("The Prescription has been saved")

    End Sub

    Private Sub rxmaster_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.RxtypesTableAdapter.Fill(Me.Dentalrecords2012DataSet.rxtypes)
        ' Mono's AddNew leaves the current row selected: after "+" (whose own handler runs first) move to the new, last row.
        AddHandler BindingNavigatorAddNewItem.Click, Sub() Me.RxtypesBindingSource.MoveLast()

    End Sub
End Class
