' Partial piece of Form1 with two independent event handlers that share no fields. Choosing a
' country in ComboBox1 raises that country's list box above its siblings, and clicking Button3
' switches the form between a width of 900 and a width of 650. The country handler works only when
' each combo box entry equals one of its string literals character for character. The width
' handler decides from the form's live width on every click, so the width and the button caption
' are set together.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs after the selected index changes and raises the list box whose name matches the combo
    ''' box text. Every If is tested in turn, with no ElseIf or early exit. Because all the literals
    ''' differ, at most one branch fires, so the order of the lines has no effect on the result.
    ''' Text that matches no literal, such as an empty string, raises nothing and leaves the list
    ''' raised before still on top.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

        ' BringToFront moves a control to the top of the z-order among the controls in its parent.
        ' The list raised here stays above its siblings until a later selection raises another
        ' one.
        If ComboBox1.Text = "AFGHANISTAN" Then ListBoxAFGHANISTAN.BringToFront()
        If ComboBox1.Text = "ALBANIA" Then ListBoxALBANIA.BringToFront()
        If ComboBox1.Text = "ANTIGUA AND BARBUDA" Then ListBoxANTIGUAANDBARBUDA.BringToFront()
        If ComboBox1.Text = "ARGENTINA" Then ListBoxARGENTINA.BringToFront()
        If ComboBox1.Text = "AUSTRIA" Then ListBoxAUSTRIA.BringToFront()
        If ComboBox1.Text = "AZERBAIJAN" Then ListBoxAZERBAIJAN.BringToFront()
        If ComboBox1.Text = "BANGLADESH" Then ListBoxBANGLADESH.BringToFront()
        If ComboBox1.Text = "BELARUS" Then ListBoxBELARUS.BringToFront()
        If ComboBox1.Text = "BELIZE" Then ListBoxBELIZE.BringToFront()
        If ComboBox1.Text = "BENIN" Then ListBoxBENIN.BringToFront()
        If ComboBox1.Text = "BRAZIL" Then ListBoxBRAZIL.BringToFront()
        If ComboBox1.Text = "BULGARIA" Then ListBoxBULGARIA.BringToFront()
        ' ANDORRA sits out of alphabetical order here. The checks are independent, so this changes
        ' nothing, and a new country can go on any line as long as its literal is unique.
        If ComboBox1.Text = "ANDORRA" Then ListBoxANDORRA.BringToFront()
        If ComboBox1.Text = "ARMENIA" Then ListBoxARMENIA.BringToFront()
        If ComboBox1.Text = "AUSTRALIA" Then ListBoxAUSTRALIA.BringToFront()
        If ComboBox1.Text = "BAHRAIN" Then ListBoxBAHRAIN.BringToFront()
        If ComboBox1.Text = "BELGIUM" Then ListBoxBELGIUM.BringToFront()
        If ComboBox1.Text = "BOLIVIA" Then ListBoxBOLIVIA.BringToFront()
        If ComboBox1.Text = "BRUNEI" Then ListBoxBRUNEI.BringToFront()
        If ComboBox1.Text = "CAMBODIA" Then ListBoxCAMBODIA.BringToFront()
        If ComboBox1.Text = "CAMEROON" Then ListBoxCAMEROON.BringToFront()
        If ComboBox1.Text = "CANADA" Then ListBoxCANADA.BringToFront()
        If ComboBox1.Text = "CHAD" Then ListBoxCHAD.BringToFront()
        If ComboBox1.Text = "CHILE" Then ListBoxCHILE.BringToFront()
        If ComboBox1.Text = "CHINA" Then ListBoxCHINA.BringToFront()
        If ComboBox1.Text = "COLOMBIA" Then ListBoxCOLOMBIA.BringToFront()
        If ComboBox1.Text = "CONGO" Then ListBoxCONGO.BringToFront()
        ' Each control name is the country text with spaces and punctuation removed. "COSTA RICA"
        ' raises ListBoxCOSTARICA, and "COTE D'IVOIRE" on the line below raises
        ' ListBoxCOTEDIVOIRE.
        If ComboBox1.Text = "COSTA RICA" Then ListBoxCOSTARICA.BringToFront()
        If ComboBox1.Text = "COTE D'IVOIRE" Then ListBoxCOTEDIVOIRE.BringToFront()
        If ComboBox1.Text = "CUBA" Then ListBoxCUBA.BringToFront()
        If ComboBox1.Text = "CYPRUS" Then ListBoxCYPRUS.BringToFront()
        If ComboBox1.Text = "CZECH REPUBLIC" Then ListBoxCZECHREPUBLIC.BringToFront()
        If ComboBox1.Text = "DENMARK" Then ListBoxDENMARK.BringToFront()
        If ComboBox1.Text = "DOMINICAN REPUBLIC" Then ListBoxDOMINICANREPUBLIC.BringToFront()
        If ComboBox1.Text = "EGYPT" Then ListBoxEGYPT.BringToFront()
        If ComboBox1.Text = "EL SALVADOR" Then ListBoxELSALVADOR.BringToFront()
        If ComboBox1.Text = "ESTONIA" Then ListBoxESTONIA.BringToFront()
        If ComboBox1.Text = "FINLAND" Then ListBoxFINLAND.BringToFront()
        If ComboBox1.Text = "FRANCE" Then ListBoxFRANCE.BringToFront()
        If ComboBox1.Text = "GEORGIA" Then ListBoxGEORGIA.BringToFront()
        If ComboBox1.Text = "GERMANY" Then ListBoxGERMANY.BringToFront()
        If ComboBox1.Text = "GREECE" Then ListBoxGREECE.BringToFront()
        If ComboBox1.Text = "GUATEMALA" Then ListBoxGUATEMALA.BringToFront()
        If ComboBox1.Text = "HAITI" Then ListBoxHAITI.BringToFront()
        If ComboBox1.Text = "HONDURAS" Then ListBoxHONDURAS.BringToFront()
        If ComboBox1.Text = "HUNGARY" Then ListBoxHUNGARY.BringToFront()
        If ComboBox1.Text = "ICELAND" Then ListBoxICELAND.BringToFront()
        If ComboBox1.Text = "INDIA" Then ListBoxINDIA.BringToFront()
        If ComboBox1.Text = "INDONESIA" Then ListBoxINDONESIA.BringToFront()
        If ComboBox1.Text = "IRAN" Then ListBoxIRAN.BringToFront()
        If ComboBox1.Text = "IRAQ" Then ListBoxIRAQ.BringToFront()
        If ComboBox1.Text = "IRELAND" Then ListBoxIRELAND.BringToFront()
        If ComboBox1.Text = "ISRAEL" Then ListBoxISRAEL.BringToFront()
        If ComboBox1.Text = "ITALY" Then ListBoxITALY.BringToFront()
        If ComboBox1.Text = "JAPAN" Then ListBoxJAPAN.BringToFront()
        If ComboBox1.Text = "JORDAN" Then ListBoxJORDAN.BringToFront()
        If ComboBox1.Text = "KAZAKHSTAN" Then ListBoxKAZAKHSTAN.BringToFront()
        If ComboBox1.Text = "KOREA" Then ListBoxKOREA.BringToFront()
        If ComboBox1.Text = "KUWAIT" Then ListBoxKUWAIT.BringToFront()
        If ComboBox1.Text = "KYRGYZSTAN" Then ListBoxKYRGYZSTAN.BringToFront()
        If ComboBox1.Text = "LATVIA" Then ListBoxLATVIA.BringToFront()
        If ComboBox1.Text = "LEBANON" Then ListBoxLEBANON.BringToFront()
        If ComboBox1.Text = "LIBYA" Then ListBoxLIBYA.BringToFront()
        If ComboBox1.Text = "LITHUANIA" Then ListBoxLITHUANIA.BringToFront()
        If ComboBox1.Text = "MALAYSIA" Then ListBoxMALAYSIA.BringToFront()
        If ComboBox1.Text = "MALTA" Then ListBoxMALTA.BringToFront()
        If ComboBox1.Text = "MAURITANIA" Then ListBoxMAURITANIA.BringToFront()
        If ComboBox1.Text = "MEXICO" Then ListBoxMEXICO.BringToFront()
        If ComboBox1.Text = "MOLDOVA" Then ListBoxMOLDOVA.BringToFront()
        If ComboBox1.Text = "NEPAL" Then ListBoxNEPAL.BringToFront()
        If ComboBox1.Text = "NETHERLANDS" Then ListBoxNETHERLANDS.BringToFront()
        ' NETHERLANDS and NETHERLANDS ANTILLES are compared as whole strings. Choosing
        ' "NETHERLANDS ANTILLES" fails the previous check and raises only
        ' ListBoxNETHERLANDSANTILLES, and the same holds for UK and UKRAINE.
        If ComboBox1.Text = "NETHERLANDS ANTILLES" Then ListBoxNETHERLANDSANTILLES.BringToFront()
        If ComboBox1.Text = "NEW ZEALAND" Then ListBoxNEWZEALAND.BringToFront()
        If ComboBox1.Text = "NICARAGUA" Then ListBoxNICARAGUA.BringToFront()
        If ComboBox1.Text = "NIGERIA" Then ListBoxNIGERIA.BringToFront()
        If ComboBox1.Text = "NORWAY" Then ListBoxNORWAY.BringToFront()
        If ComboBox1.Text = "OMAN" Then ListBoxOMAN.BringToFront()
        If ComboBox1.Text = "PAKISTAN" Then ListBoxPAKISTAN.BringToFront()
        If ComboBox1.Text = "PERU" Then ListBoxPERU.BringToFront()
        If ComboBox1.Text = "PHILIPPINES" Then ListBoxPHILIPPINES.BringToFront()
        If ComboBox1.Text = "POLAND" Then ListBoxPOLAND.BringToFront()
        If ComboBox1.Text = "PORTUGAL" Then ListBoxPORTUGAL.BringToFront()
        If ComboBox1.Text = "PUERTO RICO" Then ListBoxPUERTORICO.BringToFront()
        If ComboBox1.Text = "QATAR" Then ListBoxQATAR.BringToFront()
        If ComboBox1.Text = "ROMANIA" Then ListBoxROMANIA.BringToFront()
        If ComboBox1.Text = "RUSSIA" Then ListBoxRUSSIA.BringToFront()
        If ComboBox1.Text = "SAUDI ARABIA" Then ListBoxSAUDIARABIA.BringToFront()
        If ComboBox1.Text = "SLOVAKIA" Then ListBoxSLOVAKIA.BringToFront()
        If ComboBox1.Text = "SOUTH AFRICA" Then ListBoxSOUTHAFRICA.BringToFront()
        If ComboBox1.Text = "SRI LANKA" Then ListBoxSRILANKA.BringToFront()
        If ComboBox1.Text = "SURINAME" Then ListBoxSURINAME.BringToFront()
        If ComboBox1.Text = "SWEDEN" Then ListBoxSWEDEN.BringToFront()
        If ComboBox1.Text = "SWITZERLAND" Then ListBoxSWITZERLAND.BringToFront()
        If ComboBox1.Text = "SYRIA" Then ListBoxSYRIA.BringToFront()
        If ComboBox1.Text = "TAIWAN" Then ListBoxTAIWAN.BringToFront()
        If ComboBox1.Text = "THAILAND" Then ListBoxTHAILAND.BringToFront()
        If ComboBox1.Text = "TRINIDAD AND TOBAGO" Then ListBoxTRINIDADANDTOBAGO.BringToFront()
        ' The literal must equal the combo box entry exactly as spelled there. If an entry is
        ' renamed without changing its literal here, that country's list is never raised.
        If ComboBox1.Text = "TUNESIA" Then ListBoxTUNESIA.BringToFront()
        If ComboBox1.Text = "UAE" Then ListBoxUAE.BringToFront()
        If ComboBox1.Text = "UK" Then ListBoxUK.BringToFront()
        If ComboBox1.Text = "UKRAINE" Then ListBoxUKRAINE.BringToFront()
        If ComboBox1.Text = "URUGUAY" Then ListBoxURUGUAY.BringToFront()
        If ComboBox1.Text = "UZBEKISTAN" Then ListBoxUZBEKISTAN.BringToFront()
        If ComboBox1.Text = "VATICAN" Then ListBoxVATICAN.BringToFront()
        If ComboBox1.Text = "VENEZUELA" Then ListBoxVENEZUELA.BringToFront()
        If ComboBox1.Text = "VIETNAM" Then ListBoxVIETNAM.BringToFront()
        If ComboBox1.Text = "YEMEN" Then ListBoxYEMEN.BringToFront()
        ' SPAIN, TURKEY and USA come after the alphabetical run. Since only one check can match,
        ' they are raised exactly as if they were in order.
        If ComboBox1.Text = "SPAIN" Then ListBoxSPAIN.BringToFront()
        If ComboBox1.Text = "TURKEY" Then ListBoxTURKEY.BringToFront()
        If ComboBox1.Text = "USA" Then ListBoxUSA.BringToFront()

    End Sub




    ''' <summary>
    ''' Reads the current width on each click instead of keeping a flag. The width and the caption
    ''' are therefore decided together and stay in step even if the form was resized some other way.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.Click

        ' Any width below 900 counts as narrow and any other width as wide, so a form that the
        ' system has rescaled still toggles, to 900 or 650.
        If Me.Width < 900 Then
            ' A form at 650, or one dragged to 800, is widened to exactly 900. The caption becomes
            ' "<", marking that the next click shrinks the form.
            Me.Width = 900
            Button3.Text = "<"
        Else
            ' A form dragged to, say, 1200 wide also lands here and is cut to 650. The caption is
            ' set back to ">" for the next widening.
            Me.Width = 650
            Button3.Text = ">"
        End If
    End Sub


End Class
