Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This is the template for every Flash item: stop wmp, raise Flash1, set the title, then load
    ''' the movie. BringToFront only changes z-order, so without the stop call a stream playing in
    ''' wmp keeps sounding behind the Flash video. The title is set before Movie so it already shows
    ''' while the SWF loads.
    ''' </summary>
    Private Sub THEMOSTDANGEROUSPLACEINTHEUNIVERSEToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles THEMOSTDANGEROUSPLACEINTHEUNIVERSEToolStripMenuItem.Click
        ' Stopping an idle or empty wmp has no effect, so this runs without checking the player's
        ' state.
        wmp.Ctlcontrols.stop()
        ' Flash1 goes above every sibling here, wmp included. The overlay controls Button4,
        ' Button16, Label2, TextBox1 and Button6 are not raised again afterwards, so wherever one
        ' of them overlaps Flash1 it is drawn behind the Flash video until a wmp handler raises it
        ' again.
        Flash1.BringToFront()
        ' Titles follow "NAME : : TAG", where TAG is the menu group (VIDEO, SRB, EXTRA, CRO) or,
        ' for films, the release year, e.g. "RANE : : 1998".
        Label2.Text = "THE MOST DANGEROUS PLACE IN THE UNIVERSE : : VIDEO"
        ' Assigning Movie makes the Flash control drop its current SWF and load this one, so
        ' Flash1 needs no separate stop call first. To change what an item plays, edit only this
        ' URL; the video is identified by the path segment after /v/.
        Flash1.Movie = "http://www.youtube.com/v/17zelUWP2yo&feature=player_embedded&version=3"

    End Sub

    ''' <summary>
    ''' Each Flash handler is self-contained and shares nothing with the others except the wmp,
    ''' Flash1 and Label2 controls. They can therefore run in any order, and the one clicked last
    ''' decides what Flash1 holds and what Label2 shows.
    ''' </summary>
    Private Sub BEYONDTHEBIGBANGToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles BEYONDTHEBIGBANGToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "BEYOND THE BIG BANG : : VIDEO"
        ' wmp is only stopped here, not cleared, so its URL still names the last stream it played.
        ' It simply sits stopped and covered by Flash1 until a wmp handler assigns a new URL.
        Flash1.Movie = "http://www.youtube.com/v/YIoKrL_8pt8&feature=player_embedded&version=3"
    End Sub

    Private Sub ALIENMOONSToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ALIENMOONSToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "ALIEN MOONS : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/N8hu6qRs4KA&feature=player_embedded&version=3"
    End Sub

    Private Sub ALIENGALAXIESToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ALIENGALAXIESToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "ALIEN GALAXIES : : VIDEO"
        ' Label2.Text is a plain overwrite. It replaces whatever the previous item, or the Form10
        ' handler, left there, so no earlier title needs clearing.
        Flash1.Movie = "http://www.youtube.com/v/kQWw4v_1wmg&feature=player_embedded&version=3"
    End Sub

    Private Sub ALIENPLANETSToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ALIENPLANETSToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "ALIEN PLANETS : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/J8xq0ExOOQU&feature=player_embedded&version=3"
    End Sub

    Private Sub MYSTERIESOFTHEMOONToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles MYSTERIESOFTHEMOONToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "MYSTERIES OF THE MOON : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/47ZlrnQUNhM&feature=player_embedded&version=3"
    End Sub

    Private Sub CONSTELLATIONSToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CONSTELLATIONSToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "CONSTELLATIONS : : VIDEO"
        ' The steps and their order are the same as in the handlers above, so a change to the
        ' shared pattern has to be made in every one of these handlers separately.
        Flash1.Movie = "http://www.youtube.com/v/QUPjHRFmCEQ&feature=player_embedded&version=3"
    End Sub

    Private Sub UNEXPLAINEDMYSTERIESToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles UNEXPLAINEDMYSTERIESToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "UNEXPLAINED MYSTERIES : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/tHJK77t_C-Q&feature=player_embedded&version=3"
    End Sub

    Private Sub NEBULASToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles NEBULASToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "NEBULAS : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/NDY8BLIW2Bk&feature=player_embedded&version=3"
    End Sub

    Private Sub GRAVITYToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles GRAVITYToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "GRAVITY : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/YOcQn3EoQbg&feature=player_embedded&version=3"
    End Sub

    Private Sub PARALLELUNIVERSESToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PARALLELUNIVERSESToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "PARALLEL UNIVERSES : : VIDEO"
        ' This is the last handler in the section whose name spells out its title. The Handles
        ' clause, not the method name, binds it to its menu item, so the two could drift apart
        ' without any error.
        Flash1.Movie = "http://www.youtube.com/v/lHhH9_wH5d0&feature=player_embedded&version=3"
    End Sub

    ''' <summary>
    ''' From here on some handlers have numbered names rather than titles. The Label2 text is the
    ''' only place that says what each one plays, so keep it matched to the URL when editing.
    ''' </summary>
    Private Sub ToolStripMenuItem113_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem113.Click
        ' The numbered handlers keep exactly the same four steps. Only the label text and the URL
        ' tell them apart.
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "STRANGEST THINGS : : VIDEO"
        ' Keep the " : : VIDEO" suffix when adding items here, so the title bar reads the same way
        ' across the documentary group.
        Flash1.Movie = "http://www.youtube.com/v/Eci6_5XCF7Q&feature=player_embedded&version=3"
    End Sub

    Private Sub ToolStripMenuItem114_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem114.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "EDGE OF SPACE : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/fWqh9WBJT18&feature=player_embedded&version=3"
    End Sub

    Private Sub ToolStripMenuItem115_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem115.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "SUPERNOVAS : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/6yFppv8-Ues&feature=player_embedded&version=3"
    End Sub

    Private Sub ToolStripMenuItem116_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem116.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "LIGHT SPEED : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/K3uTwni_INQ&feature=player_embedded&version=3"
    End Sub

    Private Sub ToolStripMenuItem117_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem117.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "DEATH STARS : : VIDEO"
        ' As elsewhere, a second click on the same item runs the same four steps again and assigns
        ' the same Movie value a second time.
        Flash1.Movie = "http://www.youtube.com/v/TfupsfJHzHs&feature=player_embedded&version=3"
    End Sub

    Private Sub ToolStripMenuItem118_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem118.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "BIGGEST BLASTS : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/Y4i5p8Fn1Zs&feature=player_embedded&version=3"
    End Sub

    Private Sub ToolStripMenuItem119_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem119.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "THE HUNT FOR RINGED PLANETS : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/IG_-SS9v-fI&feature=player_embedded&version=3"
    End Sub

    Private Sub ToolStripMenuItem120_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem120.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "LIQUID UNIVERSE : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/7nfSJQQ6DpI&feature=player_embedded&version=3"
    End Sub

    Private Sub ToolStripMenuItem121_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem121.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "PULSARS AND QUASARS : : VIDEO"
        ' The order of these handlers in the source has no effect, because each is wired to its
        ' item only through its own Handles clause.
        Flash1.Movie = "http://www.youtube.com/v/FOfozgqMmO0&feature=player_embedded&version=3"
    End Sub

    Private Sub ToolStripMenuItem122_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem122.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "TIME TRAVEL : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/6-CGhkiP5QI&feature=player_embedded&version=3"
    End Sub

    Private Sub ToolStripMenuItem123_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem123.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "TOTAL ECLIPSE : : VIDEO"
        ' This is the last of the numbered documentary handlers. Its title still carries the VIDEO
        ' tag even though the handler name gives no hint of the group.
        Flash1.Movie = "http://www.youtube.com/v/7dIMvRswsJI&feature=player_embedded&version=3"
    End Sub


    ''' <summary>
    ''' This is a live channel through a hosted SWF player rather than a YouTube embed. It uses the
    ''' same four steps, and autoPlay=true in the query is what starts the stream without further
    ''' calls.
    ''' </summary>
    Private Sub ToolStripMenuItem124_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem124.Click
        ' A live stream needs wmp stopped just like a recorded video. Otherwise audio from a
        ' channel playing in wmp would mix with this stream.
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "EVVANO TV : : SRB"
        ' The channel query parameter names the stream that the hosted player opens. Pointing this
        ' item at another channel on the same player means changing only that value.
        Flash1.Movie = "http://cdn.livestream.com/grid/LSPlayer.swf?channel=evvano&autoPlay=true"
    End Sub

    ''' <summary>
    ''' Form6 is the VB default instance, so repeated clicks show the same window rather than new
    ''' copies. Show is modeless and returns at once, and nothing here stops either player, so
    ''' playback in this form carries on.
    ''' </summary>
    Private Sub FacebookToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles FacebookToolStripMenuItem.Click
        ' The item opens a window and changes nothing else. Label2, Flash1 and wmp keep their
        ' current state.
        Form6.Show()
    End Sub

    Private Sub YouTubeToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles YouTubeToolStripMenuItem.Click
        ' Form7 is also used through its default instance. If the user closed it earlier,
        ' accessing Form7 again makes a fresh instance, so Show always has a window to display.
        Form7.Show()
    End Sub

    Private Sub ToolStripMenuItem126_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem126.Click
        ' This handler follows the same modeless Show pattern with Form8. Whatever is playing in
        ' this form keeps playing.
        Form8.Show()
    End Sub

    Private Sub TVWEB360ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles TVWEB360ToolStripMenuItem.Click
        ' This handler follows the same pattern again with Form9. No player or title state is
        ' touched before the window opens.
        Form9.Show()
    End Sub

    ''' <summary>
    ''' Unlike the play handlers, this one raises neither player. It stops wmp, drops the Flash
    ''' content, and puts the program name in the title before opening Form10. Both players are left
    ''' idle, and whichever one was on top stays there.
    ''' </summary>
    Private Sub ToolStripMenuItem127_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem127.Click
        ' wmp is stopped first so that neither player is making sound by the time Form10 appears.
        ' Flash1 is emptied a few lines below.
        wmp.Ctlcontrols.stop()
        Label2.Text = "EVVANO PLAYER V1.5"
        ' Chr(34) is a single double-quote character, not a movie URL. Assigning it replaces
        ' whatever SWF was loaded, which is how Flash is silenced here and in the wmp handlers
        ' below.
        Flash1.Movie = Chr(34)
        ' This title has no " : : " separator, unlike the play items, because it shows the program
        ' name rather than a channel or video.
        Form10.Show()

    End Sub

    ''' <summary>
    ''' This is a live channel carried over RTMP. The stream address sits inside the SWF URL's
    ''' query, so switching the channel means editing this string, not the SWF.
    ''' </summary>
    Private Sub ToolStripMenuItem125_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem125.Click
        ' Apart from the URL, this channel uses the same steps as the YouTube items. The RTMP part
        ' is handled entirely inside the hosted SWF, not by this form.
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "RUSSIA TODAY : : EXTRA"
        ' In the query, streamer gives the RTMP server application and file gives the stream name
        ' on it. autostart=true starts playback at once, and stretching=exactfit asks the player
        ' to fill its area, which can distort the aspect ratio.
        Flash1.Movie = "http://rt.com/s/swf/player.swf?streamer=rtmp://fms5.visionip.tv/live&file=RT_3.flv&autostart=true&stretching=exactfit"
    End Sub

    Private Sub ToolStripMenuItem128_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem128.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "RUSSIA TODAY AMERICA : : EXTRA"
        ' This uses a different hosting SWF but the same streamer/file split as the item above.
        ' Here file has no extension, and type=video tells the player what kind of media to
        ' expect.
        Flash1.Movie = "http://wwitv.com/tv_channels/player22.swf?streamer=rtmp://rt.fms.visionip.tv/live&file=RT_US_2&type=video&autostart=true&stretching=exactfit"
    End Sub

    Private Sub ToolStripMenuItem67_Click_1(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem67.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "1 MUSIC CHANNEL : : EXTRA"
        ' This uses the same hosted-player form as the EVVANO TV item. Only the channel value
        ' differs, so this channel and that one share the same autoPlay behaviour.
        Flash1.Movie = "http://cdn.livestream.com/grid/LSPlayer.swf?channel=1_music_channel&autoPlay=true"

    End Sub

    Private Sub ToolStripMenuItem54_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem54.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "TSR INFO : : EXTRA"
        ' This player takes the whole RTMP address in one src parameter, port included, instead of
        ' a streamer/file pair. The colour parameters are hex RGB values, black for the theme and
        ' frame and white for the font.
        Flash1.Movie = "http://wwitv.com/tv_channels/player9.swf?src=rtmp://cp52697.live.edgefcs.net:443/live/CHTSR_4_2@3444&mode=overlay&scaleMode=stretch&themeColor=000000&frameColor=000000&fontColor=FFFFFF&autostart=true&stretching=exactfit"

    End Sub

    Private Sub ToolStripMenuItem129_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem129.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "ROMA UNO : : EXTRA"
        ' The query begins with "?&", which puts an empty first parameter ahead of width.
        ' provider=rtmp selects streaming, and streamer with file form the stream address as in
        ' the items above.
        Flash1.Movie = "http://www.romauno.tv/player/player.swf?&width=315&height=256&file=livetv.sdp&provider=rtmp&streamer=rtmp://95.110.204.109:1935/romauno&image=/images/live/romaunodiretta04.jpg&autostart=true&controlbar=over&stretching=uniform"

    End Sub

    Private Sub ToolStripMenuItem130_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem130.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "SKY POKER : : EXTRA"
        ' Here the colon in the src value is percent-encoded as %3A. The player decodes it back
        ' into the plain RTMP address before connecting.
        Flash1.Movie = "http://wwitv.com/tv_channels/player9.swf?src=rtmp%3A//cp67698.live.edgefcs.net/live/SkyPoker_500k@9124&stretching=exactfit&autostart=true"

    End Sub

    Private Sub ToolStripMenuItem131_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem131.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "JABUKA TV : : CRO"
        ' This uses the same player22 SWF and parameter layout as the second Russia Today item.
        ' Only the streamer and file values change, so the CRO tag in Label2 is the only group
        ' marker.
        Flash1.Movie = "http://wwitv.com/tv_channels/player22.swf?streamer=rtmp://stream.otv.hr/live&file=live1.flv&type=video&autostart=true&stretching=exactfit"

    End Sub

    ''' <summary>
    ''' This is the template for the wmp items and mirrors the Flash ones. Flash1 is silenced first,
    ''' wmp is raised, then the overlay controls are raised again. wmp.BringToFront puts it above
    ''' every sibling, so any control raised before it, or not at all, ends up hidden behind the
    ''' video.
    ''' </summary>
    Private Sub ToolStripMenuItem132_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem132.Click
        ' Flash1 is emptied before wmp is raised. Because of that order, the Flash control is
        ' silent by the time the wmp stream starts.
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        ' The order among these five matters only where they overlap one another. The rule that
        ' must hold is that all of them come after wmp.
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        ' The title is set after Label2 has been raised, so it is already above the video when the
        ' text changes.
        Label2.Text = "BBC THREE : : EXTRA"
        ' The .asx file is a Windows Media playlist that points wmp at the actual stream.
        ' Assigning URL replaces the current media, and with the player's default autoStart
        ' setting playback begins without a play call.
        wmp.URL = "http://tvplayer.example/extra/xtras/BBCTHREE.asx"

    End Sub

    ''' <summary>
    ''' This is identical to the BBC THREE handler except for the title and the playlist file. Any
    ''' new wmp channel copies all nine lines.
    ''' </summary>
    Private Sub ToolStripMenuItem133_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem133.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        Label2.Text = "ITV 1 : : EXTRA"
        ' Only the .asx name changes between these wmp items. They share the same path prefix on
        ' the playlist host.
        wmp.URL = "http://tvplayer.example/extra/xtras/ITV1.asx"

    End Sub

    Private Sub ToolStripMenuItem134_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem134.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        Label2.Text = "CHANNEL 4 : : EXTRA"
        ' Assigning a new URL while another stream plays replaces it directly. That is why the wmp
        ' handlers never call stop first.
        wmp.URL = "http://tvplayer.example/extra/xtras/CHANNEL4.asx"

    End Sub

    Private Sub ToolStripMenuItem135_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem135.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        Label2.Text = "THE VAULT : : EXTRA"
        ' This is the last of the wmp items. After it runs, Flash1 is empty and wmp is on top with
        ' the overlay controls above it.
        wmp.URL = "http://tvplayer.example/extra/xtras/THEVAULT.asx"

    End Sub


    ''' <summary>
    ''' Dialog12 opens with Show, not ShowDialog, so it is modeless. This form stays usable and the
    ''' current video keeps playing while the dialog is open.
    ''' </summary>
    Private Sub ToolStripMenuItem136_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem136.Click
        ' Dialog12 is also used through its default instance, so repeated clicks bring up the same
        ' dialog rather than stacking copies.
        Dialog12.Show()

    End Sub

    ''' <summary>
    ''' This is the film section, using the same Flash pattern as the documentaries. Only the label
    ''' tag differs, carrying the release year instead of a group name.
    ''' </summary>
    Private Sub RANEToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles RANEToolStripMenuItem.Click
        ' The film handlers stop wmp and raise Flash1 in the same order as the documentaries, so
        ' switching from a wmp channel to a film silences the channel first.
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "RANE : : 1998"
        ' Here the tag after " : : " is a four-digit year. The search handler at the end relies on
        ' the same " : : " separator to cut the title out.
        Flash1.Movie = "http://www.youtube.com/v/uLwByba1e8s&feature=player_embedded&version=3"

    End Sub

    ''' <summary>
    ''' VB identifiers accept letters such as Đ, Č, Š and Ž, so these names keep them. The Handles
    ''' clause refers to the WithEvents field by name, so renaming one means renaming the other in
    ''' step.
    ''' </summary>
    Private Sub IDIMIDOĐIMI1983ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles IDIMIDOĐIMI1983ToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        ' The string literal keeps the comma and the letter Đ as they are. The source file has to
        ' be saved in an encoding that preserves such letters, or the title displays wrongly.
        Label2.Text = "IDI MI, DOĐI MI : : 1983"
        Flash1.Movie = "http://www.youtube.com/v/63w2GTXJ9vM&feature=player_embedded&version=3"

    End Sub

    Private Sub ČARLSTONZAOGNJENKU2008ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ČARLSTONZAOGNJENKU2008ToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        ' Č appears both in the identifier and in the title. Only the title text is visible to the
        ' user; the identifier just has to match the Handles clause.
        Label2.Text = "ČARLSTON ZA OGNJENKU : : 2008"
        Flash1.Movie = "http://www.youtube.com/v/wB5LUMiwcGM&feature=player_embedded&version=3"

    End Sub

    Private Sub MARŠAL2000ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles MARŠAL2000ToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "MARŠAL : : 2000"
        Flash1.Movie = "http://www.youtube.com/v/SMMorbqPOuM&feature=player_embedded&version=3"

    End Sub

    Private Sub NAFAKA2006ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles NAFAKA2006ToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "NAFAKA : : 2006"
        Flash1.Movie = "http://www.youtube.com/v/dLiWhlNkSHU&feature=player_embedded&version=3"

    End Sub

    Private Sub ZONAZAMFIROVA2002ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ZONAZAMFIROVA2002ToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "ZONA ZAMFIROVA : : 2002"
        Flash1.Movie = "http://www.youtube.com/v/WVwVXt4SVmo&feature=player_embedded&version=3"

    End Sub

    Private Sub ŠIŠANJE2010ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ŠIŠANJE2010ToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "ŠIŠANJE : : 2010"
        ' Š appears twice in the title. Label2 shows it as the same Unicode text stored in the
        ' literal.
        Flash1.Movie = "http://www.youtube.com/v/mD5ZyUdhYBA&feature=player_embedded&version=3"

    End Sub

    Private Sub SRPKINJA1991ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SRPKINJA1991ToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "SRPKINJA : : 1991"
        Flash1.Movie = "http://www.youtube.com/v/hcMRp1UPjd8&feature=player_embedded&version=3"

    End Sub

    Private Sub BOJNAKOSOVU1989ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles BOJNAKOSOVU1989ToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "BOJ NA KOSOVU : : 1989"
        Flash1.Movie = "http://www.youtube.com/v/H3SRtMA6QRM&feature=player_embedded&version=3"

    End Sub

    Private Sub SIVIKAMIONCRVENEBOJE2004ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SIVIKAMIONCRVENEBOJE2004ToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "SIVI KAMION CRVENE BOJE : : 2004"
        Flash1.Movie = "http://www.youtube.com/v/iJe38Q2qpFE&feature=player_embedded&version=3"

    End Sub

    Private Sub BRAĆAPOMATERI1988ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles BRAĆAPOMATERI1988ToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "BRAĆA PO MATERI : : 1988"
        Flash1.Movie = "http://www.youtube.com/v/s2GQzyLa5Ro&feature=player_embedded&version=3"

    End Sub

    Private Sub SVEJEZALJUDE2001ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SVEJEZALJUDE2001ToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        ' This follows the same film pattern: the year tag in the label is the only thing that
        ' marks it as a film rather than a documentary.
        Label2.Text = "SVE JE ZA LJUDE : : 2001"
        Flash1.Movie = "http://www.youtube.com/v/B3Dua0Dj6JE&feature=player_embedded&version=3"

    End Sub

    Private Sub UIMEOCAISINA1999ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles UIMEOCAISINA1999ToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "U IME OCA I SINA : : 1999"
        Flash1.Movie = "http://www.youtube.com/v/8579TR-_vxg&feature=player_embedded&version=3"

    End Sub

    Private Sub NOŽ1999ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles NOŽ1999ToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "NOŽ : : 1999"
        Flash1.Movie = "http://www.youtube.com/v/Jlyy-dgm_yE&feature=player_embedded&version=3"

    End Sub

    Private Sub SEKSPARTIJSKINEPRIJATELJBROJ11990ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SEKSPARTIJSKINEPRIJATELJBROJ11990ToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        ' The title itself contains " - ", which does not clash with the " : : " separator that
        ' divides name and year.
        Label2.Text = "SEKS - PARTIJSKI NEPRIJATELJ BROJ 1 : : 1990"
        Flash1.Movie = "http://www.youtube.com/v/cce5x6xFxDk&feature=player_embedded&version=3"

    End Sub

    Private Sub MAJSTORIMARGARITA1972ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles MAJSTORIMARGARITA1972ToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "MAJSTOR I MARGARITA : : 1972"
        Flash1.Movie = "http://www.youtube.com/v/1k7oJCy6iQ4&feature=player_embedded&version=3"

    End Sub

    Private Sub MRTAVLADAN2002ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles MRTAVLADAN2002ToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "MRTAV LADAN : : 2002"
        Flash1.Movie = "http://www.youtube.com/v/QcmD3-0TtRk&feature=player_embedded&version=3"

    End Sub

    Private Sub ČITULJAZAESKOBARA2008ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ČITULJAZAESKOBARA2008ToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "ČITULJA ZA ESKOBARA : : 2008"
        Flash1.Movie = "http://www.youtube.com/v/MTFNg8f6NJ4&feature=player_embedded&version=3"

    End Sub

    Private Sub ŽIKINAŽENIDBA1992ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ŽIKINAŽENIDBA1992ToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "ŽIKINA ŽENIDBA : : 1992"
        Flash1.Movie = "http://www.youtube.com/v/_SnBTDPB9BQ&feature=player_embedded&version=3"

    End Sub

    Private Sub ŽIKINADINASTIJA1985ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ŽIKINADINASTIJA1985ToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "ŽIKINA DINASTIJA : : 1985"
        Flash1.Movie = "http://www.youtube.com/v/uVwIIX7rXdo&feature=player_embedded&version=3"

    End Sub

    Private Sub DRUGAŽIKINADINASTIJA1986ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DRUGAŽIKINADINASTIJA1986ToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "DRUGA ŽIKINA DINASTIJA : : 1986"
        Flash1.Movie = "http://www.youtube.com/v/eYs22nX9xlM&feature=player_embedded&version=3"

    End Sub

    ''' <summary>
    ''' These are numbered handlers again. As above, the title in Label2 is the only record of which
    ''' film each item plays.
    ''' </summary>
    Private Sub ToolStripMenuItem138_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem138.Click
        ' These numbered film handlers are wired like the named ones. Their Handles clauses alone
        ' decide which menu item each one serves.
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "SULUDE GODINE : : 1988"
        Flash1.Movie = "http://www.youtube.com/v/odCKikSICyQ&feature=player_embedded&version=3"

    End Sub

    Private Sub ToolStripMenuItem139_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem139.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        ' The apostrophe sits inside a string literal, so VB reads it as text and not as the start
        ' of a comment.
        Label2.Text = "LJUBI, LJUBI, AL' GLAVU NE GUBI : : 1981"
        Flash1.Movie = "http://www.youtube.com/v/Gm2dFbtNejI&feature=player_embedded&version=3"

    End Sub

    Private Sub ToolStripMenuItem140_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem140.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "KAKAV DEDA TAKAV UNUK : : 1983"
        Flash1.Movie = "http://www.youtube.com/v/KmfFo8AwQqs&feature=player_embedded&version=3"

    End Sub

    Private Sub ToolStripMenuItem141_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem141.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "DOŠLO DOBA DA SE LJUBAV PROBA : : 1980"
        Flash1.Movie = "http://www.youtube.com/v/DWiWGAGjIHw&feature=player_embedded&version=3"

    End Sub


    Private Sub ToolStripMenuItem142_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem142.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "LUDE GODINE : : 1981"
        Flash1.Movie = "http://www.youtube.com/v/aJ5gNZgfZTE&feature=player_embedded&version=3"

    End Sub

    Private Sub ToolStripMenuItem143_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem143.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "MUNJE : : 2001"
        Flash1.Movie = "http://www.youtube.com/v/bFoYN_CgDqI&feature=player_embedded&version=3"

    End Sub

    Private Sub ToolStripMenuItem144_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem144.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        ' The title starts with a digit, and that is harmless here because it is only string
        ' content, not part of an identifier.
        Label2.Text = "1 NA 1 : : 2002"
        Flash1.Movie = "http://www.youtube.com/v/Mv4jaZfNnX0&feature=player_embedded&version=3"

    End Sub

    Private Sub ToolStripMenuItem145_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem145.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "SEDAM I PO : : 2006"
        Flash1.Movie = "http://www.youtube.com/v/-aCYg7zkro8&feature=player_embedded&version=3"

    End Sub

    ''' <summary>
    ''' The handlers from here on run from 159 down to 149 in the source. Since binding goes through
    ''' Handles, this descending order has no effect at runtime.
    ''' </summary>
    Private Sub ToolStripMenuItem159_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem159.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "CRNI GRUJA I KAMEN MUDROSTI : : 2007"
        Flash1.Movie = "http://www.youtube.com/v/6LSlRxRJ0Qk&feature=player_embedded&version=3"

    End Sub

    Private Sub ToolStripMenuItem158_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem158.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "BALKANSKI ŠPIJUN : : 1984"
        Flash1.Movie = "http://www.youtube.com/v/ofl94gHB7iE&feature=player_embedded&version=3"

    End Sub

    Private Sub ToolStripMenuItem157_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem157.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "ORLOVI RANO LETE : : 1966"
        Flash1.Movie = "http://www.youtube.com/v/zGkdpAK08bY&feature=player_embedded&version=3"

    End Sub

    Private Sub ToolStripMenuItem156_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem156.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "CRNI BOMBARDER : : 1992"
        Flash1.Movie = "http://www.youtube.com/v/-gDhYNNCI18&feature=player_embedded&version=3"

    End Sub

    Private Sub ToolStripMenuItem155_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem155.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "BEOGRADSKI FANTOM : : 2009"
        Flash1.Movie = "http://www.youtube.com/v/pGZbl3q5q3Q&feature=player_embedded&version=3"

    End Sub

    Private Sub ToolStripMenuItem154_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem154.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "DAVITELJ PROTIV DAVITELJA : : 1984"
        Flash1.Movie = "http://www.youtube.com/v/5nTqdAI-AI8&feature=player_embedded&version=3"

    End Sub

    Private Sub ToolStripMenuItem153_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem153.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "JAGODA U SUPERMARKETU : : 2003"
        Flash1.Movie = "http://www.youtube.com/v/lquEvFmFDn8&feature=player_embedded&version=3"

    End Sub

    Private Sub ToolStripMenuItem152_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem152.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "TITO I JA : : 1992"
        Flash1.Movie = "http://www.youtube.com/v/3BLlpu4DLM8&feature=player_embedded&version=3"

    End Sub

    Private Sub ToolStripMenuItem151_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem151.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "JAGODE U GRLU : : 1985"
        Flash1.Movie = "http://www.youtube.com/v/iD4e7hGWYBg&feature=player_embedded&version=3"

    End Sub

    Private Sub ToolStripMenuItem150_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem150.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "AVANTURE BORIVOJA ŠURDILOVIĆA : : 1980"
        Flash1.Movie = "http://www.youtube.com/v/kiDNNReIX14&feature=player_embedded&version=3"

    End Sub

    Private Sub ToolStripMenuItem149_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem149.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "BOŠKO BUHA : : 1978"
        ' This is the last film with its own fixed URL. The remaining film items are routed to the
        ' shared search handler below.
        Flash1.Movie = "http://www.youtube.com/v/KqAKePbriYU&feature=player_embedded&version=3"

    End Sub

    ''' <summary>
    ''' The films with no video of their own yet load YouTube's search player for their title, the
    ''' menu text before " : : ". The title shows the whole menu text, year included.
    ''' </summary>
    Private Sub SEARCHEDFILM_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem146.Click, ToolStripMenuItem147.Click, ToolStripMenuItem148.Click,
            ToolStripMenuItem160.Click, ToolStripMenuItem161.Click, ToolStripMenuItem162.Click,
            ToolStripMenuItem163.Click, ToolStripMenuItem164.Click, ToolStripMenuItem165.Click,
            ToolStripMenuItem166.Click, ToolStripMenuItem167.Click, ToolStripMenuItem168.Click,
            ToolStripMenuItem169.Click, ToolStripMenuItem170.Click, ToolStripMenuItem171.Click,
            ToolStripMenuItem172.Click, ToolStripMenuItem173.Click
        ' One method serves every item listed in Handles, so it reads the clicked item's own text
        ' from sender. The cast requires sender to be a ToolStripMenuItem, and CType throws
        ' InvalidCastException otherwise.
        Dim film As String = CType(sender, ToolStripMenuItem).Text
        ' This uses the same stop-then-raise order as the fixed film handlers, so a playing wmp
        ' channel is silenced before the search player loads.
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = film
        ' The menu text must contain " : : ", because IndexOf returns -1 without it and
        ' Substring(0, -1) throws. For example, with "AB CD : : 1990" IndexOf gives 5, Substring
        ' gives "AB CD", and EscapeDataString turns it into "AB%20CD". Letters such as Š are
        ' encoded as their UTF-8 bytes, %C5%A0.
        Flash1.Movie = "http://www.youtube.com/embed?listType=search&list=" & Uri.EscapeDataString(film.Substring(0, film.IndexOf(" : : ")))
    End Sub

End Class
