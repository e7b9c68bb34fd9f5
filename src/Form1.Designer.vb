Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ContextMenuFAVORITES.SuspendLayout()
        CType(Me.Flash1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuFILM.SuspendLayout()
        Me.ContextMenuGAMES.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'wmp
        '
        Me.wmp.Enabled = True
        Me.wmp.Location = New System.Drawing.Point(0, 60)
        Me.wmp.Name = "wmp"
        Me.wmp.OcxState = CType(resources.GetObject("wmp.OcxState"), System.Windows.Forms.AxHost.State)
        Me.wmp.Size = New System.Drawing.Size(644, 452)
        Me.wmp.TabIndex = 0
        '
        'SRB
        '
        Me.SRB.BackColor = System.Drawing.Color.DodgerBlue
        Me.SRB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SRB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SRB.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.SRB.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.SRB.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DeepSkyBlue
        Me.SRB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SRB.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SRB.ForeColor = System.Drawing.Color.White
        Me.SRB.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SRB.Location = New System.Drawing.Point(216, 22)
        Me.SRB.Name = "SRB"
        Me.SRB.Size = New System.Drawing.Size(55, 38)
        Me.SRB.TabIndex = 1
        Me.SRB.Text = "SRB"
        Me.ToolTip1.SetToolTip(Me.SRB, "Serbia")
        Me.SRB.UseVisualStyleBackColor = False
        '
        'ContextMenuSRB
        '
        Me.ContextMenuSRB.BackColor = System.Drawing.Color.Gainsboro
        Me.ContextMenuSRB.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem102, Me.ARTTVToolStripMenuItem, Me.ToolStripMenuItem5, Me.ToolStripMenuItem83, Me.BELLEAMIEToolStripMenuItem, Me.ToolStripMenuItem99, Me.ToolStripMenuItem105, Me.ToolStripMenuItem11, Me.ToolStripMenuItem87, Me.ToolStripMenuItem108, Me.ToolStripMenuItem55, Me.ToolStripMenuItem56, Me.ToolStripMenuItem62, Me.ToolStripMenuItem12, Me.KANAL9ToolStripMenuItem, Me.KANAL9HQToolStripMenuItem, Me.KANALDToolStripMenuItem, Me.KOPERNIKUSHQToolStripMenuItem, Me.KOPERNIKUSLQToolStripMenuItem, Me.ToolStripMenuItem13, Me.MGMCHANNELToolStripMenuItem1, Me.ToolStripMenuItem103, Me.ToolStripMenuItem1, Me.NTVNISToolStripMenuItem, Me.ToolStripMenuItem106, Me.PANNONRTVHQToolStripMenuItem, Me.PINKMUSICToolStripMenuItem, Me.ToolStripMenuItem63, Me.ToolStripMenuItem3, Me.RTKRAGUJEVACToolStripMenuItem, Me.RTKRAGUJEVACHQToolStripMenuItem, Me.RTS1ToolStripMenuItem, Me.RTSSATToolStripMenuItem, Me.RTV1ToolStripMenuItem, Me.RTV2ToolStripMenuItem, Me.ToolStripMenuItem92, Me.RTVCARICINGRADHQToolStripMenuItem, Me.RTVCITYHQToolStripMenuItem, Me.RTVKISSToolStripMenuItem, Me.RTVKISSHQToolStripMenuItem, Me.ToolStripMenuItem14, Me.ToolStripMenuItem15, Me.ToolStripMenuItem90, Me.ToolStripMenuItem16, Me.ToolStripMenuItem86, Me.ToolStripMenuItem4, Me.STUDIOBToolStripMenuItem, Me.ToolStripMenuItem64, Me.ToolStripMenuItem104, Me.ToolStripMenuItem17, Me.TOPMUSICToolStripMenuItem, Me.TOPSHOPTVHQToolStripMenuItem, Me.TOPSHOPTVLQToolStripMenuItem, Me.TRAVELCHANNELToolStripMenuItem, Me.APOLOToolStripMenuItem, Me.ToolStripMenuItem18, Me.ToolStripMenuItem19, Me.ToolStripMenuItem85, Me.ToolStripMenuItem96, Me.TVDUGAToolStripMenuItem, Me.TVDUGAHQToolStripMenuItem, Me.ToolStripMenuItem20, Me.TVGALAKSIJA32HQToolStripMenuItem, Me.TVINFOToolStripMenuItem, Me.TVJERINAHQToolStripMenuItem, Me.TVJESENJINToolStripMenuItem, Me.ToolStripMenuItem21, Me.TVLAKIToolStripMenuItem, Me.TVLAVToolStripMenuItem, Me.TVLAVHQToolStripMenuItem, Me.TVLESKOVACToolStripMenuItem, Me.TVPALMAToolStripMenuItem, Me.ToolStripMenuItem22, Me.ToolStripMenuItem23, Me.ToolStripMenuItem24, Me.TVSOKOToolStripMenuItem, Me.TVSOKOHQToolStripMenuItem, Me.ToolStripMenuItem107, Me.TVTRENDHQToolStripMenuItem, Me.ToolStripMenuItem25, Me.TVVLASOTINCEToolStripMenuItem, Me.ToolStripMenuItem26, Me.ToolStripMenuItem27, Me.TVK9HQToolStripMenuItem, Me.ToolStripMenuItem69, Me.VOASERBIANToolStripMenuItem, Me.EVVANOTVToolStripMenuItem1, Me.ZELENATVSRBIJEToolStripMenuItem})
        Me.ContextMenuSRB.MaximumSize = New System.Drawing.Size(0, 392)
        Me.ContextMenuSRB.Name = "ContextMenuSRB"
        Me.ContextMenuSRB.Size = New System.Drawing.Size(231, 392)
        '
        'ToolStripMenuItem102
        '
        Me.ToolStripMenuItem102.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem102.Image = CType(resources.GetObject("ToolStripMenuItem102.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem102.Name = "ToolStripMenuItem102"
        Me.ToolStripMenuItem102.Size = New System.Drawing.Size(230, 22)
        Me.ToolStripMenuItem102.Text = "ARENA SPORT 1"
        '
        'ARTTVToolStripMenuItem
        '
        Me.ARTTVToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.ARTTVToolStripMenuItem.Image = CType(resources.GetObject("ARTTVToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ARTTVToolStripMenuItem.Name = "ARTTVToolStripMenuItem"
        Me.ARTTVToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.ARTTVToolStripMenuItem.Text = "ART TV"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem5.Image = CType(resources.GetObject("ToolStripMenuItem5.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(230, 22)
        Me.ToolStripMenuItem5.Text = "B92 INFO"
        '
        'ToolStripMenuItem83
        '
        Me.ToolStripMenuItem83.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem83.Image = CType(resources.GetObject("ToolStripMenuItem83.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem83.Name = "ToolStripMenuItem83"
        Me.ToolStripMenuItem83.Size = New System.Drawing.Size(230, 22)
        Me.ToolStripMenuItem83.Text = "BALKAN MEDIA"
        '
        'BELLEAMIEToolStripMenuItem
        '
        Me.BELLEAMIEToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.BELLEAMIEToolStripMenuItem.Image = CType(resources.GetObject("BELLEAMIEToolStripMenuItem.Image"), System.Drawing.Image)
        Me.BELLEAMIEToolStripMenuItem.Name = "BELLEAMIEToolStripMenuItem"
        Me.BELLEAMIEToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.BELLEAMIEToolStripMenuItem.Text = "BELLE AMIE"
        '
        'ToolStripMenuItem99
        '
        Me.ToolStripMenuItem99.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem99.Image = CType(resources.GetObject("ToolStripMenuItem99.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem99.Name = "ToolStripMenuItem99"
        Me.ToolStripMenuItem99.Size = New System.Drawing.Size(230, 22)
        Me.ToolStripMenuItem99.Text = "DENSOMANIAK TV"
        '
        'ToolStripMenuItem105
        '
        Me.ToolStripMenuItem105.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem105.Image = CType(resources.GetObject("ToolStripMenuItem105.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem105.Name = "ToolStripMenuItem105"
        Me.ToolStripMenuItem105.Size = New System.Drawing.Size(230, 22)
        Me.ToolStripMenuItem105.Text = "EXIT MUSIC TV"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem11.Image = CType(resources.GetObject("ToolStripMenuItem11.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(230, 22)
        Me.ToolStripMenuItem11.Text = "F KANAL"
        '
        'ToolStripMenuItem87
        '
        Me.ToolStripMenuItem87.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem87.Image = CType(resources.GetObject("ToolStripMenuItem87.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem87.Name = "ToolStripMenuItem87"
        Me.ToolStripMenuItem87.Size = New System.Drawing.Size(230, 22)
        Me.ToolStripMenuItem87.Text = "FOLK TV"
        '
        'ToolStripMenuItem108
        '
        Me.ToolStripMenuItem108.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem108.Image = CType(resources.GetObject("ToolStripMenuItem108.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem108.Name = "ToolStripMenuItem108"
        Me.ToolStripMenuItem108.Size = New System.Drawing.Size(230, 22)
        Me.ToolStripMenuItem108.Text = "GLAS SRBIJE TV"
        '
        'ToolStripMenuItem55
        '
        Me.ToolStripMenuItem55.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem55.Image = CType(resources.GetObject("ToolStripMenuItem55.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem55.Name = "ToolStripMenuItem55"
        Me.ToolStripMenuItem55.Size = New System.Drawing.Size(230, 22)
        Me.ToolStripMenuItem55.Text = "IN 1TV"
        '
        'ToolStripMenuItem56
        '
        Me.ToolStripMenuItem56.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem56.Image = CType(resources.GetObject("ToolStripMenuItem56.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem56.Name = "ToolStripMenuItem56"
        Me.ToolStripMenuItem56.Size = New System.Drawing.Size(230, 22)
        Me.ToolStripMenuItem56.Text = "IN 2TV"
        '
        'ToolStripMenuItem62
        '
        Me.ToolStripMenuItem62.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem62.Image = CType(resources.GetObject("ToolStripMenuItem62.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem62.Name = "ToolStripMenuItem62"
        Me.ToolStripMenuItem62.Size = New System.Drawing.Size(230, 22)
        Me.ToolStripMenuItem62.Text = "IN 3TV"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem12.Image = CType(resources.GetObject("ToolStripMenuItem12.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(230, 22)
        Me.ToolStripMenuItem12.Text = "KANAL 022"
        '
        'KANAL9ToolStripMenuItem
        '
        Me.KANAL9ToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.KANAL9ToolStripMenuItem.Image = CType(resources.GetObject("KANAL9ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.KANAL9ToolStripMenuItem.Name = "KANAL9ToolStripMenuItem"
        Me.KANAL9ToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.KANAL9ToolStripMenuItem.Text = "KANAL 9"
        '
        'KANAL9HQToolStripMenuItem
        '
        Me.KANAL9HQToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.KANAL9HQToolStripMenuItem.Image = CType(resources.GetObject("KANAL9HQToolStripMenuItem.Image"), System.Drawing.Image)
        Me.KANAL9HQToolStripMenuItem.Name = "KANAL9HQToolStripMenuItem"
        Me.KANAL9HQToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.KANAL9HQToolStripMenuItem.Text = "KANAL 9"
        '
        'KANALDToolStripMenuItem
        '
        Me.KANALDToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.KANALDToolStripMenuItem.Image = CType(resources.GetObject("KANALDToolStripMenuItem.Image"), System.Drawing.Image)
        Me.KANALDToolStripMenuItem.Name = "KANALDToolStripMenuItem"
        Me.KANALDToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.KANALDToolStripMenuItem.Text = "KANAL D"
        '
        'KOPERNIKUSHQToolStripMenuItem
        '
        Me.KOPERNIKUSHQToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.KOPERNIKUSHQToolStripMenuItem.Image = CType(resources.GetObject("KOPERNIKUSHQToolStripMenuItem.Image"), System.Drawing.Image)
        Me.KOPERNIKUSHQToolStripMenuItem.Name = "KOPERNIKUSHQToolStripMenuItem"
        Me.KOPERNIKUSHQToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.KOPERNIKUSHQToolStripMenuItem.Text = "KOPERNIKUS"
        '
        'KOPERNIKUSLQToolStripMenuItem
        '
        Me.KOPERNIKUSLQToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.KOPERNIKUSLQToolStripMenuItem.Image = CType(resources.GetObject("KOPERNIKUSLQToolStripMenuItem.Image"), System.Drawing.Image)
        Me.KOPERNIKUSLQToolStripMenuItem.Name = "KOPERNIKUSLQToolStripMenuItem"
        Me.KOPERNIKUSLQToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.KOPERNIKUSLQToolStripMenuItem.Text = "KOPERNIKUS"
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem13.Image = CType(resources.GetObject("ToolStripMenuItem13.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(230, 22)
        Me.ToolStripMenuItem13.Text = "KTV ZRENJANIN"
        '
        'MGMCHANNELToolStripMenuItem1
        '
        Me.MGMCHANNELToolStripMenuItem1.ForeColor = System.Drawing.Color.DimGray
        Me.MGMCHANNELToolStripMenuItem1.Image = CType(resources.GetObject("MGMCHANNELToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.MGMCHANNELToolStripMenuItem1.Name = "MGMCHANNELToolStripMenuItem1"
        Me.MGMCHANNELToolStripMenuItem1.Size = New System.Drawing.Size(230, 22)
        Me.MGMCHANNELToolStripMenuItem1.Text = "MGM CHANNEL"
        '
        'ToolStripMenuItem103
        '
        Me.ToolStripMenuItem103.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem103.Image = CType(resources.GetObject("ToolStripMenuItem103.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem103.Name = "ToolStripMenuItem103"
        Me.ToolStripMenuItem103.Size = New System.Drawing.Size(230, 22)
        Me.ToolStripMenuItem103.Text = "NOSTALGIJA TV"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem1.Image = CType(resources.GetObject("ToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(230, 22)
        Me.ToolStripMenuItem1.Text = "NTV NIS"
        '
        'NTVNISToolStripMenuItem
        '
        Me.NTVNISToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.NTVNISToolStripMenuItem.Image = CType(resources.GetObject("NTVNISToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NTVNISToolStripMenuItem.Name = "NTVNISToolStripMenuItem"
        Me.NTVNISToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.NTVNISToolStripMenuItem.Text = "NTV NIS"
        '
        'ToolStripMenuItem106
        '
        Me.ToolStripMenuItem106.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem106.Image = CType(resources.GetObject("ToolStripMenuItem106.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem106.Name = "ToolStripMenuItem106"
        Me.ToolStripMenuItem106.Size = New System.Drawing.Size(230, 22)
        Me.ToolStripMenuItem106.Text = "OPERA TV"
        '
        'PANNONRTVHQToolStripMenuItem
        '
        Me.PANNONRTVHQToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.PANNONRTVHQToolStripMenuItem.Image = CType(resources.GetObject("PANNONRTVHQToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PANNONRTVHQToolStripMenuItem.Name = "PANNONRTVHQToolStripMenuItem"
        Me.PANNONRTVHQToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.PANNONRTVHQToolStripMenuItem.Text = "PANNON RTV"
        '
        'PINKMUSICToolStripMenuItem
        '
        Me.PINKMUSICToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.PINKMUSICToolStripMenuItem.Image = CType(resources.GetObject("PINKMUSICToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PINKMUSICToolStripMenuItem.Name = "PINKMUSICToolStripMenuItem"
        Me.PINKMUSICToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.PINKMUSICToolStripMenuItem.Text = "PINK MUSIC"
        '
        'ToolStripMenuItem63
        '
        Me.ToolStripMenuItem63.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem63.Image = CType(resources.GetObject("ToolStripMenuItem63.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem63.Name = "ToolStripMenuItem63"
        Me.ToolStripMenuItem63.Size = New System.Drawing.Size(230, 22)
        Me.ToolStripMenuItem63.Text = "PRVA SRPSKA INTERNET TV"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem3.Image = CType(resources.GetObject("ToolStripMenuItem3.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(230, 22)
        Me.ToolStripMenuItem3.Text = "ROCK AND ROLL TV"
        '
        'RTKRAGUJEVACToolStripMenuItem
        '
        Me.RTKRAGUJEVACToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.RTKRAGUJEVACToolStripMenuItem.Image = CType(resources.GetObject("RTKRAGUJEVACToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RTKRAGUJEVACToolStripMenuItem.Name = "RTKRAGUJEVACToolStripMenuItem"
        Me.RTKRAGUJEVACToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.RTKRAGUJEVACToolStripMenuItem.Text = "RT KRAGUJEVAC"
        '
        'RTKRAGUJEVACHQToolStripMenuItem
        '
        Me.RTKRAGUJEVACHQToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.RTKRAGUJEVACHQToolStripMenuItem.Image = CType(resources.GetObject("RTKRAGUJEVACHQToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RTKRAGUJEVACHQToolStripMenuItem.Name = "RTKRAGUJEVACHQToolStripMenuItem"
        Me.RTKRAGUJEVACHQToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.RTKRAGUJEVACHQToolStripMenuItem.Text = "RT KRAGUJEVAC"
        '
        'RTS1ToolStripMenuItem
        '
        Me.RTS1ToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.RTS1ToolStripMenuItem.Image = CType(resources.GetObject("RTS1ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RTS1ToolStripMenuItem.Name = "RTS1ToolStripMenuItem"
        Me.RTS1ToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.RTS1ToolStripMenuItem.Text = "RTS 1"
        '
        'RTSSATToolStripMenuItem
        '
        Me.RTSSATToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.RTSSATToolStripMenuItem.Image = CType(resources.GetObject("RTSSATToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RTSSATToolStripMenuItem.Name = "RTSSATToolStripMenuItem"
        Me.RTSSATToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.RTSSATToolStripMenuItem.Text = "RTS SAT"
        '
        'RTV1ToolStripMenuItem
        '
        Me.RTV1ToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.RTV1ToolStripMenuItem.Image = CType(resources.GetObject("RTV1ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RTV1ToolStripMenuItem.Name = "RTV1ToolStripMenuItem"
        Me.RTV1ToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.RTV1ToolStripMenuItem.Text = "RTV 1"
        '
        'RTV2ToolStripMenuItem
        '
        Me.RTV2ToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.RTV2ToolStripMenuItem.Image = CType(resources.GetObject("RTV2ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RTV2ToolStripMenuItem.Name = "RTV2ToolStripMenuItem"
        Me.RTV2ToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.RTV2ToolStripMenuItem.Text = "RTV 2"
        '
        'ToolStripMenuItem92
        '
        Me.ToolStripMenuItem92.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem92.Image = CType(resources.GetObject("ToolStripMenuItem92.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem92.Name = "ToolStripMenuItem92"
        Me.ToolStripMenuItem92.Size = New System.Drawing.Size(230, 22)
        Me.ToolStripMenuItem92.Text = "RTV BUM KOVIN"
        '
        'RTVCARICINGRADHQToolStripMenuItem
        '
        Me.RTVCARICINGRADHQToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.RTVCARICINGRADHQToolStripMenuItem.Image = CType(resources.GetObject("RTVCARICINGRADHQToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RTVCARICINGRADHQToolStripMenuItem.Name = "RTVCARICINGRADHQToolStripMenuItem"
        Me.RTVCARICINGRADHQToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.RTVCARICINGRADHQToolStripMenuItem.Text = "RTV CARICIN GRAD"
        '
        'RTVCITYHQToolStripMenuItem
        '
        Me.RTVCITYHQToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.RTVCITYHQToolStripMenuItem.Image = CType(resources.GetObject("RTVCITYHQToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RTVCITYHQToolStripMenuItem.Name = "RTVCITYHQToolStripMenuItem"
        Me.RTVCITYHQToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.RTVCITYHQToolStripMenuItem.Text = "RTV CITY"
        '
        'RTVKISSToolStripMenuItem
        '
        Me.RTVKISSToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.RTVKISSToolStripMenuItem.Image = CType(resources.GetObject("RTVKISSToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RTVKISSToolStripMenuItem.Name = "RTVKISSToolStripMenuItem"
        Me.RTVKISSToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.RTVKISSToolStripMenuItem.Text = "RTV KISS"
        '
        'RTVKISSHQToolStripMenuItem
        '
        Me.RTVKISSHQToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.RTVKISSHQToolStripMenuItem.Image = CType(resources.GetObject("RTVKISSHQToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RTVKISSHQToolStripMenuItem.Name = "RTVKISSHQToolStripMenuItem"
        Me.RTVKISSHQToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.RTVKISSHQToolStripMenuItem.Text = "RTV KISS"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem14.Image = CType(resources.GetObject("ToolStripMenuItem14.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(230, 22)
        Me.ToolStripMenuItem14.Text = "RTV NP"
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem15.Image = CType(resources.GetObject("ToolStripMenuItem15.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Size = New System.Drawing.Size(230, 22)
        Me.ToolStripMenuItem15.Text = "RTV OK"
        '
        'ToolStripMenuItem90
        '
        Me.ToolStripMenuItem90.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem90.Image = CType(resources.GetObject("ToolStripMenuItem90.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem90.Name = "ToolStripMenuItem90"
        Me.ToolStripMenuItem90.Size = New System.Drawing.Size(230, 22)
        Me.ToolStripMenuItem90.Text = "RTV SRBSKI GLAS OTADŽBINE"
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem16.Image = CType(resources.GetObject("ToolStripMenuItem16.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.Size = New System.Drawing.Size(230, 22)
        Me.ToolStripMenuItem16.Text = "RTV SUNCE"
        '
        'ToolStripMenuItem86
        '
        Me.ToolStripMenuItem86.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem86.Image = CType(resources.GetObject("ToolStripMenuItem86.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem86.Name = "ToolStripMenuItem86"
        Me.ToolStripMenuItem86.Size = New System.Drawing.Size(230, 22)
        Me.ToolStripMenuItem86.Text = "SMEH TV"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem4.Image = CType(resources.GetObject("ToolStripMenuItem4.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(230, 22)
        Me.ToolStripMenuItem4.Text = "SREMSKA TV"
        '
        'STUDIOBToolStripMenuItem
        '
        Me.STUDIOBToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.STUDIOBToolStripMenuItem.Image = CType(resources.GetObject("STUDIOBToolStripMenuItem.Image"), System.Drawing.Image)
        Me.STUDIOBToolStripMenuItem.Name = "STUDIOBToolStripMenuItem"
        Me.STUDIOBToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.STUDIOBToolStripMenuItem.Text = "STUDIO B"
        '
        'ToolStripMenuItem64
        '
        Me.ToolStripMenuItem64.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem64.Image = CType(resources.GetObject("ToolStripMenuItem64.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem64.Name = "ToolStripMenuItem64"
        Me.ToolStripMenuItem64.Size = New System.Drawing.Size(230, 22)
        Me.ToolStripMenuItem64.Text = "STUDIO VILA"
        '
        'ToolStripMenuItem104
        '
        Me.ToolStripMenuItem104.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem104.Image = CType(resources.GetObject("ToolStripMenuItem104.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem104.Name = "ToolStripMenuItem104"
        Me.ToolStripMenuItem104.Size = New System.Drawing.Size(230, 22)
        Me.ToolStripMenuItem104.Text = "TEATAR TV"
        '
        'ToolStripMenuItem17
        '
        Me.ToolStripMenuItem17.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem17.Image = CType(resources.GetObject("ToolStripMenuItem17.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem17.Name = "ToolStripMenuItem17"
        Me.ToolStripMenuItem17.Size = New System.Drawing.Size(230, 22)
        Me.ToolStripMenuItem17.Text = "TIMOCKA TV"
        '
        'TOPMUSICToolStripMenuItem
        '
        Me.TOPMUSICToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.TOPMUSICToolStripMenuItem.Image = CType(resources.GetObject("TOPMUSICToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TOPMUSICToolStripMenuItem.Name = "TOPMUSICToolStripMenuItem"
        Me.TOPMUSICToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.TOPMUSICToolStripMenuItem.Text = "TOP MUSIC"
        '
        'TOPSHOPTVHQToolStripMenuItem
        '
        Me.TOPSHOPTVHQToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.TOPSHOPTVHQToolStripMenuItem.Image = CType(resources.GetObject("TOPSHOPTVHQToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TOPSHOPTVHQToolStripMenuItem.Name = "TOPSHOPTVHQToolStripMenuItem"
        Me.TOPSHOPTVHQToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.TOPSHOPTVHQToolStripMenuItem.Text = "TOP SHOP TV"
        '
        'TOPSHOPTVLQToolStripMenuItem
        '
        Me.TOPSHOPTVLQToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.TOPSHOPTVLQToolStripMenuItem.Image = CType(resources.GetObject("TOPSHOPTVLQToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TOPSHOPTVLQToolStripMenuItem.Name = "TOPSHOPTVLQToolStripMenuItem"
        Me.TOPSHOPTVLQToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.TOPSHOPTVLQToolStripMenuItem.Text = "TOP SHOP TV"
        '
        'TRAVELCHANNELToolStripMenuItem
        '
        Me.TRAVELCHANNELToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.TRAVELCHANNELToolStripMenuItem.Image = CType(resources.GetObject("TRAVELCHANNELToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TRAVELCHANNELToolStripMenuItem.Name = "TRAVELCHANNELToolStripMenuItem"
        Me.TRAVELCHANNELToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.TRAVELCHANNELToolStripMenuItem.Text = "TRAVEL CHANNEL"
        '
        'APOLOToolStripMenuItem
        '
        Me.APOLOToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.APOLOToolStripMenuItem.Image = CType(resources.GetObject("APOLOToolStripMenuItem.Image"), System.Drawing.Image)
        Me.APOLOToolStripMenuItem.Name = "APOLOToolStripMenuItem"
        Me.APOLOToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.APOLOToolStripMenuItem.Text = "TV APOLO"
        '
        'ToolStripMenuItem18
        '
        Me.ToolStripMenuItem18.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem18.Image = CType(resources.GetObject("ToolStripMenuItem18.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem18.Name = "ToolStripMenuItem18"
        Me.ToolStripMenuItem18.Size = New System.Drawing.Size(230, 22)
        Me.ToolStripMenuItem18.Text = "TV APOLO"
        '
        'ToolStripMenuItem19
        '
        Me.ToolStripMenuItem19.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem19.Image = CType(resources.GetObject("ToolStripMenuItem19.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem19.Name = "ToolStripMenuItem19"
        Me.ToolStripMenuItem19.Size = New System.Drawing.Size(230, 22)
        Me.ToolStripMenuItem19.Text = "TV AS"
        '
        'ToolStripMenuItem85
        '
        Me.ToolStripMenuItem85.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem85.Image = CType(resources.GetObject("ToolStripMenuItem85.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem85.Name = "ToolStripMenuItem85"
        Me.ToolStripMenuItem85.Size = New System.Drawing.Size(230, 22)
        Me.ToolStripMenuItem85.Text = "TV BALKAN"
        '
        'ToolStripMenuItem96
        '
        Me.ToolStripMenuItem96.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem96.Image = CType(resources.GetObject("ToolStripMenuItem96.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem96.Name = "ToolStripMenuItem96"
        Me.ToolStripMenuItem96.Size = New System.Drawing.Size(230, 22)
        Me.ToolStripMenuItem96.Text = "TV BIOSKOP"
        '
        'TVDUGAToolStripMenuItem
        '
        Me.TVDUGAToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.TVDUGAToolStripMenuItem.Image = CType(resources.GetObject("TVDUGAToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TVDUGAToolStripMenuItem.Name = "TVDUGAToolStripMenuItem"
        Me.TVDUGAToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.TVDUGAToolStripMenuItem.Text = "TV DUGA"
        '
        'TVDUGAHQToolStripMenuItem
        '
        Me.TVDUGAHQToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.TVDUGAHQToolStripMenuItem.Image = CType(resources.GetObject("TVDUGAHQToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TVDUGAHQToolStripMenuItem.Name = "TVDUGAHQToolStripMenuItem"
        Me.TVDUGAHQToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.TVDUGAHQToolStripMenuItem.Text = "TV DUGA"
        '
        'ToolStripMenuItem20
        '
        Me.ToolStripMenuItem20.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem20.Image = CType(resources.GetObject("ToolStripMenuItem20.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem20.Name = "ToolStripMenuItem20"
        Me.ToolStripMenuItem20.Size = New System.Drawing.Size(230, 22)
        Me.ToolStripMenuItem20.Text = "TV FOLK DISK"
        '
        'TVGALAKSIJA32HQToolStripMenuItem
        '
        Me.TVGALAKSIJA32HQToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.TVGALAKSIJA32HQToolStripMenuItem.Image = CType(resources.GetObject("TVGALAKSIJA32HQToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TVGALAKSIJA32HQToolStripMenuItem.Name = "TVGALAKSIJA32HQToolStripMenuItem"
        Me.TVGALAKSIJA32HQToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.TVGALAKSIJA32HQToolStripMenuItem.Text = "TV GALAKSIJA 32"
        '
        'TVINFOToolStripMenuItem
        '
        Me.TVINFOToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.TVINFOToolStripMenuItem.Image = CType(resources.GetObject("TVINFOToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TVINFOToolStripMenuItem.Name = "TVINFOToolStripMenuItem"
        Me.TVINFOToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.TVINFOToolStripMenuItem.Text = "TV INFO"
        '
        'TVJERINAHQToolStripMenuItem
        '
        Me.TVJERINAHQToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.TVJERINAHQToolStripMenuItem.Image = CType(resources.GetObject("TVJERINAHQToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TVJERINAHQToolStripMenuItem.Name = "TVJERINAHQToolStripMenuItem"
        Me.TVJERINAHQToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.TVJERINAHQToolStripMenuItem.Text = "TV JERINA"
        '
        'TVJESENJINToolStripMenuItem
        '
        Me.TVJESENJINToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.TVJESENJINToolStripMenuItem.Image = CType(resources.GetObject("TVJESENJINToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TVJESENJINToolStripMenuItem.Name = "TVJESENJINToolStripMenuItem"
        Me.TVJESENJINToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.TVJESENJINToolStripMenuItem.Text = "TV JESENJIN"
        '
        'ToolStripMenuItem21
        '
        Me.ToolStripMenuItem21.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem21.Image = CType(resources.GetObject("ToolStripMenuItem21.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem21.Name = "ToolStripMenuItem21"
        Me.ToolStripMenuItem21.Size = New System.Drawing.Size(230, 22)
        Me.ToolStripMenuItem21.Text = "TV KLADOVO"
        '
        'TVLAKIToolStripMenuItem
        '
        Me.TVLAKIToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.TVLAKIToolStripMenuItem.Image = CType(resources.GetObject("TVLAKIToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TVLAKIToolStripMenuItem.Name = "TVLAKIToolStripMenuItem"
        Me.TVLAKIToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.TVLAKIToolStripMenuItem.Text = "TV LAKI"
        '
        'TVLAVToolStripMenuItem
        '
        Me.TVLAVToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.TVLAVToolStripMenuItem.Image = CType(resources.GetObject("TVLAVToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TVLAVToolStripMenuItem.Name = "TVLAVToolStripMenuItem"
        Me.TVLAVToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.TVLAVToolStripMenuItem.Text = "TV LAV"
        '
        'TVLAVHQToolStripMenuItem
        '
        Me.TVLAVHQToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.TVLAVHQToolStripMenuItem.Image = CType(resources.GetObject("TVLAVHQToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TVLAVHQToolStripMenuItem.Name = "TVLAVHQToolStripMenuItem"
        Me.TVLAVHQToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.TVLAVHQToolStripMenuItem.Text = "TV LAV"
        '
        'TVLESKOVACToolStripMenuItem
        '
        Me.TVLESKOVACToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.TVLESKOVACToolStripMenuItem.Image = CType(resources.GetObject("TVLESKOVACToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TVLESKOVACToolStripMenuItem.Name = "TVLESKOVACToolStripMenuItem"
        Me.TVLESKOVACToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.TVLESKOVACToolStripMenuItem.Text = "TV LESKOVAC"
        '
        'TVPALMAToolStripMenuItem
        '
        Me.TVPALMAToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.TVPALMAToolStripMenuItem.Image = CType(resources.GetObject("TVPALMAToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TVPALMAToolStripMenuItem.Name = "TVPALMAToolStripMenuItem"
        Me.TVPALMAToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.TVPALMAToolStripMenuItem.Text = "TV PALMA"
        '
        'ToolStripMenuItem22
        '
        Me.ToolStripMenuItem22.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem22.Image = CType(resources.GetObject("ToolStripMenuItem22.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem22.Name = "ToolStripMenuItem22"
        Me.ToolStripMenuItem22.Size = New System.Drawing.Size(230, 22)
        Me.ToolStripMenuItem22.Text = "TV PROTOKOL K-1"
        '
        'ToolStripMenuItem23
        '
        Me.ToolStripMenuItem23.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem23.Image = CType(resources.GetObject("ToolStripMenuItem23.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem23.Name = "ToolStripMenuItem23"
        Me.ToolStripMenuItem23.Size = New System.Drawing.Size(230, 22)
        Me.ToolStripMenuItem23.Text = "TV RAMA"
        '
        'ToolStripMenuItem24
        '
        Me.ToolStripMenuItem24.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem24.Image = CType(resources.GetObject("ToolStripMenuItem24.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem24.Name = "ToolStripMenuItem24"
        Me.ToolStripMenuItem24.Size = New System.Drawing.Size(230, 22)
        Me.ToolStripMenuItem24.Text = "TV SEZAM"
        '
        'TVSOKOToolStripMenuItem
        '
        Me.TVSOKOToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.TVSOKOToolStripMenuItem.Image = CType(resources.GetObject("TVSOKOToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TVSOKOToolStripMenuItem.Name = "TVSOKOToolStripMenuItem"
        Me.TVSOKOToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.TVSOKOToolStripMenuItem.Text = "TV SOKO"
        '
        'TVSOKOHQToolStripMenuItem
        '
        Me.TVSOKOHQToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.TVSOKOHQToolStripMenuItem.Image = CType(resources.GetObject("TVSOKOHQToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TVSOKOHQToolStripMenuItem.Name = "TVSOKOHQToolStripMenuItem"
        Me.TVSOKOHQToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.TVSOKOHQToolStripMenuItem.Text = "TV SOKO"
        '
        'ToolStripMenuItem107
        '
        Me.ToolStripMenuItem107.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem107.Image = CType(resources.GetObject("ToolStripMenuItem107.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem107.Name = "ToolStripMenuItem107"
        Me.ToolStripMenuItem107.Size = New System.Drawing.Size(230, 22)
        Me.ToolStripMenuItem107.Text = "TV ŠUMADIJA"
        '
        'TVTRENDHQToolStripMenuItem
        '
        Me.TVTRENDHQToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.TVTRENDHQToolStripMenuItem.Image = CType(resources.GetObject("TVTRENDHQToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TVTRENDHQToolStripMenuItem.Name = "TVTRENDHQToolStripMenuItem"
        Me.TVTRENDHQToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.TVTRENDHQToolStripMenuItem.Text = "TV TREND"
        '
        'ToolStripMenuItem25
        '
        Me.ToolStripMenuItem25.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem25.Image = CType(resources.GetObject("ToolStripMenuItem25.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem25.Name = "ToolStripMenuItem25"
        Me.ToolStripMenuItem25.Size = New System.Drawing.Size(230, 22)
        Me.ToolStripMenuItem25.Text = "TV TUTIN"
        '
        'TVVLASOTINCEToolStripMenuItem
        '
        Me.TVVLASOTINCEToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.TVVLASOTINCEToolStripMenuItem.Image = CType(resources.GetObject("TVVLASOTINCEToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TVVLASOTINCEToolStripMenuItem.Name = "TVVLASOTINCEToolStripMenuItem"
        Me.TVVLASOTINCEToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.TVVLASOTINCEToolStripMenuItem.Text = "TV VLASOTINCE"
        '
        'ToolStripMenuItem26
        '
        Me.ToolStripMenuItem26.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem26.Image = CType(resources.GetObject("ToolStripMenuItem26.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem26.Name = "ToolStripMenuItem26"
        Me.ToolStripMenuItem26.Size = New System.Drawing.Size(230, 22)
        Me.ToolStripMenuItem26.Text = "TV VLASOTINCE"
        '
        'ToolStripMenuItem27
        '
        Me.ToolStripMenuItem27.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem27.Image = CType(resources.GetObject("ToolStripMenuItem27.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem27.Name = "ToolStripMenuItem27"
        Me.ToolStripMenuItem27.Size = New System.Drawing.Size(230, 22)
        Me.ToolStripMenuItem27.Text = "TV ZAVICAJ"
        '
        'TVK9HQToolStripMenuItem
        '
        Me.TVK9HQToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.TVK9HQToolStripMenuItem.Image = CType(resources.GetObject("TVK9HQToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TVK9HQToolStripMenuItem.Name = "TVK9HQToolStripMenuItem"
        Me.TVK9HQToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.TVK9HQToolStripMenuItem.Text = "TVK 9"
        '
        'ToolStripMenuItem69
        '
        Me.ToolStripMenuItem69.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem69.Image = CType(resources.GetObject("ToolStripMenuItem69.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem69.Name = "ToolStripMenuItem69"
        Me.ToolStripMenuItem69.Size = New System.Drawing.Size(230, 22)
        Me.ToolStripMenuItem69.Text = "VAN GOGH TV"
        '
        'VOASERBIANToolStripMenuItem
        '
        Me.VOASERBIANToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.VOASERBIANToolStripMenuItem.Image = CType(resources.GetObject("VOASERBIANToolStripMenuItem.Image"), System.Drawing.Image)
        Me.VOASERBIANToolStripMenuItem.Name = "VOASERBIANToolStripMenuItem"
        Me.VOASERBIANToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.VOASERBIANToolStripMenuItem.Text = "VOA SERBIAN"
        '
        'EVVANOTVToolStripMenuItem1
        '
        Me.EVVANOTVToolStripMenuItem1.ForeColor = System.Drawing.Color.DimGray
        Me.EVVANOTVToolStripMenuItem1.Image = CType(resources.GetObject("EVVANOTVToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.EVVANOTVToolStripMenuItem1.Name = "EVVANOTVToolStripMenuItem1"
        Me.EVVANOTVToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Y), System.Windows.Forms.Keys)
        Me.EVVANOTVToolStripMenuItem1.ShowShortcutKeys = False
        Me.EVVANOTVToolStripMenuItem1.Size = New System.Drawing.Size(230, 22)
        Me.EVVANOTVToolStripMenuItem1.Text = "EVVANO TV"
        Me.EVVANOTVToolStripMenuItem1.ToolTipText = "Watch EVVANO TV channel (Ctrl+Y)"
        '
        'ZELENATVSRBIJEToolStripMenuItem
        '
        Me.ZELENATVSRBIJEToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.ZELENATVSRBIJEToolStripMenuItem.Image = CType(resources.GetObject("ZELENATVSRBIJEToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ZELENATVSRBIJEToolStripMenuItem.Name = "ZELENATVSRBIJEToolStripMenuItem"
        Me.ZELENATVSRBIJEToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.ZELENATVSRBIJEToolStripMenuItem.Text = "ZELENA TV SRBIJE"
        '
        'BIH
        '
        Me.BIH.BackColor = System.Drawing.Color.DodgerBlue
        Me.BIH.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BIH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BIH.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BIH.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.BIH.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DeepSkyBlue
        Me.BIH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BIH.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.BIH.ForeColor = System.Drawing.Color.White
        Me.BIH.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BIH.Location = New System.Drawing.Point(0, 22)
        Me.BIH.Name = "BIH"
        Me.BIH.Size = New System.Drawing.Size(55, 38)
        Me.BIH.TabIndex = 3
        Me.BIH.Text = "BIH"
        Me.ToolTip1.SetToolTip(Me.BIH, "Bosnia and Herzegovina")
        Me.BIH.UseVisualStyleBackColor = False
        '
        'ContextMenuBIH
        '
        Me.ContextMenuBIH.BackColor = System.Drawing.Color.Gainsboro
        Me.ContextMenuBIH.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem101, Me.BHTV1ToolStripMenuItem, Me.ToolStripMenuItem84, Me.NTV101ToolStripMenuItem, Me.NTVARENAToolStripMenuItem, Me.NTVJATAToolStripMenuItem, Me.ToolStripMenuItem6, Me.OBNToolStripMenuItem, Me.OTVVALENTINOToolStripMenuItem, Me.POSAVINATVToolStripMenuItem, Me.ToolStripMenuItem71, Me.RTVHITToolStripMenuItem, Me.RTVSLONHQToolStripMenuItem, Me.ToolStripMenuItem9, Me.ToolStripMenuItem7, Me.RTVVIKOMToolStripMenuItem, Me.RTVZENICAToolStripMenuItem, Me.TVHEMAToolStripMenuItem, Me.TVKEMIXToolStripMenuItem, Me.ToolStripMenuItem100, Me.ToolStripMenuItem72, Me.ToolStripMenuItem98, Me.TVSIMICToolStripMenuItem, Me.ToolStripMenuItem8, Me.ToolStripMenuItem97, Me.TVSAToolStripMenuItem, Me.ToolStripMenuItem82, Me.VOABOSNIANToolStripMenuItem})
        Me.ContextMenuBIH.MaximumSize = New System.Drawing.Size(0, 392)
        Me.ContextMenuBIH.Name = "ContextMenuBIH"
        Me.ContextMenuBIH.Size = New System.Drawing.Size(168, 392)
        '
        'ToolStripMenuItem101
        '
        Me.ToolStripMenuItem101.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem101.Image = CType(resources.GetObject("ToolStripMenuItem101.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem101.Name = "ToolStripMenuItem101"
        Me.ToolStripMenuItem101.Size = New System.Drawing.Size(167, 22)
        Me.ToolStripMenuItem101.Text = "AKCIJA ONLINE"
        '
        'BHTV1ToolStripMenuItem
        '
        Me.BHTV1ToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.BHTV1ToolStripMenuItem.Image = CType(resources.GetObject("BHTV1ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.BHTV1ToolStripMenuItem.Name = "BHTV1ToolStripMenuItem"
        Me.BHTV1ToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.BHTV1ToolStripMenuItem.Text = "BHTV 1"
        '
        'ToolStripMenuItem84
        '
        Me.ToolStripMenuItem84.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem84.Image = CType(resources.GetObject("ToolStripMenuItem84.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem84.Name = "ToolStripMenuItem84"
        Me.ToolStripMenuItem84.Size = New System.Drawing.Size(167, 22)
        Me.ToolStripMenuItem84.Text = "BOSNIART TV"
        '
        'NTV101ToolStripMenuItem
        '
        Me.NTV101ToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.NTV101ToolStripMenuItem.Image = CType(resources.GetObject("NTV101ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NTV101ToolStripMenuItem.Name = "NTV101ToolStripMenuItem"
        Me.NTV101ToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.NTV101ToolStripMenuItem.Text = "NTV 101"
        '
        'NTVARENAToolStripMenuItem
        '
        Me.NTVARENAToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.NTVARENAToolStripMenuItem.Image = CType(resources.GetObject("NTVARENAToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NTVARENAToolStripMenuItem.Name = "NTVARENAToolStripMenuItem"
        Me.NTVARENAToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.NTVARENAToolStripMenuItem.Text = "NTV ARENA"
        '
        'NTVJATAToolStripMenuItem
        '
        Me.NTVJATAToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.NTVJATAToolStripMenuItem.Image = CType(resources.GetObject("NTVJATAToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NTVJATAToolStripMenuItem.Name = "NTVJATAToolStripMenuItem"
        Me.NTVJATAToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.NTVJATAToolStripMenuItem.Text = "NTV JATA"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem6.Image = CType(resources.GetObject("ToolStripMenuItem6.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(167, 22)
        Me.ToolStripMenuItem6.Text = "KANAL 3"
        '
        'OBNToolStripMenuItem
        '
        Me.OBNToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.OBNToolStripMenuItem.Image = CType(resources.GetObject("OBNToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OBNToolStripMenuItem.Name = "OBNToolStripMenuItem"
        Me.OBNToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.OBNToolStripMenuItem.Text = "OBN"
        '
        'OTVVALENTINOToolStripMenuItem
        '
        Me.OTVVALENTINOToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.OTVVALENTINOToolStripMenuItem.Image = CType(resources.GetObject("OTVVALENTINOToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OTVVALENTINOToolStripMenuItem.Name = "OTVVALENTINOToolStripMenuItem"
        Me.OTVVALENTINOToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.OTVVALENTINOToolStripMenuItem.Text = "OTV VALENTINO"
        '
        'POSAVINATVToolStripMenuItem
        '
        Me.POSAVINATVToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.POSAVINATVToolStripMenuItem.Image = CType(resources.GetObject("POSAVINATVToolStripMenuItem.Image"), System.Drawing.Image)
        Me.POSAVINATVToolStripMenuItem.Name = "POSAVINATVToolStripMenuItem"
        Me.POSAVINATVToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.POSAVINATVToolStripMenuItem.Text = "POSAVINA TV"
        '
        'ToolStripMenuItem71
        '
        Me.ToolStripMenuItem71.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem71.Image = CType(resources.GetObject("ToolStripMenuItem71.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem71.Name = "ToolStripMenuItem71"
        Me.ToolStripMenuItem71.Size = New System.Drawing.Size(167, 22)
        Me.ToolStripMenuItem71.Text = "POSAVINA TV"
        '
        'RTVHITToolStripMenuItem
        '
        Me.RTVHITToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.RTVHITToolStripMenuItem.Image = CType(resources.GetObject("RTVHITToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RTVHITToolStripMenuItem.Name = "RTVHITToolStripMenuItem"
        Me.RTVHITToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.RTVHITToolStripMenuItem.Text = "RTV HIT"
        '
        'RTVSLONHQToolStripMenuItem
        '
        Me.RTVSLONHQToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.RTVSLONHQToolStripMenuItem.Image = CType(resources.GetObject("RTVSLONHQToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RTVSLONHQToolStripMenuItem.Name = "RTVSLONHQToolStripMenuItem"
    End Sub
End Class
