Imports WMPLib
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each If is tested on its own rather than chained with ElseIf, so every comparison runs on
    ''' each double-click. The strings are all different, so at most one branch fires. With nothing
    ''' selected, SelectedItem is Nothing, which compares unequal to every string here. In that case
    ''' the Flash area, the player and the caption keep their current state.
    ''' </summary>
    Private Sub ListBoxTHAILAND_DoubleClick(sender As System.Object, e As System.EventArgs) Handles ListBoxTHAILAND.DoubleClick

        ' SelectedItem is an Object, so this is a late-bound comparison with the item's text. It
        ' must match the list entry exactly. If an entry is renamed without changing the string
        ' here, double-clicking that channel does nothing.
        If ListBoxTHAILAND.SelectedItem = "11 NEWS" Then Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://streams.example/extra/asx/11NewsTHAILAND.asx?attredirects=0&d=1" : Label2.Text = "11 NEWS : : THAILAND"

        ' In a single-line If, every statement joined by a colon after Then runs only when the
        ' test is true, so a branch whose string does not match changes nothing at all.
        If ListBoxTHAILAND.SelectedItem = "ASTV NEWS 1" Then Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://streams.example/extra/asx/ASTVNews1THAILAND.asx?attredirects=0&d=1" : Label2.Text = "ASTV NEWS 1 : : THAILAND"

        ' Each matching branch does its work in a fixed order: it sets Flash1.Movie to Chr(34), a
        ' one-character string holding a double quote, then raises six controls, then sets the
        ' player URL and finally the caption.
        If ListBoxTHAILAND.SelectedItem = "BANG CHANNEL" Then Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://streams.example/extra/asx/BangChannelTHAILAND.asx?attredirects=0&d=1" : Label2.Text = "BANG CHANNEL : : THAILAND"

        ' BringToFront puts a control on top of its siblings' z-order. After the six calls,
        ' Button6 is topmost, then TextBox1, Label2, Button16 and Button4, with wmp lowest of the
        ' six.
        If ListBoxTHAILAND.SelectedItem = "DMC" Then Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://streams.example/extra/asx/DMCTHAILAND.asx?attredirects=0&d=1" : Label2.Text = "DMC : : THAILAND"

        ' Because wmp is raised first, the five controls raised after it are drawn above the
        ' player wherever they overlap it. Moving wmp's call to the end would cover them.
        If ListBoxTHAILAND.SelectedItem = "ESAN DISCOVERY" Then Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://streams.example/extra/asx/EsanDiscoveryTHAILAND.asx?attredirects=0&d=1" : Label2.Text = "ESAN DISCOVERY : : THAILAND"

        ' The playlist name is the entry text with its spaces removed and each word in mixed case,
        ' followed by the country and ".asx". This entry follows that pattern.
        If ListBoxTHAILAND.SelectedItem = "FAIKHAM TV" Then Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://streams.example/extra/asx/FaikhamTVTHAILAND.asx?attredirects=0&d=1" : Label2.Text = "FAIKHAM TV : : THAILAND"

        ' Every URL in these handlers ends with the same query, "?attredirects=0&d=1". A new
        ' branch that leaves it out would request a different address from the same host.
        If ListBoxTHAILAND.SelectedItem = "JEWELRY CHANNEL" Then Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://streams.example/extra/asx/JewelryChannelTHAILAND.asx?attredirects=0&d=1" : Label2.Text = "JEWELRY CHANNEL : : THAILAND"

        ' The caption is the entry text, then " : : ", then the country. For this 5-character
        ' entry, Label2 gets 5 + 5 + 8 = 18 characters, where the middle 5 are space, colon,
        ' space, colon, space.
        If ListBoxTHAILAND.SelectedItem = "KE TV" Then Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://streams.example/extra/asx/KETVTHAILAND.asx?attredirects=0&d=1" : Label2.Text = "KE TV : : THAILAND"

        ' The caption is assigned after the URL. If the URL assignment raised an exception, the
        ' rest of the line would not run, and Label2 would keep the previous channel's text.
        If ListBoxTHAILAND.SelectedItem = "MVTV 1 TV MIC" Then Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://streams.example/extra/asx/MVTV1TVMICTHAILAND.asx?attredirects=0&d=1" : Label2.Text = "MVTV 1 TV MIC : : THAILAND"

        ' Entries that begin with the same word are told apart only by their full text, because =
        ' compares the whole string rather than a leading part.
        If ListBoxTHAILAND.SelectedItem = "MVTV 2 TV VARIETY" Then Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://streams.example/extra/asx/MVTV2TVVarietyTHAILAND.asx?attredirects=0&d=1" : Label2.Text = "MVTV 2 TV VARIETY : : THAILAND"

        ' No branch exits the Sub, so the tests that follow still run after this one matches. They
        ' all compare unequal to the same selected text.
        If ListBoxTHAILAND.SelectedItem = "MVTV BANGKOK" Then Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://streams.example/extra/asx/MVTVBangkokTHAILAND.asx?attredirects=0&d=1" : Label2.Text = "MVTV BANGKOK : : THAILAND"

        ' The test string, the playlist name and the caption are three separate literals. Renaming
        ' an entry means editing the test and the caption together, or the branch stops firing or
        ' shows stale text.
        If ListBoxTHAILAND.SelectedItem = "MVTV STAR" Then Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://streams.example/extra/asx/MVTVStarTHAILAND.asx?attredirects=0&d=1" : Label2.Text = "MVTV STAR : : THAILAND"

        ' This is an equality test, not a prefix test. "MVTV" does not match "MVTV STAR", "MVTV
        ' BANGKOK" or "MY MVTV", so the order of these branches has no effect.
        If ListBoxTHAILAND.SelectedItem = "MVTV" Then Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://streams.example/extra/asx/MVTVTHAILAND.asx?attredirects=0&d=1" : Label2.Text = "MVTV : : THAILAND"

        ' The same six controls are raised in every branch, so Label2 and TextBox1 stay above wmp
        ' whichever entry is chosen.
        If ListBoxTHAILAND.SelectedItem = "MY MVTV" Then Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://streams.example/extra/asx/MyMVTVTHAILAND.asx?attredirects=0&d=1" : Label2.Text = "MY MVTV : : THAILAND"

        ' Double-clicking the entry that is already playing runs the branch again and assigns the
        ' same URL once more. Nothing here checks whether the stream has changed.
        If ListBoxTHAILAND.SelectedItem = "NATION CHANNEL" Then Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://streams.example/extra/asx/NationChannelTHAILAND.asx?attredirects=0&d=1" : Label2.Text = "NATION CHANNEL : : THAILAND"

        ' This entry has 16 characters, so its caption is 16 + 5 + 8 = 29 characters long.
        If ListBoxTHAILAND.SelectedItem = "NBT EVENING NEWS" Then Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://streams.example/extra/asx/NBTEveningNewsTHAILAND.asx?attredirects=0&d=1" : Label2.Text = "NBT EVENING NEWS : : THAILAND"

        ' "NBT" matches only that exact entry, not "NBT EVENING NEWS", so the two branches cannot
        ' both fire.
        If ListBoxTHAILAND.SelectedItem = "NBT" Then Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://streams.example/extra/asx/NBTTHAILAND.asx?attredirects=0&d=1" : Label2.Text = "NBT : : THAILAND"

        ' The two words of this entry become one run of letters in the playlist name, with the
        ' country appended directly after them.
        If ListBoxTHAILAND.SelectedItem = "SBT TV" Then Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://streams.example/extra/asx/SBTTVTHAILAND.asx?attredirects=0&d=1" : Label2.Text = "SBT TV : : THAILAND"

        ' A one-word entry needs no spaces removed, so its playlist name is just the entry text in
        ' mixed case followed by the country.
        If ListBoxTHAILAND.SelectedItem = "SUPER" Then Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://streams.example/extra/asx/SuperTHAILAND.asx?attredirects=0&d=1" : Label2.Text = "SUPER : : THAILAND"

        ' Only the URL and caption literals differ from the branch above. The Flash assignment and
        ' the six BringToFront calls are identical in every branch of every handler.
        If ListBoxTHAILAND.SelectedItem = "TAOKAE" Then Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://streams.example/extra/asx/TaokaeTHAILAND.asx?attredirects=0&d=1" : Label2.Text = "TAOKAE : : THAILAND"

        ' This 24-character entry yields a caption of 24 + 5 + 8 = 37 characters, in which the
        ' country word appears twice.
        If ListBoxTHAILAND.SelectedItem = "THAILAND OUTLOOK CHANNEL" Then Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://streams.example/extra/asx/ThailandOutlookChannelTHAILAND.asx?attredirects=0&d=1" : Label2.Text = "THAILAND OUTLOOK CHANNEL : : THAILAND"

        ' Flash1.Movie receives the same one-character value in every branch, so switching between
        ' channels in any list assigns it identical contents each time.
        If ListBoxTHAILAND.SelectedItem = "TOC TV" Then Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://streams.example/extra/asx/TocTVTHAILAND.asx?attredirects=0&d=1" : Label2.Text = "TOC TV : : THAILAND"

        ' The digit in this entry is kept in the playlist name, while the space before it is
        ' dropped.
        If ListBoxTHAILAND.SelectedItem = "TV 3" Then Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://streams.example/extra/asx/TV3THAILAND.asx?attredirects=0&d=1" : Label2.Text = "TV 3 : : THAILAND"

        ' Each test reads SelectedItem again. No branch changes the selection, so every comparison
        ' in the handler sees the same value.
        If ListBoxTHAILAND.SelectedItem = "TV MUSLIM" Then Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://streams.example/extra/asx/TVMuslimTHAILAND.asx?attredirects=0&d=1" : Label2.Text = "TV MUSLIM : : THAILAND"

    End Sub

    ''' <summary>
    ''' Only one channel is handled for this country. Any other entry in this list box does nothing
    ''' on double-click.
    ''' </summary>
    Private Sub ListBoxTRINIDADANDTOBAGO_DoubleClick(sender As System.Object, e As System.EventArgs) Handles ListBoxTRINIDADANDTOBAGO.DoubleClick

        ' The caption writes the country with spaces between its words, while the list box name
        ' and the playlist name use the joined form.
        If ListBoxTRINIDADANDTOBAGO.SelectedItem = "THE ISLAMIC NETWORK" Then Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://streams.example/extra/asx/TIN-TheIslamicNetworkTRINIDADANDTOBAGO.asx?attredirects=0&d=1" : Label2.Text = "THE ISLAMIC NETWORK : : TRINIDAD AND TOBAGO"

    End Sub

    ''' <summary>
    ''' The steps are the same as in the Thai handler; only the playlist file and the caption vary
    ''' per channel. The country part of the caption comes from the literal here, not from the list
    ''' box's name.
    ''' </summary>
    Private Sub ListBoxTUNESIA_DoubleClick(sender As System.Object, e As System.EventArgs) Handles ListBoxTUNESIA.DoubleClick

        ' The country part of this caption has 7 characters, so this 9-character entry yields 9 +
        ' 5 + 7 = 21 characters.
        If ListBoxTUNESIA.SelectedItem = "NESSMA TV" Then Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://streams.example/extra/asx/NessmaTVTUNESIA.asx?attredirects=0&d=1" : Label2.Text = "NESSMA TV : : TUNESIA"

        ' This entry contains no space, so its playlist name is the entry text followed by the
        ' country, with nothing removed.
        If ListBoxTUNESIA.SelectedItem = "TV7" Then Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://streams.example/extra/asx/TV7TUNESIA.asx?attredirects=0&d=1" : Label2.Text = "TV7 : : TUNESIA"

    End Sub

    ''' <summary>
    ''' The steps are the same as in the other country handlers. A double-click on an entry not
    ''' named here leaves the current stream and caption unchanged.
    ''' </summary>
    Private Sub ListBoxUAE_DoubleClick(sender As System.Object, e As System.EventArgs) Handles ListBoxUAE.DoubleClick

        ' The country part here has 3 characters, so a 10-character entry gives a caption of 10 +
        ' 5 + 3 = 18 characters.
        If ListBoxUAE.SelectedItem = "BBC ARABIC" Then Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://streams.example/extra/asx/BBCArabicUAE.asx?attredirects=0&d=1" : Label2.Text = "BBC ARABIC : : UAE"

        ' Every country handler writes to the same wmp, Label2 and Flash1. Whichever list box was
        ' double-clicked last decides the stream and caption shown.
        If ListBoxUAE.SelectedItem = "HUDA TV" Then Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://streams.example/extra/asx/HudaTVUAE.asx?attredirects=0&d=1" : Label2.Text = "HUDA TV : : UAE"

        ' The playlist name again joins the entry's words in mixed case and appends the country
        ' code without a separator.
        If ListBoxUAE.SelectedItem = "SHARJAH TV" Then Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://streams.example/extra/asx/SharjahTVUAE.asx?attredirects=0&d=1" : Label2.Text = "SHARJAH TV : : UAE"

    End Sub

    ''' <summary>
    ''' The steps are the same as in the other country handlers. Each branch matches one exact
    ''' entry, so adding a channel to the list box also needs a matching branch here.
    ''' </summary>
    Private Sub ListBoxUK_DoubleClick(sender As System.Object, e As System.EventArgs) Handles ListBoxUK.DoubleClick

        ' This 19-character entry gives a caption of 19 + 5 + 2 = 26 characters.
        If ListBoxUK.SelectedItem = "BBC CHANNEL ISLANDS" Then Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://streams.example/extra/asx/BBCChannelIslandsUK.asx?attredirects=0&d=1" : Label2.Text = "BBC CHANNEL ISLANDS : : UK"

        ' The country part is 2 characters here, the shortest of the five country captions in
        ' these handlers.
        If ListBoxUK.SelectedItem = "BBC LONDON" Then Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://streams.example/extra/asx/BBCLondonUK.asx?attredirects=0&d=1" : Label2.Text = "BBC LONDON : : UK"

        ' BringToFront changes only stacking order, not the Visible property, so a hidden control
        ' stays hidden after these calls.
        If ListBoxUK.SelectedItem = "BBC LOOK EAST" Then Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://streams.example/extra/asx/BBCLookEastUK.asx?attredirects=0&d=1" : Label2.Text = "BBC LOOK EAST : : UK"

        ' This entry has 20 characters, so Label2 receives 20 + 5 + 2 = 27 characters.
        If ListBoxUK.SelectedItem = "BBC SOUTH EAST TODAY" Then Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://streams.example/extra/asx/BBCSouthEastTodayUK.asx?attredirects=0&d=1" : Label2.Text = "BBC SOUTH EAST TODAY : : UK"

        ' The playlist name keeps a lowercase joining word between two capitalised ones, so it is
        ' not a plain title-casing of the entry. Copy the literal exactly when editing.
        If ListBoxUK.SelectedItem = "CREATE AND CRAFT" Then Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://streams.example/extra/asx/CreateandCraftUK.asx?attredirects=0&d=1" : Label2.Text = "CREATE AND CRAFT : : UK"

        ' This entry is already one all-capital word, so its playlist name is the entry text
        ' unchanged, followed by the country code.
        If ListBoxUK.SelectedItem = "IIPCTV" Then Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://streams.example/extra/asx/IIPCTVUK.asx?attredirects=0&d=1" : Label2.Text = "IIPCTV : : UK"

        ' Each match makes six z-order changes before the URL is set, so the controls are
        ' restacked even when the same entry is chosen twice.
        If ListBoxUK.SelectedItem = "ISLAM CHANNEL" Then Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://streams.example/extra/asx/IslamChannelUK.asx?attredirects=0&d=1" : Label2.Text = "ISLAM CHANNEL : : UK"

        ' The digit in this entry survives into the playlist name, while each space is removed.
        ' The caption is 17 + 5 + 2 = 24 characters.
        If ListBoxUK.SelectedItem = "MTA 3 AL ARABIYAH" Then Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://streams.example/extra/asx/MTA3AlArabiyahUK.asx?attredirects=0&d=1" : Label2.Text = "MTA 3 AL ARABIYAH : : UK"

        ' This entry shares its first word with two others. The full-text comparison keeps those
        ' two from firing this branch.
        If ListBoxUK.SelectedItem = "MTA MUSLIM TV" Then Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://streams.example/extra/asx/MTAMuslimTVUK.asx?attredirects=0&d=1" : Label2.Text = "MTA MUSLIM TV : : UK"

        ' "MTA" matches only the exact entry, not "MTA MUSLIM TV" or "MTA 3 AL ARABIYAH", so
        ' placing it after them changes nothing.
        If ListBoxUK.SelectedItem = "MTA" Then Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://streams.example/extra/asx/MTAUK.asx?attredirects=0&d=1" : Label2.Text = "MTA : : UK"

        ' The caption is set last, so Label2 changes only after the URL has been assigned in the
        ' same branch.
        If ListBoxUK.SelectedItem = "REVELATION TV" Then Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://streams.example/extra/asx/RevelationTVUK.asx?attredirects=0&d=1" : Label2.Text = "REVELATION TV : : UK"

        ' As in every branch, the country text is hard-coded in the caption literal rather than
        ' read from the list box.
        If ListBoxUK.SelectedItem = "SKY NEWS" Then Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://streams.example/extra/asx/SkyNewsUK.asx?attredirects=0&d=1" : Label2.Text = "SKY NEWS : : UK"

        ' This is the last of the thirteen tests in this handler. Like the others, it leaves the
        ' list box's selection untouched, so the chosen entry stays selected.
        If ListBoxUK.SelectedItem = "WILDLIFE CHANNEL" Then Flash1.Movie = Chr(34) : wmp.BringToFront() : Button4.BringToFront() : Button16.BringToFront() : Label2.BringToFront() : TextBox1.BringToFront() : Button6.BringToFront() : wmp.URL = "http://streams.example/extra/asx/WildlifeChannelUK.asx?attredirects=0&d=1" : Label2.Text = "WILDLIFE CHANNEL : : UK"

    End Sub
End Class
