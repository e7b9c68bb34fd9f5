Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents ToolStripMenuItem85 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem86 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem87 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem88 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem89 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem90 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem91 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem92 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WEBTVMITROPOLIJECRNOGORSKOPRIMORSKEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem93 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem94 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents THEMONSTERCHANNELToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem95 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UKNETWORKTVToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem96 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem97 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem98 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem99 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem100 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem101 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem102 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem103 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem104 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem105 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem106 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem107 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem108 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZDFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem109 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TAJNAŽUTEKUĆE1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TAJNAŽUTEKUĆE2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TAJNAŽUTEKUĆE3ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TAJNAŽUTEKUĆE4ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem110 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CHARIOTSGODSBEYONDToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents THEEVIDENCEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents THEVISITORSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents THEMISSIONToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CLOSERENCOUNTERSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents THERETURNToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
