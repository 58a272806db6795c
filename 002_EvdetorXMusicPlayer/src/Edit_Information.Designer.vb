<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Edit_Information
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Edit_Information))
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.SuspendLayout
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(2, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(89, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Playlist Name:"
        Me.Button1.UseVisualStyleBackColor = true
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(97, 5)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(240, 20)
        Me.TextBox1.TabIndex = 1
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(2, 32)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(89, 23)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "Genre:"
        Me.Button2.UseVisualStyleBackColor = true
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = true
        Me.ComboBox1.Items.AddRange(New Object() {
            "Afrobeat", "Apala", "Benga", "Bongo Flava", "Bikutsi", "Cape Jazz", "Chimurenga", "Fuji music",
            "Genge", "Highlife", "Hiplife", "Isicathamiya", "Jit", "Jùjú", "Kapuka aka Boomba", "Kizomba",
            "Kuduro", "Kwaito", "Kwela", "Makossa", "Maloya", "Marrabenta", "Mbalax", "Museve aka Sungura",
            "Mbaqanga", "Mbube", "Morna", "Palm-wine", "Raï", "Reggae", "Sakara", "Sega",
            "Semba", "Soukous aka Congo, Lingala or African rumba", "Taarab", "Zouglou Cote D'Ivoire", "Experimental music", "Noise", "Lo-fi", "Musique concrète",
            "African blues", "Blues rock", "Blues shouter", "British blues", "Canadian blues", "Chicago blues", "Classic female blues", "Contemporary R&B",
            "Country blues", "Delta blues", "Detroit blues", "Electric blues", "Gospel blues", "Hill country blues", "Hokum blues", "Jazz blues",
            "Jump blues", "Kansas City blues", "Louisiana blues", "Memphis blues", "Piano blues", "Piedmont blues", "Punk blues", "Rhythm and blues",
            "Soul blues", "St. Louis blues", "Swamp blues", "Texas blues", "West Coast blues", "Axé", "Bossa Nova", "Brazilian rock",
            "Brega", "Choro", "Forró", "Frevo", "Funk Carioca", "Lambada", "Maracatu", "Música Popular Brasileira",
            "Música sertaneja", "Pagode", "RAP", "Samba", "Samba rock", "Tecnobrega", "Tropicalia", "zouk-lambada",
            "Comedy music", "Comedy rock", "Parody music", "Alternative country", "Cowpunk", "Blues country", "Hellbilly music", "Hokum",
            "Outlaw country", "Progressive country", "Psychobilly/Punkabilly", "Zydeco", "Rap country", "Red Dirt", "Rockabilly", "Rock country/Cosmic American music",
            "Soul country", "Techno-Country", "Texas Country", "Americana", "Australian country music", "Bakersfield sound", "Bluegrass", "Old-time bluegrass/Appalachian bluegrass",
            "Progressive bluegrass", "Reactionary bluegrass", "Cajun, Cajun fiddle tunes", "Christian country music", "Classic country", "Close harmony", "Cowboy/Western music", "Dansband music",
            "Franco-country", "Gulf and western", "Honky Tonk", "Instrumental country", "Lubbock Sound", "Nashville Sound/Countrypolitan", "Neotraditional Country", "New country",
            "Pop country/Cosmopolitan country", "Sertanejo", "Traditional Country music", "Truck-driving country", "Western swing", "(including many different genres and traditions)", "Anison", "Cantopop",
            "C-pop", "Enka", "Hong Kong English pop", "J-pop", "Kayokyoku", "K-pop", "Mandopop", "Onkyokei",
            "Taiwanese pop", "Adult Contemporary", "Background music", "Beautiful music", "Elevator music", "Furniture music", "Lounge music", "Middle of the road",
            "New Age music also Dubstep", "Ambient", "Ambient dub", "Ambient house", "Ambient techno", "Dark ambient", "Drone music", "Illbient",
            "Isolationism", "Lowercase", "Asian Underground", "Breakbeat", "Acid breaks", "Baltimore Club", "Big beat", "Breakbeat hardcore",
            "Hardcore breaks", "Broken beat", "Florida breaks", "Nu skool breaks", "4-beat", "Chiptune", "Bitpop", "Game Boy music",
            "Nintendocore", "Video game music", "Yorkshire Bleeps and Bass", "Disco", "Cosmic disco", "Disco polo", "Europop", "Euro disco",
            "Space disco", "Italo disco", "Nu-disco", "Downtempo", "Acid jazz", "Balearic Beat", "Chill out", "Dub music",
            "Dubtronica", "Ethnic electronica", "Moombahton", "New age music", "Nu jazz", "Trip hop", "Drum and bass", "Darkcore",
            "Darkstep", "Drumfunk", "Drumstep", "Hardstep", "Intelligent drum and bass", "Jump-Up", "Liquid funk", "Neurofunk",
            "Oldschool jungle", "Darkside jungle", "Ragga-jungle", "Raggacore", "Sambass", "Electro", "Crunk", "Electro backbeat",
            "Electro-grime", "Electropop", "Electroacoustic", "Acousmatic music", "Computer music", "Electroacoustic improvisation", "Field recording", "Live electronics",
            "Live coding", "Musique concrète", "Soundscape composition", "Tape music", "Electronica", "Berlin school", "Chillwave", "Electronic art music",
            "Electronic dance music", "Folktronica", "Freestyle music", "IDM", "Glitch", "Laptronica", "Rave breaks", "Skweee",
            "Sound art", "Synthcore", "Electronic rock", "Alternative dance", "Baggy", "Madchester", "Dance-punk", "Dance-rock",
            "Dark Wave", "Electroclash", "Electropunk", "Ethereal Wave", "Indietronica", "New rave", "Space rock", "Synthpop",
            "Synthpunk", "Trip rock", "Eurodance", "Bubblegum dance", "Eurotrance", "J-pop", "Italo dance", "Turbofolk",
            "Hardcore/Hard dance", "Bouncy house", "Bouncy techno", "Breakcore", "Darkcore", "Digital hardcore", "Doomcore", "Gabber",
            "Happy hardcore", "Hardstyle", "Jumpstyle", "Makina", "Speedcore", "Terrorcore", "UK hardcore", "Hi-NRG",
            "Eurobeat", "Hard NRG", "New Beat", "House", "Acid house", "Chicago house", "Deep house", "Diva house",
            "Dutch house", "Electro house", "French house", "Freestyle house", "Funky house", "Ghetto house", "Hardbag", "Hip house",
            "Italo house", "Latin house", "Minimal house/Microhouse", "Progressive House", "Rave music", "Swing house", "Tech house", "Tribal house",
            "UK Hard house", "US garage", "Vocal house", "Industrial", "Aggrotech", "Coldwave", "Cybergrind", "Dark electro",
            "Death industrial", "Electronic body music", "Futurepop", "Electro-Industrial", "Industrial metal", "Neue Deutsche Härte", "Industrial rock", "Noise",
            "Japanoise", "Power noise", "Power electronics", "Witch House/Drag", "Post-disco", "Boogie", "Dance-pop", "Progressive",
            "Progressive breaks", "Progressive drum & bass", "Progressive House/Trance", "Disco house", "Dream house", "Space house", "Progressive techno", "Techno",
            "Acid techno", "Detroit techno", "Free tekno", "Ghettotech", "Minimal", "Nortec", "Rotterdam techno", "Schranz / Hardtechno",
            "Symphonic techno", "Tecno brega", "Techno-DNB", "Techstep", "Toytown Techno", "Trance", "Acid trance", "Classic trance",
            "Dream trance", "Euro-trance", "Goa trance / Psychedelic trance", "Dark psytrance", "Full on", "Psyprog", "Psybient", "Psybreaks",
            "Suomisaundi", "Hard trance", "Tech trance", "Uplifting trance", "Orchestral Uplifting", "Vocal trance", "UK garage", "2-step",
            "4x4", "Bassline", "Breakstep", "Dubstep", "Funky", "Grime", "Speed garage", "Contemporary folk",
            "Indie folk", "Neofolk", "Progressive folk", "Anti-folk", "Freak folk", "Filk music", "American folk revival", "British folk revival",
            "Industrial folk", "Techno-folk", "Psychedelic folk", "Sung poetry", "Old school hip hop", "New school hip hop", "Golden age hip hop", "Alternative hip hop",
            "Avant-garde hip hop", "Chopped and screwed", "Christian hip hop", "Conscious hip hop", "Country-rap", "Crunk", "Crunkcore", "Electro music",
            "Freestyle music", "Freestyle rap", "G-Funk", "Gangsta rap", "Ghetto house", "Ghettotech", "Grime", "Hardcore hip hop",
            "Hip hop soul", "Hip house", "Hip pop", "Horrorcore", "Hyphy", "Industrial hip hop", "Instrumental hip hop", "Jazz rap",
            "Lyrical hip hop", "Mafioso rap", "Nerdcore hip hop", "New jack swing", "Political hip hop", "Ragga", "Reggaeton", "Rap opera",
            "Rap rock", "Rapcore", "Rap metal", "Snap music", "Turntablism", "Underground hip hop", "East Coast hip hop", "Baltimore club",
            "Brick City club", "Hardcore hip hop", "Mafioso rap", "New Jersey hip hop", "Midwest hip hop", "Chicago hip hop", "Ghetto house", "Detroit hip hop",
            "Ghettotech", "St. Louis hip hop", "Twin Cities hip hop", "Horrorcore", "Southern hip hop", "Atlanta hip hop", "Snap music", "Bounce music",
            "Crunk", "Houston hip hop", "Chopped and screwed", "Miami bass", "West Coast hip hop", "Chicano rap", "Gangsta rap", "G-funk",
            "Hyphy", "Jerkin'", "Bongo Flava", "Cumbia rap", "Hiplife", "Kwaito", "Low Bap", "Merenrap",
            "Motswako", "Reggae Español/Spanish Reggae", "Reggaeton", "Songo-salsa", "Trip hop (or Bristol sound)", "Urban Pasifika", "Acid jazz", "Asian American jazz",
            "Avant-garde jazz", "Bebop", "Boogie-woogie", "Bossa nova", "British dance band", "Cape jazz", "Chamber jazz", "Continental Jazz",
            "Cool jazz", "Crossover jazz", "Cubop", "Dixieland", "Ethno jazz", "European free jazz", "Free funk", "Free improvisation",
            "Free jazz", "Gypsy jazz", "Hard bop", "Jazz blues", "Jazz-funk", "Jazz fusion", "Jazz rap", "Jazz rock",
            "Kansas City blues", "Kansas City jazz", "Latin jazz", "Livetronica", "M-Base", "Mainstream jazz", "Modal jazz", "Neo-bop jazz",
            "Neo-swing", "Novelty ragtime", "Nu jazz", "Orchestral jazz", "Post-bop", "Punk jazz", "Ragtime", "Shibuya-kei",
            "Ska jazz", "Smooth jazz", "Soul jazz", "Stride jazz", "Straight-ahead jazz", "Swing", "Third stream", "Trad jazz",
            "Vocal jazz", "West Coast Gypsy jazz", "West Coast jazz", "Zeuhl", "Axé", "Bachata", "Baithak Gana", "Bossa Nova",
            "Calypso", "Chutney", "Chutney soca", "Cumbia", "Funk Carioca", "Huayño", "Kompa", "Mambo",
            "Mariachi", "Merengue", "Música Popular Brasileira", "Ranchera", "Reggaeton", "Salsa", "Samba", "Soca",
            "Son", "Tejano", "Tropicalismo", "Zouk", "Arab pop", "Baroque pop", "Bubblegum pop", "Classical crossover",
            "Country pop", "Dance-pop", "Disco polo", "Electropop", "Europop", "Austropop", "Balkan pop", "Eurobeat",
            "French pop", "Italo dance", "Italo disco", "Laïkó", "Latin pop", "Nederpop", "Russian pop", "Schlager",
            "Iranian pop", "Jangle pop", "Levenslied", "Louisiana swamp pop", "Mexican pop", "Motorpop", "New romantic", "Popera",
            "Pop rap", "Psychedelic pop", "Soft rock", "Sophisti-pop", "Space age pop", "Sunshine pop", "Surf pop", "Synthpop",
            "Teen pop", "Traditional pop music", "Turkish pop", "Vispop", "Wonky Pop", "Contemporary R&B", "Doo wop", "Funk",
            "Deep Funk", "Disco", "Post-disco", "Boogie", "Go-go", "P-Funk", "New jack swing", "Soul",
            "Blue-eyed soul", "Hip hop soul", "Northern soul", "Neo soul", "Alternative rock", "Britpop", "Post-Britpop", "Dream pop",
            "Grunge", "Post-grunge", "Indie pop", "Dunedin Sound", "Twee Pop", "Indie rock", "Industrial rock", "Noise pop",
            "Nu metal", "Post-punk revival", "Post-rock", "Post-metal", "Sadcore", "Shoegazer", "Slowcore", "Art rock",
            "Beat music", "Chinese rock", "Dark cabaret", "Experimental rock", "Electronic rock", "Folk rock", "Garage rock", "Glam rock",
            "Hard rock", "Heavy metal", "Black metal", "Viking Metal", "Christian metal", "Death metal", "Melodic Death Metal", "Technical Death Metal",
            "Goregrind", "Doom metal", "Drone metal", "Folk metal", "Celtic metal", "Medieval metal", "Funk metal", "Glam metal",
            "Gothic metal", "Industrial metal", "Metalcore", "Deathcore", "Mathcore", "Djent", "Power metal", "Progressive metal",
            "Sludge metal", "Speed metal", "Stoner rock", "Symphonic metal", "Thrash metal", "Crossover Thrash Metal", "Groove metal", "Jazz-Rock",
            "Math rock", "New Wave", "World Fusion", "Paisley Underground", "Desert rock", "Pop rock", "Power pop", "Progressive rock",
            "Canterbury scene", "Krautrock", "New Prog", "Rock in Opposition", "Space rock", "Psychedelic rock", "Acid rock", "Freakbeat",
            "Neo-psychedelia", "Raga rock", "Punk rock", "Anarcho punk", "Crust punk", "D-beat", "Art punk", "Deathrock",
            "Digital Hardcore", "Folk punk", "Celtic punk", "Cowpunk", "Gypsy punk", "Garage punk", "Grindcore", "Crustgrind",
            "Noisegrind", "Hardcore punk", "Post-hardcore", "Emo", "Screamo", "Thrashcore", "Crossover Thrash Metal", "Powerviolence",
            "Street punk", "Horror punk", "Pop punk", "Psychobilly", "Riot grrrl", "Ska punk", "Skacore", "Skate Punk",
            "Post-punk", "Gothic rock", "No Wave", "Noise rock", "Rap rock", "Rap metal", "Rapcore", "Rock and roll",
            "Southern rock", "Sufi rock", "Surf rock", "Visual kei", "Nagoya kei", "2 tone", "Dancehall", "Dub",
            "Lovers rock", "Ragga", "Reggae", "Polish reggae", "Reggaefusion", "Rocksteady", "Baila", "Bhangra",
            "Dangdut", "Filmi", "Indian pop", "Luk Thung", "Luk Krung", "Manila Sound", "Morlam", "Pinoy pop",
            "Pop sunda", "Thai pop", "Worldbeat"})
        Me.ComboBox1.Location = New System.Drawing.Point(97, 34)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(240, 21)
        Me.ComboBox1.TabIndex = 3
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(153, 61)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(89, 23)
        Me.Button3.TabIndex = 4
        Me.Button3.Text = "Cancel"
        Me.Button3.UseVisualStyleBackColor = true
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(248, 61)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(89, 23)
        Me.Button4.TabIndex = 5
        Me.Button4.Text = "Save"
        Me.Button4.UseVisualStyleBackColor = true
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(2, 61)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(97, 20)
        Me.TextBox2.TabIndex = 6
        Me.TextBox2.Visible = false
        '
        'Edit_Information
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(340, 87)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button1)
        Me.Icon = CType(resources.GetObject("$this.Icon"),System.Drawing.Icon)
        Me.MaximizeBox = false
        Me.MaximumSize = New System.Drawing.Size(356, 125)
        Me.MinimizeBox = false
        Me.MinimumSize = New System.Drawing.Size(356, 125)
        Me.Name = "Edit_Information"
        Me.Text = "Edit Playlist Information"
        Me.TopMost = true
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
End Class
