' Handles double-clicks on the Canada, Chad and Chile channel lists of the form. Each handler
' compares the selected item's text with a fixed set of channel names. On a match it runs the same
' sequence: it replaces Flash1.Movie, raises the player and its companion controls in z-order,
' points wmp.URL at that channel's ASX playlist, and writes a caption into Label2. The handlers
' keep no state of their own and act only through controls on Form1, so what the user sees after a
' double-click depends entirely on the last branch that ran.
Imports System.Timers

Imports AxWMPLib
Imports Microsoft.Win32


Imports System.IO.IsolatedStorage
Imports System.Data.SqlClient


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Tests the selection against fifteen Canadian channel names using separate If blocks rather
    ''' than ElseIf. Because every literal is different, at most one block runs per double-click. A
    ''' selection that matches none of them, or no selection at all, leaves the player, the caption
    ''' and the Flash control untouched.
    ''' </summary>
    Private Sub ListBoxCANADA_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBoxCANADA.DoubleClick
        ' SelectedItem is an Object, so this comparison with a String literal is resolved at run
        ' time. The list entry must equal the literal exactly, so an item whose text differs by
        ' even one space never starts playback.
        If ListBoxCANADA.SelectedItem = "ASSEMBLEE NATIONALE" Then
            ' The literal """" is a one-character string holding a double quote, not an empty
            ' string. Every branch in this file gives Flash1.Movie this same value before the
            ' player is raised.
            Flash1.Movie = """"
            ' BringToFront puts a control at the top of its parent's z-order. Calling it on wmp
            ' first and then on the five other controls leaves those controls above the player,
            ' with Button6, raised last, on top. Raising wmp last instead would place the player
            ' over them wherever they overlap.
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            ' Apart from the caption, the playlist address is the only per-channel value. All
            ' addresses share one base path and the same ?attredirects=0&d=1 query. Adding a
            ' channel therefore takes a new list item, a new If block with an identical literal,
            ' and its own .asx name.
            wmp.URL = "https://channels.example/extra/asx/AssembleeNationaleCanada.asx?attredirects=0&d=1"
            ' The caption is the list item's text, then " : : ", then the country in capitals. For
            ' example, selecting CANAL SAVOIR produces "CANAL SAVOIR : : CANADA".
            Label2.Text = "ASSEMBLEE NATIONALE : : CANADA"
        End If

        If ListBoxCANADA.SelectedItem = "CANAL SAVOIR" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/CanalSavoirCanada.asx?attredirects=0&d=1"
            Label2.Text = "CANAL SAVOIR : : CANADA"
        End If

        If ListBoxCANADA.SelectedItem = "CBFT" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/CBFTCanada.asx?attredirects=0&d=1"
            Label2.Text = "CBFT : : CANADA"
        End If

        If ListBoxCANADA.SelectedItem = "CPAC ENGLISH" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/CPACEnglishCanada.asx?attredirects=0&d=1"
            Label2.Text = "CPAC ENGLISH : : CANADA"
        End If

        ' CPAC ENGLISH and CPAC FRENCH are distinct items with distinct playlists. The match
        ' compares the full text, so their shared CPAC prefix causes no overlap between the two
        ' branches.
        If ListBoxCANADA.SelectedItem = "CPAC FRENCH" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/CPACFrenchCanada.asx?attredirects=0&d=1"
            Label2.Text = "CPAC FRENCH : : CANADA"
        End If

        If ListBoxCANADA.SelectedItem = "MIRACLE CHANNEL" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/MiracleChannelCanada.asx?attredirects=0&d=1"
            Label2.Text = "MIRACLE CHANNEL : : CANADA"
        End If

        If ListBoxCANADA.SelectedItem = "RADIO CANADA - RDI" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            ' This .asx name carries percent-encoded parentheses (%28 and %29). The file name in
            ' the address therefore differs from the list text by more than dropped spaces, and
            ' each address has to be copied as written rather than built from the item text.
            wmp.URL = "https://channels.example/extra/asx/RadioCanada%28RDI%29Canada.asx?attredirects=0&d=1"
            Label2.Text = "RADIO CANADA - RDI : : CANADA"
        End If

        If ListBoxCANADA.SelectedItem = "SALT AND LIGHT" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/SaltandLightCanada.asx?attredirects=0&d=1"
            Label2.Text = "SALT AND LIGHT : : CANADA"
        End If

        ' The five Toronto entries differ only in their trailing digit. Each needs its own literal
        ' and playlist, because the exact-text match is the only link between a list entry and its
        ' stream.
        If ListBoxCANADA.SelectedItem = "TORONTO TV CHANNEL 1" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            ' Unlike channels 2 to 5, channel 1's playlist name includes an encoded (News)
            ' segment. Its address does not follow the digit-only pattern of its neighbours.
            wmp.URL = "https://channels.example/extra/asx/TorontoTVChannel1%28News%29Canada.asx?attredirects=0&d=1"
            Label2.Text = "TORONTO TV CHANNEL 1 : : CANADA"
        End If

        If ListBoxCANADA.SelectedItem = "TORONTO TV CHANNEL 2" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/TorontoTVChannel2Canada.asx?attredirects=0&d=1"
            Label2.Text = "TORONTO TV CHANNEL 2 : : CANADA"
        End If

        If ListBoxCANADA.SelectedItem = "TORONTO TV CHANNEL 3" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/TorontoTVChannel3Canada.asx?attredirects=0&d=1"
            Label2.Text = "TORONTO TV CHANNEL 3 : : CANADA"
        End If

        If ListBoxCANADA.SelectedItem = "TORONTO TV CHANNEL 4" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/TorontoTVChannel4Canada.asx?attredirects=0&d=1"
            Label2.Text = "TORONTO TV CHANNEL 4 : : CANADA"
        End If

        If ListBoxCANADA.SelectedItem = "TORONTO TV CHANNEL 5" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/TorontoTVChannel5Canada.asx?attredirects=0&d=1"
            Label2.Text = "TORONTO TV CHANNEL 5 : : CANADA"
        End If

        If ListBoxCANADA.SelectedItem = "TV C9" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/TVC9Canada.asx?attredirects=0&d=1"
            Label2.Text = "TV C9 : : CANADA"
        End If

        ' This is the last Canadian branch. An item added to ListBoxCANADA without an If block of
        ' its own here is silently ignored on double-click.
        If ListBoxCANADA.SelectedItem = "WEBMIR TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/WebmirTVCanada.asx?attredirects=0&d=1"
            Label2.Text = "WEBMIR TV : : CANADA"
        End If
    End Sub


    ''' <summary>
    ''' Chad's list has a single recognised entry, so only a double-click on TV CHAD does anything.
    ''' Any other item, or an empty selection, falls through and the method returns without touching
    ''' the player.
    ''' </summary>
    Private Sub ListBoxCHAD_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBoxCHAD.DoubleClick
        If ListBoxCHAD.SelectedItem = "TV CHAD" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/TVChad.asx?attredirects=0&d=1"
            ' The country suffix comes from the handler, not from the item. Each handler
            ' hard-codes its own country name into every caption it writes, so CHAD appears here
            ' and CHILE in the next handler.
            Label2.Text = "TV CHAD : : CHAD"
        End If
    End Sub


    ''' <summary>
    ''' Follows the same pattern as the Canadian handler, over fourteen Chilean channel names, each
    ''' tested in its own If block.
    ''' </summary>
    Private Sub ListBoxCHILE_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBoxCHILE.DoubleClick
        ' The test reads ListBoxCHILE.SelectedItem, the list whose event fired. A branch copied
        ' from another handler must have its list name changed as well, or it would compare
        ' against the other list's selection.
        If ListBoxCHILE.SelectedItem = "ARICA TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/AricaTVChile.asx?attredirects=0&d=1"
            Label2.Text = "ARICA TV : : CHILE"
        End If

        If ListBoxCHILE.SelectedItem = "CANAL 2 TEMUCO" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/Canal2TemucoChile.asx?attredirects=0&d=1"
            Label2.Text = "CANAL 2 TEMUCO : : CHILE"
        End If

        If ListBoxCHILE.SelectedItem = "CANAL 33 TEMUCO" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/Canal33TemucoChile.asx?attredirects=0&d=1"
            Label2.Text = "CANAL 33 TEMUCO : : CHILE"
        End If

        ' CANAL 5 and CANAL 54 are separate entries. The exact match keeps CANAL 5 from catching
        ' CANAL 54, since the longer text is not equal to the shorter literal.
        If ListBoxCHILE.SelectedItem = "CANAL 5" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/Canal5Chile.asx?attredirects=0&d=1"
            Label2.Text = "CANAL 5 : : CHILE"
        End If

        If ListBoxCHILE.SelectedItem = "CANAL 54" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/Canal54Chile.asx?attredirects=0&d=1"
            Label2.Text = "CANAL 54 : : CHILE"
        End If

        If ListBoxCHILE.SelectedItem = "CDTV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/CDTVChile.asx?attredirects=0&d=1"
            Label2.Text = "CDTV : : CHILE"
        End If

        If ListBoxCHILE.SelectedItem = "CUARTAVISION" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/CuartavisionChile.asx?attredirects=0&d=1"
            Label2.Text = "CUARTAVISION : : CHILE"
        End If

        If ListBoxCHILE.SelectedItem = "IQUIQUE CANAL 10" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/IquiqueCanal10Chile.asx?attredirects=0&d=1"
            Label2.Text = "IQUIQUE CANAL 10 : : CHILE"
        End If

        If ListBoxCHILE.SelectedItem = "NUEVO TIEMPO" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/NuevoTiempoChile.asx?attredirects=0&d=1"
            Label2.Text = "NUEVO TIEMPO : : CHILE"
        End If

        ' This branch resets Flash1.Movie just as the Canadian ones do. Whichever list the user
        ' came from, the Flash control's movie is replaced before the player and its controls are
        ' raised.
        If ListBoxCHILE.SelectedItem = "SENADO" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/SenadoChile.asx?attredirects=0&d=1"
            Label2.Text = "SENADO : : CHILE"
        End If

        If ListBoxCHILE.SelectedItem = "TV MAS CANAL 22" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/TVMasCanal22Chile.asx?attredirects=0&d=1"
            Label2.Text = "TV MAS CANAL 22 : : CHILE"
        End If

        If ListBoxCHILE.SelectedItem = "UCV TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/UCVTVChile.asx?attredirects=0&d=1"
            Label2.Text = "UCV TV : : CHILE"
        End If

        If ListBoxCHILE.SelectedItem = "UNIACC" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/UniaccChille.asx?attredirects=0&d=1"
            Label2.Text = "UNIACC : : CHILE"
        End If

        ' This is the final Chilean branch. After it runs, wmp holds the VTV 2 playlist and Label2
        ' reads "VTV 2 : : CHILE". Each selection simply overwrites both properties, so the
        ' previous channel and caption are replaced rather than kept.
        If ListBoxCHILE.SelectedItem = "VTV 2" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/VTV2Chile.asx?attredirects=0&d=1"
            Label2.Text = "VTV 2 : : CHILE"
        End If

    End Sub

End Class
