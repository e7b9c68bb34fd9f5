' Handles the channel menu by pointing the wmp player at one of many fixed ASX playlists. Each
' Click handler for a channel entry runs the same sequence: it sets Flash1's Movie to a
' one-character string, raises the player and a fixed set of controls (Button4, Button16, Label2,
' TextBox1, Button6) to the top of the z-order, assigns a playlist address to wmp.URL and writes a
' caption into Label2. The handlers keep no state of their own; they only overwrite these form
' controls, so whichever entry was clicked last decides what is shown. Playlists sit in one folder
' per region, and the caption's trailing tag (EXTRA, BIH, MNE, CRO, MKD, SLO, SRB) follows that
' folder. The SCT18 entry is the one exception: it opens Dialog1 and leaves the player alone.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The Handles clause ties this Sub to the menu item's Click event. Its body is the template
    ''' that every channel handler below repeats, differing only in the playlist path and the
    ''' caption, so a change to the shared steps has to be made separately in each copy.
    ''' </summary>
    Private Sub EUROSPORTNEWSRUSSIAToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EUROSPORTNEWSRUSSIAToolStripMenuItem.Click
        ' Chr(34) is the double-quote character, so Movie receives a string one character long
        ' rather than a file path. Whatever Flash1 held before is replaced on every channel
        ' switch, before the player is raised.
        Flash1.Movie = Chr(34)
        ' BringToFront puts a control at the top of its parent's z-order, so the order of these
        ' calls decides the stacking. wmp goes up first and each later call lands above it,
        ' leaving Button6 topmost, then TextBox1, Label2, Button16, Button4 and wmp. Reordering
        ' the lines changes which control covers which wherever they overlap.
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        ' TextBox1 is raised on every switch, but no handler in this class reads or writes its
        ' text. Its contents stay as they were across channel changes.
        TextBox1.BringToFront()
        Button6.BringToFront()
        ' The player is given an .asx address, which is a Windows Media metafile playlist, not a
        ' direct stream. The same two query parameters end every address in this class, so only
        ' the folder and the file name change between handlers.
        wmp.URL = "http://tvlists.example/extra/xtras/EUROSPORTNEWSRUS.asx?attredirects=0&d=1"
        ' The caption is written after the URL is assigned. If that assignment throws, Label2
        ' keeps the previous channel's name. The caption is the channel name, then the
        ' five-character separator " : : ", then a group tag; here the tag is EXTRA, matching the
        ' xtras folder.
        Label2.Text = "EUROSPORT NEWS RUSSIA : : EXTRA"
    End Sub

    ''' <summary>
    ''' Both EXTRA entries read from extra/xtras. Every other group has its own folder placed
    ''' directly under extra/.
    ''' </summary>
    Private Sub HBOToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HBOToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        ' Here the file stem equals the caption's channel name, HBO.asx for HBO. Most later
        ' handlers do not follow this, so a URL cannot be built from a caption by a string rule.
        wmp.URL = "http://tvlists.example/extra/xtras/HBO.asx?attredirects=0&d=1"
        Label2.Text = "HBO : : EXTRA"
    End Sub

    ''' <summary>
    ''' Unlike its neighbours, this handler touches neither Flash1 nor wmp nor Label2. A stream that
    ''' is already playing keeps going and keeps its caption while the dialog is up.
    ''' </summary>
    Private Sub SCT18ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SCT18ToolStripMenuItem.Click
        ' Show returns at once rather than waiting for Dialog1 to close, so the main form's menu
        ' stays usable while the dialog is open.
        Dialog1.Show()
    End Sub

    ''' <summary>
    ''' This handler opens the BIH group. Its playlists live in bosnaihercegovinasx, file names end
    ''' in BIH and captions end in ": : BIH". Words can be reordered between the two: the caption
    ''' NTV ARENA maps to ARENANTVBIH.asx.
    ''' </summary>
    Private Sub NTVARENAToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NTVARENAToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        ' The host and the extra/ segment are the same in every address here, and no shared base
        ' string exists. Moving the playlists to another host therefore means editing each literal
        ' in turn.
        wmp.URL = "http://tvlists.example/extra/bosnaihercegovinasx/ARENANTVBIH.asx?attredirects=0&d=1"
        Label2.Text = "NTV ARENA : : BIH"
    End Sub

    ''' <summary>
    ''' The caption "BHTV 1" has a space that the file BHTV1BIH.asx lacks. When a channel is
    ''' renamed, the caption literal and the path literal must each be changed by hand.
    ''' </summary>
    Private Sub BHTV1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BHTV1ToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://tvlists.example/extra/bosnaihercegovinasx/BHTV1BIH.asx?attredirects=0&d=1"
        Label2.Text = "BHTV 1 : : BIH"
    End Sub

    ''' <summary>
    ''' File names in this folder use mixed case, such as HemaTVBIH, while captions are all upper
    ''' case. The path's letter case has to be copied exactly as written, because the caption gives
    ''' no guide to it.
    ''' </summary>
    Private Sub TVHEMAToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TVHEMAToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://tvlists.example/extra/bosnaihercegovinasx/HemaTVBIH.asx?attredirects=0&d=1"
        Label2.Text = "TV HEMA : : BIH"
    End Sub

    ''' <summary>
    ''' HITRTVBIH.asx puts the station name before the RTV prefix, the reverse of the caption "RTV
    ''' HIT". NTVJATA below does the same, with JATANTVBIH for "NTV JATA".
    ''' </summary>
    Private Sub RTVHITToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RTVHITToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://tvlists.example/extra/bosnaihercegovinasx/HITRTVBIH.asx?attredirects=0&d=1"
        Label2.Text = "RTV HIT : : BIH"
    End Sub

    Private Sub NTVJATAToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NTVJATAToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://tvlists.example/extra/bosnaihercegovinasx/JATANTVBIH.asx?attredirects=0&d=1"
        Label2.Text = "NTV JATA : : BIH"
    End Sub

    ''' <summary>
    ''' This is the plainest BIH case: the file stem is the caption text plus the BIH suffix, giving
    ''' OBN to OBNBIH.asx.
    ''' </summary>
    Private Sub OBNToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OBNToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://tvlists.example/extra/bosnaihercegovinasx/OBNBIH.asx?attredirects=0&d=1"
        Label2.Text = "OBN : : BIH"
    End Sub

    Private Sub POSAVINATVToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles POSAVINATVToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://tvlists.example/extra/bosnaihercegovinasx/POSAVINATVBIH.asx?attredirects=0&d=1"
        Label2.Text = "POSAVINA TV : : BIH"
    End Sub

    ''' <summary>
    ''' The HQ entry has its own playlist file, RTVSLONHQBIH.asx, rather than a variant of a shared
    ''' address. Quality is chosen purely by which menu item is clicked.
    ''' </summary>
    Private Sub RTVSLONHQToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RTVSLONHQToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://tvlists.example/extra/bosnaihercegovinasx/RTVSLONHQBIH.asx?attredirects=0&d=1"
        Label2.Text = "RTV SLON HQ : : BIH"
    End Sub

    ''' <summary>
    ''' The file stem RTVZEZenicaBIH mixes an upper-case abbreviation with the mixed-case town name.
    ''' Like the other paths, it is not derivable from the caption "RTV ZENICA".
    ''' </summary>
    Private Sub RTVZENICAToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RTVZENICAToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://tvlists.example/extra/bosnaihercegovinasx/RTVZEZenicaBIH.asx?attredirects=0&d=1"
        Label2.Text = "RTV ZENICA : : BIH"
    End Sub

    Private Sub TVSIMICToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TVSIMICToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://tvlists.example/extra/bosnaihercegovinasx/SimicBIH.asx?attredirects=0&d=1"
        Label2.Text = "TV SIMIC : : BIH"
    End Sub

    ''' <summary>
    ''' The caption TVSA has no space and matches the file stem TVSABIH directly. For "TV X"
    ''' captions such as TV SIMIC, the file drops the TV prefix instead (SimicBIH.asx).
    ''' </summary>
    Private Sub TVSAToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TVSAToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://tvlists.example/extra/bosnaihercegovinasx/TVSABIH.asx?attredirects=0&d=1"
        Label2.Text = "TVSA : : BIH"
    End Sub

    ''' <summary>
    ''' For the caption "OTV VALENTINO", the file ValentinoBHOTVBIH.asx puts the name first and
    ''' inserts BH before OTV.
    ''' </summary>
    Private Sub OTVVALENTINOToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OTVVALENTINOToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://tvlists.example/extra/bosnaihercegovinasx/ValentinoBHOTVBIH.asx?attredirects=0&d=1"
        Label2.Text = "OTV VALENTINO : : BIH"
    End Sub

    Private Sub RTVVIKOMToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RTVVIKOMToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://tvlists.example/extra/bosnaihercegovinasx/VikomBIH.asx?attredirects=0&d=1"
        Label2.Text = "RTV VIKOM : : BIH"
    End Sub

    ''' <summary>
    ''' VOA entries in every group follow the pattern VOA plus language plus tag: VOABOSNIANBIH,
    ''' VOACROATIANCRO and VOAMACEDONIANMKD. This one closes the BIH group.
    ''' </summary>
    Private Sub VOABOSNIANToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VOABOSNIANToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://tvlists.example/extra/bosnaihercegovinasx/VOABOSNIANBIH.asx?attredirects=0&d=1"
        Label2.Text = "VOA BOSNIAN : : BIH"
    End Sub

    ''' <summary>
    ''' This handler opens the MNE group, which uses the crnagorasx folder, MNE file suffixes and
    ''' the ": : MNE" caption tag.
    ''' </summary>
    Private Sub RTVINToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RTVINToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://tvlists.example/extra/crnagorasx/INMNE.asx?attredirects=0&d=1"
        Label2.Text = "RTV IN : : MNE"
    End Sub

    Private Sub RTCGSATToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RTCGSATToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://tvlists.example/extra/crnagorasx/RTCGSATMNE.asx?attredirects=0&d=1"
        Label2.Text = "RTCG SAT : : MNE"
    End Sub

    ''' <summary>
    ''' The standard and HQ variants of RTV IN load different files: INMNE.asx drops the RTV prefix,
    ''' while RTVINHQMNE.asx keeps it.
    ''' </summary>
    Private Sub RTVINHQToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RTVINHQToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://tvlists.example/extra/crnagorasx/RTVINHQMNE.asx?attredirects=0&d=1"
        Label2.Text = "RTV IN HQ : : MNE"
    End Sub

    ''' <summary>
    ''' Despite its DIGITELTV name, this handler loads DEEJAYRADIOCRO.asx and sets the caption DEE
    ''' JAY RADIO. It also opens the CRO group, which uses the hrvatskasx folder and the CRO tag.
    ''' </summary>
    Private Sub DIGITELTVToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DIGITELTVToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://tvlists.example/extra/hrvatskasx/DEEJAYRADIOCRO.asx?attredirects=0&d=1"
        Label2.Text = "DEE JAY RADIO : : CRO"
    End Sub

    ''' <summary>
    ''' The trailing 1 marks a second menu item, and its Handles clause is the one wired to
    ''' DIGITELTVCRO.asx with the DIGITEL TV caption. If either item is renamed, the Handles clause
    ''' that points to it has to be checked.
    ''' </summary>
    Private Sub DIGITELTVToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DIGITELTVToolStripMenuItem1.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://tvlists.example/extra/hrvatskasx/DIGITELTVCRO.asx?attredirects=0&d=1"
        Label2.Text = "DIGITEL TV : : CRO"
    End Sub

    Private Sub GTVZADARToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GTVZADARToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://tvlists.example/extra/hrvatskasx/GTVZADARCRO.asx?attredirects=0&d=1"
        Label2.Text = "GTV ZADAR : : CRO"
    End Sub

    ''' <summary>
    ''' JadranCRO.asx drops the TV prefix of the caption "TV JADRAN" and uses mixed case. TV VOX
    ''' below is handled the same way (VOXCRO).
    ''' </summary>
    Private Sub TVJADRANToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TVJADRANToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://tvlists.example/extra/hrvatskasx/JadranCRO.asx?attredirects=0&d=1"
        Label2.Text = "TV JADRAN : : CRO"
    End Sub

    Private Sub KAPITALNETWORKToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KAPITALNETWORKToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://tvlists.example/extra/hrvatskasx/KapitalNetworkCRO.asx?attredirects=0&d=1"
        Label2.Text = "KAPITAL NETWORK : : CRO"
    End Sub

    Private Sub NITToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NITToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://tvlists.example/extra/hrvatskasx/NITCRO.asx?attredirects=0&d=1"
        Label2.Text = "NIT : : CRO"
    End Sub

    Private Sub STVToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles STVToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://tvlists.example/extra/hrvatskasx/STVCRO.asx?attredirects=0&d=1"
        Label2.Text = "STV : : CRO"
    End Sub

    Private Sub VOACROATIANToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VOACROATIANToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://tvlists.example/extra/hrvatskasx/VOACROATIANCRO.asx?attredirects=0&d=1"
        Label2.Text = "VOA CROATIAN : : CRO"
    End Sub

    Private Sub TVVOXToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TVVOXToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://tvlists.example/extra/hrvatskasx/VOXCRO.asx?attredirects=0&d=1"
        Label2.Text = "TV VOX : : CRO"
    End Sub

    Private Sub VTVToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VTVToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://tvlists.example/extra/hrvatskasx/VTVCRO.asx?attredirects=0&d=1"
        Label2.Text = "VTV : : CRO"
    End Sub

    ''' <summary>
    ''' This handler opens the MKD group, which uses the makedonijasx folder and the MKD tag. The
    ''' file 24VestiMKD starts with the number, as the caption "24 VESTI" does, while the menu item
    ''' name puts the 24 last.
    ''' </summary>
    Private Sub VESTI24ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VESTI24ToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://tvlists.example/extra/makedonijasx/24VestiMKD.asx?attredirects=0&d=1"
        Label2.Text = "24 VESTI : : MKD"
    End Sub

    ''' <summary>
    ''' The three A1 entries share the A1 prefix and mixed-case stems: A1MeteoMKD, A1SportMKD and
    ''' A1VestiMKD.
    ''' </summary>
    Private Sub A1METEOToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A1METEOToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://tvlists.example/extra/makedonijasx/A1MeteoMKD.asx?attredirects=0&d=1"
        Label2.Text = "A1 METEO : : MKD"
    End Sub

    Private Sub A1SPORTToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A1SPORTToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://tvlists.example/extra/makedonijasx/A1SportMKD.asx?attredirects=0&d=1"
        Label2.Text = "A1 SPORT : : MKD"
    End Sub

    Private Sub A1VESTIToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A1VESTIToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://tvlists.example/extra/makedonijasx/A1VestiMKD.asx?attredirects=0&d=1"
        Label2.Text = "A1 VESTI : : MKD"
    End Sub

    Private Sub IRISTVToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IRISTVToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://tvlists.example/extra/makedonijasx/IrisTVMKD.asx?attredirects=0&d=1"
        Label2.Text = "IRIS TV : : MKD"
    End Sub

    Private Sub JUNGLETVToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JUNGLETVToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://tvlists.example/extra/makedonijasx/JungleTVMKD.asx?attredirects=0&d=1"
        Label2.Text = "JUNGLE TV : : MKD"
    End Sub

    ''' <summary>
    ''' The three KAMERA entries use fully upper-case file names (KAMERABITOLAMKD, KAMERASKOPJEMKD,
    ''' KAMERASTIPMKD), unlike most of their neighbours in this folder.
    ''' </summary>
    Private Sub KAMERABITOLAToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KAMERABITOLAToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://tvlists.example/extra/makedonijasx/KAMERABITOLAMKD.asx?attredirects=0&d=1"
        Label2.Text = "KAMERA BITOLA : : MKD"
    End Sub

    Private Sub KAMERASKOPJEToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KAMERASKOPJEToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://tvlists.example/extra/makedonijasx/KAMERASKOPJEMKD.asx?attredirects=0&d=1"
        Label2.Text = "KAMERA SKOPJE : : MKD"
    End Sub

    Private Sub KAMERASTIPToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KAMERASTIPToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://tvlists.example/extra/makedonijasx/KAMERASTIPMKD.asx?attredirects=0&d=1"
        Label2.Text = "KAMERA STIP : : MKD"
    End Sub

    ''' <summary>
    ''' The menu item is named MKTVSAT, but the code loads MTV1MKD.asx and sets the caption "MTV 1".
    ''' Searching by the caption will not find this handler's name.
    ''' </summary>
    Private Sub MKTVSATToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MKTVSATToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://tvlists.example/extra/makedonijasx/MTV1MKD.asx?attredirects=0&d=1"
        Label2.Text = "MTV 1 : : MKD"
    End Sub

    ''' <summary>
    ''' The caption reads "TV INTEL" while the file is IntelTVMKD.asx, so the TV word moves to the
    ''' end of the path.
    ''' </summary>
    Private Sub INTELTVToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles INTELTVToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://tvlists.example/extra/makedonijasx/IntelTVMKD.asx?attredirects=0&d=1"
        Label2.Text = "TV INTEL : : MKD"
    End Sub

    Private Sub TVORBISToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TVORBISToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://tvlists.example/extra/makedonijasx/ORBISMKD.asx?attredirects=0&d=1"
        Label2.Text = "TV ORBIS : : MKD"
    End Sub

    Private Sub TVSONCEToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TVSONCEToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://tvlists.example/extra/makedonijasx/SonceMKD.asx?attredirects=0&d=1"
        Label2.Text = "TV SONCE : : MKD"
    End Sub

    Private Sub SUTELToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SUTELToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://tvlists.example/extra/makedonijasx/SUTELMKD.asx?attredirects=0&d=1"
        Label2.Text = "TV SUTEL : : MKD"
    End Sub

    Private Sub TERAToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TERAToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://tvlists.example/extra/makedonijasx/TeraTVMKD.asx?attredirects=0&d=1"
        Label2.Text = "TV TERA : : MKD"
    End Sub

    Private Sub VISTVToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VISTVToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://tvlists.example/extra/makedonijasx/VISTVMKD.asx?attredirects=0&d=1"
        Label2.Text = "VIS TV : : MKD"
    End Sub

    ''' <summary>
    ''' This is the last MKD entry; the VOA naming pattern described for the BIH group applies here
    ''' too.
    ''' </summary>
    Private Sub VOAMACEDONIANToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VOAMACEDONIANToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://tvlists.example/extra/makedonijasx/VOAMACEDONIANMKD.asx?attredirects=0&d=1"
        Label2.Text = "VOA MACEDONIAN : : MKD"
    End Sub

    ''' <summary>
    ''' This handler opens the Slovenian group in slovenijasx. File names end in SVN but captions
    ''' end in SLO, so a text search for one code will not find the other.
    ''' </summary>
    Private Sub ATMTVToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ATMTVToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://tvlists.example/extra/slovenijasx/ATMTVSVN.asx?attredirects=0&d=1"
        Label2.Text = "ATM TV : : SLO"
    End Sub

    Private Sub PAPRIKAToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PAPRIKAToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://tvlists.example/extra/slovenijasx/PAPRIKASVN.asx?attredirects=0&d=1"
        Label2.Text = "PAPRIKA : : SLO"
    End Sub

    Private Sub PLAYTVToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PLAYTVToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://tvlists.example/extra/slovenijasx/PlayTVSVN.asx?attredirects=0&d=1"
        Label2.Text = "PLAY TV : : SLO"
    End Sub

    ''' <summary>
    ''' This handler opens the SRB group, which uses the srbijasx folder with SRB as both the file
    ''' suffix and the caption tag.
    ''' </summary>
    Private Sub APOLOToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles APOLOToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://tvlists.example/extra/srbijasx/ApoloSRB.asx?attredirects=0&d=1"
        Label2.Text = "TV APOLO : : SRB"
    End Sub

    Private Sub ARTTVToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ARTTVToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://tvlists.example/extra/srbijasx/ArtTVSRB.asx?attredirects=0&d=1"
        Label2.Text = "ART TV : : SRB"
    End Sub

    Private Sub BELLEAMIEToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BELLEAMIEToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://tvlists.example/extra/srbijasx/BelleAmieSRB.asx?attredirects=0&d=1"
        Label2.Text = "BELLE AMIE : : SRB"
    End Sub

    Private Sub TVDUGAToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TVDUGAToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://tvlists.example/extra/srbijasx/DUGASRB.asx?attredirects=0&d=1"
        Label2.Text = "TV DUGA : : SRB"
    End Sub

    Private Sub TVINFOToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TVINFOToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://tvlists.example/extra/srbijasx/INFOSRB.asx?attredirects=0&d=1"
        Label2.Text = "TV INFO : : SRB"
    End Sub

    Private Sub TVJESENJINToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TVJESENJINToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://tvlists.example/extra/srbijasx/JESENJINSRB.asx?attredirects=0&d=1"
        Label2.Text = "TV JESENJIN : : SRB"
    End Sub

    ''' <summary>
    ''' KANAL9HQSRB.asx is fully upper case, while the standard variant below uses Kanal9SRB.asx.
    ''' The two paths differ in more than the HQ marker.
    ''' </summary>
    Private Sub KANAL9HQToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KANAL9HQToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://tvlists.example/extra/srbijasx/KANAL9HQSRB.asx?attredirects=0&d=1"
        Label2.Text = "KANAL 9 HQ : : SRB"
    End Sub

    ''' <summary>
    ''' This is the last handler in the class. Like the others, it resets Flash1 and restacks the
    ''' controls before switching streams, so every channel switch leaves the form in the same
    ''' layout whatever was showing before.
    ''' </summary>
    Private Sub KANAL9ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KANAL9ToolStripMenuItem.Click
        Flash1.Movie = Chr(34)
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        wmp.URL = "http://tvlists.example/extra/srbijasx/Kanal9SRB.asx?attredirects=0&d=1"
        Label2.Text = "KANAL 9 : : SRB"
    End Sub
End Class
