Public Class encryptur
    Private Salt As Byte() = System.Text.Encoding.ASCII.GetBytes("LANDENEX Interface")

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            TextBox1.Text = OpenFileDialog1.FileName
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Crypt(True, TextBox1.Text & ".enc")
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If TextBox1.Text.EndsWith(".enc") Then
            Crypt(False, TextBox1.Text.Remove(TextBox1.Text.Length - 4))
        Else
            Crypt(False, TextBox1.Text & ".dec")
        End If
    End Sub

    ''' <summary>
    ''' AES with its key and IV derived from the password. A wrong password almost always fails the
    ''' padding check of the last block (about one in 256 passes it), and then no file is written.
    ''' </summary>
    Private Sub Crypt(ByVal Encrypt As Boolean, ByVal Target As String)
        If TextBox1.Text = "" Or TextBox2.Text = "" Then
            Label1.Text = "Enter both a file and a password."
            Exit Sub
        End If
        Try
            Dim Data = My.Computer.FileSystem.ReadAllBytes(TextBox1.Text)
            Using Key As New System.Security.Cryptography.Rfc2898DeriveBytes(TextBox2.Text, Salt), Aes = System.Security.Cryptography.Aes.Create()
                Aes.Key = Key.GetBytes(32)
                Aes.IV = Key.GetBytes(16)
                Dim Transform = If(Encrypt, Aes.CreateEncryptor(), Aes.CreateDecryptor())
                Data = Transform.TransformFinalBlock(Data, 0, Data.Length)
            End Using
            My.Computer.FileSystem.WriteAllBytes(Target, Data, False)
            Label1.Text = "Saved as " & Target
        Catch ex As System.Security.Cryptography.CryptographicException
            Label1.Text = "Wrong password, or not an encrypted file."
        Catch ex As Exception
            Label1.Text = ex.Message
        End Try
    End Sub

End Class
