Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' Adds the channel picked in the current country's list to FAVORITES as "&lt;channel&gt; : :
    ''' &lt;CODE&gt;". The country comes from ComboBox1.Text, so each country needs a matching If
    ''' block below. If the combo text matches no block, or the matching list box has nothing
    ''' selected, the click does nothing and gives no feedback. Each block builds the entry string
    ''' twice, once for the duplicate check and once for the Add. The two literals must stay
    ''' identical, or the check will never find what was added and the same channel can be added
    ''' again on every click.
    ''' </summary>
    Private Sub ADDTOFAVORITESToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ADDTOFAVORITESToolStripMenuItem.Click
        ' VB's And evaluates both sides, unlike AndAlso. The SelectedItems count of every
        ' country's list box is therefore read on each click, even when the country text does not
        ' match. The comparison is exact, ordinal and case-sensitive, so the literal must equal
        ' the combo item text character for character. "afghanistan" or "AFGHANISTAN " with a
        ' trailing space would not match.
        If ComboBox1.Text = "AFGHANISTAN" And ListBoxAFGHANISTAN.SelectedItems.Count > 0 Then
            ' The entry string is the favourite's whole identity. Picking "NEWS 1" here gives
            ' "NEWS 1 : : AFG". Contains compares the stored strings by value, so the same text is
            ' found again on a second click. On a hit, Dialog4.Show() opens the notice modelessly,
            ' and the handler carries on without waiting for it to close.
            If Not FAVORITES.Items.Contains(ListBoxAFGHANISTAN.SelectedItem + " : : AFG") Then
                ' SelectedItems.Count > 0 above guarantees SelectedItem is set at this point. In a
                ' multi-select list, SelectedItem is only the first selected item, so only one
                ' channel is added per click.
                FAVORITES.Items.Add(ListBoxAFGHANISTAN.SelectedItem + " : : AFG")
            Else : Dialog4.Show()

            End If
        End If
        ' These blocks are separate Ifs rather than ElseIf, so every block is tested on each
        ' click. Only one can match, because the country literals are all distinct and compared
        ' for equality. The country code is part of the key. "NEWS 1 : : AFG" and "NEWS 1 : : ALB"
        ' are different entries, so a channel with the same name can be a favourite once per
        ' country.
        If ComboBox1.Text = "ALBANIA" And ListBoxALBANIA.SelectedItems.Count > 0 Then
            ' Contains has to run before Add. If the two were swapped, the check would always find
            ' the entry just stored, so Dialog4 would open even on the first pick of a channel.
            If Not FAVORITES.Items.Contains(ListBoxALBANIA.SelectedItem + " : : ALB") Then
                ' This Add is reached only when the check above misses. Picking the same Albanian
                ' channel twice leaves one "X : : ALB" entry in FAVORITES, and Dialog4 opens on
                ' the second click.
                FAVORITES.Items.Add(ListBoxALBANIA.SelectedItem + " : : ALB")
            Else : Dialog4.Show()

            End If
        End If
        ' "ANDORRA" in quotes is compared text, and the bare And after it is the operator. In the
        ' entry below, "AND" is also inside quotes, so it is plain text and never read as the
        ' keyword.
        If ComboBox1.Text = "ANDORRA" And ListBoxANDORRA.SelectedItems.Count > 0 Then
            ' A channel "TV" here gives "TV : : AND", which is 10 characters. Every entry is the
            ' channel text plus the same eight extra characters: five for the separator and three
            ' for the code.
            If Not FAVORITES.Items.Contains(ListBoxANDORRA.SelectedItem + " : : AND") Then
                FAVORITES.Items.Add(ListBoxANDORRA.SelectedItem + " : : AND")
            Else : Dialog4.Show()

            End If
        End If
        ' The code is a fixed literal, not derived from the country name. "ANTIGUA AND BARBUDA"
        ' with list box ListBoxANTIGUAANDBARBUDA gives "ANT". Renaming a code means the new text
        ' no longer matches entries already in FAVORITES under the old code.
        If ComboBox1.Text = "ANTIGUA AND BARBUDA" And ListBoxANTIGUAANDBARBUDA.SelectedItems.Count > 0 Then
            ' The four-word label keeps all three of its spaces in the compared literal. Text that
            ' differs only in spacing, such as a doubled space between words, fails this test and
            ' falls through every block.
            If Not FAVORITES.Items.Contains(ListBoxANTIGUAANDBARBUDA.SelectedItem + " : : ANT") Then
                ' Here Else sits directly above End If with no blank line. The blank lines inside
                ' the other blocks are layout only and change nothing that runs.
                FAVORITES.Items.Add(ListBoxANTIGUAANDBARBUDA.SelectedItem + " : : ANT")
            Else : Dialog4.Show()
            End If
        End If
        ' "SPORT" in ListBoxARGENTINA gives "SPORT : : ARG", 13 characters: five for the name,
        ' five for " : : " and three for "ARG".
        If ComboBox1.Text = "ARGENTINA" And ListBoxARGENTINA.SelectedItems.Count > 0 Then
            ' SelectedItem is typed Object, so + is resolved at run time, and with string items it
            ' joins the two texts. The string is built separately for this test and for the Add,
            ' so both sides must be edited together.
            If Not FAVORITES.Items.Contains(ListBoxARGENTINA.SelectedItem + " : : ARG") Then
                FAVORITES.Items.Add(ListBoxARGENTINA.SelectedItem + " : : ARG")
            Else : Dialog4.Show()

            End If
        End If
        ' ARMENIA's code "ARM" and ARGENTINA's "ARG" differ only in their last letter. Contains
        ' compares whole strings, so "X : : ARM" and "X : : ARG" remain two separate entries.
        If ComboBox1.Text = "ARMENIA" And ListBoxARMENIA.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxARMENIA.SelectedItem + " : : ARM") Then
                FAVORITES.Items.Add(ListBoxARMENIA.SelectedItem + " : : ARM")
            Else : Dialog4.Show()

            End If
        End If
        ' AUSTRALIA is tagged "AUS" and AUSTRIA, in the next block, "AUT". If one block carried
        ' the other's code, a channel name shared by both lists would be seen as already added by
        ' the other country.
        If ComboBox1.Text = "AUSTRALIA" And ListBoxAUSTRALIA.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxAUSTRALIA.SelectedItem + " : : AUS") Then
                FAVORITES.Items.Add(ListBoxAUSTRALIA.SelectedItem + " : : AUS")
            Else : Dialog4.Show()

            End If
        End If
        If ComboBox1.Text = "AUSTRIA" And ListBoxAUSTRIA.SelectedItems.Count > 0 Then
            ' The comparison is case-sensitive. An Austrian item "news" gives "news : : AUT",
            ' which does not equal an existing "NEWS : : AUT", so both are stored as separate
            ' favourites.
            If Not FAVORITES.Items.Contains(ListBoxAUSTRIA.SelectedItem + " : : AUT") Then
                FAVORITES.Items.Add(ListBoxAUSTRIA.SelectedItem + " : : AUT")
            Else : Dialog4.Show()

            End If
        End If
        ' The channel is read only from ListBoxAZERBAIJAN. Whatever is selected in other
        ' countries' list boxes has no effect while the combo shows this label.
        If ComboBox1.Text = "AZERBAIJAN" And ListBoxAZERBAIJAN.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxAZERBAIJAN.SelectedItem + " : : AZE") Then
                FAVORITES.Items.Add(ListBoxAZERBAIJAN.SelectedItem + " : : AZE")
            Else : Dialog4.Show()

            End If
        End If
        ' ListBoxBAHRAIN keeps its selection between clicks. Pressing the menu item again without
        ' changing it rebuilds the same "X : : BRN" string, finds it, and lands on Dialog4.
        If ComboBox1.Text = "BAHRAIN" And ListBoxBAHRAIN.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxBAHRAIN.SelectedItem + " : : BRN") Then
                FAVORITES.Items.Add(ListBoxBAHRAIN.SelectedItem + " : : BRN")
            Else : Dialog4.Show()

            End If
        End If
        ' The item text is stored exactly as it is. An item that itself contains " : : " produces
        ' an entry with two separators, and anything splitting entries on that separator gets more
        ' than two parts.
        If ComboBox1.Text = "BANGLADESH" And ListBoxBANGLADESH.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxBANGLADESH.SelectedItem + " : : BAN") Then
                FAVORITES.Items.Add(ListBoxBANGLADESH.SelectedItem + " : : BAN")
            Else : Dialog4.Show()

            End If
        End If
        ' BELARUS is "BLR" and BELGIUM, in the next block, is "BEL". The labels share the letters
        ' "BEL", but only Belgium's entries end in that code.
        If ComboBox1.Text = "BELARUS" And ListBoxBELARUS.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxBELARUS.SelectedItem + " : : BLR") Then
                FAVORITES.Items.Add(ListBoxBELARUS.SelectedItem + " : : BLR")
            Else : Dialog4.Show()

            End If
        End If
        If ComboBox1.Text = "BELGIUM" And ListBoxBELGIUM.SelectedItems.Count > 0 Then
            ' A hit here only opens Dialog4. FAVORITES is not changed on that path, so the
            ' existing entry keeps its place and no second copy appears.
            If Not FAVORITES.Items.Contains(ListBoxBELGIUM.SelectedItem + " : : BEL") Then
                FAVORITES.Items.Add(ListBoxBELGIUM.SelectedItem + " : : BEL")
            Else : Dialog4.Show()

            End If
        End If
        ' This block sits out of alphabetical order, which has no effect, because at most one
        ' block matches per click. New countries can go anywhere, as long as the combo literal,
        ' the list box and both copies of the code agree.
        If ComboBox1.Text = "USA" And ListBoxUSA.SelectedItems.Count > 0 Then
            ' Here the code is the same text as the combo label, so the tail of each entry repeats
            ' what the combo showed when it was added.
            If Not FAVORITES.Items.Contains(ListBoxUSA.SelectedItem + " : : USA") Then
                FAVORITES.Items.Add(ListBoxUSA.SelectedItem + " : : USA")
            Else : Dialog4.Show()

            End If
        End If
        ' With BELIZE in the combo but nothing selected in ListBoxBELIZE, the outer test is False.
        ' Neither FAVORITES nor Dialog4 is touched, and the other blocks cannot match this label.
        If ComboBox1.Text = "BELIZE" And ListBoxBELIZE.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxBELIZE.SelectedItem + " : : BIZ") Then
                FAVORITES.Items.Add(ListBoxBELIZE.SelectedItem + " : : BIZ")
            Else : Dialog4.Show()

            End If
        End If
        ' BENIN uses "BEN", its first three letters, while BELIZE just above uses "BIZ". No rule
        ' turns a label into its code, so each code has to be read from its own block.
        If ComboBox1.Text = "BENIN" And ListBoxBENIN.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxBENIN.SelectedItem + " : : BEN") Then
                FAVORITES.Items.Add(ListBoxBENIN.SelectedItem + " : : BEN")
            Else : Dialog4.Show()

            End If
        End If
        If ComboBox1.Text = "BOLIVIA" And ListBoxBOLIVIA.SelectedItems.Count > 0 Then
            ' Leading and trailing spaces in the item are kept. " CH " gives " CH  : : BOL", with
            ' two spaces before the first colon, which is a different string from "CH : : BOL".
            If Not FAVORITES.Items.Contains(ListBoxBOLIVIA.SelectedItem + " : : BOL") Then
                FAVORITES.Items.Add(ListBoxBOLIVIA.SelectedItem + " : : BOL")
            Else : Dialog4.Show()

            End If
        End If
        ' BRAZIL is tagged "BRA" and BRUNEI, in the next block, "BRU". The two codes share their
        ' first two letters, so only the third letter tells these countries' entries apart.
        If ComboBox1.Text = "BRAZIL" And ListBoxBRAZIL.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxBRAZIL.SelectedItem + " : : BRA") Then
                FAVORITES.Items.Add(ListBoxBRAZIL.SelectedItem + " : : BRA")
            Else : Dialog4.Show()

            End If
        End If
        If ComboBox1.Text = "BRUNEI" And ListBoxBRUNEI.SelectedItems.Count > 0 Then
            ' In a multi-select list with three channels selected, one click adds only the first.
            ' The next click with the same selection finds that entry and opens Dialog4, and the
            ' other two are never added.
            If Not FAVORITES.Items.Contains(ListBoxBRUNEI.SelectedItem + " : : BRU") Then
                FAVORITES.Items.Add(ListBoxBRUNEI.SelectedItem + " : : BRU")
            Else : Dialog4.Show()

            End If
        End If
        ' Only the combo text picks the block. Which list box happens to be on screen plays no
        ' part, so the selection must be in ListBoxBULGARIA when the combo reads BULGARIA.
        If ComboBox1.Text = "BULGARIA" And ListBoxBULGARIA.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxBULGARIA.SelectedItem + " : : BUL") Then
                FAVORITES.Items.Add(ListBoxBULGARIA.SelectedItem + " : : BUL")
            Else : Dialog4.Show()

            End If
        End If
        ' CAMBODIA takes "CAM", and CAMEROON, in the next block, takes "CMR". The labels start
        ' with the same three letters, but their entries end in different codes.
        If ComboBox1.Text = "CAMBODIA" And ListBoxCAMBODIA.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxCAMBODIA.SelectedItem + " : : CAM") Then
                FAVORITES.Items.Add(ListBoxCAMBODIA.SelectedItem + " : : CAM")
            Else : Dialog4.Show()

            End If
        End If
        If ComboBox1.Text = "CAMEROON" And ListBoxCAMEROON.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxCAMEROON.SelectedItem + " : : CMR") Then
                FAVORITES.Items.Add(ListBoxCAMEROON.SelectedItem + " : : CMR")
            Else : Dialog4.Show()

            End If
        End If
        ' An item whose text is empty gives " : : CAN". That is eight characters with nothing
        ' before the separator, and it is checked and stored like any other entry.
        If ComboBox1.Text = "CANADA" And ListBoxCANADA.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxCANADA.SelectedItem + " : : CAN") Then
                FAVORITES.Items.Add(ListBoxCANADA.SelectedItem + " : : CAN")
            Else : Dialog4.Show()

            End If
        End If
        ' CHAD, CHILE and CHINA begin alike, and their codes "CHA", "CHI" and "CHN" keep their
        ' entries apart. Entries for all three differ only in the final letter of the code.
        If ComboBox1.Text = "CHAD" And ListBoxCHAD.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxCHAD.SelectedItem + " : : CHA") Then
                FAVORITES.Items.Add(ListBoxCHAD.SelectedItem + " : : CHA")
            Else : Dialog4.Show()

            End If
        End If
        If ComboBox1.Text = "CHILE" And ListBoxCHILE.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxCHILE.SelectedItem + " : : CHI") Then
                FAVORITES.Items.Add(ListBoxCHILE.SelectedItem + " : : CHI")
            Else : Dialog4.Show()

            End If
        End If
        If ComboBox1.Text = "CHINA" And ListBoxCHINA.SelectedItems.Count > 0 Then
            ' The check looks for this exact string among the items already in FAVORITES. It finds
            ' earlier adds from this block, whichever country block ran last.
            If Not FAVORITES.Items.Contains(ListBoxCHINA.SelectedItem + " : : CHN") Then
                FAVORITES.Items.Add(ListBoxCHINA.SelectedItem + " : : CHN")
            Else : Dialog4.Show()

            End If
        End If
        If ComboBox1.Text = "COLOMBIA" And ListBoxCOLOMBIA.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxCOLOMBIA.SelectedItem + " : : COL") Then
                ' After this Add, the handler still goes on to test every later block. None of
                ' them can match, because the combo text is now known to be COLOMBIA.
                FAVORITES.Items.Add(ListBoxCOLOMBIA.SelectedItem + " : : COL")
            Else : Dialog4.Show()

            End If
        End If
        ' The combo text is "CONGO" with the code "CGO". Label and code are independent literals,
        ' so neither can be worked out from the other when adding or editing a block.
        If ComboBox1.Text = "CONGO" And ListBoxCONGO.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxCONGO.SelectedItem + " : : CGO") Then
                ' The same selection under the same country always builds the same string. That
                ' repeatability is what lets the Contains test above recognise a channel picked
                ' before.
                FAVORITES.Items.Add(ListBoxCONGO.SelectedItem + " : : CGO")
            Else : Dialog4.Show()

            End If
        End If
        ' The space in "COSTA RICA" is part of the match. The combo text must hold exactly one
        ' space between the words for this block to run.
        If ComboBox1.Text = "COSTA RICA" And ListBoxCOSTARICA.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxCOSTARICA.SelectedItem + " : : CRC") Then
                FAVORITES.Items.Add(ListBoxCOSTARICA.SelectedItem + " : : CRC")
            Else : Dialog4.Show()

            End If
        End If
        ' The apostrophe is part of the combo text that must match. The list box name drops it and
        ' the spaces: ListBoxCOTEDIVOIRE.
        If ComboBox1.Text = "COTE D'IVOIRE" And ListBoxCOTEDIVOIRE.SelectedItems.Count > 0 Then
            ' The apostrophe belongs only to the combo label. Entries from this block carry just
            ' the channel text, the separator and "CIV".
            If Not FAVORITES.Items.Contains(ListBoxCOTEDIVOIRE.SelectedItem + " : : CIV") Then
                FAVORITES.Items.Add(ListBoxCOTEDIVOIRE.SelectedItem + " : : CIV")
            Else : Dialog4.Show()

            End If
        End If
        ' CUBA's code "CUB" is the first three letters of a four-letter label. A channel "TV" here
        ' becomes "TV : : CUB".
        If ComboBox1.Text = "CUBA" And ListBoxCUBA.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxCUBA.SelectedItem + " : : CUB") Then
                FAVORITES.Items.Add(ListBoxCUBA.SelectedItem + " : : CUB")
            Else : Dialog4.Show()

            End If
        End If
        If ComboBox1.Text = "CYPRUS" And ListBoxCYPRUS.SelectedItems.Count > 0 Then
            ' Contains only answers whether the string is present, not where it is. The handler
            ' needs no more than that, because on a hit it neither moves nor replaces the entry.
            If Not FAVORITES.Items.Contains(ListBoxCYPRUS.SelectedItem + " : : CYP") Then
                FAVORITES.Items.Add(ListBoxCYPRUS.SelectedItem + " : : CYP")
            Else : Dialog4.Show()

            End If
        End If
        ' The code "CZE" comes from the first word of the two-word label. The list box name joins
        ' both words with no space.
        If ComboBox1.Text = "CZECH REPUBLIC" And ListBoxCZECHREPUBLIC.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxCZECHREPUBLIC.SelectedItem + " : : CZE") Then
                FAVORITES.Items.Add(ListBoxCZECHREPUBLIC.SelectedItem + " : : CZE")
            Else : Dialog4.Show()

            End If
        End If
        ' DENMARK's block works like the others. A selected "X" is stored as "X : : DEN" once, and
        ' each later click with "X" still selected opens Dialog4.
        If ComboBox1.Text = "DENMARK" And ListBoxDENMARK.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxDENMARK.SelectedItem + " : : DEN") Then
                FAVORITES.Items.Add(ListBoxDENMARK.SelectedItem + " : : DEN")
            Else : Dialog4.Show()

            End If
        End If
        ' Multi-word labels keep their spaces in the string, "DOMINICAN REPUBLIC", but not in the
        ' control name, ListBoxDOMINICANREPUBLIC.
        If ComboBox1.Text = "DOMINICAN REPUBLIC" And ListBoxDOMINICANREPUBLIC.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxDOMINICANREPUBLIC.SelectedItem + " : : DOM") Then
                FAVORITES.Items.Add(ListBoxDOMINICANREPUBLIC.SelectedItem + " : : DOM")
            Else : Dialog4.Show()

            End If
        End If
        ' EGYPT is tagged "EGY". A selection change in ListBoxEGYPT between clicks leads to a new
        ' string, so the next click adds a second Egyptian entry rather than opening Dialog4.
        If ComboBox1.Text = "EGYPT" And ListBoxEGYPT.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxEGYPT.SelectedItem + " : : EGY") Then
                FAVORITES.Items.Add(ListBoxEGYPT.SelectedItem + " : : EGY")
            Else : Dialog4.Show()

            End If
        End If
        ' The code "ESA" takes its letters from both words of "EL SALVADOR", "E" from the first
        ' and "SA" from the second, unlike most blocks, which use one word.
        If ComboBox1.Text = "EL SALVADOR" And ListBoxELSALVADOR.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxELSALVADOR.SelectedItem + " : : ESA") Then
                FAVORITES.Items.Add(ListBoxELSALVADOR.SelectedItem + " : : ESA")
            Else : Dialog4.Show()

            End If
        End If
        ' ESTONIA uses "EST". Its entries look like "X : : EST", and only the code tells them
        ' apart from "X : : ESA" or "X : : ESP" for the same channel text.
        If ComboBox1.Text = "ESTONIA" And ListBoxESTONIA.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxESTONIA.SelectedItem + " : : EST") Then
                FAVORITES.Items.Add(ListBoxESTONIA.SelectedItem + " : : EST")
            Else : Dialog4.Show()

            End If
        End If
        ' FINLAND is tagged "FIN". This block runs only when the combo text is exactly "FINLAND"
        ' and ListBoxFINLAND has at least one item selected.
        If ComboBox1.Text = "FINLAND" And ListBoxFINLAND.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxFINLAND.SelectedItem + " : : FIN") Then
                FAVORITES.Items.Add(ListBoxFINLAND.SelectedItem + " : : FIN")
            Else : Dialog4.Show()

            End If
        End If
        ' For FRANCE the code is "FRA". A French "INFO" is stored as "INFO : : FRA", and a French
        ' "info" is stored as a second, separate entry.
        If ComboBox1.Text = "FRANCE" And ListBoxFRANCE.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxFRANCE.SelectedItem + " : : FRA") Then
                FAVORITES.Items.Add(ListBoxFRANCE.SelectedItem + " : : FRA")
            Else : Dialog4.Show()

            End If
        End If
        ' GEORGIA is tagged "GEO". If Dialog4 is already open when this block hits a repeat, it is
        ' shown again and the handler carries on to the remaining blocks.
        If ComboBox1.Text = "GEORGIA" And ListBoxGEORGIA.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxGEORGIA.SelectedItem + " : : GEO") Then
                FAVORITES.Items.Add(ListBoxGEORGIA.SelectedItem + " : : GEO")
            Else : Dialog4.Show()

            End If
        End If
        ' GERMANY is "GER" and GREECE, in the next block, "GRE". These codes use the same letters
        ' in a different order, so a single swapped letter moves an entry to the other country.
        If ComboBox1.Text = "GERMANY" And ListBoxGERMANY.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxGERMANY.SelectedItem + " : : GER") Then
                FAVORITES.Items.Add(ListBoxGERMANY.SelectedItem + " : : GER")
            Else : Dialog4.Show()

            End If
        End If
        If ComboBox1.Text = "GREECE" And ListBoxGREECE.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxGREECE.SelectedItem + " : : GRE") Then
                FAVORITES.Items.Add(ListBoxGREECE.SelectedItem + " : : GRE")
            Else : Dialog4.Show()

            End If
        End If
        ' GUATEMALA is tagged "GUA". The nine-letter label is compared in full, so a shortened
        ' combo text such as "GUATEMAL" matches no block.
        If ComboBox1.Text = "GUATEMALA" And ListBoxGUATEMALA.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxGUATEMALA.SelectedItem + " : : GUA") Then
                FAVORITES.Items.Add(ListBoxGUATEMALA.SelectedItem + " : : GUA")
            Else : Dialog4.Show()

            End If
        End If
        ' HAITI uses "HAI". With the combo on HAITI, a selection left over in another country's
        ' list box cannot be added.
        If ComboBox1.Text = "HAITI" And ListBoxHAITI.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxHAITI.SelectedItem + " : : HAI") Then
                FAVORITES.Items.Add(ListBoxHAITI.SelectedItem + " : : HAI")
            Else : Dialog4.Show()

            End If
        End If
        ' HONDURAS is tagged "HON". The entry is "X : : HON", built the same way as in every other
        ' block.
        If ComboBox1.Text = "HONDURAS" And ListBoxHONDURAS.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxHONDURAS.SelectedItem + " : : HON") Then
                FAVORITES.Items.Add(ListBoxHONDURAS.SelectedItem + " : : HON")
            Else : Dialog4.Show()

            End If
        End If
        ' HUNGARY takes "HUN". After a first add, a repeat click with the same channel selected
        ' opens Dialog4 and leaves the count of items in FAVORITES unchanged.
        If ComboBox1.Text = "HUNGARY" And ListBoxHUNGARY.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxHUNGARY.SelectedItem + " : : HUN") Then
                FAVORITES.Items.Add(ListBoxHUNGARY.SelectedItem + " : : HUN")
            Else : Dialog4.Show()

            End If
        End If
        ' ICELAND is tagged "ISL" and ISRAEL, further down, "ISR". The two codes share "IS", so
        ' only their last letters separate entries from these two lists.
        If ComboBox1.Text = "ICELAND" And ListBoxICELAND.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxICELAND.SelectedItem + " : : ISL") Then
                FAVORITES.Items.Add(ListBoxICELAND.SelectedItem + " : : ISL")
            Else : Dialog4.Show()

            End If
        End If
        ' INDIA is "IND" and INDONESIA, in the next block, "INA". Although INDONESIA begins with
        ' INDIA's first four letters, the exact comparison sends each label only to its own block.
        If ComboBox1.Text = "INDIA" And ListBoxINDIA.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxINDIA.SelectedItem + " : : IND") Then
                FAVORITES.Items.Add(ListBoxINDIA.SelectedItem + " : : IND")
            Else : Dialog4.Show()

            End If
        End If
        If ComboBox1.Text = "INDONESIA" And ListBoxINDONESIA.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxINDONESIA.SelectedItem + " : : INA") Then
                FAVORITES.Items.Add(ListBoxINDONESIA.SelectedItem + " : : INA")
            Else : Dialog4.Show()

            End If
        End If
        ' IRAN, IRAQ and IRELAND, here and in the next two blocks, all begin "IR". Their codes
        ' "IRI", "IRQ" and "IRL" keep their entries distinct.
        If ComboBox1.Text = "IRAN" And ListBoxIRAN.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxIRAN.SelectedItem + " : : IRI") Then
                FAVORITES.Items.Add(ListBoxIRAN.SelectedItem + " : : IRI")
            Else : Dialog4.Show()

            End If
        End If
        ' IRAQ and IRAN differ only in their last letter. Because the match is exact, selecting
        ' either one never runs the other's block.
        If ComboBox1.Text = "IRAQ" And ListBoxIRAQ.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxIRAQ.SelectedItem + " : : IRQ") Then
                FAVORITES.Items.Add(ListBoxIRAQ.SelectedItem + " : : IRQ")
            Else : Dialog4.Show()

            End If
        End If
        If ComboBox1.Text = "IRELAND" And ListBoxIRELAND.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxIRELAND.SelectedItem + " : : IRL") Then
                FAVORITES.Items.Add(ListBoxIRELAND.SelectedItem + " : : IRL")
            Else : Dialog4.Show()

            End If
        End If
        ' ISRAEL is tagged "ISR". Entries end with the code, so a favourite shows which list it
        ' came from only through those last three letters.
        If ComboBox1.Text = "ISRAEL" And ListBoxISRAEL.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxISRAEL.SelectedItem + " : : ISR") Then
                FAVORITES.Items.Add(ListBoxISRAEL.SelectedItem + " : : ISR")
            Else : Dialog4.Show()

            End If
        End If
        ' ITALY takes "ITA". A channel "RAI 1" becomes "RAI 1 : : ITA", 13 characters.
        If ComboBox1.Text = "ITALY" And ListBoxITALY.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxITALY.SelectedItem + " : : ITA") Then
                FAVORITES.Items.Add(ListBoxITALY.SelectedItem + " : : ITA")
            Else : Dialog4.Show()

            End If
        End If
        ' JAPAN is tagged "JPN". This code skips the label's second letter rather than taking its
        ' first three.
        If ComboBox1.Text = "JAPAN" And ListBoxJAPAN.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxJAPAN.SelectedItem + " : : JPN") Then
                FAVORITES.Items.Add(ListBoxJAPAN.SelectedItem + " : : JPN")
            Else : Dialog4.Show()

            End If
        End If
        If ComboBox1.Text = "JORDAN" And ListBoxJORDAN.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxJORDAN.SelectedItem + " : : JOR") Then
                FAVORITES.Items.Add(ListBoxJORDAN.SelectedItem + " : : JOR")
            Else : Dialog4.Show()

            End If
        End If
        ' KAZAKHSTAN uses "KAZ". The long label must appear in the combo exactly as written here
        ' for the block to run.
        If ComboBox1.Text = "KAZAKHSTAN" And ListBoxKAZAKHSTAN.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxKAZAKHSTAN.SelectedItem + " : : KAZ") Then
                FAVORITES.Items.Add(ListBoxKAZAKHSTAN.SelectedItem + " : : KAZ")
            Else : Dialog4.Show()

            End If
        End If
        ' KOREA is tagged "KOR". This block compares the single word "KOREA", so a longer combo
        ' text containing it would not match.
        If ComboBox1.Text = "KOREA" And ListBoxKOREA.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxKOREA.SelectedItem + " : : KOR") Then
                FAVORITES.Items.Add(ListBoxKOREA.SelectedItem + " : : KOR")
            Else : Dialog4.Show()

            End If
        End If
        If ComboBox1.Text = "KUWAIT" And ListBoxKUWAIT.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxKUWAIT.SelectedItem + " : : KUW") Then
                FAVORITES.Items.Add(ListBoxKUWAIT.SelectedItem + " : : KUW")
            Else : Dialog4.Show()

            End If
        End If
        ' KYRGYZSTAN is tagged "KGZ". The letters come from across the label, not from its start.
        If ComboBox1.Text = "KYRGYZSTAN" And ListBoxKYRGYZSTAN.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxKYRGYZSTAN.SelectedItem + " : : KGZ") Then
                FAVORITES.Items.Add(ListBoxKYRGYZSTAN.SelectedItem + " : : KGZ")
            Else : Dialog4.Show()

            End If
        End If
        ' LATVIA uses "LAT". A Latvian item "LTV" is stored as "LTV : : LAT", and a second click
        ' on it opens Dialog4.
        If ComboBox1.Text = "LATVIA" And ListBoxLATVIA.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxLATVIA.SelectedItem + " : : LAT") Then
                FAVORITES.Items.Add(ListBoxLATVIA.SelectedItem + " : : LAT")
            Else : Dialog4.Show()

            End If
        End If
        ' LEBANON carries "LIB" while LIBYA, in the next block, carries "LBA". "LIB" marks entries
        ' from ListBoxLEBANON.
        If ComboBox1.Text = "LEBANON" And ListBoxLEBANON.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxLEBANON.SelectedItem + " : : LIB") Then
                FAVORITES.Items.Add(ListBoxLEBANON.SelectedItem + " : : LIB")
            Else : Dialog4.Show()

            End If
        End If
        ' LIBYA is tagged "LBA". Because the code is a fixed literal, changing it would leave
        ' earlier Libyan entries still ending in the old text.
        If ComboBox1.Text = "LIBYA" And ListBoxLIBYA.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxLIBYA.SelectedItem + " : : LBA") Then
                FAVORITES.Items.Add(ListBoxLIBYA.SelectedItem + " : : LBA")
            Else : Dialog4.Show()

            End If
        End If
        ' LITHUANIA uses "LTU". Its entries differ from LATVIA's "LAT" entries only in the code,
        ' even for the same channel name.
        If ComboBox1.Text = "LITHUANIA" And ListBoxLITHUANIA.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxLITHUANIA.SelectedItem + " : : LTU") Then
                FAVORITES.Items.Add(ListBoxLITHUANIA.SelectedItem + " : : LTU")
            Else : Dialog4.Show()

            End If
        End If
        ' MALAYSIA is "MAS" and MALTA, in the next block, "MLT". The labels share "MAL", but the
        ' codes do not.
        If ComboBox1.Text = "MALAYSIA" And ListBoxMALAYSIA.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxMALAYSIA.SelectedItem + " : : MAS") Then
                FAVORITES.Items.Add(ListBoxMALAYSIA.SelectedItem + " : : MAS")
            Else : Dialog4.Show()

            End If
        End If
        If ComboBox1.Text = "MALTA" And ListBoxMALTA.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxMALTA.SelectedItem + " : : MLT") Then
                FAVORITES.Items.Add(ListBoxMALTA.SelectedItem + " : : MLT")
            Else : Dialog4.Show()

            End If
        End If
        ' MAURITANIA is tagged "MTN". The code keeps three consonants from the label rather than
        ' its first letters.
        If ComboBox1.Text = "MAURITANIA" And ListBoxMAURITANIA.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxMAURITANIA.SelectedItem + " : : MTN") Then
                FAVORITES.Items.Add(ListBoxMAURITANIA.SelectedItem + " : : MTN")
            Else : Dialog4.Show()

            End If
        End If
        If ComboBox1.Text = "MEXICO" And ListBoxMEXICO.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxMEXICO.SelectedItem + " : : MEX") Then
                FAVORITES.Items.Add(ListBoxMEXICO.SelectedItem + " : : MEX")
            Else : Dialog4.Show()

            End If
        End If
        ' MOLDOVA uses "MDA". The entry format and the duplicate rule are the same as in every
        ' other block.
        If ComboBox1.Text = "MOLDOVA" And ListBoxMOLDOVA.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxMOLDOVA.SelectedItem + " : : MDA") Then
                FAVORITES.Items.Add(ListBoxMOLDOVA.SelectedItem + " : : MDA")
            Else : Dialog4.Show()

            End If
        End If
        If ComboBox1.Text = "NEPAL" And ListBoxNEPAL.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxNEPAL.SelectedItem + " : : NEP") Then
                FAVORITES.Items.Add(ListBoxNEPAL.SelectedItem + " : : NEP")
            Else : Dialog4.Show()

            End If
        End If
        ' Equality, not a prefix test, keeps "NETHERLANDS" from also firing when "NETHERLANDS
        ' ANTILLES" is chosen. A StartsWith-style check here would match both blocks on one click.
        If ComboBox1.Text = "NETHERLANDS" And ListBoxNETHERLANDS.SelectedItems.Count > 0 Then
            ' NETHERLANDS stores "NED". NETHERLANDS ANTILLES, in the next block, stores "AHO", so
            ' the two labels never share entries.
            If Not FAVORITES.Items.Contains(ListBoxNETHERLANDS.SelectedItem + " : : NED") Then
                FAVORITES.Items.Add(ListBoxNETHERLANDS.SelectedItem + " : : NED")
            Else : Dialog4.Show()

            End If
        End If
        ' The code "AHO" shares no letters with the label. This is why the code is kept as its own
        ' literal next to the Add.
        If ComboBox1.Text = "NETHERLANDS ANTILLES" And ListBoxNETHERLANDSANTILLES.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxNETHERLANDSANTILLES.SelectedItem + " : : AHO") Then
                FAVORITES.Items.Add(ListBoxNETHERLANDSANTILLES.SelectedItem + " : : AHO")
            Else : Dialog4.Show()

            End If
        End If
        ' NEW ZEALAND is tagged "NZL". The list box name drops the space, but the compared text
        ' keeps it.
        If ComboBox1.Text = "NEW ZEALAND" And ListBoxNEWZEALAND.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxNEWZEALAND.SelectedItem + " : : NZL") Then
                FAVORITES.Items.Add(ListBoxNEWZEALAND.SelectedItem + " : : NZL")
            Else : Dialog4.Show()

            End If
        End If
        ' NICARAGUA is "NCA" and NIGERIA, in the next block, "NGR". Both labels start with "NI",
        ' but neither code does.
        If ComboBox1.Text = "NICARAGUA" And ListBoxNICARAGUA.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxNICARAGUA.SelectedItem + " : : NCA") Then
                FAVORITES.Items.Add(ListBoxNICARAGUA.SelectedItem + " : : NCA")
            Else : Dialog4.Show()

            End If
        End If
        If ComboBox1.Text = "NIGERIA" And ListBoxNIGERIA.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxNIGERIA.SelectedItem + " : : NGR") Then
                FAVORITES.Items.Add(ListBoxNIGERIA.SelectedItem + " : : NGR")
            Else : Dialog4.Show()

            End If
        End If
        If ComboBox1.Text = "NORWAY" And ListBoxNORWAY.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxNORWAY.SelectedItem + " : : NOR") Then
                FAVORITES.Items.Add(ListBoxNORWAY.SelectedItem + " : : NOR")
            Else : Dialog4.Show()

            End If
        End If
        ' OMAN takes "OMA". This short label matches only when the combo text is exactly these
        ' four letters.
        If ComboBox1.Text = "OMAN" And ListBoxOMAN.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxOMAN.SelectedItem + " : : OMA") Then
                FAVORITES.Items.Add(ListBoxOMAN.SelectedItem + " : : OMA")
            Else : Dialog4.Show()

            End If
        End If
        If ComboBox1.Text = "PAKISTAN" And ListBoxPAKISTAN.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxPAKISTAN.SelectedItem + " : : PAK") Then
                FAVORITES.Items.Add(ListBoxPAKISTAN.SelectedItem + " : : PAK")
            Else : Dialog4.Show()

            End If
        End If
        ' PERU uses "PER". A Peruvian "TV PERU" is stored as "TV PERU : : PER", keeping the
        ' channel text whole.
        If ComboBox1.Text = "PERU" And ListBoxPERU.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxPERU.SelectedItem + " : : PER") Then
                FAVORITES.Items.Add(ListBoxPERU.SelectedItem + " : : PER")
            Else : Dialog4.Show()

            End If
        End If
        If ComboBox1.Text = "PHILIPPINES" And ListBoxPHILIPPINES.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxPHILIPPINES.SelectedItem + " : : PHI") Then
                FAVORITES.Items.Add(ListBoxPHILIPPINES.SelectedItem + " : : PHI")
            Else : Dialog4.Show()

            End If
        End If
        ' POLAND "POL", PORTUGAL "POR" and PUERTO RICO "PUR" all start with "P". Only the second
        ' and third letters of each code separate their entries.
        If ComboBox1.Text = "POLAND" And ListBoxPOLAND.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxPOLAND.SelectedItem + " : : POL") Then
                FAVORITES.Items.Add(ListBoxPOLAND.SelectedItem + " : : POL")
            Else : Dialog4.Show()

            End If
        End If
        If ComboBox1.Text = "PORTUGAL" And ListBoxPORTUGAL.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxPORTUGAL.SelectedItem + " : : POR") Then
                FAVORITES.Items.Add(ListBoxPORTUGAL.SelectedItem + " : : POR")
            Else : Dialog4.Show()

            End If
        End If
        If ComboBox1.Text = "PUERTO RICO" And ListBoxPUERTORICO.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxPUERTORICO.SelectedItem + " : : PUR") Then
                FAVORITES.Items.Add(ListBoxPUERTORICO.SelectedItem + " : : PUR")
            Else : Dialog4.Show()

            End If
        End If
        ' QATAR is tagged "QAT". A click with QATAR in the combo and an empty ListBoxQATAR
        ' selection does nothing at all.
        If ComboBox1.Text = "QATAR" And ListBoxQATAR.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxQATAR.SelectedItem + " : : QAT") Then
                FAVORITES.Items.Add(ListBoxQATAR.SelectedItem + " : : QAT")
            Else : Dialog4.Show()

            End If
        End If
        ' ROMANIA uses "ROU". Its code ends in a letter that is not among the label's first three.
        If ComboBox1.Text = "ROMANIA" And ListBoxROMANIA.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxROMANIA.SelectedItem + " : : ROU") Then
                FAVORITES.Items.Add(ListBoxROMANIA.SelectedItem + " : : ROU")
            Else : Dialog4.Show()

            End If
        End If
        If ComboBox1.Text = "RUSSIA" And ListBoxRUSSIA.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxRUSSIA.SelectedItem + " : : RUS") Then
                FAVORITES.Items.Add(ListBoxRUSSIA.SelectedItem + " : : RUS")
            Else : Dialog4.Show()

            End If
        End If
        ' "SAUDI ARABIA" entries end in "KSA", so a channel "NEWS 1" here is stored as "NEWS 1 : :
        ' KSA".
        If ComboBox1.Text = "SAUDI ARABIA" And ListBoxSAUDIARABIA.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxSAUDIARABIA.SelectedItem + " : : KSA") Then
                FAVORITES.Items.Add(ListBoxSAUDIARABIA.SelectedItem + " : : KSA")
            Else : Dialog4.Show()

            End If
        End If
        ' SLOVAKIA is tagged "SVK". The code keeps the first letter and two later consonants of
        ' the label.
        If ComboBox1.Text = "SLOVAKIA" And ListBoxSLOVAKIA.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxSLOVAKIA.SelectedItem + " : : SVK") Then
                FAVORITES.Items.Add(ListBoxSLOVAKIA.SelectedItem + " : : SVK")
            Else : Dialog4.Show()

            End If
        End If
        ' "SOUTH AFRICA" is tagged "RSA". The tag in FAVORITES identifies this block only through
        ' the code, not the label.
        If ComboBox1.Text = "SOUTH AFRICA" And ListBoxSOUTHAFRICA.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxSOUTHAFRICA.SelectedItem + " : : RSA") Then
                FAVORITES.Items.Add(ListBoxSOUTHAFRICA.SelectedItem + " : : RSA")
            Else : Dialog4.Show()

            End If
        End If
        ' SPAIN is tagged "ESP". The code sits at the end of each entry, so favourites from one
        ' country do not share a common leading text.
        If ComboBox1.Text = "SPAIN" And ListBoxSPAIN.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxSPAIN.SelectedItem + " : : ESP") Then
                FAVORITES.Items.Add(ListBoxSPAIN.SelectedItem + " : : ESP")
            Else : Dialog4.Show()

            End If
        End If
        ' SRI LANKA uses "SRI", the whole first word. The two-word label must keep its single
        ' space to match.
        If ComboBox1.Text = "SRI LANKA" And ListBoxSRILANKA.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxSRILANKA.SelectedItem + " : : SRI") Then
                FAVORITES.Items.Add(ListBoxSRILANKA.SelectedItem + " : : SRI")
            Else : Dialog4.Show()

            End If
        End If
        If ComboBox1.Text = "SURINAME" And ListBoxSURINAME.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxSURINAME.SelectedItem + " : : SUR") Then
                FAVORITES.Items.Add(ListBoxSURINAME.SelectedItem + " : : SUR")
            Else : Dialog4.Show()

            End If
        End If
        ' SWEDEN is "SWE" and SWITZERLAND, in the next block, "SUI". The two labels share "SW",
        ' but their codes share only the "S".
        If ComboBox1.Text = "SWEDEN" And ListBoxSWEDEN.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxSWEDEN.SelectedItem + " : : SWE") Then
                FAVORITES.Items.Add(ListBoxSWEDEN.SelectedItem + " : : SWE")
            Else : Dialog4.Show()

            End If
        End If
        If ComboBox1.Text = "SWITZERLAND" And ListBoxSWITZERLAND.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxSWITZERLAND.SelectedItem + " : : SUI") Then
                FAVORITES.Items.Add(ListBoxSWITZERLAND.SelectedItem + " : : SUI")
            Else : Dialog4.Show()

            End If
        End If
        ' SYRIA takes "SYR". Like every block, it reads the channel only from its own list box,
        ' here ListBoxSYRIA.
        If ComboBox1.Text = "SYRIA" And ListBoxSYRIA.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxSYRIA.SelectedItem + " : : SYR") Then
                FAVORITES.Items.Add(ListBoxSYRIA.SelectedItem + " : : SYR")
            Else : Dialog4.Show()

            End If
        End If
        ' "TAIWAN" is tagged "TPE". Anything that maps FAVORITES entries back to a country must
        ' use these exact codes.
        If ComboBox1.Text = "TAIWAN" And ListBoxTAIWAN.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxTAIWAN.SelectedItem + " : : TPE") Then
                FAVORITES.Items.Add(ListBoxTAIWAN.SelectedItem + " : : TPE")
            Else : Dialog4.Show()

            End If
        End If
        ' THAILAND is tagged "THA". The Add and Contains strings here, as elsewhere, must carry
        ' the same code for repeats to be caught.
        If ComboBox1.Text = "THAILAND" And ListBoxTHAILAND.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxTHAILAND.SelectedItem + " : : THA") Then
                FAVORITES.Items.Add(ListBoxTHAILAND.SelectedItem + " : : THA")
            Else : Dialog4.Show()

            End If
        End If
        ' As in ANTIGUA AND BARBUDA, the word "AND" here is part of the quoted label, not the
        ' operator. The code "TRI" comes from the first word only.
        If ComboBox1.Text = "TRINIDAD AND TOBAGO" And ListBoxTRINIDADANDTOBAGO.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxTRINIDADANDTOBAGO.SelectedItem + " : : TRI") Then
                FAVORITES.Items.Add(ListBoxTRINIDADANDTOBAGO.SelectedItem + " : : TRI")
            Else : Dialog4.Show()

            End If
        End If
        ' The combo literal is spelled "TUNESIA" and the list box is ListBoxTUNESIA. Changing only
        ' one of these, or only the combo item text, stops this block from ever matching.
        If ComboBox1.Text = "TUNESIA" And ListBoxTUNESIA.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxTUNESIA.SelectedItem + " : : TUN") Then
                FAVORITES.Items.Add(ListBoxTUNESIA.SelectedItem + " : : TUN")
            Else : Dialog4.Show()

            End If
        End If
        ' TURKEY uses "TUR", which shares its first two letters with "TUN" just above. Each code
        ' is still unique among all the blocks.
        If ComboBox1.Text = "TURKEY" And ListBoxTURKEY.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxTURKEY.SelectedItem + " : : TUR") Then
                FAVORITES.Items.Add(ListBoxTURKEY.SelectedItem + " : : TUR")
            Else : Dialog4.Show()

            End If
        End If
        ' The label and the code are both "UAE", giving entries such as "NEWS 1 : : UAE".
        If ComboBox1.Text = "UAE" And ListBoxUAE.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxUAE.SelectedItem + " : : UAE") Then
                FAVORITES.Items.Add(ListBoxUAE.SelectedItem + " : : UAE")
            Else : Dialog4.Show()

            End If
        End If
        ' The label "UK" is tagged "GBR". Label length and code length are unrelated; only the
        ' code is fixed at three letters.
        If ComboBox1.Text = "UK" And ListBoxUK.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxUK.SelectedItem + " : : GBR") Then
                FAVORITES.Items.Add(ListBoxUK.SelectedItem + " : : GBR")
            Else : Dialog4.Show()

            End If
        End If
        ' "UK" and "UKRAINE" share a prefix, which is harmless here only because the combo test is
        ' exact equality.
        If ComboBox1.Text = "UKRAINE" And ListBoxUKRAINE.SelectedItems.Count > 0 Then
            ' UKRAINE is tagged "UKR". Entries from ListBoxUK end in "GBR", so entries from these
            ' two lists cannot be confused with each other.
            If Not FAVORITES.Items.Contains(ListBoxUKRAINE.SelectedItem + " : : UKR") Then
                FAVORITES.Items.Add(ListBoxUKRAINE.SelectedItem + " : : UKR")
            Else : Dialog4.Show()

            End If
        End If
        ' URUGUAY uses "URU". The block follows the same test, check and add steps as every other
        ' country.
        If ComboBox1.Text = "URUGUAY" And ListBoxURUGUAY.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxURUGUAY.SelectedItem + " : : URU") Then
                FAVORITES.Items.Add(ListBoxURUGUAY.SelectedItem + " : : URU")
            Else : Dialog4.Show()

            End If
        End If
        ' UZBEKISTAN is tagged "UZB". A channel "X" here gives "X : : UZB", nine characters.
        If ComboBox1.Text = "UZBEKISTAN" And ListBoxUZBEKISTAN.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxUZBEKISTAN.SelectedItem + " : : UZB") Then
                FAVORITES.Items.Add(ListBoxUZBEKISTAN.SelectedItem + " : : UZB")
            Else : Dialog4.Show()

            End If
        End If
        ' The separator " : : " is a space, colon, space, colon, space. It must be the same in
        ' both strings of a block, or the duplicate check misses entries that differ only in
        ' spacing.
        If ComboBox1.Text = "VATICAN" And ListBoxVATICAN.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxVATICAN.SelectedItem + " : : VAT") Then
                FAVORITES.Items.Add(ListBoxVATICAN.SelectedItem + " : : VAT")
            Else : Dialog4.Show()

            End If
        End If
        ' VENEZUELA takes "VEN". With this label in the combo, only a selection in
        ' ListBoxVENEZUELA can be added.
        If ComboBox1.Text = "VENEZUELA" And ListBoxVENEZUELA.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxVENEZUELA.SelectedItem + " : : VEN") Then
                FAVORITES.Items.Add(ListBoxVENEZUELA.SelectedItem + " : : VEN")
            Else : Dialog4.Show()

            End If
        End If
        ' VIETNAM is tagged "VIE". Its entries look like "X : : VIE", with the code taken from the
        ' label's first three letters.
        If ComboBox1.Text = "VIETNAM" And ListBoxVIETNAM.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxVIETNAM.SelectedItem + " : : VIE") Then
                FAVORITES.Items.Add(ListBoxVIETNAM.SelectedItem + " : : VIE")
            Else : Dialog4.Show()

            End If
        End If
        ' This is the last block. The sub then ends without any default case, so an unmatched
        ' country is silently ignored.
        If ComboBox1.Text = "YEMEN" And ListBoxYEMEN.SelectedItems.Count > 0 Then
            If Not FAVORITES.Items.Contains(ListBoxYEMEN.SelectedItem + " : : YEM") Then
                ' When this last test finishes, the handler returns. Since only one label can
                ' equal the combo text, at most one block has added an entry or opened Dialog4
                ' during the click.
                FAVORITES.Items.Add(ListBoxYEMEN.SelectedItem + " : : YEM")
            Else : Dialog4.Show()

            End If
        End If

    End Sub
End Class
