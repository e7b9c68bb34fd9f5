Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents ToolStripMenuItem77 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem79 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PodcastToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZALSATROHELPpdfToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GEATVToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LTCCERKNOToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KOROŠKATVToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VASCOMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EVVANOTVToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VisitEVVANODOCUMENTARIESBlogToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EURONEWSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ESPNToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EUROSPORTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EUROSPORT2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SKYSPORTS1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SKYSPORTS2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SKYSPORTS3ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FILM4ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents E4ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BBCONEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BBCTWOToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FIVEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ITV2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem46 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripStatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem55 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem56 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem62 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem63 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem64 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZELENATVSRBIJEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem65 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem66 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem68 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem69 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem71 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem72 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem82 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem83 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem84 As System.Windows.Forms.ToolStripMenuItem
End Class
