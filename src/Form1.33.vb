Imports System
Imports System.Math
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Vom Windows Form Designer generierter Code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart19()
        '
        'txtVmet
        '
        Me.txtVmet.Size = New System.Drawing.Size(96, 20)
        Me.txtVmet.TabIndex = 1
        Me.txtVmet.Text = "2,5"
        '
        'cmbVerh
        '
        Me.cmbVerh.Items.AddRange(New Object() {"100", "95", "90", "85", "80", "75", "70", "65", "60", "55", "50", "45", "40", "35", "30", "25", "20", "15", "10", "5", "0"})
        Me.cmbVerh.Location = New System.Drawing.Point(288, 104)
        Me.cmbVerh.Name = "cmbVerh"
        Me.cmbVerh.Size = New System.Drawing.Size(56, 21)
        Me.cmbVerh.TabIndex = 11
        Me.cmbVerh.Text = "100"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label2.Location = New System.Drawing.Point(80, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 16)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "Metall (3)"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label5.Location = New System.Drawing.Point(8, 50)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(64, 16)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "Verhältnis:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtVdeut
        '
        Me.txtVdeut.Location = New System.Drawing.Point(288, 48)
        Me.txtVdeut.MaxLength = 4
        Me.txtVdeut.Name = "txtVdeut"
        Me.txtVdeut.Size = New System.Drawing.Size(104, 20)
        Me.txtVdeut.TabIndex = 3
        Me.txtVdeut.Text = "1"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label6.Location = New System.Drawing.Point(8, 74)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(64, 16)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "Menge:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label7.Location = New System.Drawing.Point(56, 106)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(152, 16)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = "Gewünschtes Verhältnis an:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtVkrist
        '
        Me.txtVkrist.Location = New System.Drawing.Point(184, 48)
        Me.txtVkrist.MaxLength = 4
        Me.txtVkrist.Name = "txtVkrist"
        Me.txtVkrist.Size = New System.Drawing.Size(96, 20)
        Me.txtVkrist.TabIndex = 2
        Me.txtVkrist.Text = "1,5"
        '
        'lblgewverh
        '
        Me.lblgewverh.BackColor = System.Drawing.Color.White
        Me.lblgewverh.Location = New System.Drawing.Point(216, 106)
        Me.lblgewverh.Name = "lblgewverh"
        Me.lblgewverh.Size = New System.Drawing.Size(64, 16)
        Me.lblgewverh.TabIndex = 19
        Me.lblgewverh.Text = "Metall"
        Me.lblgewverh.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtEing
        '
        Me.txtEing.Location = New System.Drawing.Point(80, 72)
        Me.txtEing.MaxLength = 12
        Me.txtEing.Name = "txtEing"
        Me.txtEing.Size = New System.Drawing.Size(96, 20)
        Me.txtEing.TabIndex = 4
        Me.txtEing.Text = ""
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label130)
        Me.GroupBox2.Controls.Add(Me.Label129)
        Me.GroupBox2.Controls.Add(Me.lblBTranse)
        Me.GroupBox2.Controls.Add(Me.lblBtransl)
        Me.GroupBox2.Location = New System.Drawing.Point(544, 16)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(128, 248)
        Me.GroupBox2.TabIndex = 25
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Ben. Transporter"
        '
        'Label130
        '
        Me.Label130.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label130.Location = New System.Drawing.Point(16, 184)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(96, 16)
        Me.Label130.TabIndex = 10
        Me.Label130.Text = "Lieferung"
        Me.Label130.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label129
        '
        Me.Label129.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label129.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label129.Location = New System.Drawing.Point(16, 48)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(96, 16)
        Me.Label129.TabIndex = 9
        Me.Label129.Text = "Transport"
        Me.Label129.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblBTranse
        '
        Me.lblBTranse.BackColor = System.Drawing.Color.White
        Me.lblBTranse.Location = New System.Drawing.Point(16, 208)
        Me.lblBTranse.Name = "lblBTranse"
        Me.lblBTranse.Size = New System.Drawing.Size(96, 13)
        Me.lblBTranse.TabIndex = 8
        Me.lblBTranse.Text = "0"
        Me.lblBTranse.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblBtransl
        '
        Me.lblBtransl.BackColor = System.Drawing.Color.White
        Me.lblBtransl.Location = New System.Drawing.Point(16, 72)
        Me.lblBtransl.Name = "lblBtransl"
        Me.lblBtransl.Size = New System.Drawing.Size(96, 13)
        Me.lblBtransl.TabIndex = 7
        Me.lblBtransl.Text = "0"
        Me.lblBtransl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblErg2)
        Me.GroupBox1.Controls.Add(Me.lblErg1)
        Me.GroupBox1.Controls.Add(Me.txtErg2)
        Me.GroupBox1.Controls.Add(Me.txtErg1)
        Me.GroupBox1.Location = New System.Drawing.Point(136, 168)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(400, 96)
        Me.GroupBox1.TabIndex = 24
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Ergibt:"
        '
        'lblErg2
        '
        Me.lblErg2.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.lblErg2.Location = New System.Drawing.Point(184, 32)
        Me.lblErg2.Name = "lblErg2"
        Me.lblErg2.Size = New System.Drawing.Size(96, 16)
        Me.lblErg2.TabIndex = 22
        Me.lblErg2.Text = "Kristall"
        Me.lblErg2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblErg1
        '
        Me.lblErg1.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.lblErg1.Location = New System.Drawing.Point(80, 32)
        Me.lblErg1.Name = "lblErg1"
        Me.lblErg1.Size = New System.Drawing.Size(96, 16)
        Me.lblErg1.TabIndex = 21
        Me.lblErg1.Text = "Metall"
        Me.lblErg1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtErg2
        '
        Me.txtErg2.BackColor = System.Drawing.Color.White
        Me.txtErg2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtErg2.Location = New System.Drawing.Point(184, 56)
        Me.txtErg2.MaxLength = 0
        Me.txtErg2.Name = "txtErg2"
        Me.txtErg2.ReadOnly = True
        Me.txtErg2.Size = New System.Drawing.Size(96, 13)
        Me.txtErg2.TabIndex = 9
        Me.txtErg2.Text = "0"
        '
        'txtErg1
        '
        Me.txtErg1.BackColor = System.Drawing.Color.White
        Me.txtErg1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtErg1.Location = New System.Drawing.Point(80, 56)
        Me.txtErg1.MaxLength = 0
        Me.txtErg1.Name = "txtErg1"
        Me.txtErg1.ReadOnly = True
        Me.txtErg1.Size = New System.Drawing.Size(96, 13)
        Me.txtErg1.TabIndex = 8
        Me.txtErg1.Text = "0"
        '
        'Gravi
        '
        Me.Gravi.Controls.Add(Me.GroupBox39)
        Me.Gravi.Controls.Add(Me.GroupBox38)
        Me.Gravi.Controls.Add(Me.GroupBox37)
        Me.Gravi.Location = New System.Drawing.Point(4, 40)
        Me.Gravi.Name = "Gravi"
        Me.Gravi.Size = New System.Drawing.Size(856, 364)
        Me.Gravi.TabIndex = 15
        Me.Gravi.Text = "Gravirechner"
        '
        'GroupBox39
        '
        Me.GroupBox39.Controls.Add(Me.txtGNani)
        Me.GroupBox39.Controls.Add(Me.lblGBauzSoSa)
        Me.GroupBox39.Controls.Add(Me.Label197)
        Me.GroupBox39.Controls.Add(Me.Label195)
        Me.GroupBox39.Controls.Add(Me.Label190)
        Me.GroupBox39.Controls.Add(Me.lblGZeitDeutS)
        Me.GroupBox39.Controls.Add(Me.lblGZeitKristS)
        Me.GroupBox39.Controls.Add(Me.Label193)
        Me.GroupBox39.Controls.Add(Me.Label194)
        Me.GroupBox39.Controls.Add(Me.lblGPlan)
        Me.GroupBox39.Controls.Add(Me.lblGZeitDeutP)
        Me.GroupBox39.Controls.Add(Me.lblGZeitKristP)
        Me.GroupBox39.Controls.Add(Me.Label183)
        Me.GroupBox39.Controls.Add(Me.Label184)
        Me.GroupBox39.Controls.Add(Me.Label176)
        Me.GroupBox39.Controls.Add(Me.Label180)
        Me.GroupBox39.Controls.Add(Me.Label181)
        Me.GroupBox39.Controls.Add(Me.Label175)
        Me.GroupBox39.Controls.Add(Me.lblGKKrist)
        Me.GroupBox39.Controls.Add(Me.lblGKDeut)
        Me.GroupBox39.Location = New System.Drawing.Point(176, 136)
        Me.GroupBox39.Name = "GroupBox39"
        Me.GroupBox39.Size = New System.Drawing.Size(664, 208)
        Me.GroupBox39.TabIndex = 3
        Me.GroupBox39.TabStop = False
        Me.GroupBox39.Text = "Produktion"
        '
        'txtGNani
        '
        Me.txtGNani.Location = New System.Drawing.Point(288, 150)
        Me.txtGNani.MaxLength = 2
        Me.txtGNani.Name = "txtGNani"
        Me.txtGNani.Size = New System.Drawing.Size(80, 20)
        Me.txtGNani.TabIndex = 167
        Me.txtGNani.Text = "0"
        '
        'lblGBauzSoSa
        '
        Me.lblGBauzSoSa.BackColor = System.Drawing.Color.White
        Me.lblGBauzSoSa.Location = New System.Drawing.Point(160, 176)
        Me.lblGBauzSoSa.Name = "lblGBauzSoSa"
        Me.lblGBauzSoSa.Size = New System.Drawing.Size(208, 16)
        Me.lblGBauzSoSa.TabIndex = 166
        Me.lblGBauzSoSa.Text = "00:00:00"
        Me.lblGBauzSoSa.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label197
        '
        Me.Label197.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label197.Location = New System.Drawing.Point(160, 152)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(120, 16)
        Me.Label197.TabIndex = 165
        Me.Label197.Text = "Nanitenfabrik  (Stufe):"
        Me.Label197.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label195
        '
        Me.Label195.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label195.Location = New System.Drawing.Point(160, 128)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(208, 16)
        Me.Label195.TabIndex = 163
        Me.Label195.Text = "Benötigte Zeit zum Bau der Sol.Sat."
        Me.Label195.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label190
        '
        Me.Label190.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label190.Location = New System.Drawing.Point(336, 48)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(168, 16)
        Me.Label190.TabIndex = 162
        Me.Label190.Text = "Summe"
        Me.Label190.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGZeitDeutS
        '
        Me.lblGZeitDeutS.BackColor = System.Drawing.Color.White
        Me.lblGZeitDeutS.Location = New System.Drawing.Point(424, 96)
        Me.lblGZeitDeutS.Name = "lblGZeitDeutS"
        Me.lblGZeitDeutS.Size = New System.Drawing.Size(80, 16)
        Me.lblGZeitDeutS.TabIndex = 161
        Me.lblGZeitDeutS.Text = "00:00:00"
        Me.lblGZeitDeutS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblGZeitKristS
        '
        Me.lblGZeitKristS.BackColor = System.Drawing.Color.White
        Me.lblGZeitKristS.Location = New System.Drawing.Point(336, 96)
        Me.lblGZeitKristS.Name = "lblGZeitKristS"
        Me.lblGZeitKristS.Size = New System.Drawing.Size(80, 16)
        Me.lblGZeitKristS.TabIndex = 160
        Me.lblGZeitKristS.Text = "00:00:00"
        Me.lblGZeitKristS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label193
        '
        Me.Label193.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label193.Location = New System.Drawing.Point(336, 72)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(80, 16)
        Me.Label193.TabIndex = 159
        Me.Label193.Text = "Kristall"
        Me.Label193.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label194
        '
        Me.Label194.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label194.Location = New System.Drawing.Point(424, 72)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(80, 16)
        Me.Label194.TabIndex = 158
        Me.Label194.Text = "Deuterium"
        Me.Label194.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblGPlan
        '
        Me.lblGPlan.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.lblGPlan.Location = New System.Drawing.Point(160, 48)
        Me.lblGPlan.Name = "lblGPlan"
        Me.lblGPlan.Size = New System.Drawing.Size(168, 16)
        Me.lblGPlan.TabIndex = 157
        Me.lblGPlan.Text = "Planet"
        Me.lblGPlan.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGZeitDeutP
        '
        Me.lblGZeitDeutP.BackColor = System.Drawing.Color.White
        Me.lblGZeitDeutP.Location = New System.Drawing.Point(248, 96)
        Me.lblGZeitDeutP.Name = "lblGZeitDeutP"
        Me.lblGZeitDeutP.Size = New System.Drawing.Size(80, 16)
        Me.lblGZeitDeutP.TabIndex = 156
        Me.lblGZeitDeutP.Text = "00:00:00"
        Me.lblGZeitDeutP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblGZeitKristP
        '
        Me.lblGZeitKristP.BackColor = System.Drawing.Color.White
        Me.lblGZeitKristP.Location = New System.Drawing.Point(160, 96)
        Me.lblGZeitKristP.Name = "lblGZeitKristP"
        Me.lblGZeitKristP.Size = New System.Drawing.Size(80, 16)
        Me.lblGZeitKristP.TabIndex = 155
        Me.lblGZeitKristP.Text = "000T 00:00:00"
        Me.lblGZeitKristP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label183
        '
        Me.Label183.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label183.Location = New System.Drawing.Point(160, 72)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(80, 16)
        Me.Label183.TabIndex = 154
        Me.Label183.Text = "Kristall"
        Me.Label183.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label184
        '
        Me.Label184.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label184.Location = New System.Drawing.Point(248, 72)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(80, 16)
        Me.Label184.TabIndex = 153
        Me.Label184.Text = "Deuterium"
        Me.Label184.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label176
        '
        Me.Label176.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label176.Location = New System.Drawing.Point(160, 24)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(344, 16)
        Me.Label176.TabIndex = 152
        Me.Label176.Text = "Zeitraum zur Produktion auf "
        Me.Label176.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label180
        '
        Me.Label180.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label180.Location = New System.Drawing.Point(16, 72)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(64, 16)
        Me.Label180.TabIndex = 146
        Me.Label180.Text = "Kristall"
        Me.Label180.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label181
        '
        Me.Label181.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label181.Location = New System.Drawing.Point(88, 72)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(64, 16)
        Me.Label181.TabIndex = 145
        Me.Label181.Text = "Deuterium"
        Me.Label181.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label175
        '
        Me.Label175.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label175.Location = New System.Drawing.Point(16, 48)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(136, 16)
        Me.Label175.TabIndex = 151
        Me.Label175.Text = "Kosten"
        Me.Label175.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGKKrist
        '
        Me.lblGKKrist.BackColor = System.Drawing.Color.White
        Me.lblGKKrist.Location = New System.Drawing.Point(16, 96)
        Me.lblGKKrist.Name = "lblGKKrist"
        Me.lblGKKrist.Size = New System.Drawing.Size(64, 16)
        Me.lblGKKrist.TabIndex = 149
        Me.lblGKKrist.Text = "0"
        Me.lblGKKrist.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblGKDeut
        '
        Me.lblGKDeut.BackColor = System.Drawing.Color.White
        Me.lblGKDeut.Location = New System.Drawing.Point(88, 96)
        Me.lblGKDeut.Name = "lblGKDeut"
        Me.lblGKDeut.Size = New System.Drawing.Size(64, 16)
        Me.lblGKDeut.TabIndex = 148
        Me.lblGKDeut.Text = "0"
        Me.lblGKDeut.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox38
        '
        Me.GroupBox38.Controls.Add(Me.lblGBenSoSa)
        Me.GroupBox38.Controls.Add(Me.Label142)
        Me.GroupBox38.Controls.Add(Me.Label132)
        Me.GroupBox38.Controls.Add(Me.Label172)
        Me.GroupBox38.Controls.Add(Me.Label174)
        Me.GroupBox38.Controls.Add(Me.lblGBenEn)
        Me.GroupBox38.Controls.Add(Me.Label168)
        Me.GroupBox38.Controls.Add(Me.lblGGesEn)
        Me.GroupBox38.Controls.Add(Me.Label166)
        Me.GroupBox38.Controls.Add(Me.Label146)
        Me.GroupBox38.Controls.Add(Me.lblGSolSat)
        Me.GroupBox38.Controls.Add(Me.lblGFus)
        Me.GroupBox38.Controls.Add(Me.lblGSol)
        Me.GroupBox38.Controls.Add(Me.Label154)
        Me.GroupBox38.Controls.Add(Me.Label158)
        Me.GroupBox38.Controls.Add(Me.Label162)
        Me.GroupBox38.Location = New System.Drawing.Point(176, 16)
        Me.GroupBox38.Name = "GroupBox38"
        Me.GroupBox38.Size = New System.Drawing.Size(664, 104)
        Me.GroupBox38.TabIndex = 2
        Me.GroupBox38.TabStop = False
        Me.GroupBox38.Text = "Energieproduktion"
        '
        'lblGBenSoSa
        '
        Me.lblGBenSoSa.BackColor = System.Drawing.Color.White
        Me.lblGBenSoSa.Location = New System.Drawing.Point(536, 72)
        Me.lblGBenSoSa.Name = "lblGBenSoSa"
        Me.lblGBenSoSa.Size = New System.Drawing.Size(88, 16)
        Me.lblGBenSoSa.TabIndex = 147
        Me.lblGBenSoSa.Text = "0"
        Me.lblGBenSoSa.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label142
        '
        Me.Label142.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label142.Location = New System.Drawing.Point(536, 48)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(88, 16)
        Me.Label142.TabIndex = 146
        Me.Label142.Text = "Solarsatelliten"
        Me.Label142.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label132
        '
        Me.Label132.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label132.Location = New System.Drawing.Point(440, 24)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(184, 16)
        Me.Label132.TabIndex = 145
        Me.Label132.Text = "Noch benötigte"
        Me.Label132.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label172
        '
        Me.Label172.BackColor = System.Drawing.Color.White
        Me.Label172.Location = New System.Drawing.Point(336, 72)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(96, 16)
        Me.Label172.TabIndex = 144
        Me.Label172.Text = "300.000"
        Me.Label172.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label174
        '
        Me.Label174.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label174.Location = New System.Drawing.Point(336, 48)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(96, 16)
        Me.Label174.TabIndex = 143
        Me.Label174.Text = "Benötigte Energie"
        Me.Label174.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblGBenEn
        '
        Me.lblGBenEn.BackColor = System.Drawing.Color.White
        Me.lblGBenEn.Location = New System.Drawing.Point(440, 72)
        Me.lblGBenEn.Name = "lblGBenEn"
        Me.lblGBenEn.Size = New System.Drawing.Size(88, 16)
        Me.lblGBenEn.TabIndex = 142
        Me.lblGBenEn.Text = "0"
        Me.lblGBenEn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label168
        '
        Me.Label168.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label168.Location = New System.Drawing.Point(440, 48)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(88, 16)
        Me.Label168.TabIndex = 141
        Me.Label168.Text = "Energie"
        Me.Label168.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblGGesEn
        '
        Me.lblGGesEn.BackColor = System.Drawing.Color.White
        Me.lblGGesEn.Location = New System.Drawing.Point(232, 72)
        Me.lblGGesEn.Name = "lblGGesEn"
        Me.lblGGesEn.Size = New System.Drawing.Size(96, 16)
        Me.lblGGesEn.TabIndex = 140
        Me.lblGGesEn.Text = "0"
        Me.lblGGesEn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label166
        '
        Me.Label166.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label166.Location = New System.Drawing.Point(232, 48)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(96, 16)
        Me.Label166.TabIndex = 139
        Me.Label166.Text = "Gesamtenergie"
        Me.Label166.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label146
        '
        Me.Label146.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label146.Location = New System.Drawing.Point(16, 24)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(208, 16)
        Me.Label146.TabIndex = 138
        Me.Label146.Text = "Aktuelle Energieproduktion"
        Me.Label146.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGSolSat
        '
        Me.lblGSolSat.BackColor = System.Drawing.Color.White
        Me.lblGSolSat.Location = New System.Drawing.Point(160, 72)
        Me.lblGSolSat.Name = "lblGSolSat"
        Me.lblGSolSat.Size = New System.Drawing.Size(64, 16)
        Me.lblGSolSat.TabIndex = 137
        Me.lblGSolSat.Text = "0"
        Me.lblGSolSat.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblGFus
        '
        Me.lblGFus.BackColor = System.Drawing.Color.White
        Me.lblGFus.Location = New System.Drawing.Point(88, 72)
        Me.lblGFus.Name = "lblGFus"
        Me.lblGFus.Size = New System.Drawing.Size(64, 16)
        Me.lblGFus.TabIndex = 136
        Me.lblGFus.Text = "0"
        Me.lblGFus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblGSol
        '
        Me.lblGSol.BackColor = System.Drawing.Color.White
        Me.lblGSol.Location = New System.Drawing.Point(16, 72)
        Me.lblGSol.Name = "lblGSol"
        Me.lblGSol.Size = New System.Drawing.Size(64, 16)
        Me.lblGSol.TabIndex = 135
        Me.lblGSol.Text = "0"
        Me.lblGSol.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label154
        '
        Me.Label154.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label154.Location = New System.Drawing.Point(160, 48)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(64, 16)
        Me.Label154.TabIndex = 134
        Me.Label154.Text = "Sol.Sat."
        Me.Label154.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label158
        '
        Me.Label158.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label158.Location = New System.Drawing.Point(88, 48)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(64, 16)
        Me.Label158.TabIndex = 133
        Me.Label158.Text = "Fusion"
        Me.Label158.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label162
        '
        Me.Label162.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label162.Location = New System.Drawing.Point(16, 48)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(64, 16)
        Me.Label162.TabIndex = 132
        Me.Label162.Text = "Solarkraft"
        Me.Label162.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox37
        '
        Me.GroupBox37.Controls.Add(Me.ckbGEinbez)
        Me.GroupBox37.Controls.Add(Me.Label314)
        Me.GroupBox37.Controls.Add(Me.Label313)
        Me.GroupBox37.Controls.Add(Me.txtGDeut)
        Me.GroupBox37.Controls.Add(Me.txtGKrist)
        Me.GroupBox37.Controls.Add(Me.cmdGBerech)
        Me.GroupBox37.Controls.Add(Me.lstGAusw)
        Me.GroupBox37.Location = New System.Drawing.Point(8, 16)
        Me.GroupBox37.Name = "GroupBox37"
        Me.GroupBox37.Size = New System.Drawing.Size(160, 328)
        Me.GroupBox37.TabIndex = 1
        Me.GroupBox37.TabStop = False
        Me.GroupBox37.Text = "Planeten"
        '
        'ckbGEinbez
        '
        Me.ckbGEinbez.Location = New System.Drawing.Point(8, 192)
        Me.ckbGEinbez.Name = "ckbGEinbez"
        Me.ckbGEinbez.Size = New System.Drawing.Size(144, 32)
        Me.ckbGEinbez.TabIndex = 12
        Me.ckbGEinbez.Text = "vorhanden Rohstoffe einbeziehen"
        '
        'Label314
        '
        Me.Label314.Location = New System.Drawing.Point(80, 224)
        Me.Label314.Name = "Label314"
        Me.Label314.Size = New System.Drawing.Size(72, 16)
        Me.Label314.TabIndex = 10
        Me.Label314.Text = "Deuterium"
        '
        'Label313
        '
        Me.Label313.Location = New System.Drawing.Point(8, 224)
        Me.Label313.Name = "Label313"
        Me.Label313.Size = New System.Drawing.Size(72, 16)
        Me.Label313.TabIndex = 9
        Me.Label313.Text = "Kristall"
        '
        'txtGDeut
        '
        Me.txtGDeut.Location = New System.Drawing.Point(80, 240)
        Me.txtGDeut.MaxLength = 10
        Me.txtGDeut.Name = "txtGDeut"
        Me.txtGDeut.Size = New System.Drawing.Size(72, 20)
        Me.txtGDeut.TabIndex = 8
        Me.txtGDeut.Text = "0"
        '
        'txtGKrist
        '
        Me.txtGKrist.Location = New System.Drawing.Point(8, 240)
        Me.txtGKrist.MaxLength = 10
        Me.txtGKrist.Name = "txtGKrist"
        Me.txtGKrist.Size = New System.Drawing.Size(72, 20)
        Me.txtGKrist.TabIndex = 7
        Me.txtGKrist.Text = "0"
        '
        'cmdGBerech
        '
        Me.cmdGBerech.Location = New System.Drawing.Point(40, 272)
        Me.cmdGBerech.Name = "cmdGBerech"
        Me.cmdGBerech.Size = New System.Drawing.Size(80, 24)
        Me.cmdGBerech.TabIndex = 6
        Me.cmdGBerech.Text = "Berechnen"
        '
        'lstGAusw
        '
        Me.lstGAusw.Location = New System.Drawing.Point(8, 16)
        Me.lstGAusw.Name = "lstGAusw"
        Me.lstGAusw.Size = New System.Drawing.Size(144, 121)
        Me.lstGAusw.TabIndex = 0
        '
        'Flugzeiten
        '
        Me.Flugzeiten.Controls.Add(Me.GroupBox30)
        Me.Flugzeiten.Controls.Add(Me.GroupBox22)
        Me.Flugzeiten.Controls.Add(Me.GroupBox21)
        Me.Flugzeiten.Controls.Add(Me.GroupBox20)
        Me.Flugzeiten.Location = New System.Drawing.Point(4, 40)
        Me.Flugzeiten.Name = "Flugzeiten"
        Me.Flugzeiten.Size = New System.Drawing.Size(856, 364)
        Me.Flugzeiten.TabIndex = 6
        Me.Flugzeiten.Text = "Flugzeiten"
        '
        'GroupBox30
        '
        Me.GroupBox30.Controls.Add(Me.radFZiel)
        Me.GroupBox30.Controls.Add(Me.radFStart)
        Me.GroupBox30.Controls.Add(Me.txtFHyper)
        Me.GroupBox30.Controls.Add(Me.txtFImp)
        Me.GroupBox30.Controls.Add(Me.txtFVerb)
        Me.GroupBox30.Controls.Add(Me.lblFHyperColor)
        Me.GroupBox30.Controls.Add(Me.lblFImpColor)
        Me.GroupBox30.Controls.Add(Me.lblFVerbColor)
        Me.GroupBox30.Controls.Add(Me.lstEAusw1)
        Me.GroupBox30.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Size = New System.Drawing.Size(184, 320)
        Me.GroupBox30.TabIndex = 6
        Me.GroupBox30.TabStop = False
        Me.GroupBox30.Text = "Planeten"
        '
        'radFZiel
        '
        Me.radFZiel.Location = New System.Drawing.Point(104, 176)
        Me.radFZiel.Name = "radFZiel"
        Me.radFZiel.Size = New System.Drawing.Size(48, 24)
        Me.radFZiel.TabIndex = 8
        Me.radFZiel.Text = "Ziel"
        '
        'radFStart
        '
        Me.radFStart.Checked = True
        Me.radFStart.Location = New System.Drawing.Point(32, 176)
        Me.radFStart.Name = "radFStart"
        Me.radFStart.Size = New System.Drawing.Size(48, 24)
        Me.radFStart.TabIndex = 7
        Me.radFStart.TabStop = True
        Me.radFStart.Text = "Start"
        '
        'txtFHyper
        '
        Me.txtFHyper.Location = New System.Drawing.Point(136, 272)
        Me.txtFHyper.MaxLength = 2
        Me.txtFHyper.Name = "txtFHyper"
        Me.txtFHyper.Size = New System.Drawing.Size(32, 20)
        Me.txtFHyper.TabIndex = 6
        Me.txtFHyper.Text = "1"
        '
        'txtFImp
        '
        Me.txtFImp.Location = New System.Drawing.Point(136, 248)
        Me.txtFImp.MaxLength = 2
        Me.txtFImp.Name = "txtFImp"
        Me.txtFImp.Size = New System.Drawing.Size(32, 20)
        Me.txtFImp.TabIndex = 5
        Me.txtFImp.Text = "1"
        '
        'txtFVerb
        '
        Me.txtFVerb.Location = New System.Drawing.Point(136, 224)
        Me.txtFVerb.MaxLength = 2
        Me.txtFVerb.Name = "txtFVerb"
        Me.txtFVerb.Size = New System.Drawing.Size(32, 20)
        Me.txtFVerb.TabIndex = 4
        Me.txtFVerb.Text = "1"
        '
        'lblFHyperColor
        '
        Me.lblFHyperColor.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.lblFHyperColor.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblFHyperColor.Location = New System.Drawing.Point(16, 274)
        Me.lblFHyperColor.Name = "lblFHyperColor"
        Me.lblFHyperColor.Size = New System.Drawing.Size(112, 16)
        Me.lblFHyperColor.TabIndex = 3
        Me.lblFHyperColor.Text = "Hyperraumantrieb"
        Me.lblFHyperColor.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFImpColor
        '
        Me.lblFImpColor.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.lblFImpColor.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblFImpColor.Location = New System.Drawing.Point(16, 250)
        Me.lblFImpColor.Name = "lblFImpColor"
        Me.lblFImpColor.Size = New System.Drawing.Size(112, 16)
        Me.lblFImpColor.TabIndex = 2
        Me.lblFImpColor.Text = "Impulstriebwerk"
        Me.lblFImpColor.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFVerbColor
        '
        Me.lblFVerbColor.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.lblFVerbColor.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblFVerbColor.Location = New System.Drawing.Point(16, 226)
        Me.lblFVerbColor.Name = "lblFVerbColor"
        Me.lblFVerbColor.Size = New System.Drawing.Size(112, 16)
        Me.lblFVerbColor.TabIndex = 1
        Me.lblFVerbColor.Text = "Verbrennungstriebw"
        Me.lblFVerbColor.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lstEAusw1
        '
        Me.lstEAusw1.Location = New System.Drawing.Point(16, 24)
        Me.lstEAusw1.Name = "lstEAusw1"
        Me.lstEAusw1.Size = New System.Drawing.Size(152, 134)
        Me.lstEAusw1.TabIndex = 0
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.lblFSpioColor)
        Me.GroupBox22.Controls.Add(Me.lblFRecColor)
        Me.GroupBox22.Controls.Add(Me.lblFKoloColor)
        Me.GroupBox22.Controls.Add(Me.lblFRipColor)
        Me.GroupBox22.Controls.Add(Me.lblFZerstColor)
        Me.GroupBox22.Controls.Add(Me.lblFBomberColor)
        Me.GroupBox22.Controls.Add(Me.lblFSchlColor)
        Me.GroupBox22.Controls.Add(Me.lblFKreuzColor)
        Me.GroupBox22.Controls.Add(Me.lblFSchwJgrColor)
        Me.GroupBox22.Controls.Add(Me.lblFLeiJgrColor)
        Me.GroupBox22.Controls.Add(Me.lblFGrTransColor)
        Me.GroupBox22.Controls.Add(Me.lblFKlTransColor)
        Me.GroupBox22.Controls.Add(Me.txtFSpio)
        Me.GroupBox22.Controls.Add(Me.txtFRec)
    End Sub
#End Region

End Class
