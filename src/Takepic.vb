Public Class Takepic

    ''' <summary>
    ''' The photo is saved as the Form4 patient's face picture, <data path>/face/face<ID>.jpg,
    ''' with the data path and ID that Form4 shows.
    ''' </summary>
    Private Sub Takepic_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label1.Text = Form4.PnameTextBox.Text
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        PictureBox1.Image = New Webcam.Camera().GetFrame()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If PictureBox1.Image Is Nothing Then Exit Sub
        Dim dirname As String = Trim(Form4.TextBox4.Text) + "/face/face" + Trim(Form4.pidtextbox.Text) + ".jpg"
        If Form4.PictureBox1.Image IsNot Nothing Then Form4.PictureBox1.Image.Dispose()
        PictureBox1.Image.Save(dirname, System.Drawing.Imaging.ImageFormat.Jpeg)
        Form4.PictureBox1.Image = Image.FromFile(dirname)
        Me.Close()
    End Sub
End Class
