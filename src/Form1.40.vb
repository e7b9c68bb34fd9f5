Imports AxWMPLib

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Adds the web mark comment to downloaded HTML so the WebBrowser control treats the saved
    ''' local page under Internet zone rules rather than local machine rules. The trimmed text is
    ''' used only when a doctype with a closing '&gt;' is found. In every other case the untrimmed
    ''' input is kept. A null html throws at TrimStart, and an empty string returns the mark
    ''' followed by a newline.
    ''' </summary>
    Private Shared Function MarkAsInternetZone(ByVal html As String) As String
        ' The number in parentheses is the length of the URL after it. "about:internet" is 14
        ' characters, written zero-padded to four digits as the mark's format requires.
        Const mark As String = "<!-- saved from url=(0014)about:internet -->"
        ' Leading whitespace is dropped only for the doctype test. A page that starts with spaces
        ' or a blank line before its doctype still gets the mark after the doctype.
        Dim text = html.TrimStart()
        ' The doctype has to stay first in the file, because content before it can push the
        ' browser into a different rendering mode. So the mark goes right after it rather than at
        ' the top. The test ignores case, so "<!doctype html>" matches too.
        If text.StartsWith("<!DOCTYPE", StringComparison.OrdinalIgnoreCase) Then
            ' The first '>' in the trimmed text ends the doctype. For "<!DOCTYPE html><html>" it
            ' is at index 14.
            Dim endOfDoctype = text.IndexOf(">"c)
            If endOfDoctype >= 0 Then
                ' Continuing the example, Substring(0, 15) gives "<!DOCTYPE html>". A newline, the
                ' mark and another newline follow, then "<html>" and everything after it.
                Return text.Substring(0, endOfDoctype + 1) & Environment.NewLine & mark & Environment.NewLine & text.Substring(endOfDoctype + 1)
            End If
        End If
        ' Reached when there is no doctype, or the doctype never closes with '>'. The mark then
        ' leads the original string, including any whitespace that TrimStart removed for the test
        ' above.
        Return mark & Environment.NewLine & html
    End Function

#Region "SHORT CUT AND MATIC NEWS"
    ''' <summary>
    ''' Each handler in this region follows one pattern. It stops the Windows Media Player control,
    ''' raises the Flash control, sets the caption in Label2, then assigns the stream address to
    ''' Movie, which makes the Flash control load it. Unlike the page-based handlers further down,
    ''' these leave any open Form4 window as it is.
    ''' </summary>
    Private Sub HEROINTHENEXTGENERATIONToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HEROINTHENEXTGENERATIONToolStripMenuItem.Click
        ' Stopping first keeps the media player's audio from running under the new Flash stream.
        Me.wmp.Ctlcontrols.stop()
        ' BringToFront only changes z-order within the parent container. The media player control
        ' stays loaded behind the Flash control, which becomes the visible player.
        Me.Flash1.BringToFront()

        ' Captions take the form "NAME : : TAG". The part after " : : " names the group, here
        ' VIDEO.
        Me.Label2.Text = ("HEROIN - NEXT GENERATION : : VIDEO")
        ' The address goes to Movie unchanged, so every option the player needs must be written
        ' into this one string.
        Me.Flash1.Movie = "http://www.youtube.com/v/lbfKzDYzDJw&feature=player_embedded&version=3"
    End Sub

    Private Sub GENCIDEWORSETHANWARToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GENCIDEWORSETHANWARToolStripMenuItem.Click
        Me.wmp.Ctlcontrols.stop()
        Me.Flash1.BringToFront()

        Me.Label2.Text = ("GENOCIDE - WORSE THAN WAR : : VIDEO")
        ' Same steps as the handler above, with a different caption and video address.
        Me.Flash1.Movie = "http://www.youtube.com/v/w7cZuhqSzzc&feature=player_embedded&version=3"
    End Sub

    Private Sub NASAHDToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NASAHDToolStripMenuItem.Click
        Me.wmp.Ctlcontrols.stop()
        Me.Flash1.BringToFront()

        Me.Label2.Text = ("NASA HD : : EXTRA")
        ' Live channels pass the channel name and autoPlay=true in the query string. Playback
        ' starts once Movie is set, with no further call.
        Me.Flash1.Movie = "http://cdn.livestream.com/chromelessPlayer/v20/playerapi.swf?channel=nasatvhd&autoPlay=true"
    End Sub

    Private Sub NTV101ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NTV101ToolStripMenuItem.Click
        Me.wmp.Ctlcontrols.stop()
        Me.Flash1.BringToFront()

        Me.Label2.Text = ("NTV 101 : : BIH")
        ' This handler and the next use the same player path and differ only in the channel
        ' parameter.
        Me.Flash1.Movie = "http://cdn.livestream.com/grid/LSPlayer.swf?channel=ntv101&autoPlay=true"
    End Sub

    Private Sub TVKEMIXToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TVKEMIXToolStripMenuItem.Click
        Me.wmp.Ctlcontrols.stop()
        Me.Flash1.BringToFront()

        Me.Label2.Text = ("TV KEMIX : : BIH")
        Me.Flash1.Movie = "http://cdn.livestream.com/grid/LSPlayer.swf?channel=studiokemix&autoPlay=true"
    End Sub

    Private Sub HRT1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HRT1ToolStripMenuItem.Click
        Me.wmp.Ctlcontrols.stop()
        Me.Flash1.BringToFront()

        Me.Label2.Text = ("HRT 1 : : CRO")
        ' This address carries the whole player setup in its query string, including the stream
        ' server, the skin and repeat behaviour. Changing any one setting means editing this
        ' single string.
        Me.Flash1.Movie = "http://embeddedplayer.visionip.tv/data/swf/l-player.swf?file=b2b-hrt_1-live-25f-4x3_3&fontcolor=ffffff&lightcolor=cc9900&screencolor&000000&type=rtmp&bufferlength=2&skin=http://embeddedplayer.visionip.tv/data/swf/beelden.zip&streamer=rtmp://hrt.fms.visionip.tv/live/&autostart=true&repeat=always&viral.onpause=false&image="

    End Sub

    Private Sub RTVATLASToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RTVATLASToolStripMenuItem.Click
        Me.wmp.Ctlcontrols.stop()
        Me.Flash1.BringToFront()

        Me.Label2.Text = ("RTV ATLAS : : MNE")
        ' This player gets the stream server through its file parameter and the stream choice
        ' through id.
        Me.Flash1.Movie = "http://rtvatlas.tv/Common/Swf/mediaplayer.swf?autostart=true&file=rtmp://tvstream.rtvatlas.tv/live/&id=448k"
    End Sub

    Private Sub VITELToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VITELToolStripMenuItem.Click
        Me.wmp.Ctlcontrols.stop()
        Me.Flash1.BringToFront()

        Me.Label2.Text = ("VITEL : : SLO")
        ' Autoplay is requested as autoplay=true in lower case, unlike the autoPlay spelling in
        ' the livestream-style addresses above.
        Me.Flash1.Movie = "http://www.wpntv.com/common/bkdplayer/WPNMediaPlayer.swf?rev=1.0.1&station=internetna&liveid=slonet17&mode=wpntv&autoplay=true"
    End Sub

#End Region

#Region "NEW CHANNELS"

    ''' <summary>
    ''' Channels in this region use the same stop, raise, caption and Movie steps as the region
    ''' above. Only the caption and the address differ.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click

        Me.wmp.Ctlcontrols.stop()
        Me.Flash1.BringToFront()


        Me.Label2.Text = ("NTV NIS : : SRB")
        ' This player receives the stream file name and the server as separate file and streamer
        ' parameters.
        Me.Flash1.Movie = "http://www.ntv-nis.info/cms/modules/mod_jwmedia/player.swf?autostart=true&file=livestream.flv&streamer=rtmp://92.60.231.48/live"


    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        Me.wmp.Ctlcontrols.stop()
        Me.Flash1.BringToFront()

        Me.Label2.Text = ("ROCK AND ROLL TV : : SRB")
        ' Captions in this region end with a country tag after " : : ".
        Me.Flash1.Movie = "http://cdn.livestream.com/grid/LSPlayer.swf?channel=tvrockandroll&autoPlay=true"
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click

        Me.wmp.Ctlcontrols.stop()
        Me.Flash1.BringToFront()

        Me.Label2.Text = ("SREMSKA TV : : SRB")
        ' Same player path as the handler above; only the channel parameter changes.
        Me.Flash1.Movie = "http://cdn.livestream.com/grid/LSPlayer.swf?channel=sremskatv&autoPlay=true"
    End Sub

