' Handles double-clicks on four per-country channel list boxes and switches the form's shared
' player controls to the chosen channel. Each handler compares the selected list item with fixed
' channel names; on a match it replaces the Movie value of Flash1, raises wmp and its companion
' controls in the z-order, points wmp at that channel's ASX playlist URL and writes "CHANNEL : :
' COUNTRY" into Label2. All handlers write the same Flash1, wmp and Label2, so the last
' double-click anywhere decides what plays and what the caption shows. Every branch in every
' handler runs the same steps in the same order, differing only in URL and caption.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each If is checked in turn rather than chained with ElseIf, but the literal names all
    ''' differ, so at most one branch runs per double-click; an item that matches none of them
    ''' leaves the player, Flash1 and Label2 untouched.
    ''' </summary>
    Private Sub ListBoxEGYPT_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBoxEGYPT.DoubleClick

        ' The test is whole-value equality, so "NILE NEWS" further down never matches "NILE NEWS
        ' RECORDED"; a list entry spelled differently from these literals plays nothing.
        If ListBoxEGYPT.SelectedItem = "AL HAYAT" Then
            ' Flash1's Movie is overwritten with a one-character string holding a quote mark
            ' before the player takes over, the same as in every other branch.
            Flash1.Movie = """"
            ' BringToFront moves a control to the top of the z-order, so later calls land above
            ' earlier ones; raising wmp first leaves Button4, Button16, Label2, TextBox1 and
            ' Button6 stacked over the player, with Button6 on top. Raising wmp last would hide
            ' them behind it.
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            ' Assigning URL makes the player load this playlist in place of whatever it had; the
            ' query string is part of the literal and is sent as written.
            wmp.URL = "https://channels.example/extra/asx/AlHayatEgypt.asx?attredirects=0&d=1"
            ' The caption is built by hand as channel name, " : : ", country, e.g. "AL HAYAT"
            ' gives "AL HAYAT : : EGYPT", so a renamed list item needs both its If test and this
            ' text updated.
            Label2.Text = "AL HAYAT : : EGYPT"
        End If
        If ListBoxEGYPT.SelectedItem = "AL RESALAH" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/AlResalahEgypt.asx?attredirects=0&d=1"
            Label2.Text = "AL RESALAH : : EGYPT"
        End If
        If ListBoxEGYPT.SelectedItem = "ERTU TV 1" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/ERTUTV1Egypt.asx?attredirects=0&d=1"
            Label2.Text = "ERTU TV 1 : : EGYPT"
        End If
        If ListBoxEGYPT.SelectedItem = "ERTU TV 2" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/ERTUTV2Egypt.asx?attredirects=0&d=1"
            Label2.Text = "ERTU TV 2 : : EGYPT"
        End If
        If ListBoxEGYPT.SelectedItem = "ERTU TV SATELLITE" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/ERTUTVSatelliteEgypt.asx?attredirects=0&d=1"
            Label2.Text = "ERTU TV SATELLITE : : EGYPT"
        End If
        If ListBoxEGYPT.SelectedItem = "NILE NEWS" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/NileNewsEgypt.asx?attredirects=0&d=1"
            Label2.Text = "NILE NEWS : : EGYPT"
        End If
        ' This entry shares the "NILE NEWS" prefix with the branch above but has its own playlist,
        ' NileNewsRecordedEgypt.asx, and its own caption.
        If ListBoxEGYPT.SelectedItem = "NILE NEWS RECORDED" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/NileNewsRecordedEgypt.asx?attredirects=0&d=1"
            Label2.Text = "NILE NEWS RECORDED : : EGYPT"
        End If
        If ListBoxEGYPT.SelectedItem = "NILE TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/NileTVEgypt.asx?attredirects=0&d=1"
            Label2.Text = "NILE TV : : EGYPT"
        End If
        ' "NILE TV" and "NILE TV INTERNATIONAL" are likewise told apart only by full equality,
        ' each with a separate playlist.
        If ListBoxEGYPT.SelectedItem = "NILE TV INTERNATIONAL" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/NileTVInternationalEgypt.asx?attredirects=0&d=1"
            Label2.Text = "NILE TV INTERNATIONAL : : EGYPT"
        End If
        ' The three SAT 7 branches follow the same steps; only the playlist file and the caption
        ' suffix change.
        If ListBoxEGYPT.SelectedItem = "SAT 7" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/Sat7Egypt.asx?attredirects=0&d=1"
            Label2.Text = "SAT 7 : : EGYPT"
        End If
        If ListBoxEGYPT.SelectedItem = "SAT 7 KIDS" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/Sat7KidsEgypt.asx?attredirects=0&d=1"
            Label2.Text = "SAT 7 KIDS : : EGYPT"
        End If
        If ListBoxEGYPT.SelectedItem = "SAT 7 PARS" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/Sat7ParsEgypt.asx?attredirects=0&d=1"
            Label2.Text = "SAT 7 PARS : : EGYPT"
        End If
    End Sub

    ''' <summary>
    ''' Same steps as the Egypt handler, for the El Salvador list; captions end in "EL SALVADOR" and
    ''' playlist names end in "ElSalvador".
    ''' </summary>
    Private Sub ListBoxELSALVADOR_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBoxELSALVADOR.DoubleClick
        ' No branch in this handler tests for an empty or missing selection; a double-click with
        ' nothing selected matches none of the three names and changes nothing.
        If ListBoxELSALVADOR.SelectedItem = "AGAPE TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/AgapeTVElSalvador.asx?attredirects=0&d=1"
            Label2.Text = "AGAPE TV : : EL SALVADOR"
        End If
        If ListBoxELSALVADOR.SelectedItem = "CANAL 21" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/Canal21ElSalvador.asx?attredirects=0&d=1"
            Label2.Text = "CANAL 21 : : EL SALVADOR"
        End If
        If ListBoxELSALVADOR.SelectedItem = "EL CAMINO" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/ElCaminoElSalvador.asx?attredirects=0&d=1"
            Label2.Text = "EL CAMINO : : EL SALVADOR"
        End If
    End Sub

    ''' <summary>
    ''' Same steps for the Estonia list; here the playlist names end in "EST" rather than the full
    ''' country name, so the URLs cannot be derived from the caption and are kept as literals.
    ''' </summary>
    Private Sub ListBoxESTONIA_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBoxESTONIA.DoubleClick
        If ListBoxESTONIA.SelectedItem = "ETV 2" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            ' "ETV 2" maps to ETV2EST.asx and the caption "ETV 2 : : ESTONIA".
            wmp.URL = "https://channels.example/extra/asx/ETV2EST.asx?attredirects=0&d=1"
            Label2.Text = "ETV 2 : : ESTONIA"
        End If
        If ListBoxESTONIA.SelectedItem = "LIFE TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/LifeTVEST.asx?attredirects=0&d=1"
            Label2.Text = "LIFE TV : : ESTONIA"
        End If
    End Sub

    ''' <summary>
    ''' Same steps for the Finland list, whose two entries both end their playlist names in
    ''' "Finland".
    ''' </summary>
    Private Sub ListBoxFINLAND_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBoxFINLAND.DoubleClick
        If ListBoxFINLAND.SelectedItem = "THE VOICE" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/TheVoiceFinland.asx?attredirects=0&d=1"
            Label2.Text = "THE VOICE : : FINLAND"
        End If
        ' The item text "TV7" has no space, unlike "SAT 7" above, so the list entry must be
        ' spelled exactly that way for this branch to run.
        If ListBoxFINLAND.SelectedItem = "TV7" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/TV7Finland.asx?attredirects=0&d=1"
            Label2.Text = "TV7 : : FINLAND"
        End If
    End Sub

End Class
