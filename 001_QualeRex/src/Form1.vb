''' <summary>
''' Shows a window with three content columns whose pictures, titles, subtitle lines, descriptions
''' and button captions are all fetched as plain text files from a web server, for one of three
''' sections: software, artists or news. Clicking a section label starts a one-shot timer whose tick
''' hides the columns, downloads that section's fifteen text files in turn while advancing the
''' progress bar, and then shows the columns again. The three selected flags record which section
''' was last loaded, and the three column buttons read them to choose which section's link file to
''' download and open in the browser. On load the form first checks an update text file and, unless
''' the user takes the update, starts the news section.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Records which section the columns hold. Each timer tick sets one flag to True and the other
    ''' two to False before fetching, so at most one is True. All start False, and while they stay
    ''' False the column buttons do nothing.
    ''' </summary>
    Dim news_selected As Boolean
    Dim Software_selected As Boolean
    Dim artists_selected As Boolean

    Private Sub PictureBox1_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox1.Click

    End Sub

    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' IsAvailable only reports whether some network connection exists, not whether the server
        ' answers; server failures show up later through getDescription.
        If My.Computer.Network.IsAvailable Then


            Dim UAR As String
            ' Any non-empty reply counts as an update notice. If the fetch fails, getDescription
            ' shows its own message and returns Nothing, which VB's = treats as equal to "", so
            ' the news section loads as if no update were needed.
            UAR = getDescription("https://www.content-server.example/falconx/desktop-app/update/Update-Required-Add-Text.txt")

            If UAR = "" Then
                Timer3.Start()
            Else
                If MsgBox("An Update Is Availiable, Please Click Yes To Download The New Installer", vbYesNo) = vbYes Then
                    ' The installer link is read from a second server file. The form closes only
                    ' after OpenLink has accepted the address and started the browser; otherwise
                    ' the error is shown and the news section loads.
                    Try
                        OpenLink(getDescription("https://www.content-server.example/falconx/desktop-app/update/Update-Required-Add-Link.txt"))
                        Me.Close()
                    Catch ex As Exception
                        MsgBox("An Error Has Occured. Please Close And Re-open The Program. If This Error Continues Then Please Contact Us Using the Report A Bug Section On Our Site : http://www.content-server.example/falconx")
                        Timer3.Start()
                    End Try
                Else
                    Timer3.Start()
                End If
            End If
        Else
            ' Without a network nothing is fetched and no flag is set, so the column buttons stay
            ' inert until a section label is clicked.
            MsgBox("An Internet Connection Is Required To Use This Program. Please Try again Later")
        End If

    End Sub
    Private Sub Label4_Click(sender As Object, e As EventArgs)

    End Sub
    ''' <summary>
    ''' Downloads the body at Address with a plain GET and returns it unchanged, with no trimming,
    ''' so a trailing newline in a server file reaches the label or link as is. Every fetch in the
    ''' form goes through here, one blocking request at a time on the UI thread, so the window does
    ''' not respond while a request waits. On any failure it shows a connection message and ends
    ''' without a Return, giving Nothing, so callers get Nothing rather than an exception.
    ''' </summary>
    Private Function getDescription(ByVal Address As String) As String

        Try
            Dim myText As String = ""
            Dim stremReader As IO.StreamReader
            Dim req As Net.WebRequest
            Dim resp As Net.WebResponse

            req = Net.WebRequest.Create(Address)
            ' GetResponse throws for unreachable hosts and for HTTP error statuses such as 404, so
            ' a missing server file ends in the Catch below instead of returning an error page as
            ' text.
            resp = req.GetResponse()

            ' Closing the response closes its stream too, even when the read fails.
            Using resp
                stremReader = New IO.StreamReader(resp.GetResponseStream())
                ' ReadToEnd decodes with the StreamReader default of UTF-8 unless a byte-order
                ' mark names another encoding.
                myText = stremReader.ReadToEnd()
                stremReader.Close()
            End Using

            Return myText
        Catch ex As Exception
            MsgBox("Connection To The Server Has Been Lost.Please Try Again Later")
        End Try


    End Function

    ''' <summary>
    ''' Opens Link in the default browser only if it parses as an absolute http or https address.
    ''' Anything else, including Nothing from a failed fetch, throws ArgumentException, which every
    ''' caller catches and reports. For example, a server file holding an https address opens it,
    ''' while a bare file path or a mailto: address is refused.
    ''' </summary>
    Private Sub OpenLink(ByVal Link As String)
        Dim target As Uri = Nothing
        If Uri.TryCreate(Link, UriKind.Absolute, target) AndAlso (target.Scheme = Uri.UriSchemeHttp OrElse target.Scheme = Uri.UriSchemeHttps) Then
            ' Given a URL string, Process.Start hands it to the shell, which opens the registered
            ' browser.
            Process.Start(target.AbsoluteUri)
        Else
            Throw New ArgumentException("The link is not a web address.")
        End If
    End Sub


    ''' <summary>
    ''' Opens the first column's link for whichever section was last loaded. Since at most one flag
    ''' is True, the order of the checks does not change which branch runs.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click

        If Software_selected = True Then
            Try
                Dim UAR As String
                ' The fetched text is used directly as the address; a failed fetch yields Nothing,
                ' which OpenLink rejects, so the user sees the generic error message below.
                UAR = getDescription("http://www.content-server.example/falconx/desktop-app/software/1st-Colom-Button-Link.txt")

                OpenLink(UAR)
            Catch ex As Exception
                MsgBox("An Error Has Occured. Please Close And Re-open The Program. If This Error Continues Then Please Contact Us Using the Report A Bug Section On Our Site : http://www.content-server.example/falconx")
            End Try
        ElseIf artists_selected Then
            Try
                Dim UAR As String
                UAR = getDescription("http://www.content-server.example/falconx/desktop-app/artist/1st-Colom-Button-Link.txt")

                OpenLink(UAR)
            Catch ex As Exception
                MsgBox("An Error Has Occured. Please Close And Re-open The Program. If This Error Continues Then Please Contact Us Using the Report A Bug Section On Our Site : http://www.content-server.example/falconx")
            End Try
        ElseIf news_selected Then
            Try
                Dim UAR As String
                UAR = getDescription("http://www.content-server.example/falconx/desktop-app/news/1st-Colom-Button-Link.txt")

                OpenLink(UAR)
            Catch ex As Exception
                MsgBox("An Error Has Occured. Please Close And Re-open The Program. If This Error Continues Then Please Contact Us Using the Report A Bug Section On Our Site : http://www.content-server.example/falconx")
            End Try
        End If


    End Sub

    ''' <summary>
    ''' Same pattern as Button1_Click, reading each section's second-column link file.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click

        If Software_selected = True Then
            Try
                Dim UAR As String
                UAR = getDescription("http://www.content-server.example/falconx/desktop-app/software/2nd-Colom-Button-Link.txt")

                OpenLink(UAR)
            Catch ex As Exception
                MsgBox("An Error Has Occured. Please Close And Re-open The Program. If This Error Continues Then Please Contact Us Using the Report A Bug Section On Our Site : http://www.content-server.example/falconx")
            End Try
        ElseIf artists_selected Then
            Try
                Dim UAR As String
                UAR = getDescription("http://www.content-server.example/falconx/desktop-app/artist/2nd-Colom-Button-Link.txt")

                OpenLink(UAR)
            Catch ex As Exception
                MsgBox("An Error Has Occured. Please Close And Re-open The Program. If This Error Continues Then Please Contact Us Using the Report A Bug Section On Our Site : http://www.content-server.example/falconx")
            End Try
        ElseIf news_selected Then
            Try
                Dim UAR As String
                UAR = getDescription("http://www.content-server.example/falconx/desktop-app/news/2nd-Colom-Button-Link.txt")

                OpenLink(UAR)
            Catch ex As Exception
                MsgBox("An Error Has Occured. Please Close And Re-open The Program. If This Error Continues Then Please Contact Us Using the Report A Bug Section On Our Site : http://www.content-server.example/falconx")
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Same pattern as Button1_Click, reading each section's third-column link file.
    ''' </summary>
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click

        If Software_selected = True Then
            Try
                Dim UAR As String
                UAR = getDescription("http://www.content-server.example/falconx/desktop-app/software/3rd-Colom-Button-Link.txt")

                OpenLink(UAR)
            Catch ex As Exception
                MsgBox("An Error Has Occured. Please Close And Re-open The Program. If This Error Continues Then Please Contact Us Using the Report A Bug Section On Our Site : http://www.content-server.example/falconx")
            End Try
        ElseIf artists_selected Then
            Try
                Dim UAR As String
                UAR = getDescription("http://www.content-server.example/falconx/desktop-app/artist/3rd-Colom-Button-Link.txt")

                OpenLink(UAR)
            Catch ex As Exception
                MsgBox("An Error Has Occured. Please Close And Re-open The Program. If This Error Continues Then Please Contact Us Using the Report A Bug Section On Our Site : http://www.content-server.example/falconx")
            End Try
        ElseIf news_selected Then
            Try
                Dim UAR As String
                UAR = getDescription("http://www.content-server.example/falconx/desktop-app/news/3rd-Colom-Button-Link.txt")

                OpenLink(UAR)
            Catch ex As Exception
                MsgBox("An Error Has Occured. Please Close And Re-open The Program. If This Error Continues Then Please Contact Us Using the Report A Bug Section On Our Site : http://www.content-server.example/falconx")
            End Try
        End If


    End Sub

    Private Sub Label1_Click(sender As System.Object, e As System.EventArgs) Handles Label1.Click


        ' Clicking Software while it is already showing does nothing, so its fifteen files are not
        ' downloaded again.
        If Software_selected Then
            'Do Nothing
        Else
            Timer1.Start()
        End If
    End Sub

    Private Sub Label11_Click(sender As System.Object, e As System.EventArgs) Handles Label11.Click
        ' Unlike the other two section labels, this one has no guard and reloads the artist
        ' section even when it is already showing.
        Timer2.Start()
    End Sub

    Private Sub Label4_Click_1(sender As System.Object, e As System.EventArgs) Handles Label4.Click

        ' Same guard as the Software label, keyed on the news flag.
        If news_selected Then
            'Do Nothing
        Else
            Timer3.Start()
        End If


    End Sub
    Private Sub bgwSoftware_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs)

    End Sub

    Private Sub ProgressBar1_Click(sender As System.Object, e As System.EventArgs) Handles ProgressBar1.Click

    End Sub

    Private Sub ProgressBar1_EnabledChanged(sender As Object, e As EventArgs) Handles ProgressBar1.EnabledChanged

    End Sub


    ''' <summary>
    ''' Loads the software section. Stopping the timer first turns each Start into a single tick,
    ''' and because the tick arrives through the message loop, the work runs after the handler that
    ''' started the timer has returned.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        Timer1.Stop()
        Hide_Everything()
        ProgressBar1.Increment(2)
        ProgressBar1.Value = 0
        ' The flags switch before any fetch, so if the Try below throws, the buttons already
        ' target software while the columns stay hidden.
        Software_selected = True
        news_selected = False
        artists_selected = False

        ' A failed getDescription call shows its own message box and yields Nothing, which blanks
        ' that item (or leaves only the prefix) and lets the load go on, so one bad server can
        ' raise several boxes per load. The Catch here is reached only by exceptions outside
        ' getDescription; the columns then stay hidden with the progress bar showing.
        Try
            Label3.Text = "Current Version"
            Label7.Text = "Current Version"
            Label10.Text = "Current Version"
            ' The bar moves to fixed marks after each group of three fetches (20, 30, 40, 60, 80,
            ' 100); it does not measure bytes received.
            ProgressBar1.Value = 20
            ' The fetched text is used as the image path or URL, and the PictureBox loads the
            ' image from it.
            PictureBox1.ImageLocation = getDescription("http://www.content-server.example/falconx/desktop-app/software/1st-Colom-Image-Link.txt")
            PictureBox2.ImageLocation = getDescription("http://www.content-server.example/falconx/desktop-app/software/2nd-Colom-Image-Link.txt")
            PictureBox3.ImageLocation = getDescription("http://www.content-server.example/falconx/desktop-app/software/3rd-Colom-Image-Link.txt")
            ProgressBar1.Value = 30

            Label2.Text = getDescription("http://www.content-server.example/falconx/desktop-app/software/1st-Colom-Name.txt")
            Label5.Text = getDescription("http://www.content-server.example/falconx/desktop-app/software/2nd-Colom-Name.txt")
            Label8.Text = getDescription("http://www.content-server.example/falconx/desktop-app/software/3rd-Colom-Name.txt")
            ProgressBar1.Value = 40

            ' For example, a version file containing 2.1 gives the label "Current Version: 2.1".
            Label3.Text = "Current Version: " & getDescription("http://www.content-server.example/falconx/desktop-app/software/1st-Colom-Version.txt")
            Label7.Text = "Current Version: " & getDescription("http://www.content-server.example/falconx/desktop-app/software/2nd-Colom-Version.txt")
            Label10.Text = "Current Version: " & getDescription("http://www.content-server.example/falconx/desktop-app/software/3rd-Colom-Version.txt")
            ProgressBar1.Value = 60

            RichTextBox1.Text = getDescription("http://www.content-server.example/falconx/desktop-app/software/1st-Colom-Description.txt")
            RichTextBox2.Text = getDescription("http://www.content-server.example/falconx/desktop-app/software/2nd-Colom-Description.txt")
            RichTextBox3.Text = getDescription("http://www.content-server.example/falconx/desktop-app/software/3rd-Colom-Description.txt")
            ProgressBar1.Value = 80

            Button1.Text = getDescription("http://www.content-server.example/falconx/desktop-app/software/1st-Colom-Button-Text.txt")
            Button2.Text = getDescription("http://www.content-server.example/falconx/desktop-app/software/2nd-Colom-Button-Text.txt")
            Button3.Text = getDescription("http://www.content-server.example/falconx/desktop-app/software/3rd-Colom-Button-Text.txt")
            ProgressBar1.Value = 100
            ' Reached only when no exception occurred above, so the columns reappear together and
            ' the progress bar hides.
            Show_Everything()
            Timer1.Stop()
        Catch ex As Exception
            MsgBox("An Error Has Occured Please Try Again")
            Timer1.Stop()
        End Try

    End Sub


    ''' <summary>
    ''' Loads the artist section from its own server folder, with the same order of steps, flag
    ''' handling and failure behaviour as Timer1_Tick; subtitles get the prefix "Genre: " instead of
    ''' a version.
    ''' </summary>
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick

        Timer2.Stop()
        Hide_Everything()
        ProgressBar1.Increment(2)
        artists_selected = True
        news_selected = False
        Software_selected = False
        ProgressBar1.Value = 0

        Try
            PictureBox1.ImageLocation = getDescription("http://www.content-server.example/falconx/desktop-app/artist/1st-Colom-Image-Link.txt")
            PictureBox2.ImageLocation = getDescription("http://www.content-server.example/falconx/desktop-app/artist/2nd-Colom-Image-Link.txt")
            PictureBox3.ImageLocation = getDescription("http://www.content-server.example/falconx/desktop-app/artist/3rd-Colom-Image-Link.txt")
            ProgressBar1.Value = 20

            Label2.Text = getDescription("http://www.content-server.example/falconx/desktop-app/artist/1st-Colom-Artist-Name.txt")
            Label5.Text = getDescription("http://www.content-server.example/falconx/desktop-app/artist/2nd-Colom-Artist-Name.txt")
            Label8.Text = getDescription("http://www.content-server.example/falconx/desktop-app/artist/3rd-Colom-Artist-Name.txt")
            ProgressBar1.Value = 40

            Label3.Text = "Genre: " & getDescription("http://www.content-server.example/falconx/desktop-app/artist/1st-Colom-Artist-Genre.txt")
            Label7.Text = "Genre: " & getDescription("http://www.content-server.example/falconx/desktop-app/artist/2nd-Colom-Artist-Genre.txt")
            Label10.Text = "Genre: " & getDescription("http://www.content-server.example/falconx/desktop-app/artist/3rd-Colom-Artist-Genre.txt")
            ProgressBar1.Value = 60

            RichTextBox1.Text = getDescription("http://www.content-server.example/falconx/desktop-app/artist/1st-Colom-Artist-Description.txt")
            RichTextBox2.Text = getDescription("http://www.content-server.example/falconx/desktop-app/artist/2nd-Colom-Artist-Description.txt")
            RichTextBox3.Text = getDescription("http://www.content-server.example/falconx/desktop-app/artist/3rd-Colom-Artist-Description.txt")
            ProgressBar1.Value = 80

            Button1.Text = getDescription("http://www.content-server.example/falconx/desktop-app/artist/1st-Colom-Button-Text.txt")
            Button2.Text = getDescription("http://www.content-server.example/falconx/desktop-app/artist/2nd-Colom-Button-Text.txt")
            Button3.Text = getDescription("http://www.content-server.example/falconx/desktop-app/artist/3rd-Colom-Button-Text.txt")
            ProgressBar1.Value = 100
            Show_Everything()
            Timer2.Stop()
        Catch ex As Exception
            MsgBox("An Error Has Occured. Please Try Again")
            Timer2.Stop()
        End Try
    End Sub

    ''' <summary>
    ''' Loads the news section, which Form1_Load starts when no update is taken; subtitles get the
    ''' prefix "Date: ", and otherwise the steps match Timer1_Tick.
    ''' </summary>
    Private Sub Timer3_Tick(sender As Object, e As EventArgs) Handles Timer3.Tick

        Timer3.Stop()
        Hide_Everything()
        ProgressBar1.Increment(2)
        ProgressBar1.Value = 0
        news_selected = True
        Software_selected = False
        artists_selected = False

        Try

            ' Here the bar reaches 20 before the first image fetch, and the later marks are 30,
            ' 50, 80, 90 and 100.
            ProgressBar1.Value = 20
            PictureBox1.ImageLocation = getDescription("http://www.content-server.example/falconx/desktop-app/news/1st-Colom-Image-Link.txt")
            PictureBox2.ImageLocation = getDescription("http://www.content-server.example/falconx/desktop-app/news/2nd-Colom-Image-Link.txt")
            PictureBox3.ImageLocation = getDescription("http://www.content-server.example/falconx/desktop-app/news/3rd-Colom-Image-Link.txt")
            ProgressBar1.Value = 30

            Label2.Text = getDescription("http://www.content-server.example/falconx/desktop-app/news/1st-Colom-News-Name.txt")
            Label5.Text = getDescription("http://www.content-server.example/falconx/desktop-app/news/2nd-Colom-News-Name.txt")
            Label8.Text = getDescription("http://www.content-server.example/falconx/desktop-app/news/3rd-Colom-News-Name.txt")
            ProgressBar1.Value = 50

            Label3.Text = "Date: " & getDescription("http://www.content-server.example/falconx/desktop-app/news/1st-Colom-News-Date.txt")
            Label7.Text = "Date: " & getDescription("http://www.content-server.example/falconx/desktop-app/news/2nd-Colom-News-Date.txt")
            Label10.Text = "Date: " & getDescription("http://www.content-server.example/falconx/desktop-app/news/3rd-Colom-News-Date.txt")
            ProgressBar1.Value = 80

            RichTextBox1.Text = getDescription("http://www.content-server.example/falconx/desktop-app/news/1st-Colom-News-Description.txt")
            RichTextBox2.Text = getDescription("http://www.content-server.example/falconx/desktop-app/news/2nd-Colom-News-Description.txt")
            RichTextBox3.Text = getDescription("http://www.content-server.example/falconx/desktop-app/news/3rd-Colom-News-Description.txt")
            ProgressBar1.Value = 90

            Button1.Text = getDescription("http://www.content-server.example/falconx/desktop-app/news/1st-Colom-Button-Text.txt")
            Button2.Text = getDescription("http://www.content-server.example/falconx/desktop-app/news/2nd-Colom-Button-Text.txt")
            Button3.Text = getDescription("http://www.content-server.example/falconx/desktop-app/news/3rd-Colom-Button-Text.txt")
            ProgressBar1.Value = 100
            Show_Everything()
            Timer3.Stop()
        Catch ex As Exception
            MsgBox("An Error Has Occured. Please Try Again Later")
            Timer3.Stop()
        End Try

    End Sub


    ''' <summary>
    ''' Runs at the start of each section load: hides every content control and shows the progress
    ''' bar, so partly filled columns are not shown. Show_Everything toggles exactly the same
    ''' controls the other way.
    ''' </summary>
    Sub Hide_Everything()
        PictureBox1.Visible = False
        PictureBox2.Visible = False
        PictureBox3.Visible = False
        Label2.Visible = False
        Label5.Visible = False
        Label8.Visible = False
        Label3.Visible = False
        Label7.Visible = False
        Label10.Visible = False
        RichTextBox1.Visible = False
        RichTextBox2.Visible = False
        RichTextBox3.Visible = False
        Button1.Visible = False
        Button2.Visible = False
        Button3.Visible = False
        ProgressBar1.Visible = True
    End Sub

    Sub Show_Everything()
        ProgressBar1.Visible = False
        PictureBox1.Visible = True
        PictureBox2.Visible = True
        PictureBox3.Visible = True
        Label2.Visible = True
        Label5.Visible = True
        Label8.Visible = True
        Label3.Visible = True
        Label7.Visible = True
        Label10.Visible = True
        RichTextBox1.Visible = True
        RichTextBox2.Visible = True
        RichTextBox3.Visible = True
        Button1.Visible = True
        Button2.Visible = True
        Button3.Visible = True
    End Sub

    ''' <summary>
    ''' End stops the process at once; FormClosing and other shutdown events do not run.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        End
    End Sub

    ''' <summary>
    ''' The address here is fixed in code rather than fetched, and it does not pass through
    ''' OpenLink's scheme check.
    ''' </summary>
    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
        Process.Start("https://www.facebook.com/ExampleLabelOfficial")
    End Sub

    ''' <summary>
    ''' Same as PictureBox4_Click, with a different fixed social page.
    ''' </summary>
    Private Sub PictureBox5_Click(sender As Object, e As EventArgs) Handles PictureBox5.Click
        Process.Start("https://twitter.com/examplelabelofficial")
    End Sub

    ''' <summary>
    ''' Same as PictureBox4_Click, with a different fixed video page.
    ''' </summary>
    Private Sub PictureBox6_Click(sender As Object, e As EventArgs) Handles PictureBox6.Click
        Process.Start("http://www.youtube.com/examplelabelofficial")
    End Sub


End Class
