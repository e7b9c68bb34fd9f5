Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles the China list. The handler acts on the current selection, not on whatever item lies
    ''' under the pointer. The tests are separate Ifs rather than ElseIf, so every literal is
    ''' checked on each double-click. The item texts in this list all differ, so at most one block
    ''' runs. Each block clears the Flash view, raises the player and its controls, opens the
    ''' channel's .asx address and sets the caption.
    ''' </summary>
    Private Sub ListBoxCHINA_DoubleClick(sender As Object, e As EventArgs) Handles ListBoxCHINA.DoubleClick
        ' SelectedItem is an Object, so this = is a late-bound comparison, which compiles only
        ' with Option Strict Off. With nothing selected, SelectedItem is Nothing and compares as
        ' an empty string, so no block matches and the player stays as it was. Each literal must
        ' match the list item's text. An item renamed in the list without changing its literal
        ' here does nothing when double-clicked.
        If ListBoxCHINA.SelectedItem = "CCQTV 1 - FASHION" Then
            ' The literal """" is a one-character string holding a double quote, not an empty
            ' string, and every channel block below uses the same one. Assigning it replaces
            ' whatever movie Flash1 held before the player is raised over it.
            Flash1.Movie = """"
            ' BringToFront puts a control at the top of the z-order among its siblings, so the
            ' order of these calls sets the final stacking. wmp goes up first, and each control
            ' raised after it ends above the player, with Button6 topmost. If wmp were raised
            ' last, it would cover Button4, Button16, Label2, TextBox1 and Button6. Every channel
            ' block in all four handlers repeats this sequence.
            wmp.BringToFront()
            ' Button4 goes up second, so of the five controls raised after the player it ends
            ' lowest: above the video, but under any of the next four that overlap it.
            Button4.BringToFront()
            ' Button16 is raised after Button4, so where the two overlap on the form, Button16 is
            ' drawn over Button4.
            Button16.BringToFront()
            ' Raising Label2 keeps the caption readable over the video area. Its text changes only
            ' at the end of the block, after the new address has been assigned.
            Label2.BringToFront()
            ' TextBox1 is brought forward, but no block in these handlers writes to it. Whatever
            ' text it holds stays the same when the channel changes.
            TextBox1.BringToFront()
            ' Button6 is raised last in every block, so it sits above all the other controls
            ' raised here, whichever channel is chosen.
            Button6.BringToFront()
            ' Setting URL makes the player load the .asx playlist and replace the channel that was
            ' playing. With the player's default autoStart it begins playing at once. %28 and %29
            ' are percent-encoded parentheses in the file name and must stay encoded in the
            ' address.
            wmp.URL = "https://channels.example/extra/asx/CCQTV1%28Fashion%29China.asx?attredirects=0&d=1"
            ' The caption has the form "<item text> : : <country>". For example, this item gives
            ' "CCQTV 1 - FASHION : : CHINA".
            Label2.Text = "CCQTV 1 - FASHION : : CHINA"
        End If
        ' Each literal is compared with the whole item text. Under the default Option Compare
        ' Binary the test is also case-sensitive. An item reading "CCQTV 2 " with a trailing
        ' space, "CCQTV  2" or "ccqtv 2" would fail this test and start nothing.
        If ListBoxCHINA.SelectedItem = "CCQTV 2" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            ' Most addresses here follow one shape: drop the spaces from the item text, then
            ' append the country and ".asx". For example, "CCQTV 2" becomes "CCQTV2" and then
            ' "CCQTV2China.asx". The same query string ends every address in this file, so only
            ' the file name differs between channels.
            wmp.URL = "https://channels.example/extra/asx/CCQTV2China.asx?attredirects=0&d=1"
            Label2.Text = "CCQTV 2 : : CHINA"
        End If
        If ListBoxCHINA.SelectedItem = "CCQTV 3 - CARS" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            ' The " - CARS" part of the item text becomes "(Cars)" in the file name, encoded as
            ' %28Cars%29. That gives CCQTV3%28Cars%29China.asx, the same shape as the FASHION
            ' entry.
            wmp.URL = "https://channels.example/extra/asx/CCQTV3%28Cars%29China.asx?attredirects=0&d=1"
            Label2.Text = "CCQTV 3 - CARS : : CHINA"
        End If
        ' The blocks for CCQTV 4 to 7 differ only in their digit. Each digit appears three times,
        ' in the literal, in the file name and in the caption, so renumbering a channel means
        ' editing all three.
        If ListBoxCHINA.SelectedItem = "CCQTV 4" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/CCQTV4China.asx?attredirects=0&d=1"
            Label2.Text = "CCQTV 4 : : CHINA"
        End If
        ' SelectedItem is read again for each test. Nothing in this handler touches the list's
        ' selection, so every test in one double-click sees the same item.
        If ListBoxCHINA.SelectedItem = "CCQTV 5" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/CCQTV5China.asx?attredirects=0&d=1"
            Label2.Text = "CCQTV 5 : : CHINA"
        End If
        ' After a block has matched, the remaining Ifs still run and fail. Each one costs a
        ' late-bound comparison, so a double-click always makes as many comparisons as there are
        ' blocks, wherever the chosen item sits.
        If ListBoxCHINA.SelectedItem = "CCQTV 6" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/CCQTV6China.asx?attredirects=0&d=1"
            Label2.Text = "CCQTV 6 : : CHINA"
        End If
        If ListBoxCHINA.SelectedItem = "CCQTV 7" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/CCQTV7China.asx?attredirects=0&d=1"
            Label2.Text = "CCQTV 7 : : CHINA"
        End If
        ' "CCTV 4" differs from "CCQTV 4" only by the Q. Because the whole text is compared, the
        ' two items open different addresses and never set each other off.
        If ListBoxCHINA.SelectedItem = "CCTV 4" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            ' This follows the usual shape: "CCTV 4" loses its space and gains the country, giving
            ' CCTV4China.asx.
            wmp.URL = "https://channels.example/extra/asx/CCTV4China.asx?attredirects=0&d=1"
            Label2.Text = "CCTV 4 : : CHINA"
        End If
        If ListBoxCHINA.SelectedItem = "CCTV 6" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/CCTV6China.asx?attredirects=0&d=1"
            Label2.Text = "CCTV 6 : : CHINA"
        End If
        If ListBoxCHINA.SelectedItem = "CCTV 7" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/CCTV7China.asx?attredirects=0&d=1"
            Label2.Text = "CCTV 7 : : CHINA"
        End If
        ' The item text is all upper case, but the file name is mixed case, CCTVArabicChina.asx.
        ' Only the literal in the If has to match the list exactly. The address is written out
        ' separately for each channel.
        If ListBoxCHINA.SelectedItem = "CCTV ARABIC" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/CCTVArabicChina.asx?attredirects=0&d=1"
            Label2.Text = "CCTV ARABIC : : CHINA"
        End If
        If ListBoxCHINA.SelectedItem = "CCTV NEWS" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/CCTVNewsChina.asx?attredirects=0&d=1"
            Label2.Text = "CCTV NEWS : : CHINA"
        End If
        ' "CCTV RUSSIA" is a channel in the China list. The country in its caption comes from the
        ' list, not from the channel name, giving "CCTV RUSSIA : : CHINA".
        If ListBoxCHINA.SelectedItem = "CCTV RUSSIA" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/CCTVRussiaChina.asx?attredirects=0&d=1"
            Label2.Text = "CCTV RUSSIA : : CHINA"
        End If
        If ListBoxCHINA.SelectedItem = "CSPN SPORT" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/CSPNSportChina.asx?attredirects=0&d=1"
            Label2.Text = "CSPN SPORT : : CHINA"
        End If
        If ListBoxCHINA.SelectedItem = "CTV XINJIANG" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/CTVXinjiangChina.asx?attredirects=0&d=1"
            Label2.Text = "CTV XINJIANG : : CHINA"
        End If
        ' "HBTV" has no space to drop, so its file name is just the text plus the country:
        ' HBTVChina.asx.
        If ListBoxCHINA.SelectedItem = "HBTV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/HBTVChina.asx?attredirects=0&d=1"
            Label2.Text = "HBTV : : CHINA"
        End If
        ' "HEB TV 2" gives HebTV2China.asx. The spaces are dropped and "HEB" is written "Heb".
        ' Because file names are not a mechanical copy of the item text, check each address on its
        ' own when a channel is renamed.
        If ListBoxCHINA.SelectedItem = "HEB TV 2" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/HebTV2China.asx?attredirects=0&d=1"
            Label2.Text = "HEB TV 2 : : CHINA"
        End If
        If ListBoxCHINA.SelectedItem = "HEB TV 3" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/HebTV3China.asx?attredirects=0&d=1"
            Label2.Text = "HEB TV 3 : : CHINA"
        End If
        If ListBoxCHINA.SelectedItem = "HLJTV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/HLJTVChina.asx?attredirects=0&d=1"
            Label2.Text = "HLJTV : : CHINA"
        End If
        If ListBoxCHINA.SelectedItem = "HNTV 1" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/HNTV1China.asx?attredirects=0&d=1"
            Label2.Text = "HNTV 1 : : CHINA"
        End If
        ' The three Luoyang blocks are independent of each other. Deleting one whole If block
        ' removes that channel without affecting the rest, though its list item would then do
        ' nothing.
        If ListBoxCHINA.SelectedItem = "LUOYANG 1" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/Luoyang1China.asx?attredirects=0&d=1"
            Label2.Text = "LUOYANG 1 : : CHINA"
        End If
        If ListBoxCHINA.SelectedItem = "LUOYANG 2" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/Luoyang2China.asx?attredirects=0&d=1"
            Label2.Text = "LUOYANG 2 : : CHINA"
        End If
        If ListBoxCHINA.SelectedItem = "LUOYANG 3" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/Luoyang3China.asx?attredirects=0&d=1"
            Label2.Text = "LUOYANG 3 : : CHINA"
        End If
        If ListBoxCHINA.SelectedItem = "NC NEWS" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/NCNewsChina.asx?attredirects=0&d=1"
            Label2.Text = "NC NEWS : : CHINA"
        End If
        If ListBoxCHINA.SelectedItem = "NTDTV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/NTDTVChina.asx?attredirects=0&d=1"
            Label2.Text = "NTDTV : : CHINA"
        End If
        ' The blocks are not strictly alphabetical here: "NYTV" comes before "NJTV 1". The order
        ' of the tests does not affect the result, since the texts differ and at most one can
        ' pass.
        If ListBoxCHINA.SelectedItem = "NYTV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/NYTVChina.asx?attredirects=0&d=1"
            Label2.Text = "NYTV : : CHINA"
        End If
        If ListBoxCHINA.SelectedItem = "NJTV 1" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/NJTV1China.asx?attredirects=0&d=1"
            Label2.Text = "NJTV 1 : : CHINA"
        End If
        If ListBoxCHINA.SelectedItem = "NJTV 5" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/NJTV5China.asx?attredirects=0&d=1"
            Label2.Text = "NJTV 5 : : CHINA"
        End If
        If ListBoxCHINA.SelectedItem = "NJTV 6" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/NJTV6China.asx?attredirects=0&d=1"
            Label2.Text = "NJTV 6 : : CHINA"
        End If
        ' "NJTV SOAP" gives NJTVSoapChina.asx. The upper-case word from the item text is written
        ' in mixed case in the file name.
        If ListBoxCHINA.SelectedItem = "NJTV SOAP" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/NJTVSoapChina.asx?attredirects=0&d=1"
            Label2.Text = "NJTV SOAP : : CHINA"
        End If
        If ListBoxCHINA.SelectedItem = "SCTV 1" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/SCTV1China.asx?attredirects=0&d=1"
            Label2.Text = "SCTV 1 : : CHINA"
        End If
        ' In "SMG - CBN TALK" the spaces are dropped but the hyphen is kept, giving
        ' SMG-CBNTalkChina.asx. The caption keeps the item's " - " unchanged.
        If ListBoxCHINA.SelectedItem = "SMG - CBN TALK" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/SMG-CBNTalkChina.asx?attredirects=0&d=1"
            Label2.Text = "SMG - CBN TALK : : CHINA"
        End If
        ' The same rule as the previous block applies: "SMG - ICS COMEDY" becomes
        ' SMG-ICSComedyChina.asx.
        If ListBoxCHINA.SelectedItem = "SMG - ICS COMEDY" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/SMG-ICSComedyChina.asx?attredirects=0&d=1"
            Label2.Text = "SMG - ICS COMEDY : : CHINA"
        End If
        If ListBoxCHINA.SelectedItem = "WZTV 2" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/WZTV2China.asx?attredirects=0&d=1"
            Label2.Text = "WZTV 2 : : CHINA"
        End If
        If ListBoxCHINA.SelectedItem = "XZTV 2" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/XZTV2China.asx?attredirects=0&d=1"
            Label2.Text = "XZTV 2 : : CHINA"
        End If
        If ListBoxCHINA.SelectedItem = "XZTV 3" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/XZTV3China.asx?attredirects=0&d=1"
            ' The caption is set only after URL has been assigned. If that assignment raised an
            ' exception, Label2 would keep the previous channel's text.
            Label2.Text = "XZTV 3 : : CHINA"
        End If

    End Sub

    ''' <summary>
    ''' Handles the Colombia list with the same per-item pattern as the China handler. "CANAL 23"
    ''' also appears in the Costa Rica list with a different address. Each handler tests only its
    ''' own ListBox, so the two entries never collide.
    ''' </summary>
    Private Sub ListBoxCOLOMBIA_DoubleClick(sender As Object, e As EventArgs) Handles ListBoxCOLOMBIA.DoubleClick
        ' The Colombia blocks put "COLOMBIA" after " : : " in the caption and "Colombia" at the
        ' end of the file name. For example, "CANAL 23" gives Canal23Colombia.asx and the caption
        ' "CANAL 23 : : COLOMBIA".
        If ListBoxCOLOMBIA.SelectedItem = "CANAL 23" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/Canal23Colombia.asx?attredirects=0&d=1"
            Label2.Text = "CANAL 23 : : COLOMBIA"
        End If
        ' "CANAL 41 ABN" keeps its words in order with the spaces removed: Canal41ABNColombia.asx.
        If ListBoxCOLOMBIA.SelectedItem = "CANAL 41 ABN" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/Canal41ABNColombia.asx?attredirects=0&d=1"
            Label2.Text = "CANAL 41 ABN : : COLOMBIA"
        End If
        ' "CINEVISION CANAL 19" becomes CinevisionCanal19Colombia.asx. Each word is mixed case
        ' except the number.
        If ListBoxCOLOMBIA.SelectedItem = "CINEVISION CANAL 19" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/CinevisionCanal19Colombia.asx?attredirects=0&d=1"
            Label2.Text = "CINEVISION CANAL 19 : : COLOMBIA"
        End If
        ' "CMB" is short, but it must still equal the whole item text. An item such as "CMB TV"
        ' would not match it.
        If ListBoxCOLOMBIA.SelectedItem = "CMB" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/CMBColombia.asx?attredirects=0&d=1"
            Label2.Text = "CMB : : COLOMBIA"
        End If
        If ListBoxCOLOMBIA.SelectedItem = "CNC PEREIRA" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/CNCPereiraColombia.asx?attredirects=0&d=1"
            Label2.Text = "CNC PEREIRA : : COLOMBIA"
        End If
        ' "TELE AMIGA" is two words in the list and one in the file name, TeleAmigaColombia.asx.
        ' The caption keeps the space.
        If ListBoxCOLOMBIA.SelectedItem = "TELE AMIGA" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/TeleAmigaColombia.asx?attredirects=0&d=1"
            Label2.Text = "TELE AMIGA : : COLOMBIA"
        End If
        ' This is the last Colombia test. A Colombia item with no matching block falls through
        ' every If, and the player, Flash1 and the caption are left unchanged.
        If ListBoxCOLOMBIA.SelectedItem = "TELEANTIOQUIA" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/TeleantioquiaColombia.asx?attredirects=0&d=1"
            Label2.Text = "TELEANTIOQUIA : : COLOMBIA"
        End If
    End Sub

    ''' <summary>
    ''' The Congo list has only one block. Any other item added to this list does nothing when
    ''' double-clicked until it gets a block of its own here.
    ''' </summary>
    Private Sub ListBoxCONGO_DoubleClick(sender As Object, e As EventArgs) Handles ListBoxCONGO.DoubleClick
        ' With nothing selected, SelectedItem is Nothing and the test fails. Any other text fails
        ' it too. In both cases the handler returns without touching Flash1, the player or the
        ' caption.
        If ListBoxCONGO.SelectedItem = "CONGO PLANET" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            ' The country is appended even though the channel name already contains it, so "Congo"
            ' appears twice in CongoPlanetCongo.asx.
            wmp.URL = "https://channels.example/extra/asx/CongoPlanetCongo.asx?attredirects=0&d=1"
            Label2.Text = "CONGO PLANET : : CONGO"
        End If
    End Sub

    ''' <summary>
    ''' Handles the Costa Rica list with the same per-item pattern. The four blocks test distinct
    ''' texts, so at most one runs per double-click.
    ''' </summary>
    Private Sub ListBoxCOSTARICA_DoubleClick(sender As Object, e As EventArgs) Handles ListBoxCOSTARICA.DoubleClick
        ' The caption writes the country as "COSTA RICA" with a space, while the file name uses
        ' "CostaRica" without one. For example, "CANAL 13" gives Canal13CostaRica.asx and the
        ' caption "CANAL 13 : : COSTA RICA".
        If ListBoxCOSTARICA.SelectedItem = "CANAL 13" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/Canal13CostaRica.asx?attredirects=0&d=1"
            Label2.Text = "CANAL 13 : : COSTA RICA"
        End If
        ' This is the Costa Rica "CANAL 23". It shares its item text with a Colombia entry but
        ' opens a different address and shows a different caption.
        If ListBoxCOSTARICA.SelectedItem = "CANAL 23" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/Canal23CostaRica.asx?attredirects=0&d=1"
            Label2.Text = "CANAL 23 : : COSTA RICA"
        End If
        ' "EXTRA CANAL 42" becomes ExtraCanal42CostaRica.asx: spaces dropped, mixed case, country
        ' appended.
        If ListBoxCOSTARICA.SelectedItem = "EXTRA CANAL 42" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/ExtraCanal42CostaRica.asx?attredirects=0&d=1"
            Label2.Text = "EXTRA CANAL 42 : : COSTA RICA"
        End If
        ' This is the last test in the Costa Rica handler. If none of the four texts matched, the
        ' handler ends having changed nothing.
        If ListBoxCOSTARICA.SelectedItem = "FCN TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()
            wmp.URL = "https://channels.example/extra/asx/FCNTVCostaRica.asx?attredirects=0&d=1"
            ' The caption repeats the item text exactly, giving "FCN TV : : COSTA RICA", even
            ' though the file name drops the space.
            Label2.Text = "FCN TV : : COSTA RICA"
        End If
    End Sub

End Class
