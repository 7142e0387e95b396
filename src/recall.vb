' Loads dpatient recall records for the date picked on the greeting form, and can save edited rows
' back through the table adapter manager.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Public Class recall
    Private Sub DpatientBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Validate and EndEdit commit pending edits so UpdateAll writes them.
        Me.Validate()
        Me.DpatientBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Dentalrecords2012DataSet)

    End Sub

    Private Sub recall_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        Dim DTP As DateTime
        ' .Date drops the time of day before it is passed to FillByrecall.
        DTP = greeting.DateTimePicker1.Value.Date

        Me.DpatientTableAdapter.FillByrecall(Me.Dentalrecords2012DataSet.dpatient, DTP)

    End Sub
End Class
