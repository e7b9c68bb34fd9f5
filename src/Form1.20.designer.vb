Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents MYSTERIOUSPLACESToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GODSALIENSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UNDERWATERWORLDSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UNDERGROUNDALIENSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ALIENSANDTHETHIRDREICHToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ALIENTECHToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ANGELSANDALIENSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UNEXPLAINEDSTRUCTURESToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ALIENDEVASTATIONSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ALIENCONTACTSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem111 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CLASHOFTHETITANSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents THEKEYTOTHECOSMOSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents THEILLUSIONOFREALITYToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem112 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MAYANDOOMSDAYPROPHECYToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents THEOTHERNOSTRADAMUSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents THESECRETOFLIFEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PLAYINGGODToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HUMANRACEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CURINGCANCERToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PANDORASBOXToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem78 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DARWINSDANGEROUSIDEAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GREATTRANSFORMATIONSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EXTINCTIONToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents THEEVOLUTIONARYARMSRACEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WHYSEXToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents THEMINDSBIGBANGToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WHATABOUTGODToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem80 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JOURNEYTOTHEREDPLANETToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ROCKETPOWERToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents THEHUMANFACTORToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SIXMINUTESOFTERRORToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SEARCHFORLIFEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem81 As System.Windows.Forms.ToolStripMenuItem

End Class
