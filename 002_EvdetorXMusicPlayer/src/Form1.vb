''' <summary>
''' Main window: the album list of the 24 playlist slots, and the song list of the playlist opened
''' in it. Choosing an album opens that playlist in Selected_Playlist.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Get_Albums()
        ' currently_selected is set when a playlist window closes; 0 means none yet.
        If My.Settings.currently_selected > 0 Then
            CallByName(Me, "open_playlist_" & My.Settings.currently_selected, CallType.Method)
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the album list: each slot's name, with its small cover art where there is one. The
    ''' art is read into memory so that the file stays free to be replaced.
    ''' </summary>
    Sub Get_Albums()
        ListView1.Items.Clear()
        ImageList1.Images.Clear()
        For slot As Integer = 1 To 24
            Dim art As String = "C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist " & slot & "\AlbumArt" & slot & "Small.Png"
            Dim name As String = My.Settings("Playlist" & slot & "_Name")
            ' A slot with no name yet is shown by its number, so that it can be chosen and named.
            Dim item As ListViewItem = ListView1.Items.Add(If(name = "", "Playlist " & slot, name))
            If IO.File.Exists(art) Then
                ImageList1.Images.Add(Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(art))))
                item.ImageIndex = ImageList1.Images.Count - 1
            End If
        Next
    End Sub

    ''' <summary>
    ''' Opens the chosen slot in Selected_Playlist. A slot with no name yet is named first; an empty
    ''' answer opens nothing.
    ''' </summary>
    Private Sub ListView1_ItemActivate(sender As Object, e As EventArgs) Handles ListView1.ItemActivate
        Dim slot As Integer = ListView1.SelectedItems(0).Index + 1
        If My.Settings("Playlist" & slot & "_Name") = "" Then
            Dim name As String = InputBox("Please Insert A Playlist Name")
            If name = "" Then
                Exit Sub
            End If
            My.Settings("Playlist" & slot & "_Name") = name
            My.Settings.Save()
            Get_Albums()
        End If
        Selected_Playlist.Label2.Text = My.Settings("Playlist" & slot & "_Name")
        Selected_Playlist.Label4.Text = My.Settings("Playlist" & slot & "_Genre")
        Selected_Playlist.ListBox1.Items.Clear()
        Selected_Playlist.ListBox2.Items.Clear()
        Selected_Playlist.get_playlist_contents()
        Selected_Playlist.Show()
    End Sub

    ''' <summary>
    ''' Loads slot N's two files into the song list, as Selected_Playlist.get_playlist_contents reads
    ''' them: the file names in ListBox1 and the full paths, line for line, in ListBox2.
    ''' </summary>
    Private Sub load_playlist(ByVal slot As Integer)
        Dim name As String = My.Settings("Playlist" & slot & "_Name")
        ListBox1.Items.Clear()
        ListBox2.Items.Clear()
        Try
            ListBox2.Items.AddRange(IO.File.ReadAllLines("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist " & slot & "\" + name + "Contents.txt"))
            ListBox1.Items.AddRange(IO.File.ReadAllLines("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist " & slot & "\" + name + "SafeFileNames.txt"))
        Catch ex As Exception

        End Try
    End Sub

    Sub Open_Playlist_1()
        load_playlist(1)
    End Sub

    Sub Open_Playlist_2()
        load_playlist(2)
    End Sub

    Sub Open_Playlist_3()
        load_playlist(3)
    End Sub

    Sub Open_Playlist_4()
        load_playlist(4)
    End Sub

    Sub open_playlist_5()
        load_playlist(5)
    End Sub

    Sub open_playlist_6()
        load_playlist(6)
    End Sub

    Sub open_playlist_7()
        load_playlist(7)
    End Sub

    Sub open_playlist_8()
        load_playlist(8)
    End Sub

    Sub open_playlist_9()
        load_playlist(9)
    End Sub

    Sub open_playlist_10()
        load_playlist(10)
    End Sub

    Sub open_playlist_11()
        load_playlist(11)
    End Sub

    Sub open_playlist_12()
        load_playlist(12)
    End Sub

    Sub open_playlist_13()
        load_playlist(13)
    End Sub

    Sub open_playlist_14()
        load_playlist(14)
    End Sub

    Sub open_playlist_15()
        load_playlist(15)
    End Sub

    Sub open_playlist_16()
        load_playlist(16)
    End Sub

    Sub open_playlist_17()
        load_playlist(17)
    End Sub

    Sub open_playlist_18()
        load_playlist(18)
    End Sub

    Sub open_playlist_19()
        load_playlist(19)
    End Sub

    Sub open_playlist_20()
        load_playlist(20)
    End Sub

    Sub open_playlist_21()
        load_playlist(21)
    End Sub

    Sub open_playlist_22()
        load_playlist(22)
    End Sub

    Sub open_playlist_23()
        load_playlist(23)
    End Sub

    Sub open_playlist_24()
        load_playlist(24)
    End Sub
End Class
