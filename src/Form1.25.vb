Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Vom Windows Form-Designer generierter Code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart10()
        '
        'txtMRec7
        '
        Me.txtMRec7.MaxLength = 6
        Me.txtMRec7.Name = "txtMRec7"
        Me.txtMRec7.Size = New System.Drawing.Size(72, 20)
        Me.txtMRec7.TabIndex = 83
        Me.txtMRec7.Text = "0"
        '
        'txtMRec5
        '
        Me.txtMRec5.Location = New System.Drawing.Point(440, 280)
        Me.txtMRec5.MaxLength = 6
        Me.txtMRec5.Name = "txtMRec5"
        Me.txtMRec5.Size = New System.Drawing.Size(72, 20)
        Me.txtMRec5.TabIndex = 59
        Me.txtMRec5.Text = "0"
        '
        'txtMKolos6
        '
        Me.txtMKolos6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMKolos6.Location = New System.Drawing.Point(520, 256)
        Me.txtMKolos6.MaxLength = 6
        Me.txtMKolos6.Name = "txtMKolos6"
        Me.txtMKolos6.Size = New System.Drawing.Size(72, 20)
        Me.txtMKolos6.TabIndex = 70
        Me.txtMKolos6.Text = "0"
        '
        'txtMKolos7
        '
        Me.txtMKolos7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMKolos7.Location = New System.Drawing.Point(600, 256)
        Me.txtMKolos7.MaxLength = 6
        Me.txtMKolos7.Name = "txtMKolos7"
        Me.txtMKolos7.Size = New System.Drawing.Size(72, 20)
        Me.txtMKolos7.TabIndex = 82
        Me.txtMKolos7.Text = "0"
        '
        'txtMKolos5
        '
        Me.txtMKolos5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMKolos5.Location = New System.Drawing.Point(440, 256)
        Me.txtMKolos5.MaxLength = 6
        Me.txtMKolos5.Name = "txtMKolos5"
        Me.txtMKolos5.Size = New System.Drawing.Size(72, 20)
        Me.txtMKolos5.TabIndex = 58
        Me.txtMKolos5.Text = "0"
        '
        'txtMRip8
        '
        Me.txtMRip8.Location = New System.Drawing.Point(680, 232)
        Me.txtMRip8.MaxLength = 6
        Me.txtMRip8.Name = "txtMRip8"
        Me.txtMRip8.Size = New System.Drawing.Size(72, 20)
        Me.txtMRip8.TabIndex = 93
        Me.txtMRip8.Text = "0"
        '
        'txtMZerst8
        '
        Me.txtMZerst8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMZerst8.Location = New System.Drawing.Point(680, 208)
        Me.txtMZerst8.MaxLength = 6
        Me.txtMZerst8.Name = "txtMZerst8"
        Me.txtMZerst8.Size = New System.Drawing.Size(72, 20)
        Me.txtMZerst8.TabIndex = 92
        Me.txtMZerst8.Text = "0"
        '
        'txtMBomber8
        '
        Me.txtMBomber8.Location = New System.Drawing.Point(680, 184)
        Me.txtMBomber8.MaxLength = 6
        Me.txtMBomber8.Name = "txtMBomber8"
        Me.txtMBomber8.Size = New System.Drawing.Size(72, 20)
        Me.txtMBomber8.TabIndex = 91
        Me.txtMBomber8.Text = "0"
        '
        'txtMSchlacht8
        '
        Me.txtMSchlacht8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMSchlacht8.Location = New System.Drawing.Point(680, 160)
        Me.txtMSchlacht8.MaxLength = 6
        Me.txtMSchlacht8.Name = "txtMSchlacht8"
        Me.txtMSchlacht8.Size = New System.Drawing.Size(72, 20)
        Me.txtMSchlacht8.TabIndex = 90
        Me.txtMSchlacht8.Text = "0"
        '
        'txtMKreuz8
        '
        Me.txtMKreuz8.Location = New System.Drawing.Point(680, 136)
        Me.txtMKreuz8.MaxLength = 6
        Me.txtMKreuz8.Name = "txtMKreuz8"
        Me.txtMKreuz8.Size = New System.Drawing.Size(72, 20)
        Me.txtMKreuz8.TabIndex = 89
        Me.txtMKreuz8.Text = "0"
        '
        'txtMSJgr8
        '
        Me.txtMSJgr8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMSJgr8.Location = New System.Drawing.Point(680, 112)
        Me.txtMSJgr8.MaxLength = 6
        Me.txtMSJgr8.Name = "txtMSJgr8"
        Me.txtMSJgr8.Size = New System.Drawing.Size(72, 20)
        Me.txtMSJgr8.TabIndex = 88
        Me.txtMSJgr8.Text = "0"
        '
        'txtMLJgr8
        '
        Me.txtMLJgr8.Location = New System.Drawing.Point(680, 88)
        Me.txtMLJgr8.MaxLength = 6
        Me.txtMLJgr8.Name = "txtMLJgr8"
        Me.txtMLJgr8.Size = New System.Drawing.Size(72, 20)
        Me.txtMLJgr8.TabIndex = 87
        Me.txtMLJgr8.Text = "0"
        '
        'txtMGTrans8
        '
        Me.txtMGTrans8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMGTrans8.Location = New System.Drawing.Point(680, 64)
        Me.txtMGTrans8.MaxLength = 6
        Me.txtMGTrans8.Name = "txtMGTrans8"
        Me.txtMGTrans8.Size = New System.Drawing.Size(72, 20)
        Me.txtMGTrans8.TabIndex = 86
        Me.txtMGTrans8.Text = "0"
        '
        'txtMKTrans8
        '
        Me.txtMKTrans8.Location = New System.Drawing.Point(680, 40)
        Me.txtMKTrans8.MaxLength = 6
        Me.txtMKTrans8.Name = "txtMKTrans8"
        Me.txtMKTrans8.Size = New System.Drawing.Size(72, 20)
        Me.txtMKTrans8.TabIndex = 85
        Me.txtMKTrans8.Text = "0"
        '
        'txtMRip6
        '
        Me.txtMRip6.Location = New System.Drawing.Point(520, 232)
        Me.txtMRip6.MaxLength = 6
        Me.txtMRip6.Name = "txtMRip6"
        Me.txtMRip6.Size = New System.Drawing.Size(72, 20)
        Me.txtMRip6.TabIndex = 69
        Me.txtMRip6.Text = "0"
        '
        'txtMRip7
        '
        Me.txtMRip7.Location = New System.Drawing.Point(600, 232)
        Me.txtMRip7.MaxLength = 6
        Me.txtMRip7.Name = "txtMRip7"
        Me.txtMRip7.Size = New System.Drawing.Size(72, 20)
        Me.txtMRip7.TabIndex = 81
        Me.txtMRip7.Text = "0"
        '
        'txtMRip5
        '
        Me.txtMRip5.Location = New System.Drawing.Point(440, 232)
        Me.txtMRip5.MaxLength = 6
        Me.txtMRip5.Name = "txtMRip5"
        Me.txtMRip5.Size = New System.Drawing.Size(72, 20)
        Me.txtMRip5.TabIndex = 57
        Me.txtMRip5.Text = "0"
        '
        'txtMZerst6
        '
        Me.txtMZerst6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMZerst6.Location = New System.Drawing.Point(520, 208)
        Me.txtMZerst6.MaxLength = 6
        Me.txtMZerst6.Name = "txtMZerst6"
        Me.txtMZerst6.Size = New System.Drawing.Size(72, 20)
        Me.txtMZerst6.TabIndex = 68
        Me.txtMZerst6.Text = "0"
        '
        'txtMZerst7
        '
        Me.txtMZerst7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMZerst7.Location = New System.Drawing.Point(600, 208)
        Me.txtMZerst7.MaxLength = 6
        Me.txtMZerst7.Name = "txtMZerst7"
        Me.txtMZerst7.Size = New System.Drawing.Size(72, 20)
        Me.txtMZerst7.TabIndex = 80
        Me.txtMZerst7.Text = "0"
        '
        'txtMZerst5
        '
        Me.txtMZerst5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMZerst5.Location = New System.Drawing.Point(440, 208)
        Me.txtMZerst5.MaxLength = 6
        Me.txtMZerst5.Name = "txtMZerst5"
        Me.txtMZerst5.Size = New System.Drawing.Size(72, 20)
        Me.txtMZerst5.TabIndex = 56
        Me.txtMZerst5.Text = "0"
        '
        'txtMBomber6
        '
        Me.txtMBomber6.Location = New System.Drawing.Point(520, 184)
        Me.txtMBomber6.MaxLength = 6
        Me.txtMBomber6.Name = "txtMBomber6"
        Me.txtMBomber6.Size = New System.Drawing.Size(72, 20)
        Me.txtMBomber6.TabIndex = 67
        Me.txtMBomber6.Text = "0"
        '
        'txtMBomber7
        '
        Me.txtMBomber7.Location = New System.Drawing.Point(600, 184)
        Me.txtMBomber7.MaxLength = 6
        Me.txtMBomber7.Name = "txtMBomber7"
        Me.txtMBomber7.Size = New System.Drawing.Size(72, 20)
        Me.txtMBomber7.TabIndex = 79
        Me.txtMBomber7.Text = "0"
        '
        'txtMBomber5
        '
        Me.txtMBomber5.Location = New System.Drawing.Point(440, 184)
        Me.txtMBomber5.MaxLength = 6
        Me.txtMBomber5.Name = "txtMBomber5"
        Me.txtMBomber5.Size = New System.Drawing.Size(72, 20)
        Me.txtMBomber5.TabIndex = 55
        Me.txtMBomber5.Text = "0"
        '
        'txtMSchlacht6
        '
        Me.txtMSchlacht6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMSchlacht6.Location = New System.Drawing.Point(520, 160)
        Me.txtMSchlacht6.MaxLength = 6
        Me.txtMSchlacht6.Name = "txtMSchlacht6"
        Me.txtMSchlacht6.Size = New System.Drawing.Size(72, 20)
        Me.txtMSchlacht6.TabIndex = 66
        Me.txtMSchlacht6.Text = "0"
        '
        'txtMSchlacht7
        '
        Me.txtMSchlacht7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMSchlacht7.Location = New System.Drawing.Point(600, 160)
        Me.txtMSchlacht7.MaxLength = 6
        Me.txtMSchlacht7.Name = "txtMSchlacht7"
        Me.txtMSchlacht7.Size = New System.Drawing.Size(72, 20)
        Me.txtMSchlacht7.TabIndex = 78
        Me.txtMSchlacht7.Text = "0"
        '
        'txtMSchlacht5
        '
        Me.txtMSchlacht5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMSchlacht5.Location = New System.Drawing.Point(440, 160)
        Me.txtMSchlacht5.MaxLength = 6
        Me.txtMSchlacht5.Name = "txtMSchlacht5"
        Me.txtMSchlacht5.Size = New System.Drawing.Size(72, 20)
        Me.txtMSchlacht5.TabIndex = 54
        Me.txtMSchlacht5.Text = "0"
        '
        'txtMKreuz6
        '
        Me.txtMKreuz6.Location = New System.Drawing.Point(520, 136)
        Me.txtMKreuz6.MaxLength = 6
        Me.txtMKreuz6.Name = "txtMKreuz6"
        Me.txtMKreuz6.Size = New System.Drawing.Size(72, 20)
        Me.txtMKreuz6.TabIndex = 65
        Me.txtMKreuz6.Text = "0"
        '
        'txtMKreuz7
        '
        Me.txtMKreuz7.Location = New System.Drawing.Point(600, 136)
        Me.txtMKreuz7.MaxLength = 6
        Me.txtMKreuz7.Name = "txtMKreuz7"
        Me.txtMKreuz7.Size = New System.Drawing.Size(72, 20)
        Me.txtMKreuz7.TabIndex = 77
        Me.txtMKreuz7.Text = "0"
        '
        'txtMKreuz5
        '
        Me.txtMKreuz5.Location = New System.Drawing.Point(440, 136)
        Me.txtMKreuz5.MaxLength = 6
        Me.txtMKreuz5.Name = "txtMKreuz5"
        Me.txtMKreuz5.Size = New System.Drawing.Size(72, 20)
        Me.txtMKreuz5.TabIndex = 53
        Me.txtMKreuz5.Text = "0"
        '
        'txtMSJgr6
        '
        Me.txtMSJgr6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMSJgr6.Location = New System.Drawing.Point(520, 112)
        Me.txtMSJgr6.MaxLength = 6
        Me.txtMSJgr6.Name = "txtMSJgr6"
        Me.txtMSJgr6.Size = New System.Drawing.Size(72, 20)
        Me.txtMSJgr6.TabIndex = 64
        Me.txtMSJgr6.Text = "0"
        '
        'txtMSJgr7
        '
        Me.txtMSJgr7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMSJgr7.Location = New System.Drawing.Point(600, 112)
        Me.txtMSJgr7.MaxLength = 6
        Me.txtMSJgr7.Name = "txtMSJgr7"
        Me.txtMSJgr7.Size = New System.Drawing.Size(72, 20)
        Me.txtMSJgr7.TabIndex = 76
        Me.txtMSJgr7.Text = "0"
        '
        'txtMSJgr5
        '
        Me.txtMSJgr5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMSJgr5.Location = New System.Drawing.Point(440, 112)
        Me.txtMSJgr5.MaxLength = 6
        Me.txtMSJgr5.Name = "txtMSJgr5"
        Me.txtMSJgr5.Size = New System.Drawing.Size(72, 20)
        Me.txtMSJgr5.TabIndex = 52
        Me.txtMSJgr5.Text = "0"
        '
        'txtMLJgr6
        '
        Me.txtMLJgr6.Location = New System.Drawing.Point(520, 88)
        Me.txtMLJgr6.MaxLength = 6
        Me.txtMLJgr6.Name = "txtMLJgr6"
        Me.txtMLJgr6.Size = New System.Drawing.Size(72, 20)
        Me.txtMLJgr6.TabIndex = 63
        Me.txtMLJgr6.Text = "0"
        '
        'txtMLJgr7
        '
        Me.txtMLJgr7.Location = New System.Drawing.Point(600, 88)
        Me.txtMLJgr7.MaxLength = 6
        Me.txtMLJgr7.Name = "txtMLJgr7"
        Me.txtMLJgr7.Size = New System.Drawing.Size(72, 20)
        Me.txtMLJgr7.TabIndex = 75
        Me.txtMLJgr7.Text = "0"
        '
        'txtMLJgr5
        '
        Me.txtMLJgr5.Location = New System.Drawing.Point(440, 88)
        Me.txtMLJgr5.MaxLength = 6
        Me.txtMLJgr5.Name = "txtMLJgr5"
        Me.txtMLJgr5.Size = New System.Drawing.Size(72, 20)
        Me.txtMLJgr5.TabIndex = 51
        Me.txtMLJgr5.Text = "0"
        '
        'txtMGTrans6
        '
        Me.txtMGTrans6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMGTrans6.Location = New System.Drawing.Point(520, 64)
        Me.txtMGTrans6.MaxLength = 6
        Me.txtMGTrans6.Name = "txtMGTrans6"
        Me.txtMGTrans6.Size = New System.Drawing.Size(72, 20)
        Me.txtMGTrans6.TabIndex = 62
        Me.txtMGTrans6.Text = "0"
        '
        'txtMGTrans7
        '
        Me.txtMGTrans7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMGTrans7.Location = New System.Drawing.Point(600, 64)
        Me.txtMGTrans7.MaxLength = 6
        Me.txtMGTrans7.Name = "txtMGTrans7"
        Me.txtMGTrans7.Size = New System.Drawing.Size(72, 20)
        Me.txtMGTrans7.TabIndex = 74
        Me.txtMGTrans7.Text = "0"
        '
        'txtMGTrans5
        '
        Me.txtMGTrans5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMGTrans5.Location = New System.Drawing.Point(440, 64)
        Me.txtMGTrans5.MaxLength = 6
        Me.txtMGTrans5.Name = "txtMGTrans5"
        Me.txtMGTrans5.Size = New System.Drawing.Size(72, 20)
        Me.txtMGTrans5.TabIndex = 50
        Me.txtMGTrans5.Text = "0"
        '
        'txtMKTrans6
        '
        Me.txtMKTrans6.Location = New System.Drawing.Point(520, 40)
        Me.txtMKTrans6.MaxLength = 6
        Me.txtMKTrans6.Name = "txtMKTrans6"
        Me.txtMKTrans6.Size = New System.Drawing.Size(72, 20)
        Me.txtMKTrans6.TabIndex = 61
        Me.txtMKTrans6.Text = "0"
        '
        'txtMKTrans7
        '
        Me.txtMKTrans7.Location = New System.Drawing.Point(600, 40)
        Me.txtMKTrans7.MaxLength = 6
        Me.txtMKTrans7.Name = "txtMKTrans7"
        Me.txtMKTrans7.Size = New System.Drawing.Size(72, 20)
        Me.txtMKTrans7.TabIndex = 73
        Me.txtMKTrans7.Text = "0"
        '
        'txtMKTrans5
        '
        Me.txtMKTrans5.Location = New System.Drawing.Point(440, 40)
        Me.txtMKTrans5.MaxLength = 6
        Me.txtMKTrans5.Name = "txtMKTrans5"
        Me.txtMKTrans5.Size = New System.Drawing.Size(72, 20)
        Me.txtMKTrans5.TabIndex = 49
        Me.txtMKTrans5.Text = "0"
        '
        'txtMSpio4
        '
        Me.txtMSpio4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMSpio4.Location = New System.Drawing.Point(360, 304)
        Me.txtMSpio4.MaxLength = 6
        Me.txtMSpio4.Name = "txtMSpio4"
        Me.txtMSpio4.Size = New System.Drawing.Size(72, 20)
        Me.txtMSpio4.TabIndex = 48
        Me.txtMSpio4.Text = "0"
        '
        'txtMRec4
        '
        Me.txtMRec4.Location = New System.Drawing.Point(360, 280)
        Me.txtMRec4.MaxLength = 6
        Me.txtMRec4.Name = "txtMRec4"
        Me.txtMRec4.Size = New System.Drawing.Size(72, 20)
        Me.txtMRec4.TabIndex = 47
        Me.txtMRec4.Text = "0"
        '
        'txtMKolos4
        '
        Me.txtMKolos4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMKolos4.Location = New System.Drawing.Point(360, 256)
        Me.txtMKolos4.MaxLength = 6
        Me.txtMKolos4.Name = "txtMKolos4"
        Me.txtMKolos4.Size = New System.Drawing.Size(72, 20)
        Me.txtMKolos4.TabIndex = 46
        Me.txtMKolos4.Text = "0"
        '
        'txtMSpio2
        '
        Me.txtMSpio2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMSpio2.Location = New System.Drawing.Point(200, 304)
        Me.txtMSpio2.MaxLength = 6
        Me.txtMSpio2.Name = "txtMSpio2"
        Me.txtMSpio2.Size = New System.Drawing.Size(72, 20)
        Me.txtMSpio2.TabIndex = 24
        Me.txtMSpio2.Text = "0"
        '
        'txtMSpio3
        '
        Me.txtMSpio3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMSpio3.Location = New System.Drawing.Point(280, 304)
        Me.txtMSpio3.MaxLength = 6
        Me.txtMSpio3.Name = "txtMSpio3"
        Me.txtMSpio3.Size = New System.Drawing.Size(72, 20)
        Me.txtMSpio3.TabIndex = 36
        Me.txtMSpio3.Text = "0"
        '
        'txtMSpio1
        '
        Me.txtMSpio1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMSpio1.Location = New System.Drawing.Point(120, 304)
        Me.txtMSpio1.MaxLength = 6
        Me.txtMSpio1.Name = "txtMSpio1"
        Me.txtMSpio1.Size = New System.Drawing.Size(72, 20)
        Me.txtMSpio1.TabIndex = 12
        Me.txtMSpio1.Text = "0"
        '
        'txtMRec2
        '
        Me.txtMRec2.Location = New System.Drawing.Point(200, 280)
        Me.txtMRec2.MaxLength = 6
        Me.txtMRec2.Name = "txtMRec2"
        Me.txtMRec2.Size = New System.Drawing.Size(72, 20)
        Me.txtMRec2.TabIndex = 23
        Me.txtMRec2.Text = "0"
        '
        'txtMRec3
        '
        Me.txtMRec3.Location = New System.Drawing.Point(280, 280)
        Me.txtMRec3.MaxLength = 6
        Me.txtMRec3.Name = "txtMRec3"
        Me.txtMRec3.Size = New System.Drawing.Size(72, 20)
        Me.txtMRec3.TabIndex = 35
        Me.txtMRec3.Text = "0"
        '
        'txtMRec1
        '
        Me.txtMRec1.Location = New System.Drawing.Point(120, 280)
        Me.txtMRec1.MaxLength = 6
        Me.txtMRec1.Name = "txtMRec1"
        Me.txtMRec1.Size = New System.Drawing.Size(72, 20)
        Me.txtMRec1.TabIndex = 11
        Me.txtMRec1.Text = "0"
        '
        'txtMKolos2
        '
        Me.txtMKolos2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMKolos2.Location = New System.Drawing.Point(200, 256)
        Me.txtMKolos2.MaxLength = 6
        Me.txtMKolos2.Name = "txtMKolos2"
        Me.txtMKolos2.Size = New System.Drawing.Size(72, 20)
        Me.txtMKolos2.TabIndex = 22
        Me.txtMKolos2.Text = "0"
        '
        'txtMKolos3
        '
        Me.txtMKolos3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMKolos3.Location = New System.Drawing.Point(280, 256)
        Me.txtMKolos3.MaxLength = 6
        Me.txtMKolos3.Name = "txtMKolos3"
        Me.txtMKolos3.Size = New System.Drawing.Size(72, 20)
        Me.txtMKolos3.TabIndex = 34
        Me.txtMKolos3.Text = "0"
        '
        'txtMKolos1
        '
        Me.txtMKolos1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMKolos1.Location = New System.Drawing.Point(120, 256)
        Me.txtMKolos1.MaxLength = 6
        Me.txtMKolos1.Name = "txtMKolos1"
        Me.txtMKolos1.Size = New System.Drawing.Size(72, 20)
        Me.txtMKolos1.TabIndex = 10
        Me.txtMKolos1.Text = "0"
        '
        'txtMRip4
        '
        Me.txtMRip4.Location = New System.Drawing.Point(360, 232)
        Me.txtMRip4.MaxLength = 6
        Me.txtMRip4.Name = "txtMRip4"
        Me.txtMRip4.Size = New System.Drawing.Size(72, 20)
        Me.txtMRip4.TabIndex = 45
        Me.txtMRip4.Text = "0"
        '
        'txtMZerst4
        '
        Me.txtMZerst4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMZerst4.Location = New System.Drawing.Point(360, 208)
        Me.txtMZerst4.MaxLength = 6
        Me.txtMZerst4.Name = "txtMZerst4"
        Me.txtMZerst4.Size = New System.Drawing.Size(72, 20)
        Me.txtMZerst4.TabIndex = 44
        Me.txtMZerst4.Text = "0"
        '
        'txtMBomber4
        '
        Me.txtMBomber4.Location = New System.Drawing.Point(360, 184)
        Me.txtMBomber4.MaxLength = 6
        Me.txtMBomber4.Name = "txtMBomber4"
        Me.txtMBomber4.Size = New System.Drawing.Size(72, 20)
        Me.txtMBomber4.TabIndex = 43
        Me.txtMBomber4.Text = "0"
        '
        'txtMSchlacht4
        '
        Me.txtMSchlacht4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMSchlacht4.Location = New System.Drawing.Point(360, 160)
        Me.txtMSchlacht4.MaxLength = 6
        Me.txtMSchlacht4.Name = "txtMSchlacht4"
        Me.txtMSchlacht4.Size = New System.Drawing.Size(72, 20)
        Me.txtMSchlacht4.TabIndex = 42
        Me.txtMSchlacht4.Text = "0"
        '
        'txtMKreuz4
        '
        Me.txtMKreuz4.Location = New System.Drawing.Point(360, 136)
        Me.txtMKreuz4.MaxLength = 6
        Me.txtMKreuz4.Name = "txtMKreuz4"
        Me.txtMKreuz4.Size = New System.Drawing.Size(72, 20)
        Me.txtMKreuz4.TabIndex = 41
        Me.txtMKreuz4.Text = "0"
        '
        'txtMSJgr4
        '
        Me.txtMSJgr4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMSJgr4.Location = New System.Drawing.Point(360, 112)
        Me.txtMSJgr4.MaxLength = 6
        Me.txtMSJgr4.Name = "txtMSJgr4"
        Me.txtMSJgr4.Size = New System.Drawing.Size(72, 20)
        Me.txtMSJgr4.TabIndex = 40
        Me.txtMSJgr4.Text = "0"
        '
        'txtMLJgr4
        '
        Me.txtMLJgr4.Location = New System.Drawing.Point(360, 88)
        Me.txtMLJgr4.MaxLength = 6
        Me.txtMLJgr4.Name = "txtMLJgr4"
        Me.txtMLJgr4.Size = New System.Drawing.Size(72, 20)
        Me.txtMLJgr4.TabIndex = 39
        Me.txtMLJgr4.Text = "0"
        '
        'txtMGTrans4
        '
        Me.txtMGTrans4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMGTrans4.Location = New System.Drawing.Point(360, 64)
        Me.txtMGTrans4.MaxLength = 6
        Me.txtMGTrans4.Name = "txtMGTrans4"
        Me.txtMGTrans4.Size = New System.Drawing.Size(72, 20)
        Me.txtMGTrans4.TabIndex = 38
        Me.txtMGTrans4.Text = "0"
        '
        'txtMKTrans4
        '
        Me.txtMKTrans4.Location = New System.Drawing.Point(360, 40)
        Me.txtMKTrans4.MaxLength = 6
        Me.txtMKTrans4.Name = "txtMKTrans4"
        Me.txtMKTrans4.Size = New System.Drawing.Size(72, 20)
        Me.txtMKTrans4.TabIndex = 37
        Me.txtMKTrans4.Text = "0"
        '
        'txtMRip2
        '
        Me.txtMRip2.Location = New System.Drawing.Point(200, 232)
        Me.txtMRip2.MaxLength = 6
        Me.txtMRip2.Name = "txtMRip2"
        Me.txtMRip2.Size = New System.Drawing.Size(72, 20)
        Me.txtMRip2.TabIndex = 21
        Me.txtMRip2.Text = "0"
        '
        'txtMRip3
        '
        Me.txtMRip3.Location = New System.Drawing.Point(280, 232)
        Me.txtMRip3.MaxLength = 6
        Me.txtMRip3.Name = "txtMRip3"
        Me.txtMRip3.Size = New System.Drawing.Size(72, 20)
        Me.txtMRip3.TabIndex = 33
        Me.txtMRip3.Text = "0"
        '
        'txtMRip1
        '
        Me.txtMRip1.Location = New System.Drawing.Point(120, 232)
        Me.txtMRip1.MaxLength = 6
        Me.txtMRip1.Name = "txtMRip1"
        Me.txtMRip1.Size = New System.Drawing.Size(72, 20)
        Me.txtMRip1.TabIndex = 9
        Me.txtMRip1.Text = "0"
        '
        'txtMZerst2
        '
        Me.txtMZerst2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMZerst2.Location = New System.Drawing.Point(200, 208)
        Me.txtMZerst2.MaxLength = 6
        Me.txtMZerst2.Name = "txtMZerst2"
        Me.txtMZerst2.Size = New System.Drawing.Size(72, 20)
        Me.txtMZerst2.TabIndex = 20
        Me.txtMZerst2.Text = "0"
        '
        'txtMZerst3
        '
        Me.txtMZerst3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMZerst3.Location = New System.Drawing.Point(280, 208)
        Me.txtMZerst3.MaxLength = 6
        Me.txtMZerst3.Name = "txtMZerst3"
        Me.txtMZerst3.Size = New System.Drawing.Size(72, 20)
        Me.txtMZerst3.TabIndex = 32
        Me.txtMZerst3.Text = "0"
        '
        'txtMZerst1
        '
        Me.txtMZerst1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMZerst1.Location = New System.Drawing.Point(120, 208)
        Me.txtMZerst1.MaxLength = 6
        Me.txtMZerst1.Name = "txtMZerst1"
        Me.txtMZerst1.Size = New System.Drawing.Size(72, 20)
        Me.txtMZerst1.TabIndex = 8
        Me.txtMZerst1.Text = "0"
        '
        'txtMBomber2
        '
        Me.txtMBomber2.Location = New System.Drawing.Point(200, 184)
        Me.txtMBomber2.MaxLength = 6
        Me.txtMBomber2.Name = "txtMBomber2"
        Me.txtMBomber2.Size = New System.Drawing.Size(72, 20)
        Me.txtMBomber2.TabIndex = 19
        Me.txtMBomber2.Text = "0"
        '
        'txtMBomber3
        '
        Me.txtMBomber3.Location = New System.Drawing.Point(280, 184)
        Me.txtMBomber3.MaxLength = 6
        Me.txtMBomber3.Name = "txtMBomber3"
        Me.txtMBomber3.Size = New System.Drawing.Size(72, 20)
        Me.txtMBomber3.TabIndex = 31
        Me.txtMBomber3.Text = "0"
        '
        'txtMBomber1
        '
        Me.txtMBomber1.Location = New System.Drawing.Point(120, 184)
        Me.txtMBomber1.MaxLength = 6
        Me.txtMBomber1.Name = "txtMBomber1"
        Me.txtMBomber1.Size = New System.Drawing.Size(72, 20)
        Me.txtMBomber1.TabIndex = 7
        Me.txtMBomber1.Text = "0"
        '
        'txtMSchlacht2
        '
        Me.txtMSchlacht2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMSchlacht2.Location = New System.Drawing.Point(200, 160)
        Me.txtMSchlacht2.MaxLength = 6
        Me.txtMSchlacht2.Name = "txtMSchlacht2"
        Me.txtMSchlacht2.Size = New System.Drawing.Size(72, 20)
        Me.txtMSchlacht2.TabIndex = 18
        Me.txtMSchlacht2.Text = "0"
        '
        'txtMSchlacht3
        '
        Me.txtMSchlacht3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMSchlacht3.Location = New System.Drawing.Point(280, 160)
        Me.txtMSchlacht3.MaxLength = 6
        Me.txtMSchlacht3.Name = "txtMSchlacht3"
        Me.txtMSchlacht3.Size = New System.Drawing.Size(72, 20)
        Me.txtMSchlacht3.TabIndex = 30
        Me.txtMSchlacht3.Text = "0"
        '
        'txtMSchlacht1
        '
        Me.txtMSchlacht1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMSchlacht1.Location = New System.Drawing.Point(120, 160)
        Me.txtMSchlacht1.MaxLength = 6
        Me.txtMSchlacht1.Name = "txtMSchlacht1"
        Me.txtMSchlacht1.Size = New System.Drawing.Size(72, 20)
        Me.txtMSchlacht1.TabIndex = 6
        Me.txtMSchlacht1.Text = "0"
        '
        'txtMKreuz2
        '
        Me.txtMKreuz2.Location = New System.Drawing.Point(200, 136)
        Me.txtMKreuz2.MaxLength = 6
        Me.txtMKreuz2.Name = "txtMKreuz2"
        Me.txtMKreuz2.Size = New System.Drawing.Size(72, 20)
        Me.txtMKreuz2.TabIndex = 17
        Me.txtMKreuz2.Text = "0"
        '
        'txtMKreuz3
        '
        Me.txtMKreuz3.Location = New System.Drawing.Point(280, 136)
        Me.txtMKreuz3.MaxLength = 6
        Me.txtMKreuz3.Name = "txtMKreuz3"
        Me.txtMKreuz3.Size = New System.Drawing.Size(72, 20)
        Me.txtMKreuz3.TabIndex = 29
        Me.txtMKreuz3.Text = "0"
        '
        'txtMKreuz1
        '
        Me.txtMKreuz1.Location = New System.Drawing.Point(120, 136)
        Me.txtMKreuz1.MaxLength = 6
        Me.txtMKreuz1.Name = "txtMKreuz1"
        Me.txtMKreuz1.Size = New System.Drawing.Size(72, 20)
        Me.txtMKreuz1.TabIndex = 5
        Me.txtMKreuz1.Text = "0"
        '
        'txtMSJgr2
        '
        Me.txtMSJgr2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMSJgr2.Location = New System.Drawing.Point(200, 112)
        Me.txtMSJgr2.MaxLength = 6
        Me.txtMSJgr2.Name = "txtMSJgr2"
        Me.txtMSJgr2.Size = New System.Drawing.Size(72, 20)
        Me.txtMSJgr2.TabIndex = 16
        Me.txtMSJgr2.Text = "0"
        '
        'txtMSJgr3
        '
        Me.txtMSJgr3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMSJgr3.Location = New System.Drawing.Point(280, 112)
        Me.txtMSJgr3.MaxLength = 6
        Me.txtMSJgr3.Name = "txtMSJgr3"
        Me.txtMSJgr3.Size = New System.Drawing.Size(72, 20)
        Me.txtMSJgr3.TabIndex = 28
        Me.txtMSJgr3.Text = "0"
        '
        'txtMSJgr1
        '
        Me.txtMSJgr1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMSJgr1.Location = New System.Drawing.Point(120, 112)
        Me.txtMSJgr1.MaxLength = 6
        Me.txtMSJgr1.Name = "txtMSJgr1"
        Me.txtMSJgr1.Size = New System.Drawing.Size(72, 20)
        Me.txtMSJgr1.TabIndex = 4
        Me.txtMSJgr1.Text = "0"
        '
        'txtMLJgr2
        '
        Me.txtMLJgr2.Location = New System.Drawing.Point(200, 88)
        Me.txtMLJgr2.MaxLength = 6
        Me.txtMLJgr2.Name = "txtMLJgr2"
        Me.txtMLJgr2.Size = New System.Drawing.Size(72, 20)
        Me.txtMLJgr2.TabIndex = 15
        Me.txtMLJgr2.Text = "0"
        '
        'txtMLJgr3
        '
        Me.txtMLJgr3.Location = New System.Drawing.Point(280, 88)
        Me.txtMLJgr3.MaxLength = 6
        Me.txtMLJgr3.Name = "txtMLJgr3"
        Me.txtMLJgr3.Size = New System.Drawing.Size(72, 20)
        Me.txtMLJgr3.TabIndex = 27
        Me.txtMLJgr3.Text = "0"
        '
        'txtMLJgr1
        '
        Me.txtMLJgr1.Location = New System.Drawing.Point(120, 88)
        Me.txtMLJgr1.MaxLength = 6
        Me.txtMLJgr1.Name = "txtMLJgr1"
        Me.txtMLJgr1.Size = New System.Drawing.Size(72, 20)
        Me.txtMLJgr1.TabIndex = 3
        Me.txtMLJgr1.Text = "0"
        '
        'txtMGTrans2
        '
        Me.txtMGTrans2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMGTrans2.Location = New System.Drawing.Point(200, 64)
        Me.txtMGTrans2.MaxLength = 6
        Me.txtMGTrans2.Name = "txtMGTrans2"
        Me.txtMGTrans2.Size = New System.Drawing.Size(72, 20)
        Me.txtMGTrans2.TabIndex = 14
        Me.txtMGTrans2.Text = "0"
        '
        'txtMGTrans3
        '
        Me.txtMGTrans3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMGTrans3.Location = New System.Drawing.Point(280, 64)
        Me.txtMGTrans3.MaxLength = 6
        Me.txtMGTrans3.Name = "txtMGTrans3"
        Me.txtMGTrans3.Size = New System.Drawing.Size(72, 20)
        Me.txtMGTrans3.TabIndex = 26
        Me.txtMGTrans3.Text = "0"
        '
        'txtMGTrans1
        '
        Me.txtMGTrans1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMGTrans1.Location = New System.Drawing.Point(120, 64)
        Me.txtMGTrans1.MaxLength = 6
        Me.txtMGTrans1.Name = "txtMGTrans1"
        Me.txtMGTrans1.Size = New System.Drawing.Size(72, 20)
        Me.txtMGTrans1.TabIndex = 2
        Me.txtMGTrans1.Text = "0"
        '
        'txtMKTrans2
        '
        Me.txtMKTrans2.Location = New System.Drawing.Point(200, 40)
        Me.txtMKTrans2.MaxLength = 6
        Me.txtMKTrans2.Name = "txtMKTrans2"
        Me.txtMKTrans2.Size = New System.Drawing.Size(72, 20)
        Me.txtMKTrans2.TabIndex = 13
        Me.txtMKTrans2.Text = "0"
        '
        'txtMKTrans3
        '
        Me.txtMKTrans3.Location = New System.Drawing.Point(280, 40)
        Me.txtMKTrans3.MaxLength = 6
        Me.txtMKTrans3.Name = "txtMKTrans3"
        Me.txtMKTrans3.Size = New System.Drawing.Size(72, 20)
        Me.txtMKTrans3.TabIndex = 25
        Me.txtMKTrans3.Text = "0"
        '
        'txtMKTrans1
        '
        Me.txtMKTrans1.Location = New System.Drawing.Point(120, 40)
        Me.txtMKTrans1.MaxLength = 6
        Me.txtMKTrans1.Name = "txtMKTrans1"
        Me.txtMKTrans1.Size = New System.Drawing.Size(72, 20)
        Me.txtMKTrans1.TabIndex = 1
        Me.txtMKTrans1.Text = "0"
        '
        'lblMondFN9
        '
        Me.lblMondFN9.BackColor = System.Drawing.Color.White
        Me.lblMondFN9.Location = New System.Drawing.Point(760, 16)
        Me.lblMondFN9.Name = "lblMondFN9"
        Me.lblMondFN9.Size = New System.Drawing.Size(72, 16)
        Me.lblMondFN9.TabIndex = 65
        Me.lblMondFN9.Text = "0"
        '
        'lblMondFN8
        '
        Me.lblMondFN8.BackColor = System.Drawing.Color.White
        Me.lblMondFN8.Location = New System.Drawing.Point(680, 16)
        Me.lblMondFN8.Name = "lblMondFN8"
        Me.lblMondFN8.Size = New System.Drawing.Size(72, 16)
        Me.lblMondFN8.TabIndex = 64
        Me.lblMondFN8.Text = "0"
        '
        'lblMondFN7
        '
        Me.lblMondFN7.BackColor = System.Drawing.Color.White
        Me.lblMondFN7.Location = New System.Drawing.Point(600, 16)
        Me.lblMondFN7.Name = "lblMondFN7"
        Me.lblMondFN7.Size = New System.Drawing.Size(72, 16)
        Me.lblMondFN7.TabIndex = 63
        Me.lblMondFN7.Text = "0"
        '
        'lblMondFN6
        '
        Me.lblMondFN6.BackColor = System.Drawing.Color.White
        Me.lblMondFN6.Location = New System.Drawing.Point(520, 16)
        Me.lblMondFN6.Name = "lblMondFN6"
        Me.lblMondFN6.Size = New System.Drawing.Size(72, 16)
        Me.lblMondFN6.TabIndex = 62
        Me.lblMondFN6.Text = "0"
        '
        'lblMondFN5
        '
        Me.lblMondFN5.BackColor = System.Drawing.Color.White
        Me.lblMondFN5.Location = New System.Drawing.Point(440, 16)
        Me.lblMondFN5.Name = "lblMondFN5"
        Me.lblMondFN5.Size = New System.Drawing.Size(72, 16)
        Me.lblMondFN5.TabIndex = 61
        Me.lblMondFN5.Text = "0"
        '
        'lblMondFN4
        '
        Me.lblMondFN4.BackColor = System.Drawing.Color.White
        Me.lblMondFN4.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lblMondFN4.Location = New System.Drawing.Point(360, 16)
        Me.lblMondFN4.Name = "lblMondFN4"
        Me.lblMondFN4.Size = New System.Drawing.Size(72, 16)
        Me.lblMondFN4.TabIndex = 60
        Me.lblMondFN4.Text = "0"
        '
        'lblMondFN3
        '
        Me.lblMondFN3.BackColor = System.Drawing.Color.White
        Me.lblMondFN3.Location = New System.Drawing.Point(280, 16)
        Me.lblMondFN3.Name = "lblMondFN3"
        Me.lblMondFN3.Size = New System.Drawing.Size(72, 16)
    End Sub

#End Region


End Class
