' Turns a double-click on a per-country channel list into playback of that channel's stream in the
' Windows Media Player control wmp. Each handler compares the list's selected item with fixed
' channel names. On a match it clears the Flash1 movie, raises the player, four buttons, the label
' and the text box to the front, points wmp at a channel-specific .asx playlist URL and writes
' "CHANNEL : : COUNTRY" into Label2. The handlers share only these form controls, so they can fire
' in any order, and each successful double-click overwrites what the previous one set.
Imports WMPLib

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when the Ukraine list is double-clicked. The If blocks are independent rather than
    ''' ElseIf, but every literal is different, so at most one block matches a given selection and
    ''' at most one stream is started per click. SelectedItem is an Object, so each = is a
    ''' late-bound comparison against the string. When nothing is selected no block matches and the
    ''' form is left as it was.
    ''' </summary>
    Private Sub ListBoxUKRAINE_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxUKRAINE.DoubleClick
        ' The literal must equal the list item's text exactly; an item whose text differs, even
        ' only in spacing, is ignored by the double-click.
        If ListBoxUKRAINE.SelectedItem = "1 AUTO" Then
            ' Chr(34) is a one-character string holding a double quote; assigning it replaces
            ' whatever movie Flash1 was last given, and every branch does this before switching to
            ' the player.
            Flash1.Movie = Chr(34)
            ' Each BringToFront puts that control on top of its container's z-order, so the call
            ' order matters. When these controls share a parent, wmp is raised first and the five
            ' controls raised after it end up above it where they overlap, with Button6 topmost.
            ' Raising wmp last would cover them.
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            ' Assigning URL makes the player open this .asx playlist in place of any stream
            ' already loaded; whether playback starts at once follows the player's autoStart
            ' setting. The query string is the same on every URL in this file, so only the file
            ' name differs between branches.
            wmp.URL = "http://channels.example/extra/asx/1AutoUKRAINE.asx?attredirects=0&d=1"
            ' Label2 always reads "CHANNEL : : COUNTRY", built from the item text and the country
            ' of the list; for example, double-clicking "FBC" sets wmp.URL to .../FBCUKRAINE.asx
            ' and Label2 to "FBC : : UKRAINE".
            Label2.Text = "1 AUTO : : UKRAINE"
        End If
        If ListBoxUKRAINE.SelectedItem = "FBC" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/asx/FBCUKRAINE.asx?attredirects=0&d=1"
            Label2.Text = "FBC : : UKRAINE"
        End If
        If ListBoxUKRAINE.SelectedItem = "GAMMA TV" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/asx/GammaTVUKRAINE.asx?attredirects=0&d=1"
            Label2.Text = "GAMMA TV : : UKRAINE"
        End If
        If ListBoxUKRAINE.SelectedItem = "GLAS TV" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/asx/GlasTVUKRAINE.asx?attredirects=0&d=1"
            Label2.Text = "GLAS TV : : UKRAINE"
        End If
        If ListBoxUKRAINE.SelectedItem = "OTV MUSIC" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/asx/OTVMusicUKRAINE.asx?attredirects=0&d=1"
            Label2.Text = "OTV MUSIC : : UKRAINE"
        End If
        If ListBoxUKRAINE.SelectedItem = "STAR TV" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/asx/StarTVUKRAINE.asx?attredirects=0&d=1"
            Label2.Text = "STAR TV : : UKRAINE"
        End If
        If ListBoxUKRAINE.SelectedItem = "STB" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/asx/STBUKRAINE.asx?attredirects=0&d=1"
            Label2.Text = "STB : : UKRAINE"
        End If
        If ListBoxUKRAINE.SelectedItem = "UBC" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/asx/UBCUKRAINE.asx?attredirects=0&d=1"
            Label2.Text = "UBC : : UKRAINE"
        End If

    End Sub

    ''' <summary>
    ''' The Uruguay list has a single channel, so any other selection, or none, leaves the player,
    ''' Flash1 and Label2 untouched.
    ''' </summary>
    Private Sub ListBoxURUGUAY_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxURUGUAY.DoubleClick
        If ListBoxURUGUAY.SelectedItem = "CANAL 24 CIUDAD" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/asx/Canal24CiudadURU.asx?attredirects=0&d=1"
            Label2.Text = "CANAL 24 CIUDAD : : URUGUAY"
        End If

    End Sub

    ''' <summary>
    ''' Same steps as the Ukraine handler for three Uzbekistan channels. The playlist file names end
    ''' in UZB while the label spells out UZBEKISTAN, so the URL and the label have to be edited
    ''' separately when a channel changes.
    ''' </summary>
    Private Sub ListBoxUZBEKISTAN_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxUZBEKISTAN.DoubleClick
        If ListBoxUZBEKISTAN.SelectedItem = "KANAL MANAVIYAT" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/asx/KanalManaviyatUZB.asx?attredirects=0&d=1"
            Label2.Text = "KANAL MANAVIYAT : : UZBEKISTAN"
        End If
        If ListBoxUZBEKISTAN.SelectedItem = "TV UZBEKISTAN" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/asx/TVUzbekistanUZB.asx?attredirects=0&d=1"
            Label2.Text = "TV UZBEKISTAN : : UZBEKISTAN"
        End If
        If ListBoxUZBEKISTAN.SelectedItem = "TV YOSHLAR" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/asx/TVYoshlarUZB.asx?attredirects=0&d=1"
            Label2.Text = "TV YOSHLAR : : UZBEKISTAN"
        End If

    End Sub

    ''' <summary>
    ''' Two Vatican channels. The playlist names here end in mixed-case "Vatican", unlike the
    ''' upper-case suffixes of the other lists in this file, so a new entry must copy the existing
    ''' file naming rather than derive it from the label.
    ''' </summary>
    Private Sub ListBoxVATICAN_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxVATICAN.DoubleClick
        If ListBoxVATICAN.SelectedItem = "SAT 2000" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/asx/SAT2000Vatican.asx?attredirects=0&d=1"
            Label2.Text = "SAT 2000 : : VATICAN"
        End If
        If ListBoxVATICAN.SelectedItem = "VATICAN TV" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/asx/VaticanTVVatican.asx?attredirects=0&d=1"
            Label2.Text = "VATICAN TV : : VATICAN"
        End If

    End Sub

    ''' <summary>
    ''' Seven Venezuela channels, handled like the others. Each branch repeats the full sequence, so
    ''' a change to the control layout has to be made in every branch of every handler in this file.
    ''' Such a change could be another control that must stay above the player.
    ''' </summary>
    Private Sub ListBoxVENEZUELA_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxVENEZUELA.DoubleClick
        If ListBoxVENEZUELA.SelectedItem = "GLOBOVISION" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/asx/GlobovisionVENEZUELA.asx?attredirects=0&d=1"
            Label2.Text = "GLOBOVISION : : VENEZUELA"
        End If
        If ListBoxVENEZUELA.SelectedItem = "OASIS TV" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/asx/OasisTVVENEZUELA.asx?attredirects=0&d=1"
            Label2.Text = "OASIS TV : : VENEZUELA"
        End If
        If ListBoxVENEZUELA.SelectedItem = "PROMAR TV" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/asx/PromarTVVENEZUELA.asx?attredirects=0&d=1"
            Label2.Text = "PROMAR TV : : VENEZUELA"
        End If
        If ListBoxVENEZUELA.SelectedItem = "URBE TV" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/asx/UrbeTVVENEZUELA.asx?attredirects=0&d=1"
            Label2.Text = "URBE TV : : VENEZUELA"
        End If
        ' The playlist file name is not a plain copy of the label: "VENEZOLANA DE TV" maps to
        ' VenezolanadeTVVENEZUELA.asx. Neither string can be generated from the other.
        If ListBoxVENEZUELA.SelectedItem = "VENEZOLANA DE TV" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/asx/VenezolanadeTVVENEZUELA.asx?attredirects=0&d=1"
            Label2.Text = "VENEZOLANA DE TV : : VENEZUELA"
        End If
        If ListBoxVENEZUELA.SelectedItem = "VIVE TV" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/asx/VIVETVVENEZUELA.asx?attredirects=0&d=1"
            Label2.Text = "VIVE TV : : VENEZUELA"
        End If
        If ListBoxVENEZUELA.SelectedItem = "WHITEZOOM" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/asx/WhitezoomVENEZUELA.asx?attredirects=0&d=1"
            Label2.Text = "WHITEZOOM : : VENEZUELA"
        End If

    End Sub

    ''' <summary>
    ''' Eight Vietnam channels. As in every handler here, a double-click changes nothing when the
    ''' selected item is not one of the listed names.
    ''' </summary>
    Private Sub ListBoxVIETNAM_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxVIETNAM.DoubleClick
        If ListBoxVIETNAM.SelectedItem = "24 TV ONLINE" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/asx/24TVOnlineVIETNAM.asx?attredirects=0&d=1"
            Label2.Text = "24 TV ONLINE : : VIETNAM"
        End If
        If ListBoxVIETNAM.SelectedItem = "HGTV" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/asx/HGTVVIETNAM.asx?attredirects=0&d=1"
            Label2.Text = "HGTV : : VIETNAM"
        End If
        If ListBoxVIETNAM.SelectedItem = "HTV 1" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/asx/HTV1VIETNAM.asx?attredirects=0&d=1"
            Label2.Text = "HTV 1 : : VIETNAM"
        End If
        ' Double-clicking "HTV 2" matches only this block: wmp.URL becomes .../HTV2VIETNAM.asx and
        ' Label2 reads "HTV 2 : : VIETNAM".
        If ListBoxVIETNAM.SelectedItem = "HTV 2" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/asx/HTV2VIETNAM.asx?attredirects=0&d=1"
            Label2.Text = "HTV 2 : : VIETNAM"
        End If
        If ListBoxVIETNAM.SelectedItem = "INFO TV" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            ' %28 and %29 are percent-encoded parentheses in the playlist file name and stay
            ' encoded in the URL. The label shows only "INFO TV", without the extra text from the
            ' file name.
            wmp.URL = "http://channels.example/extra/asx/InfoTV%28iTV%29VIETNAM.asx?attredirects=0&d=1"
            Label2.Text = "INFO TV : : VIETNAM"
        End If
        If ListBoxVIETNAM.SelectedItem = "LONG AN TV" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            ' Here too the file name carries extra text (-LA34) that the label leaves out.
            wmp.URL = "http://channels.example/extra/asx/LongAnTV-LA34VIETNAM.asx?attredirects=0&d=1"
            Label2.Text = "LONG AN TV : : VIETNAM"
        End If
        If ListBoxVIETNAM.SelectedItem = "VBS" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/asx/VBSVIETNAM.asx?attredirects=0&d=1"
            Label2.Text = "VBS : : VIETNAM"
        End If
        If ListBoxVIETNAM.SelectedItem = "VCTV OMC" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/asx/VCTVOMCVIETNAM.asx?attredirects=0&d=1"
            Label2.Text = "VCTV OMC : : VIETNAM"
        End If

    End Sub

    ''' <summary>
    ''' Single-channel Yemen list with the same steps as the others; only "ADEN TV" starts a stream.
    ''' </summary>
    Private Sub ListBoxYEMEN_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxYEMEN.DoubleClick
        If ListBoxYEMEN.SelectedItem = "ADEN TV" Then
            Flash1.Movie = Chr(34)
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://channels.example/extra/asx/AdenTVYEMEN.asx?attredirects=0&d=1"
            Label2.Text = "ADEN TV : : YEMEN"
        End If

    End Sub

End Class
