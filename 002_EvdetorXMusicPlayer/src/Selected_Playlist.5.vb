Imports System.IO

Partial Public Class Selected_Playlist
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox


    ''' <summary>
    ''' Saves the playlist into folder Playlist 23. Both file names start with Label2.Text, and
    ''' existing files are overwritten, not appended. Line i of Contents.txt and line i of
    ''' SafeFileNames.txt describe the same song. An empty playlist writes two empty files.
    ''' </summary>
    Private Sub playlist23()
        If (Directory.Exists("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 23") = True) Then
            ' Full paths come from ListBox2, and display names from ListBox1 below.
            Dim contents As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 23\" & Label2.Text & "Contents.txt") 'saves the actual filenames to text file
            For i As Integer = 0 To ListBox2.Items.Count - 1 'count for actual filenames
                contents.WriteLine(ListBox2.Items(i))
            Next
            contents.Close()

            Dim safefilenames As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 23\" & Label2.Text & "SafeFileNames.txt") 'saves the safefilenames to text file
            For i As Integer = 0 To ListBox1.Items.Count - 1 ' count for safefilenames
                safefilenames.WriteLine(ListBox1.Items(i))
            Next
            safefilenames.Close()
        Else
            ' StreamWriter does not create missing folders, so the directory must exist before
            ' either file is opened.
            Directory.CreateDirectory("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 23")

            Dim contents As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 23\" & Label2.Text & "Contents.txt") 'saves the actual filenames to text file
            For i As Integer = 0 To ListBox2.Items.Count - 1 'count for actual filenames
                contents.WriteLine(ListBox2.Items(i))
            Next
            contents.Close()

            Dim safefilenames As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 23\" & Label2.Text & "SafeFileNames.txt") 'saves the safefilenames to text file
            For i As Integer = 0 To ListBox1.Items.Count - 1 ' count for safefilenames
                safefilenames.WriteLine(ListBox1.Items(i))
            Next
            safefilenames.Close()
        End If
    End Sub


    ''' <summary>
    ''' Same as playlist23, but for folder Playlist 24.
    ''' </summary>
    Private Sub playlist24()
        If (Directory.Exists("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 24") = True) Then
            Dim contents As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 24\" & Label2.Text & "Contents.txt") 'saves the actual filenames to text file
            For i As Integer = 0 To ListBox2.Items.Count - 1 'count for actual filenames
                contents.WriteLine(ListBox2.Items(i))
            Next
            contents.Close()

            Dim safefilenames As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 24\" & Label2.Text & "SafeFileNames.txt") 'saves the safefilenames to text file
            For i As Integer = 0 To ListBox1.Items.Count - 1 ' count for safefilenames
                safefilenames.WriteLine(ListBox1.Items(i))
            Next
            safefilenames.Close()
        Else
            Directory.CreateDirectory("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 24")

            Dim contents As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 24\" & Label2.Text & "Contents.txt") 'saves the actual filenames to text file
            For i As Integer = 0 To ListBox2.Items.Count - 1 'count for actual filenames
                contents.WriteLine(ListBox2.Items(i))
            Next
            contents.Close()

            Dim safefilenames As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 24\" & Label2.Text & "SafeFileNames.txt") 'saves the safefilenames to text file
            For i As Integer = 0 To ListBox1.Items.Count - 1 ' count for safefilenames
                safefilenames.WriteLine(ListBox1.Items(i))
            Next
            safefilenames.Close()
        End If
    End Sub


    ''' <summary>
    ''' Appends the chosen files to both lists. SafeFileNames and FileNames come back in the same
    ''' order, which keeps ListBox1 and ListBox2 matched row for row.
    ''' </summary>
    Private Sub AddSongsToCurrentPlaylistToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)
        OpenFileDialog1.Filter = ("Audio Files(*.wav,*.mp3,*.mpeg,*.snd,*.au,*.aif,*.aifc,*.aiff,*.wma)|*.wav;*.mp3;*.mpeg;*.m4a;*.snd;*.au;*.aif;*.aifc;*.aiff;*.wma")
        ' Cleared first so that an empty FileName after ShowDialog means the user cancelled.
        OpenFileDialog1.FileName = ("")
        Changes = True
        Try
            OpenFileDialog1.Multiselect = True
            OpenFileDialog1.ShowDialog()
            If OpenFileDialog1.FileName = ("") Then
            Else

                Dim filename As String
                For Each filename In OpenFileDialog1.SafeFileNames
                    ListBox1.Items.Add(filename)
                Next

                Dim filepath As String
                For Each filepath In OpenFileDialog1.FileNames
                    ListBox2.Items.Add(filepath)
                Next
                ' With no selection (-1), this selects the first row. An index past the last row
                ' throws into the Catch, after the songs were already added.
                ListBox1.SelectedIndex = ListBox1.SelectedIndex + 1

            End If
        Catch ex As Exception
            'nothing
        End Try
    End Sub

    ''' <summary>
    ''' Both lists are cleared together so they stay the same length.
    ''' </summary>
    Private Sub DeleteAllSongsFromPlaylistToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)
        Changes = True
        ListBox2.Items.Clear()
        ListBox1.Items.Clear()
    End Sub

    ''' <summary>
    ''' Removes the selected song from both lists. This relies on ListBox2 holding the full path at
    ''' the same index as the name in ListBox1.
    ''' </summary>
    Private Sub DeleteSelectedSongFromPlaylistToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)
        Changes = True
        Try
            ' Mirrors the selection so the matching path is the one removed.
            ListBox2.SelectedIndex = ListBox1.SelectedIndex
            ListBox1.Items.Remove(ListBox1.SelectedItem)
            ' The selection is then reset with the string "0", which is converted to an Integer.
            ' On a list left empty, index 0 throws and the Catch runs.
            ListBox2.Items.Remove(ListBox2.SelectedItem)

            'reset the default value to 0
            ListBox1.SelectedIndex = "0"
        Catch ex As Exception
            ' Reached when an index is out of range. -1 is the only index valid on an empty list,
            ' so the selection ends up cleared.
            ListBox2.SelectedIndex = ListBox1.SelectedIndex
            ListBox1.Items.Remove(ListBox1.SelectedItem)
            ListBox2.Items.Remove(ListBox2.SelectedItem)

            'clear the selection
            ListBox1.SelectedIndex = "-1"
            ListBox2.SelectedIndex = "-1"
        End Try
    End Sub

    Private Sub Button7_Click(sender As System.Object, e As System.EventArgs)
        Me.Close()
    End Sub



    ''' <summary>
    ''' Every theme sets the same controls, and button text stays black in all of them.
    ''' </summary>
    Private Sub Classic_silver()
        Me.BackColor = Color.Silver
        Me.Label1.ForeColor = Color.Black
        Me.Label2.ForeColor = Color.Black
        Me.Label3.ForeColor = Color.Black
        Me.Label4.ForeColor = Color.Black
        Me.GroupBox1.ForeColor = Color.Black
        Me.GroupBox1.BackColor = Color.Silver
        Me.FileToolStripMenuItem.ForeColor = Color.Black
        Me.Button3.ForeColor = Color.Black
        Me.Button4.ForeColor = Color.Black
        Me.Button5.ForeColor = Color.Black
    End Sub

    Private Sub default_black()
        Me.BackColor = Color.Black
        Me.Label1.ForeColor = Color.White
        Me.Label2.ForeColor = Color.White
        Me.Label3.ForeColor = Color.White
        Me.Label4.ForeColor = Color.White
        Me.GroupBox1.ForeColor = Color.White
        Me.GroupBox1.BackColor = Color.Black
        Me.FileToolStripMenuItem.ForeColor = Color.White
        Me.Button3.ForeColor = Color.Black
        Me.Button4.ForeColor = Color.Black
        Me.Button5.ForeColor = Color.Black
    End Sub

    Private Sub aqua_blue()
        Me.BackColor = Color.Aqua
        Me.Label1.ForeColor = Color.Black
        Me.Label2.ForeColor = Color.Black
        Me.Label3.ForeColor = Color.Black
        Me.Label4.ForeColor = Color.Black
        Me.GroupBox1.ForeColor = Color.Black
        Me.GroupBox1.BackColor = Color.Aqua
        Me.FileToolStripMenuItem.ForeColor = Color.Black
        Me.Button3.ForeColor = Color.Black
        Me.Button4.ForeColor = Color.Black
        Me.Button5.ForeColor = Color.Black
    End Sub

    Private Sub pacific_red()
        Me.BackColor = Color.Black
        Me.Label1.ForeColor = Color.Red
        Me.Label2.ForeColor = Color.Red
        Me.Label3.ForeColor = Color.Red
        Me.Label4.ForeColor = Color.Red
        Me.GroupBox1.ForeColor = Color.Red
        Me.GroupBox1.BackColor = Color.Black
        Me.FileToolStripMenuItem.ForeColor = Color.Red
        Me.Button3.ForeColor = Color.Black
        Me.Button4.ForeColor = Color.Black
        Me.Button5.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' Opens the help channel in the default browser only when the user answers Yes.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If MsgBox("If You Are Having Trouble With Using This Program Then Please Use Our Youtube. Would You Like To Go There Now?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            System.Diagnostics.Process.Start("http://www.youtube.com/user/SampleHelpChannel")
        Else
        End If
    End Sub
End Class
