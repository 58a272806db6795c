Imports System.IO
Imports System.Reflection

''' <summary>
''' Runs Form1 against the stand-in content server, serving files that each test writes.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    Const Site As String = "falconx/desktop-app/"
    Const ErrorMessage As String = "An Error Has Occured. Please Close And Re-open The Program. If This Error Continues Then Please Contact Us Using the Report A Bug Section On Our Site : http://www.content-server.example/falconx"
    ''' <summary>
    ''' Each test class instance gets its own random temp folder, so files written by one test never
    ''' reach another; Dispose deletes it with everything in it.
    ''' </summary>
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly server As ContentServer
    Private ReadOnly dialogs As New Dialogs
    Private form As QualeRex.Form1

    Public Sub New()
        Directory.CreateDirectory(folder)
        ' The port passed here is 0, and the real one is read from server.Port only after Start,
        ' both here and where a test rebuilds the proxy.
        server = New ContentServer(folder, 0)
        server.Start()
        ' DefaultWebProxy is process-wide, so every web request the form makes goes to the local
        ' server; UpdateIsReadOverHttps replaces it for its own run.
        Net.WebRequest.DefaultWebProxy = New Net.WebProxy("127.0.0.1", server.Port)
        ' Empty update text is the default, so no update prompt appears; tests that want the
        ' prompt overwrite this file before starting the form.
        Serve("update/Update-Required-Add-Text.txt", "")
        ServeSection("news", "News-Name", "News-Date", "News-Description")
    End Sub

    Private Sub Serve(name As String, text As String)
        Dim file As String = Path.Combine(folder, Site & name)
        Directory.CreateDirectory(Path.GetDirectoryName(file))
        IO.File.WriteAllText(file, text)
    End Sub

    ''' <summary>Serves a section's three columns: "section N" in every text file of column N.</summary>
    Private Sub ServeSection(section As String, ParamArray texts As String())
        ' Writes five files per column, fifteen in all; for example, ServeSection("news",
        ' "News-Name", ...) writes news/1st-Colom-News-Name.txt holding "news 1st News-Name".
        For Each column As String In {"1st", "2nd", "3rd"}
            ' Button-Text and Image-Link are always added, but Button-Link is not, so tests that
            ' click a column button serve that file themselves.
            For Each text As String In texts.Concat({"Button-Text", "Image-Link"})
                Serve(section & "/" & column & "-Colom-" & text & ".txt", section & " " & column & " " & text)
            Next
        Next
    End Sub

    Private Sub Start()
        ' Tests that only construct the form and never show it call its handlers without its Load
        ' ever running.
        form = New QualeRex.Form1
        form.Show()
    End Sub

    Private Sub StartOnNews()
        Start()
        ' Waits for both the first column's name and the third column's button, so every column
        ' has been filled before the asserts run.
        Dialogs.PumpUntil(Function() form.Label2.Text = "news 1st News-Name" AndAlso form.Button3.Visible)
    End Sub

    ''' <summary>Serves the artists section and opens it through its header after the start.</summary>
    Private Sub StartOnArtists()
        ' The artist files must exist before the header click, since that click reads them from
        ' the server.
        ServeSection("artist", "Artist-Name", "Artist-Genre", "Artist-Description")
        StartOnNews()
        ' Labels have no PerformClick, so the private click handler is called by reflection with
        ' the label as sender.
        Invoke("Label11_Click", form.Label11, EventArgs.Empty)
        Dialogs.PumpUntil(Function() form.Label2.Text = "artist 1st Artist-Name" AndAlso form.Button3.Visible)
    End Sub

    Private Function Invoke(name As String, ParamArray args As Object()) As Object
        Try
            ' NonPublic Or Instance finds the form's private instance handlers; a misspelt name
            ' makes GetMethod return Nothing, which fails with a NullReferenceException instead.
            Return GetType(QualeRex.Form1).GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form, args)
        Catch ex As TargetInvocationException
            ' Unwrapping lets Assert.IsType see the exception the form itself threw rather than
            ' the reflection wrapper.
            Throw ex.InnerException
        End Try
    End Function

    <Fact>
    Public Sub EmptyUpdateTextLoadsTheNewsSection()
        StartOnNews()
        ' The first column's date goes to Label3 with a "Date: " prefix, and the third column's
        ' description to RichTextBox3.
        Assert.Equal("Date: news 1st News-Date", form.Label3.Text)
        Assert.Equal("news 3rd News-Description", form.RichTextBox3.Text)
        Assert.Equal("news 2nd Button-Text", form.Button2.Text)
        Assert.Empty(dialogs.Messages)
    End Sub

    <Fact>
    Public Sub UpdateAnsweredNoLoadsTheNewsSection()
        Serve("update/Update-Required-Add-Text.txt", "Version 2")
        dialogs.Answer = DialogResult.No
        StartOnNews()
        Assert.Equal({"An Update Is Availiable, Please Click Yes To Download The New Installer"}, dialogs.Messages)
    End Sub

    <Fact>
    Public Sub UpdateIsReadOverHttps()
        ' Plain http addresses pass the stand-in server by and find no server at all.
        Net.WebRequest.DefaultWebProxy = New Net.WebProxy("127.0.0.1", server.Port) With {.BypassList = {"^http://"}}
        Serve("update/Update-Required-Add-Text.txt", "Version 2")
        dialogs.Answer = DialogResult.No
        Start()
        Assert.Equal("An Update Is Availiable, Please Click Yes To Download The New Installer", dialogs.Messages.First())
    End Sub

    <Fact>
    Public Sub UpdateAnsweredYesHandsTheInstallerLinkToTheBrowser()
        Serve("update/Update-Required-Add-Text.txt", "Version 2")
        Serve("update/Update-Required-Add-Link.txt", "http://www.content-server.example/installer")
        dialogs.Answer = DialogResult.Yes
        ' OpenLink accepted the link and Process.Start tried the browser, which Mono cannot start
        ' here: the error is shown and the news section loads.
        StartOnNews()
        Assert.Equal({"An Update Is Availiable, Please Click Yes To Download The New Installer", ErrorMessage}, dialogs.Messages)
    End Sub

    <Fact>
    Public Sub SoftwareHeaderFillsTheColumnsOnce()
        ServeSection("software", "Name", "Version", "Description")
        StartOnNews()
        Invoke("Label1_Click", form.Label1, EventArgs.Empty)
        ' The software header writes the third column's name into Label8.
        Dialogs.PumpUntil(Function() form.Label8.Text = "software 3rd Name" AndAlso form.Button3.Visible)
        Assert.Equal("Current Version: software 2nd Version", form.Label7.Text)
        Assert.Equal("software 1st Description", form.RichTextBox1.Text)
        Assert.Equal("software 1st Button-Text", form.Button1.Text)
        Assert.Equal("software 1st Image-Link", form.PictureBox1.ImageLocation)

        ' Changing the served file and clicking again checks that a second click leaves the
        ' columns as they were.
        Serve("software/3rd-Colom-Name.txt", "changed")
        Invoke("Label1_Click", form.Label1, EventArgs.Empty)
        Dialogs.Pump()
        Assert.Equal("software 3rd Name", form.Label8.Text)
    End Sub

    <Fact>
    Public Sub ArtistsHeaderFillsTheColumns()
        StartOnArtists()
        Assert.Equal("Genre: artist 3rd Artist-Genre", form.Label10.Text)
        Assert.Equal("artist 2nd Artist-Description", form.RichTextBox2.Text)
        Assert.Equal("artist 3rd Button-Text", form.Button3.Text)
    End Sub

    <Fact>
    Public Sub NewsHeaderReloadsTheNewsAfterAnotherSection()
        StartOnArtists()
        Invoke("Label4_Click_1", form.Label4, EventArgs.Empty)
        Dialogs.PumpUntil(Function() form.Label2.Text = "news 1st News-Name" AndAlso form.Button3.Visible)
        ' After a return from artists, Label7 holds the news date of the second column.
        Assert.Equal("Date: news 2nd News-Date", form.Label7.Text)
    End Sub

    <Fact>
    Public Sub ColumnButtonReadsTheSelectedSectionsLinkAndOpensIt()
        Serve("artist/2nd-Colom-Button-Link.txt", "http://www.content-server.example/artist")
        StartOnArtists()
        form.Button2.PerformClick()
        Dialogs.PumpUntil(Function() dialogs.Messages.Count > 0)
        ' The link was read from artist/ (news/ serves none) and accepted; only the browser, which
        ' Mono cannot start here, failed.
        Assert.DoesNotContain("Connection To The Server Has Been Lost.Please Try Again Later", dialogs.Messages)
        ' Record.Exception returns Nothing when no exception is thrown, which also makes IsType
        ' fail, so the call must throw.
        Assert.IsType(Of ComponentModel.Win32Exception)(Record.Exception(Sub() Invoke("OpenLink", "http://www.content-server.example/artist")))
    End Sub

    <Fact>
    Public Sub ColumnButtonsDoNothingWithNoSectionSelected()
        Serve("update/Update-Required-Add-Text.txt", "Version 2")
        dialogs.Answer = DialogResult.No
        ' The form is never shown here, so no section has been loaded when the buttons are
        ' clicked.
        form = New QualeRex.Form1
        form.Button1.PerformClick()
        form.Button3.PerformClick()
        Dialogs.Pump()
        Assert.Empty(dialogs.Messages)
    End Sub

    <Fact>
    Public Sub ColumnButtonRefusesALinkThatIsNotAWebAddress()
        Serve("news/1st-Colom-Button-Link.txt", "file:///etc/passwd")
        StartOnNews()
        form.Button1.PerformClick()
        Dialogs.PumpUntil(Function() dialogs.Messages.Count > 0)
        ' Only the general error appears, and no connection message, so the file: link was read
        ' and then refused.
        Assert.Equal({ErrorMessage}, dialogs.Messages)
    End Sub

    <Theory>
    <InlineData("file:///etc/passwd")>
    <InlineData("ftp://www.content-server.example/x")>
    <InlineData("www.content-server.example")>
    <InlineData(Nothing)>
    Public Sub OpenLinkRefusesAnythingButHttpAndHttps(link As String)
        form = New QualeRex.Form1
        ' Nothing is refused with the same ArgumentException as a wrong scheme or a missing
        ' scheme.
        Assert.IsType(Of ArgumentException)(Record.Exception(Sub() Invoke("OpenLink", link)))
    End Sub

    <Fact>
    Public Sub MissingFileGivesNothingAndTheConnectionMessageAndTheLoadGoesOn()
        ' With one news file missing, the test expects exactly one connection message, an empty
        ' Label5, and the rest of the load to finish.
        IO.File.Delete(Path.Combine(folder, Site & "news/2nd-Colom-News-Name.txt"))
        StartOnNews()
        Assert.Equal({"Connection To The Server Has Been Lost.Please Try Again Later"}, dialogs.Messages)
        Assert.Equal("", form.Label5.Text)
        Assert.Null(Invoke("getDescription", "http://www.content-server.example/" & Site & "news/2nd-Colom-News-Name.txt"))
    End Sub

    <Fact>
    Public Sub SocialPicturesHandTheirPagesToTheBrowser()
        form = New QualeRex.Form1
        For Each picture As String In {"PictureBox4_Click", "PictureBox5_Click", "PictureBox6_Click"}
            ' Each social picture handler receives the form as its sender and must throw
            ' Win32Exception from the browser start.
            Assert.IsType(Of ComponentModel.Win32Exception)(Record.Exception(Sub() Invoke(picture, form, EventArgs.Empty)))
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If form IsNot Nothing Then form.Dispose()
        dialogs.Dispose()
        ' The server is stopped before its folder is deleted.
        server.Stop()
        Directory.Delete(folder, True)
    End Sub
End Class
