Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        '
        'ContextMenuFILM
        '
        Me.ContextMenuFILM.MaximumSize = New System.Drawing.Size(0, 392)
        Me.ContextMenuFILM.Name = "ContextMenuFILM"
        Me.ContextMenuFILM.Size = New System.Drawing.Size(315, 392)
        '
        'ToolStripMenuItem109
        '
        Me.ToolStripMenuItem109.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripMenuItem109.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TAJNAŽUTEKUĆE1ToolStripMenuItem, Me.TAJNAŽUTEKUĆE2ToolStripMenuItem, Me.TAJNAŽUTEKUĆE3ToolStripMenuItem, Me.TAJNAŽUTEKUĆE4ToolStripMenuItem})
        Me.ToolStripMenuItem109.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem109.Image = CType(resources.GetObject("ToolStripMenuItem109.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem109.Name = "ToolStripMenuItem109"
        Me.ToolStripMenuItem109.Size = New System.Drawing.Size(314, 22)
        Me.ToolStripMenuItem109.Text = "[RE]AKCIJA | B92"
        '
        'TAJNAŽUTEKUĆE1ToolStripMenuItem
        '
        Me.TAJNAŽUTEKUĆE1ToolStripMenuItem.BackColor = System.Drawing.SystemColors.Control
        Me.TAJNAŽUTEKUĆE1ToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.TAJNAŽUTEKUĆE1ToolStripMenuItem.Image = CType(resources.GetObject("TAJNAŽUTEKUĆE1ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TAJNAŽUTEKUĆE1ToolStripMenuItem.Name = "TAJNAŽUTEKUĆE1ToolStripMenuItem"
        Me.TAJNAŽUTEKUĆE1ToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.TAJNAŽUTEKUĆE1ToolStripMenuItem.Text = "TAJNA ŽUTE KUĆE 1"
        Me.TAJNAŽUTEKUĆE1ToolStripMenuItem.ToolTipText = "Duration: 48 min."
        '
        'TAJNAŽUTEKUĆE2ToolStripMenuItem
        '
        Me.TAJNAŽUTEKUĆE2ToolStripMenuItem.BackColor = System.Drawing.SystemColors.Control
        Me.TAJNAŽUTEKUĆE2ToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.TAJNAŽUTEKUĆE2ToolStripMenuItem.Image = CType(resources.GetObject("TAJNAŽUTEKUĆE2ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TAJNAŽUTEKUĆE2ToolStripMenuItem.Name = "TAJNAŽUTEKUĆE2ToolStripMenuItem"
        Me.TAJNAŽUTEKUĆE2ToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.TAJNAŽUTEKUĆE2ToolStripMenuItem.Text = "TAJNA ŽUTE KUĆE 2"
        Me.TAJNAŽUTEKUĆE2ToolStripMenuItem.ToolTipText = "Duration: 46 min."
        '
        'TAJNAŽUTEKUĆE3ToolStripMenuItem
        '
        Me.TAJNAŽUTEKUĆE3ToolStripMenuItem.BackColor = System.Drawing.SystemColors.Control
        Me.TAJNAŽUTEKUĆE3ToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.TAJNAŽUTEKUĆE3ToolStripMenuItem.Image = CType(resources.GetObject("TAJNAŽUTEKUĆE3ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TAJNAŽUTEKUĆE3ToolStripMenuItem.Name = "TAJNAŽUTEKUĆE3ToolStripMenuItem"
        Me.TAJNAŽUTEKUĆE3ToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.TAJNAŽUTEKUĆE3ToolStripMenuItem.Text = "TAJNAŽUTE KUĆE 3"
        Me.TAJNAŽUTEKUĆE3ToolStripMenuItem.ToolTipText = "Duration: 48 min."
        '
        'TAJNAŽUTEKUĆE4ToolStripMenuItem
        '
        Me.TAJNAŽUTEKUĆE4ToolStripMenuItem.BackColor = System.Drawing.SystemColors.Control
        Me.TAJNAŽUTEKUĆE4ToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.TAJNAŽUTEKUĆE4ToolStripMenuItem.Image = CType(resources.GetObject("TAJNAŽUTEKUĆE4ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TAJNAŽUTEKUĆE4ToolStripMenuItem.Name = "TAJNAŽUTEKUĆE4ToolStripMenuItem"
        Me.TAJNAŽUTEKUĆE4ToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.TAJNAŽUTEKUĆE4ToolStripMenuItem.Text = "TAJNA ŽUTE KUĆE 4"
        Me.TAJNAŽUTEKUĆE4ToolStripMenuItem.ToolTipText = "Duration: 47 min."
        '
        'ToolStripMenuItem110
        '
        Me.ToolStripMenuItem110.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripMenuItem110.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CHARIOTSGODSBEYONDToolStripMenuItem, Me.THEEVIDENCEToolStripMenuItem, Me.THEVISITORSToolStripMenuItem, Me.THEMISSIONToolStripMenuItem, Me.CLOSERENCOUNTERSToolStripMenuItem, Me.THERETURNToolStripMenuItem, Me.MYSTERIOUSPLACESToolStripMenuItem, Me.GODSALIENSToolStripMenuItem, Me.UNDERWATERWORLDSToolStripMenuItem, Me.UNDERGROUNDALIENSToolStripMenuItem, Me.ALIENSANDTHETHIRDREICHToolStripMenuItem, Me.ALIENTECHToolStripMenuItem, Me.ANGELSANDALIENSToolStripMenuItem, Me.UNEXPLAINEDSTRUCTURESToolStripMenuItem, Me.ALIENDEVASTATIONSToolStripMenuItem, Me.ALIENCONTACTSToolStripMenuItem})
        Me.ToolStripMenuItem110.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem110.Image = CType(resources.GetObject("ToolStripMenuItem110.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem110.Name = "ToolStripMenuItem110"
        Me.ToolStripMenuItem110.Size = New System.Drawing.Size(314, 22)
        Me.ToolStripMenuItem110.Text = "ANCIENT ALIENS | HISTORY CHANNEL"
        '
        'CHARIOTSGODSBEYONDToolStripMenuItem
        '
        Me.CHARIOTSGODSBEYONDToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.CHARIOTSGODSBEYONDToolStripMenuItem.Image = CType(resources.GetObject("CHARIOTSGODSBEYONDToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CHARIOTSGODSBEYONDToolStripMenuItem.Name = "CHARIOTSGODSBEYONDToolStripMenuItem"
        Me.CHARIOTSGODSBEYONDToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.CHARIOTSGODSBEYONDToolStripMenuItem.Text = "CHARIOTS, GODS AND BEYOND"
        Me.CHARIOTSGODSBEYONDToolStripMenuItem.ToolTipText = "Duration: 88 min."
        '
        'THEEVIDENCEToolStripMenuItem
        '
        Me.THEEVIDENCEToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.THEEVIDENCEToolStripMenuItem.Image = CType(resources.GetObject("THEEVIDENCEToolStripMenuItem.Image"), System.Drawing.Image)
        Me.THEEVIDENCEToolStripMenuItem.Name = "THEEVIDENCEToolStripMenuItem"
        Me.THEEVIDENCEToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.THEEVIDENCEToolStripMenuItem.Text = "THE EVIDENCE"
        Me.THEEVIDENCEToolStripMenuItem.ToolTipText = "Duration: 88 min."
        '
        'THEVISITORSToolStripMenuItem
        '
        Me.THEVISITORSToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.THEVISITORSToolStripMenuItem.Image = CType(resources.GetObject("THEVISITORSToolStripMenuItem.Image"), System.Drawing.Image)
        Me.THEVISITORSToolStripMenuItem.Name = "THEVISITORSToolStripMenuItem"
        Me.THEVISITORSToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.THEVISITORSToolStripMenuItem.Text = "THE VISITORS"
        Me.THEVISITORSToolStripMenuItem.ToolTipText = "Duration: 88 min."
        '
        'THEMISSIONToolStripMenuItem
        '
        Me.THEMISSIONToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.THEMISSIONToolStripMenuItem.Image = CType(resources.GetObject("THEMISSIONToolStripMenuItem.Image"), System.Drawing.Image)
        Me.THEMISSIONToolStripMenuItem.Name = "THEMISSIONToolStripMenuItem"
        Me.THEMISSIONToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.THEMISSIONToolStripMenuItem.Text = "THE MISSION"
        Me.THEMISSIONToolStripMenuItem.ToolTipText = "Duration: 88 min."
        '
        'CLOSERENCOUNTERSToolStripMenuItem
        '
        Me.CLOSERENCOUNTERSToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.CLOSERENCOUNTERSToolStripMenuItem.Image = CType(resources.GetObject("CLOSERENCOUNTERSToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CLOSERENCOUNTERSToolStripMenuItem.Name = "CLOSERENCOUNTERSToolStripMenuItem"
        Me.CLOSERENCOUNTERSToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.CLOSERENCOUNTERSToolStripMenuItem.Text = "CLOSER ENCOUNTERS"
        Me.CLOSERENCOUNTERSToolStripMenuItem.ToolTipText = "Duration: 88 min."
        '
        'THERETURNToolStripMenuItem
        '
        Me.THERETURNToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.THERETURNToolStripMenuItem.Image = CType(resources.GetObject("THERETURNToolStripMenuItem.Image"), System.Drawing.Image)
        Me.THERETURNToolStripMenuItem.Name = "THERETURNToolStripMenuItem"
        Me.THERETURNToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.THERETURNToolStripMenuItem.Text = "THE RETURN"
        Me.THERETURNToolStripMenuItem.ToolTipText = "Duration: 88 min."
        '
        'MYSTERIOUSPLACESToolStripMenuItem
        '
        Me.MYSTERIOUSPLACESToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.MYSTERIOUSPLACESToolStripMenuItem.Image = CType(resources.GetObject("MYSTERIOUSPLACESToolStripMenuItem.Image"), System.Drawing.Image)
        Me.MYSTERIOUSPLACESToolStripMenuItem.Name = "MYSTERIOUSPLACESToolStripMenuItem"
        Me.MYSTERIOUSPLACESToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.MYSTERIOUSPLACESToolStripMenuItem.Text = "MYSTERIOUS PLACES"
        Me.MYSTERIOUSPLACESToolStripMenuItem.ToolTipText = "Duration: 43 min."
        '
        'GODSALIENSToolStripMenuItem
        '
        Me.GODSALIENSToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.GODSALIENSToolStripMenuItem.Image = CType(resources.GetObject("GODSALIENSToolStripMenuItem.Image"), System.Drawing.Image)
        Me.GODSALIENSToolStripMenuItem.Name = "GODSALIENSToolStripMenuItem"
        Me.GODSALIENSToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.GODSALIENSToolStripMenuItem.Text = "GODS AND ALIENS"
        Me.GODSALIENSToolStripMenuItem.ToolTipText = "Duration: 44 min."
        '
        'UNDERWATERWORLDSToolStripMenuItem
        '
        Me.UNDERWATERWORLDSToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.UNDERWATERWORLDSToolStripMenuItem.Image = CType(resources.GetObject("UNDERWATERWORLDSToolStripMenuItem.Image"), System.Drawing.Image)
        Me.UNDERWATERWORLDSToolStripMenuItem.Name = "UNDERWATERWORLDSToolStripMenuItem"
        Me.UNDERWATERWORLDSToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.UNDERWATERWORLDSToolStripMenuItem.Text = "UNDERWATER WORLDS"
        Me.UNDERWATERWORLDSToolStripMenuItem.ToolTipText = "Duration: 44 min."
        '
        'UNDERGROUNDALIENSToolStripMenuItem
        '
        Me.UNDERGROUNDALIENSToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.UNDERGROUNDALIENSToolStripMenuItem.Image = CType(resources.GetObject("UNDERGROUNDALIENSToolStripMenuItem.Image"), System.Drawing.Image)
        Me.UNDERGROUNDALIENSToolStripMenuItem.Name = "UNDERGROUNDALIENSToolStripMenuItem"
        Me.UNDERGROUNDALIENSToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.UNDERGROUNDALIENSToolStripMenuItem.Text = "UNDERGROUND ALIENS"
        Me.UNDERGROUNDALIENSToolStripMenuItem.ToolTipText = "Duration: 44 min."
        '
        'ALIENSANDTHETHIRDREICHToolStripMenuItem
        '
        Me.ALIENSANDTHETHIRDREICHToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.ALIENSANDTHETHIRDREICHToolStripMenuItem.Image = CType(resources.GetObject("ALIENSANDTHETHIRDREICHToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ALIENSANDTHETHIRDREICHToolStripMenuItem.Name = "ALIENSANDTHETHIRDREICHToolStripMenuItem"
        Me.ALIENSANDTHETHIRDREICHToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.ALIENSANDTHETHIRDREICHToolStripMenuItem.Text = "ALIENS AND THE THIRD REICH"
        Me.ALIENSANDTHETHIRDREICHToolStripMenuItem.ToolTipText = "Duration: 44 min."
        '
        'ALIENTECHToolStripMenuItem
        '
        Me.ALIENTECHToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.ALIENTECHToolStripMenuItem.Image = CType(resources.GetObject("ALIENTECHToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ALIENTECHToolStripMenuItem.Name = "ALIENTECHToolStripMenuItem"
        Me.ALIENTECHToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.ALIENTECHToolStripMenuItem.Text = "ALIEN TECH"
        Me.ALIENTECHToolStripMenuItem.ToolTipText = "Duration: 44 min."
        '
        'ANGELSANDALIENSToolStripMenuItem
        '
        Me.ANGELSANDALIENSToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.ANGELSANDALIENSToolStripMenuItem.Image = CType(resources.GetObject("ANGELSANDALIENSToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ANGELSANDALIENSToolStripMenuItem.Name = "ANGELSANDALIENSToolStripMenuItem"
        Me.ANGELSANDALIENSToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.ANGELSANDALIENSToolStripMenuItem.Text = "ANGELS AND ALIENS"
        Me.ANGELSANDALIENSToolStripMenuItem.ToolTipText = "Duration: 44 min."
        '
        'UNEXPLAINEDSTRUCTURESToolStripMenuItem
        '
        Me.UNEXPLAINEDSTRUCTURESToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.UNEXPLAINEDSTRUCTURESToolStripMenuItem.Image = CType(resources.GetObject("UNEXPLAINEDSTRUCTURESToolStripMenuItem.Image"), System.Drawing.Image)
        Me.UNEXPLAINEDSTRUCTURESToolStripMenuItem.Name = "UNEXPLAINEDSTRUCTURESToolStripMenuItem"
        Me.UNEXPLAINEDSTRUCTURESToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.UNEXPLAINEDSTRUCTURESToolStripMenuItem.Text = "UNEXPLAINED STRUCTURES"
        Me.UNEXPLAINEDSTRUCTURESToolStripMenuItem.ToolTipText = "Duration: 44 min."
        '
        'ALIENDEVASTATIONSToolStripMenuItem
        '
        Me.ALIENDEVASTATIONSToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.ALIENDEVASTATIONSToolStripMenuItem.Image = CType(resources.GetObject("ALIENDEVASTATIONSToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ALIENDEVASTATIONSToolStripMenuItem.Name = "ALIENDEVASTATIONSToolStripMenuItem"
        Me.ALIENDEVASTATIONSToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.ALIENDEVASTATIONSToolStripMenuItem.Text = "ALIEN DEVASTATIONS"
        Me.ALIENDEVASTATIONSToolStripMenuItem.ToolTipText = "Duration: 44 min."
        '
        'ALIENCONTACTSToolStripMenuItem
        '
        Me.ALIENCONTACTSToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.ALIENCONTACTSToolStripMenuItem.Image = CType(resources.GetObject("ALIENCONTACTSToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ALIENCONTACTSToolStripMenuItem.Name = "ALIENCONTACTSToolStripMenuItem"
        Me.ALIENCONTACTSToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.ALIENCONTACTSToolStripMenuItem.Text = "ALIEN CONTACTS"
        Me.ALIENCONTACTSToolStripMenuItem.ToolTipText = "Duration: 44 min."
        '
        'ToolStripMenuItem111
        '
        Me.ToolStripMenuItem111.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripMenuItem111.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CLASHOFTHETITANSToolStripMenuItem, Me.THEKEYTOTHECOSMOSToolStripMenuItem, Me.THEILLUSIONOFREALITYToolStripMenuItem})
        Me.ToolStripMenuItem111.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem111.Image = CType(resources.GetObject("ToolStripMenuItem111.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem111.Name = "ToolStripMenuItem111"
        Me.ToolStripMenuItem111.Size = New System.Drawing.Size(314, 22)
        Me.ToolStripMenuItem111.Text = "ATOM | BBC"
        '
        'CLASHOFTHETITANSToolStripMenuItem
        '
        Me.CLASHOFTHETITANSToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.CLASHOFTHETITANSToolStripMenuItem.Image = CType(resources.GetObject("CLASHOFTHETITANSToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CLASHOFTHETITANSToolStripMenuItem.Name = "CLASHOFTHETITANSToolStripMenuItem"
        Me.CLASHOFTHETITANSToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.CLASHOFTHETITANSToolStripMenuItem.Text = "CLASH OF THE TITANS"
        Me.CLASHOFTHETITANSToolStripMenuItem.ToolTipText = "Duration: 59 min."
        '
        'THEKEYTOTHECOSMOSToolStripMenuItem
        '
        Me.THEKEYTOTHECOSMOSToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.THEKEYTOTHECOSMOSToolStripMenuItem.Image = CType(resources.GetObject("THEKEYTOTHECOSMOSToolStripMenuItem.Image"), System.Drawing.Image)
        Me.THEKEYTOTHECOSMOSToolStripMenuItem.Name = "THEKEYTOTHECOSMOSToolStripMenuItem"
        Me.THEKEYTOTHECOSMOSToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.THEKEYTOTHECOSMOSToolStripMenuItem.Text = "THE KEY TO THE COSMOS"
        Me.THEKEYTOTHECOSMOSToolStripMenuItem.ToolTipText = "Duration: 59 min."
        '
        'THEILLUSIONOFREALITYToolStripMenuItem
        '
        Me.THEILLUSIONOFREALITYToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.THEILLUSIONOFREALITYToolStripMenuItem.Image = CType(resources.GetObject("THEILLUSIONOFREALITYToolStripMenuItem.Image"), System.Drawing.Image)
        Me.THEILLUSIONOFREALITYToolStripMenuItem.Name = "THEILLUSIONOFREALITYToolStripMenuItem"
        Me.THEILLUSIONOFREALITYToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.THEILLUSIONOFREALITYToolStripMenuItem.Text = "THE ILLUSION OF REALITY"
        Me.THEILLUSIONOFREALITYToolStripMenuItem.ToolTipText = "Duration: 59 min."
        '
        'ToolStripMenuItem112
        '
        Me.ToolStripMenuItem112.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripMenuItem112.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MAYANDOOMSDAYPROPHECYToolStripMenuItem, Me.THEOTHERNOSTRADAMUSToolStripMenuItem})
        Me.ToolStripMenuItem112.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem112.Image = CType(resources.GetObject("ToolStripMenuItem112.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem112.Name = "ToolStripMenuItem112"
        Me.ToolStripMenuItem112.Size = New System.Drawing.Size(314, 22)
        Me.ToolStripMenuItem112.Text = "DECODING THE PAST | HISTORY CHANNEL"
        '
        'MAYANDOOMSDAYPROPHECYToolStripMenuItem
        '
        Me.MAYANDOOMSDAYPROPHECYToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.MAYANDOOMSDAYPROPHECYToolStripMenuItem.Image = CType(resources.GetObject("MAYANDOOMSDAYPROPHECYToolStripMenuItem.Image"), System.Drawing.Image)
        Me.MAYANDOOMSDAYPROPHECYToolStripMenuItem.Name = "MAYANDOOMSDAYPROPHECYToolStripMenuItem"
        Me.MAYANDOOMSDAYPROPHECYToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.MAYANDOOMSDAYPROPHECYToolStripMenuItem.Text = "MAYAN DOOMSDAY PROPHECY"
        Me.MAYANDOOMSDAYPROPHECYToolStripMenuItem.ToolTipText = "Duration: 45 min."
        '
        'THEOTHERNOSTRADAMUSToolStripMenuItem
        '
        Me.THEOTHERNOSTRADAMUSToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.THEOTHERNOSTRADAMUSToolStripMenuItem.Image = CType(resources.GetObject("THEOTHERNOSTRADAMUSToolStripMenuItem.Image"), System.Drawing.Image)
        Me.THEOTHERNOSTRADAMUSToolStripMenuItem.Name = "THEOTHERNOSTRADAMUSToolStripMenuItem"
        Me.THEOTHERNOSTRADAMUSToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.THEOTHERNOSTRADAMUSToolStripMenuItem.Text = "THE OTHER NOSTRADAMUS"
        Me.THEOTHERNOSTRADAMUSToolStripMenuItem.ToolTipText = "Duration: 45 min."
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.THESECRETOFLIFEToolStripMenuItem, Me.PLAYINGGODToolStripMenuItem, Me.HUMANRACEToolStripMenuItem, Me.CURINGCANCERToolStripMenuItem, Me.PANDORASBOXToolStripMenuItem})
        Me.ToolStripMenuItem2.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem2.Image = CType(resources.GetObject("ToolStripMenuItem2.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(314, 22)
        Me.ToolStripMenuItem2.Text = "DNA | PBS"
        '
        'THESECRETOFLIFEToolStripMenuItem
        '
        Me.THESECRETOFLIFEToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.THESECRETOFLIFEToolStripMenuItem.Image = CType(resources.GetObject("THESECRETOFLIFEToolStripMenuItem.Image"), System.Drawing.Image)
        Me.THESECRETOFLIFEToolStripMenuItem.Name = "THESECRETOFLIFEToolStripMenuItem"
        Me.THESECRETOFLIFEToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.THESECRETOFLIFEToolStripMenuItem.Text = "THE SECRET OF LIFE"
        Me.THESECRETOFLIFEToolStripMenuItem.ToolTipText = "Duration: 53 min."
        '
        'PLAYINGGODToolStripMenuItem
        '
        Me.PLAYINGGODToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.PLAYINGGODToolStripMenuItem.Image = CType(resources.GetObject("PLAYINGGODToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PLAYINGGODToolStripMenuItem.Name = "PLAYINGGODToolStripMenuItem"
        Me.PLAYINGGODToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.PLAYINGGODToolStripMenuItem.Text = "PLAYING GOD"
        Me.PLAYINGGODToolStripMenuItem.ToolTipText = "Duration: 53 min."
        '
        'HUMANRACEToolStripMenuItem
        '
        Me.HUMANRACEToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.HUMANRACEToolStripMenuItem.Image = CType(resources.GetObject("HUMANRACEToolStripMenuItem.Image"), System.Drawing.Image)
        Me.HUMANRACEToolStripMenuItem.Name = "HUMANRACEToolStripMenuItem"
        Me.HUMANRACEToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.HUMANRACEToolStripMenuItem.Text = "HUMAN RACE"
        Me.HUMANRACEToolStripMenuItem.ToolTipText = "Duration: 53 min."
        '
        'CURINGCANCERToolStripMenuItem
        '
        Me.CURINGCANCERToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.CURINGCANCERToolStripMenuItem.Image = CType(resources.GetObject("CURINGCANCERToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CURINGCANCERToolStripMenuItem.Name = "CURINGCANCERToolStripMenuItem"
        Me.CURINGCANCERToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.CURINGCANCERToolStripMenuItem.Text = "CURING CANCER"
        Me.CURINGCANCERToolStripMenuItem.ToolTipText = "Duration: 53 min."
        '
        'PANDORASBOXToolStripMenuItem
        '
        Me.PANDORASBOXToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.PANDORASBOXToolStripMenuItem.Image = CType(resources.GetObject("PANDORASBOXToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PANDORASBOXToolStripMenuItem.Name = "PANDORASBOXToolStripMenuItem"
        Me.PANDORASBOXToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.PANDORASBOXToolStripMenuItem.Text = "PANDORA'S BOX"
        Me.PANDORASBOXToolStripMenuItem.ToolTipText = "Duration: 54 min."
        '
        'ToolStripMenuItem78
        '
        Me.ToolStripMenuItem78.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripMenuItem78.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DARWINSDANGEROUSIDEAToolStripMenuItem, Me.GREATTRANSFORMATIONSToolStripMenuItem, Me.EXTINCTIONToolStripMenuItem, Me.THEEVOLUTIONARYARMSRACEToolStripMenuItem, Me.WHYSEXToolStripMenuItem, Me.THEMINDSBIGBANGToolStripMenuItem, Me.WHATABOUTGODToolStripMenuItem})
        Me.ToolStripMenuItem78.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem78.Image = CType(resources.GetObject("ToolStripMenuItem78.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem78.Name = "ToolStripMenuItem78"
        Me.ToolStripMenuItem78.Size = New System.Drawing.Size(314, 22)
        Me.ToolStripMenuItem78.Text = "EVOLUTION | PBS"
        '
        'DARWINSDANGEROUSIDEAToolStripMenuItem
        '
        Me.DARWINSDANGEROUSIDEAToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.DARWINSDANGEROUSIDEAToolStripMenuItem.Image = CType(resources.GetObject("DARWINSDANGEROUSIDEAToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DARWINSDANGEROUSIDEAToolStripMenuItem.Name = "DARWINSDANGEROUSIDEAToolStripMenuItem"
        Me.DARWINSDANGEROUSIDEAToolStripMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.DARWINSDANGEROUSIDEAToolStripMenuItem.Text = "DARWIN'S DANGEROUS IDEA"
        Me.DARWINSDANGEROUSIDEAToolStripMenuItem.ToolTipText = "Duration: 116 min."
        '
        'GREATTRANSFORMATIONSToolStripMenuItem
        '
        Me.GREATTRANSFORMATIONSToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.GREATTRANSFORMATIONSToolStripMenuItem.Image = CType(resources.GetObject("GREATTRANSFORMATIONSToolStripMenuItem.Image"), System.Drawing.Image)
        Me.GREATTRANSFORMATIONSToolStripMenuItem.Name = "GREATTRANSFORMATIONSToolStripMenuItem"
        Me.GREATTRANSFORMATIONSToolStripMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.GREATTRANSFORMATIONSToolStripMenuItem.Text = "GREAT TRANSFORMATIONS"
        Me.GREATTRANSFORMATIONSToolStripMenuItem.ToolTipText = "Duration: 57 min."
        '
        'EXTINCTIONToolStripMenuItem
        '
        Me.EXTINCTIONToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.EXTINCTIONToolStripMenuItem.Image = CType(resources.GetObject("EXTINCTIONToolStripMenuItem.Image"), System.Drawing.Image)
        Me.EXTINCTIONToolStripMenuItem.Name = "EXTINCTIONToolStripMenuItem"
        Me.EXTINCTIONToolStripMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.EXTINCTIONToolStripMenuItem.Text = "EXTINCTION!"
        Me.EXTINCTIONToolStripMenuItem.ToolTipText = "Duration: 57 min."
        '
        'THEEVOLUTIONARYARMSRACEToolStripMenuItem
        '
        Me.THEEVOLUTIONARYARMSRACEToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.THEEVOLUTIONARYARMSRACEToolStripMenuItem.Image = CType(resources.GetObject("THEEVOLUTIONARYARMSRACEToolStripMenuItem.Image"), System.Drawing.Image)
        Me.THEEVOLUTIONARYARMSRACEToolStripMenuItem.Name = "THEEVOLUTIONARYARMSRACEToolStripMenuItem"
        Me.THEEVOLUTIONARYARMSRACEToolStripMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.THEEVOLUTIONARYARMSRACEToolStripMenuItem.Text = "THE EVOLUTIONARY ARMS RACE"
        Me.THEEVOLUTIONARYARMSRACEToolStripMenuItem.ToolTipText = "Duration: 57 min."
        '
        'WHYSEXToolStripMenuItem
        '
        Me.WHYSEXToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.WHYSEXToolStripMenuItem.Image = CType(resources.GetObject("WHYSEXToolStripMenuItem.Image"), System.Drawing.Image)
        Me.WHYSEXToolStripMenuItem.Name = "WHYSEXToolStripMenuItem"
        Me.WHYSEXToolStripMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.WHYSEXToolStripMenuItem.Text = "WHY SEX?"
        Me.WHYSEXToolStripMenuItem.ToolTipText = "Duration: 57 min."
        '
        'THEMINDSBIGBANGToolStripMenuItem
        '
        Me.THEMINDSBIGBANGToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.THEMINDSBIGBANGToolStripMenuItem.Image = CType(resources.GetObject("THEMINDSBIGBANGToolStripMenuItem.Image"), System.Drawing.Image)
        Me.THEMINDSBIGBANGToolStripMenuItem.Name = "THEMINDSBIGBANGToolStripMenuItem"
        Me.THEMINDSBIGBANGToolStripMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.THEMINDSBIGBANGToolStripMenuItem.Text = "THE MIND'S BIG BANG"
        Me.THEMINDSBIGBANGToolStripMenuItem.ToolTipText = "Duration: 57 min."
        '
        'WHATABOUTGODToolStripMenuItem
        '
        Me.WHATABOUTGODToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.WHATABOUTGODToolStripMenuItem.Image = CType(resources.GetObject("WHATABOUTGODToolStripMenuItem.Image"), System.Drawing.Image)
        Me.WHATABOUTGODToolStripMenuItem.Name = "WHATABOUTGODToolStripMenuItem"
        Me.WHATABOUTGODToolStripMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.WHATABOUTGODToolStripMenuItem.Text = "WHAT ABOUT GOD?"
        Me.WHATABOUTGODToolStripMenuItem.ToolTipText = "Duration: 57 min."
        '
        'ToolStripMenuItem80
        '
        Me.ToolStripMenuItem80.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripMenuItem80.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.JOURNEYTOTHEREDPLANETToolStripMenuItem, Me.ROCKETPOWERToolStripMenuItem, Me.THEHUMANFACTORToolStripMenuItem, Me.SIXMINUTESOFTERRORToolStripMenuItem, Me.SEARCHFORLIFEToolStripMenuItem})
        Me.ToolStripMenuItem80.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem80.Image = CType(resources.GetObject("ToolStripMenuItem80.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem80.Name = "ToolStripMenuItem80"
        Me.ToolStripMenuItem80.Size = New System.Drawing.Size(314, 22)
        Me.ToolStripMenuItem80.Text = "MARS RISING | DISCOVERY CHANNEL"
        '
        'JOURNEYTOTHEREDPLANETToolStripMenuItem
        '
        Me.JOURNEYTOTHEREDPLANETToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.JOURNEYTOTHEREDPLANETToolStripMenuItem.Image = CType(resources.GetObject("JOURNEYTOTHEREDPLANETToolStripMenuItem.Image"), System.Drawing.Image)
        Me.JOURNEYTOTHEREDPLANETToolStripMenuItem.Name = "JOURNEYTOTHEREDPLANETToolStripMenuItem"
        Me.JOURNEYTOTHEREDPLANETToolStripMenuItem.Size = New System.Drawing.Size(233, 22)
        Me.JOURNEYTOTHEREDPLANETToolStripMenuItem.Text = "JOURNEY TO THE RED PLANET"
        Me.JOURNEYTOTHEREDPLANETToolStripMenuItem.ToolTipText = "Duration: 45 min."
        '
        'ROCKETPOWERToolStripMenuItem
        '
        Me.ROCKETPOWERToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.ROCKETPOWERToolStripMenuItem.Image = CType(resources.GetObject("ROCKETPOWERToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ROCKETPOWERToolStripMenuItem.Name = "ROCKETPOWERToolStripMenuItem"
        Me.ROCKETPOWERToolStripMenuItem.Size = New System.Drawing.Size(233, 22)
        Me.ROCKETPOWERToolStripMenuItem.Text = "ROCKET POWER"
        Me.ROCKETPOWERToolStripMenuItem.ToolTipText = "Duration: 45 min."
        '
        'THEHUMANFACTORToolStripMenuItem
        '
        Me.THEHUMANFACTORToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.THEHUMANFACTORToolStripMenuItem.Image = CType(resources.GetObject("THEHUMANFACTORToolStripMenuItem.Image"), System.Drawing.Image)
        Me.THEHUMANFACTORToolStripMenuItem.Name = "THEHUMANFACTORToolStripMenuItem"
        Me.THEHUMANFACTORToolStripMenuItem.Size = New System.Drawing.Size(233, 22)
        Me.THEHUMANFACTORToolStripMenuItem.Text = "THE HUMAN FACTOR"
        Me.THEHUMANFACTORToolStripMenuItem.ToolTipText = "Duration: 45 min."
        '
        'SIXMINUTESOFTERRORToolStripMenuItem
        '
        Me.SIXMINUTESOFTERRORToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.SIXMINUTESOFTERRORToolStripMenuItem.Image = CType(resources.GetObject("SIXMINUTESOFTERRORToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SIXMINUTESOFTERRORToolStripMenuItem.Name = "SIXMINUTESOFTERRORToolStripMenuItem"
        Me.SIXMINUTESOFTERRORToolStripMenuItem.Size = New System.Drawing.Size(233, 22)
        Me.SIXMINUTESOFTERRORToolStripMenuItem.Text = "SIX MINUTES OF TERROR"
        Me.SIXMINUTESOFTERRORToolStripMenuItem.ToolTipText = "Duration: 46 min."
        '
        'SEARCHFORLIFEToolStripMenuItem
        '
        Me.SEARCHFORLIFEToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.SEARCHFORLIFEToolStripMenuItem.Image = CType(resources.GetObject("SEARCHFORLIFEToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SEARCHFORLIFEToolStripMenuItem.Name = "SEARCHFORLIFEToolStripMenuItem"
        Me.SEARCHFORLIFEToolStripMenuItem.Size = New System.Drawing.Size(233, 22)
        Me.SEARCHFORLIFEToolStripMenuItem.Text = "SEARCH FOR LIFE"
        Me.SEARCHFORLIFEToolStripMenuItem.ToolTipText = "Duration: 46 min."
        '
        'ToolStripMenuItem81
        '
        Me.ToolStripMenuItem81.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripMenuItem81.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SECRETSOFTHESUNToolStripMenuItem, Me.MARSTHEREDPLANETToolStripMenuItem, Me.THEMOONToolStripMenuItem, Me.SPACESHIPEARTHToolStripMenuItem, Me.THEMOSTDANGEROUSPLACEINTHEUNIVERSEToolStripMenuItem, Me.BEYONDTHEBIGBANGToolStripMenuItem, Me.ALIENMOONSToolStripMenuItem, Me.ALIENGALAXIESToolStripMenuItem, Me.ALIENPLANETSToolStripMenuItem, Me.MYSTERIESOFTHEMOONToolStripMenuItem, Me.CONSTELLATIONSToolStripMenuItem, Me.UNEXPLAINEDMYSTERIESToolStripMenuItem, Me.NEBULASToolStripMenuItem, Me.GRAVITYToolStripMenuItem, Me.PARALLELUNIVERSESToolStripMenuItem, Me.ToolStripMenuItem113, Me.ToolStripMenuItem114, Me.ToolStripMenuItem115, Me.ToolStripMenuItem116, Me.ToolStripMenuItem117, Me.ToolStripMenuItem118, Me.ToolStripMenuItem119, Me.ToolStripMenuItem120, Me.ToolStripMenuItem121, Me.ToolStripMenuItem122, Me.ToolStripMenuItem123})
        Me.ToolStripMenuItem81.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem81.Image = CType(resources.GetObject("ToolStripMenuItem81.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem81.Name = "ToolStripMenuItem81"
        Me.ToolStripMenuItem81.Size = New System.Drawing.Size(314, 22)
        Me.ToolStripMenuItem81.Text = "THE UNIVERSE | HISTORY CHANNEL"
        '
        'SECRETSOFTHESUNToolStripMenuItem
        '
        Me.SECRETSOFTHESUNToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.SECRETSOFTHESUNToolStripMenuItem.Image = CType(resources.GetObject("SECRETSOFTHESUNToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SECRETSOFTHESUNToolStripMenuItem.Name = "SECRETSOFTHESUNToolStripMenuItem"
        Me.SECRETSOFTHESUNToolStripMenuItem.Size = New System.Drawing.Size(322, 22)
        Me.SECRETSOFTHESUNToolStripMenuItem.Text = "SECRETS OF THE SUN"
        Me.SECRETSOFTHESUNToolStripMenuItem.ToolTipText = "Duration: 44 min."
        '
        'MARSTHEREDPLANETToolStripMenuItem
        '
        Me.MARSTHEREDPLANETToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.MARSTHEREDPLANETToolStripMenuItem.Image = CType(resources.GetObject("MARSTHEREDPLANETToolStripMenuItem.Image"), System.Drawing.Image)
        Me.MARSTHEREDPLANETToolStripMenuItem.Name = "MARSTHEREDPLANETToolStripMenuItem"
        Me.MARSTHEREDPLANETToolStripMenuItem.Size = New System.Drawing.Size(322, 22)
        Me.MARSTHEREDPLANETToolStripMenuItem.Text = "MARS: THE RED PLANET"
        Me.MARSTHEREDPLANETToolStripMenuItem.ToolTipText = "Duration: 44 min."
        '
        'THEMOONToolStripMenuItem
        '
        Me.THEMOONToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.THEMOONToolStripMenuItem.Image = CType(resources.GetObject("THEMOONToolStripMenuItem.Image"), System.Drawing.Image)
        Me.THEMOONToolStripMenuItem.Name = "THEMOONToolStripMenuItem"
        Me.THEMOONToolStripMenuItem.Size = New System.Drawing.Size(322, 22)
        Me.THEMOONToolStripMenuItem.Text = "THE MOON"
        Me.THEMOONToolStripMenuItem.ToolTipText = "Duration: 45 min."
        '
        'SPACESHIPEARTHToolStripMenuItem
        '
        Me.SPACESHIPEARTHToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.SPACESHIPEARTHToolStripMenuItem.Image = CType(resources.GetObject("SPACESHIPEARTHToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SPACESHIPEARTHToolStripMenuItem.Name = "SPACESHIPEARTHToolStripMenuItem"
        Me.SPACESHIPEARTHToolStripMenuItem.Size = New System.Drawing.Size(322, 22)
        Me.SPACESHIPEARTHToolStripMenuItem.Text = "SPACESHIP EARTH"
        Me.SPACESHIPEARTHToolStripMenuItem.ToolTipText = "Duration: 44 min."
        '
        'THEMOSTDANGEROUSPLACEINTHEUNIVERSEToolStripMenuItem
        '
        Me.THEMOSTDANGEROUSPLACEINTHEUNIVERSEToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.THEMOSTDANGEROUSPLACEINTHEUNIVERSEToolStripMenuItem.Image = CType(resources.GetObject("THEMOSTDANGEROUSPLACEINTHEUNIVERSEToolStripMenuItem.Image"), System.Drawing.Image)
        Me.THEMOSTDANGEROUSPLACEINTHEUNIVERSEToolStripMenuItem.Name = "THEMOSTDANGEROUSPLACEINTHEUNIVERSEToolStripMenuItem"
        Me.THEMOSTDANGEROUSPLACEINTHEUNIVERSEToolStripMenuItem.Size = New System.Drawing.Size(322, 22)
        Me.THEMOSTDANGEROUSPLACEINTHEUNIVERSEToolStripMenuItem.Text = "THE MOST DANGEROUS PLACE IN THE UNIVERSE"
        Me.THEMOSTDANGEROUSPLACEINTHEUNIVERSEToolStripMenuItem.ToolTipText = "Duration: 45 min."
        '
        'BEYONDTHEBIGBANGToolStripMenuItem
        '
        Me.BEYONDTHEBIGBANGToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.BEYONDTHEBIGBANGToolStripMenuItem.Image = CType(resources.GetObject("BEYONDTHEBIGBANGToolStripMenuItem.Image"), System.Drawing.Image)
        Me.BEYONDTHEBIGBANGToolStripMenuItem.Name = "BEYONDTHEBIGBANGToolStripMenuItem"
        Me.BEYONDTHEBIGBANGToolStripMenuItem.Size = New System.Drawing.Size(322, 22)
        Me.BEYONDTHEBIGBANGToolStripMenuItem.Text = "BEYOND THE BIG BANG"
        Me.BEYONDTHEBIGBANGToolStripMenuItem.ToolTipText = "Duration: 91 min."
        '
        'ALIENMOONSToolStripMenuItem
        '
        Me.ALIENMOONSToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.ALIENMOONSToolStripMenuItem.Image = CType(resources.GetObject("ALIENMOONSToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ALIENMOONSToolStripMenuItem.Name = "ALIENMOONSToolStripMenuItem"
        Me.ALIENMOONSToolStripMenuItem.Size = New System.Drawing.Size(322, 22)
        Me.ALIENMOONSToolStripMenuItem.Text = "ALIEN MOONS"
        Me.ALIENMOONSToolStripMenuItem.ToolTipText = "Duration: 42 min."
        '
        'ALIENGALAXIESToolStripMenuItem
        '
        Me.ALIENGALAXIESToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.ALIENGALAXIESToolStripMenuItem.Image = CType(resources.GetObject("ALIENGALAXIESToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ALIENGALAXIESToolStripMenuItem.Name = "ALIENGALAXIESToolStripMenuItem"
        Me.ALIENGALAXIESToolStripMenuItem.Size = New System.Drawing.Size(322, 22)
        Me.ALIENGALAXIESToolStripMenuItem.Text = "ALIEN GALAXIES"
        Me.ALIENGALAXIESToolStripMenuItem.ToolTipText = "Duration: 45 min."
        '
        'ALIENPLANETSToolStripMenuItem
        '
        Me.ALIENPLANETSToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.ALIENPLANETSToolStripMenuItem.Image = CType(resources.GetObject("ALIENPLANETSToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ALIENPLANETSToolStripMenuItem.Name = "ALIENPLANETSToolStripMenuItem"
        Me.ALIENPLANETSToolStripMenuItem.Size = New System.Drawing.Size(322, 22)
        Me.ALIENPLANETSToolStripMenuItem.Text = "ALIEN PLANETS"
        Me.ALIENPLANETSToolStripMenuItem.ToolTipText = "Duration: 42 min."
        '
        'MYSTERIESOFTHEMOONToolStripMenuItem
        '
        Me.MYSTERIESOFTHEMOONToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.MYSTERIESOFTHEMOONToolStripMenuItem.Image = CType(resources.GetObject("MYSTERIESOFTHEMOONToolStripMenuItem.Image"), System.Drawing.Image)
        Me.MYSTERIESOFTHEMOONToolStripMenuItem.Name = "MYSTERIESOFTHEMOONToolStripMenuItem"
        Me.MYSTERIESOFTHEMOONToolStripMenuItem.Size = New System.Drawing.Size(322, 22)
        Me.MYSTERIESOFTHEMOONToolStripMenuItem.Text = "MYSTERIES OF THE MOON"
        Me.MYSTERIESOFTHEMOONToolStripMenuItem.ToolTipText = "Duration: 45 min."
        '
        'CONSTELLATIONSToolStripMenuItem
        '
        Me.CONSTELLATIONSToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.CONSTELLATIONSToolStripMenuItem.Image = CType(resources.GetObject("CONSTELLATIONSToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CONSTELLATIONSToolStripMenuItem.Name = "CONSTELLATIONSToolStripMenuItem"
        Me.CONSTELLATIONSToolStripMenuItem.Size = New System.Drawing.Size(322, 22)
        Me.CONSTELLATIONSToolStripMenuItem.Text = "CONSTELLATIONS"
        Me.CONSTELLATIONSToolStripMenuItem.ToolTipText = "Duration: 44 min."
        '
        'UNEXPLAINEDMYSTERIESToolStripMenuItem
        '
        Me.UNEXPLAINEDMYSTERIESToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.UNEXPLAINEDMYSTERIESToolStripMenuItem.Image = CType(resources.GetObject("UNEXPLAINEDMYSTERIESToolStripMenuItem.Image"), System.Drawing.Image)
        Me.UNEXPLAINEDMYSTERIESToolStripMenuItem.Name = "UNEXPLAINEDMYSTERIESToolStripMenuItem"
        Me.UNEXPLAINEDMYSTERIESToolStripMenuItem.Size = New System.Drawing.Size(322, 22)
        Me.UNEXPLAINEDMYSTERIESToolStripMenuItem.Text = "UNEXPLAINED MYSTERIES"
        Me.UNEXPLAINEDMYSTERIESToolStripMenuItem.ToolTipText = "Duration: 42 min."
        '
        'NEBULASToolStripMenuItem
        '
        Me.NEBULASToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.NEBULASToolStripMenuItem.Image = CType(resources.GetObject("NEBULASToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NEBULASToolStripMenuItem.Name = "NEBULASToolStripMenuItem"
        Me.NEBULASToolStripMenuItem.Size = New System.Drawing.Size(322, 22)
        Me.NEBULASToolStripMenuItem.Text = "NEBULAS"
        Me.NEBULASToolStripMenuItem.ToolTipText = "Duration: 44 min."
        '
        'GRAVITYToolStripMenuItem
        '
        Me.GRAVITYToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.GRAVITYToolStripMenuItem.Image = CType(resources.GetObject("GRAVITYToolStripMenuItem.Image"), System.Drawing.Image)
        Me.GRAVITYToolStripMenuItem.Name = "GRAVITYToolStripMenuItem"
        Me.GRAVITYToolStripMenuItem.Size = New System.Drawing.Size(322, 22)
        Me.GRAVITYToolStripMenuItem.Text = "GRAVITY"
        Me.GRAVITYToolStripMenuItem.ToolTipText = "Duration: 44 min."
        '
        'PARALLELUNIVERSESToolStripMenuItem
        '
        Me.PARALLELUNIVERSESToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.PARALLELUNIVERSESToolStripMenuItem.Image = CType(resources.GetObject("PARALLELUNIVERSESToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PARALLELUNIVERSESToolStripMenuItem.Name = "PARALLELUNIVERSESToolStripMenuItem"
        Me.PARALLELUNIVERSESToolStripMenuItem.Size = New System.Drawing.Size(322, 22)
        Me.PARALLELUNIVERSESToolStripMenuItem.Text = "PARALLEL UNIVERSES"
        Me.PARALLELUNIVERSESToolStripMenuItem.ToolTipText = "Duration: 44 min."
        '
        'ToolStripMenuItem113
        '
        Me.ToolStripMenuItem113.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem113.Image = CType(resources.GetObject("ToolStripMenuItem113.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem113.Name = "ToolStripMenuItem113"
        Me.ToolStripMenuItem113.Size = New System.Drawing.Size(322, 22)
        Me.ToolStripMenuItem113.Text = "STRANGEST THINGS"
        Me.ToolStripMenuItem113.ToolTipText = "Duration: 44 min."
        '
        'ToolStripMenuItem114
        '
        Me.ToolStripMenuItem114.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem114.Image = CType(resources.GetObject("ToolStripMenuItem114.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem114.Name = "ToolStripMenuItem114"
        Me.ToolStripMenuItem114.Size = New System.Drawing.Size(322, 22)
        Me.ToolStripMenuItem114.Text = "EDGE OF SPACE"
        Me.ToolStripMenuItem114.ToolTipText = "Duration: 44 min."
        '
        'ToolStripMenuItem115
        '
        Me.ToolStripMenuItem115.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem115.Image = CType(resources.GetObject("ToolStripMenuItem115.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem115.Name = "ToolStripMenuItem115"
        Me.ToolStripMenuItem115.Size = New System.Drawing.Size(322, 22)
        Me.ToolStripMenuItem115.Text = "SUPERNOVAS"
        Me.ToolStripMenuItem115.ToolTipText = "Duration: 44 min."
        '
        'ToolStripMenuItem116
        '
        Me.ToolStripMenuItem116.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem116.Image = CType(resources.GetObject("ToolStripMenuItem116.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem116.Name = "ToolStripMenuItem116"
        Me.ToolStripMenuItem116.Size = New System.Drawing.Size(322, 22)
        Me.ToolStripMenuItem116.Text = "LIGHT SPEED"
        Me.ToolStripMenuItem116.ToolTipText = "Duration: 44 min."
        '
        'ToolStripMenuItem117
        '
        Me.ToolStripMenuItem117.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem117.Image = CType(resources.GetObject("ToolStripMenuItem117.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem117.Name = "ToolStripMenuItem117"
        Me.ToolStripMenuItem117.Size = New System.Drawing.Size(322, 22)
        Me.ToolStripMenuItem117.Text = "DEATH STARS"
        Me.ToolStripMenuItem117.ToolTipText = "Duration: 44 min."
        '
        'ToolStripMenuItem118
        '
        Me.ToolStripMenuItem118.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem118.Image = CType(resources.GetObject("ToolStripMenuItem118.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem118.Name = "ToolStripMenuItem118"
        Me.ToolStripMenuItem118.Size = New System.Drawing.Size(322, 22)
        Me.ToolStripMenuItem118.Text = "BIGGEST BLASTS"
        Me.ToolStripMenuItem118.ToolTipText = "Duration: 45 min."
        '
        'ToolStripMenuItem119
        '
        Me.ToolStripMenuItem119.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem119.Image = CType(resources.GetObject("ToolStripMenuItem119.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem119.Name = "ToolStripMenuItem119"
        Me.ToolStripMenuItem119.Size = New System.Drawing.Size(322, 22)
        Me.ToolStripMenuItem119.Text = "THE HUNT FOR RINGED PLANETS"
        Me.ToolStripMenuItem119.ToolTipText = "Duration: 45 min."
        '
        'ToolStripMenuItem120
        '
        Me.ToolStripMenuItem120.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem120.Image = CType(resources.GetObject("ToolStripMenuItem120.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem120.Name = "ToolStripMenuItem120"
        Me.ToolStripMenuItem120.Size = New System.Drawing.Size(322, 22)
        Me.ToolStripMenuItem120.Text = "LIQUID UNIVERSE"
        Me.ToolStripMenuItem120.ToolTipText = "Duration: 45 min."
        '
        'ToolStripMenuItem121
        '
        Me.ToolStripMenuItem121.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem121.Image = CType(resources.GetObject("ToolStripMenuItem121.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem121.Name = "ToolStripMenuItem121"
        Me.ToolStripMenuItem121.Size = New System.Drawing.Size(322, 22)
        Me.ToolStripMenuItem121.Text = "PULSARS AND QUASARS"
        Me.ToolStripMenuItem121.ToolTipText = "Duration: 45 min."
        '
        'ToolStripMenuItem122
        '
        Me.ToolStripMenuItem122.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem122.Image = CType(resources.GetObject("ToolStripMenuItem122.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem122.Name = "ToolStripMenuItem122"
        Me.ToolStripMenuItem122.Size = New System.Drawing.Size(322, 22)
        Me.ToolStripMenuItem122.Text = "TIME TRAVEL"
        Me.ToolStripMenuItem122.ToolTipText = "Duration: 44 min."
        '
        'ToolStripMenuItem123
        '
        Me.ToolStripMenuItem123.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem123.Image = CType(resources.GetObject("ToolStripMenuItem123.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem123.Name = "ToolStripMenuItem123"
        Me.ToolStripMenuItem123.Size = New System.Drawing.Size(322, 22)
        Me.ToolStripMenuItem123.Text = "TOTAL ECLIPSE"
        Me.ToolStripMenuItem123.ToolTipText = "Duration: 44 min."
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(311, 6)
        '
        'ToolStripMenuItem59
        '
        Me.ToolStripMenuItem59.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem59.Image = CType(resources.GetObject("ToolStripMenuItem59.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem59.Name = "ToolStripMenuItem59"
        Me.ToolStripMenuItem59.Size = New System.Drawing.Size(314, 22)
        Me.ToolStripMenuItem59.Text = "2012 - THE FINAL PROPHECY"
        Me.ToolStripMenuItem59.ToolTipText = "Duration: 45 min."
        '
        'ToolStripMenuItem79
        '
        Me.ToolStripMenuItem79.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem79.Image = CType(resources.GetObject("ToolStripMenuItem79.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem79.Name = "ToolStripMenuItem79"
        Me.ToolStripMenuItem79.Size = New System.Drawing.Size(314, 22)
        Me.ToolStripMenuItem79.Text = "ALIEN NEIGHBORS"
        Me.ToolStripMenuItem79.ToolTipText = "After the walk on our own moon, we began exploring new worlds by remote control," & _
    " using more and more advanced spacecraft. Duration: 52 min."
        '
        'ALIENPLANETToolStripMenuItem
        '
        Me.ALIENPLANETToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.ALIENPLANETToolStripMenuItem.Image = CType(resources.GetObject("ALIENPLANETToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ALIENPLANETToolStripMenuItem.Name = "ALIENPLANETToolStripMenuItem"
        Me.ALIENPLANETToolStripMenuItem.Size = New System.Drawing.Size(314, 22)
        Me.ALIENPLANETToolStripMenuItem.Text = "ALIEN PLANET"
        Me.ALIENPLANETToolStripMenuItem.ToolTipText = "Duration: 94 min."
        '
        'NUCLEARFUSIONToolStripMenuItem
        '
        Me.NUCLEARFUSIONToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.NUCLEARFUSIONToolStripMenuItem.Image = CType(resources.GetObject("NUCLEARFUSIONToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NUCLEARFUSIONToolStripMenuItem.Name = "NUCLEARFUSIONToolStripMenuItem"
        Me.NUCLEARFUSIONToolStripMenuItem.Size = New System.Drawing.Size(314, 22)
        Me.NUCLEARFUSIONToolStripMenuItem.Text = "AN EXPERIMENT TO SAVE THE WORLD"
        Me.NUCLEARFUSIONToolStripMenuItem.ToolTipText = "Documentary about nuclear fusion. Duration: 49 min."
        '
        'ToolStripMenuItem39
        '
        Me.ToolStripMenuItem39.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem39.Image = CType(resources.GetObject("ToolStripMenuItem39.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem39.Name = "ToolStripMenuItem39"
        Me.ToolStripMenuItem39.Size = New System.Drawing.Size(314, 22)
        Me.ToolStripMenuItem39.Text = "AN ISLAMIC HISTORY OF EUROPE"
        Me.ToolStripMenuItem39.ToolTipText = "Duration: 89 min."
        '
        'ToolStripMenuItem58
        '
        Me.ToolStripMenuItem58.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem58.Image = CType(resources.GetObject("ToolStripMenuItem58.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem58.Name = "ToolStripMenuItem58"
        Me.ToolStripMenuItem58.Size = New System.Drawing.Size(314, 22)
        Me.ToolStripMenuItem58.Text = "CAN WE MAKE A STAR ON EARTH"
        Me.ToolStripMenuItem58.ToolTipText = "Duration: 59 min."
        '
        'DANGEROUSKNOWLEDGEToolStripMenuItem
        '
        Me.DANGEROUSKNOWLEDGEToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.DANGEROUSKNOWLEDGEToolStripMenuItem.Image = CType(resources.GetObject("DANGEROUSKNOWLEDGEToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DANGEROUSKNOWLEDGEToolStripMenuItem.Name = "DANGEROUSKNOWLEDGEToolStripMenuItem"
        Me.DANGEROUSKNOWLEDGEToolStripMenuItem.Size = New System.Drawing.Size(314, 22)
        Me.DANGEROUSKNOWLEDGEToolStripMenuItem.Text = "DANGEROUS KNOWLEDGE"
        Me.DANGEROUSKNOWLEDGEToolStripMenuItem.ToolTipText = "Duration: 89 min."
        '
        'DELIVERUSFROMEVILToolStripMenuItem
        '
        Me.DELIVERUSFROMEVILToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.DELIVERUSFROMEVILToolStripMenuItem.Image = CType(resources.GetObject("DELIVERUSFROMEVILToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DELIVERUSFROMEVILToolStripMenuItem.Name = "DELIVERUSFROMEVILToolStripMenuItem"
        Me.DELIVERUSFROMEVILToolStripMenuItem.Size = New System.Drawing.Size(314, 22)
        Me.DELIVERUSFROMEVILToolStripMenuItem.Text = "DELIVER US FROM EVIL"
        Me.DELIVERUSFROMEVILToolStripMenuItem.ToolTipText = "True story of Catholic priest Oliver O'Grady, who sexually abused potentially hun" & _
    "dreds of children. Duration: 103 min."
        '
        'ToolStripMenuItem48
        '
        Me.ToolStripMenuItem48.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem48.Image = CType(resources.GetObject("ToolStripMenuItem48.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem48.Name = "ToolStripMenuItem48"
        Me.ToolStripMenuItem48.Size = New System.Drawing.Size(314, 22)
        Me.ToolStripMenuItem48.Text = "ENDGAME"
        Me.ToolStripMenuItem48.ToolTipText = "For the New World Order, a world government is just the beginning. Duration: 140" & _
    " min."
        '
        'HOMEToolStripMenuItem
        '
        Me.HOMEToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.HOMEToolStripMenuItem.Image = CType(resources.GetObject("HOMEToolStripMenuItem.Image"), System.Drawing.Image)
        Me.HOMEToolStripMenuItem.Name = "HOMEToolStripMenuItem"
        Me.HOMEToolStripMenuItem.Size = New System.Drawing.Size(314, 22)
        Me.HOMEToolStripMenuItem.Text = "FAITH AND FATE"
    End Sub
End Class
