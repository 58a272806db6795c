<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.LatestPanel = New System.Windows.Forms.Panel()
        Me.latest_icon = New System.Windows.Forms.PictureBox()
        Me.favourites = New System.Windows.Forms.Panel()
        Me.favlist = New System.Windows.Forms.ListBox()
        Me.nofav = New System.Windows.Forms.Label()
        Me.PStop5 = New System.Windows.Forms.PictureBox()
        Me.Twitter = New System.Windows.Forms.PictureBox()
        Me.Settings = New System.Windows.Forms.PictureBox()
        Me.where = New System.Windows.Forms.Label()
        Me.Rock = New System.Windows.Forms.PictureBox()
        Me.Top40 = New System.Windows.Forms.PictureBox()
        Me.ClassicRock = New System.Windows.Forms.PictureBox()
        Me.Era = New System.Windows.Forms.PictureBox()
        Me.Comedy = New System.Windows.Forms.PictureBox()
        Me.Videos = New System.Windows.Forms.PictureBox()
        Me.Settings_Popout = New System.Windows.Forms.Panel()
        Me.Settings_About = New System.Windows.Forms.PictureBox()
        Me.RockStations = New System.Windows.Forms.Panel()
        Me.Anfield = New System.Windows.Forms.PictureBox()
        Me.PlanetRock = New System.Windows.Forms.PictureBox()
        Me.Blitz = New System.Windows.Forms.PictureBox()
        Me.Rock1045 = New System.Windows.Forms.PictureBox()
        Me.TheArrow = New System.Windows.Forms.PictureBox()
        Me.AbsoluteRadio = New System.Windows.Forms.PictureBox()
        Me.playpanel = New System.Windows.Forms.Panel()
        Me.stationlabel = New System.Windows.Forms.Label()
        Me.Play = New System.Windows.Forms.PictureBox()
        Me.AxWindowsMediaPlayer1 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.statustimer = New System.Windows.Forms.Timer(Me.components)
        Me.Home = New System.Windows.Forms.PictureBox()
        Me.top40stations = New System.Windows.Forms.Panel()
        Me.heart = New System.Windows.Forms.PictureBox()
        Me.thehits = New System.Windows.Forms.PictureBox()
        Me.capitallondon = New System.Windows.Forms.PictureBox()
        Me.capitalscotland = New System.Windows.Forms.PictureBox()
        Me.realradio = New System.Windows.Forms.PictureBox()
        Me.smashhits = New System.Windows.Forms.PictureBox()
        Me.classicrockstations = New System.Windows.Forms.Panel()
        Me.classicrockradio = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.planetrockradio = New System.Windows.Forms.PictureBox()
        Me.radiocaroline = New System.Windows.Forms.PictureBox()
        Me.realxs = New System.Windows.Forms.PictureBox()
        Me.absoluteclassicrock = New System.Windows.Forms.PictureBox()
        Me.erastations = New System.Windows.Forms.Panel()
        Me.absolute60 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.absolute70 = New System.Windows.Forms.PictureBox()
        Me.absolute80 = New System.Windows.Forms.PictureBox()
        Me.absolute90 = New System.Windows.Forms.PictureBox()
        Me.absolute00 = New System.Windows.Forms.PictureBox()
        Me.comedystations = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.comedy181 = New System.Windows.Forms.PictureBox()
        Me.rokus = New System.Windows.Forms.PictureBox()
        Me.rokbritish = New System.Windows.Forms.PictureBox()
        Me.radio4ex = New System.Windows.Forms.PictureBox()
        Me.videostations = New System.Windows.Forms.Panel()
        Me.falconx = New System.Windows.Forms.PictureBox()
        Me.prydectop5 = New System.Windows.Forms.PictureBox()
        Me.LatestPanel.SuspendLayout()
        CType(Me.latest_icon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.favourites.SuspendLayout()
        CType(Me.PStop5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Twitter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Settings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rock, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Top40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClassicRock, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Era, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Comedy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Videos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Settings_Popout.SuspendLayout()
        CType(Me.Settings_About, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RockStations.SuspendLayout()
        CType(Me.Anfield, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlanetRock, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Blitz, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rock1045, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TheArrow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AbsoluteRadio, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.playpanel.SuspendLayout()
        CType(Me.Play, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Home, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.top40stations.SuspendLayout()
        CType(Me.heart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.thehits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.capitallondon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.capitalscotland, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.realradio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.smashhits, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.classicrockstations.SuspendLayout()
        CType(Me.classicrockradio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.planetrockradio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radiocaroline, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.realxs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.absoluteclassicrock, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.erastations.SuspendLayout()
        CType(Me.absolute60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.absolute70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.absolute80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.absolute90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.absolute00, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.comedystations.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.comedy181, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rokus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rokbritish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radio4ex, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.videostations.SuspendLayout()
        CType(Me.falconx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.prydectop5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LatestPanel
        '
        Me.LatestPanel.BackColor = System.Drawing.Color.Transparent
        Me.LatestPanel.BackgroundImage = Global.Radio_Player_v2.My.Resources.Resources.Latest
        Me.LatestPanel.Controls.Add(Me.latest_icon)
        Me.LatestPanel.Location = New System.Drawing.Point(12, 115)
        Me.LatestPanel.Name = "LatestPanel"
        Me.LatestPanel.Size = New System.Drawing.Size(204, 412)
        Me.LatestPanel.TabIndex = 0
        '
        'latest_icon
        '
        Me.latest_icon.Image = Global.Radio_Player_v2.My.Resources.Resources.Latest_icon
        Me.latest_icon.Location = New System.Drawing.Point(60, 55)
        Me.latest_icon.Name = "latest_icon"
        Me.latest_icon.Size = New System.Drawing.Size(81, 79)
        Me.latest_icon.TabIndex = 0
        Me.latest_icon.TabStop = False
        '
        'favourites
        '
        Me.favourites.BackColor = System.Drawing.Color.Transparent
        Me.favourites.BackgroundImage = Global.Radio_Player_v2.My.Resources.Resources.Favourites
        Me.favourites.Controls.Add(Me.favlist)
        Me.favourites.Controls.Add(Me.nofav)
        Me.favourites.Location = New System.Drawing.Point(225, 103)
        Me.favourites.Name = "favourites"
        Me.favourites.Size = New System.Drawing.Size(308, 136)
        Me.favourites.TabIndex = 1
        '
        'favlist
        '
        Me.favlist.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.favlist.FormattingEnabled = True
        Me.favlist.ItemHeight = 18
        Me.favlist.Location = New System.Drawing.Point(102, 14)
        Me.favlist.Name = "favlist"
        Me.favlist.Size = New System.Drawing.Size(190, 94)
        Me.favlist.TabIndex = 1
        Me.favlist.Visible = False
        '
        'nofav
        '
        Me.nofav.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nofav.ForeColor = System.Drawing.Color.White
        Me.nofav.Location = New System.Drawing.Point(100, 14)
        Me.nofav.Name = "nofav"
        Me.nofav.Size = New System.Drawing.Size(195, 104)
        Me.nofav.TabIndex = 0
        Me.nofav.Text = "You do not currently have any favourites added; favourite a station to see it her" & _
            "e" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.nofav.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PStop5
        '
        Me.PStop5.Image = Global.Radio_Player_v2.My.Resources.Resources.PStop5
        Me.PStop5.Location = New System.Drawing.Point(210, 238)
        Me.PStop5.Name = "PStop5"
        Me.PStop5.Size = New System.Drawing.Size(338, 165)
        Me.PStop5.TabIndex = 2
        Me.PStop5.TabStop = False
        '
        'Twitter
        '
        Me.Twitter.BackColor = System.Drawing.Color.Transparent
        Me.Twitter.Image = Global.Radio_Player_v2.My.Resources.Resources.Twitter
        Me.Twitter.Location = New System.Drawing.Point(214, 396)
        Me.Twitter.Name = "Twitter"
        Me.Twitter.Size = New System.Drawing.Size(137, 130)
        Me.Twitter.TabIndex = 3
        Me.Twitter.TabStop = False
        '
        'Settings
        '
        Me.Settings.BackColor = System.Drawing.Color.Transparent
        Me.Settings.Image = Global.Radio_Player_v2.My.Resources.Resources.Settings
        Me.Settings.Location = New System.Drawing.Point(347, 399)
        Me.Settings.Name = "Settings"
        Me.Settings.Size = New System.Drawing.Size(197, 127)
        Me.Settings.TabIndex = 6
        Me.Settings.TabStop = False
        '
        'where
        '
        Me.where.BackColor = System.Drawing.Color.Transparent
        Me.where.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.where.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.where.Location = New System.Drawing.Point(539, 110)
        Me.where.Name = "where"
        Me.where.Size = New System.Drawing.Size(249, 33)
        Me.where.TabIndex = 7
        Me.where.Text = "Home"
        Me.where.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Rock
        '
        Me.Rock.BackColor = System.Drawing.Color.Transparent
        Me.Rock.Image = Global.Radio_Player_v2.My.Resources.Resources.Rock
        Me.Rock.Location = New System.Drawing.Point(546, 146)
        Me.Rock.Name = "Rock"
        Me.Rock.Size = New System.Drawing.Size(120, 122)
        Me.Rock.TabIndex = 8
        Me.Rock.TabStop = False
        '
        'Top40
        '
        Me.Top40.BackColor = System.Drawing.Color.Transparent
        Me.Top40.Image = Global.Radio_Player_v2.My.Resources.Resources.Top40
        Me.Top40.Location = New System.Drawing.Point(673, 146)
        Me.Top40.Name = "Top40"
        Me.Top40.Size = New System.Drawing.Size(121, 121)
        Me.Top40.TabIndex = 9
        Me.Top40.TabStop = False
        '
        'ClassicRock
        '
        Me.ClassicRock.BackColor = System.Drawing.Color.Transparent
        Me.ClassicRock.Image = Global.Radio_Player_v2.My.Resources.Resources.ClassicRock
        Me.ClassicRock.Location = New System.Drawing.Point(546, 273)
        Me.ClassicRock.Name = "ClassicRock"
        Me.ClassicRock.Size = New System.Drawing.Size(121, 121)
        Me.ClassicRock.TabIndex = 10
        Me.ClassicRock.TabStop = False
        '
        'Era
        '
        Me.Era.BackColor = System.Drawing.Color.Transparent
        Me.Era.Image = Global.Radio_Player_v2.My.Resources.Resources.Era
        Me.Era.Location = New System.Drawing.Point(673, 273)
        Me.Era.Name = "Era"
        Me.Era.Size = New System.Drawing.Size(121, 121)
        Me.Era.TabIndex = 11
        Me.Era.TabStop = False
        '
        'Comedy
        '
        Me.Comedy.BackColor = System.Drawing.Color.Transparent
        Me.Comedy.Image = CType(resources.GetObject("Comedy.Image"), System.Drawing.Image)
        Me.Comedy.Location = New System.Drawing.Point(546, 400)
        Me.Comedy.Name = "Comedy"
        Me.Comedy.Size = New System.Drawing.Size(121, 121)
        Me.Comedy.TabIndex = 12
        Me.Comedy.TabStop = False
        '
        'Videos
        '
        Me.Videos.BackColor = System.Drawing.Color.Transparent
        Me.Videos.Image = Global.Radio_Player_v2.My.Resources.Resources.Videos
        Me.Videos.Location = New System.Drawing.Point(673, 400)
        Me.Videos.Name = "Videos"
        Me.Videos.Size = New System.Drawing.Size(121, 121)
        Me.Videos.TabIndex = 13
        Me.Videos.TabStop = False
        '
        'Settings_Popout
        '
        Me.Settings_Popout.BackColor = System.Drawing.Color.Transparent
        Me.Settings_Popout.BackgroundImage = Global.Radio_Player_v2.My.Resources.Resources.Settings_Popout
        Me.Settings_Popout.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Settings_Popout.Controls.Add(Me.Settings_About)
        Me.Settings_Popout.Location = New System.Drawing.Point(544, 298)
        Me.Settings_Popout.Name = "Settings_Popout"
        Me.Settings_Popout.Size = New System.Drawing.Size(210, 226)
        Me.Settings_Popout.TabIndex = 14
        Me.Settings_Popout.Visible = False
        '
        'Settings_About
        '
        Me.Settings_About.Image = Global.Radio_Player_v2.My.Resources.Resources.About
        Me.Settings_About.Location = New System.Drawing.Point(17, 172)
        Me.Settings_About.Name = "Settings_About"
        Me.Settings_About.Size = New System.Drawing.Size(189, 50)
        Me.Settings_About.TabIndex = 0
        Me.Settings_About.TabStop = False
        '
        'RockStations
        '
        Me.RockStations.BackColor = System.Drawing.Color.Transparent
        Me.RockStations.Controls.Add(Me.Anfield)
        Me.RockStations.Controls.Add(Me.PlanetRock)
        Me.RockStations.Controls.Add(Me.Blitz)
        Me.RockStations.Controls.Add(Me.Rock1045)
        Me.RockStations.Controls.Add(Me.TheArrow)
        Me.RockStations.Controls.Add(Me.AbsoluteRadio)
        Me.RockStations.Location = New System.Drawing.Point(3, 110)
        Me.RockStations.Name = "RockStations"
        Me.RockStations.Size = New System.Drawing.Size(537, 443)
        Me.RockStations.TabIndex = 15
        Me.RockStations.Visible = False
        '
        'Anfield
        '
        Me.Anfield.Image = Global.Radio_Player_v2.My.Resources.Resources.Anfield
        Me.Anfield.Location = New System.Drawing.Point(5, 295)
        Me.Anfield.Name = "Anfield"
        Me.Anfield.Size = New System.Drawing.Size(263, 140)
        Me.Anfield.TabIndex = 5
        Me.Anfield.TabStop = False
        '
        'PlanetRock
        '
        Me.PlanetRock.Image = Global.Radio_Player_v2.My.Resources.Resources.PlanetRock
        Me.PlanetRock.Location = New System.Drawing.Point(273, 295)
        Me.PlanetRock.Name = "PlanetRock"
        Me.PlanetRock.Size = New System.Drawing.Size(263, 140)
        Me.PlanetRock.TabIndex = 4
        Me.PlanetRock.TabStop = False
        '
        'Blitz
        '
        Me.Blitz.Image = Global.Radio_Player_v2.My.Resources.Resources.Blitz
        Me.Blitz.Location = New System.Drawing.Point(273, 149)
        Me.Blitz.Name = "Blitz"
        Me.Blitz.Size = New System.Drawing.Size(263, 140)
        Me.Blitz.TabIndex = 3
        Me.Blitz.TabStop = False
        '
        'Rock1045
        '
        Me.Rock1045.Image = Global.Radio_Player_v2.My.Resources.Resources.Rock1045
        Me.Rock1045.Location = New System.Drawing.Point(5, 149)
        Me.Rock1045.Name = "Rock1045"
        Me.Rock1045.Size = New System.Drawing.Size(263, 140)
        Me.Rock1045.TabIndex = 2
        Me.Rock1045.TabStop = False
        '
        'TheArrow
        '
        Me.TheArrow.Image = Global.Radio_Player_v2.My.Resources.Resources.TheArrow
        Me.TheArrow.Location = New System.Drawing.Point(273, 3)
        Me.TheArrow.Name = "TheArrow"
        Me.TheArrow.Size = New System.Drawing.Size(263, 140)
        Me.TheArrow.TabIndex = 1
        Me.TheArrow.TabStop = False
        '
        'AbsoluteRadio
        '
        Me.AbsoluteRadio.Image = Global.Radio_Player_v2.My.Resources.Resources.AbsoluteRadio
        Me.AbsoluteRadio.Location = New System.Drawing.Point(5, 3)
        Me.AbsoluteRadio.Name = "AbsoluteRadio"
        Me.AbsoluteRadio.Size = New System.Drawing.Size(263, 140)
        Me.AbsoluteRadio.TabIndex = 0
        Me.AbsoluteRadio.TabStop = False
        '
        'playpanel
        '
        Me.playpanel.BackColor = System.Drawing.Color.Transparent
        Me.playpanel.BackgroundImage = Global.Radio_Player_v2.My.Resources.Resources.PlayPanel
        Me.playpanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.playpanel.Controls.Add(Me.stationlabel)
        Me.playpanel.Controls.Add(Me.Play)
        Me.playpanel.Location = New System.Drawing.Point(161, 17)
        Me.playpanel.Name = "playpanel"
        Me.playpanel.Size = New System.Drawing.Size(295, 37)
        Me.playpanel.TabIndex = 16
        Me.playpanel.Visible = False
        '
        'stationlabel
        '
        Me.stationlabel.AutoSize = True
        Me.stationlabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stationlabel.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.stationlabel.Location = New System.Drawing.Point(5, 8)
        Me.stationlabel.Name = "stationlabel"
        Me.stationlabel.Size = New System.Drawing.Size(118, 20)
        Me.stationlabel.TabIndex = 1
        Me.stationlabel.Text = "Pick a Station..."
        '
        'Play
        '
        Me.Play.Image = Global.Radio_Player_v2.My.Resources.Resources.PlayButton
        Me.Play.Location = New System.Drawing.Point(258, 3)
        Me.Play.Name = "Play"
        Me.Play.Size = New System.Drawing.Size(37, 34)
        Me.Play.TabIndex = 0
        Me.Play.TabStop = False
        Me.Play.Visible = False
        '
        'AxWindowsMediaPlayer1
        '
        Me.AxWindowsMediaPlayer1.Enabled = True
        Me.AxWindowsMediaPlayer1.Location = New System.Drawing.Point(186, -30)
        Me.AxWindowsMediaPlayer1.Name = "AxWindowsMediaPlayer1"
        Me.AxWindowsMediaPlayer1.OcxState = CType(resources.GetObject("AxWindowsMediaPlayer1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWindowsMediaPlayer1.Size = New System.Drawing.Size(75, 23)
        Me.AxWindowsMediaPlayer1.TabIndex = 2
        '
        'statustimer
        '
        Me.statustimer.Interval = 7000
        '
        'Home
        '
        Me.Home.Image = Global.Radio_Player_v2.My.Resources.Resources.Home
        Me.Home.Location = New System.Drawing.Point(668, 10)
        Me.Home.Name = "Home"
        Me.Home.Size = New System.Drawing.Size(120, 44)
        Me.Home.TabIndex = 17
        Me.Home.TabStop = False
        Me.Home.Visible = False
        '
        'top40stations
        '
        Me.top40stations.BackColor = System.Drawing.Color.Transparent
        Me.top40stations.Controls.Add(Me.heart)
        Me.top40stations.Controls.Add(Me.thehits)
        Me.top40stations.Controls.Add(Me.capitallondon)
        Me.top40stations.Controls.Add(Me.capitalscotland)
        Me.top40stations.Controls.Add(Me.realradio)
        Me.top40stations.Controls.Add(Me.smashhits)
        Me.top40stations.Location = New System.Drawing.Point(3, 110)
        Me.top40stations.Name = "top40stations"
        Me.top40stations.Size = New System.Drawing.Size(537, 443)
        Me.top40stations.TabIndex = 18
        Me.top40stations.Visible = False
        '
        'heart
        '
        Me.heart.Image = Global.Radio_Player_v2.My.Resources.Resources.heart
        Me.heart.Location = New System.Drawing.Point(5, 295)
        Me.heart.Name = "heart"
        Me.heart.Size = New System.Drawing.Size(263, 140)
        Me.heart.TabIndex = 5
        Me.heart.TabStop = False
        '
        'thehits
        '
        Me.thehits.Image = Global.Radio_Player_v2.My.Resources.Resources.thehits
        Me.thehits.Location = New System.Drawing.Point(273, 295)
        Me.thehits.Name = "thehits"
        Me.thehits.Size = New System.Drawing.Size(263, 140)
        Me.thehits.TabIndex = 4
        Me.thehits.TabStop = False
        '
        'capitallondon
        '
        Me.capitallondon.Image = Global.Radio_Player_v2.My.Resources.Resources.capitallondon
        Me.capitallondon.Location = New System.Drawing.Point(273, 149)
        Me.capitallondon.Name = "capitallondon"
        Me.capitallondon.Size = New System.Drawing.Size(263, 140)
        Me.capitallondon.TabIndex = 3
        Me.capitallondon.TabStop = False
        '
        'capitalscotland
        '
        Me.capitalscotland.Image = Global.Radio_Player_v2.My.Resources.Resources.capitalscotland
        Me.capitalscotland.Location = New System.Drawing.Point(5, 149)
        Me.capitalscotland.Name = "capitalscotland"
        Me.capitalscotland.Size = New System.Drawing.Size(263, 140)
        Me.capitalscotland.TabIndex = 2
        Me.capitalscotland.TabStop = False
        '
        'realradio
        '
        Me.realradio.Image = Global.Radio_Player_v2.My.Resources.Resources.RealRadio
        Me.realradio.Location = New System.Drawing.Point(273, 3)
        Me.realradio.Name = "realradio"
        Me.realradio.Size = New System.Drawing.Size(263, 140)
        Me.realradio.TabIndex = 1
        Me.realradio.TabStop = False
        '
        'smashhits
        '
        Me.smashhits.Image = Global.Radio_Player_v2.My.Resources.Resources.SmashHits
        Me.smashhits.Location = New System.Drawing.Point(5, 3)
        Me.smashhits.Name = "smashhits"
        Me.smashhits.Size = New System.Drawing.Size(263, 140)
        Me.smashhits.TabIndex = 0
        Me.smashhits.TabStop = False
        '
        'classicrockstations
        '
        Me.classicrockstations.BackColor = System.Drawing.Color.Transparent
        Me.classicrockstations.Controls.Add(Me.classicrockradio)
        Me.classicrockstations.Controls.Add(Me.PictureBox2)
        Me.classicrockstations.Controls.Add(Me.planetrockradio)
        Me.classicrockstations.Controls.Add(Me.radiocaroline)
        Me.classicrockstations.Controls.Add(Me.realxs)
        Me.classicrockstations.Controls.Add(Me.absoluteclassicrock)
        Me.classicrockstations.Location = New System.Drawing.Point(3, 110)
        Me.classicrockstations.Name = "classicrockstations"
        Me.classicrockstations.Size = New System.Drawing.Size(537, 443)
        Me.classicrockstations.TabIndex = 19
        Me.classicrockstations.Visible = False
        '
        'classicrockradio
        '
        Me.classicrockradio.Image = Global.Radio_Player_v2.My.Resources.Resources.ClassicRockRadio
        Me.classicrockradio.Location = New System.Drawing.Point(5, 295)
        Me.classicrockradio.Name = "classicrockradio"
        Me.classicrockradio.Size = New System.Drawing.Size(263, 140)
        Me.classicrockradio.TabIndex = 5
        Me.classicrockradio.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = Global.Radio_Player_v2.My.Resources.Resources.thehits
        Me.PictureBox2.Location = New System.Drawing.Point(273, 295)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(263, 140)
        Me.PictureBox2.TabIndex = 4
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Visible = False
        '
        'planetrockradio
        '
        Me.planetrockradio.Image = Global.Radio_Player_v2.My.Resources.Resources.PlanetRock2
        Me.planetrockradio.Location = New System.Drawing.Point(273, 149)
        Me.planetrockradio.Name = "planetrockradio"
        Me.planetrockradio.Size = New System.Drawing.Size(263, 140)
        Me.planetrockradio.TabIndex = 3
        Me.planetrockradio.TabStop = False
        '
        'radiocaroline
        '
        Me.radiocaroline.Image = Global.Radio_Player_v2.My.Resources.Resources.RadioCaroline
        Me.radiocaroline.Location = New System.Drawing.Point(5, 149)
        Me.radiocaroline.Name = "radiocaroline"
        Me.radiocaroline.Size = New System.Drawing.Size(263, 140)
        Me.radiocaroline.TabIndex = 2
        Me.radiocaroline.TabStop = False
        '
        'realxs
        '
        Me.realxs.Image = Global.Radio_Player_v2.My.Resources.Resources.RealXS
        Me.realxs.Location = New System.Drawing.Point(273, 3)
        Me.realxs.Name = "realxs"
        Me.realxs.Size = New System.Drawing.Size(263, 140)
        Me.realxs.TabIndex = 1
        Me.realxs.TabStop = False
        '
        'absoluteclassicrock
        '
        Me.absoluteclassicrock.Image = Global.Radio_Player_v2.My.Resources.Resources.absoluteclassicrock
        Me.absoluteclassicrock.Location = New System.Drawing.Point(5, 3)
        Me.absoluteclassicrock.Name = "absoluteclassicrock"
        Me.absoluteclassicrock.Size = New System.Drawing.Size(263, 140)
        Me.absoluteclassicrock.TabIndex = 0
        Me.absoluteclassicrock.TabStop = False
        '
        'erastations
        '
        Me.erastations.BackColor = System.Drawing.Color.Transparent
        Me.erastations.Controls.Add(Me.absolute60)
        Me.erastations.Controls.Add(Me.PictureBox3)
        Me.erastations.Controls.Add(Me.absolute70)
        Me.erastations.Controls.Add(Me.absolute80)
        Me.erastations.Controls.Add(Me.absolute90)
        Me.erastations.Controls.Add(Me.absolute00)
        Me.erastations.Location = New System.Drawing.Point(3, 110)
        Me.erastations.Name = "erastations"
        Me.erastations.Size = New System.Drawing.Size(537, 443)
        Me.erastations.TabIndex = 20
        Me.erastations.Visible = False
        '
        'absolute60
        '
        Me.absolute60.Image = Global.Radio_Player_v2.My.Resources.Resources.absolute60
        Me.absolute60.Location = New System.Drawing.Point(5, 295)
        Me.absolute60.Name = "absolute60"
        Me.absolute60.Size = New System.Drawing.Size(263, 140)
        Me.absolute60.TabIndex = 5
        Me.absolute60.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = Global.Radio_Player_v2.My.Resources.Resources.thehits
        Me.PictureBox3.Location = New System.Drawing.Point(273, 295)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(263, 140)
        Me.PictureBox3.TabIndex = 4
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.Visible = False
        '
        'absolute70
        '
        Me.absolute70.Image = Global.Radio_Player_v2.My.Resources.Resources.absolute70
        Me.absolute70.Location = New System.Drawing.Point(273, 149)
        Me.absolute70.Name = "absolute70"
        Me.absolute70.Size = New System.Drawing.Size(263, 140)
        Me.absolute70.TabIndex = 3
        Me.absolute70.TabStop = False
        '
        'absolute80
        '
        Me.absolute80.Image = Global.Radio_Player_v2.My.Resources.Resources.absolute80
        Me.absolute80.Location = New System.Drawing.Point(5, 149)
        Me.absolute80.Name = "absolute80"
        Me.absolute80.Size = New System.Drawing.Size(263, 140)
        Me.absolute80.TabIndex = 2
        Me.absolute80.TabStop = False
        '
        'absolute90
        '
        Me.absolute90.Image = Global.Radio_Player_v2.My.Resources.Resources.absolute90
        Me.absolute90.Location = New System.Drawing.Point(273, 3)
        Me.absolute90.Name = "absolute90"
        Me.absolute90.Size = New System.Drawing.Size(263, 140)
        Me.absolute90.TabIndex = 1
        Me.absolute90.TabStop = False
        '
        'absolute00
        '
        Me.absolute00.Image = Global.Radio_Player_v2.My.Resources.Resources.absolute00
        Me.absolute00.Location = New System.Drawing.Point(5, 3)
        Me.absolute00.Name = "absolute00"
        Me.absolute00.Size = New System.Drawing.Size(263, 140)
        Me.absolute00.TabIndex = 0
        Me.absolute00.TabStop = False
        '
        'comedystations
        '
        Me.comedystations.BackColor = System.Drawing.Color.Transparent
        Me.comedystations.Controls.Add(Me.PictureBox1)
        Me.comedystations.Controls.Add(Me.PictureBox4)
        Me.comedystations.Controls.Add(Me.comedy181)
        Me.comedystations.Controls.Add(Me.rokus)
        Me.comedystations.Controls.Add(Me.rokbritish)
        Me.comedystations.Controls.Add(Me.radio4ex)
        Me.comedystations.Location = New System.Drawing.Point(3, 110)
        Me.comedystations.Name = "comedystations"
        Me.comedystations.Size = New System.Drawing.Size(537, 443)
        Me.comedystations.TabIndex = 21
        Me.comedystations.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.Radio_Player_v2.My.Resources.Resources.absolute60
        Me.PictureBox1.Location = New System.Drawing.Point(5, 295)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(263, 140)
        Me.PictureBox1.TabIndex = 5
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = Global.Radio_Player_v2.My.Resources.Resources.thehits
        Me.PictureBox4.Location = New System.Drawing.Point(273, 295)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(263, 140)
        Me.PictureBox4.TabIndex = 4
        Me.PictureBox4.TabStop = False
        Me.PictureBox4.Visible = False
        '
        'comedy181
        '
        Me.comedy181.Image = Global.Radio_Player_v2.My.Resources.Resources.comedy181
        Me.comedy181.Location = New System.Drawing.Point(273, 149)
        Me.comedy181.Name = "comedy181"
        Me.comedy181.Size = New System.Drawing.Size(263, 140)
        Me.comedy181.TabIndex = 3
        Me.comedy181.TabStop = False
        '
        'rokus
        '
        Me.rokus.Image = Global.Radio_Player_v2.My.Resources.Resources.rokus
        Me.rokus.Location = New System.Drawing.Point(5, 149)
        Me.rokus.Name = "rokus"
        Me.rokus.Size = New System.Drawing.Size(263, 140)
        Me.rokus.TabIndex = 2
        Me.rokus.TabStop = False
        '
        'rokbritish
        '
        Me.rokbritish.Image = Global.Radio_Player_v2.My.Resources.Resources.rokbritish
        Me.rokbritish.Location = New System.Drawing.Point(273, 3)
        Me.rokbritish.Name = "rokbritish"
        Me.rokbritish.Size = New System.Drawing.Size(263, 140)
        Me.rokbritish.TabIndex = 1
        Me.rokbritish.TabStop = False
        '
        'radio4ex
        '
        Me.radio4ex.Image = Global.Radio_Player_v2.My.Resources.Resources.radio4ex
        Me.radio4ex.Location = New System.Drawing.Point(5, 3)
        Me.radio4ex.Name = "radio4ex"
        Me.radio4ex.Size = New System.Drawing.Size(263, 140)
        Me.radio4ex.TabIndex = 0
        Me.radio4ex.TabStop = False
        '
        'videostations
        '
        Me.videostations.BackColor = System.Drawing.Color.Transparent
        Me.videostations.Controls.Add(Me.falconx)
        Me.videostations.Controls.Add(Me.prydectop5)
        Me.videostations.Location = New System.Drawing.Point(3, 110)
        Me.videostations.Name = "videostations"
        Me.videostations.Size = New System.Drawing.Size(537, 443)
        Me.videostations.TabIndex = 22
        Me.videostations.Visible = False
        '
        'falconx
        '
        Me.falconx.Image = Global.Radio_Player_v2.My.Resources.Resources.falconx
        Me.falconx.Location = New System.Drawing.Point(31, 19)
        Me.falconx.Name = "falconx"
        Me.falconx.Size = New System.Drawing.Size(474, 187)
        Me.falconx.TabIndex = 1
        Me.falconx.TabStop = False
        '
        'prydectop5
        '
        Me.prydectop5.Image = Global.Radio_Player_v2.My.Resources.Resources.PStop5
        Me.prydectop5.Location = New System.Drawing.Point(79, 239)
        Me.prydectop5.Name = "prydectop5"
        Me.prydectop5.Size = New System.Drawing.Size(380, 196)
        Me.prydectop5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.prydectop5.TabIndex = 0
        Me.prydectop5.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Global.Radio_Player_v2.My.Resources.Resources.Background
        Me.ClientSize = New System.Drawing.Size(800, 550)
        Me.Controls.Add(Me.videostations)
        Me.Controls.Add(Me.comedystations)
        Me.Controls.Add(Me.erastations)
        Me.Controls.Add(Me.classicrockstations)
        Me.Controls.Add(Me.top40stations)
        Me.Controls.Add(Me.Home)
        Me.Controls.Add(Me.AxWindowsMediaPlayer1)
        Me.Controls.Add(Me.playpanel)
        Me.Controls.Add(Me.Videos)
        Me.Controls.Add(Me.Comedy)
        Me.Controls.Add(Me.Era)
        Me.Controls.Add(Me.ClassicRock)
        Me.Controls.Add(Me.Top40)
        Me.Controls.Add(Me.Rock)
        Me.Controls.Add(Me.where)
        Me.Controls.Add(Me.Settings)
        Me.Controls.Add(Me.Twitter)
        Me.Controls.Add(Me.favourites)
        Me.Controls.Add(Me.LatestPanel)
        Me.Controls.Add(Me.PStop5)
        Me.Controls.Add(Me.RockStations)
        Me.Controls.Add(Me.Settings_Popout)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = "Radio Player 2.0"
        Me.LatestPanel.ResumeLayout(False)
        CType(Me.latest_icon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.favourites.ResumeLayout(False)
        CType(Me.PStop5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Twitter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Settings, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rock, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Top40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClassicRock, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Era, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Comedy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Videos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Settings_Popout.ResumeLayout(False)
        CType(Me.Settings_About, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RockStations.ResumeLayout(False)
        CType(Me.Anfield, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlanetRock, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Blitz, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rock1045, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TheArrow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AbsoluteRadio, System.ComponentModel.ISupportInitialize).EndInit()
        Me.playpanel.ResumeLayout(False)
        Me.playpanel.PerformLayout()
        CType(Me.Play, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Home, System.ComponentModel.ISupportInitialize).EndInit()
        Me.top40stations.ResumeLayout(False)
        CType(Me.heart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.thehits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.capitallondon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.capitalscotland, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.realradio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.smashhits, System.ComponentModel.ISupportInitialize).EndInit()
        Me.classicrockstations.ResumeLayout(False)
        CType(Me.classicrockradio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.planetrockradio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radiocaroline, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.realxs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.absoluteclassicrock, System.ComponentModel.ISupportInitialize).EndInit()
        Me.erastations.ResumeLayout(False)
        CType(Me.absolute60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.absolute70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.absolute80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.absolute90, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.absolute00, System.ComponentModel.ISupportInitialize).EndInit()
        Me.comedystations.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.comedy181, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rokus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rokbritish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radio4ex, System.ComponentModel.ISupportInitialize).EndInit()
        Me.videostations.ResumeLayout(False)
        CType(Me.falconx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.prydectop5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LatestPanel As System.Windows.Forms.Panel
    Friend WithEvents latest_icon As System.Windows.Forms.PictureBox
    Friend WithEvents favourites As System.Windows.Forms.Panel
    Friend WithEvents nofav As System.Windows.Forms.Label
    Friend WithEvents PStop5 As System.Windows.Forms.PictureBox
    Friend WithEvents Twitter As System.Windows.Forms.PictureBox
    Friend WithEvents Settings As System.Windows.Forms.PictureBox
    Friend WithEvents favlist As System.Windows.Forms.ListBox
    Friend WithEvents where As System.Windows.Forms.Label
    Friend WithEvents Rock As System.Windows.Forms.PictureBox
    Friend WithEvents Top40 As System.Windows.Forms.PictureBox
    Friend WithEvents ClassicRock As System.Windows.Forms.PictureBox
    Friend WithEvents Era As System.Windows.Forms.PictureBox
    Friend WithEvents Comedy As System.Windows.Forms.PictureBox
    Friend WithEvents Videos As System.Windows.Forms.PictureBox
    Friend WithEvents Settings_Popout As System.Windows.Forms.Panel
    Friend WithEvents RockStations As System.Windows.Forms.Panel
    Friend WithEvents AbsoluteRadio As System.Windows.Forms.PictureBox
    Friend WithEvents TheArrow As System.Windows.Forms.PictureBox
    Friend WithEvents Rock1045 As System.Windows.Forms.PictureBox
    Friend WithEvents Blitz As System.Windows.Forms.PictureBox
    Friend WithEvents PlanetRock As System.Windows.Forms.PictureBox
    Friend WithEvents Anfield As System.Windows.Forms.PictureBox
    Friend WithEvents playpanel As System.Windows.Forms.Panel
    Friend WithEvents Play As System.Windows.Forms.PictureBox
    Friend WithEvents stationlabel As System.Windows.Forms.Label
    Friend WithEvents AxWindowsMediaPlayer1 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents statustimer As System.Windows.Forms.Timer
    Friend WithEvents Settings_About As System.Windows.Forms.PictureBox
    Friend WithEvents Home As System.Windows.Forms.PictureBox
    Friend WithEvents top40stations As System.Windows.Forms.Panel
    Friend WithEvents heart As System.Windows.Forms.PictureBox
    Friend WithEvents thehits As System.Windows.Forms.PictureBox
    Friend WithEvents capitallondon As System.Windows.Forms.PictureBox
    Friend WithEvents capitalscotland As System.Windows.Forms.PictureBox
    Friend WithEvents realradio As System.Windows.Forms.PictureBox
    Friend WithEvents smashhits As System.Windows.Forms.PictureBox
    Friend WithEvents classicrockstations As System.Windows.Forms.Panel
    Friend WithEvents classicrockradio As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents planetrockradio As System.Windows.Forms.PictureBox
    Friend WithEvents radiocaroline As System.Windows.Forms.PictureBox
    Friend WithEvents realxs As System.Windows.Forms.PictureBox
    Friend WithEvents absoluteclassicrock As System.Windows.Forms.PictureBox
    Friend WithEvents erastations As System.Windows.Forms.Panel
    Friend WithEvents absolute60 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents absolute70 As System.Windows.Forms.PictureBox
    Friend WithEvents absolute80 As System.Windows.Forms.PictureBox
    Friend WithEvents absolute90 As System.Windows.Forms.PictureBox
    Friend WithEvents absolute00 As System.Windows.Forms.PictureBox
    Friend WithEvents comedystations As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents comedy181 As System.Windows.Forms.PictureBox
    Friend WithEvents rokus As System.Windows.Forms.PictureBox
    Friend WithEvents rokbritish As System.Windows.Forms.PictureBox
    Friend WithEvents radio4ex As System.Windows.Forms.PictureBox
    Friend WithEvents videostations As System.Windows.Forms.Panel
    Friend WithEvents prydectop5 As System.Windows.Forms.PictureBox
    Friend WithEvents falconx As System.Windows.Forms.PictureBox

End Class
