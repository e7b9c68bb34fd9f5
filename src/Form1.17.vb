Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "MenuStrip - ListBoxes - FLASH BANNER - wallpaper - CLOCK"

    ''' <summary>
    ''' Handles a double-click on the Greece list. Each If below compares the selected item with one
    ''' channel name. On an exact match, it runs the same steps with that channel's playlist and
    ''' label. If no item is selected, SelectedItem is Nothing, no branch matches, and the click
    ''' changes nothing.
    ''' </summary>
    Private Sub ListBoxGREECE_DoubleClick(sender As Object, e As EventArgs) Handles ListBoxGREECE.DoubleClick
        ' SelectedItem is typed Object, so this = is a late-bound comparison that only compiles
        ' with Option Strict Off. The literal must equal the item's text exactly. If an item is
        ' renamed in the list but not here, double-clicking it silently does nothing.
        If ListBoxGREECE.SelectedItem = "4E TV" Then
            ' Setting the banner's Movie to a single double-quote character, Chr(34), is how every
            ' handler clears the banner before a channel plays.
            Flash1.Movie = Chr(34)
            ' Each BringToFront moves a control above all its siblings, so the last call ends up
            ' on top. The player is raised first and ends up below Button4, Button16, Label2,
            ' TextBox1 and Button6, which stay visible over the video. Reordering these calls
            ' changes which control covers which.
            wmp.BringToFront()
            ' Button4 is raised straight after the player, so every later call in this run lands
            ' above it. Where Button4 overlaps Button16, Label2, TextBox1 or Button6, that later
            ' control covers it.
            Button4.BringToFront()
            ' Button16 goes above the player and Button4, but below the three controls raised
            ' after it.
            Button16.BringToFront()
            ' Label2 is raised before its text changes further down. The label is therefore
            ' already on top when the new channel name appears, so the name is not drawn behind
            ' the video.
            Label2.BringToFront()
            ' TextBox1 is raised after Label2. If the two overlap, the text box covers the label.
            TextBox1.BringToFront()
            ' Button6 is raised last of the six, so it ends up on top of all its siblings,
            ' including the player.
            Button6.BringToFront()
            ' Setting URL replaces whatever is playing with this channel's ASX playlist, a Windows
            ' Media metafile that points the player at the actual stream. Every playlist address
            ' in this handler follows the same pattern; only the file name differs per channel.
            wmp.URL = "https://tv-lists.example/extra/asx/4ETVGreece.asx?attredirects=0&d=1"
            ' The label shows "CHANNEL : : COUNTRY", with the channel part matching the list item
            ' text.
            Label2.Text = "4E TV : : GREECE"
        End If

        ' These are separate If blocks, not ElseIf, so every test runs on each double-click.
        ' Because the names all differ, at most one block matches. To add a channel, copy a block
        ' and change its three strings together: the item text, the playlist file and the label.
        If ListBoxGREECE.SelectedItem = "ACHAIA NEWS" Then
            ' Every block in all three handlers repeats these same seven steps before its two
            ' channel strings. A change to the clearing or layering has to be copied into each
            ' block by hand, or channels will behave differently from one another.
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            ' The playlist file name here is the channel name with the space removed and mixed
            ' case, followed by the country. For example, "ACHAIA NEWS" becomes AchaiaNews plus
            ' Greece, giving AchaiaNewsGreece.asx.
            wmp.URL = "https://tv-lists.example/extra/asx/AchaiaNewsGreece.asx?attredirects=0&d=1"
            ' The label is a fixed literal and is not built from SelectedItem. It therefore stays
            ' correct only while this literal, the test above and the list item text agree.
            Label2.Text = "ACHAIA NEWS : : GREECE"
        End If

        ' The tests run in alphabetical order of the channel names. Because at most one can match,
        ' this order has no effect on the result, and a new block can go anywhere in the Sub.
        If ListBoxGREECE.SelectedItem = "ACHELOOS TV" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            ' "ACHELOOS TV" follows the usual pattern: AcheloosTV plus Greece, then .asx.
            wmp.URL = "https://tv-lists.example/extra/asx/AcheloosTVGreece.asx?attredirects=0&d=1"
            Label2.Text = "ACHELOOS TV : : GREECE"
        End If

        ' Under VB's default Option Compare Binary, this equality is case-sensitive. A list item
        ' spelled "Alpha TV" would not match this test, and the double-click would do nothing.
        If ListBoxGREECE.SelectedItem = "ALPHA TV" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            ' The playlist file is AlphaTVGreece.asx. The abbreviation TV keeps its capitals here,
            ' while the rest of the name is mixed case.
            wmp.URL = "https://tv-lists.example/extra/asx/AlphaTVGreece.asx?attredirects=0&d=1"
            Label2.Text = "ALPHA TV : : GREECE"
        End If

        ' This is a single-word name, and it needs exact equality. An item with a trailing space,
        ' "ALTER ", would not be caught here.
        If ListBoxGREECE.SelectedItem = "ALTER" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://tv-lists.example/extra/asx/AlterGreece.asx?attredirects=0&d=1"
            Label2.Text = "ALTER : : GREECE"
        End If

        ' The playlist for "ANT 1" is ANT1Greece.asx. The space is dropped but the whole name
        ' keeps its capitals, so file names cannot be derived mechanically from the item text and
        ' must be copied exactly.
        If ListBoxGREECE.SelectedItem = "ANT 1" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://tv-lists.example/extra/asx/ANT1Greece.asx?attredirects=0&d=1"
            Label2.Text = "ANT 1 : : GREECE"
        End If

        ' "BIBLE LIVE" maps to BibleLiveGreece.asx, following the plain mixed-case pattern.
        If ListBoxGREECE.SelectedItem = "BIBLE LIVE" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://tv-lists.example/extra/asx/BibleLiveGreece.asx?attredirects=0&d=1"
            Label2.Text = "BIBLE LIVE : : GREECE"
        End If

        ' This is a three-word name. All three spaces' worth of words are joined in the file name:
        ' BlueSkyTV plus Greece.
        If ListBoxGREECE.SelectedItem = "BLUE SKY TV" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://tv-lists.example/extra/asx/BlueSkyTVGreece.asx?attredirects=0&d=1"
            Label2.Text = "BLUE SKY TV : : GREECE"
        End If

        ' The label for this block reads "CRETE TV : : GREECE". The country is always upper case
        ' in labels, while file names use mixed-case "Greece".
        If ListBoxGREECE.SelectedItem = "CRETE TV" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://tv-lists.example/extra/asx/CreteTVGreece.asx?attredirects=0&d=1"
            Label2.Text = "CRETE TV : : GREECE"
        End If

        ' "DELTA TV" is matched exactly. Selecting any other item skips this block and moves on to
        ' the next test.
        If ListBoxGREECE.SelectedItem = "DELTA TV" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://tv-lists.example/extra/asx/DeltaTVGreece.asx?attredirects=0&d=1"
            Label2.Text = "DELTA TV : : GREECE"
        End If

        ' "ELLADA TV" plays ElladaTVGreece.asx and labels the screen "ELLADA TV : : GREECE".
        If ListBoxGREECE.SelectedItem = "ELLADA TV" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://tv-lists.example/extra/asx/ElladaTVGreece.asx?attredirects=0&d=1"
            Label2.Text = "ELLADA TV : : GREECE"
        End If

        ' "GREEK MUSIC" maps to GreekMusicGreece.asx. The word Greek and the country suffix both
        ' appear in the file name.
        If ListBoxGREECE.SelectedItem = "GREEK MUSIC" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://tv-lists.example/extra/asx/GreekMusicGreece.asx?attredirects=0&d=1"
            Label2.Text = "GREEK MUSIC : : GREECE"
        End If

        ' This block and the next share the prefix "HELLENIC TV" but play different playlists,
        ' HellenicTVGreece.asx and HellenicTV2Greece.asx.
        If ListBoxGREECE.SelectedItem = "HELLENIC TV" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://tv-lists.example/extra/asx/HellenicTVGreece.asx?attredirects=0&d=1"
            Label2.Text = "HELLENIC TV : : GREECE"
        End If

        ' This block needs the full name "HELLENIC TV 2". The "HELLENIC TV" test above uses
        ' equality, not a prefix match, so it does not also fire for this item.
        If ListBoxGREECE.SelectedItem = "HELLENIC TV 2" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://tv-lists.example/extra/asx/HellenicTV2Greece.asx?attredirects=0&d=1"
            Label2.Text = "HELLENIC TV 2 : : GREECE"
        End If

        ' Here the channel name already ends in the country name.
        If ListBoxGREECE.SelectedItem = "HOLIDAYS IN GREECE" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            ' The file name is HolidaysinGreece.asx. The lower-case "in" follows the item's
            ' wording, and no second Greece is appended. So the usual name-plus-country rule does
            ' not hold for this channel.
            wmp.URL = "https://tv-lists.example/extra/asx/HolidaysinGreece.asx?attredirects=0&d=1"
            ' The fixed "CHANNEL : : COUNTRY" format makes this label show the country twice:
            ' "HOLIDAYS IN GREECE : : GREECE".
            Label2.Text = "HOLIDAYS IN GREECE : : GREECE"
        End If

        ' "KONTILIES TV" plays KontiliesTVGreece.asx.
        If ListBoxGREECE.SelectedItem = "KONTILIES TV" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://tv-lists.example/extra/asx/KontiliesTVGreece.asx?attredirects=0&d=1"
            Label2.Text = "KONTILIES TV : : GREECE"
        End If

        ' "LAMPSI TV" plays LampsiTVGreece.asx and sets the label to match the item text.
        If ListBoxGREECE.SelectedItem = "LAMPSI TV" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://tv-lists.example/extra/asx/LampsiTVGreece.asx?attredirects=0&d=1"
            Label2.Text = "LAMPSI TV : : GREECE"
        End If

        ' This is a single-word channel, so its file name is just Lyxnos plus Greece.
        If ListBoxGREECE.SelectedItem = "LYXNOS" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://tv-lists.example/extra/asx/LyxnosGreece.asx?attredirects=0&d=1"
            Label2.Text = "LYXNOS : : GREECE"
        End If

        ' "MAD TV" and "MEGA TV" sit next to each other but are separate exact matches. Each plays
        ' its own playlist.
        If ListBoxGREECE.SelectedItem = "MAD TV" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://tv-lists.example/extra/asx/MadTVGreece.asx?attredirects=0&d=1"
            Label2.Text = "MAD TV : : GREECE"
        End If

        ' "MEGA TV" maps to MegaTVGreece.asx.
        If ListBoxGREECE.SelectedItem = "MEGA TV" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://tv-lists.example/extra/asx/MegaTVGreece.asx?attredirects=0&d=1"
            Label2.Text = "MEGA TV : : GREECE"
        End If

        ' "MESOGEIOS TV" maps to MesogeiosTVGreece.asx.
        If ListBoxGREECE.SelectedItem = "MESOGEIOS TV" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://tv-lists.example/extra/asx/MesogeiosTVGreece.asx?attredirects=0&d=1"
            Label2.Text = "MESOGEIOS TV : : GREECE"
        End If

        ' This single-word name keeps only its first letter in capitals in the file name,
        ' NeesgnorimiesGreece.asx.
        If ListBoxGREECE.SelectedItem = "NEESGNORIMIES" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://tv-lists.example/extra/asx/NeesgnorimiesGreece.asx?attredirects=0&d=1"
            Label2.Text = "NEESGNORIMIES : : GREECE"
        End If

        ' "NIKAIA CHURCH" and "PATRAS CHURCH" share the word CHURCH. Only the full exact text
        ' decides which block runs.
        If ListBoxGREECE.SelectedItem = "NIKAIA CHURCH" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://tv-lists.example/extra/asx/NikaiaChurchGreece.asx?attredirects=0&d=1"
            Label2.Text = "NIKAIA CHURCH : : GREECE"
        End If

        ' "OMEGA TV" plays OmegaTVGreece.asx.
        If ListBoxGREECE.SelectedItem = "OMEGA TV" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://tv-lists.example/extra/asx/OmegaTVGreece.asx?attredirects=0&d=1"
            Label2.Text = "OMEGA TV : : GREECE"
        End If

        ' "PASS TV" plays PassTVGreece.asx.
        If ListBoxGREECE.SelectedItem = "PASS TV" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://tv-lists.example/extra/asx/PassTVGreece.asx?attredirects=0&d=1"
            Label2.Text = "PASS TV : : GREECE"
        End If

        ' "PATRAS CHURCH" maps to PatrasChurchGreece.asx.
        If ListBoxGREECE.SelectedItem = "PATRAS CHURCH" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://tv-lists.example/extra/asx/PatrasChurchGreece.asx?attredirects=0&d=1"
            Label2.Text = "PATRAS CHURCH : : GREECE"
        End If

        ' "RAGE TV" plays RageTVGreece.asx.
        If ListBoxGREECE.SelectedItem = "RAGE TV" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://tv-lists.example/extra/asx/RageTVGreece.asx?attredirects=0&d=1"
            Label2.Text = "RAGE TV : : GREECE"
        End If

        ' "SPORT TV" plays SportTVGreece.asx and labels it "SPORT TV : : GREECE".
        If ListBoxGREECE.SelectedItem = "SPORT TV" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://tv-lists.example/extra/asx/SportTVGreece.asx?attredirects=0&d=1"
            Label2.Text = "SPORT TV : : GREECE"
        End If

        ' "STAR DRAMAS" maps to StarDramasGreece.asx, with no TV in the name.
        If ListBoxGREECE.SelectedItem = "STAR DRAMAS" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://tv-lists.example/extra/asx/StarDramasGreece.asx?attredirects=0&d=1"
            Label2.Text = "STAR DRAMAS : : GREECE"
        End If

        ' "THRAKI NET" maps to ThrakiNetGreece.asx.
        If ListBoxGREECE.SelectedItem = "THRAKI NET" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://tv-lists.example/extra/asx/ThrakiNetGreece.asx?attredirects=0&d=1"
            Label2.Text = "THRAKI NET : : GREECE"
        End If

        ' For "TV 100", the leading TV keeps its capitals and the space is dropped, giving
        ' TV100Greece.asx.
        If ListBoxGREECE.SelectedItem = "TV 100" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://tv-lists.example/extra/asx/TV100Greece.asx?attredirects=0&d=1"
            Label2.Text = "TV 100 : : GREECE"
        End If

        ' "TV TILEFOS" gives TVTilefosGreece.asx. TV stays in capitals and the second word becomes
        ' mixed case.
        If ListBoxGREECE.SelectedItem = "TV TILEFOS" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://tv-lists.example/extra/asx/TVTilefosGreece.asx?attredirects=0&d=1"
            Label2.Text = "TV TILEFOS : : GREECE"
        End If

        ' The word "OF" becomes lower case "of" in the file name VoiceofGodGreece.asx. This is
        ' another spot where the file name does not follow simple capitalisation.
        If ListBoxGREECE.SelectedItem = "VOICE OF GOD" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://tv-lists.example/extra/asx/VoiceofGodGreece.asx?attredirects=0&d=1"
            Label2.Text = "VOICE OF GOD : : GREECE"
        End If

        ' "WEST CHANNEL" is the last single-variant Greek channel before the three WORD OF GOD
        ' entries.
        If ListBoxGREECE.SelectedItem = "WEST CHANNEL" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://tv-lists.example/extra/asx/WestChannelGreece.asx?attredirects=0&d=1"
            Label2.Text = "WEST CHANNEL : : GREECE"
        End If

        ' The three WORD OF GOD entries differ only in their last word. Each needs its own exact
        ' literal, and each plays a different playlist.
        If ListBoxGREECE.SelectedItem = "WORD OF GOD ENGLISH" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            ' The ENGLISH entry plays WordofGodEnglishGreece.asx. The language word sits between
            ' the channel name and the country suffix.
            wmp.URL = "https://tv-lists.example/extra/asx/WordofGodEnglishGreece.asx?attredirects=0&d=1"
            Label2.Text = "WORD OF GOD ENGLISH : : GREECE"
        End If

        ' The GREEK entry puts "Greek" and "Greece" next to each other in its file name,
        ' WordofGodGreekGreece.asx.
        If ListBoxGREECE.SelectedItem = "WORD OF GOD GREEK" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://tv-lists.example/extra/asx/WordofGodGreekGreece.asx?attredirects=0&d=1"
            Label2.Text = "WORD OF GOD GREEK : : GREECE"
        End If

        ' The ITALIAN entry is the last test in this handler. If it does not match, the Sub ends
        ' with nothing changed by this block.
        If ListBoxGREECE.SelectedItem = "WORD OF GOD ITALIAN" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://tv-lists.example/extra/asx/WordofGodItalianGreece.asx?attredirects=0&d=1"
            Label2.Text = "WORD OF GOD ITALIAN : : GREECE"
        End If

    End Sub


    ''' <summary>
    ''' Handles a double-click on the Guatemala list. Only "CANAL 27" is matched here, so any other
    ''' item in this list, or an empty selection, does nothing.
    ''' </summary>
    Private Sub ListBoxGUATEMALA_DoubleClick(sender As Object, e As EventArgs) Handles ListBoxGUATEMALA.DoubleClick
        ' With a single If, this handler reacts to exactly one item. To add a Guatemalan channel,
        ' add another If block like the Greek ones instead of turning this into an Else chain.
        If ListBoxGUATEMALA.SelectedItem = "CANAL 27" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            ' Unlike the Haiti playlists, this address uses https. The file name follows the
            ' channel-plus-country pattern, Canal27 plus Guatemala.
            wmp.URL = "https://tv-lists.example/extra/asx/Canal27Guatemala.asx?attredirects=0&d=1"
            ' The label keeps the same "CHANNEL : : COUNTRY" format, with the country written in
            ' capitals.
            Label2.Text = "CANAL 27 : : GUATEMALA"
        End If
    End Sub

    ''' <summary>
    ''' Handles a double-click on the Haiti list, using the same steps as the Greece handler. These
    ''' playlist addresses use http rather than https, and their file names end in HAITI in
    ''' capitals.
    ''' </summary>
    Private Sub ListBoxHAITI_DoubleClick(sender As Object, e As EventArgs) Handles ListBoxHAITI.DoubleClick
        ' As in the other lists, this is an exact, late-bound match on the item text; an unmatched
        ' or empty selection leaves the player, banner and label as they were.
        If ListBoxHAITI.SelectedItem = "BAMBOCH TV" Then
            ' Each Haiti block repeats the same clear, layering and label steps as the Greek ones.
            ' Only the playlist address and the label text differ.
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            ' The file name is the channel in mixed case followed by HAITI in capitals: BambochTV
            ' plus HAITI.
            wmp.URL = "http://tv-lists.example/extra/asx/BambochTVHAITI.asx?attredirects=0&d=1"
            Label2.Text = "BAMBOCH TV : : HAITI"
        End If

        ' The trailing "2" is part of the exact match text. It also stays attached in the file
        ' name, LevanjilTV2HAITI.asx.
        If ListBoxHAITI.SelectedItem = "LEVANJIL TV 2" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tv-lists.example/extra/asx/LevanjilTV2HAITI.asx?attredirects=0&d=1"
            Label2.Text = "LEVANJIL TV 2 : : HAITI"
        End If

        ' "RTH 2000" keeps its capitals and drops the space, giving RTH2000HAITI.asx.
        If ListBoxHAITI.SelectedItem = "RTH 2000" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tv-lists.example/extra/asx/RTH2000HAITI.asx?attredirects=0&d=1"
            Label2.Text = "RTH 2000 : : HAITI"
        End If

        ' "TELE PANOU" maps to TelePanouHAITI.asx.
        If ListBoxHAITI.SelectedItem = "TELE PANOU" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tv-lists.example/extra/asx/TelePanouHAITI.asx?attredirects=0&d=1"
            Label2.Text = "TELE PANOU : : HAITI"
        End If

        ' This all-capital name joins directly onto the country, TNHHAITI.asx. It is the final
        ' test, so an unmatched Haiti selection falls through to End Sub with nothing changed.
        If ListBoxHAITI.SelectedItem = "TNH" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tv-lists.example/extra/asx/TNHHAITI.asx?attredirects=0&d=1"
            ' The label for this channel is "TNH : : HAITI", matching the item text exactly.
            Label2.Text = "TNH : : HAITI"
        End If
    End Sub
#End Region

End Class
