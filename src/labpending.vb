''' <summary>
''' Shows Labwork rows fetched with the status "DELIVERED" when the form loads, and saves the user's
''' edits to the dataset back to the database.
''' </summary>
Public Class labpending

    Private Sub LabworkBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabworkBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.LabworkBindingSource.EndEdit()
        ' Validate and EndEdit must run first so edits still pending in the controls and the
        ' current row are in the dataset before UpdateAll writes its changes.
        Me.TableAdapterManager.UpdateAll(Me.Dentalrecords2012DataSet)

    End Sub

    Private Sub labpending_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.LabworkTableAdapter.FillBystatus(Me.Dentalrecords2012DataSet.Labwork, "DELIVERED")

    End Sub
End Class
