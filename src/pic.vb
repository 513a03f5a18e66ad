Public Class pic

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Try
                Dim previous As System.Drawing.Image = PictureBox1.Image
                PictureBox1.Image = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
                If previous IsNot Nothing Then previous.Dispose()
            Catch ex As Exception
                MsgBox("This file is not a picture.")
            End Try
        End If
    End Sub

End Class
