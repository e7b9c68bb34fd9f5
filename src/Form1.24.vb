' Each handler here reacts to a double-click on one country's channel list by checking the
' selected text against fixed channel names and, on a match, switching the form from Flash to the
' media player. Every matching branch does the same four steps in the same order: clear
' Flash1.Movie, raise wmp and then the overlay controls in the z-order, point wmp at that
' channel's .asx address, and write "CHANNEL : : COUNTRY" into Label2. The handlers share no state
' except these form controls. The last channel chosen decides what the player and label show.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only "STAN TV" is checked, so double-clicking any other entry in this list leaves the
    ''' player, label and Flash control unchanged.
    ''' </summary>
    Private Sub ListBoxKYRGYZSTAN_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBoxKYRGYZSTAN.DoubleClick
        ' SelectedItem is an Object compared with a String, so Visual Basic does a late-bound
        ' comparison. An empty selection (Nothing) does not match any name, so a double-click on
        ' blank space changes nothing.
        If ListBoxKYRGYZSTAN.SelectedItem = "STAN TV" Then
            ' Chr(34) is the one-character string made of a double quotation mark. Assigning it
            ' replaces whatever movie path Flash1 held before, so the previous Flash content is
            ' cleared before the player takes over.
            Me.Flash1.Movie = Chr(34)
            ' wmp is raised first so the five controls raised after it stack above it. Each
            ' BringToFront puts its control on top, so Button6, raised last, ends uppermost.
            ' Moving wmp later in this sequence would cover the buttons, label and text box.
            Me.wmp.BringToFront()
            Me.Button4.BringToFront()
            Me.Button16.BringToFront()
            Me.Label2.BringToFront()
            Me.TextBox1.BringToFront()
            Me.Button6.BringToFront()
            ' Assigning URL hands the player a playlist address. The file name is the channel name
            ' without spaces, followed by the country in capitals and ".asx", with the same
            ' "?attredirects=0&d=1" query as every other branch.
            Me.wmp.URL = "http://tvlist.example/extra/asx/StanTVKYRGYZSTAN.asx?attredirects=0&d=1"
            ' The label format joins the channel and country with " : : ". For example, "STAN TV"
            ' and "KYRGYZSTAN" give "STAN TV : : KYRGYZSTAN".
            Me.Label2.Text = "STAN TV : : KYRGYZSTAN"
        End If
    End Sub

    ''' <summary>
    ''' This handler uses separate If blocks rather than ElseIf, so all three tests run on each
    ''' double-click. The names are distinct, so at most one block fires, and their order does not
    ''' matter.
    ''' </summary>
    Private Sub ListBoxLATVIA_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBoxLATVIA.DoubleClick
        ' Matching is on the exact item text, so renaming an entry in ListBoxLATVIA without
        ' changing this literal leaves that entry doing nothing.
        If ListBoxLATVIA.SelectedItem = "1 MUSIC" Then
            Me.Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Me.Button4.BringToFront()
            Me.Button16.BringToFront()
            Me.Label2.BringToFront()
            Me.TextBox1.BringToFront()
            Me.Button6.BringToFront()
            ' Only the URL and label text differ between branches. The rest of the block is
            ' identical to every other channel's block, so a change to the shared sequence has to
            ' be made in each of them.
            Me.wmp.URL = "http://tvlist.example/extra/asx/1MusicLATVIA.asx?attredirects=0&d=1"
            Me.Label2.Text = "1 MUSIC : : LATVIA"
        End If
        ' "EUROS TV" maps to the file EurosTVLATVIA.asx, which uses mixed case for the channel
        ' part and capitals for the country.
        If ListBoxLATVIA.SelectedItem = "EUROS TV" Then
            Me.Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Me.Button4.BringToFront()
            Me.Button16.BringToFront()
            Me.Label2.BringToFront()
            Me.TextBox1.BringToFront()
            Me.Button6.BringToFront()
            Me.wmp.URL = "http://tvlist.example/extra/asx/EurosTVLATVIA.asx?attredirects=0&d=1"
            Me.Label2.Text = "EUROS TV : : LATVIA"
        End If
        ' The digits and spaces in "TV 24" become "TV24" in the file name, and the label keeps the
        ' original spacing: "TV 24 : : LATVIA".
        If ListBoxLATVIA.SelectedItem = "TV 24" Then
            Me.Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Me.Button4.BringToFront()
            Me.Button16.BringToFront()
            Me.Label2.BringToFront()
            Me.TextBox1.BringToFront()
            Me.Button6.BringToFront()
            Me.wmp.URL = "http://tvlist.example/extra/asx/TV24LATVIA.asx?attredirects=0&d=1"
            Me.Label2.Text = "TV 24 : : LATVIA"
        End If
    End Sub

    ''' <summary>
    ''' Three channels are handled in this list: AL MANAR, AL QUDS AL ARABI and FUTURE TV. Any other
    ''' item text is ignored.
    ''' </summary>
    Private Sub ListBoxLEBANON_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBoxLEBANON.DoubleClick
        If ListBoxLEBANON.SelectedItem = "AL MANAR" Then
            Me.Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Me.Button4.BringToFront()
            Me.Button16.BringToFront()
            Me.Label2.BringToFront()
            Me.TextBox1.BringToFront()
            Me.Button6.BringToFront()
            Me.wmp.URL = "http://tvlist.example/extra/asx/AlManarLEBANON.asx?attredirects=0&d=1"
            Me.Label2.Text = "AL MANAR : : LEBANON"
        End If
        ' Multi-word names lose their spaces in the file name. "AL QUDS AL ARABI" becomes
        ' AlQudsAlArabiLEBANON.asx, while the label shows the name as listed.
        If ListBoxLEBANON.SelectedItem = "AL QUDS AL ARABI" Then
            Me.Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Me.Button4.BringToFront()
            Me.Button16.BringToFront()
            Me.Label2.BringToFront()
            Me.TextBox1.BringToFront()
            Me.Button6.BringToFront()
            Me.wmp.URL = "http://tvlist.example/extra/asx/AlQudsAlArabiLEBANON.asx?attredirects=0&d=1"
            Me.Label2.Text = "AL QUDS AL ARABI : : LEBANON"
        End If
        If ListBoxLEBANON.SelectedItem = "FUTURE TV" Then
            Me.Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Me.Button4.BringToFront()
            Me.Button16.BringToFront()
            Me.Label2.BringToFront()
            Me.TextBox1.BringToFront()
            Me.Button6.BringToFront()
            Me.wmp.URL = "http://tvlist.example/extra/asx/FutureTVLEBANON.asx?attredirects=0&d=1"
            Me.Label2.Text = "FUTURE TV : : LEBANON"
        End If
    End Sub

    ''' <summary>
    ''' Only "AL MADINA" is recognised in this list.
    ''' </summary>
    Private Sub ListBoxLIBYA_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBoxLIBYA.DoubleClick
        If ListBoxLIBYA.SelectedItem = "AL MADINA" Then
            Me.Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Me.Button4.BringToFront()
            Me.Button16.BringToFront()
            Me.Label2.BringToFront()
            Me.TextBox1.BringToFront()
            Me.Button6.BringToFront()
            ' Unlike most other branches, the country part of this file name is "Libya" in mixed
            ' case, not "LIBYA". The label still uses capitals, so the two are not built from one
            ' shared string.
            Me.wmp.URL = "http://tvlist.example/extra/asx/AlMadinaLibya.asx?attredirects=0&d=1"
            Me.Label2.Text = "AL MADINA : : LIBYA"
        End If
    End Sub

    ''' <summary>
    ''' A single entry, "STV", is handled. Its file name is simply the entry text plus
    ''' "LITHUANIA.asx".
    ''' </summary>
    Private Sub ListBoxLITHUANIA_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBoxLITHUANIA.DoubleClick
        If ListBoxLITHUANIA.SelectedItem = "STV" Then
            Me.Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Me.Button4.BringToFront()
            Me.Button16.BringToFront()
            Me.Label2.BringToFront()
            Me.TextBox1.BringToFront()
            Me.Button6.BringToFront()
            Me.wmp.URL = "http://tvlist.example/extra/asx/STVLITHUANIA.asx?attredirects=0&d=1"
            Me.Label2.Text = "STV : : LITHUANIA"
        End If
    End Sub

    ''' <summary>
    ''' Each test compares against the full item text. "RTM 1" and "RTM 2" differ only in their last
    ''' character, so they do not both match the same item.
    ''' </summary>
    Private Sub ListBoxMALAYSIA_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBoxMALAYSIA.DoubleClick
        If ListBoxMALAYSIA.SelectedItem = "RTM 1" Then
            Me.Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Me.Button4.BringToFront()
            Me.Button16.BringToFront()
            Me.Label2.BringToFront()
            Me.TextBox1.BringToFront()
            Me.Button6.BringToFront()
            Me.wmp.URL = "http://tvlist.example/extra/asx/RTM1MALAYSIA.asx?attredirects=0&d=1"
            Me.Label2.Text = "RTM 1 : : MALAYSIA"
        End If
        If ListBoxMALAYSIA.SelectedItem = "RTM 2" Then
            Me.Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Me.Button4.BringToFront()
            Me.Button16.BringToFront()
            Me.Label2.BringToFront()
            Me.TextBox1.BringToFront()
            Me.Button6.BringToFront()
            Me.wmp.URL = "http://tvlist.example/extra/asx/RTM2MALAYSIA.asx?attredirects=0&d=1"
            Me.Label2.Text = "RTM 2 : : MALAYSIA"
        End If
        If ListBoxMALAYSIA.SelectedItem = "TV 3" Then
            Me.Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Me.Button4.BringToFront()
            Me.Button16.BringToFront()
            Me.Label2.BringToFront()
            Me.TextBox1.BringToFront()
            Me.Button6.BringToFront()
            Me.wmp.URL = "http://tvlist.example/extra/asx/TV3MALAYSIA.asx?attredirects=0&d=1"
            Me.Label2.Text = "TV 3 : : MALAYSIA"
        End If
    End Sub

    ''' <summary>
    ''' Five channels are checked one after another. A double-click runs all five comparisons, but
    ''' at most one branch sets the player and label.
    ''' </summary>
    Private Sub ListBoxMALTA_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBoxMALTA.DoubleClick
        If ListBoxMALTA.SelectedItem = "E22 TV" Then
            Me.Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Me.Button4.BringToFront()
            Me.Button16.BringToFront()
            Me.Label2.BringToFront()
            Me.TextBox1.BringToFront()
            Me.Button6.BringToFront()
            Me.wmp.URL = "http://tvlist.example/extra/asx/E22TVMALTA.asx?attredirects=0&d=1"
            Me.Label2.Text = "E22 TV : : MALTA"
        End If
        If ListBoxMALTA.SelectedItem = "NET TV" Then
            Me.Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Me.Button4.BringToFront()
            Me.Button16.BringToFront()
            Me.Label2.BringToFront()
            Me.TextBox1.BringToFront()
            Me.Button6.BringToFront()
            Me.wmp.URL = "http://tvlist.example/extra/asx/NetTVMALTA.asx?attredirects=0&d=1"
            Me.Label2.Text = "NET TV : : MALTA"
        End If
        If ListBoxMALTA.SelectedItem = "SMASH TV" Then
            Me.Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Me.Button4.BringToFront()
            Me.Button16.BringToFront()
            Me.Label2.BringToFront()
            Me.TextBox1.BringToFront()
            Me.Button6.BringToFront()
            Me.wmp.URL = "http://tvlist.example/extra/asx/SmashTVMALTA.asx?attredirects=0&d=1"
            Me.Label2.Text = "SMASH TV : : MALTA"
        End If
        If ListBoxMALTA.SelectedItem = "SUPER 1" Then
            Me.Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Me.Button4.BringToFront()
            Me.Button16.BringToFront()
            Me.Label2.BringToFront()
            Me.TextBox1.BringToFront()
            Me.Button6.BringToFront()
            Me.wmp.URL = "http://tvlist.example/extra/asx/Super1MALTA.asx?attredirects=0&d=1"
            Me.Label2.Text = "SUPER 1 : : MALTA"
        End If
        ' "TVM" is also a channel name in the Mauritania handler. The two cannot conflict because
        ' each handler reads only its own list box: this one loads TVMMALTA.asx, the other
        ' TVMMauritania.asx.
        If ListBoxMALTA.SelectedItem = "TVM" Then
            Me.Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Me.Button4.BringToFront()
            Me.Button16.BringToFront()
            Me.Label2.BringToFront()
            Me.TextBox1.BringToFront()
            Me.Button6.BringToFront()
            Me.wmp.URL = "http://tvlist.example/extra/asx/TVMMALTA.asx?attredirects=0&d=1"
            Me.Label2.Text = "TVM : : MALTA"
        End If
    End Sub

    ''' <summary>
    ''' This handler has one entry, "TVM", which shares its text with a Malta channel. The list box
    ''' that raised the event decides which address is loaded.
    ''' </summary>
    Private Sub ListBoxMAURITANIA_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBoxMAURITANIA.DoubleClick
        If ListBoxMAURITANIA.SelectedItem = "TVM" Then
            Me.Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Me.Button4.BringToFront()
            Me.Button16.BringToFront()
            Me.Label2.BringToFront()
            Me.TextBox1.BringToFront()
            Me.Button6.BringToFront()
            ' The country part here is "Mauritania" in mixed case, and the label uses "MAURITANIA"
            ' in capitals.
            Me.wmp.URL = "http://tvlist.example/extra/asx/TVMMauritania.asx?attredirects=0&d=1"
            Me.Label2.Text = "TVM : : MAURITANIA"
        End If
    End Sub

    ''' <summary>
    ''' This is the largest list in the file, with thirteen separate tests. Every Mexico address
    ''' ends in "MEX.asx" instead of the full country name, while each label spells out "MEXICO".
    ''' </summary>
    Private Sub ListBoxMEXICO_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBoxMEXICO.DoubleClick
        ' Names that begin with digits, such as "54 TV", follow the same rule. Spaces are dropped
        ' and the suffix is added, giving 54TVMEX.asx.
        If ListBoxMEXICO.SelectedItem = "54 TV" Then
            Me.Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Me.Button4.BringToFront()
            Me.Button16.BringToFront()
            Me.Label2.BringToFront()
            Me.TextBox1.BringToFront()
            Me.Button6.BringToFront()
            Me.wmp.URL = "http://tvlist.example/extra/asx/54TVMEX.asx?attredirects=0&d=1"
            Me.Label2.Text = "54 TV : : MEXICO"
        End If
        If ListBoxMEXICO.SelectedItem = "AGUASCALIENTES TV" Then
            Me.Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Me.Button4.BringToFront()
            Me.Button16.BringToFront()
            Me.Label2.BringToFront()
            Me.TextBox1.BringToFront()
            Me.Button6.BringToFront()
            Me.wmp.URL = "http://tvlist.example/extra/asx/AguascalientesTVMEX.asx?attredirects=0&d=1"
            Me.Label2.Text = "AGUASCALIENTES TV : : MEXICO"
        End If
        If ListBoxMEXICO.SelectedItem = "ASTRO TV" Then
            Me.Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Me.Button4.BringToFront()
            Me.Button16.BringToFront()
            Me.Label2.BringToFront()
            Me.TextBox1.BringToFront()
            Me.Button6.BringToFront()
            Me.wmp.URL = "http://tvlist.example/extra/asx/AstroTVMEX.asx?attredirects=0&d=1"
            Me.Label2.Text = "ASTRO TV : : MEXICO"
        End If
        If ListBoxMEXICO.SelectedItem = "CANAL 13 TRECE TV" Then
            Me.Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Me.Button4.BringToFront()
            Me.Button16.BringToFront()
            Me.Label2.BringToFront()
            Me.TextBox1.BringToFront()
            Me.Button6.BringToFront()
            Me.wmp.URL = "http://tvlist.example/extra/asx/Canal13TreceTVMEX.asx?attredirects=0&d=1"
            Me.Label2.Text = "CANAL 13 TRECE TV : : MEXICO"
        End If
        If ListBoxMEXICO.SelectedItem = "CANAL 44" Then
            Me.Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Me.Button4.BringToFront()
            Me.Button16.BringToFront()
            Me.Label2.BringToFront()
            Me.TextBox1.BringToFront()
            Me.Button6.BringToFront()
            Me.wmp.URL = "http://tvlist.example/extra/asx/Canal44MEX.asx?attredirects=0&d=1"
            Me.Label2.Text = "CANAL 44 : : MEXICO"
        End If
        ' The item text contains a hyphen and must match exactly, including the spaces on both
        ' sides of "-".
        If ListBoxMEXICO.SelectedItem = "CANAL 53 - UANL TV" Then
            Me.Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Me.Button4.BringToFront()
            Me.Button16.BringToFront()
            Me.Label2.BringToFront()
            Me.TextBox1.BringToFront()
            Me.Button6.BringToFront()
            ' %28 and %29 are the standard percent-encodings of "(" and ")". The address therefore
            ' names a file with the UANL TV part in parentheses, unlike the hyphen shown in the
            ' list and the label.
            Me.wmp.URL = "http://tvlist.example/extra/asx/Canal53%28UANLTV%29MEX.asx?attredirects=0&d=1"
            Me.Label2.Text = "CANAL 53 - UANL TV : : MEXICO"
        End If
        ' "ESPANOL" is written without an accent here, so the list item must use the same
        ' unaccented spelling to match.
        If ListBoxMEXICO.SelectedItem = "HOPE CHANNEL ESPANOL" Then
            Me.Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Me.Button4.BringToFront()
            Me.Button16.BringToFront()
            Me.Label2.BringToFront()
            Me.TextBox1.BringToFront()
            Me.Button6.BringToFront()
            Me.wmp.URL = "http://tvlist.example/extra/asx/HopeChannelEspanolMEX.asx?attredirects=0&d=1"
            Me.Label2.Text = "HOPE CHANNEL ESPANOL : : MEXICO"
        End If
        If ListBoxMEXICO.SelectedItem = "INTER TV" Then
            Me.Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Me.Button4.BringToFront()
            Me.Button16.BringToFront()
            Me.Label2.BringToFront()
            Me.TextBox1.BringToFront()
            Me.Button6.BringToFront()
            Me.wmp.URL = "http://tvlist.example/extra/asx/InterTVMEX.asx?attredirects=0&d=1"
            Me.Label2.Text = "INTER TV : : MEXICO"
        End If
        ' The channel name itself contains "MEXICO", so the label reads "MEXICO TRAVEL CHANNEL : :
        ' MEXICO" and the file name ends in "ChannelMEX".
        If ListBoxMEXICO.SelectedItem = "MEXICO TRAVEL CHANNEL" Then
            Me.Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Me.Button4.BringToFront()
            Me.Button16.BringToFront()
            Me.Label2.BringToFront()
            Me.TextBox1.BringToFront()
            Me.Button6.BringToFront()
            Me.wmp.URL = "http://tvlist.example/extra/asx/MexicoTravelChannelMEX.asx?attredirects=0&d=1"
            Me.Label2.Text = "MEXICO TRAVEL CHANNEL : : MEXICO"
        End If
        If ListBoxMEXICO.SelectedItem = "PDV TV" Then
            Me.Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Me.Button4.BringToFront()
            Me.Button16.BringToFront()
            Me.Label2.BringToFront()
            Me.TextBox1.BringToFront()
            Me.Button6.BringToFront()
            Me.wmp.URL = "http://tvlist.example/extra/asx/PDVTVMEX.asx?attredirects=0&d=1"
            Me.Label2.Text = "PDV TV : : MEXICO"
        End If
        ' "RTV" is short enough that the file name is just the name plus the suffix: RTVMEX.asx.
        If ListBoxMEXICO.SelectedItem = "RTV" Then
            Me.Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Me.Button4.BringToFront()
            Me.Button16.BringToFront()
            Me.Label2.BringToFront()
            Me.TextBox1.BringToFront()
            Me.Button6.BringToFront()
            Me.wmp.URL = "http://tvlist.example/extra/asx/RTVMEX.asx?attredirects=0&d=1"
            Me.Label2.Text = "RTV : : MEXICO"
        End If
        If ListBoxMEXICO.SelectedItem = "SINTESIS TV" Then
            Me.Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Me.Button4.BringToFront()
            Me.Button16.BringToFront()
            Me.Label2.BringToFront()
            Me.TextBox1.BringToFront()
            Me.Button6.BringToFront()
            Me.wmp.URL = "http://tvlist.example/extra/asx/SintesisTVMEX.asx?attredirects=0&d=1"
            Me.Label2.Text = "SINTESIS TV : : MEXICO"
        End If
        If ListBoxMEXICO.SelectedItem = "TV EDUCATIVA" Then
            Me.Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Me.Button4.BringToFront()
            Me.Button16.BringToFront()
            Me.Label2.BringToFront()
            Me.TextBox1.BringToFront()
            Me.Button6.BringToFront()
            Me.wmp.URL = "http://tvlist.example/extra/asx/TVEducativaMEX.asx?attredirects=0&d=1"
            Me.Label2.Text = "TV EDUCATIVA : : MEXICO"
        End If
        If ListBoxMEXICO.SelectedItem = "VISION TV" Then
            Me.Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Me.Button4.BringToFront()
            Me.Button16.BringToFront()
            Me.Label2.BringToFront()
            Me.TextBox1.BringToFront()
            Me.Button6.BringToFront()
            Me.wmp.URL = "http://tvlist.example/extra/asx/VisionTVMEX.asx?attredirects=0&d=1"
            Me.Label2.Text = "VISION TV : : MEXICO"
        End If
    End Sub

    ''' <summary>
    ''' Only "BUSUIOC TV" is recognised in the Moldova list.
    ''' </summary>
    Private Sub ListBoxMOLDOVA_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBoxMOLDOVA.DoubleClick
        If ListBoxMOLDOVA.SelectedItem = "BUSUIOC TV" Then
            Me.Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Me.Button4.BringToFront()
            Me.Button16.BringToFront()
            Me.Label2.BringToFront()
            Me.TextBox1.BringToFront()
            Me.Button6.BringToFront()
            Me.wmp.URL = "http://tvlist.example/extra/asx/BusuiocTVMOLDOVA.asx?attredirects=0&d=1"
            Me.Label2.Text = "BUSUIOC TV : : MOLDOVA"
        End If
    End Sub

    ''' <summary>
    ''' Only "SAGARMATHA TV" is recognised in the Nepal list. It follows the same clear, raise, load
    ''' and label order as every other branch.
    ''' </summary>
    Private Sub ListBoxNEPAL_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBoxNEPAL.DoubleClick
        If ListBoxNEPAL.SelectedItem = "SAGARMATHA TV" Then
            Me.Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Me.Button4.BringToFront()
            Me.Button16.BringToFront()
            Me.Label2.BringToFront()
            Me.TextBox1.BringToFront()
            Me.Button6.BringToFront()
            ' Removing the space from "SAGARMATHA TV" and adding "NEPAL.asx" gives the playlist
            ' file name in this address.
            Me.wmp.URL = "http://tvlist.example/extra/asx/SagarmathaTVNEPAL.asx?attredirects=0&d=1"
            Me.Label2.Text = "SAGARMATHA TV : : NEPAL"
        End If
    End Sub
End Class
