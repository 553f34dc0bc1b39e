Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        Me.GroupBox23.Controls.Add(Me.txtProdRo5)
        Me.GroupBox23.Controls.Add(Me.txtProdN4)
        Me.GroupBox23.Controls.Add(Me.txtProdRa4)
        Me.GroupBox23.Controls.Add(Me.txtProdRo4)
        Me.GroupBox23.Controls.Add(Me.txtProdN3)
        Me.GroupBox23.Controls.Add(Me.txtProdRa3)
        Me.GroupBox23.Controls.Add(Me.txtProdRo3)
        Me.GroupBox23.Controls.Add(Me.txtProdN2)
        Me.GroupBox23.Controls.Add(Me.txtProdRa2)
        Me.GroupBox23.Controls.Add(Me.txtProdRo2)
        Me.GroupBox23.Controls.Add(Me.Label73)
        Me.GroupBox23.Controls.Add(Me.Label74)
        Me.GroupBox23.Controls.Add(Me.Label75)
        Me.GroupBox23.Controls.Add(Me.txtProdN1)
        Me.GroupBox23.Controls.Add(Me.txtProdRa1)
        Me.GroupBox23.Controls.Add(Me.txtProdRo1)
        Me.GroupBox23.Controls.Add(Me.txtProdT9)
        Me.GroupBox23.Controls.Add(Me.txtProdT8)
        Me.GroupBox23.Controls.Add(Me.txtProdT7)
        Me.GroupBox23.Controls.Add(Me.txtProdT6)
        Me.GroupBox23.Controls.Add(Me.txtProdT5)
        Me.GroupBox23.Controls.Add(Me.txtProdT4)
        Me.GroupBox23.Controls.Add(Me.txtProdT3)
        Me.GroupBox23.Controls.Add(Me.txtProdT2)
        Me.GroupBox23.Controls.Add(Me.Label71)
        Me.GroupBox23.Controls.Add(Me.txtProdT1)
        Me.GroupBox23.Controls.Add(Me.txtProdD9)
        Me.GroupBox23.Controls.Add(Me.txtProdK9)
        Me.GroupBox23.Controls.Add(Me.txtProdM9)
        Me.GroupBox23.Controls.Add(Me.txtProdP9)
        Me.GroupBox23.Controls.Add(Me.txtProdD8)
        Me.GroupBox23.Controls.Add(Me.txtProdK8)
        Me.GroupBox23.Controls.Add(Me.txtProdM8)
        Me.GroupBox23.Controls.Add(Me.txtProdP8)
        Me.GroupBox23.Controls.Add(Me.txtProdD7)
        Me.GroupBox23.Controls.Add(Me.txtProdK7)
        Me.GroupBox23.Controls.Add(Me.txtProdM7)
        Me.GroupBox23.Controls.Add(Me.txtProdP7)
        Me.GroupBox23.Controls.Add(Me.txtProdD6)
        Me.GroupBox23.Controls.Add(Me.txtProdK6)
        Me.GroupBox23.Controls.Add(Me.txtProdM6)
        Me.GroupBox23.Controls.Add(Me.txtProdP6)
        Me.GroupBox23.Controls.Add(Me.txtProdD5)
        Me.GroupBox23.Controls.Add(Me.txtProdK5)
        Me.GroupBox23.Controls.Add(Me.txtProdM5)
        Me.GroupBox23.Controls.Add(Me.txtProdP5)
        Me.GroupBox23.Controls.Add(Me.txtProdD4)
        Me.GroupBox23.Controls.Add(Me.txtProdK4)
        Me.GroupBox23.Controls.Add(Me.txtProdM4)
        Me.GroupBox23.Controls.Add(Me.txtProdP4)
        Me.GroupBox23.Controls.Add(Me.txtProdD3)
        Me.GroupBox23.Controls.Add(Me.txtProdK3)
        Me.GroupBox23.Controls.Add(Me.txtProdM3)
        Me.GroupBox23.Controls.Add(Me.txtProdP3)
        Me.GroupBox23.Controls.Add(Me.txtProdD2)
        Me.GroupBox23.Controls.Add(Me.txtProdK2)
        Me.GroupBox23.Controls.Add(Me.txtProdM2)
        Me.GroupBox23.Controls.Add(Me.txtProdP2)
        Me.GroupBox23.Controls.Add(Me.Label66)
        Me.GroupBox23.Controls.Add(Me.Label65)
        Me.GroupBox23.Controls.Add(Me.Label64)
        Me.GroupBox23.Controls.Add(Me.Label63)
        Me.GroupBox23.Controls.Add(Me.txtProdD1)
        Me.GroupBox23.Controls.Add(Me.txtProdK1)
        Me.GroupBox23.Controls.Add(Me.txtProdM1)
        Me.GroupBox23.Controls.Add(Me.txtProdP1)
        Me.GroupBox23.Controls.Add(Me.TextBox1)
        Me.GroupBox23.Controls.Add(Me.TextBox2)
        Me.GroupBox23.Controls.Add(Me.TextBox3)
        Me.GroupBox23.Controls.Add(Me.TextBox4)
        Me.GroupBox23.Controls.Add(Me.TextBox5)
        Me.GroupBox23.Controls.Add(Me.TextBox6)
        Me.GroupBox23.Controls.Add(Me.TextBox7)
        Me.GroupBox23.Controls.Add(Me.TextBox8)
        Me.GroupBox23.Controls.Add(Me.TextBox9)
        Me.GroupBox23.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(840, 328)
        Me.GroupBox23.TabIndex = 0
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "Planetendaten"
        '
        'Label287
        '
        Me.Label287.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label287.Location = New System.Drawing.Point(8, 280)
        Me.Label287.Name = "Label287"
        Me.Label287.Size = New System.Drawing.Size(120, 16)
        Me.Label287.TabIndex = 139
        Me.Label287.Text = "Durchschnitt:"
        Me.Label287.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPSchnitt8
        '
        Me.lblPSchnitt8.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblPSchnitt8.Location = New System.Drawing.Point(760, 280)
        Me.lblPSchnitt8.Name = "lblPSchnitt8"
        Me.lblPSchnitt8.Size = New System.Drawing.Size(64, 16)
        Me.lblPSchnitt8.TabIndex = 137
        Me.lblPSchnitt8.Text = "0"
        Me.lblPSchnitt8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPSchnitt7
        '
        Me.lblPSchnitt7.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblPSchnitt7.Location = New System.Drawing.Point(688, 280)
        Me.lblPSchnitt7.Name = "lblPSchnitt7"
        Me.lblPSchnitt7.Size = New System.Drawing.Size(64, 16)
        Me.lblPSchnitt7.TabIndex = 136
        Me.lblPSchnitt7.Text = "0"
        Me.lblPSchnitt7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPSchnitt6
        '
        Me.lblPSchnitt6.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblPSchnitt6.Location = New System.Drawing.Point(616, 280)
        Me.lblPSchnitt6.Name = "lblPSchnitt6"
        Me.lblPSchnitt6.Size = New System.Drawing.Size(64, 16)
        Me.lblPSchnitt6.TabIndex = 135
        Me.lblPSchnitt6.Text = "0"
        Me.lblPSchnitt6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPSchnitt5
        '
        Me.lblPSchnitt5.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblPSchnitt5.Location = New System.Drawing.Point(544, 280)
        Me.lblPSchnitt5.Name = "lblPSchnitt5"
        Me.lblPSchnitt5.Size = New System.Drawing.Size(64, 16)
        Me.lblPSchnitt5.TabIndex = 134
        Me.lblPSchnitt5.Text = "0"
        Me.lblPSchnitt5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPSchnitt4
        '
        Me.lblPSchnitt4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblPSchnitt4.Location = New System.Drawing.Point(464, 280)
        Me.lblPSchnitt4.Name = "lblPSchnitt4"
        Me.lblPSchnitt4.Size = New System.Drawing.Size(64, 16)
        Me.lblPSchnitt4.TabIndex = 133
        Me.lblPSchnitt4.Text = "0"
        Me.lblPSchnitt4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPSchnitt3
        '
        Me.lblPSchnitt3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblPSchnitt3.Location = New System.Drawing.Point(392, 280)
        Me.lblPSchnitt3.Name = "lblPSchnitt3"
        Me.lblPSchnitt3.Size = New System.Drawing.Size(64, 16)
        Me.lblPSchnitt3.TabIndex = 132
        Me.lblPSchnitt3.Text = "0"
        Me.lblPSchnitt3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPSchnitt2
        '
        Me.lblPSchnitt2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblPSchnitt2.Location = New System.Drawing.Point(320, 280)
        Me.lblPSchnitt2.Name = "lblPSchnitt2"
        Me.lblPSchnitt2.Size = New System.Drawing.Size(64, 16)
        Me.lblPSchnitt2.TabIndex = 131
        Me.lblPSchnitt2.Text = "0"
        Me.lblPSchnitt2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label124
        '
        Me.Label124.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.Location = New System.Drawing.Point(200, 240)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(8, 16)
        Me.Label124.TabIndex = 130
        Me.Label124.Text = ":"
        '
        'Label123
        '
        Me.Label123.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.Location = New System.Drawing.Point(160, 240)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(8, 16)
        Me.Label123.TabIndex = 129
        Me.Label123.Text = ":"
        '
        'Label122
        '
        Me.Label122.BackColor = System.Drawing.SystemColors.Control
        Me.Label122.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.Location = New System.Drawing.Point(200, 216)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(8, 16)
        Me.Label122.TabIndex = 128
        Me.Label122.Text = ":"
        '
        'Label121
        '
        Me.Label121.BackColor = System.Drawing.SystemColors.Control
        Me.Label121.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.Location = New System.Drawing.Point(160, 216)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(8, 16)
        Me.Label121.TabIndex = 127
        Me.Label121.Text = ":"
        '
        'Label120
        '
        Me.Label120.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.Location = New System.Drawing.Point(200, 192)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(8, 16)
        Me.Label120.TabIndex = 126
        Me.Label120.Text = ":"
        '
        'Label119
        '
        Me.Label119.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.Location = New System.Drawing.Point(160, 192)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(8, 16)
        Me.Label119.TabIndex = 125
        Me.Label119.Text = ":"
        '
        'Label117
        '
        Me.Label117.BackColor = System.Drawing.SystemColors.Control
        Me.Label117.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.Location = New System.Drawing.Point(200, 168)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(8, 16)
        Me.Label117.TabIndex = 124
        Me.Label117.Text = ":"
        '
        'Label116
        '
        Me.Label116.BackColor = System.Drawing.SystemColors.Control
        Me.Label116.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.Location = New System.Drawing.Point(160, 168)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(8, 16)
        Me.Label116.TabIndex = 123
        Me.Label116.Text = ":"
        '
        'Label115
        '
        Me.Label115.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.Location = New System.Drawing.Point(200, 144)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(8, 16)
        Me.Label115.TabIndex = 122
        Me.Label115.Text = ":"
        '
        'Label114
        '
        Me.Label114.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.Location = New System.Drawing.Point(160, 144)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(8, 16)
        Me.Label114.TabIndex = 121
        Me.Label114.Text = ":"
        '
        'Label110
        '
        Me.Label110.BackColor = System.Drawing.SystemColors.Control
        Me.Label110.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.Location = New System.Drawing.Point(200, 120)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(8, 16)
        Me.Label110.TabIndex = 120
        Me.Label110.Text = ":"
        '
        'Label103
        '
        Me.Label103.BackColor = System.Drawing.SystemColors.Control
        Me.Label103.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.Location = New System.Drawing.Point(160, 120)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(8, 16)
        Me.Label103.TabIndex = 119
        Me.Label103.Text = ":"
        '
        'Label102
        '
        Me.Label102.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.Location = New System.Drawing.Point(200, 96)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(8, 16)
        Me.Label102.TabIndex = 118
        Me.Label102.Text = ":"
        '
        'Label101
        '
        Me.Label101.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.Location = New System.Drawing.Point(160, 96)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(8, 16)
        Me.Label101.TabIndex = 117
        Me.Label101.Text = ":"
        '
        'Label99
        '
        Me.Label99.BackColor = System.Drawing.SystemColors.Control
        Me.Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.Location = New System.Drawing.Point(200, 72)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(8, 16)
        Me.Label99.TabIndex = 116
        Me.Label99.Text = ":"
        '
        'Label98
        '
        Me.Label98.BackColor = System.Drawing.SystemColors.Control
        Me.Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.Location = New System.Drawing.Point(160, 72)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(8, 16)
        Me.Label98.TabIndex = 115
        Me.Label98.Text = ":"
        '
        'Label97
        '
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.Location = New System.Drawing.Point(200, 48)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(8, 16)
        Me.Label97.TabIndex = 114
        Me.Label97.Text = ":"
        '
        'Label96
        '
        Me.Label96.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.Location = New System.Drawing.Point(160, 48)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(8, 16)
        Me.Label96.TabIndex = 113
        Me.Label96.Text = ":"
        '
        'txtPlan9
        '
        Me.txtPlan9.Location = New System.Drawing.Point(208, 240)
        Me.txtPlan9.MaxLength = 2
        Me.txtPlan9.Name = "txtPlan9"
        Me.txtPlan9.Size = New System.Drawing.Size(24, 20)
        Me.txtPlan9.TabIndex = 99
        Me.txtPlan9.Text = "0"
        '
        'txtSys9
        '
        Me.txtSys9.Location = New System.Drawing.Point(168, 240)
        Me.txtSys9.MaxLength = 3
        Me.txtSys9.Name = "txtSys9"
        Me.txtSys9.Size = New System.Drawing.Size(32, 20)
        Me.txtSys9.TabIndex = 98
        Me.txtSys9.Text = "000"
        '
        'txtGala9
        '
        Me.txtGala9.Location = New System.Drawing.Point(136, 240)
        Me.txtGala9.MaxLength = 2
        Me.txtGala9.Name = "txtGala9"
        Me.txtGala9.Size = New System.Drawing.Size(24, 20)
        Me.txtGala9.TabIndex = 97
        Me.txtGala9.Text = "0"
        '
        'txtPlan8
        '
        Me.txtPlan8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtPlan8.Location = New System.Drawing.Point(208, 216)
        Me.txtPlan8.MaxLength = 2
        Me.txtPlan8.Name = "txtPlan8"
        Me.txtPlan8.Size = New System.Drawing.Size(24, 20)
        Me.txtPlan8.TabIndex = 87
        Me.txtPlan8.Text = "0"
        '
        'txtSys8
        '
        Me.txtSys8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSys8.Location = New System.Drawing.Point(168, 216)
        Me.txtSys8.MaxLength = 3
        Me.txtSys8.Name = "txtSys8"
        Me.txtSys8.Size = New System.Drawing.Size(32, 20)
        Me.txtSys8.TabIndex = 86
        Me.txtSys8.Text = "000"
        '
        'txtGala8
        '
        Me.txtGala8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGala8.Location = New System.Drawing.Point(136, 216)
        Me.txtGala8.MaxLength = 2
        Me.txtGala8.Name = "txtGala8"
        Me.txtGala8.Size = New System.Drawing.Size(24, 20)
        Me.txtGala8.TabIndex = 85
        Me.txtGala8.Text = "0"
        '
        'txtPlan7
        '
        Me.txtPlan7.Location = New System.Drawing.Point(208, 192)
        Me.txtPlan7.MaxLength = 2
        Me.txtPlan7.Name = "txtPlan7"
        Me.txtPlan7.Size = New System.Drawing.Size(24, 20)
        Me.txtPlan7.TabIndex = 75
        Me.txtPlan7.Text = "0"
        '
        'txtSys7
        '
        Me.txtSys7.Location = New System.Drawing.Point(168, 192)
        Me.txtSys7.MaxLength = 3
        Me.txtSys7.Name = "txtSys7"
        Me.txtSys7.Size = New System.Drawing.Size(32, 20)
        Me.txtSys7.TabIndex = 74
        Me.txtSys7.Text = "000"
        '
        'txtGala7
        '
        Me.txtGala7.Location = New System.Drawing.Point(136, 192)
        Me.txtGala7.MaxLength = 2
        Me.txtGala7.Name = "txtGala7"
        Me.txtGala7.Size = New System.Drawing.Size(24, 20)
        Me.txtGala7.TabIndex = 73
        Me.txtGala7.Text = "0"
        '
        'txtPlan6
        '
        Me.txtPlan6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtPlan6.Location = New System.Drawing.Point(208, 168)
        Me.txtPlan6.MaxLength = 2
        Me.txtPlan6.Name = "txtPlan6"
        Me.txtPlan6.Size = New System.Drawing.Size(24, 20)
        Me.txtPlan6.TabIndex = 63
        Me.txtPlan6.Text = "0"
        '
        'txtSys6
        '
        Me.txtSys6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSys6.Location = New System.Drawing.Point(168, 168)
        Me.txtSys6.MaxLength = 3
        Me.txtSys6.Name = "txtSys6"
        Me.txtSys6.Size = New System.Drawing.Size(32, 20)
        Me.txtSys6.TabIndex = 62
        Me.txtSys6.Text = "000"
        '
        'txtGala6
        '
        Me.txtGala6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGala6.Location = New System.Drawing.Point(136, 168)
        Me.txtGala6.MaxLength = 2
        Me.txtGala6.Name = "txtGala6"
        Me.txtGala6.Size = New System.Drawing.Size(24, 20)
        Me.txtGala6.TabIndex = 61
        Me.txtGala6.Text = "0"
        '
        'txtPlan5
        '
        Me.txtPlan5.Location = New System.Drawing.Point(208, 144)
        Me.txtPlan5.MaxLength = 2
        Me.txtPlan5.Name = "txtPlan5"
        Me.txtPlan5.Size = New System.Drawing.Size(24, 20)
        Me.txtPlan5.TabIndex = 51
        Me.txtPlan5.Text = "0"
        '
        'txtSys5
        '
        Me.txtSys5.Location = New System.Drawing.Point(168, 144)
        Me.txtSys5.MaxLength = 3
        Me.txtSys5.Name = "txtSys5"
        Me.txtSys5.Size = New System.Drawing.Size(32, 20)
        Me.txtSys5.TabIndex = 50
        Me.txtSys5.Text = "000"
        '
        'txtGala5
        '
        Me.txtGala5.Location = New System.Drawing.Point(136, 144)
        Me.txtGala5.MaxLength = 2
        Me.txtGala5.Name = "txtGala5"
        Me.txtGala5.Size = New System.Drawing.Size(24, 20)
        Me.txtGala5.TabIndex = 49
        Me.txtGala5.Text = "0"
        '
        'txtPlan4
        '
        Me.txtPlan4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtPlan4.Location = New System.Drawing.Point(208, 120)
        Me.txtPlan4.MaxLength = 2
        Me.txtPlan4.Name = "txtPlan4"
        Me.txtPlan4.Size = New System.Drawing.Size(24, 20)
        Me.txtPlan4.TabIndex = 39
        Me.txtPlan4.Text = "0"
        '
        'txtSys4
        '
        Me.txtSys4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSys4.Location = New System.Drawing.Point(168, 120)
        Me.txtSys4.MaxLength = 3
        Me.txtSys4.Name = "txtSys4"
        Me.txtSys4.Size = New System.Drawing.Size(32, 20)
        Me.txtSys4.TabIndex = 38
        Me.txtSys4.Text = "000"
        '
        'txtGala4
        '
        Me.txtGala4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGala4.Location = New System.Drawing.Point(136, 120)
        Me.txtGala4.MaxLength = 2
        Me.txtGala4.Name = "txtGala4"
        Me.txtGala4.Size = New System.Drawing.Size(24, 20)
        Me.txtGala4.TabIndex = 37
        Me.txtGala4.Text = "0"
        '
        'txtPlan3
        '
        Me.txtPlan3.Location = New System.Drawing.Point(208, 96)
        Me.txtPlan3.MaxLength = 2
        Me.txtPlan3.Name = "txtPlan3"
        Me.txtPlan3.Size = New System.Drawing.Size(24, 20)
        Me.txtPlan3.TabIndex = 27
        Me.txtPlan3.Text = "0"
        '
        'txtSys3
        '
        Me.txtSys3.Location = New System.Drawing.Point(168, 96)
        Me.txtSys3.MaxLength = 3
        Me.txtSys3.Name = "txtSys3"
        Me.txtSys3.Size = New System.Drawing.Size(32, 20)
        Me.txtSys3.TabIndex = 26
        Me.txtSys3.Text = "000"
        '
        'txtGala3
        '
        Me.txtGala3.Location = New System.Drawing.Point(136, 96)
        Me.txtGala3.MaxLength = 2
        Me.txtGala3.Name = "txtGala3"
        Me.txtGala3.Size = New System.Drawing.Size(24, 20)
        Me.txtGala3.TabIndex = 25
        Me.txtGala3.Text = "0"
        '
        'txtPlan2
        '
        Me.txtPlan2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtPlan2.Location = New System.Drawing.Point(208, 72)
        Me.txtPlan2.MaxLength = 2
        Me.txtPlan2.Name = "txtPlan2"
        Me.txtPlan2.Size = New System.Drawing.Size(24, 20)
        Me.txtPlan2.TabIndex = 15
        Me.txtPlan2.Text = "0"
        '
        'txtSys2
        '
        Me.txtSys2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSys2.Location = New System.Drawing.Point(168, 72)
        Me.txtSys2.MaxLength = 3
        Me.txtSys2.Name = "txtSys2"
        Me.txtSys2.Size = New System.Drawing.Size(32, 20)
        Me.txtSys2.TabIndex = 14
        Me.txtSys2.Text = "000"
        '
        'txtGala2
        '
        Me.txtGala2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGala2.Location = New System.Drawing.Point(136, 72)
        Me.txtGala2.MaxLength = 2
        Me.txtGala2.Name = "txtGala2"
        Me.txtGala2.Size = New System.Drawing.Size(24, 20)
        Me.txtGala2.TabIndex = 13
        Me.txtGala2.Text = "0"
        '
        'Label77
        '
        Me.Label77.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label77.Location = New System.Drawing.Point(136, 24)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(96, 16)
        Me.Label77.TabIndex = 88
        Me.Label77.Text = "Koordinaten"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPlan1
        '
        Me.txtPlan1.Location = New System.Drawing.Point(208, 48)
        Me.txtPlan1.MaxLength = 2
        Me.txtPlan1.Name = "txtPlan1"
        Me.txtPlan1.Size = New System.Drawing.Size(24, 20)
        Me.txtPlan1.TabIndex = 3
        Me.txtPlan1.Text = "0"
        '
        'txtSys1
        '
        Me.txtSys1.Location = New System.Drawing.Point(168, 48)
        Me.txtSys1.MaxLength = 3
        Me.txtSys1.Name = "txtSys1"
        Me.txtSys1.Size = New System.Drawing.Size(32, 20)
        Me.txtSys1.TabIndex = 2
        Me.txtSys1.Text = "000"
        '
        'txtGala1
        '
        Me.txtGala1.Location = New System.Drawing.Point(136, 48)
        Me.txtGala1.MaxLength = 2
        Me.txtGala1.Name = "txtGala1"
        Me.txtGala1.Size = New System.Drawing.Size(24, 20)
        Me.txtGala1.TabIndex = 1
        Me.txtGala1.Text = "0"
        '
        'txtProdF9
        '
        Me.txtProdF9.Location = New System.Drawing.Point(760, 240)
        Me.txtProdF9.MaxLength = 2
        Me.txtProdF9.Name = "txtProdF9"
        Me.txtProdF9.Size = New System.Drawing.Size(64, 20)
        Me.txtProdF9.TabIndex = 107
        Me.txtProdF9.Text = "0"
        '
        'txtProdF8
        '
        Me.txtProdF8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtProdF8.Location = New System.Drawing.Point(760, 216)
        Me.txtProdF8.MaxLength = 2
        Me.txtProdF8.Name = "txtProdF8"
        Me.txtProdF8.Size = New System.Drawing.Size(64, 20)
        Me.txtProdF8.TabIndex = 95
        Me.txtProdF8.Text = "0"
        '
        'txtProdF7
        '
        Me.txtProdF7.Location = New System.Drawing.Point(760, 192)
        Me.txtProdF7.MaxLength = 2
        Me.txtProdF7.Name = "txtProdF7"
        Me.txtProdF7.Size = New System.Drawing.Size(64, 20)
        Me.txtProdF7.TabIndex = 83
        Me.txtProdF7.Text = "0"
        '
        'txtProdF6
        '
        Me.txtProdF6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtProdF6.Location = New System.Drawing.Point(760, 168)
        Me.txtProdF6.MaxLength = 2
        Me.txtProdF6.Name = "txtProdF6"
        Me.txtProdF6.Size = New System.Drawing.Size(64, 20)
        Me.txtProdF6.TabIndex = 71
        Me.txtProdF6.Text = "0"
        '
        'txtProdF5
        '
        Me.txtProdF5.Location = New System.Drawing.Point(760, 144)
        Me.txtProdF5.MaxLength = 2
        Me.txtProdF5.Name = "txtProdF5"
        Me.txtProdF5.Size = New System.Drawing.Size(64, 20)
        Me.txtProdF5.TabIndex = 59
        Me.txtProdF5.Text = "0"
        '
        'txtProdF4
        '
        Me.txtProdF4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtProdF4.Location = New System.Drawing.Point(760, 120)
        Me.txtProdF4.MaxLength = 2
        Me.txtProdF4.Name = "txtProdF4"
        Me.txtProdF4.Size = New System.Drawing.Size(64, 20)
        Me.txtProdF4.TabIndex = 47
        Me.txtProdF4.Text = "0"
        '
        'txtProdF3
        '
        Me.txtProdF3.Location = New System.Drawing.Point(760, 96)
        Me.txtProdF3.MaxLength = 2
        Me.txtProdF3.Name = "txtProdF3"
        Me.txtProdF3.Size = New System.Drawing.Size(64, 20)
        Me.txtProdF3.TabIndex = 35
        Me.txtProdF3.Text = "0"
        '
        'txtProdF2
        '
        Me.txtProdF2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtProdF2.Location = New System.Drawing.Point(760, 72)
        Me.txtProdF2.MaxLength = 2
        Me.txtProdF2.Name = "txtProdF2"
        Me.txtProdF2.Size = New System.Drawing.Size(64, 20)
        Me.txtProdF2.TabIndex = 23
        Me.txtProdF2.Text = "0"
        '
        'Label72
        '
        Me.Label72.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label72.Location = New System.Drawing.Point(760, 24)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(64, 16)
        Me.Label72.TabIndex = 84
        Me.Label72.Text = "Forschung"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtProdF1
        '
        Me.txtProdF1.Location = New System.Drawing.Point(760, 48)
        Me.txtProdF1.MaxLength = 2
        Me.txtProdF1.Name = "txtProdF1"
        Me.txtProdF1.Size = New System.Drawing.Size(64, 20)
        Me.txtProdF1.TabIndex = 11
        Me.txtProdF1.Text = "0"
        '
        'txtProdN9
        '
        Me.txtProdN9.Location = New System.Drawing.Point(616, 240)
        Me.txtProdN9.MaxLength = 2
        Me.txtProdN9.Name = "txtProdN9"
        Me.txtProdN9.Size = New System.Drawing.Size(64, 20)
        Me.txtProdN9.TabIndex = 105
        Me.txtProdN9.Text = "0"
        '
        'txtProdRa9
        '
        Me.txtProdRa9.Location = New System.Drawing.Point(688, 240)
        Me.txtProdRa9.MaxLength = 2
        Me.txtProdRa9.Name = "txtProdRa9"
        Me.txtProdRa9.Size = New System.Drawing.Size(64, 20)
        Me.txtProdRa9.TabIndex = 106
        Me.txtProdRa9.Text = "0"
        '
        'txtProdRo9
        '
        Me.txtProdRo9.Location = New System.Drawing.Point(544, 240)
        Me.txtProdRo9.MaxLength = 2
        Me.txtProdRo9.Name = "txtProdRo9"
        Me.txtProdRo9.Size = New System.Drawing.Size(64, 20)
        Me.txtProdRo9.TabIndex = 104
        Me.txtProdRo9.Text = "0"
        '
        'txtProdN8
        '
        Me.txtProdN8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtProdN8.Location = New System.Drawing.Point(616, 216)
        Me.txtProdN8.MaxLength = 2
        Me.txtProdN8.Name = "txtProdN8"
        Me.txtProdN8.Size = New System.Drawing.Size(64, 20)
        Me.txtProdN8.TabIndex = 93
        Me.txtProdN8.Text = "0"
        '
        'txtProdRa8
        '
        Me.txtProdRa8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtProdRa8.Location = New System.Drawing.Point(688, 216)
        Me.txtProdRa8.MaxLength = 2
        Me.txtProdRa8.Name = "txtProdRa8"
        Me.txtProdRa8.Size = New System.Drawing.Size(64, 20)
        Me.txtProdRa8.TabIndex = 94
        Me.txtProdRa8.Text = "0"
        '
        'txtProdRo8
        '
        Me.txtProdRo8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtProdRo8.Location = New System.Drawing.Point(544, 216)
        Me.txtProdRo8.MaxLength = 2
        Me.txtProdRo8.Name = "txtProdRo8"
        Me.txtProdRo8.Size = New System.Drawing.Size(64, 20)
        Me.txtProdRo8.TabIndex = 92
        Me.txtProdRo8.Text = "0"
        '
        'txtProdN7
        '
        Me.txtProdN7.Location = New System.Drawing.Point(616, 192)
        Me.txtProdN7.MaxLength = 2
        Me.txtProdN7.Name = "txtProdN7"
        Me.txtProdN7.Size = New System.Drawing.Size(64, 20)
        Me.txtProdN7.TabIndex = 81
        Me.txtProdN7.Text = "0"
        '
        'txtProdRa7
        '
        Me.txtProdRa7.Location = New System.Drawing.Point(688, 192)
        Me.txtProdRa7.MaxLength = 2
        Me.txtProdRa7.Name = "txtProdRa7"
        Me.txtProdRa7.Size = New System.Drawing.Size(64, 20)
        Me.txtProdRa7.TabIndex = 82
        Me.txtProdRa7.Text = "0"
        '
        'txtProdRo7
        '
        Me.txtProdRo7.Location = New System.Drawing.Point(544, 192)
        Me.txtProdRo7.MaxLength = 2
        Me.txtProdRo7.Name = "txtProdRo7"
        Me.txtProdRo7.Size = New System.Drawing.Size(64, 20)
        Me.txtProdRo7.TabIndex = 80
        Me.txtProdRo7.Text = "0"
        '
        'txtProdN6
        '
        Me.txtProdN6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtProdN6.Location = New System.Drawing.Point(616, 168)
        Me.txtProdN6.MaxLength = 2
        Me.txtProdN6.Name = "txtProdN6"
        Me.txtProdN6.Size = New System.Drawing.Size(64, 20)
        Me.txtProdN6.TabIndex = 69
        Me.txtProdN6.Text = "0"
        '
        'txtProdRa6
        '
        Me.txtProdRa6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtProdRa6.Location = New System.Drawing.Point(688, 168)
        Me.txtProdRa6.MaxLength = 2
        Me.txtProdRa6.Name = "txtProdRa6"
        Me.txtProdRa6.Size = New System.Drawing.Size(64, 20)
        Me.txtProdRa6.TabIndex = 70
        Me.txtProdRa6.Text = "0"
        '
        'txtProdRo6
        '
        Me.txtProdRo6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtProdRo6.Location = New System.Drawing.Point(544, 168)
        Me.txtProdRo6.MaxLength = 2
        Me.txtProdRo6.Name = "txtProdRo6"
        Me.txtProdRo6.Size = New System.Drawing.Size(64, 20)
        Me.txtProdRo6.TabIndex = 68
        Me.txtProdRo6.Text = "0"
        '
        'txtProdN5
        '
        Me.txtProdN5.Location = New System.Drawing.Point(616, 144)
        Me.txtProdN5.MaxLength = 2
        Me.txtProdN5.Name = "txtProdN5"
        Me.txtProdN5.Size = New System.Drawing.Size(64, 20)
        Me.txtProdN5.TabIndex = 57
        Me.txtProdN5.Text = "0"
        '
        'txtProdRa5
        '
        Me.txtProdRa5.Location = New System.Drawing.Point(688, 144)
        Me.txtProdRa5.MaxLength = 2
        Me.txtProdRa5.Name = "txtProdRa5"
        Me.txtProdRa5.Size = New System.Drawing.Size(64, 20)
        Me.txtProdRa5.TabIndex = 58
        Me.txtProdRa5.Text = "0"
        '
        'txtProdRo5
        '
        Me.txtProdRo5.Location = New System.Drawing.Point(544, 144)
        Me.txtProdRo5.MaxLength = 2
        Me.txtProdRo5.Name = "txtProdRo5"
        Me.txtProdRo5.Size = New System.Drawing.Size(64, 20)
        Me.txtProdRo5.TabIndex = 56
        Me.txtProdRo5.Text = "0"
        '
        'txtProdN4
        '
        Me.txtProdN4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
    End Sub

#End Region

End Class
