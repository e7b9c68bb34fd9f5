Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Maps a double-clicked France channel name to its playlist and caption. Each If is
    ''' independent rather than ElseIf, so every name is tested on every double-click. Names must
    ''' stay unique: two blocks with the same name would both run, and the later URL and caption
    ''' would win. Text that matches no name leaves the current stream and caption unchanged.
    ''' </summary>
    Private Sub ListBoxFRANCE_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles ListBoxFRANCE.DoubleClick

        ' SelectedItem is an Object compared with a String, which compiles only with Option Strict
        ' Off and converts the item to text at run time. The list entry must spell this literal,
        ' including spaces and punctuation, or the block is skipped.
        If ListBoxFRANCE.SelectedItem = "ARCHEO TV" Then
            ' The Flash view is cleared before the media player is raised over it.
            Flash1.Movie = """"

            ' BringToFront puts a control on top of the z-order, so the last call ends up topmost:
            ' Button6 over TextBox1 over Label2 over Button16 over Button4 over wmp. The player is
            ' raised first and the other controls are raised again after it, so they stay visible
            ' above the video. Moving the wmp call later would cover them.
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            ' Assigning URL gives the .asx playlist to the Windows Media Player control, which
            ' replaces whatever was playing. The playlist file names do not follow a single rule
            ' from the list text, so each URL is written out in full.
            wmp.URL = "https://channels.example/extra/fra/ArcheoTVFrance.asx?attredirects=0&d=1"
            ' The caption is the list text, then " : : ", then the country in capitals, e.g. "BFM
            ' TV : : FRANCE". Keep it in step with the If condition above when renaming a channel.
            Label2.Text = "ARCHEO TV : : FRANCE"
        End If
        ' Matching is whole-string equality, not a prefix test, so "BFM BUSINESS" and "BFM TV"
        ' below never both match the same item even though they share the BFM prefix.
        If ListBoxFRANCE.SelectedItem = "BFM BUSINESS" Then
            Flash1.Movie = """"

            ' The same six-call raise is copied into every block of both handlers; adding or
            ' removing an overlay control means editing each copy, or the controls will stack
            ' differently depending on which channel was picked.
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            ' The file name is the list words in title case with spaces dropped and France
            ' appended, except that BFM keeps its capitals: "BFM BUSINESS" gives
            ' BFMBusinessFrance.asx.
            wmp.URL = "https://channels.example/extra/fra/BFMBusinessFrance.asx?attredirects=0&d=1"
            Label2.Text = "BFM BUSINESS : : FRANCE"
        End If
        ' With no item selected, SelectedItem is Nothing, which equals none of these literals, so
        ' a double-click on an empty list runs no block and leaves the player and caption as they
        ' were.
        If ListBoxFRANCE.SelectedItem = "BFM TV" Then
            Flash1.Movie = """"

            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            ' Every URL in this handler uses the same fra folder and the same query suffix; only
            ' the file name between them changes from block to block.
            wmp.URL = "https://channels.example/extra/fra/BFMTVFrance.asx?attredirects=0&d=1"
            Label2.Text = "BFM TV : : FRANCE"
        End If
        ' All names in this handler are distinct, so at most one block runs per double-click, and
        ' the order in which the blocks are tested does not change which stream plays.
        If ListBoxFRANCE.SelectedItem = "CALAIS TV" Then
            Flash1.Movie = """"

            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            ' "CALAIS TV" gives CalaisTVFrance.asx: the place name is title-cased while the TV
            ' abbreviation stays in capitals.
            wmp.URL = "https://channels.example/extra/fra/CalaisTVFrance.asx?attredirects=0&d=1"
            Label2.Text = "CALAIS TV : : FRANCE"
        End If
        ' The digit in "CANAL 2 VTV" is its own word in the list text, so the literal needs the
        ' spaces on both sides of it to match.
        If ListBoxFRANCE.SelectedItem = "CANAL 2 VTV" Then
            Flash1.Movie = """"

            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            ' Spaces around the digit are removed as well, giving Canal2VTVFrance.asx with VTV
            ' kept in capitals.
            wmp.URL = "https://channels.example/extra/fra/Canal2VTVFrance.asx?attredirects=0&d=1"
            Label2.Text = "CANAL 2 VTV : : FRANCE"
        End If
        If ListBoxFRANCE.SelectedItem = "CENTRE ZAHRA WEB TV" Then
            Flash1.Movie = """"

            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            ' Four list words become four joined pieces, CentreZahraWebTVFrance.asx, with WEB
            ' turned into Web but TV left in capitals.
            wmp.URL = "https://channels.example/extra/fra/CentreZahraWebTVFrance.asx?attredirects=0&d=1"
            Label2.Text = "CENTRE ZAHRA WEB TV : : FRANCE"
        End If
        If ListBoxFRANCE.SelectedItem = "CIEL TV TOULOUSE" Then
            Flash1.Movie = """"

            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            ' TV stays in capitals even in the middle of a name: "CIEL TV TOULOUSE" gives
            ' CielTVToulouseFrance.asx.
            wmp.URL = "https://channels.example/extra/fra/CielTVToulouseFrance.asx?attredirects=0&d=1"
            Label2.Text = "CIEL TV TOULOUSE : : FRANCE"
        End If
        If ListBoxFRANCE.SelectedItem = "CLAP TV" Then
            Flash1.Movie = """"

            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/fra/ClapTVFrance.asx?attredirects=0&d=1"
            Label2.Text = "CLAP TV : : FRANCE"
        End If
        If ListBoxFRANCE.SelectedItem = "EURONEWS" Then
            Flash1.Movie = """"

            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            ' A one-word name such as "EURONEWS" has no spaces to remove; it is only title-cased,
            ' giving EuronewsFrance.asx.
            wmp.URL = "https://channels.example/extra/fra/EuronewsFrance.asx?attredirects=0&d=1"
            Label2.Text = "EURONEWS : : FRANCE"
        End If
        If ListBoxFRANCE.SelectedItem = "FASHION TV" Then
            Flash1.Movie = """"

            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/fra/FashionTVFrance.asx?attredirects=0&d=1"
            Label2.Text = "FASHION TV : : FRANCE"
        End If
        If ListBoxFRANCE.SelectedItem = "FRANCE 2 METEO" Then
            Flash1.Movie = """"

            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/fra/France2MeteoFrance.asx?attredirects=0&d=1"
            ' The caption repeats the country, "FRANCE 2 METEO : : FRANCE", because the suffix is
            ' appended to whatever the list text says.
            Label2.Text = "FRANCE 2 METEO : : FRANCE"
        End If
        If ListBoxFRANCE.SelectedItem = "IDF 1" Then
            Flash1.Movie = """"

            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            ' "IDF 1" has a space before the digit in the list, but the file name joins them:
            ' IDF1France.asx.
            wmp.URL = "https://channels.example/extra/fra/IDF1France.asx?attredirects=0&d=1"
            Label2.Text = "IDF 1 : : FRANCE"
        End If
        ' "INFO SPORT" and "ORANGE SPORT" further down end with the same word; only the full-text
        ' match keeps them apart.
        If ListBoxFRANCE.SelectedItem = "INFO SPORT" Then
            Flash1.Movie = """"

            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/fra/InfoSportFrance.asx?attredirects=0&d=1"
            Label2.Text = "INFO SPORT : : FRANCE"
        End If
        ' "INRACI" is title-cased to InraciFrance.asx, whereas other all-capital names such as TLL
        ' and TVSF keep their capitals in the file name.
        If ListBoxFRANCE.SelectedItem = "INRACI" Then
            Flash1.Movie = """"

            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/fra/InraciFrance.asx?attredirects=0&d=1"
            Label2.Text = "INRACI : : FRANCE"
        End If
        If ListBoxFRANCE.SelectedItem = "KINWEB TV" Then
            Flash1.Movie = """"

            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            ' KINWEB is one word in the list, yet the file name capitalises the W:
            ' KinWebTVFrance.asx. Title-casing the list text alone would not give this path.
            wmp.URL = "https://channels.example/extra/fra/KinWebTVFrance.asx?attredirects=0&d=1"
            Label2.Text = "KINWEB TV : : FRANCE"
        End If
        If ListBoxFRANCE.SelectedItem = "LABELLE TV" Then
            Flash1.Movie = """"

            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/fra/LabelleTVFrance.asx?attredirects=0&d=1"
            Label2.Text = "LABELLE TV : : FRANCE"
        End If
        ' The five NRJ entries differ only after the NRJ prefix; each is its own full-text match
        ' with its own playlist.
        If ListBoxFRANCE.SelectedItem = "NRJ DANCE" Then
            Flash1.Movie = """"

            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            ' NRJ stays in capitals and the rest is title-cased: "NRJ DANCE" gives
            ' NRJDanceFrance.asx.
            wmp.URL = "https://channels.example/extra/fra/NRJDanceFrance.asx?attredirects=0&d=1"
            Label2.Text = "NRJ DANCE : : FRANCE"
        End If
        If ListBoxFRANCE.SelectedItem = "NRJ GROOVE" Then
            Flash1.Movie = """"

            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/fra/NRJGrooveFrance.asx?attredirects=0&d=1"
            Label2.Text = "NRJ GROOVE : : FRANCE"
        End If
        If ListBoxFRANCE.SelectedItem = "NRJ HITS" Then
            Flash1.Movie = """"

            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/fra/NRJHitsFrance.asx?attredirects=0&d=1"
            Label2.Text = "NRJ HITS : : FRANCE"
        End If
        If ListBoxFRANCE.SelectedItem = "NRJ PARIS" Then
            Flash1.Movie = """"

            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/fra/NRJParisFrance.asx?attredirects=0&d=1"
            Label2.Text = "NRJ PARIS : : FRANCE"
        End If
        If ListBoxFRANCE.SelectedItem = "NRJ POP ROCK" Then
            Flash1.Movie = """"

            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            ' A three-word NRJ name joins all of its words: "NRJ POP ROCK" gives
            ' NRJPopRockFrance.asx.
            wmp.URL = "https://channels.example/extra/fra/NRJPopRockFrance.asx?attredirects=0&d=1"
            Label2.Text = "NRJ POP ROCK : : FRANCE"
        End If
        If ListBoxFRANCE.SelectedItem = "PLAISANCE TV" Then
            Flash1.Movie = """"

            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/fra/PlaisanceTVFrance.asx?attredirects=0&d=1"
            Label2.Text = "PLAISANCE TV : : FRANCE"
        End If
        If ListBoxFRANCE.SelectedItem = "PLANETE INSOLITE" Then
            Flash1.Movie = """"

            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            ' "PLANETE INSOLITE" gives PlaneteInsoliteFrance.asx, both words title-cased with the
            ' space dropped.
            wmp.URL = "https://channels.example/extra/fra/PlaneteInsoliteFrance.asx?attredirects=0&d=1"
            Label2.Text = "PLANETE INSOLITE : : FRANCE"
        End If
        ' The list text has a period and a space ("R. KING TV"), but the file name keeps only the
        ' period: R.KingTVFrance.asx.
        If ListBoxFRANCE.SelectedItem = "R. KING TV" Then
            Flash1.Movie = """"

            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/fra/R.KingTVFrance.asx?attredirects=0&d=1"
            Label2.Text = "R. KING TV : : FRANCE"
        End If
        ' "TLL" and "TLM" differ by one letter; a misspelt literal is not reported anywhere, the
        ' block is simply never entered and the channel does nothing when double-clicked.
        If ListBoxFRANCE.SelectedItem = "TLL" Then
            Flash1.Movie = """"

            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/fra/TLLFrance.asx?attredirects=0&d=1"
            Label2.Text = "TLL : : FRANCE"
        End If
        If ListBoxFRANCE.SelectedItem = "TLM" Then
            Flash1.Movie = """"

            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/fra/TLMFrance.asx?attredirects=0&d=1"
            Label2.Text = "TLM : : FRANCE"
        End If
        ' "TV8 MONT BLANC" and "TV8 MOSELLE EST" share the TV8 prefix, so each needs its own exact
        ' literal.
        If ListBoxFRANCE.SelectedItem = "TV8 MONT BLANC" Then
            Flash1.Movie = """"

            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/fra/TV8MontBlancFrance.asx?attredirects=0&d=1"
            Label2.Text = "TV8 MONT BLANC : : FRANCE"
        End If
        If ListBoxFRANCE.SelectedItem = "TV8 MOSELLE EST" Then
            Flash1.Movie = """"

            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            ' The digit stays attached to TV and the rest is title-cased: TV8MoselleEstFrance.asx.
            wmp.URL = "https://channels.example/extra/fra/TV8MoselleEstFrance.asx?attredirects=0&d=1"
            Label2.Text = "TV8 MOSELLE EST : : FRANCE"
        End If
        ' "TV CARAIBES" has a space after TV while "TVSF" below has none; each literal has to
        ' match the list spacing exactly.
        If ListBoxFRANCE.SelectedItem = "TV CARAIBES" Then
            Flash1.Movie = """"

            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/fra/TVCaraibesFrance.asx?attredirects=0&d=1"
            Label2.Text = "TV CARAIBES : : FRANCE"
        End If
        If ListBoxFRANCE.SelectedItem = "TVSF" Then
            Flash1.Movie = """"

            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            ' TVSF is kept whole and in capitals, giving TVSFFrance.asx.
            wmp.URL = "https://channels.example/extra/fra/TVSFFrance.asx?attredirects=0&d=1"
            Label2.Text = "TVSF : : FRANCE"
        End If
        If ListBoxFRANCE.SelectedItem = "WEO TV" Then
            Flash1.Movie = """"

            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            ' WEO is title-cased to Weo while TV stays in capitals: WeoTVFrance.asx.
            wmp.URL = "https://channels.example/extra/fra/WeoTVFrance.asx?attredirects=0&d=1"
            Label2.Text = "WEO TV : : FRANCE"
        End If
        ' Unlike the other France entries, this playlist name ends in FRA rather than France.
        If ListBoxFRANCE.SelectedItem = "ORANGE SPORT" Then
            ' This block comes after WEO TV rather than in alphabetical place; because every If is
            ' tested on each double-click, its position does not affect which stream plays.
            Flash1.Movie = """"

            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/fra/OrangeSportFRA.asx?attredirects=0&d=1"
            ' Only the playlist name uses FRA; the caption still ends in the full FRANCE like
            ' every other block in this handler.
            Label2.Text = "ORANGE SPORT : : FRANCE"
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as the France handler, for Georgia channels. These playlists come from the asx
    ''' folder instead of fra, and the caption ends in GEORGIA.
    ''' </summary>
    Private Sub ListBoxGEORGIA_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles ListBoxGEORGIA.DoubleClick

        ' This handler writes to the same wmp, Label2 and overlay controls as the France handler,
        ' so picking a Georgia channel replaces any France stream and its caption.
        If ListBoxGEORGIA.SelectedItem = "1TV" Then
            Flash1.Movie = """"

            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            ' Georgia file names are the list text with spaces removed plus Georgia. For example,
            ' "RUSTAVI 2" becomes Rustavi2Georgia.asx and "TV 25" becomes TV25Georgia.asx.
            wmp.URL = "https://channels.example/extra/asx/1TVGeorgia.asx?attredirects=0&d=1"
            ' Only the country part differs from the France captions; the " : : " separator is the
            ' same, so "1TV" becomes "1TV : : GEORGIA".
            Label2.Text = "1TV : : GEORGIA"
        End If
        If ListBoxGEORGIA.SelectedItem = "RIONI TV" Then
            Flash1.Movie = """"

            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            ' Title-casing works as in the France list: RIONI becomes Rioni while TV stays in
            ' capitals, giving RioniTVGeorgia.asx.
            wmp.URL = "https://channels.example/extra/asx/RioniTVGeorgia.asx?attredirects=0&d=1"
            Label2.Text = "RIONI TV : : GEORGIA"
        End If
        ' The four Georgia names are distinct, so at most one of these blocks runs per
        ' double-click.
        If ListBoxGEORGIA.SelectedItem = "RUSTAVI 2" Then
            Flash1.Movie = """"

            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/Rustavi2Georgia.asx?attredirects=0&d=1"
            Label2.Text = "RUSTAVI 2 : : GEORGIA"
        End If
        ' "1TV" has no space but "TV 25" has one; the literal must keep the list's spacing even
        ' though the file name drops it.
        If ListBoxGEORGIA.SelectedItem = "TV 25" Then
            Flash1.Movie = """"

            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/TV25Georgia.asx?attredirects=0&d=1"
            ' Like every caption in both handlers, this one is written after the URL, so the
            ' caption of the last matching block is what stays on Label2.
            Label2.Text = "TV 25 : : GEORGIA"
        End If
    End Sub

End Class
