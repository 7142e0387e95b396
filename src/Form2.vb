Public Class Form2

    Private Sub ChartBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChartBindingNavigatorSaveItem.Click
        ' Validate and EndEdit commit the grid's pending cell edit first, or UpdateAll would skip
        ' it.
        Me.Validate()
        Me.ChartBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Dentalrecords2012DataSet)

    End Sub

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ChartTableAdapter.Fill(Me.Dentalrecords2012DataSet.chart)

    End Sub
End Class
