Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents STUDIOBToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TOPMUSICToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TOPSHOPTVHQToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TOPSHOPTVLQToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TRAVELCHANNELToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TVDUGAHQToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TVGALAKSIJA32HQToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TVJERINAHQToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TVK9HQToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TVLAVHQToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TVSOKOHQToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TVTRENDHQToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VOASERBIANToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TVVLASOTINCEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Z1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DWTVENGLISHToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KAMERASTRUMICAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KIYATVToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RichTextBox2 As System.Windows.Forms.RichTextBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents FAVORITES As System.Windows.Forms.ListBox
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents ContextMenuFAVORITES As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents REMOVEFROMFAVORITESToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CLEARLISTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SAVEFAVORITESToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LOADFAVORITESToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents MOVESELECTEDUPToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MOVESELECTEDDOWNToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents addtofavorites As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ADDTOFAVORITESToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Flash1 As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents FILM As System.Windows.Forms.Button
    Friend WithEvents ContextMenuFILM As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents WHYWEFIGHTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WHENTHEMOORSRULEDINEUROPEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WHYWEFIGHTToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
End Class
