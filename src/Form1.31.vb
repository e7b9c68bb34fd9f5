Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles a double-click on the Spanish channel list. Each known item text maps to one .asx
    ''' playlist and one caption. An item with no matching block, or a double-click with nothing
    ''' selected, changes nothing, so any Flash movie or stream already playing keeps running.
    ''' </summary>
    Private Sub ListBoxSPAIN_DoubleClick(sender As Object, e As System.EventArgs) Handles ListBoxSPAIN.DoubleClick
        ' SelectedItem is an Object, so this is a late-bound comparison with the item's text. The
        ' string must match the list entry exactly, so renaming an entry in the list means
        ' renaming it here too. These are separate Ifs, not ElseIf, so every test runs on each
        ' double-click. The strings all differ, so at most one block fires.
        If ListBoxSPAIN.SelectedItem = "ANTENA 3 NOTICIAS 24" Then
            ' Setting the movie to a one-character string, Chr(34) (a double quote), replaces
            ' whatever Flash content was loaded. This stops it from playing alongside the stream
            ' started below.
            Flash1.Movie = Chr(34)
            ' Each BringToFront moves that control to the top of the z-order, so the last call
            ' ends up topmost. The player comes first so the five controls after it are drawn
            ' above it. Moving this call later would hide any of them that the player overlaps.
            wmp.BringToFront()
            ' Button4 is raised second, so it ends up below the four controls raised after it.
            ' Where it overlaps any of them, that control covers Button4, but Button4 still covers
            ' the player.
            Button4.BringToFront()
            ' Button16 sits directly above Button4 and below Label2, TextBox1 and Button6 once
            ' this sequence finishes.
            Button16.BringToFront()
            ' Label2 is raised before its Text is changed further down. Changing Text does not
            ' touch the z-order, so the new caption appears at the level set here.
            Label2.BringToFront()
            ' TextBox1 is raised after Label2. Where the two overlap, the text box hides that part
            ' of the caption.
            TextBox1.BringToFront()
            ' As the last call, this leaves Button6 topmost among these six controls.
            Button6.BringToFront()
            ' Assigning URL replaces the player's current media, so a stream from an earlier pick
            ' stops here rather than running alongside the new one. The .asx file is a playlist,
            ' and the player opens the stream entries listed in it.
            wmp.URL = "http://tv-lists.example/extra/esp/Antena3Noticias24ESP.asx?attredirects=0&d=1"
            ' The caption is the channel name, " : : ", then the country, e.g. "ANTENA 3 NOTICIAS
            ' 24 : : SPAIN". It is set right after the URL is assigned, without waiting for the
            ' stream to open, so it names the requested channel even if the stream fails to load.
            Label2.Text = "ANTENA 3 NOTICIAS 24 : : SPAIN"
        End If
        ' Every later block repeats the same seven steps with its own playlist and caption. A new
        ' channel needs all seven, with the z-order calls in the same order, or its controls will
        ' stack differently from the other channels.
        If ListBoxSPAIN.SelectedItem = "ATEI" Then
            ' Only the URL and caption differ from the first block. Double-clicking an entry that
            ' is already playing runs all seven steps again, including clearing Flash1 and
            ' assigning the URL.
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            ' The playlist name here is the item text with spaces removed, then "ESP.asx", so
            ' "ATEI" gives "ATEIESP.asx". Every entry ends with the same "?attredirects=0&d=1"
            ' query string.
            wmp.URL = "http://tv-lists.example/extra/esp/ATEIESP.asx?attredirects=0&d=1"
            ' A one-word name gives the shortest caption form, "ATEI" followed by " : : SPAIN".
            Label2.Text = "ATEI : : SPAIN"
        End If
        ' Each If reads SelectedItem afresh rather than from a saved local. None of these blocks
        ' changes the list box, so every test on one double-click sees the same selection.
        If ListBoxSPAIN.SelectedItem = "BARCELONA TV" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            ' Spaces are dropped and only the first letter of each word stays upper case, so
            ' "BARCELONA TV" becomes "BarcelonaTVESP.asx". Each playlist name is written out here,
            ' not derived from the item text.
            wmp.URL = "http://tv-lists.example/extra/esp/BarcelonaTVESP.asx?attredirects=0&d=1"
            Label2.Text = "BARCELONA TV : : SPAIN"
        End If
        ' Digits count like any other character in the match. The entry must read "CANAL 13
        ' DIGITAL" with single spaces, and one extra space would skip this block.
        If ListBoxSPAIN.SelectedItem = "CANAL 13 DIGITAL" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            ' The digits stay inside the playlist name, giving "Canal13DigitalESP.asx".
            wmp.URL = "http://tv-lists.example/extra/esp/Canal13DigitalESP.asx?attredirects=0&d=1"
            Label2.Text = "CANAL 13 DIGITAL : : SPAIN"
        End If
        If ListBoxSPAIN.SelectedItem = "CANAL PARLAMENTO" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            ' For two-word names the words are joined in title case, as in
            ' "CanalParlamentoESP.asx". The caption below keeps the spaced, upper-case form.
            wmp.URL = "http://tv-lists.example/extra/esp/CanalParlamentoESP.asx?attredirects=0&d=1"
            Label2.Text = "CANAL PARLAMENTO : : SPAIN"
        End If
        If ListBoxSPAIN.SelectedItem = "CERVANTES TV" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tv-lists.example/extra/esp/CervantesTVESP.asx?attredirects=0&d=1"
            Label2.Text = "CERVANTES TV : : SPAIN"
        End If
        ' The whole string is compared, not a prefix. An entry such as "CNH 2" would match no
        ' block and change nothing.
        If ListBoxSPAIN.SelectedItem = "CNH" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tv-lists.example/extra/esp/CNHESP.asx?attredirects=0&d=1"
            Label2.Text = "CNH : : SPAIN"
        End If
        ' The caption for this one-word entry is "CONGRESO : : SPAIN".
        If ListBoxSPAIN.SelectedItem = "CONGRESO" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tv-lists.example/extra/esp/CongresoESP.asx?attredirects=0&d=1"
            Label2.Text = "CONGRESO : : SPAIN"
        End If
        ' With Option Strict off, this Object-to-String comparison follows Option Compare. Under
        ' the default Binary setting, case matters, so an entry reading "Ejido TV" would not
        ' match.
        If ListBoxSPAIN.SelectedItem = "EJIDO TV" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            ' This playlist name is entirely upper case ("EJIDOTVESP.asx"), unlike most others.
            ' Title-casing the item text would therefore not reproduce the names, so each URL must
            ' be kept exactly as written.
            wmp.URL = "http://tv-lists.example/extra/esp/EJIDOTVESP.asx?attredirects=0&d=1"
            Label2.Text = "EJIDO TV : : SPAIN"
        End If
        If ListBoxSPAIN.SelectedItem = "ESTRADA TV" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tv-lists.example/extra/esp/EstradaTVESP.asx?attredirects=0&d=1"
            Label2.Text = "ESTRADA TV : : SPAIN"
        End If
        ' "TELEVISIO" is spelled without a final N here, in the URL and in the caption. All three
        ' must agree with the list entry where they are compared.
        If ListBoxSPAIN.SelectedItem = "GANDIA TELEVISIO" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tv-lists.example/extra/esp/GandiaTelevisioESP.asx?attredirects=0&d=1"
            Label2.Text = "GANDIA TELEVISIO : : SPAIN"
        End If
        ' Three-word entries follow the same rule, so "INFO CANAL TV" becomes "InfoCanalTVESP.asx"
        ' and the caption "INFO CANAL TV : : SPAIN".
        If ListBoxSPAIN.SelectedItem = "INFO CANAL TV" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tv-lists.example/extra/esp/InfoCanalTVESP.asx?attredirects=0&d=1"
            Label2.Text = "INFO CANAL TV : : SPAIN"
        End If
        If ListBoxSPAIN.SelectedItem = "INTERECONOMIA" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tv-lists.example/extra/esp/IntereconomiaESP.asx?attredirects=0&d=1"
            Label2.Text = "INTERECONOMIA : : SPAIN"
        End If
        ' No step here sets a position or size, so the player keeps whatever layout it already
        ' has. Only its stacking order and media change.
        If ListBoxSPAIN.SelectedItem = "LOCALIA TV" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tv-lists.example/extra/esp/LocaliaTVESP.asx?attredirects=0&d=1"
            Label2.Text = "LOCALIA TV : : SPAIN"
        End If
        If ListBoxSPAIN.SelectedItem = "MIRAME TV" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tv-lists.example/extra/esp/MirameTVESP.asx?attredirects=0&d=1"
            Label2.Text = "MIRAME TV : : SPAIN"
        End If
        ' "MUNDO MAGICO TV" maps to "MundoMagicoTVESP.asx". Accented letters do not appear in the
        ' item text, so the list entry must also be written without them to match.
        If ListBoxSPAIN.SelectedItem = "MUNDO MAGICO TV" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tv-lists.example/extra/esp/MundoMagicoTVESP.asx?attredirects=0&d=1"
            Label2.Text = "MUNDO MAGICO TV : : SPAIN"
        End If
        ' The caption starts with the exact item text. Renaming the list entry therefore also
        ' needs the caption string changed by hand to stay consistent.
        If ListBoxSPAIN.SelectedItem = "OJOS SOLIDARIOS" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tv-lists.example/extra/esp/OjosSolidariosESP.asx?attredirects=0&d=1"
            Label2.Text = "OJOS SOLIDARIOS : : SPAIN"
        End If
        ' "ONDA CADIZ" and "ONDA JEREZ" share their first word. Only the full-string match keeps
        ' them apart, so prefix or contains tests would make both blocks fire.
        If ListBoxSPAIN.SelectedItem = "ONDA CADIZ" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tv-lists.example/extra/esp/OndaCadizESP.asx?attredirects=0&d=1"
            Label2.Text = "ONDA CADIZ : : SPAIN"
        End If
        If ListBoxSPAIN.SelectedItem = "ONDA JEREZ" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tv-lists.example/extra/esp/OndaJerezESP.asx?attredirects=0&d=1"
            Label2.Text = "ONDA JEREZ : : SPAIN"
        End If
        ' "ONDAMEX" has no space, so it does not equal either "ONDA ..." entry and gets its own
        ' block and playlist.
        If ListBoxSPAIN.SelectedItem = "ONDAMEX" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tv-lists.example/extra/esp/OndamexESP.asx?attredirects=0&d=1"
            Label2.Text = "ONDAMEX : : SPAIN"
        End If
        ' The caption for this entry is "PTV CORDOBA : : SPAIN".
        If ListBoxSPAIN.SelectedItem = "PTV CORDOBA" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tv-lists.example/extra/esp/PTVCordobaESP.asx?attredirects=0&d=1"
            Label2.Text = "PTV CORDOBA : : SPAIN"
        End If
        ' The tested text reads "RIBERO TELEVISIO", while the URL and caption below use "RIBERA".
        ' Only this test string must equal the list entry. The other two are independent text, so
        ' the label can differ from the entry.
        If ListBoxSPAIN.SelectedItem = "RIBERO TELEVISIO" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tv-lists.example/extra/esp/RiberaTelevisioESP.asx?attredirects=0&d=1"
            Label2.Text = "RIBERA TELEVISIO : : SPAIN"
        End If
        ' The playlist name keeps "la" in lower case ("RTVCastillalaManchaESP.asx"). The longest
        ' caption here, "RTV CASTILLA LA MANCHA : : SPAIN", must fit Label2's width.
        If ListBoxSPAIN.SelectedItem = "RTV CASTILLA LA MANCHA" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tv-lists.example/extra/esp/RTVCastillalaManchaESP.asx?attredirects=0&d=1"
            Label2.Text = "RTV CASTILLA LA MANCHA : : SPAIN"
        End If
        ' The caption for this entry is "RTV INSULAR : : SPAIN".
        If ListBoxSPAIN.SelectedItem = "RTV INSULAR" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tv-lists.example/extra/esp/RTVInsularESP.asx?attredirects=0&d=1"
            Label2.Text = "RTV INSULAR : : SPAIN"
        End If
        If ListBoxSPAIN.SelectedItem = "SAMARIA TV" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tv-lists.example/extra/esp/SamariaTVESP.asx?attredirects=0&d=1"
            Label2.Text = "SAMARIA TV : : SPAIN"
        End If
        ' The two-word entry becomes "STVRiojaESP.asx", with "STV" kept in upper case.
        If ListBoxSPAIN.SelectedItem = "STV RIOJA" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tv-lists.example/extra/esp/STVRiojaESP.asx?attredirects=0&d=1"
            Label2.Text = "STV RIOJA : : SPAIN"
        End If
        ' "TELEASTURIAS" is one word, and "TELE BAHIA TB7" below is three. The two never collide,
        ' because the whole text is compared.
        If ListBoxSPAIN.SelectedItem = "TELEASTURIAS" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tv-lists.example/extra/esp/TeleasturiasESP.asx?attredirects=0&d=1"
            Label2.Text = "TELEASTURIAS : : SPAIN"
        End If
        If ListBoxSPAIN.SelectedItem = "TELE BAHIA TB7" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            ' The mixed-case "TB7" is kept in the playlist name, giving "TeleBahiaTB7ESP.asx".
            wmp.URL = "http://tv-lists.example/extra/esp/TeleBahiaTB7ESP.asx?attredirects=0&d=1"
            Label2.Text = "TELE BAHIA TB7 : : SPAIN"
        End If
        If ListBoxSPAIN.SelectedItem = "TELEMAGIK" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tv-lists.example/extra/esp/TelemagikESP.asx?attredirects=0&d=1"
            Label2.Text = "TELEMAGIK : : SPAIN"
        End If
        If ListBoxSPAIN.SelectedItem = "TELETOLEDO" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tv-lists.example/extra/esp/TeletoledoESP.asx?attredirects=0&d=1"
            Label2.Text = "TELETOLEDO : : SPAIN"
        End If
        ' With every block using the same seven steps, the same z-order results whichever entry is
        ' chosen. Only the media and caption change.
        If ListBoxSPAIN.SelectedItem = "TV ALMANSA" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tv-lists.example/extra/esp/TVAlmansaESP.asx?attredirects=0&d=1"
            Label2.Text = "TV ALMANSA : : SPAIN"
        End If
        If ListBoxSPAIN.SelectedItem = "TV AMISTAD" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tv-lists.example/extra/esp/TVAmistadESP.asx?attredirects=0&d=1"
            Label2.Text = "TV AMISTAD : : SPAIN"
        End If
        ' The item "TVCI" maps to the playlist "TVCiESP.asx" with a lower-case i. The URL text is
        ' used exactly as given, not built from the item.
        If ListBoxSPAIN.SelectedItem = "TVCI" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tv-lists.example/extra/esp/TVCiESP.asx?attredirects=0&d=1"
            Label2.Text = "TVCI : : SPAIN"
        End If
        ' The caption for this entry is "TV FERROL : : SPAIN".
        If ListBoxSPAIN.SelectedItem = "TV FERROL" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tv-lists.example/extra/esp/TVFerrolESP.asx?attredirects=0&d=1"
            Label2.Text = "TV FERROL : : SPAIN"
        End If
        If ListBoxSPAIN.SelectedItem = "UPV TV" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            ' An all-caps abbreviation plus "TV" gives "UPVTVESP.asx".
            wmp.URL = "http://tv-lists.example/extra/esp/UPVTVESP.asx?attredirects=0&d=1"
            Label2.Text = "UPV TV : : SPAIN"
        End If
        ' The caption for this entry is "URJC : : SPAIN".
        If ListBoxSPAIN.SelectedItem = "URJC" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tv-lists.example/extra/esp/URJCESP.asx?attredirects=0&d=1"
            Label2.Text = "URJC : : SPAIN"
        End If
        ' The caption for this entry is "VELEVISA : : SPAIN".
        If ListBoxSPAIN.SelectedItem = "VELEVISA" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tv-lists.example/extra/esp/VelevisaESP.asx?attredirects=0&d=1"
            Label2.Text = "VELEVISA : : SPAIN"
        End If
        ' "VEO 7 MARCA" and "VEO TV" below share a first word. As with the other shared prefixes,
        ' only the exact full-text match decides which block runs.
        If ListBoxSPAIN.SelectedItem = "VEO 7 MARCA" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tv-lists.example/extra/esp/Veo7MarcaESP.asx?attredirects=0&d=1"
            Label2.Text = "VEO 7 MARCA : : SPAIN"
        End If
        If ListBoxSPAIN.SelectedItem = "VEO TV" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tv-lists.example/extra/esp/VEOTVESP.asx?attredirects=0&d=1"
            ' This is the last block, and no Else or fallback follows. An entry that matched none
            ' of the strings leaves the caption, the player's URL and Flash1 exactly as they were
            ' before the double-click.
            Label2.Text = "VEO TV : : SPAIN"
        End If
    End Sub
End Class
