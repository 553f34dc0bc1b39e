Imports System
Imports System.ComponentModel
Imports System.Drawing
Imports System.Math
Imports Microsoft.VisualBasic.DateAndTime
Imports Microsoft.VisualBasic.Compatibility
Imports Microsoft.VisualBasic
Imports System.Windows.Forms

Partial Public Class Form1    
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
        '
        'txtProdSo2
        '
        Me.txtProdSo2.Size = New System.Drawing.Size(64, 20)
        Me.txtProdSo2.TabIndex = 90
        Me.txtProdSo2.Text = "0"
        '
        'Label139
        '
        Me.Label139.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label139.Location = New System.Drawing.Point(264, 24)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(64, 16)
        Me.Label139.TabIndex = 89
        Me.Label139.Text = "SolarSat."
        Me.Label139.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label140
        '
        Me.Label140.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label140.Location = New System.Drawing.Point(192, 24)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(64, 16)
        Me.Label140.TabIndex = 88
        Me.Label140.Text = "Fusionskw"
        Me.Label140.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label141
        '
        Me.Label141.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label141.Location = New System.Drawing.Point(120, 24)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(64, 16)
        Me.Label141.TabIndex = 86
        Me.Label141.Text = "Solarkraftw"
        Me.Label141.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtProdSSat1
        '
        Me.txtProdSSat1.Location = New System.Drawing.Point(264, 48)
        Me.txtProdSSat1.MaxLength = 5
        Me.txtProdSSat1.Name = "txtProdSSat1"
        Me.txtProdSSat1.Size = New System.Drawing.Size(64, 20)
        Me.txtProdSSat1.TabIndex = 82
        Me.txtProdSSat1.Text = "0"
        '
        'txtProdFu1
        '
        Me.txtProdFu1.Location = New System.Drawing.Point(192, 48)
        Me.txtProdFu1.MaxLength = 2
        Me.txtProdFu1.Name = "txtProdFu1"
        Me.txtProdFu1.Size = New System.Drawing.Size(64, 20)
        Me.txtProdFu1.TabIndex = 81
        Me.txtProdFu1.Text = "0"
        '
        'txtProdSo1
        '
        Me.txtProdSo1.Location = New System.Drawing.Point(120, 48)
        Me.txtProdSo1.MaxLength = 2
        Me.txtProdSo1.Name = "txtProdSo1"
        Me.txtProdSo1.Size = New System.Drawing.Size(64, 20)
        Me.txtProdSo1.TabIndex = 80
        Me.txtProdSo1.Text = "0"
        '
        'lblProdBP9
        '
        Me.lblProdBP9.BackColor = System.Drawing.Color.White
        Me.lblProdBP9.Location = New System.Drawing.Point(8, 242)
        Me.lblProdBP9.Name = "lblProdBP9"
        Me.lblProdBP9.Size = New System.Drawing.Size(104, 16)
        Me.lblProdBP9.TabIndex = 56
        Me.lblProdBP9.Text = "0"
        Me.lblProdBP9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblProdBP8
        '
        Me.lblProdBP8.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblProdBP8.Location = New System.Drawing.Point(8, 218)
        Me.lblProdBP8.Name = "lblProdBP8"
        Me.lblProdBP8.Size = New System.Drawing.Size(104, 16)
        Me.lblProdBP8.TabIndex = 55
        Me.lblProdBP8.Text = "0"
        Me.lblProdBP8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblProdBP7
        '
        Me.lblProdBP7.BackColor = System.Drawing.Color.White
        Me.lblProdBP7.Location = New System.Drawing.Point(8, 194)
        Me.lblProdBP7.Name = "lblProdBP7"
        Me.lblProdBP7.Size = New System.Drawing.Size(104, 16)
        Me.lblProdBP7.TabIndex = 54
        Me.lblProdBP7.Text = "0"
        Me.lblProdBP7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblProdBP6
        '
        Me.lblProdBP6.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblProdBP6.Location = New System.Drawing.Point(8, 170)
        Me.lblProdBP6.Name = "lblProdBP6"
        Me.lblProdBP6.Size = New System.Drawing.Size(104, 16)
        Me.lblProdBP6.TabIndex = 53
        Me.lblProdBP6.Text = "0"
        Me.lblProdBP6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblProdBP5
        '
        Me.lblProdBP5.BackColor = System.Drawing.Color.White
        Me.lblProdBP5.Location = New System.Drawing.Point(8, 146)
        Me.lblProdBP5.Name = "lblProdBP5"
        Me.lblProdBP5.Size = New System.Drawing.Size(104, 16)
        Me.lblProdBP5.TabIndex = 52
        Me.lblProdBP5.Text = "0"
        Me.lblProdBP5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblProdBP4
        '
        Me.lblProdBP4.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblProdBP4.Location = New System.Drawing.Point(8, 122)
        Me.lblProdBP4.Name = "lblProdBP4"
        Me.lblProdBP4.Size = New System.Drawing.Size(104, 16)
        Me.lblProdBP4.TabIndex = 51
        Me.lblProdBP4.Text = "0"
        Me.lblProdBP4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblProdBP3
        '
        Me.lblProdBP3.BackColor = System.Drawing.Color.White
        Me.lblProdBP3.Location = New System.Drawing.Point(8, 98)
        Me.lblProdBP3.Name = "lblProdBP3"
        Me.lblProdBP3.Size = New System.Drawing.Size(104, 16)
        Me.lblProdBP3.TabIndex = 50
        Me.lblProdBP3.Text = "0"
        Me.lblProdBP3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblProdBP2
        '
        Me.lblProdBP2.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblProdBP2.Location = New System.Drawing.Point(8, 74)
        Me.lblProdBP2.Name = "lblProdBP2"
        Me.lblProdBP2.Size = New System.Drawing.Size(104, 16)
        Me.lblProdBP2.TabIndex = 49
        Me.lblProdBP2.Text = "0"
        Me.lblProdBP2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblProdBP1
        '
        Me.lblProdBP1.BackColor = System.Drawing.Color.White
        Me.lblProdBP1.Location = New System.Drawing.Point(8, 50)
        Me.lblProdBP1.Name = "lblProdBP1"
        Me.lblProdBP1.Size = New System.Drawing.Size(104, 16)
        Me.lblProdBP1.TabIndex = 48
        Me.lblProdBP1.Text = "0"
        Me.lblProdBP1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label134
        '
        Me.Label134.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label134.Location = New System.Drawing.Point(8, 24)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(104, 16)
        Me.Label134.TabIndex = 47
        Me.Label134.Text = "Planetenname"
        Me.Label134.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Monddaten
        '
        Me.Monddaten.Controls.Add(Me.GroupBox56)
        Me.Monddaten.Location = New System.Drawing.Point(4, 40)
        Me.Monddaten.Name = "Monddaten"
        Me.Monddaten.Size = New System.Drawing.Size(856, 364)
        Me.Monddaten.TabIndex = 23
        Me.Monddaten.Text = "M.daten"
        '
        'GroupBox56
        '
        Me.GroupBox56.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox56.Controls.Add(Me.cbkMExistent9)
        Me.GroupBox56.Controls.Add(Me.cbkMExistent8)
        Me.GroupBox56.Controls.Add(Me.cbkMExistent7)
        Me.GroupBox56.Controls.Add(Me.cbkMExistent6)
        Me.GroupBox56.Controls.Add(Me.cbkMExistent5)
        Me.GroupBox56.Controls.Add(Me.cbkMExistent4)
        Me.GroupBox56.Controls.Add(Me.cbkMExistent3)
        Me.GroupBox56.Controls.Add(Me.cbkMExistent2)
        Me.GroupBox56.Controls.Add(Me.Label272)
        Me.GroupBox56.Controls.Add(Me.cbkMExistent1)
        Me.GroupBox56.Controls.Add(Me.txtMGroesse9)
        Me.GroupBox56.Controls.Add(Me.txtMGroesse8)
        Me.GroupBox56.Controls.Add(Me.txtMGroesse7)
        Me.GroupBox56.Controls.Add(Me.txtMGroesse6)
        Me.GroupBox56.Controls.Add(Me.txtMGroesse5)
        Me.GroupBox56.Controls.Add(Me.txtMGroesse4)
        Me.GroupBox56.Controls.Add(Me.txtMGroesse3)
        Me.GroupBox56.Controls.Add(Me.txtMGroesse2)
        Me.GroupBox56.Controls.Add(Me.Label375)
        Me.GroupBox56.Controls.Add(Me.txtMGroesse1)
        Me.GroupBox56.Controls.Add(Me.lblMFelder9)
        Me.GroupBox56.Controls.Add(Me.lblMFelder8)
        Me.GroupBox56.Controls.Add(Me.lblMFelder7)
        Me.GroupBox56.Controls.Add(Me.lblMFelder6)
        Me.GroupBox56.Controls.Add(Me.lblMFelder5)
        Me.GroupBox56.Controls.Add(Me.lblMFelder4)
        Me.GroupBox56.Controls.Add(Me.lblMFelder3)
        Me.GroupBox56.Controls.Add(Me.lblMFelder2)
        Me.GroupBox56.Controls.Add(Me.lblMFelder1)
        Me.GroupBox56.Controls.Add(Me.Label374)
        Me.GroupBox56.Controls.Add(Me.lblMScanber9)
        Me.GroupBox56.Controls.Add(Me.lblMScanber8)
        Me.GroupBox56.Controls.Add(Me.lblMScanber7)
        Me.GroupBox56.Controls.Add(Me.lblMScanber6)
        Me.GroupBox56.Controls.Add(Me.lblMScanber5)
        Me.GroupBox56.Controls.Add(Me.lblMScanber4)
        Me.GroupBox56.Controls.Add(Me.lblMScanber3)
        Me.GroupBox56.Controls.Add(Me.lblMScanber2)
        Me.GroupBox56.Controls.Add(Me.lblMScanber1)
        Me.GroupBox56.Controls.Add(Me.lblMondN9)
        Me.GroupBox56.Controls.Add(Me.lblMondN8)
        Me.GroupBox56.Controls.Add(Me.lblMondN7)
        Me.GroupBox56.Controls.Add(Me.lblMondN6)
        Me.GroupBox56.Controls.Add(Me.lblMondN5)
        Me.GroupBox56.Controls.Add(Me.lblMondN4)
        Me.GroupBox56.Controls.Add(Me.lblMondN3)
        Me.GroupBox56.Controls.Add(Me.lblMondN2)
        Me.GroupBox56.Controls.Add(Me.lblMondN1)
        Me.GroupBox56.Controls.Add(Me.Label288)
        Me.GroupBox56.Controls.Add(Me.Label258)
        Me.GroupBox56.Controls.Add(Me.lblMSPhala)
        Me.GroupBox56.Controls.Add(Me.lblMSMondb)
        Me.GroupBox56.Controls.Add(Me.lblMSDeutsp)
        Me.GroupBox56.Controls.Add(Me.lblMSKristsp)
        Me.GroupBox56.Controls.Add(Me.lblMSMetsp)
        Me.GroupBox56.Controls.Add(Me.lblMSRaums)
        Me.GroupBox56.Controls.Add(Me.lblMSRobo)
        Me.GroupBox56.Controls.Add(Me.txtMSprungt9)
        Me.GroupBox56.Controls.Add(Me.txtMSprungt8)
        Me.GroupBox56.Controls.Add(Me.txtMSprungt7)
        Me.GroupBox56.Controls.Add(Me.txtMSprungt6)
        Me.GroupBox56.Controls.Add(Me.txtMSprungt5)
        Me.GroupBox56.Controls.Add(Me.txtMSprungt4)
        Me.GroupBox56.Controls.Add(Me.txtMSprungt3)
        Me.GroupBox56.Controls.Add(Me.txtMSprungt2)
        Me.GroupBox56.Controls.Add(Me.Label317)
        Me.GroupBox56.Controls.Add(Me.txtMSprungt1)
        Me.GroupBox56.Controls.Add(Me.txtMBasis9)
        Me.GroupBox56.Controls.Add(Me.txtMphala9)
        Me.GroupBox56.Controls.Add(Me.txtMDeutsp9)
        Me.GroupBox56.Controls.Add(Me.txtMBasis8)
        Me.GroupBox56.Controls.Add(Me.txtMphala8)
        Me.GroupBox56.Controls.Add(Me.txtMDeutsp8)
        Me.GroupBox56.Controls.Add(Me.txtMBasis7)
        Me.GroupBox56.Controls.Add(Me.txtMphala7)
        Me.GroupBox56.Controls.Add(Me.txtMDeutsp7)
        Me.GroupBox56.Controls.Add(Me.txtMBasis6)
        Me.GroupBox56.Controls.Add(Me.txtMphala6)
        Me.GroupBox56.Controls.Add(Me.txtMDeutsp6)
        Me.GroupBox56.Controls.Add(Me.txtMBasis5)
        Me.GroupBox56.Controls.Add(Me.txtMphala5)
        Me.GroupBox56.Controls.Add(Me.txtMDeutsp5)
        Me.GroupBox56.Controls.Add(Me.txtMBasis4)
        Me.GroupBox56.Controls.Add(Me.txtMphala4)
        Me.GroupBox56.Controls.Add(Me.txtMDeutsp4)
        Me.GroupBox56.Controls.Add(Me.txtMBasis3)
        Me.GroupBox56.Controls.Add(Me.txtMphala3)
        Me.GroupBox56.Controls.Add(Me.txtMDeutsp3)
        Me.GroupBox56.Controls.Add(Me.txtMBasis2)
        Me.GroupBox56.Controls.Add(Me.txtMphala2)
        Me.GroupBox56.Controls.Add(Me.txtMDeutsp2)
        Me.GroupBox56.Controls.Add(Me.Label318)
        Me.GroupBox56.Controls.Add(Me.Label319)
        Me.GroupBox56.Controls.Add(Me.Label320)
        Me.GroupBox56.Controls.Add(Me.txtMBasis1)
        Me.GroupBox56.Controls.Add(Me.txtMphala1)
        Me.GroupBox56.Controls.Add(Me.txtMDeutsp1)
        Me.GroupBox56.Controls.Add(Me.txtMRobo9)
        Me.GroupBox56.Controls.Add(Me.txtMRobo8)
        Me.GroupBox56.Controls.Add(Me.txtMRobo7)
        Me.GroupBox56.Controls.Add(Me.txtMRobo6)
        Me.GroupBox56.Controls.Add(Me.txtMRobo5)
        Me.GroupBox56.Controls.Add(Me.txtMRobo4)
        Me.GroupBox56.Controls.Add(Me.txtMRobo3)
        Me.GroupBox56.Controls.Add(Me.txtMRobo2)
        Me.GroupBox56.Controls.Add(Me.Label321)
        Me.GroupBox56.Controls.Add(Me.txtMRobo1)
        Me.GroupBox56.Controls.Add(Me.txtMKristsp9)
        Me.GroupBox56.Controls.Add(Me.txtMMetsp9)
        Me.GroupBox56.Controls.Add(Me.txtMRaumsch9)
        Me.GroupBox56.Controls.Add(Me.txtMKristsp8)
        Me.GroupBox56.Controls.Add(Me.txtMMetsp8)
        Me.GroupBox56.Controls.Add(Me.txtMRaumsch8)
        Me.GroupBox56.Controls.Add(Me.txtMKristsp7)
        Me.GroupBox56.Controls.Add(Me.txtMMetsp7)
        Me.GroupBox56.Controls.Add(Me.txtMRaumsch7)
        Me.GroupBox56.Controls.Add(Me.txtMKristsp6)
        Me.GroupBox56.Controls.Add(Me.txtMMetsp6)
        Me.GroupBox56.Controls.Add(Me.txtMRaumsch6)
        Me.GroupBox56.Controls.Add(Me.txtMKristsp5)
        Me.GroupBox56.Controls.Add(Me.txtMMetsp5)
        Me.GroupBox56.Controls.Add(Me.txtMRaumsch5)
        Me.GroupBox56.Controls.Add(Me.txtMKristsp4)
        Me.GroupBox56.Controls.Add(Me.txtMMetsp4)
        Me.GroupBox56.Controls.Add(Me.txtMRaumsch4)
        Me.GroupBox56.Controls.Add(Me.txtMKristsp3)
        Me.GroupBox56.Controls.Add(Me.txtMMetsp3)
        Me.GroupBox56.Controls.Add(Me.txtMRaumsch3)
        Me.GroupBox56.Controls.Add(Me.txtMKristsp2)
        Me.GroupBox56.Controls.Add(Me.txtMMetsp2)
        Me.GroupBox56.Controls.Add(Me.txtMRaumsch2)
        Me.GroupBox56.Controls.Add(Me.Label322)
        Me.GroupBox56.Controls.Add(Me.Label323)
        Me.GroupBox56.Controls.Add(Me.Label324)
        Me.GroupBox56.Controls.Add(Me.Label325)
        Me.GroupBox56.Controls.Add(Me.txtMKristsp1)
        Me.GroupBox56.Controls.Add(Me.txtMMetsp1)
        Me.GroupBox56.Controls.Add(Me.txtMRaumsch1)
        Me.GroupBox56.Location = New System.Drawing.Point(8, 16)
        Me.GroupBox56.Name = "GroupBox56"
        Me.GroupBox56.Size = New System.Drawing.Size(840, 328)
        Me.GroupBox56.TabIndex = 1
        Me.GroupBox56.TabStop = False
        Me.GroupBox56.Text = "Monddaten"
        '
        'cbkMExistent9
        '
        Me.cbkMExistent9.Location = New System.Drawing.Point(784, 240)
        Me.cbkMExistent9.Name = "cbkMExistent9"
        Me.cbkMExistent9.Size = New System.Drawing.Size(16, 16)
        Me.cbkMExistent9.TabIndex = 188
        Me.cbkMExistent9.Text = "CheckBox9"
        '
        'cbkMExistent8
        '
        Me.cbkMExistent8.Location = New System.Drawing.Point(784, 216)
        Me.cbkMExistent8.Name = "cbkMExistent8"
        Me.cbkMExistent8.Size = New System.Drawing.Size(16, 16)
        Me.cbkMExistent8.TabIndex = 187
        Me.cbkMExistent8.Text = "CheckBox5"
        '
        'cbkMExistent7
        '
        Me.cbkMExistent7.Location = New System.Drawing.Point(784, 192)
        Me.cbkMExistent7.Name = "cbkMExistent7"
        Me.cbkMExistent7.Size = New System.Drawing.Size(16, 16)
        Me.cbkMExistent7.TabIndex = 186
        Me.cbkMExistent7.Text = "CheckBox6"
        '
        'cbkMExistent6
        '
        Me.cbkMExistent6.Location = New System.Drawing.Point(784, 168)
        Me.cbkMExistent6.Name = "cbkMExistent6"
        Me.cbkMExistent6.Size = New System.Drawing.Size(16, 16)
        Me.cbkMExistent6.TabIndex = 185
        Me.cbkMExistent6.Text = "CheckBox7"
        '
        'cbkMExistent5
        '
        Me.cbkMExistent5.Location = New System.Drawing.Point(784, 144)
        Me.cbkMExistent5.Name = "cbkMExistent5"
        Me.cbkMExistent5.Size = New System.Drawing.Size(16, 16)
        Me.cbkMExistent5.TabIndex = 184
        Me.cbkMExistent5.Text = "CheckBox8"
        '
        'cbkMExistent4
        '
        Me.cbkMExistent4.Location = New System.Drawing.Point(784, 120)
        Me.cbkMExistent4.Name = "cbkMExistent4"
        Me.cbkMExistent4.Size = New System.Drawing.Size(16, 16)
        Me.cbkMExistent4.TabIndex = 183
        Me.cbkMExistent4.Text = "CheckBox3"
        '
        'cbkMExistent3
        '
        Me.cbkMExistent3.Location = New System.Drawing.Point(784, 96)
        Me.cbkMExistent3.Name = "cbkMExistent3"
        Me.cbkMExistent3.Size = New System.Drawing.Size(16, 16)
        Me.cbkMExistent3.TabIndex = 182
        Me.cbkMExistent3.Text = "CheckBox4"
        '
        'cbkMExistent2
        '
        Me.cbkMExistent2.Location = New System.Drawing.Point(784, 72)
        Me.cbkMExistent2.Name = "cbkMExistent2"
        Me.cbkMExistent2.Size = New System.Drawing.Size(16, 16)
        Me.cbkMExistent2.TabIndex = 181
        Me.cbkMExistent2.Text = "CheckBox2"
        '
        'Label272
        '
        Me.Label272.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label272.Location = New System.Drawing.Point(768, 24)
        Me.Label272.Name = "Label272"
        Me.Label272.Size = New System.Drawing.Size(48, 16)
        Me.Label272.TabIndex = 180
        Me.Label272.Text = "Existent"
        Me.Label272.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbkMExistent1
        '
        Me.cbkMExistent1.Location = New System.Drawing.Point(784, 48)
        Me.cbkMExistent1.Name = "cbkMExistent1"
        Me.cbkMExistent1.Size = New System.Drawing.Size(16, 16)
        Me.cbkMExistent1.TabIndex = 179
        Me.cbkMExistent1.Text = "CheckBox1"
        '
        'txtMGroesse9
        '
        Me.txtMGroesse9.Location = New System.Drawing.Point(120, 240)
        Me.txtMGroesse9.MaxLength = 4
        Me.txtMGroesse9.Name = "txtMGroesse9"
        Me.txtMGroesse9.Size = New System.Drawing.Size(40, 20)
        Me.txtMGroesse9.TabIndex = 178
        Me.txtMGroesse9.Text = "0"
        '
        'txtMGroesse8
        '
        Me.txtMGroesse8.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.txtMGroesse8.Location = New System.Drawing.Point(120, 216)
        Me.txtMGroesse8.MaxLength = 4
        Me.txtMGroesse8.Name = "txtMGroesse8"
        Me.txtMGroesse8.Size = New System.Drawing.Size(40, 20)
        Me.txtMGroesse8.TabIndex = 177
        Me.txtMGroesse8.Text = "0"
        '
        'txtMGroesse7
        '
        Me.txtMGroesse7.Location = New System.Drawing.Point(120, 192)
        Me.txtMGroesse7.MaxLength = 4
        Me.txtMGroesse7.Name = "txtMGroesse7"
        Me.txtMGroesse7.Size = New System.Drawing.Size(40, 20)
        Me.txtMGroesse7.TabIndex = 176
        Me.txtMGroesse7.Text = "0"
        '
        'txtMGroesse6
        '
        Me.txtMGroesse6.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.txtMGroesse6.Location = New System.Drawing.Point(120, 168)
        Me.txtMGroesse6.MaxLength = 4
        Me.txtMGroesse6.Name = "txtMGroesse6"
        Me.txtMGroesse6.Size = New System.Drawing.Size(40, 20)
        Me.txtMGroesse6.TabIndex = 175
        Me.txtMGroesse6.Text = "0"
        '
        'txtMGroesse5
        '
        Me.txtMGroesse5.Location = New System.Drawing.Point(120, 144)
        Me.txtMGroesse5.MaxLength = 4
        Me.txtMGroesse5.Name = "txtMGroesse5"
        Me.txtMGroesse5.Size = New System.Drawing.Size(40, 20)
        Me.txtMGroesse5.TabIndex = 174
        Me.txtMGroesse5.Text = "0"
        '
        'txtMGroesse4
        '
        Me.txtMGroesse4.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.txtMGroesse4.Location = New System.Drawing.Point(120, 120)
        Me.txtMGroesse4.MaxLength = 4
        Me.txtMGroesse4.Name = "txtMGroesse4"
        Me.txtMGroesse4.Size = New System.Drawing.Size(40, 20)
        Me.txtMGroesse4.TabIndex = 172
        Me.txtMGroesse4.Text = "0"
        '
        'txtMGroesse3
        '
        Me.txtMGroesse3.Location = New System.Drawing.Point(120, 96)
        Me.txtMGroesse3.MaxLength = 4
        Me.txtMGroesse3.Name = "txtMGroesse3"
        Me.txtMGroesse3.Size = New System.Drawing.Size(40, 20)
        Me.txtMGroesse3.TabIndex = 171
        Me.txtMGroesse3.Text = "0"
        '
        'txtMGroesse2
        '
        Me.txtMGroesse2.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.txtMGroesse2.Location = New System.Drawing.Point(120, 72)
        Me.txtMGroesse2.MaxLength = 4
        Me.txtMGroesse2.Name = "txtMGroesse2"
        Me.txtMGroesse2.Size = New System.Drawing.Size(40, 20)
        Me.txtMGroesse2.TabIndex = 170
        Me.txtMGroesse2.Text = "0"
        '
        'Label375
        '
        Me.Label375.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label375.Location = New System.Drawing.Point(120, 24)
        Me.Label375.Name = "Label375"
        Me.Label375.Size = New System.Drawing.Size(40, 16)
        Me.Label375.TabIndex = 173
        Me.Label375.Text = "Größe"
        Me.Label375.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMGroesse1
        '
        Me.txtMGroesse1.Location = New System.Drawing.Point(120, 48)
        Me.txtMGroesse1.MaxLength = 4
        Me.txtMGroesse1.Name = "txtMGroesse1"
        Me.txtMGroesse1.Size = New System.Drawing.Size(40, 20)
        Me.txtMGroesse1.TabIndex = 169
        Me.txtMGroesse1.Text = "0"
        '
        'lblMFelder9
        '
        Me.lblMFelder9.BackColor = System.Drawing.Color.White
        Me.lblMFelder9.Location = New System.Drawing.Point(712, 240)
        Me.lblMFelder9.Name = "lblMFelder9"
        Me.lblMFelder9.Size = New System.Drawing.Size(48, 16)
        Me.lblMFelder9.TabIndex = 168
        Me.lblMFelder9.Text = "0"
        Me.lblMFelder9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMFelder8
        '
        Me.lblMFelder8.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblMFelder8.Location = New System.Drawing.Point(712, 216)
        Me.lblMFelder8.Name = "lblMFelder8"
        Me.lblMFelder8.Size = New System.Drawing.Size(48, 16)
        Me.lblMFelder8.TabIndex = 167
        Me.lblMFelder8.Text = "0"
        Me.lblMFelder8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMFelder7
        '
        Me.lblMFelder7.BackColor = System.Drawing.Color.White
        Me.lblMFelder7.Location = New System.Drawing.Point(712, 192)
        Me.lblMFelder7.Name = "lblMFelder7"
        Me.lblMFelder7.Size = New System.Drawing.Size(48, 16)
        Me.lblMFelder7.TabIndex = 166
        Me.lblMFelder7.Text = "0"
        Me.lblMFelder7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMFelder6
        '
        Me.lblMFelder6.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblMFelder6.Location = New System.Drawing.Point(712, 168)
        Me.lblMFelder6.Name = "lblMFelder6"
        Me.lblMFelder6.Size = New System.Drawing.Size(48, 16)
        Me.lblMFelder6.TabIndex = 165
        Me.lblMFelder6.Text = "0"
        Me.lblMFelder6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMFelder5
        '
        Me.lblMFelder5.BackColor = System.Drawing.Color.White
        Me.lblMFelder5.Location = New System.Drawing.Point(712, 144)
        Me.lblMFelder5.Name = "lblMFelder5"
        Me.lblMFelder5.Size = New System.Drawing.Size(48, 16)
        Me.lblMFelder5.TabIndex = 164
        Me.lblMFelder5.Text = "0"
        Me.lblMFelder5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMFelder4
        '
        Me.lblMFelder4.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblMFelder4.Location = New System.Drawing.Point(712, 120)
        Me.lblMFelder4.Name = "lblMFelder4"
        Me.lblMFelder4.Size = New System.Drawing.Size(48, 16)
        Me.lblMFelder4.TabIndex = 163
        Me.lblMFelder4.Text = "0"
        Me.lblMFelder4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMFelder3
        '
        Me.lblMFelder3.BackColor = System.Drawing.Color.White
        Me.lblMFelder3.Location = New System.Drawing.Point(712, 96)
        Me.lblMFelder3.Name = "lblMFelder3"
        Me.lblMFelder3.Size = New System.Drawing.Size(48, 16)
        Me.lblMFelder3.TabIndex = 162
        Me.lblMFelder3.Text = "0"
        Me.lblMFelder3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMFelder2
        '
        Me.lblMFelder2.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblMFelder2.Location = New System.Drawing.Point(712, 72)
        Me.lblMFelder2.Name = "lblMFelder2"
        Me.lblMFelder2.Size = New System.Drawing.Size(48, 16)
        Me.lblMFelder2.TabIndex = 161
        Me.lblMFelder2.Text = "0"
        Me.lblMFelder2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMFelder1
        '
        Me.lblMFelder1.BackColor = System.Drawing.Color.White
        Me.lblMFelder1.Location = New System.Drawing.Point(712, 48)
        Me.lblMFelder1.Name = "lblMFelder1"
        Me.lblMFelder1.Size = New System.Drawing.Size(48, 16)
        Me.lblMFelder1.TabIndex = 160
        Me.lblMFelder1.Text = "0"
        Me.lblMFelder1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label374
        '
        Me.Label374.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label374.Location = New System.Drawing.Point(712, 24)
        Me.Label374.Name = "Label374"
        Me.Label374.Size = New System.Drawing.Size(48, 16)
        Me.Label374.TabIndex = 159
        Me.Label374.Text = "Felder"
        Me.Label374.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMScanber9
        '
        Me.lblMScanber9.BackColor = System.Drawing.Color.White
        Me.lblMScanber9.Location = New System.Drawing.Point(656, 240)
        Me.lblMScanber9.Name = "lblMScanber9"
        Me.lblMScanber9.Size = New System.Drawing.Size(48, 16)
        Me.lblMScanber9.TabIndex = 158
        Me.lblMScanber9.Text = "0"
        Me.lblMScanber9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMScanber8
        '
        Me.lblMScanber8.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblMScanber8.Location = New System.Drawing.Point(656, 216)
        Me.lblMScanber8.Name = "lblMScanber8"
        Me.lblMScanber8.Size = New System.Drawing.Size(48, 16)
        Me.lblMScanber8.TabIndex = 157
        Me.lblMScanber8.Text = "0"
        Me.lblMScanber8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMScanber7
        '
        Me.lblMScanber7.BackColor = System.Drawing.Color.White
        Me.lblMScanber7.Location = New System.Drawing.Point(656, 192)
        Me.lblMScanber7.Name = "lblMScanber7"
        Me.lblMScanber7.Size = New System.Drawing.Size(48, 16)
        Me.lblMScanber7.TabIndex = 156
        Me.lblMScanber7.Text = "0"
        Me.lblMScanber7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMScanber6
        '
        Me.lblMScanber6.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblMScanber6.Location = New System.Drawing.Point(656, 168)
        Me.lblMScanber6.Name = "lblMScanber6"
        Me.lblMScanber6.Size = New System.Drawing.Size(48, 16)
        Me.lblMScanber6.TabIndex = 155
        Me.lblMScanber6.Text = "0"
        Me.lblMScanber6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMScanber5
        '
        Me.lblMScanber5.BackColor = System.Drawing.Color.White
        Me.lblMScanber5.Location = New System.Drawing.Point(656, 144)
        Me.lblMScanber5.Name = "lblMScanber5"
        Me.lblMScanber5.Size = New System.Drawing.Size(48, 16)
        Me.lblMScanber5.TabIndex = 154
        Me.lblMScanber5.Text = "0"
        Me.lblMScanber5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMScanber4
        '
        Me.lblMScanber4.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblMScanber4.Location = New System.Drawing.Point(656, 120)
        Me.lblMScanber4.Name = "lblMScanber4"
        Me.lblMScanber4.Size = New System.Drawing.Size(48, 16)
        Me.lblMScanber4.TabIndex = 153
        Me.lblMScanber4.Text = "0"
        Me.lblMScanber4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMScanber3
        '
        Me.lblMScanber3.BackColor = System.Drawing.Color.White
        Me.lblMScanber3.Location = New System.Drawing.Point(656, 96)
        Me.lblMScanber3.Name = "lblMScanber3"
        Me.lblMScanber3.Size = New System.Drawing.Size(48, 16)
        Me.lblMScanber3.TabIndex = 152
        Me.lblMScanber3.Text = "0"
        Me.lblMScanber3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMScanber2
        '
        Me.lblMScanber2.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblMScanber2.Location = New System.Drawing.Point(656, 72)
        Me.lblMScanber2.Name = "lblMScanber2"
        Me.lblMScanber2.Size = New System.Drawing.Size(48, 16)
        Me.lblMScanber2.TabIndex = 151
        Me.lblMScanber2.Text = "0"
        Me.lblMScanber2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMScanber1
        '
        Me.lblMScanber1.BackColor = System.Drawing.Color.White
        Me.lblMScanber1.Location = New System.Drawing.Point(656, 48)
        Me.lblMScanber1.Name = "lblMScanber1"
        Me.lblMScanber1.Size = New System.Drawing.Size(48, 16)
        Me.lblMScanber1.TabIndex = 150
        Me.lblMScanber1.Text = "0"
        Me.lblMScanber1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMondN9
        '
        Me.lblMondN9.BackColor = System.Drawing.Color.White
        Me.lblMondN9.Location = New System.Drawing.Point(8, 242)
        Me.lblMondN9.Name = "lblMondN9"
        Me.lblMondN9.Size = New System.Drawing.Size(104, 16)
        Me.lblMondN9.TabIndex = 149
        Me.lblMondN9.Text = "0"
        Me.lblMondN9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMondN8
        '
        Me.lblMondN8.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblMondN8.Location = New System.Drawing.Point(8, 220)
        Me.lblMondN8.Name = "lblMondN8"
        Me.lblMondN8.Size = New System.Drawing.Size(104, 16)
        Me.lblMondN8.TabIndex = 148
        Me.lblMondN8.Text = "0"
        Me.lblMondN8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMondN7
        '
        Me.lblMondN7.BackColor = System.Drawing.Color.White
        Me.lblMondN7.Location = New System.Drawing.Point(8, 194)
        Me.lblMondN7.Name = "lblMondN7"
        Me.lblMondN7.Size = New System.Drawing.Size(104, 16)
        Me.lblMondN7.TabIndex = 147
        Me.lblMondN7.Text = "0"
        Me.lblMondN7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMondN6
        '
        Me.lblMondN6.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblMondN6.Location = New System.Drawing.Point(8, 170)
        Me.lblMondN6.Name = "lblMondN6"
        Me.lblMondN6.Size = New System.Drawing.Size(104, 16)
        Me.lblMondN6.TabIndex = 146
        Me.lblMondN6.Text = "0"
        Me.lblMondN6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMondN5
        '
        Me.lblMondN5.BackColor = System.Drawing.Color.White
        Me.lblMondN5.Location = New System.Drawing.Point(8, 146)
        Me.lblMondN5.Name = "lblMondN5"
        Me.lblMondN5.Size = New System.Drawing.Size(104, 16)
        Me.lblMondN5.TabIndex = 145
        Me.lblMondN5.Text = "0"
        Me.lblMondN5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMondN4
        '
        Me.lblMondN4.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblMondN4.Location = New System.Drawing.Point(8, 122)
        Me.lblMondN4.Name = "lblMondN4"
        Me.lblMondN4.Size = New System.Drawing.Size(104, 16)
        Me.lblMondN4.TabIndex = 144
        Me.lblMondN4.Text = "0"
        Me.lblMondN4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMondN3
        '
        Me.lblMondN3.BackColor = System.Drawing.Color.White
        Me.lblMondN3.Location = New System.Drawing.Point(8, 98)
        Me.lblMondN3.Name = "lblMondN3"
        Me.lblMondN3.Size = New System.Drawing.Size(104, 16)
        Me.lblMondN3.TabIndex = 143
        Me.lblMondN3.Text = "0"
        Me.lblMondN3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMondN2
        '
        Me.lblMondN2.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblMondN2.Location = New System.Drawing.Point(8, 74)
        Me.lblMondN2.Name = "lblMondN2"
        Me.lblMondN2.Size = New System.Drawing.Size(104, 16)
        Me.lblMondN2.TabIndex = 142
        Me.lblMondN2.Text = "0"
        Me.lblMondN2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMondN1
        '
        Me.lblMondN1.BackColor = System.Drawing.Color.White
        Me.lblMondN1.Location = New System.Drawing.Point(8, 50)
        Me.lblMondN1.Name = "lblMondN1"
        Me.lblMondN1.Size = New System.Drawing.Size(104, 16)
        Me.lblMondN1.TabIndex = 141
        Me.lblMondN1.Text = "0"
        Me.lblMondN1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label288
        '
        Me.Label288.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label288.Location = New System.Drawing.Point(656, 24)
        Me.Label288.Name = "Label288"
        Me.Label288.Size = New System.Drawing.Size(48, 16)
        Me.Label288.TabIndex = 140
        Me.Label288.Text = "Scanber"
        Me.Label288.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label258
        '
        Me.Label258.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label258.Location = New System.Drawing.Point(8, 280)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(104, 16)
        Me.Label258.TabIndex = 139
    End Sub

#End Region
End Class
