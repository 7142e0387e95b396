Public Class Form2

    Private Sub ChartBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChartBindingNavigatorSaveItem.Click
        ' Validate and EndEdit commit the grid's pending cell edit first, or UpdateAll would skip
        ' it.
        Me.Validate()
        Me.ChartBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Dentalrecords2012DataSet)

    End Sub

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Mono's grid, bound to the still empty table, makes its new row current when the Fill
        ' arrives and shows only that; the new row is offered again once the rows are in.
        Me.ChartDataGridView.AllowUserToAddRows = False
        Me.ChartTableAdapter.Fill(Me.Dentalrecords2012DataSet.chart)
        Me.ChartDataGridView.AllowUserToAddRows = True

    End Sub
End Class
