Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form-Designer Code "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart24()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Dim StatusBarPanels() As System.Windows.Forms.StatusBarPanel
        Dim menuitems() As System.Windows.Forms.MenuItem
        '
        'Label256
        '
        Me.Label256.Location = New System.Drawing.Point(200, 112)
        Me.Label256.Name = "Label256"
        Me.Label256.Size = New System.Drawing.Size(104, 16)
        Me.Label256.TabIndex = 102
        Me.Label256.Text = "Plasmatechnik "
        Me.Label256.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label257
        '
        Me.Label257.BackColor = System.Drawing.Color.White
        Me.Label257.Location = New System.Drawing.Point(200, 88)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(104, 16)
        Me.Label257.TabIndex = 101
        Me.Label257.Text = "Ionentechnik "
        Me.Label257.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label259
        '
        Me.Label259.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.Label259.Location = New System.Drawing.Point(200, 64)
        Me.Label259.Name = "Label259"
        Me.Label259.Size = New System.Drawing.Size(104, 16)
        Me.Label259.TabIndex = 100
        Me.Label259.Text = "Lasertechnik"
        Me.Label259.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label260
        '
        Me.Label260.BackColor = System.Drawing.Color.White
        Me.Label260.Location = New System.Drawing.Point(200, 40)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(104, 16)
        Me.Label260.TabIndex = 99
        Me.Label260.Text = "Hyperraumantrieb"
        Me.Label260.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label261
        '
        Me.Label261.BackColor = System.Drawing.Color.White
        Me.Label261.Location = New System.Drawing.Point(8, 232)
        Me.Label261.Name = "Label261"
        Me.Label261.Size = New System.Drawing.Size(104, 16)
        Me.Label261.TabIndex = 98
        Me.Label261.Text = "Impulstriebwerk"
        Me.Label261.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label262
        '
        Me.Label262.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label262.Location = New System.Drawing.Point(200, 24)
        Me.Label262.Name = "Label262"
        Me.Label262.Size = New System.Drawing.Size(104, 16)
        Me.Label262.TabIndex = 97
        Me.Label262.Text = "Forschung"
        Me.Label262.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPuFo8
        '
        Me.lblPuFo8.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblPuFo8.Location = New System.Drawing.Point(120, 208)
        Me.lblPuFo8.Name = "lblPuFo8"
        Me.lblPuFo8.Size = New System.Drawing.Size(72, 16)
        Me.lblPuFo8.TabIndex = 96
        Me.lblPuFo8.Text = "0"
        Me.lblPuFo8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPuFo7
        '
        Me.lblPuFo7.BackColor = System.Drawing.Color.White
        Me.lblPuFo7.Location = New System.Drawing.Point(120, 184)
        Me.lblPuFo7.Name = "lblPuFo7"
        Me.lblPuFo7.Size = New System.Drawing.Size(72, 16)
        Me.lblPuFo7.TabIndex = 95
        Me.lblPuFo7.Text = "0"
        Me.lblPuFo7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPuFo6
        '
        Me.lblPuFo6.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblPuFo6.Location = New System.Drawing.Point(120, 160)
        Me.lblPuFo6.Name = "lblPuFo6"
        Me.lblPuFo6.Size = New System.Drawing.Size(72, 16)
        Me.lblPuFo6.TabIndex = 93
        Me.lblPuFo6.Text = "0"
        Me.lblPuFo6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPuFo5
        '
        Me.lblPuFo5.BackColor = System.Drawing.Color.White
        Me.lblPuFo5.Location = New System.Drawing.Point(120, 136)
        Me.lblPuFo5.Name = "lblPuFo5"
        Me.lblPuFo5.Size = New System.Drawing.Size(72, 16)
        Me.lblPuFo5.TabIndex = 92
        Me.lblPuFo5.Text = "0"
        Me.lblPuFo5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPuFo4
        '
        Me.lblPuFo4.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblPuFo4.Location = New System.Drawing.Point(120, 112)
        Me.lblPuFo4.Name = "lblPuFo4"
        Me.lblPuFo4.Size = New System.Drawing.Size(72, 16)
        Me.lblPuFo4.TabIndex = 91
        Me.lblPuFo4.Text = "0"
        Me.lblPuFo4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPuFo3
        '
        Me.lblPuFo3.BackColor = System.Drawing.Color.White
        Me.lblPuFo3.Location = New System.Drawing.Point(120, 88)
        Me.lblPuFo3.Name = "lblPuFo3"
        Me.lblPuFo3.Size = New System.Drawing.Size(72, 16)
        Me.lblPuFo3.TabIndex = 90
        Me.lblPuFo3.Text = "0"
        Me.lblPuFo3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPuFo2
        '
        Me.lblPuFo2.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblPuFo2.Location = New System.Drawing.Point(120, 64)
        Me.lblPuFo2.Name = "lblPuFo2"
        Me.lblPuFo2.Size = New System.Drawing.Size(72, 16)
        Me.lblPuFo2.TabIndex = 89
        Me.lblPuFo2.Text = "0"
        Me.lblPuFo2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPuFo1
        '
        Me.lblPuFo1.BackColor = System.Drawing.Color.White
        Me.lblPuFo1.Location = New System.Drawing.Point(120, 40)
        Me.lblPuFo1.Name = "lblPuFo1"
        Me.lblPuFo1.Size = New System.Drawing.Size(72, 16)
        Me.lblPuFo1.TabIndex = 88
        Me.lblPuFo1.Text = "0"
        Me.lblPuFo1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label225
        '
        Me.Label225.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label225.Location = New System.Drawing.Point(120, 24)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(72, 16)
        Me.Label225.TabIndex = 87
        Me.Label225.Text = "Punkte"
        Me.Label225.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label226
        '
        Me.Label226.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.Label226.Location = New System.Drawing.Point(8, 208)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(104, 16)
        Me.Label226.TabIndex = 86
        Me.Label226.Text = "Verbrennungstrieb"
        Me.Label226.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label227
        '
        Me.Label227.BackColor = System.Drawing.Color.White
        Me.Label227.Location = New System.Drawing.Point(8, 184)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(104, 16)
        Me.Label227.TabIndex = 85
        Me.Label227.Text = "Hyperraumtechnik"
        Me.Label227.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label232
        '
        Me.Label232.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.Label232.Location = New System.Drawing.Point(8, 160)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(104, 16)
        Me.Label232.TabIndex = 83
        Me.Label232.Text = "Energietechnik"
        Me.Label232.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label233
        '
        Me.Label233.BackColor = System.Drawing.Color.White
        Me.Label233.Location = New System.Drawing.Point(8, 136)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(104, 16)
        Me.Label233.TabIndex = 82
        Me.Label233.Text = "Raumschiffpanzer"
        Me.Label233.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label234
        '
        Me.Label234.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.Label234.Location = New System.Drawing.Point(8, 112)
        Me.Label234.Name = "Label234"
        Me.Label234.Size = New System.Drawing.Size(104, 16)
        Me.Label234.TabIndex = 81
        Me.Label234.Text = "Schildtechnik"
        Me.Label234.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label235
        '
        Me.Label235.BackColor = System.Drawing.Color.White
        Me.Label235.Location = New System.Drawing.Point(8, 88)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(104, 16)
        Me.Label235.TabIndex = 80
        Me.Label235.Text = "Waffentechnik"
        Me.Label235.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label236
        '
        Me.Label236.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.Label236.Location = New System.Drawing.Point(8, 64)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(104, 16)
        Me.Label236.TabIndex = 79
        Me.Label236.Text = "Computertechnik"
        Me.Label236.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label220
        '
        Me.Label220.BackColor = System.Drawing.Color.White
        Me.Label220.Location = New System.Drawing.Point(8, 40)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(104, 16)
        Me.Label220.TabIndex = 78
        Me.Label220.Text = "Spionagetechnik"
        Me.Label220.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label239
        '
        Me.Label239.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label239.Location = New System.Drawing.Point(8, 24)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(104, 16)
        Me.Label239.TabIndex = 77
        Me.Label239.Text = "Forschung"
        Me.Label239.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox52
        '
        Me.GroupBox52.Controls.Add(Me.Label312)
        Me.GroupBox52.Controls.Add(Me.lblPuGes)
        Me.GroupBox52.Controls.Add(Me.Label310)
        Me.GroupBox52.Controls.Add(Me.lblPuGesFlo)
        Me.GroupBox52.Controls.Add(Me.Label308)
        Me.GroupBox52.Controls.Add(Me.lblPuGesFor)
        Me.GroupBox52.Controls.Add(Me.Label306)
        Me.GroupBox52.Controls.Add(Me.lblPuGesPlan)
        Me.GroupBox52.Controls.Add(Me.Label303)
        Me.GroupBox52.Location = New System.Drawing.Point(616, 8)
        Me.GroupBox52.Name = "GroupBox52"
        Me.GroupBox52.Size = New System.Drawing.Size(224, 336)
        Me.GroupBox52.TabIndex = 3
        Me.GroupBox52.TabStop = False
        Me.GroupBox52.Text = "Gesamtpunkte"
        '
        'Label312
        '
        Me.Label312.BackColor = System.Drawing.SystemColors.Control
        Me.Label312.Location = New System.Drawing.Point(8, 184)
        Me.Label312.Name = "Label312"
        Me.Label312.Size = New System.Drawing.Size(200, 16)
        Me.Label312.TabIndex = 9
        Me.Label312.Text = "_________________________________"
        Me.Label312.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPuGes
        '
        Me.lblPuGes.BackColor = System.Drawing.Color.White
        Me.lblPuGes.Location = New System.Drawing.Point(112, 208)
        Me.lblPuGes.Name = "lblPuGes"
        Me.lblPuGes.Size = New System.Drawing.Size(100, 16)
        Me.lblPuGes.TabIndex = 7
        Me.lblPuGes.Text = "0"
        Me.lblPuGes.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label310
        '
        Me.Label310.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label310.Location = New System.Drawing.Point(8, 208)
        Me.Label310.Name = "Label310"
        Me.Label310.Size = New System.Drawing.Size(100, 16)
        Me.Label310.TabIndex = 6
        Me.Label310.Text = "Summe"
        Me.Label310.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPuGesFlo
        '
        Me.lblPuGesFlo.BackColor = System.Drawing.Color.White
        Me.lblPuGesFlo.Location = New System.Drawing.Point(112, 160)
        Me.lblPuGesFlo.Name = "lblPuGesFlo"
        Me.lblPuGesFlo.Size = New System.Drawing.Size(100, 16)
        Me.lblPuGesFlo.TabIndex = 5
        Me.lblPuGesFlo.Text = "0"
        Me.lblPuGesFlo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label308
        '
        Me.Label308.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label308.Location = New System.Drawing.Point(8, 160)
        Me.Label308.Name = "Label308"
        Me.Label308.Size = New System.Drawing.Size(100, 16)
        Me.Label308.TabIndex = 4
        Me.Label308.Text = "Flotte"
        Me.Label308.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPuGesFor
        '
        Me.lblPuGesFor.BackColor = System.Drawing.Color.White
        Me.lblPuGesFor.Location = New System.Drawing.Point(112, 136)
        Me.lblPuGesFor.Name = "lblPuGesFor"
        Me.lblPuGesFor.Size = New System.Drawing.Size(100, 16)
        Me.lblPuGesFor.TabIndex = 3
        Me.lblPuGesFor.Text = "0"
        Me.lblPuGesFor.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label306
        '
        Me.Label306.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label306.Location = New System.Drawing.Point(8, 136)
        Me.Label306.Name = "Label306"
        Me.Label306.Size = New System.Drawing.Size(100, 16)
        Me.Label306.TabIndex = 2
        Me.Label306.Text = "Forschung"
        Me.Label306.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPuGesPlan
        '
        Me.lblPuGesPlan.BackColor = System.Drawing.Color.White
        Me.lblPuGesPlan.Location = New System.Drawing.Point(112, 112)
        Me.lblPuGesPlan.Name = "lblPuGesPlan"
        Me.lblPuGesPlan.Size = New System.Drawing.Size(100, 16)
        Me.lblPuGesPlan.TabIndex = 1
        Me.lblPuGesPlan.Text = "0"
        Me.lblPuGesPlan.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label303
        '
        Me.Label303.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label303.Location = New System.Drawing.Point(8, 112)
        Me.Label303.Name = "Label303"
        Me.Label303.Size = New System.Drawing.Size(100, 16)
        Me.Label303.TabIndex = 0
        Me.Label303.Text = "Planeten"
        Me.Label303.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "O-Tool"
        Me.NotifyIcon1.Visible = True
        '
        'ContextMenu1
        '
        menuitems = New System.Windows.Forms.MenuItem() {Me.MenuItem1, Me.MenuItem2}
        Me.ContextMenu1.MenuItems.AddRange(menuitems)
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.Text = "Wiederherstellen"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 1
        Me.MenuItem2.Text = "Beenden"
        '
        'MainMenu1
        '
        menuitems = New System.Windows.Forms.MenuItem() {Me.MenuItem3, Me.MenuItem7, Me.MenuItem8, Me.MenuItem4}
        Me.MainMenu1.MenuItems.AddRange(menuitems)
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 0
        menuitems = New System.Windows.Forms.MenuItem() {Me.mitLaden, Me.mitAltLaden, Me.MenuItem5, Me.mitSpeichern, Me.mitSpeichernunter, Me.MenuItem6, Me.mitBeenden}
        Me.MenuItem3.MenuItems.AddRange(menuitems)
        Me.MenuItem3.Text = "&Datei"
        '
        'mitLaden
        '
        Me.mitLaden.Index = 0
        Me.mitLaden.Text = "&Laden"
        '
        'MenuItem5
        '
        Me.MenuItem5.Index = 2
        Me.MenuItem5.Text = "-"
        '
        'mitSpeichern
        '
        Me.mitSpeichern.Index = 3
        Me.mitSpeichern.Text = "S&peichern"
        '
        'mitSpeichernunter
        '
        Me.mitSpeichernunter.Index = 4
        Me.mitSpeichernunter.Text = "Speichern u&nter..."
        '
        'MenuItem6
        '
        Me.MenuItem6.Index = 5
        Me.MenuItem6.Text = "-"
        '
        'mitBeenden
        '
        Me.mitBeenden.Index = 6
        Me.mitBeenden.Text = "B&eenden"
        '
        'MenuItem7
        '
        Me.MenuItem7.Index = 1
        menuitems = New System.Windows.Forms.MenuItem() {Me.mitPreloader}
        Me.MenuItem7.MenuItems.AddRange(menuitems)
        Me.MenuItem7.Text = "&Bearbeiten"
        '
        'mitPreloader
        '
        Me.mitPreloader.Index = 0
        Me.mitPreloader.Text = "A&lles neu berechnen..."
        '
        'MenuItem8
        '
        Me.MenuItem8.Index = 2
        menuitems = New System.Windows.Forms.MenuItem() {Me.mitexport, Me.MenuItem11, Me.miteinstellungen, Me.MenuItem13, Me.mitVCheck}
        Me.MenuItem8.MenuItems.AddRange(menuitems)
        Me.MenuItem8.Text = "E&xtras"
        '
        'mitexport
        '
        Me.mitexport.Index = 0
        Me.mitexport.Text = "BB-Code erstellen"
        '
        'MenuItem11
        '
        Me.MenuItem11.Index = 1
        Me.MenuItem11.Text = "-"
        '
        'miteinstellungen
        '
        Me.miteinstellungen.Index = 2
        Me.miteinstellungen.Text = "Einstellungen"
        '
        'MenuItem13
        '
        Me.MenuItem13.Index = 3
        Me.MenuItem13.Text = "-"
        '
        'mitVCheck
        '
        Me.mitVCheck.Index = 4
        Me.mitVCheck.Text = "Versions Check"
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 3
        menuitems = New System.Windows.Forms.MenuItem() {Me.mitAllgemein, Me.MenuItem10, Me.mitInfo, Me.MenuItem12, Me.mitHilfe}
        Me.MenuItem4.MenuItems.AddRange(menuitems)
        Me.MenuItem4.Text = "&Hilfe"
        '
        'mitAllgemein
        '
        Me.mitAllgemein.Index = 0
        Me.mitAllgemein.Text = "Allgemein"
        '
        'MenuItem10
        '
        Me.MenuItem10.Index = 1
        Me.MenuItem10.Text = "-"
        '
        'mitInfo
        '
        Me.mitInfo.Index = 2
        Me.mitInfo.Text = "Inf&o"
        '
        'MenuItem12
        '
        Me.MenuItem12.Index = 3
        Me.MenuItem12.Text = "-"
        '
        'mitHilfe
        '
        Me.mitHilfe.Index = 4
        Me.mitHilfe.Text = "&Hilfe"
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 393)
        Me.StatusBar1.Name = "StatusBar1"
        StatusBarPanels = New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1, Me.StatusBarProzess, Me.StatusBarCount, Me.StatusBarCount2, Me.StatusBarVersion}
        Me.StatusBar1.Panels.AddRange(StatusBarPanels)
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(856, 16)
        Me.StatusBar1.TabIndex = 1
        '
        'StatusBarPanel1
        '
        Me.StatusBarPanel1.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.StatusBarPanel1.Text = "O-Tool"
        Me.StatusBarPanel1.Width = 50
        '
        'StatusBarProzess
        '
        Me.StatusBarProzess.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.StatusBarProzess.Width = 450
        '
        'StatusBarCount
        '
        Me.StatusBarCount.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.StatusBarCount.Text = "00:00:00"
        '
        'StatusBarCount2
        '
        Me.StatusBarCount2.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.StatusBarCount2.Text = "00:00:00"
        '
        'StatusBarVersion
        '
        Me.StatusBarVersion.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.StatusBarVersion.Width = 140
        '
        'Timer2
        '
        Me.Timer2.Interval = 1000
        '
        'mitAltLaden
        '
        Me.mitAltLaden.Index = 1
        Me.mitAltLaden.Text = "Laden einer alten DB"
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(856, 409)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Menu = Me.MainMenu1
        Me.Name = "Form1"
        Me.Text = "OTool"
        Me.TabControl1.ResumeLayout(False)
        Me.Plandaten1.ResumeLayout(False)
        Me.GroupBox23.ResumeLayout(False)
        Me.Plandaten2.ResumeLayout(False)
        Me.GroupBox29.ResumeLayout(False)
        Me.Monddaten.ResumeLayout(False)
        Me.GroupBox56.ResumeLayout(False)
        Me.Einstellungen.ResumeLayout(False)
        Me.GroupBox64.ResumeLayout(False)
        Me.GroupBox43.ResumeLayout(False)
        Me.GroupBox42.ResumeLayout(False)
        Me.GroupBox41.ResumeLayout(False)
        Me.GroupBox40.ResumeLayout(False)
        Me.MondVerteid.ResumeLayout(False)
        Me.GroupBox57.ResumeLayout(False)
        Me.MondFlotte.ResumeLayout(False)
        Me.GroupBox58.ResumeLayout(False)
        Me.Energie.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.Plandaten3.ResumeLayout(False)
        Me.GroupBox48.ResumeLayout(False)
        Me.Flotte.ResumeLayout(False)
        Me.GroupBox53.ResumeLayout(False)
        Me.Help.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.Punkte1.ResumeLayout(False)
        Me.GroupBox49.ResumeLayout(False)
        Me.CountDown.ResumeLayout(False)
        Me.GroupBox59.ResumeLayout(False)
        Me.GroupBox60.ResumeLayout(False)
        Me.GroupBox61.ResumeLayout(False)
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox17.ResumeLayout(False)
        Me.Übersicht.ResumeLayout(False)
        Me.GroupBox55.ResumeLayout(False)
        Me.GroupBox47.ResumeLayout(False)
        Me.GroupBox46.ResumeLayout(False)
        Me.Forschung.ResumeLayout(False)
        Me.GroupBox28.ResumeLayout(False)
        Me.TauschOMat.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.Gravi.ResumeLayout(False)
        Me.GroupBox39.ResumeLayout(False)
        Me.GroupBox38.ResumeLayout(False)
        Me.GroupBox37.ResumeLayout(False)
        Me.Flugzeiten.ResumeLayout(False)
        Me.GroupBox30.ResumeLayout(False)
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox20.ResumeLayout(False)
        Me.Allgemein.ResumeLayout(False)
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.Einheitenrech.ResumeLayout(False)
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.Produktion.ResumeLayout(False)
        Me.GroupBox26.ResumeLayout(False)
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox24.ResumeLayout(False)
        Me.Mond.ResumeLayout(False)
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.Statistik.ResumeLayout(False)
        Me.GroupBox35.ResumeLayout(False)
        Me.GroupBox32.ResumeLayout(False)
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox33.ResumeLayout(False)
        Me.grbSName.ResumeLayout(False)
        Me.GroupBox36.ResumeLayout(False)
        Me.TransenKalk.ResumeLayout(False)
        Me.GroupBox34.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.Export.ResumeLayout(False)
        Me.GroupBox54.ResumeLayout(False)
        Me.Punkte2.ResumeLayout(False)
        Me.GroupBox51.ResumeLayout(False)
        Me.GroupBox50.ResumeLayout(False)
        Me.GroupBox52.ResumeLayout(False)
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarProzess, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarCount2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarVersion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
