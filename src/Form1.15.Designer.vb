Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents IWASHUNGRYBUTTHEREWERECANNONSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ORBULARToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SPROINGRELOADEDToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ADVENTUREHOToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SCRATCHTHEBOUNTYHUNTERToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SINJIDSHADOWOFTHEWARRIORToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SINJIDSBATTLEARENAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BALLBALANCEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BIFFANDBAFFROLLINGToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CANNONCOINAGEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FLINGToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HELIOADVENTURESToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KINETIKZToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KYOBIToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MAGICORBSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CYBERHORDEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MARKSMENToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents REDFLUXIONToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SNOWMAGEDDONToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TENTADRILLToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WINDHAWKToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MICROBOATSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripDropDownButton1 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents EXITToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OPENFILEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripDropDownButton2 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents CHATToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TVPROGRAMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FAVORITESToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripDropDownButton3 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents COLORTHEMESToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripDropDownButton4 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents EVVANOHELPToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VISITWEBSITEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ABOUTToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DEFAULTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DARKORANGEToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DIMGRAYToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FORESTGREENToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TEALToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
