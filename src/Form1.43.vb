Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every Flash handler follows the same order. It stops wmp first so its sound does not keep
    ''' running behind Flash1, then raises Flash1, sets the title and loads the stream. Adding a
    ''' channel needs only a menu item, a title and a channel name.
    ''' </summary>
    Private Sub ToolStripMenuItem82_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem82.Click
        ' This stops wmp but does not clear its URL. The last wmp stream stays loaded, idle, until
        ' a wmp handler sets a new URL.
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "TV TAREVCI : : BIH"
        ' The channel value in the query picks the Livestream stream, and autoPlay=true starts it
        ' without a click inside the Flash movie. Setting Movie replaces whatever Flash1 had
        ' loaded, so Flash needs no separate stop call.
        Flash1.Movie = "http://cdn.livestream.com/grid/LSPlayer.swf?channel=TVTarevci&autoPlay=true"
    End Sub
    ''' <summary>
    ''' The number in a handler's name comes from its menu item's name, not from its group: item 82
    ''' carries the BIH tag, while this item 83 carries SRB.
    ''' </summary>
    Private Sub ToolStripMenuItem83_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem83.Click
        ' The stop runs on every Flash switch, even when wmp is already stopped because the
        ' previous choice was also a Flash channel. The handlers keep no record of which player
        ' was last active.
        wmp.Ctlcontrols.stop()
        ' Because the Flash handlers raise only Flash1, it also ends up above Button4, Button16,
        ' Label2, TextBox1 and Button6 wherever those share its parent and overlap it. Only the
        ' wmp handlers raise those controls again.
        Flash1.BringToFront()
        ' The title is written before the movie is assigned. If assigning Movie throws, Label2
        ' already names the new channel while Flash1 may still hold the previous one.
        Label2.Text = "BALKAN MEDIA : : SRB"
        ' The channel value is sent exactly as written, case included. Here balkanmedia is all
        ' lower case, while item 82 uses TVTarevci with capitals.
        Flash1.Movie = "http://cdn.livestream.com/grid/LSPlayer.swf?channel=balkanmedia&autoPlay=true"
    End Sub
    Private Sub ToolStripMenuItem84_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem84.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "BOSNIART TV : : BIH"
        ' The channel value need not contain the whole title. BOSNIART TV plays bosniart, with TV
        ' dropped.
        Flash1.Movie = "http://cdn.livestream.com/grid/LSPlayer.swf?channel=bosniart&autoPlay=true"
    End Sub
    Private Sub ToolStripMenuItem85_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem85.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        ' Here the channel value TVBALKAN is the title with its space removed and its upper case
        ' kept, unlike neighbours such as balkanmedia and smehtv.
        Label2.Text = "TV BALKAN : : SRB"
        Flash1.Movie = "http://cdn.livestream.com/grid/LSPlayer.swf?channel=TVBALKAN&autoPlay=true"
    End Sub
    Private Sub ToolStripMenuItem86_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem86.Click
        ' stop neither hides wmp nor changes its stacking among the form's controls. It only halts
        ' playback.
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "SMEH TV : : SRB"
        Flash1.Movie = "http://cdn.livestream.com/grid/LSPlayer.swf?channel=smehtv&autoPlay=true"
    End Sub
    Private Sub ToolStripMenuItem87_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem87.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "FOLK TV : : SRB"
        ' FOLK TV plays folktelevizija, a value longer than the title, so the channel cannot be
        ' worked out from the label text.
        Flash1.Movie = "http://cdn.livestream.com/grid/LSPlayer.swf?channel=folktelevizija&autoPlay=true"
    End Sub
    Private Sub ToolStripMenuItem88_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem88.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        ' The dot in the title is plain label text. The tag after the separator, CRO here, is what
        ' groups this channel with DETOUR TV and OSIJEK 031 TV.
        Label2.Text = "PODVODNI.COM TV : : CRO"
        Flash1.Movie = "http://cdn.livestream.com/grid/LSPlayer.swf?channel=podvodni&autoPlay=true"
    End Sub
    ''' <summary>
    ''' The Handles clause ties this method to the Click event of ToolStripMenuItem89. If that menu
    ''' item is renamed, this clause must name the new field, or clicks no longer reach the method.
    ''' </summary>
    Private Sub ToolStripMenuItem89_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem89.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "DETOUR TV : : CRO"
        Flash1.Movie = "http://cdn.livestream.com/grid/LSPlayer.swf?channel=detourtv&autoPlay=true"
    End Sub
    Private Sub ToolStripMenuItem90_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem90.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        ' Titles contain letters such as Ž, Š and Ć. Keep the file in an encoding that holds them,
        ' or the label text changes.
        Label2.Text = "RTV SRBSKI GLAS OTADŽBINE : : SRB"
        ' Nothing in the title spells the channel value kraljevinasrbija, so a wrong pairing here
        ' cannot be spotted by comparing the two strings.
        Flash1.Movie = "http://cdn.livestream.com/grid/LSPlayer.swf?channel=kraljevinasrbija&autoPlay=true"
    End Sub
    Private Sub ToolStripMenuItem91_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem91.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        ' Digits in a title, 031 here, are kept as text, while the channel value osijek keeps only
        ' the first word.
        Label2.Text = "OSIJEK 031 TV : : CRO"
        Flash1.Movie = "http://cdn.livestream.com/grid/LSPlayer.swf?channel=osijek&autoPlay=true"
    End Sub

    Private Sub ToolStripMenuItem92_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem92.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "RTV BUM KOVIN : : SRB"
        ' This pair shows the common rule: RTV BUM KOVIN with its spaces removed and its letters
        ' lowered gives rtvbumkovin, the value used here. Several handlers follow this rule and
        ' several do not, so check each pair by hand.
        Flash1.Movie = "http://cdn.livestream.com/grid/LSPlayer.swf?channel=rtvbumkovin&autoPlay=true"
    End Sub

    ''' <summary>
    ''' This handler is named after its menu text instead of a number. Apart from the name, it runs
    ''' the same four steps as the numbered Flash handlers.
    ''' </summary>
    Private Sub WEBTVMITROPOLIJECRNOGORSKOPRIMORSKEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WEBTVMITROPOLIJECRNOGORSKOPRIMORSKEToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        ' The tag is the region the channel belongs to, not the menu it sits in.
        Label2.Text = "WEB TV MITROPOLIJE CRNOGORSKO-PRIMORSKE : : MNE"
        ' The title carries a hyphen and the MNE tag, while the channel value is the single word
        ' mitropolija.
        Flash1.Movie = "http://cdn.livestream.com/grid/LSPlayer.swf?channel=mitropolija&autoPlay=true"
    End Sub

    ''' <summary>
    ''' From here the tag is EXTRA for several items in a row, and item 96 returns to SRB. The item
    ''' numbers give no hint of the group.
    ''' </summary>
    Private Sub ToolStripMenuItem93_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem93.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        ' EXTRA marks channels outside the regional groups.
        Label2.Text = "NOSTALGIA TV : : EXTRA"
        ' nostalgiatv is a different channel from nostalgija under ToolStripMenuItem103. That
        ' handler's title, NOSTALGIJA TV, differs by one letter and carries SRB, so an edit meant
        ' for one can easily land on the other.
        Flash1.Movie = "http://cdn.livestream.com/grid/LSPlayer.swf?channel=nostalgiatv&autoPlay=true"
    End Sub

    Private Sub ToolStripMenuItem94_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem94.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "FILMCAST : : EXTRA"
        ' Here the channel value is just the title in lower case: FILMCAST gives filmcast.
        Flash1.Movie = "http://cdn.livestream.com/grid/LSPlayer.swf?channel=filmcast&autoPlay=true"
    End Sub

    ''' <summary>
    ''' Its Handles clause names THEMONSTERCHANNELToolStripMenuItem, the field built from the menu
    ''' text. A rename in the designer has to reach this clause too.
    ''' </summary>
    Private Sub THEMONSTERCHANNELToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles THEMONSTERCHANNELToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "THE MONSTER CHANNEL : : EXTRA"
        ' THE MONSTER CHANNEL with its spaces removed and lowered gives themonsterchannel, so this
        ' pair follows the common rule.
        Flash1.Movie = "http://cdn.livestream.com/grid/LSPlayer.swf?channel=themonsterchannel&autoPlay=true"
    End Sub

    Private Sub ToolStripMenuItem95_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem95.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "DOC.OP LIVE : : EXTRA"
        ' The channel value docoplive drops both the dot and the space of DOC.OP LIVE.
        Flash1.Movie = "http://cdn.livestream.com/grid/LSPlayer.swf?channel=docoplive&autoPlay=true"
    End Sub

    ''' <summary>
    ''' The EXTRA tag is the only grouping the label shows, and nothing in these handlers reads it
    ''' back. Changing a tag alters only the displayed text.
    ''' </summary>
    Private Sub UKNETWORKTVToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UKNETWORKTVToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "UK NETWORK TV : : EXTRA"
        Flash1.Movie = "http://cdn.livestream.com/grid/LSPlayer.swf?channel=uknetworktv&autoPlay=true"
    End Sub

    ''' <summary>
    ''' Handlers that share a tag are not kept together in the file. SRB entries appear both before
    ''' and after the EXTRA run, so searching for a tag finds them more reliably than scrolling.
    ''' </summary>
    Private Sub ToolStripMenuItem96_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem96.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "TV BIOSKOP : : SRB"
        ' tvbioskop is TV BIOSKOP lowered with the space removed.
        Flash1.Movie = "http://cdn.livestream.com/grid/LSPlayer.swf?channel=tvbioskop&autoPlay=true"
    End Sub

    Private Sub ToolStripMenuItem97_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem97.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        ' The title holds Ć, while the channel value sultanovici on the next line is plain ASCII.
        ' The diacritic belongs only to the label.
        Label2.Text = "TV SULTANOVIĆI : : BIH"
        Flash1.Movie = "http://cdn.livestream.com/grid/LSPlayer.swf?channel=sultanovici&autoPlay=true"
    End Sub

    Private Sub ToolStripMenuItem98_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem98.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "TV SAZ : : BIH"
        ' The display title and the channel name are paired by hand and need not match, e.g. "TV
        ' SAZ" plays channel livetvsaz1. Change one without the other and the label names a
        ' different stream than the one playing.
        Flash1.Movie = "http://cdn.livestream.com/grid/LSPlayer.swf?channel=livetvsaz1&autoPlay=true"
    End Sub
    Private Sub ToolStripMenuItem99_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem99.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        ' DENSOMANIAK TV gives densomaniaktv by the usual rule of removing spaces and lowering
        ' letters.
        Label2.Text = "DENSOMANIAK TV : : SRB"
        Flash1.Movie = "http://cdn.livestream.com/grid/LSPlayer.swf?channel=densomaniaktv&autoPlay=true"
    End Sub
    Private Sub ToolStripMenuItem100_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem100.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "TV MERAK : : BIH"
        ' The underscore in tv_merak stands where the title has a space. Other handlers drop the
        ' space instead, so each value has to be copied exactly.
        Flash1.Movie = "http://cdn.livestream.com/grid/LSPlayer.swf?channel=tv_merak&autoPlay=true"
    End Sub
    ''' <summary>
    ''' This is the last Flash channel before ToolStripMenuItem102 switches to wmp. The Flash items
    ''' after that handler resume at ToolStripMenuItem103.
    ''' </summary>
    Private Sub ToolStripMenuItem101_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem101.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "AKCIJA ONLINE : : BIH"
        Flash1.Movie = "http://cdn.livestream.com/grid/LSPlayer.swf?channel=akcijaonline&autoPlay=true"
    End Sub

    ''' <summary>
    ''' This is one of the two handlers that play through wmp instead of Flash1.
    ''' </summary>
    Private Sub ToolStripMenuItem102_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem102.Click
        ' Assigning a single double-quote character replaces the loaded Flash movie with one that
        ' is not a stream address. That ends the previous Flash stream, and nothing else here
        ' stops Flash1.
        Flash1.Movie = Chr(34)
        ' The order matters because BringToFront puts a control on top of its siblings. wmp is
        ' raised first and the overlay controls after it. Raising wmp last would hide the buttons,
        ' the label and the text box.
        wmp.BringToFront()

        ' Each call moves one control to the top among its siblings. After this sequence Button6,
        ' raised last, sits highest and Button4 lowest of the five, and all five sit above wmp.
        Button4.BringToFront()
        Button16.BringToFront()
        ' Label2 is raised here but not in the Flash handlers, so the title stays readable over
        ' wmp.
        Label2.BringToFront()
        ' Where TextBox1 and Label2 overlap, TextBox1 wins because it is raised later. Swapping
        ' these two calls would change which one is visible.
        TextBox1.BringToFront()
        Button6.BringToFront()
        ' As in the Flash handlers, the title is set before the source. If setting URL throws, the
        ' new title still shows.
        Label2.Text = "ARENA SPORT 1 : : SRB"
        ' Setting URL loads the .asx playlist and replaces anything wmp was playing. That is why
        ' this handler has no Ctlcontrols.stop call. With the control's default autoStart,
        ' playback begins at once.
        wmp.URL = "http://streams.example/extra/srbijasx/ARENASPORT1SRB.asx"

    End Sub

    ''' <summary>
    ''' Take a switch from ARENA SPORT 1. wmp is on top and playing, and stop silences it.
    ''' Flash1.BringToFront lifts Flash1 over wmp and its five overlay controls. Movie then replaces
    ''' the quote-character movie left in Flash1.
    ''' </summary>
    Private Sub ToolStripMenuItem103_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem103.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "NOSTALGIJA TV : : SRB"
        Flash1.Movie = "http://cdn.livestream.com/grid/LSPlayer.swf?channel=nostalgija&autoPlay=true"
    End Sub

    Private Sub ToolStripMenuItem104_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem104.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "TEATAR TV : : SRB"
        ' teatartv is TEATAR TV lowered with the space removed.
        Flash1.Movie = "http://cdn.livestream.com/grid/LSPlayer.swf?channel=teatartv&autoPlay=true"
    End Sub

    Private Sub ToolStripMenuItem105_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem105.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "EXIT MUSIC TV : : SRB"
        ' EXIT MUSIC TV plays exitfestival. The value keeps only the first word of the title and
        ' adds a word the title lacks.
        Flash1.Movie = "http://cdn.livestream.com/grid/LSPlayer.swf?channel=exitfestival&autoPlay=true"
    End Sub

    Private Sub ToolStripMenuItem106_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem106.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "OPERA TV : : SRB"
        ' OPERA TV plays tvoperatv, which puts tv in front and then repeats it. The value is not
        ' just a reordering of the title.
        Flash1.Movie = "http://cdn.livestream.com/grid/LSPlayer.swf?channel=tvoperatv&autoPlay=true"
    End Sub

    Private Sub ToolStripMenuItem107_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem107.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        ' Š appears only in the label. The channel value tvsumadija on the next line uses a plain
        ' s.
        Label2.Text = "TV ŠUMADIJA : : SRB"
        Flash1.Movie = "http://cdn.livestream.com/grid/LSPlayer.swf?channel=tvsumadija&autoPlay=true"
    End Sub

    Private Sub ToolStripMenuItem108_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem108.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        ' GLAS SRBIJE TV plays glassrbije, which drops TV from the end of the title.
        Label2.Text = "GLAS SRBIJE TV : : SRB"
        Flash1.Movie = "http://cdn.livestream.com/grid/LSPlayer.swf?channel=glassrbije&autoPlay=true"
    End Sub

    ''' <summary>
    ''' These are the same steps as ToolStripMenuItem102. If the set of overlay controls changes,
    ''' both handlers need the same change.
    ''' </summary>
    Private Sub ZDFToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ZDFToolStripMenuItem.Click
        ' Chr(34) is the double-quote character. It is used here only to replace the current Flash
        ' movie.
        Flash1.Movie = Chr(34)
        ' wmp is lifted here over Flash1, which now holds only the quote-character movie. Where
        ' the two overlap, Flash1 sits hidden behind wmp.
        wmp.BringToFront()

        ' The five overlay controls are raised in the same order as in ToolStripMenuItem102, so
        ' both wmp handlers leave the same stacking.
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        ' The EXTRA tag names the group, not the player, so a wmp stream can carry it too.
        Label2.Text = "ZDF : : EXTRA"
        ' This playlist sits in a different folder on the same host as the ARENA SPORT 1 playlist.
        ' Only the path and the file name differ between the two wmp handlers.
        wmp.URL = "http://streams.example/extra/xtras/ZDF.asx"
    End Sub

    '******************************************************************************
    'YOU TUBE
    '******************************************************************************

    Private Sub TAJNAŽUTEKUĆE1ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TAJNAŽUTEKUĆE1ToolStripMenuItem.Click
        ' The VIDEO handlers reuse the Flash channel steps, and only the address differs. The
        ' address is youtube.com/v/ followed by the video id, e.g. S3PaDNOw-kE, and then the embed
        ' parameters. The label tag is always VIDEO.
        wmp.Ctlcontrols.stop()
        ' Flash1 must be raised even when it is already on top. A previous wmp handler leaves wmp
        ' and its overlay controls above it.
        Flash1.BringToFront()
        ' Ž and Ć appear in the handler name and its Handles target as well as in the title. The
        ' identifier must match the menu item's field letter for letter, so the encoding concern
        ' covers identifiers too, not only label text.
        Label2.Text = "TAJNA ŽUTE KUĆE 1 : : VIDEO"
        ' Each episode is a separate fixed address with no playlist or next-episode step. Episode
        ' 2 starts only when its own menu item is clicked.
        Flash1.Movie = "http://www.youtube.com/v/S3PaDNOw-kE&feature=player_embedded&version=3"
    End Sub

    ''' <summary>
    ''' Episodes 1 to 4 differ in three places: the digit in the handler name, the digit in the
    ''' title and the video id. Copying one handler to make another means changing all three.
    ''' </summary>
    Private Sub TAJNAŽUTEKUĆE2ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TAJNAŽUTEKUĆE2ToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "TAJNA ŽUTE KUĆE 2 : : VIDEO"
        ' The id YMnd8ng0qlA is the only part of this address that differs from episode 1.
        Flash1.Movie = "http://www.youtube.com/v/YMnd8ng0qlA&feature=player_embedded&version=3"
    End Sub

    Private Sub TAJNAŽUTEKUĆE3ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TAJNAŽUTEKUĆE3ToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "TAJNA ŽUTE KUĆE 3 : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/WMF6chImt8I&feature=player_embedded&version=3"
    End Sub

    ''' <summary>
    ''' Episode 4 ends the numbered series. The handlers that follow are single videos, each with
    ''' its own title.
    ''' </summary>
    Private Sub TAJNAŽUTEKUĆE4ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TAJNAŽUTEKUĆE4ToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "TAJNA ŽUTE KUĆE 4 : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/iLFePJLNHIk&feature=player_embedded&version=3"
    End Sub

    ''' <summary>
    ''' The handler name drops the comma and AND from the title, so it cannot be rebuilt from the
    ''' label by removing spaces alone.
    ''' </summary>
    Private Sub CHARIOTSGODSBEYONDToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CHARIOTSGODSBEYONDToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        ' Titles may contain commas, colons, apostrophes and question marks. Only the " : : "
        ' separator before the tag is fixed.
        Label2.Text = "CHARIOTS, GODS AND BEYOND : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/6qtjI8eGtvM&feature=player_embedded&version=3"
    End Sub

    Private Sub THEEVIDENCEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles THEEVIDENCEToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "THE EVIDENCE : : VIDEO"
        ' Nothing here checks whether the address still leads to a video. Flash1 loads whatever it
        ' is given, and the label shows this title either way.
        Flash1.Movie = "http://www.youtube.com/v/cuFv6sPLM-k&feature=player_embedded&version=3"
    End Sub

    Private Sub THEVISITORSToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles THEVISITORSToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "THE VISITORS : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/5L_psl8kiAA&feature=player_embedded&version=3"
    End Sub

    Private Sub THEMISSIONToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles THEMISSIONToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "THE MISSION : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/O595BoLHeuU&feature=player_embedded&version=3"
    End Sub

    Private Sub CLOSERENCOUNTERSToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CLOSERENCOUNTERSToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "CLOSER ENCOUNTERS : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/TY9cEyf4BPU&feature=player_embedded&version=3"
    End Sub

    Private Sub THERETURNToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles THERETURNToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "THE RETURN : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/H2uvjyNEmNE&feature=player_embedded&version=3"
    End Sub

    Private Sub MYSTERIOUSPLACESToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MYSTERIOUSPLACESToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "MYSTERIOUS PLACES : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/2zN3vLtHBV0&feature=player_embedded&version=3"
    End Sub

    ''' <summary>
    ''' GODSALIENSToolStripMenuItem leaves out AND, as the CHARIOTS handler does, while
    ''' ALIENSANDTHETHIRDREICH and ANGELSANDALIENS keep it. The handler names are not built by one
    ''' rule.
    ''' </summary>
    Private Sub GODSALIENSToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GODSALIENSToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "GODS AND ALIENS : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/oKSujCvoPwA&feature=player_embedded&version=3"
    End Sub

    Private Sub UNDERWATERWORLDSToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UNDERWATERWORLDSToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "UNDERWATER WORLDS : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/ruTpS6-Uha8&feature=player_embedded&version=3"
    End Sub

    ''' <summary>
    ''' UNDERGROUND ALIENS and UNDERWATER WORLDS sit next to each other with similar names. Each
    ''' handler's Handles clause, not its place in the menu, decides which video a click plays.
    ''' </summary>
    Private Sub UNDERGROUNDALIENSToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UNDERGROUNDALIENSToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "UNDERGROUND ALIENS : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/G9F3MHstUpM&feature=player_embedded&version=3"
    End Sub

    Private Sub ALIENSANDTHETHIRDREICHToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ALIENSANDTHETHIRDREICHToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "ALIENS AND THE THIRD REICH : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/gdNzs-P_yUY&feature=player_embedded&version=3"
    End Sub

    Private Sub ALIENTECHToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ALIENTECHToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "ALIEN TECH : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/NJ783SxkCsI&feature=player_embedded&version=3"
    End Sub

    Private Sub ANGELSANDALIENSToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ANGELSANDALIENSToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "ANGELS AND ALIENS : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/O934CAkyxzA&feature=player_embedded&version=3"
    End Sub

    Private Sub UNEXPLAINEDSTRUCTURESToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UNEXPLAINEDSTRUCTURESToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "UNEXPLAINED STRUCTURES : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/6YgDA0Md8sA&feature=player_embedded&version=3"
    End Sub

    Private Sub ALIENDEVASTATIONSToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ALIENDEVASTATIONSToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "ALIEN DEVASTATIONS : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/oCISb6BescE&feature=player_embedded&version=3"
    End Sub

    Private Sub ALIENCONTACTSToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ALIENCONTACTSToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "ALIEN CONTACTS : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/fWUquZ3nsyM&feature=player_embedded&version=3"
    End Sub

    Private Sub CLASHOFTHETITANSToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CLASHOFTHETITANSToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "CLASH OF THE TITANS : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/EF2XjZ816Dw&feature=player_embedded&version=3"
    End Sub

    Private Sub THEKEYTOTHECOSMOSToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles THEKEYTOTHECOSMOSToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "THE KEY TO THE COSMOS : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/ocWRTaYLgkc&feature=player_embedded&version=3"
    End Sub

    Private Sub THEILLUSIONOFREALITYToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles THEILLUSIONOFREALITYToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "THE ILLUSION OF REALITY : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/64yJbVqtfsg&feature=player_embedded&version=3"
    End Sub

    Private Sub MAYANDOOMSDAYPROPHECYToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MAYANDOOMSDAYPROPHECYToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "MAYAN DOOMSDAY PROPHECY : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/W5c88RlK11U&feature=player_embedded&version=3"
    End Sub

    Private Sub THEOTHERNOSTRADAMUSToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles THEOTHERNOSTRADAMUSToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "THE OTHER NOSTRADAMUS : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/3R1z1BHGT4A&feature=player_embedded&version=3"
    End Sub

    Private Sub THESECRETOFLIFEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles THESECRETOFLIFEToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "THE SECRET OF LIFE : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/gj9DS4EKvRY&feature=player_embedded&version=3"
    End Sub

    Private Sub PLAYINGGODToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PLAYINGGODToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "PLAYING GOD : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/nS1eyfR3Dgc&feature=player_embedded&version=3"
    End Sub

    Private Sub HUMANRACEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HUMANRACEToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "HUMAN RACE : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/bt_ZsE_LCvU&feature=player_embedded&version=3"
    End Sub

    Private Sub CURINGCANCERToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CURINGCANCERToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "CURING CANCER : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/DlcgR-xGlt0&feature=player_embedded&version=3"
    End Sub

    Private Sub PANDORASBOXToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PANDORASBOXToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        ' The apostrophe in PANDORA'S BOX is an ordinary character inside the string literal. The
        ' handler name leaves it out, because a Visual Basic identifier cannot contain one.
        Label2.Text = "PANDORA'S BOX : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/AtsmiP5Tfk4&feature=player_embedded&version=3"
    End Sub

    Private Sub DARWINSDANGEROUSIDEAToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DARWINSDANGEROUSIDEAToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "DARWIN'S DANGEROUS IDEA : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/JTrGonoYA0k&feature=player_embedded&version=3"
    End Sub

    Private Sub GREATTRANSFORMATIONSToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GREATTRANSFORMATIONSToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "GREAT TRANSFORMATIONS : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/ZiEqcQtxuDs&feature=player_embedded&version=3"
    End Sub

    Private Sub EXTINCTIONToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EXTINCTIONToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        ' The exclamation mark is kept in the title but left out of the handler name, as are the
        ' question marks in other titles.
        Label2.Text = "EXTINCTION! : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/BznBdo81z7o&feature=player_embedded&version=3"
    End Sub

    Private Sub THEEVOLUTIONARYARMSRACEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles THEEVOLUTIONARYARMSRACEToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "THE EVOLUTIONARY ARMS RACE : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/lN06mtamKno&feature=player_embedded&version=3"
    End Sub

    Private Sub WHYSEXToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WHYSEXToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "WHY SEX? : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/PRLvvSBo_zs&feature=player_embedded&version=3"
    End Sub

    Private Sub THEMINDSBIGBANGToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles THEMINDSBIGBANGToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "THE MIND'S BIG BANG : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/vWJ2wcPyrvo&feature=player_embedded&version=3"
    End Sub

    Private Sub WHATABOUTGODToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WHATABOUTGODToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "WHAT ABOUT GOD? : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/pU1r8pOaY2o&feature=player_embedded&version=3"
    End Sub

    Private Sub JOURNEYTOTHEREDPLANETToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles JOURNEYTOTHEREDPLANETToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "JOURNEY TO THE RED PLANET : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/lheAWM2V18c&feature=player_embedded&version=3"
    End Sub

    Private Sub ROCKETPOWERToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ROCKETPOWERToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "ROCKET POWER : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/D71QGZjqntw&feature=player_embedded&version=3"
    End Sub

    Private Sub SIXMINUTESOFTERRORToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SIXMINUTESOFTERRORToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "SIX MINUTES OF TERROR : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/zlE97Coli2g&hl&feature=player_embedded&version=3"
    End Sub

    Private Sub SEARCHFORLIFEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SEARCHFORLIFEToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "SEARCH FOR LIFE : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/BMQ3reyziu4&feature=player_embedded&version=3"
    End Sub

    Private Sub THEHUMANFACTORToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles THEHUMANFACTORToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "THE HUMAN FACTOR : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/u2tBU6OIacM&feature=player_embedded&version=3"
    End Sub

    Private Sub SECRETSOFTHESUNToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SECRETSOFTHESUNToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "SECRETS OF THE SUN : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/1VSKipGmdAkS&feature=player_embedded&version=3"
    End Sub

    Private Sub MARSTHEREDPLANETToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MARSTHEREDPLANETToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        ' The colon after MARS is not followed by " : ", so the only " : : " in this text is still
        ' the one before VIDEO.
        Label2.Text = "MARS: THE RED PLANET : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/DWfPKO-QoLc&feature=player_embedded&version=3"
    End Sub

    Private Sub THEMOONToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles THEMOONToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "THE MOON : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/x-EZ5iJgw20&feature=player_embedded&version=3"
    End Sub

    ''' <summary>
    ''' A new VIDEO entry takes this same shape: a menu item, a handler with these four steps, a
    ''' title ending in " : : VIDEO", and a video id in place of a channel value.
    ''' </summary>
    Private Sub SPACESHIPEARTHToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SPACESHIPEARTHToolStripMenuItem.Click
        wmp.Ctlcontrols.stop()
        Flash1.BringToFront()
        Label2.Text = "SPACESHIP EARTH : : VIDEO"
        Flash1.Movie = "http://www.youtube.com/v/fkS-3bE6ies&feature=player_embedded&version=3"
    End Sub


End Class
