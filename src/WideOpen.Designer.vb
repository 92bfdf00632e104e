Partial Class WideOpen
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(WideOpen))
        Me.spGen = New System.Windows.Forms.SplitContainer()
        Me.spUp = New System.Windows.Forms.SplitContainer()
        Me.PictureBox22 = New System.Windows.Forms.PictureBox()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.wbLeft = New System.Windows.Forms.WebBrowser()
        Me.PictureBox21 = New System.Windows.Forms.PictureBox()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.wbRight = New System.Windows.Forms.WebBrowser()
        Me.spCenterBottom = New System.Windows.Forms.SplitContainer()
        Me.pbCookies = New System.Windows.Forms.PictureBox()
        Me.pbSonicBooster = New System.Windows.Forms.PictureBox()
        Me.pbTheFun = New System.Windows.Forms.PictureBox()
        Me.pbFunWideWeb = New System.Windows.Forms.PictureBox()
        Me.pbCalc = New System.Windows.Forms.PictureBox()
        Me.pbVolMute = New System.Windows.Forms.PictureBox()
        Me.chkJavaOnOff = New System.Windows.Forms.CheckBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.chkAdsOnOff = New System.Windows.Forms.CheckBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblTM = New System.Windows.Forms.Label()
        Me.wbCenter = New System.Windows.Forms.WebBrowser()
        Me.pbCenterFrog = New System.Windows.Forms.PictureBox()
        Me.pbSearch = New System.Windows.Forms.PictureBox()
        Me.pbVolUp = New System.Windows.Forms.PictureBox()
        Me.pbVolDown = New System.Windows.Forms.PictureBox()
        Me.lblLookFeel = New System.Windows.Forms.Label()
        Me.pbMail = New System.Windows.Forms.PictureBox()
        Me.pbOff = New System.Windows.Forms.PictureBox()
        Me.pbGes = New System.Windows.Forms.PictureBox()
        Me.pbShop = New System.Windows.Forms.PictureBox()
        Me.pbXiio = New System.Windows.Forms.PictureBox()
        Me.pbMall = New System.Windows.Forms.PictureBox()
        Me.pbSports = New System.Windows.Forms.PictureBox()
        Me.pbSchool = New System.Windows.Forms.PictureBox()
        Me.pbMovies = New System.Windows.Forms.PictureBox()
        Me.pbSocial = New System.Windows.Forms.PictureBox()
        Me.pbGames = New System.Windows.Forms.PictureBox()
        Me.pbTickets = New System.Windows.Forms.PictureBox()
        Me.pbMusic = New System.Windows.Forms.PictureBox()
        Me.pbBottom = New System.Windows.Forms.PictureBox()
        Me.pbRight = New System.Windows.Forms.PictureBox()
        Me.pbLeft = New System.Windows.Forms.PictureBox()
        Me.PictureBox28 = New System.Windows.Forms.PictureBox()
        Me.PictureBox27 = New System.Windows.Forms.PictureBox()
        Me.PictureBox26 = New System.Windows.Forms.PictureBox()
        Me.PictureBox25 = New System.Windows.Forms.PictureBox()
        Me.PictureBox24 = New System.Windows.Forms.PictureBox()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.PictureBox23 = New System.Windows.Forms.PictureBox()
        Me.PictureBox20 = New System.Windows.Forms.PictureBox()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.lstChannels = New System.Windows.Forms.ListBox()
        Me.pbShutBottom = New System.Windows.Forms.PictureBox()
        Me.pbShutRight = New System.Windows.Forms.PictureBox()
        Me.pbShutLeft = New System.Windows.Forms.PictureBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.pbEmergency = New System.Windows.Forms.PictureBox()
        Me.speech = New Plymouth.Joan()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.wbBottom = New System.Windows.Forms.WebBrowser()
        Me.TmrHideCaption = New System.Windows.Forms.Timer(Me.components)
        Me.TmrLinesColor = New System.Windows.Forms.Timer(Me.components)
        Me.spGen.Panel1.SuspendLayout()
        Me.spGen.Panel2.SuspendLayout()
        Me.spGen.SuspendLayout()
        Me.spUp.Panel1.SuspendLayout()
        Me.spUp.Panel2.SuspendLayout()
        Me.spUp.SuspendLayout()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.spCenterBottom.Panel1.SuspendLayout()
        Me.spCenterBottom.Panel2.SuspendLayout()
        Me.spCenterBottom.SuspendLayout()
        CType(Me.pbCookies, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbSonicBooster, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbTheFun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbFunWideWeb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbCalc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbVolMute, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.pbCenterFrog, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbSearch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbVolUp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbVolDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbMail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbOff, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbGes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbShop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbXiio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbMall, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbSports, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbSchool, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbMovies, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbSocial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbGames, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbTickets, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbMusic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbBottom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbRight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbShutBottom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbShutRight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbShutLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbEmergency, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'spGen
        '
        Me.spGen.BackColor = System.Drawing.Color.DarkOrange
        Me.spGen.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spGen.Location = New System.Drawing.Point(0, 0)
        Me.spGen.Margin = New System.Windows.Forms.Padding(4)
        Me.spGen.Name = "spGen"
        Me.spGen.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'spGen.Panel1
        '
        Me.spGen.Panel1.Controls.Add(Me.spUp)
        '
        'spGen.Panel2
        '
        Me.spGen.Panel2.Controls.Add(Me.spCenterBottom)
        Me.spGen.Size = New System.Drawing.Size(972, 733)
        Me.spGen.SplitterDistance = 250
        Me.spGen.SplitterWidth = 5
        Me.spGen.TabIndex = 0
        '
        'spUp
        '
        Me.spUp.BackColor = System.Drawing.Color.DarkOrange
        Me.spUp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spUp.Location = New System.Drawing.Point(0, 0)
        Me.spUp.Margin = New System.Windows.Forms.Padding(4)
        Me.spUp.Name = "spUp"
        '
        'spUp.Panel1
        '
        Me.spUp.Panel1.BackColor = System.Drawing.Color.Black
        Me.spUp.Panel1.Controls.Add(Me.PictureBox22)
        Me.spUp.Panel1.Controls.Add(Me.PictureBox17)
        Me.spUp.Panel1.Controls.Add(Me.wbLeft)
        '
        'spUp.Panel2
        '
        Me.spUp.Panel2.BackColor = System.Drawing.Color.Black
        Me.spUp.Panel2.Controls.Add(Me.PictureBox21)
        Me.spUp.Panel2.Controls.Add(Me.PictureBox18)
        Me.spUp.Panel2.Controls.Add(Me.wbRight)
        Me.spUp.Size = New System.Drawing.Size(972, 250)
        Me.spUp.SplitterDistance = 680
        Me.spUp.TabIndex = 0
        '
        'PictureBox22
        '
        Me.PictureBox22.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox22.BackColor = System.Drawing.Color.White
        Me.PictureBox22.BackgroundImage = CType(resources.GetObject("PictureBox22.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox22.Location = New System.Drawing.Point(643, 233)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(19, 18)
        Me.PictureBox22.TabIndex = 8
        Me.PictureBox22.TabStop = False
        '
        'PictureBox17
        '
        Me.PictureBox17.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PictureBox17.BackColor = System.Drawing.Color.White
        Me.PictureBox17.BackgroundImage = CType(resources.GetObject("PictureBox17.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox17.Location = New System.Drawing.Point(-2, 234)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(19, 18)
        Me.PictureBox17.TabIndex = 5
        Me.PictureBox17.TabStop = False
        '
        'wbLeft
        '
        Me.wbLeft.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wbLeft.Location = New System.Drawing.Point(0, 0)
        Me.wbLeft.Margin = New System.Windows.Forms.Padding(0)
        Me.wbLeft.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wbLeft.Name = "wbLeft"
        Me.wbLeft.ScriptErrorsSuppressed = True
        Me.wbLeft.Size = New System.Drawing.Size(680, 250)
        Me.wbLeft.TabIndex = 0
        Me.wbLeft.Url = New System.Uri("", System.UriKind.Relative)
        '
        'PictureBox21
        '
        Me.PictureBox21.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox21.BackColor = System.Drawing.Color.White
        Me.PictureBox21.BackgroundImage = CType(resources.GetObject("PictureBox21.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox21.Location = New System.Drawing.Point(253, 234)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(19, 18)
        Me.PictureBox21.TabIndex = 7
        Me.PictureBox21.TabStop = False
        '
        'PictureBox18
        '
        Me.PictureBox18.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PictureBox18.BackColor = System.Drawing.Color.White
        Me.PictureBox18.BackgroundImage = CType(resources.GetObject("PictureBox18.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox18.Location = New System.Drawing.Point(0, 233)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(19, 18)
        Me.PictureBox18.TabIndex = 6
        Me.PictureBox18.TabStop = False
        '
        'wbRight
        '
        Me.wbRight.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wbRight.Location = New System.Drawing.Point(0, 0)
        Me.wbRight.Margin = New System.Windows.Forms.Padding(0)
        Me.wbRight.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wbRight.Name = "wbRight"
        Me.wbRight.ScriptErrorsSuppressed = True
        Me.wbRight.Size = New System.Drawing.Size(288, 250)
        Me.wbRight.TabIndex = 0
        Me.wbRight.Url = New System.Uri("", System.UriKind.Relative)
        '
        'spCenterBottom
        '
        Me.spCenterBottom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spCenterBottom.Location = New System.Drawing.Point(0, 0)
        Me.spCenterBottom.Margin = New System.Windows.Forms.Padding(4)
        Me.spCenterBottom.Name = "spCenterBottom"
        Me.spCenterBottom.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'spCenterBottom.Panel1
        '
        Me.spCenterBottom.Panel1.BackColor = System.Drawing.Color.White
        Me.spCenterBottom.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.spCenterBottom.Panel1.Controls.Add(Me.pbCookies)
        Me.spCenterBottom.Panel1.Controls.Add(Me.pbSonicBooster)
        Me.spCenterBottom.Panel1.Controls.Add(Me.pbTheFun)
        Me.spCenterBottom.Panel1.Controls.Add(Me.pbFunWideWeb)
        Me.spCenterBottom.Panel1.Controls.Add(Me.pbCalc)
        Me.spCenterBottom.Panel1.Controls.Add(Me.pbVolMute)
        Me.spCenterBottom.Panel1.Controls.Add(Me.chkJavaOnOff)
        Me.spCenterBottom.Panel1.Controls.Add(Me.TextBox1)
        Me.spCenterBottom.Panel1.Controls.Add(Me.chkAdsOnOff)
        Me.spCenterBottom.Panel1.Controls.Add(Me.Panel1)
        Me.spCenterBottom.Panel1.Controls.Add(Me.pbSearch)
        Me.spCenterBottom.Panel1.Controls.Add(Me.pbVolUp)
        Me.spCenterBottom.Panel1.Controls.Add(Me.pbVolDown)
        Me.spCenterBottom.Panel1.Controls.Add(Me.lblLookFeel)
        Me.spCenterBottom.Panel1.Controls.Add(Me.pbMail)
        Me.spCenterBottom.Panel1.Controls.Add(Me.pbOff)
        Me.spCenterBottom.Panel1.Controls.Add(Me.pbGes)
        Me.spCenterBottom.Panel1.Controls.Add(Me.pbShop)
        Me.spCenterBottom.Panel1.Controls.Add(Me.pbXiio)
        Me.spCenterBottom.Panel1.Controls.Add(Me.pbMall)
        Me.spCenterBottom.Panel1.Controls.Add(Me.pbSports)
        Me.spCenterBottom.Panel1.Controls.Add(Me.pbSchool)
        Me.spCenterBottom.Panel1.Controls.Add(Me.pbMovies)
        Me.spCenterBottom.Panel1.Controls.Add(Me.pbSocial)
        Me.spCenterBottom.Panel1.Controls.Add(Me.pbGames)
        Me.spCenterBottom.Panel1.Controls.Add(Me.pbTickets)
        Me.spCenterBottom.Panel1.Controls.Add(Me.pbMusic)
        Me.spCenterBottom.Panel1.Controls.Add(Me.pbBottom)
        Me.spCenterBottom.Panel1.Controls.Add(Me.pbRight)
        Me.spCenterBottom.Panel1.Controls.Add(Me.pbLeft)
        Me.spCenterBottom.Panel1.Controls.Add(Me.PictureBox28)
        Me.spCenterBottom.Panel1.Controls.Add(Me.PictureBox27)
        Me.spCenterBottom.Panel1.Controls.Add(Me.PictureBox26)
        Me.spCenterBottom.Panel1.Controls.Add(Me.PictureBox25)
        Me.spCenterBottom.Panel1.Controls.Add(Me.PictureBox24)
        Me.spCenterBottom.Panel1.Controls.Add(Me.Button15)
        Me.spCenterBottom.Panel1.Controls.Add(Me.PictureBox23)
        Me.spCenterBottom.Panel1.Controls.Add(Me.PictureBox20)
        Me.spCenterBottom.Panel1.Controls.Add(Me.PictureBox19)
        Me.spCenterBottom.Panel1.Controls.Add(Me.Label5)
        Me.spCenterBottom.Panel1.Controls.Add(Me.Label1)
        Me.spCenterBottom.Panel1.Controls.Add(Me.PictureBox7)
        Me.spCenterBottom.Panel1.Controls.Add(Me.RadioButton3)
        Me.spCenterBottom.Panel1.Controls.Add(Me.lstChannels)
        Me.spCenterBottom.Panel1.Controls.Add(Me.pbShutBottom)
        Me.spCenterBottom.Panel1.Controls.Add(Me.pbShutRight)
        Me.spCenterBottom.Panel1.Controls.Add(Me.pbShutLeft)
        Me.spCenterBottom.Panel1.Controls.Add(Me.PictureBox11)
        Me.spCenterBottom.Panel1.Controls.Add(Me.PictureBox10)
        Me.spCenterBottom.Panel1.Controls.Add(Me.PictureBox8)
        Me.spCenterBottom.Panel1.Controls.Add(Me.PictureBox5)
        Me.spCenterBottom.Panel1.Controls.Add(Me.PictureBox4)
        Me.spCenterBottom.Panel1.Controls.Add(Me.PictureBox1)
        Me.spCenterBottom.Panel1.Controls.Add(Me.PictureBox3)
        Me.spCenterBottom.Panel1.Controls.Add(Me.PictureBox2)
        Me.spCenterBottom.Panel1.Controls.Add(Me.pbEmergency)
        '
        'spCenterBottom.Panel2
        '
        Me.spCenterBottom.Panel2.Controls.Add(Me.speech)
        Me.spCenterBottom.Panel2.Controls.Add(Me.PictureBox9)
        Me.spCenterBottom.Panel2.Controls.Add(Me.PictureBox12)
        Me.spCenterBottom.Panel2.Controls.Add(Me.wbBottom)
        Me.spCenterBottom.Size = New System.Drawing.Size(972, 478)
        Me.spCenterBottom.SplitterDistance = 237
        Me.spCenterBottom.SplitterWidth = 5
        Me.spCenterBottom.TabIndex = 0
        '
        'pbCookies
        '
        Me.pbCookies.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbCookies.BackColor = System.Drawing.Color.Transparent
        Me.pbCookies.BackgroundImage = My.Resources.Resources.Cookie
        Me.pbCookies.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pbCookies.Location = New System.Drawing.Point(711, 96)
        Me.pbCookies.Name = "pbCookies"
        Me.pbCookies.Size = New System.Drawing.Size(56, 36)
        Me.pbCookies.TabIndex = 154
        Me.pbCookies.TabStop = False
        '
        'pbSonicBooster
        '
        Me.pbSonicBooster.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbSonicBooster.Image = My.Resources.Resources.SonicBooster
        Me.pbSonicBooster.Location = New System.Drawing.Point(362, 5)
        Me.pbSonicBooster.Name = "pbSonicBooster"
        Me.pbSonicBooster.Size = New System.Drawing.Size(144, 18)
        Me.pbSonicBooster.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbSonicBooster.TabIndex = 149
        Me.pbSonicBooster.TabStop = False
        '
        'pbTheFun
        '
        Me.pbTheFun.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbTheFun.Image = My.Resources.Resources._3ScreenTheFUN
        Me.pbTheFun.Location = New System.Drawing.Point(262, 5)
        Me.pbTheFun.Name = "pbTheFun"
        Me.pbTheFun.Size = New System.Drawing.Size(85, 18)
        Me.pbTheFun.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbTheFun.TabIndex = 150
        Me.pbTheFun.TabStop = False
        '
        'pbFunWideWeb
        '
        Me.pbFunWideWeb.BackColor = System.Drawing.Color.Transparent
        Me.pbFunWideWeb.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pbFunWideWeb.Image = My.Resources.Resources._3ScreenFUNWW
        Me.pbFunWideWeb.Location = New System.Drawing.Point(0, 3)
        Me.pbFunWideWeb.Name = "pbFunWideWeb"
        Me.pbFunWideWeb.Size = New System.Drawing.Size(152, 25)
        Me.pbFunWideWeb.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbFunWideWeb.TabIndex = 114
        Me.pbFunWideWeb.TabStop = False
        '
        'pbCalc
        '
        Me.pbCalc.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbCalc.Image = My.Resources.Resources._3ScreenCalc
        Me.pbCalc.Location = New System.Drawing.Point(520, 5)
        Me.pbCalc.Name = "pbCalc"
        Me.pbCalc.Size = New System.Drawing.Size(32, 18)
        Me.pbCalc.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbCalc.TabIndex = 148
        Me.pbCalc.TabStop = False
        '
        'pbVolMute
        '
        Me.pbVolMute.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbVolMute.Image = My.Resources.Resources._3ScreenMute
        Me.pbVolMute.Location = New System.Drawing.Point(615, 5)
        Me.pbVolMute.Name = "pbVolMute"
        Me.pbVolMute.Size = New System.Drawing.Size(47, 18)
        Me.pbVolMute.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbVolMute.TabIndex = 153
        Me.pbVolMute.TabStop = False
        '
        'chkJavaOnOff
        '
        Me.chkJavaOnOff.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkJavaOnOff.AutoSize = True
        Me.chkJavaOnOff.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkJavaOnOff.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!)
        Me.chkJavaOnOff.ForeColor = System.Drawing.Color.Red
        Me.chkJavaOnOff.Location = New System.Drawing.Point(534, 269)
        Me.chkJavaOnOff.Name = "chkJavaOnOff"
        Me.chkJavaOnOff.Size = New System.Drawing.Size(105, 18)
        Me.chkJavaOnOff.TabIndex = 152
        Me.chkJavaOnOff.Text = "Java Enabled"
        Me.chkJavaOnOff.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.Location = New System.Drawing.Point(750, 339)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(72, 22)
        Me.TextBox1.TabIndex = 142
        Me.TextBox1.Visible = False
        '
        'chkAdsOnOff
        '
        Me.chkAdsOnOff.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkAdsOnOff.AutoSize = True
        Me.chkAdsOnOff.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkAdsOnOff.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!)
        Me.chkAdsOnOff.ForeColor = System.Drawing.Color.Red
        Me.chkAdsOnOff.Location = New System.Drawing.Point(538, 250)
        Me.chkAdsOnOff.Name = "chkAdsOnOff"
        Me.chkAdsOnOff.Size = New System.Drawing.Size(101, 18)
        Me.chkAdsOnOff.TabIndex = 151
        Me.chkAdsOnOff.Text = "Ads Enabled"
        Me.chkAdsOnOff.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.lblTM)
        Me.Panel1.Controls.Add(Me.wbCenter)
        Me.Panel1.Controls.Add(Me.pbCenterFrog)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(536, 237)
        Me.Panel1.TabIndex = 147
        '
        'lblTM
        '
        Me.lblTM.AutoSize = True
        Me.lblTM.BackColor = System.Drawing.Color.White
        Me.lblTM.Font = New System.Drawing.Font("Arial Rounded MT Bold", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTM.ForeColor = System.Drawing.Color.DimGray
        Me.lblTM.Location = New System.Drawing.Point(154, 0)
        Me.lblTM.Name = "lblTM"
        Me.lblTM.Size = New System.Drawing.Size(18, 11)
        Me.lblTM.TabIndex = 105
        Me.lblTM.Text = "TM"
        '
        'wbCenter
        '
        Me.wbCenter.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.wbCenter.Location = New System.Drawing.Point(0, 38)
        Me.wbCenter.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wbCenter.Name = "wbCenter"
        Me.wbCenter.ScriptErrorsSuppressed = True
        Me.wbCenter.ScrollBarsEnabled = False
        Me.wbCenter.Size = New System.Drawing.Size(528, 196)
        Me.wbCenter.TabIndex = 139
        Me.wbCenter.Url = New System.Uri("", System.UriKind.Relative)
        '
        'pbCenterFrog
        '
        Me.pbCenterFrog.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbCenterFrog.Image = My.Resources.Resources.MIROVIATours
        Me.pbCenterFrog.Location = New System.Drawing.Point(0, 32)
        Me.pbCenterFrog.Name = "pbCenterFrog"
        Me.pbCenterFrog.Size = New System.Drawing.Size(533, 202)
        Me.pbCenterFrog.TabIndex = 143
        Me.pbCenterFrog.TabStop = False
        '
        'pbSearch
        '
        Me.pbSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbSearch.Image = My.Resources.Resources._3ScreenSearch
        Me.pbSearch.Location = New System.Drawing.Point(675, 5)
        Me.pbSearch.Name = "pbSearch"
        Me.pbSearch.Size = New System.Drawing.Size(63, 18)
        Me.pbSearch.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbSearch.TabIndex = 146
        Me.pbSearch.TabStop = False
        '
        'pbVolUp
        '
        Me.pbVolUp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbVolUp.Image = My.Resources.Resources._3ScreenUP
        Me.pbVolUp.Location = New System.Drawing.Point(556, 5)
        Me.pbVolUp.Name = "pbVolUp"
        Me.pbVolUp.Size = New System.Drawing.Size(24, 18)
        Me.pbVolUp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbVolUp.TabIndex = 145
        Me.pbVolUp.TabStop = False
        '
        'pbVolDown
        '
        Me.pbVolDown.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbVolDown.Image = My.Resources.Resources._3ScreenDN
        Me.pbVolDown.Location = New System.Drawing.Point(586, 5)
        Me.pbVolDown.Name = "pbVolDown"
        Me.pbVolDown.Size = New System.Drawing.Size(24, 18)
        Me.pbVolDown.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbVolDown.TabIndex = 144
        Me.pbVolDown.TabStop = False
        '
        'lblLookFeel
        '
        Me.lblLookFeel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblLookFeel.AutoSize = True
        Me.lblLookFeel.BackColor = System.Drawing.Color.Transparent
        Me.lblLookFeel.Font = New System.Drawing.Font("Agency FB", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLookFeel.Location = New System.Drawing.Point(658, 269)
        Me.lblLookFeel.Name = "lblLookFeel"
        Me.lblLookFeel.Size = New System.Drawing.Size(256, 30)
        Me.lblLookFeel.TabIndex = 101
        Me.lblLookFeel.Text = "Look and feel, Layout & Design, Frog and colors of Fun Wide Web are" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Copyright Trademark 2008-2015: TorraVex www.TorraVex.com"
        '
        'pbMail
        '
        Me.pbMail.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbMail.BackColor = System.Drawing.Color.Transparent
        Me.pbMail.BackgroundImage = CType(resources.GetObject("pbMail.BackgroundImage"), System.Drawing.Image)
        Me.pbMail.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pbMail.Location = New System.Drawing.Point(679, 66)
        Me.pbMail.Name = "pbMail"
        Me.pbMail.Size = New System.Drawing.Size(71, 29)
        Me.pbMail.TabIndex = 138
        Me.pbMail.TabStop = False
        '
        'pbOff
        '
        Me.pbOff.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbOff.BackColor = System.Drawing.Color.Transparent
        Me.pbOff.BackgroundImage = CType(resources.GetObject("pbOff.BackgroundImage"), System.Drawing.Image)
        Me.pbOff.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pbOff.Location = New System.Drawing.Point(892, 66)
        Me.pbOff.Name = "pbOff"
        Me.pbOff.Size = New System.Drawing.Size(71, 29)
        Me.pbOff.TabIndex = 137
        Me.pbOff.TabStop = False
        '
        'pbGes
        '
        Me.pbGes.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbGes.BackColor = System.Drawing.Color.Transparent
        Me.pbGes.BackgroundImage = CType(resources.GetObject("pbGes.BackgroundImage"), System.Drawing.Image)
        Me.pbGes.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pbGes.Location = New System.Drawing.Point(538, 96)
        Me.pbGes.Name = "pbGes"
        Me.pbGes.Size = New System.Drawing.Size(71, 38)
        Me.pbGes.TabIndex = 136
        Me.pbGes.TabStop = False
        '
        'pbShop
        '
        Me.pbShop.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbShop.BackColor = System.Drawing.Color.Transparent
        Me.pbShop.BackgroundImage = CType(resources.GetObject("pbShop.BackgroundImage"), System.Drawing.Image)
        Me.pbShop.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pbShop.Location = New System.Drawing.Point(750, 32)
        Me.pbShop.Name = "pbShop"
        Me.pbShop.Size = New System.Drawing.Size(71, 29)
        Me.pbShop.TabIndex = 135
        Me.pbShop.TabStop = False
        '
        'pbXiio
        '
        Me.pbXiio.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbXiio.BackColor = System.Drawing.Color.Transparent
        Me.pbXiio.BackgroundImage = CType(resources.GetObject("pbXiio.BackgroundImage"), System.Drawing.Image)
        Me.pbXiio.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pbXiio.Location = New System.Drawing.Point(821, 66)
        Me.pbXiio.Name = "pbXiio"
        Me.pbXiio.Size = New System.Drawing.Size(71, 29)
        Me.pbXiio.TabIndex = 133
        Me.pbXiio.TabStop = False
        '
        'pbMall
        '
        Me.pbMall.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbMall.BackColor = System.Drawing.Color.Transparent
        Me.pbMall.BackgroundImage = CType(resources.GetObject("pbMall.BackgroundImage"), System.Drawing.Image)
        Me.pbMall.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pbMall.Location = New System.Drawing.Point(608, 66)
        Me.pbMall.Name = "pbMall"
        Me.pbMall.Size = New System.Drawing.Size(71, 29)
        Me.pbMall.TabIndex = 130
        Me.pbMall.TabStop = False
        '
        'pbSports
        '
        Me.pbSports.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbSports.BackColor = System.Drawing.Color.Transparent
        Me.pbSports.BackgroundImage = CType(resources.GetObject("pbSports.BackgroundImage"), System.Drawing.Image)
        Me.pbSports.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pbSports.Location = New System.Drawing.Point(538, 66)
        Me.pbSports.Name = "pbSports"
        Me.pbSports.Size = New System.Drawing.Size(71, 29)
        Me.pbSports.TabIndex = 129
        Me.pbSports.TabStop = False
        '
        'pbSchool
        '
        Me.pbSchool.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbSchool.BackColor = System.Drawing.Color.Transparent
        Me.pbSchool.BackgroundImage = CType(resources.GetObject("pbSchool.BackgroundImage"), System.Drawing.Image)
        Me.pbSchool.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pbSchool.Location = New System.Drawing.Point(750, 66)
        Me.pbSchool.Name = "pbSchool"
        Me.pbSchool.Size = New System.Drawing.Size(71, 29)
        Me.pbSchool.TabIndex = 128
        Me.pbSchool.TabStop = False
        '
        'pbMovies
        '
        Me.pbMovies.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbMovies.BackColor = System.Drawing.Color.Transparent
        Me.pbMovies.BackgroundImage = CType(resources.GetObject("pbMovies.BackgroundImage"), System.Drawing.Image)
        Me.pbMovies.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pbMovies.Location = New System.Drawing.Point(821, 32)
        Me.pbMovies.Name = "pbMovies"
        Me.pbMovies.Size = New System.Drawing.Size(71, 29)
        Me.pbMovies.TabIndex = 127
        Me.pbMovies.TabStop = False
        '
        'pbSocial
        '
        Me.pbSocial.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbSocial.BackColor = System.Drawing.Color.Transparent
        Me.pbSocial.BackgroundImage = CType(resources.GetObject("pbSocial.BackgroundImage"), System.Drawing.Image)
        Me.pbSocial.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pbSocial.Location = New System.Drawing.Point(608, 32)
        Me.pbSocial.Name = "pbSocial"
        Me.pbSocial.Size = New System.Drawing.Size(71, 29)
        Me.pbSocial.TabIndex = 126
        Me.pbSocial.TabStop = False
        '
        'pbGames
        '
        Me.pbGames.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbGames.BackColor = System.Drawing.Color.Transparent
        Me.pbGames.BackgroundImage = CType(resources.GetObject("pbGames.BackgroundImage"), System.Drawing.Image)
        Me.pbGames.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pbGames.Location = New System.Drawing.Point(537, 32)
        Me.pbGames.Name = "pbGames"
        Me.pbGames.Size = New System.Drawing.Size(71, 29)
        Me.pbGames.TabIndex = 125
        Me.pbGames.TabStop = False
        '
        'pbTickets
        '
        Me.pbTickets.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbTickets.BackColor = System.Drawing.Color.Transparent
        Me.pbTickets.BackgroundImage = CType(resources.GetObject("pbTickets.BackgroundImage"), System.Drawing.Image)
        Me.pbTickets.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pbTickets.Location = New System.Drawing.Point(679, 32)
        Me.pbTickets.Name = "pbTickets"
        Me.pbTickets.Size = New System.Drawing.Size(71, 29)
        Me.pbTickets.TabIndex = 124
        Me.pbTickets.TabStop = False
        '
        'pbMusic
        '
        Me.pbMusic.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbMusic.BackColor = System.Drawing.Color.Transparent
        Me.pbMusic.BackgroundImage = CType(resources.GetObject("pbMusic.BackgroundImage"), System.Drawing.Image)
        Me.pbMusic.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pbMusic.Location = New System.Drawing.Point(892, 32)
        Me.pbMusic.Name = "pbMusic"
        Me.pbMusic.Size = New System.Drawing.Size(71, 29)
        Me.pbMusic.TabIndex = 123
        Me.pbMusic.TabStop = False
        '
        'pbBottom
        '
        Me.pbBottom.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbBottom.BackColor = System.Drawing.Color.Transparent
        Me.pbBottom.BackgroundImage = CType(resources.GetObject("pbBottom.BackgroundImage"), System.Drawing.Image)
        Me.pbBottom.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pbBottom.Location = New System.Drawing.Point(790, 199)
        Me.pbBottom.Name = "pbBottom"
        Me.pbBottom.Size = New System.Drawing.Size(71, 33)
        Me.pbBottom.TabIndex = 122
        Me.pbBottom.TabStop = False
        '
        'pbRight
        '
        Me.pbRight.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbRight.BackColor = System.Drawing.Color.Transparent
        Me.pbRight.BackgroundImage = CType(resources.GetObject("pbRight.BackgroundImage"), System.Drawing.Image)
        Me.pbRight.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pbRight.Location = New System.Drawing.Point(790, 168)
        Me.pbRight.Name = "pbRight"
        Me.pbRight.Size = New System.Drawing.Size(71, 33)
        Me.pbRight.TabIndex = 121
        Me.pbRight.TabStop = False
        '
        'pbLeft
        '
        Me.pbLeft.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbLeft.BackColor = System.Drawing.Color.Transparent
        Me.pbLeft.BackgroundImage = CType(resources.GetObject("pbLeft.BackgroundImage"), System.Drawing.Image)
        Me.pbLeft.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pbLeft.Location = New System.Drawing.Point(790, 135)
        Me.pbLeft.Name = "pbLeft"
        Me.pbLeft.Size = New System.Drawing.Size(71, 33)
        Me.pbLeft.TabIndex = 120
        Me.pbLeft.TabStop = False
        '
        'PictureBox28
        '
        Me.PictureBox28.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox28.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox28.BackgroundImage = CType(resources.GetObject("PictureBox28.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox28.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox28.Location = New System.Drawing.Point(898, 2)
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.Size = New System.Drawing.Size(71, 33)
        Me.PictureBox28.TabIndex = 119
        Me.PictureBox28.TabStop = False
        '
        'PictureBox27
        '
        Me.PictureBox27.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox27.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox27.BackgroundImage = CType(resources.GetObject("PictureBox27.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox27.Location = New System.Drawing.Point(821, 2)
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Size = New System.Drawing.Size(71, 33)
        Me.PictureBox27.TabIndex = 118
        Me.PictureBox27.TabStop = False
        '
        'PictureBox26
        '
        Me.PictureBox26.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox26.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox26.BackgroundImage = CType(resources.GetObject("PictureBox26.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox26.Location = New System.Drawing.Point(744, 2)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(71, 33)
        Me.PictureBox26.TabIndex = 117
        Me.PictureBox26.TabStop = False
        '
        'PictureBox25
        '
        Me.PictureBox25.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox25.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox25.BackgroundImage = CType(resources.GetObject("PictureBox25.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox25.Location = New System.Drawing.Point(750, 302)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(94, 31)
        Me.PictureBox25.TabIndex = 116
        Me.PictureBox25.TabStop = False
        Me.PictureBox25.Visible = False
        '
        'PictureBox24
        '
        Me.PictureBox24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox24.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox24.BackgroundImage = CType(resources.GetObject("PictureBox24.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox24.Location = New System.Drawing.Point(863, 302)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(94, 31)
        Me.PictureBox24.TabIndex = 115
        Me.PictureBox24.TabStop = False
        Me.PictureBox24.Visible = False
        '
        'Button15
        '
        Me.Button15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button15.BackColor = System.Drawing.Color.RoyalBlue
        Me.Button15.ForeColor = System.Drawing.Color.White
        Me.Button15.Location = New System.Drawing.Point(-441, 420)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(77, 24)
        Me.Button15.TabIndex = 113
        Me.Button15.Text = "Calculator"
        Me.Button15.UseVisualStyleBackColor = False
        Me.Button15.Visible = False
        '
        'PictureBox23
        '
        Me.PictureBox23.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox23.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox23.BackgroundImage = CType(resources.GetObject("PictureBox23.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox23.Location = New System.Drawing.Point(940, 203)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(21, 24)
        Me.PictureBox23.TabIndex = 111
        Me.PictureBox23.TabStop = False
        '
        'PictureBox20
        '
        Me.PictureBox20.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox20.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox20.BackgroundImage = CType(resources.GetObject("PictureBox20.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox20.Location = New System.Drawing.Point(940, 172)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(21, 24)
        Me.PictureBox20.TabIndex = 110
        Me.PictureBox20.TabStop = False
        '
        'PictureBox19
        '
        Me.PictureBox19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox19.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox19.BackgroundImage = CType(resources.GetObject("PictureBox19.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox19.Location = New System.Drawing.Point(940, 139)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(21, 24)
        Me.PictureBox19.TabIndex = 109
        Me.PictureBox19.TabStop = False
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Red
        Me.Label5.Location = New System.Drawing.Point(535, 233)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(184, 14)
        Me.Label5.TabIndex = 100
        Me.Label5.Text = "Arrows = page back / forward."
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.Location = New System.Drawing.Point(773, 98)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(187, 14)
        Me.Label1.TabIndex = 82
        Me.Label1.Text = "Move yellow lines to resize box "
        '
        'PictureBox7
        '
        Me.PictureBox7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox7.BackgroundImage = CType(resources.GetObject("PictureBox7.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox7.Enabled = False
        Me.PictureBox7.InitialImage = Nothing
        Me.PictureBox7.Location = New System.Drawing.Point(869, 233)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(92, 33)
        Me.PictureBox7.TabIndex = 89
        Me.PictureBox7.TabStop = False
        '
        'RadioButton3
        '
        Me.RadioButton3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton3.ForeColor = System.Drawing.Color.DimGray
        Me.RadioButton3.Location = New System.Drawing.Point(872, 114)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(95, 20)
        Me.RadioButton3.TabIndex = 83
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "Reset Screens"
        Me.RadioButton3.UseVisualStyleBackColor = False
        '
        'lstChannels
        '
        Me.lstChannels.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstChannels.BackColor = System.Drawing.Color.LightGray
        Me.lstChannels.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstChannels.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstChannels.ForeColor = System.Drawing.Color.Black
        Me.lstChannels.FormattingEnabled = True
        Me.lstChannels.ItemHeight = 18
        Me.lstChannels.Items.AddRange(New Object() {"MovieAndGameRental.com", "WebBuildingSite.com", "BeautyGals.com", "MiliTIX.com", "SnipONS.com", "AmberAlertIDCard.com", "911MedCard.com", "CSI-TRACKER.com", "AdoptionFostering.com", "DeluxeSOAP.com", "MrAutoShop.com", "ObveRen.com", "TradeItStore.com", "GreatBarber.com", "EmploymentGear.com", "PostsOFFICE.com", "EasyHomeTours.com"})
        Me.lstChannels.Location = New System.Drawing.Point(538, 136)
        Me.lstChannels.Margin = New System.Windows.Forms.Padding(4)
        Me.lstChannels.Name = "lstChannels"
        Me.lstChannels.Size = New System.Drawing.Size(239, 92)
        Me.lstChannels.TabIndex = 4
        '
        'pbShutBottom
        '
        Me.pbShutBottom.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbShutBottom.BackColor = System.Drawing.Color.Transparent
        Me.pbShutBottom.BackgroundImage = CType(resources.GetObject("pbShutBottom.BackgroundImage"), System.Drawing.Image)
        Me.pbShutBottom.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pbShutBottom.Location = New System.Drawing.Point(861, 203)
        Me.pbShutBottom.Name = "pbShutBottom"
        Me.pbShutBottom.Size = New System.Drawing.Size(21, 24)
        Me.pbShutBottom.TabIndex = 66
        Me.pbShutBottom.TabStop = False
        '
        'pbShutRight
        '
        Me.pbShutRight.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbShutRight.BackColor = System.Drawing.Color.Transparent
        Me.pbShutRight.BackgroundImage = CType(resources.GetObject("pbShutRight.BackgroundImage"), System.Drawing.Image)
        Me.pbShutRight.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pbShutRight.Location = New System.Drawing.Point(861, 172)
        Me.pbShutRight.Name = "pbShutRight"
        Me.pbShutRight.Size = New System.Drawing.Size(21, 24)
        Me.pbShutRight.TabIndex = 65
        Me.pbShutRight.TabStop = False
        '
        'pbShutLeft
        '
        Me.pbShutLeft.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbShutLeft.BackColor = System.Drawing.Color.Transparent
        Me.pbShutLeft.BackgroundImage = CType(resources.GetObject("pbShutLeft.BackgroundImage"), System.Drawing.Image)
        Me.pbShutLeft.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pbShutLeft.Location = New System.Drawing.Point(861, 139)
        Me.pbShutLeft.Name = "pbShutLeft"
        Me.pbShutLeft.Size = New System.Drawing.Size(21, 24)
        Me.pbShutLeft.TabIndex = 64
        Me.pbShutLeft.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox11.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox11.BackgroundImage = CType(resources.GetObject("PictureBox11.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox11.Location = New System.Drawing.Point(888, 203)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(20, 24)
        Me.PictureBox11.TabIndex = 62
        Me.PictureBox11.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox10.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox10.BackgroundImage = CType(resources.GetObject("PictureBox10.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox10.Location = New System.Drawing.Point(888, 172)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(20, 24)
        Me.PictureBox10.TabIndex = 61
        Me.PictureBox10.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox8.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox8.BackgroundImage = CType(resources.GetObject("PictureBox8.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox8.Location = New System.Drawing.Point(914, 203)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(20, 24)
        Me.PictureBox8.TabIndex = 59
        Me.PictureBox8.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox5.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox5.BackgroundImage = CType(resources.GetObject("PictureBox5.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox5.Location = New System.Drawing.Point(914, 172)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(20, 24)
        Me.PictureBox5.TabIndex = 58
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox4.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox4.BackgroundImage = CType(resources.GetObject("PictureBox4.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox4.Location = New System.Drawing.Point(914, 139)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(20, 24)
        Me.PictureBox4.TabIndex = 57
        Me.PictureBox4.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox1.Location = New System.Drawing.Point(888, 139)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(20, 24)
        Me.PictureBox1.TabIndex = 56
        Me.PictureBox1.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Location = New System.Drawing.Point(1408, 1)
        Me.PictureBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(33, 27)
        Me.PictureBox3.TabIndex = 3
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(1366, 1)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(33, 27)
        Me.PictureBox2.TabIndex = 2
        Me.PictureBox2.TabStop = False
        '
        'pbEmergency
        '
        Me.pbEmergency.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbEmergency.BackColor = System.Drawing.Color.Transparent
        Me.pbEmergency.BackgroundImage = CType(resources.GetObject("pbEmergency.BackgroundImage"), System.Drawing.Image)
        Me.pbEmergency.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pbEmergency.Location = New System.Drawing.Point(615, 96)
        Me.pbEmergency.Name = "pbEmergency"
        Me.pbEmergency.Size = New System.Drawing.Size(90, 41)
        Me.pbEmergency.TabIndex = 134
        Me.pbEmergency.TabStop = False
        '
        'speech
        '
        Me.speech.AllowDrop = True
        Me.speech.BackColor = System.Drawing.SystemColors.Control
        Me.speech.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.speech.Location = New System.Drawing.Point(0, 0)
        Me.speech.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.speech.Name = "speech"
        Me.speech.Size = New System.Drawing.Size(253, 104)
        Me.speech.TabIndex = 10
        Me.speech.Visible = False
        '
        'PictureBox12
        '
        Me.PictureBox12.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox12.BackColor = System.Drawing.Color.White
        Me.PictureBox12.BackgroundImage = CType(resources.GetObject("PictureBox12.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox12.Location = New System.Drawing.Point(940, 215)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(19, 18)
        Me.PictureBox12.TabIndex = 9
        Me.PictureBox12.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PictureBox9.BackColor = System.Drawing.Color.White
        Me.PictureBox9.BackgroundImage = CType(resources.GetObject("PictureBox9.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox9.Location = New System.Drawing.Point(0, 215)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(19, 18)
        Me.PictureBox9.TabIndex = 6
        Me.PictureBox9.TabStop = False
        '
        'wbBottom
        '
        Me.wbBottom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wbBottom.Location = New System.Drawing.Point(0, 0)
        Me.wbBottom.Margin = New System.Windows.Forms.Padding(0)
        Me.wbBottom.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wbBottom.Name = "wbBottom"
        Me.wbBottom.ScriptErrorsSuppressed = True
        Me.wbBottom.Size = New System.Drawing.Size(972, 236)
        Me.wbBottom.TabIndex = 0
        Me.wbBottom.Url = New System.Uri("Http://www.funwideweb.example/Release/L3A.html", System.UriKind.Absolute)
        '
        'TmrHideCaption
        '
        Me.TmrHideCaption.Interval = 200
        '
        'TmrLinesColor
        '
        Me.TmrLinesColor.Interval = 200
        '
        'WideOpen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.Orange
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(972, 733)
        Me.Controls.Add(Me.spGen)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "WideOpen"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Fun Wide Web!  Copyright / Trademark 2008-2015 BRAVIBEX."
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.spGen.Panel1.ResumeLayout(False)
        Me.spGen.Panel2.ResumeLayout(False)
        Me.spGen.ResumeLayout(False)
        Me.spUp.Panel1.ResumeLayout(False)
        Me.spUp.Panel2.ResumeLayout(False)
        Me.spUp.ResumeLayout(False)
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.spCenterBottom.Panel1.ResumeLayout(False)
        Me.spCenterBottom.Panel1.PerformLayout()
        Me.spCenterBottom.Panel2.ResumeLayout(False)
        Me.spCenterBottom.ResumeLayout(False)
        CType(Me.pbCookies, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbSonicBooster, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbTheFun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbFunWideWeb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbCalc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbVolMute, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.pbCenterFrog, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbSearch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbVolUp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbVolDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbMail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbOff, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbGes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbShop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbXiio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbMall, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbSports, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbSchool, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbMovies, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbSocial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbGames, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbTickets, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbMusic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbBottom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbRight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbLeft, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbShutBottom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbShutRight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbShutLeft, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbEmergency, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
