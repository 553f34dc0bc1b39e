Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Vom Windows Form Designer generierter Code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart22()
        'lblProdAP6
        '
        Me.lblProdAP6.Name = "lblProdAP6"
        Me.lblProdAP6.Size = New System.Drawing.Size(104, 16)
        Me.lblProdAP6.TabIndex = 34
        Me.lblProdAP6.Text = "0"
        Me.lblProdAP6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblProdDA5
        '
        Me.lblProdDA5.BackColor = System.Drawing.Color.White
        Me.lblProdDA5.Location = New System.Drawing.Point(288, 144)
        Me.lblProdDA5.Name = "lblProdDA5"
        Me.lblProdDA5.Size = New System.Drawing.Size(64, 16)
        Me.lblProdDA5.TabIndex = 33
        Me.lblProdDA5.Text = "0"
        Me.lblProdDA5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblProdKA5
        '
        Me.lblProdKA5.BackColor = System.Drawing.Color.White
        Me.lblProdKA5.Location = New System.Drawing.Point(216, 144)
        Me.lblProdKA5.Name = "lblProdKA5"
        Me.lblProdKA5.Size = New System.Drawing.Size(64, 16)
        Me.lblProdKA5.TabIndex = 32
        Me.lblProdKA5.Text = "0"
        Me.lblProdKA5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblProdMA5
        '
        Me.lblProdMA5.BackColor = System.Drawing.Color.White
        Me.lblProdMA5.Location = New System.Drawing.Point(144, 144)
        Me.lblProdMA5.Name = "lblProdMA5"
        Me.lblProdMA5.Size = New System.Drawing.Size(64, 16)
        Me.lblProdMA5.TabIndex = 31
        Me.lblProdMA5.Text = "0"
        Me.lblProdMA5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblProdAP5
        '
        Me.lblProdAP5.BackColor = System.Drawing.Color.White
        Me.lblProdAP5.Location = New System.Drawing.Point(16, 144)
        Me.lblProdAP5.Name = "lblProdAP5"
        Me.lblProdAP5.Size = New System.Drawing.Size(104, 16)
        Me.lblProdAP5.TabIndex = 30
        Me.lblProdAP5.Text = "0"
        Me.lblProdAP5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblProdDA4
        '
        Me.lblProdDA4.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblProdDA4.Location = New System.Drawing.Point(288, 120)
        Me.lblProdDA4.Name = "lblProdDA4"
        Me.lblProdDA4.Size = New System.Drawing.Size(64, 16)
        Me.lblProdDA4.TabIndex = 29
        Me.lblProdDA4.Text = "0"
        Me.lblProdDA4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblProdKA4
        '
        Me.lblProdKA4.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblProdKA4.Location = New System.Drawing.Point(216, 120)
        Me.lblProdKA4.Name = "lblProdKA4"
        Me.lblProdKA4.Size = New System.Drawing.Size(64, 16)
        Me.lblProdKA4.TabIndex = 28
        Me.lblProdKA4.Text = "0"
        Me.lblProdKA4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblProdMA4
        '
        Me.lblProdMA4.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblProdMA4.Location = New System.Drawing.Point(144, 120)
        Me.lblProdMA4.Name = "lblProdMA4"
        Me.lblProdMA4.Size = New System.Drawing.Size(64, 16)
        Me.lblProdMA4.TabIndex = 27
        Me.lblProdMA4.Text = "0"
        Me.lblProdMA4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblProdAP4
        '
        Me.lblProdAP4.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblProdAP4.Location = New System.Drawing.Point(16, 120)
        Me.lblProdAP4.Name = "lblProdAP4"
        Me.lblProdAP4.Size = New System.Drawing.Size(104, 16)
        Me.lblProdAP4.TabIndex = 26
        Me.lblProdAP4.Text = "0"
        Me.lblProdAP4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblProdDA3
        '
        Me.lblProdDA3.BackColor = System.Drawing.Color.White
        Me.lblProdDA3.Location = New System.Drawing.Point(288, 96)
        Me.lblProdDA3.Name = "lblProdDA3"
        Me.lblProdDA3.Size = New System.Drawing.Size(64, 16)
        Me.lblProdDA3.TabIndex = 25
        Me.lblProdDA3.Text = "0"
        Me.lblProdDA3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblProdKA3
        '
        Me.lblProdKA3.BackColor = System.Drawing.Color.White
        Me.lblProdKA3.Location = New System.Drawing.Point(216, 96)
        Me.lblProdKA3.Name = "lblProdKA3"
        Me.lblProdKA3.Size = New System.Drawing.Size(64, 16)
        Me.lblProdKA3.TabIndex = 24
        Me.lblProdKA3.Text = "0"
        Me.lblProdKA3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblProdMA3
        '
        Me.lblProdMA3.BackColor = System.Drawing.Color.White
        Me.lblProdMA3.Location = New System.Drawing.Point(144, 96)
        Me.lblProdMA3.Name = "lblProdMA3"
        Me.lblProdMA3.Size = New System.Drawing.Size(64, 16)
        Me.lblProdMA3.TabIndex = 23
        Me.lblProdMA3.Text = "0"
        Me.lblProdMA3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblProdAP3
        '
        Me.lblProdAP3.BackColor = System.Drawing.Color.White
        Me.lblProdAP3.Location = New System.Drawing.Point(16, 96)
        Me.lblProdAP3.Name = "lblProdAP3"
        Me.lblProdAP3.Size = New System.Drawing.Size(104, 16)
        Me.lblProdAP3.TabIndex = 22
        Me.lblProdAP3.Text = "0"
        Me.lblProdAP3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblProdDA2
        '
        Me.lblProdDA2.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblProdDA2.Location = New System.Drawing.Point(288, 72)
        Me.lblProdDA2.Name = "lblProdDA2"
        Me.lblProdDA2.Size = New System.Drawing.Size(64, 16)
        Me.lblProdDA2.TabIndex = 21
        Me.lblProdDA2.Text = "0"
        Me.lblProdDA2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblProdKA2
        '
        Me.lblProdKA2.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblProdKA2.Location = New System.Drawing.Point(216, 72)
        Me.lblProdKA2.Name = "lblProdKA2"
        Me.lblProdKA2.Size = New System.Drawing.Size(64, 16)
        Me.lblProdKA2.TabIndex = 20
        Me.lblProdKA2.Text = "0"
        Me.lblProdKA2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblProdMA2
        '
        Me.lblProdMA2.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblProdMA2.Location = New System.Drawing.Point(144, 72)
        Me.lblProdMA2.Name = "lblProdMA2"
        Me.lblProdMA2.Size = New System.Drawing.Size(64, 16)
        Me.lblProdMA2.TabIndex = 19
        Me.lblProdMA2.Text = "0"
        Me.lblProdMA2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblProdAP2
        '
        Me.lblProdAP2.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblProdAP2.Location = New System.Drawing.Point(16, 72)
        Me.lblProdAP2.Name = "lblProdAP2"
        Me.lblProdAP2.Size = New System.Drawing.Size(104, 16)
        Me.lblProdAP2.TabIndex = 18
        Me.lblProdAP2.Text = "0"
        Me.lblProdAP2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblProdDA1
        '
        Me.lblProdDA1.BackColor = System.Drawing.Color.White
        Me.lblProdDA1.Location = New System.Drawing.Point(288, 48)
        Me.lblProdDA1.Name = "lblProdDA1"
        Me.lblProdDA1.Size = New System.Drawing.Size(64, 16)
        Me.lblProdDA1.TabIndex = 17
        Me.lblProdDA1.Text = "0"
        Me.lblProdDA1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblProdKA1
        '
        Me.lblProdKA1.BackColor = System.Drawing.Color.White
        Me.lblProdKA1.Location = New System.Drawing.Point(216, 48)
        Me.lblProdKA1.Name = "lblProdKA1"
        Me.lblProdKA1.Size = New System.Drawing.Size(64, 16)
        Me.lblProdKA1.TabIndex = 16
        Me.lblProdKA1.Text = "0"
        Me.lblProdKA1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblProdMA1
        '
        Me.lblProdMA1.BackColor = System.Drawing.Color.White
        Me.lblProdMA1.Location = New System.Drawing.Point(144, 48)
        Me.lblProdMA1.Name = "lblProdMA1"
        Me.lblProdMA1.Size = New System.Drawing.Size(64, 16)
        Me.lblProdMA1.TabIndex = 15
        Me.lblProdMA1.Text = "0"
        Me.lblProdMA1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblProdAP1
        '
        Me.lblProdAP1.BackColor = System.Drawing.Color.White
        Me.lblProdAP1.Location = New System.Drawing.Point(16, 48)
        Me.lblProdAP1.Name = "lblProdAP1"
        Me.lblProdAP1.Size = New System.Drawing.Size(104, 16)
        Me.lblProdAP1.TabIndex = 14
        Me.lblProdAP1.Text = "0"
        Me.lblProdAP1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label67
        '
        Me.Label67.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label67.Location = New System.Drawing.Point(288, 24)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(64, 16)
        Me.Label67.TabIndex = 13
        Me.Label67.Text = "Deuterium"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label68
        '
        Me.Label68.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label68.Location = New System.Drawing.Point(216, 24)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(64, 16)
        Me.Label68.TabIndex = 12
        Me.Label68.Text = "Kristall"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label69
        '
        Me.Label69.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label69.Location = New System.Drawing.Point(144, 24)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(64, 16)
        Me.Label69.TabIndex = 11
        Me.Label69.Text = "Metall"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label70
        '
        Me.Label70.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label70.Location = New System.Drawing.Point(16, 24)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(104, 16)
        Me.Label70.TabIndex = 10
        Me.Label70.Text = "Planetenname"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Mond
        '
        Me.Mond.Controls.Add(Me.GroupBox15)
        Me.Mond.Controls.Add(Me.GroupBox14)
        Me.Mond.Location = New System.Drawing.Point(4, 40)
        Me.Mond.Name = "Mond"
        Me.Mond.Size = New System.Drawing.Size(856, 364)
        Me.Mond.TabIndex = 5
        Me.Mond.Text = "Mond"
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.Label52)
        Me.GroupBox15.Controls.Add(Me.lblmbereich)
        Me.GroupBox15.Controls.Add(Me.Label50)
        Me.GroupBox15.Controls.Add(Me.txtMstufe)
        Me.GroupBox15.Location = New System.Drawing.Point(160, 192)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(520, 120)
        Me.GroupBox15.TabIndex = 1
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Sensorphalanx"
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label52.Location = New System.Drawing.Point(144, 58)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(200, 16)
        Me.Label52.TabIndex = 3
        Me.Label52.Text = "Scanbereich der Sensorphalanx (+/-) :"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblmbereich
        '
        Me.lblmbereich.BackColor = System.Drawing.Color.White
        Me.lblmbereich.Location = New System.Drawing.Point(352, 58)
        Me.lblmbereich.Name = "lblmbereich"
        Me.lblmbereich.Size = New System.Drawing.Size(72, 16)
        Me.lblmbereich.TabIndex = 2
        Me.lblmbereich.Text = "0"
        Me.lblmbereich.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label50.Location = New System.Drawing.Point(48, 32)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(72, 16)
        Me.Label50.TabIndex = 1
        Me.Label50.Text = "Phalanxstufe"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtMstufe
        '
        Me.txtMstufe.Location = New System.Drawing.Point(48, 56)
        Me.txtMstufe.MaxLength = 2
        Me.txtMstufe.Name = "txtMstufe"
        Me.txtMstufe.Size = New System.Drawing.Size(72, 20)
        Me.txtMstufe.TabIndex = 0
        Me.txtMstufe.Text = "0"
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.Label37)
        Me.GroupBox14.Controls.Add(Me.Label36)
        Me.GroupBox14.Controls.Add(Me.lblMrz)
        Me.GroupBox14.Controls.Add(Me.lblMmz)
        Me.GroupBox14.Controls.Add(Me.Label33)
        Me.GroupBox14.Controls.Add(Me.Label32)
        Me.GroupBox14.Controls.Add(Me.Label31)
        Me.GroupBox14.Controls.Add(Me.Label30)
        Me.GroupBox14.Controls.Add(Me.cmdMberech)
        Me.GroupBox14.Controls.Add(Me.txtMrips)
        Me.GroupBox14.Controls.Add(Me.txtMgrösse)
        Me.GroupBox14.Location = New System.Drawing.Point(160, 16)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(520, 168)
        Me.GroupBox14.TabIndex = 0
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Mondzerstörung "
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.White
        Me.Label37.Location = New System.Drawing.Point(408, 120)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(16, 16)
        Me.Label37.TabIndex = 10
        Me.Label37.Text = "%"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.White
        Me.Label36.Location = New System.Drawing.Point(408, 96)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(16, 16)
        Me.Label36.TabIndex = 9
        Me.Label36.Text = "%"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMrz
        '
        Me.lblMrz.BackColor = System.Drawing.Color.White
        Me.lblMrz.Location = New System.Drawing.Point(352, 120)
        Me.lblMrz.Name = "lblMrz"
        Me.lblMrz.Size = New System.Drawing.Size(56, 16)
        Me.lblMrz.TabIndex = 8
        Me.lblMrz.Text = "0"
        Me.lblMrz.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMmz
        '
        Me.lblMmz.BackColor = System.Drawing.Color.White
        Me.lblMmz.Location = New System.Drawing.Point(352, 96)
        Me.lblMmz.Name = "lblMmz"
        Me.lblMmz.Size = New System.Drawing.Size(56, 16)
        Me.lblMmz.TabIndex = 7
        Me.lblMmz.Text = "0"
        Me.lblMmz.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label33.Location = New System.Drawing.Point(32, 96)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(304, 16)
        Me.Label33.TabIndex = 6
        Me.Label33.Text = "Die Chance auf Mondzerstörung ist:"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label32.Location = New System.Drawing.Point(32, 120)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(304, 16)
        Me.Label32.TabIndex = 5
        Me.Label32.Text = "Die Chance, dass ein TS beim Mondangriff zerstört wird ist: "
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label31.Location = New System.Drawing.Point(192, 32)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(72, 16)
        Me.Label31.TabIndex = 4
        Me.Label31.Text = "Anzahl Rips"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label30.Location = New System.Drawing.Point(48, 32)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(72, 16)
        Me.Label30.TabIndex = 3
        Me.Label30.Text = "Mondgröße"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdMberech
        '
        Me.cmdMberech.Location = New System.Drawing.Point(352, 56)
        Me.cmdMberech.Name = "cmdMberech"
        Me.cmdMberech.Size = New System.Drawing.Size(80, 24)
        Me.cmdMberech.TabIndex = 2
        Me.cmdMberech.Text = "Berechnen"
        '
        'txtMrips
        '
        Me.txtMrips.Location = New System.Drawing.Point(192, 56)
        Me.txtMrips.MaxLength = 3
        Me.txtMrips.Name = "txtMrips"
        Me.txtMrips.Size = New System.Drawing.Size(72, 20)
        Me.txtMrips.TabIndex = 1
        Me.txtMrips.Text = ""
        '
        'txtMgrösse
        '
        Me.txtMgrösse.Location = New System.Drawing.Point(48, 56)
        Me.txtMgrösse.MaxLength = 4
        Me.txtMgrösse.Name = "txtMgrösse"
        Me.txtMgrösse.Size = New System.Drawing.Size(72, 20)
        Me.txtMgrösse.TabIndex = 0
        Me.txtMgrösse.Text = ""
        '
        'Statistik
        '
        Me.Statistik.Controls.Add(Me.GroupBox35)
        Me.Statistik.Controls.Add(Me.GroupBox32)
        Me.Statistik.Controls.Add(Me.GroupBox31)
        Me.Statistik.Controls.Add(Me.GroupBox33)
        Me.Statistik.Controls.Add(Me.grbSName)
        Me.Statistik.Controls.Add(Me.GroupBox36)
        Me.Statistik.Location = New System.Drawing.Point(4, 40)
        Me.Statistik.Name = "Statistik"
        Me.Statistik.Size = New System.Drawing.Size(856, 364)
        Me.Statistik.TabIndex = 4
        Me.Statistik.Text = "Statistik"
        '
        'GroupBox35
        '
        Me.GroupBox35.Controls.Add(Me.lblSZerstF)
        Me.GroupBox35.Controls.Add(Me.lblSBomberF)
        Me.GroupBox35.Controls.Add(Me.lblSSchlachterF)
        Me.GroupBox35.Controls.Add(Me.lblSKreuzF)
        Me.GroupBox35.Controls.Add(Me.lblSSchwJgrF)
        Me.GroupBox35.Controls.Add(Me.lblSLJgrF)
        Me.GroupBox35.Location = New System.Drawing.Point(168, 152)
        Me.GroupBox35.Name = "GroupBox35"
        Me.GroupBox35.Size = New System.Drawing.Size(680, 40)
        Me.GroupBox35.TabIndex = 14
        Me.GroupBox35.TabStop = False
        Me.GroupBox35.Text = "Es fehlt"
        '
        'lblSZerstF
        '
        Me.lblSZerstF.BackColor = System.Drawing.Color.White
        Me.lblSZerstF.Location = New System.Drawing.Point(568, 16)
        Me.lblSZerstF.Name = "lblSZerstF"
        Me.lblSZerstF.Size = New System.Drawing.Size(104, 16)
        Me.lblSZerstF.TabIndex = 18
        '
        'lblSBomberF
        '
        Me.lblSBomberF.BackColor = System.Drawing.Color.White
        Me.lblSBomberF.Location = New System.Drawing.Point(456, 16)
        Me.lblSBomberF.Name = "lblSBomberF"
        Me.lblSBomberF.Size = New System.Drawing.Size(104, 16)
        Me.lblSBomberF.TabIndex = 17
        '
        'lblSSchlachterF
        '
        Me.lblSSchlachterF.BackColor = System.Drawing.Color.White
        Me.lblSSchlachterF.Location = New System.Drawing.Point(344, 16)
        Me.lblSSchlachterF.Name = "lblSSchlachterF"
        Me.lblSSchlachterF.Size = New System.Drawing.Size(104, 16)
        Me.lblSSchlachterF.TabIndex = 16
        '
        'lblSKreuzF
        '
        Me.lblSKreuzF.BackColor = System.Drawing.Color.White
        Me.lblSKreuzF.Location = New System.Drawing.Point(232, 16)
        Me.lblSKreuzF.Name = "lblSKreuzF"
        Me.lblSKreuzF.Size = New System.Drawing.Size(104, 16)
        Me.lblSKreuzF.TabIndex = 15
        '
        'lblSSchwJgrF
        '
        Me.lblSSchwJgrF.BackColor = System.Drawing.Color.White
        Me.lblSSchwJgrF.Location = New System.Drawing.Point(120, 16)
        Me.lblSSchwJgrF.Name = "lblSSchwJgrF"
        Me.lblSSchwJgrF.Size = New System.Drawing.Size(104, 16)
        Me.lblSSchwJgrF.TabIndex = 14
        '
        'lblSLJgrF
        '
        Me.lblSLJgrF.BackColor = System.Drawing.Color.White
        Me.lblSLJgrF.Location = New System.Drawing.Point(8, 16)
        Me.lblSLJgrF.Name = "lblSLJgrF"
        Me.lblSLJgrF.Size = New System.Drawing.Size(104, 16)
        Me.lblSLJgrF.TabIndex = 13
        '
        'GroupBox32
        '
        Me.GroupBox32.Controls.Add(Me.lblSZerst)
        Me.GroupBox32.Controls.Add(Me.Label161)
        Me.GroupBox32.Controls.Add(Me.lblSBomber)
        Me.GroupBox32.Controls.Add(Me.Label159)
        Me.GroupBox32.Controls.Add(Me.lblSSchlachter)
        Me.GroupBox32.Controls.Add(Me.Label157)
        Me.GroupBox32.Controls.Add(Me.lblSKreuz)
        Me.GroupBox32.Controls.Add(Me.Label133)
        Me.GroupBox32.Controls.Add(Me.lblSSchwJgr)
        Me.GroupBox32.Controls.Add(Me.Label131)
        Me.GroupBox32.Controls.Add(Me.lblSLJgr)
        Me.GroupBox32.Controls.Add(Me.Label125)
        Me.GroupBox32.Location = New System.Drawing.Point(168, 88)
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.Size = New System.Drawing.Size(680, 56)
        Me.GroupBox32.TabIndex = 1
        Me.GroupBox32.TabStop = False
        Me.GroupBox32.Text = "Flotte"
        '
        'lblSZerst
        '
        Me.lblSZerst.BackColor = System.Drawing.Color.White
        Me.lblSZerst.Location = New System.Drawing.Point(568, 35)
        Me.lblSZerst.Name = "lblSZerst"
        Me.lblSZerst.Size = New System.Drawing.Size(104, 16)
        Me.lblSZerst.TabIndex = 12
        Me.lblSZerst.Text = "0"
        Me.lblSZerst.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label161
        '
        Me.Label161.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label161.Location = New System.Drawing.Point(568, 16)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(104, 16)
        Me.Label161.TabIndex = 11
        Me.Label161.Text = "Zerstörer"
        Me.Label161.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSBomber
        '
        Me.lblSBomber.BackColor = System.Drawing.Color.White
        Me.lblSBomber.Location = New System.Drawing.Point(456, 35)
        Me.lblSBomber.Name = "lblSBomber"
        Me.lblSBomber.Size = New System.Drawing.Size(104, 16)
        Me.lblSBomber.TabIndex = 10
        Me.lblSBomber.Text = "0"
        Me.lblSBomber.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label159
        '
        Me.Label159.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label159.Location = New System.Drawing.Point(456, 16)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(104, 16)
        Me.Label159.TabIndex = 9
        Me.Label159.Text = "Bomber"
        Me.Label159.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSSchlachter
        '
        Me.lblSSchlachter.BackColor = System.Drawing.Color.White
        Me.lblSSchlachter.Location = New System.Drawing.Point(344, 35)
        Me.lblSSchlachter.Name = "lblSSchlachter"
        Me.lblSSchlachter.Size = New System.Drawing.Size(104, 16)
        Me.lblSSchlachter.TabIndex = 8
        Me.lblSSchlachter.Text = "0"
        Me.lblSSchlachter.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label157
        '
        Me.Label157.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label157.Location = New System.Drawing.Point(344, 16)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(104, 16)
        Me.Label157.TabIndex = 7
        Me.Label157.Text = "Schlachter"
        Me.Label157.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSKreuz
        '
        Me.lblSKreuz.BackColor = System.Drawing.Color.White
        Me.lblSKreuz.Location = New System.Drawing.Point(232, 35)
        Me.lblSKreuz.Name = "lblSKreuz"
        Me.lblSKreuz.Size = New System.Drawing.Size(104, 16)
        Me.lblSKreuz.TabIndex = 6
        Me.lblSKreuz.Text = "0"
        Me.lblSKreuz.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label133
        '
        Me.Label133.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label133.Location = New System.Drawing.Point(232, 16)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(104, 16)
        Me.Label133.TabIndex = 5
        Me.Label133.Text = "Kreuzer"
        Me.Label133.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSSchwJgr
        '
        Me.lblSSchwJgr.BackColor = System.Drawing.Color.White
        Me.lblSSchwJgr.Location = New System.Drawing.Point(120, 35)
        Me.lblSSchwJgr.Name = "lblSSchwJgr"
        Me.lblSSchwJgr.Size = New System.Drawing.Size(104, 16)
        Me.lblSSchwJgr.TabIndex = 4
        Me.lblSSchwJgr.Text = "0"
        Me.lblSSchwJgr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label131
        '
        Me.Label131.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label131.Location = New System.Drawing.Point(120, 16)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(104, 16)
        Me.Label131.TabIndex = 3
        Me.Label131.Text = "Schwerer Jäger"
        Me.Label131.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSLJgr
        '
        Me.lblSLJgr.BackColor = System.Drawing.Color.White
        Me.lblSLJgr.Location = New System.Drawing.Point(8, 35)
        Me.lblSLJgr.Name = "lblSLJgr"
        Me.lblSLJgr.Size = New System.Drawing.Size(104, 16)
        Me.lblSLJgr.TabIndex = 2
        Me.lblSLJgr.Text = "0"
        Me.lblSLJgr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label125
        '
        Me.Label125.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label125.Location = New System.Drawing.Point(8, 16)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(104, 16)
        Me.Label125.TabIndex = 1
        Me.Label125.Text = "Leichter Jäger"
        Me.Label125.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox31
        '
        Me.GroupBox31.Controls.Add(Me.lblStatsHelp)
        Me.GroupBox31.Controls.Add(Me.lblSTage)
        Me.GroupBox31.Controls.Add(Me.lblSStunden)
        Me.GroupBox31.Controls.Add(Me.Label147)
        Me.GroupBox31.Controls.Add(Me.Label148)
        Me.GroupBox31.Controls.Add(Me.Label149)
        Me.GroupBox31.Controls.Add(Me.lblSBerech)
        Me.GroupBox31.Controls.Add(Me.lstSAusw)
        Me.GroupBox31.Location = New System.Drawing.Point(8, 16)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Size = New System.Drawing.Size(152, 296)
        Me.GroupBox31.TabIndex = 0
        Me.GroupBox31.TabStop = False
        Me.GroupBox31.Text = "Planeten"
        '
        'lblStatsHelp
        '
        Me.lblStatsHelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblStatsHelp.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatsHelp.Location = New System.Drawing.Point(120, 168)
        Me.lblStatsHelp.Name = "lblStatsHelp"
        Me.lblStatsHelp.Size = New System.Drawing.Size(16, 16)
        Me.lblStatsHelp.TabIndex = 14
        Me.lblStatsHelp.Text = "?"
        Me.lblStatsHelp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSTage
        '
        Me.lblSTage.BackColor = System.Drawing.Color.White
        Me.lblSTage.Location = New System.Drawing.Point(8, 216)
        Me.lblSTage.Name = "lblSTage"
        Me.lblSTage.Size = New System.Drawing.Size(48, 16)
        Me.lblSTage.TabIndex = 13
        Me.lblSTage.Text = "0"
        Me.lblSTage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSStunden
        '
        Me.lblSStunden.BackColor = System.Drawing.Color.White
        Me.lblSStunden.Location = New System.Drawing.Point(64, 216)
        Me.lblSStunden.Name = "lblSStunden"
        Me.lblSStunden.Size = New System.Drawing.Size(48, 16)
        Me.lblSStunden.TabIndex = 12
        Me.lblSStunden.Text = "1"
        Me.lblSStunden.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label147
        '
        Me.Label147.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label147.Location = New System.Drawing.Point(8, 192)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(48, 16)
        Me.Label147.TabIndex = 11
        Me.Label147.Text = "Tag(en)"
        Me.Label147.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label148
        '
        Me.Label148.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label148.Location = New System.Drawing.Point(64, 192)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(48, 16)
        Me.Label148.TabIndex = 9
        Me.Label148.Text = "Stunden"
        Me.Label148.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label149
        '
        Me.Label149.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label149.Location = New System.Drawing.Point(8, 168)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(104, 16)
        Me.Label149.TabIndex = 8
        Me.Label149.Text = "Produktion in,"
        Me.Label149.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSBerech
        '
        Me.lblSBerech.Location = New System.Drawing.Point(40, 256)
        Me.lblSBerech.Name = "lblSBerech"
        Me.lblSBerech.Size = New System.Drawing.Size(80, 24)
        Me.lblSBerech.TabIndex = 6
        Me.lblSBerech.Text = "Berechnen"
        '
        'lstSAusw
        '
        Me.lstSAusw.Location = New System.Drawing.Point(8, 16)
        Me.lstSAusw.Name = "lstSAusw"
        Me.lstSAusw.Size = New System.Drawing.Size(136, 134)
        Me.lstSAusw.TabIndex = 0
        '
        'GroupBox33
        '
        Me.GroupBox33.Controls.Add(Me.lblSPlasma)
        Me.GroupBox33.Controls.Add(Me.Label163)
        Me.GroupBox33.Controls.Add(Me.lblSGauss)
        Me.GroupBox33.Controls.Add(Me.Label165)
        Me.GroupBox33.Controls.Add(Me.lblSIonen)
        Me.GroupBox33.Controls.Add(Me.Label167)
        Me.GroupBox33.Controls.Add(Me.lblSschwL)
        Me.GroupBox33.Controls.Add(Me.Label169)
        Me.GroupBox33.Controls.Add(Me.lblLLaser)
        Me.GroupBox33.Controls.Add(Me.Label171)
        Me.GroupBox33.Controls.Add(Me.lblSRacks)
        Me.GroupBox33.Controls.Add(Me.Label173)
        Me.GroupBox33.Location = New System.Drawing.Point(168, 200)
        Me.GroupBox33.Name = "GroupBox33"
        Me.GroupBox33.Size = New System.Drawing.Size(680, 64)
        Me.GroupBox33.TabIndex = 13
        Me.GroupBox33.TabStop = False
        Me.GroupBox33.Text = "Verteidigung"
        '
        'lblSPlasma
        '
        Me.lblSPlasma.BackColor = System.Drawing.Color.White
        Me.lblSPlasma.Location = New System.Drawing.Point(568, 35)
        Me.lblSPlasma.Name = "lblSPlasma"
        Me.lblSPlasma.Size = New System.Drawing.Size(104, 16)
        Me.lblSPlasma.TabIndex = 12
        Me.lblSPlasma.Text = "0"
        Me.lblSPlasma.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label163
        '
        Me.Label163.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label163.Location = New System.Drawing.Point(568, 16)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(104, 16)
        Me.Label163.TabIndex = 11
        Me.Label163.Text = "Plasmawerfer"
        Me.Label163.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSGauss
        '
        Me.lblSGauss.BackColor = System.Drawing.Color.White
        Me.lblSGauss.Location = New System.Drawing.Point(456, 35)
        Me.lblSGauss.Name = "lblSGauss"
        Me.lblSGauss.Size = New System.Drawing.Size(104, 16)
        Me.lblSGauss.TabIndex = 10
        Me.lblSGauss.Text = "0"
        Me.lblSGauss.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label165
        '
        Me.Label165.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label165.Location = New System.Drawing.Point(456, 16)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(104, 16)
        Me.Label165.TabIndex = 9
        Me.Label165.Text = "Gaußkanone "
        Me.Label165.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSIonen
        '
        Me.lblSIonen.BackColor = System.Drawing.Color.White
        Me.lblSIonen.Location = New System.Drawing.Point(344, 35)
        Me.lblSIonen.Name = "lblSIonen"
        Me.lblSIonen.Size = New System.Drawing.Size(104, 16)
        Me.lblSIonen.TabIndex = 8
        Me.lblSIonen.Text = "0"
        Me.lblSIonen.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label167
        '
        Me.Label167.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label167.Location = New System.Drawing.Point(344, 16)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(104, 16)
        Me.Label167.TabIndex = 7
        Me.Label167.Text = "Ionengeschütz"
        Me.Label167.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSschwL
        '
        Me.lblSschwL.BackColor = System.Drawing.Color.White
        Me.lblSschwL.Location = New System.Drawing.Point(232, 35)
        Me.lblSschwL.Name = "lblSschwL"
        Me.lblSschwL.Size = New System.Drawing.Size(104, 16)
        Me.lblSschwL.TabIndex = 6
        Me.lblSschwL.Text = "0"
        Me.lblSschwL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label169
        '
        Me.Label169.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label169.Location = New System.Drawing.Point(232, 16)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(104, 16)
    End Sub

#End Region

End Class
