' Turns a double-click in one of several per-country channel lists into playback of the chosen
' stream in the embedded media player. Each handler reads the clicked list's selected text. When
' that text equals one of its fixed channel names, the handler assigns a new movie to the Flash
' control, raises the player and its companion controls to the top of the z-order, points the
' player at that channel's ASX playlist address and writes a caption into Label2. The handlers
' keep no state of their own but all act on the same form-level controls, so the latest
' double-click replaces whatever was playing and shown before.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles double-clicks on the Slovakia list. The six If blocks are independent rather than
    ''' chained with ElseIf, but because the compared names are distinct, at most one block runs per
    ''' click. An item whose text matches none of them leaves the form unchanged. Adding a channel
    ''' means adding a list item and a block whose string equals that item's text exactly.
    ''' </summary>
    Private Sub ListBoxSLOVAKIA_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles ListBoxSLOVAKIA.DoubleClick
        ' SelectedItem is an Object, so this is a late-bound comparison against a String. With
        ' nothing selected it is Nothing, which VB compares as an empty string, so the test is
        ' False and the block is skipped.
        If ListBoxSLOVAKIA.SelectedItem = "CETV NITRA" Then
            ' Assigns a new movie to the Flash control first, replacing what it held, before the
            ' media player is brought forward.
            Flash1.Movie = """"
            ' Each BringToFront moves a control to the top of its container's z-order, so the
            ' order matters. The player is raised first, and the buttons, label and text box
            ' raised after it are drawn above it where they overlap, with Button6 ending up
            ' topmost. Moving the player call later would cover those controls.
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            ' Setting URL on the player loads the ASX playlist at this address. The actual stream
            ' location comes from that playlist's content, so only the playlist address is kept in
            ' code.
            wmp.URL = "http://sites.google.com/site/evvano/extra/asx/CETVNitraSVK.asx?attredirects=0&d=1"
            ' Label2 was raised above the player a few lines earlier, so this caption stays
            ' visible over the video. Every handler here uses the same layout: channel name, then
            ' " : : ", then country.
            Label2.Text = "CETV NITRA : : SLOVAKIA"
        End If
        ' Every block repeats the same Flash reset and six BringToFront calls before its URL.
        ' Changing which controls appear over the player means editing each copy in every handler
        ' of this class.
        If ListBoxSLOVAKIA.SelectedItem = "MUSIC BOX" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://sites.google.com/site/evvano/extra/asx/MusicBoxSVK.asx?attredirects=0&d=1"
            Label2.Text = "MUSIC BOX : : SLOVAKIA"
        End If
        If ListBoxSLOVAKIA.SelectedItem = "TA3" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://sites.google.com/site/evvano/extra/asx/TA3SVK.asx?attredirects=0&d=1"
            Label2.Text = "TA3 : : SLOVAKIA"
        End If
        If ListBoxSLOVAKIA.SelectedItem = "TV8" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://sites.google.com/site/evvano/extra/asx/TV8SVK.asx?attredirects=0&d=1"
            Label2.Text = "TV8 : : SLOVAKIA"
        End If
        If ListBoxSLOVAKIA.SelectedItem = "TV BRATISLAVA" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://sites.google.com/site/evvano/extra/asx/TVBratislavaSVK.asx?attredirects=0&d=1"
            Label2.Text = "TV BRATISLAVA : : SLOVAKIA"
        End If
        If ListBoxSLOVAKIA.SelectedItem = "TV LUX" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://sites.google.com/site/evvano/extra/asx/TVLuxSVK.asx?attredirects=0&d=1"
            Label2.Text = "TV LUX : : SLOVAKIA"
        End If

    End Sub

    ''' <summary>
    ''' Handles double-clicks on the South Africa list with three channels. The compared strings
    ''' must equal the list items exactly, including spacing, so "SPIRIT WORD" written with two
    ''' spaces would never match.
    ''' </summary>
    Private Sub ListBoxSOUTHAFRICA_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles ListBoxSOUTHAFRICA.DoubleClick
        If ListBoxSOUTHAFRICA.SelectedItem = "DIVINE TRUTH" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://sites.google.com/site/evvano/extra/asx/DivineTruthSAF.asx?attredirects=0&d=1"
            Label2.Text = "DIVINE TRUTH : : SOUTH AFRICA"
        End If
        If ListBoxSOUTHAFRICA.SelectedItem = "SABC" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://sites.google.com/site/evvano/extra/asx/SABCSAF.asx?attredirects=0&d=1"
            Label2.Text = "SABC : : SOUTH AFRICA"
        End If
        If ListBoxSOUTHAFRICA.SelectedItem = "SPIRIT WORD" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://sites.google.com/site/evvano/extra/asx/SpiritWordSAF.asx?attredirects=0&d=1"
            Label2.Text = "SPIRIT WORD : : SOUTH AFRICA"
        End If

    End Sub

    ''' <summary>
    ''' Handles double-clicks on the Sri Lanka list with five channels, using the same clear, raise,
    ''' load and caption sequence as the other handlers.
    ''' </summary>
    Private Sub ListBoxSRILANKA_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles ListBoxSRILANKA.DoubleClick
        If ListBoxSRILANKA.SelectedItem = "DAMLAK" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://sites.google.com/site/evvano/extra/asx/DamlakSRILANKA.asx?attredirects=0&d=1"
            Label2.Text = "DAMLAK : : SRI LANKA"
        End If
        If ListBoxSRILANKA.SelectedItem = "ONE TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://sites.google.com/site/evvano/extra/asx/OneTVSRILANKA.asx?attredirects=0&d=1"
            Label2.Text = "ONE TV : : SRI LANKA"
        End If
        If ListBoxSRILANKA.SelectedItem = "RUPAVAHINI" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://sites.google.com/site/evvano/extra/asx/RupavahiniSRILANKA.asx?attredirects=0&d=1"
            Label2.Text = "RUPAVAHINI : : SRI LANKA"
        End If
        ' The two TAMILAN TV entries differ only in their trailing number. Because each is
        ' compared as a whole string, selecting "TAMILAN TV 1300" never triggers the 2030 block
        ' below, and each needs its own playlist address.
        If ListBoxSRILANKA.SelectedItem = "TAMILAN TV 1300" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://sites.google.com/site/evvano/extra/asx/TamilanTV1300SRILANKA.asx?attredirects=0&d=1"
            Label2.Text = "TAMILAN TV 1300 : : SRI LANKA"
        End If

        If ListBoxSRILANKA.SelectedItem = "TAMILAN TV 2030" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://sites.google.com/site/evvano/extra/asx/TamilanTV2030SRILANKA.asx?attredirects=0&d=1"
            Label2.Text = "TAMILAN TV 2030 : : SRI LANKA"
        End If
    End Sub

    ''' <summary>
    ''' Handles double-clicks on the Suriname list, which has a single channel. Double-clicking any
    ''' other item, or double-clicking when nothing is selected, does nothing.
    ''' </summary>
    Private Sub ListBoxSURINAME_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles ListBoxSURINAME.DoubleClick
        If ListBoxSURINAME.SelectedItem = "ATV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://sites.google.com/site/evvano/extra/asx/ATVSURINAME.asx?attredirects=0&d=1"
            Label2.Text = "ATV : : SURINAME"
        End If

    End Sub

    ''' <summary>
    ''' Handles double-clicks on the Sweden list with two channels. Only an exact match on "DOROTEA
    ''' TV" or "KANAL 10" changes the player.
    ''' </summary>
    Private Sub ListBoxSWEDEN_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles ListBoxSWEDEN.DoubleClick
        If ListBoxSWEDEN.SelectedItem = "DOROTEA TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://sites.google.com/site/evvano/extra/asx/DoroteaTVSWE.asx?attredirects=0&d=1"
            Label2.Text = "DOROTEA TV : : SWEDEN"
        End If
        If ListBoxSWEDEN.SelectedItem = "KANAL 10" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://sites.google.com/site/evvano/extra/asx/Kanal10SWE.asx?attredirects=0&d=1"
            Label2.Text = "KANAL 10 : : SWEDEN"
        End If
    End Sub

    ''' <summary>
    ''' Handles double-clicks on the Switzerland list with three channels. As elsewhere, a later
    ''' matching block cannot run once an earlier one matched, because the names differ.
    ''' </summary>
    Private Sub ListBoxSWITZERLAND_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles ListBoxSWITZERLAND.DoubleClick
        If ListBoxSWITZERLAND.SelectedItem = "H1TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://sites.google.com/site/evvano/extra/asx/H1TVSUI.asx?attredirects=0&d=1"
            Label2.Text = "H1TV : : SWITZERLAND"
        End If
        If ListBoxSWITZERLAND.SelectedItem = "TELE TICINO" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://sites.google.com/site/evvano/extra/asx/TeleTicinoSUI.asx?attredirects=0&d=1"
            Label2.Text = "TELE TICINO : : SWITZERLAND"
        End If
        ' Last Swiss block. Its missing blank line before the URL assignment changes nothing; the
        ' steps run in the same order as every other block.
        If ListBoxSWITZERLAND.SelectedItem = "WEB TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://sites.google.com/site/evvano/extra/asx/WebTVSUI.asx?attredirects=0&d=1"
            Label2.Text = "WEB TV : : SWITZERLAND"
        End If
    End Sub

    ''' <summary>
    ''' Handles double-clicks on the Syria list with two channels, each loading its own playlist and
    ''' caption.
    ''' </summary>
    Private Sub ListBoxSYRIA_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles ListBoxSYRIA.DoubleClick
        If ListBoxSYRIA.SelectedItem = "ORIENT TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://sites.google.com/site/evvano/extra/asx/OrientTVSYRIA.asx?attredirects=0&d=1"
            Label2.Text = "ORIENT TV : : SYRIA"
        End If
        If ListBoxSYRIA.SelectedItem = "SYRIA TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://sites.google.com/site/evvano/extra/asx/SyriaTVSYRIA.asx?attredirects=0&d=1"
            Label2.Text = "SYRIA TV : : SYRIA"
        End If
    End Sub

    ''' <summary>
    ''' Handles double-clicks on the Taiwan list with two channels. The country part of the caption
    ''' is fixed text in each block rather than read from the list, so renaming a list item also
    ''' requires updating both the compared string and the caption.
    ''' </summary>
    Private Sub ListBoxTAIWAN_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles ListBoxTAIWAN.DoubleClick
        If ListBoxTAIWAN.SelectedItem = "GOOD TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://sites.google.com/site/evvano/extra/asx/GoodTVTAIWAN.asx?attredirects=0&d=1"
            Label2.Text = "GOOD TV : : TAIWAN"
        End If
        If ListBoxTAIWAN.SelectedItem = "HZTV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://sites.google.com/site/evvano/extra/asx/HZTVTAIWAN.asx?attredirects=0&d=1"
            Label2.Text = "HZTV : : TAIWAN"
        End If
    End Sub

End Class
