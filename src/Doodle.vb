Public Class Doodle
    Private LastPoint As Point

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load, Button1.Click
        PictureBox1.Image = New Bitmap(PictureBox1.Width, PictureBox1.Height)
    End Sub

    Private Sub PictureBox1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        LastPoint = e.Location
    End Sub

    Private Sub PictureBox1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Using g = Graphics.FromImage(PictureBox1.Image)
                g.DrawLine(Pens.Black, LastPoint, e.Location)
            End Using
            LastPoint = e.Location
            PictureBox1.Invalidate()
        End If
    End Sub

End Class
