Option Strict Off
Option Explicit On

Partial Public Class Form1
	Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThroughAttribute()> Private Sub InitializeComponentPart23()
        Me.Label169.TabIndex = 5
        Me.Label169.Text = "Schwere Laser"
        Me.Label169.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLLaser.BackColor = System.Drawing.Color.White
        Me.lblLLaser.Location = New System.Drawing.Point(120, 35)
        Me.lblLLaser.Name = "lblLLaser"
        Me.lblLLaser.Size = New System.Drawing.Size(104, 16)
        Me.lblLLaser.TabIndex = 4
        Me.lblLLaser.Text = "0"
        Me.lblLLaser.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label171.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label171.Location = New System.Drawing.Point(120, 16)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(104, 16)
        Me.Label171.TabIndex = 3
        Me.Label171.Text = "Leichte Laser"
        Me.Label171.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSRacks.BackColor = System.Drawing.Color.White
        Me.lblSRacks.Location = New System.Drawing.Point(8, 35)
        Me.lblSRacks.Name = "lblSRacks"
        Me.lblSRacks.Size = New System.Drawing.Size(104, 16)
        Me.lblSRacks.TabIndex = 2
        Me.lblSRacks.Text = "0"
        Me.lblSRacks.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label173.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label173.Location = New System.Drawing.Point(8, 16)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(104, 16)
        Me.Label173.TabIndex = 1
        Me.Label173.Text = "Raketenwerfer"
        Me.Label173.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.grbSName.Controls.Add(Me.lblSDeut)
        Me.grbSName.Controls.Add(Me.Label153)
        Me.grbSName.Controls.Add(Me.lblSKrist)
        Me.grbSName.Controls.Add(Me.Label155)
        Me.grbSName.Controls.Add(Me.lblSMet)
        Me.grbSName.Controls.Add(Me.Label160)
        Me.grbSName.Location = New System.Drawing.Point(168, 16)
        Me.grbSName.Name = "grbSName"
        Me.grbSName.Size = New System.Drawing.Size(344, 56)
        Me.grbSName.TabIndex = 13
        Me.grbSName.TabStop = False
        Me.grbSName.Text = "Produnktion - Summe"
        Me.lblSDeut.BackColor = System.Drawing.Color.White
        Me.lblSDeut.Location = New System.Drawing.Point(232, 35)
        Me.lblSDeut.Name = "lblSDeut"
        Me.lblSDeut.Size = New System.Drawing.Size(104, 16)
        Me.lblSDeut.TabIndex = 6
        Me.lblSDeut.Text = "0"
        Me.lblSDeut.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label153.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label153.Location = New System.Drawing.Point(232, 16)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(104, 16)
        Me.Label153.TabIndex = 5
        Me.Label153.Text = "Deuterium"
        Me.Label153.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSKrist.BackColor = System.Drawing.Color.White
        Me.lblSKrist.Location = New System.Drawing.Point(120, 35)
        Me.lblSKrist.Name = "lblSKrist"
        Me.lblSKrist.Size = New System.Drawing.Size(104, 16)
        Me.lblSKrist.TabIndex = 4
        Me.lblSKrist.Text = "0"
        Me.lblSKrist.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label155.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label155.Location = New System.Drawing.Point(120, 16)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(104, 16)
        Me.Label155.TabIndex = 3
        Me.Label155.Text = "Kristall"
        Me.Label155.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSMet.BackColor = System.Drawing.Color.White
        Me.lblSMet.Location = New System.Drawing.Point(8, 35)
        Me.lblSMet.Name = "lblSMet"
        Me.lblSMet.Size = New System.Drawing.Size(104, 16)
        Me.lblSMet.TabIndex = 2
        Me.lblSMet.Text = "0"
        Me.lblSMet.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label160.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label160.Location = New System.Drawing.Point(8, 16)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(104, 16)
        Me.Label160.TabIndex = 1
        Me.Label160.Text = "Metall"
        Me.Label160.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.GroupBox36.Controls.Add(Me.lblSPlasmaF)
        Me.GroupBox36.Controls.Add(Me.lblSGaussF)
        Me.GroupBox36.Controls.Add(Me.lblSIonenF)
        Me.GroupBox36.Controls.Add(Me.lblSschwLF)
        Me.GroupBox36.Controls.Add(Me.lblLLaserF)
        Me.GroupBox36.Controls.Add(Me.lblSRacksF)
        Me.GroupBox36.Location = New System.Drawing.Point(168, 272)
        Me.GroupBox36.Name = "GroupBox36"
        Me.GroupBox36.Size = New System.Drawing.Size(680, 40)
        Me.GroupBox36.TabIndex = 19
        Me.GroupBox36.TabStop = False
        Me.GroupBox36.Text = "Es fehlt"
        Me.lblSPlasmaF.BackColor = System.Drawing.Color.White
        Me.lblSPlasmaF.Location = New System.Drawing.Point(568, 16)
        Me.lblSPlasmaF.Name = "lblSPlasmaF"
        Me.lblSPlasmaF.Size = New System.Drawing.Size(104, 16)
        Me.lblSPlasmaF.TabIndex = 18
        Me.lblSPlasmaF.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSGaussF.BackColor = System.Drawing.Color.White
        Me.lblSGaussF.Location = New System.Drawing.Point(456, 16)
        Me.lblSGaussF.Name = "lblSGaussF"
        Me.lblSGaussF.Size = New System.Drawing.Size(104, 16)
        Me.lblSGaussF.TabIndex = 17
        Me.lblSGaussF.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSIonenF.BackColor = System.Drawing.Color.White
        Me.lblSIonenF.Location = New System.Drawing.Point(344, 16)
        Me.lblSIonenF.Name = "lblSIonenF"
        Me.lblSIonenF.Size = New System.Drawing.Size(104, 16)
        Me.lblSIonenF.TabIndex = 16
        Me.lblSIonenF.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSschwLF.BackColor = System.Drawing.Color.White
        Me.lblSschwLF.Location = New System.Drawing.Point(232, 16)
        Me.lblSschwLF.Name = "lblSschwLF"
        Me.lblSschwLF.Size = New System.Drawing.Size(104, 16)
        Me.lblSschwLF.TabIndex = 15
        Me.lblSschwLF.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLLaserF.BackColor = System.Drawing.Color.White
        Me.lblLLaserF.Location = New System.Drawing.Point(120, 16)
        Me.lblLLaserF.Name = "lblLLaserF"
        Me.lblLLaserF.Size = New System.Drawing.Size(104, 16)
        Me.lblLLaserF.TabIndex = 14
        Me.lblLLaserF.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSRacksF.BackColor = System.Drawing.Color.White
        Me.lblSRacksF.Location = New System.Drawing.Point(8, 16)
        Me.lblSRacksF.Name = "lblSRacksF"
        Me.lblSRacksF.Size = New System.Drawing.Size(104, 16)
        Me.lblSRacksF.TabIndex = 13
        Me.lblSRacksF.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TransenKalk.Controls.Add(Me.GroupBox34)
        Me.TransenKalk.Controls.Add(Me.GroupBox5)
        Me.TransenKalk.Controls.Add(Me.GroupBox4)
        Me.TransenKalk.Location = New System.Drawing.Point(4, 40)
        Me.TransenKalk.Name = "TransenKalk"
        Me.TransenKalk.Size = New System.Drawing.Size(856, 364)
        Me.TransenKalk.TabIndex = 1
        Me.TransenKalk.Text = "Transen-Kalk"
        Me.GroupBox34.Controls.Add(Me.rdbSchiff3)
        Me.GroupBox34.Controls.Add(Me.rdbSchiff2)
        Me.GroupBox34.Controls.Add(Me.rdbSchiff1)
        Me.GroupBox34.Location = New System.Drawing.Point(616, 16)
        Me.GroupBox34.Name = "GroupBox34"
        Me.GroupBox34.Size = New System.Drawing.Size(152, 216)
        Me.GroupBox34.TabIndex = 2
        Me.GroupBox34.TabStop = False
        Me.GroupBox34.Text = "Flotte"
        Me.rdbSchiff3.Location = New System.Drawing.Point(16, 88)
        Me.rdbSchiff3.Name = "rdbSchiff3"
        Me.rdbSchiff3.Size = New System.Drawing.Size(120, 24)
        Me.rdbSchiff3.TabIndex = 2
        Me.rdbSchiff3.Text = "Recycler"
        Me.rdbSchiff2.Checked = True
        Me.rdbSchiff2.Location = New System.Drawing.Point(16, 56)
        Me.rdbSchiff2.Name = "rdbSchiff2"
        Me.rdbSchiff2.Size = New System.Drawing.Size(120, 24)
        Me.rdbSchiff2.TabIndex = 1
        Me.rdbSchiff2.TabStop = True
        Me.rdbSchiff2.Text = "Große Transporter"
        Me.rdbSchiff1.Location = New System.Drawing.Point(16, 24)
        Me.rdbSchiff1.Name = "rdbSchiff1"
        Me.rdbSchiff1.Size = New System.Drawing.Size(120, 24)
        Me.rdbSchiff1.TabIndex = 0
        Me.rdbSchiff1.Text = "Kleiner Transporter"
        Me.GroupBox5.Controls.Add(Me.cmdTKberech)
        Me.GroupBox5.Controls.Add(Me.Label29)
        Me.GroupBox5.Controls.Add(Me.lblTKbtrans)
        Me.GroupBox5.Controls.Add(Me.lblTKSum)
        Me.GroupBox5.Controls.Add(Me.Label8)
        Me.GroupBox5.Location = New System.Drawing.Point(80, 128)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(520, 104)
        Me.GroupBox5.TabIndex = 1
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Ergebnis"
        Me.cmdTKberech.Location = New System.Drawing.Point(376, 48)
        Me.cmdTKberech.Name = "cmdTKberech"
        Me.cmdTKberech.Size = New System.Drawing.Size(72, 24)
        Me.cmdTKberech.TabIndex = 6
        Me.cmdTKberech.Text = "Berechnen"
        Me.Label29.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label29.Location = New System.Drawing.Point(120, 40)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(120, 16)
        Me.Label29.TabIndex = 5
        Me.Label29.Text = "Summe:"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTKbtrans.BackColor = System.Drawing.Color.White
        Me.lblTKbtrans.Location = New System.Drawing.Point(248, 64)
        Me.lblTKbtrans.Name = "lblTKbtrans"
        Me.lblTKbtrans.Size = New System.Drawing.Size(104, 16)
        Me.lblTKbtrans.TabIndex = 4
        Me.lblTKbtrans.Text = "0"
        Me.lblTKbtrans.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTKSum.BackColor = System.Drawing.Color.White
        Me.lblTKSum.Location = New System.Drawing.Point(248, 40)
        Me.lblTKSum.Name = "lblTKSum"
        Me.lblTKSum.Size = New System.Drawing.Size(104, 16)
        Me.lblTKSum.TabIndex = 3
        Me.lblTKSum.Text = "0"
        Me.lblTKSum.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label8.Location = New System.Drawing.Point(120, 64)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(120, 16)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "Benötigte Schiffe:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.GroupBox4.Controls.Add(Me.Label14)
        Me.GroupBox4.Controls.Add(Me.txtTKdeut)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Controls.Add(Me.txtTKkrist)
        Me.GroupBox4.Controls.Add(Me.Label12)
        Me.GroupBox4.Controls.Add(Me.Label1)
        Me.GroupBox4.Controls.Add(Me.txtTKmet)
        Me.GroupBox4.Location = New System.Drawing.Point(80, 16)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(520, 88)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Transen - Kalkulation"
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label14.Location = New System.Drawing.Point(344, 24)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(104, 16)
        Me.Label14.TabIndex = 6
        Me.Label14.Text = "Deuterium"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtTKdeut.Location = New System.Drawing.Point(344, 48)
        Me.txtTKdeut.MaxLength = 12
        Me.txtTKdeut.Name = "txtTKdeut"
        Me.txtTKdeut.Size = New System.Drawing.Size(104, 20)
        Me.txtTKdeut.TabIndex = 5
        Me.txtTKdeut.Text = "0"
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label13.Location = New System.Drawing.Point(232, 24)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(104, 16)
        Me.Label13.TabIndex = 4
        Me.Label13.Text = "Kristall"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtTKkrist.Location = New System.Drawing.Point(232, 48)
        Me.txtTKkrist.MaxLength = 12
        Me.txtTKkrist.Name = "txtTKkrist"
        Me.txtTKkrist.Size = New System.Drawing.Size(104, 20)
        Me.txtTKkrist.TabIndex = 3
        Me.txtTKkrist.Text = "0"
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label12.Location = New System.Drawing.Point(120, 24)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(104, 16)
        Me.Label12.TabIndex = 2
        Me.Label12.Text = "Metall"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label1.Location = New System.Drawing.Point(40, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Rohstoffe:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtTKmet.Location = New System.Drawing.Point(120, 48)
        Me.txtTKmet.MaxLength = 12
        Me.txtTKmet.Name = "txtTKmet"
        Me.txtTKmet.Size = New System.Drawing.Size(104, 20)
        Me.txtTKmet.TabIndex = 0
        Me.txtTKmet.Text = "0"
        Me.Export.Controls.Add(Me.GroupBox54)
        Me.Export.Location = New System.Drawing.Point(4, 40)
        Me.Export.Name = "Export"
        Me.Export.Size = New System.Drawing.Size(856, 364)
        Me.Export.TabIndex = 22
        Me.Export.Text = "BB-Code"
        Me.GroupBox54.Controls.Add(Me.txtbbbox)
        Me.GroupBox54.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox54.Name = "GroupBox54"
        Me.GroupBox54.Size = New System.Drawing.Size(832, 328)
        Me.GroupBox54.TabIndex = 0
        Me.GroupBox54.TabStop = False
        Me.GroupBox54.Text = "Export"
        Me.txtbbbox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtbbbox.Location = New System.Drawing.Point(8, 16)
        Me.txtbbbox.Name = "txtbbbox"
        Me.txtbbbox.Size = New System.Drawing.Size(816, 304)
        Me.txtbbbox.TabIndex = 0
        Me.txtbbbox.Text = ""
        Me.Punkte2.Controls.Add(Me.GroupBox51)
        Me.Punkte2.Controls.Add(Me.GroupBox50)
        Me.Punkte2.Controls.Add(Me.GroupBox52)
        Me.Punkte2.Location = New System.Drawing.Point(4, 40)
        Me.Punkte2.Name = "Punkte2"
        Me.Punkte2.Size = New System.Drawing.Size(856, 364)
        Me.Punkte2.TabIndex = 20
        Me.Punkte2.Text = "Punkte2"
        Me.GroupBox51.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox51.Controls.Add(Me.Label250)
        Me.GroupBox51.Controls.Add(Me.Label252)
        Me.GroupBox51.Controls.Add(Me.Label253)
        Me.GroupBox51.Controls.Add(Me.Label254)
        Me.GroupBox51.Controls.Add(Me.Label255)
        Me.GroupBox51.Controls.Add(Me.Label273)
        Me.GroupBox51.Controls.Add(Me.Label243)
        Me.GroupBox51.Controls.Add(Me.Label244)
        Me.GroupBox51.Controls.Add(Me.Label245)
        Me.GroupBox51.Controls.Add(Me.Label246)
        Me.GroupBox51.Controls.Add(Me.Label247)
        Me.GroupBox51.Controls.Add(Me.Label249)
        Me.GroupBox51.Controls.Add(Me.lblPu12)
        Me.GroupBox51.Controls.Add(Me.lblPu11)
        Me.GroupBox51.Controls.Add(Me.lblPu10)
        Me.GroupBox51.Controls.Add(Me.lblPu9)
        Me.GroupBox51.Controls.Add(Me.lblPu8)
        Me.GroupBox51.Controls.Add(Me.lblPu7)
        Me.GroupBox51.Controls.Add(Me.lblPu6)
        Me.GroupBox51.Controls.Add(Me.lblPu5)
        Me.GroupBox51.Controls.Add(Me.lblPu4)
        Me.GroupBox51.Controls.Add(Me.lblPu3)
        Me.GroupBox51.Controls.Add(Me.lblPu2)
        Me.GroupBox51.Controls.Add(Me.lblPu1)
        Me.GroupBox51.Controls.Add(Me.Label292)
        Me.GroupBox51.Controls.Add(Me.Label302)
        Me.GroupBox51.Location = New System.Drawing.Point(408, 8)
        Me.GroupBox51.Name = "GroupBox51"
        Me.GroupBox51.Size = New System.Drawing.Size(200, 336)
        Me.GroupBox51.TabIndex = 5
        Me.GroupBox51.TabStop = False
        Me.GroupBox51.Text = "Punkte pro Flotte"
        Me.Label250.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.Label250.Location = New System.Drawing.Point(8, 304)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(104, 16)
        Me.Label250.TabIndex = 128
        Me.Label250.Text = "Spiosonden"
        Me.Label250.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label252.BackColor = System.Drawing.Color.White
        Me.Label252.Location = New System.Drawing.Point(8, 280)
        Me.Label252.Name = "Label252"
        Me.Label252.Size = New System.Drawing.Size(104, 16)
        Me.Label252.TabIndex = 127
        Me.Label252.Text = "Recycler "
        Me.Label252.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label253.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.Label253.Location = New System.Drawing.Point(8, 256)
        Me.Label253.Name = "Label253"
        Me.Label253.Size = New System.Drawing.Size(104, 16)
        Me.Label253.TabIndex = 126
        Me.Label253.Text = "Kolo-Schiff"
        Me.Label253.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label254.BackColor = System.Drawing.Color.White
        Me.Label254.Location = New System.Drawing.Point(8, 232)
        Me.Label254.Name = "Label254"
        Me.Label254.Size = New System.Drawing.Size(104, 16)
        Me.Label254.TabIndex = 125
        Me.Label254.Text = "RIP / TS"
        Me.Label254.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label255.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.Label255.Location = New System.Drawing.Point(8, 208)
        Me.Label255.Name = "Label255"
        Me.Label255.Size = New System.Drawing.Size(104, 16)
        Me.Label255.TabIndex = 124
        Me.Label255.Text = "Zerstörer"
        Me.Label255.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label273.BackColor = System.Drawing.Color.White
        Me.Label273.Location = New System.Drawing.Point(8, 184)
        Me.Label273.Name = "Label273"
        Me.Label273.Size = New System.Drawing.Size(104, 16)
        Me.Label273.TabIndex = 123
        Me.Label273.Text = "Bomber"
        Me.Label273.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label243.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.Label243.Location = New System.Drawing.Point(8, 160)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(104, 16)
        Me.Label243.TabIndex = 122
        Me.Label243.Text = "Schlachter"
        Me.Label243.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label244.BackColor = System.Drawing.Color.White
        Me.Label244.Location = New System.Drawing.Point(8, 136)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(104, 16)
        Me.Label244.TabIndex = 121
        Me.Label244.Text = "Kreuzer"
        Me.Label244.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label245.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.Label245.Location = New System.Drawing.Point(8, 112)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(104, 16)
        Me.Label245.TabIndex = 120
        Me.Label245.Text = "Schw. Jgr."
        Me.Label245.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label246.BackColor = System.Drawing.Color.White
        Me.Label246.Location = New System.Drawing.Point(8, 88)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(104, 16)
        Me.Label246.TabIndex = 119
        Me.Label246.Text = "Leichter Jgr."
        Me.Label246.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label247.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.Label247.Location = New System.Drawing.Point(8, 64)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(104, 16)
        Me.Label247.TabIndex = 118
        Me.Label247.Text = "Gr. Transport."
        Me.Label247.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label249.BackColor = System.Drawing.Color.White
        Me.Label249.Location = New System.Drawing.Point(8, 40)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(104, 16)
        Me.Label249.TabIndex = 117
        Me.Label249.Text = "Kl. Transport."
        Me.Label249.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPu12.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblPu12.Location = New System.Drawing.Point(120, 304)
        Me.lblPu12.Name = "lblPu12"
        Me.lblPu12.Size = New System.Drawing.Size(72, 16)
        Me.lblPu12.TabIndex = 113
        Me.lblPu12.Text = "0"
        Me.lblPu12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPu11.BackColor = System.Drawing.Color.White
        Me.lblPu11.Location = New System.Drawing.Point(120, 280)
        Me.lblPu11.Name = "lblPu11"
        Me.lblPu11.Size = New System.Drawing.Size(72, 16)
        Me.lblPu11.TabIndex = 112
        Me.lblPu11.Text = "0"
        Me.lblPu11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPu10.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblPu10.Location = New System.Drawing.Point(120, 256)
        Me.lblPu10.Name = "lblPu10"
        Me.lblPu10.Size = New System.Drawing.Size(72, 16)
        Me.lblPu10.TabIndex = 111
        Me.lblPu10.Text = "0"
        Me.lblPu10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPu9.BackColor = System.Drawing.Color.White
        Me.lblPu9.Location = New System.Drawing.Point(120, 232)
        Me.lblPu9.Name = "lblPu9"
        Me.lblPu9.Size = New System.Drawing.Size(72, 16)
        Me.lblPu9.TabIndex = 110
        Me.lblPu9.Text = "0"
        Me.lblPu9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPu8.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblPu8.Location = New System.Drawing.Point(120, 208)
        Me.lblPu8.Name = "lblPu8"
        Me.lblPu8.Size = New System.Drawing.Size(72, 16)
        Me.lblPu8.TabIndex = 109
        Me.lblPu8.Text = "0"
        Me.lblPu8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPu7.BackColor = System.Drawing.Color.White
        Me.lblPu7.Location = New System.Drawing.Point(120, 184)
        Me.lblPu7.Name = "lblPu7"
        Me.lblPu7.Size = New System.Drawing.Size(72, 16)
        Me.lblPu7.TabIndex = 108
        Me.lblPu7.Text = "0"
        Me.lblPu7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPu6.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblPu6.Location = New System.Drawing.Point(120, 160)
        Me.lblPu6.Name = "lblPu6"
        Me.lblPu6.Size = New System.Drawing.Size(72, 16)
        Me.lblPu6.TabIndex = 93
        Me.lblPu6.Text = "0"
        Me.lblPu6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPu5.BackColor = System.Drawing.Color.White
        Me.lblPu5.Location = New System.Drawing.Point(120, 136)
        Me.lblPu5.Name = "lblPu5"
        Me.lblPu5.Size = New System.Drawing.Size(72, 16)
        Me.lblPu5.TabIndex = 92
        Me.lblPu5.Text = "0"
        Me.lblPu5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPu4.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblPu4.Location = New System.Drawing.Point(120, 112)
        Me.lblPu4.Name = "lblPu4"
        Me.lblPu4.Size = New System.Drawing.Size(72, 16)
        Me.lblPu4.TabIndex = 91
        Me.lblPu4.Text = "0"
        Me.lblPu4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPu3.BackColor = System.Drawing.Color.White
        Me.lblPu3.Location = New System.Drawing.Point(120, 88)
        Me.lblPu3.Name = "lblPu3"
        Me.lblPu3.Size = New System.Drawing.Size(72, 16)
        Me.lblPu3.TabIndex = 90
        Me.lblPu3.Text = "0"
        Me.lblPu3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPu2.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblPu2.Location = New System.Drawing.Point(120, 64)
        Me.lblPu2.Name = "lblPu2"
        Me.lblPu2.Size = New System.Drawing.Size(72, 16)
        Me.lblPu2.TabIndex = 89
        Me.lblPu2.Text = "0"
        Me.lblPu2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPu1.BackColor = System.Drawing.Color.White
        Me.lblPu1.Location = New System.Drawing.Point(120, 40)
        Me.lblPu1.Name = "lblPu1"
        Me.lblPu1.Size = New System.Drawing.Size(72, 16)
        Me.lblPu1.TabIndex = 88
        Me.lblPu1.Text = "0"
        Me.lblPu1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label292.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label292.Location = New System.Drawing.Point(120, 24)
        Me.Label292.Name = "Label292"
        Me.Label292.Size = New System.Drawing.Size(72, 16)
        Me.Label292.TabIndex = 87
        Me.Label292.Text = "Punkte"
        Me.Label292.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label302.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label302.Location = New System.Drawing.Point(8, 24)
        Me.Label302.Name = "Label302"
        Me.Label302.Size = New System.Drawing.Size(104, 16)
        Me.Label302.TabIndex = 77
        Me.Label302.Text = "Flotte"
        Me.Label302.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.GroupBox50.Controls.Add(Me.lblPuFo14)
        Me.GroupBox50.Controls.Add(Me.Label177)
        Me.GroupBox50.Controls.Add(Me.lblPuFo13)
        Me.GroupBox50.Controls.Add(Me.lblPuFo12)
        Me.GroupBox50.Controls.Add(Me.lblPuFo11)
        Me.GroupBox50.Controls.Add(Me.lblPuFo10)
        Me.GroupBox50.Controls.Add(Me.lblPuFo9)
        Me.GroupBox50.Controls.Add(Me.Label251)
        Me.GroupBox50.Controls.Add(Me.Label256)
        Me.GroupBox50.Controls.Add(Me.Label257)
        Me.GroupBox50.Controls.Add(Me.Label259)
        Me.GroupBox50.Controls.Add(Me.Label260)
        Me.GroupBox50.Controls.Add(Me.Label261)
        Me.GroupBox50.Controls.Add(Me.Label262)
        Me.GroupBox50.Controls.Add(Me.lblPuFo8)
        Me.GroupBox50.Controls.Add(Me.lblPuFo7)
        Me.GroupBox50.Controls.Add(Me.lblPuFo6)
        Me.GroupBox50.Controls.Add(Me.lblPuFo5)
        Me.GroupBox50.Controls.Add(Me.lblPuFo4)
        Me.GroupBox50.Controls.Add(Me.lblPuFo3)
        Me.GroupBox50.Controls.Add(Me.lblPuFo2)
        Me.GroupBox50.Controls.Add(Me.lblPuFo1)
        Me.GroupBox50.Controls.Add(Me.Label225)
        Me.GroupBox50.Controls.Add(Me.Label226)
        Me.GroupBox50.Controls.Add(Me.Label227)
        Me.GroupBox50.Controls.Add(Me.Label232)
        Me.GroupBox50.Controls.Add(Me.Label233)
        Me.GroupBox50.Controls.Add(Me.Label234)
        Me.GroupBox50.Controls.Add(Me.Label235)
        Me.GroupBox50.Controls.Add(Me.Label236)
        Me.GroupBox50.Controls.Add(Me.Label220)
        Me.GroupBox50.Controls.Add(Me.Label239)
        Me.GroupBox50.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox50.Name = "GroupBox50"
        Me.GroupBox50.Size = New System.Drawing.Size(392, 336)
        Me.GroupBox50.TabIndex = 4
        Me.GroupBox50.TabStop = False
        Me.GroupBox50.Text = "Punkte pro Forschung"
        Me.lblPuFo14.BackColor = System.Drawing.Color.White
        Me.lblPuFo14.Location = New System.Drawing.Point(312, 136)
        Me.lblPuFo14.Name = "lblPuFo14"
        Me.lblPuFo14.Size = New System.Drawing.Size(72, 16)
        Me.lblPuFo14.TabIndex = 114
        Me.lblPuFo14.Text = "0"
        Me.lblPuFo14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label177.BackColor = System.Drawing.Color.White
        Me.Label177.Location = New System.Drawing.Point(200, 136)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(104, 16)
        Me.Label177.TabIndex = 113
        Me.Label177.Text = "Forschungsnetzw."
        Me.Label177.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPuFo13.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblPuFo13.Location = New System.Drawing.Point(312, 112)
        Me.lblPuFo13.Name = "lblPuFo13"
        Me.lblPuFo13.Size = New System.Drawing.Size(72, 16)
        Me.lblPuFo13.TabIndex = 112
        Me.lblPuFo13.Text = "0"
        Me.lblPuFo13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPuFo12.BackColor = System.Drawing.Color.White
        Me.lblPuFo12.Location = New System.Drawing.Point(312, 88)
        Me.lblPuFo12.Name = "lblPuFo12"
        Me.lblPuFo12.Size = New System.Drawing.Size(72, 16)
        Me.lblPuFo12.TabIndex = 111
        Me.lblPuFo12.Text = "0"
        Me.lblPuFo12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPuFo11.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblPuFo11.Location = New System.Drawing.Point(312, 64)
        Me.lblPuFo11.Name = "lblPuFo11"
        Me.lblPuFo11.Size = New System.Drawing.Size(72, 16)
        Me.lblPuFo11.TabIndex = 110
        Me.lblPuFo11.Text = "0"
        Me.lblPuFo11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPuFo10.BackColor = System.Drawing.Color.White
        Me.lblPuFo10.Location = New System.Drawing.Point(312, 40)
        Me.lblPuFo10.Name = "lblPuFo10"
        Me.lblPuFo10.Size = New System.Drawing.Size(72, 16)
        Me.lblPuFo10.TabIndex = 109
        Me.lblPuFo10.Text = "0"
        Me.lblPuFo10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPuFo9.BackColor = System.Drawing.Color.White
        Me.lblPuFo9.Location = New System.Drawing.Point(120, 232)
        Me.lblPuFo9.Name = "lblPuFo9"
        Me.lblPuFo9.Size = New System.Drawing.Size(72, 16)
        Me.lblPuFo9.TabIndex = 108
        Me.lblPuFo9.Text = "0"
        Me.lblPuFo9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label251.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label251.Location = New System.Drawing.Point(312, 24)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(72, 16)
        Me.Label251.TabIndex = 107
        Me.Label251.Text = "Punkte"
        Me.Label251.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label256.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
    End Sub

End Class
