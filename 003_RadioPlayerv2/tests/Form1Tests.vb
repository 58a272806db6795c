Imports System.IO
Imports System.Reflection

''' <summary>
''' Runs Form1 with the stand-in player, whose streams come from the stand-in web server serving a
''' folder that each test fills.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly server As ContentServer
    Private ReadOnly dialogs As New Dialogs
    Private ReadOnly form As New Radio_Player_v2.Form1

    Public Sub New()
        Directory.CreateDirectory(Path.Combine(folder, "absoluteradio.co.uk"))
        File.WriteAllText(Path.Combine(folder, "absoluteradio.co.uk", "vr_hi"), "stream")
        server = New ContentServer(folder, 0)
        server.Start()
        ' Every WebRequest now goes to the local server as its proxy, so station host names are
        ' answered from the test folder.
        Net.WebRequest.DefaultWebProxy = New Net.WebProxy("127.0.0.1", server.Port)
        ' The form is shown so child controls report Visible truthfully; a child of a hidden form
        ' always reads as not visible.
        form.Show()
    End Sub

    ''' <summary>
    ''' Calls a private handler by reflection and rethrows the handler's own exception instead of
    ''' TargetInvocationException, so Record.Exception sees types such as Win32Exception.
    ''' </summary>
    Private Function Invoke(name As String, ParamArray args As Object()) As Object
        Try
            Return GetType(Radio_Player_v2.Form1).GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form, args)
        Catch ex As TargetInvocationException
            Throw ex.InnerException
        End Try
    End Function

    ''' <summary>
    ''' Handlers are named after their tile, for example "Rock" gives "Rock_Click". The form is
    ''' passed as sender.
    ''' </summary>
    Private Sub Click(tile As String)
        Invoke(tile & "_Click", form, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Searches nested controls too. Single throws if no control, or more than one, has the name.
    ''' </summary>
    Private Function Tile(name As String) As Control
        Return form.Controls.Find(name, True).Single()
    End Function

    ''' <summary>
    ''' The two arrays are parallel: each category name sits at the index of its station panel.
    ''' </summary>
    ReadOnly categories As String() = {"Rock", "Top40", "ClassicRock", "Era", "Comedy", "Videos"}
    ReadOnly panels As String() = {"RockStations", "top40stations", "classicrockstations", "erastations", "comedystations", "videostations"}

    <Theory>
    <InlineData("Rock", "RockStations", "Rock")>
    <InlineData("Top40", "top40stations", "Top40 / Charts")>
    <InlineData("ClassicRock", "classicrockstations", "Classic Rock")>
    <InlineData("Era", "erastations", "Era")>
    <InlineData("Comedy", "comedystations", "Comedy & Drama")>
    <InlineData("Videos", "videostations", "Videos")>
    Public Sub CategoryTileOpensItsStationsAndDisablesOnlyItself(category As String, panel As String, heading As String)
        ' The popout is opened and the Rock panel picked first. That checks that a category click
        ' hides the popout and re-enables the previously disabled tile, except when Rock itself is
        ' clicked again.
        Click("Settings")
        Click("Rock")
        Click(category)
        Assert.True(Tile(panel).Visible)
        ' Index 0 in Controls is the front of the z-order, so the panel must be brought to the
        ' front.
        Assert.Equal(Tile(panel), form.Controls(0))
        ' Compares the clicked tile's state with each tile's Enabled value, in order. Only the
        ' clicked tile should be disabled.
        Assert.Equal(categories.Select(Function(c) c <> category), categories.Select(Function(c) Tile(c).Enabled))
        Assert.False(form.favourites.Visible)
        Assert.True(form.Home.Visible)
        Assert.False(form.Settings_Popout.Visible)
        Assert.Equal(heading, form.where.Text)
    End Sub

    <Fact>
    Public Sub HomeHidesEveryStationPanel()
        Click("Rock")
        Click("Era")
        Click("Videos")
        Click("Home")
        Assert.All(panels, Sub(p) Assert.False(Tile(p).Visible))
        Assert.All(categories, Sub(c) Assert.True(Tile(c).Enabled))
        Assert.True(form.favourites.Visible)
        Assert.False(form.Home.Visible)
        Assert.Equal("Home", form.where.Text)
    End Sub

    <Theory>
    <InlineData("AbsoluteRadio", "Absolute Radio")>
    <InlineData("TheArrow", "The Arrow")>
    <InlineData("Rock1045", "Rock 104.5")>
    <InlineData("Blitz", "The Blitz")>
    <InlineData("Anfield", "Anfield FM")>
    <InlineData("PlanetRock", "Planet Rock")>
    <InlineData("smashhits", "Smash! Hits")>
    <InlineData("realradio", "Real Radio (Scotland)")>
    <InlineData("capitalscotland", "Capital FM (Scotland)")>
    <InlineData("capitallondon", "Capital FM (London)")>
    <InlineData("heart", "Heart")>
    <InlineData("thehits", "The Hits Radio")>
    <InlineData("absoluteclassicrock", "Absolute Classic Rock")>
    <InlineData("realxs", "Real XS")>
    <InlineData("radiocaroline", "Radio Caroline")>
    <InlineData("planetrockradio", "Planet Rock Radio")>
    <InlineData("classicrockradio", "Classic Rock Radio")>
    <InlineData("absolute00", "Absolute Radio 00s")>
    <InlineData("absolute90", "Absolute Radio 90s")>
    <InlineData("absolute80", "Absolute Radio 80s")>
    <InlineData("absolute70", "Absolute Radio 70s")>
    <InlineData("absolute60", "Absolute Radio 60s")>
    <InlineData("radio4ex", "BBC Radio 4 Extra")>
    <InlineData("rokbritish", "ROK British Comedy")>
    <InlineData("rokus", "ROK American Comedy")>
    <InlineData("comedy181", "181.fm Comedy Chanel")>
    Public Sub StationTileShowsThePlayPanel(station As String, name As String)
        ' Picking a station shows the play panel and starts the status timer; playing is a
        ' separate click.
        Click(station)
        Assert.True(form.playpanel.Visible)
        Assert.Equal(name, form.stationlabel.Text)
        Assert.True(form.Play.Visible)
        Assert.True(form.statustimer.Enabled)
    End Sub

    <Fact>
    Public Sub PlayConnectsToTheStationAndShowsWhatPlays()
        Dim shown As New List(Of String)
        ' Records each label change in order, including passing states such as "Loading...".
        AddHandler form.stationlabel.TextChanged, Sub() shown.Add(form.stationlabel.Text)
        Click("AbsoluteRadio")
        Click("Play")
        Assert.Equal({"Absolute Radio", "Loading...", "Buffering...", "Now Playing: vr_hi"}, shown)
        Assert.Equal("http://wms.absoluteradio.co.uk/absoluteradio.co.uk/vr_hi", form.AxWindowsMediaPlayer1.URL)
        Assert.False(form.Play.Visible)
        Assert.False(form.statustimer.Enabled)
        Assert.Empty(dialogs.Messages)
    End Sub

    <Fact>
    Public Sub PlayOfAStationWithNoAnswerShowsTheError()
        Click("rokbritish")
        Click("Play")
        Dialogs.PumpUntil(Function() dialogs.Messages.Count > 0)
        Assert.Equal("An Unknown Error has Occoured", form.stationlabel.Text)
        Assert.Equal({"An unknown error has occoured, if this error apperars continuously try restarting the program, reseting your internet adapter or check online for an update to this program."}, dialogs.Messages)
    End Sub

    <Fact>
    Public Sub StoppedPlayerShowsItsMessage()
        Click("AbsoluteRadio")
        Click("Play")
        ' Clearing the URL stops the player, which is expected to put the stopped state into the
        ' label.
        form.AxWindowsMediaPlayer1.URL = ""
        Assert.Equal("An Error has occoured: 'STOPPED'", form.stationlabel.Text)
    End Sub

    <Fact>
    Public Sub StatusTimerShowsWhatStillPlaysAfterAnotherStationIsPicked()
        Click("AbsoluteRadio")
        Click("Play")
        ' Picking another station does not stop playback. The timer it re-enables must rewrite the
        ' label with the stream still playing.
        Click("heart")
        Dialogs.PumpUntil(Function() form.stationlabel.Text = "Now Playing: vr_hi", 10)
    End Sub

    <Fact>
    Public Sub SettingsTogglesThePopoutWhoseAboutOpensModally()
        Click("Settings")
        Assert.True(form.Settings_Popout.Visible)
        Click("Settings")
        Assert.False(form.Settings_Popout.Visible)

        ' The click blocks while the About window is modal. This timer still ticks inside that
        ' modal loop, records Modal and presses OK to end it. ToArray snapshots OpenForms because
        ' closing the window changes the collection.
        Dim modal As Boolean = False
        Dim watcher As New Timer With {.Interval = 20}
        AddHandler watcher.Tick, Sub()
                                     For Each about As Radio_Player_v2.About In Application.OpenForms.OfType(Of Radio_Player_v2.About)().ToArray()
                                         modal = about.Modal
                                         about.OK.PerformClick()
                                     Next
                                 End Sub
        watcher.Start()
        Click("Settings_About")
        watcher.Dispose()
        Assert.True(modal)
    End Sub

    <Fact>
    Public Sub HoverSwapsEachTileToItsGlowAndBack()
        ' Every hover handler is found by name. The fixed count of 83 makes a handler that is
        ' added or removed fail the test.
        Dim hovers As IEnumerable(Of MethodInfo) = GetType(Radio_Player_v2.Form1).GetMethods(BindingFlags.NonPublic Or BindingFlags.Instance).Where(Function(m) m.Name.EndsWith("_MouseEnter") OrElse m.Name.EndsWith("_MouseLeave"))
        Assert.Equal(83, hovers.Count())
        For Each hover As MethodInfo In hovers
            Dim before As Image() = AllImages()
            hover.Invoke(form, {form, EventArgs.Empty})
            ' Images are compared by reference, position by position, so each enter or leave must
            ' swap exactly one image.
            Assert.Equal(1, AllImages().Zip(before, Function(a, b) a IsNot b).Count(Function(changed) changed))
        Next
    End Sub

    Private Function AllImages() As Image()
        Dim controls As IEnumerable(Of Control) = {form}
        Dim images As New List(Of Image)
        While controls.Any()
            images.AddRange(controls.OfType(Of PictureBox).Select(Function(p) p.Image))
            images.AddRange(controls.Select(Function(c) c.BackgroundImage))
            controls = controls.SelectMany(Function(c) c.Controls.Cast(Of Control)()).ToArray()
        End While
        Return images.ToArray()
    End Function

    <Fact>
    Public Sub LinkTilesHandTheirPagesToTheBrowser()
        For Each link As String In {"LatestPanel", "latest_icon", "Twitter", "PStop5", "prydectop5", "falconx"}
            ' Mono cannot start a browser here, so Process.Start throws once it has the page.
            Assert.IsType(Of ComponentModel.Win32Exception)(Record.Exception(Sub() Click(link)))
        Next
    End Sub

    <Fact>
    Public Sub ErrorHandlerShowsMessagesOnlyForItsCodes()
        ' Only three of these six codes may show a message, in the order asserted. Pump lets
        ' queued message boxes appear first.
        For Each code As Integer In {159, 160, 161, 162, 163, 164}
            Invoke("error_handler", code)
        Next
        Dialogs.Pump(200)
        Assert.Equal(3, dialogs.Messages.Count)
        Assert.StartsWith("An unknown error has occoured", dialogs.Messages(0))
        Assert.StartsWith("No connection to this stream could be found", dialogs.Messages(1))
        Assert.StartsWith("An Unknown error has Occoured. The program will now terminate.", dialogs.Messages(2))
    End Sub

    ''' <summary>
    ''' The form is disposed before the server stops, and the served folder is deleted last.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
        dialogs.Dispose()
        server.Stop()
        Directory.Delete(folder, True)
    End Sub
End Class
