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

    ''' <summary>
    ''' Mono's BindingSource.AddNew leaves the old row current, so the navigator's new row is made current here.
    ''' </summary>
    Private Sub RxtypesBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles RxtypesBindingSource.ListChanged
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso CType(RxtypesBindingSource(e.NewIndex), DataRowView).IsNew Then RxtypesBindingSource.Position = e.NewIndex
    End Sub

    Private Sub rxmaster_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.RxtypesTableAdapter.Fill(Me.Dentalrecords2012DataSet.rxtypes)

    End Sub
End Class
