Imports System.Drawing.Bitmap
Imports Microsoft.VisualBasic
Imports System.Windows.Forms

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the player for the double-clicked channel. Every block is a separate If rather than
    ''' ElseIf, so all conditions are tested on each double-click; at most one matches because each
    ''' compares against a different item text. With nothing selected, SelectedItem is Nothing,
    ''' which Visual Basic compares as an empty string, so no block matches and the player, caption
    ''' and control order stay as they were. The same holds for any list entry whose text is not
    ''' tested here. To add a channel, copy a whole block; only the item text, the playlist URL and
    ''' the caption change.
    ''' </summary>
    Private Sub ListBoxITALY_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBoxITALY.DoubleClick
 ' The test is against the whole item text, not a prefix, so a list entry spelled even slightly
 ' differently from this literal is ignored. If two blocks ever tested the same text, both would
 ' run and the later block's URL and caption would be what remains.
 If ListBoxITALY.SelectedItem = "AGR TV" Then
            ' Chr(34) is the double-quote character, so the Flash control's movie is replaced by
            ' that one-character value before the player is raised above it.
            Flash1.Movie = Chr(34)
            ' Each BringToFront puts its control at the top of the z-order, so the last call ends
            ' up uppermost. The player is raised first so that the buttons, label and text box
            ' raised after it sit on top of it; moving this call below them would put the video
            ' area over them wherever they overlap.
            Me.wmp.BringToFront()
            ' Button16 is raised after Button4, so it covers Button4 wherever the two overlap, and
            ' both end up beneath Label2, TextBox1 and Button6, which are raised after them.
            Button4.BringToFront()
            Button16.BringToFront()
            ' Label2 is raised here, before its text is set at the end of the block, so the
            ' caption written below is already above the player when it changes.
            Label2.BringToFront()
            ' TextBox1 is only reordered and never written to by this handler, so whatever text it
            ' held before the double-click is still there afterwards.
            TextBox1.BringToFront()
            ' Button6 is raised last, so where it overlaps TextBox1, Label2, Button4 or Button16
            ' it is the one drawn on top.
            Button6.BringToFront()
            ' Assigning URL hands the .asx playlist to the player; this handler does not wait for
            ' or check the outcome, so the caption below is set whether or not the stream opens.
            ' Playlist file names cannot be built from the item text: "ALTA ITALIA TV" maps to
            ' AltaItaliaTVITA.asx but "RAI SPORT" to RAISPORTITA.asx, so each block carries its
            ' own full URL. All the URLs share the same folder and query string and differ only in
            ' the file name.
            wmp.URL = "http://channels.example/extra/ita/AGRTVITA.asx?attredirects=0&d=1"
            ' The caption is the item text followed by " : : ITALY", e.g. "AGR TV" gives "AGR TV :
            ' : ITALY". When a channel is renamed, the tested literal and this caption have to be
            ' changed together.
            Label2.Text = "AGR TV : : ITALY"
        End If
 ' Comparing SelectedItem, an Object, with a String literal using = is a late-bound comparison
 ' that Visual Basic allows only with Option Strict Off, and the text match follows the project's
 ' Option Compare setting.
 If ListBoxITALY.SelectedItem = "ALTA ITALIA TV" Then
            ' Every matched block sets the Flash control's movie first, so the value left on
            ' Flash1 is the same whichever channel was picked.
            Flash1.Movie = Chr(34)
            ' Me.wmp here and the bare wmp used further down name the same form member, because
            ' the method declares no local called wmp.
            Me.wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            ' The file name is built from capitalised words with the spaces removed and ITA
            ' appended, so "ALTA ITALIA TV" gives AltaItaliaTV plus ITA, unlike AGRTV, which keeps
            ' all capitals.
            wmp.URL = "http://channels.example/extra/ita/AltaItaliaTVITA.asx?attredirects=0&d=1"
            Label2.Text = "ALTA ITALIA TV : : ITALY"
        End If
 ' The digit in "ANTENNA 5" stays attached to the word in the file name, giving Antenna5ITA.asx.
 If ListBoxITALY.SelectedItem = "ANTENNA 5" Then
            Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            ' Assigning a new URL replaces whatever stream the player had from an earlier
            ' double-click, so only one channel is ever loaded at a time by this handler.
            wmp.URL = "http://channels.example/extra/ita/Antenna5ITA.asx?attredirects=0&d=1"
            Label2.Text = "ANTENNA 5 : : ITALY"
        End If
 ' "ARCOIRIS TV" follows the mixed-case pattern, so its file is ArcoirisTVITA.asx.
 If ListBoxITALY.SelectedItem = "ARCOIRIS TV" Then
            Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            ' Only the file name differs from the other blocks; the folder and the attredirects
            ' and d parameters are copied unchanged.
            wmp.URL = "http://channels.example/extra/ita/ArcoirisTVITA.asx?attredirects=0&d=1"
            Label2.Text = "ARCOIRIS TV : : ITALY"
        End If
 ' "AREZZO TV" maps to ArezzoTVITA.asx, where TV stays in capitals while the place name is mixed
 ' case.
 If ListBoxITALY.SelectedItem = "AREZZO TV" Then
            Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/ita/ArezzoTVITA.asx?attredirects=0&d=1"
            Label2.Text = "AREZZO TV : : ITALY"
        End If
 ' "CANALE 10" and "CANALE 2" are separate literals, and exact equality means neither block fires
 ' for the other's text, even though one text starts with the same word.
 If ListBoxITALY.SelectedItem = "CANALE 10" Then
            Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            ' The number is appended directly, so the file is Canale10ITA.asx.
            wmp.URL = "http://channels.example/extra/ita/Canale10ITA.asx?attredirects=0&d=1"
            Label2.Text = "CANALE 10 : : ITALY"
        End If
 ' Although "CANALE 2" is tested after "CANALE 10", which is not numeric order, the blocks never
 ' interact, so their order does not matter.
 If ListBoxITALY.SelectedItem = "CANALE 2" Then
            Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/ita/Canale2ITA.asx?attredirects=0&d=1"
            Label2.Text = "CANALE 2 : : ITALY"
        End If
 ' "CANALE 66" follows the same pattern as the other two CANALE entries, giving Canale66ITA.asx.
 If ListBoxITALY.SelectedItem = "CANALE 66" Then
            Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/ita/Canale66ITA.asx?attredirects=0&d=1"
            Label2.Text = "CANALE 66 : : ITALY"
        End If
 ' A three-word name collapses to CarpeDiemSat, so the file is CarpeDiemSatITA.asx.
 If ListBoxITALY.SelectedItem = "CARPE DIEM SAT" Then
            Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            ' Mixed case in the file name has to be copied exactly as written here, because
            ' nothing in this handler derives it from the list text.
            wmp.URL = "http://channels.example/extra/ita/CarpeDiemSatITA.asx?attredirects=0&d=1"
            Label2.Text = "CARPE DIEM SAT : : ITALY"
        End If
 ' "CINQUESTELLE TV" maps to CinquestelleTVITA.asx, with only the first letter of the long word
 ' capitalised.
 If ListBoxITALY.SelectedItem = "CINQUESTELLE TV" Then
            Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/ita/CinquestelleTVITA.asx?attredirects=0&d=1"
            Label2.Text = "CINQUESTELLE TV : : ITALY"
        End If
 ' "E TV" becomes ETV and then ETVITA, so the letter, TV and ITA run together in one capitalised
 ' file name.
 If ListBoxITALY.SelectedItem = "E TV" Then
            Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            ' A rule that capitalised each word and dropped spaces would still give this file
            ' name, but it would fail on IBIZA ON TV and RAI SPORT, so the literal is kept.
            wmp.URL = "http://channels.example/extra/ita/ETVITA.asx?attredirects=0&d=1"
            Label2.Text = "E TV : : ITALY"
        End If
 ' "IBIZA ON TV" maps to IbizaonTVITA.asx with "on" in lower case, which is another name that
 ' cannot be rebuilt by capitalising every word.
 If ListBoxITALY.SelectedItem = "IBIZA ON TV" Then
            Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/ita/IbizaonTVITA.asx?attredirects=0&d=1"
            Label2.Text = "IBIZA ON TV : : ITALY"
        End If
 ' "IMPRESA LIVE" maps to ImpresaLiveITA.asx, following the usual capitalised-word pattern.
 If ListBoxITALY.SelectedItem = "IMPRESA LIVE" Then
            Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/ita/ImpresaLiveITA.asx?attredirects=0&d=1"
            Label2.Text = "IMPRESA LIVE : : ITALY"
        End If
 ' "LA 8 VENETO" keeps LA in capitals in its file name, LA8VenetoITA.asx, while "LA NUOVA TV"
 ' further down becomes LaNuovaTV, so the same leading word is spelled two ways.
 If ListBoxITALY.SelectedItem = "LA 8 VENETO" Then
            Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/ita/LA8VenetoITA.asx?attredirects=0&d=1"
            Label2.Text = "LA 8 VENETO : : ITALY"
        End If
 ' "LA 9" and "LA 8 VENETO" are different texts, so exact matching keeps their blocks apart even
 ' though both begin with LA and a digit.
 If ListBoxITALY.SelectedItem = "LA 9" Then
            Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            ' With no further words the file name is just LA9 followed by ITA.
            wmp.URL = "http://channels.example/extra/ita/LA9ITA.asx?attredirects=0&d=1"
            Label2.Text = "LA 9 : : ITALY"
        End If
 ' Here LA is written as "La" in the file name, giving LaNuovaTVITA.asx.
 If ListBoxITALY.SelectedItem = "LA NUOVA TV" Then
            Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/ita/LaNuovaTVITA.asx?attredirects=0&d=1"
            Label2.Text = "LA NUOVA TV : : ITALY"
        End If
 ' "LA TUA TELEVISIONE" collapses to LaTuaTelevisione before ITA is added.
 If ListBoxITALY.SelectedItem = "LA TUA TELEVISIONE" Then
            Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/ita/LaTuaTelevisioneITA.asx?attredirects=0&d=1"
            Label2.Text = "LA TUA TELEVISIONE : : ITALY"
        End If
 ' A single-word name only gains the ITA suffix, so "MEDIASHOPPING" gives MediashoppingITA.asx.
 If ListBoxITALY.SelectedItem = "MEDIASHOPPING" Then
            Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/ita/MediashoppingITA.asx?attredirects=0&d=1"
            Label2.Text = "MEDIASHOPPING : : ITALY"
        End If
 ' The two METEO CHANNEL entries share their first two words, and exact equality is what keeps
 ' "METEO CHANNEL EUROPE" from also running the ITALIA block.
 If ListBoxITALY.SelectedItem = "METEO CHANNEL EUROPE" Then
            Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            ' The last word decides the file, MeteoChannelEuropeITA.asx here and
            ' MeteoChannelItaliaITA.asx in the next block.
            wmp.URL = "http://channels.example/extra/ita/MeteoChannelEuropeITA.asx?attredirects=0&d=1"
            Label2.Text = "METEO CHANNEL EUROPE : : ITALY"
        End If
 If ListBoxITALY.SelectedItem = "METEO CHANNEL ITALIA" Then
            Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            ' In this file name Italia is followed by the ITA suffix, so the name reads
            ' MeteoChannelItaliaITA.
            wmp.URL = "http://channels.example/extra/ita/MeteoChannelItaliaITA.asx?attredirects=0&d=1"
            Label2.Text = "METEO CHANNEL ITALIA : : ITALY"
        End If
 ' "MOTORI TV" maps to MotoriTVITA.asx.
 If ListBoxITALY.SelectedItem = "MOTORI TV" Then
            Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/ita/MotoriTVITA.asx?attredirects=0&d=1"
            Label2.Text = "MOTORI TV : : ITALY"
        End If
 ' PN keeps its capitals and BOX becomes Box, so the file is PNBoxTVITA.asx.
 If ListBoxITALY.SelectedItem = "PN BOX TV" Then
            Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/ita/PNBoxTVITA.asx?attredirects=0&d=1"
            Label2.Text = "PN BOX TV : : ITALY"
        End If
 ' "PRIMANTENNA" is a single word and maps to PrimantennaITA.asx.
 If ListBoxITALY.SelectedItem = "PRIMANTENNA" Then
            Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/ita/PrimantennaITA.asx?attredirects=0&d=1"
            Label2.Text = "PRIMANTENNA : : ITALY"
        End If
 ' "PRIMOCANALE" and "PRIMOCANALE SPORT" differ only by a trailing word; the shorter text's block
 ' does not fire for the longer one, because the comparison is on the whole text.
 If ListBoxITALY.SelectedItem = "PRIMOCANALE" Then
            Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/ita/PrimocanaleITA.asx?attredirects=0&d=1"
            Label2.Text = "PRIMOCANALE : : ITALY"
        End If
 If ListBoxITALY.SelectedItem = "PRIMOCANALE SPORT" Then
            Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            ' The extra word is inserted before the suffix, giving PrimocanaleSportITA.asx instead
            ' of PrimocanaleITA.asx.
            wmp.URL = "http://channels.example/extra/ita/PrimocanaleSportITA.asx?attredirects=0&d=1"
            Label2.Text = "PRIMOCANALE SPORT : : ITALY"
        End If
 ' "RADIO NAPOLI EMME" maps to RadioNapoliEmmeITA.asx.
 If ListBoxITALY.SelectedItem = "RADIO NAPOLI EMME" Then
            Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/ita/RadioNapoliEmmeITA.asx?attredirects=0&d=1"
            Label2.Text = "RADIO NAPOLI EMME : : ITALY"
        End If
 ' "RAI NEWS 24" uses mixed case, RaiNews24, while the "RAI SPORT" block at the end uses RAISPORT
 ' in capitals, so entries sharing a first word still need their own URLs.
 If ListBoxITALY.SelectedItem = "RAI NEWS 24" Then
            Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/ita/RaiNews24ITA.asx?attredirects=0&d=1"
            Label2.Text = "RAI NEWS 24 : : ITALY"
        End If
 ' "REI TV" becomes ReiTVITA.asx.
 If ListBoxITALY.SelectedItem = "REI TV" Then
            Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/ita/ReiTVITA.asx?attredirects=0&d=1"
            Label2.Text = "REI TV : : ITALY"
        End If
 ' The two RETESOLE entries share their first word and are told apart only by the exact text,
 ' giving RetesolePerugiaITA.asx and RetesoleRomaITA.asx.
 If ListBoxITALY.SelectedItem = "RETESOLE PERUGIA" Then
            Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/ita/RetesolePerugiaITA.asx?attredirects=0&d=1"
            Label2.Text = "RETESOLE PERUGIA : : ITALY"
        End If
 If ListBoxITALY.SelectedItem = "RETESOLE ROMA" Then
            Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/ita/RetesoleRomaITA.asx?attredirects=0&d=1"
            Label2.Text = "RETESOLE ROMA : : ITALY"
        End If
 ' All-capital names such as "RMK TV" keep their capitals, so the file is RMKTVITA.asx.
 If ListBoxITALY.SelectedItem = "RMK TV" Then
            Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/ita/RMKTVITA.asx?attredirects=0&d=1"
            Label2.Text = "RMK TV : : ITALY"
        End If
 ' The literal includes a dot that must match the list entry character for character.
 If ListBoxITALY.SelectedItem = "RTL 102.5" Then
            Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            ' The dot is carried into the file name, so the path ends in RTL102.5ITA.asx and has a
            ' dot before the extension as well as in the name.
            wmp.URL = "http://channels.example/extra/ita/RTL102.5ITA.asx?attredirects=0&d=1"
            Label2.Text = "RTL 102.5 : : ITALY"
        End If
 ' "RTV 38" maps to RTV38ITA.asx, with the number appended straight after the capital letters.
 If ListBoxITALY.SelectedItem = "RTV 38" Then
            Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/ita/RTV38ITA.asx?attredirects=0&d=1"
            Label2.Text = "RTV 38 : : ITALY"
        End If
 ' "SKY 3 CHANNEL 1" and "SKY 3 CHANNEL 2" differ only in their last character, so exact matching
 ' is the only thing separating the two blocks.
 If ListBoxITALY.SelectedItem = "SKY 3 CHANNEL 1" Then
            Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            ' The name and both numbers are run together as Sky3Channel1 before ITA is added.
            wmp.URL = "http://channels.example/extra/ita/Sky3Channel1ITA.asx?attredirects=0&d=1"
            Label2.Text = "SKY 3 CHANNEL 1 : : ITALY"
        End If
 If ListBoxITALY.SelectedItem = "SKY 3 CHANNEL 2" Then
            Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/ita/Sky3Channel2ITA.asx?attredirects=0&d=1"
            Label2.Text = "SKY 3 CHANNEL 2 : : ITALY"
        End If
 ' "SKY 906" shares its first word with the two SKY 3 entries but is a separate text, giving
 ' Sky906ITA.asx.
 If ListBoxITALY.SelectedItem = "SKY 906" Then
            Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/ita/Sky906ITA.asx?attredirects=0&d=1"
            Label2.Text = "SKY 906 : : ITALY"
        End If
 ' "SPORT ITALIA" gives SportItalia followed by the ITA suffix.
 If ListBoxITALY.SelectedItem = "SPORT ITALIA" Then
            Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/ita/SportItaliaITA.asx?attredirects=0&d=1"
            Label2.Text = "SPORT ITALIA : : ITALY"
        End If
 ' The number sits in the middle of the name, so the file is Studio100TVITA.asx.
 If ListBoxITALY.SelectedItem = "STUDIO 100 TV" Then
            Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/ita/Studio100TVITA.asx?attredirects=0&d=1"
            Label2.Text = "STUDIO 100 TV : : ITALY"
        End If
 ' "TELE 1" and "TELE D1" are separate texts; neither matches the other, so each keeps its own
 ' URL, Tele1ITA.asx and TeleD1ITA.asx.
 If ListBoxITALY.SelectedItem = "TELE 1" Then
            Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/ita/Tele1ITA.asx?attredirects=0&d=1"
            Label2.Text = "TELE 1 : : ITALY"
        End If
 If ListBoxITALY.SelectedItem = "TELE D1" Then
            Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/ita/TeleD1ITA.asx?attredirects=0&d=1"
            Label2.Text = "TELE D1 : : ITALY"
        End If
 ' "TELE LIGURIA SUD" becomes TeleLiguriaSudITA.asx, keeping TELE as a separate capitalised word.
 If ListBoxITALY.SelectedItem = "TELE LIGURIA SUD" Then
            Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/ita/TeleLiguriaSudITA.asx?attredirects=0&d=1"
            Label2.Text = "TELE LIGURIA SUD : : ITALY"
        End If
 ' Because the test is exact equality, the "TELEMOLISE" block below does not also fire for
 ' "TELEMOLISE DUE", so the order of these two blocks has no effect.
 If ListBoxITALY.SelectedItem = "TELEMOLISE DUE" Then
            Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/ita/TelemoliseDueITA.asx?attredirects=0&d=1"
            Label2.Text = "TELEMOLISE DUE : : ITALY"
        End If
 If ListBoxITALY.SelectedItem = "TELEMOLISE" Then
            Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/ita/TelemoliseITA.asx?attredirects=0&d=1"
            Label2.Text = "TELEMOLISE : : ITALY"
        End If
 ' "TELENORD" is written as one word and so gives TelenordITA.asx, while two-word names such as
 ' "TELE PAVIA" give TelePavia with a second capital.
 If ListBoxITALY.SelectedItem = "TELENORD" Then
            Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/ita/TelenordITA.asx?attredirects=0&d=1"
            Label2.Text = "TELENORD : : ITALY"
        End If
 ' This block comes after "TELENORD" rather than before it in name order; since the blocks never
 ' interact, the order is harmless.
 If ListBoxITALY.SelectedItem = "TELE PAVIA" Then
            Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/ita/TelePaviaITA.asx?attredirects=0&d=1"
            Label2.Text = "TELE PAVIA : : ITALY"
        End If
 ' "TELE RADIO ERRE" maps to TeleRadioErreITA.asx.
 If ListBoxITALY.SelectedItem = "TELE RADIO ERRE" Then
            Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/ita/TeleRadioErreITA.asx?attredirects=0&d=1"
            Label2.Text = "TELE RADIO ERRE : : ITALY"
        End If
 ' "TELE RAMA NEWS" becomes TeleRamaNewsITA.asx, with each word capitalised separately.
 If ListBoxITALY.SelectedItem = "TELE RAMA NEWS" Then
            Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/ita/TeleRamaNewsITA.asx?attredirects=0&d=1"
            Label2.Text = "TELE RAMA NEWS : : ITALY"
        End If
 ' "TELEREGGIO CALABRIA" maps to TelereggioCalabriaITA.asx.
 If ListBoxITALY.SelectedItem = "TELEREGGIO CALABRIA" Then
            Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/ita/TelereggioCalabriaITA.asx?attredirects=0&d=1"
            Label2.Text = "TELEREGGIO CALABRIA : : ITALY"
        End If
 ' The single-word TELE names that follow, TELESIRIO, TELESUD and TELETRURIA, each become one
 ' capitalised word plus ITA.
 If ListBoxITALY.SelectedItem = "TELESIRIO" Then
            Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/ita/TelesirioITA.asx?attredirects=0&d=1"
            Label2.Text = "TELESIRIO : : ITALY"
        End If
 If ListBoxITALY.SelectedItem = "TELESUD" Then
            Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/ita/TelesudITA.asx?attredirects=0&d=1"
            Label2.Text = "TELESUD : : ITALY"
        End If
 If ListBoxITALY.SelectedItem = "TELETRURIA" Then
            Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/ita/TeletruriaITA.asx?attredirects=0&d=1"
            Label2.Text = "TELETRURIA : : ITALY"
        End If
 ' TLT keeps its capitals and MOLISE becomes Molise, giving TLTMoliseITA.asx.
 If ListBoxITALY.SelectedItem = "TLT MOLISE" Then
            Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/ita/TLTMoliseITA.asx?attredirects=0&d=1"
            Label2.Text = "TLT MOLISE : : ITALY"
        End If
 ' "TN SPORT" maps to TNSportITA.asx.
 If ListBoxITALY.SelectedItem = "TN SPORT" Then
            Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/ita/TNSportITA.asx?attredirects=0&d=1"
            Label2.Text = "TN SPORT : : ITALY"
        End If
 ' "TRS TV" runs all its capitals together with the suffix, giving TRSTVITA.asx.
 If ListBoxITALY.SelectedItem = "TRS TV" Then
            Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/ita/TRSTVITA.asx?attredirects=0&d=1"
            Label2.Text = "TRS TV : : ITALY"
        End If
 ' The TV entries that follow begin with the same word but each is matched on its full text, so
 ' "TV OGGI" runs only this block.
 If ListBoxITALY.SelectedItem = "TV OGGI" Then
            Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/ita/TVOggiITA.asx?attredirects=0&d=1"
            Label2.Text = "TV OGGI : : ITALY"
        End If
 ' "TV PADRE PIO" maps to TVPadrePioITA.asx.
 If ListBoxITALY.SelectedItem = "TV PADRE PIO" Then
            Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/ita/TVPadrePioITA.asx?attredirects=0&d=1"
            Label2.Text = "TV PADRE PIO : : ITALY"
        End If
 ' "TV PARMA" maps to TVParmaITA.asx.
 If ListBoxITALY.SelectedItem = "TV PARMA" Then
            Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/ita/TVParmaITA.asx?attredirects=0&d=1"
            Label2.Text = "TV PARMA : : ITALY"
        End If
 ' "TVR TELEITALIA" is a different text from every "TV ..." entry, so it never triggers their
 ' blocks; its file is TVRTeleitaliaITA.asx.
 If ListBoxITALY.SelectedItem = "TVR TELEITALIA" Then
            Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/ita/TVRTeleitaliaITA.asx?attredirects=0&d=1"
            Label2.Text = "TVR TELEITALIA : : ITALY"
        End If
 ' "TV SIENA" is tested after "TVR TELEITALIA", which changes nothing because each block stands
 ' alone.
 If ListBoxITALY.SelectedItem = "TV SIENA" Then
            Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/ita/TVSienaITA.asx?attredirects=0&d=1"
            Label2.Text = "TV SIENA : : ITALY"
        End If
 ' "TV UNO" maps to TVUnoITA.asx.
 If ListBoxITALY.SelectedItem = "TV UNO" Then
            Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/ita/TVUnoITA.asx?attredirects=0&d=1"
            Label2.Text = "TV UNO : : ITALY"
        End If
 ' "VIDEO TOLENTINO" maps to VideoTolentinoITA.asx.
 If ListBoxITALY.SelectedItem = "VIDEO TOLENTINO" Then
            Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/ita/VideoTolentinoITA.asx?attredirects=0&d=1"
            Label2.Text = "VIDEO TOLENTINO : : ITALY"
        End If
 ' "YES ITALIA" gives YesItalia followed by the ITA suffix, in the same way as "SPORT ITALIA".
 If ListBoxITALY.SelectedItem = "YES ITALIA" Then
            Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/ita/YesItaliaITA.asx?attredirects=0&d=1"
            Label2.Text = "YES ITALIA : : ITALY"
        End If
 ' This block sits at the end rather than in name order, but since every block is independent and
 ' matches a single exact text, its position changes nothing.
 If ListBoxITALY.SelectedItem = "RAI SPORT" Then
            Flash1.Movie = Chr(34)
            Me.wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            ' This file name is all capitals, RAISPORTITA.asx, unlike the mixed-case RaiNews24
            ' used for the other RAI entry.
            wmp.URL = "http://channels.example/extra/ita/RAISPORTITA.asx?attredirects=0&d=1"
            Label2.Text = "RAI SPORT : : ITALY"
        End If
    End Sub
End Class