#End Region

#Region "NEW PRIVATE CHANNELS"

    ''' <summary>
    ''' From here on, channels play in Form4's browser instead of the Flash control. Each handler
    ''' closes Form4, stops the media player, resets Label2 and overwrites the Flash movie. It then
    ''' shows Form4, downloads the channel page, marks it, saves it to TempPage and navigates there.
    ''' Form4 and TempPage are shared by all these handlers, so the last click wins.
    ''' </summary>
    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click
        ' With the default form instance, Close disposes an open Form4. The next reference to
        ' Form4 below then yields a new instance, so each channel opens in a fresh window instead
        ' of reusing the old browser state.
        Form4.Close()
        Me.wmp.Ctlcontrols.stop()
        ' Label2 goes back to the player title because the channel name now appears in Form4's
        ' title bar.
        Me.Label2.Text = ("EVVANO PLAYER V1.5")
        ' Replaces the Flash movie path with a one-character string, so a stream chosen through
        ' the handlers above is no longer the assigned movie while Form4 plays.
        Me.Flash1.Movie = ChrW(34)


        ' Form4 is shown before the download. The handler then waits for DownloadPage's return
        ' value before it can write the file.
        Form4.Show()
        Form4.Text = ("B92 INFO : : SRB")
        ' DownloadPage's string result passes through MarkAsInternetZone before it is saved, so
        ' the saved copy carries the web mark near its top.
        Dim u = MarkAsInternetZone(DownloadPage("http://channel-pages.example/rs/jtv/B92_INFO_SRB.html?attredirects=0&d=1"))
        ' Passing False for append replaces all of TempPage's content, so the previous channel's
        ' page never mixes with this one.
        My.Computer.FileSystem.WriteAllText(TempPage, u, False)
        ' Navigate must come after the write. Called earlier, it would load whatever file was left
        ' at TempPage by the previous click.
        Form4.WebBrowser1.Navigate(TempPage)
    End Sub

    Private Sub ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem6.Click
        Form4.Close()
        Me.wmp.Ctlcontrols.stop()
        Me.Label2.Text = ("EVVANO PLAYER V1.5")
        Me.Flash1.Movie = ChrW(34)


        Form4.Show()
        ' Same sequence as the handler above; only the window title and page address change.
        Form4.Text = ("KANAL 3 : : BIH")
        ' Page addresses are grouped by a country path segment, such as /ba/ here and /rs/ above,
        ' matching the tag at the end of the window title.
        Dim u = MarkAsInternetZone(DownloadPage("http://channel-pages.example/ba/jtv/KANAL_3_BIH.html?attredirects=0&d=1"))
        My.Computer.FileSystem.WriteAllText(TempPage, u, False)
        Form4.WebBrowser1.Navigate(TempPage)
    End Sub

    Private Sub ToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem7.Click
        Form4.Close()
        Me.wmp.Ctlcontrols.stop()
        Me.Label2.Text = ("EVVANO PLAYER V1.5")
        Me.Flash1.Movie = ChrW(34)


        Form4.Show()
        Form4.Text = ("RTV TK : : BIH")
        ' Also under /ba/, matching the BIH tag in the title.
        Dim u = MarkAsInternetZone(DownloadPage("http://channel-pages.example/ba/jtv/RTV_TK_BIH.html?attredirects=0&d=1"))
        My.Computer.FileSystem.WriteAllText(TempPage, u, False)
        Form4.WebBrowser1.Navigate(TempPage)
    End Sub

    Private Sub ToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem8.Click
        Form4.Close()
        Me.wmp.Ctlcontrols.stop()
        Me.Label2.Text = ("EVVANO PLAYER V1.5")
        Me.Flash1.Movie = ChrW(34)


        Form4.Show()
        Form4.Text = ("TV SLOBOMIR : : BIH")
        ' The page file name repeats the title words joined by underscores, plus the country tag.
        Dim u = MarkAsInternetZone(DownloadPage("http://channel-pages.example/ba/jtv/TV_SLOBOMIR_BIH.html?attredirects=0&d=1"))
        My.Computer.FileSystem.WriteAllText(TempPage, u, False)
        Form4.WebBrowser1.Navigate(TempPage)
    End Sub

    Private Sub ToolStripMenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem9.Click

        Form4.Close()
        Me.wmp.Ctlcontrols.stop()
        Me.Label2.Text = ("EVVANO PLAYER V1.5")
        Me.Flash1.Movie = ChrW(34)


        Form4.Show()
        Form4.Text = ("RTV SLON : : BIH")
        ' The window title reads RTV SLON while the page file is TV_SLON_BIH. Only the address
        ' decides what loads.
        Dim u = MarkAsInternetZone(DownloadPage("http://channel-pages.example/ba/jtv/TV_SLON_BIH.html?attredirects=0&d=1"))
        My.Computer.FileSystem.WriteAllText(TempPage, u, False)
        Form4.WebBrowser1.Navigate(TempPage)
    End Sub

    Private Sub ToolStripMenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem10.Click

        Form4.Close()
        Me.wmp.Ctlcontrols.stop()
        Me.Label2.Text = ("EVVANO PLAYER V1.5")
        Me.Flash1.Movie = ChrW(34)


        Form4.Show()
        Form4.Text = ("NTV MONTENA : : MNE")
        ' The /me/ path segment pairs with the MNE tag in the title.
        Dim u = MarkAsInternetZone(DownloadPage("http://channel-pages.example/me/jtv/NTV_MONTENA_MNE.html?attredirects=0&d=1"))
        My.Computer.FileSystem.WriteAllText(TempPage, u, False)
        Form4.WebBrowser1.Navigate(TempPage)
    End Sub

    Private Sub ToolStripMenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem11.Click
        Form4.Close()
        Me.wmp.Ctlcontrols.stop()
        Me.Label2.Text = ("EVVANO PLAYER V1.5")
        Me.Flash1.Movie = ChrW(34)


        Form4.Show()
        Form4.Text = ("F KANAL : : SRB")
        ' Back under /rs/ for the SRB tag. The remaining handlers in this region all use that
        ' segment.
        Dim u = MarkAsInternetZone(DownloadPage("http://channel-pages.example/rs/jtv/F_KANAL_SRB.html?attredirects=0&d=1"))
        My.Computer.FileSystem.WriteAllText(TempPage, u, False)
        Form4.WebBrowser1.Navigate(TempPage)
    End Sub

    Private Sub ToolStripMenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem12.Click
        Form4.Close()
        Me.wmp.Ctlcontrols.stop()
        Me.Label2.Text = ("EVVANO PLAYER V1.5")
        Me.Flash1.Movie = ChrW(34)


        Form4.Show()
        Form4.Text = ("KANAL 022 : : SRB")
        ' Only the title and the file name change from the handler above.
        Dim u = MarkAsInternetZone(DownloadPage("http://channel-pages.example/rs/jtv/KANAL_022_SRB.html?attredirects=0&d=1"))
        My.Computer.FileSystem.WriteAllText(TempPage, u, False)
        Form4.WebBrowser1.Navigate(TempPage)
    End Sub

    Private Sub ToolStripMenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem13.Click

        Form4.Close()
        Me.wmp.Ctlcontrols.stop()
        Me.Label2.Text = ("EVVANO PLAYER V1.5")
        Me.Flash1.Movie = ChrW(34)


        Form4.Show()
        Form4.Text = ("KTV ZRENJANIN : : SRB")
        Dim u = MarkAsInternetZone(DownloadPage("http://channel-pages.example/rs/jtv/KTV_ZRENJANIN_SRB.html?attredirects=0&d=1"))
        My.Computer.FileSystem.WriteAllText(TempPage, u, False)
        Form4.WebBrowser1.Navigate(TempPage)
    End Sub

    Private Sub ToolStripMenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem14.Click

        Form4.Close()
        Me.wmp.Ctlcontrols.stop()
        Me.Label2.Text = ("EVVANO PLAYER V1.5")
        Me.Flash1.Movie = ChrW(34)


        Form4.Show()
        Form4.Text = ("RTV NP : : SRB")
        ' The file name RTVNP_SRB has no underscore between RTV and NP, unlike the spacing in the
        ' window title.
        Dim u = MarkAsInternetZone(DownloadPage("http://channel-pages.example/rs/jtv/RTVNP_SRB.html?attredirects=0&d=1"))
        My.Computer.FileSystem.WriteAllText(TempPage, u, False)
        Form4.WebBrowser1.Navigate(TempPage)
    End Sub

    Private Sub ToolStripMenuItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem15.Click

        Form4.Close()
        Me.wmp.Ctlcontrols.stop()
        Me.Label2.Text = ("EVVANO PLAYER V1.5")
        Me.Flash1.Movie = ChrW(34)


        Form4.Show()
        Form4.Text = ("RTV OK : : SRB")
        Dim u = MarkAsInternetZone(DownloadPage("http://channel-pages.example/rs/jtv/RTV_OK_SRB.html?attredirects=0&d=1"))
        My.Computer.FileSystem.WriteAllText(TempPage, u, False)
        Form4.WebBrowser1.Navigate(TempPage)
    End Sub

    Private Sub ToolStripMenuItem16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem16.Click
        Form4.Close()
        Me.wmp.Ctlcontrols.stop()
        Me.Label2.Text = ("EVVANO PLAYER V1.5")
        Me.Flash1.Movie = ChrW(34)


        Form4.Show()
        Form4.Text = ("RTV SUNCE : : SRB")
        ' The file name adds the town, ARANDJELOVAC, which the window title leaves out.
        Dim u = MarkAsInternetZone(DownloadPage("http://channel-pages.example/rs/jtv/RTV_SUNCE_ARANDJELOVAC_SRB.html?attredirects=0&d=1"))
        My.Computer.FileSystem.WriteAllText(TempPage, u, False)
        Form4.WebBrowser1.Navigate(TempPage)
    End Sub

    Private Sub ToolStripMenuItem17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem17.Click

        Form4.Close()
        Me.wmp.Ctlcontrols.stop()
        Me.Label2.Text = ("EVVANO PLAYER V1.5")
        Me.Flash1.Movie = ChrW(34)


        Form4.Show()
        Form4.Text = ("TIMOCKA TV : : SRB")
        Dim u = MarkAsInternetZone(DownloadPage("http://channel-pages.example/rs/jtv/TIMOCKA_TV_SRB.html?attredirects=0&d=1"))
        My.Computer.FileSystem.WriteAllText(TempPage, u, False)
        Form4.WebBrowser1.Navigate(TempPage)
    End Sub

    Private Sub ToolStripMenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem18.Click
        Form4.Close()
        Me.wmp.Ctlcontrols.stop()
        Me.Label2.Text = ("EVVANO PLAYER V1.5")
        Me.Flash1.Movie = ChrW(34)


        Form4.Show()
        Form4.Text = ("TV APOLO : : SRB")
        ' Same sequence; the title text and the file name match word for word.
        Dim u = MarkAsInternetZone(DownloadPage("http://channel-pages.example/rs/jtv/TV_APOLO_SRB.html?attredirects=0&d=1"))
        My.Computer.FileSystem.WriteAllText(TempPage, u, False)
        Form4.WebBrowser1.Navigate(TempPage)
    End Sub

    Private Sub ToolStripMenuItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem19.Click
        Form4.Close()
        Me.wmp.Ctlcontrols.stop()
        Me.Label2.Text = ("EVVANO PLAYER V1.5")
        Me.Flash1.Movie = ChrW(34)


        Form4.Show()
        Form4.Text = ("TV AS : : SRB")
        Dim u = MarkAsInternetZone(DownloadPage("http://channel-pages.example/rs/jtv/TV_AS_SRB.html?attredirects=0&d=1"))
        My.Computer.FileSystem.WriteAllText(TempPage, u, False)
        Form4.WebBrowser1.Navigate(TempPage)
    End Sub

    Private Sub ToolStripMenuItem20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem20.Click
        Form4.Close()
        Me.wmp.Ctlcontrols.stop()
        Me.Label2.Text = ("EVVANO PLAYER V1.5")
        Me.Flash1.Movie = ChrW(34)


        Form4.Show()
        Form4.Text = ("TV FOLK DISK : : SRB")
        Dim u = MarkAsInternetZone(DownloadPage("http://channel-pages.example/rs/jtv/TV_FOLK_DISK_SRB.html?attredirects=0&d=1"))
        My.Computer.FileSystem.WriteAllText(TempPage, u, False)
        Form4.WebBrowser1.Navigate(TempPage)
    End Sub

    Private Sub ToolStripMenuItem21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem21.Click
        Form4.Close()
        Me.wmp.Ctlcontrols.stop()
        Me.Label2.Text = ("EVVANO PLAYER V1.5")
        Me.Flash1.Movie = ChrW(34)


        Form4.Show()
        Form4.Text = ("TV KLADOVO : : SRB")
        Dim u = MarkAsInternetZone(DownloadPage("http://channel-pages.example/rs/jtv/TV_KLADOVO_SRB.html?attredirects=0&d=1"))
        My.Computer.FileSystem.WriteAllText(TempPage, u, False)
        Form4.WebBrowser1.Navigate(TempPage)
    End Sub

    Private Sub ToolStripMenuItem22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem22.Click
        Form4.Close()
        Me.wmp.Ctlcontrols.stop()
        Me.Label2.Text = ("EVVANO PLAYER V1.5")
        Me.Flash1.Movie = ChrW(34)


        Form4.Show()
        Form4.Text = ("TV PROTOKOL K-1 : : SRB")
        ' The hyphen in K-1 appears in both the title and the page file name.
        Dim u = MarkAsInternetZone(DownloadPage("http://channel-pages.example/rs/jtv/TV_PROTOKOL_K-1_SRB.html?attredirects=0&d=1"))
        My.Computer.FileSystem.WriteAllText(TempPage, u, False)
        Form4.WebBrowser1.Navigate(TempPage)
    End Sub

    Private Sub ToolStripMenuItem23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem23.Click
        Form4.Close()
        Me.wmp.Ctlcontrols.stop()
        Me.Label2.Text = ("EVVANO PLAYER V1.5")
        Me.Flash1.Movie = ChrW(34)


        Form4.Show()
        Form4.Text = ("TV RAMA : : SRB")
        Dim u = MarkAsInternetZone(DownloadPage("http://channel-pages.example/rs/jtv/TV_RAMA_SRB.html?attredirects=0&d=1"))
        My.Computer.FileSystem.WriteAllText(TempPage, u, False)
        Form4.WebBrowser1.Navigate(TempPage)
    End Sub

    Private Sub ToolStripMenuItem24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem24.Click
        Form4.Close()
        Me.wmp.Ctlcontrols.stop()
        Me.Label2.Text = ("EVVANO PLAYER V1.5")
        Me.Flash1.Movie = ChrW(34)


        Form4.Show()
        Form4.Text = ("TV SEZAM : : SRB")
        ' The file name also carries a town, BOR, which is absent from the title.
        Dim u = MarkAsInternetZone(DownloadPage("http://channel-pages.example/rs/jtv/TV_SEZAM_BOR_SRB.html?attredirects=0&d=1"))
        My.Computer.FileSystem.WriteAllText(TempPage, u, False)
        Form4.WebBrowser1.Navigate(TempPage)
    End Sub

    Private Sub ToolStripMenuItem25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem25.Click

        Form4.Close()
        Me.wmp.Ctlcontrols.stop()
        Me.Label2.Text = ("EVVANO PLAYER V1.5")
        Me.Flash1.Movie = ChrW(34)


        Form4.Show()
        Form4.Text = ("TV TUTIN : : SRB")
        Dim u = MarkAsInternetZone(DownloadPage("http://channel-pages.example/rs/jtv/TV_TUTIN_SRB.html?attredirects=0&d=1"))
        My.Computer.FileSystem.WriteAllText(TempPage, u, False)
        Form4.WebBrowser1.Navigate(TempPage)
    End Sub

    Private Sub ToolStripMenuItem26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem26.Click
        Form4.Close()
        Me.wmp.Ctlcontrols.stop()
        Me.Label2.Text = ("EVVANO PLAYER V1.5")
        Me.Flash1.Movie = ChrW(34)


        Form4.Show()
        Form4.Text = ("TV VLASOTINCE : : SRB")
        Dim u = MarkAsInternetZone(DownloadPage("http://channel-pages.example/rs/jtv/TV_VLASOTINCE_SRB.html?attredirects=0&d=1"))
        My.Computer.FileSystem.WriteAllText(TempPage, u, False)
        Form4.WebBrowser1.Navigate(TempPage)
    End Sub

    Private Sub ToolStripMenuItem27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem27.Click

        Form4.Close()
        Me.wmp.Ctlcontrols.stop()
        Me.Label2.Text = ("EVVANO PLAYER V1.5")
        Me.Flash1.Movie = ChrW(34)


        Form4.Show()
        Form4.Text = ("TV ZAVICAJ : : SRB")
        Dim u = MarkAsInternetZone(DownloadPage("http://channel-pages.example/rs/jtv/TV_ZAVICAJ_SRB.html?attredirects=0&d=1"))
        My.Computer.FileSystem.WriteAllText(TempPage, u, False)
        ' This is the last handler in the region. The extra channels below use the same sequence.
        Form4.WebBrowser1.Navigate(TempPage)
    End Sub

