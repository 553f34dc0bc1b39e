Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart13()
        '
        'txtP3Pl7
        '
        Me.txtP3Pl7.Name = "txtP3Pl7"
        Me.txtP3Pl7.Size = New System.Drawing.Size(64, 20)
        Me.txtP3Pl7.TabIndex = 66
        Me.txtP3Pl7.Text = "0"
        '
        'txtP3KS7
        '
        Me.txtP3KS7.Location = New System.Drawing.Point(552, 192)
        Me.txtP3KS7.MaxLength = 6
        Me.txtP3KS7.Name = "txtP3KS7"
        Me.txtP3KS7.Size = New System.Drawing.Size(64, 20)
        Me.txtP3KS7.TabIndex = 67
        Me.txtP3KS7.Text = "0"
        '
        'txtP3Io7
        '
        Me.txtP3Io7.Location = New System.Drawing.Point(408, 192)
        Me.txtP3Io7.MaxLength = 6
        Me.txtP3Io7.Name = "txtP3Io7"
        Me.txtP3Io7.Size = New System.Drawing.Size(64, 20)
        Me.txtP3Io7.TabIndex = 65
        Me.txtP3Io7.Text = "0"
        '
        'txtP3Pl6
        '
        Me.txtP3Pl6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtP3Pl6.Location = New System.Drawing.Point(480, 168)
        Me.txtP3Pl6.MaxLength = 6
        Me.txtP3Pl6.Name = "txtP3Pl6"
        Me.txtP3Pl6.Size = New System.Drawing.Size(64, 20)
        Me.txtP3Pl6.TabIndex = 56
        Me.txtP3Pl6.Text = "0"
        '
        'txtP3KS6
        '
        Me.txtP3KS6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtP3KS6.Location = New System.Drawing.Point(552, 168)
        Me.txtP3KS6.MaxLength = 6
        Me.txtP3KS6.Name = "txtP3KS6"
        Me.txtP3KS6.Size = New System.Drawing.Size(64, 20)
        Me.txtP3KS6.TabIndex = 57
        Me.txtP3KS6.Text = "0"
        '
        'txtP3Io6
        '
        Me.txtP3Io6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtP3Io6.Location = New System.Drawing.Point(408, 168)
        Me.txtP3Io6.MaxLength = 6
        Me.txtP3Io6.Name = "txtP3Io6"
        Me.txtP3Io6.Size = New System.Drawing.Size(64, 20)
        Me.txtP3Io6.TabIndex = 55
        Me.txtP3Io6.Text = "0"
        '
        'txtP3Pl5
        '
        Me.txtP3Pl5.Location = New System.Drawing.Point(480, 144)
        Me.txtP3Pl5.MaxLength = 6
        Me.txtP3Pl5.Name = "txtP3Pl5"
        Me.txtP3Pl5.Size = New System.Drawing.Size(64, 20)
        Me.txtP3Pl5.TabIndex = 46
        Me.txtP3Pl5.Text = "0"
        '
        'txtP3KS5
        '
        Me.txtP3KS5.Location = New System.Drawing.Point(552, 144)
        Me.txtP3KS5.MaxLength = 6
        Me.txtP3KS5.Name = "txtP3KS5"
        Me.txtP3KS5.Size = New System.Drawing.Size(64, 20)
        Me.txtP3KS5.TabIndex = 47
        Me.txtP3KS5.Text = "0"
        '
        'txtP3Io5
        '
        Me.txtP3Io5.Location = New System.Drawing.Point(408, 144)
        Me.txtP3Io5.MaxLength = 6
        Me.txtP3Io5.Name = "txtP3Io5"
        Me.txtP3Io5.Size = New System.Drawing.Size(64, 20)
        Me.txtP3Io5.TabIndex = 45
        Me.txtP3Io5.Text = "0"
        '
        'txtP3Pl4
        '
        Me.txtP3Pl4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtP3Pl4.Location = New System.Drawing.Point(480, 120)
        Me.txtP3Pl4.MaxLength = 6
        Me.txtP3Pl4.Name = "txtP3Pl4"
        Me.txtP3Pl4.Size = New System.Drawing.Size(64, 20)
        Me.txtP3Pl4.TabIndex = 36
        Me.txtP3Pl4.Text = "0"
        '
        'txtP3KS4
        '
        Me.txtP3KS4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtP3KS4.Location = New System.Drawing.Point(552, 120)
        Me.txtP3KS4.MaxLength = 6
        Me.txtP3KS4.Name = "txtP3KS4"
        Me.txtP3KS4.Size = New System.Drawing.Size(64, 20)
        Me.txtP3KS4.TabIndex = 37
        Me.txtP3KS4.Text = "0"
        '
        'txtP3Io4
        '
        Me.txtP3Io4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtP3Io4.Location = New System.Drawing.Point(408, 120)
        Me.txtP3Io4.MaxLength = 6
        Me.txtP3Io4.Name = "txtP3Io4"
        Me.txtP3Io4.Size = New System.Drawing.Size(64, 20)
        Me.txtP3Io4.TabIndex = 35
        Me.txtP3Io4.Text = "0"
        '
        'txtP3Pl3
        '
        Me.txtP3Pl3.Location = New System.Drawing.Point(480, 96)
        Me.txtP3Pl3.MaxLength = 6
        Me.txtP3Pl3.Name = "txtP3Pl3"
        Me.txtP3Pl3.Size = New System.Drawing.Size(64, 20)
        Me.txtP3Pl3.TabIndex = 26
        Me.txtP3Pl3.Text = "0"
        '
        'txtP3KS3
        '
        Me.txtP3KS3.Location = New System.Drawing.Point(552, 96)
        Me.txtP3KS3.MaxLength = 6
        Me.txtP3KS3.Name = "txtP3KS3"
        Me.txtP3KS3.Size = New System.Drawing.Size(64, 20)
        Me.txtP3KS3.TabIndex = 27
        Me.txtP3KS3.Text = "0"
        '
        'txtP3Io3
        '
        Me.txtP3Io3.Location = New System.Drawing.Point(408, 96)
        Me.txtP3Io3.MaxLength = 6
        Me.txtP3Io3.Name = "txtP3Io3"
        Me.txtP3Io3.Size = New System.Drawing.Size(64, 20)
        Me.txtP3Io3.TabIndex = 25
        Me.txtP3Io3.Text = "0"
        '
        'txtP3Pl2
        '
        Me.txtP3Pl2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtP3Pl2.Location = New System.Drawing.Point(480, 72)
        Me.txtP3Pl2.MaxLength = 6
        Me.txtP3Pl2.Name = "txtP3Pl2"
        Me.txtP3Pl2.Size = New System.Drawing.Size(64, 20)
        Me.txtP3Pl2.TabIndex = 16
        Me.txtP3Pl2.Text = "0"
        '
        'txtP3KS2
        '
        Me.txtP3KS2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtP3KS2.Location = New System.Drawing.Point(552, 72)
        Me.txtP3KS2.MaxLength = 6
        Me.txtP3KS2.Name = "txtP3KS2"
        Me.txtP3KS2.Size = New System.Drawing.Size(64, 20)
        Me.txtP3KS2.TabIndex = 17
        Me.txtP3KS2.Text = "0"
        '
        'txtP3Io2
        '
        Me.txtP3Io2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtP3Io2.Location = New System.Drawing.Point(408, 72)
        Me.txtP3Io2.MaxLength = 6
        Me.txtP3Io2.Name = "txtP3Io2"
        Me.txtP3Io2.Size = New System.Drawing.Size(64, 20)
        Me.txtP3Io2.TabIndex = 15
        Me.txtP3Io2.Text = "0"
        '
        'Label191
        '
        Me.Label191.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label191.Location = New System.Drawing.Point(552, 24)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(64, 16)
        Me.Label191.TabIndex = 135
        Me.Label191.Text = "Kl Schildk"
        Me.Label191.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label192
        '
        Me.Label192.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label192.Location = New System.Drawing.Point(336, 24)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(64, 16)
        Me.Label192.TabIndex = 132
        Me.Label192.Text = "Gauß"
        Me.Label192.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label198
        '
        Me.Label198.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label198.Location = New System.Drawing.Point(480, 24)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(64, 16)
        Me.Label198.TabIndex = 129
        Me.Label198.Text = "Plasma"
        Me.Label198.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtP3Pl1
        '
        Me.txtP3Pl1.Location = New System.Drawing.Point(480, 48)
        Me.txtP3Pl1.MaxLength = 6
        Me.txtP3Pl1.Name = "txtP3Pl1"
        Me.txtP3Pl1.Size = New System.Drawing.Size(64, 20)
        Me.txtP3Pl1.TabIndex = 6
        Me.txtP3Pl1.Text = "0"
        '
        'txtP3KS1
        '
        Me.txtP3KS1.Location = New System.Drawing.Point(552, 48)
        Me.txtP3KS1.MaxLength = 6
        Me.txtP3KS1.Name = "txtP3KS1"
        Me.txtP3KS1.Size = New System.Drawing.Size(64, 20)
        Me.txtP3KS1.TabIndex = 7
        Me.txtP3KS1.Text = "0"
        '
        'txtP3Io1
        '
        Me.txtP3Io1.Location = New System.Drawing.Point(408, 48)
        Me.txtP3Io1.MaxLength = 6
        Me.txtP3Io1.Name = "txtP3Io1"
        Me.txtP3Io1.Size = New System.Drawing.Size(64, 20)
        Me.txtP3Io1.TabIndex = 5
        Me.txtP3Io1.Text = "0"
        '
        'txtP3Ga9
        '
        Me.txtP3Ga9.Location = New System.Drawing.Point(336, 240)
        Me.txtP3Ga9.MaxLength = 6
        Me.txtP3Ga9.Name = "txtP3Ga9"
        Me.txtP3Ga9.Size = New System.Drawing.Size(64, 20)
        Me.txtP3Ga9.TabIndex = 84
        Me.txtP3Ga9.Text = "0"
        '
        'txtP3Ga8
        '
        Me.txtP3Ga8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtP3Ga8.Location = New System.Drawing.Point(336, 216)
        Me.txtP3Ga8.MaxLength = 6
        Me.txtP3Ga8.Name = "txtP3Ga8"
        Me.txtP3Ga8.Size = New System.Drawing.Size(64, 20)
        Me.txtP3Ga8.TabIndex = 74
        Me.txtP3Ga8.Text = "0"
        '
        'txtP3Ga7
        '
        Me.txtP3Ga7.Location = New System.Drawing.Point(336, 192)
        Me.txtP3Ga7.MaxLength = 6
        Me.txtP3Ga7.Name = "txtP3Ga7"
        Me.txtP3Ga7.Size = New System.Drawing.Size(64, 20)
        Me.txtP3Ga7.TabIndex = 64
        Me.txtP3Ga7.Text = "0"
        '
        'txtP3Ga6
        '
        Me.txtP3Ga6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtP3Ga6.Location = New System.Drawing.Point(336, 168)
        Me.txtP3Ga6.MaxLength = 6
        Me.txtP3Ga6.Name = "txtP3Ga6"
        Me.txtP3Ga6.Size = New System.Drawing.Size(64, 20)
        Me.txtP3Ga6.TabIndex = 54
        Me.txtP3Ga6.Text = "0"
        '
        'txtP3Ga5
        '
        Me.txtP3Ga5.Location = New System.Drawing.Point(336, 144)
        Me.txtP3Ga5.MaxLength = 6
        Me.txtP3Ga5.Name = "txtP3Ga5"
        Me.txtP3Ga5.Size = New System.Drawing.Size(64, 20)
        Me.txtP3Ga5.TabIndex = 44
        Me.txtP3Ga5.Text = "0"
        '
        'txtP3Ga4
        '
        Me.txtP3Ga4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtP3Ga4.Location = New System.Drawing.Point(336, 120)
        Me.txtP3Ga4.MaxLength = 6
        Me.txtP3Ga4.Name = "txtP3Ga4"
        Me.txtP3Ga4.Size = New System.Drawing.Size(64, 20)
        Me.txtP3Ga4.TabIndex = 34
        Me.txtP3Ga4.Text = "0"
        '
        'txtP3Ga3
        '
        Me.txtP3Ga3.Location = New System.Drawing.Point(336, 96)
        Me.txtP3Ga3.MaxLength = 6
        Me.txtP3Ga3.Name = "txtP3Ga3"
        Me.txtP3Ga3.Size = New System.Drawing.Size(64, 20)
        Me.txtP3Ga3.TabIndex = 24
        Me.txtP3Ga3.Text = "0"
        '
        'txtP3Ga2
        '
        Me.txtP3Ga2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtP3Ga2.Location = New System.Drawing.Point(336, 72)
        Me.txtP3Ga2.MaxLength = 6
        Me.txtP3Ga2.Name = "txtP3Ga2"
        Me.txtP3Ga2.Size = New System.Drawing.Size(64, 20)
        Me.txtP3Ga2.TabIndex = 14
        Me.txtP3Ga2.Text = "0"
        '
        'Label200
        '
        Me.Label200.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label200.Location = New System.Drawing.Point(408, 24)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(64, 16)
        Me.Label200.TabIndex = 118
        Me.Label200.Text = "Ionen"
        Me.Label200.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtP3Ga1
        '
        Me.txtP3Ga1.Location = New System.Drawing.Point(336, 48)
        Me.txtP3Ga1.MaxLength = 6
        Me.txtP3Ga1.Name = "txtP3Ga1"
        Me.txtP3Ga1.Size = New System.Drawing.Size(64, 20)
        Me.txtP3Ga1.TabIndex = 4
        Me.txtP3Ga1.Text = "0"
        '
        'txtP3SL9
        '
        Me.txtP3SL9.Location = New System.Drawing.Point(264, 240)
        Me.txtP3SL9.MaxLength = 6
        Me.txtP3SL9.Name = "txtP3SL9"
        Me.txtP3SL9.Size = New System.Drawing.Size(64, 20)
        Me.txtP3SL9.TabIndex = 83
        Me.txtP3SL9.Text = "0"
        '
        'txtP3LL9
        '
        Me.txtP3LL9.Location = New System.Drawing.Point(192, 240)
        Me.txtP3LL9.MaxLength = 6
        Me.txtP3LL9.Name = "txtP3LL9"
        Me.txtP3LL9.Size = New System.Drawing.Size(64, 20)
        Me.txtP3LL9.TabIndex = 82
        Me.txtP3LL9.Text = "0"
        '
        'txtP3Ra9
        '
        Me.txtP3Ra9.Location = New System.Drawing.Point(120, 240)
        Me.txtP3Ra9.MaxLength = 6
        Me.txtP3Ra9.Name = "txtP3Ra9"
        Me.txtP3Ra9.Size = New System.Drawing.Size(64, 20)
        Me.txtP3Ra9.TabIndex = 81
        Me.txtP3Ra9.Text = "0"
        '
        'txtP3SL8
        '
        Me.txtP3SL8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtP3SL8.Location = New System.Drawing.Point(264, 216)
        Me.txtP3SL8.MaxLength = 6
        Me.txtP3SL8.Name = "txtP3SL8"
        Me.txtP3SL8.Size = New System.Drawing.Size(64, 20)
        Me.txtP3SL8.TabIndex = 73
        Me.txtP3SL8.Text = "0"
        '
        'txtP3LL8
        '
        Me.txtP3LL8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtP3LL8.Location = New System.Drawing.Point(192, 216)
        Me.txtP3LL8.MaxLength = 6
        Me.txtP3LL8.Name = "txtP3LL8"
        Me.txtP3LL8.Size = New System.Drawing.Size(64, 20)
        Me.txtP3LL8.TabIndex = 72
        Me.txtP3LL8.Text = "0"
        '
        'txtP3Ra8
        '
        Me.txtP3Ra8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtP3Ra8.Location = New System.Drawing.Point(120, 216)
        Me.txtP3Ra8.MaxLength = 6
        Me.txtP3Ra8.Name = "txtP3Ra8"
        Me.txtP3Ra8.Size = New System.Drawing.Size(64, 20)
        Me.txtP3Ra8.TabIndex = 71
        Me.txtP3Ra8.Text = "0"
        '
        'txtP3SL7
        '
        Me.txtP3SL7.Location = New System.Drawing.Point(264, 192)
        Me.txtP3SL7.MaxLength = 6
        Me.txtP3SL7.Name = "txtP3SL7"
        Me.txtP3SL7.Size = New System.Drawing.Size(64, 20)
        Me.txtP3SL7.TabIndex = 63
        Me.txtP3SL7.Text = "0"
        '
        'txtP3LL7
        '
        Me.txtP3LL7.Location = New System.Drawing.Point(192, 192)
        Me.txtP3LL7.MaxLength = 6
        Me.txtP3LL7.Name = "txtP3LL7"
        Me.txtP3LL7.Size = New System.Drawing.Size(64, 20)
        Me.txtP3LL7.TabIndex = 62
        Me.txtP3LL7.Text = "0"
        '
        'txtP3Ra7
        '
        Me.txtP3Ra7.Location = New System.Drawing.Point(120, 192)
        Me.txtP3Ra7.MaxLength = 6
        Me.txtP3Ra7.Name = "txtP3Ra7"
        Me.txtP3Ra7.Size = New System.Drawing.Size(64, 20)
        Me.txtP3Ra7.TabIndex = 61
        Me.txtP3Ra7.Text = "0"
        '
        'txtP3SL6
        '
        Me.txtP3SL6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtP3SL6.Location = New System.Drawing.Point(264, 168)
        Me.txtP3SL6.MaxLength = 6
        Me.txtP3SL6.Name = "txtP3SL6"
        Me.txtP3SL6.Size = New System.Drawing.Size(64, 20)
        Me.txtP3SL6.TabIndex = 53
        Me.txtP3SL6.Text = "0"
        '
        'txtP3LL6
        '
        Me.txtP3LL6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtP3LL6.Location = New System.Drawing.Point(192, 168)
        Me.txtP3LL6.MaxLength = 6
        Me.txtP3LL6.Name = "txtP3LL6"
        Me.txtP3LL6.Size = New System.Drawing.Size(64, 20)
        Me.txtP3LL6.TabIndex = 52
        Me.txtP3LL6.Text = "0"
        '
        'txtP3Ra6
        '
        Me.txtP3Ra6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtP3Ra6.Location = New System.Drawing.Point(120, 168)
        Me.txtP3Ra6.MaxLength = 6
        Me.txtP3Ra6.Name = "txtP3Ra6"
        Me.txtP3Ra6.Size = New System.Drawing.Size(64, 20)
        Me.txtP3Ra6.TabIndex = 51
        Me.txtP3Ra6.Text = "0"
        '
        'txtP3SL5
        '
        Me.txtP3SL5.Location = New System.Drawing.Point(264, 144)
        Me.txtP3SL5.MaxLength = 6
        Me.txtP3SL5.Name = "txtP3SL5"
        Me.txtP3SL5.Size = New System.Drawing.Size(64, 20)
        Me.txtP3SL5.TabIndex = 43
        Me.txtP3SL5.Text = "0"
        '
        'txtP3LL5
        '
        Me.txtP3LL5.Location = New System.Drawing.Point(192, 144)
        Me.txtP3LL5.MaxLength = 6
        Me.txtP3LL5.Name = "txtP3LL5"
        Me.txtP3LL5.Size = New System.Drawing.Size(64, 20)
        Me.txtP3LL5.TabIndex = 42
        Me.txtP3LL5.Text = "0"
        '
        'txtP3Ra5
        '
        Me.txtP3Ra5.Location = New System.Drawing.Point(120, 144)
        Me.txtP3Ra5.MaxLength = 6
        Me.txtP3Ra5.Name = "txtP3Ra5"
        Me.txtP3Ra5.Size = New System.Drawing.Size(64, 20)
        Me.txtP3Ra5.TabIndex = 41
        Me.txtP3Ra5.Text = "0"
        '
        'txtP3SL4
        '
        Me.txtP3SL4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtP3SL4.Location = New System.Drawing.Point(264, 120)
        Me.txtP3SL4.MaxLength = 6
        Me.txtP3SL4.Name = "txtP3SL4"
        Me.txtP3SL4.Size = New System.Drawing.Size(64, 20)
        Me.txtP3SL4.TabIndex = 33
        Me.txtP3SL4.Text = "0"
        '
        'txtP3LL4
        '
        Me.txtP3LL4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtP3LL4.Location = New System.Drawing.Point(192, 120)
        Me.txtP3LL4.MaxLength = 6
        Me.txtP3LL4.Name = "txtP3LL4"
        Me.txtP3LL4.Size = New System.Drawing.Size(64, 20)
        Me.txtP3LL4.TabIndex = 32
        Me.txtP3LL4.Text = "0"
        '
        'txtP3Ra4
        '
        Me.txtP3Ra4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtP3Ra4.Location = New System.Drawing.Point(120, 120)
        Me.txtP3Ra4.MaxLength = 6
        Me.txtP3Ra4.Name = "txtP3Ra4"
        Me.txtP3Ra4.Size = New System.Drawing.Size(64, 20)
        Me.txtP3Ra4.TabIndex = 31
        Me.txtP3Ra4.Text = "0"
        '
        'txtP3SL3
        '
        Me.txtP3SL3.Location = New System.Drawing.Point(264, 96)
        Me.txtP3SL3.MaxLength = 6
        Me.txtP3SL3.Name = "txtP3SL3"
        Me.txtP3SL3.Size = New System.Drawing.Size(64, 20)
        Me.txtP3SL3.TabIndex = 23
        Me.txtP3SL3.Text = "0"
        '
        'txtP3LL3
        '
        Me.txtP3LL3.Location = New System.Drawing.Point(192, 96)
        Me.txtP3LL3.MaxLength = 6
        Me.txtP3LL3.Name = "txtP3LL3"
        Me.txtP3LL3.Size = New System.Drawing.Size(64, 20)
        Me.txtP3LL3.TabIndex = 22
        Me.txtP3LL3.Text = "0"
        '
        'txtP3Ra3
        '
        Me.txtP3Ra3.Location = New System.Drawing.Point(120, 96)
        Me.txtP3Ra3.MaxLength = 6
        Me.txtP3Ra3.Name = "txtP3Ra3"
        Me.txtP3Ra3.Size = New System.Drawing.Size(64, 20)
        Me.txtP3Ra3.TabIndex = 21
        Me.txtP3Ra3.Text = "0"
        '
        'txtP3SL2
        '
        Me.txtP3SL2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtP3SL2.Location = New System.Drawing.Point(264, 72)
        Me.txtP3SL2.MaxLength = 6
        Me.txtP3SL2.Name = "txtP3SL2"
        Me.txtP3SL2.Size = New System.Drawing.Size(64, 20)
        Me.txtP3SL2.TabIndex = 13
        Me.txtP3SL2.Text = "0"
        '
        'txtP3LL2
        '
        Me.txtP3LL2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtP3LL2.Location = New System.Drawing.Point(192, 72)
        Me.txtP3LL2.MaxLength = 6
        Me.txtP3LL2.Name = "txtP3LL2"
        Me.txtP3LL2.Size = New System.Drawing.Size(64, 20)
        Me.txtP3LL2.TabIndex = 12
        Me.txtP3LL2.Text = "0"
        '
        'txtP3Ra2
        '
        Me.txtP3Ra2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtP3Ra2.Location = New System.Drawing.Point(120, 72)
        Me.txtP3Ra2.MaxLength = 6
        Me.txtP3Ra2.Name = "txtP3Ra2"
        Me.txtP3Ra2.Size = New System.Drawing.Size(64, 20)
        Me.txtP3Ra2.TabIndex = 11
        Me.txtP3Ra2.Text = "0"
        '
        'Label202
        '
        Me.Label202.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label202.Location = New System.Drawing.Point(264, 24)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(64, 16)
        Me.Label202.TabIndex = 89
        Me.Label202.Text = "S Laser"
        Me.Label202.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label204
        '
        Me.Label204.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label204.Location = New System.Drawing.Point(192, 24)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(64, 16)
        Me.Label204.TabIndex = 88
        Me.Label204.Text = "L Laser"
        Me.Label204.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label206
        '
        Me.Label206.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label206.Location = New System.Drawing.Point(120, 24)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(64, 16)
        Me.Label206.TabIndex = 86
        Me.Label206.Text = "Raketenw"
        Me.Label206.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtP3SL1
        '
        Me.txtP3SL1.Location = New System.Drawing.Point(264, 48)
        Me.txtP3SL1.MaxLength = 6
        Me.txtP3SL1.Name = "txtP3SL1"
        Me.txtP3SL1.Size = New System.Drawing.Size(64, 20)
        Me.txtP3SL1.TabIndex = 3
        Me.txtP3SL1.Text = "0"
        '
        'txtP3LL1
        '
        Me.txtP3LL1.Location = New System.Drawing.Point(192, 48)
        Me.txtP3LL1.MaxLength = 6
        Me.txtP3LL1.Name = "txtP3LL1"
        Me.txtP3LL1.Size = New System.Drawing.Size(64, 20)
        Me.txtP3LL1.TabIndex = 2
        Me.txtP3LL1.Text = "0"
        '
        'txtP3Ra1
        '
        Me.txtP3Ra1.Location = New System.Drawing.Point(120, 48)
        Me.txtP3Ra1.MaxLength = 6
        Me.txtP3Ra1.Name = "txtP3Ra1"
        Me.txtP3Ra1.Size = New System.Drawing.Size(64, 20)
        Me.txtP3Ra1.TabIndex = 1
        Me.txtP3Ra1.Text = "0"
        '
        'lblPlan3P9
        '
        Me.lblPlan3P9.BackColor = System.Drawing.Color.White
        Me.lblPlan3P9.Location = New System.Drawing.Point(8, 242)
        Me.lblPlan3P9.Name = "lblPlan3P9"
        Me.lblPlan3P9.Size = New System.Drawing.Size(104, 16)
        Me.lblPlan3P9.TabIndex = 56
        Me.lblPlan3P9.Text = "0"
        Me.lblPlan3P9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPlan3P8
        '
        Me.lblPlan3P8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblPlan3P8.Location = New System.Drawing.Point(8, 218)
        Me.lblPlan3P8.Name = "lblPlan3P8"
        Me.lblPlan3P8.Size = New System.Drawing.Size(104, 16)
        Me.lblPlan3P8.TabIndex = 55
        Me.lblPlan3P8.Text = "0"
        Me.lblPlan3P8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPlan3P7
        '
        Me.lblPlan3P7.BackColor = System.Drawing.Color.White
        Me.lblPlan3P7.Location = New System.Drawing.Point(8, 194)
        Me.lblPlan3P7.Name = "lblPlan3P7"
        Me.lblPlan3P7.Size = New System.Drawing.Size(104, 16)
        Me.lblPlan3P7.TabIndex = 54
        Me.lblPlan3P7.Text = "0"
        Me.lblPlan3P7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPlan3P6
        '
        Me.lblPlan3P6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblPlan3P6.Location = New System.Drawing.Point(8, 170)
        Me.lblPlan3P6.Name = "lblPlan3P6"
        Me.lblPlan3P6.Size = New System.Drawing.Size(104, 16)
        Me.lblPlan3P6.TabIndex = 53
        Me.lblPlan3P6.Text = "0"
        Me.lblPlan3P6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPlan3P5
        '
        Me.lblPlan3P5.BackColor = System.Drawing.Color.White
        Me.lblPlan3P5.Location = New System.Drawing.Point(8, 146)
        Me.lblPlan3P5.Name = "lblPlan3P5"
        Me.lblPlan3P5.Size = New System.Drawing.Size(104, 16)
        Me.lblPlan3P5.TabIndex = 52
        Me.lblPlan3P5.Text = "0"
        Me.lblPlan3P5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPlan3P4
        '
        Me.lblPlan3P4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblPlan3P4.Location = New System.Drawing.Point(8, 122)
        Me.lblPlan3P4.Name = "lblPlan3P4"
        Me.lblPlan3P4.Size = New System.Drawing.Size(104, 16)
        Me.lblPlan3P4.TabIndex = 51
        Me.lblPlan3P4.Text = "0"
        Me.lblPlan3P4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPlan3P3
        '
        Me.lblPlan3P3.BackColor = System.Drawing.Color.White
        Me.lblPlan3P3.Location = New System.Drawing.Point(8, 98)
        Me.lblPlan3P3.Name = "lblPlan3P3"
        Me.lblPlan3P3.Size = New System.Drawing.Size(104, 16)
        Me.lblPlan3P3.TabIndex = 50
        Me.lblPlan3P3.Text = "0"
        Me.lblPlan3P3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPlan3P2
        '
        Me.lblPlan3P2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblPlan3P2.Location = New System.Drawing.Point(8, 74)
        Me.lblPlan3P2.Name = "lblPlan3P2"
        Me.lblPlan3P2.Size = New System.Drawing.Size(104, 16)
        Me.lblPlan3P2.TabIndex = 49
        Me.lblPlan3P2.Text = "0"
        Me.lblPlan3P2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPlan3P1
        '
        Me.lblPlan3P1.BackColor = System.Drawing.Color.White
        Me.lblPlan3P1.Location = New System.Drawing.Point(8, 50)
        Me.lblPlan3P1.Name = "lblPlan3P1"
        Me.lblPlan3P1.Size = New System.Drawing.Size(104, 16)
        Me.lblPlan3P1.TabIndex = 48
        Me.lblPlan3P1.Text = "0"
        Me.lblPlan3P1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label221
        '
        Me.Label221.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label221.Location = New System.Drawing.Point(8, 24)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(104, 16)
        Me.Label221.TabIndex = 47
        Me.Label221.Text = "Planetenname"
        Me.Label221.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Flotte
        '
        Me.Flotte.Controls.Add(Me.GroupBox53)
        Me.Flotte.Location = New System.Drawing.Point(4, 40)
        Me.Flotte.Name = "Flotte"
        Me.Flotte.Size = New System.Drawing.Size(856, 364)
        Me.Flotte.TabIndex = 21
        Me.Flotte.Text = "Flotte"
        '
        'GroupBox53
        '
        Me.GroupBox53.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox53.Controls.Add(Me.txtFlSpio9)
        Me.GroupBox53.Controls.Add(Me.txtFlRec9)
        Me.GroupBox53.Controls.Add(Me.txtFlKolo9)
        Me.GroupBox53.Controls.Add(Me.txtFlRip9)
        Me.GroupBox53.Controls.Add(Me.txtFlZerst9)
        Me.GroupBox53.Controls.Add(Me.txtFlBomb9)
        Me.GroupBox53.Controls.Add(Me.txtFlSchl9)
        Me.GroupBox53.Controls.Add(Me.txtFlKreu9)
        Me.GroupBox53.Controls.Add(Me.txtFlSJgr9)
        Me.GroupBox53.Controls.Add(Me.txtFlLJgr9)
        Me.GroupBox53.Controls.Add(Me.txtFlGrTrans9)
        Me.GroupBox53.Controls.Add(Me.txtFlKlTrans9)
        Me.GroupBox53.Controls.Add(Me.txtFlSpio8)
        Me.GroupBox53.Controls.Add(Me.txtFlRec8)
        Me.GroupBox53.Controls.Add(Me.txtFlKolo8)
        Me.GroupBox53.Controls.Add(Me.txtFlSpio6)
        Me.GroupBox53.Controls.Add(Me.txtFlSpio7)
        Me.GroupBox53.Controls.Add(Me.txtFlSpio5)
        Me.GroupBox53.Controls.Add(Me.txtFlRec6)
        Me.GroupBox53.Controls.Add(Me.txtFlRec7)
        Me.GroupBox53.Controls.Add(Me.txtFlRec5)
        Me.GroupBox53.Controls.Add(Me.txtFlKolo6)
        Me.GroupBox53.Controls.Add(Me.txtFlKolo7)
        Me.GroupBox53.Controls.Add(Me.txtFlKolo5)
        Me.GroupBox53.Controls.Add(Me.txtFlRip8)
        Me.GroupBox53.Controls.Add(Me.txtFlZerst8)
        Me.GroupBox53.Controls.Add(Me.txtFlBomb8)
        Me.GroupBox53.Controls.Add(Me.txtFlSchl8)
        Me.GroupBox53.Controls.Add(Me.txtFlKreu8)
        Me.GroupBox53.Controls.Add(Me.txtFlSJgr8)
        Me.GroupBox53.Controls.Add(Me.txtFlLJgr8)
        Me.GroupBox53.Controls.Add(Me.txtFlGrTrans8)
        Me.GroupBox53.Controls.Add(Me.txtFlKlTrans8)
        Me.GroupBox53.Controls.Add(Me.txtFlRip6)
        Me.GroupBox53.Controls.Add(Me.txtFlRip7)
        Me.GroupBox53.Controls.Add(Me.txtFlRip5)
        Me.GroupBox53.Controls.Add(Me.txtFlZerst6)
        Me.GroupBox53.Controls.Add(Me.txtFlZerst7)
        Me.GroupBox53.Controls.Add(Me.txtFlZerst5)
        Me.GroupBox53.Controls.Add(Me.txtFlBomb6)
        Me.GroupBox53.Controls.Add(Me.txtFlBomb7)
        Me.GroupBox53.Controls.Add(Me.txtFlBomb5)
        Me.GroupBox53.Controls.Add(Me.txtFlSchl6)
        Me.GroupBox53.Controls.Add(Me.txtFlSchl7)
        Me.GroupBox53.Controls.Add(Me.txtFlSchl5)
        Me.GroupBox53.Controls.Add(Me.txtFlKreu6)
        Me.GroupBox53.Controls.Add(Me.txtFlKreu7)
        Me.GroupBox53.Controls.Add(Me.txtFlKreu5)
        Me.GroupBox53.Controls.Add(Me.txtFlSJgr6)
        Me.GroupBox53.Controls.Add(Me.txtFlSJgr7)
        Me.GroupBox53.Controls.Add(Me.txtFlSJgr5)
        Me.GroupBox53.Controls.Add(Me.txtFlLJgr6)
        Me.GroupBox53.Controls.Add(Me.txtFlLJgr7)
        Me.GroupBox53.Controls.Add(Me.txtFlLJgr5)
        Me.GroupBox53.Controls.Add(Me.txtFlGrTrans6)
        Me.GroupBox53.Controls.Add(Me.txtFlGrTrans7)
        Me.GroupBox53.Controls.Add(Me.txtFlGrTrans5)
        Me.GroupBox53.Controls.Add(Me.txtFlKlTrans6)
        Me.GroupBox53.Controls.Add(Me.txtFlKlTrans7)
        Me.GroupBox53.Controls.Add(Me.txtFlKlTrans5)
        Me.GroupBox53.Controls.Add(Me.txtFlSpio4)
        Me.GroupBox53.Controls.Add(Me.txtFlRec4)
        Me.GroupBox53.Controls.Add(Me.txtFlKolo4)
        Me.GroupBox53.Controls.Add(Me.txtFlSpio2)
        Me.GroupBox53.Controls.Add(Me.txtFlSpio3)
        Me.GroupBox53.Controls.Add(Me.txtFlSpio1)
        Me.GroupBox53.Controls.Add(Me.txtFlRec2)
        Me.GroupBox53.Controls.Add(Me.txtFlRec3)
        Me.GroupBox53.Controls.Add(Me.txtFlRec1)
        Me.GroupBox53.Controls.Add(Me.txtFlKolo2)
        Me.GroupBox53.Controls.Add(Me.txtFlKolo3)
        Me.GroupBox53.Controls.Add(Me.txtFlKolo1)
        Me.GroupBox53.Controls.Add(Me.txtFlRip4)
        Me.GroupBox53.Controls.Add(Me.txtFlZerst4)
        Me.GroupBox53.Controls.Add(Me.txtFlBomb4)
        Me.GroupBox53.Controls.Add(Me.txtFlSchl4)
        Me.GroupBox53.Controls.Add(Me.txtFlKreu4)
        Me.GroupBox53.Controls.Add(Me.txtFlSJgr4)
        Me.GroupBox53.Controls.Add(Me.txtFlLJgr4)
        Me.GroupBox53.Controls.Add(Me.txtFlGrTrans4)
        Me.GroupBox53.Controls.Add(Me.txtFlKlTrans4)
        Me.GroupBox53.Controls.Add(Me.txtFlRip2)
        Me.GroupBox53.Controls.Add(Me.txtFlRip3)
        Me.GroupBox53.Controls.Add(Me.txtFlRip1)
        Me.GroupBox53.Controls.Add(Me.txtFlZerst2)
        Me.GroupBox53.Controls.Add(Me.txtFlZerst3)
        Me.GroupBox53.Controls.Add(Me.txtFlZerst1)
        Me.GroupBox53.Controls.Add(Me.txtFlBomb2)
        Me.GroupBox53.Controls.Add(Me.txtFlBomb3)
        Me.GroupBox53.Controls.Add(Me.txtFlBomb1)
        Me.GroupBox53.Controls.Add(Me.txtFlSchl2)
        Me.GroupBox53.Controls.Add(Me.txtFlSchl3)
        Me.GroupBox53.Controls.Add(Me.txtFlSchl1)
        Me.GroupBox53.Controls.Add(Me.txtFlKreu2)
        Me.GroupBox53.Controls.Add(Me.txtFlKreu3)
        Me.GroupBox53.Controls.Add(Me.txtFlKreu1)
        Me.GroupBox53.Controls.Add(Me.txtFlSJgr2)
        Me.GroupBox53.Controls.Add(Me.txtFlSJgr3)
        Me.GroupBox53.Controls.Add(Me.txtFlSJgr1)
        Me.GroupBox53.Controls.Add(Me.txtFlLJgr2)
        Me.GroupBox53.Controls.Add(Me.txtFlLJgr3)
        Me.GroupBox53.Controls.Add(Me.txtFlLJgr1)
        Me.GroupBox53.Controls.Add(Me.txtFlGrTrans2)
        Me.GroupBox53.Controls.Add(Me.txtFlGrTrans3)
        Me.GroupBox53.Controls.Add(Me.txtFlGrTrans1)
        Me.GroupBox53.Controls.Add(Me.txtFlKlTrans2)
        Me.GroupBox53.Controls.Add(Me.txtFlKlTrans3)
        Me.GroupBox53.Controls.Add(Me.txtFlKlTrans1)
        Me.GroupBox53.Controls.Add(Me.lblFlotteP9)
        Me.GroupBox53.Controls.Add(Me.lblFlotteP8)
        Me.GroupBox53.Controls.Add(Me.lblFlotteP7)
        Me.GroupBox53.Controls.Add(Me.lblFlotteP6)
        Me.GroupBox53.Controls.Add(Me.lblFlotteP5)
        Me.GroupBox53.Controls.Add(Me.lblFlotteP4)
        Me.GroupBox53.Controls.Add(Me.lblFlotteP3)
        Me.GroupBox53.Controls.Add(Me.lblFlotteP2)
        Me.GroupBox53.Controls.Add(Me.lblFlotteP1)
        Me.GroupBox53.Controls.Add(Me.Label208)
        Me.GroupBox53.Controls.Add(Me.Label210)
        Me.GroupBox53.Controls.Add(Me.Label212)
        Me.GroupBox53.Controls.Add(Me.Label213)
    End Sub

End Class
