Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Moves the selected favourite one place down the list, keeping it selected at its new
    ''' position.
    ''' </summary>
    Private Sub MOVESELECTEDDOWNToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MOVESELECTEDDOWNToolStripMenuItem.Click
        ' Nothing happens with no selection (index -1) or when the last item is selected; with 5
        ' items, index 4 fails because Count - 1 is 4.
        If FAVORITES.SelectedIndex >= 0 AndAlso FAVORITES.SelectedIndex < FAVORITES.Items.Count - 1 Then
            ' The copy goes in two below before the original is removed, e.g. index 2 inserts at
            ' 4.
            Dim i As Integer = FAVORITES.SelectedIndex + 2
            ' For the second-to-last item, i equals Count (index 3 of 5 gives 5), which Insert
            ' accepts as an append. Because the copy goes in below the selection, the selected
            ' index does not move.
            FAVORITES.Items.Insert(i, FAVORITES.SelectedItem)
            ' SelectedIndex still points at the original, so this removes the original and leaves
            ' the copy.
            FAVORITES.Items.RemoveAt(FAVORITES.SelectedIndex)
            ' Removing the original shifts the copy up one, from 4 to 3.
            FAVORITES.SelectedIndex = i - 1
        End If

    End Sub

    ''' <summary>
    ''' Plays the double-clicked favourite "CHANNEL : : CODE" as a double-click on CHANNEL in the
    ''' list of that country does. The codes are the ones ADDTOFAVORITESToolStripMenuItem_Click
    ''' gives each country's list.
    ''' </summary>
    Private Sub FAVORITES_DoubleClick(sender As Object, e As EventArgs) Handles FAVORITES.DoubleClick
        ' Maps each code to its country list. It is rebuilt on every double-click. The From
        ' initializer adds each pair, so any repeated key would throw before a lookup happens.
        ' Keys match only in exact case.
        Dim lists As New Dictionary(Of String, ListBox) From {
            {"AFG", ListBoxAFGHANISTAN}, {"ALB", ListBoxALBANIA}, {"AND", ListBoxANDORRA},
            {"ANT", ListBoxANTIGUAANDBARBUDA}, {"ARG", ListBoxARGENTINA}, {"ARM", ListBoxARMENIA},
            {"AUS", ListBoxAUSTRALIA}, {"AUT", ListBoxAUSTRIA}, {"AZE", ListBoxAZERBAIJAN},
            {"BRN", ListBoxBAHRAIN}, {"BAN", ListBoxBANGLADESH}, {"BLR", ListBoxBELARUS},
            {"BEL", ListBoxBELGIUM}, {"USA", ListBoxUSA}, {"BIZ", ListBoxBELIZE},
            {"BEN", ListBoxBENIN}, {"BOL", ListBoxBOLIVIA}, {"BRA", ListBoxBRAZIL},
            {"BRU", ListBoxBRUNEI}, {"BUL", ListBoxBULGARIA}, {"CAM", ListBoxCAMBODIA},
            {"CMR", ListBoxCAMEROON}, {"CAN", ListBoxCANADA}, {"CHA", ListBoxCHAD},
            {"CHI", ListBoxCHILE}, {"CHN", ListBoxCHINA}, {"COL", ListBoxCOLOMBIA},
            {"CGO", ListBoxCONGO}, {"CRC", ListBoxCOSTARICA}, {"CIV", ListBoxCOTEDIVOIRE},
            {"CUB", ListBoxCUBA}, {"CYP", ListBoxCYPRUS}, {"CZE", ListBoxCZECHREPUBLIC},
            {"DEN", ListBoxDENMARK}, {"DOM", ListBoxDOMINICANREPUBLIC}, {"EGY", ListBoxEGYPT},
            {"ESA", ListBoxELSALVADOR}, {"EST", ListBoxESTONIA}, {"FIN", ListBoxFINLAND},
            {"FRA", ListBoxFRANCE}, {"GEO", ListBoxGEORGIA}, {"GER", ListBoxGERMANY},
            {"GRE", ListBoxGREECE}, {"GUA", ListBoxGUATEMALA}, {"HAI", ListBoxHAITI},
            {"HON", ListBoxHONDURAS}, {"HUN", ListBoxHUNGARY}, {"ISL", ListBoxICELAND},
            {"IND", ListBoxINDIA}, {"INA", ListBoxINDONESIA}, {"IRI", ListBoxIRAN},
            {"IRQ", ListBoxIRAQ}, {"IRL", ListBoxIRELAND}, {"ISR", ListBoxISRAEL},
            {"ITA", ListBoxITALY}, {"JPN", ListBoxJAPAN}, {"JOR", ListBoxJORDAN},
            {"KAZ", ListBoxKAZAKHSTAN}, {"KOR", ListBoxKOREA}, {"KUW", ListBoxKUWAIT},
            {"KGZ", ListBoxKYRGYZSTAN}, {"LAT", ListBoxLATVIA}, {"LIB", ListBoxLEBANON},
            {"LBA", ListBoxLIBYA}, {"LTU", ListBoxLITHUANIA}, {"MAS", ListBoxMALAYSIA},
            {"MLT", ListBoxMALTA}, {"MTN", ListBoxMAURITANIA}, {"MEX", ListBoxMEXICO},
            {"MDA", ListBoxMOLDOVA}, {"NEP", ListBoxNEPAL}, {"NED", ListBoxNETHERLANDS},
            {"AHO", ListBoxNETHERLANDSANTILLES}, {"NZL", ListBoxNEWZEALAND}, {"NCA", ListBoxNICARAGUA},
            {"NGR", ListBoxNIGERIA}, {"NOR", ListBoxNORWAY}, {"OMA", ListBoxOMAN},
            {"PAK", ListBoxPAKISTAN}, {"PER", ListBoxPERU}, {"PHI", ListBoxPHILIPPINES},
            {"POL", ListBoxPOLAND}, {"POR", ListBoxPORTUGAL}, {"PUR", ListBoxPUERTORICO},
            {"QAT", ListBoxQATAR}, {"ROU", ListBoxROMANIA}, {"RUS", ListBoxRUSSIA},
            {"KSA", ListBoxSAUDIARABIA}, {"SVK", ListBoxSLOVAKIA}, {"RSA", ListBoxSOUTHAFRICA},
            {"ESP", ListBoxSPAIN}, {"SRI", ListBoxSRILANKA}, {"SUR", ListBoxSURINAME},
            {"SWE", ListBoxSWEDEN}, {"SUI", ListBoxSWITZERLAND}, {"SYR", ListBoxSYRIA},
            {"TPE", ListBoxTAIWAN}, {"THA", ListBoxTHAILAND}, {"TRI", ListBoxTRINIDADANDTOBAGO},
            {"TUN", ListBoxTUNESIA}, {"TUR", ListBoxTURKEY}, {"UAE", ListBoxUAE}, {"GBR", ListBoxUK},
            {"UKR", ListBoxUKRAINE}, {"URU", ListBoxURUGUAY}, {"UZB", ListBoxUZBEKISTAN},
            {"VAT", ListBoxVATICAN}, {"VEN", ListBoxVENEZUELA}, {"VIE", ListBoxVIETNAM},
            {"YEM", ListBoxYEMEN}}
        ' Appending "" turns a missing selection (Nothing) into an empty string, so the string
        ' calls below do not fail.
        Dim favorite As String = FAVORITES.SelectedItem & ""
        ' The last separator is used, so a channel text that itself holds " : : " keeps it: "A : :
        ' B : : GBR" splits into "A : : B" and "GBR". An empty favourite gives -1.
        Dim separator As Integer = favorite.LastIndexOf(" : : ")
        Dim list As ListBox = Nothing
        ' Adding 5 skips the five-character separator. In "BBC : : GBR" the separator is at 3, so
        ' the code starts at 8 and reads "GBR". A favourite with no separator, or with an unknown
        ' code, does nothing.
        If separator >= 0 AndAlso lists.TryGetValue(favorite.Substring(separator + 5), list) Then
            ' Selects the channel by value, so the country list's own handler sees it as the
            ' current item.
            list.SelectedItem = favorite.Substring(0, separator)
            ' OnDoubleClick is protected, so reflection calls it on the country list. That raises
            ' the list's DoubleClick event with this event's arguments, running the same handler a
            ' real double-click there would run.
            GetType(ListBox).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(list, {e})
        End If
    End Sub

End Class
