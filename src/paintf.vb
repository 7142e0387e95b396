''' <summary>
''' Lets the user paint dots on PictureBox1 with the mouse. MouseDown and MouseUp set and clear the
''' down flag, and Button1 to Button3 store a colour choice in bselect. While down is set, each
''' MouseMove draws a 5 by 5 dot at the pointer in that colour.
''' </summary>
Public Class paintf

    ''' <summary>
    ''' True only between a press and a release over the picture box.
    ''' </summary>
    Dim down = False

    ''' <summary>
    ''' Colour choice: 1 is Tomato, 2 is Yellow and 3 is RoyalBlue; it starts at 1.
    ''' </summary>
    Dim bselect = 1
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub

    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        down = True
    End Sub

    Private Sub PictureBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseMove
        ' Chocolate stays only if bselect holds a value other than 1, 2 or 3.
        Dim k As Brush = Brushes.Chocolate
        If down = True Then
            If bselect = 1 Then
                k = Brushes.Tomato
            ElseIf bselect = 2 Then
                k = Brushes.Yellow
            ElseIf bselect = 3 Then
                k = Brushes.RoyalBlue
            End If
            ' Dots are drawn straight onto the control's surface, so a repaint of the control
            ' clears them.
            Using g As Graphics = PictureBox1.CreateGraphics
                g.FillEllipse(k, e.X, e.Y, 5, 5)
            End Using
        End If
    End Sub

    Private Sub PictureBox1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseUp
        down = False
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        bselect = 1
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        bselect = 2

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        bselect = 3
    End Sub
End Class
