Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Vom Windows Form Designer generierter Code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart11()
        Me.lblMondFN3.TabIndex = 59
        Me.lblMondFN3.Text = "0"
        Me.lblMondFN2.BackColor = System.Drawing.Color.White
        Me.lblMondFN2.Location = New System.Drawing.Point(200, 16)
        Me.lblMondFN2.Name = "lblMondFN2"
        Me.lblMondFN2.Size = New System.Drawing.Size(72, 16)
        Me.lblMondFN2.TabIndex = 58
        Me.lblMondFN2.Text = "0"
        Me.lblMondFN1.BackColor = System.Drawing.Color.White
        Me.lblMondFN1.Location = New System.Drawing.Point(120, 16)
        Me.lblMondFN1.Name = "lblMondFN1"
        Me.lblMondFN1.Size = New System.Drawing.Size(72, 16)
        Me.lblMondFN1.TabIndex = 57
        Me.lblMondFN1.Text = "0"
        Me.Label353.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label353.Location = New System.Drawing.Point(16, 304)
        Me.Label353.Name = "Label353"
        Me.Label353.Size = New System.Drawing.Size(96, 16)
        Me.Label353.TabIndex = 47
        Me.Label353.Text = "Spiosonden"
        Me.Label353.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label354.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label354.Location = New System.Drawing.Point(16, 280)
        Me.Label354.Name = "Label354"
        Me.Label354.Size = New System.Drawing.Size(96, 16)
        Me.Label354.TabIndex = 46
        Me.Label354.Text = "Recycler "
        Me.Label354.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label355.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label355.Location = New System.Drawing.Point(16, 258)
        Me.Label355.Name = "Label355"
        Me.Label355.Size = New System.Drawing.Size(96, 16)
        Me.Label355.TabIndex = 45
        Me.Label355.Text = "Kolo-Schiff"
        Me.Label355.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label356.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label356.Location = New System.Drawing.Point(16, 234)
        Me.Label356.Name = "Label356"
        Me.Label356.Size = New System.Drawing.Size(96, 16)
        Me.Label356.TabIndex = 44
        Me.Label356.Text = "RIP / TS"
        Me.Label356.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label357.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label357.Location = New System.Drawing.Point(16, 210)
        Me.Label357.Name = "Label357"
        Me.Label357.Size = New System.Drawing.Size(96, 16)
        Me.Label357.TabIndex = 42
        Me.Label357.Text = "Zerstörer"
        Me.Label357.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label358.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label358.Location = New System.Drawing.Point(16, 186)
        Me.Label358.Name = "Label358"
        Me.Label358.Size = New System.Drawing.Size(96, 16)
        Me.Label358.TabIndex = 40
        Me.Label358.Text = "Bomber"
        Me.Label358.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label359.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label359.Location = New System.Drawing.Point(16, 162)
        Me.Label359.Name = "Label359"
        Me.Label359.Size = New System.Drawing.Size(96, 16)
        Me.Label359.TabIndex = 39
        Me.Label359.Text = "Schlachter"
        Me.Label359.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label360.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label360.Location = New System.Drawing.Point(16, 138)
        Me.Label360.Name = "Label360"
        Me.Label360.Size = New System.Drawing.Size(96, 16)
        Me.Label360.TabIndex = 37
        Me.Label360.Text = "Kreuzer"
        Me.Label360.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label361.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label361.Location = New System.Drawing.Point(16, 114)
        Me.Label361.Name = "Label361"
        Me.Label361.Size = New System.Drawing.Size(96, 16)
        Me.Label361.TabIndex = 35
        Me.Label361.Text = "Schw. Jgr."
        Me.Label361.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label362.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label362.Location = New System.Drawing.Point(16, 90)
        Me.Label362.Name = "Label362"
        Me.Label362.Size = New System.Drawing.Size(96, 16)
        Me.Label362.TabIndex = 33
        Me.Label362.Text = "Leichter Jgr."
        Me.Label362.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label363.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label363.Location = New System.Drawing.Point(16, 66)
        Me.Label363.Name = "Label363"
        Me.Label363.Size = New System.Drawing.Size(96, 16)
        Me.Label363.TabIndex = 30
        Me.Label363.Text = "Gr. Transport."
        Me.Label363.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label364.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label364.Location = New System.Drawing.Point(16, 42)
        Me.Label364.Name = "Label364"
        Me.Label364.Size = New System.Drawing.Size(96, 16)
        Me.Label364.TabIndex = 28
        Me.Label364.Text = "Kl. Transport."
        Me.Label364.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Energie.Controls.Add(Me.GroupBox13)
        Me.Energie.Location = New System.Drawing.Point(4, 40)
        Me.Energie.Name = "Energie"
        Me.Energie.Size = New System.Drawing.Size(856, 364)
        Me.Energie.TabIndex = 13
        Me.Energie.Text = "Energie"
        Me.GroupBox13.Controls.Add(Me.lblEFehlSat9)
        Me.GroupBox13.Controls.Add(Me.lblEFehlSat8)
        Me.GroupBox13.Controls.Add(Me.lblEFehlSat7)
        Me.GroupBox13.Controls.Add(Me.lblEFehlSat6)
        Me.GroupBox13.Controls.Add(Me.lblEFehlSat5)
        Me.GroupBox13.Controls.Add(Me.lblEFehlSat4)
        Me.GroupBox13.Controls.Add(Me.lblEFehlSat3)
        Me.GroupBox13.Controls.Add(Me.lblEFehlSat2)
        Me.GroupBox13.Controls.Add(Me.lblEFehlSat1)
        Me.GroupBox13.Controls.Add(Me.Label241)
        Me.GroupBox13.Controls.Add(Me.Label231)
        Me.GroupBox13.Controls.Add(Me.Label230)
        Me.GroupBox13.Controls.Add(Me.lblEEnges9)
        Me.GroupBox13.Controls.Add(Me.lblEEnges8)
        Me.GroupBox13.Controls.Add(Me.lblEEnges7)
        Me.GroupBox13.Controls.Add(Me.lblEEnges6)
        Me.GroupBox13.Controls.Add(Me.lblEEnges5)
        Me.GroupBox13.Controls.Add(Me.lblEEnges4)
        Me.GroupBox13.Controls.Add(Me.lblEEnges3)
        Me.GroupBox13.Controls.Add(Me.lblEEnges2)
        Me.GroupBox13.Controls.Add(Me.lblEEnges1)
        Me.GroupBox13.Controls.Add(Me.Label229)
        Me.GroupBox13.Controls.Add(Me.lblEPSat9)
        Me.GroupBox13.Controls.Add(Me.lblEPFus9)
        Me.GroupBox13.Controls.Add(Me.lblEPSol9)
        Me.GroupBox13.Controls.Add(Me.lblEPSat8)
        Me.GroupBox13.Controls.Add(Me.lblEPFus8)
        Me.GroupBox13.Controls.Add(Me.lblEPSol8)
        Me.GroupBox13.Controls.Add(Me.lblEPSat7)
        Me.GroupBox13.Controls.Add(Me.lblEPFus7)
        Me.GroupBox13.Controls.Add(Me.lblEPSol7)
        Me.GroupBox13.Controls.Add(Me.lblEPSat6)
        Me.GroupBox13.Controls.Add(Me.lblEPFus6)
        Me.GroupBox13.Controls.Add(Me.lblEPSol6)
        Me.GroupBox13.Controls.Add(Me.lblEPSat5)
        Me.GroupBox13.Controls.Add(Me.lblEPFus5)
        Me.GroupBox13.Controls.Add(Me.lblEPSol5)
        Me.GroupBox13.Controls.Add(Me.lblEPSat4)
        Me.GroupBox13.Controls.Add(Me.lblEPFus4)
        Me.GroupBox13.Controls.Add(Me.lblEPSol4)
        Me.GroupBox13.Controls.Add(Me.lblEPSat3)
        Me.GroupBox13.Controls.Add(Me.lblEPFus3)
        Me.GroupBox13.Controls.Add(Me.lblEPSol3)
        Me.GroupBox13.Controls.Add(Me.lblEPSat2)
        Me.GroupBox13.Controls.Add(Me.lblEPFus2)
        Me.GroupBox13.Controls.Add(Me.lblEPSol2)
        Me.GroupBox13.Controls.Add(Me.lblEPSat1)
        Me.GroupBox13.Controls.Add(Me.lblEPFus1)
        Me.GroupBox13.Controls.Add(Me.lblEPSol1)
        Me.GroupBox13.Controls.Add(Me.Label217)
        Me.GroupBox13.Controls.Add(Me.Label218)
        Me.GroupBox13.Controls.Add(Me.Label2185)
        Me.GroupBox13.Controls.Add(Me.lblEDeut9)
        Me.GroupBox13.Controls.Add(Me.lblEKrist9)
        Me.GroupBox13.Controls.Add(Me.lblEMet9)
        Me.GroupBox13.Controls.Add(Me.lblEnergieP9)
        Me.GroupBox13.Controls.Add(Me.lblEDeut8)
        Me.GroupBox13.Controls.Add(Me.lblEKrist8)
        Me.GroupBox13.Controls.Add(Me.lblEMet8)
        Me.GroupBox13.Controls.Add(Me.lblEnergieP8)
        Me.GroupBox13.Controls.Add(Me.lblEDeut7)
        Me.GroupBox13.Controls.Add(Me.lblEKrist7)
        Me.GroupBox13.Controls.Add(Me.lblEMet7)
        Me.GroupBox13.Controls.Add(Me.lblEnergieP7)
        Me.GroupBox13.Controls.Add(Me.lblEDeut6)
        Me.GroupBox13.Controls.Add(Me.lblEKrist6)
        Me.GroupBox13.Controls.Add(Me.lblEMet6)
        Me.GroupBox13.Controls.Add(Me.lblEnergieP6)
        Me.GroupBox13.Controls.Add(Me.lblEDeut5)
        Me.GroupBox13.Controls.Add(Me.lblEKrist5)
        Me.GroupBox13.Controls.Add(Me.lblEMet5)
        Me.GroupBox13.Controls.Add(Me.lblEnergieP5)
        Me.GroupBox13.Controls.Add(Me.lblEDeut4)
        Me.GroupBox13.Controls.Add(Me.lblEKrist4)
        Me.GroupBox13.Controls.Add(Me.lblEMet4)
        Me.GroupBox13.Controls.Add(Me.lblEnergieP4)
        Me.GroupBox13.Controls.Add(Me.lblEDeut3)
        Me.GroupBox13.Controls.Add(Me.lblEKrist3)
        Me.GroupBox13.Controls.Add(Me.lblEMet3)
        Me.GroupBox13.Controls.Add(Me.lblEnergieP3)
        Me.GroupBox13.Controls.Add(Me.lblEDeut2)
        Me.GroupBox13.Controls.Add(Me.lblEKrist2)
        Me.GroupBox13.Controls.Add(Me.lblEMet2)
        Me.GroupBox13.Controls.Add(Me.lblEnergieP2)
        Me.GroupBox13.Controls.Add(Me.lblEDeut1)
        Me.GroupBox13.Controls.Add(Me.lblEKrist1)
        Me.GroupBox13.Controls.Add(Me.lblEMet1)
        Me.GroupBox13.Controls.Add(Me.lblEnergieP1)
        Me.GroupBox13.Controls.Add(Me.Label186)
        Me.GroupBox13.Controls.Add(Me.Label187)
        Me.GroupBox13.Controls.Add(Me.Label188)
        Me.GroupBox13.Controls.Add(Me.Label189)
        Me.GroupBox13.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(832, 328)
        Me.GroupBox13.TabIndex = 0
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Energie"
        Me.lblEFehlSat9.BackColor = System.Drawing.Color.White
        Me.lblEFehlSat9.Location = New System.Drawing.Point(648, 264)
        Me.lblEFehlSat9.Name = "lblEFehlSat9"
        Me.lblEFehlSat9.Size = New System.Drawing.Size(64, 16)
        Me.lblEFehlSat9.TabIndex = 141
        Me.lblEFehlSat9.Text = "0"
        Me.lblEFehlSat9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEFehlSat8.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblEFehlSat8.Location = New System.Drawing.Point(648, 240)
        Me.lblEFehlSat8.Name = "lblEFehlSat8"
        Me.lblEFehlSat8.Size = New System.Drawing.Size(64, 16)
        Me.lblEFehlSat8.TabIndex = 140
        Me.lblEFehlSat8.Text = "0"
        Me.lblEFehlSat8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEFehlSat7.BackColor = System.Drawing.Color.White
        Me.lblEFehlSat7.Location = New System.Drawing.Point(648, 216)
        Me.lblEFehlSat7.Name = "lblEFehlSat7"
        Me.lblEFehlSat7.Size = New System.Drawing.Size(64, 16)
        Me.lblEFehlSat7.TabIndex = 139
        Me.lblEFehlSat7.Text = "0"
        Me.lblEFehlSat7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEFehlSat6.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblEFehlSat6.Location = New System.Drawing.Point(648, 192)
        Me.lblEFehlSat6.Name = "lblEFehlSat6"
        Me.lblEFehlSat6.Size = New System.Drawing.Size(64, 16)
        Me.lblEFehlSat6.TabIndex = 138
        Me.lblEFehlSat6.Text = "0"
        Me.lblEFehlSat6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEFehlSat5.BackColor = System.Drawing.Color.White
        Me.lblEFehlSat5.Location = New System.Drawing.Point(648, 168)
        Me.lblEFehlSat5.Name = "lblEFehlSat5"
        Me.lblEFehlSat5.Size = New System.Drawing.Size(64, 16)
        Me.lblEFehlSat5.TabIndex = 137
        Me.lblEFehlSat5.Text = "0"
        Me.lblEFehlSat5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEFehlSat4.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblEFehlSat4.Location = New System.Drawing.Point(648, 144)
        Me.lblEFehlSat4.Name = "lblEFehlSat4"
        Me.lblEFehlSat4.Size = New System.Drawing.Size(64, 16)
        Me.lblEFehlSat4.TabIndex = 136
        Me.lblEFehlSat4.Text = "0"
        Me.lblEFehlSat4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEFehlSat3.BackColor = System.Drawing.Color.White
        Me.lblEFehlSat3.Location = New System.Drawing.Point(648, 120)
        Me.lblEFehlSat3.Name = "lblEFehlSat3"
        Me.lblEFehlSat3.Size = New System.Drawing.Size(64, 16)
        Me.lblEFehlSat3.TabIndex = 135
        Me.lblEFehlSat3.Text = "0"
        Me.lblEFehlSat3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEFehlSat2.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblEFehlSat2.Location = New System.Drawing.Point(648, 96)
        Me.lblEFehlSat2.Name = "lblEFehlSat2"
        Me.lblEFehlSat2.Size = New System.Drawing.Size(64, 16)
        Me.lblEFehlSat2.TabIndex = 134
        Me.lblEFehlSat2.Text = "0"
        Me.lblEFehlSat2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEFehlSat1.BackColor = System.Drawing.Color.White
        Me.lblEFehlSat1.Location = New System.Drawing.Point(648, 72)
        Me.lblEFehlSat1.Name = "lblEFehlSat1"
        Me.lblEFehlSat1.Size = New System.Drawing.Size(64, 16)
        Me.lblEFehlSat1.TabIndex = 133
        Me.lblEFehlSat1.Text = "0"
        Me.lblEFehlSat1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label241.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label241.Location = New System.Drawing.Point(648, 24)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(64, 40)
        Me.Label241.TabIndex = 132
        Me.Label241.Text = "Fehlende-Satelliten"
        Me.Label241.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label231.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label231.Location = New System.Drawing.Point(360, 24)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(208, 16)
        Me.Label231.TabIndex = 131
        Me.Label231.Text = "Energieproduktion"
        Me.Label231.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label230.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label230.Location = New System.Drawing.Point(144, 24)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(208, 16)
        Me.Label230.TabIndex = 130
        Me.Label230.Text = "Energieverbrauch"
        Me.Label230.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblEEnges9.BackColor = System.Drawing.Color.White
        Me.lblEEnges9.Location = New System.Drawing.Point(576, 264)
        Me.lblEEnges9.Name = "lblEEnges9"
        Me.lblEEnges9.Size = New System.Drawing.Size(64, 16)
        Me.lblEEnges9.TabIndex = 129
        Me.lblEEnges9.Text = "0"
        Me.lblEEnges9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEEnges8.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblEEnges8.Location = New System.Drawing.Point(576, 240)
        Me.lblEEnges8.Name = "lblEEnges8"
        Me.lblEEnges8.Size = New System.Drawing.Size(64, 16)
        Me.lblEEnges8.TabIndex = 128
        Me.lblEEnges8.Text = "0"
        Me.lblEEnges8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEEnges7.BackColor = System.Drawing.Color.White
        Me.lblEEnges7.Location = New System.Drawing.Point(576, 216)
        Me.lblEEnges7.Name = "lblEEnges7"
        Me.lblEEnges7.Size = New System.Drawing.Size(64, 16)
        Me.lblEEnges7.TabIndex = 127
        Me.lblEEnges7.Text = "0"
        Me.lblEEnges7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEEnges6.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblEEnges6.Location = New System.Drawing.Point(576, 192)
        Me.lblEEnges6.Name = "lblEEnges6"
        Me.lblEEnges6.Size = New System.Drawing.Size(64, 16)
        Me.lblEEnges6.TabIndex = 126
        Me.lblEEnges6.Text = "0"
        Me.lblEEnges6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEEnges5.BackColor = System.Drawing.Color.White
        Me.lblEEnges5.Location = New System.Drawing.Point(576, 168)
        Me.lblEEnges5.Name = "lblEEnges5"
        Me.lblEEnges5.Size = New System.Drawing.Size(64, 16)
        Me.lblEEnges5.TabIndex = 125
        Me.lblEEnges5.Text = "0"
        Me.lblEEnges5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEEnges4.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblEEnges4.Location = New System.Drawing.Point(576, 144)
        Me.lblEEnges4.Name = "lblEEnges4"
        Me.lblEEnges4.Size = New System.Drawing.Size(64, 16)
        Me.lblEEnges4.TabIndex = 124
        Me.lblEEnges4.Text = "0"
        Me.lblEEnges4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEEnges3.BackColor = System.Drawing.Color.White
        Me.lblEEnges3.Location = New System.Drawing.Point(576, 120)
        Me.lblEEnges3.Name = "lblEEnges3"
        Me.lblEEnges3.Size = New System.Drawing.Size(64, 16)
        Me.lblEEnges3.TabIndex = 123
        Me.lblEEnges3.Text = "0"
        Me.lblEEnges3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEEnges2.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblEEnges2.Location = New System.Drawing.Point(576, 96)
        Me.lblEEnges2.Name = "lblEEnges2"
        Me.lblEEnges2.Size = New System.Drawing.Size(64, 16)
        Me.lblEEnges2.TabIndex = 122
        Me.lblEEnges2.Text = "0"
        Me.lblEEnges2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEEnges1.BackColor = System.Drawing.Color.White
        Me.lblEEnges1.Location = New System.Drawing.Point(576, 72)
        Me.lblEEnges1.Name = "lblEEnges1"
        Me.lblEEnges1.Size = New System.Drawing.Size(64, 16)
        Me.lblEEnges1.TabIndex = 121
        Me.lblEEnges1.Text = "0"
        Me.lblEEnges1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label229.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label229.Location = New System.Drawing.Point(576, 24)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(64, 40)
        Me.Label229.TabIndex = 120
        Me.Label229.Text = "Energie- Differenz"
        Me.Label229.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblEPSat9.BackColor = System.Drawing.Color.White
        Me.lblEPSat9.Location = New System.Drawing.Point(504, 264)
        Me.lblEPSat9.Name = "lblEPSat9"
        Me.lblEPSat9.Size = New System.Drawing.Size(64, 16)
        Me.lblEPSat9.TabIndex = 119
        Me.lblEPSat9.Text = "0"
        Me.lblEPSat9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEPFus9.BackColor = System.Drawing.Color.White
        Me.lblEPFus9.Location = New System.Drawing.Point(432, 264)
        Me.lblEPFus9.Name = "lblEPFus9"
        Me.lblEPFus9.Size = New System.Drawing.Size(64, 16)
        Me.lblEPFus9.TabIndex = 118
        Me.lblEPFus9.Text = "0"
        Me.lblEPFus9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEPSol9.BackColor = System.Drawing.Color.White
        Me.lblEPSol9.Location = New System.Drawing.Point(360, 264)
        Me.lblEPSol9.Name = "lblEPSol9"
        Me.lblEPSol9.Size = New System.Drawing.Size(64, 16)
        Me.lblEPSol9.TabIndex = 117
        Me.lblEPSol9.Text = "0"
        Me.lblEPSol9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEPSat8.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblEPSat8.Location = New System.Drawing.Point(504, 240)
        Me.lblEPSat8.Name = "lblEPSat8"
        Me.lblEPSat8.Size = New System.Drawing.Size(64, 16)
        Me.lblEPSat8.TabIndex = 116
        Me.lblEPSat8.Text = "0"
        Me.lblEPSat8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEPFus8.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblEPFus8.Location = New System.Drawing.Point(432, 240)
        Me.lblEPFus8.Name = "lblEPFus8"
        Me.lblEPFus8.Size = New System.Drawing.Size(64, 16)
        Me.lblEPFus8.TabIndex = 115
        Me.lblEPFus8.Text = "0"
        Me.lblEPFus8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEPSol8.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblEPSol8.Location = New System.Drawing.Point(360, 240)
        Me.lblEPSol8.Name = "lblEPSol8"
        Me.lblEPSol8.Size = New System.Drawing.Size(64, 16)
        Me.lblEPSol8.TabIndex = 114
        Me.lblEPSol8.Text = "0"
        Me.lblEPSol8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEPSat7.BackColor = System.Drawing.Color.White
        Me.lblEPSat7.Location = New System.Drawing.Point(504, 216)
        Me.lblEPSat7.Name = "lblEPSat7"
        Me.lblEPSat7.Size = New System.Drawing.Size(64, 16)
        Me.lblEPSat7.TabIndex = 113
        Me.lblEPSat7.Text = "0"
        Me.lblEPSat7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEPFus7.BackColor = System.Drawing.Color.White
        Me.lblEPFus7.Location = New System.Drawing.Point(432, 216)
        Me.lblEPFus7.Name = "lblEPFus7"
        Me.lblEPFus7.Size = New System.Drawing.Size(64, 16)
        Me.lblEPFus7.TabIndex = 112
        Me.lblEPFus7.Text = "0"
        Me.lblEPFus7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEPSol7.BackColor = System.Drawing.Color.White
        Me.lblEPSol7.Location = New System.Drawing.Point(360, 216)
        Me.lblEPSol7.Name = "lblEPSol7"
        Me.lblEPSol7.Size = New System.Drawing.Size(64, 16)
        Me.lblEPSol7.TabIndex = 111
        Me.lblEPSol7.Text = "0"
        Me.lblEPSol7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEPSat6.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblEPSat6.Location = New System.Drawing.Point(504, 192)
        Me.lblEPSat6.Name = "lblEPSat6"
        Me.lblEPSat6.Size = New System.Drawing.Size(64, 16)
        Me.lblEPSat6.TabIndex = 110
        Me.lblEPSat6.Text = "0"
        Me.lblEPSat6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEPFus6.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblEPFus6.Location = New System.Drawing.Point(432, 192)
        Me.lblEPFus6.Name = "lblEPFus6"
        Me.lblEPFus6.Size = New System.Drawing.Size(64, 16)
        Me.lblEPFus6.TabIndex = 109
        Me.lblEPFus6.Text = "0"
        Me.lblEPFus6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEPSol6.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblEPSol6.Location = New System.Drawing.Point(360, 192)
        Me.lblEPSol6.Name = "lblEPSol6"
        Me.lblEPSol6.Size = New System.Drawing.Size(64, 16)
        Me.lblEPSol6.TabIndex = 108
        Me.lblEPSol6.Text = "0"
        Me.lblEPSol6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEPSat5.BackColor = System.Drawing.Color.White
        Me.lblEPSat5.Location = New System.Drawing.Point(504, 168)
        Me.lblEPSat5.Name = "lblEPSat5"
        Me.lblEPSat5.Size = New System.Drawing.Size(64, 16)
        Me.lblEPSat5.TabIndex = 107
        Me.lblEPSat5.Text = "0"
        Me.lblEPSat5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEPFus5.BackColor = System.Drawing.Color.White
        Me.lblEPFus5.Location = New System.Drawing.Point(432, 168)
        Me.lblEPFus5.Name = "lblEPFus5"
        Me.lblEPFus5.Size = New System.Drawing.Size(64, 16)
        Me.lblEPFus5.TabIndex = 106
        Me.lblEPFus5.Text = "0"
        Me.lblEPFus5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEPSol5.BackColor = System.Drawing.Color.White
        Me.lblEPSol5.Location = New System.Drawing.Point(360, 168)
        Me.lblEPSol5.Name = "lblEPSol5"
        Me.lblEPSol5.Size = New System.Drawing.Size(64, 16)
        Me.lblEPSol5.TabIndex = 105
        Me.lblEPSol5.Text = "0"
        Me.lblEPSol5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEPSat4.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblEPSat4.Location = New System.Drawing.Point(504, 144)
        Me.lblEPSat4.Name = "lblEPSat4"
        Me.lblEPSat4.Size = New System.Drawing.Size(64, 16)
        Me.lblEPSat4.TabIndex = 104
        Me.lblEPSat4.Text = "0"
        Me.lblEPSat4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEPFus4.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblEPFus4.Location = New System.Drawing.Point(432, 144)
        Me.lblEPFus4.Name = "lblEPFus4"
        Me.lblEPFus4.Size = New System.Drawing.Size(64, 16)
        Me.lblEPFus4.TabIndex = 103
        Me.lblEPFus4.Text = "0"
        Me.lblEPFus4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEPSol4.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblEPSol4.Location = New System.Drawing.Point(360, 144)
        Me.lblEPSol4.Name = "lblEPSol4"
        Me.lblEPSol4.Size = New System.Drawing.Size(64, 16)
        Me.lblEPSol4.TabIndex = 102
        Me.lblEPSol4.Text = "0"
        Me.lblEPSol4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEPSat3.BackColor = System.Drawing.Color.White
        Me.lblEPSat3.Location = New System.Drawing.Point(504, 120)
        Me.lblEPSat3.Name = "lblEPSat3"
        Me.lblEPSat3.Size = New System.Drawing.Size(64, 16)
        Me.lblEPSat3.TabIndex = 101
        Me.lblEPSat3.Text = "0"
        Me.lblEPSat3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEPFus3.BackColor = System.Drawing.Color.White
        Me.lblEPFus3.Location = New System.Drawing.Point(432, 120)
        Me.lblEPFus3.Name = "lblEPFus3"
        Me.lblEPFus3.Size = New System.Drawing.Size(64, 16)
        Me.lblEPFus3.TabIndex = 100
        Me.lblEPFus3.Text = "0"
        Me.lblEPFus3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEPSol3.BackColor = System.Drawing.Color.White
        Me.lblEPSol3.Location = New System.Drawing.Point(360, 120)
        Me.lblEPSol3.Name = "lblEPSol3"
        Me.lblEPSol3.Size = New System.Drawing.Size(64, 16)
        Me.lblEPSol3.TabIndex = 99
        Me.lblEPSol3.Text = "0"
        Me.lblEPSol3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEPSat2.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblEPSat2.Location = New System.Drawing.Point(504, 96)
        Me.lblEPSat2.Name = "lblEPSat2"
        Me.lblEPSat2.Size = New System.Drawing.Size(64, 16)
        Me.lblEPSat2.TabIndex = 98
        Me.lblEPSat2.Text = "0"
        Me.lblEPSat2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEPFus2.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblEPFus2.Location = New System.Drawing.Point(432, 96)
        Me.lblEPFus2.Name = "lblEPFus2"
        Me.lblEPFus2.Size = New System.Drawing.Size(64, 16)
        Me.lblEPFus2.TabIndex = 97
        Me.lblEPFus2.Text = "0"
        Me.lblEPFus2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEPSol2.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblEPSol2.Location = New System.Drawing.Point(360, 96)
        Me.lblEPSol2.Name = "lblEPSol2"
        Me.lblEPSol2.Size = New System.Drawing.Size(64, 16)
        Me.lblEPSol2.TabIndex = 96
        Me.lblEPSol2.Text = "0"
        Me.lblEPSol2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEPSat1.BackColor = System.Drawing.Color.White
        Me.lblEPSat1.Location = New System.Drawing.Point(504, 72)
        Me.lblEPSat1.Name = "lblEPSat1"
        Me.lblEPSat1.Size = New System.Drawing.Size(64, 16)
        Me.lblEPSat1.TabIndex = 95
        Me.lblEPSat1.Text = "0"
        Me.lblEPSat1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEPFus1.BackColor = System.Drawing.Color.White
        Me.lblEPFus1.Location = New System.Drawing.Point(432, 72)
        Me.lblEPFus1.Name = "lblEPFus1"
        Me.lblEPFus1.Size = New System.Drawing.Size(64, 16)
        Me.lblEPFus1.TabIndex = 94
        Me.lblEPFus1.Text = "0"
        Me.lblEPFus1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEPSol1.BackColor = System.Drawing.Color.White
        Me.lblEPSol1.Location = New System.Drawing.Point(360, 72)
        Me.lblEPSol1.Name = "lblEPSol1"
        Me.lblEPSol1.Size = New System.Drawing.Size(64, 16)
        Me.lblEPSol1.TabIndex = 93
        Me.lblEPSol1.Text = "0"
        Me.lblEPSol1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label217.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label217.Location = New System.Drawing.Point(504, 48)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(64, 16)
        Me.Label217.TabIndex = 92
        Me.Label217.Text = "Sol.Sat."
        Me.Label217.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label218.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label218.Location = New System.Drawing.Point(432, 48)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(64, 16)
        Me.Label218.TabIndex = 91
        Me.Label218.Text = "Fusion"
        Me.Label218.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2185.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label2185.Location = New System.Drawing.Point(360, 48)
        Me.Label2185.Name = "Label2185"
        Me.Label2185.Size = New System.Drawing.Size(64, 16)
        Me.Label2185.TabIndex = 90
        Me.Label2185.Text = "Solarkraft"
        Me.Label2185.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEDeut9.BackColor = System.Drawing.Color.White
        Me.lblEDeut9.Location = New System.Drawing.Point(288, 264)
        Me.lblEDeut9.Name = "lblEDeut9"
        Me.lblEDeut9.Size = New System.Drawing.Size(64, 16)
        Me.lblEDeut9.TabIndex = 89
        Me.lblEDeut9.Text = "0"
        Me.lblEDeut9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEKrist9.BackColor = System.Drawing.Color.White
        Me.lblEKrist9.Location = New System.Drawing.Point(216, 264)
        Me.lblEKrist9.Name = "lblEKrist9"
        Me.lblEKrist9.Size = New System.Drawing.Size(64, 16)
        Me.lblEKrist9.TabIndex = 88
        Me.lblEKrist9.Text = "0"
        Me.lblEKrist9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEMet9.BackColor = System.Drawing.Color.White
        Me.lblEMet9.Location = New System.Drawing.Point(144, 264)
        Me.lblEMet9.Name = "lblEMet9"
        Me.lblEMet9.Size = New System.Drawing.Size(64, 16)
        Me.lblEMet9.TabIndex = 87
        Me.lblEMet9.Text = "0"
        Me.lblEMet9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEnergieP9.BackColor = System.Drawing.Color.White
        Me.lblEnergieP9.Location = New System.Drawing.Point(16, 264)
        Me.lblEnergieP9.Name = "lblEnergieP9"
        Me.lblEnergieP9.Size = New System.Drawing.Size(104, 16)
        Me.lblEnergieP9.TabIndex = 86
        Me.lblEnergieP9.Text = "0"
        Me.lblEnergieP9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEDeut8.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblEDeut8.Location = New System.Drawing.Point(288, 240)
    End Sub

#End Region

End Class
