Partial Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Required method for Designer support - do not modify
    ''' the contents of this method with the code editor.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Animation1 As AnimatorNS.Animation = New AnimatorNS.Animation()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Dim Animation2 As AnimatorNS.Animation = New AnimatorNS.Animation()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.StyleManager1 = New DevComponents.DotNetBar.StyleManager(Me.components)
        Me.LibraryPanel = New System.Windows.Forms.Panel()
        Me.ContextMenuBar1 = New DevComponents.DotNetBar.ContextMenuBar()
        Me.ButtonItem1 = New DevComponents.DotNetBar.ButtonItem()
        Me.LabelItem1 = New DevComponents.DotNetBar.LabelItem()
        Me.LabelItem2 = New DevComponents.DotNetBar.LabelItem()
        Me.ButtonItem4 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem2 = New DevComponents.DotNetBar.ButtonItem()
        Me.LabelItem3 = New DevComponents.DotNetBar.LabelItem()
        Me.ButtonItem3 = New DevComponents.DotNetBar.ButtonItem()
        Me.PanelEx4 = New DevComponents.DotNetBar.PanelEx()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Slider1 = New DevComponents.DotNetBar.Controls.Slider()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PanelEx3 = New DevComponents.DotNetBar.PanelEx()
        Me.ConvertLabelError = New System.Windows.Forms.Label()
        Me.ConvertLabel = New System.Windows.Forms.Label()
        Me.GlassButton9 = New EnhancedGlassButton.GlassButton()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PanelEx2 = New DevComponents.DotNetBar.PanelEx()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.SongFileType = New System.Windows.Forms.Label()
        Me.SongLocaction = New System.Windows.Forms.Label()
        Me.SongDuration = New System.Windows.Forms.Label()
        Me.SongName = New System.Windows.Forms.Label()
        Me.SongThumb = New System.Windows.Forms.PictureBox()
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx()
        Me.ReflectionLabel1 = New DevComponents.DotNetBar.Controls.ReflectionLabel()
        Me.ReflectionImage1 = New DevComponents.DotNetBar.Controls.ReflectionImage()
        Me.StartUpPic = New System.Windows.Forms.PictureBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.OpenPanel = New System.Windows.Forms.Panel()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.lblresize = New System.Windows.Forms.PictureBox()
        Me.ProgressBarX2 = New DevComponents.DotNetBar.Controls.ProgressBarX()
        Me.LabelTime = New System.Windows.Forms.Label()
        Me.GlassButton5 = New DevComponents.DotNetBar.PanelEx()
        Me.GlassButton2 = New DevComponents.DotNetBar.PanelEx()
        Me.GlassButton8 = New EnhancedGlassButton.GlassButton()
        Me.GlassButton7 = New EnhancedGlassButton.GlassButton()
        Me.BufferImage = New System.Windows.Forms.PictureBox()
        Me.GlassButton3 = New EnhancedGlassButton.GlassButton()
        Me.ProgressBarX1 = New DevComponents.DotNetBar.Controls.ProgressBarX()
        Me.BufferText = New System.Windows.Forms.Label()
        Me.GlassButton1 = New DevComponents.DotNetBar.PanelEx()
        Me.GlassButton6 = New DevComponents.DotNetBar.PanelEx()
        Me.GlassButton4 = New DevComponents.DotNetBar.PanelEx()
        Me.GlassButton10 = New EnhancedGlassButton.GlassButton()
        Me.Full2 = New System.Windows.Forms.Panel()
        Me.Panel = New System.Windows.Forms.Panel()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.ErrorLabel = New System.Windows.Forms.PictureBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Pic = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Full = New System.Windows.Forms.Panel()
        Me.PanelMP3File = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.LabelSongArtistMP3 = New System.Windows.Forms.Label()
        Me.LabelSongNameMP3 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureSongAlbumMP3 = New System.Windows.Forms.PictureBox()
        Me.Animator1 = New AnimatorNS.Animator(Me.components)
        Me.Animator2 = New AnimatorNS.Animator(Me.components)
        Me.ElementHost1 = New System.Windows.Forms.Integration.ElementHost()
        Me.Player1 = New GarveTra.Player()
        Me.LibraryPanel.SuspendLayout()
        CType(Me.ContextMenuBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx4.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx3.SuspendLayout()
        Me.PanelEx2.SuspendLayout()
        CType(Me.SongThumb, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx1.SuspendLayout()
        CType(Me.StartUpPic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.OpenPanel.SuspendLayout()
        CType(Me.lblresize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BufferImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel.SuspendLayout()
        CType(Me.ErrorLabel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelMP3File.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureSongAlbumMP3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1
        '
        'StyleManager1
        '
        Me.StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Metro
        Me.StyleManager1.MetroColorParameters = New DevComponents.DotNetBar.Metro.ColorTables.MetroColorGeneratorParameters(System.Drawing.Color.White, System.Drawing.Color.DodgerBlue)
        '
        'LibraryPanel
        '
        Me.LibraryPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LibraryPanel.BackgroundImage = Global.GarveTra.My.Resources.Resources.gray_back_tile_light
        Me.LibraryPanel.Controls.Add(Me.ContextMenuBar1)
        Me.LibraryPanel.Controls.Add(Me.PanelEx4)
        Me.LibraryPanel.Controls.Add(Me.PanelEx3)
        Me.LibraryPanel.Controls.Add(Me.PanelEx2)
        Me.LibraryPanel.Controls.Add(Me.PanelEx1)
        Me.Animator1.SetDecoration(Me.LibraryPanel, AnimatorNS.DecorationType.None)
        Me.Animator2.SetDecoration(Me.LibraryPanel, AnimatorNS.DecorationType.None)
        Me.LibraryPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LibraryPanel.Location = New System.Drawing.Point(0, 38)
        Me.LibraryPanel.Name = "LibraryPanel"
        Me.LibraryPanel.Size = New System.Drawing.Size(842, 496)
        Me.LibraryPanel.TabIndex = 17
        Me.LibraryPanel.Visible = False
        '
        'ContextMenuBar1
        '
        Me.ContextMenuBar1.AntiAlias = True
        Me.Animator1.SetDecoration(Me.ContextMenuBar1, AnimatorNS.DecorationType.None)
        Me.Animator2.SetDecoration(Me.ContextMenuBar1, AnimatorNS.DecorationType.None)
        Me.ContextMenuBar1.DockSide = DevComponents.DotNetBar.eDockSide.Document
        Me.ContextMenuBar1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem1})
        Me.ContextMenuBar1.Location = New System.Drawing.Point(35, 229)
        Me.ContextMenuBar1.Name = "ContextMenuBar1"
        Me.ContextMenuBar1.Size = New System.Drawing.Size(249, 25)
        Me.ContextMenuBar1.Stretch = True
        Me.ContextMenuBar1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ContextMenuBar1.TabIndex = 6
        Me.ContextMenuBar1.TabStop = False
        Me.ContextMenuBar1.Text = "ContextMenuBar1"
        '
        'ButtonItem1
        '
        Me.ButtonItem1.AutoExpandOnClick = True
        Me.ButtonItem1.Name = "ButtonItem1"
        Me.ButtonItem1.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.LabelItem1, Me.LabelItem2, Me.ButtonItem4, Me.ButtonItem2, Me.LabelItem3, Me.ButtonItem3})
        Me.ButtonItem1.Text = "PlayerContext"
        '
        'LabelItem1
        '
        Me.LabelItem1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelItem1.Image = CType(resources.GetObject("LabelItem1.Image"), System.Drawing.Image)
        Me.LabelItem1.Name = "LabelItem1"
        Me.LabelItem1.PaddingBottom = 3
        Me.LabelItem1.PaddingLeft = 5
        Me.LabelItem1.PaddingTop = 3
        Me.LabelItem1.Text = "GarveTra 2.0.0.0"
        '
        'LabelItem2
        '
        Me.LabelItem2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelItem2.ForeColor = System.Drawing.Color.LightGray
        Me.LabelItem2.Name = "LabelItem2"
        Me.LabelItem2.PaddingTop = -12
        Me.LabelItem2.Text = "____________________________________"
        '
        'ButtonItem4
        '
        Me.ButtonItem4.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonItem4.ForeColor = System.Drawing.Color.Black
        Me.ButtonItem4.Name = "ButtonItem4"
        Me.ButtonItem4.Text = "Media Settings/About"
        '
        'ButtonItem2
        '
        Me.ButtonItem2.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonItem2.ForeColor = System.Drawing.Color.Black
        Me.ButtonItem2.Name = "ButtonItem2"
        Me.ButtonItem2.Text = "View File Information"
        '
        'LabelItem3
        '
        Me.LabelItem3.BackColor = System.Drawing.Color.White
        Me.LabelItem3.ForeColor = System.Drawing.Color.LightGray
        Me.LabelItem3.Name = "LabelItem3"
        Me.LabelItem3.PaddingTop = -12
        Me.LabelItem3.Text = "____________________________________"
        '
        'ButtonItem3
        '
        Me.ButtonItem3.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonItem3.ForeColor = System.Drawing.Color.Black
        Me.ButtonItem3.Name = "ButtonItem3"
        Me.ButtonItem3.Text = "Converter"
        '
        'PanelEx4
        '
        Me.PanelEx4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelEx4.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx4.Controls.Add(Me.Label13)
        Me.PanelEx4.Controls.Add(Me.RichTextBox1)
        Me.PanelEx4.Controls.Add(Me.Label12)
        Me.PanelEx4.Controls.Add(Me.Label11)
        Me.PanelEx4.Controls.Add(Me.Label10)
        Me.PanelEx4.Controls.Add(Me.Label9)
        Me.PanelEx4.Controls.Add(Me.Label6)
        Me.PanelEx4.Controls.Add(Me.Label5)
        Me.PanelEx4.Controls.Add(Me.PictureBox2)
        Me.PanelEx4.Controls.Add(Me.Label1)
        Me.PanelEx4.Controls.Add(Me.Slider1)
        Me.PanelEx4.Controls.Add(Me.Label7)
        Me.PanelEx4.Controls.Add(Me.Label8)
        Me.Animator2.SetDecoration(Me.PanelEx4, AnimatorNS.DecorationType.None)
        Me.Animator1.SetDecoration(Me.PanelEx4, AnimatorNS.DecorationType.None)
        Me.PanelEx4.Location = New System.Drawing.Point(308, 0)
        Me.PanelEx4.Name = "PanelEx4"
        Me.PanelEx4.Size = New System.Drawing.Size(522, 490)
        '
        '
        '
        Me.PanelEx4.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx4.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx4.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx4.Style.BackgroundImage = Global.GarveTra.My.Resources.Resources.white_back_tile
        Me.PanelEx4.Style.BackgroundImagePosition = DevComponents.DotNetBar.eBackgroundImagePosition.Tile
        Me.PanelEx4.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx4.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PanelEx4.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Bottom
        Me.PanelEx4.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarText
        Me.PanelEx4.Style.GradientAngle = 90
        Me.PanelEx4.TabIndex = 5
        Me.PanelEx4.Text = "PanelEx4"
        Me.PanelEx4.Visible = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Animator1.SetDecoration(Me.Label13, AnimatorNS.DecorationType.None)
        Me.Animator2.SetDecoration(Me.Label13, AnimatorNS.DecorationType.None)
        Me.Label13.Font = New System.Drawing.Font("Open Sans", 9.0!)
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(25, 258)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(144, 17)
        Me.Label13.TabIndex = 17
        Me.Label13.Text = "Logo Design : Alex Moreau"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RichTextBox1.BackColor = System.Drawing.Color.White
        Me.RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Animator2.SetDecoration(Me.RichTextBox1, AnimatorNS.DecorationType.None)
        Me.Animator1.SetDecoration(Me.RichTextBox1, AnimatorNS.DecorationType.None)
        Me.RichTextBox1.Font = New System.Drawing.Font("Open Sans", 8.25!)
        Me.RichTextBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RichTextBox1.Location = New System.Drawing.Point(27, 325)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(483, 145)
        Me.RichTextBox1.TabIndex = 16
        Me.RichTextBox1.Text = resources.GetString("RichTextBox1.Text")
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Animator1.SetDecoration(Me.Label12, AnimatorNS.DecorationType.None)
        Me.Animator2.SetDecoration(Me.Label12, AnimatorNS.DecorationType.None)
        Me.Label12.Font = New System.Drawing.Font("Open Sans", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(24, 304)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(228, 17)
        Me.Label12.TabIndex = 15
        Me.Label12.Text = "GarveTra - Terms and Conditions"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Animator1.SetDecoration(Me.Label11, AnimatorNS.DecorationType.None)
        Me.Animator2.SetDecoration(Me.Label11, AnimatorNS.DecorationType.None)
        Me.Label11.Font = New System.Drawing.Font("Open Sans", 9.0!, System.Drawing.FontStyle.Underline)
        Me.Label11.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label11.Location = New System.Drawing.Point(24, 279)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(200, 17)
        Me.Label11.TabIndex = 14
        Me.Label11.Text = "http://www.media-tools.example"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Animator1.SetDecoration(Me.Label10, AnimatorNS.DecorationType.None)
        Me.Animator2.SetDecoration(Me.Label10, AnimatorNS.DecorationType.None)
        Me.Label10.Font = New System.Drawing.Font("Open Sans", 9.0!)
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(24, 237)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(152, 17)
        Me.Label10.TabIndex = 13
        Me.Label10.Text = "Coding: Jordan Blake"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Animator1.SetDecoration(Me.Label9, AnimatorNS.DecorationType.None)
        Me.Animator2.SetDecoration(Me.Label9, AnimatorNS.DecorationType.None)
        Me.Label9.Font = New System.Drawing.Font("Open Sans", 9.0!)
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(24, 214)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(309, 17)
        Me.Label9.TabIndex = 12
        Me.Label9.Text = "Copyright © Lumia Technologies™. All rights reserved."
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Animator1.SetDecoration(Me.Label6, AnimatorNS.DecorationType.None)
        Me.Animator2.SetDecoration(Me.Label6, AnimatorNS.DecorationType.None)
        Me.Label6.Font = New System.Drawing.Font("Open Sans", 9.0!)
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(83, 179)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(90, 17)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Version 2.0.0.0"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Animator1.SetDecoration(Me.Label5, AnimatorNS.DecorationType.None)
        Me.Animator2.SetDecoration(Me.Label5, AnimatorNS.DecorationType.None)
        Me.Label5.Font = New System.Drawing.Font("Open Sans", 10.0!)
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(83, 151)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(110, 19)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "GarveTra ™"
        '
        'PictureBox2
        '
        Me.Animator1.SetDecoration(Me.PictureBox2, AnimatorNS.DecorationType.None)
        Me.Animator2.SetDecoration(Me.PictureBox2, AnimatorNS.DecorationType.None)
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(27, 151)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 9
        Me.PictureBox2.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Animator1.SetDecoration(Me.Label1, AnimatorNS.DecorationType.None)
        Me.Animator2.SetDecoration(Me.Label1, AnimatorNS.DecorationType.None)
        Me.Label1.Font = New System.Drawing.Font("Open Sans", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.Location = New System.Drawing.Point(19, 114)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(59, 22)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "About"
        '
        'Slider1
        '
        '
        '
        '
        Me.Slider1.BackgroundStyle.Class = ""
        Me.Slider1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Animator1.SetDecoration(Me.Slider1, AnimatorNS.DecorationType.None)
        Me.Animator2.SetDecoration(Me.Slider1, AnimatorNS.DecorationType.None)
        Me.Slider1.Font = New System.Drawing.Font("Open Sans", 9.0!)
        Me.Slider1.LabelVisible = False
        Me.Slider1.LabelWidth = 82
        Me.Slider1.Location = New System.Drawing.Point(111, 55)
        Me.Slider1.Maximum = 10
        Me.Slider1.Minimum = 1
        Me.Slider1.Name = "Slider1"
        Me.Slider1.Size = New System.Drawing.Size(183, 22)
        Me.Slider1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.Slider1.TabIndex = 6
        Me.Slider1.Text = "Speed Ratio "
        Me.Slider1.Value = 1
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Animator1.SetDecoration(Me.Label7, AnimatorNS.DecorationType.None)
        Me.Animator2.SetDecoration(Me.Label7, AnimatorNS.DecorationType.None)
        Me.Label7.Font = New System.Drawing.Font("Open Sans", 9.0!)
        Me.Label7.ForeColor = System.Drawing.Color.DimGray
        Me.Label7.Location = New System.Drawing.Point(25, 56)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(80, 17)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "Speed Ratio :"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Animator1.SetDecoration(Me.Label8, AnimatorNS.DecorationType.None)
        Me.Animator2.SetDecoration(Me.Label8, AnimatorNS.DecorationType.None)
        Me.Label8.Font = New System.Drawing.Font("Open Sans", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.Color.DimGray
        Me.Label8.Location = New System.Drawing.Point(19, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(75, 22)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "Settings"
        '
        'PanelEx3
        '
        Me.PanelEx3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelEx3.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx3.Controls.Add(Me.ConvertLabelError)
        Me.PanelEx3.Controls.Add(Me.ConvertLabel)
        Me.PanelEx3.Controls.Add(Me.GlassButton9)
        Me.PanelEx3.Controls.Add(Me.ComboBox1)
        Me.PanelEx3.Controls.Add(Me.Label2)
        Me.PanelEx3.Controls.Add(Me.Label3)
        Me.PanelEx3.Controls.Add(Me.Label4)
        Me.Animator2.SetDecoration(Me.PanelEx3, AnimatorNS.DecorationType.None)
        Me.Animator1.SetDecoration(Me.PanelEx3, AnimatorNS.DecorationType.None)
        Me.PanelEx3.Location = New System.Drawing.Point(305, 0)
        Me.PanelEx3.Name = "PanelEx3"
        Me.PanelEx3.Size = New System.Drawing.Size(522, 490)
        '
        '
        '
        Me.PanelEx3.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx3.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx3.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx3.Style.BackgroundImage = Global.GarveTra.My.Resources.Resources.white_back_tile
        Me.PanelEx3.Style.BackgroundImagePosition = DevComponents.DotNetBar.eBackgroundImagePosition.Tile
        Me.PanelEx3.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx3.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PanelEx3.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Bottom
        Me.PanelEx3.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarText
        Me.PanelEx3.Style.GradientAngle = 90
        Me.PanelEx3.TabIndex = 4
        Me.PanelEx3.Text = "PanelEx3"
        Me.PanelEx3.Visible = False
        '
        'ConvertLabelError
        '
        Me.ConvertLabelError.AutoSize = True
        Me.Animator1.SetDecoration(Me.ConvertLabelError, AnimatorNS.DecorationType.None)
        Me.Animator2.SetDecoration(Me.ConvertLabelError, AnimatorNS.DecorationType.None)
        Me.ConvertLabelError.Font = New System.Drawing.Font("Open Sans", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ConvertLabelError.ForeColor = System.Drawing.Color.Maroon
        Me.ConvertLabelError.Location = New System.Drawing.Point(220, 89)
        Me.ConvertLabelError.Name = "ConvertLabelError"
        Me.ConvertLabelError.Size = New System.Drawing.Size(124, 15)
        Me.ConvertLabelError.TabIndex = 20
        Me.ConvertLabelError.Text = "< Select New File Type"
        Me.ConvertLabelError.Visible = False
        '
        'ConvertLabel
        '
        Me.ConvertLabel.AutoSize = True
        Me.Animator1.SetDecoration(Me.ConvertLabel, AnimatorNS.DecorationType.None)
        Me.Animator2.SetDecoration(Me.ConvertLabel, AnimatorNS.DecorationType.None)
        Me.ConvertLabel.Font = New System.Drawing.Font("Open Sans", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ConvertLabel.ForeColor = System.Drawing.Color.DimGray
        Me.ConvertLabel.Location = New System.Drawing.Point(119, 143)
        Me.ConvertLabel.Name = "ConvertLabel"
        Me.ConvertLabel.Size = New System.Drawing.Size(75, 15)
        Me.ConvertLabel.TabIndex = 19
        Me.ConvertLabel.Text = "Converting..."
        Me.ConvertLabel.Visible = False
        '
        'GlassButton9
        '
        Me.GlassButton9.AlternativeFocusBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton9.AlternativeFormDirection = EnhancedGlassButton.GlassButton.Direction.BottomTop
        Me.GlassButton9.AnimateGlow = True
        Me.GlassButton9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GlassButton9.CornerRadius = 1
        Me.Animator2.SetDecoration(Me.GlassButton9, AnimatorNS.DecorationType.None)
        Me.Animator1.SetDecoration(Me.GlassButton9, AnimatorNS.DecorationType.None)
        Me.GlassButton9.Font = New System.Drawing.Font("Open Sans", 8.25!)
        Me.GlassButton9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GlassButton9.GlowColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GlassButton9.InnerBorderColor = System.Drawing.Color.Silver
        Me.GlassButton9.Location = New System.Drawing.Point(22, 135)
        Me.GlassButton9.Name = "GlassButton9"
        Me.GlassButton9.OuterBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton9.ShineColor = System.Drawing.Color.WhiteSmoke
        Me.GlassButton9.Size = New System.Drawing.Size(91, 31)
        Me.GlassButton9.TabIndex = 18
        Me.GlassButton9.Text = "Convert File"
        Me.GlassButton9.ToolTipText = "Convert File"
        '
        'ComboBox1
        '
        Me.Animator1.SetDecoration(Me.ComboBox1, AnimatorNS.DecorationType.None)
        Me.Animator2.SetDecoration(Me.ComboBox1, AnimatorNS.DecorationType.None)
        Me.ComboBox1.Font = New System.Drawing.Font("Open Sans", 8.25!)
        Me.ComboBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"", ".8SVX", ".16SVX", ".AIFF ", ".AIF", ".AIFC", ".AU", ".BWF", ".CDDA", ".RAW", ".WAV", ".FLAC", ".LA", ".PAC", ".M4A", ".APE", ".OFR", ".OFS", ".OFF", ".RKA", ".SHN", ".TTA", ".WV", ".BRSTM", ".AST", ".AMR", ".MP2", ".MP3", ".SPX", ".GSM", ".WMA", ".AAC", ".M4A", ".MP4", ".M4P", ".MPC", ".VQF", ".RA", ".OTS", ".SWA", ".VOX", ".VOC", ".DWD", ".SMP", "", ".AAF", ".3GP", ".GIF", ".ASF", ".AVCHD", ".AVI", ".CAM", ".DAT", ".DSH", ".FLV", ".M1V", ".MPEG-1", ".M2V", ".MPEG-2", ".FLA", ".FLR", ".SOL", ".M4V", ".MKV", ".WRAP", ".MNG", ".MOV", ".MPEG", ".MPG", ".MPE", ".MP4", ".MXF", ".ROQ", ".NSV", ".OGG", ".RM", ".SVI", ".SMI", ".SWF", ".WMV"})
        Me.ComboBox1.Location = New System.Drawing.Point(126, 85)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(88, 23)
        Me.ComboBox1.TabIndex = 10
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Animator1.SetDecoration(Me.Label2, AnimatorNS.DecorationType.None)
        Me.Animator2.SetDecoration(Me.Label2, AnimatorNS.DecorationType.None)
        Me.Label2.Font = New System.Drawing.Font("Open Sans", 9.0!)
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.Location = New System.Drawing.Point(25, 87)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(91, 17)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "New File Type: "
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Animator1.SetDecoration(Me.Label3, AnimatorNS.DecorationType.None)
        Me.Animator2.SetDecoration(Me.Label3, AnimatorNS.DecorationType.None)
        Me.Label3.Font = New System.Drawing.Font("Open Sans", 9.0!)
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.Location = New System.Drawing.Point(25, 56)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(168, 17)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Current File Type: {File Type}"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Animator1.SetDecoration(Me.Label4, AnimatorNS.DecorationType.None)
        Me.Animator2.SetDecoration(Me.Label4, AnimatorNS.DecorationType.None)
        Me.Label4.Font = New System.Drawing.Font("Open Sans", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.Location = New System.Drawing.Point(19, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(121, 22)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "{SONG NAME}"
        '
        'PanelEx2
        '
        Me.PanelEx2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelEx2.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx2.Controls.Add(Me.Label17)
        Me.PanelEx2.Controls.Add(Me.Label16)
        Me.PanelEx2.Controls.Add(Me.Label14)
        Me.PanelEx2.Controls.Add(Me.Label15)
        Me.PanelEx2.Controls.Add(Me.SongFileType)
        Me.PanelEx2.Controls.Add(Me.SongLocaction)
        Me.PanelEx2.Controls.Add(Me.SongDuration)
        Me.PanelEx2.Controls.Add(Me.SongName)
        Me.PanelEx2.Controls.Add(Me.SongThumb)
        Me.Animator2.SetDecoration(Me.PanelEx2, AnimatorNS.DecorationType.None)
        Me.Animator1.SetDecoration(Me.PanelEx2, AnimatorNS.DecorationType.None)
        Me.PanelEx2.Location = New System.Drawing.Point(305, 0)
        Me.PanelEx2.Name = "PanelEx2"
        Me.PanelEx2.Size = New System.Drawing.Size(523, 490)
        '
        '
        '
        Me.PanelEx2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx2.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx2.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx2.Style.BackgroundImage = Global.GarveTra.My.Resources.Resources.white_back_tile
        Me.PanelEx2.Style.BackgroundImagePosition = DevComponents.DotNetBar.eBackgroundImagePosition.Tile
        Me.PanelEx2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx2.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PanelEx2.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Bottom
        Me.PanelEx2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarText
        Me.PanelEx2.Style.GradientAngle = 90
        Me.PanelEx2.TabIndex = 3
        Me.PanelEx2.Text = "PanelEx2"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Animator1.SetDecoration(Me.Label17, AnimatorNS.DecorationType.None)
        Me.Animator2.SetDecoration(Me.Label17, AnimatorNS.DecorationType.None)
        Me.Label17.Font = New System.Drawing.Font("Open Sans", 9.0!)
        Me.Label17.ForeColor = System.Drawing.Color.DimGray
        Me.Label17.Location = New System.Drawing.Point(29, 464)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(56, 17)
        Me.Label17.TabIndex = 12
        Me.Label17.Text = "Track # :"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Animator1.SetDecoration(Me.Label16, AnimatorNS.DecorationType.None)
        Me.Animator2.SetDecoration(Me.Label16, AnimatorNS.DecorationType.None)
        Me.Label16.Font = New System.Drawing.Font("Open Sans", 9.0!)
        Me.Label16.ForeColor = System.Drawing.Color.DimGray
        Me.Label16.Location = New System.Drawing.Point(29, 441)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(40, 17)
        Me.Label16.TabIndex = 11
        Me.Label16.Text = "Year :"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Animator1.SetDecoration(Me.Label14, AnimatorNS.DecorationType.None)
        Me.Animator2.SetDecoration(Me.Label14, AnimatorNS.DecorationType.None)
        Me.Label14.Font = New System.Drawing.Font("Open Sans", 9.0!)
        Me.Label14.ForeColor = System.Drawing.Color.DimGray
        Me.Label14.Location = New System.Drawing.Point(29, 418)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(53, 17)
        Me.Label14.TabIndex = 10
        Me.Label14.Text = "Album : "
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Animator1.SetDecoration(Me.Label15, AnimatorNS.DecorationType.None)
        Me.Animator2.SetDecoration(Me.Label15, AnimatorNS.DecorationType.None)
        Me.Label15.Font = New System.Drawing.Font("Open Sans", 9.0!)
        Me.Label15.ForeColor = System.Drawing.Color.DimGray
        Me.Label15.Location = New System.Drawing.Point(29, 395)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(47, 17)
        Me.Label15.TabIndex = 7
        Me.Label15.Text = "Artist : "
        '
        'SongFileType
        '
        Me.SongFileType.AutoSize = True
        Me.Animator1.SetDecoration(Me.SongFileType, AnimatorNS.DecorationType.None)
        Me.Animator2.SetDecoration(Me.SongFileType, AnimatorNS.DecorationType.None)
        Me.SongFileType.Font = New System.Drawing.Font("Open Sans", 9.0!)
        Me.SongFileType.ForeColor = System.Drawing.Color.DimGray
        Me.SongFileType.Location = New System.Drawing.Point(29, 372)
        Me.SongFileType.Name = "SongFileType"
        Me.SongFileType.Size = New System.Drawing.Size(63, 17)
        Me.SongFileType.TabIndex = 5
        Me.SongFileType.Text = "File Type :"
        '
        'SongLocaction
        '
        Me.SongLocaction.AutoSize = True
        Me.Animator1.SetDecoration(Me.SongLocaction, AnimatorNS.DecorationType.None)
        Me.Animator2.SetDecoration(Me.SongLocaction, AnimatorNS.DecorationType.None)
        Me.SongLocaction.Font = New System.Drawing.Font("Open Sans", 9.0!)
        Me.SongLocaction.ForeColor = System.Drawing.Color.DimGray
        Me.SongLocaction.Location = New System.Drawing.Point(29, 349)
        Me.SongLocaction.Name = "SongLocaction"
        Me.SongLocaction.Size = New System.Drawing.Size(61, 17)
        Me.SongLocaction.TabIndex = 3
        Me.SongLocaction.Text = "Location :"
        '
        'SongDuration
        '
        Me.SongDuration.AutoSize = True
        Me.Animator1.SetDecoration(Me.SongDuration, AnimatorNS.DecorationType.None)
        Me.Animator2.SetDecoration(Me.SongDuration, AnimatorNS.DecorationType.None)
        Me.SongDuration.Font = New System.Drawing.Font("Open Sans", 9.0!)
        Me.SongDuration.ForeColor = System.Drawing.Color.DimGray
        Me.SongDuration.Location = New System.Drawing.Point(29, 326)
        Me.SongDuration.Name = "SongDuration"
        Me.SongDuration.Size = New System.Drawing.Size(63, 17)
        Me.SongDuration.TabIndex = 2
        Me.SongDuration.Text = "Duration :"
        '
        'SongName
        '
        Me.SongName.AutoSize = True
        Me.Animator1.SetDecoration(Me.SongName, AnimatorNS.DecorationType.None)
        Me.Animator2.SetDecoration(Me.SongName, AnimatorNS.DecorationType.None)
        Me.SongName.Font = New System.Drawing.Font("Open Sans", 12.0!, System.Drawing.FontStyle.Bold)
        Me.SongName.ForeColor = System.Drawing.Color.DimGray
        Me.SongName.Location = New System.Drawing.Point(23, 295)
        Me.SongName.Name = "SongName"
        Me.SongName.Size = New System.Drawing.Size(121, 22)
        Me.SongName.TabIndex = 1
        Me.SongName.Text = "{SONG NAME}"
        '
        'SongThumb
        '
        Me.SongThumb.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SongThumb.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SongThumb.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Animator1.SetDecoration(Me.SongThumb, AnimatorNS.DecorationType.None)
        Me.Animator2.SetDecoration(Me.SongThumb, AnimatorNS.DecorationType.None)
        Me.SongThumb.Location = New System.Drawing.Point(0, 0)
        Me.SongThumb.Name = "SongThumb"
        Me.SongThumb.Size = New System.Drawing.Size(537, 286)
        Me.SongThumb.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.SongThumb.TabIndex = 0
        Me.SongThumb.TabStop = False
        '
        'PanelEx1
        '
        Me.PanelEx1.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx1.Controls.Add(Me.ReflectionLabel1)
        Me.PanelEx1.Controls.Add(Me.ReflectionImage1)
        Me.Animator2.SetDecoration(Me.PanelEx1, AnimatorNS.DecorationType.None)
        Me.Animator1.SetDecoration(Me.PanelEx1, AnimatorNS.DecorationType.None)
        Me.PanelEx1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelEx1.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Size = New System.Drawing.Size(842, 162)
        '
        '
        '
        Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx1.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx1.Style.BackColor2.Color = System.Drawing.Color.WhiteSmoke
        Me.PanelEx1.Style.BackgroundImage = Global.GarveTra.My.Resources.Resources.gray_back_tile_light
        Me.PanelEx1.Style.BackgroundImagePosition = DevComponents.DotNetBar.eBackgroundImagePosition.Tile
        Me.PanelEx1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarText
        Me.PanelEx1.Style.GradientAngle = 90
        Me.PanelEx1.TabIndex = 2
        Me.PanelEx1.Text = "PanelEx1"
        '
        'ReflectionLabel1
        '
        '
        '
        '
        Me.ReflectionLabel1.BackgroundStyle.Class = ""
        Me.ReflectionLabel1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Animator2.SetDecoration(Me.ReflectionLabel1, AnimatorNS.DecorationType.None)
        Me.Animator1.SetDecoration(Me.ReflectionLabel1, AnimatorNS.DecorationType.None)
        Me.ReflectionLabel1.Font = New System.Drawing.Font("Open Sans", 22.0!)
        Me.ReflectionLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ReflectionLabel1.Location = New System.Drawing.Point(116, 28)
        Me.ReflectionLabel1.Name = "ReflectionLabel1"
        Me.ReflectionLabel1.Size = New System.Drawing.Size(183, 70)
        Me.ReflectionLabel1.TabIndex = 0
        Me.ReflectionLabel1.Text = "Information"
        '
        'ReflectionImage1
        '
        '
        '
        '
        Me.ReflectionImage1.BackgroundStyle.Class = ""
        Me.ReflectionImage1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ReflectionImage1.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.Animator2.SetDecoration(Me.ReflectionImage1, AnimatorNS.DecorationType.None)
        Me.Animator1.SetDecoration(Me.ReflectionImage1, AnimatorNS.DecorationType.None)
        Me.ReflectionImage1.Image = CType(resources.GetObject("ReflectionImage1.Image"), System.Drawing.Image)
        Me.ReflectionImage1.Location = New System.Drawing.Point(12, 4)
        Me.ReflectionImage1.Name = "ReflectionImage1"
        Me.ReflectionImage1.Size = New System.Drawing.Size(99, 144)
        Me.ReflectionImage1.TabIndex = 1
        '
        'StartUpPic
        '
        Me.StartUpPic.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.StartUpPic.BackgroundImage = CType(resources.GetObject("StartUpPic.BackgroundImage"), System.Drawing.Image)
        Me.Animator1.SetDecoration(Me.StartUpPic, AnimatorNS.DecorationType.None)
        Me.Animator2.SetDecoration(Me.StartUpPic, AnimatorNS.DecorationType.None)
        Me.StartUpPic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StartUpPic.Image = CType(resources.GetObject("StartUpPic.Image"), System.Drawing.Image)
        Me.StartUpPic.Location = New System.Drawing.Point(0, 38)
        Me.StartUpPic.Name = "StartUpPic"
        Me.StartUpPic.Size = New System.Drawing.Size(842, 496)
        Me.StartUpPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.StartUpPic.TabIndex = 18
        Me.StartUpPic.TabStop = False
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.BackColor = System.Drawing.Color.Transparent
        Me.Button1.BackgroundImage = CType(resources.GetObject("Button1.BackgroundImage"), System.Drawing.Image)
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Animator1.SetDecoration(Me.Button1, AnimatorNS.DecorationType.None)
        Me.Animator2.SetDecoration(Me.Button1, AnimatorNS.DecorationType.None)
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(809, 8)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(23, 18)
        Me.Button1.TabIndex = 12
        Me.Button1.UseVisualStyleBackColor = False
        Me.Button1.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.OpenPanel)
        Me.Panel1.Controls.Add(Me.lblresize)
        Me.Panel1.Controls.Add(Me.ProgressBarX2)
        Me.Panel1.Controls.Add(Me.LabelTime)
        Me.Panel1.Controls.Add(Me.GlassButton5)
        Me.Panel1.Controls.Add(Me.GlassButton2)
        Me.Panel1.Controls.Add(Me.GlassButton8)
        Me.Panel1.Controls.Add(Me.GlassButton7)
        Me.Panel1.Controls.Add(Me.BufferImage)
        Me.Panel1.Controls.Add(Me.GlassButton3)
        Me.Panel1.Controls.Add(Me.ProgressBarX1)
        Me.Panel1.Controls.Add(Me.BufferText)
        Me.Panel1.Controls.Add(Me.GlassButton1)
        Me.Panel1.Controls.Add(Me.GlassButton6)
        Me.Panel1.Controls.Add(Me.GlassButton4)
        Me.Panel1.Controls.Add(Me.GlassButton10)
        Me.Animator1.SetDecoration(Me.Panel1, AnimatorNS.DecorationType.None)
        Me.Animator2.SetDecoration(Me.Panel1, AnimatorNS.DecorationType.None)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 534)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(842, 57)
        Me.Panel1.TabIndex = 10
        '
        'OpenPanel
        '
        Me.OpenPanel.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.OpenPanel.BackgroundImage = CType(resources.GetObject("OpenPanel.BackgroundImage"), System.Drawing.Image)
        Me.OpenPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.OpenPanel.Controls.Add(Me.Button7)
        Me.OpenPanel.Controls.Add(Me.Button6)
        Me.Animator1.SetDecoration(Me.OpenPanel, AnimatorNS.DecorationType.None)
        Me.Animator2.SetDecoration(Me.OpenPanel, AnimatorNS.DecorationType.None)
        Me.OpenPanel.Location = New System.Drawing.Point(80, 9)
        Me.OpenPanel.Name = "OpenPanel"
        Me.OpenPanel.Size = New System.Drawing.Size(227, 40)
        Me.OpenPanel.TabIndex = 28
        Me.OpenPanel.Visible = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.White
        Me.Animator1.SetDecoration(Me.Button7, AnimatorNS.DecorationType.None)
        Me.Animator2.SetDecoration(Me.Button7, AnimatorNS.DecorationType.None)
        Me.Button7.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button7.FlatAppearance.BorderSize = 0
        Me.Button7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Open Sans", 8.25!)
        Me.Button7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button7.Location = New System.Drawing.Point(104, 1)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(104, 38)
        Me.Button7.TabIndex = 1
        Me.Button7.Text = "Play via URL"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.White
        Me.Animator1.SetDecoration(Me.Button6, AnimatorNS.DecorationType.None)
        Me.Animator2.SetDecoration(Me.Button6, AnimatorNS.DecorationType.None)
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Open Sans", 8.25!)
        Me.Button6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button6.Location = New System.Drawing.Point(1, 1)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(104, 38)
        Me.Button6.TabIndex = 0
        Me.Button6.Text = "Open File..."
        Me.Button6.UseVisualStyleBackColor = False
        '
        'lblresize
        '
        Me.lblresize.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblresize.BackColor = System.Drawing.Color.Transparent
        Me.lblresize.BackgroundImage = CType(resources.GetObject("lblresize.BackgroundImage"), System.Drawing.Image)
        Me.lblresize.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.lblresize.Cursor = System.Windows.Forms.Cursors.SizeNWSE
        Me.Animator1.SetDecoration(Me.lblresize, AnimatorNS.DecorationType.None)
        Me.Animator2.SetDecoration(Me.lblresize, AnimatorNS.DecorationType.None)
        Me.lblresize.Location = New System.Drawing.Point(826, 42)
        Me.lblresize.Name = "lblresize"
        Me.lblresize.Size = New System.Drawing.Size(19, 20)
        Me.lblresize.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.lblresize.TabIndex = 20
        Me.lblresize.TabStop = False
        '
        'ProgressBarX2
        '
        Me.ProgressBarX2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressBarX2.BackgroundImage = Global.GarveTra.My.Resources.Resources.garvetra_back_dark
        '
        '
        '
        Me.ProgressBarX2.BackgroundStyle.BackColor = System.Drawing.Color.Transparent
        Me.ProgressBarX2.BackgroundStyle.BackgroundImage = Global.GarveTra.My.Resources.Resources.garvetra_back_dark
        Me.ProgressBarX2.BackgroundStyle.Class = ""
        Me.ProgressBarX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ProgressBarX2.ChunkColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ProgressBarX2.ChunkColor2 = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Animator1.SetDecoration(Me.ProgressBarX2, AnimatorNS.DecorationType.None)
        Me.Animator2.SetDecoration(Me.ProgressBarX2, AnimatorNS.DecorationType.None)
        Me.ProgressBarX2.Location = New System.Drawing.Point(0, 54)
        Me.ProgressBarX2.Name = "ProgressBarX2"
        Me.ProgressBarX2.Size = New System.Drawing.Size(842, 3)
        Me.ProgressBarX2.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2000
        Me.ProgressBarX2.TabIndex = 26
        Me.ProgressBarX2.Text = "ProgressBarX2"
        '
        'LabelTime
        '
        Me.LabelTime.AutoSize = True
        Me.Animator1.SetDecoration(Me.LabelTime, AnimatorNS.DecorationType.None)
        Me.Animator2.SetDecoration(Me.LabelTime, AnimatorNS.DecorationType.None)
        Me.LabelTime.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.LabelTime.Location = New System.Drawing.Point(12, 4)
        Me.LabelTime.Name = "LabelTime"
        Me.LabelTime.Size = New System.Drawing.Size(59, 13)
        Me.LabelTime.TabIndex = 23
        Me.LabelTime.Text = "00:00:00"
        '
        'GlassButton5
        '
        Me.GlassButton5.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GlassButton5.CanvasColor = System.Drawing.Color.Transparent
        Me.GlassButton5.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.GlassButton5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Animator2.SetDecoration(Me.GlassButton5, AnimatorNS.DecorationType.None)
        Me.Animator1.SetDecoration(Me.GlassButton5, AnimatorNS.DecorationType.None)
        Me.GlassButton5.Location = New System.Drawing.Point(308, 13)
        Me.GlassButton5.Name = "GlassButton5"
        Me.GlassButton5.Size = New System.Drawing.Size(32, 32)
        '
        '
        '
        Me.GlassButton5.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.GlassButton5.Style.BackColor1.Color = System.Drawing.Color.Transparent
        Me.GlassButton5.Style.BackgroundImage = CType(resources.GetObject("GlassButton5.Style.BackgroundImage"), System.Drawing.Image)
        Me.GlassButton5.Style.BackgroundImagePosition = DevComponents.DotNetBar.eBackgroundImagePosition.Center
        Me.GlassButton5.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.GlassButton5.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarText
        Me.GlassButton5.Style.GradientAngle = 90
        Me.GlassButton5.TabIndex = 22
        '
        'GlassButton2
        '
        Me.GlassButton2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GlassButton2.CanvasColor = System.Drawing.Color.Transparent
        Me.GlassButton2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.GlassButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Animator2.SetDecoration(Me.GlassButton2, AnimatorNS.DecorationType.None)
        Me.Animator1.SetDecoration(Me.GlassButton2, AnimatorNS.DecorationType.None)
        Me.GlassButton2.Location = New System.Drawing.Point(508, 13)
        Me.GlassButton2.Name = "GlassButton2"
        Me.GlassButton2.Size = New System.Drawing.Size(32, 32)
        '
        '
        '
        Me.GlassButton2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.GlassButton2.Style.BackColor1.Color = System.Drawing.Color.Transparent
        Me.GlassButton2.Style.BackgroundImage = CType(resources.GetObject("GlassButton2.Style.BackgroundImage"), System.Drawing.Image)
        Me.GlassButton2.Style.BackgroundImagePosition = DevComponents.DotNetBar.eBackgroundImagePosition.Center
        Me.GlassButton2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.GlassButton2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarText
        Me.GlassButton2.Style.GradientAngle = 90
        Me.GlassButton2.TabIndex = 21
        '
        'GlassButton8
        '
        Me.GlassButton8.AlternativeFocusBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton8.AlternativeFormDirection = EnhancedGlassButton.GlassButton.Direction.BottomTop
        Me.GlassButton8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GlassButton8.AnimateGlow = True
        Me.GlassButton8.BackColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.GlassButton8.CornerRadius = 1
        Me.Animator2.SetDecoration(Me.GlassButton8, AnimatorNS.DecorationType.None)
        Me.Animator1.SetDecoration(Me.GlassButton8, AnimatorNS.DecorationType.None)
        Me.GlassButton8.Enabled = False
        Me.GlassButton8.Font = New System.Drawing.Font("Open Sans", 8.25!)
        Me.GlassButton8.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.GlassButton8.GlowColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GlassButton8.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GlassButton8.Location = New System.Drawing.Point(694, 21)
        Me.GlassButton8.Name = "GlassButton8"
        Me.GlassButton8.OuterBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton8.ShineColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer))
        Me.GlassButton8.Size = New System.Drawing.Size(127, 36)
        Me.GlassButton8.TabIndex = 17
        Me.GlassButton8.Text = "Converter"
        Me.GlassButton8.ToolTipText = "Converter"
        '
        'GlassButton7
        '
        Me.GlassButton7.AlternativeFocusBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GlassButton7.AnimateGlow = True
        Me.GlassButton7.BackColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.GlassButton7.CornerRadius = 1
        Me.Animator2.SetDecoration(Me.GlassButton7, AnimatorNS.DecorationType.None)
        Me.Animator1.SetDecoration(Me.GlassButton7, AnimatorNS.DecorationType.None)
        Me.GlassButton7.Enabled = False
        Me.GlassButton7.Font = New System.Drawing.Font("Open Sans", 8.25!)
        Me.GlassButton7.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.GlassButton7.GlowColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GlassButton7.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GlassButton7.Location = New System.Drawing.Point(124, 21)
        Me.GlassButton7.Name = "GlassButton7"
        Me.GlassButton7.OuterBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton7.ShineColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer))
        Me.GlassButton7.Size = New System.Drawing.Size(137, 36)
        Me.GlassButton7.SpecialSymbol = EnhancedGlassButton.GlassButton.SpecialSymbols.Info
        Me.GlassButton7.TabIndex = 16
        Me.GlassButton7.Text = "File Information"
        Me.GlassButton7.ToolTipText = "File Information"
        '
        'BufferImage
        '
        Me.BufferImage.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BufferImage.BackColor = System.Drawing.Color.Transparent
        Me.Animator1.SetDecoration(Me.BufferImage, AnimatorNS.DecorationType.None)
        Me.Animator2.SetDecoration(Me.BufferImage, AnimatorNS.DecorationType.None)
        Me.BufferImage.Image = CType(resources.GetObject("BufferImage.Image"), System.Drawing.Image)
        Me.BufferImage.Location = New System.Drawing.Point(751, 1)
        Me.BufferImage.Name = "BufferImage"
        Me.BufferImage.Size = New System.Drawing.Size(19, 19)
        Me.BufferImage.TabIndex = 9
        Me.BufferImage.TabStop = False
        Me.BufferImage.Visible = False
        '
        'GlassButton3
        '
        Me.GlassButton3.AlternativeFocusBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton3.AlternativeFormDirection = EnhancedGlassButton.GlassButton.Direction.BottomTop
        Me.GlassButton3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GlassButton3.AnimateGlow = True
        Me.GlassButton3.BackColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.GlassButton3.CornerRadius = 1
        Me.Animator2.SetDecoration(Me.GlassButton3, AnimatorNS.DecorationType.None)
        Me.Animator1.SetDecoration(Me.GlassButton3, AnimatorNS.DecorationType.None)
        Me.GlassButton3.Font = New System.Drawing.Font("Open Sans", 8.25!)
        Me.GlassButton3.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.GlassButton3.GlowColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GlassButton3.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GlassButton3.Location = New System.Drawing.Point(12, 21)
        Me.GlassButton3.Name = "GlassButton3"
        Me.GlassButton3.OuterBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton3.ShineColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer))
        Me.GlassButton3.Size = New System.Drawing.Size(110, 36)
        Me.GlassButton3.SpecialSymbol = EnhancedGlassButton.GlassButton.SpecialSymbols.Info
        Me.GlassButton3.TabIndex = 13
        Me.GlassButton3.Text = "FullScreen"
        Me.GlassButton3.ToolTipText = "FullScreen"
        '
        'ProgressBarX1
        '
        Me.ProgressBarX1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.ProgressBarX1.BackgroundStyle.BackColor = System.Drawing.Color.Transparent
        Me.ProgressBarX1.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ProgressBarX1.BackgroundStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.ProgressBarX1.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ProgressBarX1.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ProgressBarX1.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ProgressBarX1.BackgroundStyle.Class = ""
        Me.ProgressBarX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ProgressBarX1.ChunkColor = System.Drawing.Color.Teal
        Me.ProgressBarX1.ChunkColor2 = System.Drawing.Color.Transparent
        Me.ProgressBarX1.ChunkGradientAngle = 90
        Me.Animator1.SetDecoration(Me.ProgressBarX1, AnimatorNS.DecorationType.None)
        Me.Animator2.SetDecoration(Me.ProgressBarX1, AnimatorNS.DecorationType.None)
        Me.ProgressBarX1.Location = New System.Drawing.Point(0, -46)
        Me.ProgressBarX1.Name = "ProgressBarX1"
        Me.ProgressBarX1.Size = New System.Drawing.Size(842, 10)
        Me.ProgressBarX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2000
        Me.ProgressBarX1.TabIndex = 12
        Me.ProgressBarX1.Text = "ProgressBarX1"
        '
        'BufferText
        '
        Me.BufferText.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BufferText.AutoSize = True
        Me.BufferText.BackColor = System.Drawing.Color.Transparent
        Me.Animator1.SetDecoration(Me.BufferText, AnimatorNS.DecorationType.None)
        Me.Animator2.SetDecoration(Me.BufferText, AnimatorNS.DecorationType.None)
        Me.BufferText.Font = New System.Drawing.Font("Open Sans", 8.25!)
        Me.BufferText.Location = New System.Drawing.Point(772, 3)
        Me.BufferText.Name = "BufferText"
        Me.BufferText.Size = New System.Drawing.Size(58, 15)
        Me.BufferText.TabIndex = 8
        Me.BufferText.Text = "Loading..."
        Me.BufferText.Visible = False
        '
        'GlassButton1
        '
        Me.GlassButton1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GlassButton1.CanvasColor = System.Drawing.Color.Transparent
        Me.GlassButton1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.GlassButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Animator2.SetDecoration(Me.GlassButton1, AnimatorNS.DecorationType.None)
        Me.Animator1.SetDecoration(Me.GlassButton1, AnimatorNS.DecorationType.None)
        Me.GlassButton1.Location = New System.Drawing.Point(400, 5)
        Me.GlassButton1.Name = "GlassButton1"
        Me.GlassButton1.Size = New System.Drawing.Size(48, 48)
        '
        '
        '
        Me.GlassButton1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.GlassButton1.Style.BackColor1.Color = System.Drawing.Color.Transparent
        Me.GlassButton1.Style.BackgroundImage = Global.GarveTra.My.Resources.Resources.icon_play_48
        Me.GlassButton1.Style.BackgroundImagePosition = DevComponents.DotNetBar.eBackgroundImagePosition.Center
        Me.GlassButton1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.GlassButton1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarText
        Me.GlassButton1.Style.GradientAngle = 90
        Me.GlassButton1.TabIndex = 18
        '
        'GlassButton6
        '
        Me.GlassButton6.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GlassButton6.CanvasColor = System.Drawing.Color.Transparent
        Me.GlassButton6.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.GlassButton6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Animator2.SetDecoration(Me.GlassButton6, AnimatorNS.DecorationType.None)
        Me.Animator1.SetDecoration(Me.GlassButton6, AnimatorNS.DecorationType.None)
        Me.GlassButton6.Location = New System.Drawing.Point(454, 5)
        Me.GlassButton6.Name = "GlassButton6"
        Me.GlassButton6.Size = New System.Drawing.Size(48, 48)
        '
        '
        '
        Me.GlassButton6.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.GlassButton6.Style.BackColor1.Color = System.Drawing.Color.Transparent
        Me.GlassButton6.Style.BackgroundImage = CType(resources.GetObject("GlassButton6.Style.BackgroundImage"), System.Drawing.Image)
        Me.GlassButton6.Style.BackgroundImagePosition = DevComponents.DotNetBar.eBackgroundImagePosition.Center
        Me.GlassButton6.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.GlassButton6.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarText
        Me.GlassButton6.Style.GradientAngle = 90
        Me.GlassButton6.TabIndex = 19
        '
        'GlassButton4
        '
        Me.GlassButton4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GlassButton4.CanvasColor = System.Drawing.Color.Transparent
        Me.GlassButton4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.GlassButton4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Animator2.SetDecoration(Me.GlassButton4, AnimatorNS.DecorationType.None)
        Me.Animator1.SetDecoration(Me.GlassButton4, AnimatorNS.DecorationType.None)
        Me.GlassButton4.Location = New System.Drawing.Point(346, 5)
        Me.GlassButton4.Name = "GlassButton4"
        Me.GlassButton4.Size = New System.Drawing.Size(48, 48)
        '
        '
        '
        Me.GlassButton4.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.GlassButton4.Style.BackColor1.Color = System.Drawing.Color.Transparent
        Me.GlassButton4.Style.BackgroundImage = CType(resources.GetObject("GlassButton4.Style.BackgroundImage"), System.Drawing.Image)
        Me.GlassButton4.Style.BackgroundImagePosition = DevComponents.DotNetBar.eBackgroundImagePosition.Center
        Me.GlassButton4.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.GlassButton4.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarText
        Me.GlassButton4.Style.GradientAngle = 90
        Me.GlassButton4.TabIndex = 20
        '
        'GlassButton10
        '
        Me.GlassButton10.AlternativeFocusBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton10.AlternativeFormDirection = EnhancedGlassButton.GlassButton.Direction.BottomTop
        Me.GlassButton10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GlassButton10.AnimateGlow = True
        Me.GlassButton10.BackColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.GlassButton10.CornerRadius = 1
        Me.Animator2.SetDecoration(Me.GlassButton10, AnimatorNS.DecorationType.None)
        Me.Animator1.SetDecoration(Me.GlassButton10, AnimatorNS.DecorationType.None)
        Me.GlassButton10.Font = New System.Drawing.Font("Open Sans", 8.25!)
        Me.GlassButton10.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.GlassButton10.GlowColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GlassButton10.InnerBorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GlassButton10.Location = New System.Drawing.Point(579, 21)
        Me.GlassButton10.Name = "GlassButton10"
        Me.GlassButton10.OuterBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton10.ShineColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer))
        Me.GlassButton10.Size = New System.Drawing.Size(113, 36)
        Me.GlassButton10.TabIndex = 27
        Me.GlassButton10.Text = "Settings"
        Me.GlassButton10.ToolTipText = "Settings"
        '
        'Full2
        '
        Me.Full2.BackgroundImage = CType(resources.GetObject("Full2.BackgroundImage"), System.Drawing.Image)
        Me.Animator1.SetDecoration(Me.Full2, AnimatorNS.DecorationType.None)
        Me.Animator2.SetDecoration(Me.Full2, AnimatorNS.DecorationType.None)
        Me.Full2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Full2.Location = New System.Drawing.Point(0, 591)
        Me.Full2.Name = "Full2"
        Me.Full2.Size = New System.Drawing.Size(842, 8)
        Me.Full2.TabIndex = 16
        Me.Full2.Visible = False
        '
        'Panel
        '
        Me.Panel.BackColor = System.Drawing.Color.DimGray
        Me.Panel.BackgroundImage = Global.GarveTra.My.Resources.Resources.garvetra_back_dark
        Me.Panel.Controls.Add(Me.Button4)
        Me.Panel.Controls.Add(Me.Button3)
        Me.Panel.Controls.Add(Me.ErrorLabel)
        Me.Panel.Controls.Add(Me.Button2)
        Me.Panel.Controls.Add(Me.Pic)
        Me.Panel.Controls.Add(Me.PictureBox1)
        Me.Animator1.SetDecoration(Me.Panel, AnimatorNS.DecorationType.None)
        Me.Animator2.SetDecoration(Me.Panel, AnimatorNS.DecorationType.None)
        Me.Panel.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel.Location = New System.Drawing.Point(0, 8)
        Me.Panel.Name = "Panel"
        Me.Panel.Size = New System.Drawing.Size(842, 30)
        Me.Panel.TabIndex = 14
        '
        'Button4
        '
        Me.Button4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button4.BackColor = System.Drawing.Color.Transparent
        Me.Button4.BackgroundImage = CType(resources.GetObject("Button4.BackgroundImage"), System.Drawing.Image)
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Animator1.SetDecoration(Me.Button4, AnimatorNS.DecorationType.None)
        Me.Animator2.SetDecoration(Me.Button4, AnimatorNS.DecorationType.None)
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Location = New System.Drawing.Point(757, 3)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(23, 23)
        Me.Button4.TabIndex = 17
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.BackColor = System.Drawing.Color.Transparent
        Me.Button3.BackgroundImage = Global.GarveTra.My.Resources.Resources.Window___Maximize
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Animator1.SetDecoration(Me.Button3, AnimatorNS.DecorationType.None)
        Me.Animator2.SetDecoration(Me.Button3, AnimatorNS.DecorationType.None)
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Location = New System.Drawing.Point(783, 3)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(23, 23)
        Me.Button3.TabIndex = 16
        Me.Button3.UseVisualStyleBackColor = False
        '
        'ErrorLabel
        '
        Me.ErrorLabel.BackColor = System.Drawing.Color.Transparent
        Me.ErrorLabel.BackgroundImage = CType(resources.GetObject("ErrorLabel.BackgroundImage"), System.Drawing.Image)
        Me.ErrorLabel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Animator1.SetDecoration(Me.ErrorLabel, AnimatorNS.DecorationType.None)
        Me.Animator2.SetDecoration(Me.ErrorLabel, AnimatorNS.DecorationType.None)
        Me.ErrorLabel.Location = New System.Drawing.Point(140, 0)
        Me.ErrorLabel.Name = "ErrorLabel"
        Me.ErrorLabel.Size = New System.Drawing.Size(121, 28)
        Me.ErrorLabel.TabIndex = 15
        Me.ErrorLabel.TabStop = False
        Me.ErrorLabel.Visible = False
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.BackColor = System.Drawing.Color.Transparent
        Me.Button2.BackgroundImage = CType(resources.GetObject("Button2.BackgroundImage"), System.Drawing.Image)
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Animator1.SetDecoration(Me.Button2, AnimatorNS.DecorationType.None)
        Me.Animator2.SetDecoration(Me.Button2, AnimatorNS.DecorationType.None)
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Location = New System.Drawing.Point(809, 3)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(23, 23)
        Me.Button2.TabIndex = 13
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Pic
        '
        Me.Pic.BackColor = System.Drawing.Color.Transparent
        Me.Pic.BackgroundImage = CType(resources.GetObject("Pic.BackgroundImage"), System.Drawing.Image)
        Me.Pic.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Animator1.SetDecoration(Me.Pic, AnimatorNS.DecorationType.None)
        Me.Animator2.SetDecoration(Me.Pic, AnimatorNS.DecorationType.None)
        Me.Pic.Dock = System.Windows.Forms.DockStyle.Left
        Me.Pic.Location = New System.Drawing.Point(5, 0)
        Me.Pic.Name = "Pic"
        Me.Pic.Size = New System.Drawing.Size(121, 30)
        Me.Pic.TabIndex = 14
        Me.Pic.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Animator1.SetDecoration(Me.PictureBox1, AnimatorNS.DecorationType.None)
        Me.Animator2.SetDecoration(Me.PictureBox1, AnimatorNS.DecorationType.None)
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(5, 30)
        Me.PictureBox1.TabIndex = 18
        Me.PictureBox1.TabStop = False
        '
        'Full
        '
        Me.Full.BackgroundImage = Global.GarveTra.My.Resources.Resources.garvetra_back_dark
        Me.Animator1.SetDecoration(Me.Full, AnimatorNS.DecorationType.None)
        Me.Animator2.SetDecoration(Me.Full, AnimatorNS.DecorationType.None)
        Me.Full.Dock = System.Windows.Forms.DockStyle.Top
        Me.Full.Location = New System.Drawing.Point(0, 0)
        Me.Full.Name = "Full"
        Me.Full.Size = New System.Drawing.Size(842, 8)
        Me.Full.TabIndex = 15
        Me.Full.Visible = False
        '
        'PanelMP3File
        '
        Me.PanelMP3File.BackgroundImage = Global.GarveTra.My.Resources.Resources.garvetra_back_dark
        Me.PanelMP3File.Controls.Add(Me.Panel2)
        Me.Animator1.SetDecoration(Me.PanelMP3File, AnimatorNS.DecorationType.None)
        Me.Animator2.SetDecoration(Me.PanelMP3File, AnimatorNS.DecorationType.None)
        Me.PanelMP3File.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelMP3File.Location = New System.Drawing.Point(0, 38)
        Me.PanelMP3File.Name = "PanelMP3File"
        Me.PanelMP3File.Size = New System.Drawing.Size(842, 496)
        Me.PanelMP3File.TabIndex = 19
        Me.PanelMP3File.Visible = False
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackgroundImage = Global.GarveTra.My.Resources.Resources.garvetra_back_dark
        Me.Panel2.Controls.Add(Me.LabelSongArtistMP3)
        Me.Panel2.Controls.Add(Me.LabelSongNameMP3)
        Me.Panel2.Controls.Add(Me.PictureBox3)
        Me.Panel2.Controls.Add(Me.PictureSongAlbumMP3)
        Me.Animator1.SetDecoration(Me.Panel2, AnimatorNS.DecorationType.None)
        Me.Animator2.SetDecoration(Me.Panel2, AnimatorNS.DecorationType.None)
        Me.Panel2.Location = New System.Drawing.Point(43, 82)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(743, 330)
        Me.Panel2.TabIndex = 3
        '
        'LabelSongArtistMP3
        '
        Me.LabelSongArtistMP3.AutoEllipsis = True
        Me.LabelSongArtistMP3.BackColor = System.Drawing.Color.Transparent
        Me.Animator1.SetDecoration(Me.LabelSongArtistMP3, AnimatorNS.DecorationType.None)
        Me.Animator2.SetDecoration(Me.LabelSongArtistMP3, AnimatorNS.DecorationType.None)
        Me.LabelSongArtistMP3.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelSongArtistMP3.Font = New System.Drawing.Font("Open Sans", 10.0!)
        Me.LabelSongArtistMP3.ForeColor = System.Drawing.Color.White
        Me.LabelSongArtistMP3.Location = New System.Drawing.Point(351, 40)
        Me.LabelSongArtistMP3.Name = "LabelSongArtistMP3"
        Me.LabelSongArtistMP3.Size = New System.Drawing.Size(392, 24)
        Me.LabelSongArtistMP3.TabIndex = 2
        Me.LabelSongArtistMP3.Text = "Artist Name"
        '
        'LabelSongNameMP3
        '
        Me.LabelSongNameMP3.AutoEllipsis = True
        Me.LabelSongNameMP3.BackColor = System.Drawing.Color.Transparent
        Me.Animator1.SetDecoration(Me.LabelSongNameMP3, AnimatorNS.DecorationType.None)
        Me.Animator2.SetDecoration(Me.LabelSongNameMP3, AnimatorNS.DecorationType.None)
        Me.LabelSongNameMP3.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelSongNameMP3.Font = New System.Drawing.Font("Open Sans", 18.0!, System.Drawing.FontStyle.Bold)
        Me.LabelSongNameMP3.ForeColor = System.Drawing.Color.White
        Me.LabelSongNameMP3.Location = New System.Drawing.Point(351, 0)
        Me.LabelSongNameMP3.Name = "LabelSongNameMP3"
        Me.LabelSongNameMP3.Size = New System.Drawing.Size(392, 40)
        Me.LabelSongNameMP3.TabIndex = 1
        Me.LabelSongNameMP3.Text = "Song Name"
        Me.LabelSongNameMP3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.Animator1.SetDecoration(Me.PictureBox3, AnimatorNS.DecorationType.None)
        Me.Animator2.SetDecoration(Me.PictureBox3, AnimatorNS.DecorationType.None)
        Me.PictureBox3.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox3.Location = New System.Drawing.Point(330, 0)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(21, 330)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 3
        Me.PictureBox3.TabStop = False
        '
        'PictureSongAlbumMP3
        '
        Me.PictureSongAlbumMP3.BackColor = System.Drawing.Color.Transparent
        Me.Animator1.SetDecoration(Me.PictureSongAlbumMP3, AnimatorNS.DecorationType.None)
        Me.Animator2.SetDecoration(Me.PictureSongAlbumMP3, AnimatorNS.DecorationType.None)
        Me.PictureSongAlbumMP3.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureSongAlbumMP3.Location = New System.Drawing.Point(0, 0)
        Me.PictureSongAlbumMP3.Name = "PictureSongAlbumMP3"
        Me.PictureSongAlbumMP3.Size = New System.Drawing.Size(330, 330)
        Me.PictureSongAlbumMP3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureSongAlbumMP3.TabIndex = 0
        Me.PictureSongAlbumMP3.TabStop = False
        '
        'Animator1
        '
        Me.Animator1.AnimationType = AnimatorNS.AnimationType.Leaf
        Me.Animator1.Cursor = Nothing
        Animation1.AnimateOnlyDifferences = True
        Animation1.BlindCoeff = CType(resources.GetObject("Animation1.BlindCoeff"), System.Drawing.PointF)
        Animation1.LeafCoeff = 1.0!
        Animation1.MaxTime = 1.0!
        Animation1.MinTime = 0!
        Animation1.MosaicCoeff = CType(resources.GetObject("Animation1.MosaicCoeff"), System.Drawing.PointF)
        Animation1.MosaicShift = CType(resources.GetObject("Animation1.MosaicShift"), System.Drawing.PointF)
        Animation1.MosaicSize = 0
        Animation1.Padding = New System.Windows.Forms.Padding(0)
        Animation1.RotateCoeff = 0!
        Animation1.RotateLimit = 0!
        Animation1.ScaleCoeff = CType(resources.GetObject("Animation1.ScaleCoeff"), System.Drawing.PointF)
        Animation1.SlideCoeff = CType(resources.GetObject("Animation1.SlideCoeff"), System.Drawing.PointF)
        Animation1.TimeCoeff = 0!
        Animation1.TransparencyCoeff = 0!
        Me.Animator1.DefaultAnimation = Animation1
        '
        'Animator2
        '
        Me.Animator2.AnimationType = AnimatorNS.AnimationType.Transparent
        Me.Animator2.Cursor = Nothing
        Animation2.AnimateOnlyDifferences = True
        Animation2.BlindCoeff = CType(resources.GetObject("Animation2.BlindCoeff"), System.Drawing.PointF)
        Animation2.LeafCoeff = 0!
        Animation2.MaxTime = 1.0!
        Animation2.MinTime = 0!
        Animation2.MosaicCoeff = CType(resources.GetObject("Animation2.MosaicCoeff"), System.Drawing.PointF)
        Animation2.MosaicShift = CType(resources.GetObject("Animation2.MosaicShift"), System.Drawing.PointF)
        Animation2.MosaicSize = 0
        Animation2.Padding = New System.Windows.Forms.Padding(0)
        Animation2.RotateCoeff = 0!
        Animation2.RotateLimit = 0!
        Animation2.ScaleCoeff = CType(resources.GetObject("Animation2.ScaleCoeff"), System.Drawing.PointF)
        Animation2.SlideCoeff = CType(resources.GetObject("Animation2.SlideCoeff"), System.Drawing.PointF)
        Animation2.TimeCoeff = 0!
        Animation2.TransparencyCoeff = 1.0!
        Me.Animator2.DefaultAnimation = Animation2
        '
        'ElementHost1
        '
        Me.ElementHost1.AllowDrop = True
        Me.ElementHost1.BackColor = System.Drawing.Color.Black
        Me.ContextMenuBar1.SetContextMenuEx(Me.ElementHost1, Me.ButtonItem1)
        Me.Animator2.SetDecoration(Me.ElementHost1, AnimatorNS.DecorationType.None)
        Me.Animator1.SetDecoration(Me.ElementHost1, AnimatorNS.DecorationType.None)
        Me.ElementHost1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ElementHost1.Location = New System.Drawing.Point(0, 38)
        Me.ElementHost1.Name = "ElementHost1"
        Me.ElementHost1.Size = New System.Drawing.Size(842, 496)
        Me.ElementHost1.TabIndex = 7
        Me.ElementHost1.Text = "ElementHost1"
        Me.ElementHost1.Child = Me.Player1
        '
        'Form1
        '
        Me.AllowDrop = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BackgroundImage = Global.GarveTra.My.Resources.Resources.garvetra_back_dark
        Me.ClientSize = New System.Drawing.Size(842, 599)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.LibraryPanel)
        Me.Controls.Add(Me.StartUpPic)
        Me.Controls.Add(Me.PanelMP3File)
        Me.Controls.Add(Me.ElementHost1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Full2)
        Me.Controls.Add(Me.Panel)
        Me.Controls.Add(Me.Full)
        Me.Animator1.SetDecoration(Me, AnimatorNS.DecorationType.None)
        Me.Animator2.SetDecoration(Me, AnimatorNS.DecorationType.None)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(770, 593)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "GarveTra"
        Me.LibraryPanel.ResumeLayout(False)
        CType(Me.ContextMenuBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx4.ResumeLayout(False)
        Me.PanelEx4.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx3.ResumeLayout(False)
        Me.PanelEx3.PerformLayout()
        Me.PanelEx2.ResumeLayout(False)
        Me.PanelEx2.PerformLayout()
        CType(Me.SongThumb, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx1.ResumeLayout(False)
        CType(Me.StartUpPic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.OpenPanel.ResumeLayout(False)
        CType(Me.lblresize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BufferImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel.ResumeLayout(False)
        CType(Me.ErrorLabel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelMP3File.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureSongAlbumMP3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
