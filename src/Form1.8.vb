' Double-clicking a channel in one of the per-country list boxes switches the form to a streaming
' channel. Each handler compares the selected item's text against fixed channel names. On a match
' it overwrites Flash1.Movie and restacks the player and its controls so they sit above the other
' form content. It then gives wmp the channel's .asx playlist address and writes "CHANNEL : :
' COUNTRY" into Label2. The only state the handlers share is these form controls. Every match runs
' the same steps in the same order, so the most recent double-click decides what is showing.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The four blocks are separate If statements, not an ElseIf chain, so each comparison runs on
    ''' every double-click. The names in this list are all different, so at most one block fires. If
    ''' the selection matches no listed name, for example an item added to the list box without a
    ''' matching block here, the handler changes nothing and the previous channel keeps playing.
    ''' </summary>
    Private Sub ListBoxAFGHANISTAN_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxAFGHANISTAN.DoubleClick
        If ListBoxAFGHANISTAN.SelectedItem = "ARIANA TV" Then
            ' Replaces whatever movie Flash1 held with a single double-quote character (Chr(34)).
            ' The earlier Flash movie path is therefore overwritten before playback moves to wmp.
            ' Every block in this file does this first.
            Flash1.Movie = Chr(34)
            ' Each BringToFront call moves that control to the top of the z-order, so the call
            ' order sets the final stacking. Because wmp is raised first, it covers the other form
            ' content but ends up beneath Button4, Button16, Label2, TextBox1 and Button6. Moving
            ' wmp later in this sequence would hide those controls behind the player.
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            ' Button6 is raised last, so it ends up topmost of the six controls. Any new control
            ' that has to stay visible over the player must be raised after wmp.
            Button6.BringToFront()
            ' The playlist address is fixed per channel. Its file name is written out by hand and
            ' does not follow a rule from the list text. Here "ARIANA TV" maps to ArianaTV.asx.
            ' Every address in this file carries the same query string.
            wmp.URL = "https://channels.example/extra/asx/ArianaTV.asx?attredirects=0&d=1"
            ' The caption is built as channel name, the separator " : : ", and the country in
            ' capitals. Here that gives "ARIANA TV : : AFGHANISTAN". It is set after the URL, so
            ' the label changes even while the stream is still loading.
            Label2.Text = "ARIANA TV : : AFGHANISTAN"
        End If

        ' Since this is a fresh If rather than ElseIf, a duplicate name in the list would run both
        ' blocks. The later block's URL and caption would then win.
        If ListBoxAFGHANISTAN.SelectedItem = "TAMADON TV" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/TamadonTV.asx?attredirects=0&d=1"
            Label2.Text = "TAMADON TV : : AFGHANISTAN"
        End If

        If ListBoxAFGHANISTAN.SelectedItem = "ASHNA TV" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/AshnaTV.asx?attredirects=0&d=1"
            Label2.Text = "ASHNA TV : : AFGHANISTAN"
        End If

        ' The match needs the whole string to be equal, under the project's Option Compare
        ' setting. So "VOA PASH ASHNA TV" and "ASHNA TV" never trigger each other's block, even
        ' though one name ends with the other.
        If ListBoxAFGHANISTAN.SelectedItem = "VOA PASH ASHNA TV" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/VOAPashAshnaTV.asx?attredirects=0&d=1"
            Label2.Text = "VOA PASH ASHNA TV : : AFGHANISTAN"
        End If
    End Sub

    ''' <summary>
    ''' Albania has a single channel. Double-clicking any other text in this list box, or
    ''' double-clicking with nothing selected, leaves the player and caption as they were.
    ''' </summary>
    Private Sub ListBoxALBANIA_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxALBANIA.DoubleClick
        If ListBoxALBANIA.SelectedItem = "VIZION PLUS" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/VizionPlus.asx?attredirects=0&d=1"
            Label2.Text = "VIZION PLUS : : ALBANIA"
        End If
    End Sub

    ''' <summary>
    ''' One entry. Selecting "ABS" loads ABS.asx and shows "ABS : : ANTIGUA AND BARBUDA". The
    ''' country part of the caption is written out in full, with spaces, and not taken from the list
    ''' box name.
    ''' </summary>
    Private Sub ListBoxANTIGUAANDBARBUDA_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxANTIGUAANDBARBUDA.DoubleClick
        If ListBoxANTIGUAANDBARBUDA.SelectedItem = "ABS" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/ABS.asx?attredirects=0&d=1"
            Label2.Text = "ABS : : ANTIGUA AND BARBUDA"
        End If
    End Sub

    ''' <summary>
    ''' This is the longest channel list in the file, and every block repeats the same steps. To add
    ''' a channel, put the exact same text into ListBoxARGENTINA and add a block here with that
    ''' text. The block needs its own .asx address and caption.
    ''' </summary>
    Private Sub ListBoxARGENTINA_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxARGENTINA.DoubleClick
        If ListBoxARGENTINA.SelectedItem = "CANAL 26" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/Canal26.asx?attredirects=0&d=1"
            Label2.Text = "CANAL 26 : : ARGENTINA"
        End If

        ' "CANAL 3 TRELEW" and the later "CANAL 3" are separate entries. Because the whole string
        ' must be equal, selecting "CANAL 3" never enters this block, and selecting "CANAL 3
        ' TRELEW" never enters the other one.
        If ListBoxARGENTINA.SelectedItem = "CANAL 3 TRELEW" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/Canal3Trelew.asx?attredirects=0&d=1"
            Label2.Text = "CANAL 3 TRELEW : : ARGENTINA"
        End If

        ' The address file name drops the spaces from the list text: "CANAL 79" becomes
        ' Canal79.asx. Keep the two in step only by hand, because nothing here derives one from
        ' the other.
        If ListBoxARGENTINA.SelectedItem = "CANAL 79" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/Canal79.asx?attredirects=0&d=1"
            Label2.Text = "CANAL 79 : : ARGENTINA"
        End If

        ' The file name is Canaldoce.asx with a lower-case "d", unlike the capitalised pattern of
        ' its neighbours. Copy addresses exactly rather than rebuilding them from the channel
        ' name.
        If ListBoxARGENTINA.SelectedItem = "CANAL DOCE" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/Canaldoce.asx?attredirects=0&d=1"
            Label2.Text = "CANAL DOCE : : ARGENTINA"
        End If

        If ListBoxARGENTINA.SelectedItem = "CENTROMEDIA TV" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/CentromediaTV.asx?attredirects=0&d=1"
            Label2.Text = "CENTROMEDIA TV : : ARGENTINA"
        End If

        If ListBoxARGENTINA.SelectedItem = "SENADO TV" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/SenadoTV.asx?attredirects=0&d=1"
            Label2.Text = "SENADO TV : : ARGENTINA"
        End If

        If ListBoxARGENTINA.SelectedItem = "SOLIDARIA TV" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/SolidariaTV.asx?attredirects=0&d=1"
            Label2.Text = "SOLIDARIA TV : : ARGENTINA"
        End If

        If ListBoxARGENTINA.SelectedItem = "TN 24 HORAS" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/TN24Horas.asx?attredirects=0&d=1"
            Label2.Text = "TN 24 HORAS : : ARGENTINA"
        End If

        If ListBoxARGENTINA.SelectedItem = "URBANIA TV" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/UrbaniaTV.asx?attredirects=0&d=1"
            Label2.Text = "URBANIA TV : : ARGENTINA"
        End If

        ' The blocks are not in alphabetical order; "AVC" comes after "URBANIA TV". Order does not
        ' matter here, because each test is independent and the names are distinct.
        If ListBoxARGENTINA.SelectedItem = "AVC" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/AVC.asx?attredirects=0&d=1"
            Label2.Text = "AVC : : ARGENTINA"
        End If

        If ListBoxARGENTINA.SelectedItem = "CAMARA DE DIPUTADOS" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/CamaradeDiputados.asx?attredirects=0&d=1"
            Label2.Text = "CAMARA DE DIPUTADOS : : ARGENTINA"
        End If

        If ListBoxARGENTINA.SelectedItem = "CANAL 10" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/Canal10.asx?attredirects=0&d=1"
            Label2.Text = "CANAL 10 : : ARGENTINA"
        End If

        ' The same display text "CANAL 3" also appears in the Benin list. This block only ever
        ' sees ListBoxARGENTINA's selection, so it loads Canal3Argentina.asx. The Benin handler
        ' loads Canal3.asx for the same text.
        If ListBoxARGENTINA.SelectedItem = "CANAL 3" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/Canal3Argentina.asx?attredirects=0&d=1"
            Label2.Text = "CANAL 3 : : ARGENTINA"
        End If

        ' "CANAL 4 ESQUEL" and "CANAL 4 SAN JUAN" share the prefix "CANAL 4", but each needs a
        ' whole-string match. Each therefore reaches only its own block.
        If ListBoxARGENTINA.SelectedItem = "CANAL 4 ESQUEL" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/Canal4Esquel.asx?attredirects=0&d=1"
            Label2.Text = "CANAL 4 ESQUEL : : ARGENTINA"
        End If

        If ListBoxARGENTINA.SelectedItem = "CANAL 4 SAN JUAN" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/Canal4SanJuan.asx?attredirects=0&d=1"
            Label2.Text = "CANAL 4 SAN JUAN : : ARGENTINA"
        End If

        If ListBoxARGENTINA.SelectedItem = "CANAL 6" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/Canal6Argentina.asx?attredirects=0&d=1"
            Label2.Text = "CANAL 6 : : ARGENTINA"
        End If

        If ListBoxARGENTINA.SelectedItem = "CANAL 7" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/Canal7Argentina.asx?attredirects=0&d=1"
            Label2.Text = "CANAL 7 : : ARGENTINA"
        End If

        If ListBoxARGENTINA.SelectedItem = "CANAL 9" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/Canal9Argentina.asx?attredirects=0&d=1"
            Label2.Text = "CANAL 9 : : ARGENTINA"
        End If

        ' A short name like "CANAL C" gets a country suffix in the file name
        ' (CanalCArgentina.asx), while the caption stays "CANAL C : : ARGENTINA".
        If ListBoxARGENTINA.SelectedItem = "CANAL C" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/CanalCArgentina.asx?attredirects=0&d=1"
            Label2.Text = "CANAL C : : ARGENTINA"
        End If

        If ListBoxARGENTINA.SelectedItem = "CANAL LUZ" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/CanalLuzArgentina.asx?attredirects=0&d=1"
            Label2.Text = "CANAL LUZ : : ARGENTINA"
        End If

        If ListBoxARGENTINA.SelectedItem = "CMTV" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/CMTVArgentina.asx?attredirects=0&d=1"
            Label2.Text = "CMTV : : ARGENTINA"
        End If

        If ListBoxARGENTINA.SelectedItem = "PUERTO MADRYN TV" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/PuertoMadrynTV.asx?attredirects=0&d=1"
            Label2.Text = "PUERTO MADRYN TV : : ARGENTINA"
        End If

        ' This is the last Argentina block, so with a selection of "ZONA 31" every earlier
        ' comparison in the handler is still tested and fails before this one matches.
        If ListBoxARGENTINA.SelectedItem = "ZONA 31" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/Zona31Argentina.asx?attredirects=0&d=1"
            Label2.Text = "ZONA 31 : : ARGENTINA"
        End If
    End Sub

    ''' <summary>
    ''' The Austria list follows the same pattern with five channels. A match sets the caption to
    ''' "&lt;name&gt; : : AUSTRIA".
    ''' </summary>
    Private Sub ListBoxAUSTRIA_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxAUSTRIA.DoubleClick
        If ListBoxAUSTRIA.SelectedItem = "MF1" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/MF1.asx?attredirects=0&d=1"
            Label2.Text = "MF1 : : AUSTRIA"
        End If

        If ListBoxAUSTRIA.SelectedItem = "TAV" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/TAV.asx?attredirects=0&d=1"
            Label2.Text = "TAV : : AUSTRIA"
        End If

        If ListBoxAUSTRIA.SelectedItem = "HT1 HAUSRUCK" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/HT1Hausruck.asx?attredirects=0&d=1"
            Label2.Text = "HT1 HAUSRUCK : : AUSTRIA"
        End If

        ' Selecting "TW1" loads TW1Austria.asx and shows "TW1 : : AUSTRIA". The suffixed file name
        ' keeps it apart from any other playlist with a similar name.
        If ListBoxAUSTRIA.SelectedItem = "TW1" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/TW1Austria.asx?attredirects=0&d=1"
            Label2.Text = "TW1 : : AUSTRIA"
        End If

        ' This is the longest name in the Austria list. The caption repeats it word for word
        ' ("YOGA IN DAILY LIFE : : AUSTRIA"), so renaming the list item also means editing both
        ' the comparison and the caption.
        If ListBoxAUSTRIA.SelectedItem = "YOGA IN DAILY LIFE" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/YogainDailyLifeAustria.asx?attredirects=0&d=1"
            Label2.Text = "YOGA IN DAILY LIFE : : AUSTRIA"
        End If
    End Sub

    ''' <summary>
    ''' The Azerbaijan handler works the same way. Its first entry uses a file name without a
    ''' country suffix, while the other three add "Azerbaijan".
    ''' </summary>
    Private Sub ListBoxAZERBAIJAN_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxAZERBAIJAN.DoubleClick
        If ListBoxAZERBAIJAN.SelectedItem = "ICTIMAI TV" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/IctimaiTV.asx?attredirects=0&d=1"
            Label2.Text = "ICTIMAI TV : : AZERBAIJAN"
        End If

        If ListBoxAZERBAIJAN.SelectedItem = "AZTV" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/AZTVAzerbaijan.asx?attredirects=0&d=1"
            Label2.Text = "AZTV : : AZERBAIJAN"
        End If

        ' The list text "CANAZ TV" maps to CanaZTVAzerbaijan.asx, with mixed case inside the name.
        ' The comparison uses only the list text, so the file name casing has no effect on
        ' matching.
        If ListBoxAZERBAIJAN.SelectedItem = "CANAZ TV" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/CanaZTVAzerbaijan.asx?attredirects=0&d=1"
            Label2.Text = "CANAZ TV : : AZERBAIJAN"
        End If

        If ListBoxAZERBAIJAN.SelectedItem = "GUNAZ TV" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/GunAzTVAzerbaijan.asx?attredirects=0&d=1"
            Label2.Text = "GUNAZ TV : : AZERBAIJAN"
        End If
    End Sub

    ''' <summary>
    ''' Bangladesh has one channel. Only the exact text "ATN" does anything, and it shows "ATN : :
    ''' BANGLADESH".
    ''' </summary>
    Private Sub ListBoxBANGLADESH_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxBANGLADESH.DoubleClick
        If ListBoxBANGLADESH.SelectedItem = "ATN" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/ATN.asx?attredirects=0&d=1"
            Label2.Text = "ATN : : BANGLADESH"
        End If
    End Sub

    ''' <summary>
    ''' Belarus has two independent blocks. For example, "TCM" loads TCMBelarus.asx and skips the
    ''' first block because "TCM" is not equal to "BELARUS TV".
    ''' </summary>
    Private Sub ListBoxBELARUS_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxBELARUS.DoubleClick
        If ListBoxBELARUS.SelectedItem = "BELARUS TV" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/BelarusTV.asx?attredirects=0&d=1"
            Label2.Text = "BELARUS TV : : BELARUS"
        End If

        If ListBoxBELARUS.SelectedItem = "TCM" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/TCMBelarus.asx?attredirects=0&d=1"
            Label2.Text = "TCM : : BELARUS"
        End If
    End Sub

    ''' <summary>
    ''' Belize has one channel. The caption starts with a digit ("7 NEWS : : BELIZE"), and the
    ''' playlist name keeps it as 7News.asx.
    ''' </summary>
    Private Sub ListBoxBELIZE_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxBELIZE.DoubleClick
        If ListBoxBELIZE.SelectedItem = "7 NEWS" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/7News.asx?attredirects=0&d=1"
            Label2.Text = "7 NEWS : : BELIZE"
        End If
    End Sub

    ''' <summary>
    ''' The caption here is "CANAL 3 : : BENIN", the same channel text as an Argentina entry. The
    ''' country suffix tells the two apart on screen. Since each list box has its own handler, a
    ''' selection in one list never runs the other list's blocks.
    ''' </summary>
    Private Sub ListBoxBENIN_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxBENIN.DoubleClick
        If ListBoxBENIN.SelectedItem = "CANAL 3" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            ' This address has no country suffix (Canal3.asx), while the Argentina entry with the
            ' same text uses Canal3Argentina.asx. The two must not be swapped when copying blocks
            ' between handlers.
            wmp.URL = "https://channels.example/extra/asx/Canal3.asx?attredirects=0&d=1"
            Label2.Text = "CANAL 3 : : BENIN"
        End If
    End Sub

End Class
