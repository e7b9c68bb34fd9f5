' Handles a double-click in the channel list box by comparing the chosen item's text with a fixed
' set of names and, on a match, switching the form over to the media player. Every matching block
' does the same steps in the same order. It clears the Flash control's movie, lifts the player and
' five overlay controls to the top of the z-order, points the player at that entry's ASX playlist
' address, and sets the caption label. All of these are form controls, so the handler leaves them
' in whatever state the last matched entry set until other code changes them.
Imports System.Timers
Imports WMPLib
Imports System.Drawing.Drawing2D
Imports Microsoft.Win32

Imports System.Runtime.CompilerServices

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every double-click, whether or not the click landed on an item, and depends only on
    ''' SelectedItem at that moment. The blocks are separate Ifs rather than ElseIf, so every test
    ''' is evaluated each time. Because all the literals are distinct, at most one block runs per
    ''' double-click.
    ''' </summary>
    Private Sub ListBoxIRAN_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxIRAN.DoubleClick
        '                                                                               IRAN CHANEL TV
        If ListBoxIRAN.SelectedItem = "AHL E BAIT" Then
            ' Chr(34) is the double-quote character, so the movie is set to that one-character
            ' string instead of a movie path. This happens before the player is brought forward.
            Flash1.Movie = Chr(34)   '************************** IRAN
            ' BringToFront moves a control to the top of its container's z-order, so later calls
            ' end up above earlier ones. Here the player is raised first and the five overlay
            ' controls after it. That leaves Button6 topmost, then TextBox1, Label2, Button16,
            ' Button4, with the player directly beneath them, so those controls stay visible where
            ' they overlap the video.
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            ' Button6 is raised last and so ends on top of everything raised before it. Moving the
            ' player's BringToFront after this line would put it over all five controls wherever
            ' they overlap.
            Button6.BringToFront()
            ' Assigning URL makes the player open that address and replaces whatever it was
            ' playing. Each address names an ASX file, which is a Windows Media playlist rather
            ' than the media itself, so the player reads the playlist to find the stream. Every
            ' address in this handler carries the same query string.
            wmp.URL = "http://tvlists.example/extra/asx/AhlEBaitIRAN.asx?attredirects=0&d=1"

            ' The caption is the list text with " : : IRAN" appended, so choosing the first entry
            ' shows its own name followed by that suffix. The list text and this literal must be
            ' kept in step by hand.
            Label2.Text = "AHL E BAIT : : IRAN"


        End If
        ' Same steps as the previous block. Nothing carries over between blocks except the state
        ' left on the shared controls, and only one block can match per double-click.
        If ListBoxIRAN.SelectedItem = "ALALAM" Then
            Flash1.Movie = Chr(34)   '************************** IRAN
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tvlists.example/extra/asx/AlalamIRAN.asx?attredirects=0&d=1"

            Label2.Text = "ALALAM : : IRAN"


        End If
        ' Only three things differ from block to block: the list text in the test, the playlist
        ' file name, and the caption. A change to the overlay controls or to the Flash reset has
        ' to be repeated in every block.
        If ListBoxIRAN.SelectedItem = "ALHEKMAH TV" Then
            Flash1.Movie = Chr(34)   '************************** IRAN
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tvlists.example/extra/asx/AlhekmahTVIRAN.asx?attredirects=0&d=1"

            Label2.Text = "ALHEKMAH TV : : IRAN"


        End If
        If ListBoxIRAN.SelectedItem = "AL KAWHTAR" Then
            Flash1.Movie = Chr(34)   '************************** IRAN
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tvlists.example/extra/asx/AlKawhtarIRAN.asx?attredirects=0&d=1"

            Label2.Text = "AL KAWHTAR : : IRAN"


        End If
        If ListBoxIRAN.SelectedItem = "AMOUZESH" Then
            Flash1.Movie = Chr(34)   '************************** IRAN
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tvlists.example/extra/asx/AmouzeshIRAN.asx?attredirects=0&d=1"

            Label2.Text = "AMOUZESH : : IRAN"


        End If
        If ListBoxIRAN.SelectedItem = "ANDISHEH SATELLITE TV" Then
            Flash1.Movie = Chr(34)   '************************** IRAN
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tvlists.example/extra/asx/AndishehSatelliteTVIRAN.asx?attredirects=0&d=1"

            Label2.Text = "ANDISHEH SATELLITE TV : : IRAN"


        End If
        ' The playlist file name is the entry's words run together in mixed case, with the suffix
        ' IRAN before the .asx extension. Anyone adding an entry should follow the same pattern.
        If ListBoxIRAN.SelectedItem = "ARDEBIL TV" Then
            Flash1.Movie = Chr(34)   '************************** IRAN
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tvlists.example/extra/asx/ArdebilTVIRAN.asx?attredirects=0&d=1"

            Label2.Text = "ARDEBIL TV : : IRAN"


        End If
        If ListBoxIRAN.SelectedItem = "BBC PERSIAN" Then
            Flash1.Movie = Chr(34)   '************************** IRAN
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tvlists.example/extra/asx/BBCPersianIRAN.asx?attredirects=0&d=1"

            Label2.Text = "BBC PERSIAN : : IRAN"


        End If
        ' The test compares whole strings, so an entry whose text only contains this one does not
        ' trigger this block.
        If ListBoxIRAN.SelectedItem = "CHANNEL 1" Then
            Flash1.Movie = Chr(34)   '************************** IRAN
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tvlists.example/extra/asx/Channel1IRAN.asx?attredirects=0&d=1"

            Label2.Text = "CHANNEL 1 : : IRAN"


        End If
        If ListBoxIRAN.SelectedItem = "E2 CHANNEL" Then
            Flash1.Movie = Chr(34)   '************************** IRAN
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tvlists.example/extra/asx/E2ChannelIRAN.asx?attredirects=0&d=1"

            Label2.Text = "E2 CHANNEL : : IRAN"


        End If
        ' The list text uses a hyphen, but the playlist file name wraps the second part in
        ' parentheses. Those parentheses appear percent-encoded as %28 and %29 in the address.
        If ListBoxIRAN.SelectedItem = "IRAN NTV - SIMAY AZADI" Then
            Flash1.Movie = Chr(34)   '************************** IRAN
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            ' The percent-encoding stays in the string as written, and the player receives the
            ' address exactly as shown.
            wmp.URL = "http://tvlists.example/extra/asx/IranNTV%28SimayAzadi%29IRAN.asx?attredirects=0&d=1"

            Label2.Text = "IRAN NTV - SIMAY AZADI : : IRAN"


        End If
        If ListBoxIRAN.SelectedItem = "IRAN TV" Then
            Flash1.Movie = Chr(34)   '************************** IRAN
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tvlists.example/extra/asx/IranTVIRAN.asx?attredirects=0&d=1"

            Label2.Text = "IRAN TV : : IRAN"


        End If
        ' The five numbered entries that start here differ only in their trailing digit. That
        ' digit appears in the list text, the file name and the caption, so each number gets its
        ' own block and there is no shared lookup.
        If ListBoxIRAN.SelectedItem = "IRIB TV 1" Then
            Flash1.Movie = Chr(34)   '************************** IRAN
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tvlists.example/extra/asx/IribTV1IRAN.asx?attredirects=0&d=1"

            Label2.Text = "IRIB TV 1 : : IRAN"


        End If
        If ListBoxIRAN.SelectedItem = "IRIB TV 2" Then
            Flash1.Movie = Chr(34)   '************************** IRAN
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tvlists.example/extra/asx/IribTV2IRAN.asx?attredirects=0&d=1"

            Label2.Text = "IRIB TV 2 : : IRAN"


        End If
        If ListBoxIRAN.SelectedItem = "IRIB TV 3" Then
            Flash1.Movie = Chr(34)   '************************** IRAN
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tvlists.example/extra/asx/IribTV3IRAN.asx?attredirects=0&d=1"

            Label2.Text = "IRIB TV 3 : : IRAN"


        End If
        If ListBoxIRAN.SelectedItem = "IRIB TV 4" Then
            Flash1.Movie = Chr(34)   '************************** IRAN
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tvlists.example/extra/asx/IribTV4IRAN.asx?attredirects=0&d=1"

            Label2.Text = "IRIB TV 4 : : IRAN"


        End If
        If ListBoxIRAN.SelectedItem = "IRIB TV 5" Then
            Flash1.Movie = Chr(34)   '************************** IRAN
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tvlists.example/extra/asx/IribTV5IRAN.asx?attredirects=0&d=1"

            Label2.Text = "IRIB TV 5 : : IRAN"


        End If
        ' This text and the numbered entries above share a prefix, but the exact-match test keeps
        ' them apart. A list item with extra spaces or a different case would match neither.
        If ListBoxIRAN.SelectedItem = "IRINN" Then
            Flash1.Movie = Chr(34)   '************************** IRAN
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tvlists.example/extra/asx/IrinnIRAN.asx?attredirects=0&d=1"

            Label2.Text = "IRINN : : IRAN"


        End If
        If ListBoxIRAN.SelectedItem = "IRTV" Then
            Flash1.Movie = Chr(34)   '************************** IRAN
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tvlists.example/extra/asx/IRTVIRAN.asx?attredirects=0&d=1"

            Label2.Text = "IRTV : : IRAN"


        End If
        ' Another numbered run, with three blocks that differ only in their digit, built the same
        ' way as the earlier numbered entries.
        If ListBoxIRAN.SelectedItem = "JAMEJAM 1" Then
            Flash1.Movie = Chr(34)   '************************** IRAN
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tvlists.example/extra/asx/Jamejam1IRAN.asx?attredirects=0&d=1"

            Label2.Text = "JAMEJAM 1 : : IRAN"


        End If
        If ListBoxIRAN.SelectedItem = "JAMEJAM 2" Then
            Flash1.Movie = Chr(34)   '************************** IRAN
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tvlists.example/extra/asx/Jamejam2IRAN.asx?attredirects=0&d=1"

            Label2.Text = "JAMEJAM 2 : : IRAN"


        End If
        If ListBoxIRAN.SelectedItem = "JAMEJAM 3" Then
            Flash1.Movie = Chr(34)   '************************** IRAN
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tvlists.example/extra/asx/Jamejam3IRAN.asx?attredirects=0&d=1"

            Label2.Text = "JAMEJAM 3 : : IRAN"


        End If
        If ListBoxIRAN.SelectedItem = "LABBAIK" Then
            Flash1.Movie = Chr(34)   '************************** IRAN
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tvlists.example/extra/asx/LabbaikIRAN.asx?attredirects=0&d=1"

            Label2.Text = "LABBAIK : : IRAN"


        End If
        ' Raising the same five controls again is harmless when a previous block already put them
        ' on top. BringToFront on a control that is already topmost leaves the order unchanged.
        If ListBoxIRAN.SelectedItem = "MARKAZI TV" Then
            Flash1.Movie = Chr(34)   '************************** IRAN
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tvlists.example/extra/asx/MarkaziTVIRAN.asx?attredirects=0&d=1"

            Label2.Text = "MARKAZI TV : : IRAN"


        End If
        If ListBoxIRAN.SelectedItem = "MOHABAT TV" Then
            Flash1.Movie = Chr(34)   '************************** IRAN
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tvlists.example/extra/asx/MohabatTVIRAN.asx?attredirects=0&d=1"

            Label2.Text = "MOHABAT TV : : IRAN"


        End If
        If ListBoxIRAN.SelectedItem = "NEWS TV" Then
            Flash1.Movie = Chr(34)   '************************** IRAN
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tvlists.example/extra/asx/NewsTVIRAN.asx?attredirects=0&d=1"

            Label2.Text = "NEWS TV : : IRAN"


        End If
        ' The list text has no parentheses, but the playlist file name contains a parenthesised
        ' word, percent-encoded as %28 and %29. Match on the list text and use the file name only
        ' in the address.
        If ListBoxIRAN.SelectedItem = "PRESS TV ENGLISH" Then
            Flash1.Movie = Chr(34)   '************************** IRAN
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tvlists.example/extra/asx/PressTV%28English%29IRAN.asx?attredirects=0&d=1"

            Label2.Text = "PRESS TV ENGLISH : : IRAN"


        End If
        If ListBoxIRAN.SelectedItem = "QURAN TV" Then
            Flash1.Movie = Chr(34)   '************************** IRAN
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tvlists.example/extra/asx/QuranTVIRAN.asx?attredirects=0&d=1"

            Label2.Text = "QURAN TV : : IRAN"


        End If
        ' A numbered entry with only one variant present. It still follows the one-block-per-entry
        ' pattern.
        If ListBoxIRAN.SelectedItem = "SAHAR TV 1" Then
            Flash1.Movie = Chr(34)   '************************** IRAN
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tvlists.example/extra/asx/SaharTV1IRAN.asx?attredirects=0&d=1"

            Label2.Text = "SAHAR TV 1 : : IRAN"


        End If
        If ListBoxIRAN.SelectedItem = "SALAAM TV" Then
            Flash1.Movie = Chr(34)   '************************** IRAN
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tvlists.example/extra/asx/SalaamTVIRAN.asx?attredirects=0&d=1"

            Label2.Text = "SALAAM TV : : IRAN"


        End If
        ' The list text already ends in the same word the caption appends, so the caption shows it
        ' twice, with the separator between them.
        If ListBoxIRAN.SelectedItem = "SOS IRAN" Then
            Flash1.Movie = Chr(34)   '************************** IRAN
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tvlists.example/extra/asx/SOSIranIRAN.asx?attredirects=0&d=1"

            Label2.Text = "SOS IRAN : : IRAN"


        End If
        If ListBoxIRAN.SelectedItem = "TBN NEJAT" Then
            Flash1.Movie = Chr(34)   '************************** IRAN
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tvlists.example/extra/asx/TBNNejatIRAN.asx?attredirects=0&d=1"

            Label2.Text = "TBN NEJAT : : IRAN"


        End If
        ' Long entry names work the same way. The whole string must match exactly, and the caption
        ' reuses it unchanged.
        If ListBoxIRAN.SelectedItem = "THE HEALING CHANNEL" Then
            Flash1.Movie = Chr(34)   '************************** IRAN
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tvlists.example/extra/asx/TheHealingChannelIRAN.asx?attredirects=0&d=1"

            Label2.Text = "THE HEALING CHANNEL : : IRAN"


        End If
        ' This is the final block, and the handler has no default branch after it. An item that
        ' matches none of the literals produces no message and leaves the Flash control, the
        ' z-order, the stream and the caption exactly as they were.
        If ListBoxIRAN.SelectedItem = "VOA PERSIA" Then
            Flash1.Movie = Chr(34)   '************************** IRAN
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "http://tvlists.example/extra/asx/VOAPersiaIRAN.asx?attredirects=0&d=1"

            ' Setting the caption is the last step of each block, so when a block runs, the label
            ' already sits above the player before its text changes.
            Label2.Text = "VOA PERSIA : : IRAN"


        End If
    End Sub

End Class
