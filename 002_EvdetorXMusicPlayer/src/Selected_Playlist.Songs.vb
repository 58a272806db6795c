Imports System.IO

Partial Public Class Selected_Playlist

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox


    ''' <summary>
    ''' Same as playlist23, but for folder Playlist 1.
    ''' </summary>
    Private Sub playlist1()
        If (Directory.Exists("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 1") = True) Then
            Dim contents As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 1\" & Label2.Text & "Contents.txt") 'saves the actual filenames to text file
            For i As Integer = 0 To ListBox2.Items.Count - 1 'count for actual filenames
                contents.WriteLine(ListBox2.Items(i))
            Next
            contents.Close()

            Dim safefilenames As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 1\" & Label2.Text & "SafeFileNames.txt") 'saves the safefilenames to text file
            For i As Integer = 0 To ListBox1.Items.Count - 1 ' count for safefilenames
                safefilenames.WriteLine(ListBox1.Items(i))
            Next
            safefilenames.Close()
        Else
            Directory.CreateDirectory("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 1")

            Dim contents As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 1\" & Label2.Text & "Contents.txt") 'saves the actual filenames to text file
            For i As Integer = 0 To ListBox2.Items.Count - 1 'count for actual filenames
                contents.WriteLine(ListBox2.Items(i))
            Next
            contents.Close()

            Dim safefilenames As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 1\" & Label2.Text & "SafeFileNames.txt") 'saves the safefilenames to text file
            For i As Integer = 0 To ListBox1.Items.Count - 1 ' count for safefilenames
                safefilenames.WriteLine(ListBox1.Items(i))
            Next
            safefilenames.Close()
        End If
    End Sub


    ''' <summary>
    ''' Same as playlist23, but for folder Playlist 2.
    ''' </summary>
    Private Sub playlist2()
        If (Directory.Exists("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 2") = True) Then
            Dim contents As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 2\" & Label2.Text & "Contents.txt") 'saves the actual filenames to text file
            For i As Integer = 0 To ListBox2.Items.Count - 1 'count for actual filenames
                contents.WriteLine(ListBox2.Items(i))
            Next
            contents.Close()

            Dim safefilenames As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 2\" & Label2.Text & "SafeFileNames.txt") 'saves the safefilenames to text file
            For i As Integer = 0 To ListBox1.Items.Count - 1 ' count for safefilenames
                safefilenames.WriteLine(ListBox1.Items(i))
            Next
            safefilenames.Close()
        Else
            Directory.CreateDirectory("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 2")

            Dim contents As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 2\" & Label2.Text & "Contents.txt") 'saves the actual filenames to text file
            For i As Integer = 0 To ListBox2.Items.Count - 1 'count for actual filenames
                contents.WriteLine(ListBox2.Items(i))
            Next
            contents.Close()

            Dim safefilenames As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 2\" & Label2.Text & "SafeFileNames.txt") 'saves the safefilenames to text file
            For i As Integer = 0 To ListBox1.Items.Count - 1 ' count for safefilenames
                safefilenames.WriteLine(ListBox1.Items(i))
            Next
            safefilenames.Close()
        End If
    End Sub


    ''' <summary>
    ''' Same as playlist23, but for folder Playlist 3.
    ''' </summary>
    Private Sub playlist3()
        If (Directory.Exists("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 3") = True) Then
            Dim contents As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 3\" & Label2.Text & "Contents.txt") 'saves the actual filenames to text file
            For i As Integer = 0 To ListBox2.Items.Count - 1 'count for actual filenames
                contents.WriteLine(ListBox2.Items(i))
            Next
            contents.Close()

            Dim safefilenames As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 3\" & Label2.Text & "SafeFileNames.txt") 'saves the safefilenames to text file
            For i As Integer = 0 To ListBox1.Items.Count - 1 ' count for safefilenames
                safefilenames.WriteLine(ListBox1.Items(i))
            Next
            safefilenames.Close()
        Else
            Directory.CreateDirectory("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 3")

            Dim contents As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 3\" & Label2.Text & "Contents.txt") 'saves the actual filenames to text file
            For i As Integer = 0 To ListBox2.Items.Count - 1 'count for actual filenames
                contents.WriteLine(ListBox2.Items(i))
            Next
            contents.Close()

            Dim safefilenames As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 3\" & Label2.Text & "SafeFileNames.txt") 'saves the safefilenames to text file
            For i As Integer = 0 To ListBox1.Items.Count - 1 ' count for safefilenames
                safefilenames.WriteLine(ListBox1.Items(i))
            Next
            safefilenames.Close()
        End If
    End Sub


    ''' <summary>
    ''' Same as playlist23, but for folder Playlist 4.
    ''' </summary>
    Private Sub playlist4()
        If (Directory.Exists("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 4") = True) Then
            Dim contents As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 4\" & Label2.Text & "Contents.txt") 'saves the actual filenames to text file
            For i As Integer = 0 To ListBox2.Items.Count - 1 'count for actual filenames
                contents.WriteLine(ListBox2.Items(i))
            Next
            contents.Close()

            Dim safefilenames As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 4\" & Label2.Text & "SafeFileNames.txt") 'saves the safefilenames to text file
            For i As Integer = 0 To ListBox1.Items.Count - 1 ' count for safefilenames
                safefilenames.WriteLine(ListBox1.Items(i))
            Next
            safefilenames.Close()
        Else
            Directory.CreateDirectory("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 4")

            Dim contents As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 4\" & Label2.Text & "Contents.txt") 'saves the actual filenames to text file
            For i As Integer = 0 To ListBox2.Items.Count - 1 'count for actual filenames
                contents.WriteLine(ListBox2.Items(i))
            Next
            contents.Close()

            Dim safefilenames As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 4\" & Label2.Text & "SafeFileNames.txt") 'saves the safefilenames to text file
            For i As Integer = 0 To ListBox1.Items.Count - 1 ' count for safefilenames
                safefilenames.WriteLine(ListBox1.Items(i))
            Next
            safefilenames.Close()
        End If
    End Sub


    ''' <summary>
    ''' Same as playlist23, but for folder Playlist 5.
    ''' </summary>
    Private Sub playlist5()
        If (Directory.Exists("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 5") = True) Then
            Dim contents As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 5\" & Label2.Text & "Contents.txt") 'saves the actual filenames to text file
            For i As Integer = 0 To ListBox2.Items.Count - 1 'count for actual filenames
                contents.WriteLine(ListBox2.Items(i))
            Next
            contents.Close()

            Dim safefilenames As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 5\" & Label2.Text & "SafeFileNames.txt") 'saves the safefilenames to text file
            For i As Integer = 0 To ListBox1.Items.Count - 1 ' count for safefilenames
                safefilenames.WriteLine(ListBox1.Items(i))
            Next
            safefilenames.Close()
        Else
            Directory.CreateDirectory("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 5")

            Dim contents As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 5\" & Label2.Text & "Contents.txt") 'saves the actual filenames to text file
            For i As Integer = 0 To ListBox2.Items.Count - 1 'count for actual filenames
                contents.WriteLine(ListBox2.Items(i))
            Next
            contents.Close()

            Dim safefilenames As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 5\" & Label2.Text & "SafeFileNames.txt") 'saves the safefilenames to text file
            For i As Integer = 0 To ListBox1.Items.Count - 1 ' count for safefilenames
                safefilenames.WriteLine(ListBox1.Items(i))
            Next
            safefilenames.Close()
        End If
    End Sub


    ''' <summary>
    ''' Same as playlist23, but for folder Playlist 6.
    ''' </summary>
    Private Sub playlist6()
        If (Directory.Exists("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 6") = True) Then
            Dim contents As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 6\" & Label2.Text & "Contents.txt") 'saves the actual filenames to text file
            For i As Integer = 0 To ListBox2.Items.Count - 1 'count for actual filenames
                contents.WriteLine(ListBox2.Items(i))
            Next
            contents.Close()

            Dim safefilenames As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 6\" & Label2.Text & "SafeFileNames.txt") 'saves the safefilenames to text file
            For i As Integer = 0 To ListBox1.Items.Count - 1 ' count for safefilenames
                safefilenames.WriteLine(ListBox1.Items(i))
            Next
            safefilenames.Close()
        Else
            Directory.CreateDirectory("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 6")

            Dim contents As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 6\" & Label2.Text & "Contents.txt") 'saves the actual filenames to text file
            For i As Integer = 0 To ListBox2.Items.Count - 1 'count for actual filenames
                contents.WriteLine(ListBox2.Items(i))
            Next
            contents.Close()

            Dim safefilenames As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 6\" & Label2.Text & "SafeFileNames.txt") 'saves the safefilenames to text file
            For i As Integer = 0 To ListBox1.Items.Count - 1 ' count for safefilenames
                safefilenames.WriteLine(ListBox1.Items(i))
            Next
            safefilenames.Close()
        End If
    End Sub


    ''' <summary>
    ''' Same as playlist23, but for folder Playlist 7.
    ''' </summary>
    Private Sub playlist7()
        If (Directory.Exists("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 7") = True) Then
            Dim contents As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 7\" & Label2.Text & "Contents.txt") 'saves the actual filenames to text file
            For i As Integer = 0 To ListBox2.Items.Count - 1 'count for actual filenames
                contents.WriteLine(ListBox2.Items(i))
            Next
            contents.Close()

            Dim safefilenames As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 7\" & Label2.Text & "SafeFileNames.txt") 'saves the safefilenames to text file
            For i As Integer = 0 To ListBox1.Items.Count - 1 ' count for safefilenames
                safefilenames.WriteLine(ListBox1.Items(i))
            Next
            safefilenames.Close()
        Else
            Directory.CreateDirectory("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 7")

            Dim contents As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 7\" & Label2.Text & "Contents.txt") 'saves the actual filenames to text file
            For i As Integer = 0 To ListBox2.Items.Count - 1 'count for actual filenames
                contents.WriteLine(ListBox2.Items(i))
            Next
            contents.Close()

            Dim safefilenames As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 7\" & Label2.Text & "SafeFileNames.txt") 'saves the safefilenames to text file
            For i As Integer = 0 To ListBox1.Items.Count - 1 ' count for safefilenames
                safefilenames.WriteLine(ListBox1.Items(i))
            Next
            safefilenames.Close()
        End If
    End Sub


    ''' <summary>
    ''' Same as playlist23, but for folder Playlist 8.
    ''' </summary>
    Private Sub playlist8()
        If (Directory.Exists("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 8") = True) Then
            Dim contents As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 8\" & Label2.Text & "Contents.txt") 'saves the actual filenames to text file
            For i As Integer = 0 To ListBox2.Items.Count - 1 'count for actual filenames
                contents.WriteLine(ListBox2.Items(i))
            Next
            contents.Close()

            Dim safefilenames As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 8\" & Label2.Text & "SafeFileNames.txt") 'saves the safefilenames to text file
            For i As Integer = 0 To ListBox1.Items.Count - 1 ' count for safefilenames
                safefilenames.WriteLine(ListBox1.Items(i))
            Next
            safefilenames.Close()
        Else
            Directory.CreateDirectory("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 8")

            Dim contents As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 8\" & Label2.Text & "Contents.txt") 'saves the actual filenames to text file
            For i As Integer = 0 To ListBox2.Items.Count - 1 'count for actual filenames
                contents.WriteLine(ListBox2.Items(i))
            Next
            contents.Close()

            Dim safefilenames As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 8\" & Label2.Text & "SafeFileNames.txt") 'saves the safefilenames to text file
            For i As Integer = 0 To ListBox1.Items.Count - 1 ' count for safefilenames
                safefilenames.WriteLine(ListBox1.Items(i))
            Next
            safefilenames.Close()
        End If
    End Sub


    ''' <summary>
    ''' Same as playlist23, but for folder Playlist 9.
    ''' </summary>
    Private Sub playlist9()
        If (Directory.Exists("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 9") = True) Then
            Dim contents As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 9\" & Label2.Text & "Contents.txt") 'saves the actual filenames to text file
            For i As Integer = 0 To ListBox2.Items.Count - 1 'count for actual filenames
                contents.WriteLine(ListBox2.Items(i))
            Next
            contents.Close()

            Dim safefilenames As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 9\" & Label2.Text & "SafeFileNames.txt") 'saves the safefilenames to text file
            For i As Integer = 0 To ListBox1.Items.Count - 1 ' count for safefilenames
                safefilenames.WriteLine(ListBox1.Items(i))
            Next
            safefilenames.Close()
        Else
            Directory.CreateDirectory("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 9")

            Dim contents As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 9\" & Label2.Text & "Contents.txt") 'saves the actual filenames to text file
            For i As Integer = 0 To ListBox2.Items.Count - 1 'count for actual filenames
                contents.WriteLine(ListBox2.Items(i))
            Next
            contents.Close()

            Dim safefilenames As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 9\" & Label2.Text & "SafeFileNames.txt") 'saves the safefilenames to text file
            For i As Integer = 0 To ListBox1.Items.Count - 1 ' count for safefilenames
                safefilenames.WriteLine(ListBox1.Items(i))
            Next
            safefilenames.Close()
        End If
    End Sub


    ''' <summary>
    ''' Same as playlist23, but for folder Playlist 10.
    ''' </summary>
    Private Sub playlist10()
        If (Directory.Exists("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 10") = True) Then
            Dim contents As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 10\" & Label2.Text & "Contents.txt") 'saves the actual filenames to text file
            For i As Integer = 0 To ListBox2.Items.Count - 1 'count for actual filenames
                contents.WriteLine(ListBox2.Items(i))
            Next
            contents.Close()

            Dim safefilenames As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 10\" & Label2.Text & "SafeFileNames.txt") 'saves the safefilenames to text file
            For i As Integer = 0 To ListBox1.Items.Count - 1 ' count for safefilenames
                safefilenames.WriteLine(ListBox1.Items(i))
            Next
            safefilenames.Close()
        Else
            Directory.CreateDirectory("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 10")

            Dim contents As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 10\" & Label2.Text & "Contents.txt") 'saves the actual filenames to text file
            For i As Integer = 0 To ListBox2.Items.Count - 1 'count for actual filenames
                contents.WriteLine(ListBox2.Items(i))
            Next
            contents.Close()

            Dim safefilenames As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 10\" & Label2.Text & "SafeFileNames.txt") 'saves the safefilenames to text file
            For i As Integer = 0 To ListBox1.Items.Count - 1 ' count for safefilenames
                safefilenames.WriteLine(ListBox1.Items(i))
            Next
            safefilenames.Close()
        End If
    End Sub


    ''' <summary>
    ''' Same as playlist23, but for folder Playlist 11.
    ''' </summary>
    Private Sub playlist11()
        If (Directory.Exists("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 11") = True) Then
            Dim contents As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 11\" & Label2.Text & "Contents.txt") 'saves the actual filenames to text file
            For i As Integer = 0 To ListBox2.Items.Count - 1 'count for actual filenames
                contents.WriteLine(ListBox2.Items(i))
            Next
            contents.Close()

            Dim safefilenames As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 11\" & Label2.Text & "SafeFileNames.txt") 'saves the safefilenames to text file
            For i As Integer = 0 To ListBox1.Items.Count - 1 ' count for safefilenames
                safefilenames.WriteLine(ListBox1.Items(i))
            Next
            safefilenames.Close()
        Else
            Directory.CreateDirectory("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 11")

            Dim contents As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 11\" & Label2.Text & "Contents.txt") 'saves the actual filenames to text file
            For i As Integer = 0 To ListBox2.Items.Count - 1 'count for actual filenames
                contents.WriteLine(ListBox2.Items(i))
            Next
            contents.Close()

            Dim safefilenames As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 11\" & Label2.Text & "SafeFileNames.txt") 'saves the safefilenames to text file
            For i As Integer = 0 To ListBox1.Items.Count - 1 ' count for safefilenames
                safefilenames.WriteLine(ListBox1.Items(i))
            Next
            safefilenames.Close()
        End If
    End Sub


    ''' <summary>
    ''' Same as playlist23, but for folder Playlist 12.
    ''' </summary>
    Private Sub playlist12()
        If (Directory.Exists("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 12") = True) Then
            Dim contents As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 12\" & Label2.Text & "Contents.txt") 'saves the actual filenames to text file
            For i As Integer = 0 To ListBox2.Items.Count - 1 'count for actual filenames
                contents.WriteLine(ListBox2.Items(i))
            Next
            contents.Close()

            Dim safefilenames As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 12\" & Label2.Text & "SafeFileNames.txt") 'saves the safefilenames to text file
            For i As Integer = 0 To ListBox1.Items.Count - 1 ' count for safefilenames
                safefilenames.WriteLine(ListBox1.Items(i))
            Next
            safefilenames.Close()
        Else
            Directory.CreateDirectory("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 12")

            Dim contents As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 12\" & Label2.Text & "Contents.txt") 'saves the actual filenames to text file
            For i As Integer = 0 To ListBox2.Items.Count - 1 'count for actual filenames
                contents.WriteLine(ListBox2.Items(i))
            Next
            contents.Close()

            Dim safefilenames As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 12\" & Label2.Text & "SafeFileNames.txt") 'saves the safefilenames to text file
            For i As Integer = 0 To ListBox1.Items.Count - 1 ' count for safefilenames
                safefilenames.WriteLine(ListBox1.Items(i))
            Next
            safefilenames.Close()
        End If
    End Sub


    ''' <summary>
    ''' Same as playlist23, but for folder Playlist 13.
    ''' </summary>
    Private Sub playlist13()
        If (Directory.Exists("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 13") = True) Then
            Dim contents As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 13\" & Label2.Text & "Contents.txt") 'saves the actual filenames to text file
            For i As Integer = 0 To ListBox2.Items.Count - 1 'count for actual filenames
                contents.WriteLine(ListBox2.Items(i))
            Next
            contents.Close()

            Dim safefilenames As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 13\" & Label2.Text & "SafeFileNames.txt") 'saves the safefilenames to text file
            For i As Integer = 0 To ListBox1.Items.Count - 1 ' count for safefilenames
                safefilenames.WriteLine(ListBox1.Items(i))
            Next
            safefilenames.Close()
        Else
            Directory.CreateDirectory("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 13")

            Dim contents As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 13\" & Label2.Text & "Contents.txt") 'saves the actual filenames to text file
            For i As Integer = 0 To ListBox2.Items.Count - 1 'count for actual filenames
                contents.WriteLine(ListBox2.Items(i))
            Next
            contents.Close()

            Dim safefilenames As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 13\" & Label2.Text & "SafeFileNames.txt") 'saves the safefilenames to text file
            For i As Integer = 0 To ListBox1.Items.Count - 1 ' count for safefilenames
                safefilenames.WriteLine(ListBox1.Items(i))
            Next
            safefilenames.Close()
        End If
    End Sub


    ''' <summary>
    ''' Same as playlist23, but for folder Playlist 14.
    ''' </summary>
    Private Sub playlist14()
        If (Directory.Exists("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 14") = True) Then
            Dim contents As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 14\" & Label2.Text & "Contents.txt") 'saves the actual filenames to text file
            For i As Integer = 0 To ListBox2.Items.Count - 1 'count for actual filenames
                contents.WriteLine(ListBox2.Items(i))
            Next
            contents.Close()

            Dim safefilenames As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 14\" & Label2.Text & "SafeFileNames.txt") 'saves the safefilenames to text file
            For i As Integer = 0 To ListBox1.Items.Count - 1 ' count for safefilenames
                safefilenames.WriteLine(ListBox1.Items(i))
            Next
            safefilenames.Close()
        Else
            Directory.CreateDirectory("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 14")

            Dim contents As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 14\" & Label2.Text & "Contents.txt") 'saves the actual filenames to text file
            For i As Integer = 0 To ListBox2.Items.Count - 1 'count for actual filenames
                contents.WriteLine(ListBox2.Items(i))
            Next
            contents.Close()

            Dim safefilenames As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 14\" & Label2.Text & "SafeFileNames.txt") 'saves the safefilenames to text file
            For i As Integer = 0 To ListBox1.Items.Count - 1 ' count for safefilenames
                safefilenames.WriteLine(ListBox1.Items(i))
            Next
            safefilenames.Close()
        End If
    End Sub


    ''' <summary>
    ''' Same as playlist23, but for folder Playlist 15.
    ''' </summary>
    Private Sub playlist15()
        If (Directory.Exists("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 15") = True) Then
            Dim contents As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 15\" & Label2.Text & "Contents.txt") 'saves the actual filenames to text file
            For i As Integer = 0 To ListBox2.Items.Count - 1 'count for actual filenames
                contents.WriteLine(ListBox2.Items(i))
            Next
            contents.Close()

            Dim safefilenames As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 15\" & Label2.Text & "SafeFileNames.txt") 'saves the safefilenames to text file
            For i As Integer = 0 To ListBox1.Items.Count - 1 ' count for safefilenames
                safefilenames.WriteLine(ListBox1.Items(i))
            Next
            safefilenames.Close()
        Else
            Directory.CreateDirectory("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 15")

            Dim contents As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 15\" & Label2.Text & "Contents.txt") 'saves the actual filenames to text file
            For i As Integer = 0 To ListBox2.Items.Count - 1 'count for actual filenames
                contents.WriteLine(ListBox2.Items(i))
            Next
            contents.Close()

            Dim safefilenames As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 15\" & Label2.Text & "SafeFileNames.txt") 'saves the safefilenames to text file
            For i As Integer = 0 To ListBox1.Items.Count - 1 ' count for safefilenames
                safefilenames.WriteLine(ListBox1.Items(i))
            Next
            safefilenames.Close()
        End If
    End Sub


    ''' <summary>
    ''' Same as playlist23, but for folder Playlist 16.
    ''' </summary>
    Private Sub playlist16()
        If (Directory.Exists("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 16") = True) Then
            Dim contents As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 16\" & Label2.Text & "Contents.txt") 'saves the actual filenames to text file
            For i As Integer = 0 To ListBox2.Items.Count - 1 'count for actual filenames
                contents.WriteLine(ListBox2.Items(i))
            Next
            contents.Close()

            Dim safefilenames As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 16\" & Label2.Text & "SafeFileNames.txt") 'saves the safefilenames to text file
            For i As Integer = 0 To ListBox1.Items.Count - 1 ' count for safefilenames
                safefilenames.WriteLine(ListBox1.Items(i))
            Next
            safefilenames.Close()
        Else
            Directory.CreateDirectory("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 16")

            Dim contents As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 16\" & Label2.Text & "Contents.txt") 'saves the actual filenames to text file
            For i As Integer = 0 To ListBox2.Items.Count - 1 'count for actual filenames
                contents.WriteLine(ListBox2.Items(i))
            Next
            contents.Close()

            Dim safefilenames As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 16\" & Label2.Text & "SafeFileNames.txt") 'saves the safefilenames to text file
            For i As Integer = 0 To ListBox1.Items.Count - 1 ' count for safefilenames
                safefilenames.WriteLine(ListBox1.Items(i))
            Next
            safefilenames.Close()
        End If
    End Sub


    ''' <summary>
    ''' Same as playlist23, but for folder Playlist 17.
    ''' </summary>
    Private Sub playlist17()
        If (Directory.Exists("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 17") = True) Then
            Dim contents As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 17\" & Label2.Text & "Contents.txt") 'saves the actual filenames to text file
            For i As Integer = 0 To ListBox2.Items.Count - 1 'count for actual filenames
                contents.WriteLine(ListBox2.Items(i))
            Next
            contents.Close()

            Dim safefilenames As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 17\" & Label2.Text & "SafeFileNames.txt") 'saves the safefilenames to text file
            For i As Integer = 0 To ListBox1.Items.Count - 1 ' count for safefilenames
                safefilenames.WriteLine(ListBox1.Items(i))
            Next
            safefilenames.Close()
        Else
            Directory.CreateDirectory("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 17")

            Dim contents As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 17\" & Label2.Text & "Contents.txt") 'saves the actual filenames to text file
            For i As Integer = 0 To ListBox2.Items.Count - 1 'count for actual filenames
                contents.WriteLine(ListBox2.Items(i))
            Next
            contents.Close()

            Dim safefilenames As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 17\" & Label2.Text & "SafeFileNames.txt") 'saves the safefilenames to text file
            For i As Integer = 0 To ListBox1.Items.Count - 1 ' count for safefilenames
                safefilenames.WriteLine(ListBox1.Items(i))
            Next
            safefilenames.Close()
        End If
    End Sub


    ''' <summary>
    ''' Same as playlist23, but for folder Playlist 18.
    ''' </summary>
    Private Sub playlist18()
        If (Directory.Exists("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 18") = True) Then
            Dim contents As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 18\" & Label2.Text & "Contents.txt") 'saves the actual filenames to text file
            For i As Integer = 0 To ListBox2.Items.Count - 1 'count for actual filenames
                contents.WriteLine(ListBox2.Items(i))
            Next
            contents.Close()

            Dim safefilenames As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 18\" & Label2.Text & "SafeFileNames.txt") 'saves the safefilenames to text file
            For i As Integer = 0 To ListBox1.Items.Count - 1 ' count for safefilenames
                safefilenames.WriteLine(ListBox1.Items(i))
            Next
            safefilenames.Close()
        Else
            Directory.CreateDirectory("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 18")

            Dim contents As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 18\" & Label2.Text & "Contents.txt") 'saves the actual filenames to text file
            For i As Integer = 0 To ListBox2.Items.Count - 1 'count for actual filenames
                contents.WriteLine(ListBox2.Items(i))
            Next
            contents.Close()

            Dim safefilenames As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 18\" & Label2.Text & "SafeFileNames.txt") 'saves the safefilenames to text file
            For i As Integer = 0 To ListBox1.Items.Count - 1 ' count for safefilenames
                safefilenames.WriteLine(ListBox1.Items(i))
            Next
            safefilenames.Close()
        End If
    End Sub


    ''' <summary>
    ''' Same as playlist23, but for folder Playlist 19.
    ''' </summary>
    Private Sub playlist19()
        If (Directory.Exists("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 19") = True) Then
            Dim contents As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 19\" & Label2.Text & "Contents.txt") 'saves the actual filenames to text file
            For i As Integer = 0 To ListBox2.Items.Count - 1 'count for actual filenames
                contents.WriteLine(ListBox2.Items(i))
            Next
            contents.Close()

            Dim safefilenames As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 19\" & Label2.Text & "SafeFileNames.txt") 'saves the safefilenames to text file
            For i As Integer = 0 To ListBox1.Items.Count - 1 ' count for safefilenames
                safefilenames.WriteLine(ListBox1.Items(i))
            Next
            safefilenames.Close()
        Else
            Directory.CreateDirectory("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 19")

            Dim contents As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 19\" & Label2.Text & "Contents.txt") 'saves the actual filenames to text file
            For i As Integer = 0 To ListBox2.Items.Count - 1 'count for actual filenames
                contents.WriteLine(ListBox2.Items(i))
            Next
            contents.Close()

            Dim safefilenames As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 19\" & Label2.Text & "SafeFileNames.txt") 'saves the safefilenames to text file
            For i As Integer = 0 To ListBox1.Items.Count - 1 ' count for safefilenames
                safefilenames.WriteLine(ListBox1.Items(i))
            Next
            safefilenames.Close()
        End If
    End Sub


    ''' <summary>
    ''' Same as playlist23, but for folder Playlist 20.
    ''' </summary>
    Private Sub playlist20()
        If (Directory.Exists("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 20") = True) Then
            Dim contents As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 20\" & Label2.Text & "Contents.txt") 'saves the actual filenames to text file
            For i As Integer = 0 To ListBox2.Items.Count - 1 'count for actual filenames
                contents.WriteLine(ListBox2.Items(i))
            Next
            contents.Close()

            Dim safefilenames As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 20\" & Label2.Text & "SafeFileNames.txt") 'saves the safefilenames to text file
            For i As Integer = 0 To ListBox1.Items.Count - 1 ' count for safefilenames
                safefilenames.WriteLine(ListBox1.Items(i))
            Next
            safefilenames.Close()
        Else
            Directory.CreateDirectory("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 20")

            Dim contents As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 20\" & Label2.Text & "Contents.txt") 'saves the actual filenames to text file
            For i As Integer = 0 To ListBox2.Items.Count - 1 'count for actual filenames
                contents.WriteLine(ListBox2.Items(i))
            Next
            contents.Close()

            Dim safefilenames As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 20\" & Label2.Text & "SafeFileNames.txt") 'saves the safefilenames to text file
            For i As Integer = 0 To ListBox1.Items.Count - 1 ' count for safefilenames
                safefilenames.WriteLine(ListBox1.Items(i))
            Next
            safefilenames.Close()
        End If
    End Sub


    ''' <summary>
    ''' Same as playlist23, but for folder Playlist 21.
    ''' </summary>
    Private Sub playlist21()
        If (Directory.Exists("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 21") = True) Then
            Dim contents As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 21\" & Label2.Text & "Contents.txt") 'saves the actual filenames to text file
            For i As Integer = 0 To ListBox2.Items.Count - 1 'count for actual filenames
                contents.WriteLine(ListBox2.Items(i))
            Next
            contents.Close()

            Dim safefilenames As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 21\" & Label2.Text & "SafeFileNames.txt") 'saves the safefilenames to text file
            For i As Integer = 0 To ListBox1.Items.Count - 1 ' count for safefilenames
                safefilenames.WriteLine(ListBox1.Items(i))
            Next
            safefilenames.Close()
        Else
            Directory.CreateDirectory("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 21")

            Dim contents As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 21\" & Label2.Text & "Contents.txt") 'saves the actual filenames to text file
            For i As Integer = 0 To ListBox2.Items.Count - 1 'count for actual filenames
                contents.WriteLine(ListBox2.Items(i))
            Next
            contents.Close()

            Dim safefilenames As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 21\" & Label2.Text & "SafeFileNames.txt") 'saves the safefilenames to text file
            For i As Integer = 0 To ListBox1.Items.Count - 1 ' count for safefilenames
                safefilenames.WriteLine(ListBox1.Items(i))
            Next
            safefilenames.Close()
        End If
    End Sub


    ''' <summary>
    ''' Same as playlist23, but for folder Playlist 22.
    ''' </summary>
    Private Sub playlist22()
        If (Directory.Exists("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 22") = True) Then
            Dim contents As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 22\" & Label2.Text & "Contents.txt") 'saves the actual filenames to text file
            For i As Integer = 0 To ListBox2.Items.Count - 1 'count for actual filenames
                contents.WriteLine(ListBox2.Items(i))
            Next
            contents.Close()

            Dim safefilenames As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 22\" & Label2.Text & "SafeFileNames.txt") 'saves the safefilenames to text file
            For i As Integer = 0 To ListBox1.Items.Count - 1 ' count for safefilenames
                safefilenames.WriteLine(ListBox1.Items(i))
            Next
            safefilenames.Close()
        Else
            Directory.CreateDirectory("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 22")

            Dim contents As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 22\" & Label2.Text & "Contents.txt") 'saves the actual filenames to text file
            For i As Integer = 0 To ListBox2.Items.Count - 1 'count for actual filenames
                contents.WriteLine(ListBox2.Items(i))
            Next
            contents.Close()

            Dim safefilenames As New StreamWriter("C:\ProgramData\Evdetor X Music Player\Playlists\Content\Playlist 22\" & Label2.Text & "SafeFileNames.txt") 'saves the safefilenames to text file
            For i As Integer = 0 To ListBox1.Items.Count - 1 ' count for safefilenames
                safefilenames.WriteLine(ListBox1.Items(i))
            Next
            safefilenames.Close()
        End If
    End Sub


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
    Private Sub AddSongsToCurrentPlaylistToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AddSongsToCurrentPlaylistToolStripMenuItem.Click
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
    Private Sub DeleteAllSongsFromPlaylistToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DeleteAllSongsFromPlaylistToolStripMenuItem.Click
        Changes = True
        ListBox2.Items.Clear()
        ListBox1.Items.Clear()
    End Sub

    ''' <summary>
    ''' Removes the selected song from both lists. This relies on ListBox2 holding the full path at
    ''' the same index as the name in ListBox1.
    ''' </summary>
    Private Sub DeleteSelectedSongFromPlaylistToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DeleteSelectedSongFromPlaylistToolStripMenuItem.Click
        Changes = True
        Try
            ' Mirrors the selection so the matching path is the one removed.
            ListBox2.SelectedIndex = ListBox1.SelectedIndex
            ' Removed by place, not by value, so a song of the same name elsewhere stays.
            ListBox1.Items.RemoveAt(ListBox1.SelectedIndex)
            ' The selection is then reset with the string "0", which is converted to an Integer.
            ' On a list left empty, index 0 throws and the Catch runs.
            ListBox2.Items.RemoveAt(ListBox2.SelectedIndex)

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

    Private Sub Button7_Click(sender As System.Object, e As System.EventArgs) Handles Button7.Click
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
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        If MsgBox("If You Are Having Trouble With Using This Program Then Please Use Our Youtube. Would You Like To Go There Now?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            System.Diagnostics.Process.Start("http://www.youtube.com/user/SampleHelpChannel")
        Else
        End If
    End Sub
End Class
