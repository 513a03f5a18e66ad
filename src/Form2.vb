''' <summary>
''' Acts as a launcher window: most handlers only call Show on the default instance of another form,
''' so several buttons, picture boxes and menu items lead to the same window. Show on a default
''' instance reuses one object per form type, so a second click does not open a second copy, and a
''' closed default form is created fresh on its next access. Besides launching, the form writes the
''' time of day into Label1 on each Timer1 tick, lets the user load a picture into PictureBox1, and
''' offers restart and exit menu commands that show a message box first. Handlers without a Handles
''' clause run only if wired up elsewhere, and the empty ones do nothing when raised.
''' </summary>
Public Class Form2
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Application.Exit closes every open form and ends the message loop, without the message
        ' box that the exit menu item shows first.
        Application.Exit()

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Closes the running instance and starts a new process with the same command line; unlike
        ' the Restart menu item, no message is shown first.
        Application.Restart()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Button19_Click opens the same Form3 default instance, so whichever is clicked first
        ' creates it and the other just shows it again.
        Form3.Show()
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Form6.Show()
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ie.Show()
    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PictureBox3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Form7.Show()
    End Sub

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' PictureBox1_Click also opens Form6; calling Show on an already visible default instance
        ' keeps it as the single window of that type.
        Form6.Show()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' pic is also opened by the Picture Viewer menu item.
        pic.Show()
    End Sub

    ''' <summary>
    ''' Button9, WebBrowserToolStripMenuItem and WebBrowserToolStripMenuItem1 all open the same
    ''' browser window.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ie.Show()
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Form7.Show()
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        ' clock is also opened by the Date and Time menu item.
        clock.Show()
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        ' Doodle is opened from this button and from two Doodle menu items.
        Doodle.Show()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' TimeOfDay returns a Date whose date part is fixed and whose time part is the current
        ' local time; the implicit conversion to String shows only the time in the current
        ' culture's format, for example 14:05:09 or 2:05:09 PM. Label1 is not set before the first
        ' tick, and how often it changes depends on Timer1.Interval.
        Label1.Text = TimeOfDay

    End Sub

    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    Private Sub Button13_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        ' FB, twitter and Youtube are each opened both by a button here and by a menu item further
        ' down.
        FB.Show()
    End Sub

    Private Sub Button14_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        twitter.Show()
    End Sub

    Private Sub Button15_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        Youtube.Show()
    End Sub

    Private Sub Button16_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        Blogger.Show()
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        wiki.Show()
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        SumoPaint.Show()
    End Sub

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        Form3.Show()
    End Sub

    Private Sub BackgroundToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackgroundToolStripMenuItem.Click
        ' The empty Catch absorbs any failure from the dialog or from loading the file, leaving
        ' PictureBox1 showing what it showed before.
        Try
            OpenFileDialog1.Title = "Open Picture"
            ' Presetting FileName puts .jpg in the dialog's name box; the filter lists every file
            ' type, so files that are not images can be chosen.
            OpenFileDialog1.FileName = ".jpg"
            OpenFileDialog1.Filter = "All Files |*.*"
            ' The dialog result is not checked: if the user cancels, FileName keeps its earlier
            ' value, so the code goes on to load either the last picked file again or the preset
            ' name, and a failed load ends in the Catch.
            OpenFileDialog1.ShowDialog()
            ' The old image is captured before being replaced and disposed only after the new one
            ' is assigned, so PictureBox1 never holds a disposed image; if FromFile throws, both
            ' the assignment and the dispose are skipped and the old image stays in use.
            Dim previous As System.Drawing.Image = PictureBox1.Image
            ' Image.FromFile keeps the file open for as long as the image lives, and it throws
            ' OutOfMemoryException for files that are not a supported image format, which the
            ' Catch swallows.
            PictureBox1.Image = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
            If previous IsNot Nothing Then previous.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub RestartToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RestartToolStripMenuItem.Click
        ' MsgBox is modal, so the restart happens only after the user dismisses the message.
        MsgBox("LANDENEX Interface will now Restart")
        Application.Restart()
    End Sub

    Private Sub ExitLANDENEXInterfaceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitLANDENEXInterfaceToolStripMenuItem.Click
        ' Exit runs only after the message is dismissed, and open forms then receive their closing
        ' events as the application shuts down.
        MsgBox("LANDENEX Interface will now Close")
        Application.Exit()
    End Sub

    Private Sub BlogToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BlogToolStripMenuItem.Click
        Form4.Show()
    End Sub

    Private Sub WebDevelopmentProjectToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebDevelopmentProjectToolStripMenuItem.Click
        Form5.Show()
    End Sub

    Private Sub PictureBox1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub

    Private Sub InformationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Form7.Show()
    End Sub

    Private Sub MenuStrip1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles MenuStrip1.ItemClicked

    End Sub

    Private Sub SumoPaintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SumoPaintToolStripMenuItem.Click
        ' SumoPaint is opened from here, from Button18 and from SumoPaintToolStripMenuItem1.
        SumoPaint.Show()
    End Sub

    Private Sub DoodleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DoodleToolStripMenuItem.Click
        Doodle.Show()
    End Sub

    Private Sub PictureViewerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureViewerToolStripMenuItem.Click
        pic.Show()
    End Sub

    Private Sub DateAndTimeToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateAndTimeToolStripMenuItem1.Click
        clock.Show()
    End Sub

    Private Sub InformationToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InformationToolStripMenuItem1.Click
        ' Form7 is reached from this item, from Button10 and from PictureBox3_Click_1.
        Form7.Show()
    End Sub

    Private Sub WebBrowserToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebBrowserToolStripMenuItem1.Click

        ie.Show()
    End Sub

    Private Sub FileBrowserToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FileBrowserToolStripMenuItem1.Click
        Try
            ' Showing the folder picker blocks this handler until it closes; no value from it is
            ' read afterwards, and the empty Catch absorbs errors from showing it.
            Dim f = New FolderBrowserDialog
            If f.ShowDialog() = Windows.Forms.DialogResult.OK Then

            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub TVCatchupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TVCatchupToolStripMenuItem.Click
        ' TV is also opened by the second TV Catchup menu item.
        TV.Show()
    End Sub

    Private Sub BBCIPlayerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BBCIPlayerToolStripMenuItem.Click
        bbc.Show()
    End Sub

    Private Sub ItvPlayerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItvPlayerToolStripMenuItem.Click
        ItvPlayerForm.Show()
    End Sub

    Private Sub OnDemandToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OnDemandToolStripMenuItem.Click
        _4.Show()
    End Sub

    Private Sub Demand5ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Demand5ToolStripMenuItem.Click
        demand5.Show()
    End Sub

    Private Sub FacebookToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FacebookToolStripMenuItem.Click
        FB.Show()
    End Sub

    Private Sub TwitterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TwitterToolStripMenuItem.Click
        twitter.Show()
    End Sub

    Private Sub TVCatchupToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TVCatchupToolStripMenuItem1.Click
        TV.Show()
    End Sub

    Private Sub YoutubeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YoutubeToolStripMenuItem.Click
        Youtube.Show()
    End Sub

    Private Sub NetflixToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NetflixToolStripMenuItem.Click
        netflix.Show()
    End Sub

    Private Sub LovefilmToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LovefilmToolStripMenuItem.Click
        Lovefilm.Show()
    End Sub

    Private Sub LinkedInToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkedInToolStripMenuItem.Click
        linked.Show()
    End Sub

    Private Sub MySpaceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MySpaceToolStripMenuItem.Click
        myspace.Show()
    End Sub

    Private Sub WebBrowserToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebBrowserToolStripMenuItem.Click
        ie.Show()
    End Sub

    Private Sub AudioConversionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AudioConversionToolStripMenuItem.Click
        ' Each converter menu item opens its own form, one handler per form, with no shared state
        ' passed between them.
        Audio.Show()
    End Sub

    Private Sub DocumentConverterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DocumentConverterToolStripMenuItem.Click
        Document.Show()
    End Sub

    Private Sub ArchiveConverterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ArchiveConverterToolStripMenuItem.Click
        archive.Show()
    End Sub

    Private Sub EbookConverterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EbookConverterToolStripMenuItem.Click
        ebook.Show()
    End Sub

    Private Sub ImageConverterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImageConverterToolStripMenuItem.Click
        image.Show()
    End Sub

    Private Sub VideoConverterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VideoConverterToolStripMenuItem.Click
        video.Show()
    End Sub

    Private Sub DoodleToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DoodleToolStripMenuItem1.Click
        Doodle.Show()
    End Sub

    Private Sub SumoPaintToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SumoPaintToolStripMenuItem1.Click
        SumoPaint.Show()
    End Sub

    Private Sub TimelineCreatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimelineCreatorToolStripMenuItem.Click
        Timeline.Show()
    End Sub

    Private Sub MindmapCreatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MindmapCreatorToolStripMenuItem.Click
        mindmap.Show()
    End Sub

    Private Sub TomaInternetTVToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub VozMeTextToMp3ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VozMeTextToMp3ToolStripMenuItem.Click
        ' VoiceForm, DabbleDraw and Photovisi each have two menu items that open the same default
        ' instance.
        VoiceForm.Show()
    End Sub

    Private Sub VozMeTextToMp3ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VozMeTextToMp3ToolStripMenuItem1.Click
        VoiceForm.Show()
    End Sub

    Private Sub DabbleDrawToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DabbleDrawToolStripMenuItem.Click
        DabbleDraw.Show()
    End Sub

    Private Sub PhotovisiToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PhotovisiToolStripMenuItem1.Click
        Photovisi.Show()
    End Sub

    Private Sub PhotovisiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PhotovisiToolStripMenuItem.Click
        Photovisi.Show()
    End Sub

    Private Sub DabbleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DabbleToolStripMenuItem.Click
        DabbleDraw.Show()
    End Sub

    Private Sub FileEncrypturToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FileEncrypturToolStripMenuItem.Click
        ' encryptur and about are each reached only from their single menu item in this form.
        encryptur.Show()
    End Sub

    Private Sub AboutInterfaceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutInterfaceToolStripMenuItem.Click
        about.Show()
    End Sub

End Class
