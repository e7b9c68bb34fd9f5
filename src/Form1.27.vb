' Handles double-clicks on the per-country station lists for Puerto Rico, Qatar, Romania, Russia
' and Saudi Arabia, turning the chosen list entry into a playing stream. Each handler compares the
' selected item's text against fixed station names, and a match runs the same sequence: it resets
' the Flash control's Movie, raises the media player and its surrounding controls to the top of
' the z-order, points the player at that station's .asx playlist, and writes a caption into
' Label2. The handlers share only these form controls. No handler keeps state between clicks, so
' each double-click fully replaces what the previous one showed.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Each If block here matches one entry of ListBoxPUERTORICO, so adding a station means adding
    ''' an item whose text matches the new If's string character for character. It also means
    ''' copying the full block, keeping the BringToFront calls in the same order.
    ''' </summary>
    Private Sub ListBoxPUERTORICO_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBoxPUERTORICO.DoubleClick

        ' SelectedItem is an Object compared to a String, so the check only passes on an exact
        ' text match. If nothing is selected, or the entry's text differs even by a space, no
        ' block runs and the player and caption stay as they were.
        If ListBoxPUERTORICO.SelectedItem = "IGLESIA DE DIOS" Then
            ' """" is a one-character string holding a quotation mark, not an empty string. This
            ' assignment runs before the player is raised, so the Flash control's current movie is
            ' replaced on every station switch.
            Flash1.Movie = """"
            ' BringToFront moves a control to the top of its container's z-order, so the last call
            ' wins. wmp goes first so the buttons, label and text box raised after it stay drawn
            ' on top of the video area.
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            ' Button6 is raised last and ends up topmost. If this order were changed, a control
            ' raised earlier could be hidden behind one raised later wherever they overlap.
            Button6.BringToFront()
            ' Assigning URL makes the Windows Media Player control open the .asx playlist, which
            ' names the actual stream. Playback of whatever was playing before is replaced by this
            ' source.
            wmp.URL = "http://tvlinks.example/extra/asx/IglesiadeDiosPuertoRico.asx?attredirects=0&d=1"
            ' The caption follows the pattern "STATION : : COUNTRY"; double-clicking "IGLESIA DE
            ' DIOS" shows "IGLESIA DE DIOS : : PUERTO RICO".
            Label2.Text = "IGLESIA DE DIOS : : PUERTO RICO"
        End If
        ' The blocks are separate Ifs rather than ElseIf, so every comparison is evaluated on each
        ' double-click. Because all the names in this handler differ, at most one block runs.
        If ListBoxPUERTORICO.SelectedItem = "LA FAMILIA DELAFE" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tvlinks.example/extra/asx/LaFamiliaDelafePuertoRico.asx?attredirects=0&d=1"
            Label2.Text = "LA FAMILIA DELAFE : : PUERTO RICO"
        End If
        ' Matches only the exact text "NCN"; its playlist name joins the station name and
        ' "PuertoRico" without spaces, like the other entries in this list.
        If ListBoxPUERTORICO.SelectedItem = "NCN" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tvlinks.example/extra/asx/NCNPuertoRico.asx?attredirects=0&d=1"
            Label2.Text = "NCN : : PUERTO RICO"
        End If
        ' A multi-word name such as "PABELLON DE VICTORIA" must keep its spaces in the list item.
        ' The spaces are dropped only in the playlist file name.
        If ListBoxPUERTORICO.SelectedItem = "PABELLON DE VICTORIA" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tvlinks.example/extra/asx/PabellondeVictoriaPuertoRico.asx?attredirects=0&d=1"
            Label2.Text = "PABELLON DE VICTORIA : : PUERTO RICO"
        End If
        If ListBoxPUERTORICO.SelectedItem = "SBN" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tvlinks.example/extra/asx/SBNPuertoRico.asx?attredirects=0&d=1"
            Label2.Text = "SBN : : PUERTO RICO"
        End If
        ' Same six-step sequence as above. Only the playlist and caption strings distinguish one
        ' station's block from another.
        If ListBoxPUERTORICO.SelectedItem = "TELEADORACION" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tvlinks.example/extra/asx/TeleadoracionPuertoRico.asx?attredirects=0&d=1"
            Label2.Text = "TELEADORACION : : PUERTO RICO"
        End If
        ' Last Puerto Rico entry. If no block matched by this point, the handler ends without
        ' touching wmp, Flash1 or Label2.
        If ListBoxPUERTORICO.SelectedItem = "TUTV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tvlinks.example/extra/asx/TUTVPuertoRico.asx?attredirects=0&d=1"
            Label2.Text = "TUTV : : PUERTO RICO"
        End If
    End Sub

    ''' <summary>
    ''' Qatar handler; it uses the same control sequence, with "QATAR" appended to the playlist
    ''' names and "QATAR" in the caption.
    ''' </summary>
    Private Sub ListBoxQATAR_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBoxQATAR.DoubleClick
        ' "AL JAZEERA CHILDREN" is tested before "AL JAZEERA", but the order does not matter here.
        ' With exact equality, the longer name never satisfies the shorter check and the shorter
        ' never satisfies the longer.
        If ListBoxQATAR.SelectedItem = "AL JAZEERA CHILDREN" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tvlinks.example/extra/asx/AlJazeeraChildrenQATAR.asx?attredirects=0&d=1"
            Label2.Text = "AL JAZEERA CHILDREN : : QATAR"
        End If
        ' Selecting "AL JAZEERA" runs only this block and yields the caption "AL JAZEERA : :
        ' QATAR".
        If ListBoxQATAR.SelectedItem = "AL JAZEERA" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tvlinks.example/extra/asx/AlJazeeraQATAR.asx?attredirects=0&d=1"
            Label2.Text = "AL JAZEERA : : QATAR"
        End If
    End Sub

    ''' <summary>
    ''' Romania handler; its playlist names end in "RO" while the captions spell out "ROMANIA".
    ''' </summary>
    Private Sub ListBoxROMANIA_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBoxROMANIA.DoubleClick
        ' The text is case-sensitive as written, so every list item must be upper-case to match
        ' these checks; "Alfa Omega TV" would leave the display unchanged.
        If ListBoxROMANIA.SelectedItem = "ALFA OMEGA TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tvlinks.example/extra/asx/AlfaOmegaTVRO.asx?attredirects=0&d=1"
            Label2.Text = "ALFA OMEGA TV : : ROMANIA"
        End If
        If ListBoxROMANIA.SelectedItem = "CRESTIN TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tvlinks.example/extra/asx/CrestinTVRO.asx?attredirects=0&d=1"
            Label2.Text = "CRESTIN TV : : ROMANIA"
        End If
        If ListBoxROMANIA.SelectedItem = "IASI TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tvlinks.example/extra/asx/IasiTVRO.asx?attredirects=0&d=1"
            Label2.Text = "IASI TV : : ROMANIA"
        End If
        ' Same pattern; a double-click on "MUSCEL TV" loads its playlist and shows "MUSCEL TV : :
        ' ROMANIA".
        If ListBoxROMANIA.SelectedItem = "MUSCEL TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tvlinks.example/extra/asx/MuscelTVRO.asx?attredirects=0&d=1"
            Label2.Text = "MUSCEL TV : : ROMANIA"
        End If
        If ListBoxROMANIA.SelectedItem = "TELE EUROPA NOVA" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tvlinks.example/extra/asx/TeleEuropaNovaRO.asx?attredirects=0&d=1"
            Label2.Text = "TELE EUROPA NOVA : : ROMANIA"
        End If
        If ListBoxROMANIA.SelectedItem = "TELE M BOTOSANI" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tvlinks.example/extra/asx/TeleMBotosaniRO.asx?attredirects=0&d=1"
            Label2.Text = "TELE M BOTOSANI : : ROMANIA"
        End If
        ' "TV AS" is a short name compared exactly, so an item like "TV ASX" or "TV AS " would not
        ' match.
        If ListBoxROMANIA.SelectedItem = "TV AS" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tvlinks.example/extra/asx/TVASRO.asx?attredirects=0&d=1"
            Label2.Text = "TV AS : : ROMANIA"
        End If
        If ListBoxROMANIA.SelectedItem = "TV COSMOS" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tvlinks.example/extra/asx/TVCosmosRO.asx?attredirects=0&d=1"
            Label2.Text = "TV COSMOS : : ROMANIA"
        End If
        ' "TVRM CULTURAL" and the "TVRM EDUCATIONAL" check below share a prefix. Because the
        ' comparison is full equality, at most one of the two can fire.
        If ListBoxROMANIA.SelectedItem = "TVRM CULTURAL" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tvlinks.example/extra/asx/TVRMCulturalRO.asx?attredirects=0&d=1"
            Label2.Text = "TVRM CULTURAL : : ROMANIA"
        End If
        ' Last Romania entry. An unmatched selection falls through all ten checks with no effect.
        If ListBoxROMANIA.SelectedItem = "TVRM EDUCATIONAL" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tvlinks.example/extra/asx/TVRMEducationalRO.asx?attredirects=0&d=1"
            Label2.Text = "TVRM EDUCATIONAL : : ROMANIA"
        End If
    End Sub

    ''' <summary>
    ''' Russia has the longest list in this file, with eighteen separate checks. All eighteen are
    ''' evaluated on each double-click even after a match, since none is an ElseIf.
    ''' </summary>
    Private Sub ListBoxRUSSIA_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBoxRUSSIA.DoubleClick
        ' Playlist names in this handler end in "RUS" and captions end in "RUSSIA".
        If ListBoxRUSSIA.SelectedItem = "AMTV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tvlinks.example/extra/asx/AMTVRUS.asx?attredirects=0&d=1"
            Label2.Text = "AMTV : : RUSSIA"
        End If
        If ListBoxRUSSIA.SelectedItem = "EVANGELIST ONLINE" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tvlinks.example/extra/asx/EvangelistOnlineRUS.asx?attredirects=0&d=1"
            Label2.Text = "EVANGELIST ONLINE : : RUSSIA"
        End If
        ' Selecting "HIP HOP HIT" sets the caption to "HIP HOP HIT : : RUSSIA" after raising the
        ' player and overlay controls.
        If ListBoxRUSSIA.SelectedItem = "HIP HOP HIT" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tvlinks.example/extra/asx/HipHopHitRUS.asx?attredirects=0&d=1"
            Label2.Text = "HIP HOP HIT : : RUSSIA"
        End If
        If ListBoxRUSSIA.SelectedItem = "IMPACT TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tvlinks.example/extra/asx/ImpactTVRUS.asx?attredirects=0&d=1"
            Label2.Text = "IMPACT TV : : RUSSIA"
        End If
        If ListBoxRUSSIA.SelectedItem = "MIR TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tvlinks.example/extra/asx/MIRTVRUS.asx?attredirects=0&d=1"
            Label2.Text = "MIR TV : : RUSSIA"
        End If
        If ListBoxRUSSIA.SelectedItem = "RTR PLANETA" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tvlinks.example/extra/asx/RTRPlanetaRUS.asx?attredirects=0&d=1"
            Label2.Text = "RTR PLANETA : : RUSSIA"
        End If
        If ListBoxRUSSIA.SelectedItem = "SGU TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tvlinks.example/extra/asx/SGUTVRUS.asx?attredirects=0&d=1"
            Label2.Text = "SGU TV : : RUSSIA"
        End If
        If ListBoxRUSSIA.SelectedItem = "SMILE OF A CHILD" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tvlinks.example/extra/asx/SmileofachildRUS.asx?attredirects=0&d=1"
            Label2.Text = "SMILE OF A CHILD : : RUSSIA"
        End If
        ' "TBN" is matched as a whole string. Any other item containing those letters is handled
        ' by its own block or by none.
        If ListBoxRUSSIA.SelectedItem = "TBN" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tvlinks.example/extra/asx/TBNRUS.asx?attredirects=0&d=1"
            Label2.Text = "TBN : : RUSSIA"
        End If
        ' "TOMLINE TV 2" and the later "TV 2" overlap in text, but equality keeps them apart.
        ' Selecting "TOMLINE TV 2" runs only this block, and the "TV 2" check fails.
        If ListBoxRUSSIA.SelectedItem = "TOMLINE TV 2" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tvlinks.example/extra/asx/TomlineTV2RUS.asx?attredirects=0&d=1"
            Label2.Text = "TOMLINE TV 2 : : RUSSIA"
        End If
        ' Only an item whose whole text is "TV 2" reaches this block, giving the caption "TV 2 : :
        ' RUSSIA".
        If ListBoxRUSSIA.SelectedItem = "TV 2" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tvlinks.example/extra/asx/TV2RUS.asx?attredirects=0&d=1"
            Label2.Text = "TV 2 : : RUSSIA"
        End If
        If ListBoxRUSSIA.SelectedItem = "TV DRK" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tvlinks.example/extra/asx/TVDRKRUS.asx?attredirects=0&d=1"
            Label2.Text = "TV DRK : : RUSSIA"
        End If
        If ListBoxRUSSIA.SelectedItem = "TV GURANGA" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tvlinks.example/extra/asx/TVGurangaRUS.asx?attredirects=0&d=1"
            Label2.Text = "TV GURANGA : : RUSSIA"
        End If
        ' "TV RB" differs from "TV DRK" and "TV GURANGA" above, so each of these three items
        ' selects exactly one playlist.
        If ListBoxRUSSIA.SelectedItem = "TV RB" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tvlinks.example/extra/asx/TVRBRUS.asx?attredirects=0&d=1"
            Label2.Text = "TV RB : : RUSSIA"
        End If
        If ListBoxRUSSIA.SelectedItem = "UGRA" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tvlinks.example/extra/asx/UgraRUS.asx?attredirects=0&d=1"
            Label2.Text = "UGRA : : RUSSIA"
        End If
        If ListBoxRUSSIA.SelectedItem = "UVCM" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tvlinks.example/extra/asx/UVCMRUS.asx?attredirects=0&d=1"
            Label2.Text = "UVCM : : RUSSIA"
        End If
        If ListBoxRUSSIA.SelectedItem = "VESTI 24" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tvlinks.example/extra/asx/Vesti24RUS.asx?attredirects=0&d=1"
            Label2.Text = "VESTI 24 : : RUSSIA"
        End If
        ' Last Russia entry. If the selected text matches none of the eighteen names, the previous
        ' stream and caption remain on screen.
        If ListBoxRUSSIA.SelectedItem = "ZOLOTOY VEK" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tvlinks.example/extra/asx/ZolotoyVekRUS.asx?attredirects=0&d=1"
            Label2.Text = "ZOLOTOY VEK : : RUSSIA"
        End If
    End Sub

    ''' <summary>
    ''' Saudi Arabia handler; playlist names end in "SAUDIARABIA" while the caption uses "SAUDI
    ''' ARABIA" with a space.
    ''' </summary>
    Private Sub ListBoxSAUDIARABIA_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBoxSAUDIARABIA.DoubleClick
        ' The name begins with a digit, which has no special effect because the comparison is on
        ' text. "4 SHBAB" must match the list item exactly, including the space after the 4.
        If ListBoxSAUDIARABIA.SelectedItem = "4 SHBAB" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tvlinks.example/extra/asx/4SHBABSAUDIARABIA.asx?attredirects=0&d=1"
            Label2.Text = "4 SHBAB : : SAUDI ARABIA"
        End If
        If ListBoxSAUDIARABIA.SelectedItem = "EKHBARIYA TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tvlinks.example/extra/asx/EkhbariyaTVSAUDIARABIA.asx?attredirects=0&d=1"
            Label2.Text = "EKHBARIYA TV : : SAUDI ARABIA"
        End If
        If ListBoxSAUDIARABIA.SelectedItem = "IQRAA TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tvlinks.example/extra/asx/IqraaTVSAUDIARABIA.asx?attredirects=0&d=1"
            Label2.Text = "IQRAA TV : : SAUDI ARABIA"
        End If
        If ListBoxSAUDIARABIA.SelectedItem = "ISLAH TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tvlinks.example/extra/asx/IslahTVSAUDIARABIA.asx?attredirects=0&d=1"
            Label2.Text = "ISLAH TV : : SAUDI ARABIA"
        End If
        ' "KSA 1" and "KSA 2" differ only in their last character, and each selects its own
        ' playlist. Double-clicking "KSA 1" shows "KSA 1 : : SAUDI ARABIA".
        If ListBoxSAUDIARABIA.SelectedItem = "KSA 1" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tvlinks.example/extra/asx/KSA1SAUDIARABIA.asx?attredirects=0&d=1"
            Label2.Text = "KSA 1 : : SAUDI ARABIA"
        End If
        ' Last Saudi entry; selecting "KSA 2" loads the second playlist and writes "KSA 2 : :
        ' SAUDI ARABIA".
        If ListBoxSAUDIARABIA.SelectedItem = "KSA 2" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tvlinks.example/extra/asx/KSA2SAUDIARABIA.asx?attredirects=0&d=1"
            Label2.Text = "KSA 2 : : SAUDI ARABIA"
        End If
    End Sub

End Class
