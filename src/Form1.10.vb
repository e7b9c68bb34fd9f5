Imports WMPLib
Imports AxWMPLib
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Double-clicking a Bulgarian channel switches the form from the Flash control to the media
    ''' player and starts that channel's stream. The If blocks are independent rather than ElseIf,
    ''' but the item texts are distinct, so at most one block runs per double-click.
    ''' </summary>
    Private Sub ListBoxBULGARIA_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBoxBULGARIA.DoubleClick
        ' SelectedItem is an Object, so this is a late-bound comparison against the item text,
        ' which must match the listbox entry exactly. An entry with no block here does nothing. A
        ' double-click with no selection compares Nothing, which matches no channel.
        If ListBoxBULGARIA.SelectedItem = ("BG FAR TV") Then
            ' Setting Movie to a single double-quote character points the Flash control away from
            ' whatever movie it had loaded, before the player is raised above it.
            Flash1.Movie = Chr(34)
            ' BringToFront moves a control to the top of the z-order, so the last call wins. After
            ' this sequence Button6 is topmost, then TextBox1, Label2, Button16 and Button4, with
            ' the player beneath them all. Raising wmp first keeps the button row and label
            ' visible over the video; raising it later in the sequence would cover them.
            wmp.BringToFront()
            ' Button4 is raised even while it is hidden. Its Visible flag is set only in
            ' wmp_PlayStateChange, so this call fixes its stacking for the moment it appears
            ' during playback.
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            ' Button6 is raised last in every channel block in this file, so it always ends up
            ' above the other four controls and the player.
            Button6.BringToFront()
            ' Assigning URL makes the player load the playlist and, with its default autoStart,
            ' begin playback. The PlayStateChange events that follow drive the layout in
            ' wmp_PlayStateChange.
            wmp.URL = "https://channels.example/extra/asx/BGFarTV.asx?attredirects=0&d=1"
            ' The caption always reads "CHANNEL : : COUNTRY", with the channel part spelled as in
            ' the listbox entry.
            Label2.Text = "BG FAR TV : : BULGARIA"
        End If
        ' Each block repeats the whole sequence rather than calling a shared routine. Any change
        ' to the clearing, stacking or layout order has to be copied into every block of every
        ' handler to keep channels consistent.
        If ListBoxBULGARIA.SelectedItem = ("ECO TV BULGARIA") Then
            ' Flash1 is cleared on every channel switch, even when the player is already in front.
            ' A second double-click on the same entry runs the whole sequence again, including the
            ' URL assignment.
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            ' Only the playlist file name changes from block to block. The host, the asx path and
            ' the query string are the same for every channel in this file.
            wmp.URL = "https://channels.example/extra/asx/EcoTVBulgaria.asx?attredirects=0&d=1"
            Label2.Text = "ECO TV BULGARIA : : BULGARIA"
        End If
        ' A double-click that matches an entry always replaces whatever was playing. A
        ' double-click that matches none leaves the current stream, the caption and Flash1 exactly
        ' as they were.
        If ListBoxBULGARIA.SelectedItem = ("TIANKOV TV") Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            ' Assigning a new URL while another stream is playing replaces it. The player passes
            ' through non-Playing states on the way, so wmp_PlayStateChange hides Button4 and
            ' widens TextBox1 until the new stream reaches Playing.
            wmp.URL = "https://channels.example/extra/asx/TiankovTV.asx?attredirects=0&d=1"
            Label2.Text = "TIANKOV TV : : BULGARIA"
        End If
        ' The entry text, the playlist file name and the caption are three separate literals. They
        ' do not have to match each other; here the file name is spelled Tvart while the caption
        ' reads TV ART.
        If ListBoxBULGARIA.SelectedItem = ("TV ART") Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/Tvart.asx?attredirects=0&d=1"
            Label2.Text = "TV ART : : BULGARIA"
        End If
        ' The playlist file name for this entry carries the country, but the entry text and
        ' caption do not. If a channel is renamed, all three strings in the block must be edited
        ' together.
        If ListBoxBULGARIA.SelectedItem = ("EUROFOLK") Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/EurofolkBulgaria.asx?attredirects=0&d=1"
            Label2.Text = "EUROFOLK : : BULGARIA"
        End If

    End Sub

    ''' <summary>
    ''' Same sequence as the Bulgaria handler, with a single channel in the list.
    ''' </summary>
    Private Sub ListBoxANDORRA_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBoxANDORRA.DoubleClick
        ' This is the only entry in this handler. Every other selection, including no selection,
        ' falls through and changes nothing.
        If ListBoxANDORRA.SelectedItem = ("ATV") Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/ATVAndorra.asx?attredirects=0&d=1"
            Label2.Text = "ATV : : ANDORRA"
        End If
    End Sub

    ''' <summary>
    ''' This handler runs the same per-entry sequence for four Armenian channels. The blocks can
    ''' appear in any order, since the entry texts are distinct and at most one of them matches.
    ''' </summary>
    Private Sub ListBoxARMENIA_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBoxARMENIA.DoubleClick
        If ListBoxARMENIA.SelectedItem = ("AMGA TV") Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            ' The caption set two lines below is the only on-screen record of the current channel.
            ' Label2 is not cleared anywhere in this handler, so it keeps the last channel's name
            ' until another entry matches.
            wmp.URL = "https://channels.example/extra/asx/AmgaTVArmenia.asx?attredirects=0&d=1"
            Label2.Text = "AMGA TV : : ARMENIA"
        End If
        ' Entry texts may contain several spaces-separated words. The comparison covers the whole
        ' string, including each space, so the list item must read exactly "ARMENIAN PUBLIC TV".
        If ListBoxARMENIA.SelectedItem = ("ARMENIAN PUBLIC TV") Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/ArmenianPublicTV.asx?attredirects=0&d=1"
            Label2.Text = "ARMENIAN PUBLIC TV : : ARMENIA"
        End If
        If ListBoxARMENIA.SelectedItem = ("ARTN") Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/ARTNArmenia.asx?attredirects=0&d=1"
            Label2.Text = "ARTN : : ARMENIA"
        End If
        If ListBoxARMENIA.SelectedItem = ("SHANT TV") Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/ShantTVArmenia.asx?attredirects=0&d=1"
            Label2.Text = "SHANT TV : : ARMENIA"
        End If

    End Sub

    ''' <summary>
    ''' This handler covers six Australian entries. Two of them share the prefix ABC NEWS but reach
    ''' different playlists.
    ''' </summary>
    Private Sub ListBoxAUSTRALIA_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBoxAUSTRALIA.DoubleClick
        If ListBoxAUSTRALIA.SelectedItem = ("ABC NEWS") Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/ABCNewsAustralia.asx?attredirects=0&d=1"
            Label2.Text = "ABC NEWS : : AUSTRALIA"
        End If
        ' This is a separate entry from "ABC NEWS". Exact equality keeps either one from also
        ' triggering the other's block.
        If ListBoxAUSTRALIA.SelectedItem = ("ABC NEWS RECORDED") Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/ABCNewsRecordedAustralia.asx?attredirects=0&d=1"
            Label2.Text = "ABC NEWS RECORDED : : AUSTRALIA"
        End If
        If ListBoxAUSTRALIA.SelectedItem = ("ACC TV") Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/ACCTVAustralia.asx?attredirects=0&d=1"
            Label2.Text = "ACC TV : : AUSTRALIA"
        End If
        ' The hyphen is part of the compared text, so the list item must contain it too. The
        ' playlist file name keeps the same hyphen.
        If ListBoxAUSTRALIA.SelectedItem = ("A-PAC") Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/A-PacAustralia.asx?attredirects=0&d=1"
            Label2.Text = "A-PAC : : AUSTRALIA"
        End If
        ' The caption keeps the "CHANNEL : : COUNTRY" form even when the channel name already
        ' contains the country, so AUSTRALIA appears twice here.
        If ListBoxAUSTRALIA.SelectedItem = ("PARLIAMENT OF AUSTRALIA") Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/ParliamentofAustralia.asx?attredirects=0&d=1"
            Label2.Text = "PARLIAMENT OF AUSTRALIA : : AUSTRALIA"
        End If
        ' This is the last Australian entry. An entry added to the listbox without a block like
        ' this one would be selectable but would play nothing.
        If ListBoxAUSTRALIA.SelectedItem = ("TVSN") Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/TVSNAustralia.asx?attredirects=0&d=1"
            Label2.Text = "TVSN : : AUSTRALIA"
        End If
    End Sub

    ''' <summary>
    ''' This is a single-entry handler for Bahrain, built the same way as the Andorra one.
    ''' </summary>
    Private Sub ListBoxBAHRAIN_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBoxBAHRAIN.DoubleClick
        If ListBoxBAHRAIN.SelectedItem = ("AL MAAREF TV") Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/AlMaarefTVBahrain.asx?attredirects=0&d=1"
            Label2.Text = "AL MAAREF TV : : BAHRAIN"
        End If
    End Sub

    ''' <summary>
    ''' The six Belgian entries differ only in the word after AVS, and each maps to its own
    ''' playlist. The comparison is on the full text, so no entry can match another entry's block.
    ''' </summary>
    Private Sub ListBoxBELGIUM_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBoxBELGIUM.DoubleClick
        If ListBoxBELGIUM.SelectedItem = ("AVS DINSDAG") Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/AVSDinsdag.asx?attredirects=0&d=1"
            Label2.Text = "AVS DINSDAG : : BELGIUM"
        End If

        ' The blank line before this block has no effect; this If is as independent as the others.
        If ListBoxBELGIUM.SelectedItem = ("AVS DONDERDAG") Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/AVSDonderdag.asx?attredirects=0&d=1"
            Label2.Text = "AVS DONDERDAG : : BELGIUM"
        End If
        If ListBoxBELGIUM.SelectedItem = ("AVS MAANDAG") Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/AVSMaandag.asx?attredirects=0&d=1"
            Label2.Text = "AVS MAANDAG : : BELGIUM"
        End If
        If ListBoxBELGIUM.SelectedItem = ("AVS VRIJDAG") Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/AVSVrijdag.asx?attredirects=0&d=1"
            Label2.Text = "AVS VRIJDAG : : BELGIUM"
        End If
        If ListBoxBELGIUM.SelectedItem = ("AVS WOENSDAG") Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/AVSWoensdag.asx?attredirects=0&d=1"
            Label2.Text = "AVS WOENSDAG : : BELGIUM"
        End If
        ' AVS ZONDAG is the last Belgian entry handled. The blocks follow the alphabetical order
        ' of the texts, but nothing depends on that order.
        If ListBoxBELGIUM.SelectedItem = ("AVS ZONDAG") Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/AVSZondag.asx?attredirects=0&d=1"
            Label2.Text = "AVS ZONDAG : : BELGIUM"
        End If
    End Sub

    ''' <summary>
    ''' This handler covers three Bolivian entries, using the same sequence as the other country
    ''' handlers.
    ''' </summary>
    Private Sub ListBoxBOLIVIA_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBoxBOLIVIA.DoubleClick
        If ListBoxBOLIVIA.SelectedItem = ("GIGAVISION") Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/GigavisionBolivia.asx?attredirects=0&d=1"
            Label2.Text = "GIGAVISION : : BOLIVIA"
        End If
        ' The digits are compared as part of the text, not as a number. The entry must read
        ' "MEGAVISION CANAL 18" with the same spacing.
        If ListBoxBOLIVIA.SelectedItem = ("MEGAVISION CANAL 18") Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/MegavisionCanal18Bolivia.asx?attredirects=0&d=1"
            Label2.Text = "MEGAVISION CANAL 18 : : BOLIVIA"
        End If
        If ListBoxBOLIVIA.SelectedItem = ("TV ACTIVA") Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/TVActivaBolivia.asx?attredirects=0&d=1"
            Label2.Text = "TV ACTIVA : : BOLIVIA"
        End If
    End Sub

    ''' <summary>
    ''' This is a single-entry handler for Brunei. A double-click on anything other than RTB does
    ''' nothing.
    ''' </summary>
    Private Sub ListBoxBRUNEI_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBoxBRUNEI.DoubleClick
        If ListBoxBRUNEI.SelectedItem = ("RTB") Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/RTBBrunei.asx?attredirects=0&d=1"
            Label2.Text = "RTB : : BRUNEI"
        End If
    End Sub

    ''' <summary>
    ''' Rearranges the bottom row whenever the player changes state. Only the Playing state shows
    ''' the full-screen button. Every other state, including buffering and transitions, hides it and
    ''' gives the text box the wider layout.
    ''' </summary>
    Private Sub wmp_PlayStateChange(ByVal sender As Object, ByVal e As AxWMPLib._WMPOCXEvents_PlayStateChangeEvent) Handles wmp.PlayStateChange
        ' The state is read back from wmp.playState rather than taken from the event argument. The
        ' layout therefore follows what the control reports at the moment the handler runs.
        If wmp.playState = WMPPlayState.wmppsPlaying Then
            ' Both layouts keep the row at y 480 and TextBox1's right edge at 556 (324 + 232 while
            ' playing, 107 + 449 otherwise). Button16 always sits 108 pixels left of TextBox1, so
            ' the two move together.
            Button16.Location = New Point(216, 480)
            ' TextBox1 starts at 324, which is 216 + 108, directly after Button16's slot. Its
            ' width of 232 brings its right edge to 556.
            TextBox1.Location = New Point(324, 480)
            TextBox1.Width = 232
            ' This is the only place Button4 is made visible. It becomes clickable only after some
            ' stream has actually reached the Playing state.
            Button4.Visible = True
        Else : Button4.Visible = False
            ' Leaving Playing moves Button16 from x 216 to x -1, a shift of 217 pixels. At x -1
            ' its left column of pixels falls outside the form's client area.
            Button16.Location = New Point(-1, 480)
            TextBox1.Location = New Point(107, 480)
            ' TextBox1 widens from 232 to 449, a gain of 217 pixels. That equals Button16's
            ' leftward shift, so the row stays packed with no gap and the same right edge.
            TextBox1.Width = 449
        End If
    End Sub

    ''' <summary>
    ''' Button4 is visible only while playState is Playing, so this click can only request full
    ''' screen during playback.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' This handler only ever assigns True; it never turns full screen off.
        wmp.fullScreen = True
    End Sub


    ''' <summary>
    ''' This handler covers five Cambodian entries, two of which share the BAYON TV prefix.
    ''' </summary>
    Private Sub ListBoxCAMBODIA_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBoxCAMBODIA.DoubleClick
        If ListBoxCAMBODIA.SelectedItem = ("BAYON TV") Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/BayonTVCambodia.asx?attredirects=0&d=1"
            Label2.Text = "BAYON TV : : CAMBODIA"
        End If
        ' "BAYON TV 1" and "BAYON TV" differ only by a suffix. The comparison is whole-string, so
        ' each entry reaches only its own stream.
        If ListBoxCAMBODIA.SelectedItem = ("BAYON TV 1") Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            ' The playlist file name places the digit before the country, BayonTV1Cambodia, while
            ' the entry text places it after a space. Only the URL string decides which stream
            ' loads.
            wmp.URL = "https://channels.example/extra/asx/BayonTV1Cambodia.asx?attredirects=0&d=1"
            Label2.Text = "BAYON TV 1 : : CAMBODIA"
        End If
        If ListBoxCAMBODIA.SelectedItem = ("KHMER TV") Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/KhmerTVCambodia.asx?attredirects=0&d=1"
            Label2.Text = "KHMER TV : : CAMBODIA"
        End If
        ' "TV 3" and "TV 9" differ in one character. The whole-string comparison is enough to keep
        ' them apart.
        If ListBoxCAMBODIA.SelectedItem = ("TV 3") Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/TV3Cambodia.asx?attredirects=0&d=1"
            Label2.Text = "TV 3 : : CAMBODIA"
        End If
        If ListBoxCAMBODIA.SelectedItem = ("TV 9") Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/TV9Cambodia.asx?attredirects=0&d=1"
            Label2.Text = "TV 9 : : CAMBODIA"
        End If

    End Sub

    ''' <summary>
    ''' This is a single-entry handler for Cameroon. Its playlist file name writes the country in
    ''' capitals, and the URL is passed to the player exactly as written.
    ''' </summary>
    Private Sub ListBoxCAMEROON_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBoxCAMEROON.DoubleClick
        If ListBoxCAMEROON.SelectedItem = ("VOX AFRICA") Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            ' The country part of the file name is written in capitals here, unlike the mixed case
            ' in the other handlers. The player requests the path with that casing unchanged.
            wmp.URL = "https://channels.example/extra/asx/VoxAfricaCAMEROON.asx?attredirects=0&d=1"
            Label2.Text = "VOX AFRICA : : CAMEROON"
        End If
    End Sub
End Class
