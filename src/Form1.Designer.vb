<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.tHide = New System.Windows.Forms.Timer(Me.components)
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.XylosTabControl1 = New Theme_Manager.XylosTabControl()
        Me.welcome = New System.Windows.Forms.TabPage()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.lbl_guid = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.XylosSeparator9 = New Theme_Manager.XylosSeparator()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.btn_changelog2 = New Theme_Manager.XylosButton()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.XylosSeparator8 = New Theme_Manager.XylosSeparator()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Seperator_themes = New System.Windows.Forms.TabPage()
        Me.XylosButton1 = New Theme_Manager.XylosButton()
        Me.XylosButton2 = New Theme_Manager.XylosButton()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.XylosSeparator7 = New Theme_Manager.XylosSeparator()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Themes = New System.Windows.Forms.TabPage()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.btn_copysource = New Theme_Manager.XylosButton()
        Me.btn_sourcecode = New Theme_Manager.XylosButton()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.XylosSeparator2 = New Theme_Manager.XylosSeparator()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Screenshot = New System.Windows.Forms.PictureBox()
        Me.base = New System.Windows.Forms.TabPage()
        Me.btn_generatebase = New Theme_Manager.XylosButton()
        Me.rbtn_newbase = New System.Windows.Forms.RadioButton()
        Me.rbtn_oldbase = New System.Windows.Forms.RadioButton()
        Me.FastColoredTextBox1 = New FastColoredTextBoxNS.FastColoredTextBox()
        Me.XylosSeparator1 = New Theme_Manager.XylosSeparator()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Seperator_more = New System.Windows.Forms.TabPage()
        Me.About = New System.Windows.Forms.TabPage()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.XylosSeparator6 = New Theme_Manager.XylosSeparator()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.XylosSeparator4 = New Theme_Manager.XylosSeparator()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.XylosTextBox1 = New Theme_Manager.XylosTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.XylosSeparator3 = New Theme_Manager.XylosSeparator()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.XylosSeparator5 = New Theme_Manager.XylosSeparator()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btn_changelog = New Theme_Manager.XylosButton()
        Me.version = New System.Windows.Forms.Label()
        Me.t_delay_copy = New System.Windows.Forms.Timer(Me.components)
        Me.XylosTabControl1.SuspendLayout()
        Me.welcome.SuspendLayout()
        Me.Seperator_themes.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Themes.SuspendLayout()
        CType(Me.Screenshot, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.base.SuspendLayout()
        CType(Me.FastColoredTextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.About.SuspendLayout()
        Me.SuspendLayout()
        '
        'tHide
        '
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "dashboard-xxl.png")
        Me.ImageList1.Images.SetKeyName(1, "icon_info.png")
        Me.ImageList1.Images.SetKeyName(2, "sharethis-xxl.png")
        Me.ImageList1.Images.SetKeyName(3, "text-bg-color-xxl.png")
        Me.ImageList1.Images.SetKeyName(4, "zahnrad-white-hi.png")
        '
        'XylosTabControl1
        '
        Me.XylosTabControl1.Alignment = System.Windows.Forms.TabAlignment.Left
        Me.XylosTabControl1.Controls.Add(Me.welcome)
        Me.XylosTabControl1.Controls.Add(Me.Seperator_themes)
        Me.XylosTabControl1.Controls.Add(Me.Themes)
        Me.XylosTabControl1.Controls.Add(Me.base)
        Me.XylosTabControl1.Controls.Add(Me.Seperator_more)
        Me.XylosTabControl1.Controls.Add(Me.About)
        Me.XylosTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XylosTabControl1.FirstHeaderBorder = False
        Me.XylosTabControl1.ImageList = Me.ImageList1
        Me.XylosTabControl1.ItemSize = New System.Drawing.Size(40, 180)
        Me.XylosTabControl1.Location = New System.Drawing.Point(0, 0)
        Me.XylosTabControl1.Multiline = True
        Me.XylosTabControl1.Name = "XylosTabControl1"
        Me.XylosTabControl1.SelectedIndex = 0
        Me.XylosTabControl1.Size = New System.Drawing.Size(655, 450)
        Me.XylosTabControl1.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.XylosTabControl1.TabIndex = 1
        '
        'welcome
        '
        Me.welcome.BackColor = System.Drawing.Color.White
        Me.welcome.Controls.Add(Me.Label21)
        Me.welcome.Controls.Add(Me.lbl_guid)
        Me.welcome.Controls.Add(Me.Label20)
        Me.welcome.Controls.Add(Me.Label19)
        Me.welcome.Controls.Add(Me.XylosSeparator9)
        Me.welcome.Controls.Add(Me.Label18)
        Me.welcome.Controls.Add(Me.btn_changelog2)
        Me.welcome.Controls.Add(Me.Label17)
        Me.welcome.Controls.Add(Me.Label16)
        Me.welcome.Controls.Add(Me.Label15)
        Me.welcome.Controls.Add(Me.Label14)
        Me.welcome.Controls.Add(Me.XylosSeparator8)
        Me.welcome.Controls.Add(Me.Label13)
        Me.welcome.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.welcome.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(142, Byte), Integer))
        Me.welcome.ImageIndex = 0
        Me.welcome.Location = New System.Drawing.Point(184, 4)
        Me.welcome.Name = "welcome"
        Me.welcome.Size = New System.Drawing.Size(467, 442)
        Me.welcome.TabIndex = 6
        Me.welcome.Text = "Welcome"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(110, 376)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(237, 21)
        Me.Label21.TabIndex = 26
        Me.Label21.Text = "THANKS FOR YOUR SUPPORT!"
        '
        'lbl_guid
        '
        Me.lbl_guid.AutoSize = True
        Me.lbl_guid.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.lbl_guid.Location = New System.Drawing.Point(76, 321)
        Me.lbl_guid.Name = "lbl_guid"
        Me.lbl_guid.Size = New System.Drawing.Size(59, 13)
        Me.lbl_guid.TabIndex = 25
        Me.lbl_guid.Text = "guid_here"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(6, 321)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(64, 13)
        Me.Label20.TabIndex = 23
        Me.Label20.Text = "Your GUID:"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.Label19.Location = New System.Drawing.Point(6, 241)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(299, 52)
        Me.Label19.TabIndex = 22
        Me.Label19.Text = "To support us and our application, share this application" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to your friends." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Everyone can make b" &
    "eautiful applications!"
        '
        'XylosSeparator9
        '
        Me.XylosSeparator9.Location = New System.Drawing.Point(4, 226)
        Me.XylosSeparator9.Name = "XylosSeparator9"
        Me.XylosSeparator9.Size = New System.Drawing.Size(441, 2)
        Me.XylosSeparator9.TabIndex = 21
        Me.XylosSeparator9.Text = "XylosSeparator9"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.Label18.Location = New System.Drawing.Point(5, 202)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(53, 21)
        Me.Label18.TabIndex = 20
        Me.Label18.Text = "Share."
        '
        'btn_changelog2
        '
        Me.btn_changelog2.EnabledCalc = True
        Me.btn_changelog2.Location = New System.Drawing.Point(9, 149)
        Me.btn_changelog2.Name = "btn_changelog2"
        Me.btn_changelog2.Size = New System.Drawing.Size(88, 30)
        Me.btn_changelog2.TabIndex = 19
        Me.btn_changelog2.Text = "Changelog"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.Label17.Location = New System.Drawing.Point(6, 133)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(330, 13)
        Me.Label17.TabIndex = 18
        Me.Label17.Text = "To view the changelog of every update, click the button below:"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label16.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(6, 103)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(195, 13)
        Me.Label16.TabIndex = 17
        Me.Label16.Text = "https://skins.example/support"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.Label15.Location = New System.Drawing.Point(6, 90)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(284, 13)
        Me.Label15.TabIndex = 11
        Me.Label15.Text = "If you need help, feel free and contact our support at:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.Label14.Location = New System.Drawing.Point(6, 54)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(286, 26)
        Me.Label14.TabIndex = 10
        Me.Label14.Text = "Welcome to Theme Manager v2. Nice to see you again!" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "We really ap" &
    "preciate that, that you are back." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'XylosSeparator8
        '
        Me.XylosSeparator8.Location = New System.Drawing.Point(4, 38)
        Me.XylosSeparator8.Name = "XylosSeparator8"
        Me.XylosSeparator8.Size = New System.Drawing.Size(441, 2)
        Me.XylosSeparator8.TabIndex = 9
        Me.XylosSeparator8.Text = "XylosSeparator8"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.Label13.Location = New System.Drawing.Point(5, 14)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(77, 21)
        Me.Label13.TabIndex = 8
        Me.Label13.Text = "Welcome."
        '
        'Seperator_themes
        '
        Me.Seperator_themes.BackColor = System.Drawing.Color.White
        Me.Seperator_themes.Controls.Add(Me.XylosButton1)
        Me.Seperator_themes.Controls.Add(Me.XylosButton2)
        Me.Seperator_themes.Controls.Add(Me.PictureBox1)
        Me.Seperator_themes.Controls.Add(Me.ListBox2)
        Me.Seperator_themes.Controls.Add(Me.XylosSeparator7)
        Me.Seperator_themes.Controls.Add(Me.Label12)
        Me.Seperator_themes.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Seperator_themes.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(142, Byte), Integer))
        Me.Seperator_themes.Location = New System.Drawing.Point(184, 4)
        Me.Seperator_themes.Name = "Seperator_themes"
        Me.Seperator_themes.Size = New System.Drawing.Size(467, 442)
        Me.Seperator_themes.TabIndex = 5
        Me.Seperator_themes.Tag = "Themes"
        Me.Seperator_themes.Text = "Themes & Theme Base"
        '
        'XylosButton1
        '
        Me.XylosButton1.EnabledCalc = True
        Me.XylosButton1.Location = New System.Drawing.Point(329, 317)
        Me.XylosButton1.Name = "XylosButton1"
        Me.XylosButton1.Size = New System.Drawing.Size(130, 46)
        Me.XylosButton1.TabIndex = 17
        Me.XylosButton1.Text = "Copy Sourcecode"
        '
        'XylosButton2
        '
        Me.XylosButton2.EnabledCalc = True
        Me.XylosButton2.Location = New System.Drawing.Point(179, 317)
        Me.XylosButton2.Name = "XylosButton2"
        Me.XylosButton2.Size = New System.Drawing.Size(140, 46)
        Me.XylosButton2.TabIndex = 16
        Me.XylosButton2.Text = "Watch Sourcecode"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(179, 46)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(276, 259)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 15
        Me.PictureBox1.TabStop = False
        '
        'ListBox2
        '
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.ItemHeight = 15
        Me.ListBox2.Items.AddRange(New Object() {"Adobe", "Advantium", "Aevion", "Anom", "Aresio", "AVG", "BasicCode", "BetaBlue", "Beyond", "BitDefender", "Black_V1", "Black_V2", "Bloody", "CarbonFiber", "Carbonite", "Chrome", "Classic", "CocaCola", "CryEngine", "DarkMatter", "Deimos", "Destiny", "Deumos", "Doom", "Drone", "DynamUI", "E", "Earn", "Effectual", "EightBall", "Electric", "Electrified", "Elegant", "Elementary", "FacebookGDI", "FlatUI", "Frog", "FrostByte", "Fusion", "GameBooster", "Genesis", "Ghost_V1", "Ghost_V2", "Gray_Blue", "Hacker", "Heaven", "HF", "Hura_Dark", "Hura_Light", "Hurrycan", "Infölux", "Lught", "LogIn GDI+", "MetroDisk", "NetSeal", "Origin", "Origin GDI+", "Perplex", "Phsphene", "Piano", "Positron", "Pv", "Reactor", "Recon", "Recuperare", "Redemption", "Rockstar", "Sasi", "Secure", "Sharp", "Simpla", "SkyDark", "Skype", "SLC", "Steam", "Studio", "Subspace", "Sweet", "Teamviewer", "Tennis", "TheEmpire", "Thirteen", "Tlf", "Twitch", "Ubuntu", "Uclear", "UPlay", "Valley", "VI", "Vibe", "VisualStudio", "Vitality", "Vizual", "WhiteUI", "Xbox", "XtremeInc", "YouTube GDI", "Alpha", "Avast", "Inj3ct0r", "NYX", "V", "Azenis", "Bonfire", "Exotic", "Future", "Basic", "Calvv", "Excision", "Green", "Paladin", "Storm", "Vs"})
        Me.ListBox2.Location = New System.Drawing.Point(11, 46)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(162, 379)
        Me.ListBox2.TabIndex = 14
        '
        'XylosSeparator7
        '
        Me.XylosSeparator7.Location = New System.Drawing.Point(6, 38)
        Me.XylosSeparator7.Name = "XylosSeparator7"
        Me.XylosSeparator7.Size = New System.Drawing.Size(441, 2)
        Me.XylosSeparator7.TabIndex = 13
        Me.XylosSeparator7.Text = "XylosSeparator7"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.Label12.Location = New System.Drawing.Point(7, 14)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(67, 21)
        Me.Label12.TabIndex = 12
        Me.Label12.Text = "Themes."
        '
        'Themes
        '
        Me.Themes.BackColor = System.Drawing.Color.White
        Me.Themes.Controls.Add(Me.Label23)
        Me.Themes.Controls.Add(Me.btn_copysource)
        Me.Themes.Controls.Add(Me.btn_sourcecode)
        Me.Themes.Controls.Add(Me.ListBox1)
        Me.Themes.Controls.Add(Me.XylosSeparator2)
        Me.Themes.Controls.Add(Me.Label3)
        Me.Themes.Controls.Add(Me.Label22)
        Me.Themes.Controls.Add(Me.Screenshot)
        Me.Themes.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Themes.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(142, Byte), Integer))
        Me.Themes.ImageIndex = 3
        Me.Themes.Location = New System.Drawing.Point(184, 4)
        Me.Themes.Name = "Themes"
        Me.Themes.Size = New System.Drawing.Size(467, 442)
        Me.Themes.TabIndex = 2
        Me.Themes.Text = "Themes"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Lime
        Me.Label23.Location = New System.Drawing.Point(397, 395)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(44, 13)
        Me.Label23.TabIndex = 13
        Me.Label23.Text = "Copied"
        Me.Label23.Visible = False
        '
        'btn_copysource
        '
        Me.btn_copysource.BackColor = System.Drawing.Color.White
        Me.btn_copysource.EnabledCalc = True
        Me.btn_copysource.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(142, Byte), Integer))
        Me.btn_copysource.Location = New System.Drawing.Point(251, 376)
        Me.btn_copysource.Name = "btn_copysource"
        Me.btn_copysource.Size = New System.Drawing.Size(140, 46)
        Me.btn_copysource.TabIndex = 11
        Me.btn_copysource.Text = "Copy Sourcecode"
        '
        'btn_sourcecode
        '
        Me.btn_sourcecode.EnabledCalc = True
        Me.btn_sourcecode.Location = New System.Drawing.Point(251, 324)
        Me.btn_sourcecode.Name = "btn_sourcecode"
        Me.btn_sourcecode.Size = New System.Drawing.Size(140, 46)
        Me.btn_sourcecode.TabIndex = 10
        Me.btn_sourcecode.Text = "Watch Sourcecode"
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 15
        Me.ListBox1.Items.AddRange(New Object() {"Adobe", "Advantium", "Aevion", "Anom", "Aresio", "AVG", "BasicCode", "BetaBlue", "Beyond", "BitDefender", "Black_V1", "Black_V2", "Bloody", "CarbonFiber", "Carbonite", "Chrome", "Classic", "CocaCola", "CryEngine", "DarkMatter", "Deimos", "Destiny", "Deumos", "Doom", "Drone", "DynamUI", "E", "Earn", "Effectual", "EightBall", "Electric", "Electrified", "Elegant", "Elementary", "FacebookGDI", "FlatUI", "Frog", "FrostByte", "Fusion", "GameBooster", "Genesis", "Ghost_V1", "Ghost_V2", "Gray_Blue", "Hacker", "Heaven", "HF", "Hura_Dark", "Hura_Light", "Hurrycan", "Infölux", "Lught", "LogIn GDI+", "MetroDisk", "NetSeal", "Origin", "Origin GDI+", "Perplex", "Phsphene", "Piano", "Positron", "Pv", "Reactor", "Recon", "Recuperare", "Redemption", "Rockstar", "Sasi", "Secure", "Sharp", "Simpla", "SkyDark", "Skype", "SLC", "Steam", "Studio", "Subspace", "Sweet", "Teamviewer", "Tennis", "TheEmpire", "Thirteen", "Tlf", "Twitch", "Ubuntu", "Uclear", "UPlay", "Valley", "VI", "Vibe", "VisualStudio", "Vitality", "Vizual", "WhiteUI", "Xbox", "XtremeInc", "YouTube GDI", "Alpha", "Avast", "Inj3ct0r", "NYX", "V", "Azenis", "Bonfire", "Exotic", "Future", "Basic", "Calvv", "Excision", "Green", "Paladin", "Storm", "Vs"})
        Me.ListBox1.Location = New System.Drawing.Point(11, 46)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(162, 379)
        Me.ListBox1.TabIndex = 8
        '
        'XylosSeparator2
        '
        Me.XylosSeparator2.Location = New System.Drawing.Point(6, 38)
        Me.XylosSeparator2.Name = "XylosSeparator2"
        Me.XylosSeparator2.Size = New System.Drawing.Size(441, 2)
        Me.XylosSeparator2.TabIndex = 7
        Me.XylosSeparator2.Text = "XylosSeparator2"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.Label3.Location = New System.Drawing.Point(7, 14)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(67, 21)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Themes."
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(176, 20)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(64, 13)
        Me.Label22.TabIndex = 12
        Me.Label22.Text = "Screenshot"
        '
        'Screenshot
        '
        Me.Screenshot.Location = New System.Drawing.Point(179, 46)
        Me.Screenshot.Name = "Screenshot"
        Me.Screenshot.Size = New System.Drawing.Size(276, 259)
        Me.Screenshot.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Screenshot.TabIndex = 9
        Me.Screenshot.TabStop = False
        '
        'base
        '
        Me.base.BackColor = System.Drawing.Color.White
        Me.base.Controls.Add(Me.btn_generatebase)
        Me.base.Controls.Add(Me.rbtn_newbase)
        Me.base.Controls.Add(Me.rbtn_oldbase)
        Me.base.Controls.Add(Me.FastColoredTextBox1)
        Me.base.Controls.Add(Me.XylosSeparator1)
        Me.base.Controls.Add(Me.Label4)
        Me.base.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.base.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(142, Byte), Integer))
        Me.base.ImageIndex = 4
        Me.base.Location = New System.Drawing.Point(184, 4)
        Me.base.Name = "base"
        Me.base.Size = New System.Drawing.Size(467, 442)
        Me.base.TabIndex = 3
        Me.base.Text = "Theme Bases"
        '
        'btn_generatebase
        '
        Me.btn_generatebase.EnabledCalc = True
        Me.btn_generatebase.Location = New System.Drawing.Point(313, 99)
        Me.btn_generatebase.Name = "btn_generatebase"
        Me.btn_generatebase.Size = New System.Drawing.Size(132, 31)
        Me.btn_generatebase.TabIndex = 11
        Me.btn_generatebase.Text = "Generate Base"
        '
        'rbtn_newbase
        '
        Me.rbtn_newbase.AutoSize = True
        Me.rbtn_newbase.Location = New System.Drawing.Point(13, 106)
        Me.rbtn_newbase.Name = "rbtn_newbase"
        Me.rbtn_newbase.Size = New System.Drawing.Size(116, 19)
        Me.rbtn_newbase.TabIndex = 10
        Me.rbtn_newbase.TabStop = True
        Me.rbtn_newbase.Text = "Theme Base 1.5.4"
        Me.rbtn_newbase.UseVisualStyleBackColor = True
        '
        'rbtn_oldbase
        '
        Me.rbtn_oldbase.AutoSize = True
        Me.rbtn_oldbase.Location = New System.Drawing.Point(13, 81)
        Me.rbtn_oldbase.Name = "rbtn_oldbase"
        Me.rbtn_oldbase.Size = New System.Drawing.Size(116, 19)
        Me.rbtn_oldbase.TabIndex = 9
        Me.rbtn_oldbase.TabStop = True
        Me.rbtn_oldbase.Text = "Theme Base 1.5.3"
        Me.rbtn_oldbase.UseVisualStyleBackColor = True
        '
        'FastColoredTextBox1
        '
        Me.FastColoredTextBox1.AutoCompleteBracketsList = New Char() {Global.Microsoft.VisualBasic.ChrW(40), Global.Microsoft.VisualBasic.ChrW(41), Global.Microsoft.VisualBasic.ChrW(123), Global.Microsoft.VisualBasic.ChrW(125), Global.Microsoft.VisualBasic.ChrW(91), Global.Microsoft.VisualBasic.ChrW(93), Global.Microsoft.VisualBasic.ChrW(34), Global.Microsoft.VisualBasic.ChrW(34), Global.Microsoft.VisualBasic.ChrW(39), Global.Microsoft.VisualBasic.ChrW(39)}
        Me.FastColoredTextBox1.AutoIndentCharsPatterns = "" & Global.Microsoft.VisualBasic.ChrW(10) & "^\s*[\w\.\(\)]+\s*(?<range>=)\s*(?<range>.+)" & Global.Microsoft.VisualBasic.ChrW(10)
        Me.FastColoredTextBox1.AutoScrollMinSize = New System.Drawing.Size(221, 12)
        Me.FastColoredTextBox1.BackBrush = Nothing
        Me.FastColoredTextBox1.CharHeight = 12
        Me.FastColoredTextBox1.CharWidth = 7
        Me.FastColoredTextBox1.CommentPrefix = "'"
        Me.FastColoredTextBox1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.FastColoredTextBox1.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.FastColoredTextBox1.Font = New System.Drawing.Font("Courier New", 8.25!)
        Me.FastColoredTextBox1.IsReplaceMode = False
        Me.FastColoredTextBox1.Language = FastColoredTextBoxNS.Language.VB
        Me.FastColoredTextBox1.LeftBracket = Global.Microsoft.VisualBasic.ChrW(40)
        Me.FastColoredTextBox1.Location = New System.Drawing.Point(1, 136)
        Me.FastColoredTextBox1.Name = "FastColoredTextBox1"
        Me.FastColoredTextBox1.Paddings = New System.Windows.Forms.Padding(0)
        Me.FastColoredTextBox1.RightBracket = Global.Microsoft.VisualBasic.ChrW(41)
        Me.FastColoredTextBox1.SelectionColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.FastColoredTextBox1.ServiceColors = CType(resources.GetObject("FastColoredTextBox1.ServiceColors"), FastColoredTextBoxNS.ServiceColors)
        Me.FastColoredTextBox1.Size = New System.Drawing.Size(464, 303)
        Me.FastColoredTextBox1.TabIndex = 8
        Me.FastColoredTextBox1.Text = "'Please select a Theme Base."
        Me.FastColoredTextBox1.Zoom = 100
        '
        'XylosSeparator1
        '
        Me.XylosSeparator1.Location = New System.Drawing.Point(4, 38)
        Me.XylosSeparator1.Name = "XylosSeparator1"
        Me.XylosSeparator1.Size = New System.Drawing.Size(441, 2)
        Me.XylosSeparator1.TabIndex = 7
        Me.XylosSeparator1.Text = "XylosSeparator1"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.Label4.Location = New System.Drawing.Point(7, 14)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(103, 21)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Theme Bases."
        '
        'Seperator_more
        '
        Me.Seperator_more.BackColor = System.Drawing.Color.White
        Me.Seperator_more.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Seperator_more.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(142, Byte), Integer))
        Me.Seperator_more.Location = New System.Drawing.Point(184, 4)
        Me.Seperator_more.Name = "Seperator_more"
        Me.Seperator_more.Size = New System.Drawing.Size(467, 442)
        Me.Seperator_more.TabIndex = 4
        Me.Seperator_more.Tag = "more"
        Me.Seperator_more.Text = "More"
        '
        'About
        '
        Me.About.BackColor = System.Drawing.Color.White
        Me.About.Controls.Add(Me.Label11)
        Me.About.Controls.Add(Me.XylosSeparator6)
        Me.About.Controls.Add(Me.Label10)
        Me.About.Controls.Add(Me.Label9)
        Me.About.Controls.Add(Me.XylosSeparator4)
        Me.About.Controls.Add(Me.Label8)
        Me.About.Controls.Add(Me.Label7)
        Me.About.Controls.Add(Me.XylosTextBox1)
        Me.About.Controls.Add(Me.Label5)
        Me.About.Controls.Add(Me.XylosSeparator3)
        Me.About.Controls.Add(Me.Label1)
        Me.About.Controls.Add(Me.XylosSeparator5)
        Me.About.Controls.Add(Me.Label6)
        Me.About.Controls.Add(Me.Label2)
        Me.About.Controls.Add(Me.btn_changelog)
        Me.About.Controls.Add(Me.version)
        Me.About.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.About.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(142, Byte), Integer))
        Me.About.ImageIndex = 1
        Me.About.Location = New System.Drawing.Point(184, 4)
        Me.About.Name = "About"
        Me.About.Padding = New System.Windows.Forms.Padding(3)
        Me.About.Size = New System.Drawing.Size(467, 442)
        Me.About.TabIndex = 1
        Me.About.Text = "About"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(9, 385)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(195, 13)
        Me.Label11.TabIndex = 16
        Me.Label11.Text = "https://skins.example/support"
        '
        'XylosSeparator6
        '
        Me.XylosSeparator6.Location = New System.Drawing.Point(5, 277)
        Me.XylosSeparator6.Name = "XylosSeparator6"
        Me.XylosSeparator6.Size = New System.Drawing.Size(436, 2)
        Me.XylosSeparator6.TabIndex = 15
        Me.XylosSeparator6.Text = "XylosSeparator6"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.Label10.Location = New System.Drawing.Point(8, 294)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(238, 91)
        Me.Label10.TabIndex = 14
        Me.Label10.Text = "Application got inspired by the old version." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "I didn't make any the" &
    "me." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Copyright © by the creators!" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- - -" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "For support, feel free and open a ticket here:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.Label9.Location = New System.Drawing.Point(95, 212)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(62, 13)
        Me.Label9.TabIndex = 13
        Me.Label9.Text = "SSL + MD5"
        '
        'XylosSeparator4
        '
        Me.XylosSeparator4.Location = New System.Drawing.Point(5, 240)
        Me.XylosSeparator4.Name = "XylosSeparator4"
        Me.XylosSeparator4.Size = New System.Drawing.Size(436, 2)
        Me.XylosSeparator4.TabIndex = 12
        Me.XylosSeparator4.Text = "XylosSeparator4"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.Label8.Location = New System.Drawing.Point(8, 253)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(50, 21)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "More."
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(8, 212)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(66, 13)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "Encryption:"
        '
        'XylosTextBox1
        '
        Me.XylosTextBox1.EnabledCalc = True
        Me.XylosTextBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.XylosTextBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(142, Byte), Integer))
        Me.XylosTextBox1.Location = New System.Drawing.Point(98, 166)
        Me.XylosTextBox1.MaxLength = 32767
        Me.XylosTextBox1.MultiLine = False
        Me.XylosTextBox1.Name = "XylosTextBox1"
        Me.XylosTextBox1.ReadOnly = False
        Me.XylosTextBox1.Size = New System.Drawing.Size(262, 29)
        Me.XylosTextBox1.TabIndex = 9
        Me.XylosTextBox1.Text = "https://skins.example/direct/download"
        Me.XylosTextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.XylosTextBox1.UseSystemPasswordChar = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(8, 172)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(86, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Update Source:"
        '
        'XylosSeparator3
        '
        Me.XylosSeparator3.Location = New System.Drawing.Point(5, 147)
        Me.XylosSeparator3.Name = "XylosSeparator3"
        Me.XylosSeparator3.Size = New System.Drawing.Size(436, 2)
        Me.XylosSeparator3.TabIndex = 7
        Me.XylosSeparator3.Text = "XylosSeparator3"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.Label1.Location = New System.Drawing.Point(6, 54)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(339, 78)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'XylosSeparator5
        '
        Me.XylosSeparator5.Location = New System.Drawing.Point(5, 38)
        Me.XylosSeparator5.Name = "XylosSeparator5"
        Me.XylosSeparator5.Size = New System.Drawing.Size(441, 2)
        Me.XylosSeparator5.TabIndex = 5
        Me.XylosSeparator5.Text = "XylosSeparator5"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.Label6.Location = New System.Drawing.Point(7, 14)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(55, 21)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "About."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(265, 412)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 15)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Version:"
        '
        'btn_changelog
        '
        Me.btn_changelog.EnabledCalc = True
        Me.btn_changelog.Location = New System.Drawing.Point(359, 404)
        Me.btn_changelog.Name = "btn_changelog"
        Me.btn_changelog.Size = New System.Drawing.Size(88, 30)
        Me.btn_changelog.TabIndex = 2
        Me.btn_changelog.Text = "Changelog"
        '
        'version
        '
        Me.version.AutoSize = True
        Me.version.Location = New System.Drawing.Point(318, 412)
        Me.version.Name = "version"
        Me.version.Size = New System.Drawing.Size(31, 15)
        Me.version.TabIndex = 1
        Me.version.Text = "2.0.2"
        '
        't_delay_copy
        '
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(655, 450)
        Me.Controls.Add(Me.XylosTabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Main Form » Theme Manager | © skins.example"
        Me.XylosTabControl1.ResumeLayout(False)
        Me.welcome.ResumeLayout(False)
        Me.welcome.PerformLayout()
        Me.Seperator_themes.ResumeLayout(False)
        Me.Seperator_themes.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Themes.ResumeLayout(False)
        Me.Themes.PerformLayout()
        CType(Me.Screenshot, System.ComponentModel.ISupportInitialize).EndInit()
        Me.base.ResumeLayout(False)
        Me.base.PerformLayout()
        CType(Me.FastColoredTextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.About.ResumeLayout(False)
        Me.About.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents tHide As Timer
    Friend WithEvents XylosTabControl1 As XylosTabControl
    Friend WithEvents Seperator_themes As TabPage
    Friend WithEvents Themes As TabPage
    Friend WithEvents base As TabPage
    Friend WithEvents Seperator_more As TabPage
    Friend WithEvents About As TabPage
    Friend WithEvents version As Label
    Friend WithEvents ImageList1 As ImageList
    Friend WithEvents Label2 As Label
    Friend WithEvents btn_changelog As XylosButton
    Friend WithEvents XylosSeparator5 As XylosSeparator
    Friend WithEvents Label6 As Label
    Friend WithEvents XylosSeparator2 As XylosSeparator
    Friend WithEvents Label3 As Label
    Friend WithEvents XylosSeparator1 As XylosSeparator
    Friend WithEvents Label4 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents XylosSeparator6 As XylosSeparator
    Friend WithEvents Label10 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents XylosSeparator4 As XylosSeparator
    Friend WithEvents Label8 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents XylosTextBox1 As XylosTextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents XylosSeparator3 As XylosSeparator
    Friend WithEvents Label1 As Label
    Friend WithEvents btn_copysource As XylosButton
    Friend WithEvents btn_sourcecode As XylosButton
    Friend WithEvents Screenshot As PictureBox
    Friend WithEvents ListBox1 As ListBox
    Friend WithEvents XylosButton1 As XylosButton
    Friend WithEvents XylosButton2 As XylosButton
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents ListBox2 As ListBox
    Friend WithEvents XylosSeparator7 As XylosSeparator
    Friend WithEvents Label12 As Label
    Friend WithEvents welcome As TabPage
    Friend WithEvents btn_generatebase As XylosButton
    Friend WithEvents rbtn_newbase As RadioButton
    Friend WithEvents rbtn_oldbase As RadioButton
    Friend WithEvents FastColoredTextBox1 As FastColoredTextBoxNS.FastColoredTextBox
    Friend WithEvents XylosSeparator8 As XylosSeparator
    Friend WithEvents Label13 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents btn_changelog2 As XylosButton
    Friend WithEvents Label17 As Label
    Friend WithEvents lbl_guid As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents XylosSeparator9 As XylosSeparator
    Friend WithEvents Label18 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents t_delay_copy As Timer
End Class
