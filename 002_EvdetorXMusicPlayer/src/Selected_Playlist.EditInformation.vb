' Opens the playlist-editing form pre-filled with the stored name and genre of whichever saved
' playlist is currently displayed. The click handler compares the caption in Label2 with the
' twenty-four name settings, Playlist1_Name through Playlist24_Name. For each match it copies that
' slot's settings into the shared default instance of Edit_Information. The form is shown before
' its fields are written, so the values are in place once the handler returns, and nothing is
' written back to the settings here.
Partial Public Class Selected_Playlist

    ''' <summary>
    ''' The playlist is identified only by its displayed name, not by an index. Label2 must hold
    ''' exactly the text stored in one of the name settings for anything to happen, and if no slot
    ''' matches, the handler returns without showing the form. The twenty-four checks are separate
    ''' If blocks rather than an ElseIf chain, so every slot is tested on each click.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Example: Label2 shows "Rock Mix", Playlist7_Name holds "Rock Mix" and Playlist7_Genre
        ' holds "Rock". Only the seventh block runs, leaving TextBox1 and TextBox2 both "Rock Mix"
        ' and ComboBox1 "Rock".
        If Label2.Text = My.Settings.Playlist1_Name Then
            ' My.Forms returns the same default instance on every access, so the Show call and the
            ' three assignments below all target one form. If that form is already open, Show
            ' leaves the window up and the assignments overwrite whatever it was displaying.
            My.Forms.Edit_Information.Show()
            My.Forms.Edit_Information.TextBox1.Text = My.Settings.Playlist1_Name
            ' The genre reaches the combo box through its Text property, so the stored value is
            ' carried over as text rather than by item position.
            My.Forms.Edit_Information.ComboBox1.Text = My.Settings.Playlist1_Genre
            ' TextBox2 receives the same name as TextBox1, so right after loading the two agree.
            ' If the user then edits TextBox1, TextBox2 still holds the name the playlist was
            ' stored under.
            My.Forms.Edit_Information.TextBox2.Text = My.Settings.Playlist1_Name
        End If
        ' This is a new If rather than ElseIf, so a second slot with the same name also runs. The
        ' last matching slot overwrites the fields set by earlier ones, so with duplicate names
        ' the form shows the genre of the highest-numbered matching slot.
        If Label2.Text = My.Settings.Playlist2_Name Then
            My.Forms.Edit_Information.Show()
            My.Forms.Edit_Information.TextBox1.Text = My.Settings.Playlist2_Name
            My.Forms.Edit_Information.ComboBox1.Text = My.Settings.Playlist2_Genre
            My.Forms.Edit_Information.TextBox2.Text = My.Settings.Playlist2_Name
        End If
        If Label2.Text = My.Settings.Playlist3_Name Then
            My.Forms.Edit_Information.Show()
            My.Forms.Edit_Information.TextBox1.Text = My.Settings.Playlist3_Name
            My.Forms.Edit_Information.ComboBox1.Text = My.Settings.Playlist3_Genre
            My.Forms.Edit_Information.TextBox2.Text = My.Settings.Playlist3_Name
        End If
        If Label2.Text = My.Settings.Playlist4_Name Then
            My.Forms.Edit_Information.Show()
            My.Forms.Edit_Information.TextBox1.Text = My.Settings.Playlist4_Name
            My.Forms.Edit_Information.ComboBox1.Text = My.Settings.Playlist4_Genre
            My.Forms.Edit_Information.TextBox2.Text = My.Settings.Playlist4_Name
        End If
        If Label2.Text = My.Settings.Playlist5_Name Then
            My.Forms.Edit_Information.Show()
            My.Forms.Edit_Information.TextBox1.Text = My.Settings.Playlist5_Name
            My.Forms.Edit_Information.ComboBox1.Text = My.Settings.Playlist5_Genre
            My.Forms.Edit_Information.TextBox2.Text = My.Settings.Playlist5_Name
        End If
        If Label2.Text = My.Settings.Playlist6_Name Then
            My.Forms.Edit_Information.Show()
            My.Forms.Edit_Information.TextBox1.Text = My.Settings.Playlist6_Name
            My.Forms.Edit_Information.ComboBox1.Text = My.Settings.Playlist6_Genre
            My.Forms.Edit_Information.TextBox2.Text = My.Settings.Playlist6_Name
        End If
        If Label2.Text = My.Settings.Playlist7_Name Then
            My.Forms.Edit_Information.Show()
            My.Forms.Edit_Information.TextBox1.Text = My.Settings.Playlist7_Name
            My.Forms.Edit_Information.ComboBox1.Text = My.Settings.Playlist7_Genre
            My.Forms.Edit_Information.TextBox2.Text = My.Settings.Playlist7_Name
        End If
        If Label2.Text = My.Settings.Playlist8_Name Then
            My.Forms.Edit_Information.Show()
            My.Forms.Edit_Information.TextBox1.Text = My.Settings.Playlist8_Name
            My.Forms.Edit_Information.ComboBox1.Text = My.Settings.Playlist8_Genre
            My.Forms.Edit_Information.TextBox2.Text = My.Settings.Playlist8_Name
        End If
        ' Each block repeats the same four statements with only the slot number changed. A change
        ' to how one slot fills the form has to be made in all twenty-four blocks, or slots will
        ' behave differently.
        If Label2.Text = My.Settings.Playlist9_Name Then
            My.Forms.Edit_Information.Show()
            My.Forms.Edit_Information.TextBox1.Text = My.Settings.Playlist9_Name
            My.Forms.Edit_Information.ComboBox1.Text = My.Settings.Playlist9_Genre
            My.Forms.Edit_Information.TextBox2.Text = My.Settings.Playlist9_Name
        End If
        If Label2.Text = My.Settings.Playlist10_Name Then
            My.Forms.Edit_Information.Show()
            My.Forms.Edit_Information.TextBox1.Text = My.Settings.Playlist10_Name
            My.Forms.Edit_Information.ComboBox1.Text = My.Settings.Playlist10_Genre
            My.Forms.Edit_Information.TextBox2.Text = My.Settings.Playlist10_Name
        End If
        If Label2.Text = My.Settings.Playlist11_Name Then
            My.Forms.Edit_Information.Show()
            My.Forms.Edit_Information.TextBox1.Text = My.Settings.Playlist11_Name
            My.Forms.Edit_Information.ComboBox1.Text = My.Settings.Playlist11_Genre
            My.Forms.Edit_Information.TextBox2.Text = My.Settings.Playlist11_Name
        End If
        If Label2.Text = My.Settings.Playlist12_Name Then
            My.Forms.Edit_Information.Show()
            My.Forms.Edit_Information.TextBox1.Text = My.Settings.Playlist12_Name
            My.Forms.Edit_Information.ComboBox1.Text = My.Settings.Playlist12_Genre
            My.Forms.Edit_Information.TextBox2.Text = My.Settings.Playlist12_Name
        End If
        If Label2.Text = My.Settings.Playlist13_Name Then
            My.Forms.Edit_Information.Show()
            My.Forms.Edit_Information.TextBox1.Text = My.Settings.Playlist13_Name
            My.Forms.Edit_Information.ComboBox1.Text = My.Settings.Playlist13_Genre
            My.Forms.Edit_Information.TextBox2.Text = My.Settings.Playlist13_Name
        End If
        If Label2.Text = My.Settings.Playlist14_Name Then
            My.Forms.Edit_Information.Show()
            My.Forms.Edit_Information.TextBox1.Text = My.Settings.Playlist14_Name
            My.Forms.Edit_Information.ComboBox1.Text = My.Settings.Playlist14_Genre
            My.Forms.Edit_Information.TextBox2.Text = My.Settings.Playlist14_Name
        End If
        If Label2.Text = My.Settings.Playlist15_Name Then
            My.Forms.Edit_Information.Show()
            My.Forms.Edit_Information.TextBox1.Text = My.Settings.Playlist15_Name
            My.Forms.Edit_Information.ComboBox1.Text = My.Settings.Playlist15_Genre
            My.Forms.Edit_Information.TextBox2.Text = My.Settings.Playlist15_Name
        End If
        If Label2.Text = My.Settings.Playlist16_Name Then
            My.Forms.Edit_Information.Show()
            My.Forms.Edit_Information.TextBox1.Text = My.Settings.Playlist16_Name
            My.Forms.Edit_Information.ComboBox1.Text = My.Settings.Playlist16_Genre
            My.Forms.Edit_Information.TextBox2.Text = My.Settings.Playlist16_Name
        End If
        If Label2.Text = My.Settings.Playlist17_Name Then
            My.Forms.Edit_Information.Show()
            My.Forms.Edit_Information.TextBox1.Text = My.Settings.Playlist17_Name
            My.Forms.Edit_Information.ComboBox1.Text = My.Settings.Playlist17_Genre
            My.Forms.Edit_Information.TextBox2.Text = My.Settings.Playlist17_Name
        End If
        If Label2.Text = My.Settings.Playlist18_Name Then
            My.Forms.Edit_Information.Show()
            My.Forms.Edit_Information.TextBox1.Text = My.Settings.Playlist18_Name
            My.Forms.Edit_Information.ComboBox1.Text = My.Settings.Playlist18_Genre
            My.Forms.Edit_Information.TextBox2.Text = My.Settings.Playlist18_Name
        End If
        If Label2.Text = My.Settings.Playlist19_Name Then
            My.Forms.Edit_Information.Show()
            My.Forms.Edit_Information.TextBox1.Text = My.Settings.Playlist19_Name
            My.Forms.Edit_Information.ComboBox1.Text = My.Settings.Playlist19_Genre
            My.Forms.Edit_Information.TextBox2.Text = My.Settings.Playlist19_Name
        End If
        If Label2.Text = My.Settings.Playlist20_Name Then
            My.Forms.Edit_Information.Show()
            My.Forms.Edit_Information.TextBox1.Text = My.Settings.Playlist20_Name
            My.Forms.Edit_Information.ComboBox1.Text = My.Settings.Playlist20_Genre
            My.Forms.Edit_Information.TextBox2.Text = My.Settings.Playlist20_Name
        End If
        If Label2.Text = My.Settings.Playlist21_Name Then
            My.Forms.Edit_Information.Show()
            My.Forms.Edit_Information.TextBox1.Text = My.Settings.Playlist21_Name
            My.Forms.Edit_Information.ComboBox1.Text = My.Settings.Playlist21_Genre
            My.Forms.Edit_Information.TextBox2.Text = My.Settings.Playlist21_Name
        End If
        If Label2.Text = My.Settings.Playlist22_Name Then
            My.Forms.Edit_Information.Show()
            My.Forms.Edit_Information.TextBox1.Text = My.Settings.Playlist22_Name
            My.Forms.Edit_Information.ComboBox1.Text = My.Settings.Playlist22_Genre
            My.Forms.Edit_Information.TextBox2.Text = My.Settings.Playlist22_Name
        End If
        If Label2.Text = My.Settings.Playlist23_Name Then
            My.Forms.Edit_Information.Show()
            My.Forms.Edit_Information.TextBox1.Text = My.Settings.Playlist23_Name
            My.Forms.Edit_Information.ComboBox1.Text = My.Settings.Playlist23_Genre
            My.Forms.Edit_Information.TextBox2.Text = My.Settings.Playlist23_Name
        End If
        ' Slot 24 is the final check, so matching covers exactly Playlist1 through Playlist24.
        ' Adding a slot means adding another block of the same shape after this one, because the
        ' setting names are written out rather than built in a loop.
        If Label2.Text = My.Settings.Playlist24_Name Then
            My.Forms.Edit_Information.Show()
            My.Forms.Edit_Information.TextBox1.Text = My.Settings.Playlist24_Name
            My.Forms.Edit_Information.ComboBox1.Text = My.Settings.Playlist24_Genre
            My.Forms.Edit_Information.TextBox2.Text = My.Settings.Playlist24_Name
        End If
    End Sub

End Class
