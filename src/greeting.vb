Public Class greeting

    ' birthday and recall read DateTimePicker1 when they load, so each click closes an open
    ' copy and shows a fresh one for the picked date.
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        birthday.Close()
        birthday.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        recall.Close()
        recall.Show()
    End Sub

End Class
