' Plays a German channel picked from a list box. A double-click compares the selected entry's text
' with a fixed set of channel names. On a match it clears the Flash control's movie, raises the
' media player and its companion controls to the top of the z-order, points the player at that
' channel's .asx address and writes a caption into Label2. The handler shares state with the rest
' of the form only through these controls: Flash1, wmp, Label2, TextBox1 and Buttons 4, 6 and 16.
' Every branch runs the same six steps in the same order, with only the address and caption
' changing.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on each double-click of ListBoxGERMANY. The selected item is an Object compared against
    ''' string literals, so an entry does something only if its text equals one of the literals
    ''' below. A double-click with no item selected matches no branch and leaves the form unchanged.
    ''' </summary>
    Private Sub ListBoxGERMANY_DoubleClick(sender As Object, e As System.EventArgs) Handles ListBoxGERMANY.DoubleClick 'DOUBLE CLICK EVENTS

        ' The branches are separate If blocks rather than ElseIf, so every comparison is evaluated
        ' on each double-click. Because all the names are distinct, at most one block runs. A new
        ' channel needs a name that matches no other block; if two blocks matched, both would run
        ' and the later one's address and caption would be what remains.
        If ListBoxGERMANY.SelectedItem = "ARD TAGESSCHAU" Then
            ' Flash1's Movie is reassigned before the player is raised, so every choice from this
            ' list replaces whatever the Flash control was last given. The literal is a
            ' one-character string holding a double quote.
            Flash1.Movie = """"
            ' BringToFront moves a control to the top of its container's z-order, so the order of
            ' these calls matters. wmp goes first, and each later call lands above it, leaving the
            ' buttons, label and text box drawn over the player wherever they overlap and share a
            ' parent. Raising wmp last would cover them.
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            ' Button6 is raised last, so it ends up topmost of the six controls.
            Button6.BringToFront()
            ' Each address follows one pattern: the ger folder, then the channel name in mixed
            ' case with spaces removed, then "Germany.asx", then the query "?attredirects=0&d=1".
            ' For "ARD TAGESSCHAU" this gives ARDTagesschauGermany.asx. Assigning URL is what
            ' hands the playlist to the player, and it happens after the z-order changes, so the
            ' player is already in front.
            wmp.URL = ("https://streams.example/extra/ger/ARDTagesschauGermany.asx?attredirects=0&d=1")
            ' The caption is the list text followed by " : : GERMANY". Label2 was raised above wmp
            ' a few lines earlier, so this text stays visible over the video.
            Label2.Text = ("ARD TAGESSCHAU : : GERMANY")

        End If

        ' Each following block repeats the steps above. Adding a channel means copying a whole
        ' block and changing only its three literals: the name in the If, the file name in the URL
        ' and the caption.
        If ListBoxGERMANY.SelectedItem = "BUNDESLIGEN TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = ("https://streams.example/extra/ger/BundesligenTVGermany.asx?attredirects=0&d=1")
            Label2.Text = ("BUNDESLIGEN TV : : GERMANY")

        End If


        If ListBoxGERMANY.SelectedItem = "CAM ORAKEL TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = ("https://streams.example/extra/ger/CamOrakelTVGermany.asx?attredirects=0&d=1")
            Label2.Text = ("CAM ORAKEL TV : : GERMANY")

        End If

        If ListBoxGERMANY.SelectedItem = "CAMPUS TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = ("https://streams.example/extra/ger/CampusTVGermany.asx?attredirects=0&d=1")
            Label2.Text = ("CAMPUS TV : : GERMANY")

        End If

        ' This entry and the next share the prefix "CENTER TV" but are compared as whole strings.
        ' "CENTER TV BREMEN" matches only this block, and an entry reading just "CENTER TV" would
        ' match neither.
        If ListBoxGERMANY.SelectedItem = "CENTER TV BREMEN" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = ("https://streams.example/extra/ger/CenterTVBremenGermany.asx?attredirects=0&d=1")
            Label2.Text = ("CENTER TV BREMEN : : GERMANY")

        End If

        If ListBoxGERMANY.SelectedItem = "CENTER TV DUESSELDORF" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = ("https://streams.example/extra/ger/CenterTVDuesseldorfGermany.asx?attredirects=0&d=1")
            Label2.Text = ("CENTER TV DUESSELDORF : : GERMANY")

        End If

        If ListBoxGERMANY.SelectedItem = "FASHION GUIDE TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = ("https://streams.example/extra/ger/FashionGuideTVGermany.asx?attredirects=0&d=1")
            Label2.Text = ("FASHION GUIDE TV : : GERMANY")

        End If

        If ListBoxGERMANY.SelectedItem = "FLOTT TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = ("https://streams.example/extra/ger/FlottTVGermany.asx?attredirects=0&d=1")
            Label2.Text = ("FLOTT TV : : GERMANY")

        End If

        ' The "Germany" suffix belongs to the list, not the channel. A name mentioning Europe
        ' still maps to HopeTVEuropeGermany.asx and a caption ending in ": : GERMANY".
        If ListBoxGERMANY.SelectedItem = "HOPE TV EUROPE" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = ("https://streams.example/extra/ger/HopeTVEuropeGermany.asx?attredirects=0&d=1")
            Label2.Text = ("HOPE TV EUROPE : : GERMANY")

        End If


        ' Upper-case abbreviations keep their case in the file name while ordinary words become
        ' mixed case. "IT NEWS" maps to ITNewsGermany.asx, not ItNewsGermany.asx.
        If ListBoxGERMANY.SelectedItem = "IT NEWS" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = ("https://streams.example/extra/ger/ITNewsGermany.asx?attredirects=0&d=1")
            Label2.Text = ("IT NEWS : : GERMANY")

        End If

        If ListBoxGERMANY.SelectedItem = "JUWELO" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = ("https://streams.example/extra/ger/JuweloGermany.asx?attredirects=0&d=1")
            Label2.Text = ("JUWELO : : GERMANY")

        End If

        ' Digits are kept and only the space is dropped, so "KANAL 1" maps to Kanal1Germany.asx.
        If ListBoxGERMANY.SelectedItem = "KANAL 1" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = ("https://streams.example/extra/ger/Kanal1Germany.asx?attredirects=0&d=1")
            Label2.Text = ("KANAL 1 : : GERMANY")

        End If

        If ListBoxGERMANY.SelectedItem = "KUNG FU TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = ("https://streams.example/extra/ger/KungFuTVGermany.asx?attredirects=0&d=1")
            Label2.Text = ("KUNG FU TV : : GERMANY")

        End If

        ' A name that is a single upper-case token keeps its case entirely. "KWTV" maps to
        ' KWTVGermany.asx, while "KUNG FU TV" above maps to KungFuTVGermany.asx.
        If ListBoxGERMANY.SelectedItem = "KWTV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = ("https://streams.example/extra/ger/KWTVGermany.asx?attredirects=0&d=1")
            Label2.Text = ("KWTV : : GERMANY")

        End If


        If ListBoxGERMANY.SelectedItem = "MASSIVE MAG" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = ("https://streams.example/extra/ger/MassiveMagGermany.asx?attredirects=0&d=1")
            Label2.Text = ("MASSIVE MAG : : GERMANY")

        End If

        If ListBoxGERMANY.SelectedItem = "MEDIZIN TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = ("https://streams.example/extra/ger/MedizinTVGermany.asx?attredirects=0&d=1")
            Label2.Text = ("MEDIZIN TV : : GERMANY")

        End If

        If ListBoxGERMANY.SelectedItem = "MLC TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = ("https://streams.example/extra/ger/MLCTVGermany.asx?attredirects=0&d=1")
            Label2.Text = ("MLC TV : : GERMANY")

        End If

        ' This block and the next close without a blank line; the layout has no effect on
        ' behaviour. Both match only their full names, so "NDR" alone selects neither.
        If ListBoxGERMANY.SelectedItem = "NDR HAMBURG" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = ("https://streams.example/extra/ger/NDRHamburgGermany.asx?attredirects=0&d=1")
            Label2.Text = ("NDR HAMBURG : : GERMANY")
        End If

        ' The literal here, the list entry and the caption must be worded identically. Changing
        ' the text in the list box without changing this comparison would leave the entry doing
        ' nothing.
        If ListBoxGERMANY.SelectedItem = "NDR MECKLENBUG VORPOMMERN" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = ("https://streams.example/extra/ger/NDRMecklenbugVorpommernGermany.asx?attredirects=0&d=1")
            Label2.Text = ("NDR MECKLENBUG VORPOMMERN : : GERMANY")
        End If

        ' "NOA4" has no space, so its file name is the name plus the suffix: NOA4Germany.asx.
        If ListBoxGERMANY.SelectedItem = "NOA4" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = ("https://streams.example/extra/ger/NOA4Germany.asx?attredirects=0&d=1")
            Label2.Text = ("NOA4 : : GERMANY")

        End If

        ' Like the CENTER TV pair, the two OFFENER KANAL entries differ only in their last word.
        ' Each needs its own exact literal, and their .asx files differ in that word as well.
        If ListBoxGERMANY.SelectedItem = "OFFENER KANAL MAINZ" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = ("https://streams.example/extra/ger/OffenerKanalMainzGermany.asx?attredirects=0&d=1")
            Label2.Text = ("OFFENER KANAL MAINZ : : GERMANY")

        End If


        If ListBoxGERMANY.SelectedItem = "OFFENER KANAL TRIER" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = ("https://streams.example/extra/ger/OffenerKanalTrierGermany.asx?attredirects=0&d=1")
            Label2.Text = ("OFFENER KANAL TRIER : : GERMANY")

        End If

        ' A single ordinary word becomes mixed case, so "PHOENIX" maps to PhoenixGermany.asx with
        ' the caption "PHOENIX : : GERMANY".
        If ListBoxGERMANY.SelectedItem = "PHOENIX" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = ("https://streams.example/extra/ger/PhoenixGermany.asx?attredirects=0&d=1")
            Label2.Text = ("PHOENIX : : GERMANY")


        End If

        If ListBoxGERMANY.SelectedItem = "PRIMETIME TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = ("https://streams.example/extra/ger/PrimetimeTVGermany.asx?attredirects=0&d=1")
            Label2.Text = ("PRIMETIME TV : : GERMANY")

        End If

        If ListBoxGERMANY.SelectedItem = "RHEINMAIN TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = ("https://streams.example/extra/ger/RheinmainTVGermany.asx?attredirects=0&d=1")
            Label2.Text = ("RHEINMAIN TV : : GERMANY")

        End If

        If ListBoxGERMANY.SelectedItem = "STREETCLIP TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = ("https://streams.example/extra/ger/StreetclipTVGermany.asx?attredirects=0&d=1")
            Label2.Text = ("STREETCLIP TV : : GERMANY")

        End If


        ' Here the "TV" prefix stays in the file name in upper case, giving TVHalleGermany.asx. It
        ' is still the whole string "TV HALLE" that decides the match.
        If ListBoxGERMANY.SelectedItem = "TV HALLE" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = ("https://streams.example/extra/ger/TVHalleGermany.asx?attredirects=0&d=1")
            Label2.Text = ("TV HALLE : : GERMANY")

        End If


        ' Digits after words are kept, with only the spaces dropped: "TV TOURING 3" becomes
        ' TVTouring3Germany.asx.
        If ListBoxGERMANY.SelectedItem = "TV TOURING 3" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = ("https://streams.example/extra/ger/TVTouring3Germany.asx?attredirects=0&d=1")
            Label2.Text = ("TV TOURING 3 : : GERMANY")

        End If


        If ListBoxGERMANY.SelectedItem = "VRF VOGTLAND" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = ("https://streams.example/extra/ger/VRFVogtlandGermany.asx?attredirects=0&d=1")
            Label2.Text = ("VRF VOGTLAND : : GERMANY")

        End If

        If ListBoxGERMANY.SelectedItem = "WESTERN TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = ("https://streams.example/extra/ger/WesternTVGermany.asx?attredirects=0&d=1")
            Label2.Text = ("WESTERN TV : : GERMANY")

        End If

        If ListBoxGERMANY.SelectedItem = "WMZ TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = ("https://streams.example/extra/ger/WMZTVGermany.asx?attredirects=0&d=1")
            Label2.Text = ("WMZ TV : : GERMANY")

        End If


        ' This is the last comparison. If none of the blocks matched, the player keeps its
        ' previous URL and Label2 keeps its previous caption, because nothing here resets them
        ' when no name matches.
        If ListBoxGERMANY.SelectedItem = "WORM TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = ("https://streams.example/extra/ger/WormTVGermany.asx?attredirects=0&d=1")
            Label2.Text = ("WORM TV : : GERMANY")

        End If

    End Sub

End Class
