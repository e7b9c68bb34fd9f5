Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents ListBoxSRILANKA As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxSURINAME As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxSWEDEN As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxSWITZERLAND As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxSYRIA As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxTAIWAN As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxTHAILAND As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxTRINIDADANDTOBAGO As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxTUNESIA As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxUAE As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxUK As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxUKRAINE As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxURUGUAY As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxUZBEKISTAN As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxVATICAN As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxVENEZUELA As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxVIETNAM As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxYEMEN As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxSPAIN As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxTURKEY As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxUSA As System.Windows.Forms.ListBox
    Friend WithEvents EUROSPORTNEWSRUSSIAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HBOToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SCT18ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BHTV1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TVHEMAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RTVHITToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NTVJATAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OBNToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents POSAVINATVToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RTVSLONHQToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RTVZENICAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TVSIMICToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TVSAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OTVVALENTINOToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RTVVIKOMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VOABOSNIANToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RTCGSATToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RTVINHQToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DIGITELTVToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GTVZADARToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TVJADRANToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
