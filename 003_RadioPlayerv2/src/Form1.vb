''' <summary>
''' Runs a radio browser made of image buttons that light up on hover, with an embedded Windows
''' Media Player control for playback. Category buttons bring one station panel to the front and
''' disable themselves through catagory_disable, and Home hides every station panel and shows the
''' favourites view again. Each station tile stores its stream address in urlbuffer, shows the play
''' panel with the station name and starts statustimer. Play then hands urlbuffer to the player and
''' stops the timer. After that the player's Buffering, PlayStateChange, EndOfStream and MediaError
''' events rewrite stationlabel, and the two error events also show a message box through
''' error_handler.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Stream address of the most recently chosen station. Every station click handler writes it
    ''' and only Play_Click reads it. Choosing another station before pressing Play overwrites it,
    ''' and it stays Nothing until the first station is chosen.
    ''' </summary>
    Dim urlbuffer As String

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Hovering swaps in the glow image and the matching MouseLeave puts the plain one back; the
    ''' hover pairs further down follow the same pattern on each control's Image property.
    ''' </summary>
    Private Sub LatestPanel_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LatestPanel.MouseEnter
        LatestPanel.BackgroundImage = My.Resources.Latest_glow
    End Sub

    Private Sub LatestPanel_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LatestPanel.MouseLeave
        LatestPanel.BackgroundImage = My.Resources.Latest
    End Sub

    ''' <summary>
    ''' Entering the icon lights the panel rather than the icon, so the highlight stays on while the
    ''' pointer is over either one; the icon has no MouseLeave handler, so only the panel's
    ''' MouseLeave restores the plain background.
    ''' </summary>
    Private Sub latest_icon_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles latest_icon.MouseEnter
        LatestPanel.BackgroundImage = My.Resources.Latest_glow
    End Sub

    ''' <summary>
    ''' Glow on enter, plain on leave; prydectop5 near the end of the class reuses these same two
    ''' images.
    ''' </summary>
    Private Sub PStop5_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PStop5.MouseEnter
        PStop5.Image = My.Resources.PStop5_glow
    End Sub

    Private Sub PStop5_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PStop5.MouseLeave
        PStop5.Image = My.Resources.PStop5
    End Sub

    Private Sub Twitter_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Twitter.MouseEnter
        Twitter.Image = My.Resources.Twitter_glow
    End Sub

    Private Sub Twitter_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Twitter.MouseLeave
        Twitter.Image = My.Resources.Twitter
    End Sub

    Private Sub Settings_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Settings.MouseEnter
        Settings.Image = My.Resources.Settings_glow
    End Sub

    Private Sub Settings_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Settings.MouseLeave
        Settings.Image = My.Resources.Settings
    End Sub

    Private Sub Rock_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rock.MouseEnter
        Rock.Image = My.Resources.Rock_glow
    End Sub

    Private Sub Rock_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rock.MouseLeave
        Rock.Image = My.Resources.Rock
    End Sub

    Private Sub Top40_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Top40.MouseEnter
        Top40.Image = My.Resources.Top40_glow
    End Sub

    Private Sub Top40_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Top40.MouseLeave
        Top40.Image = My.Resources.Top40
    End Sub

    Private Sub ClassicRock_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClassicRock.MouseEnter
        ClassicRock.Image = My.Resources.ClassicRock_glow
    End Sub

    Private Sub ClassicRock_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClassicRock.MouseLeave
        ClassicRock.Image = My.Resources.ClassicRock
    End Sub

    Private Sub Era_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Era.MouseEnter
        Era.Image = My.Resources.Era_glow
    End Sub

    Private Sub Era_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Era.MouseLeave
        Era.Image = My.Resources.Era
    End Sub

    Private Sub Comedy_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Comedy.MouseEnter
        Comedy.Image = My.Resources.Comedy_glow
    End Sub

    Private Sub Comedy_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Comedy.MouseLeave
        Comedy.Image = My.Resources.Comedy
    End Sub

    Private Sub Videos_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Videos.MouseEnter
        Videos.Image = My.Resources.Videos_glow
    End Sub

    Private Sub Videos_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Videos.MouseLeave
        Videos.Image = My.Resources.Videos
    End Sub

    ''' <summary>
    ''' Play uses an _over image instead of a _glow one; the hover only matters while Play is
    ''' visible, which the station handlers and Play_Click control.
    ''' </summary>
    Private Sub Play_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Play.MouseEnter
        Play.Image = My.Resources.PlayButton_over
    End Sub

    Private Sub Play_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Play.MouseLeave
        Play.Image = My.Resources.PlayButton
    End Sub

    Private Sub Settings_About_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Settings_About.MouseEnter
        Settings_About.Image = My.Resources.About_glow
    End Sub

    Private Sub Settings_About_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Settings_About.MouseLeave
        Settings_About.Image = My.Resources.About
    End Sub

    Private Sub Home_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Home.MouseEnter
        Home.Image = My.Resources.Home_glow
    End Sub

    Private Sub Home_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Home.MouseLeave
        Home.Image = My.Resources.Home
    End Sub


    ''' <summary>
    ''' The icon and its panel open the same page, so a click on either part of the tile behaves the
    ''' same; Process.Start given an address passes it to the shell, which opens it in the default
    ''' browser.
    ''' </summary>
    Private Sub latest_icon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles latest_icon.Click
        System.Diagnostics.Process.Start("http://obnotix.example/")
    End Sub

    Private Sub LatestPanel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LatestPanel.Click
        System.Diagnostics.Process.Start("http://obnotix.example/")
    End Sub

    ''' <summary>
    ''' Opens an external profile page in the default browser and changes nothing on the form.
    ''' </summary>
    Private Sub Twitter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Twitter.Click
        System.Diagnostics.Process.Start("http://twitter.com/syvitor")
    End Sub

    ''' <summary>
    ''' Opens a video playlist page; prydectop5_Click at the end of the class opens the identical
    ''' address.
    ''' </summary>
    Private Sub PStop5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PStop5.Click
        System.Diagnostics.Process.Start("http://www.youtube.com/watch?v=Xy12AbCdEfG&list=PLexamplePlaylist000000000000000")
    End Sub

    ''' <summary>
    ''' Shared tail of every category click. It first re-enables all six category buttons and then
    ''' disables only the one passed in, so the current category cannot be clicked again. The order
    ''' matters, because disabling first would be undone by the blanket re-enable. Example: clicking
    ''' Top40 and then Rock leaves Top40 enabled again and only Rock disabled.
    ''' </summary>
    Private Sub catagory_disable(ByVal Visiblecat As Object)
        Rock.Enabled = True
        Top40.Enabled = True
        ClassicRock.Enabled = True
        Era.Enabled = True
        Comedy.Enabled = True
        Videos.Enabled = True

        ' Visiblecat is typed Object, so Enabled is looked up at run time and the lowercase
        ' spelling still matches because VB member names ignore case. An argument without that
        ' property would throw a MissingMemberException here.
        Visiblecat.enabled = False
        ' Leaving the home view hides favourites and shows Home as the way back; Home_Click
        ' reverses both.
        favourites.Hide()
        Home.Visible = True

        ' A category change also closes the settings popout if it was open; hiding an already
        ' hidden control has no effect.
        Settings_Popout.Hide()

    End Sub

    ''' <summary>
    ''' Returns to the home view by undoing what catagory_disable and the category handlers set:
    ''' every category button is enabled, favourites is shown, Home is hidden, the location label is
    ''' reset and all six station panels are hidden. It leaves Settings_Popout, the play panel and
    ''' the player alone, so a stream that is playing keeps going.
    ''' </summary>
    Private Sub Home_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Home.Click

        RockStations.Visible = False
        Rock.Enabled = True
        Top40.Enabled = True
        ClassicRock.Enabled = True
        Era.Enabled = True
        Comedy.Enabled = True
        Videos.Enabled = True
        favourites.Show()
        Home.Visible = False
        ' where is the location caption; each category handler writes its own text into it, and
        ' this resets it.
        where.Text = "Home"

        ' Category handlers only raise their own panel with BringToFront and never hide the
        ' previous one, so earlier panels stay visible underneath; this block is the only place
        ' that hides them all.
        RockStations.Visible = False
        top40stations.Visible = False
        classicrockstations.Visible = False
        erastations.Visible = False
        comedystations.Visible = False
        videostations.Visible = False

    End Sub

    ''' <summary>
    ''' Each category handler follows this pattern: show and raise its station panel, pass its own
    ''' button to catagory_disable, then set the location caption.
    ''' </summary>
    Private Sub Rock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rock.Click
        RockStations.Visible = True
        RockStations.BringToFront()

        catagory_disable(Rock)
        where.Text = "Rock"
    End Sub

    Private Sub Top40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Top40.Click
        top40stations.Visible = True
        top40stations.BringToFront()
        catagory_disable(Top40)
        where.Text = "Top40 / Charts"
    End Sub

    Private Sub ClassicRock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClassicRock.Click
        classicrockstations.Visible = True
        classicrockstations.BringToFront()
        catagory_disable(ClassicRock)
        where.Text = "Classic Rock"
    End Sub

    Private Sub Era_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Era.Click
        erastations.Visible = True
        erastations.BringToFront()
        catagory_disable(Era)
        where.Text = "Era"
    End Sub

    Private Sub Comedy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Comedy.Click
        comedystations.Visible = True
        comedystations.BringToFront()
        catagory_disable(Comedy)
        where.Text = "Comedy & Drama"
    End Sub

    Private Sub Videos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Videos.Click
        videostations.Visible = True
        videostations.BringToFront()
        catagory_disable(Videos)
        where.Text = "Videos"
    End Sub

    ''' <summary>
    ''' Toggles the popout based on its current visibility; BringToFront on show keeps it above
    ''' whichever station panel was raised last.
    ''' </summary>
    Private Sub Settings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Settings.Click
        If Settings_Popout.Visible = False Then
            Settings_Popout.Show()
            Settings_Popout.BringToFront()

        Else
            Settings_Popout.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Starts the stored station by handing urlbuffer to the player; the label reads Loading until
    ''' one of the player event handlers overwrites it.
    ''' </summary>
    Private Sub Play_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Play.Click

        stationlabel.Text = "Loading..."
        AxWindowsMediaPlayer1.URL = urlbuffer
        ' Hiding Play stops a second press from reloading the same address; the next station click
        ' shows it again.
        Play.Visible = False
        ' Stopping statustimer here keeps its ticks from overwriting the status messages written
        ' by the Buffering and PlayStateChange handlers.
        statustimer.Enabled = False

    End Sub

    ''' <summary>
    ''' ShowDialog is modal, so this handler waits until About closes. Dispose is needed afterwards
    ''' because a form shown with ShowDialog is only hidden, not disposed, when it closes.
    ''' </summary>
    Private Sub Settings_About_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Settings_About.Click
        Dim aboutwin As About = New About
        aboutwin.ShowDialog()
        aboutwin.Dispose()
    End Sub

    ''' <summary>
    ''' Fires when buffering starts and when it ends; the event argument is not checked, so the
    ''' label says Buffering in both cases until another handler writes it.
    ''' </summary>
    Private Sub AxWindowsMediaPlayer1_Buffering(ByVal sender As System.Object, ByVal e As AxWMPLib._WMPOCXEvents_BufferingEvent) Handles AxWindowsMediaPlayer1.Buffering
        stationlabel.Text = "Buffering..."
    End Sub

    ''' <summary>
    ''' Writes the cause to the label first and then calls error_handler. The string "159" is
    ''' converted to the Integer parameter and matches Case 159, so the generic message box appears
    ''' while the label already shows the cause.
    ''' </summary>
    Private Sub AxWindowsMediaPlayer1_EndOfStream(ByVal sender As System.Object, ByVal e As AxWMPLib._WMPOCXEvents_EndOfStreamEvent) Handles AxWindowsMediaPlayer1.EndOfStream
        stationlabel.Text = "An Error has occoured: 'END OF STREAM'"
        error_handler("159")

    End Sub

    ''' <summary>
    ''' A media error takes the same 159 path as end of stream; only the label text tells the two
    ''' apart.
    ''' </summary>
    Private Sub AxWindowsMediaPlayer1_MediaError(ByVal sender As System.Object, ByVal e As AxWMPLib._WMPOCXEvents_MediaErrorEvent) Handles AxWindowsMediaPlayer1.MediaError
        stationlabel.Text = "An Unknown Error has Occoured"
        error_handler("159")

    End Sub

    ''' <summary>
    ''' Reads the control's current playState instead of the event argument and maps it to three
    ''' messages. Playing shows the current media name, Stopped is reported as an error, and
    ''' Reconnecting or MediaEnded both count as a lost connection. Any other state, such as
    ''' buffering, transitioning or paused, leaves the label as it was.
    ''' </summary>
    Private Sub AxWindowsMediaPlayer1_PlayStateChange(ByVal sender As System.Object, ByVal e As AxWMPLib._WMPOCXEvents_PlayStateChangeEvent) Handles AxWindowsMediaPlayer1.PlayStateChange

        If AxWindowsMediaPlayer1.playState = WMPLib.WMPPlayState.wmppsPlaying Then
            ' The station name written by the click handler is replaced here by the name the
            ' player reports for the opened media.
            stationlabel.Text = "Now Playing: " & AxWindowsMediaPlayer1.currentMedia.name
        ElseIf AxWindowsMediaPlayer1.playState = WMPLib.WMPPlayState.wmppsStopped Then
            stationlabel.Text = "An Error has occoured: 'STOPPED'"
        ElseIf AxWindowsMediaPlayer1.playState = WMPLib.WMPPlayState.wmppsReconnecting Or AxWindowsMediaPlayer1.playState = WMPLib.WMPPlayState.wmppsMediaEnded Then
            stationlabel.Text = "An Error has occoured: 'CONNECTION LOST'"
        End If

    End Sub

    ''' <summary>
    ''' Enabled by every station click and disabled by Play_Click, so it runs only between choosing
    ''' a station and pressing Play. In that window it replaces the label with the player's current
    ''' media name, which is still the earlier stream if one is playing. Any exception from reading
    ''' that name is swallowed, and the label keeps its previous text.
    ''' </summary>
    Private Sub statustimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles statustimer.Tick
        Try
            stationlabel.Text = "Now Playing: " & AxWindowsMediaPlayer1.currentMedia.name

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Hover highlight for a station tile; the tile's Click handler further down selects the
    ''' stream.
    ''' </summary>
    Private Sub AbsoluteRadio_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AbsoluteRadio.MouseEnter
        AbsoluteRadio.Image = My.Resources.AbsoluteRadio_glow
    End Sub

    Private Sub AbsoluteRadio_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AbsoluteRadio.MouseLeave
        AbsoluteRadio.Image = My.Resources.AbsoluteRadio
    End Sub

    Private Sub TheArrow_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TheArrow.MouseEnter
        TheArrow.Image = My.Resources.TheArrow_glow
    End Sub

    Private Sub TheArrow_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TheArrow.MouseLeave
        TheArrow.Image = My.Resources.TheArrow
    End Sub

    Private Sub Rock1045_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rock1045.MouseEnter
        Rock1045.Image = My.Resources.Rock1045_glow
    End Sub

    Private Sub Rock1045_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rock1045.MouseLeave
        Rock1045.Image = My.Resources.Rock1045
    End Sub

    Private Sub Blitz_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Blitz.MouseEnter
        Blitz.Image = My.Resources.Blitz_glow
    End Sub

    Private Sub Blitz_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Blitz.MouseLeave
        Blitz.Image = My.Resources.Blitz
    End Sub

    Private Sub Anfield_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Anfield.MouseEnter
        Anfield.Image = My.Resources.Anfield_glow
    End Sub

    Private Sub Anfield_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Anfield.MouseLeave
        Anfield.Image = My.Resources.Anfield
    End Sub

    Private Sub PlanetRock_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlanetRock.MouseEnter
        PlanetRock.Image = My.Resources.PlanetRock_glow
    End Sub

    Private Sub PlanetRock_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlanetRock.MouseLeave
        PlanetRock.Image = My.Resources.PlanetRock
    End Sub

    ''' <summary>
    ''' Shows a message box chosen by a numeric code. The callers shown pass the string "159", which
    ''' converts to this Integer and selects the first case. Codes 160 and 162 show their own
    ''' messages, 161 and 163 match but do nothing, and any other value matches no case and shows
    ''' nothing. MsgBox is modal, so the calling player event handler waits until the user dismisses
    ''' it.
    ''' </summary>
    Private Sub error_handler(ByRef errorcode As Integer)

        Select Case errorcode
            Case 159

                MsgBox("An unknown error has occoured, if this error apperars continuously try restarting the program, reseting your internet adapter or check online for an update to this program.")

            Case 160

                MsgBox("No connection to this stream could be found, This station could be temporarily unavalible. Check you are connected to the internet")

            Case 161

            Case 162
                MsgBox("An Unknown error has Occoured. The program will now terminate. You may wish to report this error @ Obnotix.example")

            Case 163

        End Select
    End Sub

    ''' <summary>
    ''' Every station handler runs the same five steps: show the play panel, store the stream
    ''' address, write the station name, show Play, and start statustimer. Nothing plays yet; the
    ''' address only reaches the player when Play_Click runs.
    ''' </summary>
    Private Sub AbsoluteRadio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AbsoluteRadio.Click
        playpanel.Show()
        ' The address is stored unchanged, and the code never checks its format or whether it can
        ' be reached; that happens only when the player opens it after Play.
        urlbuffer = "http://wms.absoluteradio.co.uk/absoluteradio.co.uk/vr_hi"
        stationlabel.Text = "Absolute Radio"
        Play.Visible = True
        ' Starting the timer here means its next tick can overwrite the station name just written
        ' with the name of whatever media the player already has.
        statustimer.Enabled = True

    End Sub

    Private Sub TheArrow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TheArrow.Click
        playpanel.Show()
        ' An .m3u address names a playlist file rather than the audio itself; the code leaves
        ' reading the playlist to the player.
        urlbuffer = "http://media-ice.musicradio.com/ArrowMP3.m3u"
        stationlabel.Text = "The Arrow"
        Play.Visible = True
        statustimer.Enabled = True
    End Sub

    Private Sub Rock1045_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rock1045.Click
        playpanel.Show()
        urlbuffer = "http://stream.radiotime.com/listen.m3u?streamId=1238792&rti=dihyG20zO0hTXxAlEw5RVUUvWRpQGRcvWw5dQE5XJghCRhBxMQZZDAdSf34QRgU2XAdPWVVERGEfSlJ0HBVaEARFX3RqGAVFBUYGV1hQZgU%3d%7e%7e%7e"
        stationlabel.Text = "Rock 104.5"
        Play.Visible = True
        statustimer.Enabled = True
    End Sub

    Private Sub Blitz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Blitz.Click
        playpanel.Show()
        ' .asx is another playlist format that is passed straight to the player.
        urlbuffer = "http://play.internet-radio-guide.net/asx.php?id=290445"
        stationlabel.Text = "The Blitz"
        Play.Visible = True
        statustimer.Enabled = True
    End Sub

    Private Sub Anfield_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Anfield.Click
        playpanel.Show()
        urlbuffer = "http://shoutcast.internet-radio.org.uk/tunein.php/rocketradio/playlist.asx"
        stationlabel.Text = "Anfield FM"
        Play.Visible = True
        statustimer.Enabled = True

    End Sub

    Private Sub PlanetRock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlanetRock.Click
        playpanel.Show()
        ' Points directly at an .mp3 stream, while planetrockradio_Click uses the same address
        ' with .m3u appended, so those two tiles differ only in how the player reaches the stream.
        urlbuffer = "http://icy-e-04.sharp-stream.com/planetrock.mp3"
        stationlabel.Text = "Planet Rock"
        Play.Visible = True
        statustimer.Enabled = True
    End Sub

    Private Sub smashhits_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles smashhits.MouseEnter
        smashhits.Image = My.Resources.SmashHits_glow
    End Sub

    Private Sub smashhits_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles smashhits.MouseLeave
        smashhits.Image = My.Resources.SmashHits
    End Sub

    Private Sub realradio_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles realradio.MouseEnter
        realradio.Image = My.Resources.RealRadio_glow
    End Sub

    Private Sub realradio_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles realradio.MouseLeave
        realradio.Image = My.Resources.RealRadio
    End Sub

    Private Sub capitalscotland_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles capitalscotland.MouseEnter
        capitalscotland.Image = My.Resources.capitalscotland_glow
    End Sub

    Private Sub capitalscotland_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles capitalscotland.MouseLeave
        capitalscotland.Image = My.Resources.capitalscotland
    End Sub

    Private Sub capitallondon_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles capitallondon.MouseEnter
        capitallondon.Image = My.Resources.capitallondon_glow
    End Sub

    Private Sub capitallondon_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles capitallondon.MouseLeave
        capitallondon.Image = My.Resources.capitallondon
    End Sub

    Private Sub heart_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles heart.MouseEnter
        heart.Image = My.Resources.heart_glow
    End Sub

    Private Sub heart_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles heart.MouseLeave
        heart.Image = My.Resources.heart
    End Sub

    Private Sub thehits_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles thehits.MouseEnter
        thehits.Image = My.Resources.thehits_glow
    End Sub

    Private Sub thehits_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles thehits.MouseLeave
        thehits.Image = My.Resources.thehits
    End Sub

    ''' <summary>
    ''' Same five-step selection as the other station tiles; only the address and the label text
    ''' differ.
    ''' </summary>
    Private Sub smashhits_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles smashhits.Click
        playpanel.Show()
        urlbuffer = "http://tx.whatson.com/icecast.php?i=smashhits.mp3.m3u"
        stationlabel.Text = "Smash! Hits"
        Play.Visible = True
        statustimer.Enabled = True
    End Sub

    Private Sub realradio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles realradio.Click
        playpanel.Show()
        ' A .pls playlist on an explicit port; the whole string, port included, is what Play_Click
        ' later hands to the player.
        urlbuffer = "http://gmgmp3.shoutcast.streamuk.com:10032/listen.pls"
        stationlabel.Text = "Real Radio (Scotland)"
        Play.Visible = True
        statustimer.Enabled = True
    End Sub

    Private Sub capitalscotland_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles capitalscotland.Click
        playpanel.Show()
        urlbuffer = "http://media-ice.musicradio.com/CapitalGlasgowMP3.m3u"
        stationlabel.Text = "Capital FM (Scotland)"
        Play.Visible = True
        statustimer.Enabled = True
    End Sub

    Private Sub capitallondon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles capitallondon.Click
        playpanel.Show()
        ' Addresses without a file extension, like this one, are stored the same way, since the
        ' handler never inspects the format.
        urlbuffer = "http://mediasrv-sov.musicradio.com/CapitalRadio"
        stationlabel.Text = "Capital FM (London)"
        Play.Visible = True
        statustimer.Enabled = True
    End Sub

    Private Sub heart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles heart.Click
        playpanel.Show()
        urlbuffer = "http://mediasrv-sov.musicradio.com/2CR"
        stationlabel.Text = "Heart"
        Play.Visible = True
        statustimer.Enabled = True
    End Sub

    Private Sub thehits_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles thehits.Click
        playpanel.Show()
        urlbuffer = "http://tx.whatson.com/icecast.php?i=hits.mp3.m3u"
        stationlabel.Text = "The Hits Radio"
        Play.Visible = True
        statustimer.Enabled = True
    End Sub

    Private Sub absoluteclassicrock_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles absoluteclassicrock.MouseEnter
        absoluteclassicrock.Image = My.Resources.absoluteclassicrock_glow
    End Sub

    Private Sub absoluteclassicrock_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles absoluteclassicrock.MouseLeave
        absoluteclassicrock.Image = My.Resources.absoluteclassicrock
    End Sub

    Private Sub realxs_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles realxs.MouseEnter
        realxs.Image = My.Resources.RealXS_glow
    End Sub

    Private Sub realxs_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles realxs.MouseLeave
        realxs.Image = My.Resources.RealXS
    End Sub

    Private Sub radiocaroline_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radiocaroline.MouseEnter
        radiocaroline.Image = My.Resources.RadioCaroline_glow
    End Sub

    Private Sub radiocaroline_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radiocaroline.MouseLeave
        radiocaroline.Image = My.Resources.RadioCaroline
    End Sub

    ''' <summary>
    ''' Uses its own PlanetRock2 images, separate from the PlanetRock tile above, although its click
    ''' points at a playlist for the same stream.
    ''' </summary>
    Private Sub planetrockradio_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles planetrockradio.MouseEnter
        planetrockradio.Image = My.Resources.PlanetRock2_glow
    End Sub

    Private Sub planetrockradio_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles planetrockradio.MouseLeave
        planetrockradio.Image = My.Resources.PlanetRock2
    End Sub

    Private Sub classicrockradio_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles classicrockradio.MouseEnter
        classicrockradio.Image = My.Resources.ClassicRockRadio_glow
    End Sub

    Private Sub classicrockradio_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles classicrockradio.MouseLeave
        classicrockradio.Image = My.Resources.ClassicRockRadio
    End Sub

    ''' <summary>
    ''' Same host as AbsoluteRadio_Click with a different final path segment; the 00s, 90s and 80s
    ''' tiles further down follow this pattern too.
    ''' </summary>
    Private Sub absoluteclassicrock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles absoluteclassicrock.Click
        playpanel.Show()
        urlbuffer = "http://wms.absoluteradio.co.uk/absoluteradio.co.uk/vc_hi"
        stationlabel.Text = "Absolute Classic Rock"
        Play.Visible = True
        statustimer.Enabled = True
    End Sub

    Private Sub realxs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles realxs.Click
        playpanel.Show()
        urlbuffer = "http://gmgmp3.shoutcast.streamuk.com:10010/"
        stationlabel.Text = "Real XS"
        Play.Visible = True
        statustimer.Enabled = True
    End Sub

    Private Sub radiocaroline_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radiocaroline.Click
        playpanel.Show()
        urlbuffer = "http://wm1.radiocaroline.net/radiocaroline"
        stationlabel.Text = "Radio Caroline"
        Play.Visible = True
        statustimer.Enabled = True
    End Sub

    Private Sub planetrockradio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles planetrockradio.Click
        playpanel.Show()
        ' Same stream as PlanetRock_Click but through its .m3u playlist; choosing either tile
        ' replaces urlbuffer in the same way.
        urlbuffer = "http://icy-e-04.sharp-stream.com/planetrock.mp3.m3u"
        stationlabel.Text = "Planet Rock Radio"
        Play.Visible = True
        statustimer.Enabled = True
    End Sub

    Private Sub classicrockradio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles classicrockradio.Click
        playpanel.Show()
        urlbuffer = "http://radiodelsuronline.com/classicrock/listen.asx"
        stationlabel.Text = "Classic Rock Radio"
        Play.Visible = True
        statustimer.Enabled = True
    End Sub

    Private Sub absolute00_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles absolute00.MouseEnter
        absolute00.Image = My.Resources.absolute00_glow
    End Sub

    Private Sub absolute00_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles absolute00.MouseLeave
        absolute00.Image = My.Resources.absolute00
    End Sub

    Private Sub absolute90_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles absolute90.MouseEnter
        absolute90.Image = My.Resources.absolute90_glow
    End Sub

    Private Sub absolute90_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles absolute90.MouseLeave
        absolute90.Image = My.Resources.absolute90
    End Sub

    Private Sub absolute80_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles absolute80.MouseEnter
        absolute80.Image = My.Resources.absolute80_glow
    End Sub

    Private Sub absolute80_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles absolute80.MouseLeave
        absolute80.Image = My.Resources.absolute80
    End Sub

    Private Sub absolute70_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles absolute70.MouseEnter
        absolute70.Image = My.Resources.absolute70_glow
    End Sub

    Private Sub absolute70_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles absolute70.MouseLeave
        absolute70.Image = My.Resources.absolute70
    End Sub

    Private Sub absolute60_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles absolute60.MouseEnter
        absolute60.Image = My.Resources.absolute60_glow
    End Sub

    Private Sub absolute60_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles absolute60.MouseLeave
        absolute60.Image = My.Resources.absolute60
    End Sub

    ''' <summary>
    ''' First of five decade tiles. The 00s, 90s and 80s tiles share one host and differ only in the
    ''' path, while the 70s and 60s tiles point to .pls playlists on another host.
    ''' </summary>
    Private Sub absolute00_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles absolute00.Click
        playpanel.Show()
        urlbuffer = "http://wms.absoluteradio.co.uk/absoluteradio.co.uk/a0_hi"
        stationlabel.Text = "Absolute Radio 00s"
        Play.Visible = True
        statustimer.Enabled = True
    End Sub

    Private Sub absolute90_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles absolute90.Click
        playpanel.Show()
        urlbuffer = "http://wms.absoluteradio.co.uk/absoluteradio.co.uk/a9_hi"
        stationlabel.Text = "Absolute Radio 90s"
        Play.Visible = True
        statustimer.Enabled = True
    End Sub

    Private Sub absolute80_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles absolute80.Click
        playpanel.Show()
        urlbuffer = "http://wms.absoluteradio.co.uk/absoluteradio.co.uk/a8_hi"
        stationlabel.Text = "Absolute Radio 80s"
        Play.Visible = True
        statustimer.Enabled = True
    End Sub

    Private Sub absolute70_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles absolute70.Click
        playpanel.Show()
        ' A .pls playlist rather than a direct stream path; whether it works is only reported by
        ' the player events after Play is pressed.
        urlbuffer = "http://mp3-a7-128.as34763.net/listen.pls"
        stationlabel.Text = "Absolute Radio 70s"
        Play.Visible = True
        statustimer.Enabled = True
    End Sub

    Private Sub absolute60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles absolute60.Click
        playpanel.Show()
        urlbuffer = "http://mp3-a6-128.as34763.net/listen.pls"
        stationlabel.Text = "Absolute Radio 60s"
        Play.Visible = True
        statustimer.Enabled = True
    End Sub

    Private Sub radio4ex_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radio4ex.MouseEnter
        radio4ex.Image = My.Resources.radio4ex_glow
    End Sub

    Private Sub radio4ex_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radio4ex.MouseLeave
        radio4ex.Image = My.Resources.radio4ex
    End Sub

    Private Sub rokbritish_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rokbritish.MouseEnter
        rokbritish.Image = My.Resources.rokbritish_glow
    End Sub

    Private Sub rokbritish_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rokbritish.MouseLeave
        rokbritish.Image = My.Resources.rokbritish
    End Sub

    Private Sub rokus_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rokus.MouseEnter
        rokus.Image = My.Resources.rokus_glow
    End Sub

    Private Sub rokus_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rokus.MouseLeave
        rokus.Image = My.Resources.rokus
    End Sub

    Private Sub comedy181_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comedy181.MouseEnter
        comedy181.Image = My.Resources.comedy181_glow
    End Sub

    Private Sub comedy181_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comedy181.MouseLeave
        comedy181.Image = My.Resources.comedy181
    End Sub

    ''' <summary>
    ''' An .asx playlist; after Play, the Buffering and PlayStateChange handlers report how opening
    ''' it goes.
    ''' </summary>
    Private Sub radio4ex_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radio4ex.Click
        playpanel.Show()
        urlbuffer = "http://www.bbc.co.uk/radio/listen/live/r4x.asx"
        stationlabel.Text = "BBC Radio 4 Extra"
        Play.Visible = True
        statustimer.Enabled = True
    End Sub

    Private Sub rokbritish_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rokbritish.Click
        playpanel.Show()
        ' A bare address and port with no path; urlbuffer holds it exactly as written.
        urlbuffer = "http://159.253.145.178:9155"
        stationlabel.Text = "ROK British Comedy"
        Play.Visible = True
        statustimer.Enabled = True
    End Sub

    Private Sub rokus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rokus.Click
        playpanel.Show()
        ' Same host as rokbritish_Click but a different port, so the two tiles reach different
        ' streams on one server.
        urlbuffer = "http://159.253.145.178:9160"
        stationlabel.Text = "ROK American Comedy"
        Play.Visible = True
        statustimer.Enabled = True
    End Sub

    Private Sub comedy181_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comedy181.Click
        playpanel.Show()
        urlbuffer = "http://108.61.73.118:8026"
        stationlabel.Text = "181.fm Comedy Chanel"
        Play.Visible = True
        statustimer.Enabled = True
    End Sub

    ''' <summary>
    ''' Reuses the PStop5 images, so this tile looks the same as PStop5 on hover, and its click
    ''' opens the same page.
    ''' </summary>
    Private Sub prydectop5_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles prydectop5.MouseEnter
        prydectop5.Image = My.Resources.PStop5_glow
    End Sub

    Private Sub prydectop5_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles prydectop5.MouseLeave
        prydectop5.Image = My.Resources.PStop5
    End Sub

    Private Sub falconx_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles falconx.MouseEnter
        falconx.Image = My.Resources.falconx_glow
    End Sub

    Private Sub falconx_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles falconx.MouseLeave
        falconx.Image = My.Resources.falconx
    End Sub

    ''' <summary>
    ''' Opens a web page in the default browser instead of selecting a stream, so playpanel,
    ''' urlbuffer and statustimer are left untouched.
    ''' </summary>
    Private Sub falconx_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles falconx.Click
        System.Diagnostics.Process.Start("http://prydecsoftware.example/falconx/")
    End Sub

    ''' <summary>
    ''' Same address as PStop5_Click, so both tiles lead to the same page.
    ''' </summary>
    Private Sub prydectop5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles prydectop5.Click
        System.Diagnostics.Process.Start("http://www.youtube.com/watch?v=Xy12AbCdEfG&list=PLexamplePlaylist000000000000000")
    End Sub
End Class
