Imports System.Math
Imports System.Drawing.Printing

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Vom Windows Form Designer generierter Code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart12()
        '
        'lblEDeut8
        '
        Me.lblEDeut8.Name = "lblEDeut8"
        Me.lblEDeut8.Size = New System.Drawing.Size(64, 16)
        Me.lblEDeut8.TabIndex = 85
        Me.lblEDeut8.Text = "0"
        Me.lblEDeut8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblEKrist8
        '
        Me.lblEKrist8.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblEKrist8.Location = New System.Drawing.Point(216, 240)
        Me.lblEKrist8.Name = "lblEKrist8"
        Me.lblEKrist8.Size = New System.Drawing.Size(64, 16)
        Me.lblEKrist8.TabIndex = 84
        Me.lblEKrist8.Text = "0"
        Me.lblEKrist8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblEMet8
        '
        Me.lblEMet8.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblEMet8.Location = New System.Drawing.Point(144, 240)
        Me.lblEMet8.Name = "lblEMet8"
        Me.lblEMet8.Size = New System.Drawing.Size(64, 16)
        Me.lblEMet8.TabIndex = 83
        Me.lblEMet8.Text = "0"
        Me.lblEMet8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblEnergieP8
        '
        Me.lblEnergieP8.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblEnergieP8.Location = New System.Drawing.Point(16, 240)
        Me.lblEnergieP8.Name = "lblEnergieP8"
        Me.lblEnergieP8.Size = New System.Drawing.Size(104, 16)
        Me.lblEnergieP8.TabIndex = 82
        Me.lblEnergieP8.Text = "0"
        Me.lblEnergieP8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblEDeut7
        '
        Me.lblEDeut7.BackColor = System.Drawing.Color.White
        Me.lblEDeut7.Location = New System.Drawing.Point(288, 216)
        Me.lblEDeut7.Name = "lblEDeut7"
        Me.lblEDeut7.Size = New System.Drawing.Size(64, 16)
        Me.lblEDeut7.TabIndex = 81
        Me.lblEDeut7.Text = "0"
        Me.lblEDeut7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblEKrist7
        '
        Me.lblEKrist7.BackColor = System.Drawing.Color.White
        Me.lblEKrist7.Location = New System.Drawing.Point(216, 216)
        Me.lblEKrist7.Name = "lblEKrist7"
        Me.lblEKrist7.Size = New System.Drawing.Size(64, 16)
        Me.lblEKrist7.TabIndex = 80
        Me.lblEKrist7.Text = "0"
        Me.lblEKrist7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblEMet7
        '
        Me.lblEMet7.BackColor = System.Drawing.Color.White
        Me.lblEMet7.Location = New System.Drawing.Point(144, 216)
        Me.lblEMet7.Name = "lblEMet7"
        Me.lblEMet7.Size = New System.Drawing.Size(64, 16)
        Me.lblEMet7.TabIndex = 79
        Me.lblEMet7.Text = "0"
        Me.lblEMet7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblEnergieP7
        '
        Me.lblEnergieP7.BackColor = System.Drawing.Color.White
        Me.lblEnergieP7.Location = New System.Drawing.Point(16, 216)
        Me.lblEnergieP7.Name = "lblEnergieP7"
        Me.lblEnergieP7.Size = New System.Drawing.Size(104, 16)
        Me.lblEnergieP7.TabIndex = 78
        Me.lblEnergieP7.Text = "0"
        Me.lblEnergieP7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblEDeut6
        '
        Me.lblEDeut6.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblEDeut6.Location = New System.Drawing.Point(288, 192)
        Me.lblEDeut6.Name = "lblEDeut6"
        Me.lblEDeut6.Size = New System.Drawing.Size(64, 16)
        Me.lblEDeut6.TabIndex = 77
        Me.lblEDeut6.Text = "0"
        Me.lblEDeut6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblEKrist6
        '
        Me.lblEKrist6.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblEKrist6.Location = New System.Drawing.Point(216, 192)
        Me.lblEKrist6.Name = "lblEKrist6"
        Me.lblEKrist6.Size = New System.Drawing.Size(64, 16)
        Me.lblEKrist6.TabIndex = 76
        Me.lblEKrist6.Text = "0"
        Me.lblEKrist6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblEMet6
        '
        Me.lblEMet6.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblEMet6.Location = New System.Drawing.Point(144, 192)
        Me.lblEMet6.Name = "lblEMet6"
        Me.lblEMet6.Size = New System.Drawing.Size(64, 16)
        Me.lblEMet6.TabIndex = 75
        Me.lblEMet6.Text = "0"
        Me.lblEMet6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblEnergieP6
        '
        Me.lblEnergieP6.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblEnergieP6.Location = New System.Drawing.Point(16, 192)
        Me.lblEnergieP6.Name = "lblEnergieP6"
        Me.lblEnergieP6.Size = New System.Drawing.Size(104, 16)
        Me.lblEnergieP6.TabIndex = 74
        Me.lblEnergieP6.Text = "0"
        Me.lblEnergieP6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblEDeut5
        '
        Me.lblEDeut5.BackColor = System.Drawing.Color.White
        Me.lblEDeut5.Location = New System.Drawing.Point(288, 168)
        Me.lblEDeut5.Name = "lblEDeut5"
        Me.lblEDeut5.Size = New System.Drawing.Size(64, 16)
        Me.lblEDeut5.TabIndex = 73
        Me.lblEDeut5.Text = "0"
        Me.lblEDeut5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblEKrist5
        '
        Me.lblEKrist5.BackColor = System.Drawing.Color.White
        Me.lblEKrist5.Location = New System.Drawing.Point(216, 168)
        Me.lblEKrist5.Name = "lblEKrist5"
        Me.lblEKrist5.Size = New System.Drawing.Size(64, 16)
        Me.lblEKrist5.TabIndex = 72
        Me.lblEKrist5.Text = "0"
        Me.lblEKrist5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblEMet5
        '
        Me.lblEMet5.BackColor = System.Drawing.Color.White
        Me.lblEMet5.Location = New System.Drawing.Point(144, 168)
        Me.lblEMet5.Name = "lblEMet5"
        Me.lblEMet5.Size = New System.Drawing.Size(64, 16)
        Me.lblEMet5.TabIndex = 71
        Me.lblEMet5.Text = "0"
        Me.lblEMet5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblEnergieP5
        '
        Me.lblEnergieP5.BackColor = System.Drawing.Color.White
        Me.lblEnergieP5.Location = New System.Drawing.Point(16, 168)
        Me.lblEnergieP5.Name = "lblEnergieP5"
        Me.lblEnergieP5.Size = New System.Drawing.Size(104, 16)
        Me.lblEnergieP5.TabIndex = 70
        Me.lblEnergieP5.Text = "0"
        Me.lblEnergieP5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblEDeut4
        '
        Me.lblEDeut4.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblEDeut4.Location = New System.Drawing.Point(288, 144)
        Me.lblEDeut4.Name = "lblEDeut4"
        Me.lblEDeut4.Size = New System.Drawing.Size(64, 16)
        Me.lblEDeut4.TabIndex = 69
        Me.lblEDeut4.Text = "0"
        Me.lblEDeut4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblEKrist4
        '
        Me.lblEKrist4.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblEKrist4.Location = New System.Drawing.Point(216, 144)
        Me.lblEKrist4.Name = "lblEKrist4"
        Me.lblEKrist4.Size = New System.Drawing.Size(64, 16)
        Me.lblEKrist4.TabIndex = 68
        Me.lblEKrist4.Text = "0"
        Me.lblEKrist4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblEMet4
        '
        Me.lblEMet4.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblEMet4.Location = New System.Drawing.Point(144, 144)
        Me.lblEMet4.Name = "lblEMet4"
        Me.lblEMet4.Size = New System.Drawing.Size(64, 16)
        Me.lblEMet4.TabIndex = 67
        Me.lblEMet4.Text = "0"
        Me.lblEMet4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblEnergieP4
        '
        Me.lblEnergieP4.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblEnergieP4.Location = New System.Drawing.Point(16, 144)
        Me.lblEnergieP4.Name = "lblEnergieP4"
        Me.lblEnergieP4.Size = New System.Drawing.Size(104, 16)
        Me.lblEnergieP4.TabIndex = 66
        Me.lblEnergieP4.Text = "0"
        Me.lblEnergieP4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblEDeut3
        '
        Me.lblEDeut3.BackColor = System.Drawing.Color.White
        Me.lblEDeut3.Location = New System.Drawing.Point(288, 120)
        Me.lblEDeut3.Name = "lblEDeut3"
        Me.lblEDeut3.Size = New System.Drawing.Size(64, 16)
        Me.lblEDeut3.TabIndex = 65
        Me.lblEDeut3.Text = "0"
        Me.lblEDeut3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblEKrist3
        '
        Me.lblEKrist3.BackColor = System.Drawing.Color.White
        Me.lblEKrist3.Location = New System.Drawing.Point(216, 120)
        Me.lblEKrist3.Name = "lblEKrist3"
        Me.lblEKrist3.Size = New System.Drawing.Size(64, 16)
        Me.lblEKrist3.TabIndex = 64
        Me.lblEKrist3.Text = "0"
        Me.lblEKrist3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblEMet3
        '
        Me.lblEMet3.BackColor = System.Drawing.Color.White
        Me.lblEMet3.Location = New System.Drawing.Point(144, 120)
        Me.lblEMet3.Name = "lblEMet3"
        Me.lblEMet3.Size = New System.Drawing.Size(64, 16)
        Me.lblEMet3.TabIndex = 63
        Me.lblEMet3.Text = "0"
        Me.lblEMet3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblEnergieP3
        '
        Me.lblEnergieP3.BackColor = System.Drawing.Color.White
        Me.lblEnergieP3.Location = New System.Drawing.Point(16, 120)
        Me.lblEnergieP3.Name = "lblEnergieP3"
        Me.lblEnergieP3.Size = New System.Drawing.Size(104, 16)
        Me.lblEnergieP3.TabIndex = 62
        Me.lblEnergieP3.Text = "0"
        Me.lblEnergieP3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblEDeut2
        '
        Me.lblEDeut2.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblEDeut2.Location = New System.Drawing.Point(288, 96)
        Me.lblEDeut2.Name = "lblEDeut2"
        Me.lblEDeut2.Size = New System.Drawing.Size(64, 16)
        Me.lblEDeut2.TabIndex = 61
        Me.lblEDeut2.Text = "0"
        Me.lblEDeut2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblEKrist2
        '
        Me.lblEKrist2.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblEKrist2.Location = New System.Drawing.Point(216, 96)
        Me.lblEKrist2.Name = "lblEKrist2"
        Me.lblEKrist2.Size = New System.Drawing.Size(64, 16)
        Me.lblEKrist2.TabIndex = 60
        Me.lblEKrist2.Text = "0"
        Me.lblEKrist2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblEMet2
        '
        Me.lblEMet2.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblEMet2.Location = New System.Drawing.Point(144, 96)
        Me.lblEMet2.Name = "lblEMet2"
        Me.lblEMet2.Size = New System.Drawing.Size(64, 16)
        Me.lblEMet2.TabIndex = 59
        Me.lblEMet2.Text = "0"
        Me.lblEMet2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblEnergieP2
        '
        Me.lblEnergieP2.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblEnergieP2.Location = New System.Drawing.Point(16, 96)
        Me.lblEnergieP2.Name = "lblEnergieP2"
        Me.lblEnergieP2.Size = New System.Drawing.Size(104, 16)
        Me.lblEnergieP2.TabIndex = 58
        Me.lblEnergieP2.Text = "0"
        Me.lblEnergieP2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblEDeut1
        '
        Me.lblEDeut1.BackColor = System.Drawing.Color.White
        Me.lblEDeut1.Location = New System.Drawing.Point(288, 72)
        Me.lblEDeut1.Name = "lblEDeut1"
        Me.lblEDeut1.Size = New System.Drawing.Size(64, 16)
        Me.lblEDeut1.TabIndex = 57
        Me.lblEDeut1.Text = "0"
        Me.lblEDeut1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblEKrist1
        '
        Me.lblEKrist1.BackColor = System.Drawing.Color.White
        Me.lblEKrist1.Location = New System.Drawing.Point(216, 72)
        Me.lblEKrist1.Name = "lblEKrist1"
        Me.lblEKrist1.Size = New System.Drawing.Size(64, 16)
        Me.lblEKrist1.TabIndex = 56
        Me.lblEKrist1.Text = "0"
        Me.lblEKrist1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblEMet1
        '
        Me.lblEMet1.BackColor = System.Drawing.Color.White
        Me.lblEMet1.Location = New System.Drawing.Point(144, 72)
        Me.lblEMet1.Name = "lblEMet1"
        Me.lblEMet1.Size = New System.Drawing.Size(64, 16)
        Me.lblEMet1.TabIndex = 55
        Me.lblEMet1.Text = "0"
        Me.lblEMet1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblEnergieP1
        '
        Me.lblEnergieP1.BackColor = System.Drawing.Color.White
        Me.lblEnergieP1.Location = New System.Drawing.Point(16, 72)
        Me.lblEnergieP1.Name = "lblEnergieP1"
        Me.lblEnergieP1.Size = New System.Drawing.Size(104, 16)
        Me.lblEnergieP1.TabIndex = 54
        Me.lblEnergieP1.Text = "0"
        Me.lblEnergieP1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label186
        '
        Me.Label186.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label186.Location = New System.Drawing.Point(288, 48)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(64, 16)
        Me.Label186.TabIndex = 53
        Me.Label186.Text = "Deuterium"
        Me.Label186.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label187
        '
        Me.Label187.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label187.Location = New System.Drawing.Point(216, 48)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(64, 16)
        Me.Label187.TabIndex = 52
        Me.Label187.Text = "Kristall"
        Me.Label187.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label188
        '
        Me.Label188.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label188.Location = New System.Drawing.Point(144, 48)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(64, 16)
        Me.Label188.TabIndex = 51
        Me.Label188.Text = "Metall"
        Me.Label188.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label189
        '
        Me.Label189.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label189.Location = New System.Drawing.Point(16, 48)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(104, 16)
        Me.Label189.TabIndex = 50
        Me.Label189.Text = "Planetenname"
        Me.Label189.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Plandaten3
        '
        Me.Plandaten3.Controls.Add(Me.GroupBox48)
        Me.Plandaten3.Location = New System.Drawing.Point(4, 40)
        Me.Plandaten3.Name = "Plandaten3"
        Me.Plandaten3.Size = New System.Drawing.Size(856, 364)
        Me.Plandaten3.TabIndex = 18
        Me.Plandaten3.Text = "Verteidigung"
        '
        'GroupBox48
        '
        Me.GroupBox48.Controls.Add(Me.txtP3In9)
        Me.GroupBox48.Controls.Add(Me.txtP3In8)
        Me.GroupBox48.Controls.Add(Me.txtP3In7)
        Me.GroupBox48.Controls.Add(Me.txtP3In6)
        Me.GroupBox48.Controls.Add(Me.txtP3In5)
        Me.GroupBox48.Controls.Add(Me.txtP3In4)
        Me.GroupBox48.Controls.Add(Me.txtP3In3)
        Me.GroupBox48.Controls.Add(Me.txtP3In2)
        Me.GroupBox48.Controls.Add(Me.Label223)
        Me.GroupBox48.Controls.Add(Me.txtP3In1)
        Me.GroupBox48.Controls.Add(Me.txtP3Ab9)
        Me.GroupBox48.Controls.Add(Me.txtP3Ab8)
        Me.GroupBox48.Controls.Add(Me.txtP3Ab7)
        Me.GroupBox48.Controls.Add(Me.txtP3Ab6)
        Me.GroupBox48.Controls.Add(Me.txtP3Ab5)
        Me.GroupBox48.Controls.Add(Me.txtP3Ab4)
        Me.GroupBox48.Controls.Add(Me.txtP3Ab3)
        Me.GroupBox48.Controls.Add(Me.txtP3Ab2)
        Me.GroupBox48.Controls.Add(Me.Label224)
        Me.GroupBox48.Controls.Add(Me.txtP3Ab1)
        Me.GroupBox48.Controls.Add(Me.txtP3GS9)
        Me.GroupBox48.Controls.Add(Me.txtP3GS8)
        Me.GroupBox48.Controls.Add(Me.txtP3GS7)
        Me.GroupBox48.Controls.Add(Me.txtP3GS6)
        Me.GroupBox48.Controls.Add(Me.txtP3GS5)
        Me.GroupBox48.Controls.Add(Me.txtP3GS4)
        Me.GroupBox48.Controls.Add(Me.txtP3GS3)
        Me.GroupBox48.Controls.Add(Me.txtP3GS2)
        Me.GroupBox48.Controls.Add(Me.Label222)
        Me.GroupBox48.Controls.Add(Me.txtP3GS1)
        Me.GroupBox48.Controls.Add(Me.txtP3Pl9)
        Me.GroupBox48.Controls.Add(Me.txtP3KS9)
        Me.GroupBox48.Controls.Add(Me.txtP3Io9)
        Me.GroupBox48.Controls.Add(Me.txtP3Pl8)
        Me.GroupBox48.Controls.Add(Me.txtP3KS8)
        Me.GroupBox48.Controls.Add(Me.txtP3Io8)
        Me.GroupBox48.Controls.Add(Me.txtP3Pl7)
        Me.GroupBox48.Controls.Add(Me.txtP3KS7)
        Me.GroupBox48.Controls.Add(Me.txtP3Io7)
        Me.GroupBox48.Controls.Add(Me.txtP3Pl6)
        Me.GroupBox48.Controls.Add(Me.txtP3KS6)
        Me.GroupBox48.Controls.Add(Me.txtP3Io6)
        Me.GroupBox48.Controls.Add(Me.txtP3Pl5)
        Me.GroupBox48.Controls.Add(Me.txtP3KS5)
        Me.GroupBox48.Controls.Add(Me.txtP3Io5)
        Me.GroupBox48.Controls.Add(Me.txtP3Pl4)
        Me.GroupBox48.Controls.Add(Me.txtP3KS4)
        Me.GroupBox48.Controls.Add(Me.txtP3Io4)
        Me.GroupBox48.Controls.Add(Me.txtP3Pl3)
        Me.GroupBox48.Controls.Add(Me.txtP3KS3)
        Me.GroupBox48.Controls.Add(Me.txtP3Io3)
        Me.GroupBox48.Controls.Add(Me.txtP3Pl2)
        Me.GroupBox48.Controls.Add(Me.txtP3KS2)
        Me.GroupBox48.Controls.Add(Me.txtP3Io2)
        Me.GroupBox48.Controls.Add(Me.Label191)
        Me.GroupBox48.Controls.Add(Me.Label192)
        Me.GroupBox48.Controls.Add(Me.Label198)
        Me.GroupBox48.Controls.Add(Me.txtP3Pl1)
        Me.GroupBox48.Controls.Add(Me.txtP3KS1)
        Me.GroupBox48.Controls.Add(Me.txtP3Io1)
        Me.GroupBox48.Controls.Add(Me.txtP3Ga9)
        Me.GroupBox48.Controls.Add(Me.txtP3Ga8)
        Me.GroupBox48.Controls.Add(Me.txtP3Ga7)
        Me.GroupBox48.Controls.Add(Me.txtP3Ga6)
        Me.GroupBox48.Controls.Add(Me.txtP3Ga5)
        Me.GroupBox48.Controls.Add(Me.txtP3Ga4)
        Me.GroupBox48.Controls.Add(Me.txtP3Ga3)
        Me.GroupBox48.Controls.Add(Me.txtP3Ga2)
        Me.GroupBox48.Controls.Add(Me.Label200)
        Me.GroupBox48.Controls.Add(Me.txtP3Ga1)
        Me.GroupBox48.Controls.Add(Me.txtP3SL9)
        Me.GroupBox48.Controls.Add(Me.txtP3LL9)
        Me.GroupBox48.Controls.Add(Me.txtP3Ra9)
        Me.GroupBox48.Controls.Add(Me.txtP3SL8)
        Me.GroupBox48.Controls.Add(Me.txtP3LL8)
        Me.GroupBox48.Controls.Add(Me.txtP3Ra8)
        Me.GroupBox48.Controls.Add(Me.txtP3SL7)
        Me.GroupBox48.Controls.Add(Me.txtP3LL7)
        Me.GroupBox48.Controls.Add(Me.txtP3Ra7)
        Me.GroupBox48.Controls.Add(Me.txtP3SL6)
        Me.GroupBox48.Controls.Add(Me.txtP3LL6)
        Me.GroupBox48.Controls.Add(Me.txtP3Ra6)
        Me.GroupBox48.Controls.Add(Me.txtP3SL5)
        Me.GroupBox48.Controls.Add(Me.txtP3LL5)
        Me.GroupBox48.Controls.Add(Me.txtP3Ra5)
        Me.GroupBox48.Controls.Add(Me.txtP3SL4)
        Me.GroupBox48.Controls.Add(Me.txtP3LL4)
        Me.GroupBox48.Controls.Add(Me.txtP3Ra4)
        Me.GroupBox48.Controls.Add(Me.txtP3SL3)
        Me.GroupBox48.Controls.Add(Me.txtP3LL3)
        Me.GroupBox48.Controls.Add(Me.txtP3Ra3)
        Me.GroupBox48.Controls.Add(Me.txtP3SL2)
        Me.GroupBox48.Controls.Add(Me.txtP3LL2)
        Me.GroupBox48.Controls.Add(Me.txtP3Ra2)
        Me.GroupBox48.Controls.Add(Me.Label202)
        Me.GroupBox48.Controls.Add(Me.Label204)
        Me.GroupBox48.Controls.Add(Me.Label206)
        Me.GroupBox48.Controls.Add(Me.txtP3SL1)
        Me.GroupBox48.Controls.Add(Me.txtP3LL1)
        Me.GroupBox48.Controls.Add(Me.txtP3Ra1)
        Me.GroupBox48.Controls.Add(Me.lblPlan3P9)
        Me.GroupBox48.Controls.Add(Me.lblPlan3P8)
        Me.GroupBox48.Controls.Add(Me.lblPlan3P7)
        Me.GroupBox48.Controls.Add(Me.lblPlan3P6)
        Me.GroupBox48.Controls.Add(Me.lblPlan3P5)
        Me.GroupBox48.Controls.Add(Me.lblPlan3P4)
        Me.GroupBox48.Controls.Add(Me.lblPlan3P3)
        Me.GroupBox48.Controls.Add(Me.lblPlan3P2)
        Me.GroupBox48.Controls.Add(Me.lblPlan3P1)
        Me.GroupBox48.Controls.Add(Me.Label221)
        Me.GroupBox48.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox48.Name = "GroupBox48"
        Me.GroupBox48.Size = New System.Drawing.Size(840, 328)
        Me.GroupBox48.TabIndex = 1
        Me.GroupBox48.TabStop = False
        Me.GroupBox48.Text = "Planetendaten"
        '
        'txtP3In9
        '
        Me.txtP3In9.Location = New System.Drawing.Point(768, 240)
        Me.txtP3In9.MaxLength = 6
        Me.txtP3In9.Name = "txtP3In9"
        Me.txtP3In9.Size = New System.Drawing.Size(64, 20)
        Me.txtP3In9.TabIndex = 90
        Me.txtP3In9.Text = "0"
        '
        'txtP3In8
        '
        Me.txtP3In8.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.txtP3In8.Location = New System.Drawing.Point(768, 216)
        Me.txtP3In8.MaxLength = 6
        Me.txtP3In8.Name = "txtP3In8"
        Me.txtP3In8.Size = New System.Drawing.Size(64, 20)
        Me.txtP3In8.TabIndex = 80
        Me.txtP3In8.Text = "0"
        '
        'txtP3In7
        '
        Me.txtP3In7.Location = New System.Drawing.Point(768, 192)
        Me.txtP3In7.MaxLength = 6
        Me.txtP3In7.Name = "txtP3In7"
        Me.txtP3In7.Size = New System.Drawing.Size(64, 20)
        Me.txtP3In7.TabIndex = 70
        Me.txtP3In7.Text = "0"
        '
        'txtP3In6
        '
        Me.txtP3In6.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.txtP3In6.Location = New System.Drawing.Point(768, 168)
        Me.txtP3In6.MaxLength = 6
        Me.txtP3In6.Name = "txtP3In6"
        Me.txtP3In6.Size = New System.Drawing.Size(64, 20)
        Me.txtP3In6.TabIndex = 60
        Me.txtP3In6.Text = "0"
        '
        'txtP3In5
        '
        Me.txtP3In5.Location = New System.Drawing.Point(768, 144)
        Me.txtP3In5.MaxLength = 6
        Me.txtP3In5.Name = "txtP3In5"
        Me.txtP3In5.Size = New System.Drawing.Size(64, 20)
        Me.txtP3In5.TabIndex = 50
        Me.txtP3In5.Text = "0"
        '
        'txtP3In4
        '
        Me.txtP3In4.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.txtP3In4.Location = New System.Drawing.Point(768, 120)
        Me.txtP3In4.MaxLength = 6
        Me.txtP3In4.Name = "txtP3In4"
        Me.txtP3In4.Size = New System.Drawing.Size(64, 20)
        Me.txtP3In4.TabIndex = 40
        Me.txtP3In4.Text = "0"
        '
        'txtP3In3
        '
        Me.txtP3In3.Location = New System.Drawing.Point(768, 96)
        Me.txtP3In3.MaxLength = 6
        Me.txtP3In3.Name = "txtP3In3"
        Me.txtP3In3.Size = New System.Drawing.Size(64, 20)
        Me.txtP3In3.TabIndex = 30
        Me.txtP3In3.Text = "0"
        '
        'txtP3In2
        '
        Me.txtP3In2.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.txtP3In2.Location = New System.Drawing.Point(768, 72)
        Me.txtP3In2.MaxLength = 6
        Me.txtP3In2.Name = "txtP3In2"
        Me.txtP3In2.Size = New System.Drawing.Size(64, 20)
        Me.txtP3In2.TabIndex = 20
        Me.txtP3In2.Text = "0"
        '
        'Label223
        '
        Me.Label223.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label223.Location = New System.Drawing.Point(768, 24)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(64, 16)
        Me.Label223.TabIndex = 177
        Me.Label223.Text = "Interplanrak"
        Me.Label223.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtP3In1
        '
        Me.txtP3In1.Location = New System.Drawing.Point(768, 48)
        Me.txtP3In1.MaxLength = 6
        Me.txtP3In1.Name = "txtP3In1"
        Me.txtP3In1.Size = New System.Drawing.Size(64, 20)
        Me.txtP3In1.TabIndex = 10
        Me.txtP3In1.Text = "0"
        '
        'txtP3Ab9
        '
        Me.txtP3Ab9.Location = New System.Drawing.Point(696, 240)
        Me.txtP3Ab9.MaxLength = 6
        Me.txtP3Ab9.Name = "txtP3Ab9"
        Me.txtP3Ab9.Size = New System.Drawing.Size(64, 20)
        Me.txtP3Ab9.TabIndex = 89
        Me.txtP3Ab9.Text = "0"
        '
        'txtP3Ab8
        '
        Me.txtP3Ab8.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.txtP3Ab8.Location = New System.Drawing.Point(696, 216)
        Me.txtP3Ab8.MaxLength = 6
        Me.txtP3Ab8.Name = "txtP3Ab8"
        Me.txtP3Ab8.Size = New System.Drawing.Size(64, 20)
        Me.txtP3Ab8.TabIndex = 79
        Me.txtP3Ab8.Text = "0"
        '
        'txtP3Ab7
        '
        Me.txtP3Ab7.Location = New System.Drawing.Point(696, 192)
        Me.txtP3Ab7.MaxLength = 6
        Me.txtP3Ab7.Name = "txtP3Ab7"
        Me.txtP3Ab7.Size = New System.Drawing.Size(64, 20)
        Me.txtP3Ab7.TabIndex = 69
        Me.txtP3Ab7.Text = "0"
        '
        'txtP3Ab6
        '
        Me.txtP3Ab6.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.txtP3Ab6.Location = New System.Drawing.Point(696, 168)
        Me.txtP3Ab6.MaxLength = 6
        Me.txtP3Ab6.Name = "txtP3Ab6"
        Me.txtP3Ab6.Size = New System.Drawing.Size(64, 20)
        Me.txtP3Ab6.TabIndex = 59
        Me.txtP3Ab6.Text = "0"
        '
        'txtP3Ab5
        '
        Me.txtP3Ab5.Location = New System.Drawing.Point(696, 144)
        Me.txtP3Ab5.MaxLength = 6
        Me.txtP3Ab5.Name = "txtP3Ab5"
        Me.txtP3Ab5.Size = New System.Drawing.Size(64, 20)
        Me.txtP3Ab5.TabIndex = 49
        Me.txtP3Ab5.Text = "0"
        '
        'txtP3Ab4
        '
        Me.txtP3Ab4.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.txtP3Ab4.Location = New System.Drawing.Point(696, 120)
        Me.txtP3Ab4.MaxLength = 6
        Me.txtP3Ab4.Name = "txtP3Ab4"
        Me.txtP3Ab4.Size = New System.Drawing.Size(64, 20)
        Me.txtP3Ab4.TabIndex = 39
        Me.txtP3Ab4.Text = "0"
        '
        'txtP3Ab3
        '
        Me.txtP3Ab3.Location = New System.Drawing.Point(696, 96)
        Me.txtP3Ab3.MaxLength = 6
        Me.txtP3Ab3.Name = "txtP3Ab3"
        Me.txtP3Ab3.Size = New System.Drawing.Size(64, 20)
        Me.txtP3Ab3.TabIndex = 29
        Me.txtP3Ab3.Text = "0"
        '
        'txtP3Ab2
        '
        Me.txtP3Ab2.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.txtP3Ab2.Location = New System.Drawing.Point(696, 72)
        Me.txtP3Ab2.MaxLength = 6
        Me.txtP3Ab2.Name = "txtP3Ab2"
        Me.txtP3Ab2.Size = New System.Drawing.Size(64, 20)
        Me.txtP3Ab2.TabIndex = 19
        Me.txtP3Ab2.Text = "0"
        '
        'Label224
        '
        Me.Label224.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label224.Location = New System.Drawing.Point(696, 24)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(64, 16)
        Me.Label224.TabIndex = 167
        Me.Label224.Text = "Abfangrak"
        Me.Label224.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtP3Ab1
        '
        Me.txtP3Ab1.Location = New System.Drawing.Point(696, 48)
        Me.txtP3Ab1.MaxLength = 6
        Me.txtP3Ab1.Name = "txtP3Ab1"
        Me.txtP3Ab1.Size = New System.Drawing.Size(64, 20)
        Me.txtP3Ab1.TabIndex = 9
        Me.txtP3Ab1.Text = "0"
        '
        'txtP3GS9
        '
        Me.txtP3GS9.Location = New System.Drawing.Point(624, 240)
        Me.txtP3GS9.MaxLength = 6
        Me.txtP3GS9.Name = "txtP3GS9"
        Me.txtP3GS9.Size = New System.Drawing.Size(64, 20)
        Me.txtP3GS9.TabIndex = 88
        Me.txtP3GS9.Text = "0"
        '
        'txtP3GS8
        '
        Me.txtP3GS8.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.txtP3GS8.Location = New System.Drawing.Point(624, 216)
        Me.txtP3GS8.MaxLength = 6
        Me.txtP3GS8.Name = "txtP3GS8"
        Me.txtP3GS8.Size = New System.Drawing.Size(64, 20)
        Me.txtP3GS8.TabIndex = 78
        Me.txtP3GS8.Text = "0"
        '
        'txtP3GS7
        '
        Me.txtP3GS7.Location = New System.Drawing.Point(624, 192)
        Me.txtP3GS7.MaxLength = 6
        Me.txtP3GS7.Name = "txtP3GS7"
        Me.txtP3GS7.Size = New System.Drawing.Size(64, 20)
        Me.txtP3GS7.TabIndex = 68
        Me.txtP3GS7.Text = "0"
        '
        'txtP3GS6
        '
        Me.txtP3GS6.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.txtP3GS6.Location = New System.Drawing.Point(624, 168)
        Me.txtP3GS6.MaxLength = 6
        Me.txtP3GS6.Name = "txtP3GS6"
        Me.txtP3GS6.Size = New System.Drawing.Size(64, 20)
        Me.txtP3GS6.TabIndex = 58
        Me.txtP3GS6.Text = "0"
        '
        'txtP3GS5
        '
        Me.txtP3GS5.Location = New System.Drawing.Point(624, 144)
        Me.txtP3GS5.MaxLength = 6
        Me.txtP3GS5.Name = "txtP3GS5"
        Me.txtP3GS5.Size = New System.Drawing.Size(64, 20)
        Me.txtP3GS5.TabIndex = 48
        Me.txtP3GS5.Text = "0"
        '
        'txtP3GS4
        '
        Me.txtP3GS4.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.txtP3GS4.Location = New System.Drawing.Point(624, 120)
        Me.txtP3GS4.MaxLength = 6
        Me.txtP3GS4.Name = "txtP3GS4"
        Me.txtP3GS4.Size = New System.Drawing.Size(64, 20)
        Me.txtP3GS4.TabIndex = 38
        Me.txtP3GS4.Text = "0"
        '
        'txtP3GS3
        '
        Me.txtP3GS3.Location = New System.Drawing.Point(624, 96)
        Me.txtP3GS3.MaxLength = 6
        Me.txtP3GS3.Name = "txtP3GS3"
        Me.txtP3GS3.Size = New System.Drawing.Size(64, 20)
        Me.txtP3GS3.TabIndex = 28
        Me.txtP3GS3.Text = "0"
        '
        'txtP3GS2
        '
        Me.txtP3GS2.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.txtP3GS2.Location = New System.Drawing.Point(624, 72)
        Me.txtP3GS2.MaxLength = 6
        Me.txtP3GS2.Name = "txtP3GS2"
        Me.txtP3GS2.Size = New System.Drawing.Size(64, 20)
        Me.txtP3GS2.TabIndex = 18
        Me.txtP3GS2.Text = "0"
        '
        'Label222
        '
        Me.Label222.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label222.Location = New System.Drawing.Point(624, 24)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(64, 16)
        Me.Label222.TabIndex = 157
        Me.Label222.Text = "Gr Schildk"
        Me.Label222.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtP3GS1
        '
        Me.txtP3GS1.Location = New System.Drawing.Point(624, 48)
        Me.txtP3GS1.MaxLength = 6
        Me.txtP3GS1.Name = "txtP3GS1"
        Me.txtP3GS1.Size = New System.Drawing.Size(64, 20)
        Me.txtP3GS1.TabIndex = 8
        Me.txtP3GS1.Text = "0"
        '
        'txtP3Pl9
        '
        Me.txtP3Pl9.Location = New System.Drawing.Point(480, 240)
        Me.txtP3Pl9.MaxLength = 6
        Me.txtP3Pl9.Name = "txtP3Pl9"
        Me.txtP3Pl9.Size = New System.Drawing.Size(64, 20)
        Me.txtP3Pl9.TabIndex = 86
        Me.txtP3Pl9.Text = "0"
        '
        'txtP3KS9
        '
        Me.txtP3KS9.Location = New System.Drawing.Point(552, 240)
        Me.txtP3KS9.MaxLength = 6
        Me.txtP3KS9.Name = "txtP3KS9"
        Me.txtP3KS9.Size = New System.Drawing.Size(64, 20)
        Me.txtP3KS9.TabIndex = 87
        Me.txtP3KS9.Text = "0"
        '
        'txtP3Io9
        '
        Me.txtP3Io9.Location = New System.Drawing.Point(408, 240)
        Me.txtP3Io9.MaxLength = 6
        Me.txtP3Io9.Name = "txtP3Io9"
        Me.txtP3Io9.Size = New System.Drawing.Size(64, 20)
        Me.txtP3Io9.TabIndex = 85
        Me.txtP3Io9.Text = "0"
        '
        'txtP3Pl8
        '
        Me.txtP3Pl8.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.txtP3Pl8.Location = New System.Drawing.Point(480, 216)
        Me.txtP3Pl8.MaxLength = 6
        Me.txtP3Pl8.Name = "txtP3Pl8"
        Me.txtP3Pl8.Size = New System.Drawing.Size(64, 20)
        Me.txtP3Pl8.TabIndex = 76
        Me.txtP3Pl8.Text = "0"
        '
        'txtP3KS8
        '
        Me.txtP3KS8.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.txtP3KS8.Location = New System.Drawing.Point(552, 216)
        Me.txtP3KS8.MaxLength = 6
        Me.txtP3KS8.Name = "txtP3KS8"
        Me.txtP3KS8.Size = New System.Drawing.Size(64, 20)
        Me.txtP3KS8.TabIndex = 77
        Me.txtP3KS8.Text = "0"
        '
        'txtP3Io8
        '
        Me.txtP3Io8.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.txtP3Io8.Location = New System.Drawing.Point(408, 216)
        Me.txtP3Io8.MaxLength = 6
        Me.txtP3Io8.Name = "txtP3Io8"
        Me.txtP3Io8.Size = New System.Drawing.Size(64, 20)
        Me.txtP3Io8.TabIndex = 75
        Me.txtP3Io8.Text = "0"
        '
        'txtP3Pl7
        '
        Me.txtP3Pl7.Location = New System.Drawing.Point(480, 192)
        Me.txtP3Pl7.MaxLength = 6
        'End of InitializeComponentPart12
    End Sub

#End Region

End Class
