Public Class ToolWindowTests

    Private Shared Sub Raise(ByVal target As Control, ByVal handler As String, ByVal e As MouseEventArgs)
        GetType(Control).GetMethod(handler, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(target, New Object() {e})
    End Sub

    Private Shared Function IsBlank(ByVal picture As Bitmap) As Boolean
        For x = 0 To picture.Width - 1
            For y = 0 To picture.Height - 1
                If picture.GetPixel(x, y).A <> 0 Then Return False
            Next
        Next
        Return True
    End Function

    <Fact>
    Public Sub Notepad_NewEmptiesTheText()
        WithForm2(Sub(main)
                      Dim notepad As Form6 = Click(main.Button7, "Form6")
                      notepad.TextBox1.Text = "typed"
                      notepad.NewToolStripMenuItem.PerformClick()
                      Assert.Equal("", notepad.TextBox1.Text)
                  End Sub)
    End Sub

    <Fact>
    Public Sub PictureViewer_ShowsThePickedPicture_AndReleasesTheOneBefore()
        WithForm2(Sub(main)
                      Dim window As pic = Click(main.Button8, "pic")
                      PickTwice(window.OpenFileDialog1, window.Button1, window.PictureBox1)
                  End Sub)
    End Sub

    <Fact>
    Public Sub DateAndTime_ShowsTodayAndTheTimeAfterATick()
        WithForm2(Sub(main)
                      Dim window As clock = Click(main.Button11, "clock")
                      Assert.True(Pump(Function() window.Label2.Text = CStr(TimeOfDay)))
                      Assert.Equal(FormatDateTime(Today, DateFormat.LongDate), window.Label1.Text)
                  End Sub)
    End Sub

    <Fact>
    Public Sub Information_ListsTheComputersName()
        WithForm2(Sub(main)
                      Dim window As Form7 = Click(main.Button10, "Form7")
                      Assert.Contains(Environment.MachineName, window.Label1.Text)
                  End Sub)
    End Sub

    <Fact>
    Public Sub Doodle_DrawsOnlyWhileTheLeftButtonIsHeld_AndClearBlanksIt()
        WithForm2(Sub(main)
                      Dim window As Doodle = Click(main.Button12, "Doodle")
                      Raise(window.PictureBox1, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 60, 40, 0))
                      Assert.True(IsBlank(window.PictureBox1.Image))
                      Raise(window.PictureBox1, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 10, 10, 0))
                      Raise(window.PictureBox1, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 60, 40, 0))
                      Assert.False(IsBlank(window.PictureBox1.Image))
                      window.Button1.PerformClick()
                      Assert.True(IsBlank(window.PictureBox1.Image))
                  End Sub)
    End Sub

    <Fact>
    Public Sub FileEncryptur_DecryptGivesBackTheFile_AndAWrongPasswordWritesNothing()
        WithForm2(Sub(main)
                      Dim window As encryptur = Click(main.FileEncrypturToolStripMenuItem, "encryptur")
                      Dim file = IO.Path.GetTempFileName()
                      Dim original = Text.Encoding.ASCII.GetBytes("LANDENEX Interface test file")
                      IO.File.WriteAllBytes(file, original)
                      window.TextBox1.Text = file
                      window.TextBox2.Text = "right"
                      window.Button2.PerformClick()
                      Assert.NotEqual(original, IO.File.ReadAllBytes(file & ".enc"))
                      IO.File.Delete(file)

                      window.TextBox1.Text = file & ".enc"
                      window.TextBox2.Text = "wrong"
                      window.Button3.PerformClick()
                      Assert.StartsWith("Wrong password", window.Label1.Text)
                      Assert.False(IO.File.Exists(file))

                      window.TextBox2.Text = "right"
                      window.Button3.PerformClick()
                      Assert.Equal(original, IO.File.ReadAllBytes(file))
                      IO.File.Delete(file)
                      IO.File.Delete(file & ".enc")
                  End Sub)
    End Sub

    <Fact>
    Public Sub FileEncryptur_AsksForBoth_AndDecryptsAFileWithoutEncToDec()
        WithForm2(Sub(main)
                      Dim window As encryptur = Click(main.FileEncrypturToolStripMenuItem, "encryptur")
                      Dim file = IO.Path.GetTempFileName()
                      IO.File.WriteAllText(file, "plain")
                      window.TextBox1.Text = file
                      window.Button2.PerformClick()
                      Assert.Equal("Enter both a file and a password.", window.Label1.Text)
                      Assert.False(IO.File.Exists(file & ".enc"))

                      window.TextBox2.Text = "right"
                      window.Button2.PerformClick()
                      IO.File.Delete(file)
                      IO.File.Move(file & ".enc", file)
                      window.Button3.PerformClick()
                      Assert.Equal("plain", IO.File.ReadAllText(file & ".dec"))
                      IO.File.Delete(file)
                      IO.File.Delete(file & ".dec")
                  End Sub)
    End Sub

    <Fact>
    Public Sub About_ShowsTheProgramsVersion()
        WithForm2(Sub(main)
                      Dim window As about = Click(main.AboutInterfaceToolStripMenuItem, "about")
                      Assert.Equal("Version " & GetType(Form2).Assembly.GetName().Version.ToString(), window.Label2.Text)
                  End Sub)
    End Sub

End Class
