<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.LaunchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WebBrowserToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RestartToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitLANDENEXInterfaceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BackgroundToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MediaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SumoPaintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DabbleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DoodleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PictureViewerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PhotovisiToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DateAndTimeToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.InformationToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BrowserToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WebBrowserToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileBrowserToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TVToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TVCatchupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BBCIPlayerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItvPlayerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OnDemandToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Demand5ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SocialNetworksToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FacebookToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TwitterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LinkedInToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MySpaceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VideoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TVCatchupToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.YoutubeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NetflixToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LovefilmToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VevoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileConversionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ArchiveConverterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AudioConversionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DocumentConverterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EbookConverterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImageConverterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VideoConverterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VozMeTextToMp3ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileEncrypturToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CreateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DoodleToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DabbleDrawToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SumoPaintToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PhotovisiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TimelineCreatorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MindmapCreatorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VozMeTextToMp3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LANDENEXToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BlogToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WebDevelopmentProjectToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.AboutInterfaceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button7
        '
        Me.Button7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Button7.Location = New System.Drawing.Point(156, 491)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(67, 47)
        Me.Button7.TabIndex = 4
        Me.Button7.Text = "Notepad"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Button8.Location = New System.Drawing.Point(229, 491)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(67, 47)
        Me.Button8.TabIndex = 5
        Me.Button8.Text = "Picture Viewer"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Button9.Location = New System.Drawing.Point(302, 491)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(67, 47)
        Me.Button9.TabIndex = 6
        Me.Button9.Text = "Web Browser"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Button10.Location = New System.Drawing.Point(375, 491)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(67, 47)
        Me.Button10.TabIndex = 7
        Me.Button10.Text = "Get Information"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Button11.Location = New System.Drawing.Point(448, 491)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(67, 47)
        Me.Button11.TabIndex = 8
        Me.Button11.Text = "Date and Time"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Button12.Location = New System.Drawing.Point(521, 491)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(67, 47)
        Me.Button12.TabIndex = 9
        Me.Button12.Text = "Doodle"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 72.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.Label1.Location = New System.Drawing.Point(200, 370)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(337, 108)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Label1"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'Button13
        '
        Me.Button13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Button13.Location = New System.Drawing.Point(711, 106)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(67, 47)
        Me.Button13.TabIndex = 11
        Me.Button13.Text = "Facebook"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Button14.Location = New System.Drawing.Point(711, 159)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(67, 47)
        Me.Button14.TabIndex = 12
        Me.Button14.Text = "Twitter"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Button15.Location = New System.Drawing.Point(711, 212)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(67, 47)
        Me.Button15.TabIndex = 13
        Me.Button15.Text = "Youtube"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Button16.Location = New System.Drawing.Point(711, 265)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(67, 47)
        Me.Button16.TabIndex = 14
        Me.Button16.Text = "Blogger"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Button17.Location = New System.Drawing.Point(711, 318)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(67, 47)
        Me.Button17.TabIndex = 15
        Me.Button17.Text = "Wikipedia"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Button18.Location = New System.Drawing.Point(594, 491)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(67, 47)
        Me.Button18.TabIndex = 16
        Me.Button18.Text = "Sumo Paint"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Button19.BackColor = System.Drawing.Color.DarkOrange
        Me.Button19.Location = New System.Drawing.Point(711, 371)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(67, 47)
        Me.Button19.TabIndex = 17
        Me.Button19.Text = "LANDENEX"
        Me.Button19.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(790, 568)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 18
        Me.PictureBox1.TabStop = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LaunchToolStripMenuItem, Me.OptionsToolStripMenuItem, Me.MediaToolStripMenuItem, Me.StatusToolStripMenuItem, Me.BrowserToolStripMenuItem, Me.TVToolStripMenuItem, Me.SocialNetworksToolStripMenuItem, Me.VideoToolStripMenuItem, Me.FileConversionToolStripMenuItem, Me.CreateToolStripMenuItem, Me.LANDENEXToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(790, 24)
        Me.MenuStrip1.TabIndex = 19
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'LaunchToolStripMenuItem
        '
        Me.LaunchToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WebBrowserToolStripMenuItem, Me.AboutInterfaceToolStripMenuItem, Me.RestartToolStripMenuItem, Me.ExitLANDENEXInterfaceToolStripMenuItem})
        Me.LaunchToolStripMenuItem.Name = "LaunchToolStripMenuItem"
        Me.LaunchToolStripMenuItem.Size = New System.Drawing.Size(58, 20)
        Me.LaunchToolStripMenuItem.Text = "Launch"
        '
        'WebBrowserToolStripMenuItem
        '
        Me.WebBrowserToolStripMenuItem.Name = "WebBrowserToolStripMenuItem"
        Me.WebBrowserToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.WebBrowserToolStripMenuItem.Text = "Web Browser"
        '
        'RestartToolStripMenuItem
        '
        Me.RestartToolStripMenuItem.Name = "RestartToolStripMenuItem"
        Me.RestartToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.RestartToolStripMenuItem.Text = "Restart Interface"
        '
        'ExitLANDENEXInterfaceToolStripMenuItem
        '
        Me.ExitLANDENEXInterfaceToolStripMenuItem.Name = "ExitLANDENEXInterfaceToolStripMenuItem"
        Me.ExitLANDENEXInterfaceToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.ExitLANDENEXInterfaceToolStripMenuItem.Text = "Exit Interface"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BackgroundToolStripMenuItem})
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.OptionsToolStripMenuItem.Text = "Options"
        '
        'BackgroundToolStripMenuItem
        '
        Me.BackgroundToolStripMenuItem.Name = "BackgroundToolStripMenuItem"
        Me.BackgroundToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.BackgroundToolStripMenuItem.Text = "Background"
        '
        'MediaToolStripMenuItem
        '
        Me.MediaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SumoPaintToolStripMenuItem, Me.DabbleToolStripMenuItem, Me.DoodleToolStripMenuItem, Me.PictureViewerToolStripMenuItem, Me.PhotovisiToolStripMenuItem1})
        Me.MediaToolStripMenuItem.Name = "MediaToolStripMenuItem"
        Me.MediaToolStripMenuItem.Size = New System.Drawing.Size(52, 20)
        Me.MediaToolStripMenuItem.Text = "Media"
        '
        'SumoPaintToolStripMenuItem
        '
        Me.SumoPaintToolStripMenuItem.Name = "SumoPaintToolStripMenuItem"
        Me.SumoPaintToolStripMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.SumoPaintToolStripMenuItem.Text = "Sumo Paint"
        '
        'DabbleToolStripMenuItem
        '
        Me.DabbleToolStripMenuItem.Name = "DabbleToolStripMenuItem"
        Me.DabbleToolStripMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.DabbleToolStripMenuItem.Text = "Dabble Draw"
        '
        'DoodleToolStripMenuItem
        '
        Me.DoodleToolStripMenuItem.Name = "DoodleToolStripMenuItem"
        Me.DoodleToolStripMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.DoodleToolStripMenuItem.Text = "Doodle"
        '
        'PictureViewerToolStripMenuItem
        '
        Me.PictureViewerToolStripMenuItem.Name = "PictureViewerToolStripMenuItem"
        Me.PictureViewerToolStripMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.PictureViewerToolStripMenuItem.Text = "Picture Viewer"
        '
        'PhotovisiToolStripMenuItem1
        '
        Me.PhotovisiToolStripMenuItem1.Name = "PhotovisiToolStripMenuItem1"
        Me.PhotovisiToolStripMenuItem1.Size = New System.Drawing.Size(149, 22)
        Me.PhotovisiToolStripMenuItem1.Text = "Photovisi"
        '
        'StatusToolStripMenuItem
        '
        Me.StatusToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DateAndTimeToolStripMenuItem1, Me.InformationToolStripMenuItem1})
        Me.StatusToolStripMenuItem.Name = "StatusToolStripMenuItem"
        Me.StatusToolStripMenuItem.Size = New System.Drawing.Size(51, 20)
        Me.StatusToolStripMenuItem.Text = "Status"
        '
        'DateAndTimeToolStripMenuItem1
        '
        Me.DateAndTimeToolStripMenuItem1.Name = "DateAndTimeToolStripMenuItem1"
        Me.DateAndTimeToolStripMenuItem1.Size = New System.Drawing.Size(151, 22)
        Me.DateAndTimeToolStripMenuItem1.Text = "Date and Time"
        '
        'InformationToolStripMenuItem1
        '
        Me.InformationToolStripMenuItem1.Name = "InformationToolStripMenuItem1"
        Me.InformationToolStripMenuItem1.Size = New System.Drawing.Size(151, 22)
        Me.InformationToolStripMenuItem1.Text = "Information"
        '
        'BrowserToolStripMenuItem
        '
        Me.BrowserToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WebBrowserToolStripMenuItem1, Me.FileBrowserToolStripMenuItem1})
        Me.BrowserToolStripMenuItem.Name = "BrowserToolStripMenuItem"
        Me.BrowserToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.BrowserToolStripMenuItem.Text = "Browser"
        '
        'WebBrowserToolStripMenuItem1
        '
        Me.WebBrowserToolStripMenuItem1.Name = "WebBrowserToolStripMenuItem1"
        Me.WebBrowserToolStripMenuItem1.Size = New System.Drawing.Size(143, 22)
        Me.WebBrowserToolStripMenuItem1.Text = "Web Browser"
        '
        'FileBrowserToolStripMenuItem1
        '
        Me.FileBrowserToolStripMenuItem1.Name = "FileBrowserToolStripMenuItem1"
        Me.FileBrowserToolStripMenuItem1.Size = New System.Drawing.Size(143, 22)
        Me.FileBrowserToolStripMenuItem1.Text = "File Browser"
        '
        'TVToolStripMenuItem
        '
        Me.TVToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TVCatchupToolStripMenuItem, Me.BBCIPlayerToolStripMenuItem, Me.ItvPlayerToolStripMenuItem, Me.OnDemandToolStripMenuItem, Me.Demand5ToolStripMenuItem})
        Me.TVToolStripMenuItem.Name = "TVToolStripMenuItem"
        Me.TVToolStripMenuItem.Size = New System.Drawing.Size(33, 20)
        Me.TVToolStripMenuItem.Text = "TV"
        '
        'TVCatchupToolStripMenuItem
        '
        Me.TVCatchupToolStripMenuItem.Name = "TVCatchupToolStripMenuItem"
        Me.TVCatchupToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.TVCatchupToolStripMenuItem.Text = "TVCatchup"
        '
        'BBCIPlayerToolStripMenuItem
        '
        Me.BBCIPlayerToolStripMenuItem.Name = "BBCIPlayerToolStripMenuItem"
        Me.BBCIPlayerToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.BBCIPlayerToolStripMenuItem.Text = "BBC iPlayer"
        '
        'ItvPlayerToolStripMenuItem
        '
        Me.ItvPlayerToolStripMenuItem.Name = "ItvPlayerToolStripMenuItem"
        Me.ItvPlayerToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.ItvPlayerToolStripMenuItem.Text = "itv Player"
        '
        'OnDemandToolStripMenuItem
        '
        Me.OnDemandToolStripMenuItem.Name = "OnDemandToolStripMenuItem"
        Me.OnDemandToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.OnDemandToolStripMenuItem.Text = "4 on Demand"
        '
        'Demand5ToolStripMenuItem
        '
        Me.Demand5ToolStripMenuItem.Name = "Demand5ToolStripMenuItem"
        Me.Demand5ToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.Demand5ToolStripMenuItem.Text = "Demand 5"
        '
        'SocialNetworksToolStripMenuItem
        '
        Me.SocialNetworksToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FacebookToolStripMenuItem, Me.TwitterToolStripMenuItem, Me.LinkedInToolStripMenuItem, Me.MySpaceToolStripMenuItem})
        Me.SocialNetworksToolStripMenuItem.Name = "SocialNetworksToolStripMenuItem"
        Me.SocialNetworksToolStripMenuItem.Size = New System.Drawing.Size(103, 20)
        Me.SocialNetworksToolStripMenuItem.Text = "Social Networks"
        '
        'FacebookToolStripMenuItem
        '
        Me.FacebookToolStripMenuItem.Name = "FacebookToolStripMenuItem"
        Me.FacebookToolStripMenuItem.Size = New System.Drawing.Size(125, 22)
        Me.FacebookToolStripMenuItem.Text = "Facebook"
        '
        'TwitterToolStripMenuItem
        '
        Me.TwitterToolStripMenuItem.Name = "TwitterToolStripMenuItem"
        Me.TwitterToolStripMenuItem.Size = New System.Drawing.Size(125, 22)
        Me.TwitterToolStripMenuItem.Text = "Twitter"
        '
        'LinkedInToolStripMenuItem
        '
        Me.LinkedInToolStripMenuItem.Name = "LinkedInToolStripMenuItem"
        Me.LinkedInToolStripMenuItem.Size = New System.Drawing.Size(125, 22)
        Me.LinkedInToolStripMenuItem.Text = "LinkedIn"
        '
        'MySpaceToolStripMenuItem
        '
        Me.MySpaceToolStripMenuItem.Name = "MySpaceToolStripMenuItem"
        Me.MySpaceToolStripMenuItem.Size = New System.Drawing.Size(125, 22)
        Me.MySpaceToolStripMenuItem.Text = "My Space"
        '
        'VideoToolStripMenuItem
        '
        Me.VideoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TVCatchupToolStripMenuItem1, Me.YoutubeToolStripMenuItem, Me.NetflixToolStripMenuItem, Me.LovefilmToolStripMenuItem, Me.VevoToolStripMenuItem})
        Me.VideoToolStripMenuItem.Name = "VideoToolStripMenuItem"
        Me.VideoToolStripMenuItem.Size = New System.Drawing.Size(49, 20)
        Me.VideoToolStripMenuItem.Text = "Video"
        '
        'TVCatchupToolStripMenuItem1
        '
        Me.TVCatchupToolStripMenuItem1.Name = "TVCatchupToolStripMenuItem1"
        Me.TVCatchupToolStripMenuItem1.Size = New System.Drawing.Size(136, 22)
        Me.TVCatchupToolStripMenuItem1.Text = "TV Catchup"
        '
        'YoutubeToolStripMenuItem
        '
        Me.YoutubeToolStripMenuItem.Name = "YoutubeToolStripMenuItem"
        Me.YoutubeToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.YoutubeToolStripMenuItem.Text = "Youtube"
        '
        'NetflixToolStripMenuItem
        '
        Me.NetflixToolStripMenuItem.Name = "NetflixToolStripMenuItem"
        Me.NetflixToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.NetflixToolStripMenuItem.Text = "Netflix"
        '
        'LovefilmToolStripMenuItem
        '
        Me.LovefilmToolStripMenuItem.Name = "LovefilmToolStripMenuItem"
        Me.LovefilmToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.LovefilmToolStripMenuItem.Text = "Lovefilm"
        '
        'VevoToolStripMenuItem
        '
        Me.VevoToolStripMenuItem.Name = "VevoToolStripMenuItem"
        Me.VevoToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.VevoToolStripMenuItem.Text = "Vevo"
        '
        'FileConversionToolStripMenuItem
        '
        Me.FileConversionToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ArchiveConverterToolStripMenuItem, Me.AudioConversionToolStripMenuItem, Me.DocumentConverterToolStripMenuItem, Me.EbookConverterToolStripMenuItem, Me.ImageConverterToolStripMenuItem, Me.VideoConverterToolStripMenuItem, Me.VozMeTextToMp3ToolStripMenuItem1, Me.FileEncrypturToolStripMenuItem})
        Me.FileConversionToolStripMenuItem.Name = "FileConversionToolStripMenuItem"
        Me.FileConversionToolStripMenuItem.Size = New System.Drawing.Size(100, 20)
        Me.FileConversionToolStripMenuItem.Text = "File Conversion"
        '
        'ArchiveConverterToolStripMenuItem
        '
        Me.ArchiveConverterToolStripMenuItem.Name = "ArchiveConverterToolStripMenuItem"
        Me.ArchiveConverterToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.ArchiveConverterToolStripMenuItem.Text = "Archive Converter"
        '
        'AudioConversionToolStripMenuItem
        '
        Me.AudioConversionToolStripMenuItem.Name = "AudioConversionToolStripMenuItem"
        Me.AudioConversionToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.AudioConversionToolStripMenuItem.Text = "Audio Converter"
        '
        'DocumentConverterToolStripMenuItem
        '
        Me.DocumentConverterToolStripMenuItem.Name = "DocumentConverterToolStripMenuItem"
        Me.DocumentConverterToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.DocumentConverterToolStripMenuItem.Text = "Document Converter"
        '
        'EbookConverterToolStripMenuItem
        '
        Me.EbookConverterToolStripMenuItem.Name = "EbookConverterToolStripMenuItem"
        Me.EbookConverterToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.EbookConverterToolStripMenuItem.Text = "Ebook Converter"
        '
        'ImageConverterToolStripMenuItem
        '
        Me.ImageConverterToolStripMenuItem.Name = "ImageConverterToolStripMenuItem"
        Me.ImageConverterToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.ImageConverterToolStripMenuItem.Text = "Image Converter"
        '
        'VideoConverterToolStripMenuItem
        '
        Me.VideoConverterToolStripMenuItem.Name = "VideoConverterToolStripMenuItem"
        Me.VideoConverterToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.VideoConverterToolStripMenuItem.Text = "Video Converter"
        '
        'VozMeTextToMp3ToolStripMenuItem1
        '
        Me.VozMeTextToMp3ToolStripMenuItem1.Name = "VozMeTextToMp3ToolStripMenuItem1"
        Me.VozMeTextToMp3ToolStripMenuItem1.Size = New System.Drawing.Size(185, 22)
        Me.VozMeTextToMp3ToolStripMenuItem1.Text = "vozMe - text to mp3"
        '
        'FileEncrypturToolStripMenuItem
        '
        Me.FileEncrypturToolStripMenuItem.Name = "FileEncrypturToolStripMenuItem"
        Me.FileEncrypturToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.FileEncrypturToolStripMenuItem.Text = "File Encryptur"
        '
        'CreateToolStripMenuItem
        '
        Me.CreateToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DoodleToolStripMenuItem1, Me.DabbleDrawToolStripMenuItem, Me.SumoPaintToolStripMenuItem1, Me.PhotovisiToolStripMenuItem, Me.TimelineCreatorToolStripMenuItem, Me.MindmapCreatorToolStripMenuItem, Me.VozMeTextToMp3ToolStripMenuItem})
        Me.CreateToolStripMenuItem.Name = "CreateToolStripMenuItem"
        Me.CreateToolStripMenuItem.Size = New System.Drawing.Size(53, 20)
        Me.CreateToolStripMenuItem.Text = "Create"
        '
        'DoodleToolStripMenuItem1
        '
        Me.DoodleToolStripMenuItem1.Name = "DoodleToolStripMenuItem1"
        Me.DoodleToolStripMenuItem1.Size = New System.Drawing.Size(180, 22)
        Me.DoodleToolStripMenuItem1.Text = "Doodle"
        '
        'DabbleDrawToolStripMenuItem
        '
        Me.DabbleDrawToolStripMenuItem.Name = "DabbleDrawToolStripMenuItem"
        Me.DabbleDrawToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.DabbleDrawToolStripMenuItem.Text = "Dabble Draw"
        '
        'SumoPaintToolStripMenuItem1
        '
        Me.SumoPaintToolStripMenuItem1.Name = "SumoPaintToolStripMenuItem1"
        Me.SumoPaintToolStripMenuItem1.Size = New System.Drawing.Size(180, 22)
        Me.SumoPaintToolStripMenuItem1.Text = "Sumo Paint"
        '
        'PhotovisiToolStripMenuItem
        '
        Me.PhotovisiToolStripMenuItem.Name = "PhotovisiToolStripMenuItem"
        Me.PhotovisiToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.PhotovisiToolStripMenuItem.Text = "Photovisi"
        '
        'TimelineCreatorToolStripMenuItem
        '
        Me.TimelineCreatorToolStripMenuItem.Name = "TimelineCreatorToolStripMenuItem"
        Me.TimelineCreatorToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.TimelineCreatorToolStripMenuItem.Text = "Timeline Creator"
        '
        'MindmapCreatorToolStripMenuItem
        '
        Me.MindmapCreatorToolStripMenuItem.Name = "MindmapCreatorToolStripMenuItem"
        Me.MindmapCreatorToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.MindmapCreatorToolStripMenuItem.Text = "Mind Map Creator"
        '
        'VozMeTextToMp3ToolStripMenuItem
        '
        Me.VozMeTextToMp3ToolStripMenuItem.Name = "VozMeTextToMp3ToolStripMenuItem"
        Me.VozMeTextToMp3ToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.VozMeTextToMp3ToolStripMenuItem.Text = "vozMe - text to mp3"
        '
        'LANDENEXToolStripMenuItem
        '
        Me.LANDENEXToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BlogToolStripMenuItem, Me.WebDevelopmentProjectToolStripMenuItem})
        Me.LANDENEXToolStripMenuItem.Name = "LANDENEXToolStripMenuItem"
        Me.LANDENEXToolStripMenuItem.Size = New System.Drawing.Size(57, 20)
        Me.LANDENEXToolStripMenuItem.Text = "LANDENEX"
        '
        'BlogToolStripMenuItem
        '
        Me.BlogToolStripMenuItem.Name = "BlogToolStripMenuItem"
        Me.BlogToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.BlogToolStripMenuItem.Text = "Blog"
        '
        'WebDevelopmentProjectToolStripMenuItem
        '
        Me.WebDevelopmentProjectToolStripMenuItem.Name = "WebDevelopmentProjectToolStripMenuItem"
        Me.WebDevelopmentProjectToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.WebDevelopmentProjectToolStripMenuItem.Text = "Web Development Project"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'AboutInterfaceToolStripMenuItem
        '
        Me.AboutInterfaceToolStripMenuItem.Name = "AboutInterfaceToolStripMenuItem"
        Me.AboutInterfaceToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.AboutInterfaceToolStripMenuItem.Text = "About Interface"
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ClientSize = New System.Drawing.Size(790, 568)
        Me.Controls.Add(Me.Button19)
        Me.Controls.Add(Me.Button18)
        Me.Controls.Add(Me.Button17)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Location = New System.Drawing.Point(400, 300)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Form2"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "LANDENEX Interface"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents LaunchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BackgroundToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents RestartToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitLANDENEXInterfaceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LANDENEXToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BlogToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WebDevelopmentProjectToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MediaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SumoPaintToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DoodleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureViewerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WebBrowserToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DateAndTimeToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InformationToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BrowserToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WebBrowserToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileBrowserToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents TVToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TVCatchupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BBCIPlayerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ItvPlayerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OnDemandToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Demand5ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SocialNetworksToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FacebookToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TwitterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LinkedInToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MySpaceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VideoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TVCatchupToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YoutubeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NetflixToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LovefilmToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VevoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileConversionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AudioConversionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DocumentConverterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ArchiveConverterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EbookConverterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImageConverterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VideoConverterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CreateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DoodleToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SumoPaintToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TimelineCreatorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MindmapCreatorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VozMeTextToMp3ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VozMeTextToMp3ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DabbleDrawToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PhotovisiToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PhotovisiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DabbleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileEncrypturToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutInterfaceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