#End Region

#Region "NEW EXTRA CHANNEL"

    ''' <summary>
    ''' Handlers in this region repeat the Form4 sequence for pages under the /extra/ path. Their
    ''' window titles start with a group name, such as JTV NEWS, before the channel name.
    ''' </summary>
    Private Sub ALJAZEERAENGLISHToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ALJAZEERAENGLISHToolStripMenuItem.Click
        Form4.Close()
        Me.wmp.Ctlcontrols.stop()
        Me.Label2.Text = ("EVVANO PLAYER V1.5")
        Me.Flash1.Movie = ChrW(34)

        Form4.Show()
        Form4.Text = ("JTV NEWS - AL JAZEERA ENGLISH : : EXTRA")
        ' After Navigate the handler returns, and the saved page then loads in Form4's browser.
        Dim u = MarkAsInternetZone(DownloadPage("http://channel-pages.example/extra/jtv/AL_JAZEERA_ENGLISH.html?attredirects=0&d=1"))
        My.Computer.FileSystem.WriteAllText(TempPage, u, False)
        Form4.WebBrowser1.Navigate(TempPage)

    End Sub

    Private Sub CHANNEL1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHANNEL1ToolStripMenuItem.Click
        Form4.Close()
        Me.wmp.Ctlcontrols.stop()
        Me.Label2.Text = ("EVVANO PLAYER V1.5")
        Me.Flash1.Movie = ChrW(34)

        Form4.Show()
        Form4.Text = ("JTV CARTOONS - CHANNEL 1 : : EXTRA")
        ' The title says CHANNEL 1 while the page file is ALL_CARTOONS. The menu item alone
        ' decides which page is fetched.
        Dim u = MarkAsInternetZone(DownloadPage("http://channel-pages.example/extra/jtv/ALL_CARTOONS.html?attredirects=0&d=1"))
        My.Computer.FileSystem.WriteAllText(TempPage, u, False)
        Form4.WebBrowser1.Navigate(TempPage)

    End Sub

    Private Sub CHANNEL2ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHANNEL2ToolStripMenuItem.Click
        Form4.Close()
        Me.wmp.Ctlcontrols.stop()
        Me.Label2.Text = ("EVVANO PLAYER V1.5")
        Me.Flash1.Movie = ChrW(34)

        Form4.Show()
        Form4.Text = ("JTV CARTOONS - CHANNEL 2 : : EXTRA")
        ' Same steps as the handler above; the title numbering follows the menu and not the page
        ' file name.
        Dim u = MarkAsInternetZone(DownloadPage("http://channel-pages.example/extra/jtv/ANIME_LOUNGE_USA.html?attredirects=0&d=1"))
        My.Computer.FileSystem.WriteAllText(TempPage, u, False)
        Form4.WebBrowser1.Navigate(TempPage)

    End Sub

    ''' <summary>
    ''' This handler's name ends in 1_Click because another menu item is already named
    ''' CHANNEL1ToolStripMenuItem. It handles the movies entry, not the cartoons one above.
    ''' </summary>
    Private Sub CHANNEL1ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHANNEL1ToolStripMenuItem1.Click
        Form4.Close()
        Me.wmp.Ctlcontrols.stop()
        Me.Label2.Text = ("EVVANO PLAYER V1.5")
        Me.Flash1.Movie = ChrW(34)

        Form4.Show()
        Form4.Text = ("JTV MOVIES - CHANNEL 1 : : EXTRA")
        ' The page file, BG_ZONA_BULGARIA, is not named after the title's MOVIES - CHANNEL 1.
        Dim u = MarkAsInternetZone(DownloadPage("http://channel-pages.example/extra/jtv/BG_ZONA_BULGARIA.html?attredirects=0&d=1"))
        My.Computer.FileSystem.WriteAllText(TempPage, u, False)
        Form4.WebBrowser1.Navigate(TempPage)

    End Sub

    Private Sub CHANNEL3ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHANNEL3ToolStripMenuItem.Click
        Form4.Close()
        Me.wmp.Ctlcontrols.stop()
        Me.Label2.Text = ("EVVANO PLAYER V1.5")
        Me.Flash1.Movie = ChrW(34)

        Form4.Show()
        Form4.Text = ("JTV CARTOONS - CHANNEL 3 : : EXTRA")
        ' Like the others, this handler overwrites TempPage, so only the most recently chosen
        ' channel's page is left on disk.
        Dim u = MarkAsInternetZone(DownloadPage("http://channel-pages.example/extra/jtv/BOOKUS_CHANNEL_USA_ANIME.html?attredirects=0&d=1"))
        My.Computer.FileSystem.WriteAllText(TempPage, u, False)
        Form4.WebBrowser1.Navigate(TempPage)

    End Sub

#End Region
End Class
