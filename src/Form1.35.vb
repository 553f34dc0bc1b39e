Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " vom Designer generierter Code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart21()
        GroupBox12.Text = "Planetengrößen"
        Label25.Location = New System.Drawing.Point(16, 104)
        Label25.Name = "Label25"
        Label25.Size = New System.Drawing.Size(376, 16)
        Label25.TabIndex = 3
        Label25.Text = "Pos10 bis 12:   80% zwischen 75 und 125 Feldern (100+/-25) "
        Label24.Location = New System.Drawing.Point(16, 80)
        Label24.Name = "Label24"
        Label24.Size = New System.Drawing.Size(376, 16)
        Label24.TabIndex = 2
        Label24.Text = "Pos7 bis 9:       80% zwischen 105 und 195 Feldern (150+/-45)"
        Label23.Location = New System.Drawing.Point(16, 56)
        Label23.Name = "Label23"
        Label23.Size = New System.Drawing.Size(376, 16)
        Label23.TabIndex = 1
        Label23.Text = "Pos4 bis 6:       80% zwischen 120 und 310 Feldern (215+/-95)"
        Label22.Location = New System.Drawing.Point(16, 32)
        Label22.Name = "Label22"
        Label22.Size = New System.Drawing.Size(376, 16)
        Label22.TabIndex = 0
        Label22.Text = "Pos1 bis 3:       80% zwischen 40 und 70 Feldern (55+/-15)"
        Label27.Location = New System.Drawing.Point(16, 128)
        Label27.Name = "Label27"
        Label27.Size = New System.Drawing.Size(376, 16)
        Label27.TabIndex = 4
        Label27.Text = "Pos13 bis 15:   80% zwischen 60 und 190 Feldern (125+/-65) "
        Label26.Location = New System.Drawing.Point(16, 160)
        Label26.Name = "Label26"
        Label26.Size = New System.Drawing.Size(368, 32)
        Label26.TabIndex = 5
        Label26.Text = "Felderzahl gilt für Universum 4 bis 11. In den Universen 1 bis 3 sind die Planete" & _
        "n ca. 25 Felder größer. Das gilt auch für die HPs."
        Label28.Location = New System.Drawing.Point(16, 208)
        Label28.Name = "Label28"
        Label28.Size = New System.Drawing.Size(312, 32)
        Label28.TabIndex = 6
        Label28.Text = "Alle Angaben sind Wahrscheinlichkeiten, abweichende Ergebnisse sind immer drin.." & _
        "."
        GroupBox62.Location = New System.Drawing.Point(32, 24)
        GroupBox62.Name = "GroupBox62"
        GroupBox62.Size = New System.Drawing.Size(808, 296)
        GroupBox62.TabIndex = 12
        GroupBox62.TabStop = False
        GroupBox62.Text = "GroupBox62"

        'Einheitenrech
        Einheitenrech.Controls.Add(Me.GroupBox27)
        Einheitenrech.Controls.Add(Me.GroupBox9)
        Einheitenrech.Controls.Add(Me.GroupBox8)
        Einheitenrech.Controls.Add(Me.GroupBox7)
        Einheitenrech.Controls.Add(Me.GroupBox6)
        Einheitenrech.Location = New System.Drawing.Point(4, 40)
        Einheitenrech.Name = "Einheitenrech"
        Einheitenrech.Size = New System.Drawing.Size(856, 364)
        Einheitenrech.TabIndex = 2
        Einheitenrech.Text = "Einheitenrechner "
        'GroupBox27
        Me.GroupBox27.Controls.Add(Me.lstEAusw)
        Me.GroupBox27.Location = New System.Drawing.Point(8, 72)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(176, 232)
        Me.GroupBox27.TabIndex = 8
        Me.GroupBox27.TabStop = False
        Me.GroupBox27.Text = "Planeten"
        'lstEAusw
        Me.lstEAusw.Location = New System.Drawing.Point(16, 24)
        Me.lstEAusw.Name = "lstEAusw"
        Me.lstEAusw.Size = New System.Drawing.Size(144, 160)
        Me.lstEAusw.TabIndex = 14
        'GroupBox9
        Me.GroupBox9.Controls.Add(Me.lstAuswahl)
        Me.GroupBox9.Location = New System.Drawing.Point(600, 8)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(240, 296)
        Me.GroupBox9.TabIndex = 7
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Auswahl"
        'lstAuswahl
        Me.lstAuswahl.Location = New System.Drawing.Point(16, 32)
        Me.lstAuswahl.Name = "lstAuswahl"
        Me.lstAuswahl.Size = New System.Drawing.Size(144, 238)
        Me.lstAuswahl.TabIndex = 0
        'GroupBox8
        Me.GroupBox8.Controls.Add(Me.lblKRentab)
        Me.GroupBox8.Controls.Add(Me.lblRentab)
        Me.GroupBox8.Controls.Add(Me.lblKEnbed)
        Me.GroupBox8.Controls.Add(Me.lblPlusen)
        Me.GroupBox8.Controls.Add(Me.lblKProd)
        Me.GroupBox8.Controls.Add(Me.lblKProdl)
        Me.GroupBox8.Controls.Add(Me.lblKDeut)
        Me.GroupBox8.Controls.Add(Me.lblKKrist)
        Me.GroupBox8.Controls.Add(Me.lblKMet)
        Me.GroupBox8.Controls.Add(Me.lblProdzeit)
        Me.GroupBox8.Controls.Add(Me.Label21)
        Me.GroupBox8.Controls.Add(Me.Label20)
        Me.GroupBox8.Controls.Add(Me.Label19)
        Me.GroupBox8.Controls.Add(Me.Label18)
        Me.GroupBox8.Location = New System.Drawing.Point(392, 72)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(192, 232)
        Me.GroupBox8.TabIndex = 6
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Kosten"
        'lblKRentab
        Me.lblKRentab.BackColor = System.Drawing.Color.White
        Me.lblKRentab.Location = New System.Drawing.Point(88, 200)
        Me.lblKRentab.Name = "lblKRentab"
        Me.lblKRentab.Size = New System.Drawing.Size(88, 20)
        Me.lblKRentab.TabIndex = 18
        Me.lblKRentab.Text = "0"
        Me.lblKRentab.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblRentab
        Me.lblRentab.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblRentab.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRentab.Location = New System.Drawing.Point(16, 200)
        Me.lblRentab.Name = "lblRentab"
        Me.lblRentab.Size = New System.Drawing.Size(72, 20)
        Me.lblRentab.TabIndex = 17
        Me.lblRentab.Text = "Amortisierung:"
        Me.lblRentab.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblKEnbed
        Me.lblKEnbed.BackColor = System.Drawing.Color.White
        Me.lblKEnbed.Location = New System.Drawing.Point(88, 168)
        Me.lblKEnbed.Name = "lblKEnbed"
        Me.lblKEnbed.Size = New System.Drawing.Size(88, 20)
        Me.lblKEnbed.TabIndex = 16
        Me.lblKEnbed.Text = "0"
        Me.lblKEnbed.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblPlusen
        Me.lblPlusen.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblPlusen.Location = New System.Drawing.Point(16, 168)
        Me.lblPlusen.Name = "lblPlusen"
        Me.lblPlusen.Size = New System.Drawing.Size(72, 20)
        Me.lblPlusen.TabIndex = 15
        Me.lblPlusen.Text = "+Energiebed:"
        Me.lblPlusen.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblKProd
        Me.lblKProd.BackColor = System.Drawing.Color.White
        Me.lblKProd.Location = New System.Drawing.Point(88, 144)
        Me.lblKProd.Name = "lblKProd"
        Me.lblKProd.Size = New System.Drawing.Size(88, 20)
        Me.lblKProd.TabIndex = 14
        Me.lblKProd.Text = "0"
        Me.lblKProd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblKProdl
        Me.lblKProdl.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblKProdl.Location = New System.Drawing.Point(16, 144)
        Me.lblKProdl.Name = "lblKProdl"
        Me.lblKProdl.Size = New System.Drawing.Size(72, 20)
        Me.lblKProdl.TabIndex = 13
        Me.lblKProdl.Text = "Produktion:"
        Me.lblKProdl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblKDeut
        Me.lblKDeut.BackColor = System.Drawing.Color.White
        Me.lblKDeut.Location = New System.Drawing.Point(88, 112)
        Me.lblKDeut.Name = "lblKDeut"
        Me.lblKDeut.Size = New System.Drawing.Size(88, 20)
        Me.lblKDeut.TabIndex = 11
        Me.lblKDeut.Text = "0"
        Me.lblKDeut.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblKKrist
        Me.lblKKrist.BackColor = System.Drawing.Color.White
        Me.lblKKrist.Location = New System.Drawing.Point(88, 88)
        Me.lblKKrist.Name = "lblKKrist"
        Me.lblKKrist.Size = New System.Drawing.Size(88, 20)
        Me.lblKKrist.TabIndex = 10
        Me.lblKKrist.Text = "0"
        Me.lblKKrist.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblKMet
        Me.lblKMet.BackColor = System.Drawing.Color.White
        Me.lblKMet.Location = New System.Drawing.Point(88, 64)
        Me.lblKMet.Name = "lblKMet"
        Me.lblKMet.Size = New System.Drawing.Size(88, 20)
        Me.lblKMet.TabIndex = 9
        Me.lblKMet.Text = "0"
        Me.lblKMet.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblProdzeit
        Me.lblProdzeit.BackColor = System.Drawing.Color.White
        Me.lblProdzeit.Location = New System.Drawing.Point(88, 24)
        Me.lblProdzeit.Name = "lblProdzeit"
        Me.lblProdzeit.Size = New System.Drawing.Size(88, 20)
        Me.lblProdzeit.TabIndex = 8
        Me.lblProdzeit.Text = "00:00:00"
        Me.lblProdzeit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label21
        Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(16, 112)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(72, 20)
        Me.Label21.TabIndex = 7
        Me.Label21.Text = "Deuterium:"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label20
        Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label20.Location = New System.Drawing.Point(16, 88)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(72, 20)
        Me.Label20.TabIndex = 6
        Me.Label20.Text = "Kristall:"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label19
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(16, 64)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(72, 20)
        Me.Label19.TabIndex = 5
        Me.Label19.Text = "Metall:"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label18
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(16, 24)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(72, 20)
        Me.Label18.TabIndex = 4
        Me.Label18.Text = "Bauzeit:"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'GroupBox7
        Me.GroupBox7.Controls.Add(Me.txtMaxtemp)
        Me.GroupBox7.Controls.Add(Me.Label55)
        Me.GroupBox7.Controls.Add(Me.Label17)
        Me.GroupBox7.Controls.Add(Me.Label16)
        Me.GroupBox7.Controls.Add(Me.Label15)
        Me.GroupBox7.Controls.Add(Me.Label11)
        Me.GroupBox7.Controls.Add(Me.lblstaz)
        Me.GroupBox7.Controls.Add(Me.txtForschung)
        Me.GroupBox7.Controls.Add(Me.txtRaumsch)
        Me.GroupBox7.Controls.Add(Me.txtNani)
        Me.GroupBox7.Controls.Add(Me.txtRobot)
        Me.GroupBox7.Controls.Add(Me.txtStufe)
        Me.GroupBox7.Location = New System.Drawing.Point(200, 72)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(176, 232)
        Me.GroupBox7.TabIndex = 5
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Stufe"
        'txtMaxtemp
        Me.txtMaxtemp.Location = New System.Drawing.Point(96, 168)
        Me.txtMaxtemp.MaxLength = 3
        Me.txtMaxtemp.Name = "txtMaxtemp"
        Me.txtMaxtemp.Size = New System.Drawing.Size(64, 20)
        Me.txtMaxtemp.TabIndex = 5
        Me.txtMaxtemp.Text = "0"
        'Label55
        Me.Label55.BackColor = System.Drawing.SystemColors.Control
        Me.Label55.Location = New System.Drawing.Point(16, 168)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(80, 20)
        Me.Label55.TabIndex = 10
        Me.Label55.Text = "Max. Temp."
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label17
        Me.Label17.BackColor = System.Drawing.SystemColors.Control
        Me.Label17.Location = New System.Drawing.Point(16, 136)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(80, 20)
        Me.Label17.TabIndex = 9
        Me.Label17.Text = "Forschungslab"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label16
        Me.Label16.BackColor = System.Drawing.SystemColors.Control
        Me.Label16.Location = New System.Drawing.Point(16, 88)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(80, 20)
        Me.Label16.TabIndex = 8
        Me.Label16.Text = "Raumschiffw."
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label15
        Me.Label15.BackColor = System.Drawing.SystemColors.Control
        Me.Label15.Location = New System.Drawing.Point(16, 112)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(80, 20)
        Me.Label15.TabIndex = 7
        Me.Label15.Text = "Nanitenfabrik"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label11
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Location = New System.Drawing.Point(16, 64)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(80, 20)
        Me.Label11.TabIndex = 6
        Me.Label11.Text = "Roboterfabrik"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblstaz
        Me.lblstaz.BackColor = System.Drawing.SystemColors.Control
        Me.lblstaz.Location = New System.Drawing.Point(16, 24)
        Me.lblstaz.Name = "lblstaz"
        Me.lblstaz.Size = New System.Drawing.Size(80, 20)
        Me.lblstaz.TabIndex = 5
        Me.lblstaz.Text = "Stufe"
        Me.lblstaz.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'txtForschung
        Me.txtForschung.Location = New System.Drawing.Point(96, 136)
        Me.txtForschung.MaxLength = 2
        Me.txtForschung.Name = "txtForschung"
        Me.txtForschung.Size = New System.Drawing.Size(64, 20)
        Me.txtForschung.TabIndex = 4
        Me.txtForschung.Text = "0"
        'txtRaumsch
        Me.txtRaumsch.Location = New System.Drawing.Point(96, 88)
        Me.txtRaumsch.MaxLength = 2
        Me.txtRaumsch.Name = "txtRaumsch"
        Me.txtRaumsch.Size = New System.Drawing.Size(64, 20)
        Me.txtRaumsch.TabIndex = 2
        Me.txtRaumsch.Text = "0"
        'txtNani
        Me.txtNani.Location = New System.Drawing.Point(96, 112)
        Me.txtNani.MaxLength = 2
        Me.txtNani.Name = "txtNani"
        Me.txtNani.Size = New System.Drawing.Size(64, 20)
        Me.txtNani.TabIndex = 3
        Me.txtNani.Text = "0"
        'txtRobot
        Me.txtRobot.Location = New System.Drawing.Point(96, 64)
        Me.txtRobot.MaxLength = 2
        Me.txtRobot.Name = "txtRobot"
        Me.txtRobot.Size = New System.Drawing.Size(64, 20)
        Me.txtRobot.TabIndex = 1
        Me.txtRobot.Text = "0"
        'txtStufe
        Me.txtStufe.Location = New System.Drawing.Point(96, 24)
        Me.txtStufe.MaxLength = 5
        Me.txtStufe.Name = "txtStufe"
        Me.txtStufe.Size = New System.Drawing.Size(64, 20)
        Me.txtStufe.TabIndex = 0
        Me.txtStufe.Text = "1"
        'GroupBox6
        Me.GroupBox6.Controls.Add(Me.ratMond)
        Me.GroupBox6.Controls.Add(Me.radGebäude)
        Me.GroupBox6.Controls.Add(Me.radForschung)
        Me.GroupBox6.Controls.Add(Me.radFlotte)
        Me.GroupBox6.Controls.Add(Me.RatVerteidigung)
        Me.GroupBox6.Controls.Add(Me.cmdEBerech)
        Me.GroupBox6.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(576, 56)
        Me.GroupBox6.TabIndex = 4
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Gruppe"
        'ratMond
        Me.ratMond.Location = New System.Drawing.Point(368, 24)
        Me.ratMond.Name = "ratMond"
        Me.ratMond.Size = New System.Drawing.Size(88, 16)
        Me.ratMond.TabIndex = 4
        Me.ratMond.Text = "Mond"
        'radGebäude
        Me.radGebäude.Checked = True
        Me.radGebäude.Location = New System.Drawing.Point(16, 24)
        Me.radGebäude.Name = "radGebäude"
        Me.radGebäude.Size = New System.Drawing.Size(72, 16)
        Me.radGebäude.TabIndex = 0
        Me.radGebäude.TabStop = True
        Me.radGebäude.Text = "Gebäude"
        'radForschung
        Me.radForschung.Location = New System.Drawing.Point(96, 24)
        Me.radForschung.Name = "radForschung"
        Me.radForschung.Size = New System.Drawing.Size(88, 16)
        Me.radForschung.TabIndex = 1
        Me.radForschung.Text = "Forschungen"
        'radFlotte
        Me.radFlotte.Location = New System.Drawing.Point(192, 24)
        Me.radFlotte.Name = "radFlotte"
        Me.radFlotte.Size = New System.Drawing.Size(64, 16)
        Me.radFlotte.TabIndex = 2
        Me.radFlotte.Text = "Flotte"
        'RatVerteidigung
        Me.RatVerteidigung.Location = New System.Drawing.Point(272, 24)
        Me.RatVerteidigung.Name = "RatVerteidigung"
        Me.RatVerteidigung.Size = New System.Drawing.Size(88, 16)
        Me.RatVerteidigung.TabIndex = 3
        Me.RatVerteidigung.Text = "Verteidigung"
        'cmdEBerech
        Me.cmdEBerech.Location = New System.Drawing.Point(472, 20)
        Me.cmdEBerech.Name = "cmdEBerech"
        Me.cmdEBerech.Size = New System.Drawing.Size(80, 24)
        Me.cmdEBerech.TabIndex = 5
        Me.cmdEBerech.Text = "Berechnen"
        'Produktion
        Me.Produktion.Controls.Add(Me.GroupBox26)
        Me.Produktion.Controls.Add(Me.GroupBox25)
        Me.Produktion.Controls.Add(Me.GroupBox24)
        Me.Produktion.Location = New System.Drawing.Point(4, 40)
        Me.Produktion.Name = "Produktion"
        Me.Produktion.Size = New System.Drawing.Size(856, 364)
        Me.Produktion.TabIndex = 10
        Me.Produktion.Text = "Produktion"
        'GroupBox26
        Me.GroupBox26.Controls.Add(Me.lblPDeuth)
        Me.GroupBox26.Controls.Add(Me.Label113)
        Me.GroupBox26.Controls.Add(Me.lblPKristh)
        Me.GroupBox26.Controls.Add(Me.Label111)
        Me.GroupBox26.Controls.Add(Me.lblPMeth)
        Me.GroupBox26.Controls.Add(Me.Label109)
        Me.GroupBox26.Location = New System.Drawing.Point(696, 152)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(152, 128)
        Me.GroupBox26.TabIndex = 2
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Text = "Gesamt Produktion"
        'lblPDeuth
        Me.lblPDeuth.BackColor = System.Drawing.Color.White
        Me.lblPDeuth.Location = New System.Drawing.Point(16, 104)
        Me.lblPDeuth.Name = "lblPDeuth"
        Me.lblPDeuth.Size = New System.Drawing.Size(120, 16)
        Me.lblPDeuth.TabIndex = 5
        Me.lblPDeuth.Text = "0"
        Me.lblPDeuth.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label113
        Me.Label113.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label113.Location = New System.Drawing.Point(16, 88)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(120, 16)
        Me.Label113.TabIndex = 4
        Me.Label113.Text = "Deuterium"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblPKristh
        Me.lblPKristh.BackColor = System.Drawing.Color.White
        Me.lblPKristh.Location = New System.Drawing.Point(16, 72)
        Me.lblPKristh.Name = "lblPKristh"
        Me.lblPKristh.Size = New System.Drawing.Size(120, 16)
        Me.lblPKristh.TabIndex = 3
        Me.lblPKristh.Text = "0"
        Me.lblPKristh.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label111
        Me.Label111.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label111.Location = New System.Drawing.Point(16, 56)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(120, 16)
        Me.Label111.TabIndex = 2
        Me.Label111.Text = "Kristall"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblPMeth
        Me.lblPMeth.BackColor = System.Drawing.Color.White
        Me.lblPMeth.Location = New System.Drawing.Point(16, 40)
        Me.lblPMeth.Name = "lblPMeth"
        Me.lblPMeth.Size = New System.Drawing.Size(120, 16)
        Me.lblPMeth.TabIndex = 1
        Me.lblPMeth.Text = "0"
        Me.lblPMeth.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label109
        Me.Label109.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label109.Location = New System.Drawing.Point(16, 24)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(120, 16)
        Me.Label109.TabIndex = 0
        Me.Label109.Text = "Metall"
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'GroupBox25
        Me.GroupBox25.Controls.Add(Me.Label156)
        Me.GroupBox25.Controls.Add(Me.txtPtage)
        Me.GroupBox25.Controls.Add(Me.Label108)
        Me.GroupBox25.Controls.Add(Me.Label107)
        Me.GroupBox25.Controls.Add(Me.txtPstunde)
        Me.GroupBox25.Controls.Add(Me.cmdPBerech)
        Me.GroupBox25.Location = New System.Drawing.Point(696, 8)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(152, 128)
        Me.GroupBox25.TabIndex = 1
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "Einstellungen"
        'Label156
        Me.Label156.Location = New System.Drawing.Point(16, 48)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(48, 16)
        Me.Label156.TabIndex = 5
        Me.Label156.Text = "Tag(en)"
        Me.Label156.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'txtPtage
        Me.txtPtage.Location = New System.Drawing.Point(16, 64)
        Me.txtPtage.MaxLength = 2
        Me.txtPtage.Name = "txtPtage"
        Me.txtPtage.Size = New System.Drawing.Size(48, 20)
        Me.txtPtage.TabIndex = 4
        Me.txtPtage.Text = "0"
        'Label108
        Me.Label108.Location = New System.Drawing.Point(80, 48)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(48, 16)
        Me.Label108.TabIndex = 3
        Me.Label108.Text = "Stunden"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label107
        Me.Label107.Location = New System.Drawing.Point(16, 24)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(112, 16)
        Me.Label107.TabIndex = 2
        Me.Label107.Text = "Produktion in,"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'txtPstunde
        Me.txtPstunde.Location = New System.Drawing.Point(80, 64)
        Me.txtPstunde.MaxLength = 2
        Me.txtPstunde.Name = "txtPstunde"
        Me.txtPstunde.Size = New System.Drawing.Size(48, 20)
        Me.txtPstunde.TabIndex = 1
        Me.txtPstunde.Text = "1"
        'cmdPBerech
        Me.cmdPBerech.Location = New System.Drawing.Point(32, 96)
        Me.cmdPBerech.Name = "cmdPBerech"
        Me.cmdPBerech.Size = New System.Drawing.Size(80, 24)
        Me.cmdPBerech.TabIndex = 0
        Me.cmdPBerech.Text = "Berechnen"
        'GroupBox24
        Me.GroupBox24.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox24.Controls.Add(Me.lblProdDA9)
        Me.GroupBox24.Controls.Add(Me.lblProdKA9)
        Me.GroupBox24.Controls.Add(Me.lblProdMA9)
        Me.GroupBox24.Controls.Add(Me.lblProdAP9)
        Me.GroupBox24.Controls.Add(Me.lblProdDA8)
        Me.GroupBox24.Controls.Add(Me.lblProdKA8)
        Me.GroupBox24.Controls.Add(Me.lblProdMA8)
        Me.GroupBox24.Controls.Add(Me.lblProdAP8)
        Me.GroupBox24.Controls.Add(Me.lblProdDA7)
        Me.GroupBox24.Controls.Add(Me.lblProdKA7)
        Me.GroupBox24.Controls.Add(Me.lblProdMA7)
        Me.GroupBox24.Controls.Add(Me.lblProdAP7)
        Me.GroupBox24.Controls.Add(Me.lblProdDA6)
        Me.GroupBox24.Controls.Add(Me.lblProdKA6)
        Me.GroupBox24.Controls.Add(Me.lblProdMA6)
        Me.GroupBox24.Controls.Add(Me.lblProdAP6)
        Me.GroupBox24.Controls.Add(Me.lblProdDA5)
        Me.GroupBox24.Controls.Add(Me.lblProdKA5)
        Me.GroupBox24.Controls.Add(Me.lblProdMA5)
        Me.GroupBox24.Controls.Add(Me.lblProdAP5)
        Me.GroupBox24.Controls.Add(Me.lblProdDA4)
        Me.GroupBox24.Controls.Add(Me.lblProdKA4)
        Me.GroupBox24.Controls.Add(Me.lblProdMA4)
        Me.GroupBox24.Controls.Add(Me.lblProdAP4)
        Me.GroupBox24.Controls.Add(Me.lblProdDA3)
        Me.GroupBox24.Controls.Add(Me.lblProdKA3)
        Me.GroupBox24.Controls.Add(Me.lblProdMA3)
        Me.GroupBox24.Controls.Add(Me.lblProdAP3)
        Me.GroupBox24.Controls.Add(Me.lblProdDA2)
        Me.GroupBox24.Controls.Add(Me.lblProdKA2)
        Me.GroupBox24.Controls.Add(Me.lblProdMA2)
        Me.GroupBox24.Controls.Add(Me.lblProdAP2)
        Me.GroupBox24.Controls.Add(Me.lblProdDA1)
        Me.GroupBox24.Controls.Add(Me.lblProdKA1)
        Me.GroupBox24.Controls.Add(Me.lblProdMA1)
        Me.GroupBox24.Controls.Add(Me.lblProdAP1)
        Me.GroupBox24.Controls.Add(Me.Label67)
        Me.GroupBox24.Controls.Add(Me.Label68)
        Me.GroupBox24.Controls.Add(Me.Label69)
        Me.GroupBox24.Controls.Add(Me.Label70)
        Me.GroupBox24.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(680, 272)
        Me.GroupBox24.TabIndex = 0
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "Produktion"
        'lblProdDA9
        Me.lblProdDA9.BackColor = System.Drawing.Color.White
        Me.lblProdDA9.Location = New System.Drawing.Point(288, 240)
        Me.lblProdDA9.Name = "lblProdDA9"
        Me.lblProdDA9.Size = New System.Drawing.Size(64, 16)
        Me.lblProdDA9.TabIndex = 49
        Me.lblProdDA9.Text = "0"
        Me.lblProdDA9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblProdKA9
        Me.lblProdKA9.BackColor = System.Drawing.Color.White
        Me.lblProdKA9.Location = New System.Drawing.Point(216, 240)
        Me.lblProdKA9.Name = "lblProdKA9"
        Me.lblProdKA9.Size = New System.Drawing.Size(64, 16)
        Me.lblProdKA9.TabIndex = 48
        Me.lblProdKA9.Text = "0"
        Me.lblProdKA9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblProdMA9
        Me.lblProdMA9.BackColor = System.Drawing.Color.White
        Me.lblProdMA9.Location = New System.Drawing.Point(144, 240)
        Me.lblProdMA9.Name = "lblProdMA9"
        Me.lblProdMA9.Size = New System.Drawing.Size(64, 16)
        Me.lblProdMA9.TabIndex = 47
        Me.lblProdMA9.Text = "0"
        Me.lblProdMA9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblProdAP9
        Me.lblProdAP9.BackColor = System.Drawing.Color.White
        Me.lblProdAP9.Location = New System.Drawing.Point(16, 240)
        Me.lblProdAP9.Name = "lblProdAP9"
        Me.lblProdAP9.Size = New System.Drawing.Size(104, 16)
        Me.lblProdAP9.TabIndex = 46
        Me.lblProdAP9.Text = "0"
        Me.lblProdAP9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblProdDA8
        Me.lblProdDA8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblProdDA8.Location = New System.Drawing.Point(288, 216)
        Me.lblProdDA8.Name = "lblProdDA8"
        Me.lblProdDA8.Size = New System.Drawing.Size(64, 16)
        Me.lblProdDA8.TabIndex = 45
        Me.lblProdDA8.Text = "0"
        Me.lblProdDA8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblProdKA8
        Me.lblProdKA8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblProdKA8.Location = New System.Drawing.Point(216, 216)
        Me.lblProdKA8.Name = "lblProdKA8"
        Me.lblProdKA8.Size = New System.Drawing.Size(64, 16)
        Me.lblProdKA8.TabIndex = 44
        Me.lblProdKA8.Text = "0"
        Me.lblProdKA8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblProdMA8
        Me.lblProdMA8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblProdMA8.Location = New System.Drawing.Point(144, 216)
        Me.lblProdMA8.Name = "lblProdMA8"
        Me.lblProdMA8.Size = New System.Drawing.Size(64, 16)
        Me.lblProdMA8.TabIndex = 43
        Me.lblProdMA8.Text = "0"
        Me.lblProdMA8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblProdAP8
        Me.lblProdAP8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblProdAP8.Location = New System.Drawing.Point(16, 216)
        Me.lblProdAP8.Name = "lblProdAP8"
        Me.lblProdAP8.Size = New System.Drawing.Size(104, 16)
        Me.lblProdAP8.TabIndex = 42
        Me.lblProdAP8.Text = "0"
        Me.lblProdAP8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblProdDA7
        Me.lblProdDA7.BackColor = System.Drawing.Color.White
        Me.lblProdDA7.Location = New System.Drawing.Point(288, 192)
        Me.lblProdDA7.Name = "lblProdDA7"
        Me.lblProdDA7.Size = New System.Drawing.Size(64, 16)
        Me.lblProdDA7.TabIndex = 41
        Me.lblProdDA7.Text = "0"
        Me.lblProdDA7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblProdKA7
        Me.lblProdKA7.BackColor = System.Drawing.Color.White
        Me.lblProdKA7.Location = New System.Drawing.Point(216, 192)
        Me.lblProdKA7.Name = "lblProdKA7"
        Me.lblProdKA7.Size = New System.Drawing.Size(64, 16)
        Me.lblProdKA7.TabIndex = 40
        Me.lblProdKA7.Text = "0"
        Me.lblProdKA7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblProdMA7
        Me.lblProdMA7.BackColor = System.Drawing.Color.White
        Me.lblProdMA7.Location = New System.Drawing.Point(144, 192)
        Me.lblProdMA7.Name = "lblProdMA7"
        Me.lblProdMA7.Size = New System.Drawing.Size(64, 16)
        Me.lblProdMA7.TabIndex = 39
        Me.lblProdMA7.Text = "0"
        Me.lblProdMA7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblProdAP7
        Me.lblProdAP7.BackColor = System.Drawing.Color.White
        Me.lblProdAP7.Location = New System.Drawing.Point(16, 192)
        Me.lblProdAP7.Name = "lblProdAP7"
        Me.lblProdAP7.Size = New System.Drawing.Size(104, 16)
        Me.lblProdAP7.TabIndex = 38
        Me.lblProdAP7.Text = "0"
        Me.lblProdAP7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblProdDA6
        Me.lblProdDA6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblProdDA6.Location = New System.Drawing.Point(288, 168)
        Me.lblProdDA6.Name = "lblProdDA6"
        Me.lblProdDA6.Size = New System.Drawing.Size(64, 16)
        Me.lblProdDA6.TabIndex = 37
        Me.lblProdDA6.Text = "0"
        Me.lblProdDA6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblProdKA6
        Me.lblProdKA6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblProdKA6.Location = New System.Drawing.Point(216, 168)
        Me.lblProdKA6.Name = "lblProdKA6"
        Me.lblProdKA6.Size = New System.Drawing.Size(64, 16)
        Me.lblProdKA6.TabIndex = 36
        Me.lblProdKA6.Text = "0"
        Me.lblProdKA6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblProdMA6
        Me.lblProdMA6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblProdMA6.Location = New System.Drawing.Point(144, 168)
        Me.lblProdMA6.Name = "lblProdMA6"
        Me.lblProdMA6.Size = New System.Drawing.Size(64, 16)
        Me.lblProdMA6.TabIndex = 35
        Me.lblProdMA6.Text = "0"
        Me.lblProdMA6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblProdAP6
        Me.lblProdAP6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblProdAP6.Location = New System.Drawing.Point(16, 168)
    End Sub

#End Region

End Class
