Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles a double-click on the Japan list by testing the selected item against each channel
    ''' name in turn. The If blocks are separate rather than ElseIf, so every test runs, but since
    ''' the names differ, at most one block fires. When nothing is selected, SelectedItem is
    ''' Nothing, which equals none of the names, so the click does nothing. An item with no block of
    ''' its own also does nothing.
    ''' </summary>
    Private Sub ListBoxJAPAN_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxJAPAN.DoubleClick

        ' SelectedItem is an Object, and comparing it with a string literal only compiles with
        ' Option Strict Off. The comparison is late-bound, and the list item's text must equal
        ' this literal for the block to run.
        If ListBoxJAPAN.SelectedItem = "FNN" Then

            ' Replaces the Flash movie to clear the animation panel before the player is brought
            ' forward. The literal """" is a string holding one double-quote character.
            Flash1.Movie = """"

            ' BringToFront moves a control to the top of its parent's z-order, so the last call
            ' wins. The player goes first and the buttons, caption and text box follow, so they
            ' stay drawn over the video where they overlap. Calling wmp last would hide them
            ' behind it.
            wmp.BringToFront()
            ' Each later BringToFront call lifts its control above all the earlier ones, so after
            ' these six calls the stacking from top down is Button6, TextBox1, Label2, Button16,
            ' Button4, wmp. Raising Button4 right after the player puts it just above the video
            ' and below everything raised later.
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            ' Assigning URL makes the player open this channel's .asx playlist. It is set after
            ' the z-order changes, so the player is already in front when the address is handed
            ' over. Each block points at its own file, and the query string is the same in all of
            ' them.
            wmp.URL = "http://streams.example/extra/asx/FNNJAP.asx?attredirects=0&d=1"
            ' The caption follows the form "CHANNEL : : COUNTRY". The channel part repeats the
            ' list item text and the country part names the list this handler serves, so a renamed
            ' channel needs both this text and the test above changed together.
            Label2.Text = "FNN : : JAPAN"


        End If


        ' This test still runs after a match on "FNN". SelectedItem has not changed, though, so it
        ' is false then. For a selected "JAL TV", the FNN test fails, this one passes and the
        ' eight tests below all fail.
        If ListBoxJAPAN.SelectedItem = "JAL TV" Then

            ' The panel is cleared only inside a matching block. So double-clicking an item that
            ' has no block leaves the Flash animation, the z-order and the caption exactly as they
            ' were.
            Flash1.Movie = """"

            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()


            ' Each handler assigns wmp.URL again. Double-clicking a second channel hands the
            ' player a new playlist address in place of the one it had.
            wmp.URL = "http://streams.example/extra/asx/JALTVJAP.asx?attredirects=0&d=1"
            ' The caption is written right after the URL is assigned, and nothing checks whether
            ' the stream opened. The label therefore names the chosen channel even if the playlist
            ' fails to load.
            Label2.Text = "JAL TV : : JAPAN"

        End If


        ' The list text has a space, "NC KYO", but the playlist file below is spelled NCKyo. The
        ' file name is typed by hand, not built from the item, so the two must be kept in step
        ' separately.
        If ListBoxJAPAN.SelectedItem = "NC KYO" Then

            Flash1.Movie = """"

            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            ' Mixed case in the file name shows that the address is not the upper-case list text
            ' with spaces removed. Every address in this handler has to be copied exactly as
            ' written.
            wmp.URL = "http://streams.example/extra/asx/NCKyoJAP.asx?attredirects=0&d=1"
            Label2.Text = "NC KYO : : JAPAN"

        End If


        ' Spaces are part of the comparison. An item stored as "NHK WORLD " with a trailing space,
        ' or "NHK  WORLD" with two spaces, would match no block.
        If ListBoxJAPAN.SelectedItem = "NHK WORLD" Then

            Flash1.Movie = """"

            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/NHKWorldJAP.asx?attredirects=0&d=1"
            Label2.Text = "NHK WORLD : : JAPAN"

        End If


        ' Same steps as the blocks above: clear the panel, raise the player and its overlays, open
        ' the playlist, write the caption. Only the literal, the address and the caption differ.
        If ListBoxJAPAN.SelectedItem = "ODOROKU TV" Then

            Flash1.Movie = """"

            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/OdorokuTVJAP.asx?attredirects=0&d=1"
            Label2.Text = "ODOROKU TV : : JAPAN"

        End If


        ' Under the default binary comparison, string equality is case-sensitive. A list item
        ' reading "Qvc" would not open this stream, so the list contents must use the same
        ' capitals as these literals.
        If ListBoxJAPAN.SelectedItem = "QVC" Then

            Flash1.Movie = """"

            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/QVCJAP.asx?attredirects=0&d=1"
            Label2.Text = "QVC : : JAPAN"

        End If


        If ListBoxJAPAN.SelectedItem = "SEEBIT TV" Then

            Flash1.Movie = """"

            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/SeebitTVJAP.asx?attredirects=0&d=1"
            Label2.Text = "SEEBIT TV : : JAPAN"

        End If


        ' The extra blank line after the Flash assignment has no effect. This block runs the same
        ' six raises in the same order as its neighbours.
        If ListBoxJAPAN.SelectedItem = "SHOP CHANNEL" Then

            Flash1.Movie = """"


            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/ShopChannelJAP.asx?attredirects=0&d=1"
            Label2.Text = "SHOP CHANNEL : : JAPAN"

        End If


        ' The digits belong to the item text, so "TBS NEWS" alone, without 1800, does not match
        ' this block.
        If ListBoxJAPAN.SelectedItem = "TBS NEWS 1800" Then

            Flash1.Movie = """"

            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/TBSNews1800JAP.asx?attredirects=0&d=1"
            Label2.Text = "TBS NEWS 1800 : : JAPAN"

        End If


        ' This is the last of the ten Japan tests. A click that matched nothing above falls
        ' through here and the handler returns with no change to the form.
        If ListBoxJAPAN.SelectedItem = "TV ASAHI ANN NEWS" Then

            Flash1.Movie = """"

            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/TVAsahiANNNewsJAP.asx?attredirects=0&d=1"
            Label2.Text = "TV ASAHI ANN NEWS : : JAPAN"

        End If

    End Sub


    '--JORDAN------------------------------------------------------------------------------------------------------------------------------------------------


    Private Sub ListBoxJORDAN_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxJORDAN.DoubleClick

        ' Jordan's list has a single channel. The block still follows the same steps as the other
        ' handlers: clear the panel, raise the player and its controls, open the playlist, set the
        ' caption.
        If ListBoxJORDAN.SelectedItem = "JORDAN TV" Then

            ' With only one block, any other item later added to the Jordan list will do nothing
            ' when double-clicked until a matching block is written here.
            Flash1.Movie = """"

            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            ' Unlike the Japan and Korea files, this one ends in the full country name. The same
            ' name then shows again after the colons in the caption.
            wmp.URL = "http://streams.example/extra/asx/JordanTVJORDAN.asx?attredirects=0&d=1"
            Label2.Text = "JORDAN TV : : JORDAN"

        End If

    End Sub


    '--KAZAKHSTAN------------------------------------------------------------------------------------------------------------------------------------------------


    Private Sub ListBoxKAZAKHSTAN_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxKAZAKHSTAN.DoubleClick

        ' Kazakhstan's channels, each block following the same pattern. The .asx file names end in
        ' KAZ, while the caption spells out KAZAKHSTAN.
        If ListBoxKAZAKHSTAN.SelectedItem = "CNL EUROPA" Then

            ' Each block clears the animation first. So whichever list the user came from, the
            ' panel is emptied before the video takes its place.
            Flash1.Movie = """"

            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/CNLEuropaKAZ.asx?attredirects=0&d=1"
            Label2.Text = "CNL EUROPA : : KAZAKHSTAN"

        End If


        ' "CNL SIBERIA" and "CNL EUROPA" share the word CNL, but exact equality keeps them apart.
        ' Selecting one never triggers the other's block.
        If ListBoxKAZAKHSTAN.SelectedItem = "CNL SIBERIA" Then

            Flash1.Movie = """"


            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/CNLSiberiaKAZ.asx?attredirects=0&d=1"
            Label2.Text = "CNL SIBERIA : : KAZAKHSTAN"

        End If


        ' Last of the three Kazakhstan tests. The caption's country part is KAZAKHSTAN even though
        ' the address below ends in KAZ.
        If ListBoxKAZAKHSTAN.SelectedItem = "K PLUS" Then

            Flash1.Movie = """"

            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/KPLUSKAZ.asx?attredirects=0&d=1"
            Label2.Text = "K PLUS : : KAZAKHSTAN"

        End If

    End Sub


    '--KOREA------------------------------------------------------------------------------------------------------------------------------------------------


    Private Sub ListBoxKOREA_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxKOREA.DoubleClick

        ' Korea's list has the most channels. Each block repeats the same six BringToFront calls
        ' in the same order, so a change to the layer order must be made in every block here and
        ' in the other handlers.
        If ListBoxKOREA.SelectedItem = "ANDONG MBC" Then

            ' The Korea tests sit roughly in alphabetical order. That order matters only for
            ' reading, because at most one literal can equal the selected item.
            Flash1.Movie = """"

            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            ' Addresses in this handler end in KOR before the .asx extension. The caption below
            ' uses KOREA in full.
            wmp.URL = "http://streams.example/extra/asx/AndongMBCKOR.asx?attredirects=0&d=1"
            Label2.Text = "ANDONG MBC : : KOREA"

        End If


        ' A double-click on "ARIRANG" passes through the ANDONG MBC test, which fails, before
        ' reaching this one. The 26 later tests are still evaluated and all fail.
        If ListBoxKOREA.SelectedItem = "ARIRANG" Then

            Flash1.Movie = """"

            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/ArirangKOR.asx?attredirects=0&d=1"
            Label2.Text = "ARIRANG : : KOREA"

        End If


        ' "C3TV" has no space, unlike many other items, so the list entry must be written without
        ' one for this block to run.
        If ListBoxKOREA.SelectedItem = "C3TV" Then

            Flash1.Movie = """"

            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/C3TVKOR.asx?attredirects=0&d=1"
            Label2.Text = "C3TV : : KOREA"

        End If


        ' Short names such as "CBS" match only the whole item. A longer entry containing CBS as
        ' part of its text is not caught here.
        If ListBoxKOREA.SelectedItem = "CBS" Then

            Flash1.Movie = """"

            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/CBSKOR.asx?attredirects=0&d=1"
            Label2.Text = "CBS : : KOREA"

        End If


        ' Same pattern: panel cleared, the six controls raised with Button6 ending on top, address
        ' assigned, caption set to the item text plus " : : KOREA".
        If ListBoxKOREA.SelectedItem = "CGNTV" Then

            Flash1.Movie = """"

            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/CGNTVKOR.asx?attredirects=0&d=1"
            Label2.Text = "CGNTV : : KOREA"

        End If


        ' "CJB" and "CTS" below are separate exact literals. A typing slip in either the list or
        ' this literal makes the channel silently do nothing.
        If ListBoxKOREA.SelectedItem = "CJB" Then

            Flash1.Movie = """"

            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/CJBKOR.asx?attredirects=0&d=1"
            Label2.Text = "CJB : : KOREA"

        End If


        ' Every block sets the URL after the BringToFront calls. Putting the assignment first
        ' would still load the stream but would leave it behind other controls until the raises
        ' ran.
        If ListBoxKOREA.SelectedItem = "CTS" Then

            Flash1.Movie = """"

            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/CTSKOR.asx?attredirects=0&d=1"
            Label2.Text = "CTS : : KOREA"

        End If


        ' "DAEGU MBC" is one of several items ending in MBC. Each needs its own full literal,
        ' because nothing here compares prefixes or suffixes.
        If ListBoxKOREA.SelectedItem = "DAEGU MBC" Then

            Flash1.Movie = """"

            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/DaeguMBCKOR.asx?attredirects=0&d=1"
            Label2.Text = "DAEGU MBC : : KOREA"

        End If


        ' The caption writes the channel name exactly as tested, so "GN MBC : : KOREA" is produced
        ' for this item.
        If ListBoxKOREA.SelectedItem = "GN MBC" Then

            Flash1.Movie = """"

            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/GNMBCKOR.asx?attredirects=0&d=1"
            Label2.Text = "GN MBC : : KOREA"

        End If


        ' "GTB SBS" differs from the later "SBS KBC" and "SBS UBC" items, and equality on the
        ' whole string keeps them apart.
        If ListBoxKOREA.SelectedItem = "GTB SBS" Then

            Flash1.Movie = """"

            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/GTBSBSKOR.asx?attredirects=0&d=1"
            Label2.Text = "GTB SBS : : KOREA"

        End If


        ' The file name is spelled HmallShopTV in mixed case, while the list and caption use upper
        ' case. Only the address carries that spelling.
        If ListBoxKOREA.SelectedItem = "HMALL SHOP TV" Then

            Flash1.Movie = """"

            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/HmallShopTVKOR.asx?attredirects=0&d=1"
            Label2.Text = "HMALL SHOP TV : : KOREA"

        End If


        ' Same six raises in the same order. A control missing from this list would stay under the
        ' player wherever they overlap.
        If ListBoxKOREA.SelectedItem = "JEJU MBC" Then

            Flash1.Movie = """"

            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/JejuMBCKOR.asx?attredirects=0&d=1"
            Label2.Text = "JEJU MBC : : KOREA"

        End If


        ' "JINJU MBC" and "JEJU MBC" above are similar strings but not equal, so only one of the
        ' two blocks can run for any selection.
        If ListBoxKOREA.SelectedItem = "JINJU MBC" Then

            Flash1.Movie = """"

            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/JinjuMBCKOR.asx?attredirects=0&d=1"
            Label2.Text = "JINJU MBC : : KOREA"

        End If


        ' Of the two KCTV items, this one carries the CHANNEL 5 suffix and opens its own playlist,
        ' distinct from the plain KCTV file below.
        If ListBoxKOREA.SelectedItem = "KCTV CHANNEL 5" Then

            Flash1.Movie = """"

            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/KCTVChannel5KOR.asx?attredirects=0&d=1"
            Label2.Text = "KCTV CHANNEL 5 : : KOREA"

        End If


        ' Equality is exact, so "KCTV" does not also match "KCTV CHANNEL 5" above. Reordering
        ' these two blocks does not change which stream opens.
        If ListBoxKOREA.SelectedItem = "KCTV" Then

            ' This block and the one above share the KCTV prefix but open different addresses.
            ' Renaming either list item requires updating only its own literal.
            Flash1.Movie = """"

            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            ' The plain KCTV file differs from KCTVChannel5KOR above. Swapping the two addresses
            ' would send each item to the other's stream.
            wmp.URL = "http://streams.example/extra/asx/KCTVKOR.asx?attredirects=0&d=1"
            Label2.Text = "KCTV : : KOREA"

        End If


        ' Each of the MBC blocks repeats the full sequence. A change to how playback starts must
        ' be copied into every one of them.
        If ListBoxKOREA.SelectedItem = "MASAN MBC" Then

            Flash1.Movie = """"

            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/MasanMBCKOR.asx?attredirects=0&d=1"
            Label2.Text = "MASAN MBC : : KOREA"

        End If


        ' For "MBN", every earlier test in this handler evaluates to false, this one to true, and
        ' the rest to false again.
        If ListBoxKOREA.SelectedItem = "MBN" Then

            Flash1.Movie = """"

            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/MBNKOR.asx?attredirects=0&d=1"
            Label2.Text = "MBN : : KOREA"

        End If


        ' The address uses the mixed-case MokpoMBC spelling, and the caption keeps the upper-case
        ' list text.
        If ListBoxKOREA.SelectedItem = "MOKPO MBC" Then

            Flash1.Movie = """"

            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/MokpoMBCKOR.asx?attredirects=0&d=1"
            Label2.Text = "MOKPO MBC : : KOREA"

        End If


        ' "PBC" is tested as a whole string. Lower-case or padded variants in the list would leave
        ' the click without effect.
        If ListBoxKOREA.SelectedItem = "PBC" Then

            Flash1.Movie = """"

            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/PBCKOR.asx?attredirects=0&d=1"
            Label2.Text = "PBC : : KOREA"

        End If


        ' "SBS KBC" opens SBSKBCKOR, while the two SBS UBC items below open their own numbered
        ' files.
        If ListBoxKOREA.SelectedItem = "SBS KBC" Then

            Flash1.Movie = """"

            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/SBSKBCKOR.asx?attredirects=0&d=1"
            Label2.Text = "SBS KBC : : KOREA"

        End If


        ' "SBS UBC 1" and "SBS UBC 2" differ only in the final digit. Exact equality is enough to
        ' send each to its own file.
        If ListBoxKOREA.SelectedItem = "SBS UBC 1" Then

            Flash1.Movie = """"

            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/SBSUBC1KOR.asx?attredirects=0&d=1"
            Label2.Text = "SBS UBC 1 : : KOREA"

        End If


        ' The digit appears in the list text, the address and the caption. All three must change
        ' together if the channel is renumbered.
        If ListBoxKOREA.SelectedItem = "SBS UBC 2" Then

            Flash1.Movie = """"

            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/SBSUBC2KOR.asx?attredirects=0&d=1"
            Label2.Text = "SBS UBC 2 : : KOREA"

        End If


        ' "TAEJON MBC TV" ends in TV, unlike the other MBC items, so a list entry without TV would
        ' not match.
        If ListBoxKOREA.SelectedItem = "TAEJON MBC TV" Then

            Flash1.Movie = """"

            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/TaejonMBCTVKOR.asx?attredirects=0&d=1"
            Label2.Text = "TAEJON MBC TV : : KOREA"

        End If


        ' "TBC" is another short literal that matches only the full item text, not longer names
        ' that contain it.
        If ListBoxKOREA.SelectedItem = "TBC" Then

            Flash1.Movie = """"

            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/TBCKOR.asx?attredirects=0&d=1"
            Label2.Text = "TBC : : KOREA"

        End If


        ' Same steps as every Korea block. The address follows the pattern of the name in mixed
        ' case followed by KOR.asx.
        If ListBoxKOREA.SelectedItem = "ULSAN MBC" Then

            Flash1.Movie = """"

            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/UlsanMBCKOR.asx?attredirects=0&d=1"
            Label2.Text = "ULSAN MBC : : KOREA"

        End If


        ' "WONJU MBC" repeats the MBC pattern. If this literal were dropped, a double-click on the
        ' item would leave the form unchanged.
        If ListBoxKOREA.SelectedItem = "WONJU MBC" Then

            Flash1.Movie = """"

            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/WonjuMBCKOR.asx?attredirects=0&d=1"
            Label2.Text = "WONJU MBC : : KOREA"

        End If


        ' "YONHAP NEWS TV" must match with both spaces and the TV suffix. Its caption repeats the
        ' item text before " : : KOREA".
        If ListBoxKOREA.SelectedItem = "YONHAP NEWS TV" Then

            Flash1.Movie = """"

            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/YonhapNewsTVKOR.asx?attredirects=0&d=1"
            Label2.Text = "YONHAP NEWS TV : : KOREA"

        End If


        ' This is the last of the 28 Korea tests. After it the handler ends whether or not any
        ' block ran.
        If ListBoxKOREA.SelectedItem = "YS MBC" Then

            Flash1.Movie = """"

            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/YSMBCKOR.asx?attredirects=0&d=1"
            Label2.Text = "YS MBC : : KOREA"

        End If


    End Sub


    '--KUWAIT------------------------------------------------------------------------------------------------------------------------------------------------


    Private Sub ListBoxKUWAIT_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxKUWAIT.DoubleClick

        ' Kuwait's channels. Here the playlist names end in the full country name, KUWAIT, while
        ' the Japan and Korea files end in JAP and KOR.
        If ListBoxKUWAIT.SelectedItem = "AL RAI" Then

            ' Addresses here end in KUWAIT.asx and the caption uses KUWAIT too, so the country
            ' part is the same in both places for this handler.
            Flash1.Movie = """"

            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/AlRaiKUWAIT.asx?attredirects=0&d=1"
            Label2.Text = "AL RAI : : KUWAIT"

        End If


        ' "AL WATAN" does not match "AL WATAN PLUS" below, because equality is on the whole
        ' string. Each item opens its own file.
        If ListBoxKUWAIT.SelectedItem = "AL WATAN" Then

            Flash1.Movie = """"

            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/AlWatanKUWAIT.asx?attredirects=0&d=1"
            Label2.Text = "AL WATAN : : KUWAIT"

        End If


        ' Picking this item runs only this block. The "AL WATAN" test above fails because the
        ' strings differ in length.
        If ListBoxKUWAIT.SelectedItem = "AL WATAN PLUS" Then

            Flash1.Movie = """"

            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/AlWatanPlusKUWAIT.asx?attredirects=0&d=1"
            Label2.Text = "AL WATAN PLUS : : KUWAIT"

        End If


        ' The three KTV items differ only in their trailing digit. The digit also appears in the
        ' address, KTV1KUWAIT, without the space used in the list text.
        If ListBoxKUWAIT.SelectedItem = "KTV 1" Then

            Flash1.Movie = """"

            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/KTV1KUWAIT.asx?attredirects=0&d=1"
            Label2.Text = "KTV 1 : : KUWAIT"

        End If


        ' For "KTV 2", the KTV 1 test fails on its last character, this one passes, and the KTV 3
        ' test fails.
        If ListBoxKUWAIT.SelectedItem = "KTV 2" Then

            Flash1.Movie = """"

            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/KTV2KUWAIT.asx?attredirects=0&d=1"
            Label2.Text = "KTV 2 : : KUWAIT"

        End If


        ' Last test in this handler. A Kuwait item with no block of its own falls through here and
        ' the double-click leaves the player and caption as they were.
        If ListBoxKUWAIT.SelectedItem = "KTV 3" Then

            Flash1.Movie = """"

            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/KTV3KUWAIT.asx?attredirects=0&d=1"
            Label2.Text = "KTV 3 : : KUWAIT"

        End If

    End Sub


End Class
