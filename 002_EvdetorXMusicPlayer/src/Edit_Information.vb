''' <summary>
''' Lets the user rename one saved playlist and change its genre, keeping four things in step for
''' each matched slot: the two list files in the slot's folder whose names start with the playlist
''' name, the fixed Name and Genre text files in that folder, the PlaylistN_Name and PlaylistN_Genre
''' entries in My.Settings, and Label2 and Label4 on the Selected_Playlist form. The Save button
''' finds the slot by comparing TextBox2 with each saved name, so TextBox2 must hold the current
''' name before Save is pressed. After the edits it saves settings, calls Form1.Get_Albums and
''' closes the dialog. Load applies the colour theme chosen by the theme flags in My.Settings, and
''' the other buttons only close the dialog or show hints.
''' </summary>
Public Class Edit_Information

    ''' <summary>
    ''' Applies the edit to whichever of the 24 playlist slots holds the name in the hidden
    ''' TextBox2, then saves settings and refreshes the album list. My.Settings.Save is reached only
    ''' when every step succeeds, but values already changed in My.Settings stay in memory for the
    ''' session even if a later step throws.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' Both fields must be non-empty, and that is the only check. ComboBox1 keeps the default
        ' editable style, so the genre can be typed text as well as a list item. Names are not
        ' trimmed, so a name of only spaces passes.
        If (TextBox1.Text = "" Or ComboBox1.Text = "") Then
            ' MsgBox is modal, so Exit Sub runs only after the user dismisses the box. Or
            ' evaluates both Text reads, which does no harm because reading Text has no side
            ' effects.
            MsgBox("error. Please ensure all fields are filled")
            ' Returns before any file or setting is touched.
            Exit Sub
        End If

        ' Any exception from a rename or file write lands in the single Catch below. It shows the
        ' invalid-name message, and the dialog stays open because Me.Close is skipped.
        Try
            ' TextBox2 holds the name of the playlist being edited, and the slot is found by
            ' matching it to a saved name. Each slot is tested with its own If rather than ElseIf,
            ' so if two slots share that name, both are renamed and rewritten.
            If TextBox2.Text = My.Settings.Playlist1_Name Then 'playlist 1
                ' Equal text means the name is unchanged, so no file is renamed.
                If TextBox1.Text = My.Settings.Playlist1_Name Then

                Else
                    ' The two list files carry the playlist name as a prefix, so they are found by
                    ' the name still held in settings. This rename must happen before
                    ' Playlist1_Name is updated below. File.Move is given the whole new path, so the
                    ' file stays in the slot's folder on any system. It throws if the new name
                    ' contains a path separator or invalid file name characters, or if the
                    ' target already exists. Example: renaming "Road" to "Drive" turns
                    ' RoadContents.txt into DriveContents.txt.
                    IO.File.Move("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 1\" & My.Settings.Playlist1_Name & "Contents.txt", "C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 1\" & TextBox1.Text & "Contents.txt")
                    ' Same rename for the second list file, so both files keep the same prefix as
                    ' the setting.
                    IO.File.Move("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 1\" & My.Settings.Playlist1_Name & "SafeFileNames.txt", "C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 1\" & TextBox1.Text & "SafeFileNames.txt")
                    ' The setting changes only after both renames succeed, so a rename that throws
                    ' leaves the setting on the old name.
                    My.Settings.Playlist1_Name = TextBox1.Text
                    ' Updates the open playlist view straight away.
                    Selected_Playlist.Label2.Text = TextBox1.Text
                    ' The StreamWriter overwrites this file if it exists and creates it if not.
                    ' WriteLine adds a line break after the name. A missing folder throws and is
                    ' reported through the Catch below.
                    Dim tw As New IO.StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 1\Playlist 1 Name.txt")
                    ' After this line the Name file holds only the new name and one line break.
                    ' Opening the writer truncated any earlier text, and the text is written in
                    ' the StreamWriter's default UTF-8 encoding without a byte order mark.
                    tw.WriteLine(TextBox1.Text)
                    ' Close flushes the buffered name to disk and releases the handle. Until it
                    ' runs, the text may sit only in memory and the file stays open to this
                    ' process.
                    tw.Close()

                End If
                ' Genre is handled apart from the name, so one click may rename, change the genre,
                ' do both or do neither. It is compared with the saved setting, not with the Genre
                ' file. Example: if the name stays "Road" and the genre changes from Rock to Jazz,
                ' the block above is skipped and only this block writes.
                If ComboBox1.Text = My.Settings.Playlist1_Genre Then

                Else
                    ' In slot 1 the Genre file is written before the setting and label change. If
                    ' opening or writing throws, Playlist1_Genre and Label4 keep the old genre.
                    Dim tww As New IO.StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 1\Playlist 1 Genre.txt")
                    ' Whatever ComboBox1 shows is written, whether a list item or typed text,
                    ' followed by a line break.
                    tww.WriteLine(ComboBox1.Text)
                    tww.Close()
                    ' Reached only after the file is closed. The new genre is held only in memory
                    ' until My.Settings.Save runs after the last slot.
                    My.Settings.Playlist1_Genre = ComboBox1.Text
                    ' Label4 of Selected_Playlist shows the genre and changes only on this path,
                    ' so an unchanged genre leaves it as it was.
                    Selected_Playlist.Label4.Text = ComboBox1.Text
                End If
            End If

            ' Slots 2 to 24 repeat the slot 1 steps. Each uses its own "Playlist N" folder and its
            ' own PlaylistN settings, so a slot's files and settings must be edited together.
            If TextBox2.Text = My.Settings.Playlist2_Name Then 'playlist 2
                ' TextBox2 is never updated by the blocks above, so this still compares against
                ' the old name. Example: slots 1 and 2 are both named "Road" and are renamed to
                ' "Drive". Slot 1 is renamed first, this test is still true, and slot 2 is then
                ' renamed in its own folder.
                If TextBox1.Text = My.Settings.Playlist2_Name Then

                Else
                    ' The source path uses the slot 2 folder, and the renamed file stays in that
                    ' same folder.
                    IO.File.Move("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 2\" & My.Settings.Playlist2_Name & "Contents.txt", "C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 2\" & TextBox1.Text & "Contents.txt")
                    ' If this second move throws, the Contents file already carries the new prefix
                    ' while Playlist2_Name still holds the old one, and only the Catch message
                    ' reports it.
                    IO.File.Move("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 2\" & My.Settings.Playlist2_Name & "SafeFileNames.txt", "C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 2\" & TextBox1.Text & "SafeFileNames.txt")
                    ' The setting now holds the new name while TextBox2 keeps the old one. The
                    ' slots below are still matched against TextBox2, never against this new
                    ' value.
                    My.Settings.Playlist2_Name = TextBox1.Text
                    ' The label changes before the Name file is written. If the write below
                    ' throws, Selected_Playlist shows the new name while the Name file keeps the
                    ' old text.
                    Selected_Playlist.Label2.Text = TextBox1.Text
                    ' Playlist 2 Name.txt has a fixed file name that does not contain the playlist
                    ' name, so it is overwritten in place rather than moved like the two list
                    ' files.
                    Dim tw As New IO.StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 2\Playlist 2 Name.txt")
                    tw.WriteLine(TextBox1.Text)
                    ' Closing here, before the genre block, releases the Name file even if the
                    ' genre write that follows throws.
                    tw.Close()
                End If
                ' The genre setting, label and Genre.txt change only when the genre differs from
                ' the saved value. Saving with an unchanged genre leaves the file untouched.
                If ComboBox1.Text = My.Settings.Playlist2_Genre Then

                Else
                    ' In this slot the setting is updated before the file write. If the write
                    ' throws, the in-memory genre has already changed but is not saved.
                    My.Settings.Playlist2_Genre = ComboBox1.Text
                    ' The label is also set before the write. A failing write leaves
                    ' Selected_Playlist showing the new genre while Playlist 2 Genre.txt keeps the
                    ' old text.
                    Selected_Playlist.Label4.Text = ComboBox1.Text
                    Dim tw As New IO.StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 2\Playlist 2 Genre.txt")
                    tw.WriteLine(ComboBox1.Text)
                    ' Slot 2's genre is done only when this Close returns. A throw before that
                    ' goes straight to the Catch, and Save below is skipped.
                    tw.Close()
                End If
            End If

            ' Tested even when slot 1 or 2 already matched, because each slot has its own If.
            ' Every click therefore compares TextBox2 with all 24 saved names in slot order.
            If TextBox2.Text = My.Settings.Playlist3_Name Then 'playlist 3
                ' Example: TextBox1 and TextBox2 both hold "Mix" and slot 3 is named "Mix". This
                ' test is true, no file is moved, Name.txt is left alone, and only the genre check
                ' below can still write.
                If TextBox1.Text = My.Settings.Playlist3_Name Then

                Else
                    ' The name is joined to the suffix with nothing between them. Example:
                    ' renaming "Mix 2" to "Mix 3" moves "Mix 2Contents.txt" to "Mix 3Contents.txt"
                    ' inside the Playlist 3 folder.
                    IO.File.Move("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 3\" & My.Settings.Playlist3_Name & "Contents.txt", "C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 3\" & TextBox1.Text & "Contents.txt")
                    ' Runs only if the Contents move succeeded, so a throw in the line above
                    ' leaves both list files and Playlist3_Name as they were.
                    IO.File.Move("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 3\" & My.Settings.Playlist3_Name & "SafeFileNames.txt", "C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 3\" & TextBox1.Text & "SafeFileNames.txt")
                    My.Settings.Playlist3_Name = TextBox1.Text
                    Selected_Playlist.Label2.Text = TextBox1.Text
                    Dim tw As New IO.StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 3\Playlist 3 Name.txt")
                    tw.WriteLine(TextBox1.Text)
                    tw.Close()

                End If
                If ComboBox1.Text = My.Settings.Playlist3_Genre Then

                Else
                    ' Like slot 1, slot 3 writes the Genre file before changing the setting, so a
                    ' failed write leaves Playlist3_Genre on the old value. Slot 2 and slots 4 to
                    ' 24 change the setting first.
                    Dim tww As New IO.StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 3\Playlist 3 Genre.txt")
                    tww.WriteLine(ComboBox1.Text)
                    tww.Close()
                    ' Set only after the Genre file is closed, so the setting and the file agree
                    ' whenever this line is reached.
                    My.Settings.Playlist3_Genre = ComboBox1.Text
                    Selected_Playlist.Label4.Text = ComboBox1.Text
                End If
            End If

            ' A rename in slot 4 does not stop slot 4's genre check. That check runs below with
            ' the same ComboBox1 text whether or not the name changed.
            If TextBox2.Text = My.Settings.Playlist4_Name Then 'playlist 4
                If TextBox1.Text = My.Settings.Playlist4_Name Then

                Else
                    ' Example: slots 4 and 9 are both named "Road" and TextBox1 is "Drive". This
                    ' moves Playlist 4\RoadContents.txt, and the slot 9 block later moves Playlist
                    ' 9\RoadContents.txt. The two targets stay apart because each slot has its own
                    ' folder.
                    IO.File.Move("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 4\" & My.Settings.Playlist4_Name & "Contents.txt", "C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 4\" & TextBox1.Text & "Contents.txt")
                    IO.File.Move("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 4\" & My.Settings.Playlist4_Name & "SafeFileNames.txt", "C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 4\" & TextBox1.Text & "SafeFileNames.txt")
                    My.Settings.Playlist4_Name = TextBox1.Text
                    Selected_Playlist.Label2.Text = TextBox1.Text
                    Dim tw As New IO.StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 4\Playlist 4 Name.txt")
                    tw.WriteLine(TextBox1.Text)
                    tw.Close()
                End If
                If ComboBox1.Text = My.Settings.Playlist4_Genre Then

                Else
                    ' From slot 4 on, the setting and label change before the file write. A write
                    ' failure here leaves both on the new genre while the Genre file keeps the old
                    ' one.
                    My.Settings.Playlist4_Genre = ComboBox1.Text
                    Selected_Playlist.Label4.Text = ComboBox1.Text
                    Dim tw As New IO.StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 4\Playlist 4 Genre.txt")
                    tw.WriteLine(ComboBox1.Text)
                    tw.Close()
                End If
            End If

            ' Example with no change at all: slot 5 matches, the name is unchanged and the genre
            ' equals Playlist5_Genre. Both inner blocks are skipped, yet Save, Get_Albums and the
            ' success message still run.
            If TextBox2.Text = My.Settings.Playlist5_Name Then 'playlist 5
                If TextBox1.Text = My.Settings.Playlist5_Name Then

                Else
                    ' The typed name goes into the file name untrimmed. Example: TextBox1 " Road"
                    ' with a leading space gives the target " RoadContents.txt", a different file
                    ' from "RoadContents.txt" in the slot 5 folder.
                    IO.File.Move("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 5\" & My.Settings.Playlist5_Name & "Contents.txt", "C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 5\" & TextBox1.Text & "Contents.txt")
                    IO.File.Move("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 5\" & My.Settings.Playlist5_Name & "SafeFileNames.txt", "C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 5\" & TextBox1.Text & "SafeFileNames.txt")
                    My.Settings.Playlist5_Name = TextBox1.Text
                    Selected_Playlist.Label2.Text = TextBox1.Text
                    Dim tw As New IO.StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 5\Playlist 5 Name.txt")
                    tw.WriteLine(TextBox1.Text)
                    tw.Close()
                End If
                If ComboBox1.Text = My.Settings.Playlist5_Genre Then

                Else
                    ' Example: Playlist5_Genre is "Rock" and ComboBox1 shows "Rock " with a
                    ' trailing space. The texts differ, so the setting, the label and the Genre
                    ' file all take the spaced value.
                    My.Settings.Playlist5_Genre = ComboBox1.Text
                    Selected_Playlist.Label4.Text = ComboBox1.Text
                    Dim tw As New IO.StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 5\Playlist 5 Genre.txt")
                    tw.WriteLine(ComboBox1.Text)
                    tw.Close()

                End If
            End If

            If TextBox2.Text = My.Settings.Playlist6_Name Then 'playlist 6
                If TextBox1.Text = My.Settings.Playlist6_Name Then

                Else
                    ' Both paths are absolute under C:\ProgramData, so the result does not depend
                    ' on the working directory. File.Move needs the Playlist 6 folder to exist and
                    ' does not create it.
                    IO.File.Move("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 6\" & My.Settings.Playlist6_Name & "Contents.txt", "C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 6\" & TextBox1.Text & "Contents.txt")
                    IO.File.Move("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 6\" & My.Settings.Playlist6_Name & "SafeFileNames.txt", "C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 6\" & TextBox1.Text & "SafeFileNames.txt")
                    My.Settings.Playlist6_Name = TextBox1.Text
                    Selected_Playlist.Label2.Text = TextBox1.Text
                    ' Slot 6's Name file is rewritten only on a real rename. When only the genre
                    ' changes, the file keeps whatever it held before.
                    Dim tw As New IO.StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 6\Playlist 6 Name.txt")
                    tw.WriteLine(TextBox1.Text)
                    tw.Close()

                End If
                If ComboBox1.Text = My.Settings.Playlist6_Genre Then

                Else
                    My.Settings.Playlist6_Genre = ComboBox1.Text
                    Selected_Playlist.Label4.Text = ComboBox1.Text
                    Dim tw As New IO.StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 6\Playlist 6 Genre.txt")
                    tw.WriteLine(ComboBox1.Text)
                    tw.Close()

                End If
            End If

            ' If slot 7 throws after an earlier slot such as slot 4 has finished, slot 4's files
            ' already carry the new name and its settings are changed in memory. Save is skipped,
            ' so this handler never persists them.
            If TextBox2.Text = My.Settings.Playlist7_Name Then 'playlist 7
                If TextBox1.Text = My.Settings.Playlist7_Name Then

                Else
                    ' Retry after such a failure: TextBox2 still holds the old name, and slot 4's
                    ' setting now holds the new one and no longer matches. A second click
                    ' therefore reaches only the slots that still carry the old name.
                    IO.File.Move("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 7\" & My.Settings.Playlist7_Name & "Contents.txt", "C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 7\" & TextBox1.Text & "Contents.txt")
                    IO.File.Move("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 7\" & My.Settings.Playlist7_Name & "SafeFileNames.txt", "C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 7\" & TextBox1.Text & "SafeFileNames.txt")
                    My.Settings.Playlist7_Name = TextBox1.Text
                    Selected_Playlist.Label2.Text = TextBox1.Text
                    Dim tw As New IO.StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 7\Playlist 7 Name.txt")
                    tw.WriteLine(TextBox1.Text)
                    tw.Close()

                End If
                If ComboBox1.Text = My.Settings.Playlist7_Genre Then

                Else
                    My.Settings.Playlist7_Genre = ComboBox1.Text
                    Selected_Playlist.Label4.Text = ComboBox1.Text
                    Dim tw As New IO.StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 7\Playlist 7 Genre.txt")
                    tw.WriteLine(ComboBox1.Text)
                    tw.Close()

                End If
            End If

            ' Renaming a playlist to a name that another slot already uses succeeds, because each
            ' slot moves files only inside its own folder. Afterwards both slots share the name,
            ' and a later edit of that name changes both.
            If TextBox2.Text = My.Settings.Playlist8_Name Then 'playlist 8
                If TextBox1.Text = My.Settings.Playlist8_Name Then

                Else
                    ' The target of File.Move must not already exist. Example: if the Playlist 8
                    ' folder still holds a DriveContents.txt, renaming to "Drive" throws here and
                    ' slot 8 stays unchanged.
                    IO.File.Move("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 8\" & My.Settings.Playlist8_Name & "Contents.txt", "C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 8\" & TextBox1.Text & "Contents.txt")
                    IO.File.Move("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 8\" & My.Settings.Playlist8_Name & "SafeFileNames.txt", "C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 8\" & TextBox1.Text & "SafeFileNames.txt")
                    My.Settings.Playlist8_Name = TextBox1.Text
                    Selected_Playlist.Label2.Text = TextBox1.Text
                    ' The setting and label already hold the new name when this file is opened. A
                    ' throw here leaves them changed in memory while Playlist 8 Name.txt keeps the
                    ' old text and Save is skipped.
                    Dim tw As New IO.StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 8\Playlist 8 Name.txt")
                    tw.WriteLine(TextBox1.Text)
                    tw.Close()

                End If
                If ComboBox1.Text = My.Settings.Playlist8_Genre Then

                Else
                    My.Settings.Playlist8_Genre = ComboBox1.Text
                    Selected_Playlist.Label4.Text = ComboBox1.Text
                    Dim tw As New IO.StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 8\Playlist 8 Genre.txt")
                    tw.WriteLine(ComboBox1.Text)
                    tw.Close()

                End If
            End If

            If TextBox2.Text = My.Settings.Playlist9_Name Then 'playlist 9
                If TextBox1.Text = My.Settings.Playlist9_Name Then

                Else
                    ' If the Contents file for the old name is missing from the Playlist 9 folder,
                    ' File.Move throws FileNotFoundException before anything in slot 9 changes.
                    IO.File.Move("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 9\" & My.Settings.Playlist9_Name & "Contents.txt", "C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 9\" & TextBox1.Text & "Contents.txt")
                    IO.File.Move("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 9\" & My.Settings.Playlist9_Name & "SafeFileNames.txt", "C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 9\" & TextBox1.Text & "SafeFileNames.txt")
                    My.Settings.Playlist9_Name = TextBox1.Text
                    Selected_Playlist.Label2.Text = TextBox1.Text
                    Dim tw As New IO.StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 9\Playlist 9 Name.txt")
                    tw.WriteLine(TextBox1.Text)
                    tw.Close()

                End If
                If ComboBox1.Text = My.Settings.Playlist9_Genre Then

                Else
                    My.Settings.Playlist9_Genre = ComboBox1.Text
                    Selected_Playlist.Label4.Text = ComboBox1.Text
                    Dim tw As New IO.StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 9\Playlist 9 Genre.txt")
                    tw.WriteLine(ComboBox1.Text)
                    tw.Close()

                End If
            End If

            ' Two-digit slots use the same layout with no zero padding. The folder is "Playlist
            ' 10" and the fixed files are "Playlist 10 Name.txt" and "Playlist 10 Genre.txt".
            If TextBox2.Text = My.Settings.Playlist10_Name Then 'playlist 10
                If TextBox1.Text = My.Settings.Playlist10_Name Then

                Else
                    ' The source prefix is read from Playlist10_Name rather than TextBox2. The
                    ' outer test made the two equal, so either would name the same file.
                    IO.File.Move("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 10\" & My.Settings.Playlist10_Name & "Contents.txt", "C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 10\" & TextBox1.Text & "Contents.txt")
                    IO.File.Move("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 10\" & My.Settings.Playlist10_Name & "SafeFileNames.txt", "C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 10\" & TextBox1.Text & "SafeFileNames.txt")
                    My.Settings.Playlist10_Name = TextBox1.Text
                    Selected_Playlist.Label2.Text = TextBox1.Text
                    ' The Name file path joins the folder and a fixed file name, so unlike the
                    ' list files it never depends on TextBox1. Any name that the moves accepted is
                    ' written here as plain text.
                    Dim tw As New IO.StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 10\Playlist 10 Name.txt")
                    tw.WriteLine(TextBox1.Text)
                    tw.Close()

                End If
                If ComboBox1.Text = My.Settings.Playlist10_Genre Then

                Else
                    My.Settings.Playlist10_Genre = ComboBox1.Text
                    Selected_Playlist.Label4.Text = ComboBox1.Text
                    Dim tw As New IO.StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 10\Playlist 10 Genre.txt")
                    tw.WriteLine(ComboBox1.Text)
                    tw.Close()

                End If
            End If

            If TextBox2.Text = My.Settings.Playlist11_Name Then 'playlist 11
                If TextBox1.Text = My.Settings.Playlist11_Name Then

                Else
                    ' Any text is used as a prefix, including text that looks like a file name.
                    ' Example: "Road.txt" gives "Road.txtContents.txt" and
                    ' "Road.txtSafeFileNames.txt" in the Playlist 11 folder.
                    IO.File.Move("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 11\" & My.Settings.Playlist11_Name & "Contents.txt", "C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 11\" & TextBox1.Text & "Contents.txt")
                    IO.File.Move("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 11\" & My.Settings.Playlist11_Name & "SafeFileNames.txt", "C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 11\" & TextBox1.Text & "SafeFileNames.txt")
                    My.Settings.Playlist11_Name = TextBox1.Text
                    Selected_Playlist.Label2.Text = TextBox1.Text
                    Dim tw As New IO.StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 11\Playlist 11 Name.txt")
                    tw.WriteLine(TextBox1.Text)
                    tw.Close()

                End If
                If ComboBox1.Text = My.Settings.Playlist11_Genre Then

                Else
                    My.Settings.Playlist11_Genre = ComboBox1.Text
                    Selected_Playlist.Label4.Text = ComboBox1.Text
                    Dim tw As New IO.StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 11\Playlist 11 Genre.txt")
                    tw.WriteLine(ComboBox1.Text)
                    tw.Close()

                End If
            End If

            If TextBox2.Text = My.Settings.Playlist12_Name Then 'playlist 12
                If TextBox1.Text = My.Settings.Playlist12_Name Then

                Else
                    IO.File.Move("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 12\" & My.Settings.Playlist12_Name & "Contents.txt", "C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 12\" & TextBox1.Text & "Contents.txt")
                    IO.File.Move("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 12\" & My.Settings.Playlist12_Name & "SafeFileNames.txt", "C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 12\" & TextBox1.Text & "SafeFileNames.txt")
                    My.Settings.Playlist12_Name = TextBox1.Text
                    Selected_Playlist.Label2.Text = TextBox1.Text
                    Dim tw As New IO.StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 12\Playlist 12 Name.txt")
                    tw.WriteLine(TextBox1.Text)
                    tw.Close()

                End If
                If ComboBox1.Text = My.Settings.Playlist12_Genre Then

                Else
                    My.Settings.Playlist12_Genre = ComboBox1.Text
                    Selected_Playlist.Label4.Text = ComboBox1.Text
                    Dim tw As New IO.StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 12\Playlist 12 Genre.txt")
                    tw.WriteLine(ComboBox1.Text)
                    tw.Close()

                End If
            End If

            ' Because the 24 checks are independent, every click compares all 24 names even after
            ' a match. Each matching slot costs at most two moves and two file writes.
            If TextBox2.Text = My.Settings.Playlist13_Name Then 'playlist 13
                If TextBox1.Text = My.Settings.Playlist13_Name Then

                Else
                    IO.File.Move("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 13\" & My.Settings.Playlist13_Name & "Contents.txt", "C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 13\" & TextBox1.Text & "Contents.txt")
                    IO.File.Move("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 13\" & My.Settings.Playlist13_Name & "SafeFileNames.txt", "C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 13\" & TextBox1.Text & "SafeFileNames.txt")
                    My.Settings.Playlist13_Name = TextBox1.Text
                    Selected_Playlist.Label2.Text = TextBox1.Text
                    Dim tw As New IO.StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 13\Playlist 13 Name.txt")
                    tw.WriteLine(TextBox1.Text)
                    tw.Close()

                End If
                If ComboBox1.Text = My.Settings.Playlist13_Genre Then

                Else
                    My.Settings.Playlist13_Genre = ComboBox1.Text
                    Selected_Playlist.Label4.Text = ComboBox1.Text
                    Dim tw As New IO.StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 13\Playlist 13 Genre.txt")
                    tw.WriteLine(ComboBox1.Text)
                    tw.Close()

                End If
            End If

            If TextBox2.Text = My.Settings.Playlist14_Name Then 'playlist 14
                If TextBox1.Text = My.Settings.Playlist14_Name Then

                Else
                    IO.File.Move("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 14\" & My.Settings.Playlist14_Name & "Contents.txt", "C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 14\" & TextBox1.Text & "Contents.txt")
                    IO.File.Move("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 14\" & My.Settings.Playlist14_Name & "SafeFileNames.txt", "C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 14\" & TextBox1.Text & "SafeFileNames.txt")
                    My.Settings.Playlist14_Name = TextBox1.Text
                    Selected_Playlist.Label2.Text = TextBox1.Text
                    Dim tw As New IO.StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 14\Playlist 14 Name.txt")
                    tw.WriteLine(TextBox1.Text)
                    tw.Close()

                End If
                If ComboBox1.Text = My.Settings.Playlist14_Genre Then

                Else
                    My.Settings.Playlist14_Genre = ComboBox1.Text
                    Selected_Playlist.Label4.Text = ComboBox1.Text
                    Dim tw As New IO.StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 14\Playlist 14 Genre.txt")
                    tw.WriteLine(ComboBox1.Text)
                    tw.Close()

                End If
            End If

            If TextBox2.Text = My.Settings.Playlist15_Name Then 'playlist 15
                If TextBox1.Text = My.Settings.Playlist15_Name Then

                Else
                    IO.File.Move("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 15\" & My.Settings.Playlist15_Name & "Contents.txt", "C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 15\" & TextBox1.Text & "Contents.txt")
                    IO.File.Move("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 15\" & My.Settings.Playlist15_Name & "SafeFileNames.txt", "C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 15\" & TextBox1.Text & "SafeFileNames.txt")
                    My.Settings.Playlist15_Name = TextBox1.Text
                    Selected_Playlist.Label2.Text = TextBox1.Text
                    Dim tw As New IO.StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 15\Playlist 15 Name.txt")
                    tw.WriteLine(TextBox1.Text)
                    tw.Close()

                End If
                If ComboBox1.Text = My.Settings.Playlist15_Genre Then

                Else
                    ' Each matching slot sets Label4 again. When several slots share the old name,
                    ' the label ends with the same ComboBox1 text whichever slot wrote last.
                    My.Settings.Playlist15_Genre = ComboBox1.Text
                    Selected_Playlist.Label4.Text = ComboBox1.Text
                    Dim tw As New IO.StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 15\Playlist 15 Genre.txt")
                    tw.WriteLine(ComboBox1.Text)
                    tw.Close()
                End If
            End If

            If TextBox2.Text = My.Settings.Playlist16_Name Then 'playlist 16
                If TextBox1.Text = My.Settings.Playlist16_Name Then

                Else
                    IO.File.Move("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 16\" & My.Settings.Playlist16_Name & "Contents.txt", "C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 16\" & TextBox1.Text & "Contents.txt")
                    IO.File.Move("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 16\" & My.Settings.Playlist16_Name & "SafeFileNames.txt", "C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 16\" & TextBox1.Text & "SafeFileNames.txt")
                    My.Settings.Playlist16_Name = TextBox1.Text
                    Selected_Playlist.Label2.Text = TextBox1.Text
                    Dim tw As New IO.StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 16\Playlist 16 Name.txt")
                    tw.WriteLine(TextBox1.Text)
                    tw.Close()

                End If
                If ComboBox1.Text = My.Settings.Playlist16_Genre Then

                Else
                    My.Settings.Playlist16_Genre = ComboBox1.Text
                    Selected_Playlist.Label4.Text = ComboBox1.Text
                    Dim tw As New IO.StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 16\Playlist 16 Genre.txt")
                    tw.WriteLine(ComboBox1.Text)
                    tw.Close()

                End If
            End If

            If TextBox2.Text = My.Settings.Playlist17_Name Then 'playlist 17
                If TextBox1.Text = My.Settings.Playlist17_Name Then

                Else
                    IO.File.Move("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 17\" & My.Settings.Playlist17_Name & "Contents.txt", "C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 17\" & TextBox1.Text & "Contents.txt")
                    IO.File.Move("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 17\" & My.Settings.Playlist17_Name & "SafeFileNames.txt", "C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 17\" & TextBox1.Text & "SafeFileNames.txt")
                    My.Settings.Playlist17_Name = TextBox1.Text
                    Selected_Playlist.Label2.Text = TextBox1.Text
                    Dim tw As New IO.StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 17\Playlist 17 Name.txt")
                    tw.WriteLine(TextBox1.Text)
                    tw.Close()

                End If
                If ComboBox1.Text = My.Settings.Playlist17_Genre Then

                Else
                    My.Settings.Playlist17_Genre = ComboBox1.Text
                    Selected_Playlist.Label4.Text = ComboBox1.Text
                    Dim tw As New IO.StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 17\Playlist 17 Genre.txt")
                    tw.WriteLine(ComboBox1.Text)
                    tw.Close()

                End If
            End If

            If TextBox2.Text = My.Settings.Playlist18_Name Then 'playlist 18
                If TextBox1.Text = My.Settings.Playlist18_Name Then

                Else
                    IO.File.Move("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 18\" & My.Settings.Playlist18_Name & "Contents.txt", "C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 18\" & TextBox1.Text & "Contents.txt")
                    IO.File.Move("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 18\" & My.Settings.Playlist18_Name & "SafeFileNames.txt", "C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 18\" & TextBox1.Text & "SafeFileNames.txt")
                    My.Settings.Playlist18_Name = TextBox1.Text
                    Selected_Playlist.Label2.Text = TextBox1.Text
                    Dim tw As New IO.StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 18\Playlist 18 Name.txt")
                    tw.WriteLine(TextBox1.Text)
                    tw.Close()

                End If
                If ComboBox1.Text = My.Settings.Playlist18_Genre Then

                Else
                    My.Settings.Playlist18_Genre = ComboBox1.Text
                    Selected_Playlist.Label4.Text = ComboBox1.Text
                    Dim tw As New IO.StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 18\Playlist 18 Genre.txt")
                    tw.WriteLine(ComboBox1.Text)
                    tw.Close()

                End If
            End If

            If TextBox2.Text = My.Settings.Playlist19_Name Then 'playlist 19
                If TextBox1.Text = My.Settings.Playlist19_Name Then

                Else
                    IO.File.Move("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 19\" & My.Settings.Playlist19_Name & "Contents.txt", "C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 19\" & TextBox1.Text & "Contents.txt")
                    IO.File.Move("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 19\" & My.Settings.Playlist19_Name & "SafeFileNames.txt", "C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 19\" & TextBox1.Text & "SafeFileNames.txt")
                    My.Settings.Playlist19_Name = TextBox1.Text
                    Selected_Playlist.Label2.Text = TextBox1.Text
                    Dim tw As New IO.StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 19\Playlist 19 Name.txt")
                    tw.WriteLine(TextBox1.Text)
                    tw.Close()

                End If
                If ComboBox1.Text = My.Settings.Playlist19_Genre Then

                Else
                    My.Settings.Playlist19_Genre = ComboBox1.Text
                    Selected_Playlist.Label4.Text = ComboBox1.Text
                    Dim tw As New IO.StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 19\Playlist 19 Genre.txt")
                    tw.WriteLine(ComboBox1.Text)
                    tw.Close()

                End If
            End If

            If TextBox2.Text = My.Settings.Playlist20_Name Then 'playlist 20
                If TextBox1.Text = My.Settings.Playlist20_Name Then

                Else
                    IO.File.Move("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 20\" & My.Settings.Playlist20_Name & "Contents.txt", "C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 20\" & TextBox1.Text & "Contents.txt")
                    IO.File.Move("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 20\" & My.Settings.Playlist20_Name & "SafeFileNames.txt", "C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 20\" & TextBox1.Text & "SafeFileNames.txt")
                    My.Settings.Playlist20_Name = TextBox1.Text
                    Selected_Playlist.Label2.Text = TextBox1.Text
                    Dim tw As New IO.StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 20\Playlist 20 Name.txt")
                    tw.WriteLine(TextBox1.Text)
                    tw.Close()

                End If
                If ComboBox1.Text = My.Settings.Playlist20_Genre Then

                Else
                    My.Settings.Playlist20_Genre = ComboBox1.Text
                    Selected_Playlist.Label4.Text = ComboBox1.Text
                    Dim tw As New IO.StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 20\Playlist 20 Genre.txt")
                    tw.WriteLine(ComboBox1.Text)
                    tw.Close()

                End If
            End If

            If TextBox2.Text = My.Settings.Playlist21_Name Then 'playlist 21
                If TextBox1.Text = My.Settings.Playlist21_Name Then

                Else
                    IO.File.Move("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 21\" & My.Settings.Playlist21_Name & "Contents.txt", "C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 21\" & TextBox1.Text & "Contents.txt")
                    IO.File.Move("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 21\" & My.Settings.Playlist21_Name & "SafeFileNames.txt", "C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 21\" & TextBox1.Text & "SafeFileNames.txt")
                    My.Settings.Playlist21_Name = TextBox1.Text
                    Selected_Playlist.Label2.Text = TextBox1.Text
                    Dim tw As New IO.StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 21\Playlist 21 Name.txt")
                    tw.WriteLine(TextBox1.Text)
                    tw.Close()

                End If
                If ComboBox1.Text = My.Settings.Playlist21_Genre Then

                Else
                    My.Settings.Playlist21_Genre = ComboBox1.Text
                    Selected_Playlist.Label4.Text = ComboBox1.Text
                    Dim tw As New IO.StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 21\Playlist 21 Genre.txt")
                    tw.WriteLine(ComboBox1.Text)
                    tw.Close()

                End If
            End If

            If TextBox2.Text = My.Settings.Playlist22_Name Then 'playlist 22
                If TextBox1.Text = My.Settings.Playlist22_Name Then

                Else
                    IO.File.Move("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 22\" & My.Settings.Playlist22_Name & "Contents.txt", "C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 22\" & TextBox1.Text & "Contents.txt")
                    IO.File.Move("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 22\" & My.Settings.Playlist22_Name & "SafeFileNames.txt", "C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 22\" & TextBox1.Text & "SafeFileNames.txt")
                    My.Settings.Playlist22_Name = TextBox1.Text
                    Selected_Playlist.Label2.Text = TextBox1.Text
                    Dim tw As New IO.StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 22\Playlist 22 Name.txt")
                    tw.WriteLine(TextBox1.Text)
                    tw.Close()

                End If
                If ComboBox1.Text = My.Settings.Playlist22_Genre Then

                Else
                    My.Settings.Playlist22_Genre = ComboBox1.Text
                    Selected_Playlist.Label4.Text = ComboBox1.Text
                    Dim tw As New IO.StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 22\Playlist 22 Genre.txt")
                    tw.WriteLine(ComboBox1.Text)
                    tw.Close()

                End If
            End If

            If TextBox2.Text = My.Settings.Playlist23_Name Then 'playlist 23
                If TextBox1.Text = My.Settings.Playlist23_Name Then

                Else
                    IO.File.Move("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 23\" & My.Settings.Playlist23_Name & "Contents.txt", "C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 23\" & TextBox1.Text & "Contents.txt")
                    IO.File.Move("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 23\" & My.Settings.Playlist23_Name & "SafeFileNames.txt", "C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 23\" & TextBox1.Text & "SafeFileNames.txt")
                    My.Settings.Playlist23_Name = TextBox1.Text
                    Selected_Playlist.Label2.Text = TextBox1.Text
                    Dim tw As New IO.StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 23\Playlist 23 Name.txt")
                    tw.WriteLine(TextBox1.Text)
                    tw.Close()
                End If
                If ComboBox1.Text = My.Settings.Playlist23_Genre Then

                Else
                    My.Settings.Playlist23_Genre = ComboBox1.Text
                    Selected_Playlist.Label4.Text = ComboBox1.Text
                    Dim tw As New IO.StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 23\Playlist 23 Genre.txt")
                    tw.WriteLine(ComboBox1.Text)
                    tw.Close()

                End If
            End If

            ' If the name in TextBox2 matches none of the 24 slots, nothing changes on disk or in
            ' settings, yet the success message below is still shown.
            If TextBox2.Text = My.Settings.Playlist24_Name Then 'playlist 24
                If TextBox1.Text = My.Settings.Playlist24_Name Then

                Else
                    IO.File.Move("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 24\" & My.Settings.Playlist24_Name & "Contents.txt", "C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 24\" & TextBox1.Text & "Contents.txt")
                    IO.File.Move("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 24\" & My.Settings.Playlist24_Name & "SafeFileNames.txt", "C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 24\" & TextBox1.Text & "SafeFileNames.txt")
                    My.Settings.Playlist24_Name = TextBox1.Text
                    Selected_Playlist.Label2.Text = TextBox1.Text
                    Dim tw As New IO.StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 24\Playlist 24 Name.txt")
                    tw.WriteLine(TextBox1.Text)
                    tw.Close()

                End If
                If ComboBox1.Text = My.Settings.Playlist24_Genre Then

                Else
                    My.Settings.Playlist24_Genre = ComboBox1.Text
                    Selected_Playlist.Label4.Text = ComboBox1.Text
                    Dim tw As New IO.StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 24\Playlist 24 Genre.txt")
                    tw.WriteLine(ComboBox1.Text)
                    tw.Close()

                End If
            End If

            ' Persists every setting changed above in one call. It is reached only when no step
            ' threw.
            My.Settings.Save()
            ' Rebuilds the album list once, after every slot has been handled.
            Form1.Get_Albums()
            ' Reached only if Get_Albums returned. An exception from it goes to the Catch after
            ' Save has already stored the settings, so the invalid-name message appears even
            ' though the changes were kept. MsgBox is modal, so Me.Close runs only after the user
            ' dismisses it.
            MsgBox("Your Changes Have Been Applied Successfully")
            ' Closes only on success. On failure the Catch leaves the dialog open so another name
            ' can be tried.
            Me.Close()
        Catch ex As Exception
            ' Every exception gets this message, whether it comes from a bad name, a file that
            ' already exists, a missing list file or a folder that cannot be written.
            MsgBox("The Name You Have Entered Is Invalid Or Cannot Be Accepted Please Enter A Different Name")
        End Try
    End Sub

    ''' <summary>
    ''' Button1 sits beside the name box as a caption. Clicking it only shows a hint.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Shows the hint and changes nothing. The name box is neither cleared nor focused.
        MsgBox("Please Insert A Playlist Name")
    End Sub

    ''' <summary>
    ''' Button2 is the caption for the genre box. Clicking it only shows a hint.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Like the name hint, this only shows a message and leaves ComboBox1 and the settings
        ' untouched.
        MsgBox("Please Insert A Genre For The Music")
    End Sub

    ''' <summary>
    ''' Closes without saving. Nothing on disk or in settings is changed until Save is pressed.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Applies the saved colour theme. The flags are checked in turn without Else, so if more than
    ''' one is set, the last matching one wins. If none is set, the designer's Silver background
    ''' stays.
    ''' </summary>
    Private Sub Edit_Information_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The theme is read only here, when the form loads, so the colour stays fixed for as long
        ' as the dialog is open.
        If My.Settings.Classic_Silver = True Then
            classic_silver()
        End If

        ' Tested even if Classic_Silver was true, so black overrides silver when both flags are
        ' set.
        If My.Settings.Default_Black = True Then
            default_black()

        End If

        ' Aqua is applied after black, so with both flags set the form ends up Aqua.
        If My.Settings.aqua_blue = True Then
            aqua_blue()

        End If

        ' Last in the chain, so Pacific_red overrides any other flag that is also set.
        If My.Settings.Pacific_red = True Then
            pacific_red()

        End If
    End Sub
    ''' <summary>
    ''' Each theme sets only the form background. The buttons use visual-style colours and the text
    ''' boxes keep their own, so they do not change.
    ''' </summary>
    Private Sub classic_silver()
        ' Matches the designer's Silver, so with only this flag set the form looks the same as
        ' with no theme applied.
        Me.BackColor = Color.Silver
    End Sub

    Private Sub default_black()
        Me.BackColor = Color.Black
    End Sub

    Private Sub aqua_blue()
        Me.BackColor = Color.Aqua
    End Sub

    Private Sub pacific_red()
        Me.BackColor = Color.Black
    End Sub

End Class
