Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Vom Windows Form Designer generierter Code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart17()
        Me.lblGesFl7.Location = New System.Drawing.Point(440, 64)
        Me.lblGesFl7.Name = "lblGesFl7"
        Me.lblGesFl7.Size = New System.Drawing.Size(88, 16)
        Me.lblGesFl7.TabIndex = 66
        Me.lblGesFl7.Text = "0"
        Me.lblGesFl7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblGesFl6.BackColor = System.Drawing.Color.White
        Me.lblGesFl6.Location = New System.Drawing.Point(440, 40)
        Me.lblGesFl6.Name = "lblGesFl6"
        Me.lblGesFl6.Size = New System.Drawing.Size(88, 16)
        Me.lblGesFl6.TabIndex = 65
        Me.lblGesFl6.Text = "0"
        Me.lblGesFl6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblGesFl5.BackColor = System.Drawing.Color.White
        Me.lblGesFl5.Location = New System.Drawing.Point(440, 16)
        Me.lblGesFl5.Name = "lblGesFl5"
        Me.lblGesFl5.Size = New System.Drawing.Size(88, 16)
        Me.lblGesFl5.TabIndex = 64
        Me.lblGesFl5.Text = "0"
        Me.lblGesFl5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblGesFl4.BackColor = System.Drawing.Color.White
        Me.lblGesFl4.Location = New System.Drawing.Point(192, 88)
        Me.lblGesFl4.Name = "lblGesFl4"
        Me.lblGesFl4.Size = New System.Drawing.Size(88, 16)
        Me.lblGesFl4.TabIndex = 63
        Me.lblGesFl4.Text = "0"
        Me.lblGesFl4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblGesFl3.BackColor = System.Drawing.Color.White
        Me.lblGesFl3.Location = New System.Drawing.Point(192, 64)
        Me.lblGesFl3.Name = "lblGesFl3"
        Me.lblGesFl3.Size = New System.Drawing.Size(88, 16)
        Me.lblGesFl3.TabIndex = 62
        Me.lblGesFl3.Text = "0"
        Me.lblGesFl3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblGesFl2.BackColor = System.Drawing.Color.White
        Me.lblGesFl2.Location = New System.Drawing.Point(192, 40)
        Me.lblGesFl2.Name = "lblGesFl2"
        Me.lblGesFl2.Size = New System.Drawing.Size(88, 16)
        Me.lblGesFl2.TabIndex = 61
        Me.lblGesFl2.Text = "0"
        Me.lblGesFl2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblGesFl1.BackColor = System.Drawing.Color.White
        Me.lblGesFl1.Location = New System.Drawing.Point(192, 16)
        Me.lblGesFl1.Name = "lblGesFl1"
        Me.lblGesFl1.Size = New System.Drawing.Size(88, 16)
        Me.lblGesFl1.TabIndex = 60
        Me.lblGesFl1.Text = "0"
        Me.lblGesFl1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label276.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label276.Location = New System.Drawing.Point(56, 88)
        Me.Label276.Name = "Label276"
        Me.Label276.Size = New System.Drawing.Size(128, 16)
        Me.Label276.TabIndex = 59
        Me.Label276.Text = "Schw. Jgr."
        Me.Label276.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label277.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label277.Location = New System.Drawing.Point(56, 64)
        Me.Label277.Name = "Label277"
        Me.Label277.Size = New System.Drawing.Size(128, 16)
        Me.Label277.TabIndex = 58
        Me.Label277.Text = "Leichter Jgr."
        Me.Label277.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label278.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label278.Location = New System.Drawing.Point(56, 40)
        Me.Label278.Name = "Label278"
        Me.Label278.Size = New System.Drawing.Size(128, 16)
        Me.Label278.TabIndex = 57
        Me.Label278.Text = "Gr. Transport."
        Me.Label278.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label279.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label279.Location = New System.Drawing.Point(56, 16)
        Me.Label279.Name = "Label279"
        Me.Label279.Size = New System.Drawing.Size(128, 16)
        Me.Label279.TabIndex = 56
        Me.Label279.Text = "Kl. Transport."
        Me.Label279.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label270.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label270.Location = New System.Drawing.Point(304, 88)
        Me.Label270.Name = "Label270"
        Me.Label270.Size = New System.Drawing.Size(128, 16)
        Me.Label270.TabIndex = 55
        Me.Label270.Text = "Zerstörer"
        Me.Label270.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label271.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label271.Location = New System.Drawing.Point(304, 64)
        Me.Label271.Name = "Label271"
        Me.Label271.Size = New System.Drawing.Size(128, 16)
        Me.Label271.TabIndex = 54
        Me.Label271.Text = "Bomber"
        Me.Label271.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label274.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label274.Location = New System.Drawing.Point(304, 40)
        Me.Label274.Name = "Label274"
        Me.Label274.Size = New System.Drawing.Size(128, 16)
        Me.Label274.TabIndex = 53
        Me.Label274.Text = "Schlachter"
        Me.Label274.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label275.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label275.Location = New System.Drawing.Point(304, 16)
        Me.Label275.Name = "Label275"
        Me.Label275.Size = New System.Drawing.Size(128, 16)
        Me.Label275.TabIndex = 52
        Me.Label275.Text = "Kreuzer"
        Me.Label275.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label263.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label263.Location = New System.Drawing.Point(552, 88)
        Me.Label263.Name = "Label263"
        Me.Label263.Size = New System.Drawing.Size(128, 16)
        Me.Label263.TabIndex = 51
        Me.Label263.Text = "Spiosonden"
        Me.Label263.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label267.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label267.Location = New System.Drawing.Point(552, 64)
        Me.Label267.Name = "Label267"
        Me.Label267.Size = New System.Drawing.Size(128, 16)
        Me.Label267.TabIndex = 50
        Me.Label267.Text = "Recycler "
        Me.Label267.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label268.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label268.Location = New System.Drawing.Point(552, 40)
        Me.Label268.Name = "Label268"
        Me.Label268.Size = New System.Drawing.Size(128, 16)
        Me.Label268.TabIndex = 49
        Me.Label268.Text = "Kolo-Schiff"
        Me.Label268.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label269.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label269.Location = New System.Drawing.Point(552, 16)
        Me.Label269.Name = "Label269"
        Me.Label269.Size = New System.Drawing.Size(128, 16)
        Me.Label269.TabIndex = 48
        Me.Label269.Text = "RIP / TS"
        Me.Label269.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.GroupBox47.Controls.Add(Me.lblUPunkteGes)
        Me.GroupBox47.Controls.Add(Me.Label266)
        Me.GroupBox47.Controls.Add(Me.lblUPunkteFor)
        Me.GroupBox47.Controls.Add(Me.Label265)
        Me.GroupBox47.Controls.Add(Me.lblUPunkteFlo)
        Me.GroupBox47.Controls.Add(Me.Label264)
        Me.GroupBox47.Controls.Add(Me.lblUSimFlotte)
        Me.GroupBox47.Controls.Add(Me.Label207)
        Me.GroupBox47.Controls.Add(Me.lblUPunktePlan)
        Me.GroupBox47.Controls.Add(Me.Label209)
        Me.GroupBox47.Controls.Add(Me.lblUPunkteForschung)
        Me.GroupBox47.Controls.Add(Me.Label211)
        Me.GroupBox47.Controls.Add(Me.lblUHyper)
        Me.GroupBox47.Controls.Add(Me.Label201)
        Me.GroupBox47.Controls.Add(Me.lblUImp)
        Me.GroupBox47.Controls.Add(Me.Label203)
        Me.GroupBox47.Controls.Add(Me.lblUVerbr)
        Me.GroupBox47.Controls.Add(Me.Label205)
        Me.GroupBox47.Controls.Add(Me.lblUPanzer)
        Me.GroupBox47.Controls.Add(Me.Label199)
        Me.GroupBox47.Controls.Add(Me.lblUSchild)
        Me.GroupBox47.Controls.Add(Me.Label196)
        Me.GroupBox47.Controls.Add(Me.lblUAngriff)
        Me.GroupBox47.Controls.Add(Me.Label185)
        Me.GroupBox47.Location = New System.Drawing.Point(8, 104)
        Me.GroupBox47.Name = "GroupBox47"
        Me.GroupBox47.Size = New System.Drawing.Size(832, 120)
        Me.GroupBox47.TabIndex = 1
        Me.GroupBox47.TabStop = False
        Me.GroupBox47.Text = "Allgemein"
        Me.lblUPunkteGes.BackColor = System.Drawing.Color.White
        Me.lblUPunkteGes.Location = New System.Drawing.Point(688, 96)
        Me.lblUPunkteGes.Name = "lblUPunkteGes"
        Me.lblUPunkteGes.Size = New System.Drawing.Size(88, 16)
        Me.lblUPunkteGes.TabIndex = 23
        Me.lblUPunkteGes.Text = "0"
        Me.lblUPunkteGes.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label266.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label266.Location = New System.Drawing.Point(552, 96)
        Me.Label266.Name = "Label266"
        Me.Label266.Size = New System.Drawing.Size(128, 16)
        Me.Label266.TabIndex = 22
        Me.Label266.Text = "Gesamtpunkte"
        Me.Label266.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUPunkteFor.BackColor = System.Drawing.Color.White
        Me.lblUPunkteFor.Location = New System.Drawing.Point(688, 40)
        Me.lblUPunkteFor.Name = "lblUPunkteFor"
        Me.lblUPunkteFor.Size = New System.Drawing.Size(88, 16)
        Me.lblUPunkteFor.TabIndex = 21
        Me.lblUPunkteFor.Text = "0"
        Me.lblUPunkteFor.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label265.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label265.Location = New System.Drawing.Point(552, 40)
        Me.Label265.Name = "Label265"
        Me.Label265.Size = New System.Drawing.Size(128, 16)
        Me.Label265.TabIndex = 20
        Me.Label265.Text = "Punkte durch Forschung"
        Me.Label265.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUPunkteFlo.BackColor = System.Drawing.Color.White
        Me.lblUPunkteFlo.Location = New System.Drawing.Point(688, 64)
        Me.lblUPunkteFlo.Name = "lblUPunkteFlo"
        Me.lblUPunkteFlo.Size = New System.Drawing.Size(88, 16)
        Me.lblUPunkteFlo.TabIndex = 19
        Me.lblUPunkteFlo.Text = "0"
        Me.lblUPunkteFlo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label264.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label264.Location = New System.Drawing.Point(552, 64)
        Me.Label264.Name = "Label264"
        Me.Label264.Size = New System.Drawing.Size(128, 16)
        Me.Label264.TabIndex = 18
        Me.Label264.Text = "Punkte durch Flotten"
        Me.Label264.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUSimFlotte.BackColor = System.Drawing.Color.White
        Me.lblUSimFlotte.Location = New System.Drawing.Point(192, 96)
        Me.lblUSimFlotte.Name = "lblUSimFlotte"
        Me.lblUSimFlotte.Size = New System.Drawing.Size(88, 16)
        Me.lblUSimFlotte.TabIndex = 17
        Me.lblUSimFlotte.Text = "0"
        Me.lblUSimFlotte.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label207.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label207.Location = New System.Drawing.Point(56, 96)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(128, 16)
        Me.Label207.TabIndex = 16
        Me.Label207.Text = "Simultane Flottenverb."
        Me.Label207.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUPunktePlan.BackColor = System.Drawing.Color.White
        Me.lblUPunktePlan.Location = New System.Drawing.Point(688, 16)
        Me.lblUPunktePlan.Name = "lblUPunktePlan"
        Me.lblUPunktePlan.Size = New System.Drawing.Size(88, 16)
        Me.lblUPunktePlan.TabIndex = 15
        Me.lblUPunktePlan.Text = "0"
        Me.lblUPunktePlan.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label209.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label209.Location = New System.Drawing.Point(552, 16)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(128, 16)
        Me.Label209.TabIndex = 14
        Me.Label209.Text = "Punkte durch Planeten"
        Me.Label209.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUPunkteForschung.BackColor = System.Drawing.Color.White
        Me.lblUPunkteForschung.Location = New System.Drawing.Point(440, 96)
        Me.lblUPunkteForschung.Name = "lblUPunkteForschung"
        Me.lblUPunkteForschung.Size = New System.Drawing.Size(88, 16)
        Me.lblUPunkteForschung.TabIndex = 13
        Me.lblUPunkteForschung.Text = "0"
        Me.lblUPunkteForschung.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label211.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label211.Location = New System.Drawing.Point(304, 96)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(128, 16)
        Me.Label211.TabIndex = 12
        Me.Label211.Text = "Forschungspunkte"
        Me.Label211.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUHyper.BackColor = System.Drawing.Color.White
        Me.lblUHyper.Location = New System.Drawing.Point(440, 64)
        Me.lblUHyper.Name = "lblUHyper"
        Me.lblUHyper.Size = New System.Drawing.Size(88, 16)
        Me.lblUHyper.TabIndex = 11
        Me.lblUHyper.Text = "0"
        Me.lblUHyper.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label201.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label201.Location = New System.Drawing.Point(304, 64)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(128, 16)
        Me.Label201.TabIndex = 10
        Me.Label201.Text = "Hyperraumantrieb "
        Me.Label201.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUImp.BackColor = System.Drawing.Color.White
        Me.lblUImp.Location = New System.Drawing.Point(440, 40)
        Me.lblUImp.Name = "lblUImp"
        Me.lblUImp.Size = New System.Drawing.Size(88, 16)
        Me.lblUImp.TabIndex = 9
        Me.lblUImp.Text = "0"
        Me.lblUImp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label203.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label203.Location = New System.Drawing.Point(304, 40)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(128, 16)
        Me.Label203.TabIndex = 8
        Me.Label203.Text = "Impulstriebwerk"
        Me.Label203.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUVerbr.BackColor = System.Drawing.Color.White
        Me.lblUVerbr.Location = New System.Drawing.Point(440, 16)
        Me.lblUVerbr.Name = "lblUVerbr"
        Me.lblUVerbr.Size = New System.Drawing.Size(88, 16)
        Me.lblUVerbr.TabIndex = 7
        Me.lblUVerbr.Text = "0"
        Me.lblUVerbr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label205.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label205.Location = New System.Drawing.Point(304, 16)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(128, 16)
        Me.Label205.TabIndex = 6
        Me.Label205.Text = "Verbrennungstriebwerk"
        Me.Label205.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUPanzer.BackColor = System.Drawing.Color.White
        Me.lblUPanzer.Location = New System.Drawing.Point(192, 64)
        Me.lblUPanzer.Name = "lblUPanzer"
        Me.lblUPanzer.Size = New System.Drawing.Size(88, 16)
        Me.lblUPanzer.TabIndex = 5
        Me.lblUPanzer.Text = "0"
        Me.lblUPanzer.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label199.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label199.Location = New System.Drawing.Point(56, 64)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(128, 16)
        Me.Label199.TabIndex = 4
        Me.Label199.Text = "Panzerung"
        Me.Label199.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUSchild.BackColor = System.Drawing.Color.White
        Me.lblUSchild.Location = New System.Drawing.Point(192, 40)
        Me.lblUSchild.Name = "lblUSchild"
        Me.lblUSchild.Size = New System.Drawing.Size(88, 16)
        Me.lblUSchild.TabIndex = 3
        Me.lblUSchild.Text = "0"
        Me.lblUSchild.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label196.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label196.Location = New System.Drawing.Point(56, 40)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(128, 16)
        Me.Label196.TabIndex = 2
        Me.Label196.Text = "Schildwert"
        Me.Label196.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUAngriff.BackColor = System.Drawing.Color.White
        Me.lblUAngriff.Location = New System.Drawing.Point(192, 16)
        Me.lblUAngriff.Name = "lblUAngriff"
        Me.lblUAngriff.Size = New System.Drawing.Size(88, 16)
        Me.lblUAngriff.TabIndex = 1
        Me.lblUAngriff.Text = "0"
        Me.lblUAngriff.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label185.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label185.Location = New System.Drawing.Point(56, 16)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(128, 16)
        Me.Label185.TabIndex = 0
        Me.Label185.Text = "Angriffswert"
        Me.Label185.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.GroupBox46.Controls.Add(Me.Label182)
        Me.GroupBox46.Controls.Add(Me.Label179)
        Me.GroupBox46.Controls.Add(Me.txtUUni)
        Me.GroupBox46.Controls.Add(Me.txtUNick)
        Me.GroupBox46.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox46.Name = "GroupBox46"
        Me.GroupBox46.Size = New System.Drawing.Size(832, 88)
        Me.GroupBox46.TabIndex = 0
        Me.GroupBox46.TabStop = False
        Me.GroupBox46.Text = "Spieler / Uni"
        '
        'Label182
        '
        Me.Label182.Location = New System.Drawing.Point(304, 56)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(100, 16)
        Me.Label182.TabIndex = 3
        Me.Label182.Text = "Spielername:"
        '
        'Label179
        '
        Me.Label179.Location = New System.Drawing.Point(304, 24)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(100, 16)
        Me.Label179.TabIndex = 2
        Me.Label179.Text = "Universum:"
        '
        'txtUUni
        '
        Me.txtUUni.Items.AddRange(New Object() {"Universum 1", "Universum 2", "Universum 3", "Universum 4", "Universum 5", "Universum 6", "Universum 7", "Universum 8", "Universum 9", "Universum 10", "Universum 11", "Universum 12", "Universum 13", "Universum 14", "Universum 15", "Universum 16", "Universum 17", "Universum 18", "Universum 19", "Universum 20", "Universum 21", "Universum 22", "Universum 23", "Universum 25", "Universum 26", "Universum 27", "Universum 28", "Universum 29", "Universum 30", "Universum 31", "Universum 32", "Universum 33", "Universum 34", "Universum 35", "Universum 36", "Universum 37", "Universum 38", "Universum 39", "Universum 40", "Universum 41", "Universum 42", "Universum 43", "Universum 44", "Universum 45", "Universum 46", "Universum 47", "Universum 48", "Universum 49", "Universum 50", "Speeduni"})
        Me.txtUUni.Location = New System.Drawing.Point(408, 24)
        Me.txtUUni.Name = "txtUUni"
        Me.txtUUni.Size = New System.Drawing.Size(120, 21)
        Me.txtUUni.TabIndex = 1
        Me.txtUUni.Text = "Universum 1"
        '
        'txtUNick
        '
        Me.txtUNick.Location = New System.Drawing.Point(408, 56)
        Me.txtUNick.Name = "txtUNick"
        Me.txtUNick.Size = New System.Drawing.Size(120, 20)
        Me.txtUNick.TabIndex = 0
        Me.txtUNick.Text = ""
        '
        'Forschung
        '
        Me.Forschung.Controls.Add(Me.GroupBox28)
        Me.Forschung.Location = New System.Drawing.Point(4, 40)
        Me.Forschung.Name = "Forschung"
        Me.Forschung.Size = New System.Drawing.Size(856, 364)
        Me.Forschung.TabIndex = 14
        Me.Forschung.Text = "Forschung"
        '
        'GroupBox28
        '
        Me.GroupBox28.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox28.Controls.Add(Me.lblFDeut14)
        Me.GroupBox28.Controls.Add(Me.lblFKrist14)
        Me.GroupBox28.Controls.Add(Me.lblFMet14)
        Me.GroupBox28.Controls.Add(Me.lblFSinn14)
        Me.GroupBox28.Controls.Add(Me.Label289)
        Me.GroupBox28.Controls.Add(Me.txtFStufe14)
        Me.GroupBox28.Controls.Add(Me.Label100)
        Me.GroupBox28.Controls.Add(Me.lblFSinn15)
        Me.GroupBox28.Controls.Add(Me.lblFDeut13)
        Me.GroupBox28.Controls.Add(Me.lblFKrist13)
        Me.GroupBox28.Controls.Add(Me.lblFMet13)
        Me.GroupBox28.Controls.Add(Me.txtFStufe15)
        Me.GroupBox28.Controls.Add(Me.cmdFBerech)
        Me.GroupBox28.Controls.Add(Me.lblFSinn13)
        Me.GroupBox28.Controls.Add(Me.lblFGraEn)
        Me.GroupBox28.Controls.Add(Me.lblFSinn7)
        Me.GroupBox28.Controls.Add(Me.lblFDeut7)
        Me.GroupBox28.Controls.Add(Me.lblFKrist7)
        Me.GroupBox28.Controls.Add(Me.lblFMet7)
        Me.GroupBox28.Controls.Add(Me.lblFSinn12)
        Me.GroupBox28.Controls.Add(Me.lblFDeut12)
        Me.GroupBox28.Controls.Add(Me.lblFKrist12)
        Me.GroupBox28.Controls.Add(Me.lblFMet12)
        Me.GroupBox28.Controls.Add(Me.lblFSinn11)
        Me.GroupBox28.Controls.Add(Me.lblFDeut11)
        Me.GroupBox28.Controls.Add(Me.lblFKrist11)
        Me.GroupBox28.Controls.Add(Me.lblFMet11)
        Me.GroupBox28.Controls.Add(Me.lblFSinn10)
        Me.GroupBox28.Controls.Add(Me.lblFDeut10)
        Me.GroupBox28.Controls.Add(Me.lblFKrist10)
        Me.GroupBox28.Controls.Add(Me.lblFMet10)
        Me.GroupBox28.Controls.Add(Me.lblFSinn9)
        Me.GroupBox28.Controls.Add(Me.lblFDeut9)
        Me.GroupBox28.Controls.Add(Me.lblFKrist9)
        Me.GroupBox28.Controls.Add(Me.lblFMet9)
        Me.GroupBox28.Controls.Add(Me.lblFSinn6)
        Me.GroupBox28.Controls.Add(Me.lblFDeut6)
        Me.GroupBox28.Controls.Add(Me.lblFKrist6)
        Me.GroupBox28.Controls.Add(Me.lblFMet6)
        Me.GroupBox28.Controls.Add(Me.lblFSinn5)
        Me.GroupBox28.Controls.Add(Me.lblFDeut5)
        Me.GroupBox28.Controls.Add(Me.lblFKrist5)
        Me.GroupBox28.Controls.Add(Me.lblFMet5)
        Me.GroupBox28.Controls.Add(Me.lblFSinn4)
        Me.GroupBox28.Controls.Add(Me.lblFDeut4)
        Me.GroupBox28.Controls.Add(Me.lblFKrist4)
        Me.GroupBox28.Controls.Add(Me.lblFMet4)
        Me.GroupBox28.Controls.Add(Me.lblFSinn3)
        Me.GroupBox28.Controls.Add(Me.lblFDeut3)
        Me.GroupBox28.Controls.Add(Me.lblFKrist3)
        Me.GroupBox28.Controls.Add(Me.lblFMet3)
        Me.GroupBox28.Controls.Add(Me.Label118)
        Me.GroupBox28.Controls.Add(Me.lblFSinn2)
        Me.GroupBox28.Controls.Add(Me.lblFDeut2)
        Me.GroupBox28.Controls.Add(Me.lblFKrist2)
        Me.GroupBox28.Controls.Add(Me.lblFMet2)
        Me.GroupBox28.Controls.Add(Me.lblFSinn8)
        Me.GroupBox28.Controls.Add(Me.lblFDeut8)
        Me.GroupBox28.Controls.Add(Me.lblFKrist8)
        Me.GroupBox28.Controls.Add(Me.lblFMet8)
        Me.GroupBox28.Controls.Add(Me.Label104)
        Me.GroupBox28.Controls.Add(Me.Label105)
        Me.GroupBox28.Controls.Add(Me.Label106)
        Me.GroupBox28.Controls.Add(Me.Label112)
        Me.GroupBox28.Controls.Add(Me.lblFSinn1)
        Me.GroupBox28.Controls.Add(Me.lblFDeut1)
        Me.GroupBox28.Controls.Add(Me.lblFKrist1)
        Me.GroupBox28.Controls.Add(Me.lblFMet1)
        Me.GroupBox28.Controls.Add(Me.Label95)
        Me.GroupBox28.Controls.Add(Me.Label94)
        Me.GroupBox28.Controls.Add(Me.Label93)
        Me.GroupBox28.Controls.Add(Me.Label92)
        Me.GroupBox28.Controls.Add(Me.Label91)
        Me.GroupBox28.Controls.Add(Me.Label90)
        Me.GroupBox28.Controls.Add(Me.Label89)
        Me.GroupBox28.Controls.Add(Me.Label88)
        Me.GroupBox28.Controls.Add(Me.Label87)
        Me.GroupBox28.Controls.Add(Me.Label86)
        Me.GroupBox28.Controls.Add(Me.Label85)
        Me.GroupBox28.Controls.Add(Me.Label84)
        Me.GroupBox28.Controls.Add(Me.Label83)
        Me.GroupBox28.Controls.Add(Me.Label82)
        Me.GroupBox28.Controls.Add(Me.Label81)
        Me.GroupBox28.Controls.Add(Me.Label80)
        Me.GroupBox28.Controls.Add(Me.Label79)
        Me.GroupBox28.Controls.Add(Me.Label78)
        Me.GroupBox28.Controls.Add(Me.txtFStufe13)
        Me.GroupBox28.Controls.Add(Me.txtFStufe12)
        Me.GroupBox28.Controls.Add(Me.txtFStufe11)
        Me.GroupBox28.Controls.Add(Me.txtFStufe10)
        Me.GroupBox28.Controls.Add(Me.txtFStufe9)
        Me.GroupBox28.Controls.Add(Me.txtFStufe8)
        Me.GroupBox28.Controls.Add(Me.txtFStufe7)
        Me.GroupBox28.Controls.Add(Me.txtFStufe6)
        Me.GroupBox28.Controls.Add(Me.txtFStufe5)
        Me.GroupBox28.Controls.Add(Me.txtFStufe4)
        Me.GroupBox28.Controls.Add(Me.txtFStufe3)
        Me.GroupBox28.Controls.Add(Me.txtFStufe2)
        Me.GroupBox28.Controls.Add(Me.txtFStufe1)
        Me.GroupBox28.Location = New System.Drawing.Point(0, 10)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(848, 326)
        Me.GroupBox28.TabIndex = 1
        Me.GroupBox28.TabStop = False
        Me.GroupBox28.Text = "Forschung"
        Me.lblFDeut14.BackColor = System.Drawing.Color.White
        Me.lblFDeut14.Location = New System.Drawing.Point(728, 216)
        Me.lblFDeut14.Name = "lblFDeut14"
        Me.lblFDeut14.Size = New System.Drawing.Size(72, 16)
        Me.lblFDeut14.TabIndex = 102
        Me.lblFDeut14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFKrist14.BackColor = System.Drawing.Color.White
        Me.lblFKrist14.Location = New System.Drawing.Point(648, 216)
        Me.lblFKrist14.Name = "lblFKrist14"
        Me.lblFKrist14.Size = New System.Drawing.Size(72, 16)
        Me.lblFKrist14.TabIndex = 101
        Me.lblFKrist14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFMet14.BackColor = System.Drawing.Color.White
        Me.lblFMet14.Location = New System.Drawing.Point(568, 216)
        Me.lblFMet14.Name = "lblFMet14"
        Me.lblFMet14.Size = New System.Drawing.Size(72, 16)
        Me.lblFMet14.TabIndex = 100
        Me.lblFMet14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFSinn14.BackColor = System.Drawing.Color.White
        Me.lblFSinn14.ForeColor = System.Drawing.Color.Green
        Me.lblFSinn14.Location = New System.Drawing.Point(808, 216)
        Me.lblFSinn14.Name = "lblFSinn14"
        Me.lblFSinn14.Size = New System.Drawing.Size(32, 16)
        Me.lblFSinn14.TabIndex = 99
        Me.lblFSinn14.Text = "Ja"
        Me.lblFSinn14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label289
        '
        Me.Label289.Location = New System.Drawing.Point(424, 216)
        Me.Label289.Name = "Label289"
        Me.Label289.Size = New System.Drawing.Size(104, 16)
        Me.Label289.TabIndex = 98
        Me.Label289.Text = "Forschungsnetzw."
        Me.Label289.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtFStufe14
        '
        Me.txtFStufe14.BackColor = System.Drawing.Color.White
        Me.txtFStufe14.Location = New System.Drawing.Point(528, 216)
        Me.txtFStufe14.MaxLength = 2
        Me.txtFStufe14.Name = "txtFStufe14"
        Me.txtFStufe14.Size = New System.Drawing.Size(32, 20)
        Me.txtFStufe14.TabIndex = 13
        Me.txtFStufe14.Text = "0"
        '
        'Label100
        '
        Me.Label100.Location = New System.Drawing.Point(424, 168)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(104, 16)
        Me.Label100.TabIndex = 96
        Me.Label100.Text = "Ionentechnik "
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFSinn15.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblFSinn15.ForeColor = System.Drawing.Color.Green
        Me.lblFSinn15.Location = New System.Drawing.Point(808, 240)
        Me.lblFSinn15.Name = "lblFSinn15"
        Me.lblFSinn15.Size = New System.Drawing.Size(32, 16)
        Me.lblFSinn15.TabIndex = 95
        Me.lblFSinn15.Text = "Ja"
        Me.lblFSinn15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblFDeut13.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblFDeut13.Location = New System.Drawing.Point(728, 192)
        Me.lblFDeut13.Name = "lblFDeut13"
        Me.lblFDeut13.Size = New System.Drawing.Size(72, 16)
        Me.lblFDeut13.TabIndex = 94
        Me.lblFDeut13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFKrist13.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblFKrist13.Location = New System.Drawing.Point(648, 192)
        Me.lblFKrist13.Name = "lblFKrist13"
        Me.lblFKrist13.Size = New System.Drawing.Size(72, 16)
        Me.lblFKrist13.TabIndex = 93
        Me.lblFKrist13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFMet13.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblFMet13.Location = New System.Drawing.Point(568, 192)
        Me.lblFMet13.Name = "lblFMet13"
        Me.lblFMet13.Size = New System.Drawing.Size(72, 16)
        Me.lblFMet13.TabIndex = 92
        Me.lblFMet13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtFStufe15
        '
        Me.txtFStufe15.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.txtFStufe15.Location = New System.Drawing.Point(528, 240)
        Me.txtFStufe15.MaxLength = 2
        Me.txtFStufe15.Name = "txtFStufe15"
        Me.txtFStufe15.Size = New System.Drawing.Size(32, 20)
        Me.txtFStufe15.TabIndex = 14
        Me.txtFStufe15.Text = "0"
        '
        'cmdFBerech
        '
        Me.cmdFBerech.Location = New System.Drawing.Point(16, 24)
        Me.cmdFBerech.Name = "cmdFBerech"
        Me.cmdFBerech.TabIndex = 14
        Me.cmdFBerech.Text = "Berechnen"
        Me.lblFSinn13.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblFSinn13.ForeColor = System.Drawing.Color.Green
        Me.lblFSinn13.Location = New System.Drawing.Point(808, 192)
        Me.lblFSinn13.Name = "lblFSinn13"
        Me.lblFSinn13.Size = New System.Drawing.Size(32, 16)
        Me.lblFSinn13.TabIndex = 89
        Me.lblFSinn13.Text = "Ja"
        Me.lblFSinn13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblFGraEn.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblFGraEn.Location = New System.Drawing.Point(568, 240)
        Me.lblFGraEn.Name = "lblFGraEn"
        Me.lblFGraEn.Size = New System.Drawing.Size(232, 16)
        Me.lblFGraEn.TabIndex = 86
        Me.lblFGraEn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFSinn7.BackColor = System.Drawing.Color.White
        Me.lblFSinn7.ForeColor = System.Drawing.Color.Green
        Me.lblFSinn7.Location = New System.Drawing.Point(384, 216)
        Me.lblFSinn7.Name = "lblFSinn7"
    End Sub


#End Region

End Class
