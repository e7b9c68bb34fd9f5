Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ListBoxBRAZIL.Items.AddRange(New Object() {"AII TV", "ALCE", "ANTENA 10", "AR TV", "ATALAIA NET", "BOA VONTADE", "CANAL 21", "CANAL ASSEMBLEIA BAHIA", "CANAL DE SAO PAULO", "CANAL INTEGRACION", "CANAL UNIVERSITARIO", "CANCAO NOVA", "CPCE UNB TV", "D PLUS TV", "DM TV", "FAAP TV", "FNC TV", "IEQ", "IGREJA EVANGELICA", "ISRAELITAS TV", "JUST TV", "NBR TV", "NOVO TEMPO", "RBTV REDE BRASIL", "REDE FAMILIA", "REDE GOSPEL", "REDE RECORD", "REDE SUPER", "REDE TV RONDONIA", "REDE TV SUL", "REDE VIDA", "RTVE", "SBT TV JANGADEIRO", "SHOP TIME", "TV ABCD", "TV ALDEIA", "TV ALTEROSA", "TV ANTARES", "TV AZ", "TV CAFE E REVISTA", "TV CAMARA", "TV CARAJAS", "TV COM RS", "TV COM SC", "TV CORREIO", "TV CRISTO", "TV CULTURA", "TV ENERGIA", "TV FORTALEZA", "TV ITAPOAN RECORD", "TV JORNET", "TV JUSTICA", "TV MOCINHA", "TV MUNDO MAIOR", "TV POCOS", "TV PREVE", "TV SECULO 21", "TV SENADO", "TVAL", "TVE", "TVE BAHIA", "UCGTV CANAL 24"})
        Me.ListBoxBRAZIL.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxBRAZIL.Name = "ListBoxBRAZIL"
        Me.ListBoxBRAZIL.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxBRAZIL.TabIndex = 32
        '
        'ListBoxBULGARIA
        '
        Me.ListBoxBULGARIA.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxBULGARIA.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxBULGARIA.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxBULGARIA.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxBULGARIA.FormattingEnabled = True
        Me.ListBoxBULGARIA.ItemHeight = 16
        Me.ListBoxBULGARIA.Items.AddRange(New Object() {"BG FAR TV", "ECO TV BULGARIA", "EUROFOLK", "TIANKOV TV", "TV ART"})
        Me.ListBoxBULGARIA.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxBULGARIA.Name = "ListBoxBULGARIA"
        Me.ListBoxBULGARIA.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxBULGARIA.TabIndex = 33
        '
        'ListBoxANDORRA
        '
        Me.ListBoxANDORRA.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxANDORRA.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxANDORRA.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxANDORRA.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxANDORRA.FormattingEnabled = True
        Me.ListBoxANDORRA.ItemHeight = 16
        Me.ListBoxANDORRA.Items.AddRange(New Object() {"ATV"})
        Me.ListBoxANDORRA.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxANDORRA.Name = "ListBoxANDORRA"
        Me.ListBoxANDORRA.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxANDORRA.TabIndex = 35
        '
        'ListBoxARMENIA
        '
        Me.ListBoxARMENIA.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxARMENIA.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxARMENIA.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxARMENIA.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxARMENIA.FormattingEnabled = True
        Me.ListBoxARMENIA.ItemHeight = 16
        Me.ListBoxARMENIA.Items.AddRange(New Object() {"AMGA TV", "ARMENIAN PUBLIC TV", "ARTN", "SHANT TV"})
        Me.ListBoxARMENIA.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxARMENIA.Name = "ListBoxARMENIA"
        Me.ListBoxARMENIA.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxARMENIA.TabIndex = 36
        '
        'ListBoxAUSTRALIA
        '
        Me.ListBoxAUSTRALIA.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxAUSTRALIA.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxAUSTRALIA.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxAUSTRALIA.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxAUSTRALIA.FormattingEnabled = True
        Me.ListBoxAUSTRALIA.ItemHeight = 16
        Me.ListBoxAUSTRALIA.Items.AddRange(New Object() {"A-PAC", "ABC NEWS", "ABC NEWS RECORDED", "ACC TV", "PARLIAMENT OF AUSTRALIA", "TVSN"})
        Me.ListBoxAUSTRALIA.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxAUSTRALIA.Name = "ListBoxAUSTRALIA"
        Me.ListBoxAUSTRALIA.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxAUSTRALIA.TabIndex = 37
        '
        'ListBoxBAHRAIN
        '
        Me.ListBoxBAHRAIN.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxBAHRAIN.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxBAHRAIN.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxBAHRAIN.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxBAHRAIN.FormattingEnabled = True
        Me.ListBoxBAHRAIN.ItemHeight = 16
        Me.ListBoxBAHRAIN.Items.AddRange(New Object() {"AL MAAREF TV"})
        Me.ListBoxBAHRAIN.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxBAHRAIN.Name = "ListBoxBAHRAIN"
        Me.ListBoxBAHRAIN.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxBAHRAIN.TabIndex = 38
        '
        'ListBoxBELGIUM
        '
        Me.ListBoxBELGIUM.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxBELGIUM.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxBELGIUM.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxBELGIUM.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxBELGIUM.FormattingEnabled = True
        Me.ListBoxBELGIUM.ItemHeight = 16
        Me.ListBoxBELGIUM.Items.AddRange(New Object() {"AVS DINSDAG", "AVS DONDERDAG", "AVS MAANDAG", "AVS VRIJDAG", "AVS WOENSDAG", "AVS ZONDAG"})
        Me.ListBoxBELGIUM.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxBELGIUM.Name = "ListBoxBELGIUM"
        Me.ListBoxBELGIUM.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxBELGIUM.TabIndex = 39
        '
        'ListBoxBOLIVIA
        '
        Me.ListBoxBOLIVIA.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxBOLIVIA.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxBOLIVIA.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxBOLIVIA.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxBOLIVIA.FormattingEnabled = True
        Me.ListBoxBOLIVIA.ItemHeight = 16
        Me.ListBoxBOLIVIA.Items.AddRange(New Object() {"GIGAVISION", "MEGAVISION CANAL 18", "TV ACTIVA"})
        Me.ListBoxBOLIVIA.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxBOLIVIA.Name = "ListBoxBOLIVIA"
        Me.ListBoxBOLIVIA.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxBOLIVIA.TabIndex = 40
        '
        'ListBoxBRUNEI
        '
        Me.ListBoxBRUNEI.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxBRUNEI.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxBRUNEI.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxBRUNEI.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxBRUNEI.FormattingEnabled = True
        Me.ListBoxBRUNEI.ItemHeight = 16
        Me.ListBoxBRUNEI.Items.AddRange(New Object() {"RTB"})
        Me.ListBoxBRUNEI.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxBRUNEI.Name = "ListBoxBRUNEI"
        Me.ListBoxBRUNEI.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxBRUNEI.TabIndex = 41
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Black
        Me.Button4.BackgroundImage = CType(resources.GetObject("Button4.BackgroundImage"), System.Drawing.Image)
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Black
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(619, 60)
        Me.Button4.Margin = New System.Windows.Forms.Padding(0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(25, 30)
        Me.Button4.TabIndex = 42
        Me.ToolTip1.SetToolTip(Me.Button4, "Go to fullscreen mode")
        Me.Button4.UseCompatibleTextRendering = True
        Me.Button4.UseVisualStyleBackColor = False
        Me.Button4.Visible = False
        '
        'ListBoxCAMBODIA
        '
        Me.ListBoxCAMBODIA.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxCAMBODIA.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxCAMBODIA.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxCAMBODIA.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxCAMBODIA.FormattingEnabled = True
        Me.ListBoxCAMBODIA.ItemHeight = 16
        Me.ListBoxCAMBODIA.Items.AddRange(New Object() {"BAYON TV", "BAYON TV 1", "KHMER TV", "TV 3", "TV 9"})
        Me.ListBoxCAMBODIA.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxCAMBODIA.Name = "ListBoxCAMBODIA"
        Me.ListBoxCAMBODIA.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxCAMBODIA.TabIndex = 43
        '
        'ListBoxCAMEROON
        '
        Me.ListBoxCAMEROON.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxCAMEROON.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxCAMEROON.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxCAMEROON.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxCAMEROON.FormattingEnabled = True
        Me.ListBoxCAMEROON.ItemHeight = 16
        Me.ListBoxCAMEROON.Items.AddRange(New Object() {"VOX AFRICA"})
        Me.ListBoxCAMEROON.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxCAMEROON.Name = "ListBoxCAMEROON"
        Me.ListBoxCAMEROON.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxCAMEROON.TabIndex = 44
        '
        'ListBoxCANADA
        '
        Me.ListBoxCANADA.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxCANADA.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxCANADA.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxCANADA.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxCANADA.FormattingEnabled = True
        Me.ListBoxCANADA.ItemHeight = 16
        Me.ListBoxCANADA.Items.AddRange(New Object() {"ASSEMBLEE NATIONALE", "CANAL SAVOIR", "CBFT", "CPAC ENGLISH", "CPAC FRENCH", "MIRACLE CHANNEL", "RADIO CANADA - RDI", "SALT AND LIGHT", "TORONTO TV CHANNEL 1", "TORONTO TV CHANNEL 2", "TORONTO TV CHANNEL 3", "TORONTO TV CHANNEL 4", "TORONTO TV CHANNEL 5", "TV C9", "WEBMIR TV"})
        Me.ListBoxCANADA.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxCANADA.Name = "ListBoxCANADA"
        Me.ListBoxCANADA.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxCANADA.TabIndex = 45
        '
        'ListBoxCHAD
        '
        Me.ListBoxCHAD.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxCHAD.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxCHAD.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxCHAD.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxCHAD.FormattingEnabled = True
        Me.ListBoxCHAD.ItemHeight = 16
        Me.ListBoxCHAD.Items.AddRange(New Object() {"TV CHAD"})
        Me.ListBoxCHAD.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxCHAD.Name = "ListBoxCHAD"
        Me.ListBoxCHAD.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxCHAD.TabIndex = 46
        '
        'ListBoxCHILE
        '
        Me.ListBoxCHILE.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxCHILE.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxCHILE.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxCHILE.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxCHILE.FormattingEnabled = True
        Me.ListBoxCHILE.ItemHeight = 16
        Me.ListBoxCHILE.Items.AddRange(New Object() {"ARICA TV", "CANAL 2 TEMUCO", "CANAL 33 TEMUCO", "CANAL 5", "CANAL 54", "CDTV", "CUARTAVISION", "IQUIQUE CANAL 10", "NUEVO TIEMPO", "SENADO", "TV MAS CANAL 22", "UCV TV", "UNIACC", "VTV 2"})
        Me.ListBoxCHILE.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxCHILE.Name = "ListBoxCHILE"
        Me.ListBoxCHILE.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxCHILE.TabIndex = 47
        '
        'ListBoxCHINA
        '
        Me.ListBoxCHINA.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxCHINA.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxCHINA.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxCHINA.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxCHINA.FormattingEnabled = True
        Me.ListBoxCHINA.ItemHeight = 16
        Me.ListBoxCHINA.Items.AddRange(New Object() {"CCQTV 1 - FASHION", "CCQTV 2", "CCQTV 3 - CARS", "CCQTV 4", "CCQTV 5", "CCQTV 6", "CCQTV 7", "CCTV 4", "CCTV 6", "CCTV 7", "CCTV ARABIC", "CCTV NEWS", "CCTV RUSSIA", "CSPN SPORT", "CTV XINJIANG", "HBTV", "HEB TV 2", "HEB TV 3", "HLJTV", "HNTV 1", "LUOYANG 1", "LUOYANG 2", "LUOYANG 3", "NC NEWS", "NTDTV", "NYTV", "NJTV 1", "NJTV 5", "NJTV 6", "NJTV SOAP", "SCTV 1", "SMG - CBN TALK", "SMG - ICS COMEDY", "WZTV 2", "XZTV 2", "XZTV 3"})
        Me.ListBoxCHINA.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxCHINA.Name = "ListBoxCHINA"
        Me.ListBoxCHINA.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxCHINA.TabIndex = 48
        '
        'ListBoxCOLOMBIA
        '
        Me.ListBoxCOLOMBIA.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxCOLOMBIA.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxCOLOMBIA.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxCOLOMBIA.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxCOLOMBIA.FormattingEnabled = True
        Me.ListBoxCOLOMBIA.ItemHeight = 16
        Me.ListBoxCOLOMBIA.Items.AddRange(New Object() {"CANAL 23", "CANAL 41 ABN", "CINEVISION CANAL 19", "CMB", "CNC PEREIRA", "TELE AMIGA", "TELEANTIOQUIA"})
        Me.ListBoxCOLOMBIA.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxCOLOMBIA.Name = "ListBoxCOLOMBIA"
        Me.ListBoxCOLOMBIA.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxCOLOMBIA.TabIndex = 49
        '
        'ListBoxCONGO
        '
        Me.ListBoxCONGO.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxCONGO.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxCONGO.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxCONGO.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxCONGO.FormattingEnabled = True
        Me.ListBoxCONGO.ItemHeight = 16
        Me.ListBoxCONGO.Items.AddRange(New Object() {"CONGO PLANET"})
        Me.ListBoxCONGO.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxCONGO.Name = "ListBoxCONGO"
        Me.ListBoxCONGO.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxCONGO.TabIndex = 50
        '
        'ListBoxCOSTARICA
        '
        Me.ListBoxCOSTARICA.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxCOSTARICA.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxCOSTARICA.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxCOSTARICA.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxCOSTARICA.FormattingEnabled = True
        Me.ListBoxCOSTARICA.ItemHeight = 16
        Me.ListBoxCOSTARICA.Items.AddRange(New Object() {"CANAL 13", "CANAL 23", "EXTRA CANAL 42", "FCN TV"})
        Me.ListBoxCOSTARICA.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxCOSTARICA.Name = "ListBoxCOSTARICA"
        Me.ListBoxCOSTARICA.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxCOSTARICA.TabIndex = 51
        '
        'ListBoxCOTEDIVOIRE
        '
        Me.ListBoxCOTEDIVOIRE.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxCOTEDIVOIRE.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxCOTEDIVOIRE.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxCOTEDIVOIRE.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxCOTEDIVOIRE.FormattingEnabled = True
        Me.ListBoxCOTEDIVOIRE.ItemHeight = 16
        Me.ListBoxCOTEDIVOIRE.Items.AddRange(New Object() {"LA SOURCE", "RTI", "RTI 2"})
        Me.ListBoxCOTEDIVOIRE.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxCOTEDIVOIRE.Name = "ListBoxCOTEDIVOIRE"
        Me.ListBoxCOTEDIVOIRE.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxCOTEDIVOIRE.TabIndex = 52
        '
        'ListBoxCUBA
        '
        Me.ListBoxCUBA.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxCUBA.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxCUBA.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxCUBA.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxCUBA.FormattingEnabled = True
        Me.ListBoxCUBA.ItemHeight = 16
        Me.ListBoxCUBA.Items.AddRange(New Object() {"CUBAVISION", "TV CUBANA"})
        Me.ListBoxCUBA.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxCUBA.Name = "ListBoxCUBA"
        Me.ListBoxCUBA.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxCUBA.TabIndex = 53
        '
        'ListBoxCYPRUS
        '
        Me.ListBoxCYPRUS.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxCYPRUS.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxCYPRUS.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxCYPRUS.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxCYPRUS.FormattingEnabled = True
        Me.ListBoxCYPRUS.ItemHeight = 16
        Me.ListBoxCYPRUS.Items.AddRange(New Object() {"ADA TV", "BRT 1", "BRT 2", "KANAL T", "KIBRIS TV", "RIK SAT"})
        Me.ListBoxCYPRUS.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxCYPRUS.Name = "ListBoxCYPRUS"
        Me.ListBoxCYPRUS.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxCYPRUS.TabIndex = 54
        '
        'ListBoxCZECHREPUBLIC
        '
        Me.ListBoxCZECHREPUBLIC.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxCZECHREPUBLIC.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxCZECHREPUBLIC.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxCZECHREPUBLIC.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxCZECHREPUBLIC.FormattingEnabled = True
        Me.ListBoxCZECHREPUBLIC.ItemHeight = 16
        Me.ListBoxCZECHREPUBLIC.Items.AddRange(New Object() {"FILM 1 HD", "HDTV", "HOPE CHANNEL", "METEO TV", "O2 TV", "PUBLIC TV", "RTA REGIONAINI", "TV NOE"})
        Me.ListBoxCZECHREPUBLIC.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxCZECHREPUBLIC.Name = "ListBoxCZECHREPUBLIC"
        Me.ListBoxCZECHREPUBLIC.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxCZECHREPUBLIC.TabIndex = 55
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.DimGray
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gray
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Image = CType(resources.GetObject("Button6.Image"), System.Drawing.Image)
        Me.Button6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.Location = New System.Drawing.Point(555, 480)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(90, 31)
        Me.Button6.TabIndex = 58
        Me.Button6.Text = "LAUNCH"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Button6, "Play external stream or media file")
        Me.Button6.UseVisualStyleBackColor = False
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.Gray
        Me.TextBox1.Location = New System.Drawing.Point(107, 480)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(449, 31)
        Me.TextBox1.TabIndex = 59
        Me.TextBox1.Text = "ENTER URL OR PATH TO A MEDIA FILE HERE AND PRESS LAUNCH BUTTON"
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.DimGray
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gray
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Image = CType(resources.GetObject("Button5.Image"), System.Drawing.Image)
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.Location = New System.Drawing.Point(644, 480)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(100, 31)
        Me.Button5.TabIndex = 60
        Me.Button5.Text = "OPEN FILE"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Button5, "Open media file from your computer (Ctrl+O)")
        Me.Button5.UseVisualStyleBackColor = False
        '
        'ListBoxDENMARK
        '
        Me.ListBoxDENMARK.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxDENMARK.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxDENMARK.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxDENMARK.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxDENMARK.FormattingEnabled = True
        Me.ListBoxDENMARK.ItemHeight = 16
        Me.ListBoxDENMARK.Items.AddRange(New Object() {"DK 24 NORDJYSKE"})
        Me.ListBoxDENMARK.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxDENMARK.Name = "ListBoxDENMARK"
        Me.ListBoxDENMARK.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxDENMARK.TabIndex = 61
        '
        'ListBoxDOMINICANREPUBLIC
        '
        Me.ListBoxDOMINICANREPUBLIC.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxDOMINICANREPUBLIC.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxDOMINICANREPUBLIC.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxDOMINICANREPUBLIC.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxDOMINICANREPUBLIC.FormattingEnabled = True
        Me.ListBoxDOMINICANREPUBLIC.ItemHeight = 16
        Me.ListBoxDOMINICANREPUBLIC.Items.AddRange(New Object() {"BONAO TV", "CANAL 10 YUNA VISION", "CANAL 23", "CANAL 25", "CERTV CANAL 4", "COLOR VISION", "DIGITAL 15", "DOMINICAN YORK TV", "MAIMON TV", "MEGAVISION", "PERAVIA VISION", "TELECENTRO", "TELE DIGITAL CANAL 22", "TELEMICRO", "TELEUNION", "VEGA TV"})
        Me.ListBoxDOMINICANREPUBLIC.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxDOMINICANREPUBLIC.Name = "ListBoxDOMINICANREPUBLIC"
        Me.ListBoxDOMINICANREPUBLIC.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxDOMINICANREPUBLIC.TabIndex = 62
        '
        'ListBoxEGYPT
        '
        Me.ListBoxEGYPT.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxEGYPT.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxEGYPT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxEGYPT.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxEGYPT.FormattingEnabled = True
        Me.ListBoxEGYPT.ItemHeight = 16
        Me.ListBoxEGYPT.Items.AddRange(New Object() {"AL HAYAT", "AL RESALAH", "ERTU TV 1", "ERTU TV 2", "ERTU TV SATELLITE", "NILE NEWS", "NILE NEWS RECORDED", "NILE TV", "NILE TV INTERNATIONAL", "SAT 7", "SAT 7 KIDS", "SAT 7 PARS"})
        Me.ListBoxEGYPT.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxEGYPT.Name = "ListBoxEGYPT"
        Me.ListBoxEGYPT.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxEGYPT.TabIndex = 63
        '
        'ListBoxELSALVADOR
        '
        Me.ListBoxELSALVADOR.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxELSALVADOR.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxELSALVADOR.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxELSALVADOR.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxELSALVADOR.FormattingEnabled = True
        Me.ListBoxELSALVADOR.ItemHeight = 16
        Me.ListBoxELSALVADOR.Items.AddRange(New Object() {"AGAPE TV", "CANAL 21", "EL CAMINO"})
        Me.ListBoxELSALVADOR.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxELSALVADOR.Name = "ListBoxELSALVADOR"
        Me.ListBoxELSALVADOR.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxELSALVADOR.TabIndex = 64
        '
        'ListBoxESTONIA
        '
        Me.ListBoxESTONIA.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxESTONIA.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxESTONIA.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxESTONIA.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxESTONIA.FormattingEnabled = True
        Me.ListBoxESTONIA.ItemHeight = 16
        Me.ListBoxESTONIA.Items.AddRange(New Object() {"ETV 2", "LIFE TV"})
        Me.ListBoxESTONIA.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxESTONIA.Name = "ListBoxESTONIA"
        Me.ListBoxESTONIA.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxESTONIA.TabIndex = 65
        '
        'ListBoxFINLAND
        '
        Me.ListBoxFINLAND.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxFINLAND.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxFINLAND.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxFINLAND.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxFINLAND.FormattingEnabled = True
        Me.ListBoxFINLAND.ItemHeight = 16
        Me.ListBoxFINLAND.Items.AddRange(New Object() {"THE VOICE", "TV7"})
        Me.ListBoxFINLAND.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxFINLAND.Name = "ListBoxFINLAND"
        Me.ListBoxFINLAND.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxFINLAND.TabIndex = 66
        '
        'ListBoxFRANCE
        '
        Me.ListBoxFRANCE.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxFRANCE.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxFRANCE.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxFRANCE.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxFRANCE.FormattingEnabled = True
        Me.ListBoxFRANCE.ItemHeight = 16
        Me.ListBoxFRANCE.Items.AddRange(New Object() {"ARCHEO TV", "BFM BUSINESS", "BFM TV", "CALAIS TV", "CANAL 2 VTV", "CENTRE ZAHRA WEB TV", "CIEL TV TOULOUSE", "CLAP TV", "EURONEWS", "FASHION TV", "FRANCE 2 METEO", "IDF 1", "INFO SPORT", "INRACI", "KINWEB TV", "LABELLE TV", "NRJ DANCE", "NRJ GROOVE", "NRJ HITS", "NRJ PARIS", "NRJ POP ROCK", "ORANGE SPORT", "PLAISANCE TV", "PLANETE INSOLITE", "R. KING TV", "TLL", "TLM", "TV8 MONT BLANC", "TV8 MOSELLE EST", "TV CARAIBES", "TVSF", "WEO TV"})
        Me.ListBoxFRANCE.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxFRANCE.Name = "ListBoxFRANCE"
        Me.ListBoxFRANCE.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxFRANCE.TabIndex = 67
        '
        'ListBoxGEORGIA
        '
        Me.ListBoxGEORGIA.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxGEORGIA.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxGEORGIA.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxGEORGIA.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxGEORGIA.FormattingEnabled = True
        Me.ListBoxGEORGIA.ItemHeight = 16
        Me.ListBoxGEORGIA.Items.AddRange(New Object() {"1TV", "RIONI TV", "RUSTAVI 2", "TV 25"})
        Me.ListBoxGEORGIA.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxGEORGIA.Name = "ListBoxGEORGIA"
        Me.ListBoxGEORGIA.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxGEORGIA.TabIndex = 68
        '
        'ListBoxGERMANY
        '
        Me.ListBoxGERMANY.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxGERMANY.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxGERMANY.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxGERMANY.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxGERMANY.FormattingEnabled = True
        Me.ListBoxGERMANY.ItemHeight = 16
        Me.ListBoxGERMANY.Items.AddRange(New Object() {"ARD TAGESSCHAU", "BUNDESLIGEN TV", "CAM ORAKEL TV", "CAMPUS TV", "CENTER TV BREMEN", "CENTER TV DUESSELDORF", "FASHION GUIDE TV", "FLOTT TV", "HOPE TV EUROPE", "IT NEWS", "JUWELO", "KANAL 1", "KUNG FU TV", "KWTV", "MASSIVE MAG", "MEDIZIN TV", "MLC TV", "NDR HAMBURG", "NDR MECKLENBUG VORPOMMERN", "NOA4", "OFFENER KANAL MAINZ", "OFFENER KANAL TRIER", "PHOENIX", "PRIMETIME TV", "RHEINMAIN TV", "STREETCLIP TV", "TV HALLE", "TV TOURING 3", "VRF VOGTLAND", "WESTERN TV", "WMZ TV", "WORM TV"})
        Me.ListBoxGERMANY.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxGERMANY.Name = "ListBoxGERMANY"
        Me.ListBoxGERMANY.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxGERMANY.TabIndex = 69
        '
        'ToolTip1
        '
        Me.ToolTip1.BackColor = System.Drawing.Color.Black
        Me.ToolTip1.ForeColor = System.Drawing.Color.Gainsboro
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.DimGray
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gray
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.White
        Me.Button7.Image = CType(resources.GetObject("Button7.Image"), System.Drawing.Image)
        Me.Button7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.Location = New System.Drawing.Point(743, 480)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(151, 31)
        Me.Button7.TabIndex = 140
        Me.Button7.Text = "CHECK FOR UPDATES"
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Button7, "Check for available updates")
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.DarkOrange
        Me.Button8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.OrangeRed
        Me.Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.White
        Me.Button8.Image = CType(resources.GetObject("Button8.Image"), System.Drawing.Image)
        Me.Button8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.Location = New System.Drawing.Point(743, 448)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(151, 33)
        Me.Button8.TabIndex = 141
        Me.Button8.Text = "EVVANO CHAT"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Button8, "Open EVVANO CHAT (Ctrl+C)")
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.DarkOrange
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.OrangeRed
        Me.Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.White
        Me.Button9.Image = CType(resources.GetObject("Button9.Image"), System.Drawing.Image)
        Me.Button9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.Location = New System.Drawing.Point(822, 417)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(72, 32)
        Me.Button9.TabIndex = 143
        Me.Button9.Text = "REMOVE"
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.Button9, "Remove selected channel from Favorites")
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.DarkOrange
        Me.Button10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button10.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.OrangeRed
        Me.Button10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button10.ForeColor = System.Drawing.Color.White
        Me.Button10.Image = CType(resources.GetObject("Button10.Image"), System.Drawing.Image)
        Me.Button10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.Location = New System.Drawing.Point(644, 448)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(100, 33)
        Me.Button10.TabIndex = 144
        Me.Button10.Text = "FAVORITES"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Button10, "Open Favorites (Ctrl+F)")
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.DimGray
        Me.Button11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button11.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gray
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button11.ForeColor = System.Drawing.Color.White
        Me.Button11.Image = CType(resources.GetObject("Button11.Image"), System.Drawing.Image)
        Me.Button11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button11.Location = New System.Drawing.Point(645, 417)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(60, 32)
        Me.Button11.TabIndex = 145
        Me.Button11.Text = "SAVE"
        Me.Button11.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.Button11, "Save current list to a file (Ctrl+Shift+S)")
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.DimGray
        Me.Button12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button12.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gray
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button12.ForeColor = System.Drawing.Color.White
        Me.Button12.Image = CType(resources.GetObject("Button12.Image"), System.Drawing.Image)
        Me.Button12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button12.Location = New System.Drawing.Point(704, 417)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(60, 32)
        Me.Button12.TabIndex = 146
        Me.Button12.Text = "LOAD"
        Me.Button12.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.Button12, "Load previously saved Favorites list (Ctrl+Shift+L)")
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.DimGray
        Me.Button13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button13.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gray
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button13.ForeColor = System.Drawing.Color.White
        Me.Button13.Image = CType(resources.GetObject("Button13.Image"), System.Drawing.Image)
        Me.Button13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button13.Location = New System.Drawing.Point(763, 417)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(60, 32)
        Me.Button13.TabIndex = 147
        Me.Button13.Text = "CLEAR"
        Me.Button13.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.Button13, "Clear all items from Favorites (Ctrl+Shift+C)")
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.DimGray
        Me.Button14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button14.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button14.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button14.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gray
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button14.ForeColor = System.Drawing.Color.White
        Me.Button14.Image = CType(resources.GetObject("Button14.Image"), System.Drawing.Image)
        Me.Button14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button14.Location = New System.Drawing.Point(645, 60)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(125, 29)
        Me.Button14.TabIndex = 148
        Me.Button14.Text = "MOVE UP"
        Me.ToolTip1.SetToolTip(Me.Button14, "Move selected channel up the list")
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.DimGray
        Me.Button15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button15.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button15.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button15.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gray
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button15.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button15.ForeColor = System.Drawing.Color.White
        Me.Button15.Image = CType(resources.GetObject("Button15.Image"), System.Drawing.Image)
        Me.Button15.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button15.Location = New System.Drawing.Point(769, 60)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(125, 29)
        Me.Button15.TabIndex = 149
        Me.Button15.Text = "MOVE DOWN"
        Me.ToolTip1.SetToolTip(Me.Button15, "Move selected channel down the list")
        Me.Button15.UseVisualStyleBackColor = False
        '
        'FILM
        '
        Me.FILM.BackColor = System.Drawing.Color.DodgerBlue
    End Sub

End Class
