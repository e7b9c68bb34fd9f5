' Lets the user double-click a channel name in a country list to play that channel's stream in the
' embedded Windows Media Player control, using the WMPLib types imported here. Each handler
' compares the selected text with a fixed set of names and runs the block for the one that
' matches. That block empties the Flash control, brings the player and its surrounding controls to
' the top of the z-order, points the player at an .asx address, and shows the channel and country
' in Label2.
Imports WMPLib

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The Ifs are separate rather than ElseIf, so all fourteen comparisons run on every
    ''' double-click. The names are distinct, so at most one block takes effect. For example, "SONY
    ''' TV" fails the first seven tests, matches the eighth, and fails the last six.
    ''' </summary>
    Private Sub ListBoxINDIA_DoubleClick(sender As System.Object, e As System.EventArgs) Handles ListBoxINDIA.DoubleClick
        ' SelectedItem is an Object compared with a String, so the match is done by late binding
        ' on the item's text. An item that matches none of the names, or an empty selection,
        ' leaves the player, the Flash control and the label unchanged.
        If ListBoxINDIA.SelectedItem = "ANGEL TV" Then
            ' The literal """" is a one-character string holding a quotation mark. It replaces
            ' whatever movie Flash1 had before the player is shown.
            Flash1.Movie = """"
            ' Order matters here because each BringToFront puts its control above all earlier
            ' ones. The player comes first, and the buttons, label and text box follow so they end
            ' up drawn over it, with Button6 on top.
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            ' Assigning URL is what makes the player open the .asx playlist. This happens after
            ' the controls are raised, so the player is already visible when loading begins.
            wmp.URL = "http://media.example/extra/asx/AngelTVINDIA.asx?attredirects=0&d=1"
            ' The caption follows the pattern "CHANNEL : : COUNTRY". The channel part repeats the
            ' list text exactly, so it matches the item that was double-clicked.
            Label2.Text = "ANGEL TV : : INDIA"
        End If
        ' Each remaining block repeats the same steps and changes only the stream address and the
        ' caption. A new channel needs both its list text and this comparison string to be the
        ' same exact text.
        If ListBoxINDIA.SelectedItem = "IBN LOKMAT" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://media.example/extra/asx/IBNLokmatINDIA.asx?attredirects=0&d=1"
            Label2.Text = "IBN LOKMAT : : INDIA"
        End If
        If ListBoxINDIA.SelectedItem = "INDIA TV NEWS" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://media.example/extra/asx/IndiaTVNewsINDIA.asx?attredirects=0&d=1"
            Label2.Text = "INDIA TV NEWS : : INDIA"
        End If
        If ListBoxINDIA.SelectedItem = "LIVE INDIA" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://media.example/extra/asx/LiveIndiaINDIA.asx?attredirects=0&d=1"
            Label2.Text = "LIVE INDIA : : INDIA"
        End If
        If ListBoxINDIA.SelectedItem = "RAINBOW TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://media.example/extra/asx/RainbowTVINDIA.asx?attredirects=0&d=1"
            Label2.Text = "RAINBOW TV : : INDIA"
        End If
        If ListBoxINDIA.SelectedItem = "SATHIYAVEDHAM TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://media.example/extra/asx/SathiyavedhamTVINDIA.asx?attredirects=0&d=1"
            Label2.Text = "SATHIYAVEDHAM TV : : INDIA"
        End If
        If ListBoxINDIA.SelectedItem = "SIFY MAX" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://media.example/extra/asx/SifyMaxINDIA.asx?attredirects=0&d=1"
            Label2.Text = "SIFY MAX : : INDIA"
        End If
        If ListBoxINDIA.SelectedItem = "SONY TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://media.example/extra/asx/SonyTVINDIA.asx?attredirects=0&d=1"
            Label2.Text = "SONY TV : : INDIA"
        End If
        If ListBoxINDIA.SelectedItem = "STAR ANANDA" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://media.example/extra/asx/StarAnandaINDIA.asx?attredirects=0&d=1"
            Label2.Text = "STAR ANANDA : : INDIA"
        End If
        ' This block and the one above differ only in their address and caption. Their file names
        ' differ in the word before "INDIA", so copying one block to make another needs that word
        ' changed in both places.
        If ListBoxINDIA.SelectedItem = "STAR MAJHA" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://media.example/extra/asx/StarMajhaINDIA.asx?attredirects=0&d=1"
            Label2.Text = "STAR MAJHA : : INDIA"
        End If
        If ListBoxINDIA.SelectedItem = "STAR NEWS" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://media.example/extra/asx/StarNewsINDIA.asx?attredirects=0&d=1"
            Label2.Text = "STAR NEWS : : INDIA"
        End If
        If ListBoxINDIA.SelectedItem = "TV INDIA LIVE" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://media.example/extra/asx/TVIndiaLiveINDIA.asx?attredirects=0&d=1"
            Label2.Text = "TV INDIA LIVE : : INDIA"
        End If
        If ListBoxINDIA.SelectedItem = "VENUS TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://media.example/extra/asx/VenusTVINDIA.asx?attredirects=0&d=1"
            Label2.Text = "VENUS TV : : INDIA"
        End If
        If ListBoxINDIA.SelectedItem = "ZOOM TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://media.example/extra/asx/ZoomTVINDIA.asx?attredirects=0&d=1"
            Label2.Text = "ZOOM TV : : INDIA"
        End If
    End Sub
    ''' <summary>
    ''' Works the same way as the India handler, but reads from its own list box and has only two
    ''' names. A double-click here therefore never touches the India selection.
    ''' </summary>
    Private Sub ListBoxINDONESIA_DoubleClick(sender As System.Object, e As System.EventArgs) Handles ListBoxINDONESIA.DoubleClick

        ' A successful match replaces the current stream and caption, even one started from the
        ' India list, because both handlers share the same player and label.
        If ListBoxINDONESIA.SelectedItem = "BALI TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://media.example/extra/asx/BaliTVIndonesia.asx?attredirects=0&d=1"
            Label2.Text = "BALI TV : : INDONESIA"
        End If
        If ListBoxINDONESIA.SelectedItem = "TRI TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            ' The address uses "Indonesia" where the India list uses "INDIA", so the file names do
            ' not follow a single casing rule and each must be copied exactly.
            wmp.URL = "http://media.example/extra/asx/TRITVIndonesia.asx?attredirects=0&d=1"
            ' The caption uses the same "CHANNEL : : COUNTRY" layout as the India list, so Label2
            ' looks the same whichever list was used.
            Label2.Text = "TRI TV : : INDONESIA"
        End If

    End Sub
End Class
