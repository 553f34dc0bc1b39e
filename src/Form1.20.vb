Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Vom Windows Form Designer generierter Code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        Me.txtProdN4.Location = New Point(616, 120)
        Me.txtProdN4.MaxLength = 2
        Me.txtProdN4.Name = "txtProdN4"
        Me.txtProdN4.Size = New Size(64, 20)
        Me.txtProdN4.TabIndex = 45
        Me.txtProdN4.Text = "0"
        Me.txtProdRa4.BackColor = System.Drawing.Color.FromArgb(CType(192, Int32), CType(192, Int32), CType(255, Int32))
        Me.txtProdRa4.Location = New Point(688, 120)
        Me.txtProdRa4.MaxLength = 2
        Me.txtProdRa4.Name = "txtProdRa4"
        Me.txtProdRa4.Size = New Size(64, 20)
        Me.txtProdRa4.TabIndex = 46
        Me.txtProdRa4.Text = "0"
        Me.txtProdRo4.BackColor = System.Drawing.Color.FromArgb(CType(192, Int32), CType(192, Int32), CType(255, Int32))
        Me.txtProdRo4.Location = New Point(544, 120)
        Me.txtProdRo4.MaxLength = 2
        Me.txtProdRo4.Name = "txtProdRo4"
        Me.txtProdRo4.Size = New Size(64, 20)
        Me.txtProdRo4.TabIndex = 44
        Me.txtProdRo4.Text = "0"
        Me.txtProdN3.Location = New Point(616, 96)
        Me.txtProdN3.MaxLength = 2
        Me.txtProdN3.Name = "txtProdN3"
        Me.txtProdN3.Size = New Size(64, 20)
        Me.txtProdN3.TabIndex = 33
        Me.txtProdN3.Text = "0"
        Me.txtProdRa3.Location = New Point(688, 96)
        Me.txtProdRa3.MaxLength = 2
        Me.txtProdRa3.Name = "txtProdRa3"
        Me.txtProdRa3.Size = New Size(64, 20)
        Me.txtProdRa3.TabIndex = 34
        Me.txtProdRa3.Text = "0"
        Me.txtProdRo3.Location = New Point(544, 96)
        Me.txtProdRo3.MaxLength = 2
        Me.txtProdRo3.Name = "txtProdRo3"
        Me.txtProdRo3.Size = New Size(64, 20)
        Me.txtProdRo3.TabIndex = 32
        Me.txtProdRo3.Text = "0"
        Me.txtProdN2.BackColor = System.Drawing.Color.FromArgb(CType(192, Int32), CType(192, Int32), CType(255, Int32))
        Me.txtProdN2.Location = New Point(616, 72)
        Me.txtProdN2.MaxLength = 2
        Me.txtProdN2.Name = "txtProdN2"
        Me.txtProdN2.Size = New Size(64, 20)
        Me.txtProdN2.TabIndex = 21
        Me.txtProdN2.Text = "0"
        Me.txtProdRa2.BackColor = System.Drawing.Color.FromArgb(CType(192, Int32), CType(192, Int32), CType(255, Int32))
        Me.txtProdRa2.Location = New Point(688, 72)
        Me.txtProdRa2.MaxLength = 2
        Me.txtProdRa2.Name = "txtProdRa2"
        Me.txtProdRa2.Size = New Size(64, 20)
        Me.txtProdRa2.TabIndex = 22
        Me.txtProdRa2.Text = "0"
        Me.txtProdRo2.BackColor = System.Drawing.Color.FromArgb(CType(192, Int32), CType(192, Int32), CType(255, Int32))
        Me.txtProdRo2.Location = New Point(544, 72)
        Me.txtProdRo2.MaxLength = 2
        Me.txtProdRo2.Name = "txtProdRo2"
        Me.txtProdRo2.Size = New Size(64, 20)
        Me.txtProdRo2.TabIndex = 20
        Me.txtProdRo2.Text = "0"
        Me.Label73.BackColor = System.Drawing.Color.FromArgb(CType(128, Int32), CType(128, Int32), CType(255, Int32))
        Me.Label73.Location = New Point(688, 24)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New Size(64, 16)
        Me.Label73.TabIndex = 62
        Me.Label73.Text = "Raumschiff"
        Me.Label73.TextAlign = ContentAlignment.MiddleLeft
        Me.Label74.BackColor = System.Drawing.Color.FromArgb(CType(128, Int32), CType(128, Int32), CType(255, Int32))
        Me.Label74.Location = New Point(616, 24)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New Size(64, 16)
        Me.Label74.TabIndex = 60
        Me.Label74.Text = "Naniten"
        Me.Label74.TextAlign = ContentAlignment.MiddleLeft
        Me.Label75.BackColor = System.Drawing.Color.FromArgb(CType(128, Int32), CType(128, Int32), CType(255, Int32))
        Me.Label75.Location = New Point(544, 24)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New Size(64, 16)
        Me.Label75.TabIndex = 58
        Me.Label75.Text = "Roboter"
        Me.Label75.TextAlign = ContentAlignment.MiddleLeft
        Me.txtProdN1.Location = New Point(616, 48)
        Me.txtProdN1.MaxLength = 2
        Me.txtProdN1.Name = "txtProdN1"
        Me.txtProdN1.Size = New Size(64, 20)
        Me.txtProdN1.TabIndex = 9
        Me.txtProdN1.Text = "0"
        Me.txtProdRa1.Location = New Point(688, 48)
        Me.txtProdRa1.MaxLength = 2
        Me.txtProdRa1.Name = "txtProdRa1"
        Me.txtProdRa1.Size = New Size(64, 20)
        Me.txtProdRa1.TabIndex = 10
        Me.txtProdRa1.Text = "0"
        Me.txtProdRo1.Location = New Point(544, 48)
        Me.txtProdRo1.MaxLength = 2
        Me.txtProdRo1.Name = "txtProdRo1"
        Me.txtProdRo1.Size = New Size(64, 20)
        Me.txtProdRo1.TabIndex = 8
        Me.txtProdRo1.Text = "0"
        Me.txtProdT9.Location = New Point(240, 240)
        Me.txtProdT9.MaxLength = 4
        Me.txtProdT9.Name = "txtProdT9"
        Me.txtProdT9.Size = New Size(64, 20)
        Me.txtProdT9.TabIndex = 100
        Me.txtProdT9.Text = "0"
        Me.txtProdT8.BackColor = System.Drawing.Color.FromArgb(CType(192, Int32), CType(192, Int32), CType(255, Int32))
        Me.txtProdT8.Location = New Point(240, 216)
        Me.txtProdT8.MaxLength = 4
        Me.txtProdT8.Name = "txtProdT8"
        Me.txtProdT8.Size = New Size(64, 20)
        Me.txtProdT8.TabIndex = 88
        Me.txtProdT8.Text = "0"
        Me.txtProdT7.Location = New Point(240, 192)
        Me.txtProdT7.MaxLength = 4
        Me.txtProdT7.Name = "txtProdT7"
        Me.txtProdT7.Size = New Size(64, 20)
        Me.txtProdT7.TabIndex = 76
        Me.txtProdT7.Text = "0"
        Me.txtProdT6.BackColor = System.Drawing.Color.FromArgb(CType(192, Int32), CType(192, Int32), CType(255, Int32))
        Me.txtProdT6.Location = New Point(240, 168)
        Me.txtProdT6.MaxLength = 4
        Me.txtProdT6.Name = "txtProdT6"
        Me.txtProdT6.Size = New Size(64, 20)
        Me.txtProdT6.TabIndex = 64
        Me.txtProdT6.Text = "0"
        Me.txtProdT5.Location = New Point(240, 144)
        Me.txtProdT5.MaxLength = 4
        Me.txtProdT5.Name = "txtProdT5"
        Me.txtProdT5.Size = New Size(64, 20)
        Me.txtProdT5.TabIndex = 52
        Me.txtProdT5.Text = "0"
        Me.txtProdT4.BackColor = System.Drawing.Color.FromArgb(CType(192, Int32), CType(192, Int32), CType(255, Int32))
        Me.txtProdT4.Location = New Point(240, 120)
        Me.txtProdT4.MaxLength = 4
        Me.txtProdT4.Name = "txtProdT4"
        Me.txtProdT4.Size = New Size(64, 20)
        Me.txtProdT4.TabIndex = 40
        Me.txtProdT4.Text = "0"
        Me.txtProdT3.Location = New Point(240, 96)
        Me.txtProdT3.MaxLength = 4
        Me.txtProdT3.Name = "txtProdT3"
        Me.txtProdT3.Size = New Size(64, 20)
        Me.txtProdT3.TabIndex = 28
        Me.txtProdT3.Text = "0"
        Me.txtProdT2.BackColor = System.Drawing.Color.FromArgb(CType(192, Int32), CType(192, Int32), CType(255, Int32))
        Me.txtProdT2.Location = New Point(240, 72)
        Me.txtProdT2.MaxLength = 4
        Me.txtProdT2.Name = "txtProdT2"
        Me.txtProdT2.Size = New Size(64, 20)
        Me.txtProdT2.TabIndex = 16
        Me.txtProdT2.Text = "0"
        Me.Label71.BackColor = System.Drawing.Color.FromArgb(CType(128, Int32), CType(128, Int32), CType(255, Int32))
        Me.Label71.Location = New Point(240, 24)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New Size(64, 16)
        Me.Label71.TabIndex = 43
        Me.Label71.Text = "Max. Temp"
        Me.Label71.TextAlign = ContentAlignment.MiddleLeft
        Me.txtProdT1.Location = New Point(240, 48)
        Me.txtProdT1.MaxLength = 4
        Me.txtProdT1.Name = "txtProdT1"
        Me.txtProdT1.Size = New Size(64, 20)
        Me.txtProdT1.TabIndex = 4
        Me.txtProdT1.Text = "0"
        Me.txtProdD9.Location = New Point(464, 240)
        Me.txtProdD9.MaxLength = 2
        Me.txtProdD9.Name = "txtProdD9"
        Me.txtProdD9.Size = New Size(64, 20)
        Me.txtProdD9.TabIndex = 103
        Me.txtProdD9.Text = "0"
        Me.txtProdK9.Location = New Point(392, 240)
        Me.txtProdK9.MaxLength = 2
        Me.txtProdK9.Name = "txtProdK9"
        Me.txtProdK9.Size = New Size(64, 20)
        Me.txtProdK9.TabIndex = 102
        Me.txtProdK9.Text = "0"
        Me.txtProdM9.Location = New Point(320, 240)
        Me.txtProdM9.MaxLength = 2
        Me.txtProdM9.Name = "txtProdM9"
        Me.txtProdM9.Size = New Size(64, 20)
        Me.txtProdM9.TabIndex = 101
        Me.txtProdM9.Text = "0"
        Me.txtProdP9.Location = New Point(8, 240)
        Me.txtProdP9.MaxLength = 20
        Me.txtProdP9.Name = "txtProdP9"
        Me.txtProdP9.Size = New Size(120, 20)
        Me.txtProdP9.TabIndex = 96
        Me.txtProdP9.Text = "0"
        Me.txtProdD8.BackColor = System.Drawing.Color.FromArgb(CType(192, Int32), CType(192, Int32), CType(255, Int32))
        Me.txtProdD8.Location = New Point(464, 216)
        Me.txtProdD8.MaxLength = 2
        Me.txtProdD8.Name = "txtProdD8"
        Me.txtProdD8.Size = New Size(64, 20)
        Me.txtProdD8.TabIndex = 91
        Me.txtProdD8.Text = "0"
        Me.txtProdK8.BackColor = System.Drawing.Color.FromArgb(CType(192, Int32), CType(192, Int32), CType(255, Int32))
        Me.txtProdK8.Location = New Point(392, 216)
        Me.txtProdK8.MaxLength = 2
        Me.txtProdK8.Name = "txtProdK8"
        Me.txtProdK8.Size = New Size(64, 20)
        Me.txtProdK8.TabIndex = 90
        Me.txtProdK8.Text = "0"
        Me.txtProdM8.BackColor = System.Drawing.Color.FromArgb(CType(192, Int32), CType(192, Int32), CType(255, Int32))
        Me.txtProdM8.Location = New Point(320, 216)
        Me.txtProdM8.MaxLength = 2
        Me.txtProdM8.Name = "txtProdM8"
        Me.txtProdM8.Size = New Size(64, 20)
        Me.txtProdM8.TabIndex = 89
        Me.txtProdM8.Text = "0"
        Me.txtProdP8.BackColor = System.Drawing.Color.FromArgb(CType(192, Int32), CType(192, Int32), CType(255, Int32))
        Me.txtProdP8.Location = New Point(8, 216)
        Me.txtProdP8.MaxLength = 20
        Me.txtProdP8.Name = "txtProdP8"
        Me.txtProdP8.Size = New Size(120, 20)
        Me.txtProdP8.TabIndex = 84
        Me.txtProdP8.Text = "0"
        Me.txtProdD7.Location = New Point(464, 192)
        Me.txtProdD7.MaxLength = 2
        Me.txtProdD7.Name = "txtProdD7"
        Me.txtProdD7.Size = New Size(64, 20)
        Me.txtProdD7.TabIndex = 79
        Me.txtProdD7.Text = "0"
        Me.txtProdK7.Location = New Point(392, 192)
        Me.txtProdK7.MaxLength = 2
        Me.txtProdK7.Name = "txtProdK7"
        Me.txtProdK7.Size = New Size(64, 20)
        Me.txtProdK7.TabIndex = 78
        Me.txtProdK7.Text = "0"
        Me.txtProdM7.Location = New Point(320, 192)
        Me.txtProdM7.MaxLength = 2
        Me.txtProdM7.Name = "txtProdM7"
        Me.txtProdM7.Size = New Size(64, 20)
        Me.txtProdM7.TabIndex = 77
        Me.txtProdM7.Text = "0"
        Me.txtProdP7.Location = New Point(8, 192)
        Me.txtProdP7.MaxLength = 20
        Me.txtProdP7.Name = "txtProdP7"
        Me.txtProdP7.Size = New Size(120, 20)
        Me.txtProdP7.TabIndex = 72
        Me.txtProdP7.Text = "0"
        Me.txtProdD6.BackColor = System.Drawing.Color.FromArgb(CType(192, Int32), CType(192, Int32), CType(255, Int32))
        Me.txtProdD6.Location = New Point(464, 168)
        Me.txtProdD6.MaxLength = 2
        Me.txtProdD6.Name = "txtProdD6"
        Me.txtProdD6.Size = New Size(64, 20)
        Me.txtProdD6.TabIndex = 67
        Me.txtProdD6.Text = "0"
        Me.txtProdK6.BackColor = System.Drawing.Color.FromArgb(CType(192, Int32), CType(192, Int32), CType(255, Int32))
        Me.txtProdK6.Location = New Point(392, 168)
        Me.txtProdK6.MaxLength = 2
        Me.txtProdK6.Name = "txtProdK6"
        Me.txtProdK6.Size = New Size(64, 20)
        Me.txtProdK6.TabIndex = 66
        Me.txtProdK6.Text = "0"
        Me.txtProdM6.BackColor = System.Drawing.Color.FromArgb(CType(192, Int32), CType(192, Int32), CType(255, Int32))
        Me.txtProdM6.Location = New Point(320, 168)
        Me.txtProdM6.MaxLength = 2
        Me.txtProdM6.Name = "txtProdM6"
        Me.txtProdM6.Size = New Size(64, 20)
        Me.txtProdM6.TabIndex = 65
        Me.txtProdM6.Text = "0"
        Me.txtProdP6.BackColor = System.Drawing.Color.FromArgb(CType(192, Int32), CType(192, Int32), CType(255, Int32))
        Me.txtProdP6.Location = New Point(8, 168)
        Me.txtProdP6.MaxLength = 20
        Me.txtProdP6.Name = "txtProdP6"
        Me.txtProdP6.Size = New Size(120, 20)
        Me.txtProdP6.TabIndex = 60
        Me.txtProdP6.Text = "0"
        Me.txtProdD5.Location = New Point(464, 144)
        Me.txtProdD5.MaxLength = 2
        Me.txtProdD5.Name = "txtProdD5"
        Me.txtProdD5.Size = New Size(64, 20)
        Me.txtProdD5.TabIndex = 55
        Me.txtProdD5.Text = "0"
        Me.txtProdK5.Location = New Point(392, 144)
        Me.txtProdK5.MaxLength = 2
        Me.txtProdK5.Name = "txtProdK5"
        Me.txtProdK5.Size = New Size(64, 20)
        Me.txtProdK5.TabIndex = 54
        Me.txtProdK5.Text = "0"
        Me.txtProdM5.Location = New Point(320, 144)
        Me.txtProdM5.MaxLength = 2
        Me.txtProdM5.Name = "txtProdM5"
        Me.txtProdM5.Size = New Size(64, 20)
        Me.txtProdM5.TabIndex = 53
        Me.txtProdM5.Text = "0"
        Me.txtProdP5.Location = New Point(8, 144)
        Me.txtProdP5.MaxLength = 20
        Me.txtProdP5.Name = "txtProdP5"
        Me.txtProdP5.Size = New Size(120, 20)
        Me.txtProdP5.TabIndex = 48
        Me.txtProdP5.Text = "0"
        Me.txtProdD4.BackColor = System.Drawing.Color.FromArgb(CType(192, Int32), CType(192, Int32), CType(255, Int32))
        Me.txtProdD4.Location = New Point(464, 120)
        Me.txtProdD4.MaxLength = 2
        Me.txtProdD4.Name = "txtProdD4"
        Me.txtProdD4.Size = New Size(64, 20)
        Me.txtProdD4.TabIndex = 43
        Me.txtProdD4.Text = "0"
        Me.txtProdK4.BackColor = System.Drawing.Color.FromArgb(CType(192, Int32), CType(192, Int32), CType(255, Int32))
        Me.txtProdK4.Location = New Point(392, 120)
        Me.txtProdK4.MaxLength = 2
        Me.txtProdK4.Name = "txtProdK4"
        Me.txtProdK4.Size = New Size(64, 20)
        Me.txtProdK4.TabIndex = 42
        Me.txtProdK4.Text = "0"
        Me.txtProdM4.BackColor = System.Drawing.Color.FromArgb(CType(192, Int32), CType(192, Int32), CType(255, Int32))
        Me.txtProdM4.Location = New Point(320, 120)
        Me.txtProdM4.MaxLength = 2
        Me.txtProdM4.Name = "txtProdM4"
        Me.txtProdM4.Size = New Size(64, 20)
        Me.txtProdM4.TabIndex = 41
        Me.txtProdM4.Text = "0"
        Me.txtProdP4.BackColor = System.Drawing.Color.FromArgb(CType(192, Int32), CType(192, Int32), CType(255, Int32))
        Me.txtProdP4.Location = New Point(8, 120)
        Me.txtProdP4.MaxLength = 20
        Me.txtProdP4.Name = "txtProdP4"
        Me.txtProdP4.Size = New Size(120, 20)
        Me.txtProdP4.TabIndex = 36
        Me.txtProdP4.Text = "0"
        Me.txtProdD3.Location = New Point(464, 96)
        Me.txtProdD3.MaxLength = 2
        Me.txtProdD3.Name = "txtProdD3"
        Me.txtProdD3.Size = New Size(64, 20)
        Me.txtProdD3.TabIndex = 31
        Me.txtProdD3.Text = "0"
        Me.txtProdK3.Location = New Point(392, 96)
        Me.txtProdK3.MaxLength = 2
        Me.txtProdK3.Name = "txtProdK3"
        Me.txtProdK3.Size = New Size(64, 20)
        Me.txtProdK3.TabIndex = 30
        Me.txtProdK3.Text = "0"
        Me.txtProdM3.Location = New Point(320, 96)
        Me.txtProdM3.MaxLength = 2
        Me.txtProdM3.Name = "txtProdM3"
        Me.txtProdM3.Size = New Size(64, 20)
        Me.txtProdM3.TabIndex = 29
        Me.txtProdM3.Text = "0"
        Me.txtProdP3.Location = New Point(8, 96)
        Me.txtProdP3.MaxLength = 20
        Me.txtProdP3.Name = "txtProdP3"
        Me.txtProdP3.Size = New Size(120, 20)
        Me.txtProdP3.TabIndex = 24
        Me.txtProdP3.Text = "0"
        Me.txtProdD2.BackColor = System.Drawing.Color.FromArgb(CType(192, Int32), CType(192, Int32), CType(255, Int32))
        Me.txtProdD2.Location = New Point(464, 72)
        Me.txtProdD2.MaxLength = 2
        Me.txtProdD2.Name = "txtProdD2"
        Me.txtProdD2.Size = New Size(64, 20)
        Me.txtProdD2.TabIndex = 19
        Me.txtProdD2.Text = "0"
        Me.txtProdK2.BackColor = System.Drawing.Color.FromArgb(CType(192, Int32), CType(192, Int32), CType(255, Int32))
        Me.txtProdK2.Location = New Point(392, 72)
        Me.txtProdK2.MaxLength = 2
        Me.txtProdK2.Name = "txtProdK2"
        Me.txtProdK2.Size = New Size(64, 20)
        Me.txtProdK2.TabIndex = 18
        Me.txtProdK2.Text = "0"
        Me.txtProdM2.BackColor = System.Drawing.Color.FromArgb(CType(192, Int32), CType(192, Int32), CType(255, Int32))
        Me.txtProdM2.Location = New Point(320, 72)
        Me.txtProdM2.MaxLength = 2
        Me.txtProdM2.Name = "txtProdM2"
        Me.txtProdM2.Size = New Size(64, 20)
        Me.txtProdM2.TabIndex = 17
        Me.txtProdM2.Text = "0"
        Me.txtProdP2.BackColor = System.Drawing.Color.FromArgb(CType(192, Int32), CType(192, Int32), CType(255, Int32))
        Me.txtProdP2.Location = New Point(8, 72)
        Me.txtProdP2.MaxLength = 20
        Me.txtProdP2.Name = "txtProdP2"
        Me.txtProdP2.Size = New Size(120, 20)
        Me.txtProdP2.TabIndex = 12
        Me.txtProdP2.Text = "0"
        Me.Label66.BackColor = System.Drawing.Color.FromArgb(CType(128, Int32), CType(128, Int32), CType(255, Int32))
        Me.Label66.Location = New Point(464, 24)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New Size(64, 16)
        Me.Label66.TabIndex = 9
        Me.Label66.Text = "Deuteriums"
        Me.Label66.TextAlign = ContentAlignment.MiddleLeft
        Me.Label65.BackColor = System.Drawing.Color.FromArgb(CType(128, Int32), CType(128, Int32), CType(255, Int32))
        Me.Label65.Location = New Point(392, 24)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New Size(64, 16)
        Me.Label65.TabIndex = 8
        Me.Label65.Text = "Kristallmine"
        Me.Label65.TextAlign = ContentAlignment.MiddleLeft
        Me.Label64.BackColor = System.Drawing.Color.FromArgb(CType(128, Int32), CType(128, Int32), CType(255, Int32))
        Me.Label64.Location = New Point(320, 24)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New Size(64, 16)
        Me.Label64.TabIndex = 7
        Me.Label64.Text = "Metallmine"
        Me.Label64.TextAlign = ContentAlignment.MiddleLeft
        Me.Label63.BackColor = System.Drawing.Color.FromArgb(CType(128, Int32), CType(128, Int32), CType(255, Int32))
        Me.Label63.Location = New Point(8, 24)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New Size(120, 16)
        Me.Label63.TabIndex = 6
        Me.Label63.Text = "Planetenname"
        Me.Label63.TextAlign = ContentAlignment.MiddleLeft
        Me.txtProdD1.Location = New Point(464, 48)
        Me.txtProdD1.MaxLength = 2
        Me.txtProdD1.Name = "txtProdD1"
        Me.txtProdD1.Size = New Size(64, 20)
        Me.txtProdD1.TabIndex = 7
        Me.txtProdD1.Text = "0"
        Me.txtProdK1.Location = New Point(392, 48)
        Me.txtProdK1.MaxLength = 2
        Me.txtProdK1.Name = "txtProdK1"
        Me.txtProdK1.Size = New Size(64, 20)
        Me.txtProdK1.TabIndex = 6
        Me.txtProdK1.Text = "0"
        Me.txtProdM1.Location = New Point(320, 48)
        Me.txtProdM1.MaxLength = 2
        Me.txtProdM1.Name = "txtProdM1"
        Me.txtProdM1.Size = New Size(64, 20)
        Me.txtProdM1.TabIndex = 5
        Me.txtProdM1.Text = "0"
        Me.txtProdP1.Location = New Point(8, 48)
        Me.txtProdP1.MaxLength = 20
        Me.txtProdP1.Name = "txtProdP1"
        Me.txtProdP1.Size = New Size(120, 20)
        Me.txtProdP1.TabIndex = 0
        Me.txtProdP1.Text = "0"
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(CType(192, Int32), CType(192, Int32), CType(255, Int32))
        Me.TextBox1.Location = New Point(168, 120)
        Me.TextBox1.MaxLength = 3
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Size(32, 20)
        Me.TextBox1.TabIndex = 38
        Me.TextBox1.Text = "000"
        Me.TextBox2.BackColor = System.Drawing.Color.FromArgb(CType(192, Int32), CType(192, Int32), CType(255, Int32))
        Me.TextBox2.Location = New Point(8, 72)
        Me.TextBox2.MaxLength = 20
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Size(120, 20)
        Me.TextBox2.TabIndex = 12
        Me.TextBox2.Text = "0"
        Me.TextBox3.BackColor = System.Drawing.Color.FromArgb(CType(192, Int32), CType(192, Int32), CType(255, Int32))
        Me.TextBox3.Location = New Point(168, 216)
        Me.TextBox3.MaxLength = 3
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Size(32, 20)
        Me.TextBox3.TabIndex = 86
        Me.TextBox3.Text = "000"
        Me.TextBox4.BackColor = System.Drawing.Color.FromArgb(CType(192, Int32), CType(192, Int32), CType(255, Int32))
        Me.TextBox4.Location = New Point(136, 168)
        Me.TextBox4.MaxLength = 2
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Size(24, 20)
        Me.TextBox4.TabIndex = 61
        Me.TextBox4.Text = "0"
        Me.TextBox5.BackColor = System.Drawing.Color.FromArgb(CType(192, Int32), CType(192, Int32), CType(255, Int32))
        Me.TextBox5.Location = New Point(168, 168)
        Me.TextBox5.MaxLength = 3
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Size(32, 20)
        Me.TextBox5.TabIndex = 62
        Me.TextBox5.Text = "000"
        Me.TextBox6.BackColor = System.Drawing.Color.FromArgb(CType(192, Int32), CType(192, Int32), CType(255, Int32))
        Me.TextBox6.Location = New Point(8, 216)
        Me.TextBox6.MaxLength = 20
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Size(120, 20)
        Me.TextBox6.TabIndex = 84
        Me.TextBox6.Text = "0"
        Me.TextBox7.BackColor = System.Drawing.Color.FromArgb(CType(192, Int32), CType(192, Int32), CType(255, Int32))
        Me.TextBox7.Location = New Point(136, 216)
        Me.TextBox7.MaxLength = 2
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Size(24, 20)
        Me.TextBox7.TabIndex = 85
        Me.TextBox7.Text = "0"
        Me.TextBox8.BackColor = System.Drawing.Color.FromArgb(CType(192, Int32), CType(192, Int32), CType(255, Int32))
        Me.TextBox8.Location = New Point(8, 168)
        Me.TextBox8.MaxLength = 20
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Size(120, 20)
        Me.TextBox8.TabIndex = 60
        Me.TextBox8.Text = "0"
        Me.TextBox9.BackColor = System.Drawing.Color.FromArgb(CType(192, Int32), CType(192, Int32), CType(255, Int32))
        Me.TextBox9.Location = New Point(8, 120)
        Me.TextBox9.MaxLength = 20
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Size(120, 20)
        Me.TextBox9.TabIndex = 36
        Me.TextBox9.Text = "0"
        Me.Plandaten2.Controls.Add(Me.GroupBox29)
        Me.Plandaten2.Location = New Point(4, 40)
        Me.Plandaten2.Name = "Plandaten2"
        Me.Plandaten2.Size = New Size(856, 364)
        Me.Plandaten2.TabIndex = 12
        Me.Plandaten2.Text = "Planetendaten2"
        Me.GroupBox29.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox29.Controls.Add(Me.lblPSchnitt16)
        Me.GroupBox29.Controls.Add(Me.txtProdAdSp9)
        Me.GroupBox29.Controls.Add(Me.txtProdAdSp8)
        Me.GroupBox29.Controls.Add(Me.txtProdAdSp7)
        Me.GroupBox29.Controls.Add(Me.txtProdAdSp6)
        Me.GroupBox29.Controls.Add(Me.txtProdAdSp5)
        Me.GroupBox29.Controls.Add(Me.txtProdAdSp4)
        Me.GroupBox29.Controls.Add(Me.txtProdAdSp3)
        Me.GroupBox29.Controls.Add(Me.txtProdAdSp2)
        Me.GroupBox29.Controls.Add(Me.Label178)
        Me.GroupBox29.Controls.Add(Me.txtProdAdSp1)
        Me.GroupBox29.Controls.Add(Me.lblPSchnitt15)
        Me.GroupBox29.Controls.Add(Me.txtProdTerSp9)
        Me.GroupBox29.Controls.Add(Me.txtProdTerSp8)
        Me.GroupBox29.Controls.Add(Me.txtProdTerSp7)
        Me.GroupBox29.Controls.Add(Me.txtProdTerSp6)
        Me.GroupBox29.Controls.Add(Me.txtProdTerSp5)
        Me.GroupBox29.Controls.Add(Me.txtProdTerSp4)
        Me.GroupBox29.Controls.Add(Me.txtProdTerSp3)
        Me.GroupBox29.Controls.Add(Me.txtProdTerSp2)
        Me.GroupBox29.Controls.Add(Me.Label170)
        Me.GroupBox29.Controls.Add(Me.txtProdTerSp1)
        Me.GroupBox29.Controls.Add(Me.Label152)
        Me.GroupBox29.Controls.Add(Me.lblPSchnitt17)
        Me.GroupBox29.Controls.Add(Me.lblPSchnitt14)
        Me.GroupBox29.Controls.Add(Me.lblPSchnitt13)
        Me.GroupBox29.Controls.Add(Me.lblPSchnitt12)
        Me.GroupBox29.Controls.Add(Me.lblPSchnitt11)
        Me.GroupBox29.Controls.Add(Me.lblPSchnitt10)
        Me.GroupBox29.Controls.Add(Me.lblPSchnitt9)
        Me.GroupBox29.Controls.Add(Me.txtProdDSp9)
        Me.GroupBox29.Controls.Add(Me.txtProdRSp9)
        Me.GroupBox29.Controls.Add(Me.txtProdKSp9)
        Me.GroupBox29.Controls.Add(Me.txtProdDSp8)
        Me.GroupBox29.Controls.Add(Me.txtProdRSp8)
        Me.GroupBox29.Controls.Add(Me.txtProdKSp8)
        Me.GroupBox29.Controls.Add(Me.txtProdDSp7)
        Me.GroupBox29.Controls.Add(Me.txtProdRSp7)
        Me.GroupBox29.Controls.Add(Me.txtProdKSp7)
        Me.GroupBox29.Controls.Add(Me.txtProdDSp6)
        Me.GroupBox29.Controls.Add(Me.txtProdRSp6)
        Me.GroupBox29.Controls.Add(Me.txtProdKSp6)
        Me.GroupBox29.Controls.Add(Me.txtProdDSp5)
        Me.GroupBox29.Controls.Add(Me.txtProdRSp5)
        Me.GroupBox29.Controls.Add(Me.txtProdKSp5)
        Me.GroupBox29.Controls.Add(Me.txtProdDSp4)
        Me.GroupBox29.Controls.Add(Me.txtProdRSp4)
        Me.GroupBox29.Controls.Add(Me.txtProdKSp4)
        Me.GroupBox29.Controls.Add(Me.txtProdDSp3)
        Me.GroupBox29.Controls.Add(Me.txtProdRSp3)
        Me.GroupBox29.Controls.Add(Me.txtProdKSp3)
        Me.GroupBox29.Controls.Add(Me.txtProdDSp2)
        Me.GroupBox29.Controls.Add(Me.txtProdRSp2)
        Me.GroupBox29.Controls.Add(Me.txtProdKSp2)
        Me.GroupBox29.Controls.Add(Me.Label135)
        Me.GroupBox29.Controls.Add(Me.Label136)
        Me.GroupBox29.Controls.Add(Me.txtbla)
        Me.GroupBox29.Controls.Add(Me.txtProdDSp1)
        Me.GroupBox29.Controls.Add(Me.txtProdRSp1)
        Me.GroupBox29.Controls.Add(Me.txtProdKSp1)
        Me.GroupBox29.Controls.Add(Me.txtProdMSp9)
        Me.GroupBox29.Controls.Add(Me.txtProdMSp8)
        Me.GroupBox29.Controls.Add(Me.txtProdMSp7)
        Me.GroupBox29.Controls.Add(Me.txtProdMSp6)
        Me.GroupBox29.Controls.Add(Me.txtProdMSp5)
        Me.GroupBox29.Controls.Add(Me.txtProdMSp4)
        Me.GroupBox29.Controls.Add(Me.txtProdMSp3)
        Me.GroupBox29.Controls.Add(Me.txtProdMSp2)
        Me.GroupBox29.Controls.Add(Me.Label138)
        Me.GroupBox29.Controls.Add(Me.txtProdMSp1)
        Me.GroupBox29.Controls.Add(Me.txtProdSSat9)
        Me.GroupBox29.Controls.Add(Me.txtProdFu9)
        Me.GroupBox29.Controls.Add(Me.txtProdSo9)
        Me.GroupBox29.Controls.Add(Me.txtProdSSat8)
        Me.GroupBox29.Controls.Add(Me.txtProdFu8)
        Me.GroupBox29.Controls.Add(Me.txtProdSo8)
        Me.GroupBox29.Controls.Add(Me.txtProdSSat7)
        Me.GroupBox29.Controls.Add(Me.txtProdFu7)
        Me.GroupBox29.Controls.Add(Me.txtProdSo7)
        Me.GroupBox29.Controls.Add(Me.txtProdSSat6)
        Me.GroupBox29.Controls.Add(Me.txtProdFu6)
        Me.GroupBox29.Controls.Add(Me.txtProdSo6)
        Me.GroupBox29.Controls.Add(Me.txtProdSSat5)
        Me.GroupBox29.Controls.Add(Me.txtProdFu5)
        Me.GroupBox29.Controls.Add(Me.txtProdSo5)
        Me.GroupBox29.Controls.Add(Me.txtProdSSat4)
        Me.GroupBox29.Controls.Add(Me.txtProdFu4)
        Me.GroupBox29.Controls.Add(Me.txtProdSo4)
        Me.GroupBox29.Controls.Add(Me.txtProdSSat3)
        Me.GroupBox29.Controls.Add(Me.txtProdFu3)
        Me.GroupBox29.Controls.Add(Me.txtProdSo3)
        Me.GroupBox29.Controls.Add(Me.txtProdSSat2)
        Me.GroupBox29.Controls.Add(Me.txtProdFu2)
        Me.GroupBox29.Controls.Add(Me.txtProdSo2)
        Me.GroupBox29.Controls.Add(Me.Label139)
        Me.GroupBox29.Controls.Add(Me.Label140)
        Me.GroupBox29.Controls.Add(Me.Label141)
        Me.GroupBox29.Controls.Add(Me.txtProdSSat1)
        Me.GroupBox29.Controls.Add(Me.txtProdFu1)
        Me.GroupBox29.Controls.Add(Me.txtProdSo1)
        Me.GroupBox29.Controls.Add(Me.lblProdBP9)
        Me.GroupBox29.Controls.Add(Me.lblProdBP8)
        Me.GroupBox29.Controls.Add(Me.lblProdBP7)
        Me.GroupBox29.Controls.Add(Me.lblProdBP6)
        Me.GroupBox29.Controls.Add(Me.lblProdBP5)
        Me.GroupBox29.Controls.Add(Me.lblProdBP4)
        Me.GroupBox29.Controls.Add(Me.lblProdBP3)
        Me.GroupBox29.Controls.Add(Me.lblProdBP2)
        Me.GroupBox29.Controls.Add(Me.lblProdBP1)
        Me.GroupBox29.Controls.Add(Me.Label134)
        Me.GroupBox29.Location = New Point(8, 8)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Size = New Size(832, 328)
        Me.GroupBox29.TabIndex = 0
        Me.GroupBox29.TabStop = False
        Me.GroupBox29.Text = "Planetendaten"
        Me.lblPSchnitt16.BackColor = System.Drawing.Color.FromArgb(CType(128, Int32), CType(128, Int32), CType(255, Int32))
        Me.lblPSchnitt16.Location = New Point(640, 280)
        Me.lblPSchnitt16.Name = "lblPSchnitt16"
    End Sub

#End Region
End Class
