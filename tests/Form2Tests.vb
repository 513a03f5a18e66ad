<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs each test on Form2 as the program starts it, and closes every window the test opened.
''' </summary>
Friend Module Launcher

    Sub WithForm2(ByVal test As Action(Of Form2))
        Dim main As New Form2
        main.Show()
        Try
            test(main)
        Finally
            For Each window In Application.OpenForms.Cast(Of Form)().ToArray()
                window.Close()
            Next
        End Try
    End Sub

    Function Click(ByVal item As Object, ByVal window As String) As Form
        Assert.Null(Application.OpenForms(window))
        item.PerformClick()
        Return Application.OpenForms(window)
    End Function

    Function Pump(ByVal condition As Func(Of Boolean)) As Boolean
        Dim giveUp = Now.AddSeconds(5)
        Do Until condition() OrElse Now > giveUp
            Application.DoEvents()
        Loop
        Return condition()
    End Function

    ''' <summary>
    ''' Answers the next file dialog as a user would: types a new picture file's path and presses Open.
    ''' </summary>
    Function Answer(ByVal dialog As FileDialog) As String
        dialog.InitialDirectory = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName
        Dim path = IO.Path.Combine(dialog.InitialDirectory, "picture")
        Using picture As New Bitmap(4, 4)
            picture.Save(path, Imaging.ImageFormat.Png)
        End Using
        Dim waiter As New Timer With {.Interval = 100}
        AddHandler waiter.Tick, Sub()
                                    Dim shown = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(window) window.Modal)
                                    If shown Is Nothing Then Return
                                    waiter.Dispose()
                                    shown.ActiveControl.Text = path
                                    shown.AcceptButton.PerformClick()
                                End Sub
        waiter.Start()
        Return path
    End Function

    ''' <summary>
    ''' Picks two pictures in turn with the item, and checks that the second replaces the first and releases it.
    ''' </summary>
    Sub PickTwice(ByVal dialog As FileDialog, ByVal item As Object, ByVal box As PictureBox)
        Dim firstFile = Answer(dialog)
        item.PerformClick()
        Dim first = box.Image
        Dim secondFile = Answer(dialog)
        item.PerformClick()
        Assert.NotSame(first, box.Image)
        Assert.Throws(Of ArgumentException)(Function() first.Width)
        IO.Directory.Delete(IO.Path.GetDirectoryName(firstFile), True)
        IO.Directory.Delete(IO.Path.GetDirectoryName(secondFile), True)
    End Sub

End Module

Public Class Form2Tests

    <Fact>
    Public Sub Clock_ShowsTheTimeAfterATick()
        WithForm2(Sub(main) Assert.True(Pump(Function() main.Label1.Text = CStr(TimeOfDay))))
    End Sub

    <Fact>
    Public Sub Background_ShowsThePickedPicture_AndReleasesTheOneBefore()
        WithForm2(Sub(main) PickTwice(main.OpenFileDialog1, main.BackgroundToolStripMenuItem, main.PictureBox1))
    End Sub

    <Theory>
    <InlineData("Button19", "Form3", "LANDENEX")>
    <InlineData("BlogToolStripMenuItem", "Form4", "LANDENEX Blog")>
    <InlineData("WebDevelopmentProjectToolStripMenuItem", "Form5", "Web Development Project")>
    <InlineData("Button13", "FB", "Facebook")>
    <InlineData("FacebookToolStripMenuItem", "FB", "Facebook")>
    <InlineData("Button14", "twitter", "Twitter")>
    <InlineData("TwitterToolStripMenuItem", "twitter", "Twitter")>
    <InlineData("LinkedInToolStripMenuItem", "linked", "LinkedIn")>
    <InlineData("MySpaceToolStripMenuItem", "myspace", "My Space")>
    <InlineData("Button15", "Youtube", "Youtube")>
    <InlineData("YoutubeToolStripMenuItem", "Youtube", "Youtube")>
    <InlineData("Button16", "Blogger", "Blogger")>
    <InlineData("Button17", "wiki", "Wikipedia")>
    <InlineData("NetflixToolStripMenuItem", "netflix", "Netflix")>
    <InlineData("LovefilmToolStripMenuItem", "Lovefilm", "Lovefilm")>
    <InlineData("TVCatchupToolStripMenuItem", "TV", "TVCatchup")>
    <InlineData("TVCatchupToolStripMenuItem1", "TV", "TVCatchup")>
    <InlineData("BBCIPlayerToolStripMenuItem", "bbc", "BBC iPlayer")>
    <InlineData("ItvPlayerToolStripMenuItem", "ItvPlayerForm", "itv Player")>
    <InlineData("OnDemandToolStripMenuItem", "_4", "4 on Demand")>
    <InlineData("Demand5ToolStripMenuItem", "demand5", "Demand 5")>
    <InlineData("Button18", "SumoPaint", "Sumo Paint")>
    <InlineData("SumoPaintToolStripMenuItem", "SumoPaint", "Sumo Paint")>
    <InlineData("SumoPaintToolStripMenuItem1", "SumoPaint", "Sumo Paint")>
    <InlineData("DabbleToolStripMenuItem", "DabbleDraw", "Dabble Draw")>
    <InlineData("DabbleDrawToolStripMenuItem", "DabbleDraw", "Dabble Draw")>
    <InlineData("PhotovisiToolStripMenuItem", "Photovisi", "Photovisi")>
    <InlineData("PhotovisiToolStripMenuItem1", "Photovisi", "Photovisi")>
    <InlineData("TimelineCreatorToolStripMenuItem", "Timeline", "Timeline Creator")>
    <InlineData("MindmapCreatorToolStripMenuItem", "mindmap", "Mind Map Creator")>
    <InlineData("VozMeTextToMp3ToolStripMenuItem", "VoiceForm", "vozMe - text to mp3")>
    <InlineData("VozMeTextToMp3ToolStripMenuItem1", "VoiceForm", "vozMe - text to mp3")>
    <InlineData("ArchiveConverterToolStripMenuItem", "archive", "Archive Converter")>
    <InlineData("AudioConversionToolStripMenuItem", "Audio", "Audio Converter")>
    <InlineData("DocumentConverterToolStripMenuItem", "Document", "Document Converter")>
    <InlineData("EbookConverterToolStripMenuItem", "ebook", "Ebook Converter")>
    <InlineData("ImageConverterToolStripMenuItem", "image", "Image Converter")>
    <InlineData("VideoConverterToolStripMenuItem", "video", "Video Converter")>
    <InlineData("Button9", "ie", "Web Browser")>
    <InlineData("WebBrowserToolStripMenuItem", "ie", "Web Browser")>
    <InlineData("WebBrowserToolStripMenuItem1", "ie", "Web Browser")>
    <InlineData("Button7", "Form6", "Notepad")>
    <InlineData("Button8", "pic", "Picture Viewer")>
    <InlineData("PictureViewerToolStripMenuItem", "pic", "Picture Viewer")>
    <InlineData("Button11", "clock", "Date and Time")>
    <InlineData("DateAndTimeToolStripMenuItem1", "clock", "Date and Time")>
    <InlineData("Button10", "Form7", "Information")>
    <InlineData("InformationToolStripMenuItem1", "Form7", "Information")>
    <InlineData("Button12", "Doodle", "Doodle")>
    <InlineData("DoodleToolStripMenuItem", "Doodle", "Doodle")>
    <InlineData("DoodleToolStripMenuItem1", "Doodle", "Doodle")>
    <InlineData("FileEncrypturToolStripMenuItem", "encryptur", "File Encryptur")>
    <InlineData("AboutInterfaceToolStripMenuItem", "about", "About LANDENEX Interface")>
    Public Sub Item_OpensItsWindow(ByVal item As String, ByVal window As String, ByVal title As String)
        WithForm2(Sub(main)
                      Dim opened = Click(GetType(Form2).GetProperty(item, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(main), window)
                      Assert.Equal(window, opened.GetType().Name)
                      Assert.Equal(title, opened.Text)
                  End Sub)
    End Sub

End Class
