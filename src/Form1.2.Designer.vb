Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        '
        'RTVSLONHQToolStripMenuItem
        '
        Me.RTVSLONHQToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.RTVSLONHQToolStripMenuItem.Text = "RTV SLON"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem9.Image = CType(resources.GetObject("ToolStripMenuItem9.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(167, 22)
        Me.ToolStripMenuItem9.Text = "RTV SLON"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem7.Image = CType(resources.GetObject("ToolStripMenuItem7.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(167, 22)
        Me.ToolStripMenuItem7.Text = "RTV TK"
        '
        'RTVVIKOMToolStripMenuItem
        '
        Me.RTVVIKOMToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.RTVVIKOMToolStripMenuItem.Image = CType(resources.GetObject("RTVVIKOMToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RTVVIKOMToolStripMenuItem.Name = "RTVVIKOMToolStripMenuItem"
        Me.RTVVIKOMToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.RTVVIKOMToolStripMenuItem.Text = "RTV VIKOM"
        '
        'RTVZENICAToolStripMenuItem
        '
        Me.RTVZENICAToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.RTVZENICAToolStripMenuItem.Image = CType(resources.GetObject("RTVZENICAToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RTVZENICAToolStripMenuItem.Name = "RTVZENICAToolStripMenuItem"
        Me.RTVZENICAToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.RTVZENICAToolStripMenuItem.Text = "RTV ZENICA"
        '
        'TVHEMAToolStripMenuItem
        '
        Me.TVHEMAToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.TVHEMAToolStripMenuItem.Image = CType(resources.GetObject("TVHEMAToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TVHEMAToolStripMenuItem.Name = "TVHEMAToolStripMenuItem"
        Me.TVHEMAToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.TVHEMAToolStripMenuItem.Text = "TV HEMA"
        '
        'TVKEMIXToolStripMenuItem
        '
        Me.TVKEMIXToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.TVKEMIXToolStripMenuItem.Image = CType(resources.GetObject("TVKEMIXToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TVKEMIXToolStripMenuItem.Name = "TVKEMIXToolStripMenuItem"
        Me.TVKEMIXToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.TVKEMIXToolStripMenuItem.Text = "TV KEMIX"
        '
        'ToolStripMenuItem100
        '
        Me.ToolStripMenuItem100.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem100.Image = CType(resources.GetObject("ToolStripMenuItem100.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem100.Name = "ToolStripMenuItem100"
        Me.ToolStripMenuItem100.Size = New System.Drawing.Size(167, 22)
        Me.ToolStripMenuItem100.Text = "TV MERAK"
        '
        'ToolStripMenuItem72
        '
        Me.ToolStripMenuItem72.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem72.Image = CType(resources.GetObject("ToolStripMenuItem72.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem72.Name = "ToolStripMenuItem72"
        Me.ToolStripMenuItem72.Size = New System.Drawing.Size(167, 22)
        Me.ToolStripMenuItem72.Text = "TV MODRIČA"
        '
        'ToolStripMenuItem98
        '
        Me.ToolStripMenuItem98.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem98.Image = CType(resources.GetObject("ToolStripMenuItem98.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem98.Name = "ToolStripMenuItem98"
        Me.ToolStripMenuItem98.Size = New System.Drawing.Size(167, 22)
        Me.ToolStripMenuItem98.Text = "TV SAZ"
        '
        'TVSIMICToolStripMenuItem
        '
        Me.TVSIMICToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.TVSIMICToolStripMenuItem.Image = CType(resources.GetObject("TVSIMICToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TVSIMICToolStripMenuItem.Name = "TVSIMICToolStripMenuItem"
        Me.TVSIMICToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.TVSIMICToolStripMenuItem.Text = "TV SIMIC"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem8.Image = CType(resources.GetObject("ToolStripMenuItem8.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(167, 22)
        Me.ToolStripMenuItem8.Text = "TV SLOBOMIR"
        '
        'ToolStripMenuItem97
        '
        Me.ToolStripMenuItem97.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem97.Image = CType(resources.GetObject("ToolStripMenuItem97.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem97.Name = "ToolStripMenuItem97"
        Me.ToolStripMenuItem97.Size = New System.Drawing.Size(167, 22)
        Me.ToolStripMenuItem97.Text = "TV SULTANOVIĆI"
        '
        'TVSAToolStripMenuItem
        '
        Me.TVSAToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.TVSAToolStripMenuItem.Image = CType(resources.GetObject("TVSAToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TVSAToolStripMenuItem.Name = "TVSAToolStripMenuItem"
        Me.TVSAToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.TVSAToolStripMenuItem.Text = "TVSA"
        '
        'ToolStripMenuItem82
        '
        Me.ToolStripMenuItem82.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem82.Image = CType(resources.GetObject("ToolStripMenuItem82.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem82.Name = "ToolStripMenuItem82"
        Me.ToolStripMenuItem82.Size = New System.Drawing.Size(167, 22)
        Me.ToolStripMenuItem82.Text = "TV TAREVCI"
        '
        'VOABOSNIANToolStripMenuItem
        '
        Me.VOABOSNIANToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.VOABOSNIANToolStripMenuItem.Image = CType(resources.GetObject("VOABOSNIANToolStripMenuItem.Image"), System.Drawing.Image)
        Me.VOABOSNIANToolStripMenuItem.Name = "VOABOSNIANToolStripMenuItem"
        Me.VOABOSNIANToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.VOABOSNIANToolStripMenuItem.Text = "VOA BOSNIAN"
        '
        'HRV
        '
        Me.HRV.BackColor = System.Drawing.Color.DodgerBlue
        Me.HRV.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.HRV.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HRV.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.HRV.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.HRV.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DeepSkyBlue
        Me.HRV.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HRV.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.HRV.ForeColor = System.Drawing.Color.White
        Me.HRV.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HRV.Location = New System.Drawing.Point(54, 22)
        Me.HRV.Name = "HRV"
        Me.HRV.Size = New System.Drawing.Size(55, 38)
        Me.HRV.TabIndex = 5
        Me.HRV.Text = "CRO"
        Me.ToolTip1.SetToolTip(Me.HRV, "Croatia")
        Me.HRV.UseVisualStyleBackColor = False
        '
        'ContextMenuHRV
        '
        Me.ContextMenuHRV.BackColor = System.Drawing.Color.Gainsboro
        Me.ContextMenuHRV.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DIGITELTVToolStripMenuItem, Me.ToolStripMenuItem89, Me.DIGITELTVToolStripMenuItem1, Me.GTVZADARToolStripMenuItem, Me.HRT1ToolStripMenuItem, Me.ToolStripMenuItem131, Me.KAPITALNETWORKToolStripMenuItem, Me.NITToolStripMenuItem, Me.ToolStripMenuItem91, Me.ToolStripMenuItem88, Me.STVToolStripMenuItem, Me.TVJADRANToolStripMenuItem, Me.TVVOXToolStripMenuItem, Me.VOACROATIANToolStripMenuItem, Me.VTVToolStripMenuItem, Me.Z1ToolStripMenuItem})
        Me.ContextMenuHRV.MaximumSize = New System.Drawing.Size(0, 392)
        Me.ContextMenuHRV.Name = "ContextMenuHRV"
        Me.ContextMenuHRV.Size = New System.Drawing.Size(181, 356)
        '
        'DIGITELTVToolStripMenuItem
        '
        Me.DIGITELTVToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.DIGITELTVToolStripMenuItem.Image = CType(resources.GetObject("DIGITELTVToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DIGITELTVToolStripMenuItem.Name = "DIGITELTVToolStripMenuItem"
        Me.DIGITELTVToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.DIGITELTVToolStripMenuItem.Text = "DEE JAY RADIO"
        '
        'ToolStripMenuItem89
        '
        Me.ToolStripMenuItem89.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem89.Image = CType(resources.GetObject("ToolStripMenuItem89.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem89.Name = "ToolStripMenuItem89"
        Me.ToolStripMenuItem89.Size = New System.Drawing.Size(180, 22)
        Me.ToolStripMenuItem89.Text = "DETOUR TV"
        '
        'DIGITELTVToolStripMenuItem1
        '
        Me.DIGITELTVToolStripMenuItem1.ForeColor = System.Drawing.Color.DimGray
        Me.DIGITELTVToolStripMenuItem1.Image = CType(resources.GetObject("DIGITELTVToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.DIGITELTVToolStripMenuItem1.Name = "DIGITELTVToolStripMenuItem1"
        Me.DIGITELTVToolStripMenuItem1.Size = New System.Drawing.Size(180, 22)
        Me.DIGITELTVToolStripMenuItem1.Text = "DIGITEL TV"
        '
        'GTVZADARToolStripMenuItem
        '
        Me.GTVZADARToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.GTVZADARToolStripMenuItem.Image = CType(resources.GetObject("GTVZADARToolStripMenuItem.Image"), System.Drawing.Image)
        Me.GTVZADARToolStripMenuItem.Name = "GTVZADARToolStripMenuItem"
        Me.GTVZADARToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.GTVZADARToolStripMenuItem.Text = "GTV ZADAR"
        '
        'HRT1ToolStripMenuItem
        '
        Me.HRT1ToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.HRT1ToolStripMenuItem.Image = CType(resources.GetObject("HRT1ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.HRT1ToolStripMenuItem.Name = "HRT1ToolStripMenuItem"
        Me.HRT1ToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.HRT1ToolStripMenuItem.Text = "HRT 1"
        '
        'ToolStripMenuItem131
        '
        Me.ToolStripMenuItem131.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem131.Image = CType(resources.GetObject("ToolStripMenuItem131.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem131.Name = "ToolStripMenuItem131"
        Me.ToolStripMenuItem131.Size = New System.Drawing.Size(180, 22)
        Me.ToolStripMenuItem131.Text = "JABUKA TV"
        '
        'KAPITALNETWORKToolStripMenuItem
        '
        Me.KAPITALNETWORKToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.KAPITALNETWORKToolStripMenuItem.Image = CType(resources.GetObject("KAPITALNETWORKToolStripMenuItem.Image"), System.Drawing.Image)
        Me.KAPITALNETWORKToolStripMenuItem.Name = "KAPITALNETWORKToolStripMenuItem"
        Me.KAPITALNETWORKToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.KAPITALNETWORKToolStripMenuItem.Text = "KAPITAL NETWORK"
        '
        'NITToolStripMenuItem
        '
        Me.NITToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.NITToolStripMenuItem.Image = CType(resources.GetObject("NITToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NITToolStripMenuItem.Name = "NITToolStripMenuItem"
        Me.NITToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.NITToolStripMenuItem.Text = "NIT"
        '
        'ToolStripMenuItem91
        '
        Me.ToolStripMenuItem91.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem91.Image = CType(resources.GetObject("ToolStripMenuItem91.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem91.Name = "ToolStripMenuItem91"
        Me.ToolStripMenuItem91.Size = New System.Drawing.Size(180, 22)
        Me.ToolStripMenuItem91.Text = "OSIJEK 031 TV"
        '
        'ToolStripMenuItem88
        '
        Me.ToolStripMenuItem88.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem88.Image = CType(resources.GetObject("ToolStripMenuItem88.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem88.Name = "ToolStripMenuItem88"
        Me.ToolStripMenuItem88.Size = New System.Drawing.Size(180, 22)
        Me.ToolStripMenuItem88.Text = "PODVODNI.COM TV"
        '
        'STVToolStripMenuItem
        '
        Me.STVToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.STVToolStripMenuItem.Image = CType(resources.GetObject("STVToolStripMenuItem.Image"), System.Drawing.Image)
        Me.STVToolStripMenuItem.Name = "STVToolStripMenuItem"
        Me.STVToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.STVToolStripMenuItem.Text = "STV"
        '
        'TVJADRANToolStripMenuItem
        '
        Me.TVJADRANToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.TVJADRANToolStripMenuItem.Image = CType(resources.GetObject("TVJADRANToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TVJADRANToolStripMenuItem.Name = "TVJADRANToolStripMenuItem"
        Me.TVJADRANToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.TVJADRANToolStripMenuItem.Text = "TV JADRAN"
        '
        'TVVOXToolStripMenuItem
        '
        Me.TVVOXToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.TVVOXToolStripMenuItem.Image = CType(resources.GetObject("TVVOXToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TVVOXToolStripMenuItem.Name = "TVVOXToolStripMenuItem"
        Me.TVVOXToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.TVVOXToolStripMenuItem.Text = "TV VOX"
        '
        'VOACROATIANToolStripMenuItem
        '
        Me.VOACROATIANToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.VOACROATIANToolStripMenuItem.Image = CType(resources.GetObject("VOACROATIANToolStripMenuItem.Image"), System.Drawing.Image)
        Me.VOACROATIANToolStripMenuItem.Name = "VOACROATIANToolStripMenuItem"
        Me.VOACROATIANToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.VOACROATIANToolStripMenuItem.Text = "VOA CROATIAN"
        '
        'VTVToolStripMenuItem
        '
        Me.VTVToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.VTVToolStripMenuItem.Image = CType(resources.GetObject("VTVToolStripMenuItem.Image"), System.Drawing.Image)
        Me.VTVToolStripMenuItem.Name = "VTVToolStripMenuItem"
        Me.VTVToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.VTVToolStripMenuItem.Text = "VTV"
        '
        'Z1ToolStripMenuItem
        '
        Me.Z1ToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.Z1ToolStripMenuItem.Image = CType(resources.GetObject("Z1ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.Z1ToolStripMenuItem.Name = "Z1ToolStripMenuItem"
        Me.Z1ToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.Z1ToolStripMenuItem.Text = "Z1"
        '
        'MKD
        '
        Me.MKD.BackColor = System.Drawing.Color.DodgerBlue
        Me.MKD.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MKD.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.MKD.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.MKD.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DeepSkyBlue
        Me.MKD.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MKD.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MKD.ForeColor = System.Drawing.Color.White
        Me.MKD.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MKD.Location = New System.Drawing.Point(108, 22)
        Me.MKD.Name = "MKD"
        Me.MKD.Size = New System.Drawing.Size(55, 38)
        Me.MKD.TabIndex = 7
        Me.MKD.Text = "MKD"
        Me.ToolTip1.SetToolTip(Me.MKD, "Macedonia")
        Me.MKD.UseVisualStyleBackColor = False
        '
        'ContextMenuMKD
        '
        Me.ContextMenuMKD.BackColor = System.Drawing.Color.Gainsboro
        Me.ContextMenuMKD.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VESTI24ToolStripMenuItem, Me.A1METEOToolStripMenuItem, Me.A1SPORTToolStripMenuItem, Me.A1VESTIToolStripMenuItem, Me.IRISTVToolStripMenuItem, Me.JUNGLETVToolStripMenuItem, Me.KAMERABITOLAToolStripMenuItem, Me.KAMERASKOPJEToolStripMenuItem, Me.KAMERASTIPToolStripMenuItem, Me.KAMERASTRUMICAToolStripMenuItem, Me.MKTVSATToolStripMenuItem, Me.INTELTVToolStripMenuItem, Me.TVORBISToolStripMenuItem, Me.TVSONCEToolStripMenuItem, Me.SUTELToolStripMenuItem, Me.TERAToolStripMenuItem, Me.VISTVToolStripMenuItem, Me.VOAMACEDONIANToolStripMenuItem})
        Me.ContextMenuMKD.MaximumSize = New System.Drawing.Size(0, 392)
        Me.ContextMenuMKD.Name = "ContextMenuMKD"
        Me.ContextMenuMKD.Size = New System.Drawing.Size(182, 392)
        '
        'VESTI24ToolStripMenuItem
        '
        Me.VESTI24ToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.VESTI24ToolStripMenuItem.Image = CType(resources.GetObject("VESTI24ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.VESTI24ToolStripMenuItem.Name = "VESTI24ToolStripMenuItem"
        Me.VESTI24ToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.VESTI24ToolStripMenuItem.Text = "24 VESTI"
        '
        'A1METEOToolStripMenuItem
        '
        Me.A1METEOToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.A1METEOToolStripMenuItem.Image = CType(resources.GetObject("A1METEOToolStripMenuItem.Image"), System.Drawing.Image)
        Me.A1METEOToolStripMenuItem.Name = "A1METEOToolStripMenuItem"
        Me.A1METEOToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.A1METEOToolStripMenuItem.Text = "A1 METEO"
        '
        'A1SPORTToolStripMenuItem
        '
        Me.A1SPORTToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.A1SPORTToolStripMenuItem.Image = CType(resources.GetObject("A1SPORTToolStripMenuItem.Image"), System.Drawing.Image)
        Me.A1SPORTToolStripMenuItem.Name = "A1SPORTToolStripMenuItem"
        Me.A1SPORTToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.A1SPORTToolStripMenuItem.Text = "A1 SPORT"
        '
        'A1VESTIToolStripMenuItem
        '
        Me.A1VESTIToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.A1VESTIToolStripMenuItem.Image = CType(resources.GetObject("A1VESTIToolStripMenuItem.Image"), System.Drawing.Image)
        Me.A1VESTIToolStripMenuItem.Name = "A1VESTIToolStripMenuItem"
        Me.A1VESTIToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.A1VESTIToolStripMenuItem.Text = "A1 VESTI"
        '
        'IRISTVToolStripMenuItem
        '
        Me.IRISTVToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.IRISTVToolStripMenuItem.Image = CType(resources.GetObject("IRISTVToolStripMenuItem.Image"), System.Drawing.Image)
        Me.IRISTVToolStripMenuItem.Name = "IRISTVToolStripMenuItem"
        Me.IRISTVToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.IRISTVToolStripMenuItem.Text = "IRIS TV"
        '
        'JUNGLETVToolStripMenuItem
        '
        Me.JUNGLETVToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.JUNGLETVToolStripMenuItem.Image = CType(resources.GetObject("JUNGLETVToolStripMenuItem.Image"), System.Drawing.Image)
        Me.JUNGLETVToolStripMenuItem.Name = "JUNGLETVToolStripMenuItem"
        Me.JUNGLETVToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.JUNGLETVToolStripMenuItem.Text = "JUNGLE TV"
        '
        'KAMERABITOLAToolStripMenuItem
        '
        Me.KAMERABITOLAToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.KAMERABITOLAToolStripMenuItem.Image = CType(resources.GetObject("KAMERABITOLAToolStripMenuItem.Image"), System.Drawing.Image)
        Me.KAMERABITOLAToolStripMenuItem.Name = "KAMERABITOLAToolStripMenuItem"
        Me.KAMERABITOLAToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.KAMERABITOLAToolStripMenuItem.Text = "KAMERA BITOLA"
        '
        'KAMERASKOPJEToolStripMenuItem
        '
        Me.KAMERASKOPJEToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.KAMERASKOPJEToolStripMenuItem.Image = CType(resources.GetObject("KAMERASKOPJEToolStripMenuItem.Image"), System.Drawing.Image)
        Me.KAMERASKOPJEToolStripMenuItem.Name = "KAMERASKOPJEToolStripMenuItem"
        Me.KAMERASKOPJEToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.KAMERASKOPJEToolStripMenuItem.Text = "KAMERA SKOPJE"
        '
        'KAMERASTIPToolStripMenuItem
        '
        Me.KAMERASTIPToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.KAMERASTIPToolStripMenuItem.Image = CType(resources.GetObject("KAMERASTIPToolStripMenuItem.Image"), System.Drawing.Image)
        Me.KAMERASTIPToolStripMenuItem.Name = "KAMERASTIPToolStripMenuItem"
        Me.KAMERASTIPToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.KAMERASTIPToolStripMenuItem.Text = "KAMERA STIP"
        '
        'KAMERASTRUMICAToolStripMenuItem
        '
        Me.KAMERASTRUMICAToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.KAMERASTRUMICAToolStripMenuItem.Image = CType(resources.GetObject("KAMERASTRUMICAToolStripMenuItem.Image"), System.Drawing.Image)
        Me.KAMERASTRUMICAToolStripMenuItem.Name = "KAMERASTRUMICAToolStripMenuItem"
        Me.KAMERASTRUMICAToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.KAMERASTRUMICAToolStripMenuItem.Text = "KAMERA STRUMICA"
        '
        'MKTVSATToolStripMenuItem
        '
        Me.MKTVSATToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.MKTVSATToolStripMenuItem.Image = CType(resources.GetObject("MKTVSATToolStripMenuItem.Image"), System.Drawing.Image)
        Me.MKTVSATToolStripMenuItem.Name = "MKTVSATToolStripMenuItem"
        Me.MKTVSATToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.MKTVSATToolStripMenuItem.Text = "MTV 1"
        '
        'INTELTVToolStripMenuItem
        '
        Me.INTELTVToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.INTELTVToolStripMenuItem.Image = CType(resources.GetObject("INTELTVToolStripMenuItem.Image"), System.Drawing.Image)
        Me.INTELTVToolStripMenuItem.Name = "INTELTVToolStripMenuItem"
        Me.INTELTVToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.INTELTVToolStripMenuItem.Text = "TV INTEL"
        '
        'TVORBISToolStripMenuItem
        '
        Me.TVORBISToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.TVORBISToolStripMenuItem.Image = CType(resources.GetObject("TVORBISToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TVORBISToolStripMenuItem.Name = "TVORBISToolStripMenuItem"
        Me.TVORBISToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.TVORBISToolStripMenuItem.Text = "TV ORBIS"
        '
        'TVSONCEToolStripMenuItem
        '
        Me.TVSONCEToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.TVSONCEToolStripMenuItem.Image = CType(resources.GetObject("TVSONCEToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TVSONCEToolStripMenuItem.Name = "TVSONCEToolStripMenuItem"
        Me.TVSONCEToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.TVSONCEToolStripMenuItem.Text = "TV SONCE"
        '
        'SUTELToolStripMenuItem
        '
        Me.SUTELToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.SUTELToolStripMenuItem.Image = CType(resources.GetObject("SUTELToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SUTELToolStripMenuItem.Name = "SUTELToolStripMenuItem"
        Me.SUTELToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.SUTELToolStripMenuItem.Text = "TV SUTEL"
        '
        'TERAToolStripMenuItem
        '
        Me.TERAToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.TERAToolStripMenuItem.Image = CType(resources.GetObject("TERAToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TERAToolStripMenuItem.Name = "TERAToolStripMenuItem"
        Me.TERAToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.TERAToolStripMenuItem.Text = "TV TERA"
        '
        'VISTVToolStripMenuItem
        '
        Me.VISTVToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.VISTVToolStripMenuItem.Image = CType(resources.GetObject("VISTVToolStripMenuItem.Image"), System.Drawing.Image)
        Me.VISTVToolStripMenuItem.Name = "VISTVToolStripMenuItem"
        Me.VISTVToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.VISTVToolStripMenuItem.Text = "VIS TV"
        '
        'VOAMACEDONIANToolStripMenuItem
        '
        Me.VOAMACEDONIANToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.VOAMACEDONIANToolStripMenuItem.Image = CType(resources.GetObject("VOAMACEDONIANToolStripMenuItem.Image"), System.Drawing.Image)
        Me.VOAMACEDONIANToolStripMenuItem.Name = "VOAMACEDONIANToolStripMenuItem"
        Me.VOAMACEDONIANToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.VOAMACEDONIANToolStripMenuItem.Text = "VOA MACEDONIAN"
        '
        'MNE
        '
        Me.MNE.BackColor = System.Drawing.Color.DodgerBlue
        Me.MNE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MNE.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.MNE.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.MNE.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DeepSkyBlue
        Me.MNE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MNE.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MNE.ForeColor = System.Drawing.Color.White
        Me.MNE.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MNE.Location = New System.Drawing.Point(162, 22)
        Me.MNE.Name = "MNE"
        Me.MNE.Size = New System.Drawing.Size(55, 38)
        Me.MNE.TabIndex = 9
        Me.MNE.Text = "MNE"
        Me.ToolTip1.SetToolTip(Me.MNE, "Montenegro")
        Me.MNE.UseVisualStyleBackColor = False
        '
        'ContextMenuMNE
        '
        Me.ContextMenuMNE.BackColor = System.Drawing.Color.Gainsboro
        Me.ContextMenuMNE.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem10, Me.RTCGSATToolStripMenuItem, Me.RTVATLASToolStripMenuItem, Me.RTVINToolStripMenuItem, Me.RTVINHQToolStripMenuItem, Me.WEBTVMITROPOLIJECRNOGORSKOPRIMORSKEToolStripMenuItem})
        Me.ContextMenuMNE.MaximumSize = New System.Drawing.Size(0, 392)
        Me.ContextMenuMNE.Name = "ContextMenuMNE"
        Me.ContextMenuMNE.Size = New System.Drawing.Size(329, 136)
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem10.Image = CType(resources.GetObject("ToolStripMenuItem10.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(328, 22)
        Me.ToolStripMenuItem10.Text = "NTV MONTENA"
        '
        'RTCGSATToolStripMenuItem
        '
        Me.RTCGSATToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.RTCGSATToolStripMenuItem.Image = CType(resources.GetObject("RTCGSATToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RTCGSATToolStripMenuItem.Name = "RTCGSATToolStripMenuItem"
        Me.RTCGSATToolStripMenuItem.Size = New System.Drawing.Size(328, 22)
        Me.RTCGSATToolStripMenuItem.Text = "RTCG SAT"
        '
        'RTVATLASToolStripMenuItem
        '
        Me.RTVATLASToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.RTVATLASToolStripMenuItem.Image = CType(resources.GetObject("RTVATLASToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RTVATLASToolStripMenuItem.Name = "RTVATLASToolStripMenuItem"
        Me.RTVATLASToolStripMenuItem.Size = New System.Drawing.Size(328, 22)
        Me.RTVATLASToolStripMenuItem.Text = "RTV ATLAS"
        '
        'RTVINToolStripMenuItem
        '
        Me.RTVINToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.RTVINToolStripMenuItem.Image = CType(resources.GetObject("RTVINToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RTVINToolStripMenuItem.Name = "RTVINToolStripMenuItem"
        Me.RTVINToolStripMenuItem.Size = New System.Drawing.Size(328, 22)
        Me.RTVINToolStripMenuItem.Text = "RTV IN"
        '
        'RTVINHQToolStripMenuItem
        '
        Me.RTVINHQToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.RTVINHQToolStripMenuItem.Image = CType(resources.GetObject("RTVINHQToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RTVINHQToolStripMenuItem.Name = "RTVINHQToolStripMenuItem"
        Me.RTVINHQToolStripMenuItem.Size = New System.Drawing.Size(328, 22)
        Me.RTVINHQToolStripMenuItem.Text = "RTV IN"
        '
        'WEBTVMITROPOLIJECRNOGORSKOPRIMORSKEToolStripMenuItem
        '
        Me.WEBTVMITROPOLIJECRNOGORSKOPRIMORSKEToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.WEBTVMITROPOLIJECRNOGORSKOPRIMORSKEToolStripMenuItem.Image = CType(resources.GetObject("WEBTVMITROPOLIJECRNOGORSKOPRIMORSKEToolStripMenuItem.Image"), System.Drawing.Image)
        Me.WEBTVMITROPOLIJECRNOGORSKOPRIMORSKEToolStripMenuItem.Name = "WEBTVMITROPOLIJECRNOGORSKOPRIMORSKEToolStripMenuItem"
        Me.WEBTVMITROPOLIJECRNOGORSKOPRIMORSKEToolStripMenuItem.Size = New System.Drawing.Size(328, 22)
        Me.WEBTVMITROPOLIJECRNOGORSKOPRIMORSKEToolStripMenuItem.Text = "WEB TV MITROPOLIJE CRNOGORSKO-PRIMORSKE"
        '
        'SVN
        '
        Me.SVN.BackColor = System.Drawing.Color.DodgerBlue
        Me.SVN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SVN.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.SVN.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.SVN.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DeepSkyBlue
        Me.SVN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SVN.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SVN.ForeColor = System.Drawing.Color.White
        Me.SVN.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SVN.Location = New System.Drawing.Point(270, 22)
        Me.SVN.Name = "SVN"
        Me.SVN.Size = New System.Drawing.Size(55, 38)
        Me.SVN.TabIndex = 11
        Me.SVN.Text = "SLO"
        Me.ToolTip1.SetToolTip(Me.SVN, "Slovenia")
        Me.SVN.UseVisualStyleBackColor = False
        '
        'ContextMenuSVN
        '
        Me.ContextMenuSVN.BackColor = System.Drawing.Color.Gainsboro
        Me.ContextMenuSVN.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ATMTVToolStripMenuItem, Me.GEATVToolStripMenuItem, Me.KOROŠKATVToolStripMenuItem, Me.LTCCERKNOToolStripMenuItem, Me.PAPRIKAToolStripMenuItem, Me.PLAYTVToolStripMenuItem, Me.VASCOMToolStripMenuItem, Me.VITELToolStripMenuItem})
        Me.ContextMenuSVN.MaximumSize = New System.Drawing.Size(0, 392)
        Me.ContextMenuSVN.Name = "ContextMenuSVN"
        Me.ContextMenuSVN.Size = New System.Drawing.Size(149, 180)
        '
        'ATMTVToolStripMenuItem
        '
        Me.ATMTVToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.ATMTVToolStripMenuItem.Image = CType(resources.GetObject("ATMTVToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ATMTVToolStripMenuItem.Name = "ATMTVToolStripMenuItem"
        Me.ATMTVToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.ATMTVToolStripMenuItem.Text = "ATM TV"
        '
        'GEATVToolStripMenuItem
        '
        Me.GEATVToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.GEATVToolStripMenuItem.Image = CType(resources.GetObject("GEATVToolStripMenuItem.Image"), System.Drawing.Image)
        Me.GEATVToolStripMenuItem.Name = "GEATVToolStripMenuItem"
        Me.GEATVToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.GEATVToolStripMenuItem.Text = "GEA TV"
        '
        'KOROŠKATVToolStripMenuItem
        '
        Me.KOROŠKATVToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.KOROŠKATVToolStripMenuItem.Image = CType(resources.GetObject("KOROŠKATVToolStripMenuItem.Image"), System.Drawing.Image)
        Me.KOROŠKATVToolStripMenuItem.Name = "KOROŠKATVToolStripMenuItem"
        Me.KOROŠKATVToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.KOROŠKATVToolStripMenuItem.Text = "KOROŠKA TV"
        '
        'LTCCERKNOToolStripMenuItem
        '
        Me.LTCCERKNOToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.LTCCERKNOToolStripMenuItem.Image = CType(resources.GetObject("LTCCERKNOToolStripMenuItem.Image"), System.Drawing.Image)
        Me.LTCCERKNOToolStripMenuItem.Name = "LTCCERKNOToolStripMenuItem"
        Me.LTCCERKNOToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.LTCCERKNOToolStripMenuItem.Text = "LTC CERKNO"
        '
        'PAPRIKAToolStripMenuItem
        '
        Me.PAPRIKAToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.PAPRIKAToolStripMenuItem.Image = CType(resources.GetObject("PAPRIKAToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PAPRIKAToolStripMenuItem.Name = "PAPRIKAToolStripMenuItem"
        Me.PAPRIKAToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.PAPRIKAToolStripMenuItem.Text = "PAPRIKA"
        '
        'PLAYTVToolStripMenuItem
        '
        Me.PLAYTVToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.PLAYTVToolStripMenuItem.Image = CType(resources.GetObject("PLAYTVToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PLAYTVToolStripMenuItem.Name = "PLAYTVToolStripMenuItem"
        Me.PLAYTVToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.PLAYTVToolStripMenuItem.Text = "PLAY TV"
        '
        'VASCOMToolStripMenuItem
        '
        Me.VASCOMToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.VASCOMToolStripMenuItem.Image = CType(resources.GetObject("VASCOMToolStripMenuItem.Image"), System.Drawing.Image)
        Me.VASCOMToolStripMenuItem.Name = "VASCOMToolStripMenuItem"
        Me.VASCOMToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.VASCOMToolStripMenuItem.Text = "VASCOM TV"
        '
        'VITELToolStripMenuItem
        '
        Me.VITELToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.VITELToolStripMenuItem.Image = CType(resources.GetObject("VITELToolStripMenuItem.Image"), System.Drawing.Image)
        Me.VITELToolStripMenuItem.Name = "VITELToolStripMenuItem"
        Me.VITELToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.VITELToolStripMenuItem.Text = "VITEL"
        '
        'EXTRA
        '
        Me.EXTRA.BackColor = System.Drawing.Color.DodgerBlue
        Me.EXTRA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.EXTRA.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.EXTRA.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.EXTRA.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DeepSkyBlue
        Me.EXTRA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EXTRA.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.EXTRA.ForeColor = System.Drawing.Color.White
        Me.EXTRA.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.EXTRA.Location = New System.Drawing.Point(324, 22)
        Me.EXTRA.Name = "EXTRA"
        Me.EXTRA.Size = New System.Drawing.Size(76, 38)
        Me.EXTRA.TabIndex = 12
        Me.EXTRA.Text = "EXTRA"
        Me.ToolTip1.SetToolTip(Me.EXTRA, "Extra channels")
        Me.EXTRA.UseVisualStyleBackColor = False
        '
        'ContextMenuEXTRA
        '
        Me.ContextMenuEXTRA.BackColor = System.Drawing.Color.Gainsboro
        Me.ContextMenuEXTRA.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem31, Me.ToolStripMenuItem28, Me.ToolStripMenuItem30, Me.ToolStripMenuItem32, Me.ToolStripMenuItem29, Me.ToolStripMenuItem33, Me.ToolStripMenuItem34, Me.ToolStripSeparator11, Me.ToolStripMenuItem67, Me.BBCONEToolStripMenuItem, Me.BBCTWOToolStripMenuItem, Me.ToolStripMenuItem132, Me.ToolStripMenuItem65, Me.ToolStripMenuItem134, Me.ToolStripMenuItem66, Me.ToolStripMenuItem95, Me.DWTVENGLISHToolStripMenuItem, Me.E4ToolStripMenuItem, Me.ESPNToolStripMenuItem, Me.EURONEWSToolStripMenuItem, Me.EUROSPORTToolStripMenuItem, Me.EUROSPORT2ToolStripMenuItem, Me.EUROSPORTNEWSRUSSIAToolStripMenuItem, Me.FILM4ToolStripMenuItem, Me.ToolStripMenuItem94, Me.FIVEToolStripMenuItem, Me.ToolStripMenuItem46, Me.ToolStripMenuItem68, Me.HBOToolStripMenuItem, Me.ToolStripMenuItem133, Me.ITV2ToolStripMenuItem, Me.KIYATVToolStripMenuItem, Me.NASAHDToolStripMenuItem, Me.ToolStripMenuItem93, Me.ToolStripMenuItem136, Me.ToolStripMenuItem129, Me.ToolStripMenuItem125, Me.ToolStripMenuItem128, Me.SCT18ToolStripMenuItem, Me.ToolStripMenuItem130, Me.SKYSPORTS1ToolStripMenuItem, Me.SKYSPORTS2ToolStripMenuItem, Me.SKYSPORTS3ToolStripMenuItem, Me.THEMONSTERCHANNELToolStripMenuItem, Me.ToolStripMenuItem135, Me.ToolStripMenuItem54, Me.UKNETWORKTVToolStripMenuItem, Me.ZDFToolStripMenuItem})
        Me.ContextMenuEXTRA.MaximumSize = New System.Drawing.Size(0, 392)
        Me.ContextMenuEXTRA.Name = "ContextMenuEXTRA"
        Me.ContextMenuEXTRA.Size = New System.Drawing.Size(219, 392)
        '
        'ToolStripMenuItem31
        '
        Me.ToolStripMenuItem31.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripMenuItem31.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CHANNEL1ToolStripMenuItem, Me.CHANNEL2ToolStripMenuItem, Me.CHANNEL3ToolStripMenuItem, Me.CHANNEL4ToolStripMenuItem, Me.CHANNEL5ToolStripMenuItem, Me.CHANNEL6ToolStripMenuItem, Me.CHANNEL7ToolStripMenuItem1, Me.CHANNEL8ToolStripMenuItem1, Me.CHANNEL9ToolStripMenuItem1})
        Me.ToolStripMenuItem31.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem31.Image = CType(resources.GetObject("ToolStripMenuItem31.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem31.Name = "ToolStripMenuItem31"
        Me.ToolStripMenuItem31.Size = New System.Drawing.Size(218, 22)
        Me.ToolStripMenuItem31.Text = "CARTOONS"
        '
        'CHANNEL1ToolStripMenuItem
        '
        Me.CHANNEL1ToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.CHANNEL1ToolStripMenuItem.Image = CType(resources.GetObject("CHANNEL1ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CHANNEL1ToolStripMenuItem.Name = "CHANNEL1ToolStripMenuItem"
        Me.CHANNEL1ToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.CHANNEL1ToolStripMenuItem.Text = "CHANNEL 1"
        '
        'CHANNEL2ToolStripMenuItem
        '
        Me.CHANNEL2ToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.CHANNEL2ToolStripMenuItem.Image = CType(resources.GetObject("CHANNEL2ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CHANNEL2ToolStripMenuItem.Name = "CHANNEL2ToolStripMenuItem"
        Me.CHANNEL2ToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.CHANNEL2ToolStripMenuItem.Text = "CHANNEL 2"
        '
        'CHANNEL3ToolStripMenuItem
        '
        Me.CHANNEL3ToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.CHANNEL3ToolStripMenuItem.Image = CType(resources.GetObject("CHANNEL3ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CHANNEL3ToolStripMenuItem.Name = "CHANNEL3ToolStripMenuItem"
        Me.CHANNEL3ToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.CHANNEL3ToolStripMenuItem.Text = "CHANNEL 3"
        '
        'CHANNEL4ToolStripMenuItem
        '
        Me.CHANNEL4ToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.CHANNEL4ToolStripMenuItem.Image = CType(resources.GetObject("CHANNEL4ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CHANNEL4ToolStripMenuItem.Name = "CHANNEL4ToolStripMenuItem"
        Me.CHANNEL4ToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.CHANNEL4ToolStripMenuItem.Text = "CHANNEL 4"
        '
        'CHANNEL5ToolStripMenuItem
        '
        Me.CHANNEL5ToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.CHANNEL5ToolStripMenuItem.Image = CType(resources.GetObject("CHANNEL5ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CHANNEL5ToolStripMenuItem.Name = "CHANNEL5ToolStripMenuItem"
        Me.CHANNEL5ToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.CHANNEL5ToolStripMenuItem.Text = "CHANNEL 5"
        '
        'CHANNEL6ToolStripMenuItem
        '
        Me.CHANNEL6ToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.CHANNEL6ToolStripMenuItem.Image = CType(resources.GetObject("CHANNEL6ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CHANNEL6ToolStripMenuItem.Name = "CHANNEL6ToolStripMenuItem"
        Me.CHANNEL6ToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.CHANNEL6ToolStripMenuItem.Text = "CHANNEL 6"
        '
        'CHANNEL7ToolStripMenuItem1
        '
        Me.CHANNEL7ToolStripMenuItem1.ForeColor = System.Drawing.Color.DimGray
        Me.CHANNEL7ToolStripMenuItem1.Image = CType(resources.GetObject("CHANNEL7ToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.CHANNEL7ToolStripMenuItem1.Name = "CHANNEL7ToolStripMenuItem1"
        Me.CHANNEL7ToolStripMenuItem1.Size = New System.Drawing.Size(140, 22)
        Me.CHANNEL7ToolStripMenuItem1.Text = "CHANNEL 7"
        '
        'CHANNEL8ToolStripMenuItem1
        '
        Me.CHANNEL8ToolStripMenuItem1.ForeColor = System.Drawing.Color.DimGray
        Me.CHANNEL8ToolStripMenuItem1.Image = CType(resources.GetObject("CHANNEL8ToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.CHANNEL8ToolStripMenuItem1.Name = "CHANNEL8ToolStripMenuItem1"
        Me.CHANNEL8ToolStripMenuItem1.Size = New System.Drawing.Size(140, 22)
        Me.CHANNEL8ToolStripMenuItem1.Text = "CHANNEL 8"
        '
        'CHANNEL9ToolStripMenuItem1
        '
        Me.CHANNEL9ToolStripMenuItem1.ForeColor = System.Drawing.Color.DimGray
        Me.CHANNEL9ToolStripMenuItem1.Image = CType(resources.GetObject("CHANNEL9ToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.CHANNEL9ToolStripMenuItem1.Name = "CHANNEL9ToolStripMenuItem1"
        Me.CHANNEL9ToolStripMenuItem1.Size = New System.Drawing.Size(140, 22)
        Me.CHANNEL9ToolStripMenuItem1.Text = "CHANNEL 9"
        '
        'ToolStripMenuItem28
        '
        Me.ToolStripMenuItem28.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripMenuItem28.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CHANNEL1ToolStripMenuItem2, Me.CHANNEL2ToolStripMenuItem2, Me.CHANNEL3ToolStripMenuItem1, Me.CHANNEL4ToolStripMenuItem1, Me.CHANNEL5ToolStripMenuItem2, Me.CHANNEL6ToolStripMenuItem2, Me.CHANNEL7ToolStripMenuItem2, Me.CHANNEL8ToolStripMenuItem2})
        Me.ToolStripMenuItem28.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem28.Image = CType(resources.GetObject("ToolStripMenuItem28.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem28.Name = "ToolStripMenuItem28"
        Me.ToolStripMenuItem28.Size = New System.Drawing.Size(218, 22)
        Me.ToolStripMenuItem28.Text = "DOCUMENTARIES"
        '
        'CHANNEL1ToolStripMenuItem2
        '
        Me.CHANNEL1ToolStripMenuItem2.ForeColor = System.Drawing.Color.DimGray
        Me.CHANNEL1ToolStripMenuItem2.Image = CType(resources.GetObject("CHANNEL1ToolStripMenuItem2.Image"), System.Drawing.Image)
        Me.CHANNEL1ToolStripMenuItem2.Name = "CHANNEL1ToolStripMenuItem2"
        Me.CHANNEL1ToolStripMenuItem2.Size = New System.Drawing.Size(140, 22)
        Me.CHANNEL1ToolStripMenuItem2.Text = "CHANNEL 1"
        '
        'CHANNEL2ToolStripMenuItem2
        '
        Me.CHANNEL2ToolStripMenuItem2.ForeColor = System.Drawing.Color.DimGray
        Me.CHANNEL2ToolStripMenuItem2.Image = CType(resources.GetObject("CHANNEL2ToolStripMenuItem2.Image"), System.Drawing.Image)
        Me.CHANNEL2ToolStripMenuItem2.Name = "CHANNEL2ToolStripMenuItem2"
        Me.CHANNEL2ToolStripMenuItem2.Size = New System.Drawing.Size(140, 22)
        Me.CHANNEL2ToolStripMenuItem2.Text = "CHANNEL 2"
        '
        'CHANNEL3ToolStripMenuItem1
        '
        Me.CHANNEL3ToolStripMenuItem1.ForeColor = System.Drawing.Color.DimGray
        Me.CHANNEL3ToolStripMenuItem1.Image = CType(resources.GetObject("CHANNEL3ToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.CHANNEL3ToolStripMenuItem1.Name = "CHANNEL3ToolStripMenuItem1"
        Me.CHANNEL3ToolStripMenuItem1.Size = New System.Drawing.Size(140, 22)
        Me.CHANNEL3ToolStripMenuItem1.Text = "CHANNEL 3"
        '
        'CHANNEL4ToolStripMenuItem1
        '
        Me.CHANNEL4ToolStripMenuItem1.ForeColor = System.Drawing.Color.DimGray
        Me.CHANNEL4ToolStripMenuItem1.Image = CType(resources.GetObject("CHANNEL4ToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.CHANNEL4ToolStripMenuItem1.Name = "CHANNEL4ToolStripMenuItem1"
        Me.CHANNEL4ToolStripMenuItem1.Size = New System.Drawing.Size(140, 22)
        Me.CHANNEL4ToolStripMenuItem1.Text = "CHANNEL 4"
        '
        'CHANNEL5ToolStripMenuItem2
        '
        Me.CHANNEL5ToolStripMenuItem2.ForeColor = System.Drawing.Color.DimGray
        Me.CHANNEL5ToolStripMenuItem2.Image = CType(resources.GetObject("CHANNEL5ToolStripMenuItem2.Image"), System.Drawing.Image)
        Me.CHANNEL5ToolStripMenuItem2.Name = "CHANNEL5ToolStripMenuItem2"
        Me.CHANNEL5ToolStripMenuItem2.Size = New System.Drawing.Size(140, 22)
        Me.CHANNEL5ToolStripMenuItem2.Text = "CHANNEL 5"
        '
        'CHANNEL6ToolStripMenuItem2
        '
        Me.CHANNEL6ToolStripMenuItem2.ForeColor = System.Drawing.Color.DimGray
        Me.CHANNEL6ToolStripMenuItem2.Image = CType(resources.GetObject("CHANNEL6ToolStripMenuItem2.Image"), System.Drawing.Image)
        Me.CHANNEL6ToolStripMenuItem2.Name = "CHANNEL6ToolStripMenuItem2"
        Me.CHANNEL6ToolStripMenuItem2.Size = New System.Drawing.Size(140, 22)
        Me.CHANNEL6ToolStripMenuItem2.Text = "CHANNEL 6"
        '
        'CHANNEL7ToolStripMenuItem2
        '
        Me.CHANNEL7ToolStripMenuItem2.ForeColor = System.Drawing.Color.DimGray
        Me.CHANNEL7ToolStripMenuItem2.Image = CType(resources.GetObject("CHANNEL7ToolStripMenuItem2.Image"), System.Drawing.Image)
        Me.CHANNEL7ToolStripMenuItem2.Name = "CHANNEL7ToolStripMenuItem2"
        Me.CHANNEL7ToolStripMenuItem2.Size = New System.Drawing.Size(140, 22)
        Me.CHANNEL7ToolStripMenuItem2.Text = "CHANNEL 7"
        '
        'CHANNEL8ToolStripMenuItem2
        '
        Me.CHANNEL8ToolStripMenuItem2.ForeColor = System.Drawing.Color.DimGray
        Me.CHANNEL8ToolStripMenuItem2.Image = CType(resources.GetObject("CHANNEL8ToolStripMenuItem2.Image"), System.Drawing.Image)
        Me.CHANNEL8ToolStripMenuItem2.Name = "CHANNEL8ToolStripMenuItem2"
        Me.CHANNEL8ToolStripMenuItem2.Size = New System.Drawing.Size(140, 22)
        Me.CHANNEL8ToolStripMenuItem2.Text = "CHANNEL 8"
        '
        'ToolStripMenuItem30
        '
        Me.ToolStripMenuItem30.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripMenuItem30.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CHANNEL1ToolStripMenuItem1, Me.CHANNEL2ToolStripMenuItem1, Me.CHANNEL3ToolStripMenuItem2, Me.CHANNEL4ToolStripMenuItem2, Me.CHANNEL5ToolStripMenuItem1, Me.CHANNEL6ToolStripMenuItem1, Me.CHANNEL7ToolStripMenuItem, Me.CHANNEL8ToolStripMenuItem, Me.CHANNEL9ToolStripMenuItem, Me.CHANNEL10ToolStripMenuItem, Me.CHANNEL11ToolStripMenuItem})
        Me.ToolStripMenuItem30.ForeColor = System.Drawing.Color.DimGray
        Me.ToolStripMenuItem30.Image = CType(resources.GetObject("ToolStripMenuItem30.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem30.Name = "ToolStripMenuItem30"
        Me.ToolStripMenuItem30.Size = New System.Drawing.Size(218, 22)
        Me.ToolStripMenuItem30.Text = "MOVIES"
        '
        'CHANNEL1ToolStripMenuItem1
        '
        Me.CHANNEL1ToolStripMenuItem1.ForeColor = System.Drawing.Color.DimGray
        Me.CHANNEL1ToolStripMenuItem1.Image = CType(resources.GetObject("CHANNEL1ToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.CHANNEL1ToolStripMenuItem1.Name = "CHANNEL1ToolStripMenuItem1"
        Me.CHANNEL1ToolStripMenuItem1.Size = New System.Drawing.Size(146, 22)
        Me.CHANNEL1ToolStripMenuItem1.Text = "CHANNEL 1"
        '
        'CHANNEL2ToolStripMenuItem1
        '
        Me.CHANNEL2ToolStripMenuItem1.ForeColor = System.Drawing.Color.DimGray
        Me.CHANNEL2ToolStripMenuItem1.Image = CType(resources.GetObject("CHANNEL2ToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.CHANNEL2ToolStripMenuItem1.Name = "CHANNEL2ToolStripMenuItem1"
        Me.CHANNEL2ToolStripMenuItem1.Size = New System.Drawing.Size(146, 22)
        Me.CHANNEL2ToolStripMenuItem1.Text = "CHANNEL 2"
        '
        'CHANNEL3ToolStripMenuItem2
        '
        Me.CHANNEL3ToolStripMenuItem2.ForeColor = System.Drawing.Color.DimGray
        Me.CHANNEL3ToolStripMenuItem2.Image = CType(resources.GetObject("CHANNEL3ToolStripMenuItem2.Image"), System.Drawing.Image)
        Me.CHANNEL3ToolStripMenuItem2.Name = "CHANNEL3ToolStripMenuItem2"
        Me.CHANNEL3ToolStripMenuItem2.Size = New System.Drawing.Size(146, 22)
        Me.CHANNEL3ToolStripMenuItem2.Text = "CHANNEL 3"
        '
        'CHANNEL4ToolStripMenuItem2
        '
        Me.CHANNEL4ToolStripMenuItem2.ForeColor = System.Drawing.Color.DimGray
        Me.CHANNEL4ToolStripMenuItem2.Image = CType(resources.GetObject("CHANNEL4ToolStripMenuItem2.Image"), System.Drawing.Image)
        Me.CHANNEL4ToolStripMenuItem2.Name = "CHANNEL4ToolStripMenuItem2"
        Me.CHANNEL4ToolStripMenuItem2.Size = New System.Drawing.Size(146, 22)
        Me.CHANNEL4ToolStripMenuItem2.Text = "CHANNEL 4"
        '
        'CHANNEL5ToolStripMenuItem1
        '
        Me.CHANNEL5ToolStripMenuItem1.ForeColor = System.Drawing.Color.DimGray
        Me.CHANNEL5ToolStripMenuItem1.Image = CType(resources.GetObject("CHANNEL5ToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.CHANNEL5ToolStripMenuItem1.Name = "CHANNEL5ToolStripMenuItem1"
    End Sub

End Class
