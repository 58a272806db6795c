' Lets the user pick an image as album art for the playlist whose name Label2 shows, displays it
' at two fixed sizes, and stores both sizes as PNG files in a numbered folder for that playlist.
' Button1's click handler does all of it in order: it shows the file dialog, loads and shrinks the
' picture into PictureBox1 and PictureBox2, matches Label2.Text against the 24 playlist names kept
' in My.Settings, saves both pictures into each matching folder, and then calls Form1.Get_Albums.
' The two picture boxes are the state shared between those steps, because the save step writes
' whatever background images they hold at that moment. Any exception ends the handler silently, so
' the steps after the failing one, Get_Albums included, do not run.
Partial Public Class Selected_Playlist

    ''' <summary>
    ''' Shows the chosen art as a 104x96 background image, and this copy is saved as AlbumArtN.Png.
    ''' </summary>
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Reused on every click, which is why the handler resets its filter and file name each time
    ''' before showing it.
    ''' </summary>
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    ''' <summary>
    ''' Gets the full path of each picked file, one entry per successful pick, so repeated picks
    ''' pile up here.
    ''' </summary>
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    ''' <summary>
    ''' Shows the chosen art as a 60x55 background image, and this copy is saved as
    ''' AlbumArtNSmall.Png.
    ''' </summary>
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' Picks an image, shrinks it into both picture boxes, and writes the two versions to the
    ''' folder of every playlist slot whose stored name equals Label2.Text.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        ' Limits the dialog to four raster formats, but any of them is saved later as PNG.
        OpenFileDialog1.Filter = "Image Files|*.jpg;*.gif;*.png;*.bmp"
        ' Clearing the name first makes a cancelled dialog leave FileName empty, and the empty
        ' check below relies on that instead of the ShowDialog result.
        OpenFileDialog1.FileName = ""

        'Sets new background image to the album photo
        Try
            ' Only one path is used below, so multi-select stays off.
            OpenFileDialog1.Multiselect = False
            OpenFileDialog1.ShowDialog()
            ' An empty name means the user cancelled, and the picture boxes keep their current
            ' images, but the save blocks after this If still run and write those current images
            ' again.
            If OpenFileDialog1.FileName = "" Then
            Else
                ' Clearing Image makes the control show BackgroundImage, because a foreground
                ' Image is drawn over the background.
                PictureBox1.Image = Nothing
                ' FromFile keeps the picked file open until the image is disposed, and a file that
                ' is not a readable image throws here and lands in the empty Catch.
                PictureBox1.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                ' Runs only after the image has loaded, so a file that fails to load never reaches
                ' the list.
                ListBox3.Items.Add(OpenFileDialog1.FileName)

                ' The target size ignores the source's aspect ratio: an 800x600 picture becomes
                ' 104x96, and the Stretch layout then fills the box with it.
                Dim newSize As Size = New Size(104, 96)
                ' This constructor draws the source scaled into a new bitmap of newSize, so img no
                ' longer depends on the file.
                Dim img As Image = New Bitmap(PictureBox1.BackgroundImage, newSize)
                ' Disposing the full-size image lets go of the picked file.
                PictureBox1.BackgroundImage.Dispose()
                PictureBox1.BackgroundImage = img
                ' Stretch scales the 104x96 bitmap to whatever size the box has.
                PictureBox1.BackgroundImageLayout = ImageLayout.Stretch

                ' Reads the original file again instead of shrinking the 104x96 copy, so the small
                ' version is scaled from full resolution. The full-size image was already disposed
                ' above, so the file is free to open.
                PictureBox2.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)

                ' 60x55 is also fixed regardless of the source, so a 600x600 square picture
                ' becomes 60x55 and is slightly squashed.
                Dim NewSize2 As Size = New Size(60, 55)
                img = New Bitmap(PictureBox2.BackgroundImage, NewSize2)
                ' Disposing this full-size image too releases the second hold on the picked file.
                PictureBox2.BackgroundImage.Dispose()
                PictureBox2.BackgroundImage = img
                PictureBox2.BackgroundImageLayout = ImageLayout.Stretch
            End If


            ' Each slot has its own If with no ElseIf, so every slot whose stored name equals
            ' Label2.Text gets a copy of the art, and a name matching no slot saves nothing. The
            ' comparison is exact and case-sensitive.
            If Label2.Text = My.Settings.Playlist1_Name Then
                ' CreateDirectory also builds any missing parent folders in the path, so a first
                ' save creates the whole tree.
                If Not My.Computer.FileSystem.DirectoryExists("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 1\") Then
                    My.Computer.FileSystem.CreateDirectory("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 1\")
                End If


                ' Save overwrites an existing file of the same name, so a new pick replaces the
                ' old art. If the dialog was cancelled and the box has no background image, this
                ' call throws and the empty Catch swallows it.
                PictureBox1.BackgroundImage.Save("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 1\AlbumArt1.Png", System.Drawing.Imaging.ImageFormat.Png)
                ' The small file goes in the same folder, with Small added to the slot's file
                ' name.
                PictureBox2.BackgroundImage.Save("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 1\AlbumArt1Small.Png", System.Drawing.Imaging.ImageFormat.Png)

            End If

            ' Slot 2 follows slot 1's pattern: the folder number and the digit in both file names
            ' match the settings entry that was compared.
            If Label2.Text = My.Settings.Playlist2_Name Then
                If Not My.Computer.FileSystem.DirectoryExists("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 2\") Then
                    My.Computer.FileSystem.CreateDirectory("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 2\")
                End If

                ' The large copy is written to the slot 2 folder as AlbumArt2.Png.
                PictureBox1.BackgroundImage.Save("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 2\AlbumArt2.Png", System.Drawing.Imaging.ImageFormat.Png)
                PictureBox2.BackgroundImage.Save("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 2\AlbumArt2Small.Png", System.Drawing.Imaging.ImageFormat.Png)
            End If

            ' Slots 3 to 9 repeat the same steps, with only the number in the setting, the folder
            ' and the file names changing.
            If Label2.Text = My.Settings.Playlist3_Name Then
                If Not My.Computer.FileSystem.DirectoryExists("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 3\") Then
                    My.Computer.FileSystem.CreateDirectory("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 3\")
                End If

                ' Both saves read the current background images, so they store the 104x96 and
                ' 60x55 bitmaps and not the original file.
                PictureBox1.BackgroundImage.Save("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 3\AlbumArt3.Png", System.Drawing.Imaging.ImageFormat.Png)
                PictureBox2.BackgroundImage.Save("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 3\AlbumArt3Small.Png", System.Drawing.Imaging.ImageFormat.Png)
            End If

            If Label2.Text = My.Settings.Playlist4_Name Then
                If Not My.Computer.FileSystem.DirectoryExists("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 4\") Then
                    My.Computer.FileSystem.CreateDirectory("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 4\")
                End If

                PictureBox1.BackgroundImage.Save("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 4\AlbumArt4.Png", System.Drawing.Imaging.ImageFormat.Png)
                PictureBox2.BackgroundImage.Save("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 4\AlbumArt4Small.Png", System.Drawing.Imaging.ImageFormat.Png)
            End If

            If Label2.Text = My.Settings.Playlist5_Name Then
                If Not My.Computer.FileSystem.DirectoryExists("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 5\") Then
                    My.Computer.FileSystem.CreateDirectory("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 5\")
                End If

                PictureBox1.BackgroundImage.Save("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 5\AlbumArt5.Png", System.Drawing.Imaging.ImageFormat.Png)
                PictureBox2.BackgroundImage.Save("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 5\AlbumArt5Small.Png", System.Drawing.Imaging.ImageFormat.Png)
            End If

            ' A rename in settings takes effect on the next click, because the names are read
            ' fresh each time.
            If Label2.Text = My.Settings.Playlist6_Name Then
                If Not My.Computer.FileSystem.DirectoryExists("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 6\") Then
                    My.Computer.FileSystem.CreateDirectory("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 6\")
                End If

                PictureBox1.BackgroundImage.Save("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 6\AlbumArt6.Png", System.Drawing.Imaging.ImageFormat.Png)
                PictureBox2.BackgroundImage.Save("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 6\AlbumArt6Small.Png", System.Drawing.Imaging.ImageFormat.Png)
            End If

            If Label2.Text = My.Settings.Playlist7_Name Then
                If Not My.Computer.FileSystem.DirectoryExists("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 7\") Then
                    My.Computer.FileSystem.CreateDirectory("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 7\")
                End If

                PictureBox1.BackgroundImage.Save("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 7\AlbumArt7.Png", System.Drawing.Imaging.ImageFormat.Png)
                PictureBox2.BackgroundImage.Save("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 7\AlbumArt7Small.Png", System.Drawing.Imaging.ImageFormat.Png)
            End If

            If Label2.Text = My.Settings.Playlist8_Name Then
                If Not My.Computer.FileSystem.DirectoryExists("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 8\") Then
                    My.Computer.FileSystem.CreateDirectory("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 8\")
                End If

                PictureBox1.BackgroundImage.Save("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 8\AlbumArt8.Png", System.Drawing.Imaging.ImageFormat.Png)
                PictureBox2.BackgroundImage.Save("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 8\AlbumArt8Small.Png", System.Drawing.Imaging.ImageFormat.Png)
            End If

            ' Slot 9 is the last single-digit slot, which gives the folder Playlist 9 and the
            ' files AlbumArt9.Png and AlbumArt9Small.Png.
            If Label2.Text = My.Settings.Playlist9_Name Then
                If Not My.Computer.FileSystem.DirectoryExists("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 9\") Then
                    My.Computer.FileSystem.CreateDirectory("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 9\")
                End If

                PictureBox1.BackgroundImage.Save("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 9\AlbumArt9.Png", System.Drawing.Imaging.ImageFormat.Png)
                PictureBox2.BackgroundImage.Save("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 9\AlbumArt9Small.Png", System.Drawing.Imaging.ImageFormat.Png)
            End If

            ' From slot 10 on, the number has two digits in the folder name and in both file
            ' names, as in AlbumArt10Small.Png.
            If Label2.Text = My.Settings.Playlist10_Name Then
                If Not My.Computer.FileSystem.DirectoryExists("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 10\") Then
                    My.Computer.FileSystem.CreateDirectory("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 10\")
                End If

                PictureBox1.BackgroundImage.Save("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 10\AlbumArt10.Png", System.Drawing.Imaging.ImageFormat.Png)
                PictureBox2.BackgroundImage.Save("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 10\AlbumArt10Small.Png", System.Drawing.Imaging.ImageFormat.Png)
            End If

            If Label2.Text = My.Settings.Playlist11_Name Then
                If Not My.Computer.FileSystem.DirectoryExists("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 11\") Then
                    My.Computer.FileSystem.CreateDirectory("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 11\")
                End If

                ' Saving the large copy to the slot 11 folder comes before the small one, so if
                ' the first save throws, the small file for this slot is left as it was.
                PictureBox1.BackgroundImage.Save("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 11\AlbumArt11.Png", System.Drawing.Imaging.ImageFormat.Png)
                PictureBox2.BackgroundImage.Save("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 11\AlbumArt11Small.Png", System.Drawing.Imaging.ImageFormat.Png)
            End If

            If Label2.Text = My.Settings.Playlist12_Name Then
                If Not My.Computer.FileSystem.DirectoryExists("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 12\") Then
                    My.Computer.FileSystem.CreateDirectory("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 12\")
                End If

                PictureBox1.BackgroundImage.Save("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 12\AlbumArt12.Png", System.Drawing.Imaging.ImageFormat.Png)
                PictureBox2.BackgroundImage.Save("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 12\AlbumArt12Small.Png", System.Drawing.Imaging.ImageFormat.Png)
            End If


            ' Slots 13 to 24 keep the same pattern, and the checks still run one after another in
            ' slot order.
            If Label2.Text = My.Settings.Playlist13_Name Then
                If Not My.Computer.FileSystem.DirectoryExists("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 13\") Then
                    My.Computer.FileSystem.CreateDirectory("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 13\")
                End If

                PictureBox1.BackgroundImage.Save("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 13\AlbumArt13.Png", System.Drawing.Imaging.ImageFormat.Png)
                PictureBox2.BackgroundImage.Save("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 13\AlbumArt13Small.Png", System.Drawing.Imaging.ImageFormat.Png)
            End If

            If Label2.Text = My.Settings.Playlist14_Name Then
                If Not My.Computer.FileSystem.DirectoryExists("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 14\") Then
                    My.Computer.FileSystem.CreateDirectory("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 14\")
                End If

                PictureBox1.BackgroundImage.Save("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 14\AlbumArt14.Png", System.Drawing.Imaging.ImageFormat.Png)
                PictureBox2.BackgroundImage.Save("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 14\AlbumArt14Small.Png", System.Drawing.Imaging.ImageFormat.Png)
            End If

            If Label2.Text = My.Settings.Playlist15_Name Then
                If Not My.Computer.FileSystem.DirectoryExists("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 15\") Then
                    My.Computer.FileSystem.CreateDirectory("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 15\")
                End If

                PictureBox1.BackgroundImage.Save("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 15\AlbumArt15.Png", System.Drawing.Imaging.ImageFormat.Png)
                PictureBox2.BackgroundImage.Save("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 15\AlbumArt15Small.Png", System.Drawing.Imaging.ImageFormat.Png)
            End If

            ' Slot 16 matches on the name stored in Playlist16_Name.
            If Label2.Text = My.Settings.Playlist16_Name Then
                If Not My.Computer.FileSystem.DirectoryExists("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 16\") Then
                    My.Computer.FileSystem.CreateDirectory("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 16\")
                End If

                PictureBox1.BackgroundImage.Save("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 16\AlbumArt16.Png", System.Drawing.Imaging.ImageFormat.Png)
                PictureBox2.BackgroundImage.Save("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 16\AlbumArt16Small.Png", System.Drawing.Imaging.ImageFormat.Png)
            End If

            If Label2.Text = My.Settings.Playlist17_Name Then
                If Not My.Computer.FileSystem.DirectoryExists("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 17\") Then
                    My.Computer.FileSystem.CreateDirectory("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 17\")
                End If

                PictureBox1.BackgroundImage.Save("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 17\AlbumArt17.Png", System.Drawing.Imaging.ImageFormat.Png)
                PictureBox2.BackgroundImage.Save("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 17\AlbumArt17Small.Png", System.Drawing.Imaging.ImageFormat.Png)
            End If

            If Label2.Text = My.Settings.Playlist18_Name Then
                If Not My.Computer.FileSystem.DirectoryExists("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 18\") Then
                    My.Computer.FileSystem.CreateDirectory("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 18\")
                End If

                PictureBox1.BackgroundImage.Save("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 18\AlbumArt18.Png", System.Drawing.Imaging.ImageFormat.Png)
                PictureBox2.BackgroundImage.Save("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 18\AlbumArt18Small.Png", System.Drawing.Imaging.ImageFormat.Png)
            End If

            ' A failure on any slot, such as a folder that cannot be created, skips every later
            ' slot, because the Try covers the whole sequence.
            If Label2.Text = My.Settings.Playlist19_Name Then
                If Not My.Computer.FileSystem.DirectoryExists("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 19\") Then
                    My.Computer.FileSystem.CreateDirectory("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 19\")
                End If

                PictureBox1.BackgroundImage.Save("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 19\AlbumArt19.Png", System.Drawing.Imaging.ImageFormat.Png)
                PictureBox2.BackgroundImage.Save("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 19\AlbumArt19Small.Png", System.Drawing.Imaging.ImageFormat.Png)
            End If

            If Label2.Text = My.Settings.Playlist20_Name Then
                If Not My.Computer.FileSystem.DirectoryExists("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 20\") Then
                    My.Computer.FileSystem.CreateDirectory("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 20\")
                End If

                PictureBox1.BackgroundImage.Save("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 20\AlbumArt20.Png", System.Drawing.Imaging.ImageFormat.Png)
                PictureBox2.BackgroundImage.Save("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 20\AlbumArt20Small.Png", System.Drawing.Imaging.ImageFormat.Png)
            End If


            ' Slots 21 to 24 complete the fixed set; there is no check for any number above 24.
            If Label2.Text = My.Settings.Playlist21_Name Then
                If Not My.Computer.FileSystem.DirectoryExists("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 21\") Then
                    My.Computer.FileSystem.CreateDirectory("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 21\")
                End If

                PictureBox1.BackgroundImage.Save("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 21\AlbumArt21.Png", System.Drawing.Imaging.ImageFormat.Png)
                PictureBox2.BackgroundImage.Save("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 21\AlbumArt21Small.Png", System.Drawing.Imaging.ImageFormat.Png)
            End If

            If Label2.Text = My.Settings.Playlist22_Name Then
                If Not My.Computer.FileSystem.DirectoryExists("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 22\") Then
                    My.Computer.FileSystem.CreateDirectory("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 22\")
                End If

                PictureBox1.BackgroundImage.Save("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 22\AlbumArt22.Png", System.Drawing.Imaging.ImageFormat.Png)
                PictureBox2.BackgroundImage.Save("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 22\AlbumArt22Small.Png", System.Drawing.Imaging.ImageFormat.Png)
            End If

            If Label2.Text = My.Settings.Playlist23_Name Then
                If Not My.Computer.FileSystem.DirectoryExists("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 23\") Then
                    My.Computer.FileSystem.CreateDirectory("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 23\")
                End If

                PictureBox1.BackgroundImage.Save("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 23\AlbumArt23.Png", System.Drawing.Imaging.ImageFormat.Png)
                PictureBox2.BackgroundImage.Save("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 23\AlbumArt23Small.Png", System.Drawing.Imaging.ImageFormat.Png)
            End If

            ' Slot 24 is the last slot checked, so a playlist whose name is not stored in any of
            ' the 24 settings gets no art on disk, and Get_Albums is still called.
            If Label2.Text = My.Settings.Playlist24_Name Then
                If Not My.Computer.FileSystem.DirectoryExists("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 24\") Then
                    My.Computer.FileSystem.CreateDirectory("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 24\")
                End If

                PictureBox1.BackgroundImage.Save("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 24\AlbumArt24.Png", System.Drawing.Imaging.ImageFormat.Png)
                PictureBox2.BackgroundImage.Save("C:\ProgramData\Evdetor X Music Player\Playlists\Album Art\Playlist 24\AlbumArt24Small.Png", System.Drawing.Imaging.ImageFormat.Png)
            End If

            ' Called only after every save has finished without an exception, so it runs once the
            ' files on disk are in their final state.
            Form1.Get_Albums()
        Catch ex As System.Exception

        End Try
    End Sub
End Class
