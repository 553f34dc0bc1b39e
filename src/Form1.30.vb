Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Vom Windows Form Designer generierter Code "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart16()
        Me.lblPPunkteV8.Location = New System.Drawing.Point(200, 224)
        Me.lblPPunkteV8.Name = "lblPPunkteV8"
        Me.lblPPunkteV8.Size = New System.Drawing.Size(72, 16)
        Me.lblPPunkteV8.TabIndex = 95
        Me.lblPPunkteV8.Text = "0"
        Me.lblPPunkteV8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPPunkteV7.BackColor = System.Drawing.Color.White
        Me.lblPPunkteV7.Location = New System.Drawing.Point(200, 200)
        Me.lblPPunkteV7.Name = "lblPPunkteV7"
        Me.lblPPunkteV7.Size = New System.Drawing.Size(72, 16)
        Me.lblPPunkteV7.TabIndex = 94
        Me.lblPPunkteV7.Text = "0"
        Me.lblPPunkteV7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPPunkteV6.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblPPunkteV6.Location = New System.Drawing.Point(200, 176)
        Me.lblPPunkteV6.Name = "lblPPunkteV6"
        Me.lblPPunkteV6.Size = New System.Drawing.Size(72, 16)
        Me.lblPPunkteV6.TabIndex = 93
        Me.lblPPunkteV6.Text = "0"
        Me.lblPPunkteV6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPPunkteV5.BackColor = System.Drawing.Color.White
        Me.lblPPunkteV5.Location = New System.Drawing.Point(200, 152)
        Me.lblPPunkteV5.Name = "lblPPunkteV5"
        Me.lblPPunkteV5.Size = New System.Drawing.Size(72, 16)
        Me.lblPPunkteV5.TabIndex = 92
        Me.lblPPunkteV5.Text = "0"
        Me.lblPPunkteV5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPPunkteV4.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblPPunkteV4.Location = New System.Drawing.Point(200, 128)
        Me.lblPPunkteV4.Name = "lblPPunkteV4"
        Me.lblPPunkteV4.Size = New System.Drawing.Size(72, 16)
        Me.lblPPunkteV4.TabIndex = 91
        Me.lblPPunkteV4.Text = "0"
        Me.lblPPunkteV4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPPunkteV3.BackColor = System.Drawing.Color.White
        Me.lblPPunkteV3.Location = New System.Drawing.Point(200, 104)
        Me.lblPPunkteV3.Name = "lblPPunkteV3"
        Me.lblPPunkteV3.Size = New System.Drawing.Size(72, 16)
        Me.lblPPunkteV3.TabIndex = 90
        Me.lblPPunkteV3.Text = "0"
        Me.lblPPunkteV3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPPunkteV2.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblPPunkteV2.Location = New System.Drawing.Point(200, 80)
        Me.lblPPunkteV2.Name = "lblPPunkteV2"
        Me.lblPPunkteV2.Size = New System.Drawing.Size(72, 16)
        Me.lblPPunkteV2.TabIndex = 89
        Me.lblPPunkteV2.Text = "0"
        Me.lblPPunkteV2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPPunkteV1.BackColor = System.Drawing.Color.White
        Me.lblPPunkteV1.Location = New System.Drawing.Point(200, 56)
        Me.lblPPunkteV1.Name = "lblPPunkteV1"
        Me.lblPPunkteV1.Size = New System.Drawing.Size(72, 16)
        Me.lblPPunkteV1.TabIndex = 88
        Me.lblPPunkteV1.Text = "0"
        Me.lblPPunkteV1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label304.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label304.Location = New System.Drawing.Point(120, 40)
        Me.Label304.Name = "Label304"
        Me.Label304.Size = New System.Drawing.Size(72, 16)
        Me.Label304.TabIndex = 87
        Me.Label304.Text = "P. Gebäude"
        Me.Label304.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPPunkteG9.BackColor = System.Drawing.Color.White
        Me.lblPPunkteG9.Location = New System.Drawing.Point(120, 248)
        Me.lblPPunkteG9.Name = "lblPPunkteG9"
        Me.lblPPunkteG9.Size = New System.Drawing.Size(72, 16)
        Me.lblPPunkteG9.TabIndex = 86
        Me.lblPPunkteG9.Text = "0"
        Me.lblPPunkteG9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPPunkteG8.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblPPunkteG8.Location = New System.Drawing.Point(120, 224)
        Me.lblPPunkteG8.Name = "lblPPunkteG8"
        Me.lblPPunkteG8.Size = New System.Drawing.Size(72, 16)
        Me.lblPPunkteG8.TabIndex = 85
        Me.lblPPunkteG8.Text = "0"
        Me.lblPPunkteG8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPPunkteG7.BackColor = System.Drawing.Color.White
        Me.lblPPunkteG7.Location = New System.Drawing.Point(120, 200)
        Me.lblPPunkteG7.Name = "lblPPunkteG7"
        Me.lblPPunkteG7.Size = New System.Drawing.Size(72, 16)
        Me.lblPPunkteG7.TabIndex = 84
        Me.lblPPunkteG7.Text = "0"
        Me.lblPPunkteG7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPPunkteG6.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblPPunkteG6.Location = New System.Drawing.Point(120, 176)
        Me.lblPPunkteG6.Name = "lblPPunkteG6"
        Me.lblPPunkteG6.Size = New System.Drawing.Size(72, 16)
        Me.lblPPunkteG6.TabIndex = 83
        Me.lblPPunkteG6.Text = "0"
        Me.lblPPunkteG6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPPunkteG5.BackColor = System.Drawing.Color.White
        Me.lblPPunkteG5.Location = New System.Drawing.Point(120, 152)
        Me.lblPPunkteG5.Name = "lblPPunkteG5"
        Me.lblPPunkteG5.Size = New System.Drawing.Size(72, 16)
        Me.lblPPunkteG5.TabIndex = 82
        Me.lblPPunkteG5.Text = "0"
        Me.lblPPunkteG5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPPunkteG4.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblPPunkteG4.Location = New System.Drawing.Point(120, 128)
        Me.lblPPunkteG4.Name = "lblPPunkteG4"
        Me.lblPPunkteG4.Size = New System.Drawing.Size(72, 16)
        Me.lblPPunkteG4.TabIndex = 81
        Me.lblPPunkteG4.Text = "0"
        Me.lblPPunkteG4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPPunkteG3.BackColor = System.Drawing.Color.White
        Me.lblPPunkteG3.Location = New System.Drawing.Point(120, 104)
        Me.lblPPunkteG3.Name = "lblPPunkteG3"
        Me.lblPPunkteG3.Size = New System.Drawing.Size(72, 16)
        Me.lblPPunkteG3.TabIndex = 80
        Me.lblPPunkteG3.Text = "0"
        Me.lblPPunkteG3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPPunkteG2.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblPPunkteG2.Location = New System.Drawing.Point(120, 80)
        Me.lblPPunkteG2.Name = "lblPPunkteG2"
        Me.lblPPunkteG2.Size = New System.Drawing.Size(72, 16)
        Me.lblPPunkteG2.TabIndex = 79
        Me.lblPPunkteG2.Text = "0"
        Me.lblPPunkteG2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPPunkteG1.BackColor = System.Drawing.Color.White
        Me.lblPPunkteG1.Location = New System.Drawing.Point(120, 56)
        Me.lblPPunkteG1.Name = "lblPPunkteG1"
        Me.lblPPunkteG1.Size = New System.Drawing.Size(72, 16)
        Me.lblPPunkteG1.TabIndex = 78
        Me.lblPPunkteG1.Text = "0"
        Me.lblPPunkteG1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label291.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label291.Location = New System.Drawing.Point(200, 40)
        Me.Label291.Name = "Label291"
        Me.Label291.Size = New System.Drawing.Size(72, 16)
        Me.Label291.TabIndex = 77
        Me.Label291.Text = "P. Verteid."
        Me.Label291.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPPunkte9.BackColor = System.Drawing.Color.White
        Me.lblPPunkte9.Location = New System.Drawing.Point(440, 248)
        Me.lblPPunkte9.Name = "lblPPunkte9"
        Me.lblPPunkte9.Size = New System.Drawing.Size(72, 16)
        Me.lblPPunkte9.TabIndex = 76
        Me.lblPPunkte9.Text = "0"
        Me.lblPPunkte9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPPunkte8.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblPPunkte8.Location = New System.Drawing.Point(440, 224)
        Me.lblPPunkte8.Name = "lblPPunkte8"
        Me.lblPPunkte8.Size = New System.Drawing.Size(72, 16)
        Me.lblPPunkte8.TabIndex = 75
        Me.lblPPunkte8.Text = "0"
        Me.lblPPunkte8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPPunkte7.BackColor = System.Drawing.Color.White
        Me.lblPPunkte7.Location = New System.Drawing.Point(440, 200)
        Me.lblPPunkte7.Name = "lblPPunkte7"
        Me.lblPPunkte7.Size = New System.Drawing.Size(72, 16)
        Me.lblPPunkte7.TabIndex = 74
        Me.lblPPunkte7.Text = "0"
        Me.lblPPunkte7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPPunkte6.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblPPunkte6.Location = New System.Drawing.Point(440, 176)
        Me.lblPPunkte6.Name = "lblPPunkte6"
        Me.lblPPunkte6.Size = New System.Drawing.Size(72, 16)
        Me.lblPPunkte6.TabIndex = 73
        Me.lblPPunkte6.Text = "0"
        Me.lblPPunkte6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPPunkte5.BackColor = System.Drawing.Color.White
        Me.lblPPunkte5.Location = New System.Drawing.Point(440, 152)
        Me.lblPPunkte5.Name = "lblPPunkte5"
        Me.lblPPunkte5.Size = New System.Drawing.Size(72, 16)
        Me.lblPPunkte5.TabIndex = 72
        Me.lblPPunkte5.Text = "0"
        Me.lblPPunkte5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPPunkte4.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblPPunkte4.Location = New System.Drawing.Point(440, 128)
        Me.lblPPunkte4.Name = "lblPPunkte4"
        Me.lblPPunkte4.Size = New System.Drawing.Size(72, 16)
        Me.lblPPunkte4.TabIndex = 71
        Me.lblPPunkte4.Text = "0"
        Me.lblPPunkte4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPPunkte3.BackColor = System.Drawing.Color.White
        Me.lblPPunkte3.Location = New System.Drawing.Point(440, 104)
        Me.lblPPunkte3.Name = "lblPPunkte3"
        Me.lblPPunkte3.Size = New System.Drawing.Size(72, 16)
        Me.lblPPunkte3.TabIndex = 70
        Me.lblPPunkte3.Text = "0"
        Me.lblPPunkte3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPPunkte2.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblPPunkte2.Location = New System.Drawing.Point(440, 80)
        Me.lblPPunkte2.Name = "lblPPunkte2"
        Me.lblPPunkte2.Size = New System.Drawing.Size(72, 16)
        Me.lblPPunkte2.TabIndex = 69
        Me.lblPPunkte2.Text = "0"
        Me.lblPPunkte2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPPunkte1.BackColor = System.Drawing.Color.White
        Me.lblPPunkte1.Location = New System.Drawing.Point(440, 56)
        Me.lblPPunkte1.Name = "lblPPunkte1"
        Me.lblPPunkte1.Size = New System.Drawing.Size(72, 16)
        Me.lblPPunkte1.TabIndex = 68
        Me.lblPPunkte1.Text = "0"
        Me.lblPPunkte1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label248.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label248.Location = New System.Drawing.Point(440, 16)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(72, 16)
        Me.Label248.TabIndex = 67
        Me.Label248.Text = "Punkte"
        Me.Label248.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblPuP9.BackColor = System.Drawing.Color.White
        Me.lblPuP9.Location = New System.Drawing.Point(8, 248)
        Me.lblPuP9.Name = "lblPuP9"
        Me.lblPuP9.Size = New System.Drawing.Size(104, 16)
        Me.lblPuP9.TabIndex = 66
        Me.lblPuP9.Text = "0"
        Me.lblPuP9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPuP8.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblPuP8.Location = New System.Drawing.Point(8, 224)
        Me.lblPuP8.Name = "lblPuP8"
        Me.lblPuP8.Size = New System.Drawing.Size(104, 16)
        Me.lblPuP8.TabIndex = 65
        Me.lblPuP8.Text = "0"
        Me.lblPuP8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPuP7.BackColor = System.Drawing.Color.White
        Me.lblPuP7.Location = New System.Drawing.Point(8, 200)
        Me.lblPuP7.Name = "lblPuP7"
        Me.lblPuP7.Size = New System.Drawing.Size(104, 16)
        Me.lblPuP7.TabIndex = 64
        Me.lblPuP7.Text = "0"
        Me.lblPuP7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPuP6.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblPuP6.Location = New System.Drawing.Point(8, 176)
        Me.lblPuP6.Name = "lblPuP6"
        Me.lblPuP6.Size = New System.Drawing.Size(104, 16)
        Me.lblPuP6.TabIndex = 63
        Me.lblPuP6.Text = "0"
        Me.lblPuP6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPuP5.BackColor = System.Drawing.Color.White
        Me.lblPuP5.Location = New System.Drawing.Point(8, 152)
        Me.lblPuP5.Name = "lblPuP5"
        Me.lblPuP5.Size = New System.Drawing.Size(104, 16)
        Me.lblPuP5.TabIndex = 62
        Me.lblPuP5.Text = "0"
        Me.lblPuP5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPuP4.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblPuP4.Location = New System.Drawing.Point(8, 128)
        Me.lblPuP4.Name = "lblPuP4"
        Me.lblPuP4.Size = New System.Drawing.Size(104, 16)
        Me.lblPuP4.TabIndex = 61
        Me.lblPuP4.Text = "0"
        Me.lblPuP4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPuP3.BackColor = System.Drawing.Color.White
        Me.lblPuP3.Location = New System.Drawing.Point(8, 104)
        Me.lblPuP3.Name = "lblPuP3"
        Me.lblPuP3.Size = New System.Drawing.Size(104, 16)
        Me.lblPuP3.TabIndex = 60
        Me.lblPuP3.Text = "0"
        Me.lblPuP3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPuP2.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblPuP2.Location = New System.Drawing.Point(8, 80)
        Me.lblPuP2.Name = "lblPuP2"
        Me.lblPuP2.Size = New System.Drawing.Size(104, 16)
        Me.lblPuP2.TabIndex = 59
        Me.lblPuP2.Text = "0"
        Me.lblPuP2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPuP1.BackColor = System.Drawing.Color.White
        Me.lblPuP1.Location = New System.Drawing.Point(8, 56)
        Me.lblPuP1.Name = "lblPuP1"
        Me.lblPuP1.Size = New System.Drawing.Size(104, 16)
        Me.lblPuP1.TabIndex = 58
        Me.lblPuP1.Text = "0"
        Me.lblPuP1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label237.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label237.Location = New System.Drawing.Point(8, 40)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(104, 16)
        Me.Label237.TabIndex = 57
        Me.Label237.Text = "Planetenname"
        Me.Label237.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CountDown.Controls.Add(Me.GroupBox59)
        Me.CountDown.Controls.Add(Me.GroupBox60)
        Me.CountDown.Controls.Add(Me.GroupBox61)
        Me.CountDown.Controls.Add(Me.GroupBox19)
        Me.CountDown.Controls.Add(Me.GroupBox18)
        Me.CountDown.Controls.Add(Me.GroupBox17)
        Me.CountDown.Location = New System.Drawing.Point(4, 40)
        Me.CountDown.Name = "CountDown"
        Me.CountDown.Size = New System.Drawing.Size(856, 364)
        Me.CountDown.TabIndex = 7
        Me.CountDown.Text = "CountDownTimer"
        Me.GroupBox59.Controls.Add(Me.Label280)
        Me.GroupBox59.Controls.Add(Me.txtCsec2)
        Me.GroupBox59.Controls.Add(Me.txtCh2)
        Me.GroupBox59.Controls.Add(Me.Label281)
        Me.GroupBox59.Controls.Add(Me.txtCmin2)
        Me.GroupBox59.Controls.Add(Me.Label282)
        Me.GroupBox59.Controls.Add(Me.cmdCstart2)
        Me.GroupBox59.Location = New System.Drawing.Point(432, 112)
        Me.GroupBox59.Name = "GroupBox59"
        Me.GroupBox59.Size = New System.Drawing.Size(200, 184)
        Me.GroupBox59.TabIndex = 17
        Me.GroupBox59.TabStop = False
        Me.GroupBox59.Text = "Eingabe"
        Me.Label280.Location = New System.Drawing.Point(56, 48)
        Me.Label280.Name = "Label280"
        Me.Label280.Size = New System.Drawing.Size(24, 16)
        Me.Label280.TabIndex = 9
        Me.Label280.Text = "h"
        Me.Label280.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtCsec2.Location = New System.Drawing.Point(128, 48)
        Me.txtCsec2.MaxLength = 2
        Me.txtCsec2.Name = "txtCsec2"
        Me.txtCsec2.Size = New System.Drawing.Size(24, 20)
        Me.txtCsec2.TabIndex = 3
        Me.txtCsec2.Text = "0"
        Me.txtCh2.Location = New System.Drawing.Point(32, 48)
        Me.txtCh2.MaxLength = 2
        Me.txtCh2.Name = "txtCh2"
        Me.txtCh2.Size = New System.Drawing.Size(24, 20)
        Me.txtCh2.TabIndex = 1
        Me.txtCh2.Text = "0"
        Me.Label281.Location = New System.Drawing.Point(104, 48)
        Me.Label281.Name = "Label281"
        Me.Label281.Size = New System.Drawing.Size(24, 16)
        Me.Label281.TabIndex = 4
        Me.Label281.Text = "min"
        Me.Label281.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtCmin2.Location = New System.Drawing.Point(80, 48)
        Me.txtCmin2.MaxLength = 2
        Me.txtCmin2.Name = "txtCmin2"
        Me.txtCmin2.Size = New System.Drawing.Size(24, 20)
        Me.txtCmin2.TabIndex = 2
        Me.txtCmin2.Text = "0"
        Me.Label282.Location = New System.Drawing.Point(152, 48)
        Me.Label282.Name = "Label282"
        Me.Label282.Size = New System.Drawing.Size(32, 16)
        Me.Label282.TabIndex = 5
        Me.Label282.Text = "sec"
        Me.Label282.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdCstart2.Location = New System.Drawing.Point(40, 104)
        Me.cmdCstart2.Name = "cmdCstart2"
        Me.cmdCstart2.Size = New System.Drawing.Size(104, 24)
        Me.cmdCstart2.TabIndex = 4
        Me.cmdCstart2.Text = "Start"
        Me.GroupBox60.Controls.Add(Me.cmbCsound2)
        Me.GroupBox60.Controls.Add(Me.txtCmsgtext2)
        Me.GroupBox60.Controls.Add(Me.Label284)
        Me.GroupBox60.Controls.Add(Me.Label285)
        Me.GroupBox60.Controls.Add(Me.chbCsound2)
        Me.GroupBox60.Controls.Add(Me.chbCmsgbox2)
        Me.GroupBox60.Location = New System.Drawing.Point(640, 112)
        Me.GroupBox60.Name = "GroupBox60"
        Me.GroupBox60.Size = New System.Drawing.Size(200, 184)
        Me.GroupBox60.TabIndex = 16
        Me.GroupBox60.TabStop = False
        Me.GroupBox60.Text = "Einstellungen"
        Me.cmbCsound2.Items.AddRange(New Object() {"Chimes", "TaDa", "Notify", "Ringin", "EigenerSound"})
        Me.cmbCsound2.Location = New System.Drawing.Point(48, 56)
        Me.cmbCsound2.Name = "cmbCsound2"
        Me.cmbCsound2.Size = New System.Drawing.Size(112, 21)
        Me.cmbCsound2.TabIndex = 6
        Me.cmbCsound2.Text = "Chimes"
        Me.txtCmsgtext2.Location = New System.Drawing.Point(48, 104)
        Me.txtCmsgtext2.MaxLength = 150
        Me.txtCmsgtext2.Name = "txtCmsgtext2"
        Me.txtCmsgtext2.Size = New System.Drawing.Size(112, 20)
        Me.txtCmsgtext2.TabIndex = 8
        Me.txtCmsgtext2.Text = "Time 2 is up!"
        Me.Label284.Location = New System.Drawing.Point(48, 40)
        Me.Label284.Name = "Label284"
        Me.Label284.Size = New System.Drawing.Size(112, 16)
        Me.Label284.TabIndex = 10
        Me.Label284.Text = "Soundfile"
        Me.Label285.Location = New System.Drawing.Point(48, 88)
        Me.Label285.Name = "Label285"
        Me.Label285.Size = New System.Drawing.Size(112, 16)
        Me.Label285.TabIndex = 11
        Me.Label285.Text = "MSGBox-Text"
        Me.chbCsound2.Checked = True
        Me.chbCsound2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbCsound2.Location = New System.Drawing.Point(32, 56)
        Me.chbCsound2.Name = "chbCsound2"
        Me.chbCsound2.Size = New System.Drawing.Size(16, 24)
        Me.chbCsound2.TabIndex = 5
        Me.chbCsound2.Text = "CheckBox1"
        Me.chbCmsgbox2.Checked = True
        Me.chbCmsgbox2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbCmsgbox2.Location = New System.Drawing.Point(32, 104)
        Me.chbCmsgbox2.Name = "chbCmsgbox2"
        Me.chbCmsgbox2.Size = New System.Drawing.Size(16, 16)
        Me.chbCmsgbox2.TabIndex = 7
        Me.chbCmsgbox2.Text = "CheckBox2"
        Me.GroupBox61.Controls.Add(Me.lblcount2)
        Me.GroupBox61.Location = New System.Drawing.Point(432, 24)
        Me.GroupBox61.Name = "GroupBox61"
        Me.GroupBox61.Size = New System.Drawing.Size(408, 80)
        Me.GroupBox61.TabIndex = 15
        Me.GroupBox61.TabStop = False
        Me.GroupBox61.Text = "CountDownTimer (2)"
        Me.lblcount2.BackColor = System.Drawing.SystemColors.Control
        Me.lblcount2.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcount2.Location = New System.Drawing.Point(96, 24)
        Me.lblcount2.Name = "lblcount2"
        Me.lblcount2.Size = New System.Drawing.Size(224, 48)
        Me.lblcount2.TabIndex = 0
        Me.lblcount2.Text = "00:00:00"
        Me.lblcount2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.GroupBox19.Controls.Add(Me.Label164)
        Me.GroupBox19.Controls.Add(Me.txtCsec)
        Me.GroupBox19.Controls.Add(Me.txtCh)
        Me.GroupBox19.Controls.Add(Me.lblmin)
        Me.GroupBox19.Controls.Add(Me.txtCmin)
        Me.GroupBox19.Controls.Add(Me.lblsec)
        Me.GroupBox19.Controls.Add(Me.cmdCstart)
        Me.GroupBox19.Location = New System.Drawing.Point(8, 112)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(200, 184)
        Me.GroupBox19.TabIndex = 14
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Eingabe"
        Me.Label164.Location = New System.Drawing.Point(56, 48)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(24, 16)
        Me.Label164.TabIndex = 9
        Me.Label164.Text = "h"
        Me.Label164.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtCsec.Location = New System.Drawing.Point(128, 48)
        Me.txtCsec.MaxLength = 2
        Me.txtCsec.Name = "txtCsec"
        Me.txtCsec.Size = New System.Drawing.Size(24, 20)
        Me.txtCsec.TabIndex = 3
        Me.txtCsec.Text = "0"
        Me.txtCh.Location = New System.Drawing.Point(32, 48)
        Me.txtCh.MaxLength = 2
        Me.txtCh.Name = "txtCh"
        Me.txtCh.Size = New System.Drawing.Size(24, 20)
        Me.txtCh.TabIndex = 1
        Me.txtCh.Text = "0"
        Me.lblmin.Location = New System.Drawing.Point(104, 48)
        Me.lblmin.Name = "lblmin"
        Me.lblmin.Size = New System.Drawing.Size(24, 16)
        Me.lblmin.TabIndex = 4
        Me.lblmin.Text = "min"
        Me.lblmin.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtCmin.Location = New System.Drawing.Point(80, 48)
        Me.txtCmin.MaxLength = 2
        Me.txtCmin.Name = "txtCmin"
        Me.txtCmin.Size = New System.Drawing.Size(24, 20)
        Me.txtCmin.TabIndex = 2
        Me.txtCmin.Text = "0"
        Me.lblsec.Location = New System.Drawing.Point(152, 48)
        Me.lblsec.Name = "lblsec"
        Me.lblsec.Size = New System.Drawing.Size(32, 16)
        Me.lblsec.TabIndex = 5
        Me.lblsec.Text = "sec"
        Me.lblsec.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdCstart.Location = New System.Drawing.Point(40, 104)
        Me.cmdCstart.Name = "cmdCstart"
        Me.cmdCstart.Size = New System.Drawing.Size(104, 24)
        Me.cmdCstart.TabIndex = 4
        Me.cmdCstart.Text = "Start"
        Me.GroupBox18.Controls.Add(Me.lblCshelpf)
        Me.GroupBox18.Controls.Add(Me.cmbCsound)
        Me.GroupBox18.Controls.Add(Me.txtCmsgtext)
        Me.GroupBox18.Controls.Add(Me.Label51)
        Me.GroupBox18.Controls.Add(Me.Label53)
        Me.GroupBox18.Controls.Add(Me.chbCsound)
        Me.GroupBox18.Controls.Add(Me.chbCmsgbox)
        Me.GroupBox18.Location = New System.Drawing.Point(216, 112)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(200, 184)
        Me.GroupBox18.TabIndex = 13
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Einstellungen"
        Me.lblCshelpf.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCshelpf.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCshelpf.Location = New System.Drawing.Point(168, 56)
        Me.lblCshelpf.Name = "lblCshelpf"
        Me.lblCshelpf.Size = New System.Drawing.Size(16, 16)
        Me.lblCshelpf.TabIndex = 12
        Me.lblCshelpf.Text = "?"
        Me.cmbCsound.Items.AddRange(New Object() {"TaDa", "Chimes", "Notify", "Ringin", "EigenerSound"})
        Me.cmbCsound.Location = New System.Drawing.Point(48, 56)
        Me.cmbCsound.Name = "cmbCsound"
        Me.cmbCsound.Size = New System.Drawing.Size(112, 21)
        Me.cmbCsound.TabIndex = 6
        Me.cmbCsound.Text = "TaDa"
        Me.txtCmsgtext.Location = New System.Drawing.Point(48, 104)
        Me.txtCmsgtext.MaxLength = 150
        Me.txtCmsgtext.Name = "txtCmsgtext"
        Me.txtCmsgtext.Size = New System.Drawing.Size(112, 20)
        Me.txtCmsgtext.TabIndex = 8
        Me.txtCmsgtext.Text = "Time 1 is up!"
        Me.Label51.Location = New System.Drawing.Point(48, 40)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(112, 16)
        Me.Label51.TabIndex = 10
        Me.Label51.Text = "Soundfile"
        Me.Label53.Location = New System.Drawing.Point(48, 88)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(112, 16)
        Me.Label53.TabIndex = 11
        Me.Label53.Text = "MSGBox-Text"
        Me.chbCsound.Checked = True
        Me.chbCsound.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbCsound.Location = New System.Drawing.Point(32, 56)
        Me.chbCsound.Name = "chbCsound"
        Me.chbCsound.Size = New System.Drawing.Size(16, 24)
        Me.chbCsound.TabIndex = 5
        Me.chbCsound.Text = "CheckBox1"
        Me.chbCmsgbox.Checked = True
        Me.chbCmsgbox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbCmsgbox.Location = New System.Drawing.Point(32, 104)
        Me.chbCmsgbox.Name = "chbCmsgbox"
        Me.chbCmsgbox.Size = New System.Drawing.Size(16, 16)
        Me.chbCmsgbox.TabIndex = 7
        Me.chbCmsgbox.Text = "CheckBox2"
        Me.GroupBox17.Controls.Add(Me.lblcount)
        Me.GroupBox17.Location = New System.Drawing.Point(8, 24)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(408, 80)
        Me.GroupBox17.TabIndex = 12
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "CountDownTimer (1)"
        Me.lblcount.BackColor = System.Drawing.SystemColors.Control
        Me.lblcount.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcount.Location = New System.Drawing.Point(96, 24)
        Me.lblcount.Name = "lblcount"
        Me.lblcount.Size = New System.Drawing.Size(224, 48)
        Me.lblcount.TabIndex = 0
        Me.lblcount.Text = "00:00:00"
        Me.lblcount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Übersicht.Controls.Add(Me.GroupBox55)
        Me.Übersicht.Controls.Add(Me.GroupBox47)
        Me.Übersicht.Controls.Add(Me.GroupBox46)
        Me.Übersicht.Location = New System.Drawing.Point(4, 40)
        Me.Übersicht.Name = "Übersicht"
        Me.Übersicht.Size = New System.Drawing.Size(856, 364)
        Me.Übersicht.TabIndex = 17
        Me.Übersicht.Text = "Übersicht"
        Me.GroupBox55.Controls.Add(Me.lblGesFl12)
        Me.GroupBox55.Controls.Add(Me.lblGesFl11)
        Me.GroupBox55.Controls.Add(Me.lblGesFl10)
        Me.GroupBox55.Controls.Add(Me.lblGesFl9)
        Me.GroupBox55.Controls.Add(Me.lblGesFl8)
        Me.GroupBox55.Controls.Add(Me.lblGesFl7)
        Me.GroupBox55.Controls.Add(Me.lblGesFl6)
        Me.GroupBox55.Controls.Add(Me.lblGesFl5)
        Me.GroupBox55.Controls.Add(Me.lblGesFl4)
        Me.GroupBox55.Controls.Add(Me.lblGesFl3)
        Me.GroupBox55.Controls.Add(Me.lblGesFl2)
        Me.GroupBox55.Controls.Add(Me.lblGesFl1)
        Me.GroupBox55.Controls.Add(Me.Label276)
        Me.GroupBox55.Controls.Add(Me.Label277)
        Me.GroupBox55.Controls.Add(Me.Label278)
        Me.GroupBox55.Controls.Add(Me.Label279)
        Me.GroupBox55.Controls.Add(Me.Label270)
        Me.GroupBox55.Controls.Add(Me.Label271)
        Me.GroupBox55.Controls.Add(Me.Label274)
        Me.GroupBox55.Controls.Add(Me.Label275)
        Me.GroupBox55.Controls.Add(Me.Label263)
        Me.GroupBox55.Controls.Add(Me.Label267)
        Me.GroupBox55.Controls.Add(Me.Label268)
        Me.GroupBox55.Controls.Add(Me.Label269)
        Me.GroupBox55.Location = New System.Drawing.Point(8, 232)
        Me.GroupBox55.Name = "GroupBox55"
        Me.GroupBox55.Size = New System.Drawing.Size(832, 112)
        Me.GroupBox55.TabIndex = 2
        Me.GroupBox55.TabStop = False
        Me.GroupBox55.Text = "Flotte"
        Me.lblGesFl12.BackColor = System.Drawing.Color.White
        Me.lblGesFl12.Location = New System.Drawing.Point(688, 88)
        Me.lblGesFl12.Name = "lblGesFl12"
        Me.lblGesFl12.Size = New System.Drawing.Size(88, 16)
        Me.lblGesFl12.TabIndex = 71
        Me.lblGesFl12.Text = "0"
        Me.lblGesFl12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblGesFl11.BackColor = System.Drawing.Color.White
        Me.lblGesFl11.Location = New System.Drawing.Point(688, 64)
        Me.lblGesFl11.Name = "lblGesFl11"
        Me.lblGesFl11.Size = New System.Drawing.Size(88, 16)
        Me.lblGesFl11.TabIndex = 70
        Me.lblGesFl11.Text = "0"
        Me.lblGesFl11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblGesFl10.BackColor = System.Drawing.Color.White
        Me.lblGesFl10.Location = New System.Drawing.Point(688, 40)
        Me.lblGesFl10.Name = "lblGesFl10"
        Me.lblGesFl10.Size = New System.Drawing.Size(88, 16)
        Me.lblGesFl10.TabIndex = 69
        Me.lblGesFl10.Text = "0"
        Me.lblGesFl10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblGesFl9.BackColor = System.Drawing.Color.White
        Me.lblGesFl9.Location = New System.Drawing.Point(688, 16)
        Me.lblGesFl9.Name = "lblGesFl9"
        Me.lblGesFl9.Size = New System.Drawing.Size(88, 16)
        Me.lblGesFl9.TabIndex = 68
        Me.lblGesFl9.Text = "0"
        Me.lblGesFl9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblGesFl8.BackColor = System.Drawing.Color.White
        Me.lblGesFl8.Location = New System.Drawing.Point(440, 88)
        Me.lblGesFl8.Name = "lblGesFl8"
        Me.lblGesFl8.Size = New System.Drawing.Size(88, 16)
        Me.lblGesFl8.TabIndex = 67
        Me.lblGesFl8.Text = "0"
        Me.lblGesFl8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblGesFl7.BackColor = System.Drawing.Color.White
    End Sub
#End Region

End Class
