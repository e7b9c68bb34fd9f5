Imports System.Net

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Downloads a web-page station's page. A failed request shows its error message and gives an
    ''' empty page.
    ''' </summary>
    Private Function DownloadPage(ByVal address As String) As String
        ' Only WebException is caught. Any other exception thrown while fetching leaves
        ' DownloadPage and reaches the click handler that called it, which then stops before
        ' writing the temporary file or navigating.
        Try
            ' The downloaded text comes back as it is. The caller adds InternetZoneMark itself, so
            ' this method knows nothing about the file that receives the page and works for any
            ' address.
            Return WebPage.DownloadString(address)
        Catch ex As WebException
            ' MessageBox.Show is modal. The calling click handler waits here until the user closes
            ' the message, and only then writes and shows the page.
            MessageBox.Show(ex.Message)
            ' Returning an empty string instead of rethrowing lets every EXTRA handler finish its
            ' remaining steps unchanged. The file then holds only InternetZoneMark, and Form4
            ' navigates to that nearly blank page instead of the one written before.
            Return ""
        End Try
    End Function

    'EXTRA
    Private Sub CHANNEL8ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHANNEL8ToolStripMenuItem1.Click
        ' Closing the default Form4 instance discards the previous page window, so the Show call
        ' below gets a fresh one. Switching pages therefore never stacks windows.
        Form4.Close()
        ' Stop the media player first so its stream does not keep playing behind the separate page
        ' window.
        wmp.Ctlcontrols.stop()
        ' The main label falls back to the player title because nothing plays in this form while
        ' an EXTRA page is open.
        Label2.Text = "EVVANO PLAYER V1.5"
        ' This one-character string replaces the current Flash movie, which stops any Flash
        ' stream. The same value is used wherever another player takes over.
        Flash1.Movie = """"
        ' Show runs before the title is set and before the download, so the window is already
        ' visible while the synchronous download below blocks. The page only appears once Navigate
        ' runs at the end.
        Form4.Show()
        ' The title follows the pattern section - channel : : EXTRA. Together with the download
        ' address, it is the only thing that differs between the five EXTRA handlers.
        Form4.Text = "JTV CARTOONS - CHANNEL 8 : : EXTRA"
        ' This is a synchronous download on the UI thread, so the form stops responding until it
        ' returns. A failed request shows its error message, and an empty page is written.
        Dim source As String = DownloadPage("http://media.example/extra/jtv/TOONAMI_LQ.html?attredirects=0&d=1")
        ' Append is False, so each EXTRA handler overwrites the same file. Only the page picked
        ' last exists on disk. The mark is written before the page text so it is the first line.
        My.Computer.FileSystem.WriteAllText(TempPage, InternetZoneMark & source, False)
        ' This path must stay identical to the one written just above, or the browser shows a
        ' stale or missing page.
        Form4.WebBrowser1.Navigate(TempPage)
    End Sub

    ''' <summary>
    ''' Same steps as the channel 8 cartoons handler. Only the window title and the downloaded page
    ''' differ, and any change to one handler should be made to all five.
    ''' </summary>
    Private Sub CHANNEL9ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHANNEL9ToolStripMenuItem1.Click
        Form4.Close()
        wmp.Ctlcontrols.stop()
        Label2.Text = "EVVANO PLAYER V1.5"
        Flash1.Movie = """"
        Form4.Show()
        Form4.Text = "JTV CARTOONS - CHANNEL 9 : : EXTRA"
        ' This address differs from channel 8's only in its page name. The query string is the
        ' same in every EXTRA address.
        Dim source As String = DownloadPage("http://media.example/extra/jtv/TOONAMI_USA.html?attredirects=0&d=1")
        ' Channel 8 writes to the same TempPage, so whichever of the two was opened last is the
        ' one on disk. The earlier window was already closed above, so no open window still points
        ' at the replaced file.
        My.Computer.FileSystem.WriteAllText(TempPage, InternetZoneMark & source, False)
        ' WriteAllText has finished before this call, so the browser always loads the complete
        ' file written just above.
        Form4.WebBrowser1.Navigate(TempPage)
    End Sub

    ''' <summary>
    ''' Same steps as the cartoons handlers. This menu item is CHANNEL8ToolStripMenuItem2 and the
    ''' cartoons one is CHANNEL8ToolStripMenuItem1, so the trailing digit is what separates the two
    ''' channel 8 entries.
    ''' </summary>
    Private Sub CHANNEL8ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHANNEL8ToolStripMenuItem2.Click
        Form4.Close()
        wmp.Ctlcontrols.stop()
        Label2.Text = "EVVANO PLAYER V1.5"
        Flash1.Movie = """"
        Form4.Show()
        Form4.Text = "JTV DOCUMENTARIES - CHANNEL 8 : : EXTRA"
        Dim source As String = DownloadPage("http://media.example/extra/jtv/TRUTH_ALLIANCE_NETWORK_USA_DOCUMENTARY.html?attredirects=0&d=1")
        My.Computer.FileSystem.WriteAllText(TempPage, InternetZoneMark & source, False)
        Form4.WebBrowser1.Navigate(TempPage)
    End Sub

    ''' <summary>
    ''' Same steps again, for the TV shows section. The title names the show instead of a channel
    ''' number, but the part before : : EXTRA still reads section - name.
    ''' </summary>
    Private Sub TVHIToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TVHIToolStripMenuItem.Click
        Form4.Close()
        wmp.Ctlcontrols.stop()
        Label2.Text = "EVVANO PLAYER V1.5"
        Flash1.Movie = """"
        Form4.Show()
        Form4.Text = "JTV TV SHOWS - TVHI : : EXTRA"
        Dim source As String = DownloadPage("http://media.example/extra/jtv/TVHI_USA_TV_SHOWS.html?attredirects=0&d=1")
        My.Computer.FileSystem.WriteAllText(TempPage, InternetZoneMark & source, False)
        Form4.WebBrowser1.Navigate(TempPage)
    End Sub

    ''' <summary>
    ''' The last of the five EXTRA page handlers. As in the others, the title is set before the
    ''' download, so if the request fails the message box appears over a Form4 that already carries
    ''' its new title.
    ''' </summary>
    Private Sub XFILESToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles XFILESToolStripMenuItem.Click
        Form4.Close()
        wmp.Ctlcontrols.stop()
        Label2.Text = "EVVANO PLAYER V1.5"
        Flash1.Movie = """"
        Form4.Show()
        Form4.Text = "JTV TV SHOWS - X-FILES : : EXTRA"
        Dim source As String = DownloadPage("http://media.example/extra/jtv/X-FILES_TV_SHOW.html?attredirects=0&d=1")
        My.Computer.FileSystem.WriteAllText(TempPage, InternetZoneMark & source, False)
        Form4.WebBrowser1.Navigate(TempPage)
    End Sub

    'DOCUMENTARIES
    Private Sub ToolStripMenuItem35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem35.Click
        ' The media player is stopped before Flash is raised, so its stream does not keep playing
        ' underneath once Flash covers it. The earlier Flash video is replaced by the Movie
        ' assignment below.
        wmp.Ctlcontrols.stop()
        ' Bring the Flash control above the other controls in z-order so it is not hidden behind
        ' the media player from an earlier channel.
        Flash1.BringToFront()
        ' Video labels end in : : VIDEO, while live channels end in a region or : : EXTRA. The
        ' text is only displayed, so changing it has no effect on playback.
        Label2.Text = "JEWELS IN THE JUNGLE : : VIDEO"
        ' Assigning Movie loads and starts the new video and replaces whatever Flash was showing.
        ' No separate stop call is needed for Flash.
        Flash1.Movie = "http://www.youtube.com/v/IN46a_PjKFM&feature=player_embedded&version=3"
    End Sub

    ''' <summary>
    ''' Every documentary handler repeats the same four steps in the same order. Only the label and
    ''' the video identifier in the URL differ from one handler to the next.
    ''' </summary>
    Private Sub ToolStripMenuItem36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem36.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "THE WIKILEAKS DOCUMENTARY : : VIDEO"
        ' Only the path segment after /v/ changes between these handlers. The feature and version
        ' parameters are the same in every one, so a new video needs only its identifier swapped
        ' in.
        Flash1.Movie = "http://www.youtube.com/v/PvmfOaZ34Pk&feature=player_embedded&version=3"
    End Sub

    ''' <summary>
    ''' Each part of a series is a separate menu item with its own handler and its own video
    ''' identifier. The part number appears only in the label.
    ''' </summary>
    Private Sub ToolStripMenuItem37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem37.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "THE CRUSADES - CRESCENT AND THE CROSS 1 : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/zqK-RuntywY&feature=player_embedded&version=3"
    End Sub

    Private Sub ToolStripMenuItem38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem38.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "THE CRUSADES - CRESCENT AND THE CROSS 2 : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/7pOPz5xPFTo&feature=player_embedded&version=3"
    End Sub

    Private Sub ToolStripMenuItem39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem39.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "AN ISLAMIC HISTORY OF EUROPE : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/x0IaCK-7z5o&feature=player_embedded&version=3"
    End Sub

    Private Sub ToolStripMenuItem40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem40.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "THE RISE AND FALL OF ISLAMIC SPAIN : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/CE-F2tybkDQ&feature=player_embedded&version=3"
    End Sub

    Private Sub ToolStripMenuItem41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem41.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "INVISIBLE EMPIRE : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/NO24XmP1c5E&feature=player_embedded&version=3"
    End Sub

    Private Sub ToolStripMenuItem42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem42.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "SECRETS OF THE KORAN : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/9Bw9JLuNXyE&feature=player_embedded&version=3"
    End Sub

    Private Sub ToolStripMenuItem43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem43.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "PARADISE FOUND : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/MYz9d2rt8_o&feature=player_embedded&version=3"
    End Sub

    Private Sub ToolStripMenuItem44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem44.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "JAPAN'S MYSTERIOUS PYRAMIDS : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/HGEpg9V41Qg&feature=player_embedded&version=3"
    End Sub

    Private Sub ToolStripMenuItem45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem45.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "THE OBAMA DECEPTION : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/eAaQNACwaLw&feature=player_embedded&version=3"
    End Sub

    ''' <summary>
    ''' Item46 is not a documentary. It is the FRANCE 24 ENGLISH handler further down, which clears
    ''' Flash and plays a playlist in the media player instead.
    ''' </summary>
    Private Sub ToolStripMenuItem47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem47.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "FALL OF THE REPUBLIC : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/VebOTc-7shU&feature=player_embedded&version=3"
    End Sub

    Private Sub ToolStripMenuItem48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem48.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "ENDGAME : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/x-CrNlilZho&feature=player_embedded&version=3"
    End Sub

    Private Sub ToolStripMenuItem49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem49.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "KYMATICA : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/AanQ2mY2jjc&feature=player_embedded&version=3"
    End Sub

    Private Sub ToolStripMenuItem50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem50.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "THE ALTRUIST : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/L1UDQI0Ej-8&feature=player_embedded&version=3"
    End Sub

    ''' <summary>
    ''' Parts 1 to 3 of this series are handled by Item51, Item52 and Item53 in turn. Each one sets
    ''' its own label and video identifier.
    ''' </summary>
    Private Sub ToolStripMenuItem51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem51.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "ISLAM - EMPIRE OF FAITH PART 1 : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/yX3UHNhQ1Zk&feature=player_embedded&version=3"
    End Sub

    Private Sub ToolStripMenuItem52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem52.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "ISLAM - EMPIRE OF FAITH PART 2 : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/X1PxJomypQE&feature=player_embedded&version=3"
    End Sub

    Private Sub ToolStripMenuItem53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem53.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "ISLAM - EMPIRE OF FAITH PART 3 : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/iI7Qkcyz3tM&feature=player_embedded&version=3"
    End Sub

    Private Sub ToolStripMenuItem57_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem57.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "STONE AGE COLUMBUS : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/7YRMZxd_pCE&feature=player_embedded&version=3"
    End Sub

    Private Sub ToolStripMenuItem58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem58.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "CAN WE MAKE A STAR ON EARTH : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/QsgL8gnq15M&feature=player_embedded&version=3"
    End Sub

    Private Sub ToolStripMenuItem59_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem59.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "2012 - THE FINAL PROPHECY : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/ab1axXvarhY&feature=player_embedded&version=3"
    End Sub

    Private Sub ToolStripMenuItem60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem60.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "MUHAMMAD ALI - THE GREATEST : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/cPnlc8d5SCs&feature=player_embedded&version=3"
    End Sub

    Private Sub ToolStripMenuItem61_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem61.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "GATES OF HELL : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/SUhqriu4tjQ&feature=player_embedded&version=3"
    End Sub

    Private Sub ToolStripMenuItem70_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem70.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "MINING THE MOON : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/sRQWX_SnF_U&feature=player_embedded&version=3"
    End Sub

    ''' <summary>
    ''' The five episodes of this series run from Item73 to Item77 in order, one handler per
    ''' episode.
    ''' </summary>
    Private Sub ToolStripMenuItem73_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem73.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "THE PYRAMID CODE EPISODE 1 : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/HAFZ1g4_QCQ&feature=player_embedded&version=3"
    End Sub

    Private Sub ToolStripMenuItem74_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem74.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "THE PYRAMID CODE EPISODE 2 : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/PI1UHyMNY3s&feature=player_embedded&version=3"
    End Sub

    Private Sub ToolStripMenuItem75_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem75.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "THE PYRAMID CODE EPISODE 3 : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/Vi7cFKLNIqU&feature=player_embedded&version=3"
    End Sub

    Private Sub ToolStripMenuItem76_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem76.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "THE PYRAMID CODE EPISODE 4 : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/TV1X5ic_jAE&feature=player_embedded&version=3"
    End Sub

    Private Sub ToolStripMenuItem77_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem77.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "THE PYRAMID CODE EPISODE 5 : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/Q-si5786olY&feature=player_embedded&version=3"
    End Sub

    ''' <summary>
    ''' The last documentary handler. A new video item in this group needs the same stop, raise,
    ''' label and Movie steps to behave like the rest.
    ''' </summary>
    Private Sub ToolStripMenuItem79_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem79.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "ALIEN NEIGHBORS : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/TV-AKmxG37s&feature=player_embedded&version=3"
    End Sub

    ''' <summary>
    ''' Show on the default instance reuses the open Form5 window if there is one, so repeated
    ''' clicks do not open copies.
    ''' </summary>
    Private Sub PodcastToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PodcastToolStripMenuItem.Click
        ' Unlike the EXTRA page handlers, this one stops neither player, so whatever is playing in
        ' this form carries on while Form5 is open.
        Form5.Show()
    End Sub

    ''' <summary>
    ''' StartupPath is the folder that holds the executable, not the current working directory, so
    ''' finding the PDF does not depend on where the program was started from.
    ''' </summary>
    Private Sub ZALSATROHELPpdfToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZALSATROHELPpdfToolStripMenuItem.Click
        ' The shell opens the file with whatever program is associated with PDF. If HELP.pdf is
        ' not beside the executable, or no program is associated, Process.Start throws.
        System.Diagnostics.Process.Start(System.Windows.Forms.Application.StartupPath & "\HELP.pdf")
    End Sub

    Private Sub GEATVToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GEATVToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        ' All four Slovenian channels end their label in : : SLO.
        Label2.Text = "GEA TV : : SLO"
        ' All four Slovenian channels load the same player. Only the liveid value selects the
        ' station, so adding a channel means copying this URL and changing liveid.
        Flash1.Movie = "http://www.wpntv.com/common/bkdplayer/WPNMediaPlayer.swf?rev=1.0.1&station=internetna&liveid=slonet1&mode=wpntv&autoplay=true"
    End Sub

    Private Sub LTCCERKNOToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LTCCERKNOToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "LTC CERKNO : : SLO"
        ' The only difference from GEA TV is liveid, here slonet6. The station, mode and autoplay
        ' values stay the same.
        Flash1.Movie = "http://www.wpntv.com/common/bkdplayer/WPNMediaPlayer.swf?rev=1.0.1&station=internetna&liveid=slonet6&mode=wpntv&autoplay=true"
    End Sub

    ''' <summary>
    ''' The Š in this handler's name must match the designer's field name exactly. The source file
    ''' must keep an encoding that preserves that character, or the Handles clause no longer matches
    ''' a declared field.
    ''' </summary>
    Private Sub KOROŠKATVToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KOROŠKATVToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "KOROŠKA TV : : SLO"
        ' The liveid values are not consecutive (slonet1, slonet6, slonet23, slonet19), so each
        ' must be copied exactly and cannot be worked out from the others.
        Flash1.Movie = "http://www.wpntv.com/common/bkdplayer/WPNMediaPlayer.swf?rev=1.0.1&station=internetna&liveid=slonet23&mode=wpntv&autoplay=true"
    End Sub

    Private Sub VASCOMToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VASCOMToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "VASCOM TV : : SLO"
        Flash1.Movie = "http://www.wpntv.com/common/bkdplayer/WPNMediaPlayer.swf?rev=1.0.1&station=internetna&liveid=slonet19&mode=wpntv&autoplay=true"
    End Sub

    Private Sub EVVANOTVToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EVVANOTVToolStripMenuItem1.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "EVVANO TV : : SRB"
        ' Button16 sets the same label and URL, so both must be edited together.
        Flash1.Movie = "http://cdn.livestream.com/grid/LSPlayer.swf?channel=examplechannel&autoPlay=true"
    End Sub

    ''' <summary>
    ''' Unlike the channel handlers, this one stops no player, so playback in this form continues
    ''' while the browser opens.
    ''' </summary>
    Private Sub VisitEVVANODOCUMENTARIESBlogToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VisitEVVANODOCUMENTARIESBlogToolStripMenuItem.Click
        ' The shell opens this URL in the user's default browser, outside the application.
        System.Diagnostics.Process.Start("http://blog.example")
    End Sub

    Private Sub EURONEWSToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EURONEWSToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "EURONEWS : : EXTRA"
        ' No query string is passed. Unlike the shared-player channels, this movie address alone
        ' decides what plays, so changing the stream means replacing the whole address.
        Flash1.Movie = "http://fr.euronews.net/media/player_live1_3.swf"
    End Sub

    Private Sub ESPNToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ESPNToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "ESPN : : EXTRA"
        ' The six sports channels share one player and one RTMP streamer. Only the file value
        ' picks the channel, e.g. 22.sdp here and 21.sdp for Eurosport.
        Flash1.Movie = "http://www.7rm.es/flashjw/player.swf?allowscriptaccess=always&allowfullscreen=true&file=22.sdp&type=rtmp&streamer=rtmp://203.0.113.10/live/&autostart=true"
    End Sub

    ''' <summary>
    ''' The file values do not follow channel order: Eurosport 2 uses 11, Sky Sports 2 uses 31 and
    ''' Sky Sports 3 uses 12. When changing a sports channel, check the file value, not the label.
    ''' </summary>
    Private Sub EUROSPORTToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EUROSPORTToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "EUROSPORT : : EXTRA"
        Flash1.Movie = "http://www.7rm.es/flashjw/player.swf?allowscriptaccess=always&allowfullscreen=true&file=21.sdp&type=rtmp&streamer=rtmp://203.0.113.10/live/&autostart=true"
    End Sub

    Private Sub EUROSPORT2ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EUROSPORT2ToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "EUROSPORT 2 : : EXTRA"
        Flash1.Movie = "http://www.7rm.es/flashjw/player.swf?allowscriptaccess=always&allowfullscreen=true&file=11.sdp&type=rtmp&streamer=rtmp://203.0.113.10/live/&autostart=true"
    End Sub

    Private Sub SKYSPORTS1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SKYSPORTS1ToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "SKY SPORTS 1 : : EXTRA"
        Flash1.Movie = "http://www.7rm.es/flashjw/player.swf?allowscriptaccess=always&allowfullscreen=true&file=13.sdp&type=rtmp&streamer=rtmp://203.0.113.10/live/&autostart=true"
    End Sub

    Private Sub SKYSPORTS2ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SKYSPORTS2ToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "SKY SPORTS 2 : : EXTRA"
        Flash1.Movie = "http://www.7rm.es/flashjw/player.swf?allowscriptaccess=always&allowfullscreen=true&file=31.sdp&type=rtmp&streamer=rtmp://203.0.113.10/live/&autostart=true"
    End Sub

    Private Sub SKYSPORTS3ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SKYSPORTS3ToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "SKY SPORTS 3 : : EXTRA"
        Flash1.Movie = "http://www.7rm.es/flashjw/player.swf?allowscriptaccess=always&allowfullscreen=true&file=12.sdp&type=rtmp&streamer=rtmp://203.0.113.10/live/&autostart=true"
    End Sub

    Private Sub FILM4ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FILM4ToolStripMenuItem.Click
        ' Clear Flash first, because the media player is about to take over the same screen area.
        Flash1.Movie = """"
        ' Order matters here: BringToFront puts a control on top, so the player comes first and
        ' the buttons, label and text box follow. If the player came last, it would cover them.
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        ' Button6 is raised last. Where these controls overlap one another, it ends up on top, and
        ' wmp sits at the bottom of the group.
        Button6.BringToFront()
        Label2.Text = "FILM 4 : : EXTRA"
        ' Setting URL replaces the current media and starts the .asx playlist. The player is not
        ' stopped first, because the new URL supersedes the old one.
        wmp.URL = "http://media.example/extra/xtras/FILM4.asx"
    End Sub

    ''' <summary>
    ''' Same steps as the FILM 4 handler, with only the label and the .asx name changed. A control
    ''' added over the player area needs its BringToFront call in all seven media player handlers,
    ''' or it stays beneath wmp.
    ''' </summary>
    Private Sub E4ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E4ToolStripMenuItem.Click
        Flash1.Movie = """"
        ' These raises are repeated on every switch. Each Flash handler's BringToFront moves
        ' Flash1 above all of these controls, so the player and its controls must be put back over
        ' it.
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        Label2.Text = "E4 : : EXTRA"
        wmp.URL = "http://media.example/extra/xtras/E4.asx"
    End Sub

    ''' <summary>
    ''' The two BBC handlers share everything except their label and playlist file.
    ''' </summary>
    Private Sub BBCONEToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BBCONEToolStripMenuItem.Click
        Flash1.Movie = """"
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        Label2.Text = "BBC ONE : : EXTRA"
        wmp.URL = "http://media.example/extra/xtras/BBCONE.asx"
    End Sub

    Private Sub BBCTWOToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BBCTWOToolStripMenuItem.Click
        Flash1.Movie = """"
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        Label2.Text = "BBC TWO : : EXTRA"
        wmp.URL = "http://media.example/extra/xtras/BBCTWO.asx"
    End Sub

    Private Sub FIVEToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FIVEToolStripMenuItem.Click
        Flash1.Movie = """"
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        Label2.Text = "FIVE : : EXTRA"
        wmp.URL = "http://media.example/extra/xtras/FIVE.asx"
    End Sub

    Private Sub ITV2ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ITV2ToolStripMenuItem.Click
        Flash1.Movie = """"
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        Label2.Text = "ITV 2 : : EXTRA"
        wmp.URL = "http://media.example/extra/xtras/ITV2.asx"
    End Sub

    ''' <summary>
    ''' Despite its generic name, this item belongs to the media player group, not the
    ''' documentaries. It clears Flash and plays an .asx playlist the same way FILM 4 does.
    ''' </summary>
    Private Sub ToolStripMenuItem46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem46.Click
        Flash1.Movie = """"
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        Label2.Text = "FRANCE 24 ENGLISH : : EXTRA"
        ' The playlist name is the label's channel name without spaces, so FRANCE 24 ENGLISH
        ' becomes FRANCE24ENGLISH.asx. BBC ONE, BBC TWO and ITV 2 follow the same rule.
        wmp.URL = "http://media.example/extra/xtras/FRANCE24ENGLISH.asx"
    End Sub

    ''' <summary>
    ''' Duplicates the EVVANO TV menu handler, so the label and channel URL must be kept identical
    ''' in both places.
    ''' </summary>
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        ' The media player handlers raise Button16 above wmp. Clicking it while a playlist is on
        ' screen stops that playlist and hands the screen to the Flash channel.
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "EVVANO TV : : SRB"
        Flash1.Movie = "http://cdn.livestream.com/grid/LSPlayer.swf?channel=examplechannel&autoPlay=true"
    End Sub

    ''' <summary>
    ''' From here on, the channel handlers share one player address and differ only in its channel
    ''' value and in the label. The label suffix gives the region, SRB or BIH, or EXTRA for the
    ''' rest.
    ''' </summary>
    Private Sub ToolStripMenuItem55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem55.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "IN 1TV : : SRB"
        ' The channel value in1tv selects the stream. autoPlay=true is passed so that playback is
        ' requested when the movie loads, and none of these handlers makes a separate play call.
        Flash1.Movie = "http://cdn.livestream.com/grid/LSPlayer.swf?channel=in1tv&autoPlay=true"
    End Sub

    Private Sub ToolStripMenuItem56_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem56.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "IN 2TV : : SRB"
        Flash1.Movie = "http://cdn.livestream.com/grid/LSPlayer.swf?channel=in2tv&autoPlay=true"
    End Sub

    Private Sub ToolStripMenuItem62_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem62.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "IN 3TV : : SRB"
        Flash1.Movie = "http://cdn.livestream.com/grid/LSPlayer.swf?channel=in3tv&autoPlay=true"
    End Sub

    Private Sub ToolStripMenuItem63_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem63.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "PRVA SRPSKA INTERNET TV : : SRB"
        Flash1.Movie = "http://cdn.livestream.com/grid/LSPlayer.swf?channel=prvasrpska&autoPlay=true"
    End Sub

    Private Sub ToolStripMenuItem64_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem64.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "STUDIO VILA : : SRB"
        Flash1.Movie = "http://cdn.livestream.com/grid/LSPlayer.swf?channel=studiovila&autoPlay=true"
    End Sub

    Private Sub ZELENATVSRBIJEToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZELENATVSRBIJEToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "ZELENA TV SRBIJE : : SRB"
        Flash1.Movie = "http://cdn.livestream.com/grid/LSPlayer.swf?channel=zelenatv&autoPlay=true"
    End Sub

    ''' <summary>
    ''' Although it sits among the regional channels, this label ends in : : EXTRA, like the other
    ''' streams that belong to no region.
    ''' </summary>
    Private Sub ToolStripMenuItem65_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem65.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "CBS NEWS : : EXTRA"
        Flash1.Movie = "http://cdn.livestream.com/grid/LSPlayer.swf?channel=cbsnews&autoPlay=true"
    End Sub

    Private Sub ToolStripMenuItem66_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem66.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "DAY TRADER ROCK STAR : : EXTRA"
        Flash1.Movie = "http://cdn.livestream.com/grid/LSPlayer.swf?channel=daytraderrockstar&autoPlay=true"
    End Sub

    Private Sub ToolStripMenuItem68_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem68.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "GRA TV : : EXTRA"
        Flash1.Movie = "http://cdn.livestream.com/grid/LSPlayer.swf?channel=gratv&autoPlay=true"
    End Sub

    Private Sub ToolStripMenuItem69_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem69.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "VAN GOGH TV : : SRB"
        Flash1.Movie = "http://cdn.livestream.com/grid/LSPlayer.swf?channel=vangogh&autoPlay=true"
    End Sub

    ''' <summary>
    ''' The last two handlers serve BIH stations through the same player address. Only the channel
    ''' value and the label differ.
    ''' </summary>
    Private Sub ToolStripMenuItem71_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem71.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "POSAVINA TV : : BIH"
        Flash1.Movie = "http://cdn.livestream.com/grid/LSPlayer.swf?channel=posavskatv&autoPlay=true"
    End Sub

    Private Sub ToolStripMenuItem72_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem72.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "TV MODRIČA : : BIH"
        ' Unlike the other channel values, this one is written in mixed case, and it is passed
        ' exactly as shown.
        Flash1.Movie = "http://cdn.livestream.com/grid/LSPlayer.swf?channel=tvMD&autoPlay=true"
    End Sub

End Class
