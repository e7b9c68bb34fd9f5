Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents ToolStripMenuItem21 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem22 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem23 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem24 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem25 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem26 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem27 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem31 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem28 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem30 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem32 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem29 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ALJAZEERAENGLISHToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem33 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem34 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CHANNEL1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CHANNEL2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CHANNEL1ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CHANNEL3ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CHANNEL4ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CHANNEL2ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CLASSICHITSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CNBCToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CNNESPANOLToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CNNINTERNATIONALToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CHANNEL5ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CHANNEL1ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CHANNEL2ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CHANNEL3ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CHANNEL6ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CHANNEL3ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CHANNEL4ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CHANNEL4ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CHANNEL5ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CHANNEL6ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CHANNEL7ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CHANNEL8ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MSNBCToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CHANNEL9ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CHANNEL7ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CHANNEL10ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CHANNEL11ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
