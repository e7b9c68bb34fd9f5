Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        '
        'ToolStripMenuItem126
        '
        Me.ToolStripMenuItem126.Text = "Documentaries"
        Me.ToolStripMenuItem126.ToolTipText = "EVVANO DOCUMENTARIES app (Ctrl+D)"
        '
        'PodcastToolStripMenuItem
        '
        Me.PodcastToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.PodcastToolStripMenuItem.Image = CType(resources.GetObject("PodcastToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PodcastToolStripMenuItem.Name = "PodcastToolStripMenuItem"
        Me.PodcastToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.PodcastToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.PodcastToolStripMenuItem.Text = "Podcasts"
        Me.PodcastToolStripMenuItem.ToolTipText = "Watch podcasts from various regional broadcasters (Ctrl+P)"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(192, 6)
        '
        'FAVORITESToolStripMenuItem1
        '
        Me.FAVORITESToolStripMenuItem1.ForeColor = System.Drawing.Color.DimGray
        Me.FAVORITESToolStripMenuItem1.Image = CType(resources.GetObject("FAVORITESToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.FAVORITESToolStripMenuItem1.Name = "FAVORITESToolStripMenuItem1"
        Me.FAVORITESToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.FAVORITESToolStripMenuItem1.Size = New System.Drawing.Size(195, 22)
        Me.FAVORITESToolStripMenuItem1.Text = "Favorites"
        Me.FAVORITESToolStripMenuItem1.ToolTipText = "Open Favorites (Ctrl+F)"
        '
        'ToolStripMenuItem124
        '
        Me.ToolStripMenuItem124.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem124.Image = CType(resources.GetObject("ToolStripMenuItem124.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem124.Name = "ToolStripMenuItem124"
        Me.ToolStripMenuItem124.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Y), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem124.Size = New System.Drawing.Size(195, 22)
        Me.ToolStripMenuItem124.Text = "EVVANO TV"
        Me.ToolStripMenuItem124.ToolTipText = "Watch EVVANO TV channel (Ctrl+Y)"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(192, 6)
        '
        'FacebookToolStripMenuItem
        '
        Me.FacebookToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.FacebookToolStripMenuItem.Image = CType(resources.GetObject("FacebookToolStripMenuItem.Image"), System.Drawing.Image)
        Me.FacebookToolStripMenuItem.Name = "FacebookToolStripMenuItem"
        Me.FacebookToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.FacebookToolStripMenuItem.Text = "Facebook"
        '
        'TVPROGRAMToolStripMenuItem
        '
        Me.TVPROGRAMToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.TVPROGRAMToolStripMenuItem.Image = CType(resources.GetObject("TVPROGRAMToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TVPROGRAMToolStripMenuItem.Name = "TVPROGRAMToolStripMenuItem"
        Me.TVPROGRAMToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.TVPROGRAMToolStripMenuItem.Text = "TV Program"
        Me.TVPROGRAMToolStripMenuItem.ToolTipText = "View TV schedule (Ctrl+T)"
        '
        'TVWEB360ToolStripMenuItem
        '
        Me.TVWEB360ToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.TVWEB360ToolStripMenuItem.Image = CType(resources.GetObject("TVWEB360ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TVWEB360ToolStripMenuItem.Name = "TVWEB360ToolStripMenuItem"
        Me.TVWEB360ToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.TVWEB360ToolStripMenuItem.Text = "TVWEB360"
        '
        'YouTubeToolStripMenuItem
        '
        Me.YouTubeToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.YouTubeToolStripMenuItem.Image = CType(resources.GetObject("YouTubeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.YouTubeToolStripMenuItem.Name = "YouTubeToolStripMenuItem"
        Me.YouTubeToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.YouTubeToolStripMenuItem.Text = "YouTube"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(192, 6)
        '
        'ToolStripMenuItem127
        '
        Me.ToolStripMenuItem127.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripMenuItem127.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem127.Image = CType(resources.GetObject("ToolStripMenuItem127.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem127.Name = "ToolStripMenuItem127"
        Me.ToolStripMenuItem127.Size = New System.Drawing.Size(195, 22)
        Me.ToolStripMenuItem127.Text = "VELIKI BRAT UŽIVO"
        '
        'ToolStripDropDownButton5
        '
        Me.ToolStripDropDownButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripDropDownButton5.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SaveToolStripMenuItem, Me.LoadToolStripMenuItem, Me.ClearToolStripMenuItem})
        Me.ToolStripDropDownButton5.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripDropDownButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton5.Name = "ToolStripDropDownButton5"
        Me.ToolStripDropDownButton5.ShowDropDownArrow = False
        Me.ToolStripDropDownButton5.Size = New System.Drawing.Size(56, 20)
        Me.ToolStripDropDownButton5.Text = "Favorites"
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.SaveToolStripMenuItem.Image = CType(resources.GetObject("SaveToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.SaveToolStripMenuItem.Text = "Save"
        Me.SaveToolStripMenuItem.ToolTipText = "Save current list to a file (Ctrl+Shift+S)"
        '
        'LoadToolStripMenuItem
        '
        Me.LoadToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.LoadToolStripMenuItem.Image = CType(resources.GetObject("LoadToolStripMenuItem.Image"), System.Drawing.Image)
        Me.LoadToolStripMenuItem.Name = "LoadToolStripMenuItem"
        Me.LoadToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.LoadToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.LoadToolStripMenuItem.Text = "Load"
        Me.LoadToolStripMenuItem.ToolTipText = "Load previously saved Favorites list (Ctrl+Shift+L)"
        '
        'ClearToolStripMenuItem
        '
        Me.ClearToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.ClearToolStripMenuItem.Image = CType(resources.GetObject("ClearToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ClearToolStripMenuItem.Name = "ClearToolStripMenuItem"
        Me.ClearToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.ClearToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.ClearToolStripMenuItem.Text = "Clear"
        Me.ClearToolStripMenuItem.ToolTipText = "Clear all items from Favorites (Ctrl+Shift+C)"
        '
        'ToolStripDropDownButton3
        '
        Me.ToolStripDropDownButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripDropDownButton3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.COLORTHEMESToolStripMenuItem1, Me.ToolStripSeparator7, Me.CheckForUpdatesToolStripMenuItem})
        Me.ToolStripDropDownButton3.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripDropDownButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton3.Name = "ToolStripDropDownButton3"
        Me.ToolStripDropDownButton3.ShowDropDownArrow = False
        Me.ToolStripDropDownButton3.Size = New System.Drawing.Size(36, 20)
        Me.ToolStripDropDownButton3.Text = "Tools"
        '
        'COLORTHEMESToolStripMenuItem1
        '
        Me.COLORTHEMESToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DEFAULTToolStripMenuItem, Me.DARKORANGEToolStripMenuItem1, Me.DIMGRAYToolStripMenuItem, Me.FORESTGREENToolStripMenuItem1, Me.TEALToolStripMenuItem, Me.SIENNAToolStripMenuItem, Me.DARKVIOLETToolStripMenuItem, Me.DEEPPINKToolStripMenuItem})
        Me.COLORTHEMESToolStripMenuItem1.ForeColor = System.Drawing.Color.DimGray
        Me.COLORTHEMESToolStripMenuItem1.Image = CType(resources.GetObject("COLORTHEMESToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.COLORTHEMESToolStripMenuItem1.Name = "COLORTHEMESToolStripMenuItem1"
        Me.COLORTHEMESToolStripMenuItem1.Size = New System.Drawing.Size(173, 22)
        Me.COLORTHEMESToolStripMenuItem1.Text = "Color theme"
        '
        'DEFAULTToolStripMenuItem
        '
        Me.DEFAULTToolStripMenuItem.BackColor = System.Drawing.SystemColors.Control
        Me.DEFAULTToolStripMenuItem.Checked = True
        Me.DEFAULTToolStripMenuItem.CheckOnClick = True
        Me.DEFAULTToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.DEFAULTToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.DEFAULTToolStripMenuItem.Name = "DEFAULTToolStripMenuItem"
        Me.DEFAULTToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.DEFAULTToolStripMenuItem.Text = "Default"
        '
        'DARKORANGEToolStripMenuItem1
        '
        Me.DARKORANGEToolStripMenuItem1.BackColor = System.Drawing.SystemColors.Control
        Me.DARKORANGEToolStripMenuItem1.CheckOnClick = True
        Me.DARKORANGEToolStripMenuItem1.ForeColor = System.Drawing.Color.DimGray
        Me.DARKORANGEToolStripMenuItem1.Name = "DARKORANGEToolStripMenuItem1"
        Me.DARKORANGEToolStripMenuItem1.Size = New System.Drawing.Size(147, 22)
        Me.DARKORANGEToolStripMenuItem1.Text = "Dark orange"
        '
        'DIMGRAYToolStripMenuItem
        '
        Me.DIMGRAYToolStripMenuItem.BackColor = System.Drawing.SystemColors.Control
        Me.DIMGRAYToolStripMenuItem.CheckOnClick = True
        Me.DIMGRAYToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.DIMGRAYToolStripMenuItem.Name = "DIMGRAYToolStripMenuItem"
        Me.DIMGRAYToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.DIMGRAYToolStripMenuItem.Text = "Dim gray"
        '
        'FORESTGREENToolStripMenuItem1
        '
        Me.FORESTGREENToolStripMenuItem1.BackColor = System.Drawing.SystemColors.Control
        Me.FORESTGREENToolStripMenuItem1.CheckOnClick = True
        Me.FORESTGREENToolStripMenuItem1.ForeColor = System.Drawing.Color.DimGray
        Me.FORESTGREENToolStripMenuItem1.Name = "FORESTGREENToolStripMenuItem1"
        Me.FORESTGREENToolStripMenuItem1.Size = New System.Drawing.Size(147, 22)
        Me.FORESTGREENToolStripMenuItem1.Text = "Forest green"
        '
        'TEALToolStripMenuItem
        '
        Me.TEALToolStripMenuItem.BackColor = System.Drawing.SystemColors.Control
        Me.TEALToolStripMenuItem.CheckOnClick = True
        Me.TEALToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.TEALToolStripMenuItem.Name = "TEALToolStripMenuItem"
        Me.TEALToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.TEALToolStripMenuItem.Text = "Teal"
        '
        'SIENNAToolStripMenuItem
        '
        Me.SIENNAToolStripMenuItem.BackColor = System.Drawing.SystemColors.Control
        Me.SIENNAToolStripMenuItem.CheckOnClick = True
        Me.SIENNAToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.SIENNAToolStripMenuItem.Name = "SIENNAToolStripMenuItem"
        Me.SIENNAToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.SIENNAToolStripMenuItem.Text = "Sienna"
        '
        'DARKVIOLETToolStripMenuItem
        '
        Me.DARKVIOLETToolStripMenuItem.BackColor = System.Drawing.SystemColors.Control
        Me.DARKVIOLETToolStripMenuItem.CheckOnClick = True
        Me.DARKVIOLETToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.DARKVIOLETToolStripMenuItem.Name = "DARKVIOLETToolStripMenuItem"
        Me.DARKVIOLETToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.DARKVIOLETToolStripMenuItem.Text = "Dark violet"
        '
        'DEEPPINKToolStripMenuItem
        '
        Me.DEEPPINKToolStripMenuItem.BackColor = System.Drawing.SystemColors.Control
        Me.DEEPPINKToolStripMenuItem.CheckOnClick = True
        Me.DEEPPINKToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.DEEPPINKToolStripMenuItem.Name = "DEEPPINKToolStripMenuItem"
        Me.DEEPPINKToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.DEEPPINKToolStripMenuItem.Text = "Deep pink"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(170, 6)
        '
        'CheckForUpdatesToolStripMenuItem
        '
        Me.CheckForUpdatesToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.CheckForUpdatesToolStripMenuItem.Image = CType(resources.GetObject("CheckForUpdatesToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CheckForUpdatesToolStripMenuItem.Name = "CheckForUpdatesToolStripMenuItem"
        Me.CheckForUpdatesToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.CheckForUpdatesToolStripMenuItem.Text = "Check for updates"
        Me.CheckForUpdatesToolStripMenuItem.ToolTipText = "Check for available updates"
        '
        'ToolStripDropDownButton4
        '
        Me.ToolStripDropDownButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripDropDownButton4.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EVVANOHELPToolStripMenuItem, Me.ZALSATROHELPpdfToolStripMenuItem, Me.ToolStripSeparator1, Me.VISITWEBSITEToolStripMenuItem, Me.VisitEVVANODOCUMENTARIESBlogToolStripMenuItem, Me.ToolStripSeparator6, Me.ABOUTToolStripMenuItem2})
        Me.ToolStripDropDownButton4.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripDropDownButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton4.Name = "ToolStripDropDownButton4"
        Me.ToolStripDropDownButton4.ShowDropDownArrow = False
        Me.ToolStripDropDownButton4.Size = New System.Drawing.Size(32, 20)
        Me.ToolStripDropDownButton4.Text = "Help"
        '
        'EVVANOHELPToolStripMenuItem
        '
        Me.EVVANOHELPToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.EVVANOHELPToolStripMenuItem.Image = CType(resources.GetObject("EVVANOHELPToolStripMenuItem.Image"), System.Drawing.Image)
        Me.EVVANOHELPToolStripMenuItem.Name = "EVVANOHELPToolStripMenuItem"
        Me.EVVANOHELPToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.EVVANOHELPToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.EVVANOHELPToolStripMenuItem.Text = "View help"
        '
        'ZALSATROHELPpdfToolStripMenuItem
        '
        Me.ZALSATROHELPpdfToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.ZALSATROHELPpdfToolStripMenuItem.Image = CType(resources.GetObject("ZALSATROHELPpdfToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ZALSATROHELPpdfToolStripMenuItem.Name = "ZALSATROHELPpdfToolStripMenuItem"
        Me.ZALSATROHELPpdfToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.ZALSATROHELPpdfToolStripMenuItem.Text = "HELP.pdf"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(153, 6)
        '
        'VISITWEBSITEToolStripMenuItem
        '
        Me.VISITWEBSITEToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.VISITWEBSITEToolStripMenuItem.Image = CType(resources.GetObject("VISITWEBSITEToolStripMenuItem.Image"), System.Drawing.Image)
        Me.VISITWEBSITEToolStripMenuItem.Name = "VISITWEBSITEToolStripMenuItem"
        Me.VISITWEBSITEToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.VISITWEBSITEToolStripMenuItem.Text = "Visit website"
        Me.VISITWEBSITEToolStripMenuItem.ToolTipText = "www.tvportal.example"
        '
        'VisitEVVANODOCUMENTARIESBlogToolStripMenuItem
        '
        Me.VisitEVVANODOCUMENTARIESBlogToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.VisitEVVANODOCUMENTARIESBlogToolStripMenuItem.Image = CType(resources.GetObject("VisitEVVANODOCUMENTARIESBlogToolStripMenuItem.Image"), System.Drawing.Image)
        Me.VisitEVVANODOCUMENTARIESBlogToolStripMenuItem.Name = "VisitEVVANODOCUMENTARIESBlogToolStripMenuItem"
        Me.VisitEVVANODOCUMENTARIESBlogToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.VisitEVVANODOCUMENTARIESBlogToolStripMenuItem.Text = "Documentaries"
        Me.VisitEVVANODOCUMENTARIESBlogToolStripMenuItem.ToolTipText = "docs.tvportal.example"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(153, 6)
        '
        'ABOUTToolStripMenuItem2
        '
        Me.ABOUTToolStripMenuItem2.ForeColor = System.Drawing.Color.DimGray
        Me.ABOUTToolStripMenuItem2.Image = CType(resources.GetObject("ABOUTToolStripMenuItem2.Image"), System.Drawing.Image)
        Me.ABOUTToolStripMenuItem2.Name = "ABOUTToolStripMenuItem2"
        Me.ABOUTToolStripMenuItem2.Size = New System.Drawing.Size(156, 22)
        Me.ABOUTToolStripMenuItem2.Text = "About..."
        Me.ABOUTToolStripMenuItem2.ToolTipText = "About EVVANO PLAYER"
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.ForeColor = System.Drawing.Color.DarkOrange
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(382, 17)
        Me.ToolStripStatusLabel3.Spring = True
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.BackColor = System.Drawing.Color.Gainsboro
        Me.ToolStripStatusLabel2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ToolStripStatusLabel2.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripStatusLabel2.Image = CType(resources.GetObject("ToolStripStatusLabel2.Image"), System.Drawing.Image)
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(16, 17)
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.BackColor = System.Drawing.Color.Gainsboro
        Me.ToolStripStatusLabel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ToolStripStatusLabel1.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripStatusLabel1.Image = CType(resources.GetObject("ToolStripStatusLabel1.Image"), System.Drawing.Image)
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(16, 17)
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'WebBrowser1
        '
        Me.WebBrowser1.AllowNavigation = False
        Me.WebBrowser1.AllowWebBrowserDrop = False
        Me.WebBrowser1.IsWebBrowserContextMenuEnabled = False
        Me.WebBrowser1.Location = New System.Drawing.Point(645, 60)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScriptErrorsSuppressed = True
        Me.WebBrowser1.ScrollBarsEnabled = False
        Me.WebBrowser1.Size = New System.Drawing.Size(249, 388)
        Me.WebBrowser1.TabIndex = 156
        '
        'ToolStripMenuItem137
        '
        Me.ToolStripMenuItem137.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem145, Me.ToolStripMenuItem144, Me.ToolStripMenuItem143, Me.ToolStripMenuItem142, Me.ToolStripMenuItem141, Me.ToolStripMenuItem140, Me.ToolStripMenuItem139, Me.ToolStripMenuItem138, Me.RANEToolStripMenuItem, Me.IDIMIDOĐIMI1983ToolStripMenuItem, Me.ČARLSTONZAOGNJENKU2008ToolStripMenuItem, Me.MARŠAL2000ToolStripMenuItem, Me.NAFAKA2006ToolStripMenuItem, Me.ZONAZAMFIROVA2002ToolStripMenuItem, Me.ToolStripMenuItem173, Me.ToolStripMenuItem172, Me.ToolStripMenuItem171, Me.ToolStripMenuItem170, Me.ToolStripMenuItem169, Me.ToolStripMenuItem168, Me.ToolStripMenuItem167, Me.ToolStripMenuItem166, Me.ToolStripMenuItem165, Me.ToolStripMenuItem164, Me.ToolStripMenuItem163, Me.ToolStripMenuItem162, Me.ToolStripMenuItem161, Me.ToolStripMenuItem160, Me.ŠIŠANJE2010ToolStripMenuItem, Me.SRPKINJA1991ToolStripMenuItem, Me.ToolStripMenuItem159, Me.ToolStripMenuItem158, Me.ToolStripMenuItem157, Me.ToolStripMenuItem156, Me.ToolStripMenuItem155, Me.ToolStripMenuItem154, Me.ToolStripMenuItem153, Me.ToolStripMenuItem152, Me.ToolStripMenuItem151, Me.ToolStripMenuItem150, Me.ToolStripMenuItem149, Me.ToolStripMenuItem148, Me.ToolStripMenuItem147, Me.ToolStripMenuItem146, Me.BOJNAKOSOVU1989ToolStripMenuItem, Me.SIVIKAMIONCRVENEBOJE2004ToolStripMenuItem, Me.BRAĆAPOMATERI1988ToolStripMenuItem, Me.SVEJEZALJUDE2001ToolStripMenuItem, Me.UIMEOCAISINA1999ToolStripMenuItem, Me.NOŽ1999ToolStripMenuItem, Me.SEKSPARTIJSKINEPRIJATELJBROJ11990ToolStripMenuItem, Me.MAJSTORIMARGARITA1972ToolStripMenuItem, Me.MRTAVLADAN2002ToolStripMenuItem, Me.ČITULJAZAESKOBARA2008ToolStripMenuItem, Me.ŽIKINAŽENIDBA1992ToolStripMenuItem, Me.ŽIKINADINASTIJA1985ToolStripMenuItem, Me.DRUGAŽIKINADINASTIJA1986ToolStripMenuItem})
        Me.ToolStripMenuItem137.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem137.Image = CType(resources.GetObject("ToolStripMenuItem137.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem137.Name = "ToolStripMenuItem137"
        Me.ToolStripMenuItem137.Size = New System.Drawing.Size(314, 22)
        Me.ToolStripMenuItem137.Text = "DOMAĆI FILMOVI"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(311, 6)
        '
        'RANEToolStripMenuItem
        '
        Me.RANEToolStripMenuItem.BackColor = System.Drawing.Color.Gainsboro
        Me.RANEToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.RANEToolStripMenuItem.Image = CType(resources.GetObject("RANEToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RANEToolStripMenuItem.Name = "RANEToolStripMenuItem"
        Me.RANEToolStripMenuItem.Size = New System.Drawing.Size(316, 22)
        Me.RANEToolStripMenuItem.Text = "RANE : : 1998"
        '
        'IDIMIDOĐIMI1983ToolStripMenuItem
        '
        Me.IDIMIDOĐIMI1983ToolStripMenuItem.BackColor = System.Drawing.Color.Gainsboro
        Me.IDIMIDOĐIMI1983ToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.IDIMIDOĐIMI1983ToolStripMenuItem.Image = CType(resources.GetObject("IDIMIDOĐIMI1983ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.IDIMIDOĐIMI1983ToolStripMenuItem.Name = "IDIMIDOĐIMI1983ToolStripMenuItem"
        Me.IDIMIDOĐIMI1983ToolStripMenuItem.Size = New System.Drawing.Size(316, 22)
        Me.IDIMIDOĐIMI1983ToolStripMenuItem.Text = "IDI MI, DOĐI MI : : 1983"
        '
        'ČARLSTONZAOGNJENKU2008ToolStripMenuItem
        '
        Me.ČARLSTONZAOGNJENKU2008ToolStripMenuItem.BackColor = System.Drawing.Color.Gainsboro
        Me.ČARLSTONZAOGNJENKU2008ToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.ČARLSTONZAOGNJENKU2008ToolStripMenuItem.Image = CType(resources.GetObject("ČARLSTONZAOGNJENKU2008ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ČARLSTONZAOGNJENKU2008ToolStripMenuItem.Name = "ČARLSTONZAOGNJENKU2008ToolStripMenuItem"
        Me.ČARLSTONZAOGNJENKU2008ToolStripMenuItem.Size = New System.Drawing.Size(316, 22)
        Me.ČARLSTONZAOGNJENKU2008ToolStripMenuItem.Text = "ČARLSTON ZA OGNJENKU : : 2008"
        '
        'MARŠAL2000ToolStripMenuItem
        '
        Me.MARŠAL2000ToolStripMenuItem.BackColor = System.Drawing.Color.Gainsboro
        Me.MARŠAL2000ToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.MARŠAL2000ToolStripMenuItem.Image = CType(resources.GetObject("MARŠAL2000ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.MARŠAL2000ToolStripMenuItem.Name = "MARŠAL2000ToolStripMenuItem"
        Me.MARŠAL2000ToolStripMenuItem.Size = New System.Drawing.Size(316, 22)
        Me.MARŠAL2000ToolStripMenuItem.Text = "MARŠAL : : 2000"
        '
        'NAFAKA2006ToolStripMenuItem
        '
        Me.NAFAKA2006ToolStripMenuItem.BackColor = System.Drawing.Color.Gainsboro
        Me.NAFAKA2006ToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.NAFAKA2006ToolStripMenuItem.Image = CType(resources.GetObject("NAFAKA2006ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NAFAKA2006ToolStripMenuItem.Name = "NAFAKA2006ToolStripMenuItem"
        Me.NAFAKA2006ToolStripMenuItem.Size = New System.Drawing.Size(316, 22)
        Me.NAFAKA2006ToolStripMenuItem.Text = "NAFAKA : : 2006"
        '
        'ZONAZAMFIROVA2002ToolStripMenuItem
        '
        Me.ZONAZAMFIROVA2002ToolStripMenuItem.BackColor = System.Drawing.Color.Gainsboro
        Me.ZONAZAMFIROVA2002ToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.ZONAZAMFIROVA2002ToolStripMenuItem.Image = CType(resources.GetObject("ZONAZAMFIROVA2002ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ZONAZAMFIROVA2002ToolStripMenuItem.Name = "ZONAZAMFIROVA2002ToolStripMenuItem"
        Me.ZONAZAMFIROVA2002ToolStripMenuItem.Size = New System.Drawing.Size(316, 22)
        Me.ZONAZAMFIROVA2002ToolStripMenuItem.Text = "ZONA ZAMFIROVA : : 2002"
        '
        'ŠIŠANJE2010ToolStripMenuItem
        '
        Me.ŠIŠANJE2010ToolStripMenuItem.BackColor = System.Drawing.Color.Gainsboro
        Me.ŠIŠANJE2010ToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.ŠIŠANJE2010ToolStripMenuItem.Image = CType(resources.GetObject("ŠIŠANJE2010ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ŠIŠANJE2010ToolStripMenuItem.Name = "ŠIŠANJE2010ToolStripMenuItem"
        Me.ŠIŠANJE2010ToolStripMenuItem.Size = New System.Drawing.Size(316, 22)
        Me.ŠIŠANJE2010ToolStripMenuItem.Text = "ŠIŠANJE : : 2010"
        '
        'SRPKINJA1991ToolStripMenuItem
        '
        Me.SRPKINJA1991ToolStripMenuItem.BackColor = System.Drawing.Color.Gainsboro
        Me.SRPKINJA1991ToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.SRPKINJA1991ToolStripMenuItem.Image = CType(resources.GetObject("SRPKINJA1991ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SRPKINJA1991ToolStripMenuItem.Name = "SRPKINJA1991ToolStripMenuItem"
        Me.SRPKINJA1991ToolStripMenuItem.Size = New System.Drawing.Size(316, 22)
        Me.SRPKINJA1991ToolStripMenuItem.Text = "SRPKINJA : : 1991"
        '
        'BOJNAKOSOVU1989ToolStripMenuItem
        '
        Me.BOJNAKOSOVU1989ToolStripMenuItem.BackColor = System.Drawing.Color.Gainsboro
        Me.BOJNAKOSOVU1989ToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.BOJNAKOSOVU1989ToolStripMenuItem.Image = CType(resources.GetObject("BOJNAKOSOVU1989ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.BOJNAKOSOVU1989ToolStripMenuItem.Name = "BOJNAKOSOVU1989ToolStripMenuItem"
        Me.BOJNAKOSOVU1989ToolStripMenuItem.Size = New System.Drawing.Size(316, 22)
        Me.BOJNAKOSOVU1989ToolStripMenuItem.Text = "BOJ NA KOSOVU : : 1989"
        '
        'SIVIKAMIONCRVENEBOJE2004ToolStripMenuItem
        '
        Me.SIVIKAMIONCRVENEBOJE2004ToolStripMenuItem.BackColor = System.Drawing.Color.Gainsboro
        Me.SIVIKAMIONCRVENEBOJE2004ToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.SIVIKAMIONCRVENEBOJE2004ToolStripMenuItem.Image = CType(resources.GetObject("SIVIKAMIONCRVENEBOJE2004ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SIVIKAMIONCRVENEBOJE2004ToolStripMenuItem.Name = "SIVIKAMIONCRVENEBOJE2004ToolStripMenuItem"
        Me.SIVIKAMIONCRVENEBOJE2004ToolStripMenuItem.Size = New System.Drawing.Size(316, 22)
        Me.SIVIKAMIONCRVENEBOJE2004ToolStripMenuItem.Text = "SIVI KAMION CRVENE BOJE : : 2004"
        '
        'BRAĆAPOMATERI1988ToolStripMenuItem
        '
        Me.BRAĆAPOMATERI1988ToolStripMenuItem.BackColor = System.Drawing.Color.Gainsboro
        Me.BRAĆAPOMATERI1988ToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.BRAĆAPOMATERI1988ToolStripMenuItem.Image = CType(resources.GetObject("BRAĆAPOMATERI1988ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.BRAĆAPOMATERI1988ToolStripMenuItem.Name = "BRAĆAPOMATERI1988ToolStripMenuItem"
        Me.BRAĆAPOMATERI1988ToolStripMenuItem.Size = New System.Drawing.Size(316, 22)
        Me.BRAĆAPOMATERI1988ToolStripMenuItem.Text = "BRAĆA PO MATERI : : 1988"
        '
        'SVEJEZALJUDE2001ToolStripMenuItem
        '
        Me.SVEJEZALJUDE2001ToolStripMenuItem.BackColor = System.Drawing.Color.Gainsboro
        Me.SVEJEZALJUDE2001ToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.SVEJEZALJUDE2001ToolStripMenuItem.Image = CType(resources.GetObject("SVEJEZALJUDE2001ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SVEJEZALJUDE2001ToolStripMenuItem.Name = "SVEJEZALJUDE2001ToolStripMenuItem"
        Me.SVEJEZALJUDE2001ToolStripMenuItem.Size = New System.Drawing.Size(316, 22)
        Me.SVEJEZALJUDE2001ToolStripMenuItem.Text = "SVE JE ZA LJUDE : : 2001"
        '
        'UIMEOCAISINA1999ToolStripMenuItem
        '
        Me.UIMEOCAISINA1999ToolStripMenuItem.BackColor = System.Drawing.Color.Gainsboro
        Me.UIMEOCAISINA1999ToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.UIMEOCAISINA1999ToolStripMenuItem.Image = CType(resources.GetObject("UIMEOCAISINA1999ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.UIMEOCAISINA1999ToolStripMenuItem.Name = "UIMEOCAISINA1999ToolStripMenuItem"
        Me.UIMEOCAISINA1999ToolStripMenuItem.Size = New System.Drawing.Size(316, 22)
        Me.UIMEOCAISINA1999ToolStripMenuItem.Text = "U IME OCA I SINA : : 1999"
        '
        'NOŽ1999ToolStripMenuItem
        '
        Me.NOŽ1999ToolStripMenuItem.BackColor = System.Drawing.Color.Gainsboro
        Me.NOŽ1999ToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.NOŽ1999ToolStripMenuItem.Image = CType(resources.GetObject("NOŽ1999ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NOŽ1999ToolStripMenuItem.Name = "NOŽ1999ToolStripMenuItem"
        Me.NOŽ1999ToolStripMenuItem.Size = New System.Drawing.Size(316, 22)
        Me.NOŽ1999ToolStripMenuItem.Text = "NOŽ : : 1999"
        '
        'SEKSPARTIJSKINEPRIJATELJBROJ11990ToolStripMenuItem
        '
        Me.SEKSPARTIJSKINEPRIJATELJBROJ11990ToolStripMenuItem.BackColor = System.Drawing.Color.Gainsboro
        Me.SEKSPARTIJSKINEPRIJATELJBROJ11990ToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.SEKSPARTIJSKINEPRIJATELJBROJ11990ToolStripMenuItem.Image = CType(resources.GetObject("SEKSPARTIJSKINEPRIJATELJBROJ11990ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SEKSPARTIJSKINEPRIJATELJBROJ11990ToolStripMenuItem.Name = "SEKSPARTIJSKINEPRIJATELJBROJ11990ToolStripMenuItem"
        Me.SEKSPARTIJSKINEPRIJATELJBROJ11990ToolStripMenuItem.Size = New System.Drawing.Size(316, 22)
        Me.SEKSPARTIJSKINEPRIJATELJBROJ11990ToolStripMenuItem.Text = "SEKS - PARTIJSKI NEPRIJATELJ BROJ 1 : : 1990"
        '
        'MAJSTORIMARGARITA1972ToolStripMenuItem
        '
        Me.MAJSTORIMARGARITA1972ToolStripMenuItem.BackColor = System.Drawing.Color.Gainsboro
        Me.MAJSTORIMARGARITA1972ToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.MAJSTORIMARGARITA1972ToolStripMenuItem.Image = CType(resources.GetObject("MAJSTORIMARGARITA1972ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.MAJSTORIMARGARITA1972ToolStripMenuItem.Name = "MAJSTORIMARGARITA1972ToolStripMenuItem"
        Me.MAJSTORIMARGARITA1972ToolStripMenuItem.Size = New System.Drawing.Size(316, 22)
        Me.MAJSTORIMARGARITA1972ToolStripMenuItem.Text = "MAJSTOR I MARGARITA : : 1972"
        '
        'MRTAVLADAN2002ToolStripMenuItem
        '
        Me.MRTAVLADAN2002ToolStripMenuItem.BackColor = System.Drawing.Color.Gainsboro
        Me.MRTAVLADAN2002ToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.MRTAVLADAN2002ToolStripMenuItem.Image = CType(resources.GetObject("MRTAVLADAN2002ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.MRTAVLADAN2002ToolStripMenuItem.Name = "MRTAVLADAN2002ToolStripMenuItem"
        Me.MRTAVLADAN2002ToolStripMenuItem.Size = New System.Drawing.Size(316, 22)
        Me.MRTAVLADAN2002ToolStripMenuItem.Text = "MRTAV LADAN : : 2002"
        '
        'ČITULJAZAESKOBARA2008ToolStripMenuItem
        '
        Me.ČITULJAZAESKOBARA2008ToolStripMenuItem.BackColor = System.Drawing.Color.Gainsboro
        Me.ČITULJAZAESKOBARA2008ToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.ČITULJAZAESKOBARA2008ToolStripMenuItem.Image = CType(resources.GetObject("ČITULJAZAESKOBARA2008ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ČITULJAZAESKOBARA2008ToolStripMenuItem.Name = "ČITULJAZAESKOBARA2008ToolStripMenuItem"
        Me.ČITULJAZAESKOBARA2008ToolStripMenuItem.Size = New System.Drawing.Size(316, 22)
        Me.ČITULJAZAESKOBARA2008ToolStripMenuItem.Text = "ČITULJA ZA ESKOBARA : : 2008"
        '
        'ŽIKINAŽENIDBA1992ToolStripMenuItem
        '
        Me.ŽIKINAŽENIDBA1992ToolStripMenuItem.BackColor = System.Drawing.Color.Gainsboro
        Me.ŽIKINAŽENIDBA1992ToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.ŽIKINAŽENIDBA1992ToolStripMenuItem.Image = CType(resources.GetObject("ŽIKINAŽENIDBA1992ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ŽIKINAŽENIDBA1992ToolStripMenuItem.Name = "ŽIKINAŽENIDBA1992ToolStripMenuItem"
        Me.ŽIKINAŽENIDBA1992ToolStripMenuItem.Size = New System.Drawing.Size(316, 22)
        Me.ŽIKINAŽENIDBA1992ToolStripMenuItem.Text = "ŽIKINA ŽENIDBA : : 1992"
        '
        'ŽIKINADINASTIJA1985ToolStripMenuItem
        '
        Me.ŽIKINADINASTIJA1985ToolStripMenuItem.BackColor = System.Drawing.Color.Gainsboro
        Me.ŽIKINADINASTIJA1985ToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.ŽIKINADINASTIJA1985ToolStripMenuItem.Image = CType(resources.GetObject("ŽIKINADINASTIJA1985ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ŽIKINADINASTIJA1985ToolStripMenuItem.Name = "ŽIKINADINASTIJA1985ToolStripMenuItem"
        Me.ŽIKINADINASTIJA1985ToolStripMenuItem.Size = New System.Drawing.Size(316, 22)
        Me.ŽIKINADINASTIJA1985ToolStripMenuItem.Text = "ŽIKINA DINASTIJA : : 1985"
        '
        'DRUGAŽIKINADINASTIJA1986ToolStripMenuItem
        '
        Me.DRUGAŽIKINADINASTIJA1986ToolStripMenuItem.BackColor = System.Drawing.Color.Gainsboro
        Me.DRUGAŽIKINADINASTIJA1986ToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.DRUGAŽIKINADINASTIJA1986ToolStripMenuItem.Image = CType(resources.GetObject("DRUGAŽIKINADINASTIJA1986ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DRUGAŽIKINADINASTIJA1986ToolStripMenuItem.Name = "DRUGAŽIKINADINASTIJA1986ToolStripMenuItem"
        Me.DRUGAŽIKINADINASTIJA1986ToolStripMenuItem.Size = New System.Drawing.Size(316, 22)
        Me.DRUGAŽIKINADINASTIJA1986ToolStripMenuItem.Text = "DRUGA ŽIKINA DINASTIJA : : 1986"
        '
        'ToolStripMenuItem138
        '
        Me.ToolStripMenuItem138.BackColor = System.Drawing.Color.Gainsboro
        Me.ToolStripMenuItem138.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem138.Image = CType(resources.GetObject("ToolStripMenuItem138.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem138.Name = "ToolStripMenuItem138"
        Me.ToolStripMenuItem138.Size = New System.Drawing.Size(316, 22)
        Me.ToolStripMenuItem138.Text = "SULUDE GODINE : : 1988"
        '
        'ToolStripMenuItem139
        '
        Me.ToolStripMenuItem139.BackColor = System.Drawing.Color.Gainsboro
        Me.ToolStripMenuItem139.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem139.Image = CType(resources.GetObject("ToolStripMenuItem139.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem139.Name = "ToolStripMenuItem139"
        Me.ToolStripMenuItem139.Size = New System.Drawing.Size(316, 22)
        Me.ToolStripMenuItem139.Text = "LJUBI, LJUBI, AL' GLAVU NE GUBI : : 1981"
        '
        'ToolStripMenuItem140
        '
        Me.ToolStripMenuItem140.BackColor = System.Drawing.Color.Gainsboro
        Me.ToolStripMenuItem140.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem140.Image = CType(resources.GetObject("ToolStripMenuItem140.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem140.Name = "ToolStripMenuItem140"
        Me.ToolStripMenuItem140.Size = New System.Drawing.Size(316, 22)
        Me.ToolStripMenuItem140.Text = "KAKAV DEDA TAKAV UNUK : : 1983"
        '
        'ToolStripMenuItem141
        '
        Me.ToolStripMenuItem141.BackColor = System.Drawing.Color.Gainsboro
        Me.ToolStripMenuItem141.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem141.Image = CType(resources.GetObject("ToolStripMenuItem141.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem141.Name = "ToolStripMenuItem141"
        Me.ToolStripMenuItem141.Size = New System.Drawing.Size(316, 22)
        Me.ToolStripMenuItem141.Text = "DOŠLO DOBA DA SE LJUBAV PROBA : : 1980"
        '
        'ToolStripMenuItem142
        '
        Me.ToolStripMenuItem142.BackColor = System.Drawing.Color.Gainsboro
        Me.ToolStripMenuItem142.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem142.Image = CType(resources.GetObject("ToolStripMenuItem142.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem142.Name = "ToolStripMenuItem142"
        Me.ToolStripMenuItem142.Size = New System.Drawing.Size(316, 22)
        Me.ToolStripMenuItem142.Text = "LUDE GODINE : : 1981"
        '
        'ToolStripMenuItem143
        '
        Me.ToolStripMenuItem143.BackColor = System.Drawing.Color.Gainsboro
        Me.ToolStripMenuItem143.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem143.Image = CType(resources.GetObject("ToolStripMenuItem143.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem143.Name = "ToolStripMenuItem143"
        Me.ToolStripMenuItem143.Size = New System.Drawing.Size(316, 22)
        Me.ToolStripMenuItem143.Text = "MUNJE : : 2001"
        '
        'ToolStripMenuItem144
        '
        Me.ToolStripMenuItem144.BackColor = System.Drawing.Color.Gainsboro
        Me.ToolStripMenuItem144.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem144.Image = CType(resources.GetObject("ToolStripMenuItem144.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem144.Name = "ToolStripMenuItem144"
        Me.ToolStripMenuItem144.Size = New System.Drawing.Size(316, 22)
        Me.ToolStripMenuItem144.Text = "1 NA 1 : : 2002"
        '
        'ToolStripMenuItem145
        '
        Me.ToolStripMenuItem145.BackColor = System.Drawing.Color.Gainsboro
        Me.ToolStripMenuItem145.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem145.Image = CType(resources.GetObject("ToolStripMenuItem145.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem145.Name = "ToolStripMenuItem145"
        Me.ToolStripMenuItem145.Size = New System.Drawing.Size(316, 22)
        Me.ToolStripMenuItem145.Text = "SEDAM I PO : : 2006"
        '
        'ToolStripMenuItem146
        '
        Me.ToolStripMenuItem146.BackColor = System.Drawing.Color.Gainsboro
        Me.ToolStripMenuItem146.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem146.Image = CType(resources.GetObject("ToolStripMenuItem146.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem146.Name = "ToolStripMenuItem146"
        Me.ToolStripMenuItem146.Size = New System.Drawing.Size(316, 22)
        Me.ToolStripMenuItem146.Text = "LEPA SELA LEPO GORE : : 1996"
        '
        'ToolStripMenuItem147
        '
        Me.ToolStripMenuItem147.BackColor = System.Drawing.Color.Gainsboro
        Me.ToolStripMenuItem147.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem147.Image = CType(resources.GetObject("ToolStripMenuItem147.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem147.Name = "ToolStripMenuItem147"
        Me.ToolStripMenuItem147.Size = New System.Drawing.Size(316, 22)
        Me.ToolStripMenuItem147.Text = "KO TO TAMO PEVA : : 1980"
        '
        'ToolStripMenuItem148
        '
        Me.ToolStripMenuItem148.BackColor = System.Drawing.Color.Gainsboro
        Me.ToolStripMenuItem148.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem148.Image = CType(resources.GetObject("ToolStripMenuItem148.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem148.Name = "ToolStripMenuItem148"
        Me.ToolStripMenuItem148.Size = New System.Drawing.Size(316, 22)
        Me.ToolStripMenuItem148.Text = "ČARUGA : : 1991"
        '
        'ToolStripMenuItem149
        '
        Me.ToolStripMenuItem149.BackColor = System.Drawing.Color.Gainsboro
        Me.ToolStripMenuItem149.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem149.Image = CType(resources.GetObject("ToolStripMenuItem149.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem149.Name = "ToolStripMenuItem149"
        Me.ToolStripMenuItem149.Size = New System.Drawing.Size(316, 22)
        Me.ToolStripMenuItem149.Text = "BOŠKO BUHA : : 1978"
        '
        'ToolStripMenuItem150
        '
        Me.ToolStripMenuItem150.BackColor = System.Drawing.Color.Gainsboro
        Me.ToolStripMenuItem150.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem150.Image = CType(resources.GetObject("ToolStripMenuItem150.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem150.Name = "ToolStripMenuItem150"
        Me.ToolStripMenuItem150.Size = New System.Drawing.Size(316, 22)
        Me.ToolStripMenuItem150.Text = "AVANTURE BORIVOJA ŠURDILOVIĆA : : 1980"
        '
        'ToolStripMenuItem151
        '
        Me.ToolStripMenuItem151.BackColor = System.Drawing.Color.Gainsboro
        Me.ToolStripMenuItem151.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem151.Image = CType(resources.GetObject("ToolStripMenuItem151.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem151.Name = "ToolStripMenuItem151"
        Me.ToolStripMenuItem151.Size = New System.Drawing.Size(316, 22)
        Me.ToolStripMenuItem151.Text = "JAGODE U GRLU : : 1985"
        '
        'ToolStripMenuItem152
        '
        Me.ToolStripMenuItem152.BackColor = System.Drawing.Color.Gainsboro
        Me.ToolStripMenuItem152.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem152.Image = CType(resources.GetObject("ToolStripMenuItem152.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem152.Name = "ToolStripMenuItem152"
        Me.ToolStripMenuItem152.Size = New System.Drawing.Size(316, 22)
        Me.ToolStripMenuItem152.Text = "TITO I JA : : 1992"
        '
        'ToolStripMenuItem153
        '
        Me.ToolStripMenuItem153.BackColor = System.Drawing.Color.Gainsboro
        Me.ToolStripMenuItem153.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem153.Image = CType(resources.GetObject("ToolStripMenuItem153.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem153.Name = "ToolStripMenuItem153"
        Me.ToolStripMenuItem153.Size = New System.Drawing.Size(316, 22)
        Me.ToolStripMenuItem153.Text = "JAGODA U SUPERMARKETU : : 2003"
        '
        'ToolStripMenuItem154
        '
        Me.ToolStripMenuItem154.BackColor = System.Drawing.Color.Gainsboro
        Me.ToolStripMenuItem154.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem154.Image = CType(resources.GetObject("ToolStripMenuItem154.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem154.Name = "ToolStripMenuItem154"
        Me.ToolStripMenuItem154.Size = New System.Drawing.Size(316, 22)
        Me.ToolStripMenuItem154.Text = "DAVITELJ PROTIV DAVITELJA : : 1984"
        '
        'ToolStripMenuItem155
        '
        Me.ToolStripMenuItem155.BackColor = System.Drawing.Color.Gainsboro
        Me.ToolStripMenuItem155.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem155.Image = CType(resources.GetObject("ToolStripMenuItem155.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem155.Name = "ToolStripMenuItem155"
        Me.ToolStripMenuItem155.Size = New System.Drawing.Size(316, 22)
        Me.ToolStripMenuItem155.Text = "BEOGRADSKI FANTOM : : 2009"
        '
        'ToolStripMenuItem156
        '
        Me.ToolStripMenuItem156.BackColor = System.Drawing.Color.Gainsboro
        Me.ToolStripMenuItem156.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem156.Image = CType(resources.GetObject("ToolStripMenuItem156.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem156.Name = "ToolStripMenuItem156"
        Me.ToolStripMenuItem156.Size = New System.Drawing.Size(316, 22)
        Me.ToolStripMenuItem156.Text = "CRNI BOMBARDER : : 1992"
        '
        'ToolStripMenuItem157
        '
        Me.ToolStripMenuItem157.BackColor = System.Drawing.Color.Gainsboro
        Me.ToolStripMenuItem157.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem157.Image = CType(resources.GetObject("ToolStripMenuItem157.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem157.Name = "ToolStripMenuItem157"
        Me.ToolStripMenuItem157.Size = New System.Drawing.Size(316, 22)
        Me.ToolStripMenuItem157.Text = "ORLOVI RANO LETE : : 1966"
        '
        'ToolStripMenuItem158
        '
        Me.ToolStripMenuItem158.BackColor = System.Drawing.Color.Gainsboro
        Me.ToolStripMenuItem158.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem158.Image = CType(resources.GetObject("ToolStripMenuItem158.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem158.Name = "ToolStripMenuItem158"
        Me.ToolStripMenuItem158.Size = New System.Drawing.Size(316, 22)
        Me.ToolStripMenuItem158.Text = "BALKANSKI ŠPIJUN : : 1984"
        '
        'ToolStripMenuItem159
        '
        Me.ToolStripMenuItem159.BackColor = System.Drawing.Color.Gainsboro
        Me.ToolStripMenuItem159.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem159.Image = CType(resources.GetObject("ToolStripMenuItem159.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem159.Name = "ToolStripMenuItem159"
        Me.ToolStripMenuItem159.Size = New System.Drawing.Size(316, 22)
        Me.ToolStripMenuItem159.Text = "CRNI GRUJA I KAMEN MUDROSTI : : 2007"
        '
        'ToolStripMenuItem160
        '
        Me.ToolStripMenuItem160.BackColor = System.Drawing.Color.Gainsboro
        Me.ToolStripMenuItem160.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem160.Image = CType(resources.GetObject("ToolStripMenuItem160.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem160.Name = "ToolStripMenuItem160"
        Me.ToolStripMenuItem160.Size = New System.Drawing.Size(316, 22)
        Me.ToolStripMenuItem160.Text = "MALI SVET : : 2003"
        '
        'ToolStripMenuItem161
        '
        Me.ToolStripMenuItem161.BackColor = System.Drawing.Color.Gainsboro
        Me.ToolStripMenuItem161.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem161.Image = CType(resources.GetObject("ToolStripMenuItem161.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem161.Name = "ToolStripMenuItem161"
        Me.ToolStripMenuItem161.Size = New System.Drawing.Size(316, 22)
        Me.ToolStripMenuItem161.Text = "KENJAC : : 2009"
        '
        'ToolStripMenuItem162
        '
        Me.ToolStripMenuItem162.BackColor = System.Drawing.Color.Gainsboro
        Me.ToolStripMenuItem162.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem162.Image = CType(resources.GetObject("ToolStripMenuItem162.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem162.Name = "ToolStripMenuItem162"
        Me.ToolStripMenuItem162.Size = New System.Drawing.Size(316, 22)
        Me.ToolStripMenuItem162.Text = "GORI VATRA : : 2003"
        '
        'ToolStripMenuItem163
        '
        Me.ToolStripMenuItem163.BackColor = System.Drawing.Color.Gainsboro
        Me.ToolStripMenuItem163.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem163.Image = CType(resources.GetObject("ToolStripMenuItem163.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem163.Name = "ToolStripMenuItem163"
        Me.ToolStripMenuItem163.Size = New System.Drawing.Size(316, 22)
        Me.ToolStripMenuItem163.Text = "TURNEJA : : 2008"
        '
        'ToolStripMenuItem164
        '
        Me.ToolStripMenuItem164.BackColor = System.Drawing.Color.Gainsboro
        Me.ToolStripMenuItem164.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem164.Image = CType(resources.GetObject("ToolStripMenuItem164.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem164.Name = "ToolStripMenuItem164"
        Me.ToolStripMenuItem164.Size = New System.Drawing.Size(316, 22)
        Me.ToolStripMenuItem164.Text = "UBISTVO S PREDUMIŠLJAJEM : : 1995"
        '
        'ToolStripMenuItem165
        '
        Me.ToolStripMenuItem165.BackColor = System.Drawing.Color.Gainsboro
        Me.ToolStripMenuItem165.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem165.Image = CType(resources.GetObject("ToolStripMenuItem165.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem165.Name = "ToolStripMenuItem165"
        Me.ToolStripMenuItem165.Size = New System.Drawing.Size(316, 22)
        Me.ToolStripMenuItem165.Text = "TEŠKO JE BITI FIN : : 2007"
        '
        'ToolStripMenuItem166
        '
        Me.ToolStripMenuItem166.BackColor = System.Drawing.Color.Gainsboro
        Me.ToolStripMenuItem166.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem166.Image = CType(resources.GetObject("ToolStripMenuItem166.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem166.Name = "ToolStripMenuItem166"
        Me.ToolStripMenuItem166.Size = New System.Drawing.Size(316, 22)
        Me.ToolStripMenuItem166.Text = "KAKO JE PROPAO ROKENROL : : 1989"
        '
        'ToolStripMenuItem167
        '
        Me.ToolStripMenuItem167.BackColor = System.Drawing.Color.Gainsboro
        Me.ToolStripMenuItem167.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem167.Image = CType(resources.GetObject("ToolStripMenuItem167.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem167.Name = "ToolStripMenuItem167"
        Me.ToolStripMenuItem167.Size = New System.Drawing.Size(316, 22)
        Me.ToolStripMenuItem167.Text = "NIČIJA ZEMLJA : : 2001"
        '
        'ToolStripMenuItem168
        '
        Me.ToolStripMenuItem168.BackColor = System.Drawing.Color.Gainsboro
        Me.ToolStripMenuItem168.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem168.Image = CType(resources.GetObject("ToolStripMenuItem168.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem168.Name = "ToolStripMenuItem168"
        Me.ToolStripMenuItem168.Size = New System.Drawing.Size(316, 22)
        Me.ToolStripMenuItem168.Text = "ČETVRTI ČOVEK : : 2007"
        '
        'ToolStripMenuItem169
        '
        Me.ToolStripMenuItem169.BackColor = System.Drawing.Color.Gainsboro
        Me.ToolStripMenuItem169.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem169.Image = CType(resources.GetObject("ToolStripMenuItem169.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem169.Name = "ToolStripMenuItem169"
        Me.ToolStripMenuItem169.Size = New System.Drawing.Size(316, 22)

    End Sub

End Class
