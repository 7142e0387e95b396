''' <summary>
''' Edits the opname table in a navigator-bound form: loading fills it from the database, saving
''' commits pending edits and writes every change back, and adding rows stops at twelve.
''' </summary>
Public Class docmaster

    Private Sub OpnameBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpnameBindingNavigatorSaveItem.Click
        ' Validation and EndEdit must come first so the row being edited is pushed into the
        ' dataset; otherwise UpdateAll would skip it.
        Me.ValidateChildren()
        Me.OpnameBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DenapptDataSet)
        MsgBox("Doctors Data Saved")
    End Sub

    Private Sub docmaster_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.OpnameTableAdapter.Fill(Me.DenapptDataSet.opname)
        ' Mono's AddNew leaves the current row selected: after "+" (whose own handler runs first) move to the new, last row.
        AddHandler BindingNavigatorAddNewItem.Click, Sub() Me.OpnameBindingSource.MoveLast()

    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        ' The limit is checked on the add button's click: once twelve rows exist, the form closes
        ' after the message.
        If (Me.OpnameBindingSource.Count = 12) Then
            MsgBox("Maximum Dentist/Operators have been created")
            Me.Close()
        End If
    End Sub
End Class
