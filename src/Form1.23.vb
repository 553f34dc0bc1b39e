Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Vom Windows Form Designer generierter Code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart8()
        Me.lblfileopen.Size = New System.Drawing.Size(800, 16)
        Me.lblfileopen.TabIndex = 0
        Me.GroupBox42.Controls.Add(Me.ckbStats)
        Me.GroupBox42.Controls.Add(Me.ckbCountdown)
        Me.GroupBox42.Controls.Add(Me.ckbPunkte2)
        Me.GroupBox42.Controls.Add(Me.ckbPunkte1)
        Me.GroupBox42.Controls.Add(Me.ckbGravi)
        Me.GroupBox42.Controls.Add(Me.ckbFlugzeiten)
        Me.GroupBox42.Controls.Add(Me.ckbTransenk)
        Me.GroupBox42.Controls.Add(Me.ckbTausch)
        Me.GroupBox42.Controls.Add(Me.ckbMond)
        Me.GroupBox42.Controls.Add(Me.ckbEinheitenr)
        Me.GroupBox42.Controls.Add(Me.ckbMverteid)
        Me.GroupBox42.Controls.Add(Me.ckbEnergie)
        Me.GroupBox42.Controls.Add(Me.ckbProdukt)
        Me.GroupBox42.Controls.Add(Me.ckbMflotte)
        Me.GroupBox42.Controls.Add(Me.ckbMdaten)
        Me.GroupBox42.Controls.Add(Me.ckbFlotte)
        Me.GroupBox42.Controls.Add(Me.ckbTabs)
        Me.GroupBox42.Controls.Add(Me.ckbPlandaten1)
        Me.GroupBox42.Controls.Add(Me.ckbVerteidigung)
        Me.GroupBox42.Controls.Add(Me.ckballgem)
        Me.GroupBox42.Controls.Add(Me.ckbForschung)
        Me.GroupBox42.Controls.Add(Me.ckbPlandaten2)
        Me.GroupBox42.Controls.Add(Me.ckbhilfe)
        Me.GroupBox42.Controls.Add(Me.ckbeinst)
        Me.GroupBox42.Controls.Add(Me.ckbexport)
        Me.GroupBox42.Location = New System.Drawing.Point(8, 168)
        Me.GroupBox42.Name = "GroupBox42"
        Me.GroupBox42.Size = New System.Drawing.Size(832, 104)
        Me.GroupBox42.TabIndex = 2
        Me.GroupBox42.TabStop = False
        Me.GroupBox42.Text = "Tab Control"
        '
        'ckbStats
        '
        Me.ckbStats.Checked = True
        Me.ckbStats.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckbStats.Location = New System.Drawing.Point(528, 64)
        Me.ckbStats.Name = "ckbStats"
        Me.ckbStats.Size = New System.Drawing.Size(104, 16)
        Me.ckbStats.TabIndex = 30
        Me.ckbStats.Text = "Statistik"
        '
        'ckbCountdown
        '
        Me.ckbCountdown.Checked = True
        Me.ckbCountdown.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckbCountdown.Location = New System.Drawing.Point(632, 64)
        Me.ckbCountdown.Name = "ckbCountdown"
        Me.ckbCountdown.Size = New System.Drawing.Size(104, 16)
        Me.ckbCountdown.TabIndex = 29
        Me.ckbCountdown.Text = "CountDownTimer"
        '
        'ckbPunkte2
        '
        Me.ckbPunkte2.Checked = True
        Me.ckbPunkte2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckbPunkte2.Location = New System.Drawing.Point(632, 48)
        Me.ckbPunkte2.Name = "ckbPunkte2"
        Me.ckbPunkte2.Size = New System.Drawing.Size(104, 16)
        Me.ckbPunkte2.TabIndex = 28
        Me.ckbPunkte2.Text = "Punkte2"
        '
        'ckbPunkte1
        '
        Me.ckbPunkte1.Checked = True
        Me.ckbPunkte1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckbPunkte1.Location = New System.Drawing.Point(528, 80)
        Me.ckbPunkte1.Name = "ckbPunkte1"
        Me.ckbPunkte1.Size = New System.Drawing.Size(104, 16)
        Me.ckbPunkte1.TabIndex = 27
        Me.ckbPunkte1.Text = "Punke1"
        '
        'ckbGravi
        '
        Me.ckbGravi.Checked = True
        Me.ckbGravi.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckbGravi.Location = New System.Drawing.Point(528, 48)
        Me.ckbGravi.Name = "ckbGravi"
        Me.ckbGravi.Size = New System.Drawing.Size(104, 16)
        Me.ckbGravi.TabIndex = 26
        Me.ckbGravi.Text = "Gravirechner"
        '
        'ckbFlugzeiten
        '
        Me.ckbFlugzeiten.Checked = True
        Me.ckbFlugzeiten.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckbFlugzeiten.Location = New System.Drawing.Point(424, 80)
        Me.ckbFlugzeiten.Name = "ckbFlugzeiten"
        Me.ckbFlugzeiten.Size = New System.Drawing.Size(104, 16)
        Me.ckbFlugzeiten.TabIndex = 25
        Me.ckbFlugzeiten.Text = "Flugzeiten"
        '
        'ckbTransenk
        '
        Me.ckbTransenk.Checked = True
        Me.ckbTransenk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckbTransenk.Location = New System.Drawing.Point(424, 64)
        Me.ckbTransenk.Name = "ckbTransenk"
        Me.ckbTransenk.Size = New System.Drawing.Size(104, 16)
        Me.ckbTransenk.TabIndex = 24
        Me.ckbTransenk.Text = "Transen-Kalk"
        '
        'ckbTausch
        '
        Me.ckbTausch.Checked = True
        Me.ckbTausch.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckbTausch.Location = New System.Drawing.Point(424, 48)
        Me.ckbTausch.Name = "ckbTausch"
        Me.ckbTausch.Size = New System.Drawing.Size(104, 16)
        Me.ckbTausch.TabIndex = 23
        Me.ckbTausch.Text = "Tausch-O-Mat"
        '
        'ckbMond
        '
        Me.ckbMond.Checked = True
        Me.ckbMond.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckbMond.Location = New System.Drawing.Point(320, 80)
        Me.ckbMond.Name = "ckbMond"
        Me.ckbMond.Size = New System.Drawing.Size(104, 16)
        Me.ckbMond.TabIndex = 22
        Me.ckbMond.Text = "Mond"
        '
        'ckbEinheitenr
        '
        Me.ckbEinheitenr.Checked = True
        Me.ckbEinheitenr.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckbEinheitenr.Location = New System.Drawing.Point(320, 64)
        Me.ckbEinheitenr.Name = "ckbEinheitenr"
        Me.ckbEinheitenr.Size = New System.Drawing.Size(104, 16)
        Me.ckbEinheitenr.TabIndex = 21
        Me.ckbEinheitenr.Text = "Einheitenrechner"
        '
        'ckbMverteid
        '
        Me.ckbMverteid.Checked = True
        Me.ckbMverteid.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckbMverteid.Location = New System.Drawing.Point(216, 48)
        Me.ckbMverteid.Name = "ckbMverteid"
        Me.ckbMverteid.Size = New System.Drawing.Size(104, 16)
        Me.ckbMverteid.TabIndex = 20
        Me.ckbMverteid.Text = "M.Verteidigung"
        '
        'ckbEnergie
        '
        Me.ckbEnergie.Checked = True
        Me.ckbEnergie.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckbEnergie.Location = New System.Drawing.Point(216, 80)
        Me.ckbEnergie.Name = "ckbEnergie"
        Me.ckbEnergie.Size = New System.Drawing.Size(104, 16)
        Me.ckbEnergie.TabIndex = 19
        Me.ckbEnergie.Text = "Energie"
        '
        'ckbProdukt
        '
        Me.ckbProdukt.Checked = True
        Me.ckbProdukt.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckbProdukt.Location = New System.Drawing.Point(320, 48)
        Me.ckbProdukt.Name = "ckbProdukt"
        Me.ckbProdukt.Size = New System.Drawing.Size(104, 16)
        Me.ckbProdukt.TabIndex = 18
        Me.ckbProdukt.Text = "Produktion"
        '
        'ckbMflotte
        '
        Me.ckbMflotte.Checked = True
        Me.ckbMflotte.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckbMflotte.Location = New System.Drawing.Point(216, 64)
        Me.ckbMflotte.Name = "ckbMflotte"
        Me.ckbMflotte.Size = New System.Drawing.Size(104, 16)
        Me.ckbMflotte.TabIndex = 17
        Me.ckbMflotte.Text = "M.Flotte"
        '
        'ckbMdaten
        '
        Me.ckbMdaten.Checked = True
        Me.ckbMdaten.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckbMdaten.Location = New System.Drawing.Point(120, 80)
        Me.ckbMdaten.Name = "ckbMdaten"
        Me.ckbMdaten.Size = New System.Drawing.Size(104, 16)
        Me.ckbMdaten.TabIndex = 16
        Me.ckbMdaten.Text = "M.daten"
        '
        'ckbFlotte
        '
        Me.ckbFlotte.Checked = True
        Me.ckbFlotte.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckbFlotte.Location = New System.Drawing.Point(120, 64)
        Me.ckbFlotte.Name = "ckbFlotte"
        Me.ckbFlotte.Size = New System.Drawing.Size(104, 16)
        Me.ckbFlotte.TabIndex = 15
        Me.ckbFlotte.Text = "Flotte"
        '
        'ckbTabs
        '
        Me.ckbTabs.Location = New System.Drawing.Point(16, 24)
        Me.ckbTabs.Name = "ckbTabs"
        Me.ckbTabs.Size = New System.Drawing.Size(224, 16)
        Me.ckbTabs.TabIndex = 14
        Me.ckbTabs.Text = "Nicht benötigte Tab Pages ausblenden"
        '
        'ckbPlandaten1
        '
        Me.ckbPlandaten1.Checked = True
        Me.ckbPlandaten1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckbPlandaten1.Location = New System.Drawing.Point(16, 48)
        Me.ckbPlandaten1.Name = "ckbPlandaten1"
        Me.ckbPlandaten1.Size = New System.Drawing.Size(104, 16)
        Me.ckbPlandaten1.TabIndex = 12
        Me.ckbPlandaten1.Text = "Planetendaten1"
        '
        'ckbVerteidigung
        '
        Me.ckbVerteidigung.Checked = True
        Me.ckbVerteidigung.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckbVerteidigung.Location = New System.Drawing.Point(16, 80)
        Me.ckbVerteidigung.Name = "ckbVerteidigung"
        Me.ckbVerteidigung.Size = New System.Drawing.Size(104, 16)
        Me.ckbVerteidigung.TabIndex = 11
        Me.ckbVerteidigung.Text = "Verteidigung"
        '
        'ckballgem
        '
        Me.ckballgem.Location = New System.Drawing.Point(320, 24)
        Me.ckballgem.Name = "ckballgem"
        Me.ckballgem.Size = New System.Drawing.Size(104, 16)
        Me.ckballgem.TabIndex = 10
        Me.ckballgem.Text = "Allgemein"
        Me.ckballgem.Visible = False
        '
        'ckbForschung
        '
        Me.ckbForschung.Checked = True
        Me.ckbForschung.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckbForschung.Location = New System.Drawing.Point(120, 48)
        Me.ckbForschung.Name = "ckbForschung"
        Me.ckbForschung.Size = New System.Drawing.Size(104, 16)
        Me.ckbForschung.TabIndex = 9
        Me.ckbForschung.Text = "Forschung"
        '
        'ckbPlandaten2
        '
        Me.ckbPlandaten2.Checked = True
        Me.ckbPlandaten2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckbPlandaten2.Location = New System.Drawing.Point(16, 64)
        Me.ckbPlandaten2.Name = "ckbPlandaten2"
        Me.ckbPlandaten2.Size = New System.Drawing.Size(104, 16)
        Me.ckbPlandaten2.TabIndex = 8
        Me.ckbPlandaten2.Text = "Planetendaten2"
        '
        'ckbhilfe
        '
        Me.ckbhilfe.Location = New System.Drawing.Point(528, 24)
        Me.ckbhilfe.Name = "ckbhilfe"
        Me.ckbhilfe.Size = New System.Drawing.Size(104, 16)
        Me.ckbhilfe.TabIndex = 5
        Me.ckbhilfe.Text = "Hilfe"
        Me.ckbhilfe.Visible = False
        '
        'ckbeinst
        '
        Me.ckbeinst.Location = New System.Drawing.Point(424, 24)
        Me.ckbeinst.Name = "ckbeinst"
        Me.ckbeinst.Size = New System.Drawing.Size(96, 16)
        Me.ckbeinst.TabIndex = 4
        Me.ckbeinst.Text = "Einstellungen"
        Me.ckbeinst.Visible = False
        '
        'ckbexport
        '
        Me.ckbexport.Location = New System.Drawing.Point(632, 24)
        Me.ckbexport.Name = "ckbexport"
        Me.ckbexport.Size = New System.Drawing.Size(96, 16)
        Me.ckbexport.TabIndex = 6
        Me.ckbexport.Text = "BB-Code"
        Me.ckbexport.Visible = False
        '
        'GroupBox41
        '
        Me.GroupBox41.Controls.Add(Me.cmdESpeichern)
        Me.GroupBox41.Location = New System.Drawing.Point(8, 280)
        Me.GroupBox41.Name = "GroupBox41"
        Me.GroupBox41.Size = New System.Drawing.Size(832, 48)
        Me.GroupBox41.TabIndex = 1
        Me.GroupBox41.TabStop = False
        Me.GroupBox41.Text = "Einstellungen"
        '
        'cmdESpeichern
        '
        Me.cmdESpeichern.Location = New System.Drawing.Point(384, 16)
        Me.cmdESpeichern.Name = "cmdESpeichern"
        Me.cmdESpeichern.Size = New System.Drawing.Size(64, 23)
        Me.cmdESpeichern.TabIndex = 2
        Me.cmdESpeichern.Text = "Speichern"
        '
        'GroupBox40
        '
        Me.GroupBox40.Controls.Add(Me.Label45)
        Me.GroupBox40.Controls.Add(Me.ckbpreload)
        Me.GroupBox40.Controls.Add(Me.cmdEinf)
        Me.GroupBox40.Controls.Add(Me.txtdatei)
        Me.GroupBox40.Location = New System.Drawing.Point(8, 64)
        Me.GroupBox40.Name = "GroupBox40"
        Me.GroupBox40.Size = New System.Drawing.Size(408, 96)
        Me.GroupBox40.TabIndex = 0
        Me.GroupBox40.TabStop = False
        Me.GroupBox40.Text = "PreLoad"
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(16, 24)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(384, 16)
        Me.Label45.TabIndex = 7
        Me.Label45.Text = "Datei die beim Programmstart automatisch geladen werden soll!"
        '
        'ckbpreload
        '
        Me.ckbpreload.BackColor = System.Drawing.SystemColors.Control
        Me.ckbpreload.Location = New System.Drawing.Point(16, 72)
        Me.ckbpreload.Name = "ckbpreload"
        Me.ckbpreload.Size = New System.Drawing.Size(224, 16)
        Me.ckbpreload.TabIndex = 3
        Me.ckbpreload.Text = "Datei bei jedem Start automatisch laden?"
        '
        'cmdEinf
        '
        Me.cmdEinf.Location = New System.Drawing.Point(248, 48)
        Me.cmdEinf.Name = "cmdEinf"
        Me.cmdEinf.TabIndex = 1
        Me.cmdEinf.Text = "Einfügen"
        '
        'txtdatei
        '
        Me.txtdatei.Location = New System.Drawing.Point(16, 48)
        Me.txtdatei.Name = "txtdatei"
        Me.txtdatei.Size = New System.Drawing.Size(224, 20)
        Me.txtdatei.TabIndex = 0
        Me.txtdatei.Text = ""
        '
        'MondVerteid
        '
        Me.MondVerteid.Controls.Add(Me.GroupBox57)
        Me.MondVerteid.Location = New System.Drawing.Point(4, 40)
        Me.MondVerteid.Name = "MondVerteid"
        Me.MondVerteid.Size = New System.Drawing.Size(856, 364)
        Me.MondVerteid.TabIndex = 24
        Me.MondVerteid.Text = "M.Verteidigung"
        '
        'GroupBox57
        '
        Me.GroupBox57.Controls.Add(Me.txtMGSchild9)
        Me.GroupBox57.Controls.Add(Me.txtMGSchild8)
        Me.GroupBox57.Controls.Add(Me.txtMGSchild7)
        Me.GroupBox57.Controls.Add(Me.txtMGSchild6)
        Me.GroupBox57.Controls.Add(Me.txtMGSchild5)
        Me.GroupBox57.Controls.Add(Me.txtMGSchild4)
        Me.GroupBox57.Controls.Add(Me.txtMGSchild3)
        Me.GroupBox57.Controls.Add(Me.txtMGSchild2)
        Me.GroupBox57.Controls.Add(Me.Label328)
        Me.GroupBox57.Controls.Add(Me.txtMGSchild1)
        Me.GroupBox57.Controls.Add(Me.txtMPlasma9)
        Me.GroupBox57.Controls.Add(Me.txtMKSchild9)
        Me.GroupBox57.Controls.Add(Me.txtMIonen9)
        Me.GroupBox57.Controls.Add(Me.txtMPlasma8)
        Me.GroupBox57.Controls.Add(Me.txtMKSchild8)
        Me.GroupBox57.Controls.Add(Me.txtMIonen8)
        Me.GroupBox57.Controls.Add(Me.txtMPlasma7)
        Me.GroupBox57.Controls.Add(Me.txtMKSchild7)
        Me.GroupBox57.Controls.Add(Me.txtMIonen7)
        Me.GroupBox57.Controls.Add(Me.txtMPlasma6)
        Me.GroupBox57.Controls.Add(Me.txtMKSchild6)
        Me.GroupBox57.Controls.Add(Me.txtMIonen6)
        Me.GroupBox57.Controls.Add(Me.txtMPlasma5)
        Me.GroupBox57.Controls.Add(Me.txtMKSchild5)
        Me.GroupBox57.Controls.Add(Me.txtMIonen5)
        Me.GroupBox57.Controls.Add(Me.txtMPlasma4)
        Me.GroupBox57.Controls.Add(Me.txtMKSchild4)
        Me.GroupBox57.Controls.Add(Me.txtMIonen4)
        Me.GroupBox57.Controls.Add(Me.txtMPlasma3)
        Me.GroupBox57.Controls.Add(Me.txtMKSchild3)
        Me.GroupBox57.Controls.Add(Me.txtMIonen3)
        Me.GroupBox57.Controls.Add(Me.txtMPlasma2)
        Me.GroupBox57.Controls.Add(Me.txtMKSchild2)
        Me.GroupBox57.Controls.Add(Me.txtMIonen2)
        Me.GroupBox57.Controls.Add(Me.Label329)
        Me.GroupBox57.Controls.Add(Me.Label330)
        Me.GroupBox57.Controls.Add(Me.Label331)
        Me.GroupBox57.Controls.Add(Me.txtMPlasma1)
        Me.GroupBox57.Controls.Add(Me.txtMKSchild1)
        Me.GroupBox57.Controls.Add(Me.txtMIonen1)
        Me.GroupBox57.Controls.Add(Me.txtMGauss9)
        Me.GroupBox57.Controls.Add(Me.txtMGauss8)
        Me.GroupBox57.Controls.Add(Me.txtMGauss7)
        Me.GroupBox57.Controls.Add(Me.txtMGauss6)
        Me.GroupBox57.Controls.Add(Me.txtMGauss5)
        Me.GroupBox57.Controls.Add(Me.txtMGauss4)
        Me.GroupBox57.Controls.Add(Me.txtMGauss3)
        Me.GroupBox57.Controls.Add(Me.txtMGauss2)
        Me.GroupBox57.Controls.Add(Me.Label332)
        Me.GroupBox57.Controls.Add(Me.txtMGauss1)
        Me.GroupBox57.Controls.Add(Me.txtMSLaser9)
        Me.GroupBox57.Controls.Add(Me.txtMLLaser9)
        Me.GroupBox57.Controls.Add(Me.txtMRaketen9)
        Me.GroupBox57.Controls.Add(Me.txtMSLaser8)
        Me.GroupBox57.Controls.Add(Me.txtMLLaser8)
        Me.GroupBox57.Controls.Add(Me.txtMRaketen8)
        Me.GroupBox57.Controls.Add(Me.txtMSLaser7)
        Me.GroupBox57.Controls.Add(Me.txtMLLaser7)
        Me.GroupBox57.Controls.Add(Me.txtMRaketen7)
        Me.GroupBox57.Controls.Add(Me.txtMSLaser6)
        Me.GroupBox57.Controls.Add(Me.txtMLLaser6)
        Me.GroupBox57.Controls.Add(Me.txtMRaketen6)
        Me.GroupBox57.Controls.Add(Me.txtMSLaser5)
        Me.GroupBox57.Controls.Add(Me.txtMLLaser5)
        Me.GroupBox57.Controls.Add(Me.txtMRaketen5)
        Me.GroupBox57.Controls.Add(Me.txtMSLaser4)
        Me.GroupBox57.Controls.Add(Me.txtMLLaser4)
        Me.GroupBox57.Controls.Add(Me.txtMRaketen4)
        Me.GroupBox57.Controls.Add(Me.txtMSLaser3)
        Me.GroupBox57.Controls.Add(Me.txtMLLaser3)
        Me.GroupBox57.Controls.Add(Me.txtMRaketen3)
        Me.GroupBox57.Controls.Add(Me.txtMSLaser2)
        Me.GroupBox57.Controls.Add(Me.txtMLLaser2)
        Me.GroupBox57.Controls.Add(Me.txtMRaketen2)
        Me.GroupBox57.Controls.Add(Me.Label333)
        Me.GroupBox57.Controls.Add(Me.Label334)
        Me.GroupBox57.Controls.Add(Me.Label335)
        Me.GroupBox57.Controls.Add(Me.txtMSLaser1)
        Me.GroupBox57.Controls.Add(Me.txtMLLaser1)
        Me.GroupBox57.Controls.Add(Me.txtMRaketen1)
        Me.GroupBox57.Controls.Add(Me.lblMondVN9)
        Me.GroupBox57.Controls.Add(Me.lblMondVN8)
        Me.GroupBox57.Controls.Add(Me.lblMondVN7)
        Me.GroupBox57.Controls.Add(Me.lblMondVN6)
        Me.GroupBox57.Controls.Add(Me.lblMondVN5)
        Me.GroupBox57.Controls.Add(Me.lblMondVN4)
        Me.GroupBox57.Controls.Add(Me.lblMondVN3)
        Me.GroupBox57.Controls.Add(Me.lblMondVN2)
        Me.GroupBox57.Controls.Add(Me.lblMondVN1)
        Me.GroupBox57.Controls.Add(Me.Label345)
        Me.GroupBox57.Location = New System.Drawing.Point(8, 16)
        Me.GroupBox57.Name = "GroupBox57"
        Me.GroupBox57.Size = New System.Drawing.Size(832, 328)
        Me.GroupBox57.TabIndex = 2
        Me.GroupBox57.TabStop = False
        Me.GroupBox57.Text = "Monddaten Verteidigung"
        '
        'txtMGSchild9
        '
        Me.txtMGSchild9.Location = New System.Drawing.Point(624, 240)
        Me.txtMGSchild9.MaxLength = 6
        Me.txtMGSchild9.Name = "txtMGSchild9"
        Me.txtMGSchild9.Size = New System.Drawing.Size(64, 20)
        Me.txtMGSchild9.TabIndex = 88
        Me.txtMGSchild9.Text = "0"
        '
        'txtMGSchild8
        '
        Me.txtMGSchild8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMGSchild8.Location = New System.Drawing.Point(624, 216)
        Me.txtMGSchild8.MaxLength = 6
        Me.txtMGSchild8.Name = "txtMGSchild8"
        Me.txtMGSchild8.Size = New System.Drawing.Size(64, 20)
        Me.txtMGSchild8.TabIndex = 78
        Me.txtMGSchild8.Text = "0"
        '
        'txtMGSchild7
        '
        Me.txtMGSchild7.Location = New System.Drawing.Point(624, 192)
        Me.txtMGSchild7.MaxLength = 6
        Me.txtMGSchild7.Name = "txtMGSchild7"
        Me.txtMGSchild7.Size = New System.Drawing.Size(64, 20)
        Me.txtMGSchild7.TabIndex = 68
        Me.txtMGSchild7.Text = "0"
        '
        'txtMGSchild6
        '
        Me.txtMGSchild6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMGSchild6.Location = New System.Drawing.Point(624, 168)
        Me.txtMGSchild6.MaxLength = 6
        Me.txtMGSchild6.Name = "txtMGSchild6"
        Me.txtMGSchild6.Size = New System.Drawing.Size(64, 20)
        Me.txtMGSchild6.TabIndex = 58
        Me.txtMGSchild6.Text = "0"
        '
        'txtMGSchild5
        '
        Me.txtMGSchild5.Location = New System.Drawing.Point(624, 144)
        Me.txtMGSchild5.MaxLength = 6
        Me.txtMGSchild5.Name = "txtMGSchild5"
        Me.txtMGSchild5.Size = New System.Drawing.Size(64, 20)
        Me.txtMGSchild5.TabIndex = 48
        Me.txtMGSchild5.Text = "0"
        '
        'txtMGSchild4
        '
        Me.txtMGSchild4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMGSchild4.Location = New System.Drawing.Point(624, 120)
        Me.txtMGSchild4.MaxLength = 6
        Me.txtMGSchild4.Name = "txtMGSchild4"
        Me.txtMGSchild4.Size = New System.Drawing.Size(64, 20)
        Me.txtMGSchild4.TabIndex = 38
        Me.txtMGSchild4.Text = "0"
        '
        'txtMGSchild3
        '
        Me.txtMGSchild3.Location = New System.Drawing.Point(624, 96)
        Me.txtMGSchild3.MaxLength = 6
        Me.txtMGSchild3.Name = "txtMGSchild3"
        Me.txtMGSchild3.Size = New System.Drawing.Size(64, 20)
        Me.txtMGSchild3.TabIndex = 28
        Me.txtMGSchild3.Text = "0"
        '
        'txtMGSchild2
        '
        Me.txtMGSchild2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMGSchild2.Location = New System.Drawing.Point(624, 72)
        Me.txtMGSchild2.MaxLength = 6
        Me.txtMGSchild2.Name = "txtMGSchild2"
        Me.txtMGSchild2.Size = New System.Drawing.Size(64, 20)
        Me.txtMGSchild2.TabIndex = 18
        Me.txtMGSchild2.Text = "0"
        '
        'Label328
        '
        Me.Label328.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label328.Location = New System.Drawing.Point(624, 24)
        Me.Label328.Name = "Label328"
        Me.Label328.Size = New System.Drawing.Size(64, 16)
        Me.Label328.TabIndex = 157
        Me.Label328.Text = "Gr Schildk"
        Me.Label328.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMGSchild1
        '
        Me.txtMGSchild1.Location = New System.Drawing.Point(624, 48)
        Me.txtMGSchild1.MaxLength = 6
        Me.txtMGSchild1.Name = "txtMGSchild1"
        Me.txtMGSchild1.Size = New System.Drawing.Size(64, 20)
        Me.txtMGSchild1.TabIndex = 8
        Me.txtMGSchild1.Text = "0"
        '
        'txtMPlasma9
        '
        Me.txtMPlasma9.Location = New System.Drawing.Point(480, 240)
        Me.txtMPlasma9.MaxLength = 6
        Me.txtMPlasma9.Name = "txtMPlasma9"
        Me.txtMPlasma9.Size = New System.Drawing.Size(64, 20)
        Me.txtMPlasma9.TabIndex = 86
        Me.txtMPlasma9.Text = "0"
        '
        'txtMKSchild9
        '
        Me.txtMKSchild9.Location = New System.Drawing.Point(552, 240)
        Me.txtMKSchild9.MaxLength = 6
        Me.txtMKSchild9.Name = "txtMKSchild9"
        Me.txtMKSchild9.Size = New System.Drawing.Size(64, 20)
        Me.txtMKSchild9.TabIndex = 87
        Me.txtMKSchild9.Text = "0"
        '
        'txtMIonen9
        '
        Me.txtMIonen9.Location = New System.Drawing.Point(408, 240)
        Me.txtMIonen9.MaxLength = 6
        Me.txtMIonen9.Name = "txtMIonen9"
        Me.txtMIonen9.Size = New System.Drawing.Size(64, 20)
        Me.txtMIonen9.TabIndex = 85
        Me.txtMIonen9.Text = "0"
        '
        'txtMPlasma8
        '
        Me.txtMPlasma8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMPlasma8.Location = New System.Drawing.Point(480, 216)
        Me.txtMPlasma8.MaxLength = 6
        Me.txtMPlasma8.Name = "txtMPlasma8"
        Me.txtMPlasma8.Size = New System.Drawing.Size(64, 20)
        Me.txtMPlasma8.TabIndex = 76
        Me.txtMPlasma8.Text = "0"
        '
        'txtMKSchild8
        '
        Me.txtMKSchild8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMKSchild8.Location = New System.Drawing.Point(552, 216)
        Me.txtMKSchild8.MaxLength = 6
        Me.txtMKSchild8.Name = "txtMKSchild8"
        Me.txtMKSchild8.Size = New System.Drawing.Size(64, 20)
        Me.txtMKSchild8.TabIndex = 77
        Me.txtMKSchild8.Text = "0"
        '
        'txtMIonen8
        '
        Me.txtMIonen8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMIonen8.Location = New System.Drawing.Point(408, 216)
        Me.txtMIonen8.MaxLength = 6
        Me.txtMIonen8.Name = "txtMIonen8"
        Me.txtMIonen8.Size = New System.Drawing.Size(64, 20)
        Me.txtMIonen8.TabIndex = 75
        Me.txtMIonen8.Text = "0"
        '
        'txtMPlasma7
        '
        Me.txtMPlasma7.Location = New System.Drawing.Point(480, 192)
        Me.txtMPlasma7.MaxLength = 6
        Me.txtMPlasma7.Name = "txtMPlasma7"
        Me.txtMPlasma7.Size = New System.Drawing.Size(64, 20)
        Me.txtMPlasma7.TabIndex = 66
        Me.txtMPlasma7.Text = "0"
        '
        'txtMKSchild7
        '
        Me.txtMKSchild7.Location = New System.Drawing.Point(552, 192)
        Me.txtMKSchild7.MaxLength = 6
        Me.txtMKSchild7.Name = "txtMKSchild7"
        Me.txtMKSchild7.Size = New System.Drawing.Size(64, 20)
        Me.txtMKSchild7.TabIndex = 67
        Me.txtMKSchild7.Text = "0"
        '
        'txtMIonen7
        '
        Me.txtMIonen7.Location = New System.Drawing.Point(408, 192)
        Me.txtMIonen7.MaxLength = 6
        Me.txtMIonen7.Name = "txtMIonen7"
        Me.txtMIonen7.Size = New System.Drawing.Size(64, 20)
        Me.txtMIonen7.TabIndex = 65
        Me.txtMIonen7.Text = "0"
        '
        'txtMPlasma6
        '
        Me.txtMPlasma6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMPlasma6.Location = New System.Drawing.Point(480, 168)
        Me.txtMPlasma6.MaxLength = 6
        Me.txtMPlasma6.Name = "txtMPlasma6"
        Me.txtMPlasma6.Size = New System.Drawing.Size(64, 20)
        Me.txtMPlasma6.TabIndex = 56
        Me.txtMPlasma6.Text = "0"
        '
        'txtMKSchild6
        '
        Me.txtMKSchild6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMKSchild6.Location = New System.Drawing.Point(552, 168)
        Me.txtMKSchild6.MaxLength = 6
        Me.txtMKSchild6.Name = "txtMKSchild6"
        Me.txtMKSchild6.Size = New System.Drawing.Size(64, 20)
        Me.txtMKSchild6.TabIndex = 57
        Me.txtMKSchild6.Text = "0"
        '
        'txtMIonen6
        '
        Me.txtMIonen6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMIonen6.Location = New System.Drawing.Point(408, 168)
        Me.txtMIonen6.MaxLength = 6
        Me.txtMIonen6.Name = "txtMIonen6"
        Me.txtMIonen6.Size = New System.Drawing.Size(64, 20)
        Me.txtMIonen6.TabIndex = 55
        Me.txtMIonen6.Text = "0"
        '
        'txtMPlasma5
        '
        Me.txtMPlasma5.Location = New System.Drawing.Point(480, 144)
        Me.txtMPlasma5.MaxLength = 6
        Me.txtMPlasma5.Name = "txtMPlasma5"
        Me.txtMPlasma5.Size = New System.Drawing.Size(64, 20)
        Me.txtMPlasma5.TabIndex = 46
        Me.txtMPlasma5.Text = "0"
        '
        'txtMKSchild5
        '
        Me.txtMKSchild5.Location = New System.Drawing.Point(552, 144)
        Me.txtMKSchild5.MaxLength = 6
        Me.txtMKSchild5.Name = "txtMKSchild5"
        Me.txtMKSchild5.Size = New System.Drawing.Size(64, 20)
        Me.txtMKSchild5.TabIndex = 47
        Me.txtMKSchild5.Text = "0"
        '
        'txtMIonen5
        '
        Me.txtMIonen5.Location = New System.Drawing.Point(408, 144)
        Me.txtMIonen5.MaxLength = 6
        Me.txtMIonen5.Name = "txtMIonen5"
        Me.txtMIonen5.Size = New System.Drawing.Size(64, 20)
        Me.txtMIonen5.TabIndex = 45
        Me.txtMIonen5.Text = "0"
        '
        'txtMPlasma4
        '
        Me.txtMPlasma4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMPlasma4.Location = New System.Drawing.Point(480, 120)
        Me.txtMPlasma4.MaxLength = 6
        Me.txtMPlasma4.Name = "txtMPlasma4"
        Me.txtMPlasma4.Size = New System.Drawing.Size(64, 20)
        Me.txtMPlasma4.TabIndex = 36
        Me.txtMPlasma4.Text = "0"
        '
        'txtMKSchild4
        '
        Me.txtMKSchild4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMKSchild4.Location = New System.Drawing.Point(552, 120)
        Me.txtMKSchild4.MaxLength = 6
        Me.txtMKSchild4.Name = "txtMKSchild4"
        Me.txtMKSchild4.Size = New System.Drawing.Size(64, 20)
        Me.txtMKSchild4.TabIndex = 37
        Me.txtMKSchild4.Text = "0"
        '
        'txtMIonen4
        '
        Me.txtMIonen4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMIonen4.Location = New System.Drawing.Point(408, 120)
        Me.txtMIonen4.MaxLength = 6
        Me.txtMIonen4.Name = "txtMIonen4"
        Me.txtMIonen4.Size = New System.Drawing.Size(64, 20)
        Me.txtMIonen4.TabIndex = 35
        Me.txtMIonen4.Text = "0"
        '
        'txtMPlasma3
        '
        Me.txtMPlasma3.Location = New System.Drawing.Point(480, 96)
        Me.txtMPlasma3.MaxLength = 6
        Me.txtMPlasma3.Name = "txtMPlasma3"
        Me.txtMPlasma3.Size = New System.Drawing.Size(64, 20)
        Me.txtMPlasma3.TabIndex = 26
        Me.txtMPlasma3.Text = "0"
        '
        'txtMKSchild3
        '
        Me.txtMKSchild3.Location = New System.Drawing.Point(552, 96)
        Me.txtMKSchild3.MaxLength = 6
        Me.txtMKSchild3.Name = "txtMKSchild3"
        Me.txtMKSchild3.Size = New System.Drawing.Size(64, 20)
        Me.txtMKSchild3.TabIndex = 27
        Me.txtMKSchild3.Text = "0"
        '
        'txtMIonen3
        '
        Me.txtMIonen3.Location = New System.Drawing.Point(408, 96)
        Me.txtMIonen3.MaxLength = 6
        Me.txtMIonen3.Name = "txtMIonen3"
        Me.txtMIonen3.Size = New System.Drawing.Size(64, 20)
        Me.txtMIonen3.TabIndex = 25
        Me.txtMIonen3.Text = "0"
        '
        'txtMPlasma2
        '
        Me.txtMPlasma2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMPlasma2.Location = New System.Drawing.Point(480, 72)
        Me.txtMPlasma2.MaxLength = 6
        Me.txtMPlasma2.Name = "txtMPlasma2"
        Me.txtMPlasma2.Size = New System.Drawing.Size(64, 20)
        Me.txtMPlasma2.TabIndex = 16
        Me.txtMPlasma2.Text = "0"
        '
        'txtMKSchild2
        '
        Me.txtMKSchild2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMKSchild2.Location = New System.Drawing.Point(552, 72)
        Me.txtMKSchild2.MaxLength = 6
        Me.txtMKSchild2.Name = "txtMKSchild2"
        Me.txtMKSchild2.Size = New System.Drawing.Size(64, 20)
        Me.txtMKSchild2.TabIndex = 17
        Me.txtMKSchild2.Text = "0"
        '
        'txtMIonen2
        '
        Me.txtMIonen2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMIonen2.Location = New System.Drawing.Point(408, 72)
        Me.txtMIonen2.MaxLength = 6
        Me.txtMIonen2.Name = "txtMIonen2"
        Me.txtMIonen2.Size = New System.Drawing.Size(64, 20)
        Me.txtMIonen2.TabIndex = 15
        Me.txtMIonen2.Text = "0"
        '
        'Label329
        '
        Me.Label329.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label329.Location = New System.Drawing.Point(552, 24)
        Me.Label329.Name = "Label329"
        Me.Label329.Size = New System.Drawing.Size(64, 16)
        Me.Label329.TabIndex = 135
        Me.Label329.Text = "Kl Schildk"
        Me.Label329.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label330
        '
        Me.Label330.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label330.Location = New System.Drawing.Point(336, 24)
        Me.Label330.Name = "Label330"
        Me.Label330.Size = New System.Drawing.Size(64, 16)
        Me.Label330.TabIndex = 132
        Me.Label330.Text = "Gauß"
        Me.Label330.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label331
        '
        Me.Label331.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label331.Location = New System.Drawing.Point(480, 24)
        Me.Label331.Name = "Label331"
        Me.Label331.Size = New System.Drawing.Size(64, 16)
        Me.Label331.TabIndex = 129
        Me.Label331.Text = "Plasma"
        Me.Label331.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMPlasma1
        '
        Me.txtMPlasma1.Location = New System.Drawing.Point(480, 48)
        Me.txtMPlasma1.MaxLength = 6
        Me.txtMPlasma1.Name = "txtMPlasma1"
        Me.txtMPlasma1.Size = New System.Drawing.Size(64, 20)
        Me.txtMPlasma1.TabIndex = 6
        Me.txtMPlasma1.Text = "0"
        '
        'txtMKSchild1
        '
        Me.txtMKSchild1.Location = New System.Drawing.Point(552, 48)
        Me.txtMKSchild1.MaxLength = 6
        Me.txtMKSchild1.Name = "txtMKSchild1"
        Me.txtMKSchild1.Size = New System.Drawing.Size(64, 20)
        Me.txtMKSchild1.TabIndex = 7
        Me.txtMKSchild1.Text = "0"
        '
        'txtMIonen1
        '
        Me.txtMIonen1.Location = New System.Drawing.Point(408, 48)
        Me.txtMIonen1.MaxLength = 6
        Me.txtMIonen1.Name = "txtMIonen1"
    End Sub

#End Region

End Class
