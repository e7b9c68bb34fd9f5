' Responds to a double-click in any of five per-country channel list boxes by starting the chosen
' stream in the wmp player. Each handler compares the selected item's text against a fixed set of
' channel names. On a match it overwrites Flash1's Movie, raises wmp together with Button4,
' Button16, Label2, TextBox1 and Button6, points wmp.URL at that channel's ASX playlist, and
' writes a "NAME : : COUNTRY" caption into Label2. All five handlers write to the same form
' controls, so whichever list box was double-clicked last decides what wmp plays and what Label2
' shows. A selection that matches no literal leaves every control unchanged.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The tests are separate If blocks rather than an ElseIf chain, so every condition is
    ''' evaluated on each double-click. The seven names here are all different, so at most one block
    ''' runs. An item whose text differs from its literal in any way, such as an extra trailing
    ''' space, matches none of them and the double-click has no effect.
    ''' </summary>
    Private Sub ListBoxPAKISTAN_DoubleClick(sender As System.Object, e As System.EventArgs) Handles ListBoxPAKISTAN.DoubleClick
        If ListBoxPAKISTAN.SelectedItem = "CHANNEL 5" Then
            ' Every branch in every handler first overwrites Flash1.Movie with the same
            ' one-character string, a lone double quote. This happens before the player is raised,
            ' so whatever movie Flash1 held is replaced each time a channel is chosen.
            Flash1.Movie = """"
            ' BringToFront moves a control to the top of its container's z-order, so the order of
            ' these calls matters. Among controls that share a container, wmp is raised first, and
            ' the five controls raised after it are drawn over it where they overlap. Button6,
            ' raised last, ends up on top. Reordering the calls changes which control covers
            ' which.
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            ' Assigning URL makes wmp load this ASX playlist. The file name is the channel name
            ' with its spaces removed plus a PAK suffix, and every Pakistan entry follows that
            ' pattern. So "HADI TV" maps to HadiTVPAK.asx, and "N VIBE TV" maps to NVibeTVPAK.asx.
            wmp.URL = "http://streams.example/extra/asx/Channel5PAK.asx?attredirects=0&d=1"
            ' The caption is the list text, a spaced double colon, then the country name. The
            ' test, the URL and this caption are three independent literals, so renaming a list
            ' item means editing all three together, or the block stops matching or shows a
            ' mismatched caption.
            Label2.Text = "CHANNEL 5 : : PAKISTAN"
        End If

        ' Same raise-and-play sequence as the block above; only the matched name, the playlist
        ' file and the caption differ.
        If ListBoxPAKISTAN.SelectedItem = "DAWATE ISLAMI" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/DawateIslamiPAK.asx?attredirects=0&d=1"
            Label2.Text = "DAWATE ISLAMI : : PAKISTAN"
        End If

        If ListBoxPAKISTAN.SelectedItem = "HADI TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/HadiTVPAK.asx?attredirects=0&d=1"
            Label2.Text = "HADI TV : : PAKISTAN"
        End If

        If ListBoxPAKISTAN.SelectedItem = "HAQ TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/HaqTVPAK.asx?attredirects=0&d=1"
            Label2.Text = "HAQ TV : : PAKISTAN"
        End If

        If ListBoxPAKISTAN.SelectedItem = "N VIBE TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/NVibeTVPAK.asx?attredirects=0&d=1"
            Label2.Text = "N VIBE TV : : PAKISTAN"
        End If

        If ListBoxPAKISTAN.SelectedItem = "ROHI TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/RohiTVPAK.asx?attredirects=0&d=1"
            Label2.Text = "ROHI TV : : PAKISTAN"
        End If

        ' This is the last Pakistan test. A name added to ListBoxPAKISTAN needs its own block
        ' here, otherwise double-clicking it changes nothing.
        If ListBoxPAKISTAN.SelectedItem = "ROYAL NEWS CHANNEL" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/RoyalNewsChannelPAK.asx?attredirects=0&d=1"
            Label2.Text = "ROYAL NEWS CHANNEL : : PAKISTAN"
        End If

    End Sub


    ''' <summary>
    ''' Handles the Peru list the same way as the Pakistan handler: seven distinct names, each
    ''' tested independently. The playlist files here end in PERU, the same word the caption uses,
    ''' whereas the Pakistan files use PAK. Whichever block matches leaves Label2 reading, for
    ''' example, "CONGRESO : : PERU".
    ''' </summary>
    Private Sub ListBoxPERU_DoubleClick(sender As System.Object, e As System.EventArgs) Handles ListBoxPERU.DoubleClick

        If ListBoxPERU.SelectedItem = "BETHEL" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            ' Playlist naming follows the same pattern as the other handlers: "BETHEL" becomes
            ' BethelPERU.asx.
            wmp.URL = "http://streams.example/extra/asx/BethelPERU.asx?attredirects=0&d=1"
            Label2.Text = "BETHEL : : PERU"
        End If

        If ListBoxPERU.SelectedItem = "CONGRESO" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/CongresoPERU.asx?attredirects=0&d=1"
            Label2.Text = "CONGRESO : : PERU"
        End If

        If ListBoxPERU.SelectedItem = "FREQUENCIA LATINA" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/FrequenciaLatinaPERU.asx?attredirects=0&d=1"
            Label2.Text = "FREQUENCIA LATINA : : PERU"
        End If

        ' The literal includes digits and an inner space, and the whole text must match. The file
        ' name drops the space, giving JN19TVPERU.asx, while the caption keeps it as "JN19 TV : :
        ' PERU".
        If ListBoxPERU.SelectedItem = "JN19 TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/JN19TVPERU.asx?attredirects=0&d=1"
            Label2.Text = "JN19 TV : : PERU"
        End If

        If ListBoxPERU.SelectedItem = "PACIFICO TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/PacificoTVPERU.asx?attredirects=0&d=1"
            Label2.Text = "PACIFICO TV : : PERU"
        End If

        ' "RBC TELEVISION" maps to RBCTelevisionPERU.asx. Only the acronym stays upper case in the
        ' file name, so the file name cannot be built by simply removing spaces from the list
        ' text.
        If ListBoxPERU.SelectedItem = "RBC TELEVISION" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/RBCTelevisionPERU.asx?attredirects=0&d=1"
            Label2.Text = "RBC TELEVISION : : PERU"
        End If

        ' The last Peru test. The digit stays in the file name, giving TevesurCanal9PERU.asx.
        If ListBoxPERU.SelectedItem = "TEVESUR CANAL 9" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/TevesurCanal9PERU.asx?attredirects=0&d=1"
            Label2.Text = "TEVESUR CANAL 9 : : PERU"
        End If
    End Sub


    ''' <summary>
    ''' Handles the shortest list, with three distinct names. The playlist files use the full word
    ''' PHILIPPINES as their suffix. Selecting "NET 25" plays Net25PHILIPPINES.asx and captions
    ''' Label2 "NET 25 : : PHILIPPINES".
    ''' </summary>
    Private Sub ListBoxPHILIPPINES_DoubleClick(sender As System.Object, e As System.EventArgs) Handles ListBoxPHILIPPINES.DoubleClick

        If ListBoxPHILIPPINES.SelectedItem = "ABS CBN NEWS" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/ABSCBNNewsPHILIPPINES.asx?attredirects=0&d=1"
            Label2.Text = "ABS CBN NEWS : : PHILIPPINES"
        End If

        ' The matched name has no spaces, so the file name is the name plus the suffix:
        ' DZRHPHILIPPINES.asx.
        If ListBoxPHILIPPINES.SelectedItem = "DZRH" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/DZRHPHILIPPINES.asx?attredirects=0&d=1"
            Label2.Text = "DZRH : : PHILIPPINES"
        End If

        If ListBoxPHILIPPINES.SelectedItem = "NET 25" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/Net25PHILIPPINES.asx?attredirects=0&d=1"
            Label2.Text = "NET 25 : : PHILIPPINES"
        End If
    End Sub


    ''' <summary>
    ''' Handles the Poland list, the longest here with fifteen distinct names, each tested
    ''' independently. The playlist files use the short suffix POL, while captions spell out POLAND,
    ''' so the two must be edited separately when an entry changes.
    ''' </summary>
    Private Sub ListBoxPOLAND_DoubleClick(sender As System.Object, e As System.EventArgs) Handles ListBoxPOLAND.DoubleClick

        ' Example: selecting "ALE KINO" sets wmp.URL to AleKinoPOL.asx and Label2 to "ALE KINO : :
        ' POLAND". The controls are raised in the same order as in every other branch.
        If ListBoxPOLAND.SelectedItem = "ALE KINO" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/AleKinoPOL.asx?attredirects=0&d=1"
            Label2.Text = "ALE KINO : : POLAND"
        End If

        If ListBoxPOLAND.SelectedItem = "DAMI RADOM" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/DamiRadomPOL.asx?attredirects=0&d=1"
            Label2.Text = "DAMI RADOM : : POLAND"
        End If

        If ListBoxPOLAND.SelectedItem = "ESKA TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/ESKATVPOL.asx?attredirects=0&d=1"
            Label2.Text = "ESKA TV : : POLAND"
        End If

        If ListBoxPOLAND.SelectedItem = "INTERIA" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/InteriaPOL.asx?attredirects=0&d=1"
            Label2.Text = "INTERIA : : POLAND"
        End If

        ' Matching is whole-string equality, not a prefix or substring test. So "ITV" does not
        ' match "ESKA TV" or any other item containing those letters.
        If ListBoxPOLAND.SelectedItem = "ITV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/ITVPOL.asx?attredirects=0&d=1"
            Label2.Text = "ITV : : POLAND"
        End If

        If ListBoxPOLAND.SelectedItem = "SFERA TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/SferaTVPOL.asx?attredirects=0&d=1"
            Label2.Text = "SFERA TV : : POLAND"
        End If

        If ListBoxPOLAND.SelectedItem = "TELEWIZJA CTV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/TelewizjaCTVPOL.asx?attredirects=0&d=1"
            Label2.Text = "TELEWIZJA CTV : : POLAND"
        End If

        If ListBoxPOLAND.SelectedItem = "TOYA TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/ToyaTVPOL.asx?attredirects=0&d=1"
            Label2.Text = "TOYA TV : : POLAND"
        End If

        If ListBoxPOLAND.SelectedItem = "TTK" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/TTKPOL.asx?attredirects=0&d=1"
            Label2.Text = "TTK : : POLAND"
        End If

        ' "TV 7" and "TVN 24" differ in where the space falls. They map to TV7POL.asx and
        ' TVN24POL.asx respectively. Swapping the literals between blocks would play the wrong
        ' stream under the right caption.
        If ListBoxPOLAND.SelectedItem = "TV 7" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/TV7POL.asx?attredirects=0&d=1"
            Label2.Text = "TV 7 : : POLAND"
        End If

        ' Several Polish names begin with "TV ". Because only exact equality selects a block, "TV
        ' ASTA", "TV LOMZA", "TV MASTER" and "TV TRWAM" never match each other's blocks.
        If ListBoxPOLAND.SelectedItem = "TV ASTA" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/TVAstaPOL.asx?attredirects=0&d=1"
            Label2.Text = "TV ASTA : : POLAND"
        End If

        If ListBoxPOLAND.SelectedItem = "TV LOMZA" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/TVLomzaPOL.asx?attredirects=0&d=1"
            Label2.Text = "TV LOMZA : : POLAND"
        End If

        If ListBoxPOLAND.SelectedItem = "TV MASTER" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/TVMasterPOL.asx?attredirects=0&d=1"
            Label2.Text = "TV MASTER : : POLAND"
        End If

        If ListBoxPOLAND.SelectedItem = "TVN 24" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/TVN24POL.asx?attredirects=0&d=1"
            Label2.Text = "TVN 24 : : POLAND"
        End If

        ' The last Poland test. A new entry in ListBoxPOLAND needs its own block with a POL
        ' playlist and a POLAND caption.
        If ListBoxPOLAND.SelectedItem = "TV TRWAM" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/TVTrwamPOL.asx?attredirects=0&d=1"
            Label2.Text = "TV TRWAM : : POLAND"
        End If
    End Sub


    ''' <summary>
    ''' Handles the Portugal list with thirteen distinct names, each tested independently. Here both
    ''' the playlist suffix and the caption use the full word PORTUGAL. As elsewhere, a
    ''' double-clicked item whose text matches none of the literals leaves the player, Flash1 and
    ''' Label2 as they were.
    ''' </summary>
    Private Sub ListBoxPORTUGAL_DoubleClick(sender As System.Object, e As System.EventArgs) Handles ListBoxPORTUGAL.DoubleClick

        If ListBoxPORTUGAL.SelectedItem = "CANAL PARLAMENTO" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/CanalParlamentoPORTUGAL.asx?attredirects=0&d=1"
            Label2.Text = "CANAL PARLAMENTO : : PORTUGAL"
        End If

        If ListBoxPORTUGAL.SelectedItem = "ENLACE" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/EnlacePORTUGAL.asx?attredirects=0&d=1"
            Label2.Text = "ENLACE : : PORTUGAL"
        End If

        If ListBoxPORTUGAL.SelectedItem = "HI LIFE TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/HiLifeTVPORTUGAL.asx?attredirects=0&d=1"
            Label2.Text = "HI LIFE TV : : PORTUGAL"
        End If

        ' This is the longest literal in the handler, and the whole text must match. Its file
        ' name, LusophonieParisiennePORTUGAL.asx, is the two words run together.
        If ListBoxPORTUGAL.SelectedItem = "LUSOPHONIE PARISIENNE" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/LusophonieParisiennePORTUGAL.asx?attredirects=0&d=1"
            Label2.Text = "LUSOPHONIE PARISIENNE : : PORTUGAL"
        End If

        ' Five names in this list start with "RTP". Each is a separate literal compared in full,
        ' so "RTP 1" plays RTP1PORTUGAL.asx and can never trigger the "RTP 2" block.
        If ListBoxPORTUGAL.SelectedItem = "RTP 1" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/RTP1PORTUGAL.asx?attredirects=0&d=1"
            Label2.Text = "RTP 1 : : PORTUGAL"
        End If

        If ListBoxPORTUGAL.SelectedItem = "RTP 2" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/RTP2PORTUGAL.asx?attredirects=0&d=1"
            Label2.Text = "RTP 2 : : PORTUGAL"
        End If

        If ListBoxPORTUGAL.SelectedItem = "RTP DIRECTO" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/RTPDirectoPORTUGAL.asx?attredirects=0&d=1"
            Label2.Text = "RTP DIRECTO : : PORTUGAL"
        End If

        If ListBoxPORTUGAL.SelectedItem = "RTP NOTICIAS" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/RTPNoticiasPORTUGAL.asx?attredirects=0&d=1"
            Label2.Text = "RTP NOTICIAS : : PORTUGAL"
        End If

        ' "RTPN" has no space and is a different item from "RTP NOTICIAS". It maps to
        ' RTPNPORTUGAL.asx, while "RTP NOTICIAS" maps to RTPNoticiasPORTUGAL.asx.
        If ListBoxPORTUGAL.SelectedItem = "RTPN" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/RTPNPORTUGAL.asx?attredirects=0&d=1"
            Label2.Text = "RTPN : : PORTUGAL"
        End If

        ' The acronym stays upper case in the file name while the other words do not, giving
        ' SICContosTradicionaisPORTUGAL.asx.
        If ListBoxPORTUGAL.SelectedItem = "SIC CONTOS TRADICIONAIS" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/SICContosTradicionaisPORTUGAL.asx?attredirects=0&d=1"
            Label2.Text = "SIC CONTOS TRADICIONAIS : : PORTUGAL"
        End If

        If ListBoxPORTUGAL.SelectedItem = "SUL TV" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/SulTVPORTUGAL.asx?attredirects=0&d=1"
            Label2.Text = "SUL TV : : PORTUGAL"
        End If

        If ListBoxPORTUGAL.SelectedItem = "TV CIENCIA" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/TVCienciaPORTUGAL.asx?attredirects=0&d=1"
            Label2.Text = "TV CIENCIA : : PORTUGAL"
        End If

        ' The last Portugal test. On a match Label2 reads "TV GAIA GLOBAL : : PORTUGAL" and wmp
        ' loads TVGaiaGlobalPORTUGAL.asx.
        If ListBoxPORTUGAL.SelectedItem = "TV GAIA GLOBAL" Then
            Flash1.Movie = """"
            wmp.BringToFront()
            Button4.BringToFront()
            Button16.BringToFront()
            Label2.BringToFront()
            TextBox1.BringToFront()
            Button6.BringToFront()

            wmp.URL = "http://streams.example/extra/asx/TVGaiaGlobalPORTUGAL.asx?attredirects=0&d=1"
            Label2.Text = "TV GAIA GLOBAL : : PORTUGAL"
        End If
    End Sub
End Class
