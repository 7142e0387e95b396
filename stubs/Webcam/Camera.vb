' Stand-in for the webcam that Takepic captures from (a device that is not here). It hands over
' one plain frame: a grey picture stamped with the time it was taken.
Namespace Global.Webcam

    Public Class Camera

        Public Function GetFrame() As System.Drawing.Bitmap
            Dim frame As New System.Drawing.Bitmap(320, 240)
            Using g As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(frame)
                g.Clear(System.Drawing.Color.Gray)
                g.DrawString(Now.ToString("yyyy-MM-dd HH:mm:ss"), System.Drawing.SystemFonts.DefaultFont, System.Drawing.Brushes.White, 10, 10)
            End Using
            Return frame
        End Function
    End Class
End Namespace
