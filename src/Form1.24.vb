Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Vom Windows Form Designer generierter Code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart9()
        Me.txtMIonen1.Size = New System.Drawing.Size(64, 20)
        Me.txtMIonen1.TabIndex = 5
        Me.txtMIonen1.Text = "0"
        Me.txtMGauss9.Location = New System.Drawing.Point(336, 240)
        Me.txtMGauss9.MaxLength = 6
        Me.txtMGauss9.Name = "txtMGauss9"
        Me.txtMGauss9.Size = New System.Drawing.Size(64, 20)
        Me.txtMGauss9.TabIndex = 84
        Me.txtMGauss9.Text = "0"
        Me.txtMGauss8.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.txtMGauss8.Location = New System.Drawing.Point(336, 216)
        Me.txtMGauss8.MaxLength = 6
        Me.txtMGauss8.Name = "txtMGauss8"
        Me.txtMGauss8.Size = New System.Drawing.Size(64, 20)
        Me.txtMGauss8.TabIndex = 74
        Me.txtMGauss8.Text = "0"
        Me.txtMGauss7.Location = New System.Drawing.Point(336, 192)
        Me.txtMGauss7.MaxLength = 6
        Me.txtMGauss7.Name = "txtMGauss7"
        Me.txtMGauss7.Size = New System.Drawing.Size(64, 20)
        Me.txtMGauss7.TabIndex = 64
        Me.txtMGauss7.Text = "0"
        Me.txtMGauss6.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.txtMGauss6.Location = New System.Drawing.Point(336, 168)
        Me.txtMGauss6.MaxLength = 6
        Me.txtMGauss6.Name = "txtMGauss6"
        Me.txtMGauss6.Size = New System.Drawing.Size(64, 20)
        Me.txtMGauss6.TabIndex = 54
        Me.txtMGauss6.Text = "0"
        Me.txtMGauss5.Location = New System.Drawing.Point(336, 144)
        Me.txtMGauss5.MaxLength = 6
        Me.txtMGauss5.Name = "txtMGauss5"
        Me.txtMGauss5.Size = New System.Drawing.Size(64, 20)
        Me.txtMGauss5.TabIndex = 44
        Me.txtMGauss5.Text = "0"
        Me.txtMGauss4.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.txtMGauss4.Location = New System.Drawing.Point(336, 120)
        Me.txtMGauss4.MaxLength = 6
        Me.txtMGauss4.Name = "txtMGauss4"
        Me.txtMGauss4.Size = New System.Drawing.Size(64, 20)
        Me.txtMGauss4.TabIndex = 34
        Me.txtMGauss4.Text = "0"
        Me.txtMGauss3.Location = New System.Drawing.Point(336, 96)
        Me.txtMGauss3.MaxLength = 6
        Me.txtMGauss3.Name = "txtMGauss3"
        Me.txtMGauss3.Size = New System.Drawing.Size(64, 20)
        Me.txtMGauss3.TabIndex = 24
        Me.txtMGauss3.Text = "0"
        Me.txtMGauss2.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.txtMGauss2.Location = New System.Drawing.Point(336, 72)
        Me.txtMGauss2.MaxLength = 6
        Me.txtMGauss2.Name = "txtMGauss2"
        Me.txtMGauss2.Size = New System.Drawing.Size(64, 20)
        Me.txtMGauss2.TabIndex = 14
        Me.txtMGauss2.Text = "0"
        Me.Label332.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label332.Location = New System.Drawing.Point(408, 24)
        Me.Label332.Name = "Label332"
        Me.Label332.Size = New System.Drawing.Size(64, 16)
        Me.Label332.TabIndex = 118
        Me.Label332.Text = "Ionen"
        Me.Label332.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMGauss1.Location = New System.Drawing.Point(336, 48)
        Me.txtMGauss1.MaxLength = 6
        Me.txtMGauss1.Name = "txtMGauss1"
        Me.txtMGauss1.Size = New System.Drawing.Size(64, 20)
        Me.txtMGauss1.TabIndex = 4
        Me.txtMGauss1.Text = "0"
        Me.txtMSLaser9.Location = New System.Drawing.Point(264, 240)
        Me.txtMSLaser9.MaxLength = 6
        Me.txtMSLaser9.Name = "txtMSLaser9"
        Me.txtMSLaser9.Size = New System.Drawing.Size(64, 20)
        Me.txtMSLaser9.TabIndex = 83
        Me.txtMSLaser9.Text = "0"
        Me.txtMLLaser9.Location = New System.Drawing.Point(192, 240)
        Me.txtMLLaser9.MaxLength = 6
        Me.txtMLLaser9.Name = "txtMLLaser9"
        Me.txtMLLaser9.Size = New System.Drawing.Size(64, 20)
        Me.txtMLLaser9.TabIndex = 82
        Me.txtMLLaser9.Text = "0"
        Me.txtMRaketen9.Location = New System.Drawing.Point(120, 240)
        Me.txtMRaketen9.MaxLength = 6
        Me.txtMRaketen9.Name = "txtMRaketen9"
        Me.txtMRaketen9.Size = New System.Drawing.Size(64, 20)
        Me.txtMRaketen9.TabIndex = 81
        Me.txtMRaketen9.Text = "0"
        Me.txtMSLaser8.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.txtMSLaser8.Location = New System.Drawing.Point(264, 216)
        Me.txtMSLaser8.MaxLength = 6
        Me.txtMSLaser8.Name = "txtMSLaser8"
        Me.txtMSLaser8.Size = New System.Drawing.Size(64, 20)
        Me.txtMSLaser8.TabIndex = 73
        Me.txtMSLaser8.Text = "0"
        Me.txtMLLaser8.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.txtMLLaser8.Location = New System.Drawing.Point(192, 216)
        Me.txtMLLaser8.MaxLength = 6
        Me.txtMLLaser8.Name = "txtMLLaser8"
        Me.txtMLLaser8.Size = New System.Drawing.Size(64, 20)
        Me.txtMLLaser8.TabIndex = 72
        Me.txtMLLaser8.Text = "0"
        Me.txtMRaketen8.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.txtMRaketen8.Location = New System.Drawing.Point(120, 216)
        Me.txtMRaketen8.MaxLength = 6
        Me.txtMRaketen8.Name = "txtMRaketen8"
        Me.txtMRaketen8.Size = New System.Drawing.Size(64, 20)
        Me.txtMRaketen8.TabIndex = 71
        Me.txtMRaketen8.Text = "0"
        Me.txtMSLaser7.Location = New System.Drawing.Point(264, 192)
        Me.txtMSLaser7.MaxLength = 6
        Me.txtMSLaser7.Name = "txtMSLaser7"
        Me.txtMSLaser7.Size = New System.Drawing.Size(64, 20)
        Me.txtMSLaser7.TabIndex = 63
        Me.txtMSLaser7.Text = "0"
        Me.txtMLLaser7.Location = New System.Drawing.Point(192, 192)
        Me.txtMLLaser7.MaxLength = 6
        Me.txtMLLaser7.Name = "txtMLLaser7"
        Me.txtMLLaser7.Size = New System.Drawing.Size(64, 20)
        Me.txtMLLaser7.TabIndex = 62
        Me.txtMLLaser7.Text = "0"
        Me.txtMRaketen7.Location = New System.Drawing.Point(120, 192)
        Me.txtMRaketen7.MaxLength = 6
        Me.txtMRaketen7.Name = "txtMRaketen7"
        Me.txtMRaketen7.Size = New System.Drawing.Size(64, 20)
        Me.txtMRaketen7.TabIndex = 61
        Me.txtMRaketen7.Text = "0"
        Me.txtMSLaser6.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.txtMSLaser6.Location = New System.Drawing.Point(264, 168)
        Me.txtMSLaser6.MaxLength = 6
        Me.txtMSLaser6.Name = "txtMSLaser6"
        Me.txtMSLaser6.Size = New System.Drawing.Size(64, 20)
        Me.txtMSLaser6.TabIndex = 53
        Me.txtMSLaser6.Text = "0"
        Me.txtMLLaser6.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.txtMLLaser6.Location = New System.Drawing.Point(192, 168)
        Me.txtMLLaser6.MaxLength = 6
        Me.txtMLLaser6.Name = "txtMLLaser6"
        Me.txtMLLaser6.Size = New System.Drawing.Size(64, 20)
        Me.txtMLLaser6.TabIndex = 52
        Me.txtMLLaser6.Text = "0"
        Me.txtMRaketen6.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.txtMRaketen6.Location = New System.Drawing.Point(120, 168)
        Me.txtMRaketen6.MaxLength = 6
        Me.txtMRaketen6.Name = "txtMRaketen6"
        Me.txtMRaketen6.Size = New System.Drawing.Size(64, 20)
        Me.txtMRaketen6.TabIndex = 51
        Me.txtMRaketen6.Text = "0"
        Me.txtMSLaser5.Location = New System.Drawing.Point(264, 144)
        Me.txtMSLaser5.MaxLength = 6
        Me.txtMSLaser5.Name = "txtMSLaser5"
        Me.txtMSLaser5.Size = New System.Drawing.Size(64, 20)
        Me.txtMSLaser5.TabIndex = 43
        Me.txtMSLaser5.Text = "0"
        Me.txtMLLaser5.Location = New System.Drawing.Point(192, 144)
        Me.txtMLLaser5.MaxLength = 6
        Me.txtMLLaser5.Name = "txtMLLaser5"
        Me.txtMLLaser5.Size = New System.Drawing.Size(64, 20)
        Me.txtMLLaser5.TabIndex = 42
        Me.txtMLLaser5.Text = "0"
        Me.txtMRaketen5.Location = New System.Drawing.Point(120, 144)
        Me.txtMRaketen5.MaxLength = 6
        Me.txtMRaketen5.Name = "txtMRaketen5"
        Me.txtMRaketen5.Size = New System.Drawing.Size(64, 20)
        Me.txtMRaketen5.TabIndex = 41
        Me.txtMRaketen5.Text = "0"
        Me.txtMSLaser4.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.txtMSLaser4.Location = New System.Drawing.Point(264, 120)
        Me.txtMSLaser4.MaxLength = 6
        Me.txtMSLaser4.Name = "txtMSLaser4"
        Me.txtMSLaser4.Size = New System.Drawing.Size(64, 20)
        Me.txtMSLaser4.TabIndex = 33
        Me.txtMSLaser4.Text = "0"
        Me.txtMLLaser4.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.txtMLLaser4.Location = New System.Drawing.Point(192, 120)
        Me.txtMLLaser4.MaxLength = 6
        Me.txtMLLaser4.Name = "txtMLLaser4"
        Me.txtMLLaser4.Size = New System.Drawing.Size(64, 20)
        Me.txtMLLaser4.TabIndex = 32
        Me.txtMLLaser4.Text = "0"
        Me.txtMRaketen4.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.txtMRaketen4.Location = New System.Drawing.Point(120, 120)
        Me.txtMRaketen4.MaxLength = 6
        Me.txtMRaketen4.Name = "txtMRaketen4"
        Me.txtMRaketen4.Size = New System.Drawing.Size(64, 20)
        Me.txtMRaketen4.TabIndex = 31
        Me.txtMRaketen4.Text = "0"
        Me.txtMSLaser3.Location = New System.Drawing.Point(264, 96)
        Me.txtMSLaser3.MaxLength = 6
        Me.txtMSLaser3.Name = "txtMSLaser3"
        Me.txtMSLaser3.Size = New System.Drawing.Size(64, 20)
        Me.txtMSLaser3.TabIndex = 23
        Me.txtMSLaser3.Text = "0"
        Me.txtMLLaser3.Location = New System.Drawing.Point(192, 96)
        Me.txtMLLaser3.MaxLength = 6
        Me.txtMLLaser3.Name = "txtMLLaser3"
        Me.txtMLLaser3.Size = New System.Drawing.Size(64, 20)
        Me.txtMLLaser3.TabIndex = 22
        Me.txtMLLaser3.Text = "0"
        Me.txtMRaketen3.Location = New System.Drawing.Point(120, 96)
        Me.txtMRaketen3.MaxLength = 6
        Me.txtMRaketen3.Name = "txtMRaketen3"
        Me.txtMRaketen3.Size = New System.Drawing.Size(64, 20)
        Me.txtMRaketen3.TabIndex = 21
        Me.txtMRaketen3.Text = "0"
        Me.txtMSLaser2.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.txtMSLaser2.Location = New System.Drawing.Point(264, 72)
        Me.txtMSLaser2.MaxLength = 6
        Me.txtMSLaser2.Name = "txtMSLaser2"
        Me.txtMSLaser2.Size = New System.Drawing.Size(64, 20)
        Me.txtMSLaser2.TabIndex = 13
        Me.txtMSLaser2.Text = "0"
        Me.txtMLLaser2.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.txtMLLaser2.Location = New System.Drawing.Point(192, 72)
        Me.txtMLLaser2.MaxLength = 6
        Me.txtMLLaser2.Name = "txtMLLaser2"
        Me.txtMLLaser2.Size = New System.Drawing.Size(64, 20)
        Me.txtMLLaser2.TabIndex = 12
        Me.txtMLLaser2.Text = "0"
        Me.txtMRaketen2.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.txtMRaketen2.Location = New System.Drawing.Point(120, 72)
        Me.txtMRaketen2.MaxLength = 6
        Me.txtMRaketen2.Name = "txtMRaketen2"
        Me.txtMRaketen2.Size = New System.Drawing.Size(64, 20)
        Me.txtMRaketen2.TabIndex = 11
        Me.txtMRaketen2.Text = "0"
        Me.Label333.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label333.Location = New System.Drawing.Point(264, 24)
        Me.Label333.Name = "Label333"
        Me.Label333.Size = New System.Drawing.Size(64, 16)
        Me.Label333.TabIndex = 89
        Me.Label333.Text = "S Laser"
        Me.Label333.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label334.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label334.Location = New System.Drawing.Point(192, 24)
        Me.Label334.Name = "Label334"
        Me.Label334.Size = New System.Drawing.Size(64, 16)
        Me.Label334.TabIndex = 88
        Me.Label334.Text = "L Laser"
        Me.Label334.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label335.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label335.Location = New System.Drawing.Point(120, 24)
        Me.Label335.Name = "Label335"
        Me.Label335.Size = New System.Drawing.Size(64, 16)
        Me.Label335.TabIndex = 86
        Me.Label335.Text = "Raketenw"
        Me.Label335.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMSLaser1.Location = New System.Drawing.Point(264, 48)
        Me.txtMSLaser1.MaxLength = 6
        Me.txtMSLaser1.Name = "txtMSLaser1"
        Me.txtMSLaser1.Size = New System.Drawing.Size(64, 20)
        Me.txtMSLaser1.TabIndex = 3
        Me.txtMSLaser1.Text = "0"
        Me.txtMLLaser1.Location = New System.Drawing.Point(192, 48)
        Me.txtMLLaser1.MaxLength = 6
        Me.txtMLLaser1.Name = "txtMLLaser1"
        Me.txtMLLaser1.Size = New System.Drawing.Size(64, 20)
        Me.txtMLLaser1.TabIndex = 2
        Me.txtMLLaser1.Text = "0"
        Me.txtMRaketen1.Location = New System.Drawing.Point(120, 48)
        Me.txtMRaketen1.MaxLength = 6
        Me.txtMRaketen1.Name = "txtMRaketen1"
        Me.txtMRaketen1.Size = New System.Drawing.Size(64, 20)
        Me.txtMRaketen1.TabIndex = 1
        Me.txtMRaketen1.Text = "0"
        Me.lblMondVN9.BackColor = System.Drawing.Color.White
        Me.lblMondVN9.Location = New System.Drawing.Point(8, 242)
        Me.lblMondVN9.Name = "lblMondVN9"
        Me.lblMondVN9.Size = New System.Drawing.Size(104, 16)
        Me.lblMondVN9.TabIndex = 56
        Me.lblMondVN9.Text = "0"
        Me.lblMondVN9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMondVN8.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblMondVN8.Location = New System.Drawing.Point(8, 218)
        Me.lblMondVN8.Name = "lblMondVN8"
        Me.lblMondVN8.Size = New System.Drawing.Size(104, 16)
        Me.lblMondVN8.TabIndex = 55
        Me.lblMondVN8.Text = "0"
        Me.lblMondVN8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMondVN7.BackColor = System.Drawing.Color.White
        Me.lblMondVN7.Location = New System.Drawing.Point(8, 194)
        Me.lblMondVN7.Name = "lblMondVN7"
        Me.lblMondVN7.Size = New System.Drawing.Size(104, 16)
        Me.lblMondVN7.TabIndex = 54
        Me.lblMondVN7.Text = "0"
        Me.lblMondVN7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMondVN6.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblMondVN6.Location = New System.Drawing.Point(8, 170)
        Me.lblMondVN6.Name = "lblMondVN6"
        Me.lblMondVN6.Size = New System.Drawing.Size(104, 16)
        Me.lblMondVN6.TabIndex = 53
        Me.lblMondVN6.Text = "0"
        Me.lblMondVN6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMondVN5.BackColor = System.Drawing.Color.White
        Me.lblMondVN5.Location = New System.Drawing.Point(8, 146)
        Me.lblMondVN5.Name = "lblMondVN5"
        Me.lblMondVN5.Size = New System.Drawing.Size(104, 16)
        Me.lblMondVN5.TabIndex = 52
        Me.lblMondVN5.Text = "0"
        Me.lblMondVN5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMondVN4.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblMondVN4.Location = New System.Drawing.Point(8, 122)
        Me.lblMondVN4.Name = "lblMondVN4"
        Me.lblMondVN4.Size = New System.Drawing.Size(104, 16)
        Me.lblMondVN4.TabIndex = 51
        Me.lblMondVN4.Text = "0"
        Me.lblMondVN4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMondVN3.BackColor = System.Drawing.Color.White
        Me.lblMondVN3.Location = New System.Drawing.Point(8, 98)
        Me.lblMondVN3.Name = "lblMondVN3"
        Me.lblMondVN3.Size = New System.Drawing.Size(104, 16)
        Me.lblMondVN3.TabIndex = 50
        Me.lblMondVN3.Text = "0"
        Me.lblMondVN3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMondVN2.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblMondVN2.Location = New System.Drawing.Point(8, 74)
        Me.lblMondVN2.Name = "lblMondVN2"
        Me.lblMondVN2.Size = New System.Drawing.Size(104, 16)
        Me.lblMondVN2.TabIndex = 49
        Me.lblMondVN2.Text = "0"
        Me.lblMondVN2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMondVN1.BackColor = System.Drawing.Color.White
        Me.lblMondVN1.Location = New System.Drawing.Point(8, 50)
        Me.lblMondVN1.Name = "lblMondVN1"
        Me.lblMondVN1.Size = New System.Drawing.Size(104, 16)
        Me.lblMondVN1.TabIndex = 48
        Me.lblMondVN1.Text = "0"
        Me.lblMondVN1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label345.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label345.Location = New System.Drawing.Point(8, 24)
        Me.Label345.Name = "Label345"
        Me.Label345.Size = New System.Drawing.Size(104, 16)
        Me.Label345.TabIndex = 47
        Me.Label345.Text = "Mond von Planet"
        Me.Label345.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MondFlotte.Controls.Add(Me.GroupBox58)
        Me.MondFlotte.Location = New System.Drawing.Point(4, 40)
        Me.MondFlotte.Name = "MondFlotte"
        Me.MondFlotte.Size = New System.Drawing.Size(856, 364)
        Me.MondFlotte.TabIndex = 25
        Me.MondFlotte.Text = "M.Flotte"
        Me.GroupBox58.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox58.Controls.Add(Me.txtMSpio9)
        Me.GroupBox58.Controls.Add(Me.txtMRec9)
        Me.GroupBox58.Controls.Add(Me.txtMKolos9)
        Me.GroupBox58.Controls.Add(Me.txtMRip9)
        Me.GroupBox58.Controls.Add(Me.txtMZerst9)
        Me.GroupBox58.Controls.Add(Me.txtMBomber9)
        Me.GroupBox58.Controls.Add(Me.txtMSchlacht9)
        Me.GroupBox58.Controls.Add(Me.txtMKreuz9)
        Me.GroupBox58.Controls.Add(Me.txtMSJgr9)
        Me.GroupBox58.Controls.Add(Me.txtMLJgr9)
        Me.GroupBox58.Controls.Add(Me.txtMGTrans9)
        Me.GroupBox58.Controls.Add(Me.txtMKTrans9)
        Me.GroupBox58.Controls.Add(Me.txtMSpio8)
        Me.GroupBox58.Controls.Add(Me.txtMRec8)
        Me.GroupBox58.Controls.Add(Me.txtMKolos8)
        Me.GroupBox58.Controls.Add(Me.txtMSpio6)
        Me.GroupBox58.Controls.Add(Me.txtMSpio7)
        Me.GroupBox58.Controls.Add(Me.txtMSpio5)
        Me.GroupBox58.Controls.Add(Me.txtMRec6)
        Me.GroupBox58.Controls.Add(Me.txtMRec7)
        Me.GroupBox58.Controls.Add(Me.txtMRec5)
        Me.GroupBox58.Controls.Add(Me.txtMKolos6)
        Me.GroupBox58.Controls.Add(Me.txtMKolos7)
        Me.GroupBox58.Controls.Add(Me.txtMKolos5)
        Me.GroupBox58.Controls.Add(Me.txtMRip8)
        Me.GroupBox58.Controls.Add(Me.txtMZerst8)
        Me.GroupBox58.Controls.Add(Me.txtMBomber8)
        Me.GroupBox58.Controls.Add(Me.txtMSchlacht8)
        Me.GroupBox58.Controls.Add(Me.txtMKreuz8)
        Me.GroupBox58.Controls.Add(Me.txtMSJgr8)
        Me.GroupBox58.Controls.Add(Me.txtMLJgr8)
        Me.GroupBox58.Controls.Add(Me.txtMGTrans8)
        Me.GroupBox58.Controls.Add(Me.txtMKTrans8)
        Me.GroupBox58.Controls.Add(Me.txtMRip6)
        Me.GroupBox58.Controls.Add(Me.txtMRip7)
        Me.GroupBox58.Controls.Add(Me.txtMRip5)
        Me.GroupBox58.Controls.Add(Me.txtMZerst6)
        Me.GroupBox58.Controls.Add(Me.txtMZerst7)
        Me.GroupBox58.Controls.Add(Me.txtMZerst5)
        Me.GroupBox58.Controls.Add(Me.txtMBomber6)
        Me.GroupBox58.Controls.Add(Me.txtMBomber7)
        Me.GroupBox58.Controls.Add(Me.txtMBomber5)
        Me.GroupBox58.Controls.Add(Me.txtMSchlacht6)
        Me.GroupBox58.Controls.Add(Me.txtMSchlacht7)
        Me.GroupBox58.Controls.Add(Me.txtMSchlacht5)
        Me.GroupBox58.Controls.Add(Me.txtMKreuz6)
        Me.GroupBox58.Controls.Add(Me.txtMKreuz7)
        Me.GroupBox58.Controls.Add(Me.txtMKreuz5)
        Me.GroupBox58.Controls.Add(Me.txtMSJgr6)
        Me.GroupBox58.Controls.Add(Me.txtMSJgr7)
        Me.GroupBox58.Controls.Add(Me.txtMSJgr5)
        Me.GroupBox58.Controls.Add(Me.txtMLJgr6)
        Me.GroupBox58.Controls.Add(Me.txtMLJgr7)
        Me.GroupBox58.Controls.Add(Me.txtMLJgr5)
        Me.GroupBox58.Controls.Add(Me.txtMGTrans6)
        Me.GroupBox58.Controls.Add(Me.txtMGTrans7)
        Me.GroupBox58.Controls.Add(Me.txtMGTrans5)
        Me.GroupBox58.Controls.Add(Me.txtMKTrans6)
        Me.GroupBox58.Controls.Add(Me.txtMKTrans7)
        Me.GroupBox58.Controls.Add(Me.txtMKTrans5)
        Me.GroupBox58.Controls.Add(Me.txtMSpio4)
        Me.GroupBox58.Controls.Add(Me.txtMRec4)
        Me.GroupBox58.Controls.Add(Me.txtMKolos4)
        Me.GroupBox58.Controls.Add(Me.txtMSpio2)
        Me.GroupBox58.Controls.Add(Me.txtMSpio3)
        Me.GroupBox58.Controls.Add(Me.txtMSpio1)
        Me.GroupBox58.Controls.Add(Me.txtMRec2)
        Me.GroupBox58.Controls.Add(Me.txtMRec3)
        Me.GroupBox58.Controls.Add(Me.txtMRec1)
        Me.GroupBox58.Controls.Add(Me.txtMKolos2)
        Me.GroupBox58.Controls.Add(Me.txtMKolos3)
        Me.GroupBox58.Controls.Add(Me.txtMKolos1)
        Me.GroupBox58.Controls.Add(Me.txtMRip4)
        Me.GroupBox58.Controls.Add(Me.txtMZerst4)
        Me.GroupBox58.Controls.Add(Me.txtMBomber4)
        Me.GroupBox58.Controls.Add(Me.txtMSchlacht4)
        Me.GroupBox58.Controls.Add(Me.txtMKreuz4)
        Me.GroupBox58.Controls.Add(Me.txtMSJgr4)
        Me.GroupBox58.Controls.Add(Me.txtMLJgr4)
        Me.GroupBox58.Controls.Add(Me.txtMGTrans4)
        Me.GroupBox58.Controls.Add(Me.txtMKTrans4)
        Me.GroupBox58.Controls.Add(Me.txtMRip2)
        Me.GroupBox58.Controls.Add(Me.txtMRip3)
        Me.GroupBox58.Controls.Add(Me.txtMRip1)
        Me.GroupBox58.Controls.Add(Me.txtMZerst2)
        Me.GroupBox58.Controls.Add(Me.txtMZerst3)
        Me.GroupBox58.Controls.Add(Me.txtMZerst1)
        Me.GroupBox58.Controls.Add(Me.txtMBomber2)
        Me.GroupBox58.Controls.Add(Me.txtMBomber3)
        Me.GroupBox58.Controls.Add(Me.txtMBomber1)
        Me.GroupBox58.Controls.Add(Me.txtMSchlacht2)
        Me.GroupBox58.Controls.Add(Me.txtMSchlacht3)
        Me.GroupBox58.Controls.Add(Me.txtMSchlacht1)
        Me.GroupBox58.Controls.Add(Me.txtMKreuz2)
        Me.GroupBox58.Controls.Add(Me.txtMKreuz3)
        Me.GroupBox58.Controls.Add(Me.txtMKreuz1)
        Me.GroupBox58.Controls.Add(Me.txtMSJgr2)
        Me.GroupBox58.Controls.Add(Me.txtMSJgr3)
        Me.GroupBox58.Controls.Add(Me.txtMSJgr1)
        Me.GroupBox58.Controls.Add(Me.txtMLJgr2)
        Me.GroupBox58.Controls.Add(Me.txtMLJgr3)
        Me.GroupBox58.Controls.Add(Me.txtMLJgr1)
        Me.GroupBox58.Controls.Add(Me.txtMGTrans2)
        Me.GroupBox58.Controls.Add(Me.txtMGTrans3)
        Me.GroupBox58.Controls.Add(Me.txtMGTrans1)
        Me.GroupBox58.Controls.Add(Me.txtMKTrans2)
        Me.GroupBox58.Controls.Add(Me.txtMKTrans3)
        Me.GroupBox58.Controls.Add(Me.txtMKTrans1)
        Me.GroupBox58.Controls.Add(Me.lblMondFN9)
        Me.GroupBox58.Controls.Add(Me.lblMondFN8)
        Me.GroupBox58.Controls.Add(Me.lblMondFN7)
        Me.GroupBox58.Controls.Add(Me.lblMondFN6)
        Me.GroupBox58.Controls.Add(Me.lblMondFN5)
        Me.GroupBox58.Controls.Add(Me.lblMondFN4)
        Me.GroupBox58.Controls.Add(Me.lblMondFN3)
        Me.GroupBox58.Controls.Add(Me.lblMondFN2)
        Me.GroupBox58.Controls.Add(Me.lblMondFN1)
        Me.GroupBox58.Controls.Add(Me.Label353)
        Me.GroupBox58.Controls.Add(Me.Label354)
        Me.GroupBox58.Controls.Add(Me.Label355)
        Me.GroupBox58.Controls.Add(Me.Label356)
        Me.GroupBox58.Controls.Add(Me.Label357)
        Me.GroupBox58.Controls.Add(Me.Label358)
        Me.GroupBox58.Controls.Add(Me.Label359)
        Me.GroupBox58.Controls.Add(Me.Label360)
        Me.GroupBox58.Controls.Add(Me.Label361)
        Me.GroupBox58.Controls.Add(Me.Label362)
        Me.GroupBox58.Controls.Add(Me.Label363)
        Me.GroupBox58.Controls.Add(Me.Label364)
        Me.GroupBox58.Location = New System.Drawing.Point(4, 8)
        Me.GroupBox58.Name = "GroupBox58"
        Me.GroupBox58.Size = New System.Drawing.Size(844, 336)
        Me.GroupBox58.TabIndex = 7
        Me.GroupBox58.TabStop = False
        Me.GroupBox58.Text = "Flotte auf Mond"
        Me.txtMSpio9.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.txtMSpio9.Location = New System.Drawing.Point(760, 304)
        Me.txtMSpio9.MaxLength = 6
        Me.txtMSpio9.Name = "txtMSpio9"
        Me.txtMSpio9.Size = New System.Drawing.Size(72, 20)
        Me.txtMSpio9.TabIndex = 108
        Me.txtMSpio9.Text = "0"
        Me.txtMRec9.Location = New System.Drawing.Point(760, 280)
        Me.txtMRec9.MaxLength = 6
        Me.txtMRec9.Name = "txtMRec9"
        Me.txtMRec9.Size = New System.Drawing.Size(72, 20)
        Me.txtMRec9.TabIndex = 107
        Me.txtMRec9.Text = "0"
        Me.txtMKolos9.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.txtMKolos9.Location = New System.Drawing.Point(760, 256)
        Me.txtMKolos9.MaxLength = 6
        Me.txtMKolos9.Name = "txtMKolos9"
        Me.txtMKolos9.Size = New System.Drawing.Size(72, 20)
        Me.txtMKolos9.TabIndex = 106
        Me.txtMKolos9.Text = "0"
        Me.txtMRip9.Location = New System.Drawing.Point(760, 232)
        Me.txtMRip9.MaxLength = 6
        Me.txtMRip9.Name = "txtMRip9"
        Me.txtMRip9.Size = New System.Drawing.Size(72, 20)
        Me.txtMRip9.TabIndex = 105
        Me.txtMRip9.Text = "0"
        Me.txtMZerst9.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.txtMZerst9.Location = New System.Drawing.Point(760, 208)
        Me.txtMZerst9.MaxLength = 6
        Me.txtMZerst9.Name = "txtMZerst9"
        Me.txtMZerst9.Size = New System.Drawing.Size(72, 20)
        Me.txtMZerst9.TabIndex = 104
        Me.txtMZerst9.Text = "0"
        Me.txtMBomber9.Location = New System.Drawing.Point(760, 184)
        Me.txtMBomber9.MaxLength = 6
        Me.txtMBomber9.Name = "txtMBomber9"
        Me.txtMBomber9.Size = New System.Drawing.Size(72, 20)
        Me.txtMBomber9.TabIndex = 103
        Me.txtMBomber9.Text = "0"
        Me.txtMSchlacht9.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.txtMSchlacht9.Location = New System.Drawing.Point(760, 160)
        Me.txtMSchlacht9.MaxLength = 6
        Me.txtMSchlacht9.Name = "txtMSchlacht9"
        Me.txtMSchlacht9.Size = New System.Drawing.Size(72, 20)
        Me.txtMSchlacht9.TabIndex = 102
        Me.txtMSchlacht9.Text = "0"
        Me.txtMKreuz9.Location = New System.Drawing.Point(760, 136)
        Me.txtMKreuz9.MaxLength = 6
        Me.txtMKreuz9.Name = "txtMKreuz9"
        Me.txtMKreuz9.Size = New System.Drawing.Size(72, 20)
        Me.txtMKreuz9.TabIndex = 101
        Me.txtMKreuz9.Text = "0"
        Me.txtMSJgr9.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.txtMSJgr9.Location = New System.Drawing.Point(760, 112)
        Me.txtMSJgr9.MaxLength = 6
        Me.txtMSJgr9.Name = "txtMSJgr9"
        Me.txtMSJgr9.Size = New System.Drawing.Size(72, 20)
        Me.txtMSJgr9.TabIndex = 100
        Me.txtMSJgr9.Text = "0"
        Me.txtMLJgr9.Location = New System.Drawing.Point(760, 88)
        Me.txtMLJgr9.MaxLength = 6
        Me.txtMLJgr9.Name = "txtMLJgr9"
        Me.txtMLJgr9.Size = New System.Drawing.Size(72, 20)
        Me.txtMLJgr9.TabIndex = 99
        Me.txtMLJgr9.Text = "0"
        Me.txtMGTrans9.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.txtMGTrans9.Location = New System.Drawing.Point(760, 64)
        Me.txtMGTrans9.MaxLength = 6
        Me.txtMGTrans9.Name = "txtMGTrans9"
        Me.txtMGTrans9.Size = New System.Drawing.Size(72, 20)
        Me.txtMGTrans9.TabIndex = 98
        Me.txtMGTrans9.Text = "0"
        Me.txtMKTrans9.Location = New System.Drawing.Point(760, 40)
        Me.txtMKTrans9.MaxLength = 6
        Me.txtMKTrans9.Name = "txtMKTrans9"
        Me.txtMKTrans9.Size = New System.Drawing.Size(72, 20)
        Me.txtMKTrans9.TabIndex = 97
        Me.txtMKTrans9.Text = "0"
        Me.txtMSpio8.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.txtMSpio8.Location = New System.Drawing.Point(680, 304)
        Me.txtMSpio8.MaxLength = 6
        Me.txtMSpio8.Name = "txtMSpio8"
        Me.txtMSpio8.Size = New System.Drawing.Size(72, 20)
        Me.txtMSpio8.TabIndex = 96
        Me.txtMSpio8.Text = "0"
        Me.txtMRec8.Location = New System.Drawing.Point(680, 280)
        Me.txtMRec8.MaxLength = 6
        Me.txtMRec8.Name = "txtMRec8"
        Me.txtMRec8.Size = New System.Drawing.Size(72, 20)
        Me.txtMRec8.TabIndex = 95
        Me.txtMRec8.Text = "0"
        Me.txtMKolos8.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.txtMKolos8.Location = New System.Drawing.Point(680, 256)
        Me.txtMKolos8.MaxLength = 6
        Me.txtMKolos8.Name = "txtMKolos8"
        Me.txtMKolos8.Size = New System.Drawing.Size(72, 20)
        Me.txtMKolos8.TabIndex = 94
        Me.txtMKolos8.Text = "0"
        Me.txtMSpio6.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.txtMSpio6.Location = New System.Drawing.Point(520, 304)
        Me.txtMSpio6.MaxLength = 6
        Me.txtMSpio6.Name = "txtMSpio6"
        Me.txtMSpio6.Size = New System.Drawing.Size(72, 20)
        Me.txtMSpio6.TabIndex = 72
        Me.txtMSpio6.Text = "0"
        Me.txtMSpio7.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.txtMSpio7.Location = New System.Drawing.Point(600, 304)
        Me.txtMSpio7.MaxLength = 6
        Me.txtMSpio7.Name = "txtMSpio7"
        Me.txtMSpio7.Size = New System.Drawing.Size(72, 20)
        Me.txtMSpio7.TabIndex = 84
        Me.txtMSpio7.Text = "0"
        Me.txtMSpio5.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.txtMSpio5.Location = New System.Drawing.Point(440, 304)
        Me.txtMSpio5.MaxLength = 6
        Me.txtMSpio5.Name = "txtMSpio5"
        Me.txtMSpio5.Size = New System.Drawing.Size(72, 20)
        Me.txtMSpio5.TabIndex = 60
        Me.txtMSpio5.Text = "0"
        Me.txtMRec6.Location = New System.Drawing.Point(520, 280)
        Me.txtMRec6.MaxLength = 6
        Me.txtMRec6.Name = "txtMRec6"
        Me.txtMRec6.Size = New System.Drawing.Size(72, 20)
        Me.txtMRec6.TabIndex = 71
        Me.txtMRec6.Text = "0"
        Me.txtMRec7.Location = New System.Drawing.Point(600, 280)
    End Sub

#End Region

End Class
