Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ListBoxPOLAND.Items.AddRange(New Object() {"ALE KINO", "DAMI RADOM", "ESKA TV", "INTERIA", "ITV", "SFERA TV", "TELEWIZJA CTV", "TOYA TV", "TTK", "TV 7", "TV ASTA", "TV LOMZA", "TV MASTER", "TVN 24", "TV TRWAM"})
        Me.ListBoxPOLAND.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxPOLAND.Name = "ListBoxPOLAND"
        Me.ListBoxPOLAND.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxPOLAND.TabIndex = 109
        Me.ListBoxPORTUGAL.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxPORTUGAL.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxPORTUGAL.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxPORTUGAL.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxPORTUGAL.FormattingEnabled = True
        Me.ListBoxPORTUGAL.ItemHeight = 16
        Me.ListBoxPORTUGAL.Items.AddRange(New Object() {"CANAL PARLAMENTO", "ENLACE", "HI LIFE TV", "LUSOPHONIE PARISIENNE", "RTP 1", "RTP 2", "RTP DIRECTO", "RTP NOTICIAS", "RTPN", "SIC CONTOS TRADICIONAIS", "SUL TV", "TV CIENCIA", "TV GAIA GLOBAL"})
        Me.ListBoxPORTUGAL.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxPORTUGAL.Name = "ListBoxPORTUGAL"
        Me.ListBoxPORTUGAL.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxPORTUGAL.TabIndex = 110
        Me.ListBoxPUERTORICO.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxPUERTORICO.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxPUERTORICO.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxPUERTORICO.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxPUERTORICO.FormattingEnabled = True
        Me.ListBoxPUERTORICO.ItemHeight = 16
        Me.ListBoxPUERTORICO.Items.AddRange(New Object() {"IGLESIA DE DIOS", "LA FAMILIA DELAFE", "NCN", "PABELLON DE VICTORIA", "SBN", "TELEADORACION", "TUTV"})
        Me.ListBoxPUERTORICO.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxPUERTORICO.Name = "ListBoxPUERTORICO"
        Me.ListBoxPUERTORICO.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxPUERTORICO.TabIndex = 111
        Me.ListBoxROMANIA.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxROMANIA.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxROMANIA.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxROMANIA.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxROMANIA.FormattingEnabled = True
        Me.ListBoxROMANIA.ItemHeight = 16
        Me.ListBoxROMANIA.Items.AddRange(New Object() {"ALFA OMEGA TV", "CRESTIN TV", "IASI TV", "MUSCEL TV", "TELE EUROPA NOVA", "TELE M BOTOSANI", "TV AS", "TV COSMOS", "TVRM CULTURAL", "TVRM EDUCATIONAL"})
        Me.ListBoxROMANIA.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxROMANIA.Name = "ListBoxROMANIA"
        Me.ListBoxROMANIA.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxROMANIA.TabIndex = 113
        Me.ListBoxQATAR.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxQATAR.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxQATAR.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxQATAR.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxQATAR.FormattingEnabled = True
        Me.ListBoxQATAR.ItemHeight = 16
        Me.ListBoxQATAR.Items.AddRange(New Object() {"AL JAZEERA", "AL JAZEERA CHILDREN"})
        Me.ListBoxQATAR.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxQATAR.Name = "ListBoxQATAR"
        Me.ListBoxQATAR.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxQATAR.TabIndex = 112
        Me.ListBoxRUSSIA.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxRUSSIA.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxRUSSIA.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxRUSSIA.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxRUSSIA.FormattingEnabled = True
        Me.ListBoxRUSSIA.ItemHeight = 16
        Me.ListBoxRUSSIA.Items.AddRange(New Object() {"AMTV", "EVANGELIST ONLINE", "HIP HOP HIT", "IMPACT TV", "MIR TV", "RTR PLANETA", "SGU TV", "SMILE OF A CHILD", "TBN", "TOMLINE TV 2", "TV 2", "TV DRK", "TV GURANGA", "TV RB", "UGRA", "UVCM", "VESTI 24", "ZOLOTOY VEK"})
        Me.ListBoxRUSSIA.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxRUSSIA.Name = "ListBoxRUSSIA"
        Me.ListBoxRUSSIA.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxRUSSIA.TabIndex = 114
        Me.ListBoxSAUDIARABIA.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxSAUDIARABIA.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxSAUDIARABIA.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxSAUDIARABIA.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxSAUDIARABIA.FormattingEnabled = True
        Me.ListBoxSAUDIARABIA.ItemHeight = 16
        Me.ListBoxSAUDIARABIA.Items.AddRange(New Object() {"4 SHBAB", "EKHBARIYA TV", "IQRAA TV", "ISLAH TV", "KSA 1", "KSA 2"})
        Me.ListBoxSAUDIARABIA.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxSAUDIARABIA.Name = "ListBoxSAUDIARABIA"
        Me.ListBoxSAUDIARABIA.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxSAUDIARABIA.TabIndex = 115
        Me.ListBoxSLOVAKIA.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxSLOVAKIA.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxSLOVAKIA.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxSLOVAKIA.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxSLOVAKIA.FormattingEnabled = True
        Me.ListBoxSLOVAKIA.ItemHeight = 16
        Me.ListBoxSLOVAKIA.Items.AddRange(New Object() {"CETV NITRA", "MUSIC BOX", "TA3", "TV8", "TV BRATISLAVA", "TV LUX"})
        Me.ListBoxSLOVAKIA.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxSLOVAKIA.Name = "ListBoxSLOVAKIA"
        Me.ListBoxSLOVAKIA.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxSLOVAKIA.TabIndex = 116
        Me.ListBoxSOUTHAFRICA.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxSOUTHAFRICA.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxSOUTHAFRICA.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxSOUTHAFRICA.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxSOUTHAFRICA.FormattingEnabled = True
        Me.ListBoxSOUTHAFRICA.ItemHeight = 16
        Me.ListBoxSOUTHAFRICA.Items.AddRange(New Object() {"DIVINE TRUTH", "SABC", "SPIRIT WORD"})
        Me.ListBoxSOUTHAFRICA.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxSOUTHAFRICA.Name = "ListBoxSOUTHAFRICA"
        Me.ListBoxSOUTHAFRICA.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxSOUTHAFRICA.TabIndex = 117
        Me.ListBoxSRILANKA.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxSRILANKA.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxSRILANKA.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxSRILANKA.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxSRILANKA.FormattingEnabled = True
        Me.ListBoxSRILANKA.ItemHeight = 16
        Me.ListBoxSRILANKA.Items.AddRange(New Object() {"DAMLAK", "ONE TV", "RUPAVAHINI", "TAMILAN TV 1300", "TAMILAN TV 2030"})
        Me.ListBoxSRILANKA.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxSRILANKA.Name = "ListBoxSRILANKA"
        Me.ListBoxSRILANKA.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxSRILANKA.TabIndex = 118
        Me.ListBoxSURINAME.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxSURINAME.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxSURINAME.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxSURINAME.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxSURINAME.FormattingEnabled = True
        Me.ListBoxSURINAME.ItemHeight = 16
        Me.ListBoxSURINAME.Items.AddRange(New Object() {"ATV"})
        Me.ListBoxSURINAME.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxSURINAME.Name = "ListBoxSURINAME"
        Me.ListBoxSURINAME.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxSURINAME.TabIndex = 119
        Me.ListBoxSWEDEN.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxSWEDEN.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxSWEDEN.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxSWEDEN.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxSWEDEN.FormattingEnabled = True
        Me.ListBoxSWEDEN.ItemHeight = 16
        Me.ListBoxSWEDEN.Items.AddRange(New Object() {"DOROTEA TV", "KANAL 10"})
        Me.ListBoxSWEDEN.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxSWEDEN.Name = "ListBoxSWEDEN"
        Me.ListBoxSWEDEN.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxSWEDEN.TabIndex = 120
        Me.ListBoxSWITZERLAND.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxSWITZERLAND.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxSWITZERLAND.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxSWITZERLAND.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxSWITZERLAND.FormattingEnabled = True
        Me.ListBoxSWITZERLAND.ItemHeight = 16
        Me.ListBoxSWITZERLAND.Items.AddRange(New Object() {"H1TV", "TELE TICINO", "WEB TV"})
        Me.ListBoxSWITZERLAND.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxSWITZERLAND.Name = "ListBoxSWITZERLAND"
        Me.ListBoxSWITZERLAND.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxSWITZERLAND.TabIndex = 121
        Me.ListBoxSYRIA.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxSYRIA.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxSYRIA.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxSYRIA.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxSYRIA.FormattingEnabled = True
        Me.ListBoxSYRIA.ItemHeight = 16
        Me.ListBoxSYRIA.Items.AddRange(New Object() {"ORIENT TV", "SYRIA TV"})
        Me.ListBoxSYRIA.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxSYRIA.Name = "ListBoxSYRIA"
        Me.ListBoxSYRIA.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxSYRIA.TabIndex = 122
        Me.ListBoxTAIWAN.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxTAIWAN.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxTAIWAN.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxTAIWAN.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxTAIWAN.FormattingEnabled = True
        Me.ListBoxTAIWAN.ItemHeight = 16
        Me.ListBoxTAIWAN.Items.AddRange(New Object() {"GOOD TV", "HZTV"})
        Me.ListBoxTAIWAN.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxTAIWAN.Name = "ListBoxTAIWAN"
        Me.ListBoxTAIWAN.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxTAIWAN.TabIndex = 123
        Me.ListBoxTHAILAND.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxTHAILAND.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxTHAILAND.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxTHAILAND.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxTHAILAND.FormattingEnabled = True
        Me.ListBoxTHAILAND.ItemHeight = 16
        Me.ListBoxTHAILAND.Items.AddRange(New Object() {"11 NEWS", "ASTV NEWS 1", "BANG CHANNEL", "DMC", "ESAN DISCOVERY", "FAIKHAM TV", "JEWELRY CHANNEL", "KE TV", "MVTV", "MVTV 1 TV MIC", "MVTV 2 TV VARIETY", "MVTV BANGKOK", "MVTV STAR", "MY MVTV", "NATION CHANNEL", "NBT", "NBT EVENING NEWS", "SBT TV", "SUPER", "TAOKAE", "THAILAND OUTLOOK CHANNEL", "TOC TV", "TV 3", "TV MUSLIM"})
        Me.ListBoxTHAILAND.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxTHAILAND.Name = "ListBoxTHAILAND"
        Me.ListBoxTHAILAND.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxTHAILAND.TabIndex = 124
        Me.ListBoxTRINIDADANDTOBAGO.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxTRINIDADANDTOBAGO.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxTRINIDADANDTOBAGO.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxTRINIDADANDTOBAGO.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxTRINIDADANDTOBAGO.FormattingEnabled = True
        Me.ListBoxTRINIDADANDTOBAGO.ItemHeight = 16
        Me.ListBoxTRINIDADANDTOBAGO.Items.AddRange(New Object() {"THE ISLAMIC NETWORK"})
        Me.ListBoxTRINIDADANDTOBAGO.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxTRINIDADANDTOBAGO.Name = "ListBoxTRINIDADANDTOBAGO"
        Me.ListBoxTRINIDADANDTOBAGO.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxTRINIDADANDTOBAGO.TabIndex = 125
        Me.ListBoxTUNESIA.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxTUNESIA.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxTUNESIA.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxTUNESIA.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxTUNESIA.FormattingEnabled = True
        Me.ListBoxTUNESIA.ItemHeight = 16
        Me.ListBoxTUNESIA.Items.AddRange(New Object() {"NESSMA TV", "TV7"})
        Me.ListBoxTUNESIA.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxTUNESIA.Name = "ListBoxTUNESIA"
        Me.ListBoxTUNESIA.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxTUNESIA.TabIndex = 126
        Me.ListBoxUAE.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxUAE.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxUAE.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxUAE.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxUAE.FormattingEnabled = True
        Me.ListBoxUAE.ItemHeight = 16
        Me.ListBoxUAE.Items.AddRange(New Object() {"BBC ARABIC", "HUDA TV", "SHARJAH TV"})
        Me.ListBoxUAE.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxUAE.Name = "ListBoxUAE"
        Me.ListBoxUAE.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxUAE.TabIndex = 127
        Me.ListBoxUK.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxUK.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxUK.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxUK.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxUK.FormattingEnabled = True
        Me.ListBoxUK.ItemHeight = 16
        Me.ListBoxUK.Items.AddRange(New Object() {"BBC CHANNEL ISLANDS", "BBC LONDON", "BBC LOOK EAST", "BBC SOUTH EAST TODAY", "CREATE AND CRAFT", "IIPCTV", "ISLAM CHANNEL", "MTA", "MTA 3 AL ARABIYAH", "MTA MUSLIM TV", "REVELATION TV", "SKY NEWS", "WILDLIFE CHANNEL"})
        Me.ListBoxUK.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxUK.Name = "ListBoxUK"
        Me.ListBoxUK.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxUK.TabIndex = 128
        Me.ListBoxUKRAINE.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxUKRAINE.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxUKRAINE.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxUKRAINE.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxUKRAINE.FormattingEnabled = True
        Me.ListBoxUKRAINE.ItemHeight = 16
        Me.ListBoxUKRAINE.Items.AddRange(New Object() {"1 AUTO", "FBC", "GAMMA TV", "GLAS TV", "OTV MUSIC", "STAR TV", "STB", "UBC"})
        Me.ListBoxUKRAINE.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxUKRAINE.Name = "ListBoxUKRAINE"
        Me.ListBoxUKRAINE.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxUKRAINE.TabIndex = 129
        Me.ListBoxURUGUAY.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxURUGUAY.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxURUGUAY.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxURUGUAY.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxURUGUAY.FormattingEnabled = True
        Me.ListBoxURUGUAY.ItemHeight = 16
        Me.ListBoxURUGUAY.Items.AddRange(New Object() {"CANAL 24 CIUDAD"})
        Me.ListBoxURUGUAY.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxURUGUAY.Name = "ListBoxURUGUAY"
        Me.ListBoxURUGUAY.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxURUGUAY.TabIndex = 130
        Me.ListBoxUZBEKISTAN.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxUZBEKISTAN.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxUZBEKISTAN.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxUZBEKISTAN.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxUZBEKISTAN.FormattingEnabled = True
        Me.ListBoxUZBEKISTAN.ItemHeight = 16
        Me.ListBoxUZBEKISTAN.Items.AddRange(New Object() {"KANAL MANAVIYAT", "TV UZBEKISTAN", "TV YOSHLAR"})
        Me.ListBoxUZBEKISTAN.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxUZBEKISTAN.Name = "ListBoxUZBEKISTAN"
        Me.ListBoxUZBEKISTAN.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxUZBEKISTAN.TabIndex = 131
        Me.ListBoxVATICAN.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxVATICAN.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxVATICAN.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxVATICAN.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxVATICAN.FormattingEnabled = True
        Me.ListBoxVATICAN.ItemHeight = 16
        Me.ListBoxVATICAN.Items.AddRange(New Object() {"SAT 2000", "VATICAN TV"})
        Me.ListBoxVATICAN.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxVATICAN.Name = "ListBoxVATICAN"
        Me.ListBoxVATICAN.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxVATICAN.TabIndex = 132
        Me.ListBoxVENEZUELA.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxVENEZUELA.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxVENEZUELA.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxVENEZUELA.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxVENEZUELA.FormattingEnabled = True
        Me.ListBoxVENEZUELA.ItemHeight = 16
        Me.ListBoxVENEZUELA.Items.AddRange(New Object() {"GLOBOVISION", "OASIS TV", "PROMAR TV", "URBE TV", "VENEZOLANA DE TV", "VIVE TV", "WHITEZOOM"})
        Me.ListBoxVENEZUELA.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxVENEZUELA.Name = "ListBoxVENEZUELA"
        Me.ListBoxVENEZUELA.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxVENEZUELA.TabIndex = 133
        Me.ListBoxVIETNAM.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxVIETNAM.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxVIETNAM.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxVIETNAM.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxVIETNAM.FormattingEnabled = True
        Me.ListBoxVIETNAM.ItemHeight = 16
        Me.ListBoxVIETNAM.Items.AddRange(New Object() {"24 TV ONLINE", "HGTV", "HTV 1", "HTV 2", "INFO TV", "LONG AN TV", "VBS", "VCTV OMC"})
        Me.ListBoxVIETNAM.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxVIETNAM.Name = "ListBoxVIETNAM"
        Me.ListBoxVIETNAM.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxVIETNAM.TabIndex = 134
        Me.ListBoxYEMEN.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxYEMEN.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxYEMEN.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxYEMEN.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxYEMEN.FormattingEnabled = True
        Me.ListBoxYEMEN.ItemHeight = 16
        Me.ListBoxYEMEN.Items.AddRange(New Object() {"ADEN TV"})
        Me.ListBoxYEMEN.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxYEMEN.Name = "ListBoxYEMEN"
        Me.ListBoxYEMEN.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxYEMEN.TabIndex = 135
        Me.ListBoxSPAIN.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxSPAIN.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxSPAIN.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxSPAIN.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxSPAIN.FormattingEnabled = True
        Me.ListBoxSPAIN.ItemHeight = 16
        Me.ListBoxSPAIN.Items.AddRange(New Object() {"ANTENA 3 NOTICIAS 24", "ATEI", "BARCELONA TV", "CANAL 13 DIGITAL", "CANAL PARLAMENTO", "CERVANTES TV", "CNH", "CONGRESO", "EJIDO TV", "ESTRADA TV", "GANDIA TELEVISIO", "INFO CANAL TV", "INTERECONOMIA", "LOCALIA TV", "MIRAME TV", "MUNDO MAGICO TV", "OJOS SOLIDARIOS", "ONDA CADIZ", "ONDA JEREZ", "ONDAMEX", "PTV CORDOBA", "RIBERO TELEVISIO", "RTV CASTILLA LA MANCHA", "RTV INSULAR", "SAMARIA TV", "STV RIOJA", "TELEASTURIAS", "TELE BAHIA TB7", "TELEMAGIK", "TELETOLEDO", "TV ALMANSA", "TV AMISTAD", "TVCI", "TV FERROL", "UPV TV", "URJC", "VELEVISA", "VEO 7 MARCA", "VEO TV"})
        Me.ListBoxSPAIN.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxSPAIN.Name = "ListBoxSPAIN"
        Me.ListBoxSPAIN.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxSPAIN.TabIndex = 136
        Me.ListBoxTURKEY.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxTURKEY.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxTURKEY.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxTURKEY.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxTURKEY.FormattingEnabled = True
        Me.ListBoxTURKEY.ItemHeight = 16
        Me.ListBoxTURKEY.Items.AddRange(New Object() {"AHI TV", "AKILLI TV", "AKS TV", "ART TV", "BENGU TURK", "BEYAZ TV", "BIZ TV KANAL 35", "BODRUM KENT TV", "BRTV", "CANIK TV", "CAY TV", "CINE 5", "CIZGI TV", "CNBC-E", "DOST TV", "EDESSA TV", "EGE TV", "ERCIYES TV", "ERT", "ERTV MALATYA", "EXPO CHANNEL", "GELISIM TV", "GTV GUNEY DOGU TV", "GUNES TV MALATYA", "GUNEY TV", "HALK TV", "HILAL TV", "HIZMET TV", "IMTV", "KACKAR TV", "KANAL 15", "KANAL 19 CORUM", "KANAL 2000", "KANAL 52 ORDU", "KANAL 54", "KANAL 55", "KANAL 59", "KANAL 67 - KANAL Z", "KANAL 68", "KANAL A", "KANAL ALANYA", "KANAL AVRUPA", "KANAL B", "KANAL E TV", "KARESI TV", "KGRT KARAMAN", "KIRSEHIR TV", "KOROGLU TV BOLU", "M44 TV MALATYA", "MALATYA TV", "MEHTAP TV", "MERKUR TV", "MIHR TV", "MRT TV OSMANIYE", "NTV", "NTV SPOR", "ODTU TV", "OLAY TV", "ONCU RTV", "PIRAZIZ TV", "POWER TURK", "RUMELI TV", "SAMANYOLU HABER TV", "SBRT", "SHOW TURK", "SHOW TV", "SIPAS TV", "SKY TV", "TAVSANLI TV KUETAHYA", "TREN TV", "TRT 1", "TRT 2", "TRT 3", "TRT 4 COCUK", "TRT 5 ANADOLU CANLI", "TRT 6", "TRT ARABIC", "TRT AVAZ", "TRT HD", "TRT MUZIK", "TRT TURIZM BELGESEL", "TRT TURK", "TV 41", "TV 5", "TV KAYSERI", "VAN TV", "VTV", "VUSLAT TV", "WTC", "YENICE TV", "YOL TV", "YUMURCAK TV"})
        Me.ListBoxTURKEY.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxTURKEY.Name = "ListBoxTURKEY"
        Me.ListBoxTURKEY.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxTURKEY.TabIndex = 137
        Me.ListBoxUSA.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxUSA.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxUSA.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxUSA.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxUSA.FormattingEnabled = True
        Me.ListBoxUSA.ItemHeight = 16
        Me.ListBoxUSA.Items.AddRange(New Object() {"770 LIVE (NY)", "ACCESS SACRAMENTO 17 (CA)", "ACCESS SACRAMENTO 18 (CA)", "AL KARMA TV", "ALMAVISION", "AMERICAS STORE", "ATTV (FL)", "AT TV", "AVN (VA)", "BCAT TV CHANNEL 1 (NY)", "BCAT TV CHANNEL 2 (NY)", "BCAT TV CHANNEL 3 (NY)", "BRONXNET CHANNEL 68 (NY)", "BRONXNET CHANNEL 69 (NY)", "BRONXNET CHANNEL 70 (NY)", "BTV 98 (FL)", "CABLE CHANNEL 78 (FL)", "CAL POLY POMONA 1", "CAL POLY POMONA 2", "CAPE TV (FL)", "CARTOONS", "CATV 12 (ND)", "CBN ESPANOL", "CBN LIVE", "CCTV 20 (FL)", "CFM TV (FL)", "CHANNEL 12 (MN)", "CHANNEL 77 (FL)", "CHANNEL 99 (FL)", "CHURCH CHANNEL", "CITY CHANNEL 26 (GA)", "CITY OF CHARLOTTE (NC)", "CITY OF MARCO ISLAND (FL)", "CITY OF SAN DIEGO (CA)", "CITY TV 25 (FL)", "COMEDY CLASSICS", "CORAL GABLES TELEVISION (FL)", "CSTV CHANNEL 19 (TX)", "CSU TV (CO)", "CTNI", "CT-N", "CTTV (FL)", "CTVN", "CYC", "DAYSTAR", "DOMINICAN YORK TV (NY)", "DR GENE SCOTT", "DUNEDIN TV (FL)", "EAST WAKE TV 22 (NC)", "ETC (GA)", "FAIRFAX CHANNEL 16 (VA)", "FAMILY LIFE TV (PA)", "FUN CHANNEL AMERICA (GA)", "GBN TV (TN)", "GEB (OK)", "GMUTV (VA)", "GOVERNMENT CHANNEL 19 (FL)", "GRASSROOTS TV (CO)", "GREATER GRACE (MD)", "GTV3 (KY)", "GVTV NEWS (CA)", "HCGB (FL)", "HIS CHANNEL", "HISTORY MOVIES", "HOPE TV", "HOUSE OF REFUGE (TX)", "HOUSE OF REPRESENTATIVES (MI)", "HSN", "HTV HILLSBOROUGH COUNTY (FL)", "ICTN 1 (TX)", "ICTN 2 (TX)", "IGLESIA JEMIR", "JCTV", "KAMU (TX)", "KATU (OR)", "KBCI (ID)", "KCCG (KS)", "KCLV CHANNEL 2 (NV)", "KCTU (KS)", "KDFW DALLAS (TX)", "KGOV (CA)", "KLRN (CA)", "KNIFE AND GUN SHOW", "KOSA (TX)", "KPBN 11", "KPRC (TX)", "KPTV PORTLAND (OR)", "KRIV HOUSTON (TX)", "KTTV LOS ANGELES (CA)", "KVVU (NV)", "KWQC (IA)", "KXTV (CA)", "LA 36 (CA)", "LA CITY VIEW 35 (CA)", "LIBERTY CHANNEL", "LLBN", "MADEIRA BEACH (FL)", "MARTI NOTICIAS", "MAUI TV 1 (HI)", "MESA (AZ)", "NAPLES CHANNEL 12 (FL)", "NASA TV", "NASA TV - ISIS", "NASA TV EDUCATION", "NASA TV MEDIA", "NATIONAL GEOGRAPHIC", "NBC RECORDED", "OCTT CHANNEL 13 (WA)", "OCTT CHANNEL 16 (WA)", "OLD CARTOONS", "ORANGE TV (FL)", "PASADENA 56 (CA)", "PCMA TV 199 (FL)", "PCTV ACCESS (MA)", "PCTV CITYLINK (MA)", "PCTV ETV (MA)", "PGTV (FL)", "PITTSBURGH COMMUNITY TV (PA)", "POG TV CHANNEL 199 (FL)", "RCTV (GA)", "REELGOOD TV", "ROCKVILLE CHANNEL (MD)", "SCAN TV (WA)", "SCCTV (WA)", "SCI FI CHANNEL", "SFGTV CHANNEL 26 (CA)", "SFGTV CHANNEL 78 (CA)", "SGTV (FL)", "SHEPHERDS CHAPEL (AR)", "SPIRIT TELEVISION (OH)", "SUPERCHANNEL WACX (FL)", "SUPREME MASTER TV", "TBN (CA)", "TBN ENLACE", "TELEGRACIA", "TELE MIAMI (FL)", "TEMPE 11 (AZ)", "THE KNOT TV", "THRILLER CLASSICS", "TUBTUB", "TV 23 (GA)", "TV 48 (VA)", "TV GWINNETT (GA)", "TVU", "UATV", "UBN TV (MO)", "UNITY BROADCASTING (MS)", "UW2 TV", "UWTV", "VICKSBURG TV 23 (MS)", "VISION TV (FL)", "WBRC BIRMINGHAM (AL)", "WCLF (FL)", "WCTV 48 (VA)", "WDSU (LA)", "WESH (FL)", "WETN (IL)", "WFLD (IL)", "WFLD CHICAGO (IL)", "WFSB (CT)", "WHBR (FL)", "WHOHTV (NY)", "WHPR TV 33 (MI)", "WISC (WI)", "WJHJ TV", "WJXT JACKSONVILLE (FL)", "WKFK (MS)", "WMTW (ME)", "WRXY CHRISTIAN TV NETWORK (FL)", "WSAW (WI)", "WSPA (SC)", "WSPF TV35 (FL)", "WSTV", "WSTV (NC)", "WTAP (WV)", "WUWF TV (FL)", "WVVH (NY)", "WYLN 35 (PA)", "YOUNG TURKS"})
        Me.ListBoxUSA.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxUSA.Name = "ListBoxUSA"
        Me.ListBoxUSA.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxUSA.TabIndex = 138
        Me.RichTextBox2.BackColor = System.Drawing.Color.DarkOrange
        Me.RichTextBox2.Cursor = System.Windows.Forms.Cursors.Default
        Me.RichTextBox2.DetectUrls = False
        Me.RichTextBox2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RichTextBox2.ForeColor = System.Drawing.Color.White
        Me.RichTextBox2.Location = New System.Drawing.Point(645, 60)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.ReadOnly = True
        Me.RichTextBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RichTextBox2.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.RichTextBox2.Size = New System.Drawing.Size(249, 388)
        Me.RichTextBox2.TabIndex = 139
        Me.RichTextBox2.Text = resources.GetString("RichTextBox2.Text")
        Me.FAVORITES.BackColor = System.Drawing.Color.DarkOrange
        Me.FAVORITES.ContextMenuStrip = Me.ContextMenuFAVORITES
        Me.FAVORITES.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.FAVORITES.ForeColor = System.Drawing.Color.White
        Me.FAVORITES.FormattingEnabled = True
        Me.FAVORITES.Location = New System.Drawing.Point(645, 88)
        Me.FAVORITES.Name = "FAVORITES"
        Me.FAVORITES.Size = New System.Drawing.Size(249, 329)
        Me.FAVORITES.TabIndex = 142
        Me.ContextMenuFAVORITES.BackColor = System.Drawing.Color.Gainsboro
        Me.ContextMenuFAVORITES.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MOVESELECTEDUPToolStripMenuItem, Me.MOVESELECTEDDOWNToolStripMenuItem, Me.ToolStripSeparator4, Me.REMOVEFROMFAVORITESToolStripMenuItem, Me.ToolStripSeparator3, Me.SAVEFAVORITESToolStripMenuItem, Me.LOADFAVORITESToolStripMenuItem, Me.CLEARLISTToolStripMenuItem})
        Me.ContextMenuFAVORITES.Name = "ContextMenuFAVORITES"
        Me.ContextMenuFAVORITES.Size = New System.Drawing.Size(184, 148)
        Me.MOVESELECTEDUPToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.MOVESELECTEDUPToolStripMenuItem.Image = CType(resources.GetObject("MOVESELECTEDUPToolStripMenuItem.Image"), System.Drawing.Image)
        Me.MOVESELECTEDUPToolStripMenuItem.Name = "MOVESELECTEDUPToolStripMenuItem"
        Me.MOVESELECTEDUPToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.MOVESELECTEDUPToolStripMenuItem.Text = "Move selected up"
        Me.MOVESELECTEDUPToolStripMenuItem.ToolTipText = "Move selected channel up the list"
        Me.MOVESELECTEDDOWNToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.MOVESELECTEDDOWNToolStripMenuItem.Image = CType(resources.GetObject("MOVESELECTEDDOWNToolStripMenuItem.Image"), System.Drawing.Image)
        Me.MOVESELECTEDDOWNToolStripMenuItem.Name = "MOVESELECTEDDOWNToolStripMenuItem"
        Me.MOVESELECTEDDOWNToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.MOVESELECTEDDOWNToolStripMenuItem.Text = "Move selected down"
        Me.MOVESELECTEDDOWNToolStripMenuItem.ToolTipText = "Move selected channel down the list"
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(180, 6)
        Me.REMOVEFROMFAVORITESToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.REMOVEFROMFAVORITESToolStripMenuItem.Image = CType(resources.GetObject("REMOVEFROMFAVORITESToolStripMenuItem.Image"), System.Drawing.Image)
        Me.REMOVEFROMFAVORITESToolStripMenuItem.Name = "REMOVEFROMFAVORITESToolStripMenuItem"
        Me.REMOVEFROMFAVORITESToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.REMOVEFROMFAVORITESToolStripMenuItem.Text = "Remove selected"
        Me.REMOVEFROMFAVORITESToolStripMenuItem.ToolTipText = "Remove selected channel from Favorites"
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(180, 6)
        Me.SAVEFAVORITESToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.SAVEFAVORITESToolStripMenuItem.Image = CType(resources.GetObject("SAVEFAVORITESToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SAVEFAVORITESToolStripMenuItem.Name = "SAVEFAVORITESToolStripMenuItem"
        Me.SAVEFAVORITESToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                        Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SAVEFAVORITESToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.SAVEFAVORITESToolStripMenuItem.Text = "Save"
        Me.SAVEFAVORITESToolStripMenuItem.ToolTipText = "Save current list to a file (Ctrl+Shift+S)"
        Me.LOADFAVORITESToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.LOADFAVORITESToolStripMenuItem.Image = CType(resources.GetObject("LOADFAVORITESToolStripMenuItem.Image"), System.Drawing.Image)
        Me.LOADFAVORITESToolStripMenuItem.Name = "LOADFAVORITESToolStripMenuItem"
        Me.LOADFAVORITESToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                        Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.LOADFAVORITESToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.LOADFAVORITESToolStripMenuItem.Text = "Load"
        Me.LOADFAVORITESToolStripMenuItem.ToolTipText = "Load previously saved Favorites list (Ctrl+Shift+L)"
        Me.CLEARLISTToolStripMenuItem.ForeColor = System.Drawing.Color.DimGray
        Me.CLEARLISTToolStripMenuItem.Image = CType(resources.GetObject("CLEARLISTToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CLEARLISTToolStripMenuItem.Name = "CLEARLISTToolStripMenuItem"
        Me.CLEARLISTToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                        Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.CLEARLISTToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.CLEARLISTToolStripMenuItem.Text = "Clear"
        Me.CLEARLISTToolStripMenuItem.ToolTipText = "Clear all items from Favorites (Ctrl+Shift+C)"
        Me.Flash1.Enabled = True
        Me.Flash1.Location = New System.Drawing.Point(0, 60)
        Me.Flash1.Name = "Flash1"
        Me.Flash1.OcxState = CType(resources.GetObject("Flash1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.Flash1.Size = New System.Drawing.Size(644, 391)
        Me.Flash1.TabIndex = 150
        Me.ContextMenuFILM.BackColor = System.Drawing.Color.Gainsboro
        Me.ContextMenuFILM.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem137, Me.ToolStripSeparator12, Me.ToolStripMenuItem109, Me.ToolStripMenuItem110, Me.ToolStripMenuItem111, Me.ToolStripMenuItem112, Me.ToolStripMenuItem2, Me.ToolStripMenuItem78, Me.ToolStripMenuItem80, Me.ToolStripMenuItem81, Me.ToolStripSeparator10, Me.ToolStripMenuItem59, Me.ToolStripMenuItem79, Me.ALIENPLANETToolStripMenuItem, Me.NUCLEARFUSIONToolStripMenuItem, Me.ToolStripMenuItem39, Me.ToolStripMenuItem58, Me.DANGEROUSKNOWLEDGEToolStripMenuItem, Me.DELIVERUSFROMEVILToolStripMenuItem, Me.ToolStripMenuItem48, Me.HOMEToolStripMenuItem, Me.ToolStripMenuItem47, Me.ToolStripMenuItem61, Me.GENGHISKHANToolStripMenuItem, Me.GENCIDEWORSETHANWARToolStripMenuItem, Me.GENOCIDEANDTHESECONDREICHToolStripMenuItem, Me.GOLDENGATEBRIDGEToolStripMenuItem, Me.HEROINTHENEXTGENERATIONToolStripMenuItem, Me.HITLERSPRIVATEWORLDToolStripMenuItem, Me.ToolStripMenuItem41, Me.ToolStripMenuItem51, Me.ToolStripMenuItem52, Me.ToolStripMenuItem53, Me.ITALIANFASCISMToolStripMenuItem, Me.ToolStripMenuItem44, Me.ToolStripMenuItem35, Me.ToolStripMenuItem49, Me.ToolStripMenuItem70, Me.MOONFORSALEToolStripMenuItem, Me.ToolStripMenuItem60, Me.NAZIAMERICAASECRETHISTORYToolStripMenuItem, Me.OCTOPUSVOLCANOToolStripMenuItem, Me.ToolStripMenuItem43, Me.REVOLUTIONOSToolStripMenuItem, Me.ToolStripMenuItem42, Me.SECRETSPACEToolStripMenuItem, Me.STALINMANOFSTEELToolStripMenuItem, Me.STOLENKOSOVOToolStripMenuItem, Me.ToolStripMenuItem57, Me.SUPERMASSIVEBLACKHOLESToolStripMenuItem, Me.ToolStripMenuItem50, Me.THEBETRAYEDToolStripMenuItem, Me.ToolStripMenuItem37, Me.ToolStripMenuItem38, Me.THEDOOMSDAYCODEToolStripMenuItem, Me.THEENDOFANERATASHKENTToolStripMenuItem, Me.ToolStripMenuItem45, Me.THEOCCULTHISTORYOFTHETHIRDREICHToolStripMenuItem, Me.ToolStripMenuItem73, Me.ToolStripMenuItem74, Me.ToolStripMenuItem75, Me.ToolStripMenuItem76, Me.ToolStripMenuItem77, Me.ToolStripMenuItem40, Me.THEROSWELLINCIDENTToolStripMenuItem, Me.THEHISTORYOFHACKINGToolStripMenuItem, Me.THETRUESTORYOFBLACKHAWKDOWNToolStripMenuItem, Me.THEULTIMATEPREDATORSToolStripMenuItem, Me.ToolStripMenuItem36, Me.UFOTHEGREATESTSTORYEVERDENIEDToolStripMenuItem, Me.WALKINGWITHLIONSToolStripMenuItem, Me.WARRIORSOFTHEFRENCHFOREIGNLEGIONToolStripMenuItem, Me.WELCOMETONORTHKOREAToolStripMenuItem, Me.WHENTHEMOORSRULEDINEUROPEToolStripMenuItem, Me.WHYWEFIGHTToolStripMenuItem2})
    End Sub
End Class
