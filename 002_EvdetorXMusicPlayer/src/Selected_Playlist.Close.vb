' Handles closing a form that shows one playlist, whose name sits in Label2. When the Changes flag
' is set, closing first offers to save and hands the save to Button5's click handler. It then
' resets Form1's status labels and track bar. Next it compares Label2's text with each of the 24
' stored playlist names. For each match it reopens that playlist in Form1 and records its number
' in My.Settings.currently_selected, and finally it closes this form.
Partial Public Class Selected_Playlist

    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button

    ''' <summary>
    ''' When True, closing asks whether to save; while False, closing goes ahead with no prompt.
    ''' </summary>
    Dim Changes As Boolean
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If Changes = True Then
            ' Only a Yes answer yields True. Neither answer cancels the close, so after No the
            ' edits stay unsaved and the steps below still run.
            Dim dialogresult As Boolean = MsgBox("Would You Like To Save The Changes You Have Made", MsgBoxStyle.YesNo) = MsgBoxResult.Yes
            If dialogresult = True Then
                ' PerformClick raises Button5's Click event synchronously, so its handler finishes
                ' here, before Form1 is reset and this form closes.
                Button5.PerformClick()
            ElseIf dialogresult = False Then
            End If
        End If
        ' These resets run whether or not any name matches below, so Form1 shows the idle values
        ' even when no playlist is reopened.
        Form1.Label4.Text = "........"
        Form1.Label2.Text = "Idle"
        Form1.Label5.Text = "00:00"
        Form1.TrackBar1.Value = "0"
        ' These are separate Ifs, not ElseIf, so every stored name equal to Label2's text opens
        ' its playlist in turn and currently_selected ends at the highest match. For example, if
        ' names 3 and 7 both match, both open and it ends at 7. With no match, nothing opens and
        ' currently_selected keeps its previous value.
        If Label2.Text = My.Settings.Playlist1_Name Then
            Form1.Open_Playlist_1()
            My.Settings.currently_selected = 1
        End If
        If Label2.Text = My.Settings.Playlist2_Name Then
            Form1.Open_Playlist_2()
            My.Settings.currently_selected = 2
        End If
        If Label2.Text = My.Settings.Playlist3_Name Then
            Form1.Open_Playlist_3()
            My.Settings.currently_selected = 3
        End If
        If Label2.Text = My.Settings.Playlist4_Name Then
            Form1.Open_Playlist_4()
            My.Settings.currently_selected = 4
        End If
        If Label2.Text = My.Settings.Playlist5_Name Then
            Form1.open_playlist_5()
            My.Settings.currently_selected = 5
        End If
        If Label2.Text = My.Settings.Playlist6_Name Then
            Form1.open_playlist_6()
            My.Settings.currently_selected = 6
        End If
        If Label2.Text = My.Settings.Playlist7_Name Then
            Form1.open_playlist_7()
            My.Settings.currently_selected = 7
        End If
        If Label2.Text = My.Settings.Playlist8_Name Then
            Form1.open_playlist_8()
            My.Settings.currently_selected = 8
        End If
        If Label2.Text = My.Settings.Playlist9_Name Then
            Form1.open_playlist_9()
            My.Settings.currently_selected = 9
        End If
        If Label2.Text = My.Settings.Playlist10_Name Then
            Form1.open_playlist_10()
            My.Settings.currently_selected = 10
        End If
        If Label2.Text = My.Settings.Playlist11_Name Then
            Form1.open_playlist_11()
            My.Settings.currently_selected = 11
        End If
        If Label2.Text = My.Settings.Playlist12_Name Then
            Form1.open_playlist_12()
            My.Settings.currently_selected = 12
        End If
        If Label2.Text = My.Settings.Playlist13_Name Then
            Form1.open_playlist_13()
            My.Settings.currently_selected = 13
        End If
        If Label2.Text = My.Settings.Playlist14_Name Then
            Form1.open_playlist_14()
            My.Settings.currently_selected = 14
        End If
        If Label2.Text = My.Settings.Playlist15_Name Then
            Form1.open_playlist_15()
            My.Settings.currently_selected = 15
        End If
        If Label2.Text = My.Settings.Playlist16_Name Then
            Form1.open_playlist_16()
            My.Settings.currently_selected = 16
        End If
        If Label2.Text = My.Settings.Playlist17_Name Then
            Form1.open_playlist_17()
            My.Settings.currently_selected = 17
        End If
        If Label2.Text = My.Settings.Playlist18_Name Then
            Form1.open_playlist_18()
            My.Settings.currently_selected = 18
        End If
        If Label2.Text = My.Settings.Playlist19_Name Then
            Form1.open_playlist_19()
            My.Settings.currently_selected = 19
        End If
        If Label2.Text = My.Settings.Playlist20_Name Then
            Form1.open_playlist_20()
            My.Settings.currently_selected = 20
        End If
        If Label2.Text = My.Settings.Playlist21_Name Then
            Form1.open_playlist_21()
            My.Settings.currently_selected = 21
        End If
        If Label2.Text = My.Settings.Playlist22_Name Then
            Form1.open_playlist_22()
            My.Settings.currently_selected = 22
        End If
        If Label2.Text = My.Settings.Playlist23_Name Then
            Form1.open_playlist_23()
            My.Settings.currently_selected = 23
        End If
        ' This slot is checked last, so a match here sets currently_selected over any earlier
        ' match.
        If Label2.Text = My.Settings.Playlist24_Name Then
            Form1.open_playlist_24()
            My.Settings.currently_selected = 24
        End If
        ' Reached on every path, since neither the save prompt nor a missing name match stops the
        ' close.
        Me.Close()
    End Sub
End Class
