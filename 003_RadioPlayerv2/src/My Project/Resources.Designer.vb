Namespace My.Resources

    'A strongly-typed resource class for looking up the images in Resources.resx.
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("Radio_Player_v2.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property About() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("About", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property About_glow() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("About_glow", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property absolute00() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("absolute00", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property absolute00_glow() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("absolute00_glow", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property absolute60() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("absolute60", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property absolute60_glow() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("absolute60_glow", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property absolute70() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("absolute70", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property absolute70_glow() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("absolute70_glow", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property absolute80() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("absolute80", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property absolute80_glow() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("absolute80_glow", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property absolute90() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("absolute90", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property absolute90_glow() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("absolute90_glow", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property absoluteclassicrock() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("absoluteclassicrock", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property absoluteclassicrock_glow() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("absoluteclassicrock_glow", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property AbsoluteRadio() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("AbsoluteRadio", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property AbsoluteRadio_glow() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("AbsoluteRadio_glow", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Anfield() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Anfield", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Anfield_glow() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Anfield_glow", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Background() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Background", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Blitz() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Blitz", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Blitz_glow() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Blitz_glow", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property capitallondon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("capitallondon", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property capitallondon_glow() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("capitallondon_glow", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property capitalscotland() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("capitalscotland", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property capitalscotland_glow() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("capitalscotland_glow", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ClassicRock() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ClassicRock", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ClassicRock_glow() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ClassicRock_glow", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ClassicRockRadio() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ClassicRockRadio", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ClassicRockRadio_glow() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ClassicRockRadio_glow", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Comedy() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Comedy", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property comedy181() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("comedy181", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property comedy181_glow() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("comedy181_glow", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Comedy_glow() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Comedy_glow", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Era() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Era", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Era_glow() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Era_glow", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property falconx() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("falconx", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property falconx_glow() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("falconx_glow", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Favourites() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Favourites", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property heart() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("heart", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property heart_glow() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("heart_glow", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Home() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Home", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Home_glow() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Home_glow", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Latest() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Latest", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Latest_glow() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Latest_glow", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Latest_icon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Latest_icon", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PlanetRock() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("PlanetRock", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PlanetRock2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("PlanetRock2", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PlanetRock2_glow() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("PlanetRock2_glow", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PlanetRock_glow() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("PlanetRock_glow", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PlayButton() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("PlayButton", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PlayButton_over() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("PlayButton_over", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PlayPanel() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("PlayPanel", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PStop5() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("PStop5", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PStop5_glow() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("PStop5_glow", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property radio4ex() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("radio4ex", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property radio4ex_glow() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("radio4ex_glow", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RadioCaroline() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RadioCaroline", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RadioCaroline_glow() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RadioCaroline_glow", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RealRadio() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RealRadio", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RealRadio_glow() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RealRadio_glow", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RealXS() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RealXS", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RealXS_glow() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RealXS_glow", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Rock() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Rock", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Rock1045() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Rock1045", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Rock1045_glow() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Rock1045_glow", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Rock_glow() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Rock_glow", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property rokbritish() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("rokbritish", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property rokbritish_glow() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("rokbritish_glow", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property rokus() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("rokus", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property rokus_glow() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("rokus_glow", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Settings() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Settings", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Settings_glow() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Settings_glow", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Settings_Popout() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Settings_Popout", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property SmashHits() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("SmashHits", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property SmashHits_glow() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("SmashHits_glow", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property TheArrow() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("TheArrow", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property TheArrow_glow() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("TheArrow_glow", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property thehits() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("thehits", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property thehits_glow() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("thehits_glow", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Top40() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Top40", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Top40_glow() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Top40_glow", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Twitter() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Twitter", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Twitter_glow() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Twitter_glow", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Videos() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Videos", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Videos_glow() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Videos_glow", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
