' Switches the form's media area to wmp and starts playback from one of three sources: a fixed
' per-country list of stream addresses, an address typed into TextBox1, or a local file. Each list
' handler compares the double-clicked item's text with its own literals. On a match it runs four
' steps: overwrite Flash1.Movie, raise wmp and five controls to the top in a fixed order, point
' wmp.URL at an .asx address, and write a caption to Label2. Button5 and Button6 run the same
' steps but take the address from a file dialog or from TextBox1. TextBox1 is the state they
' share: Button5 writes the chosen path into it and Button6 reads it back.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs on a double-click of this country list. It has three If blocks, each testing one item
    ''' text. The texts differ, so at most one block fires, and a selection that matches none of
    ''' them changes nothing.
    ''' </summary>
    Private Sub ListBoxCOTEDIVOIRE_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxCOTEDIVOIRE.DoubleClick
        ' SelectedItem is an Object, so this equality is a late-bound comparison with a string
        ' literal. It matches only the exact item text under the project's Option Compare setting,
        ' so renaming a list item in the designer means this block no longer runs for it.
        If ListBoxCOTEDIVOIRE.SelectedItem = "LA SOURCE" Then

            ' Movie is overwritten with a one-character string holding a double-quote mark before
            ' wmp is raised. Every playback path in this form makes the same assignment first.
            Flash1.Movie = """"
            ' BringToFront moves a control to the top of its parent's z-order. Calling it in this
            ' sequence leaves wmp beneath the five controls raised after it, with Button6 topmost.
            ' Reordering these calls changes which control covers which where they overlap.
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            ' Assigning URL hands the fixed .asx address for this item to wmp after the layout
            ' change. TextBox1 is not updated here, so it keeps whatever address was last typed or
            ' picked.
            wmp.URL = "https://channels.example/extra/asx/LaSourceCIV.asx?attredirects=0&d=1"
            ' The caption is the item text, then " : : ", then this list's country, so the label
            ' echoes exactly the string that was matched above.
            Label2.Text = "LA SOURCE : : COTE D'IVOIRE"
        End If

        ' These are separate If blocks rather than ElseIf, so each remaining test still runs after
        ' a match. That only matters if two literals in one handler were equal, in which case the
        ' later block's assignments would run last and win.
        If ListBoxCOTEDIVOIRE.SelectedItem = "RTI" Then

            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/RTICIV.asx?attredirects=0&d=1"
            Label2.Text = "RTI : : COTE D'IVOIRE"
        End If

        If ListBoxCOTEDIVOIRE.SelectedItem = "RTI 2" Then

            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/RTI2CIV.asx?attredirects=0&d=1"
            Label2.Text = "RTI 2 : : COTE D'IVOIRE"
        End If
    End Sub


    ''' <summary>
    ''' Same match, raise, play and caption pattern, with two entries. Adding a channel means
    ''' copying a whole block and keeping its z-order calls identical to the other handlers so the
    ''' layout stays the same.
    ''' </summary>
    Private Sub ListBoxCUBA_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxCUBA.DoubleClick
        If ListBoxCUBA.SelectedItem = "CUBAVISION" Then

            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/CubavisionCUBA.asx?attredirects=0&d=1"
            Label2.Text = "CUBAVISION : : CUBA"
        End If


        ' This test is evaluated even after the previous block matched. The texts differ, so this
        ' block runs only when this exact item text is selected.
        If ListBoxCUBA.SelectedItem = "TV CUBANA" Then

            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/TVCubanaCUBA.asx?attredirects=0&d=1"
            Label2.Text = "TV CUBANA : : CUBA"
        End If
    End Sub

    ''' <summary>
    ''' Six independent blocks, one per item. Each differs from the others only in the compared
    ''' text, the .asx address and the caption.
    ''' </summary>
    Private Sub ListBoxCYPRUS_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxCYPRUS.DoubleClick
        If ListBoxCYPRUS.SelectedItem = "ADA TV" Then

            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/AdaTVCyprus.asx?attredirects=0&d=1"
            Label2.Text = "ADA TV : : CYPRUS"
        End If


        ' Like every block here, this one leaves TextBox1 untouched, so Button6 afterwards replays
        ' the typed or picked address rather than this stream.
        If ListBoxCYPRUS.SelectedItem = "BRT 1" Then

            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/BRT1Cyprus.asx?attredirects=0&d=1"
            Label2.Text = "BRT 1 : : CYPRUS"
        End If


        If ListBoxCYPRUS.SelectedItem = "BRT 2" Then

            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/BRT2Cyprus.asx?attredirects=0&d=1"
            Label2.Text = "BRT 2 : : CYPRUS"
        End If


        If ListBoxCYPRUS.SelectedItem = "KANAL T" Then

            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/KanalTCyprus.asx?attredirects=0&d=1"
            Label2.Text = "KANAL T : : CYPRUS"
        End If


        If ListBoxCYPRUS.SelectedItem = "KIBRIS TV" Then

            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/KibrisTVCyprus.asx?attredirects=0&d=1"
            Label2.Text = "KIBRIS TV : : CYPRUS"
        End If


        If ListBoxCYPRUS.SelectedItem = "RIK SAT" Then

            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/RIKSATCyprus.asx?attredirects=0&d=1"
            Label2.Text = "RIK SAT : : CYPRUS"
        End If
    End Sub


    ''' <summary>
    ''' Eight blocks following the same sequence. The caption's country part is the same in every
    ''' block here, while its leading part repeats the matched item text.
    ''' </summary>
    Private Sub ListBoxCZECHREPUBLIC_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxCZECHREPUBLIC.DoubleClick
        If ListBoxCZECHREPUBLIC.SelectedItem = "FILM 1 HD" Then

            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/Film1HDCzechRepublic.asx?attredirects=0&d=1"
            ' Caption example: the matched item text joined to " : : CZECH REPUBLIC", giving a
            ' label of item and country.
            Label2.Text = "FILM 1 HD : : CZECH REPUBLIC"
        End If


        If ListBoxCZECHREPUBLIC.SelectedItem = "HDTV" Then

            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/HDTVCzechRepublic.asx?attredirects=0&d=1"
            Label2.Text = "HDTV : : CZECH REPUBLIC"
        End If


        If ListBoxCZECHREPUBLIC.SelectedItem = "HOPE CHANNEL" Then

            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/HopeChannelCzechRepublic.asx?attredirects=0&d=1"
            Label2.Text = "HOPE CHANNEL : : CZECH REPUBLIC"
        End If


        If ListBoxCZECHREPUBLIC.SelectedItem = "METEO TV" Then

            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/MeteoTVCzechRepublic.asx?attredirects=0&d=1"
            Label2.Text = "METEO TV : : CZECH REPUBLIC"
        End If


        If ListBoxCZECHREPUBLIC.SelectedItem = "O2 TV" Then

            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/O2TVCzechRepublic.asx?attredirects=0&d=1"
            Label2.Text = "O2 TV : : CZECH REPUBLIC"
        End If


        If ListBoxCZECHREPUBLIC.SelectedItem = "PUBLIC TV" Then

            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/PublicTVCzechRepublic.asx?attredirects=0&d=1"
            Label2.Text = "PUBLIC TV : : CZECH REPUBLIC"
        End If


        If ListBoxCZECHREPUBLIC.SelectedItem = "RTA REGIONAINI" Then

            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/RTARegionainiCzechRepublic.asx?attredirects=0&d=1"
            Label2.Text = "RTA REGIONAINI : : CZECH REPUBLIC"
        End If

        ' This is the last block of the handler. An item whose text matches none of these eight
        ' literals is ignored on double-click.
        If ListBoxCZECHREPUBLIC.SelectedItem = "TV NOE" Then

            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/TVNOECzechRepublic.asx?attredirects=0&d=1"
            Label2.Text = "TV NOE : : CZECH REPUBLIC"
        End If
    End Sub


    ''' <summary>
    ''' Plays whatever address or path TextBox1 currently holds. It reuses the same z-order sequence
    ''' as the list handlers, so the controls end up in the same arrangement whichever path started
    ''' playback.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

        Flash1.Movie = """"
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        ' The text is passed to wmp unchanged, whether empty, typed by hand, or a path Button5
        ' copied into the box after a file was picked.
        wmp.URL = TextBox1.Text
        ' The caption becomes the fixed title string, replacing any channel caption a list handler
        ' set earlier.
        Label2.Text = "EVVANO PLAYER V1.5"
    End Sub

    ''' <summary>
    ''' Lets the user pick a local media file and plays it. It returns without touching the player
    ''' or caption if the dialog does not end with OK.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        ' Set on every click, before the dialog is shown.
        OpenFileDialog1.InitialDirectory = "c:\"

        ' The filter has one entry. The text before the bar is the label shown in the file-type
        ' box, and the semicolon-separated patterns after it decide which files are listed.
        OpenFileDialog1.Filter = "Media Files|*.asf;*.asx;*.avi;*.wav;*.wax;*.wma;*.wm;*.avi;*m3u;*mp2v;*.mpg;*.mpeg;*.m1v;*.mp2;*.mp3;*.m3u;*.mpa;*.mpe;*mpv2;*.vob;*.mid;*midi;*.rmi;*.aif;*.aifc;*.aiff;*.au;*.snd;*.ivf;*.mov;*.qt;*.swf;*.flv"
        ' RestoreDirectory makes the dialog put the process's current directory back after it
        ' closes, so browsing here does not change how relative paths resolve elsewhere.
        OpenFileDialog1.RestoreDirectory = True

        ' Any result other than OK, such as Cancel, ends the handler before any control is
        ' touched, so the current playback and caption stay as they were.
        If OpenFileDialog1.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub

        Flash1.Movie = """"
        wmp.BringToFront()
        Button4.BringToFront()
        Button16.BringToFront()
        Label2.BringToFront()
        TextBox1.BringToFront()
        Button6.BringToFront()
        ' FileName is the full path of the chosen file, and wmp receives it directly as its URL.
        wmp.URL = OpenFileDialog1.FileName
        Label2.Text = "EVVANO PLAYER V1.5"
        ' Copying the path into TextBox1 after playback starts lets Button6 replay the same file
        ' later, since Button6 reads its address from this box.
        TextBox1.Text = OpenFileDialog1.FileName

    End Sub


    ''' <summary>
    ''' A single-entry list handler. With only one If, double-clicking any other text does nothing.
    ''' </summary>
    Private Sub ListBoxDENMARK_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxDENMARK.DoubleClick

        If ListBoxDENMARK.SelectedItem = "DK 24 NORDJYSKE" Then

            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/DK24NordjyskeDEN.asx?attredirects=0&d=1"
            Label2.Text = "DK 24 NORDJYSKE : : DENMARK"
        End If

    End Sub


    ''' <summary>
    ''' Sixteen independent blocks follow, one per item text. As in the other list handlers, every
    ''' block repeats the same z-order sequence before setting the address and caption.
    ''' </summary>
    Private Sub ListBoxDOMINICANREPUBLIC_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxDOMINICANREPUBLIC.DoubleClick

        If ListBoxDOMINICANREPUBLIC.SelectedItem = "BONAO TV" Then

            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/BonaoTVDominicanRepublic.asx?attredirects=0&d=1"
            Label2.Text = "BONAO TV : : DOMINICAN REPUBLIC"
        End If

        If ListBoxDOMINICANREPUBLIC.SelectedItem = "CANAL 10 YUNA VISION" Then

            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/Canal10YunaVisionDominicanRepublic.asx?attredirects=0&d=1"
            Label2.Text = "CANAL 10 YUNA VISION : : DOMINICAN REPUBLIC"
        End If

        ' Matches only this exact text. A similarly numbered item elsewhere in this list is
        ' handled by its own block, so the two never interfere.
        If ListBoxDOMINICANREPUBLIC.SelectedItem = "CANAL 23" Then

            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/Canal23DominicanRepublic.asx?attredirects=0&d=1"
            Label2.Text = "CANAL 23 : : DOMINICAN REPUBLIC"
        End If

        If ListBoxDOMINICANREPUBLIC.SelectedItem = "CANAL 25" Then

            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/Canal25DominicanRepublic.asx?attredirects=0&d=1"
            Label2.Text = "CANAL 25 : : DOMINICAN REPUBLIC"
        End If

        If ListBoxDOMINICANREPUBLIC.SelectedItem = "CERTV CANAL 4" Then

            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/CERTVCanal4DominicanRepublic.asx?attredirects=0&d=1"
            Label2.Text = "CERTV CANAL 4 : : DOMINICAN REPUBLIC"
        End If

        If ListBoxDOMINICANREPUBLIC.SelectedItem = "COLOR VISION" Then

            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/ColorVisionDominicanRepublic.asx?attredirects=0&d=1"
            Label2.Text = "COLOR VISION : : DOMINICAN REPUBLIC"
        End If

        If ListBoxDOMINICANREPUBLIC.SelectedItem = "DIGITAL 15" Then

            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/Digital15DominicanRepublic.asx?attredirects=0&d=1"
            Label2.Text = "DIGITAL 15 : : DOMINICAN REPUBLIC"
        End If

        If ListBoxDOMINICANREPUBLIC.SelectedItem = "DOMINICAN YORK TV" Then

            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/DominicanYorkTVDominicanRepublic.asx?attredirects=0&d=1"
            Label2.Text = "DOMINICAN YORK TV : : DOMINICAN REPUBLIC"
        End If

        If ListBoxDOMINICANREPUBLIC.SelectedItem = "MAIMON TV" Then

            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/MaimonTVDominicanRepublic.asx?attredirects=0&d=1"
            Label2.Text = "MAIMON TV : : DOMINICAN REPUBLIC"
        End If

        If ListBoxDOMINICANREPUBLIC.SelectedItem = "MEGAVISION" Then

            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/MegavisionDominicanRepublic.asx?attredirects=0&d=1"
            Label2.Text = "MEGAVISION : : DOMINICAN REPUBLIC"
        End If

        If ListBoxDOMINICANREPUBLIC.SelectedItem = "PERAVIA VISION" Then

            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/PeraviaVisionDominicanRepublic.asx?attredirects=0&d=1"
            Label2.Text = "PERAVIA VISION : : DOMINICAN REPUBLIC"
        End If


        ' The compared text, the file name inside the address, and the caption's leading part must
        ' be changed together when an item is renamed.
        If ListBoxDOMINICANREPUBLIC.SelectedItem = "TELECENTRO" Then

            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/TelecentroDominicanRepublic.asx?attredirects=0&d=1"
            Label2.Text = "TELECENTRO : : DOMINICAN REPUBLIC"
        End If

        If ListBoxDOMINICANREPUBLIC.SelectedItem = "TELE DIGITAL CANAL 22" Then

            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/TeleDigitalCanal22DominicanRepublic.asx?attredirects=0&d=1"
            Label2.Text = "TELE DIGITAL CANAL 22 : : DOMINICAN REPUBLIC"
        End If


        If ListBoxDOMINICANREPUBLIC.SelectedItem = "TELEMICRO" Then

            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/TelemicroDominicanRepublic.asx?attredirects=0&d=1"
            Label2.Text = "TELEMICRO : : DOMINICAN REPUBLIC"
        End If

        If ListBoxDOMINICANREPUBLIC.SelectedItem = "TELEUNION" Then

            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/TeleunionDominicanRepublic.asx?attredirects=0&d=1"
            Label2.Text = "TELEUNION : : DOMINICAN REPUBLIC"
        End If

        ' Final block, with no default branch after it. An unmatched selection leaves wmp, Flash1
        ' and Label2 exactly as they were.
        If ListBoxDOMINICANREPUBLIC.SelectedItem = "VEGA TV" Then

            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/VegaTVDominicanRepublic.asx?attredirects=0&d=1"
            Label2.Text = "VEGA TV : : DOMINICAN REPUBLIC"
        End If
    End Sub
End Class
