Imports System.Windows.Forms
Imports WMPLib

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


     ''' <summary>
     ''' Plays the Turkish channel currently selected in ListBoxTURKEY. The handler reads
     ''' SelectedItem at the moment of the double-click, not the item under the pointer. Each
     ''' channel has its own If block with the same steps in the same order: clear the Flash movie,
     ''' raise the player and its controls, point the player at the channel's .asx playlist, then
     ''' write the caption. The blocks are separate Ifs rather than ElseIf, so every test runs on
     ''' each double-click. At most one matches because the item texts are all different, so the
     ''' order of the blocks has no effect today.
     ''' </summary>
     Private Sub ListBoxTURKEY_DoubleClick(sender As System.Object, e As System.EventArgs) Handles ListBoxTURKEY.DoubleClick
       
        ' SelectedItem is an Object, so this = is a late-bound comparison against a String and
        ' needs Option Strict Off to compile. The test is a whole-string match under the project's
        ' Option Compare setting. The literal must equal the list item's text exactly, so renaming
        ' an item in the list without changing it here makes that channel do nothing. With no item
        ' selected, SelectedItem is Nothing and no block matches. The player, the Flash control
        ' and the caption then keep their current state.
        If ListBoxTURKEY.SelectedItem = "AHI TV" Then
            ' The literal is a one-character string holding a double quote, not an empty string.
            ' The Flash control is not hidden or sent back anywhere in this handler. It drops out
            ' of sight only where wmp, raised on the next line, overlaps it.
            Flash1.Movie = """"
            ' BringToFront moves a control to the top of the z-order among controls sharing its
            ' parent, so each call lands above the one before. The player goes first and the
            ' buttons, Label2 and TextBox1 follow so they sit on top of it. Raising wmp last would
            ' cover whichever of them overlap it. After this sequence Button6 is topmost.
            wmp.BringToFront()
            ' BringToFront reorders a control only among the controls that share its parent.
            ' Raising Button4 lifts it over wmp only if both sit in the same container. If they
            ' sit in different containers, this call does not change whether the player covers the
            ' button.
            Button4.BringToFront()
            ' As a worked case of the raise order, after a full block the stack from the top reads
            ' Button6, TextBox1, Label2, Button16, Button4, wmp. So Button16 sits above Button4
            ' wherever those two overlap.
            Button16.BringToFront()
            ' Label2 is raised here, before its text changes at the end of the block. Changing
            ' Text does not touch z-order, so the later caption update needs no second raise to
            ' stay visible over the player.
            Label2.BringToFront()
            ' TextBox1 is only moved in z-order. Nothing in the handler reads or writes its
            ' contents, so whatever it holds is kept across channel changes.
            TextBox1.BringToFront()
            ' A control that must stay visible over the player needs its own BringToFront call in
            ' every block of this handler. If it must also sit above Button6, that call has to
            ' come after this line, because each raise lands above the one before.
            Button6.BringToFront()
            ' Setting URL replaces whatever the player was playing with this hosted .asx playlist.
            ' Unless autoStart has been turned off on wmp, the player starts the stream the
            ' playlist lists without a separate play call. The query string is kept as part of the
            ' address and sent unchanged.
            wmp.URL = "http://channels.example/extra/tur/AhiTVTUR.asx?attredirects=0&d=1"
            ' The caption is the channel name followed by " : : TURKEY", for example "AHI TV : :
            ' TURKEY". It is free text and takes no part in matching, so it may differ from the
            ' list item's text.
            Label2.Text = "AHI TV : : TURKEY"
        End If

        ' Each block is a separate copy of the same steps. A change to the layering or the Flash
        ' step has to be repeated in every copy, or the channels will behave differently. Nothing
        ' in the blocks changes the list's selection, so every test sees the same item. Choosing
        ' the first channel still runs every later test, and each of those fails.
        If ListBoxTURKEY.SelectedItem = "AKILLI TV" Then
            ' The same one-character value is assigned on every match, even when Flash1 already
            ' holds it. So a repeated double-click on one channel writes the property again rather
            ' than skipping it.
            Flash1.Movie = """"
            ' wmp is raised on every match, even when it is already above the other controls.
            ' BringToFront on a control that is already topmost among its siblings leaves the
            ' order as it was, so repeated double-clicks do not shuffle the layout.
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            ' Every URL has the same shape: the /extra/tur/ path, a file name ending in "TUR.asx",
            ' and the same query string. Here "AKILLI TV" maps to "AkilliTVTUR.asx". The file
            ' names are typed literals, not built from the item text, so their case and spacing
            ' can differ from the item, as here.
            wmp.URL = "http://channels.example/extra/tur/AkilliTVTUR.asx?attredirects=0&d=1"
            ' The caption is written straight after the URL. The handler does not check the
            ' player's state, so the caption names the channel that was requested even if its
            ' playlist then fails to open.
            Label2.Text = "AKILLI TV : : TURKEY"
        End If

        ' Under Option Compare Binary, the Visual Basic default, this test is case-sensitive. A
        ' list item reading "Aks TV" would not match "AKS TV", and double-clicking it would leave
        ' the player unchanged. Under Option Compare Text the two would match.
        If ListBoxTURKEY.SelectedItem = "AKS TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/AksTVTUR.asx?attredirects=0&d=1"
            ' The caption repeats the test text exactly here. That is a choice made separately in
            ' each block, not something the code enforces.
            Label2.Text = "AKS TV : : TURKEY"
        End If

        If ListBoxTURKEY.SelectedItem = "ART TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/ARTTVTUR.asx?attredirects=0&d=1"
            Label2.Text = "ART TV : : TURKEY"
        End If

        ' The item text already ends in "TURK", and the fixed suffix is still added. The caption
        ' therefore reads "BENGU TURK : : TURKEY". The suffix is the same literal in every block,
        ' whatever the channel name ends with.
        If ListBoxTURKEY.SelectedItem = "BENGU TURK" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/BenguTurkTUR.asx?attredirects=0&d=1"
            Label2.Text = "BENGU TURK : : TURKEY"
        End If

        If ListBoxTURKEY.SelectedItem = "BEYAZ TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/BeyazTVTUR.asx?attredirects=0&d=1"
            Label2.Text = "BEYAZ TV : : TURKEY"
        End If

        ' This item contains "KANAL 35" in the middle of its text, yet it has nothing to do with
        ' the "KANAL ..." blocks further down. Only the whole text "BIZ TV KANAL 35" selects this
        ' block.
        If ListBoxTURKEY.SelectedItem = "BIZ TV KANAL 35" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/BizTVKanal35TUR.asx?attredirects=0&d=1"
            Label2.Text = "BIZ TV KANAL 35 : : TURKEY"
        End If

        If ListBoxTURKEY.SelectedItem = "BODRUM KENT TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/BodrumKentTVTUR.asx?attredirects=0&d=1"
            Label2.Text = "BODRUM KENT TV : : TURKEY"
        End If

        ' The item has no space between "BR" and "TV". Under whole-string matching the literal
        ' must keep that spelling, so a list item written as "BR TV" would not reach this block.
        If ListBoxTURKEY.SelectedItem = "BRTV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/BRTVTUR.asx?attredirects=0&d=1"
            Label2.Text = "BRTV : : TURKEY"
        End If

        If ListBoxTURKEY.SelectedItem = "CANIK TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/CanikTVTUR.asx?attredirects=0&d=1"
            Label2.Text = "CANIK TV : : TURKEY"
        End If

        If ListBoxTURKEY.SelectedItem = "CAY TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/CayTVTUR.asx?attredirects=0&d=1"
            Label2.Text = "CAY TV : : TURKEY"
        End If

        ' The item text has a space between "CINE" and "5", while the file name "Cine5TUR.asx" has
        ' none. The URL follows the hosted file name, not the list text.
        If ListBoxTURKEY.SelectedItem = "CINE 5" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/Cine5TUR.asx?attredirects=0&d=1"
            Label2.Text = "CINE 5 : : TURKEY"
        End If

        ' This file name is written in capitals, "CIZGITVTUR.asx", unlike the mixed case of its
        ' neighbours. Each URL literal is sent exactly as typed, so the casing of the hosted name
        ' must be copied rather than brought into line with the other blocks.
        If ListBoxTURKEY.SelectedItem = "CIZGI TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/CIZGITVTUR.asx?attredirects=0&d=1"
            Label2.Text = "CIZGI TV : : TURKEY"
        End If

        ' The hyphen in the item text is an ordinary character for the comparison. In the URL,
        ' "CNBC-eTUR.asx" keeps the hyphen unencoded and uses a lowercase "e", while the caption
        ' uses an uppercase "E". Hyphens need no percent-encoding, unlike the parentheses in the
        ' KANAL 67 URL below.
        If ListBoxTURKEY.SelectedItem = "CNBC-E" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/CNBC-eTUR.asx?attredirects=0&d=1"
            Label2.Text = "CNBC-E : : TURKEY"
        End If

        If ListBoxTURKEY.SelectedItem = "DOST TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/DostTVTUR.asx?attredirects=0&d=1"
            Label2.Text = "DOST TV : : TURKEY"
        End If

        If ListBoxTURKEY.SelectedItem = "EDESSA TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/EdessaTVTUR.asx?attredirects=0&d=1"
            Label2.Text = "EDESSA TV : : TURKEY"
        End If

        If ListBoxTURKEY.SelectedItem = "EGE TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/EgeTVTUR.asx?attredirects=0&d=1"
            Label2.Text = "EGE TV : : TURKEY"
        End If

        If ListBoxTURKEY.SelectedItem = "ERCIYES TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/ErciyesTVTUR.asx?attredirects=0&d=1"
            Label2.Text = "ERCIYES TV : : TURKEY"
        End If

        ' "ERT" is also the start of "ERTV MALATYA". Only the whole-string match keeps this block
        ' from running for that item as well.
        If ListBoxTURKEY.SelectedItem = "ERT" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            ' The file names "ERTTUR.asx" and "ERTVMalatyaTUR.asx" also begin alike. Each URL is a
            ' full literal, not looked up by prefix, so that shared start has no effect on what is
            ' played.
            wmp.URL = "http://channels.example/extra/tur/ERTTUR.asx?attredirects=0&d=1"
            Label2.Text = "ERT : : TURKEY"
        End If

        ' Traced under a hypothetical prefix test for "ERT": choosing ERTV MALATYA would first run
        ' the ERT block, which sets ERT's URL and caption. This block would then run and overwrite
        ' both. The screen would end on ERTV MALATYA, but the player would have been pointed at
        ' ERT's playlist first.
        If ListBoxTURKEY.SelectedItem = "ERTV MALATYA" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/ERTVMalatyaTUR.asx?attredirects=0&d=1"
            Label2.Text = "ERTV MALATYA : : TURKEY"
        End If

        If ListBoxTURKEY.SelectedItem = "EXPO CHANNEL" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/ExpoChannelTUR.asx?attredirects=0&d=1"
            Label2.Text = "EXPO CHANNEL : : TURKEY"
        End If

        If ListBoxTURKEY.SelectedItem = "GELISIM TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/GelisimTVTUR.asx?attredirects=0&d=1"
            Label2.Text = "GELISIM TV : : TURKEY"
        End If

        If ListBoxTURKEY.SelectedItem = "GTV GUNEY DOGU TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/GTVGuneyDoguTVTUR.asx?attredirects=0&d=1"
            Label2.Text = "GTV GUNEY DOGU TV : : TURKEY"
        End If

        ' Four items contain "MALATYA": ERTV MALATYA, GUNES TV MALATYA, M44 TV MALATYA and MALATYA
        ' TV. Matching by a keyword would be ambiguous among them, and the last matching block
        ' would set the stream. Whole-string equality gives each one its own block.
        If ListBoxTURKEY.SelectedItem = "GUNES TV MALATYA" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/GunesTVMalatyaTUR.asx?attredirects=0&d=1"
            Label2.Text = "GUNES TV MALATYA : : TURKEY"
        End If

        ' "GUNEY TV" and "GUNES TV MALATYA" differ from the fifth character on. A mistyped letter
        ' in either literal would not fall through to the other channel. It would simply match no
        ' item, and double-clicking would change nothing.
        If ListBoxTURKEY.SelectedItem = "GUNEY TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/GuneyTVTUR.asx?attredirects=0&d=1"
            Label2.Text = "GUNEY TV : : TURKEY"
        End If

        If ListBoxTURKEY.SelectedItem = "HALK TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/HalkTVTUR.asx?attredirects=0&d=1"
            Label2.Text = "HALK TV : : TURKEY"
        End If

        If ListBoxTURKEY.SelectedItem = "HILAL TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/HilalTVTUR.asx?attredirects=0&d=1"
            Label2.Text = "HILAL TV : : TURKEY"
        End If

        If ListBoxTURKEY.SelectedItem = "HIZMET TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/HizmetTVTUR.asx?attredirects=0&d=1"
            Label2.Text = "HIZMET TV : : TURKEY"
        End If

        If ListBoxTURKEY.SelectedItem = "IMTV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/IMTVTUR.asx?attredirects=0&d=1"
            Label2.Text = "IMTV : : TURKEY"
        End If

        If ListBoxTURKEY.SelectedItem = "KACKAR TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/KackarTVTUR.asx?attredirects=0&d=1"
            Label2.Text = "KACKAR TV : : TURKEY"
        End If

        ' Many items begin with "KANAL " and differ only in what follows. For example, "KANAL 54"
        ' and "KANAL 55" differ only in their last character. Only exact equality tells these
        ' blocks apart.
        If ListBoxTURKEY.SelectedItem = "KANAL 15" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/Kanal15TUR.asx?attredirects=0&d=1"
            Label2.Text = "KANAL 15 : : TURKEY"
        End If

        If ListBoxTURKEY.SelectedItem = "KANAL 19 CORUM" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/Kanal19CorumTUR.asx?attredirects=0&d=1"
            Label2.Text = "KANAL 19 CORUM : : TURKEY"
        End If

        ' The digits in these item texts are plain characters to the comparison. "KANAL 2000" is
        ' never treated as a number, and the block order among the KANAL items has no effect on
        ' which one matches.
        If ListBoxTURKEY.SelectedItem = "KANAL 2000" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/Kanal2000TUR.asx?attredirects=0&d=1"
            Label2.Text = "KANAL 2000 : : TURKEY"
        End If

        If ListBoxTURKEY.SelectedItem = "KANAL 52 ORDU" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/Kanal52OrduTUR.asx?attredirects=0&d=1"
            Label2.Text = "KANAL 52 ORDU : : TURKEY"
        End If

        If ListBoxTURKEY.SelectedItem = "KANAL 54" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/Kanal54TUR.asx?attredirects=0&d=1"
            Label2.Text = "KANAL 54 : : TURKEY"
        End If

        If ListBoxTURKEY.SelectedItem = "KANAL 55" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/Kanal55TUR.asx?attredirects=0&d=1"
            Label2.Text = "KANAL 55 : : TURKEY"
        End If

        If ListBoxTURKEY.SelectedItem = "KANAL 59" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/Kanal59TUR.asx?attredirects=0&d=1"
            Label2.Text = "KANAL 59 : : TURKEY"
        End If

        ' The test text and the caption join the two names with " - ". The playlist file name in
        ' the URL instead puts the second name in parentheses, carried percent-encoded as %28 and
        ' %29.
        If ListBoxTURKEY.SelectedItem = "KANAL 67 - KANAL Z" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/Kanal67%28KanalZ%29TUR.asx?attredirects=0&d=1"
            Label2.Text = "KANAL 67 - KANAL Z : : TURKEY"
        End If

        If ListBoxTURKEY.SelectedItem = "KANAL 68" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/Kanal68TUR.asx?attredirects=0&d=1"
            Label2.Text = "KANAL 68 : : TURKEY"
        End If

        ' This block comes before "KANAL A", although "KANAL A" would sort first. Under exact
        ' matching only one of the two can fire, so the order is harmless. It would matter only if
        ' the test changed, as the note on the KANAL A block explains.
        If ListBoxTURKEY.SelectedItem = "KANAL ALANYA" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/KanalAlanyaTUR.asx?attredirects=0&d=1"
            Label2.Text = "KANAL ALANYA : : TURKEY"
        End If

        ' "KANAL A" is the start of "KANAL ALANYA". Whole-string matching keeps the two apart.
        ' With a prefix or Contains test, double-clicking KANAL ALANYA would run both blocks. This
        ' one runs later, so its URL and caption would win and KANAL A would play instead.
        If ListBoxTURKEY.SelectedItem = "KANAL A" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/KanalATUR.asx?attredirects=0&d=1"
            Label2.Text = "KANAL A : : TURKEY"
        End If

        ' "KANAL A" is also the start of "KANAL AVRUPA", but here the KANAL A block comes earlier.
        ' Under a hypothetical prefix test, choosing KANAL AVRUPA would run KANAL A first and then
        ' this block, and this block's URL and caption would win. That is the opposite of the
        ' KANAL ALANYA case, where KANAL A would win.
        If ListBoxTURKEY.SelectedItem = "KANAL AVRUPA" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/KanalAvrupaTUR.asx?attredirects=0&d=1"
            Label2.Text = "KANAL AVRUPA : : TURKEY"
        End If

        ' "KANAL B" and "KANAL E TV" further on differ in length as well as letter. Whole-string
        ' equality means a trailing " TV" on one of them in the list, but not here, would stop the
        ' match.
        If ListBoxTURKEY.SelectedItem = "KANAL B" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/KanalBTUR.asx?attredirects=0&d=1"
            Label2.Text = "KANAL B : : TURKEY"
        End If

        If ListBoxTURKEY.SelectedItem = "KANAL E TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/KanalETVTUR.asx?attredirects=0&d=1"
            Label2.Text = "KANAL E TV : : TURKEY"
        End If

        If ListBoxTURKEY.SelectedItem = "KARESI TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/KaresiTVTUR.asx?attredirects=0&d=1"
            Label2.Text = "KARESI TV : : TURKEY"
        End If

        If ListBoxTURKEY.SelectedItem = "KGRT KARAMAN" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/KGRTKaramanTUR.asx?attredirects=0&d=1"
            Label2.Text = "KGRT KARAMAN : : TURKEY"
        End If

        If ListBoxTURKEY.SelectedItem = "KIRSEHIR TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/KirsehirTVTUR.asx?attredirects=0&d=1"
            Label2.Text = "KIRSEHIR TV : : TURKEY"
        End If

        If ListBoxTURKEY.SelectedItem = "KOROGLU TV BOLU" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/KorogluTVBoluTUR.asx?attredirects=0&d=1"
            Label2.Text = "KOROGLU TV BOLU : : TURKEY"
        End If

        ' The item starts with the characters "M44". The file name "M44TVMalatyaTUR.asx" drops the
        ' spaces but keeps the digits as written.
        If ListBoxTURKEY.SelectedItem = "M44 TV MALATYA" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/M44TVMalatyaTUR.asx?attredirects=0&d=1"
            Label2.Text = "M44 TV MALATYA : : TURKEY"
        End If

        ' "MALATYA TV" puts the town first, while the other Malatya items put it last. Only this
        ' exact order of words reaches this block.
        If ListBoxTURKEY.SelectedItem = "MALATYA TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/MalatyaTVTUR.asx?attredirects=0&d=1"
            Label2.Text = "MALATYA TV : : TURKEY"
        End If

        If ListBoxTURKEY.SelectedItem = "MEHTAP TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/MehtapTVTUR.asx?attredirects=0&d=1"
            Label2.Text = "MEHTAP TV : : TURKEY"
        End If

        If ListBoxTURKEY.SelectedItem = "MERKUR TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/MerkurTVTUR.asx?attredirects=0&d=1"
            Label2.Text = "MERKUR TV : : TURKEY"
        End If

        If ListBoxTURKEY.SelectedItem = "MIHR TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/MIHRTVTUR.asx?attredirects=0&d=1"
            Label2.Text = "MIHR TV : : TURKEY"
        End If

        ' The file name "MRTTVOsmaniyeTUR.asx" puts the capitalised letters together and the town
        ' in mixed case. Like every URL here, it is copied from the hosted name, not derived from
        ' the list text.
        If ListBoxTURKEY.SelectedItem = "MRT TV OSMANIYE" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/MRTTVOsmaniyeTUR.asx?attredirects=0&d=1"
            Label2.Text = "MRT TV OSMANIYE : : TURKEY"
        End If

        ' "NTV" in the next block is the start of "NTV SPOR". Under a prefix or Contains test,
        ' choosing NTV SPOR would also run the NTV block. That block comes later, so NTV's stream
        ' and caption would replace these.
        If ListBoxTURKEY.SelectedItem = "NTV SPOR" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/NTVSporTUR.asx?attredirects=0&d=1"
            Label2.Text = "NTV SPOR : : TURKEY"
        End If

        ' Must stay an exact match for the same reason given on the NTV SPOR block above.
        If ListBoxTURKEY.SelectedItem = "NTV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/NTVTUR.asx?attredirects=0&d=1"
            Label2.Text = "NTV : : TURKEY"
        End If

        ' This file name is written in capitals, "ODTUTVTUR.asx", while neighbouring blocks use
        ' mixed case. Keep the spelling exactly as written when editing the URL.
        If ListBoxTURKEY.SelectedItem = "ODTU TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/ODTUTVTUR.asx?attredirects=0&d=1"
            Label2.Text = "ODTU TV : : TURKEY"
        End If

        If ListBoxTURKEY.SelectedItem = "OLAY TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/OlayTVTUR.asx?attredirects=0&d=1"
            Label2.Text = "OLAY TV : : TURKEY"
        End If

        If ListBoxTURKEY.SelectedItem = "ONCU RTV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/OncuRTVTUR.asx?attredirects=0&d=1"
            Label2.Text = "ONCU RTV : : TURKEY"
        End If

        If ListBoxTURKEY.SelectedItem = "PIRAZIZ TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/PirazizTVTUR.asx?attredirects=0&d=1"
            Label2.Text = "PIRAZIZ TV : : TURKEY"
        End If

        If ListBoxTURKEY.SelectedItem = "POWER TURK" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/PowerTurkTUR.asx?attredirects=0&d=1"
            Label2.Text = "POWER TURK : : TURKEY"
        End If

        If ListBoxTURKEY.SelectedItem = "RUMELI TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/RumeliTVTUR.asx?attredirects=0&d=1"
            Label2.Text = "RUMELI TV : : TURKEY"
        End If

        If ListBoxTURKEY.SelectedItem = "SAMANYOLU HABER TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/SamanyoluHaberTVTUR.asx?attredirects=0&d=1"
            Label2.Text = "SAMANYOLU HABER TV : : TURKEY"
        End If

        If ListBoxTURKEY.SelectedItem = "SBRT" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/SBRTTUR.asx?attredirects=0&d=1"
            Label2.Text = "SBRT : : TURKEY"
        End If

        ' "SHOW TURK" and "SHOW TV" share their first six characters, "SHOW T", and part only at
        ' the seventh. A test that compared only a leading part of the text would let either item
        ' fire both blocks.
        If ListBoxTURKEY.SelectedItem = "SHOW TURK" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/ShowTurkTUR.asx?attredirects=0&d=1"
            Label2.Text = "SHOW TURK : : TURKEY"
        End If

        If ListBoxTURKEY.SelectedItem = "SHOW TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/ShowTVTUR.asx?attredirects=0&d=1"
            Label2.Text = "SHOW TV : : TURKEY"
        End If

        If ListBoxTURKEY.SelectedItem = "SIPAS TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/SipasTVTUR.asx?attredirects=0&d=1"
            Label2.Text = "SIPAS TV : : TURKEY"
        End If

        If ListBoxTURKEY.SelectedItem = "SKY TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/SkyTVTUR.asx?attredirects=0&d=1"
            Label2.Text = "SKY TV : : TURKEY"
        End If

        ' The caption repeats the item text in full, so a long item gives a long caption. The
        ' caption and the file name "TavsanliTVKuetahyaTUR.asx" are set independently of each
        ' other.
        If ListBoxTURKEY.SelectedItem = "TAVSANLI TV KUETAHYA" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/TavsanliTVKuetahyaTUR.asx?attredirects=0&d=1"
            Label2.Text = "TAVSANLI TV KUETAHYA : : TURKEY"
        End If

        If ListBoxTURKEY.SelectedItem = "TREN TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/TrenTVTUR.asx?attredirects=0&d=1"
            Label2.Text = "TREN TV : : TURKEY"
        End If

        ' The TRT blocks each name a distinct full item text. "TRT 1" and the rest are told apart
        ' only by exact equality, like every other block.
        If ListBoxTURKEY.SelectedItem = "TRT 1" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/TRT1TUR.asx?attredirects=0&d=1"
            Label2.Text = "TRT 1 : : TURKEY"
        End If

        If ListBoxTURKEY.SelectedItem = "TRT 2" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/TRT2TUR.asx?attredirects=0&d=1"
            Label2.Text = "TRT 2 : : TURKEY"
        End If

        If ListBoxTURKEY.SelectedItem = "TRT 3" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/TRT3TUR.asx?attredirects=0&d=1"
            Label2.Text = "TRT 3 : : TURKEY"
        End If

        ' The full item text includes "COCUK". A list item reading only "TRT 4" would match no
        ' block at all.
        If ListBoxTURKEY.SelectedItem = "TRT 4 COCUK" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/TRT4CocukTUR.asx?attredirects=0&d=1"
            Label2.Text = "TRT 4 COCUK : : TURKEY"
        End If

        ' This is the longest TRT item, and the whole text, "ANADOLU CANLI" included, must be
        ' present for the test to match. The file name "TRT5AnadoluCanliTUR.asx" carries the same
        ' words without spaces.
        If ListBoxTURKEY.SelectedItem = "TRT 5 ANADOLU CANLI" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/TRT5AnadoluCanliTUR.asx?attredirects=0&d=1"
            Label2.Text = "TRT 5 ANADOLU CANLI : : TURKEY"
        End If

        If ListBoxTURKEY.SelectedItem = "TRT 6" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/TRT6TUR.asx?attredirects=0&d=1"
            Label2.Text = "TRT 6 : : TURKEY"
        End If

        If ListBoxTURKEY.SelectedItem = "TRT ARABIC" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/TRTArabicTUR.asx?attredirects=0&d=1"
            Label2.Text = "TRT ARABIC : : TURKEY"
        End If

        If ListBoxTURKEY.SelectedItem = "TRT AVAZ" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/TRTAVAZTUR.asx?attredirects=0&d=1"
            Label2.Text = "TRT AVAZ : : TURKEY"
        End If

        If ListBoxTURKEY.SelectedItem = "TRT HD" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/TRTHDTUR.asx?attredirects=0&d=1"
            Label2.Text = "TRT HD : : TURKEY"
        End If

        If ListBoxTURKEY.SelectedItem = "TRT MUZIK" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/TRTMuzikTUR.asx?attredirects=0&d=1"
            Label2.Text = "TRT MUZIK : : TURKEY"
        End If

        ' Unlike most blocks, this one and the two after it do not raise Button16. Button16 keeps
        ' its previous z-position. Once wmp has been raised, Button16 sits under the player
        ' wherever the two overlap. It stays there until a block that does raise it runs, such as
        ' any channel from TV 5 onward or any before this one.
        If ListBoxTURKEY.SelectedItem = "TRT TURIZM BELGESEL" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            ' After this block, the stack from the top reads Button6, TextBox1, Label2, Button4,
            ' wmp. Button16 stays at whatever depth it had, and wmp.BringToFront has just placed
            ' the player above it, so the player covers Button16 wherever the two overlap.
            Button4.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/TRTTurizmBelgeselTUR.asx?attredirects=0&d=1"
            Label2.Text = "TRT TURIZM BELGESEL : : TURKEY"
        End If

        ' As in the block above, Button16 is not raised here, so it stays at whatever z-position
        ' it already had.
        If ListBoxTURKEY.SelectedItem = "TRT TURK" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            ' A new channel block copied from this one would carry over the missing Button16
            ' raise. A block copied from one of the full blocks keeps all five raises.
            Button4.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/TRTTurkTUR.asx?attredirects=0&d=1"
            Label2.Text = "TRT TURK : : TURKEY"
        End If

        ' Button16 is not raised here either. This is the last block that leaves it out.
        If ListBoxTURKEY.SelectedItem = "TV 41" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            ' Selecting TV 41 and then TV 41 again leaves Button16 below the player each time. It
            ' returns above the player only when a block that raises it runs.
            Button4.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/TV41TUR.asx?attredirects=0&d=1"
            Label2.Text = "TV 41 : : TURKEY"
        End If

        ' From this block on, Button16 is raised again, so choosing one of these channels brings
        ' it back above the player.
        If ListBoxTURKEY.SelectedItem = "TV 5" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            ' Traced after TV 41: once this block has run, the stack from the top is Button6,
            ' TextBox1, Label2, Button16, Button4, wmp. Button16 is back above the player and
            ' Button4.
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/TV5TUR.asx?attredirects=0&d=1"
            Label2.Text = "TV 5 : : TURKEY"
        End If

        If ListBoxTURKEY.SelectedItem = "TV KAYSERI" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/TVKayseriTUR.asx?attredirects=0&d=1"
            Label2.Text = "TV KAYSERI : : TURKEY"
        End If

        If ListBoxTURKEY.SelectedItem = "VAN TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/VanTVTUR.asx?attredirects=0&d=1"
            Label2.Text = "VAN TV : : TURKEY"
        End If

        ' The caption shows only "VTV", while the playlist file name in the URL is longer. The two
        ' are set independently, and the URL must match the hosted file name as written.
        If ListBoxTURKEY.SelectedItem = "VTV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/VTVTVTUR.asx?attredirects=0&d=1"
            Label2.Text = "VTV : : TURKEY"
        End If

        If ListBoxTURKEY.SelectedItem = "VUSLAT TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/VuslatTVTUR.asx?attredirects=0&d=1"
            Label2.Text = "VUSLAT TV : : TURKEY"
        End If

        ' "WTC" has no "TV" in its text, and its file name is just "WTCTUR.asx". Item texts follow
        ' no common suffix rule, so each must be copied exactly.
        If ListBoxTURKEY.SelectedItem = "WTC" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/WTCTUR.asx?attredirects=0&d=1"
            Label2.Text = "WTC : : TURKEY"
        End If

        If ListBoxTURKEY.SelectedItem = "YENICE TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/YeniceTVTUR.asx?attredirects=0&d=1"
            Label2.Text = "YENICE TV : : TURKEY"
        End If

        If ListBoxTURKEY.SelectedItem = "YOL TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/YolTVTUR.asx?attredirects=0&d=1"
            Label2.Text = "YOL TV : : TURKEY"
        End If

        ' This is the last test, and there is no fallback after it. A list item with no matching
        ' block, such as a newly added channel, leaves the player, Flash1 and the caption
        ' unchanged. Adding a channel takes a list item plus a new block holding the matching
        ' text, the URL and the caption.
        If ListBoxTURKEY.SelectedItem = "YUMURCAK TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/tur/YumurcakTVTUR.asx?attredirects=0&d=1"
            Label2.Text = "YUMURCAK TV : : TURKEY"
        End If

    End Sub


End Class
