Imports System.IO
Imports System.Reflection
Imports Evdetor_X_Music_Player
Imports Evdetor_X_Music_Player.My

''' <summary>
''' Runs the main window and the playlist windows as the program joins them, in a scratch working
''' folder: under Mono the program's C:\ProgramData\… paths are plain file names there.
''' </summary>
Public Class PlaylistTests
    Implements IDisposable

    Const Content As String = "C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist "
    Const Art As String = "C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist "
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly dialogs As New Dialogs
    Private ReadOnly settings As MySettings = MySettings.Default
    ''' <summary>What the next file dialog answers with.</summary>
    Private chosen As String()
    Private ReadOnly fileDialogs As New Timer With {.Interval = 20}

    ''' <summary>
    ''' The folder is created before it becomes the working directory, and settings are reset, so
    ''' each test starts with no playlist files and default slot names, genres and theme.
    ''' </summary>
    Public Sub New()
        Directory.CreateDirectory(folder)
        Environment.CurrentDirectory = folder
        settings.Reset()
        AddHandler fileDialogs.Tick, AddressOf AnswerFileDialog
        fileDialogs.Start()
    End Sub

    ''' <summary>
    ''' Runs on each timer tick, including while a file dialog blocks inside its own message loop.
    ''' It reads FileDialog's non-public form field by reflection and acts only once that window is
    ''' visible: it stores chosen as the dialog's file names and sets DialogResult to OK, which ends
    ''' the modal loop so the program reads chosen back as the user's pick.
    ''' </summary>
    Private Sub AnswerFileDialog(sender As Object, e As EventArgs)
        ' Only the picker owned by the default Selected_Playlist instance is answered, so the
        ' playlist window's add and album-art buttons get their answers here.
        Dim picker As OpenFileDialog = MyProject.Forms.Selected_Playlist.OpenFileDialog1
        Dim window As Form = CType(GetType(FileDialog).GetField("form", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(picker), Form)
        If window IsNot Nothing AndAlso window.Visible Then
            GetType(FileDialog).GetField("fileNames", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(picker, chosen)
            window.DialogResult = DialogResult.OK
        End If
    End Sub

    ''' <summary>Writes a slot's two files as the program saves them, and names the slot.</summary>
    Private Sub WritePlaylist(slot As Integer, name As String, ParamArray songs As String())
        ' The key is built by concatenation, so slot 12 writes "Playlist12_Name", the same setting
        ' the tests read as settings.Playlist12_Name.
        settings("Playlist" & slot & "_Name") = name
        Directory.CreateDirectory(Content & slot)
        ' The playlist name runs straight into the suffix, so name "Road" in slot 12 gives Content
        ' & "12\RoadContents.txt". Each song gets "/music/" in front, so "a.mp3" is stored as
        ' "/music/a.mp3".
        File.WriteAllLines(Content & slot & "\" & name & "Contents.txt", songs.Select(Function(song) "/music/" & song))
        ' This file holds the bare names, line for line with the Contents file. With no songs,
        ' both files are written empty.
        File.WriteAllLines(Content & slot & "\" & name & "SafeFileNames.txt", songs)
    End Sub

    ''' <summary>
    ''' Reads the default instance on every use, so after Form1 is set to Nothing the next access
    ''' builds a fresh window.
    ''' </summary>
    Private ReadOnly Property Main As Form1
        Get
            Return MyProject.Forms.Form1
        End Get
    End Property

    Private ReadOnly Property Playlist As Selected_Playlist
        Get
            Return MyProject.Forms.Selected_Playlist
        End Get
    End Property

    ''' <summary>Chooses a slot in the main window's album list.</summary>
    Private Sub Choose(slot As Integer)
        ' The window is shown before its list is touched, so the form's load handling has already
        ' run.
        Main.Show()
        Main.ListView1.Items(slot - 1).Selected = True
        ' The private ItemActivate handler is called directly by reflection, with the list as
        ' sender, instead of simulating a double-click.
        GetType(Form1).GetMethod("ListView1_ItemActivate", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Main, {Main.ListView1, EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Copies the items into an array so Assert.Equal compares contents and order.
    ''' </summary>
    Private Function Items(list As ListBox) As String()
        Return list.Items.Cast(Of String)().ToArray()
    End Function

    <Fact>
    Public Sub NamingAnEmptySlotOpensIt()
        ' This is the answer the dialogs helper gives to the program's name prompt.
        dialogs.Input = "Road"
        Choose(3)
        Assert.Equal({"Please Insert A Playlist Name"}, dialogs.Messages)
        Assert.Equal("Road", settings.Playlist3_Name)
        Assert.Equal("Road", Main.ListView1.Items(2).Text)
        Assert.True(Playlist.Visible)
        Assert.Equal("Road", Playlist.Label2.Text)
    End Sub

    <Fact>
    Public Sub EmptyNameOpensNothing()
        ' No Input is set, so the name prompt gets an empty answer. Application.OpenForms is
        ' checked instead of Playlist, because reading Playlist would itself create the window.
        Choose(3)
        Assert.Equal("", settings.Playlist3_Name)
        Assert.Empty(Application.OpenForms.OfType(Of Selected_Playlist)())
    End Sub

    <Fact>
    Public Sub OpeningANamedSlotFillsBothListsFromItsFiles()
        ' The genre is set only in settings. The window must take Label4 from there, not from a
        ' file.
        WritePlaylist(12, "Road", "a.mp3", "b.mp3")
        settings.Playlist12_Genre = "Rock"
        Choose(12)
        Assert.Equal("Road", Playlist.Label2.Text)
        Assert.Equal("Rock", Playlist.Label4.Text)
        Assert.Equal({"a.mp3", "b.mp3"}, Items(Playlist.ListBox1))
        Assert.Equal({"/music/a.mp3", "/music/b.mp3"}, Items(Playlist.ListBox2))
    End Sub

    <Fact>
    Public Sub SlotsOfOneNameAreBothLoaded()
        ' Two slots share the name "Road". Opening slot 2 is expected to load slot 2's songs and
        ' then slot 5's.
        WritePlaylist(2, "Road", "a.mp3")
        WritePlaylist(5, "Road", "b.mp3")
        Choose(2)
        Assert.Equal({"a.mp3", "b.mp3"}, Items(Playlist.ListBox1))
    End Sub

    <Fact>
    Public Sub SongsAreAddedAndDeleted()
        WritePlaylist(1, "Road")
        Choose(1)
        ' Must be set before the click, because the timer answers the dialog that the click opens.
        ' The three paths become bare names in ListBox1 and full paths in ListBox2, in the same
        ' order.
        chosen = {"/music/x.mp3", "/music/y.mp3", "/music/z.mp3"}
        Playlist.AddSongsToCurrentPlaylistToolStripMenuItem.PerformClick()
        Assert.Equal({"x.mp3", "y.mp3", "z.mp3"}, Items(Playlist.ListBox1))
        Assert.Equal(chosen, Items(Playlist.ListBox2))

        ' The path at the deleted name's place goes with it.
        Playlist.ListBox1.SelectedIndex = 1
        ' Index 1 is "y.mp3".
        Playlist.DeleteSelectedSongFromPlaylistToolStripMenuItem.PerformClick()
        Assert.Equal({"x.mp3", "z.mp3"}, Items(Playlist.ListBox1))
        Assert.Equal({"/music/x.mp3", "/music/z.mp3"}, Items(Playlist.ListBox2))

        Playlist.DeleteAllSongsFromPlaylistToolStripMenuItem.PerformClick()
        Assert.Empty(Playlist.ListBox1.Items)
        Assert.Empty(Playlist.ListBox2.Items)
    End Sub

    <Fact>
    Public Sub DeletingTheLaterOfTwoSongsOfOneNameKeepsTheListsPaired()
        WritePlaylist(1, "Road")
        Choose(1)
        ' Two paths share the bare name x.mp3. Deleting index 2 must remove "/other/x.mp3", not
        ' the first path of that name, or the two lists would stop matching by index.
        chosen = {"/music/x.mp3", "/music/y.mp3", "/other/x.mp3"}
        Playlist.AddSongsToCurrentPlaylistToolStripMenuItem.PerformClick()
        Playlist.ListBox1.SelectedIndex = 2
        Playlist.DeleteSelectedSongFromPlaylistToolStripMenuItem.PerformClick()
        Assert.Equal({"x.mp3", "y.mp3"}, Items(Playlist.ListBox1))
        Assert.Equal({"/music/x.mp3", "/music/y.mp3"}, Items(Playlist.ListBox2))
    End Sub

    <Fact>
    Public Sub DeletingTheLastSongLeavesBothListsEmpty()
        WritePlaylist(1, "Road", "a.mp3")
        Choose(1)
        ' No index is selected here. With a single song, the delete is still expected to clear
        ' both lists.
        Playlist.DeleteSelectedSongFromPlaylistToolStripMenuItem.PerformClick()
        Assert.Empty(Playlist.ListBox1.Items)
        Assert.Empty(Playlist.ListBox2.Items)
    End Sub

    <Fact>
    Public Sub SaveWritesTheSongsInOrderIntoEverySlotOfTheName()
        WritePlaylist(11, "Road", "a.mp3")
        WritePlaylist(20, "Road")
        Choose(11)
        ' Songs are added to both lists directly, at the same position, as the add button would.
        Playlist.ListBox1.Items.Add("b.mp3")
        Playlist.ListBox2.Items.Add("/music/b.mp3")
        ' Button5 saves. Slots 11 and 20 are both named "Road", so slot 20's empty files must be
        ' overwritten with the same two songs.
        Playlist.Button5.PerformClick()
        For Each slot As Integer In {11, 20}
            Assert.Equal({"/music/a.mp3", "/music/b.mp3"}, File.ReadAllLines(Content & slot & "\RoadContents.txt"))
            Assert.Equal({"a.mp3", "b.mp3"}, File.ReadAllLines(Content & slot & "\RoadSafeFileNames.txt"))
        Next
    End Sub

    <Fact>
    Public Sub SaveOfANameNoSlotHoldsWritesNothing()
        WritePlaylist(1, "Road", "a.mp3")
        Choose(1)
        ' The save uses the name in Label2. No slot holds "Elsewhere".
        Playlist.Label2.Text = "Elsewhere"
        Playlist.Button5.PerformClick()
        ' Only the two files from WritePlaylist may exist. A third would mean the save wrote under
        ' the new name.
        Assert.Equal(2, Directory.GetFiles(folder).Length)
    End Sub

    <Fact>
    Public Sub ClosingOffersToSaveAndReopensThePlaylistInTheMainWindow()
        WritePlaylist(7, "Road", "a.mp3")
        Choose(7)
        Main.Label2.Text = "Playing"
        Playlist.DeleteAllSongsFromPlaylistToolStripMenuItem.PerformClick()
        chosen = {"/music/c.mp3"}
        Playlist.AddSongsToCurrentPlaylistToolStripMenuItem.PerformClick()
        ' Answers the save question that closing (Button2) asks.
        dialogs.Answer = DialogResult.Yes
        Playlist.Button2.PerformClick()
        Assert.Equal({"Would You Like To Save The Changes You Have Made"}, dialogs.Messages)
        Assert.Equal({"c.mp3"}, File.ReadAllLines(Content & "7\RoadSafeFileNames.txt"))
        Assert.Equal("Idle", Main.Label2.Text)
        Assert.Equal({"c.mp3"}, Items(Main.ListBox1))
        Assert.Equal(7, settings.currently_selected)

        ' A restart reopens it.
        MyProject.Forms.Form1 = Nothing
        ' The main window is built anew. Its load is expected to reopen slot 7 from
        ' currently_selected and fill both lists from the saved files.
        Main.Show()
        Assert.Equal({"c.mp3"}, Items(Main.ListBox1))
        Assert.Equal({"/music/c.mp3"}, Items(Main.ListBox2))
    End Sub

    ''' <summary>
    ''' Opens the edit window, fills its name and genre, and applies them with Button4. It then
    ''' processes window messages until a message box has been recorded, so callers can assert on
    ''' the outcome.
    ''' </summary>
    Private Function EditInformation(name As String, genre As String) As Edit_Information
        Playlist.Button3.PerformClick()
        Dim edit As Edit_Information = MyProject.Forms.Edit_Information
        edit.TextBox1.Text = name
        edit.ComboBox1.Text = genre
        edit.Button4.PerformClick()
        Dialogs.PumpUntil(Function() dialogs.Messages.Count > 0)
        Return edit
    End Function

    <Fact>
    Public Sub EditInformationRenamesThePlaylist()
        WritePlaylist(15, "Road", "a.mp3")
        Choose(15)
        EditInformation("Drive", "Rock")
        Assert.Equal({"Your Changes Have Been Applied Successfully"}, dialogs.Messages)
        Assert.Equal({"a.mp3"}, File.ReadAllLines(Content & "15\DriveSafeFileNames.txt"))
        Assert.False(File.Exists(Content & "15\RoadSafeFileNames.txt"))
        ' Both files end in a line break, so the program writes the name and genre as full lines.
        Assert.Equal("Drive" & Environment.NewLine, File.ReadAllText(Content & "15\Playlist 15 Name.txt"))
        Assert.Equal("Rock" & Environment.NewLine, File.ReadAllText(Content & "15\Playlist 15 Genre.txt"))
        Assert.Equal("Drive", Playlist.Label2.Text)
        Assert.Equal("Rock", Playlist.Label4.Text)
        Assert.Equal("Drive", Main.ListView1.Items(14).Text)
        ' Reload reads the stored settings again, which shows the new values were saved and not
        ' only held in memory.
        settings.Reload()
        Assert.Equal("Drive", settings.Playlist15_Name)
        Assert.Equal("Rock", settings.Playlist15_Genre)
    End Sub

    <Fact>
    Public Sub EditInformationOfSlot18WritesItsNewName()
        WritePlaylist(18, "Road", "a.mp3")
        Choose(18)
        EditInformation("Drive", "Rock")
        Assert.Equal("Drive" & Environment.NewLine, File.ReadAllText(Content & "18\Playlist 18 Name.txt"))
    End Sub

    <Fact>
    Public Sub EditInformationOfTheFirstSlotRenamesAndRegenres()
        WritePlaylist(1, "Road", "a.mp3")
        Choose(1)
        EditInformation("Drive", "Rock")
        Assert.Equal("Rock", Playlist.Label4.Text)
        Assert.Equal("Rock" & Environment.NewLine, File.ReadAllText(Content & "1\Playlist 1 Genre.txt"))
    End Sub

    <Fact>
    Public Sub EditInformationChangesOnlyWhatDiffers()
        WritePlaylist(3, "Road", "a.mp3")
        settings.Playlist3_Genre = "Pop"
        Choose(3)
        ' The name is unchanged and the genre differs, so only the genre file may appear.
        EditInformation("Road", "Rock")
        Assert.False(File.Exists(Content & "3\Playlist 3 Name.txt"))
        Assert.True(File.Exists(Content & "3\Playlist 3 Genre.txt"))

        File.Delete(Content & "3\Playlist 3 Genre.txt")
        ' Without clearing, PumpUntil in the next edit would return at once on the old message.
        dialogs.Messages.Clear()
        ' The genre is already "Rock" from the first edit, so now only the name differs and only
        ' the name file may appear.
        EditInformation("Drive", "Rock")
        Assert.True(File.Exists(Content & "3\Playlist 3 Name.txt"))
        Assert.False(File.Exists(Content & "3\Playlist 3 Genre.txt"))
    End Sub

    <Fact>
    Public Sub EditInformationRefusesAnEmptyField()
        WritePlaylist(3, "Road", "a.mp3")
        Choose(3)
        EditInformation("", "Rock")
        Assert.Equal({"error. Please ensure all fields are filled"}, dialogs.Messages)
        Assert.Equal("Road", settings.Playlist3_Name)
    End Sub

    <Fact>
    Public Sub EditInformationRefusesANameThatCannotBeAFileName()
        WritePlaylist(3, "Road", "a.mp3")
        Choose(3)
        ' "/" cannot be part of a file name. The settings and the old Contents file must stay as
        ' they were.
        EditInformation("A/B", "Rock")
        Assert.Equal({"The Name You Have Entered Is Invalid Or Cannot Be Accepted Please Enter A Different Name"}, dialogs.Messages)
        Assert.Equal("Road", settings.Playlist3_Name)
        Assert.True(File.Exists(Content & "3\RoadContents.txt"))
    End Sub

    <Fact>
    Public Sub AlbumArtIsSavedAsThumbnailsAndShownAndCanBeReplaced()
        WritePlaylist(18, "Road")
        Choose(18)
        ' The same slot gets a red picture and then a blue one, so the second pass checks that the
        ' first is replaced.
        For Each colour As Color In {Color.Red, Color.Blue}
            Dim picture As String = Path.Combine(folder, colour.Name & ".png")
            ' The 300x200 source shows that both thumbnails are resized to fixed sizes whatever
            ' the source size is.
            Using image As New Bitmap(300, 200)
                Graphics.FromImage(image).Clear(colour)
                image.Save(picture, Imaging.ImageFormat.Png)
            End Using
            chosen = {picture}
            Playlist.Button1.PerformClick()
            Using large As New Bitmap(Art & "18\AlbumArt18.Png"), small As New Bitmap(Art & "18\AlbumArt18Small.Png")
                Assert.Equal(New Size(104, 96), large.Size)
                Assert.Equal(New Size(60, 55), small.Size)
                Assert.Equal(colour.ToArgb(), small.GetPixel(30, 30).ToArgb())
            End Using
            ' Still one image at index 0 after the blue pass, so a replacement reuses the slot's
            ' image instead of adding another.
            Assert.Equal(0, Main.ListView1.Items(17).ImageIndex)
            Assert.Equal(1, Main.ImageList1.Images.Count)
        Next
    End Sub

    <Fact>
    Public Sub BothWindowsTakeTheSavedTheme()
        ' The silver theme is turned off and the red one on, which should give black backgrounds
        ' and red labels in both windows.
        settings.Classic_Silver = False
        settings.Pacific_red = True
        WritePlaylist(1, "Road")
        Choose(1)
        Assert.Equal(Color.Black, Playlist.BackColor)
        Assert.Equal(Color.Red, Playlist.Label2.ForeColor)
        Playlist.Button3.PerformClick()
        Assert.Equal(Color.Black, MyProject.Forms.Edit_Information.BackColor)
    End Sub

    <Fact>
    Public Sub HelpAsksBeforeOpeningTheChannelAndCloseCloses()
        WritePlaylist(1, "Road")
        Choose(1)
        ' Button6 first gets No, which must open nothing, then Yes. That makes two question boxes
        ' in all.
        dialogs.Answer = DialogResult.No
        Playlist.Button6.PerformClick()
        dialogs.Answer = DialogResult.Yes
        ' Mono cannot start a browser here, so Process.Start throws once it has the address.
        Assert.IsType(Of ComponentModel.Win32Exception)(Record.Exception(Sub() Playlist.Button6.PerformClick()))
        Assert.Equal(2, dialogs.Messages.Count)
        ' A reference is kept because reading Playlist after the close would create a new window
        ' instead of returning the disposed one.
        Dim window As Selected_Playlist = Playlist
        window.Button7.PerformClick()
        Assert.True(window.IsDisposed)
    End Sub

    ''' <summary>
    ''' The timer stops first so it cannot tick while forms are cleared. Default instances are
    ''' dropped so the next test builds new windows. The working directory moves out of the folder
    ''' before the folder is deleted.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        fileDialogs.Dispose()
        dialogs.Dispose()
        MyProject.Forms.Edit_Information = Nothing
        MyProject.Forms.Selected_Playlist = Nothing
        MyProject.Forms.Form1 = Nothing
        Environment.CurrentDirectory = Path.GetTempPath()
        Directory.Delete(folder, True)
    End Sub
End Class
