Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents ToolStripMenuItem132 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem133 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem134 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem135 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem136 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser

    Friend WithEvents ToolStripMenuItem137 As System.Windows.Forms.ToolStripMenuItem

    Friend WithEvents RANEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IDIMIDOĐIMI1983ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ČARLSTONZAOGNJENKU2008ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MARŠAL2000ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NAFAKA2006ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZONAZAMFIROVA2002ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ŠIŠANJE2010ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SRPKINJA1991ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BOJNAKOSOVU1989ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SIVIKAMIONCRVENEBOJE2004ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BRAĆAPOMATERI1988ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SVEJEZALJUDE2001ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UIMEOCAISINA1999ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NOŽ1999ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SEKSPARTIJSKINEPRIJATELJBROJ11990ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MAJSTORIMARGARITA1972ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MRTAVLADAN2002ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ČITULJAZAESKOBARA2008ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ŽIKINAŽENIDBA1992ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ŽIKINADINASTIJA1985ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DRUGAŽIKINADINASTIJA1986ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem145 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem144 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem143 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem142 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem141 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem140 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem139 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem138 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem159 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem158 As System.Windows.Forms.ToolStripMenuItem
End Class
