Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTA: El Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        'FILM
        '
        Me.FILM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FILM.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.FILM.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.FILM.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DeepSkyBlue
        Me.FILM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FILM.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.FILM.ForeColor = System.Drawing.Color.White
        Me.FILM.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.FILM.Location = New System.Drawing.Point(399, 22)
        Me.FILM.Name = "FILM"
        Me.FILM.Size = New System.Drawing.Size(76, 38)
        Me.FILM.TabIndex = 151
        Me.FILM.Text = "VIDEO"
        Me.ToolTip1.SetToolTip(Me.FILM, "Watch various movies")
        Me.FILM.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.DarkOrange
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.OrangeRed
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Eras Bold ITC", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.Location = New System.Drawing.Point(549, 22)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(36, 38)
        Me.Button2.TabIndex = 15
        Me.ToolTip1.SetToolTip(Me.Button2, "View help (F1)")
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.DodgerBlue
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DeepSkyBlue
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Eras Bold ITC", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.Location = New System.Drawing.Point(584, 22)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(36, 38)
        Me.Button1.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.Button1, "About EVVANO PLAYER")
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.DodgerBlue
        Me.Button17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button17.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button17.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.Button17.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DeepSkyBlue
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button17.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button17.ForeColor = System.Drawing.Color.White
        Me.Button17.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button17.Location = New System.Drawing.Point(474, 22)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(76, 38)
        Me.Button17.TabIndex = 153
        Me.Button17.Text = "GAMES"
        Me.ToolTip1.SetToolTip(Me.Button17, "Play flash games")
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.DimGray
        Me.Button16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button16.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button16.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button16.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gray
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button16.ForeColor = System.Drawing.Color.White
        Me.Button16.Image = CType(resources.GetObject("Button16.Image"), System.Drawing.Image)
        Me.Button16.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button16.Location = New System.Drawing.Point(-1, 480)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(108, 31)
        Me.Button16.TabIndex = 155
        Me.Button16.Text = "EVVANO TV"
        Me.Button16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Button16, "Watch EVVANO TV channel (Ctrl+Y)")
        Me.Button16.UseVisualStyleBackColor = False
        '
        'ListBoxGREECE
        '
        Me.ListBoxGREECE.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxGREECE.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxGREECE.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxGREECE.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxGREECE.FormattingEnabled = True
        Me.ListBoxGREECE.ItemHeight = 16
        Me.ListBoxGREECE.Items.AddRange(New Object() {"4E TV", "ACHAIA NEWS", "ACHELOOS TV", "ALPHA TV", "ALTER", "ANT 1", "BIBLE LIVE", "BLUE SKY TV", "CRETE TV", "DELTA TV", "ELLADA TV", "GREEK MUSIC", "HELLENIC TV", "HELLENIC TV 2", "HOLIDAYS IN GREECE", "KONTILIES TV", "LAMPSI TV", "LYXNOS", "MAD TV", "MEGA TV", "MESOGEIOS TV", "NEESGNORIMIES", "NIKAIA CHURCH", "OMEGA TV", "PASS TV", "PATRAS CHURCH", "RAGE TV", "SPORT TV", "STAR DRAMAS", "THRAKI NET", "TV 100", "TV TILEFOS", "VOICE OF GOD", "WEST CHANNEL", "WORD OF GOD ENGLISH", "WORD OF GOD GREEK", "WORD OF GOD ITALIAN"})
        Me.ListBoxGREECE.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxGREECE.Name = "ListBoxGREECE"
        Me.ListBoxGREECE.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxGREECE.TabIndex = 70
        '
        'ListBoxGUATEMALA
        '
        Me.ListBoxGUATEMALA.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxGUATEMALA.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxGUATEMALA.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxGUATEMALA.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxGUATEMALA.FormattingEnabled = True
        Me.ListBoxGUATEMALA.ItemHeight = 16
        Me.ListBoxGUATEMALA.Items.AddRange(New Object() {"CANAL 27"})
        Me.ListBoxGUATEMALA.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxGUATEMALA.Name = "ListBoxGUATEMALA"
        Me.ListBoxGUATEMALA.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxGUATEMALA.TabIndex = 71
        '
        'ListBoxHAITI
        '
        Me.ListBoxHAITI.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxHAITI.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxHAITI.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxHAITI.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxHAITI.FormattingEnabled = True
        Me.ListBoxHAITI.ItemHeight = 16
        Me.ListBoxHAITI.Items.AddRange(New Object() {"BAMBOCH TV", "LEVANJIL TV 2", "RTH 2000", "TELE PANOU", "TNH"})
        Me.ListBoxHAITI.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxHAITI.Name = "ListBoxHAITI"
        Me.ListBoxHAITI.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxHAITI.TabIndex = 72
        '
        'ListBoxHONDURAS
        '
        Me.ListBoxHONDURAS.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxHONDURAS.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxHONDURAS.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxHONDURAS.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxHONDURAS.FormattingEnabled = True
        Me.ListBoxHONDURAS.ItemHeight = 16
        Me.ListBoxHONDURAS.Items.AddRange(New Object() {"ABRIENDO BRECHA", "CANAL 27", "CANAL 6", "IGLESIA DE CRISTO EBENEZER", "JBN TV", "SULATELEVISION", "TELECEIBA CANAL 7", "TELE PROGRESO", "TELERED 21", "TVC"})
        Me.ListBoxHONDURAS.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxHONDURAS.Name = "ListBoxHONDURAS"
        Me.ListBoxHONDURAS.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxHONDURAS.TabIndex = 73
        '
        'ListBoxHUNGARY
        '
        Me.ListBoxHUNGARY.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxHUNGARY.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxHUNGARY.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxHUNGARY.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxHUNGARY.FormattingEnabled = True
        Me.ListBoxHUNGARY.ItemHeight = 16
        Me.ListBoxHUNGARY.Items.AddRange(New Object() {"BPTV", "CITY TV", "CIVIL TV", "DANCE TV", "DIGI TV", "DUNA 2 AUTONOMIA", "DUNA TV", "FEHERVAR TV", "GYTV", "HIR TV", "INFO 24", "INFO PLUSZ TV", "M1", "M2", "MAKO TV", "MELITTA TV", "NY TV", "REVITA TV", "SIO TV", "SOPRON TV", "SUPERNET FEHER", "SUPERNET PIROS", "SUPERNET ZOLD", "SUPRA TV", "SZTV", "T1 TV", "VAROSI TV", "ZTV", "ZUGLO TV"})
        Me.ListBoxHUNGARY.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxHUNGARY.Name = "ListBoxHUNGARY"
        Me.ListBoxHUNGARY.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxHUNGARY.TabIndex = 74
        '
        'ListBoxICELAND
        '
        Me.ListBoxICELAND.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxICELAND.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxICELAND.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxICELAND.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxICELAND.FormattingEnabled = True
        Me.ListBoxICELAND.ItemHeight = 16
        Me.ListBoxICELAND.Items.AddRange(New Object() {"ALTHINGI", "GOSPEL CHANNEL"})
        Me.ListBoxICELAND.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxICELAND.Name = "ListBoxICELAND"
        Me.ListBoxICELAND.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxICELAND.TabIndex = 75
        '
        'ListBoxINDIA
        '
        Me.ListBoxINDIA.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxINDIA.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxINDIA.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxINDIA.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxINDIA.FormattingEnabled = True
        Me.ListBoxINDIA.ItemHeight = 16
        Me.ListBoxINDIA.Items.AddRange(New Object() {"ANGEL TV", "IBN LOKMAT", "INDIA TV NEWS", "LIVE INDIA", "RAINBOW TV", "SATHIYAVEDHAM TV", "SIFY MAX", "SONY TV", "STAR ANANDA", "STAR MAJHA", "STAR NEWS", "TV INDIA LIVE", "VENUS TV", "ZOOM TV"})
        Me.ListBoxINDIA.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxINDIA.Name = "ListBoxINDIA"
        Me.ListBoxINDIA.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxINDIA.TabIndex = 76
        '
        'ListBoxINDONESIA
        '
        Me.ListBoxINDONESIA.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxINDONESIA.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxINDONESIA.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxINDONESIA.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxINDONESIA.FormattingEnabled = True
        Me.ListBoxINDONESIA.ItemHeight = 16
        Me.ListBoxINDONESIA.Items.AddRange(New Object() {"BALI TV", "TRI TV"})
        Me.ListBoxINDONESIA.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxINDONESIA.Name = "ListBoxINDONESIA"
        Me.ListBoxINDONESIA.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxINDONESIA.TabIndex = 77
        '
        'ListBoxIRAN
        '
        Me.ListBoxIRAN.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxIRAN.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxIRAN.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxIRAN.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxIRAN.FormattingEnabled = True
        Me.ListBoxIRAN.ItemHeight = 16
        Me.ListBoxIRAN.Items.AddRange(New Object() {"AHL E BAIT", "ALALAM", "ALHEKMAH TV", "AL KAWHTAR", "AMOUZESH", "ANDISHEH SATELLITE TV", "ARDEBIL TV", "BBC PERSIAN", "CHANNEL 1", "E2 CHANNEL", "IRAN NTV - SIMAY AZADI", "IRAN TV", "IRIB TV 1", "IRIB TV 2", "IRIB TV 3", "IRIB TV 4", "IRIB TV 5", "IRINN", "IRTV", "JAMEJAM 1", "JAMEJAM 2", "JAMEJAM 3", "LABBAIK", "MARKAZI TV", "MOHABAT TV", "NEWS TV", "PRESS TV ENGLISH", "QURAN TV", "SAHAR TV 1", "SALAAM TV", "SOS IRAN", "TBN NEJAT", "THE HEALING CHANNEL", "VOA PERSIA"})
        Me.ListBoxIRAN.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxIRAN.Name = "ListBoxIRAN"
        Me.ListBoxIRAN.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxIRAN.TabIndex = 78
        '
        'ListBoxIRAQ
        '
        Me.ListBoxIRAQ.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxIRAQ.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxIRAQ.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxIRAQ.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxIRAQ.FormattingEnabled = True
        Me.ListBoxIRAQ.ItemHeight = 16
        Me.ListBoxIRAQ.Items.AddRange(New Object() {"AHLULBAYT SATELLITE", "ALFORAT TV", "AL IRAQIYA SPORTS", "AL MASAR", "AL RASHEED", "ASO SAT", "BAGDAD CHANNEL", "BALADI TV", "HURRAI TV", "IRAQI MEDIA NET", "KBSV", "SPEDA TV", "TURKMENELI TV", "TV ALSAM", "ZAGROS TV"})
        Me.ListBoxIRAQ.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxIRAQ.Name = "ListBoxIRAQ"
        Me.ListBoxIRAQ.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxIRAQ.TabIndex = 79
        '
        'ListBoxIRELAND
        '
        Me.ListBoxIRELAND.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxIRELAND.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxIRELAND.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxIRELAND.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxIRELAND.FormattingEnabled = True
        Me.ListBoxIRELAND.ItemHeight = 16
        Me.ListBoxIRELAND.Items.AddRange(New Object() {"DAIL EIREANN", "SEANAD"})
        Me.ListBoxIRELAND.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxIRELAND.Name = "ListBoxIRELAND"
        Me.ListBoxIRELAND.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxIRELAND.TabIndex = 80
        '
        'ListBoxISRAEL
        '
        Me.ListBoxISRAEL.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxISRAEL.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxISRAEL.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxISRAEL.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxISRAEL.FormattingEnabled = True
        Me.ListBoxISRAEL.ItemHeight = 16
        Me.ListBoxISRAEL.Items.AddRange(New Object() {"CHANNEL 10 NEWS", "HASULAM TV", "HIDABROOT", "IBA CHANNEL 2", "IBA CHANNEL 3", "IFBN", "KABBALAH TV ENGLISH", "KABBALAH TV HEBREW", "KABBALAH TV RUSSIAN", "KABBALAH TV SPANISH", "KNESSET TV", "MACHONMEIR"})
        Me.ListBoxISRAEL.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxISRAEL.Name = "ListBoxISRAEL"
        Me.ListBoxISRAEL.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxISRAEL.TabIndex = 81
        '
        'ListBoxITALY
        '
        Me.ListBoxITALY.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxITALY.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxITALY.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxITALY.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxITALY.FormattingEnabled = True
        Me.ListBoxITALY.ItemHeight = 16
        Me.ListBoxITALY.Items.AddRange(New Object() {"AGR TV", "ALTA ITALIA TV", "ANTENNA 5", "ARCOIRIS TV", "AREZZO TV", "CANALE 10", "CANALE 2", "CANALE 66", "CARPE DIEM SAT", "CINQUESTELLE TV", "E TV", "IBIZA ON TV", "IMPRESA LIVE", "LA 8 VENETO", "LA 9", "LA NUOVA TV", "LA TUA TELEVISIONE", "MEDIASHOPPING", "METEO CHANNEL EUROPE", "METEO CHANNEL ITALIA", "MOTORI TV", "PN BOX TV", "PRIMANTENNA", "PRIMOCANALE", "PRIMOCANALE SPORT", "RADIO NAPOLI EMME", "RAI NEWS 24", "RAI SPORT", "REI TV", "RETESOLE PERUGIA", "RETESOLE ROMA", "RMK TV", "RTL 102.5", "RTV 38", "SKY 3 CHANNEL 1", "SKY 3 CHANNEL 2", "SKY 906", "SPORT ITALIA", "STUDIO 100 TV", "TELE 1", "TELE D1", "TELE LIGURIA SUD", "TELEMOLISE", "TELEMOLISE DUE", "TELENORD", "TELE PAVIA", "TELE RADIO ERRE", "TELE RAMA NEWS", "TELEREGGIO CALABRIA", "TELESIRIO", "TELESUD", "TELETRURIA", "TLT MOLISE", "TN SPORT", "TRS TV", "TV OGGI", "TV PADRE PIO", "TV PARMA", "TVR TELEITALIA", "TV SIENA", "TV UNO", "VIDEO TOLENTINO", "YES ITALIA"})
        Me.ListBoxITALY.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxITALY.Name = "ListBoxITALY"
        Me.ListBoxITALY.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxITALY.TabIndex = 82
        '
        'ListBoxJAPAN
        '
        Me.ListBoxJAPAN.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxJAPAN.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxJAPAN.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxJAPAN.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxJAPAN.FormattingEnabled = True
        Me.ListBoxJAPAN.ItemHeight = 16
        Me.ListBoxJAPAN.Items.AddRange(New Object() {"FNN", "JAL TV", "NC KYO", "NHK WORLD", "ODOROKU TV", "QVC", "SEEBIT TV", "SHOP CHANNEL", "TBS NEWS 1800", "TV ASAHI ANN NEWS"})
        Me.ListBoxJAPAN.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxJAPAN.Name = "ListBoxJAPAN"
        Me.ListBoxJAPAN.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxJAPAN.TabIndex = 83
        '
        'ListBoxJORDAN
        '
        Me.ListBoxJORDAN.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxJORDAN.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxJORDAN.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxJORDAN.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxJORDAN.FormattingEnabled = True
        Me.ListBoxJORDAN.ItemHeight = 16
        Me.ListBoxJORDAN.Items.AddRange(New Object() {"JORDAN TV"})
        Me.ListBoxJORDAN.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxJORDAN.Name = "ListBoxJORDAN"
        Me.ListBoxJORDAN.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxJORDAN.TabIndex = 84
        '
        'ListBoxKAZAKHSTAN
        '
        Me.ListBoxKAZAKHSTAN.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxKAZAKHSTAN.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxKAZAKHSTAN.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxKAZAKHSTAN.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxKAZAKHSTAN.FormattingEnabled = True
        Me.ListBoxKAZAKHSTAN.ItemHeight = 16
        Me.ListBoxKAZAKHSTAN.Items.AddRange(New Object() {"CNL EUROPA", "CNL SIBERIA", "K PLUS"})
        Me.ListBoxKAZAKHSTAN.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxKAZAKHSTAN.Name = "ListBoxKAZAKHSTAN"
        Me.ListBoxKAZAKHSTAN.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxKAZAKHSTAN.TabIndex = 85
        '
        'ListBoxKOREA
        '
        Me.ListBoxKOREA.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxKOREA.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxKOREA.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxKOREA.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxKOREA.FormattingEnabled = True
        Me.ListBoxKOREA.ItemHeight = 16
        Me.ListBoxKOREA.Items.AddRange(New Object() {"ANDONG MBC", "ARIRANG", "C3TV", "CBS", "CGNTV", "CJB", "CTS", "DAEGU MBC", "GN MBC", "GTB SBS", "HMALL SHOP TV", "JEJU MBC", "JINJU MBC", "KCTV", "KCTV CHANNEL 5", "MASAN MBC", "MBN", "MOKPO MBC", "PBC", "SBS KBC", "SBS UBC 1", "SBS UBC 2", "TAEJON MBC TV", "TBC", "ULSAN MBC", "WONJU MBC", "YONHAP NEWS TV", "YS MBC"})
        Me.ListBoxKOREA.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxKOREA.Name = "ListBoxKOREA"
        Me.ListBoxKOREA.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxKOREA.TabIndex = 86
        '
        'ListBoxKUWAIT
        '
        Me.ListBoxKUWAIT.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxKUWAIT.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxKUWAIT.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxKUWAIT.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxKUWAIT.FormattingEnabled = True
        Me.ListBoxKUWAIT.ItemHeight = 16
        Me.ListBoxKUWAIT.Items.AddRange(New Object() {"AL RAI", "AL WATAN", "AL WATAN PLUS", "KTV 1", "KTV 2", "KTV 3"})
        Me.ListBoxKUWAIT.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxKUWAIT.Name = "ListBoxKUWAIT"
        Me.ListBoxKUWAIT.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxKUWAIT.TabIndex = 87
        '
        'ListBoxKYRGYZSTAN
        '
        Me.ListBoxKYRGYZSTAN.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxKYRGYZSTAN.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxKYRGYZSTAN.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxKYRGYZSTAN.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxKYRGYZSTAN.FormattingEnabled = True
        Me.ListBoxKYRGYZSTAN.ItemHeight = 16
        Me.ListBoxKYRGYZSTAN.Items.AddRange(New Object() {"STAN TV"})
        Me.ListBoxKYRGYZSTAN.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxKYRGYZSTAN.Name = "ListBoxKYRGYZSTAN"
        Me.ListBoxKYRGYZSTAN.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxKYRGYZSTAN.TabIndex = 88
        '
        'ListBoxLATVIA
        '
        Me.ListBoxLATVIA.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxLATVIA.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxLATVIA.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxLATVIA.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxLATVIA.FormattingEnabled = True
        Me.ListBoxLATVIA.ItemHeight = 16
        Me.ListBoxLATVIA.Items.AddRange(New Object() {"1 MUSIC", "EUROS TV", "TV 24"})
        Me.ListBoxLATVIA.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxLATVIA.Name = "ListBoxLATVIA"
        Me.ListBoxLATVIA.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxLATVIA.TabIndex = 89
        '
        'ListBoxLEBANON
        '
        Me.ListBoxLEBANON.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxLEBANON.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxLEBANON.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxLEBANON.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxLEBANON.FormattingEnabled = True
        Me.ListBoxLEBANON.ItemHeight = 16
        Me.ListBoxLEBANON.Items.AddRange(New Object() {"AL MANAR", "AL QUDS AL ARABI", "FUTURE TV"})
        Me.ListBoxLEBANON.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxLEBANON.Name = "ListBoxLEBANON"
        Me.ListBoxLEBANON.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxLEBANON.TabIndex = 90
        '
        'ListBoxLIBYA
        '
        Me.ListBoxLIBYA.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxLIBYA.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxLIBYA.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxLIBYA.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxLIBYA.FormattingEnabled = True
        Me.ListBoxLIBYA.ItemHeight = 16
        Me.ListBoxLIBYA.Items.AddRange(New Object() {"AL MADINA"})
        Me.ListBoxLIBYA.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxLIBYA.Name = "ListBoxLIBYA"
        Me.ListBoxLIBYA.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxLIBYA.TabIndex = 91
        '
        'ListBoxLITHUANIA
        '
        Me.ListBoxLITHUANIA.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxLITHUANIA.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxLITHUANIA.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxLITHUANIA.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxLITHUANIA.FormattingEnabled = True
        Me.ListBoxLITHUANIA.ItemHeight = 16
        Me.ListBoxLITHUANIA.Items.AddRange(New Object() {"STV"})
        Me.ListBoxLITHUANIA.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxLITHUANIA.Name = "ListBoxLITHUANIA"
        Me.ListBoxLITHUANIA.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxLITHUANIA.TabIndex = 92
        '
        'ListBoxMALAYSIA
        '
        Me.ListBoxMALAYSIA.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxMALAYSIA.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxMALAYSIA.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxMALAYSIA.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxMALAYSIA.FormattingEnabled = True
        Me.ListBoxMALAYSIA.ItemHeight = 16
        Me.ListBoxMALAYSIA.Items.AddRange(New Object() {"RTM 1", "RTM 2", "TV 3"})
        Me.ListBoxMALAYSIA.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxMALAYSIA.Name = "ListBoxMALAYSIA"
        Me.ListBoxMALAYSIA.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxMALAYSIA.TabIndex = 93
        '
        'ListBoxMALTA
        '
        Me.ListBoxMALTA.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxMALTA.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxMALTA.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxMALTA.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxMALTA.FormattingEnabled = True
        Me.ListBoxMALTA.ItemHeight = 16
        Me.ListBoxMALTA.Items.AddRange(New Object() {"E22 TV", "NET TV", "SMASH TV", "SUPER 1", "TVM"})
        Me.ListBoxMALTA.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxMALTA.Name = "ListBoxMALTA"
        Me.ListBoxMALTA.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxMALTA.TabIndex = 94
        '
        'ListBoxMAURITANIA
        '
        Me.ListBoxMAURITANIA.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxMAURITANIA.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxMAURITANIA.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxMAURITANIA.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxMAURITANIA.FormattingEnabled = True
        Me.ListBoxMAURITANIA.ItemHeight = 16
        Me.ListBoxMAURITANIA.Items.AddRange(New Object() {"TVM"})
        Me.ListBoxMAURITANIA.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxMAURITANIA.Name = "ListBoxMAURITANIA"
        Me.ListBoxMAURITANIA.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxMAURITANIA.TabIndex = 95
        '
        'ListBoxMEXICO
        '
        Me.ListBoxMEXICO.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxMEXICO.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxMEXICO.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxMEXICO.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxMEXICO.FormattingEnabled = True
        Me.ListBoxMEXICO.ItemHeight = 16
        Me.ListBoxMEXICO.Items.AddRange(New Object() {"54 TV", "AGUASCALIENTES TV", "ASTRO TV", "CANAL 13 TRECE TV", "CANAL 44", "CANAL 53 - UANL TV", "HOPE CHANNEL ESPANOL", "INTER TV", "MEXICO TRAVEL CHANNEL", "PDV TV", "RTV", "SINTESIS TV", "TV EDUCATIVA", "VISION TV"})
        Me.ListBoxMEXICO.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxMEXICO.Name = "ListBoxMEXICO"
        Me.ListBoxMEXICO.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxMEXICO.TabIndex = 96
        '
        'ListBoxMOLDOVA
        '
        Me.ListBoxMOLDOVA.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxMOLDOVA.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxMOLDOVA.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxMOLDOVA.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxMOLDOVA.FormattingEnabled = True
        Me.ListBoxMOLDOVA.ItemHeight = 16
        Me.ListBoxMOLDOVA.Items.AddRange(New Object() {"BUSUIOC TV"})
        Me.ListBoxMOLDOVA.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxMOLDOVA.Name = "ListBoxMOLDOVA"
        Me.ListBoxMOLDOVA.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxMOLDOVA.TabIndex = 97
        '
        'ListBoxNEPAL
        '
        Me.ListBoxNEPAL.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxNEPAL.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxNEPAL.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxNEPAL.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxNEPAL.FormattingEnabled = True
        Me.ListBoxNEPAL.ItemHeight = 16
        Me.ListBoxNEPAL.Items.AddRange(New Object() {"SAGARMATHA TV"})
        Me.ListBoxNEPAL.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxNEPAL.Name = "ListBoxNEPAL"
        Me.ListBoxNEPAL.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxNEPAL.TabIndex = 98
        '
        'ListBoxNETHERLANDS
        '
        Me.ListBoxNETHERLANDS.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxNETHERLANDS.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxNETHERLANDS.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxNETHERLANDS.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxNETHERLANDS.FormattingEnabled = True
        Me.ListBoxNETHERLANDS.ItemHeight = 16
        Me.ListBoxNETHERLANDS.Items.AddRange(New Object() {"1 TV", "2E KAMER", "ARENA TV", "GPTV", "LOOK TV", "MIX 105", "NICKELODEON JR", "NIJMEGEN 1", "OMROEP EDE", "OMROEP FRYSLAN", "OMROEP ZEELAND", "OOG TV", "ORTS OOSTERHOUT", "PARTYPATROL", "PI6A TV", "REGIO TV UTRECHT", "RTV CHANNEL", "RTV DORDRECHT", "RTV DRENTHE", "RTV KATWIJK", "RTV NOORD", "RTV NUNSPEET", "RTV OOST", "RTV RIJNMOND", "SALTO A1", "SALTO A2", "STADS TV UTRECHT", "TV HEUSDEN", "TV LIMBURG L1", "TVN", "TV WEST", "ZEILSTEEN TV"})
        Me.ListBoxNETHERLANDS.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxNETHERLANDS.Name = "ListBoxNETHERLANDS"
        Me.ListBoxNETHERLANDS.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxNETHERLANDS.TabIndex = 99
        '
        'ListBoxNETHERLANDSANTILLES
        '
        Me.ListBoxNETHERLANDSANTILLES.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxNETHERLANDSANTILLES.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxNETHERLANDSANTILLES.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxNETHERLANDSANTILLES.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxNETHERLANDSANTILLES.FormattingEnabled = True
        Me.ListBoxNETHERLANDSANTILLES.ItemHeight = 16
        Me.ListBoxNETHERLANDSANTILLES.Items.AddRange(New Object() {"TELE CURACAO"})
        Me.ListBoxNETHERLANDSANTILLES.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxNETHERLANDSANTILLES.Name = "ListBoxNETHERLANDSANTILLES"
        Me.ListBoxNETHERLANDSANTILLES.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxNETHERLANDSANTILLES.TabIndex = 100
        '
        'ListBoxNEWZEALAND
        '
        Me.ListBoxNEWZEALAND.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxNEWZEALAND.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxNEWZEALAND.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxNEWZEALAND.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxNEWZEALAND.FormattingEnabled = True
        Me.ListBoxNEWZEALAND.ItemHeight = 16
        Me.ListBoxNEWZEALAND.Items.AddRange(New Object() {"PARLIAMENT TV", "SHINE TV"})
        Me.ListBoxNEWZEALAND.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxNEWZEALAND.Name = "ListBoxNEWZEALAND"
        Me.ListBoxNEWZEALAND.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxNEWZEALAND.TabIndex = 101
        '
        'ListBoxNICARAGUA
        '
        Me.ListBoxNICARAGUA.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxNICARAGUA.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxNICARAGUA.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxNICARAGUA.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxNICARAGUA.FormattingEnabled = True
        Me.ListBoxNICARAGUA.ItemHeight = 16
        Me.ListBoxNICARAGUA.Items.AddRange(New Object() {"CANAL 2"})
        Me.ListBoxNICARAGUA.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxNICARAGUA.Name = "ListBoxNICARAGUA"
        Me.ListBoxNICARAGUA.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxNICARAGUA.TabIndex = 102
        '
        'ListBoxNIGERIA
        '
        Me.ListBoxNIGERIA.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxNIGERIA.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxNIGERIA.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxNIGERIA.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxNIGERIA.FormattingEnabled = True
        Me.ListBoxNIGERIA.ItemHeight = 16
        Me.ListBoxNIGERIA.Items.AddRange(New Object() {"DCLM CHANNEL", "EMMANUEL TV", "LOVEWORLD"})
        Me.ListBoxNIGERIA.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxNIGERIA.Name = "ListBoxNIGERIA"
        Me.ListBoxNIGERIA.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxNIGERIA.TabIndex = 103
        '
        'ListBoxNORWAY
        '
        Me.ListBoxNORWAY.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxNORWAY.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxNORWAY.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxNORWAY.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxNORWAY.FormattingEnabled = True
        Me.ListBoxNORWAY.ItemHeight = 16
        Me.ListBoxNORWAY.Items.AddRange(New Object() {"NRK ROGALAND"})
        Me.ListBoxNORWAY.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxNORWAY.Name = "ListBoxNORWAY"
        Me.ListBoxNORWAY.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxNORWAY.TabIndex = 104
        '
        'ListBoxOMAN
        '
        Me.ListBoxOMAN.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxOMAN.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxOMAN.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxOMAN.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxOMAN.FormattingEnabled = True
        Me.ListBoxOMAN.ItemHeight = 16
        Me.ListBoxOMAN.Items.AddRange(New Object() {"TV OMAN"})
        Me.ListBoxOMAN.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxOMAN.Name = "ListBoxOMAN"
        Me.ListBoxOMAN.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxOMAN.TabIndex = 105
        '
        'ListBoxPAKISTAN
        '
        Me.ListBoxPAKISTAN.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxPAKISTAN.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxPAKISTAN.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxPAKISTAN.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxPAKISTAN.FormattingEnabled = True
        Me.ListBoxPAKISTAN.ItemHeight = 16
        Me.ListBoxPAKISTAN.Items.AddRange(New Object() {"CHANNEL 5", "DAWATE ISLAMI", "HADI TV", "HAQ TV", "N VIBE TV", "ROHI TV", "ROYAL NEWS CHANNEL"})
        Me.ListBoxPAKISTAN.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxPAKISTAN.Name = "ListBoxPAKISTAN"
        Me.ListBoxPAKISTAN.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxPAKISTAN.TabIndex = 106
        '
        'ListBoxPERU
        '
        Me.ListBoxPERU.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxPERU.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxPERU.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxPERU.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxPERU.FormattingEnabled = True
        Me.ListBoxPERU.ItemHeight = 16
        Me.ListBoxPERU.Items.AddRange(New Object() {"BETHEL", "CONGRESO", "FREQUENCIA LATINA", "JN19 TV", "PACIFICO TV", "RBC TELEVISION", "TEVESUR CANAL 9"})
        Me.ListBoxPERU.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxPERU.Name = "ListBoxPERU"
        Me.ListBoxPERU.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxPERU.TabIndex = 107
        '
        'ListBoxPHILIPPINES
        '
        Me.ListBoxPHILIPPINES.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxPHILIPPINES.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxPHILIPPINES.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxPHILIPPINES.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxPHILIPPINES.FormattingEnabled = True
        Me.ListBoxPHILIPPINES.ItemHeight = 16
        Me.ListBoxPHILIPPINES.Items.AddRange(New Object() {"ABS CBN NEWS", "DZRH", "NET 25"})
        Me.ListBoxPHILIPPINES.Location = New System.Drawing.Point(645, 60)
        Me.ListBoxPHILIPPINES.Name = "ListBoxPHILIPPINES"
        Me.ListBoxPHILIPPINES.Size = New System.Drawing.Size(249, 388)
        Me.ListBoxPHILIPPINES.TabIndex = 108
        '
        'ListBoxPOLAND
        '
        Me.ListBoxPOLAND.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBoxPOLAND.ContextMenuStrip = Me.addtofavorites
        Me.ListBoxPOLAND.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBoxPOLAND.ForeColor = System.Drawing.Color.DimGray
        Me.ListBoxPOLAND.FormattingEnabled = True
        Me.ListBoxPOLAND.ItemHeight = 16

    End Sub

End Class
