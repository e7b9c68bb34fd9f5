Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents NUCLEARFUSIONToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents THEHISTORYOFHACKINGToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents THEBETRAYEDToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DANGEROUSKNOWLEDGEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HITLERSPRIVATEWORLDToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents REVOLUTIONOSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MOONFORSALEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DELIVERUSFROMEVILToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NAZIAMERICAASECRETHISTORYToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents THEOCCULTHISTORYOFTHETHIRDREICHToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents THEROSWELLINCIDENTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents STALINMANOFSTEELToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GOLDENGATEBRIDGEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WARRIORSOFTHEFRENCHFOREIGNLEGIONToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SECRETSPACEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents STOLENKOSOVOToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OCTOPUSVOLCANOToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents THEULTIMATEPREDATORSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents THEENDOFANERATASHKENTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents THETRUESTORYOFBLACKHAWKDOWNToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WELCOMETONORTHKOREAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents THEDOOMSDAYCODEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SUPERMASSIVEBLACKHOLESToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ALIENPLANETToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GENGHISKHANToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UFOTHEGREATESTSTORYEVERDENIEDToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITALIANFASCISMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GENOCIDEANDTHESECONDREICHToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WALKINGWITHLIONSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents ContextMenuGAMES As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ANCIENTORIGINSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HEDGEHOGLAUNCH2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents INDESTRUC2TANKToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents INDESTRUCTOTANKToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
