' Plays a chosen TV channel in the embedded Windows Media Player control when the user
' double-clicks a channel name in one of several per-country list boxes. Each handler compares the
' list box's selected text against fixed channel labels. On a match it overwrites Flash1's Movie,
' raises the player and its companion controls to the front of the z-order, points the player at
' that channel's ASX playlist URL, and writes a "CHANNEL : : COUNTRY" caption into Label2. Every
' handler here drives the same controls (wmp, Flash1, Label2, TextBox1 and Buttons 4, 6 and 16),
' so the last matching double-click decides what plays and what the caption says.
Imports WMPLib
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each If below is independent rather than an ElseIf chain, so every label is tested on every
    ''' double-click. Because the labels are distinct, at most one block runs. The selected item is
    ''' compared with = as an Object against a String, which relies on late-bound comparison. With
    ''' no selection, SelectedItem is Nothing, which compares as an empty string, so no block
    ''' matches and the form is left as it was.
    ''' </summary>
    Private Sub ListBoxNETHERLANDS_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxNETHERLANDS.DoubleClick
        ' The label must match the list box entry's text exactly, including spacing, or the block
        ' is skipped silently. Adding a channel means adding the entry to ListBoxNETHERLANDS and a
        ' block here with the identical text.
        If ListBoxNETHERLANDS.SelectedItem = "1 TV" Then
            ' The literal """" is a one-character string holding a single quote mark. It replaces
            ' whatever movie Flash1 was set to before the media player takes over the visible
            ' area.
            Flash1.Movie = """"
            ' BringToFront puts a control on top of its siblings, so the order of these calls
            ' matters. wmp is raised first and each later control lands above it, leaving Button6
            ' topmost. Raising wmp after the buttons, label and text box would bury them under the
            ' player.
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            ' Assigning URL makes the player open this ASX playlist. With the player's default
            ' autoStart setting, playback begins without a separate play call. The controls are
            ' raised first, so the player is already in front when loading starts.
            wmp.URL = "http://channels.example/extra/asx/1TVNED.asx?attredirects=0&d=1"
            ' The caption is always the list label, then " : : ", then the country in capitals.
            ' For example, picking "1 TV" gives "1 TV : : NETHERLANDS".
            Label2.Text = "1 TV : : NETHERLANDS"
        End If
        ' Same sequence as the block above. Only the playlist file name and the caption change
        ' from one channel block to the next.
        If ListBoxNETHERLANDS.SelectedItem = "2E KAMER" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/asx/2eKamerNED.asx?attredirects=0&d=1"
            Label2.Text = "2E KAMER : : NETHERLANDS"
        End If
        ' The playlist file name is the channel name in mixed case with no spaces, plus a country
        ' suffix. Here "ARENA TV" maps to ArenaTVNED.asx, and the query string is identical across
        ' all channels.
        If ListBoxNETHERLANDS.SelectedItem = "ARENA TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/asx/ArenaTVNED.asx?attredirects=0&d=1"
            Label2.Text = "ARENA TV : : NETHERLANDS"
        End If
        If ListBoxNETHERLANDS.SelectedItem = "GPTV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/asx/GPTVNED.asx?attredirects=0&d=1"
            Label2.Text = "GPTV : : NETHERLANDS"
        End If
        If ListBoxNETHERLANDS.SelectedItem = "LOOK TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/asx/LookTVNED.asx?attredirects=0&d=1"
            Label2.Text = "LOOK TV : : NETHERLANDS"
        End If
        If ListBoxNETHERLANDS.SelectedItem = "MIX 105" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/asx/Mix105NED.asx?attredirects=0&d=1"
            Label2.Text = "MIX 105 : : NETHERLANDS"
        End If
        ' Labels may be longer than one or two words. "NICKELODEON JR" must match the list entry
        ' character for character, spaces included.
        If ListBoxNETHERLANDS.SelectedItem = "NICKELODEON JR" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/asx/NickelodeonJrNED.asx?attredirects=0&d=1"
            Label2.Text = "NICKELODEON JR : : NETHERLANDS"
        End If
        If ListBoxNETHERLANDS.SelectedItem = "NIJMEGEN 1" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/asx/Nijmegen1NED.asx?attredirects=0&d=1"
            Label2.Text = "NIJMEGEN 1 : : NETHERLANDS"
        End If
        If ListBoxNETHERLANDS.SelectedItem = "OMROEP EDE" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/asx/OmroepEdeNED.asx?attredirects=0&d=1"
            Label2.Text = "OMROEP EDE : : NETHERLANDS"
        End If
        ' Because the URL is assigned directly, a second double-click on the same channel
        ' reassigns the same URL. This makes the player reopen the playlist rather than ignore the
        ' request.
        If ListBoxNETHERLANDS.SelectedItem = "OMROEP FRYSLAN" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/asx/OmroepFryslanNED.asx?attredirects=0&d=1"
            Label2.Text = "OMROEP FRYSLAN : : NETHERLANDS"
        End If
        If ListBoxNETHERLANDS.SelectedItem = "OMROEP ZEELAND" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/asx/OmroepZeelandNED.asx?attredirects=0&d=1"
            Label2.Text = "OMROEP ZEELAND : : NETHERLANDS"
        End If
        If ListBoxNETHERLANDS.SelectedItem = "OOG TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/asx/OogTVNED.asx?attredirects=0&d=1"
            Label2.Text = "OOG TV : : NETHERLANDS"
        End If
        If ListBoxNETHERLANDS.SelectedItem = "ORTS OOSTERHOUT" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/asx/ORTSOosterhoutNED.asx?attredirects=0&d=1"
            Label2.Text = "ORTS OOSTERHOUT : : NETHERLANDS"
        End If
        ' The file name does not always keep the label's capitalisation. "PARTYPATROL" maps to
        ' PartypatrolNED.asx, so file names have to be copied exactly as written, not rebuilt from
        ' the label.
        If ListBoxNETHERLANDS.SelectedItem = "PARTYPATROL" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/asx/PartypatrolNED.asx?attredirects=0&d=1"
            Label2.Text = "PARTYPATROL : : NETHERLANDS"
        End If
        If ListBoxNETHERLANDS.SelectedItem = "PI6A TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/asx/PI6ATVNED.asx?attredirects=0&d=1"
            Label2.Text = "PI6A TV : : NETHERLANDS"
        End If
        If ListBoxNETHERLANDS.SelectedItem = "REGIO TV UTRECHT" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/asx/RegioTVUtrechtNED.asx?attredirects=0&d=1"
            Label2.Text = "REGIO TV UTRECHT : : NETHERLANDS"
        End If
        If ListBoxNETHERLANDS.SelectedItem = "RTV CHANNEL" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/asx/RTVChannelNED.asx?attredirects=0&d=1"
            Label2.Text = "RTV CHANNEL : : NETHERLANDS"
        End If
        ' This file name carries an extra "HQ" that the label does not have, which is another
        ' reason the URL cannot be derived from the list text.
        If ListBoxNETHERLANDS.SelectedItem = "RTV DORDRECHT" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/asx/RTVDordrechtHQNED.asx?attredirects=0&d=1"
            Label2.Text = "RTV DORDRECHT : : NETHERLANDS"
        End If
        If ListBoxNETHERLANDS.SelectedItem = "RTV DRENTHE" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/asx/RTVDrentheNED.asx?attredirects=0&d=1"
            Label2.Text = "RTV DRENTHE : : NETHERLANDS"
        End If
        If ListBoxNETHERLANDS.SelectedItem = "RTV KATWIJK" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/asx/RTVKatwijkNED.asx?attredirects=0&d=1"
            Label2.Text = "RTV KATWIJK : : NETHERLANDS"
        End If
        If ListBoxNETHERLANDS.SelectedItem = "RTV NOORD" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/asx/RTVNoordNED.asx?attredirects=0&d=1"
            Label2.Text = "RTV NOORD : : NETHERLANDS"
        End If
        If ListBoxNETHERLANDS.SelectedItem = "RTV NUNSPEET" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/asx/RTVNunspeetNED.asx?attredirects=0&d=1"
            Label2.Text = "RTV NUNSPEET : : NETHERLANDS"
        End If
        If ListBoxNETHERLANDS.SelectedItem = "RTV OOST" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/asx/RTVOostNED.asx?attredirects=0&d=1"
            Label2.Text = "RTV OOST : : NETHERLANDS"
        End If
        If ListBoxNETHERLANDS.SelectedItem = "RTV RIJNMOND" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/asx/RTVRijnmondNED.asx?attredirects=0&d=1"
            Label2.Text = "RTV RIJNMOND : : NETHERLANDS"
        End If
        If ListBoxNETHERLANDS.SelectedItem = "SALTO A1" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/asx/SaltoA1NED.asx?attredirects=0&d=1"
            Label2.Text = "SALTO A1 : : NETHERLANDS"
        End If
        ' "SALTO A1" and "SALTO A2" differ only in their last character. A list entry typed as
        ' "SALTO A" would match neither block and would play nothing.
        If ListBoxNETHERLANDS.SelectedItem = "SALTO A2" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/asx/SaltoA2NED.asx?attredirects=0&d=1"
            Label2.Text = "SALTO A2 : : NETHERLANDS"
        End If
        If ListBoxNETHERLANDS.SelectedItem = "STADS TV UTRECHT" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/asx/StadsTVUtrechtNED.asx?attredirects=0&d=1"
            Label2.Text = "STADS TV UTRECHT : : NETHERLANDS"
        End If
        If ListBoxNETHERLANDS.SelectedItem = "TV HEUSDEN" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/asx/TVHeusdenNED.asx?attredirects=0&d=1"
            Label2.Text = "TV HEUSDEN : : NETHERLANDS"
        End If
        If ListBoxNETHERLANDS.SelectedItem = "TV LIMBURG L1" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/asx/TVLimburgL1NED.asx?attredirects=0&d=1"
            Label2.Text = "TV LIMBURG L1 : : NETHERLANDS"
        End If
        ' The file name uses the label and then the suffix with no separator. "TVN" becomes
        ' TVNNED.asx, a doubled N that is easy to mistype when editing.
        If ListBoxNETHERLANDS.SelectedItem = "TVN" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/asx/TVNNED.asx?attredirects=0&d=1"
            Label2.Text = "TVN : : NETHERLANDS"
        End If
        If ListBoxNETHERLANDS.SelectedItem = "TV WEST" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/asx/TVWestNED.asx?attredirects=0&d=1"
            Label2.Text = "TV WEST : : NETHERLANDS"
        End If
        ' This is the last Netherlands block. A selection that matches none of the labels above
        ' ends the handler with Flash1, the z-order, the player URL and the caption all unchanged.
        If ListBoxNETHERLANDS.SelectedItem = "ZEILSTEEN TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/asx/ZeilsteenTVNED.asx?attredirects=0&d=1"
            Label2.Text = "ZEILSTEEN TV : : NETHERLANDS"
        End If
    End Sub
    ''' <summary>
    ''' This handler follows the same per-channel sequence for a list box holding one channel. Its
    ''' country suffix in both the file name and the caption is spelled out in full rather than
    ''' abbreviated.
    ''' </summary>
    Private Sub ListBoxNETHERLANDSANTILLES_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBoxNETHERLANDSANTILLES.DoubleClick
        If ListBoxNETHERLANDSANTILLES.SelectedItem = "TELE CURACAO" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            ' The suffix here is the whole country name, NetherlandsAntilles. The suffixes are not
            ' a uniform code, so each URL has to be taken as written.
            wmp.URL = "http://channels.example/extra/asx/TeleCuracaoNetherlandsAntilles.asx?attredirects=0&d=1"
            Label2.Text = "TELE CURACAO : : NETHERLANDS ANTILLES"
        End If
    End Sub
    ''' <summary>
    ''' This handler checks two labels with independent If blocks. The suffix in its file names is
    ''' NZL, while the caption spells out NEW ZEALAND.
    ''' </summary>
    Private Sub ListBoxNEWZEALAND_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBoxNEWZEALAND.DoubleClick
        If ListBoxNEWZEALAND.SelectedItem = "PARLIAMENT TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/asx/ParliamentTVNZL.asx?attredirects=0&d=1"
            Label2.Text = "PARLIAMENT TV : : NEW ZEALAND"
        End If
        ' This block leaves wmp and the companion controls in the same z-order as every other
        ' block, so switching channels never changes which control sits on top.
        If ListBoxNEWZEALAND.SelectedItem = "SHINE TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/asx/ShineTVNZL.asx?attredirects=0&d=1"
            Label2.Text = "SHINE TV : : NEW ZEALAND"
        End If
    End Sub
    ''' <summary>
    ''' There is a single channel check for this country list. The caption's country part matches
    ''' the file-name suffix in capitals, NICARAGUA.
    ''' </summary>
    Private Sub ListBoxNICARAGUA_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBoxNICARAGUA.DoubleClick
        If ListBoxNICARAGUA.SelectedItem = "CANAL 2" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/asx/Canal2NICARAGUA.asx?attredirects=0&d=1"
            Label2.Text = "CANAL 2 : : NICARAGUA"
        End If
    End Sub
    ''' <summary>
    ''' This handler tests three labels. Its file names use the suffix NIG, while the caption spells
    ''' out NIGERIA.
    ''' </summary>
    Private Sub ListBoxNIGERIA_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBoxNIGERIA.DoubleClick
        If ListBoxNIGERIA.SelectedItem = "DCLM CHANNEL" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/asx/DCLMChannelNIG.asx?attredirects=0&d=1"
            Label2.Text = "DCLM CHANNEL : : NIGERIA"
        End If
        If ListBoxNIGERIA.SelectedItem = "EMMANUEL TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/asx/EmmanuelTVNIG.asx?attredirects=0&d=1"
            Label2.Text = "EMMANUEL TV : : NIGERIA"
        End If
        ' The label and the file name share the same single word, differing only in
        ' capitalisation. This gives LoveworldNIG.asx for "LOVEWORLD".
        If ListBoxNIGERIA.SelectedItem = "LOVEWORLD" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/asx/LoveworldNIG.asx?attredirects=0&d=1"
            Label2.Text = "LOVEWORLD : : NIGERIA"
        End If
    End Sub
    ''' <summary>
    ''' There is a single channel check. The file-name suffix is NOR, while the caption spells out
    ''' NORWAY.
    ''' </summary>
    Private Sub ListBoxNORWAY_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBoxNORWAY.DoubleClick
        If ListBoxNORWAY.SelectedItem = "NRK ROGALAND" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/asx/NRKRogalandNOR.asx?attredirects=0&d=1"
            Label2.Text = "NRK ROGALAND : : NORWAY"
        End If
    End Sub
    ''' <summary>
    ''' There is a single channel check, where the country name appears both inside the label and as
    ''' the file-name suffix. This gives TVOmanOMAN.asx and the caption "TV OMAN : : OMAN".
    ''' </summary>
    Private Sub ListBoxOMAN_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBoxOMAN.DoubleClick
        If ListBoxOMAN.SelectedItem = "TV OMAN" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            ' As in every block, the URL is set only after the player has been raised, so a newly
            ' chosen channel always starts in front of the other controls.
            wmp.URL = "http://channels.example/extra/asx/TVOmanOMAN.asx?attredirects=0&d=1"
            Label2.Text = "TV OMAN : : OMAN"
        End If
    End Sub

End Class
