' Switches the form to a live stream when the user double-clicks a channel name in the Honduras,
' Hungary or Iceland list box. Each handler compares the selected item's text with a fixed set of
' channel labels. On a match it runs one shared sequence: reassign Flash1's Movie, bring wmp and a
' group of controls to the front in a fixed order, point wmp at that channel's .asx address, and
' write a caption into Label2. No state is kept between clicks, so the latest matching
' double-click decides what wmp loads and what Label2 shows; an item that matches no label leaves
' the form as it was.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on a double-click anywhere in the Honduras list box. The If blocks are independent
    ''' rather than ElseIf, so every comparison is evaluated on each click. Because the labels are
    ''' all different, at most one block can run. A new channel needs a list item whose text equals
    ''' a literal here; otherwise double-clicking it does nothing.
    ''' </summary>
    Private Sub ListBoxHONDURAS_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBoxHONDURAS.DoubleClick
        ' SelectedItem is an Object, so = performs a late-bound comparison against the string
        ' literal. The item's text must equal the literal for the block to run. When nothing is
        ' selected, no label matches and the handler has no effect.
        If ListBoxHONDURAS.SelectedItem = "ABRIENDO BRECHA" Then
            ' The literal """" is a one-character string holding a single double-quote character,
            ' not an empty string. Flash1's Movie is reassigned before the player is raised so the
            ' Flash control no longer holds its previous movie value while the stream is showing.
            Flash1.Movie = """"
            ' BringToFront moves a control to the top of its container's z-order, so the call made
            ' last ends up on top. Raising wmp first and the buttons, label and text box after it
            ' keeps those controls above the player where they overlap. Moving this call below the
            ' others would let the player cover them.
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            ' Button6 is raised last, so it sits above every other control in this group. The same
            ' six calls in the same order are repeated in every block of all three handlers, and
            ' any change to the layout has to be made in each copy.
            Button6.BringToFront()
            ' Assigning URL hands wmp the address of an .asx playlist for the chosen channel. The
            ' file name is the channel name with spaces removed plus a country suffix; this list
            ' uses "Honduras". Every address in the file ends with the same query string.
            wmp.URL = "http://streams.example/extra/asx/AbriendoBrechaHonduras.asx?attredirects=0&d=1"
            ' Captions follow the pattern item text, then " : : ", then the country name in
            ' capitals. For example, double-clicking "CANAL 6" sets Label2 to "CANAL 6 : :
            ' HONDURAS".
            Label2.Text = "ABRIENDO BRECHA : : HONDURAS"
        End If
        ' This comparison still runs after a previous block has matched. No block changes the
        ' selection, so it is simply false in that case.
        If ListBoxHONDURAS.SelectedItem = "CANAL 27" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://streams.example/extra/asx/Canal27Honduras.asx?attredirects=0&d=1"
            Label2.Text = "CANAL 27 : : HONDURAS"
        End If
        If ListBoxHONDURAS.SelectedItem = "CANAL 6" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://streams.example/extra/asx/Canal6Honduras.asx?attredirects=0&d=1"
            Label2.Text = "CANAL 6 : : HONDURAS"
        End If
        If ListBoxHONDURAS.SelectedItem = "IGLESIA DE CRISTO EBENEZER" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://streams.example/extra/asx/IglesiadeCristoEbenezerHonduras.asx?attredirects=0&d=1"
            Label2.Text = "IGLESIA DE CRISTO EBENEZER : : HONDURAS"
        End If
        If ListBoxHONDURAS.SelectedItem = "JBN TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://streams.example/extra/asx/JBNTVHonduras.asx?attredirects=0&d=1"
            Label2.Text = "JBN TV : : HONDURAS"
        End If
        ' The label is written as one word, so the list item must also read "SULATELEVISION" with
        ' no space, or this block never runs.
        If ListBoxHONDURAS.SelectedItem = "SULATELEVISION" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://streams.example/extra/asx/SulatelevisionHonduras.asx?attredirects=0&d=1"
            Label2.Text = "SULATELEVISION : : HONDURAS"
        End If
        If ListBoxHONDURAS.SelectedItem = "TELECEIBA CANAL 7" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://streams.example/extra/asx/TeleceibaCanal7Honduras.asx?attredirects=0&d=1"
            Label2.Text = "TELECEIBA CANAL 7 : : HONDURAS"
        End If
        If ListBoxHONDURAS.SelectedItem = "TELE PROGRESO" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://streams.example/extra/asx/TeleProgresoHonduras.asx?attredirects=0&d=1"
            Label2.Text = "TELE PROGRESO : : HONDURAS"
        End If
        If ListBoxHONDURAS.SelectedItem = "TELERED 21" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://streams.example/extra/asx/Telered21Honduras.asx?attredirects=0&d=1"
            Label2.Text = "TELERED 21 : : HONDURAS"
        End If
        ' TVC is the last Honduras entry. Double-clicking any item not listed above leaves wmp,
        ' Label2 and the z-order untouched.
        If ListBoxHONDURAS.SelectedItem = "TVC" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://streams.example/extra/asx/TVCHonduras.asx?attredirects=0&d=1"
            Label2.Text = "TVC : : HONDURAS"
        End If
    End Sub
    ''' <summary>
    ''' Same pattern as the Honduras handler, applied to the Hungary list box. Here the .asx file
    ''' names end in "HUN" instead of the full country name, and captions end in "HUNGARY".
    ''' </summary>
    Private Sub ListBoxHUNGARY_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBoxHUNGARY.DoubleClick
        ' Each label is compared as a whole string, not as a prefix. Short labels such as "BPTV"
        ' or "M1" therefore cannot match longer items that begin with the same letters.
        If ListBoxHUNGARY.SelectedItem = "BPTV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            ' With an empty selection, every comparison in this handler is false, so wmp keeps
            ' whatever stream it last loaded.
            wmp.URL = "http://streams.example/extra/asx/BPTVHUN.asx?attredirects=0&d=1"
            Label2.Text = "BPTV : : HUNGARY"
        End If
        If ListBoxHUNGARY.SelectedItem = "CITY TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://streams.example/extra/asx/CityTVHUN.asx?attredirects=0&d=1"
            Label2.Text = "CITY TV : : HUNGARY"
        End If
        If ListBoxHUNGARY.SelectedItem = "CIVIL TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://streams.example/extra/asx/CivilTVHUN.asx?attredirects=0&d=1"
            Label2.Text = "CIVIL TV : : HUNGARY"
        End If
        If ListBoxHUNGARY.SelectedItem = "DANCE TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://streams.example/extra/asx/DanceTVHUN.asx?attredirects=0&d=1"
            Label2.Text = "DANCE TV : : HUNGARY"
        End If
        If ListBoxHUNGARY.SelectedItem = "DIGI TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            ' Capitalisation in the file names is not uniform across this list: this one is
            ' "DIGITVHUN" while the entry above is "DanceTVHUN". The address has to be kept
            ' exactly as written, since wmp receives the literal text.
            wmp.URL = "http://streams.example/extra/asx/DIGITVHUN.asx?attredirects=0&d=1"
            Label2.Text = "DIGI TV : : HUNGARY"
        End If
        If ListBoxHUNGARY.SelectedItem = "DUNA 2 AUTONOMIA" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://streams.example/extra/asx/Duna2AutonomiaHUN.asx?attredirects=0&d=1"
            Label2.Text = "DUNA 2 AUTONOMIA : : HUNGARY"
        End If
        If ListBoxHUNGARY.SelectedItem = "DUNA TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://streams.example/extra/asx/DunaTVHUN.asx?attredirects=0&d=1"
            Label2.Text = "DUNA TV : : HUNGARY"
        End If
        If ListBoxHUNGARY.SelectedItem = "FEHERVAR TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://streams.example/extra/asx/FehervarTVHUN.asx?attredirects=0&d=1"
            Label2.Text = "FEHERVAR TV : : HUNGARY"
        End If
        If ListBoxHUNGARY.SelectedItem = "GYTV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://streams.example/extra/asx/GYTVHUN.asx?attredirects=0&d=1"
            Label2.Text = "GYTV : : HUNGARY"
        End If
        If ListBoxHUNGARY.SelectedItem = "HIR TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://streams.example/extra/asx/HIRTVHUN.asx?attredirects=0&d=1"
            Label2.Text = "HIR TV : : HUNGARY"
        End If
        If ListBoxHUNGARY.SelectedItem = "INFO 24" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://streams.example/extra/asx/Info24HUN.asx?attredirects=0&d=1"
            Label2.Text = "INFO 24 : : HUNGARY"
        End If
        If ListBoxHUNGARY.SelectedItem = "INFO PLUSZ TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://streams.example/extra/asx/InfoPluszTVHUN.asx?attredirects=0&d=1"
            Label2.Text = "INFO PLUSZ TV : : HUNGARY"
        End If
        ' M1 and M2 differ only in their final digit. Their blocks are otherwise identical, so
        ' each needs its own correct file name.
        If ListBoxHUNGARY.SelectedItem = "M1" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://streams.example/extra/asx/M1HUN.asx?attredirects=0&d=1"
            Label2.Text = "M1 : : HUNGARY"
        End If
        If ListBoxHUNGARY.SelectedItem = "M2" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://streams.example/extra/asx/M2HUN.asx?attredirects=0&d=1"
            Label2.Text = "M2 : : HUNGARY"
        End If
        If ListBoxHUNGARY.SelectedItem = "MAKO TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://streams.example/extra/asx/MakoTVHUN.asx?attredirects=0&d=1"
            Label2.Text = "MAKO TV : : HUNGARY"
        End If
        If ListBoxHUNGARY.SelectedItem = "MELITTA TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://streams.example/extra/asx/MelittaTVHUN.asx?attredirects=0&d=1"
            Label2.Text = "MELITTA TV : : HUNGARY"
        End If
        If ListBoxHUNGARY.SelectedItem = "NY TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://streams.example/extra/asx/NYTVHUN.asx?attredirects=0&d=1"
            Label2.Text = "NY TV : : HUNGARY"
        End If
        If ListBoxHUNGARY.SelectedItem = "REVITA TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://streams.example/extra/asx/RevitaTVHUN.asx?attredirects=0&d=1"
            Label2.Text = "REVITA TV : : HUNGARY"
        End If
        If ListBoxHUNGARY.SelectedItem = "SIO TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://streams.example/extra/asx/SioTVHUN.asx?attredirects=0&d=1"
            Label2.Text = "SIO TV : : HUNGARY"
        End If
        If ListBoxHUNGARY.SelectedItem = "SOPRON TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://streams.example/extra/asx/SopronTVHUN.asx?attredirects=0&d=1"
            Label2.Text = "SOPRON TV : : HUNGARY"
        End If
        ' The three SUPERNET entries differ only in their last word. Each has its own file name,
        ' SupernetFeher, SupernetPiros or SupernetZold, so the list item text decides which
        ' playlist loads.
        If ListBoxHUNGARY.SelectedItem = "SUPERNET FEHER" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://streams.example/extra/asx/SupernetFeherHUN.asx?attredirects=0&d=1"
            Label2.Text = "SUPERNET FEHER : : HUNGARY"
        End If
        If ListBoxHUNGARY.SelectedItem = "SUPERNET PIROS" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://streams.example/extra/asx/SupernetPirosHUN.asx?attredirects=0&d=1"
            Label2.Text = "SUPERNET PIROS : : HUNGARY"
        End If
        If ListBoxHUNGARY.SelectedItem = "SUPERNET ZOLD" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://streams.example/extra/asx/SupernetZoldHUN.asx?attredirects=0&d=1"
            Label2.Text = "SUPERNET ZOLD : : HUNGARY"
        End If
        If ListBoxHUNGARY.SelectedItem = "SUPRA TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://streams.example/extra/asx/SupraTVHUN.asx?attredirects=0&d=1"
            Label2.Text = "SUPRA TV : : HUNGARY"
        End If
        ' "SZTV" and the later "ZTV" are compared as whole strings. Selecting either one runs only
        ' its own block.
        If ListBoxHUNGARY.SelectedItem = "SZTV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://streams.example/extra/asx/SZTVHUN.asx?attredirects=0&d=1"
            Label2.Text = "SZTV : : HUNGARY"
        End If
        If ListBoxHUNGARY.SelectedItem = "T1 TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://streams.example/extra/asx/T1TVHUN.asx?attredirects=0&d=1"
            Label2.Text = "T1 TV : : HUNGARY"
        End If
        If ListBoxHUNGARY.SelectedItem = "VAROSI TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://streams.example/extra/asx/VarosiTVHUN.asx?attredirects=0&d=1"
            Label2.Text = "VAROSI TV : : HUNGARY"
        End If
        ' ZTV's URL uses the file name ZTVHUN, distinct from SZTVHUN above. Swapping the two would
        ' load the wrong channel while Label2 still showed the selected name.
        If ListBoxHUNGARY.SelectedItem = "ZTV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://streams.example/extra/asx/ZTVHUN.asx?attredirects=0&d=1"
            Label2.Text = "ZTV : : HUNGARY"
        End If
        ' ZUGLO TV is the final Hungary entry. As in the other handlers, no block sets anything
        ' after wmp.URL except the caption.
        If ListBoxHUNGARY.SelectedItem = "ZUGLO TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://streams.example/extra/asx/ZugloTVHUN.asx?attredirects=0&d=1"
            Label2.Text = "ZUGLO TV : : HUNGARY"
        End If
    End Sub
    ''' <summary>
    ''' Handles double-clicks on the Iceland list box with the same steps as the other two handlers.
    ''' This list has two labels, and its file names end in "Iceland".
    ''' </summary>
    Private Sub ListBoxICELAND_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBoxICELAND.DoubleClick
        If ListBoxICELAND.SelectedItem = "ALTHINGI" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            ' The order of steps is the same as elsewhere: Flash1's Movie is reassigned and the
            ' controls are raised before wmp receives its new address. The caption is written
            ' last.
            wmp.URL = "http://streams.example/extra/asx/AlthingiIceland.asx?attredirects=0&d=1"
            Label2.Text = "ALTHINGI : : ICELAND"
        End If
        If ListBoxICELAND.SelectedItem = "GOSPEL CHANNEL" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://streams.example/extra/asx/GospelChannelIceland.asx?attredirects=0&d=1"
            ' Caption example: double-clicking "GOSPEL CHANNEL" sets Label2 to "GOSPEL CHANNEL : :
            ' ICELAND".
            Label2.Text = "GOSPEL CHANNEL : : ICELAND"
        End If
    End Sub
End Class
