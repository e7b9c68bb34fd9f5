Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents ListBoxHUNGARY As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxICELAND As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxINDIA As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxINDONESIA As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxIRAN As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxIRAQ As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxIRELAND As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxISRAEL As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxITALY As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxJAPAN As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxJORDAN As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxKAZAKHSTAN As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxKOREA As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxKUWAIT As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxKYRGYZSTAN As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxLATVIA As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxLEBANON As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxLIBYA As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxLITHUANIA As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxMALAYSIA As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxMALTA As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxMAURITANIA As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxMEXICO As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxMOLDOVA As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxNEPAL As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxNETHERLANDS As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxNETHERLANDSANTILLES As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxNEWZEALAND As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxNICARAGUA As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxNIGERIA As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxNORWAY As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxOMAN As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxPAKISTAN As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxPERU As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxPHILIPPINES As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxPOLAND As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxPORTUGAL As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxPUERTORICO As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxROMANIA As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxQATAR As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxRUSSIA As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxSAUDIARABIA As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxSLOVAKIA As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxSOUTHAFRICA As System.Windows.Forms.ListBox
End Class
