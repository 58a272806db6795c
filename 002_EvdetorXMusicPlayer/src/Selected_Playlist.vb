Partial Public Class Selected_Playlist

    ''' <summary>
    ''' Loads the playlist whose stored name equals Label2.Text, checking all 24 playlist slots in
    ''' turn. Each slot keeps two text files in its own folder, "Playlist N", and both file names
    ''' start with the playlist name. Neither list box is cleared here, so lines are added after any
    ''' items the lists already hold.
    ''' </summary>
    Sub get_playlist_contents()
        ' These are separate If blocks, not ElseIf, so every slot whose name matches Label2.Text
        ' is loaded. If two slots share that name, both sets of files are added to the same lists,
        ' one after the other, lower slot first.
        If Label2.Text = My.Settings.Playlist1_Name Then
            ' The empty Catch swallows any exception in this block, such as a missing file or
            ' denied access. Items added before the failure stay in the lists, and the rest of
            ' this block is skipped.
            Try
                ' The name is joined to "Contents.txt" with no separator, so a playlist named Road
                ' in slot 1 is read from "...\Playlist 1\RoadContents.txt". If the name contains
                ' characters that are not allowed in a path, the constructor throws, and the Catch
                ' ignores it.
                Dim sr As IO.StreamReader = New IO.StreamReader("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 1\" + My.Settings.Playlist1_Name + "Contents.txt")
                ' Peek returns -1 at the end of the stream, so this loop reads every line, and an
                ' empty file adds nothing. A trailing line break does not add an empty item, but a
                ' blank line between two entries does.
                While sr.Peek > -1
                    ' ListBox2 receives the lines of the Contents file, one item per line, in file
                    ' order.
                    ListBox2.Items.Add(sr.ReadLine)
                End While
                ' Contents is read in full before SafeFileNames is opened. If only the second file
                ' is missing, ListBox2 is already filled, while ListBox1 stays unchanged and its
                ' selection is not touched.
                sr.Close()
                ' The same naming rule applies here, so the playlist Road in slot 1 is read from
                ' "...\Playlist 1\RoadSafeFileNames.txt".
                Dim srr As IO.StreamReader = New IO.StreamReader("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 1\" + My.Settings.Playlist1_Name + "SafeFileNames.txt")
                ' ReadLine removes the line break at the end of each line, whether it is CR LF, LF
                ' alone or CR alone, so each item holds only the text of its line.
                While srr.Peek > -1
                    ' Both files are read in line order, so item i of ListBox1 and item i of
                    ' ListBox2 come from line i of their files. The two lists line up by position
                    ' only when both files have the same number of lines in the same order.
                    ListBox1.Items.Add(srr.ReadLine)
                End While
                ' Both readers are closed before the selection line runs. If the selection throws,
                ' the Catch swallows it, and neither file is still held open by this block.
                srr.Close()
                ' When nothing is selected, SelectedIndex is -1, so adding 1 selects the first
                ' item at index 0. If ListBox1 is empty, setting 0 throws
                ' ArgumentOutOfRangeException, and the Catch ignores it. If an item is already
                ' selected, say index 3, the selection moves to index 4 instead, and it throws if
                ' that was the last item. A second matching slot moves the selection on by one
                ' more.
                ListBox1.SelectedIndex = ListBox1.SelectedIndex + 1
            Catch ex As Exception

            End Try
        End If
        ' Slot 2 repeats the steps of slot 1, using the folder "Playlist 2" and the setting
        ' Playlist2_Name. The same rules on paths, pairing, selection and swallowed errors apply
        ' to every later slot through 24.
        If Label2.Text = My.Settings.Playlist2_Name Then
            ' Each slot has its own Try, so an error inside slot 2 ends only this slot's work. The
            ' checks for slots 3 to 24 still run, just as an error in slot 1 does not stop this
            ' check.
            Try
                ' The folder number and the setting number always belong to the same slot, so a
                ' playlist named Jazz stored in slot 2 is read from "...\Playlist
                ' 2\JazzContents.txt". A file with that name inside another slot's folder is not
                ' looked at here.
                Dim sr As IO.StreamReader = New IO.StreamReader("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 2\" + My.Settings.Playlist2_Name + "Contents.txt")
                ' When slot 1 has also matched, these lines are appended after slot 1's lines.
                ' With 3 lines from slot 1 and 2 from slot 2, ListBox2 ends with 5 items, and
                ' indices 3 and 4 come from slot 2.
                While sr.Peek > -1
                    ListBox2.Items.Add(sr.ReadLine)
                End While
                ' Closing here releases the Contents file before the next file is opened, so the
                ' block holds at most one open reader at a time.
                sr.Close()
                ' The playlist name is used exactly as stored, spaces included. A name "Jazz "
                ' with a trailing space gives "Jazz SafeFileNames.txt", which is a different file
                ' from "JazzSafeFileNames.txt".
                Dim srr As IO.StreamReader = New IO.StreamReader("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 2\" + My.Settings.Playlist2_Name + "SafeFileNames.txt")
                While srr.Peek > -1
                    ' If an earlier matching slot loaded its Contents file but failed on its
                    ' SafeFileNames file, ListBox1 is already shorter than ListBox2 when these
                    ' lines arrive. Positional pairing then matches these lines with Contents
                    ' entries from the earlier slot.
                    ListBox1.Items.Add(srr.ReadLine)
                End While
                srr.Close()
                ' Changing SelectedIndex raises the SelectedIndexChanged event of ListBox1, so any
                ' handler attached to it runs here. At that moment the later slots have not been
                ' checked yet and may still add items to both lists.
                ListBox1.SelectedIndex = ListBox1.SelectedIndex + 1
            Catch ex As Exception

            End Try
        End If

        ' Label2.Text and the setting are read again for every slot, so each comparison uses the
        ' values they hold at the moment of that check.
        If Label2.Text = My.Settings.Playlist3_Name Then
            Try
                Dim sr As IO.StreamReader = New IO.StreamReader("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 3\" + My.Settings.Playlist3_Name + "Contents.txt")
                While sr.Peek > -1
                    ListBox2.Items.Add(sr.ReadLine)
                End While
                ' Closing the reader releases its handle on the file. A later attempt to write to
                ' the same file is therefore not blocked by this reader.
                sr.Close()
                Dim srr As IO.StreamReader = New IO.StreamReader("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 3\" + My.Settings.Playlist3_Name + "SafeFileNames.txt")
                ' Peek is tested before each read, so ReadLine is called only while data remains.
                ' It therefore always returns a string here, and no Nothing item is added to
                ' ListBox1.
                While srr.Peek > -1
                    ListBox1.Items.Add(srr.ReadLine)
                End While
                srr.Close()
                ' Say slot 1 has matched and selected index 0, and this slot also matches and adds
                ' items. The selection then moves to index 1, which is still slot 1's second item
                ' if slot 1 added two or more.
                ListBox1.SelectedIndex = ListBox1.SelectedIndex + 1
            Catch ex As Exception

            End Try
        End If

        ' A backslash in a playlist name becomes part of the path. A slot 4 name "Rock\Live" is
        ' read from "...\Playlist 4\Rock\LiveContents.txt", inside a subfolder named Rock.
        If Label2.Text = My.Settings.Playlist4_Name Then
            Try
                ' The path is built from a fixed drive letter and folder, so the file that is read
                ' does not depend on the current working directory.
                Dim sr As IO.StreamReader = New IO.StreamReader("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 4\" + My.Settings.Playlist4_Name + "Contents.txt")
                While sr.Peek > -1
                    ListBox2.Items.Add(sr.ReadLine)
                End While
                sr.Close()
                Dim srr As IO.StreamReader = New IO.StreamReader("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 4\" + My.Settings.Playlist4_Name + "SafeFileNames.txt")
                While srr.Peek > -1
                    ListBox1.Items.Add(srr.ReadLine)
                End While
                srr.Close()
                ListBox1.SelectedIndex = ListBox1.SelectedIndex + 1
            Catch ex As Exception

            End Try
        End If

        ' Only an exact match of the whole name selects this slot. Label2.Text "Road Trip" does
        ' not load a slot named "Road".
        If Label2.Text = My.Settings.Playlist5_Name Then
            Try
                Dim sr As IO.StreamReader = New IO.StreamReader("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 5\" + My.Settings.Playlist5_Name + "Contents.txt")
                While sr.Peek > -1
                    ' Blank lines in the Contents file become empty items in ListBox2. They shift
                    ' the position of every later item, and with it the pairing with ListBox1.
                    ListBox2.Items.Add(sr.ReadLine)
                End While
                sr.Close()
                Dim srr As IO.StreamReader = New IO.StreamReader("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 5\" + My.Settings.Playlist5_Name + "SafeFileNames.txt")
                While srr.Peek > -1
                    ListBox1.Items.Add(srr.ReadLine)
                End While
                srr.Close()
                ListBox1.SelectedIndex = ListBox1.SelectedIndex + 1
            Catch ex As Exception

            End Try
        End If

        ' A slot whose setting differs from Label2.Text is skipped without any file access, so its
        ' files may be missing without effect here.
        If Label2.Text = My.Settings.Playlist6_Name Then
            Try
                Dim sr As IO.StreamReader = New IO.StreamReader("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 6\" + My.Settings.Playlist6_Name + "Contents.txt")
                While sr.Peek > -1
                    ListBox2.Items.Add(sr.ReadLine)
                End While
                sr.Close()
                Dim srr As IO.StreamReader = New IO.StreamReader("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 6\" + My.Settings.Playlist6_Name + "SafeFileNames.txt")
                While srr.Peek > -1
                    ' Empty lines count here too. A SafeFileNames file with one blank line between
                    ' entries gives ListBox1 one item more than the number of non-blank lines.
                    ListBox1.Items.Add(srr.ReadLine)
                End While
                srr.Close()
                ListBox1.SelectedIndex = ListBox1.SelectedIndex + 1
            Catch ex As Exception

            End Try
        End If

        ' Suppose the Contents file has 4 lines and the SafeFileNames file has 3. After this slot,
        ' ListBox2 has one item more than ListBox1 from this slot, and its last item has no
        ' partner at the same index.
        If Label2.Text = My.Settings.Playlist7_Name Then
            Try
                Dim sr As IO.StreamReader = New IO.StreamReader("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 7\" + My.Settings.Playlist7_Name + "Contents.txt")
                While sr.Peek > -1
                    ListBox2.Items.Add(sr.ReadLine)
                End While
                sr.Close()
                Dim srr As IO.StreamReader = New IO.StreamReader("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 7\" + My.Settings.Playlist7_Name + "SafeFileNames.txt")
                While srr.Peek > -1
                    ListBox1.Items.Add(srr.ReadLine)
                End While
                srr.Close()
                ListBox1.SelectedIndex = ListBox1.SelectedIndex + 1
            Catch ex As Exception

            End Try
        End If

        If Label2.Text = My.Settings.Playlist8_Name Then
            Try
                ' StreamReader decodes the file as UTF-8 unless a byte order mark names another
                ' Unicode encoding. Text saved in a legacy code page can therefore show changed
                ' characters in the list.
                Dim sr As IO.StreamReader = New IO.StreamReader("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 8\" + My.Settings.Playlist8_Name + "Contents.txt")
                While sr.Peek > -1
                    ListBox2.Items.Add(sr.ReadLine)
                End While
                sr.Close()
                Dim srr As IO.StreamReader = New IO.StreamReader("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 8\" + My.Settings.Playlist8_Name + "SafeFileNames.txt")
                While srr.Peek > -1
                    ListBox1.Items.Add(srr.ReadLine)
                End While
                srr.Close()
                ListBox1.SelectedIndex = ListBox1.SelectedIndex + 1
            Catch ex As Exception

            End Try
        End If

        ' Slots are checked in number order. When slots 9 and 15 share the name, slot 9's lines
        ' come first in both lists.
        If Label2.Text = My.Settings.Playlist9_Name Then
            Try
                Dim sr As IO.StreamReader = New IO.StreamReader("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 9\" + My.Settings.Playlist9_Name + "Contents.txt")
                While sr.Peek > -1
                    ListBox2.Items.Add(sr.ReadLine)
                End While
                sr.Close()
                Dim srr As IO.StreamReader = New IO.StreamReader("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 9\" + My.Settings.Playlist9_Name + "SafeFileNames.txt")
                While srr.Peek > -1
                    ListBox1.Items.Add(srr.ReadLine)
                End While
                srr.Close()
                ListBox1.SelectedIndex = ListBox1.SelectedIndex + 1
            Catch ex As Exception

            End Try
        End If

        If Label2.Text = My.Settings.Playlist10_Name Then
            Try
                ' The slot number appears in the folder name as plain digits without padding. A
                ' playlist named Mix in slot 10 is read from "...\Playlist 10\MixContents.txt".
                Dim sr As IO.StreamReader = New IO.StreamReader("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 10\" + My.Settings.Playlist10_Name + "Contents.txt")
                While sr.Peek > -1
                    ListBox2.Items.Add(sr.ReadLine)
                End While
                sr.Close()
                Dim srr As IO.StreamReader = New IO.StreamReader("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 10\" + My.Settings.Playlist10_Name + "SafeFileNames.txt")
                While srr.Peek > -1
                    ListBox1.Items.Add(srr.ReadLine)
                End While
                srr.Close()
                ListBox1.SelectedIndex = ListBox1.SelectedIndex + 1
            Catch ex As Exception

            End Try
        End If

        ' From slot 10 on, the folder names have two digits, but the path pattern is otherwise the
        ' same as for the single-digit slots.
        If Label2.Text = My.Settings.Playlist11_Name Then
            Try
                Dim sr As IO.StreamReader = New IO.StreamReader("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 11\" + My.Settings.Playlist11_Name + "Contents.txt")
                While sr.Peek > -1
                    ListBox2.Items.Add(sr.ReadLine)
                End While
                sr.Close()
                Dim srr As IO.StreamReader = New IO.StreamReader("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 11\" + My.Settings.Playlist11_Name + "SafeFileNames.txt")
                While srr.Peek > -1
                    ListBox1.Items.Add(srr.ReadLine)
                End While
                srr.Close()
                ListBox1.SelectedIndex = ListBox1.SelectedIndex + 1
            Catch ex As Exception

            End Try
        End If

        ' If the Contents file opens but a later step in this block throws, the lines already
        ' added to ListBox2 remain, and the remaining steps for this slot are skipped.
        If Label2.Text = My.Settings.Playlist12_Name Then
            Try
                Dim sr As IO.StreamReader = New IO.StreamReader("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 12\" + My.Settings.Playlist12_Name + "Contents.txt")
                While sr.Peek > -1
                    ListBox2.Items.Add(sr.ReadLine)
                End While
                sr.Close()
                Dim srr As IO.StreamReader = New IO.StreamReader("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 12\" + My.Settings.Playlist12_Name + "SafeFileNames.txt")
                While srr.Peek > -1
                    ListBox1.Items.Add(srr.ReadLine)
                End While
                srr.Close()
                ListBox1.SelectedIndex = ListBox1.SelectedIndex + 1
            Catch ex As Exception

            End Try
        End If

        If Label2.Text = My.Settings.Playlist13_Name Then
            Try
                Dim sr As IO.StreamReader = New IO.StreamReader("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 13\" + My.Settings.Playlist13_Name + "Contents.txt")
                While sr.Peek > -1
                    ListBox2.Items.Add(sr.ReadLine)
                End While
                sr.Close()
                Dim srr As IO.StreamReader = New IO.StreamReader("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 13\" + My.Settings.Playlist13_Name + "SafeFileNames.txt")
                While srr.Peek > -1
                    ListBox1.Items.Add(srr.ReadLine)
                End While
                srr.Close()
                ListBox1.SelectedIndex = ListBox1.SelectedIndex + 1
            Catch ex As Exception

            End Try
        End If

        ' A matching slot whose two files are both empty adds no items. Its selection step then
        ' still runs against whatever ListBox1 already holds.
        If Label2.Text = My.Settings.Playlist14_Name Then
            Try
                Dim sr As IO.StreamReader = New IO.StreamReader("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 14\" + My.Settings.Playlist14_Name + "Contents.txt")
                While sr.Peek > -1
                    ListBox2.Items.Add(sr.ReadLine)
                End While
                sr.Close()
                Dim srr As IO.StreamReader = New IO.StreamReader("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 14\" + My.Settings.Playlist14_Name + "SafeFileNames.txt")
                While srr.Peek > -1
                    ListBox1.Items.Add(srr.ReadLine)
                End While
                srr.Close()
                ListBox1.SelectedIndex = ListBox1.SelectedIndex + 1
            Catch ex As Exception

            End Try
        End If

        If Label2.Text = My.Settings.Playlist15_Name Then
            Try
                Dim sr As IO.StreamReader = New IO.StreamReader("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 15\" + My.Settings.Playlist15_Name + "Contents.txt")
                While sr.Peek > -1
                    ListBox2.Items.Add(sr.ReadLine)
                End While
                sr.Close()
                Dim srr As IO.StreamReader = New IO.StreamReader("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 15\" + My.Settings.Playlist15_Name + "SafeFileNames.txt")
                While srr.Peek > -1
                    ListBox1.Items.Add(srr.ReadLine)
                End While
                srr.Close()
                ListBox1.SelectedIndex = ListBox1.SelectedIndex + 1
            Catch ex As Exception

            End Try
        End If

        ' Each slot reads its files again from disk, so edits made to the files since an earlier
        ' call are picked up on the next call.
        If Label2.Text = My.Settings.Playlist16_Name Then
            Try
                Dim sr As IO.StreamReader = New IO.StreamReader("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 16\" + My.Settings.Playlist16_Name + "Contents.txt")
                While sr.Peek > -1
                    ListBox2.Items.Add(sr.ReadLine)
                End While
                sr.Close()
                Dim srr As IO.StreamReader = New IO.StreamReader("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 16\" + My.Settings.Playlist16_Name + "SafeFileNames.txt")
                While srr.Peek > -1
                    ListBox1.Items.Add(srr.ReadLine)
                End While
                srr.Close()
                ListBox1.SelectedIndex = ListBox1.SelectedIndex + 1
            Catch ex As Exception

            End Try
        End If

        If Label2.Text = My.Settings.Playlist17_Name Then
            Try
                Dim sr As IO.StreamReader = New IO.StreamReader("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 17\" + My.Settings.Playlist17_Name + "Contents.txt")
                While sr.Peek > -1
                    ListBox2.Items.Add(sr.ReadLine)
                End While
                sr.Close()
                Dim srr As IO.StreamReader = New IO.StreamReader("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 17\" + My.Settings.Playlist17_Name + "SafeFileNames.txt")
                While srr.Peek > -1
                    ListBox1.Items.Add(srr.ReadLine)
                End While
                srr.Close()
                ListBox1.SelectedIndex = ListBox1.SelectedIndex + 1
            Catch ex As Exception

            End Try
        End If

        ' Calling get_playlist_contents twice for the same name adds every line a second time,
        ' because nothing here removes items first.
        If Label2.Text = My.Settings.Playlist18_Name Then
            Try
                Dim sr As IO.StreamReader = New IO.StreamReader("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 18\" + My.Settings.Playlist18_Name + "Contents.txt")
                While sr.Peek > -1
                    ListBox2.Items.Add(sr.ReadLine)
                End While
                sr.Close()
                Dim srr As IO.StreamReader = New IO.StreamReader("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 18\" + My.Settings.Playlist18_Name + "SafeFileNames.txt")
                While srr.Peek > -1
                    ListBox1.Items.Add(srr.ReadLine)
                End While
                srr.Close()
                ListBox1.SelectedIndex = ListBox1.SelectedIndex + 1
            Catch ex As Exception

            End Try
        End If

        If Label2.Text = My.Settings.Playlist19_Name Then
            Try
                Dim sr As IO.StreamReader = New IO.StreamReader("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 19\" + My.Settings.Playlist19_Name + "Contents.txt")
                While sr.Peek > -1
                    ListBox2.Items.Add(sr.ReadLine)
                End While
                sr.Close()
                Dim srr As IO.StreamReader = New IO.StreamReader("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 19\" + My.Settings.Playlist19_Name + "SafeFileNames.txt")
                While srr.Peek > -1
                    ListBox1.Items.Add(srr.ReadLine)
                End While
                srr.Close()
                ListBox1.SelectedIndex = ListBox1.SelectedIndex + 1
            Catch ex As Exception

            End Try
        End If

        ' Slot 20 uses the folder "Playlist 20" and the setting Playlist20_Name. Both must belong
        ' to the same slot number for the files to be found.
        If Label2.Text = My.Settings.Playlist20_Name Then
            Try
                Dim sr As IO.StreamReader = New IO.StreamReader("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 20\" + My.Settings.Playlist20_Name + "Contents.txt")
                While sr.Peek > -1
                    ListBox2.Items.Add(sr.ReadLine)
                End While
                sr.Close()
                Dim srr As IO.StreamReader = New IO.StreamReader("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 20\" + My.Settings.Playlist20_Name + "SafeFileNames.txt")
                While srr.Peek > -1
                    ListBox1.Items.Add(srr.ReadLine)
                End While
                srr.Close()
                ListBox1.SelectedIndex = ListBox1.SelectedIndex + 1
            Catch ex As Exception

            End Try
        End If

        If Label2.Text = My.Settings.Playlist21_Name Then
            Try
                Dim sr As IO.StreamReader = New IO.StreamReader("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 21\" + My.Settings.Playlist21_Name + "Contents.txt")
                While sr.Peek > -1
                    ListBox2.Items.Add(sr.ReadLine)
                End While
                sr.Close()
                Dim srr As IO.StreamReader = New IO.StreamReader("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 21\" + My.Settings.Playlist21_Name + "SafeFileNames.txt")
                While srr.Peek > -1
                    ListBox1.Items.Add(srr.ReadLine)
                End While
                srr.Close()
                ListBox1.SelectedIndex = ListBox1.SelectedIndex + 1
            Catch ex As Exception

            End Try
        End If

        ' Errors caught in this slot and in the others are not passed to the caller, which cannot
        ' tell a failed load apart from a playlist whose files are empty.
        If Label2.Text = My.Settings.Playlist22_Name Then
            Try
                Dim sr As IO.StreamReader = New IO.StreamReader("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 22\" + My.Settings.Playlist22_Name + "Contents.txt")
                While sr.Peek > -1
                    ListBox2.Items.Add(sr.ReadLine)
                End While
                sr.Close()
                Dim srr As IO.StreamReader = New IO.StreamReader("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 22\" + My.Settings.Playlist22_Name + "SafeFileNames.txt")
                While srr.Peek > -1
                    ListBox1.Items.Add(srr.ReadLine)
                End While
                srr.Close()
                ListBox1.SelectedIndex = ListBox1.SelectedIndex + 1
            Catch ex As Exception

            End Try
        End If

        ' A name matching slot 23 and an earlier slot produces items from both slots, in slot
        ' order, in both lists.
        If Label2.Text = My.Settings.Playlist23_Name Then
            Try
                Dim sr As IO.StreamReader = New IO.StreamReader("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 23\" + My.Settings.Playlist23_Name + "Contents.txt")
                While sr.Peek > -1
                    ListBox2.Items.Add(sr.ReadLine)
                End While
                sr.Close()
                Dim srr As IO.StreamReader = New IO.StreamReader("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 23\" + My.Settings.Playlist23_Name + "SafeFileNames.txt")
                While srr.Peek > -1
                    ListBox1.Items.Add(srr.ReadLine)
                End While
                srr.Close()
                ListBox1.SelectedIndex = ListBox1.SelectedIndex + 1
            Catch ex As Exception

            End Try
        End If

        ' Slot 24 is the last one checked. If Label2.Text matches none of the 24 settings, both
        ' lists are left exactly as they were.
        If Label2.Text = My.Settings.Playlist24_Name Then
            ' An exception in this last block is swallowed like the others, and the method then
            ' returns with whatever items the earlier matching slots added.
            Try
                Dim sr As IO.StreamReader = New IO.StreamReader("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 24\" + My.Settings.Playlist24_Name + "Contents.txt")
                While sr.Peek > -1
                    ListBox2.Items.Add(sr.ReadLine)
                End While
                sr.Close()
                Dim srr As IO.StreamReader = New IO.StreamReader("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 24\" + My.Settings.Playlist24_Name + "SafeFileNames.txt")
                While srr.Peek > -1
                    ListBox1.Items.Add(srr.ReadLine)
                End While
                srr.Close()
                ' This is the last selection step. After it, the selected item of ListBox1 depends
                ' on how many slots matched and on the index that was selected before the call.
                ListBox1.SelectedIndex = ListBox1.SelectedIndex + 1
            Catch ex As Exception

            End Try
        End If

    End Sub


    ''' <summary>
    ''' Saves the lists into the folder of every slot whose name equals Label2.Text. Button2 runs
    ''' this through PerformClick when the user agrees to save before closing.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' Button5_Click checks the same 24 settings in the same order as get_playlist_contents.
        ' The slots saved here are the slots loaded there, provided Label2.Text and the settings
        ' have not changed in between.
        If Label2.Text = My.Settings.Playlist1_Name Then
            ' Every matching slot's method is called in turn. With a name shared by slots 3 and 7,
            ' playlist3 runs before playlist7.
            playlist1()
        End If
        ' Each check reads Label2.Text and the setting at that moment, so the comparisons after a
        ' call see any value that call has changed.
        If Label2.Text = My.Settings.Playlist2_Name Then
            playlist2()
        End If
        If Label2.Text = My.Settings.Playlist3_Name Then
            playlist3()
        End If
        If Label2.Text = My.Settings.Playlist4_Name Then
            playlist4()
        End If
        If Label2.Text = My.Settings.Playlist5_Name Then
            playlist5()
        End If
        If Label2.Text = My.Settings.Playlist6_Name Then
            playlist6()
        End If
        If Label2.Text = My.Settings.Playlist7_Name Then
            playlist7()
        End If
        If Label2.Text = My.Settings.Playlist8_Name Then
            playlist8()
        End If
        If Label2.Text = My.Settings.Playlist9_Name Then
            playlist9()
        End If
        ' These are separate If blocks rather than ElseIf, so a match in slot 10 does not stop the
        ' checks for slots 11 to 24.
        If Label2.Text = My.Settings.Playlist10_Name Then
            playlist10()
        End If
        If Label2.Text = My.Settings.Playlist11_Name Then
            playlist11()
        End If
        If Label2.Text = My.Settings.Playlist12_Name Then
            playlist12()
        End If
        If Label2.Text = My.Settings.Playlist13_Name Then
            playlist13()
        End If
        If Label2.Text = My.Settings.Playlist14_Name Then
            playlist14()
        End If
        If Label2.Text = My.Settings.Playlist15_Name Then
            playlist15()
        End If
        If Label2.Text = My.Settings.Playlist16_Name Then
            playlist16()
        End If
        If Label2.Text = My.Settings.Playlist17_Name Then
            playlist17()
        End If
        If Label2.Text = My.Settings.Playlist18_Name Then
            playlist18()
        End If
        If Label2.Text = My.Settings.Playlist19_Name Then
            playlist19()
        End If
        If Label2.Text = My.Settings.Playlist20_Name Then
            playlist20()
        End If
        If Label2.Text = My.Settings.Playlist21_Name Then
            playlist21()
        End If
        If Label2.Text = My.Settings.Playlist22_Name Then
            playlist22()
        End If
        If Label2.Text = My.Settings.Playlist23_Name Then
            playlist23()
        End If
        ' If no setting equals Label2.Text, none of the 24 methods runs, and the click does
        ' nothing else in this handler.
        If Label2.Text = My.Settings.Playlist24_Name Then
            playlist24()
        End If
    End Sub

    ''' <summary>
    ''' Applies the saved colour theme, in the same order as Edit_Information_Load.
    ''' </summary>
    Private Sub Selected_Playlist_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The four flags are tested separately. If more than one is True, each matching theme
        ' method runs, in the order Classic_Silver, Default_Black, aqua_blue, Pacific_red.
        If My.Settings.Classic_Silver = True Then
            Classic_silver()
        End If

        If My.Settings.Default_Black = True Then
            default_black()
        End If

        ' A True flag here runs aqua_blue even after an earlier theme method has already run
        ' during this Load.
        If My.Settings.aqua_blue = True Then
            aqua_blue()
        End If

        ' When all four flags are False, no theme method is called during Load.
        If My.Settings.Pacific_red = True Then
            pacific_red()
        End If
    End Sub

End Class
