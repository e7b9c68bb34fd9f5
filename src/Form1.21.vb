' Handles double-clicks on the Iraq, Ireland and Israel channel list boxes by switching the form
' into stream playback. Each handler compares the selected item's text with a fixed set of channel
' names. On a match it sets Flash1's movie to a double-quote character and raises wmp and its
' companion controls to the top of the z-order. It then gives wmp that channel's .asx address and
' writes a "channel : : country" caption to Label2. The handlers share only the form's controls,
' so whichever list was double-clicked last decides what wmp plays and what Label2 shows.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every double-click of ListBoxIRAQ, including one on empty space, so SelectedItem may
    ''' be Nothing. In that case no literal matches and the form is left as it was. The blocks are
    ''' independent Ifs rather than ElseIf, so every comparison is evaluated. The literals are all
    ''' different, so at most one block runs per click. A new channel needs both a list item with
    ''' exactly the same text and a matching block here.
    ''' </summary>
    Private Sub ListBoxIRAQ_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBoxIRAQ.DoubleClick
        ' SelectedItem is an Object, so this comparison with a String literal is resolved at run
        ' time. The match depends on the item's text being spelled exactly like the literal.
        If ListBoxIRAQ.SelectedItem = "AHLULBAYT SATELLITE" Then
            ' Assigns a one-character string, the double quote from Chr(34), as Flash1's movie. No
            ' Flash content is loaded from the selection, and the step repeats in every branch so
            ' the Flash control is set the same way whichever channel is chosen.
            Flash1.Movie = Chr(34)
            ' Each BringToFront puts its control at the top of the z-order, so the call order sets
            ' the final stacking. wmp is raised first and Button6 last, which leaves Button4,
            ' Button16, Label2, TextBox1 and Button6 above the player where they overlap it.
            ' Calling wmp.BringToFront after them would hide them behind it.
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            ' Chr(38) is the ampersand, so the address ends in "?attredirects=0&d=1". Setting URL
            ' hands the player this playlist address. The .asx file name is the only part that
            ' differs between branches.
            wmp.URL = "http://streams.example/extra/asx/AhlulbaytSatelliteIRAQ.asx?attredirects=0" & Chr(38) & "d=1"
            ' The caption is built from literals and not from SelectedItem, giving "AHLULBAYT
            ' SATELLITE :  : IRAQ". Joining " : " and " : " leaves two spaces between the colons.
            Label2.Text = "AHLULBAYT SATELLITE" & " : " & " : " & "IRAQ"
        End If

        If ListBoxIRAQ.SelectedItem = "ALFORAT TV" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://streams.example/extra/asx/AlforatTVIRAQ.asx?attredirects=0" & Chr(38) & "d=1"
            Label2.Text = "ALFORAT TV" & " : " & " : " & "IRAQ"
        End If

        If ListBoxIRAQ.SelectedItem = "AL IRAQIYA SPORTS" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://streams.example/extra/asx/AlIraqiyaSportsIRAQ.asx?attredirects=0" & Chr(38) & "d=1"
            Label2.Text = "AL IRAQIYA SPORTS" & " : " & " : " & "IRAQ"
        End If

        If ListBoxIRAQ.SelectedItem = "AL MASAR" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://streams.example/extra/asx/AlMasarIRAQ.asx?attredirects=0" & Chr(38) & "d=1"
            Label2.Text = "AL MASAR" & " : " & " : " & "IRAQ"
        End If

        If ListBoxIRAQ.SelectedItem = "AL RASHEED" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://streams.example/extra/asx/AlRasheedIRAQ.asx?attredirects=0" & Chr(38) & "d=1"
            Label2.Text = "AL RASHEED" & " : " & " : " & "IRAQ"
        End If

        If ListBoxIRAQ.SelectedItem = "ASO SAT" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://streams.example/extra/asx/AsoSatIRAQ.asx?attredirects=0" & Chr(38) & "d=1"
            Label2.Text = "ASO SAT" & " : " & " : " & "IRAQ"
        End If

        If ListBoxIRAQ.SelectedItem = "BAGDAD CHANNEL" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://streams.example/extra/asx/BagdadChannelIRAQ.asx?attredirects=0" & Chr(38) & "d=1"
            Label2.Text = "BAGDAD CHANNEL" & " : " & " : " & "IRAQ"
        End If

        ' The list text compared here is "BALADI TV", while the caption below and the playlist
        ' name use "BELADI". Renaming the list item therefore means editing this literal, not the
        ' other two.
        If ListBoxIRAQ.SelectedItem = "BALADI TV" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            ' The file name comes from the spelling "Beladi", not from the list item's text, so
            ' the stream is chosen by this string alone.
            wmp.URL = "http://streams.example/extra/asx/BeladiTVIRAQ.asx?attredirects=0" & Chr(38) & "d=1"
            Label2.Text = "BELADI TV" & " : " & " : " & "IRAQ"
        End If

        If ListBoxIRAQ.SelectedItem = "HURRAI TV" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://streams.example/extra/asx/HurraiTVIRAQ.asx?attredirects=0" & Chr(38) & "d=1"
            Label2.Text = "HURRAI TV" & " : " & " : " & "IRAQ"
        End If

        If ListBoxIRAQ.SelectedItem = "IRAQI MEDIA NET" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://streams.example/extra/asx/IraqiMediaNetIRAQ.asx?attredirects=0" & Chr(38) & "d=1"
            Label2.Text = "IRAQI MEDIA NET" & " : " & " : " & "IRAQ"
        End If

        ' Matched only when the selected text is exactly "KBSV". The caption becomes "KBSV :  :
        ' IRAQ" and the playlist is KBSVIRAQ.asx.
        If ListBoxIRAQ.SelectedItem = "KBSV" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://streams.example/extra/asx/KBSVIRAQ.asx?attredirects=0" & Chr(38) & "d=1"
            Label2.Text = "KBSV" & " : " & " : " & "IRAQ"
        End If

        If ListBoxIRAQ.SelectedItem = "SPEDA TV" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://streams.example/extra/asx/SpedaTVIRAQ.asx?attredirects=0" & Chr(38) & "d=1"
            Label2.Text = "SPEDA TV" & " : " & " : " & "IRAQ"
        End If

        If ListBoxIRAQ.SelectedItem = "TURKMENELI TV" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://streams.example/extra/asx/TurkmeneliTVIRAQ.asx?attredirects=0" & Chr(38) & "d=1"
            Label2.Text = "TURKMENELI TV" & " : " & " : " & "IRAQ"
        End If

        If ListBoxIRAQ.SelectedItem = "TV ALSAM" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://streams.example/extra/asx/TVAlsamIRAQ.asx?attredirects=0" & Chr(38) & "d=1"
            Label2.Text = "TV ALSAM" & " : " & " : " & "IRAQ"
        End If

        ' This is the last Iraq branch. When it matches, the playlist is ZagrosTVIRAQ.asx and the
        ' caption becomes "ZAGROS TV :  : IRAQ".
        If ListBoxIRAQ.SelectedItem = "ZAGROS TV" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://streams.example/extra/asx/ZagrosTVIRAQ.asx?attredirects=0" & Chr(38) & "d=1"
            Label2.Text = "ZAGROS TV" & " : " & " : " & "IRAQ"
        End If

    End Sub


    ''' <summary>
    ''' Follows the same pattern as the Iraq handler for the two Ireland entries. Only the list box
    ''' read, the .asx names and the country word in the caption differ. With no selection, neither
    ''' branch runs and the current stream keeps playing.
    ''' </summary>
    Private Sub ListBoxIRELAND_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBoxIRELAND.DoubleClick
        ' Matches "DAIL EIREANN". The z-order steps below are identical to those in every other
        ' branch, so the stacking of the player and its controls is the same whichever list
        ' started playback.
        If ListBoxIRELAND.SelectedItem = "DAIL EIREANN" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://streams.example/extra/asx/DailEireannIreland.asx?attredirects=0" & Chr(38) & "d=1"
            Label2.Text = "DAIL EIREANN" & " : " & " : " & "IRELAND"
        End If

        ' For "SEANAD", wmp receives SeanadIreland.asx with the same "?attredirects=0&d=1" suffix.
        ' Label2 reads "SEANAD :  : IRELAND".
        If ListBoxIRELAND.SelectedItem = "SEANAD" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://streams.example/extra/asx/SeanadIreland.asx?attredirects=0" & Chr(38) & "d=1"
            Label2.Text = "SEANAD" & " : " & " : " & "IRELAND"
        End If

    End Sub


    ''' <summary>
    ''' Handles ListBoxISRAEL with twelve independent If blocks. All of them are checked on each
    ''' double-click, and any one selection can match at most one. Playlist names end in "ISR",
    ''' while the caption uses the full word "ISRAEL".
    ''' </summary>
    Private Sub ListBoxISRAEL_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBoxISRAEL.DoubleClick

        ' A single selected item is compared against each literal in turn. Because no block
        ' returns early, the later comparisons still run after this one matches, but they all
        ' fail.
        If ListBoxISRAEL.SelectedItem = "CHANNEL 10 NEWS" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://streams.example/extra/asx/Channel10NewsISR.asx?attredirects=0" & Chr(38) & "d=1"
            Label2.Text = "CHANNEL 10 NEWS" & " : " & " : " & "ISRAEL"
        End If

        If ListBoxISRAEL.SelectedItem = "HASULAM TV" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://streams.example/extra/asx/HasulamTVISR.asx?attredirects=0" & Chr(38) & "d=1"
            Label2.Text = "HASULAM TV" & " : " & " : " & "ISRAEL"
        End If

        If ListBoxISRAEL.SelectedItem = "HIDABROOT" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://streams.example/extra/asx/HidabrootISR.asx?attredirects=0" & Chr(38) & "d=1"
            Label2.Text = "HIDABROOT" & " : " & " : " & "ISRAEL"
        End If

        If ListBoxISRAEL.SelectedItem = "IBA CHANNEL 2" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://streams.example/extra/asx/IBAChannel2ISR.asx?attredirects=0" & Chr(38) & "d=1"
            Label2.Text = "IBA CHANNEL 2" & " : " & " : " & "ISRAEL"
        End If

        If ListBoxISRAEL.SelectedItem = "IBA CHANNEL 3" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://streams.example/extra/asx/IBAChannel3ISR.asx?attredirects=0" & Chr(38) & "d=1"
            Label2.Text = "IBA CHANNEL 3" & " : " & " : " & "ISRAEL"
        End If

        If ListBoxISRAEL.SelectedItem = "IFBN" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://streams.example/extra/asx/IFBNISR.asx?attredirects=0" & Chr(38) & "d=1"
            Label2.Text = "IFBN" & " : " & " : " & "ISRAEL"
        End If

        ' The four KABBALAH TV entries differ only by language. They map to separate playlists
        ' whose language appears in parentheses within the file name.
        If ListBoxISRAEL.SelectedItem = "KABBALAH TV ENGLISH" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            ' In the path, %28 and %29 are the percent-encoded "(" and ")". The requested file is
            ' therefore KabbalahTV(English)ISR.asx, and the parentheses stay encoded inside the
            ' address.
            wmp.URL = "http://streams.example/extra/asx/KabbalahTV%28English%29ISR.asx?attredirects=0" & Chr(38) & "d=1"
            Label2.Text = "KABBALAH TV ENGLISH" & " : " & " : " & "ISRAEL"
        End If

        If ListBoxISRAEL.SelectedItem = "KABBALAH TV HEBREW" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            ' The same encoding selects KabbalahTV(Hebrew)ISR.asx. Only the word inside the
            ' encoded parentheses changes between the four language branches.
            wmp.URL = "http://streams.example/extra/asx/KabbalahTV%28Hebrew%29ISR.asx?attredirects=0" & Chr(38) & "d=1"
            Label2.Text = "KABBALAH TV HEBREW" & " : " & " : " & "ISRAEL"
        End If

        If ListBoxISRAEL.SelectedItem = "KABBALAH TV RUSSIAN" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://streams.example/extra/asx/KabbalahTV%28Russian%29ISR.asx?attredirects=0" & Chr(38) & "d=1"
            Label2.Text = "KABBALAH TV RUSSIAN" & " : " & " : " & "ISRAEL"
        End If

        If ListBoxISRAEL.SelectedItem = "KABBALAH TV SPANISH" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://streams.example/extra/asx/KabbalahTV%28Spanish%29ISR.asx?attredirects=0" & Chr(38) & "d=1"
            Label2.Text = "KABBALAH TV SPANISH" & " : " & " : " & "ISRAEL"
        End If

        ' Matches "KNESSET TV". The playlist is KnessetTVISR.asx and the caption reads "KNESSET TV
        ' :  : ISRAEL".
        If ListBoxISRAEL.SelectedItem = "KNESSET TV" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://streams.example/extra/asx/KnessetTVISR.asx?attredirects=0" & Chr(38) & "d=1"
            Label2.Text = "KNESSET TV" & " : " & " : " & "ISRAEL"
        End If

        ' This is the last Israel branch. The compared literal "MACHONMEIR" has no space, so a
        ' list item spelled with a space would not match and nothing would play.
        If ListBoxISRAEL.SelectedItem = "MACHONMEIR" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://streams.example/extra/asx/MachonmeirISR.asx?attredirects=0" & Chr(38) & "d=1"
            Label2.Text = "MACHONMEIR" & " : " & " : " & "ISRAEL"
        End If

    End Sub

End Class
