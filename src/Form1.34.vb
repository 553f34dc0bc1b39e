Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Partial Public Class Form1
	Inherits System.Windows.Forms.Form
	
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponentPart20()
		Me.GroupBox22.Controls.Add(txtFKolo)
		Me.GroupBox22.Controls.Add(txtFRip)
		Me.GroupBox22.Controls.Add(txtFZerst)
		Me.GroupBox22.Controls.Add(txtFBomber)
		Me.GroupBox22.Controls.Add(txtFSchlachter)
		Me.GroupBox22.Controls.Add(txtFKreuzer)
		Me.GroupBox22.Controls.Add(txtFshwJgr)
		Me.GroupBox22.Controls.Add(txtFleiJgr)
		Me.GroupBox22.Controls.Add(txtFgrTrans)
		Me.GroupBox22.Controls.Add(txtFklTrans)
		Me.GroupBox22.Location = New System.Drawing.Point(200, 112)
		Me.GroupBox22.Name = "GroupBox22"
		Me.GroupBox22.Size = New System.Drawing.Size(392, 216)
		Me.GroupBox22.TabIndex = 5
		Me.GroupBox22.TabStop = False
		Me.GroupBox22.Text = "Raumschiffe auswählen"
		Me.lblFSpioColor.Location = New System.Drawing.Point(208, 168)
		Me.lblFSpioColor.Name = "lblFSpioColor"
		Me.lblFSpioColor.Size = New System.Drawing.Size(88, 16)
		Me.lblFSpioColor.TabIndex = 23
		Me.lblFSpioColor.Text = "Spiosonden"
		Me.lblFSpioColor.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lblFRecColor.Location = New System.Drawing.Point(208, 144)
		Me.lblFRecColor.Name = "lblFRecColor"
		Me.lblFRecColor.Size = New System.Drawing.Size(88, 16)
		Me.lblFRecColor.TabIndex = 22
		Me.lblFRecColor.Text = "Recycler "
		Me.lblFRecColor.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lblFKoloColor.Location = New System.Drawing.Point(208, 120)
		Me.lblFKoloColor.Name = "lblFKoloColor"
		Me.lblFKoloColor.Size = New System.Drawing.Size(88, 16)
		Me.lblFKoloColor.TabIndex = 21
		Me.lblFKoloColor.Text = "Kolo-Schiff"
		Me.lblFKoloColor.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lblFRipColor.Location = New System.Drawing.Point(208, 96)
		Me.lblFRipColor.Name = "lblFRipColor"
		Me.lblFRipColor.Size = New System.Drawing.Size(88, 16)
		Me.lblFRipColor.TabIndex = 20
		Me.lblFRipColor.Text = "RIP / TS"
		Me.lblFRipColor.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lblFZerstColor.Location = New System.Drawing.Point(208, 72)
		Me.lblFZerstColor.Name = "lblFZerstColor"
		Me.lblFZerstColor.Size = New System.Drawing.Size(88, 16)
		Me.lblFZerstColor.TabIndex = 19
		Me.lblFZerstColor.Text = "Zerstörer"
		Me.lblFZerstColor.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lblFBomberColor.Location = New System.Drawing.Point(208, 48)
		Me.lblFBomberColor.Name = "lblFBomberColor"
		Me.lblFBomberColor.Size = New System.Drawing.Size(88, 16)
		Me.lblFBomberColor.TabIndex = 18
		Me.lblFBomberColor.Text = "Bomber"
		Me.lblFBomberColor.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lblFSchlColor.Location = New System.Drawing.Point(16, 168)
		Me.lblFSchlColor.Name = "lblFSchlColor"
		Me.lblFSchlColor.Size = New System.Drawing.Size(88, 16)
		Me.lblFSchlColor.TabIndex = 17
		Me.lblFSchlColor.Text = "Schlachter"
		Me.lblFSchlColor.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lblFKreuzColor.Location = New System.Drawing.Point(16, 144)
		Me.lblFKreuzColor.Name = "lblFKreuzColor"
		Me.lblFKreuzColor.Size = New System.Drawing.Size(88, 16)
		Me.lblFKreuzColor.TabIndex = 16
		Me.lblFKreuzColor.Text = "Kreuzer"
		Me.lblFKreuzColor.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lblFSchwJgrColor.Location = New System.Drawing.Point(16, 120)
		Me.lblFSchwJgrColor.Name = "lblFSchwJgrColor"
		Me.lblFSchwJgrColor.Size = New System.Drawing.Size(88, 16)
		Me.lblFSchwJgrColor.TabIndex = 15
		Me.lblFSchwJgrColor.Text = "Schw. Jgr."
		Me.lblFSchwJgrColor.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lblFLeiJgrColor.Location = New System.Drawing.Point(16, 96)
		Me.lblFLeiJgrColor.Name = "lblFLeiJgrColor"
		Me.lblFLeiJgrColor.Size = New System.Drawing.Size(88, 16)
		Me.lblFLeiJgrColor.TabIndex = 14
		Me.lblFLeiJgrColor.Text = "Leichter Jgr."
		Me.lblFLeiJgrColor.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lblFGrTransColor.Location = New System.Drawing.Point(16, 72)
		Me.lblFGrTransColor.Name = "lblFGrTransColor"
		Me.lblFGrTransColor.Size = New System.Drawing.Size(88, 16)
		Me.lblFGrTransColor.TabIndex = 13
		Me.lblFGrTransColor.Text = "Gr. Transport."
		Me.lblFGrTransColor.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lblFKlTransColor.Location = New System.Drawing.Point(16, 48)
		Me.lblFKlTransColor.Name = "lblFKlTransColor"
		Me.lblFKlTransColor.Size = New System.Drawing.Size(88, 16)
		Me.lblFKlTransColor.TabIndex = 12
		Me.lblFKlTransColor.Text = "Kl. Transport."
		Me.lblFKlTransColor.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.txtFSpio.Location = New System.Drawing.Point(296, 168)
		Me.txtFSpio.MaxLength = 10
		Me.txtFSpio.Name = "txtFSpio"
		Me.txtFSpio.Size = New System.Drawing.Size(64, 20)
		Me.txtFSpio.TabIndex = 19
		Me.txtFSpio.Text = "0"
		Me.txtFRec.Location = New System.Drawing.Point(296, 144)
		Me.txtFRec.MaxLength = 10
		Me.txtFRec.Name = "txtFRec"
		Me.txtFRec.Size = New System.Drawing.Size(64, 20)
		Me.txtFRec.TabIndex = 18
		Me.txtFRec.Text = "0"
		Me.txtFKolo.Location = New System.Drawing.Point(296, 120)
		Me.txtFKolo.MaxLength = 10
		Me.txtFKolo.Name = "txtFKolo"
		Me.txtFKolo.Size = New System.Drawing.Size(64, 20)
		Me.txtFKolo.TabIndex = 17
		Me.txtFKolo.Text = "0"
		Me.txtFRip.Location = New System.Drawing.Point(296, 96)
		Me.txtFRip.MaxLength = 10
		Me.txtFRip.Name = "txtFRip"
		Me.txtFRip.Size = New System.Drawing.Size(64, 20)
		Me.txtFRip.TabIndex = 16
		Me.txtFRip.Text = "0"
		Me.txtFZerst.Location = New System.Drawing.Point(296, 72)
		Me.txtFZerst.MaxLength = 10
		Me.txtFZerst.Name = "txtFZerst"
		Me.txtFZerst.Size = New System.Drawing.Size(64, 20)
		Me.txtFZerst.TabIndex = 15
		Me.txtFZerst.Text = "0"
		Me.txtFBomber.Location = New System.Drawing.Point(296, 48)
		Me.txtFBomber.MaxLength = 10
		Me.txtFBomber.Name = "txtFBomber"
		Me.txtFBomber.Size = New System.Drawing.Size(64, 20)
		Me.txtFBomber.TabIndex = 14
		Me.txtFBomber.Text = "0"
		Me.txtFSchlachter.Location = New System.Drawing.Point(104, 168)
		Me.txtFSchlachter.MaxLength = 10
		Me.txtFSchlachter.Name = "txtFSchlachter"
		Me.txtFSchlachter.Size = New System.Drawing.Size(64, 20)
		Me.txtFSchlachter.TabIndex = 13
		Me.txtFSchlachter.Text = "0"
		Me.txtFKreuzer.Location = New System.Drawing.Point(104, 144)
		Me.txtFKreuzer.MaxLength = 10
		Me.txtFKreuzer.Name = "txtFKreuzer"
		Me.txtFKreuzer.Size = New System.Drawing.Size(64, 20)
		Me.txtFKreuzer.TabIndex = 12
		Me.txtFKreuzer.Text = "0"
		Me.txtFshwJgr.Location = New System.Drawing.Point(104, 120)
		Me.txtFshwJgr.MaxLength = 10
		Me.txtFshwJgr.Name = "txtFshwJgr"
		Me.txtFshwJgr.Size = New System.Drawing.Size(64, 20)
		Me.txtFshwJgr.TabIndex = 11
		Me.txtFshwJgr.Text = "0"
		Me.txtFleiJgr.Location = New System.Drawing.Point(104, 96)
		Me.txtFleiJgr.MaxLength = 10
		Me.txtFleiJgr.Name = "txtFleiJgr"
		Me.txtFleiJgr.Size = New System.Drawing.Size(64, 20)
		Me.txtFleiJgr.TabIndex = 10
		Me.txtFleiJgr.Text = "0"
		Me.txtFgrTrans.Location = New System.Drawing.Point(104, 72)
		Me.txtFgrTrans.MaxLength = 10
		Me.txtFgrTrans.Name = "txtFgrTrans"
		Me.txtFgrTrans.Size = New System.Drawing.Size(64, 20)
		Me.txtFgrTrans.TabIndex = 9
		Me.txtFgrTrans.Text = "0"
		Me.txtFklTrans.Location = New System.Drawing.Point(104, 48)
		Me.txtFklTrans.MaxLength = 10
		Me.txtFklTrans.Name = "txtFklTrans"
		Me.txtFklTrans.Size = New System.Drawing.Size(64, 20)
		Me.txtFklTrans.TabIndex = 8
		Me.txtFklTrans.Text = "0"
		Me.GroupBox21.Controls.Add(lblFZeit)
		Me.GroupBox21.Controls.Add(Label379)
		Me.GroupBox21.Controls.Add(txtFbasis)
		Me.GroupBox21.Controls.Add(Label128)
		Me.GroupBox21.Controls.Add(lblFentf)
		Me.GroupBox21.Controls.Add(Label127)
		Me.GroupBox21.Controls.Add(lblFgeschw)
		Me.GroupBox21.Controls.Add(Label126)
		Me.GroupBox21.Controls.Add(lblFDauer)
		Me.GroupBox21.Controls.Add(Label61)
		Me.GroupBox21.Controls.Add(lblFTreibst)
		Me.GroupBox21.Controls.Add(Label62)
		Me.GroupBox21.Location = New System.Drawing.Point(600, 112)
		Me.GroupBox21.Name = "GroupBox21"
		Me.GroupBox21.Size = New System.Drawing.Size(248, 216)
		Me.GroupBox21.TabIndex = 4
		Me.GroupBox21.TabStop = False
		Me.GroupBox21.Text = "Ergibt"
		Me.lblFZeit.BackColor = System.Drawing.Color.White
		Me.lblFZeit.Location = New System.Drawing.Point(136, 24)
		Me.lblFZeit.Name = "lblFZeit"
		Me.lblFZeit.Size = New System.Drawing.Size(96, 16)
		Me.lblFZeit.TabIndex = 11
		Me.lblFZeit.Text = "0"
		Me.lblFZeit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lblFZeit.Visible = False
		Me.Label379.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Label379.Location = New System.Drawing.Point(16, 24)
		Me.Label379.Name = "Label379"
		Me.Label379.Size = New System.Drawing.Size(112, 16)
		Me.Label379.TabIndex = 10
		Me.Label379.Text = "Zeit"
		Me.Label379.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label379.Visible = False
		Me.txtFbasis.BackColor = System.Drawing.Color.White
		Me.txtFbasis.Location = New System.Drawing.Point(136, 96)
		Me.txtFbasis.Name = "txtFbasis"
		Me.txtFbasis.Size = New System.Drawing.Size(96, 16)
		Me.txtFbasis.TabIndex = 9
		Me.txtFbasis.Text = "0"
		Me.txtFbasis.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label128.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Label128.Location = New System.Drawing.Point(16, 96)
		Me.Label128.Name = "Label128"
		Me.Label128.Size = New System.Drawing.Size(112, 16)
		Me.Label128.TabIndex = 8
		Me.Label128.Text = "Basisverbrauch"
		Me.Label128.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lblFentf.BackColor = System.Drawing.Color.White
		Me.lblFentf.Location = New System.Drawing.Point(136, 72)
		Me.lblFentf.Name = "lblFentf"
		Me.lblFentf.Size = New System.Drawing.Size(96, 16)
		Me.lblFentf.TabIndex = 7
		Me.lblFentf.Text = "0"
		Me.lblFentf.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label127.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Label127.Location = New System.Drawing.Point(16, 72)
		Me.Label127.Name = "Label127"
		Me.Label127.Size = New System.Drawing.Size(112, 16)
		Me.Label127.TabIndex = 6
		Me.Label127.Text = "Entfernung"
		Me.Label127.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lblFgeschw.BackColor = System.Drawing.Color.White
		Me.lblFgeschw.Location = New System.Drawing.Point(136, 144)
		Me.lblFgeschw.Name = "lblFgeschw"
		Me.lblFgeschw.Size = New System.Drawing.Size(96, 16)
		Me.lblFgeschw.TabIndex = 5
		Me.lblFgeschw.Text = "0"
		Me.lblFgeschw.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label126.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Label126.Location = New System.Drawing.Point(16, 144)
		Me.Label126.Name = "Label126"
		Me.Label126.Size = New System.Drawing.Size(112, 16)
		Me.Label126.TabIndex = 4
		Me.Label126.Text = "Max.Geschwindigkeit"
		Me.Label126.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lblFDauer.BackColor = System.Drawing.Color.White
		Me.lblFDauer.Location = New System.Drawing.Point(136, 48)
		Me.lblFDauer.Name = "lblFDauer"
		Me.lblFDauer.Size = New System.Drawing.Size(96, 16)
		Me.lblFDauer.TabIndex = 2
		Me.lblFDauer.Text = "0"
		Me.lblFDauer.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label61.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Label61.Location = New System.Drawing.Point(16, 48)
		Me.Label61.Name = "Label61"
		Me.Label61.Size = New System.Drawing.Size(112, 16)
		Me.Label61.TabIndex = 0
		Me.Label61.Text = "Dauer (eine Strecke)"
		Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lblFTreibst.BackColor = System.Drawing.Color.White
		Me.lblFTreibst.Location = New System.Drawing.Point(136, 120)
		Me.lblFTreibst.Name = "lblFTreibst"
		Me.lblFTreibst.Size = New System.Drawing.Size(96, 16)
		Me.lblFTreibst.TabIndex = 3
		Me.lblFTreibst.Text = "0"
		Me.lblFTreibst.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label62.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Label62.Location = New System.Drawing.Point(16, 120)
		Me.Label62.Name = "Label62"
		Me.Label62.Size = New System.Drawing.Size(112, 16)
		Me.Label62.TabIndex = 1
		Me.Label62.Text = "Treibstoffverbrauch"
		Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.GroupBox20.Controls.Add(Label380)
		Me.GroupBox20.Controls.Add(Label378)
		Me.GroupBox20.Controls.Add(lblFZeits)
		Me.GroupBox20.Controls.Add(Label376)
		Me.GroupBox20.Controls.Add(Label377)
		Me.GroupBox20.Controls.Add(txtFh)
		Me.GroupBox20.Controls.Add(txtFmin)
		Me.GroupBox20.Controls.Add(txtFsec)
		Me.GroupBox20.Controls.Add(radFMond)
		Me.GroupBox20.Controls.Add(radFPlan)
		Me.GroupBox20.Controls.Add(cmdFClr)
		Me.GroupBox20.Controls.Add(Label60)
		Me.GroupBox20.Controls.Add(Label59)
		Me.GroupBox20.Controls.Add(cmbFproz)
		Me.GroupBox20.Controls.Add(Label56)
		Me.GroupBox20.Controls.Add(Label57)
		Me.GroupBox20.Controls.Add(Label58)
		Me.GroupBox20.Controls.Add(txtGalae)
		Me.GroupBox20.Controls.Add(txtSyse)
		Me.GroupBox20.Controls.Add(txtPlane)
		Me.GroupBox20.Controls.Add(Label54)
		Me.GroupBox20.Controls.Add(Label48)
		Me.GroupBox20.Controls.Add(Label46)
		Me.GroupBox20.Controls.Add(txtGalas)
		Me.GroupBox20.Controls.Add(txtSyss)
		Me.GroupBox20.Controls.Add(txtPlans)
		Me.GroupBox20.Controls.Add(cmdFBerechnen)
		Me.GroupBox20.Location = New System.Drawing.Point(200, 8)
		Me.GroupBox20.Name = "GroupBox20"
		Me.GroupBox20.Size = New System.Drawing.Size(648, 96)
		Me.GroupBox20.TabIndex = 3
		Me.GroupBox20.TabStop = False
		Me.GroupBox20.Text = "Start - Ziel"
		Me.Label380.BackColor = System.Drawing.SystemColors.Control
		Me.Label380.Location = New System.Drawing.Point(8, 66)
		Me.Label380.Name = "Label380"
		Me.Label380.Size = New System.Drawing.Size(40, 16)
		Me.Label380.TabIndex = 31
		Me.Label380.Text = "Abflug:"
		Me.Label380.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.Label378.Location = New System.Drawing.Point(152, 66)
		Me.Label378.Name = "Label378"
		Me.Label378.Size = New System.Drawing.Size(48, 16)
		Me.Label378.TabIndex = 30
		Me.Label378.Text = "Ankunft:"
		Me.Label378.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lblFZeits.BackColor = System.Drawing.Color.White
		Me.lblFZeits.Location = New System.Drawing.Point(48, 66)
		Me.lblFZeits.Name = "lblFZeits"
		Me.lblFZeits.Size = New System.Drawing.Size(72, 16)
		Me.lblFZeits.TabIndex = 29
		Me.lblFZeits.Text = "0"
		Me.lblFZeits.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label376.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label376.Location = New System.Drawing.Point(268, 64)
		Me.Label376.Name = "Label376"
		Me.Label376.Size = New System.Drawing.Size(8, 16)
		Me.Label376.TabIndex = 28
		Me.Label376.Text = ":"
		Me.Label376.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.Label377.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label377.Location = New System.Drawing.Point(224, 64)
		Me.Label377.Name = "Label377"
		Me.Label377.Size = New System.Drawing.Size(8, 16)
		Me.Label377.TabIndex = 27
		Me.Label377.Text = ":"
		Me.Label377.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.txtFh.Location = New System.Drawing.Point(200, 64)
		Me.txtFh.MaxLength = 2
		Me.txtFh.Name = "txtFh"
		Me.txtFh.Size = New System.Drawing.Size(24, 20)
		Me.txtFh.TabIndex = 24
		Me.txtFh.Text = "0"
		Me.txtFmin.Location = New System.Drawing.Point(240, 64)
		Me.txtFmin.MaxLength = 3
		Me.txtFmin.Name = "txtFmin"
		Me.txtFmin.Size = New System.Drawing.Size(24, 20)
		Me.txtFmin.TabIndex = 25
		Me.txtFmin.Text = "0"
		Me.txtFsec.Location = New System.Drawing.Point(280, 64)
		Me.txtFsec.MaxLength = 2
		Me.txtFsec.Name = "txtFsec"
		Me.txtFsec.Size = New System.Drawing.Size(24, 20)
		Me.txtFsec.TabIndex = 26
		Me.txtFsec.Text = "0"
		Me.radFMond.Location = New System.Drawing.Point(320, 40)
		Me.radFMond.Name = "radFMond"
		Me.radFMond.Size = New System.Drawing.Size(56, 16)
		Me.radFMond.TabIndex = 23
		Me.radFMond.Text = "Mond"
		Me.radFPlan.Checked = True
		Me.radFPlan.Location = New System.Drawing.Point(320, 24)
		Me.radFPlan.Name = "radFPlan"
		Me.radFPlan.Size = New System.Drawing.Size(56, 16)
		Me.radFPlan.TabIndex = 22
		Me.radFPlan.TabStop = True
		Me.radFPlan.Text = "Planet"
		Me.cmdFClr.Location = New System.Drawing.Point(592, 56)
		Me.cmdFClr.Name = "cmdFClr"
		Me.cmdFClr.Size = New System.Drawing.Size(32, 23)
		Me.cmdFClr.TabIndex = 21
		Me.cmdFClr.Text = "Clr"
		Me.Label60.Location = New System.Drawing.Point(560, 24)
		Me.Label60.Name = "Label60"
		Me.Label60.Size = New System.Drawing.Size(24, 18)
		Me.Label60.TabIndex = 14
		Me.Label60.Text = "%"
		Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label59.Location = New System.Drawing.Point(392, 26)
		Me.Label59.Name = "Label59"
		Me.Label59.Size = New System.Drawing.Size(96, 16)
		Me.Label59.TabIndex = 13
		Me.Label59.Text = "Geschwindigkeit:"
		Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.cmbFproz.Items.AddRange(New Object(){"100", "90", "80", "70", "60", "50", "40", "30", "20", "10"})
		Me.cmbFproz.Location = New System.Drawing.Point(488, 24)
		Me.cmbFproz.Name = "cmbFproz"
		Me.cmbFproz.Size = New System.Drawing.Size(64, 21)
		Me.cmbFproz.TabIndex = 7
		Me.cmbFproz.Text = "100"
		Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label56.Location = New System.Drawing.Point(272, 24)
		Me.Label56.Name = "Label56"
		Me.Label56.Size = New System.Drawing.Size(8, 16)
		Me.Label56.TabIndex = 11
		Me.Label56.Text = ":"
		Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label57.Location = New System.Drawing.Point(224, 24)
		Me.Label57.Name = "Label57"
		Me.Label57.Size = New System.Drawing.Size(8, 16)
		Me.Label57.TabIndex = 10
		Me.Label57.Text = ":"
		Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.Label58.Location = New System.Drawing.Point(168, 24)
		Me.Label58.Name = "Label58"
		Me.Label58.Size = New System.Drawing.Size(32, 18)
		Me.Label58.TabIndex = 9
		Me.Label58.Text = "Ziel:"
		Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.txtGalae.Location = New System.Drawing.Point(200, 24)
		Me.txtGalae.MaxLength = 2
		Me.txtGalae.Name = "txtGalae"
		Me.txtGalae.Size = New System.Drawing.Size(24, 20)
		Me.txtGalae.TabIndex = 4
		Me.txtGalae.Text = "0"
		Me.txtSyse.Location = New System.Drawing.Point(232, 24)
		Me.txtSyse.MaxLength = 3
		Me.txtSyse.Name = "txtSyse"
		Me.txtSyse.Size = New System.Drawing.Size(40, 20)
		Me.txtSyse.TabIndex = 5
		Me.txtSyse.Text = "000"
		Me.txtPlane.Location = New System.Drawing.Point(280, 24)
		Me.txtPlane.MaxLength = 2
		Me.txtPlane.Name = "txtPlane"
		Me.txtPlane.Size = New System.Drawing.Size(24, 20)
		Me.txtPlane.TabIndex = 6
		Me.txtPlane.Text = "0"
		Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label54.Location = New System.Drawing.Point(120, 24)
		Me.Label54.Name = "Label54"
		Me.Label54.Size = New System.Drawing.Size(8, 16)
		Me.Label54.TabIndex = 5
		Me.Label54.Text = ":"
		Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label48.Location = New System.Drawing.Point(72, 24)
		Me.Label48.Name = "Label48"
		Me.Label48.Size = New System.Drawing.Size(8, 16)
		Me.Label48.TabIndex = 4
		Me.Label48.Text = ":"
		Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.Label46.Location = New System.Drawing.Point(16, 24)
		Me.Label46.Name = "Label46"
		Me.Label46.Size = New System.Drawing.Size(32, 18)
		Me.Label46.TabIndex = 3
		Me.Label46.Text = "Start:"
		Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.txtGalas.Location = New System.Drawing.Point(48, 24)
		Me.txtGalas.MaxLength = 2
		Me.txtGalas.Name = "txtGalas"
		Me.txtGalas.Size = New System.Drawing.Size(24, 20)
		Me.txtGalas.TabIndex = 0
		Me.txtGalas.Text = "0"
		Me.txtSyss.Location = New System.Drawing.Point(80, 24)
		Me.txtSyss.MaxLength = 3
		Me.txtSyss.Name = "txtSyss"
		Me.txtSyss.Size = New System.Drawing.Size(40, 20)
		Me.txtSyss.TabIndex = 1
		Me.txtSyss.Text = "000"
		Me.txtPlans.Location = New System.Drawing.Point(128, 24)
		Me.txtPlans.MaxLength = 2
		Me.txtPlans.Name = "txtPlans"
		Me.txtPlans.Size = New System.Drawing.Size(24, 20)
		Me.txtPlans.TabIndex = 2
		Me.txtPlans.Text = "0"
		Me.cmdFBerechnen.Location = New System.Drawing.Point(488, 56)
		Me.cmdFBerechnen.Name = "cmdFBerechnen"
		Me.cmdFBerechnen.TabIndex = 20
		Me.cmdFBerechnen.Text = "Berechnen"
		Me.Allgemein.Controls.Add(GroupBox63)
		Me.Allgemein.Controls.Add(GroupBox45)
		Me.Allgemein.Controls.Add(GroupBox44)
		Me.Allgemein.Controls.Add(Label137)
		Me.Allgemein.Controls.Add(Label143)
		Me.Allgemein.Controls.Add(Label76)
		Me.Allgemein.Controls.Add(Label47)
		Me.Allgemein.Controls.Add(Label44)
		Me.Allgemein.Controls.Add(Label10)
		Me.Allgemein.Controls.Add(GroupBox16)
		Me.Allgemein.Controls.Add(GroupBox12)
		Me.Allgemein.Controls.Add(GroupBox62)
		Me.Allgemein.Location = New System.Drawing.Point(4, 40)
		Me.Allgemein.Name = "Allgemein"
		Me.Allgemein.Size = New System.Drawing.Size(856, 364)
		Me.Allgemein.TabIndex = 8
		Me.Allgemein.Text = "Allgemein"
		Me.GroupBox63.Location = New System.Drawing.Point(8, 24)
		Me.GroupBox63.Name = "GroupBox63"
		Me.GroupBox63.Size = New System.Drawing.Size(800, 296)
		Me.GroupBox63.TabIndex = 13
		Me.GroupBox63.TabStop = False
		Me.GroupBox63.Text = "GroupBox63"
		Me.GroupBox45.Location = New System.Drawing.Point(8, 24)
		Me.GroupBox45.Name = "GroupBox45"
		Me.GroupBox45.Size = New System.Drawing.Size(808, 296)
		Me.GroupBox45.TabIndex = 11
		Me.GroupBox45.TabStop = False
		Me.GroupBox45.Text = "GroupBox45"
		Me.GroupBox44.Location = New System.Drawing.Point(8, 24)
		Me.GroupBox44.Name = "GroupBox44"
		Me.GroupBox44.Size = New System.Drawing.Size(816, 296)
		Me.GroupBox44.TabIndex = 10
		Me.GroupBox44.TabStop = False
		Me.GroupBox44.Text = "GroupBox44"
		Me.Label137.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Label137.Location = New System.Drawing.Point(104, 8)
		Me.Label137.Name = "Label137"
		Me.Label137.Size = New System.Drawing.Size(24, 16)
		Me.Label137.TabIndex = 9
		Me.Label137.Text = "[5]"
		Me.Label143.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Label143.Location = New System.Drawing.Point(88, 8)
		Me.Label143.Name = "Label143"
		Me.Label143.Size = New System.Drawing.Size(24, 16)
		Me.Label143.TabIndex = 8
		Me.Label143.Text = "[4]"
		Me.Label76.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Label76.Location = New System.Drawing.Point(72, 8)
		Me.Label76.Name = "Label76"
		Me.Label76.Size = New System.Drawing.Size(24, 16)
		Me.Label76.TabIndex = 6
		Me.Label76.Text = "[3]"
		Me.Label47.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Label47.Location = New System.Drawing.Point(56, 8)
		Me.Label47.Name = "Label47"
		Me.Label47.Size = New System.Drawing.Size(24, 16)
		Me.Label47.TabIndex = 5
		Me.Label47.Text = "[2]"
		Me.Label44.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Label44.Location = New System.Drawing.Point(40, 8)
		Me.Label44.Name = "Label44"
		Me.Label44.Size = New System.Drawing.Size(24, 16)
		Me.Label44.TabIndex = 4
		Me.Label44.Text = "[1]"
		Me.Label10.Location = New System.Drawing.Point(8, 8)
		Me.Label10.Name = "Label10"
		Me.Label10.Size = New System.Drawing.Size(40, 16)
		Me.Label10.TabIndex = 3
		Me.Label10.Text = "Seite:"
		Me.GroupBox16.Controls.Add(Label42)
		Me.GroupBox16.Controls.Add(Label41)
		Me.GroupBox16.Controls.Add(Label40)
		Me.GroupBox16.Controls.Add(Label34)
		Me.GroupBox16.Controls.Add(Label39)
		Me.GroupBox16.Controls.Add(Label38)
		Me.GroupBox16.Controls.Add(Label35)
		Me.GroupBox16.Location = New System.Drawing.Point(8, 24)
		Me.GroupBox16.Name = "GroupBox16"
		Me.GroupBox16.Size = New System.Drawing.Size(824, 296)
		Me.GroupBox16.TabIndex = 1
		Me.GroupBox16.TabStop = False
		Me.GroupBox16.Text = "Verkürzung der Flugzeit"
		Me.Label42.Location = New System.Drawing.Point(16, 192)
		Me.Label42.Name = "Label42"
		Me.Label42.Size = New System.Drawing.Size(392, 64)
		Me.Label42.TabIndex = 7
		Me.Label42.Text = "Zu beachten ist hierbei, dass sich die Verkürzung nur auf die Basisgeschwindigkei"& _ 
			"t bezieht. Der Bereich der tatsächlichen Zeitersparnis durch kürzere Flugzeit li"& _ 
			"egt lediglich in der Gegend von ein oder zwei Minuten (bei runtergeschraubter F"& _ 
			"luggeschwindigkeit vielleicht etwas mehr) und rentiert sich kaum."
		Me.Label41.Location = New System.Drawing.Point(48, 160)
		Me.Label41.Name = "Label41"
		Me.Label41.Size = New System.Drawing.Size(232, 24)
		Me.Label41.TabIndex = 6
		Me.Label41.Text = "(Schlachtschiffe, Zerstörer, Todessterne) "
		Me.Label40.Location = New System.Drawing.Point(16, 136)
		Me.Label40.Name = "Label40"
		Me.Label40.Size = New System.Drawing.Size(192, 24)
		Me.Label40.TabIndex = 5
		Me.Label40.Text = "30% pro Stufe Hyperraumantrieb"
		Me.Label34.Location = New System.Drawing.Point(48, 112)
		Me.Label34.Name = "Label34"
		Me.Label34.Size = New System.Drawing.Size(304, 24)
		Me.Label34.TabIndex = 4
		Me.Label34.Text = "(Schwere Jäger, Kreuzer, Kolonialisierungsschiffe. Bomber) "
		Me.Label39.Location = New System.Drawing.Point(16, 88)
		Me.Label39.Name = "Label39"
		Me.Label39.Size = New System.Drawing.Size(200, 23)
		Me.Label39.TabIndex = 3
		Me.Label39.Text = "20% pro Stufe Impulstriebwerk"
		Me.Label38.Location = New System.Drawing.Point(48, 56)
		Me.Label38.Name = "Label38"
		Me.Label38.Size = New System.Drawing.Size(352, 32)
		Me.Label38.TabIndex = 2
		Me.Label38.Text = "(für Kleine Transporter, Grosse Transporter, Leichte Jäger, Recycler, Spionageson"& _ 
			"de)"
		Me.Label35.Location = New System.Drawing.Point(16, 32)
		Me.Label35.Name = "Label35"
		Me.Label35.Size = New System.Drawing.Size(200, 24)
		Me.Label35.TabIndex = 1
		Me.Label35.Text = "10% pro Stufe Verbrennungstriebwerk"
		Me.GroupBox12.Controls.Add(Label25)
		Me.GroupBox12.Controls.Add(Label24)
		Me.GroupBox12.Controls.Add(Label23)
		Me.GroupBox12.Controls.Add(Label22)
		Me.GroupBox12.Controls.Add(Label27)
		Me.GroupBox12.Controls.Add(Label26)
		Me.GroupBox12.Controls.Add(Label28)
		Me.GroupBox12.Location = New System.Drawing.Point(8, 24)
		Me.GroupBox12.Name = "GroupBox12"
		Me.GroupBox12.Size = New System.Drawing.Size(832, 296)
		Me.GroupBox12.TabIndex = 2
		Me.GroupBox12.TabStop = False
	End Sub
End Class
