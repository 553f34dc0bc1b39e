Imports System.Data.OleDb
Imports System.Math
Imports Microsoft.VisualBasic.Compatibility

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


#Region " Vom Form-Designer generierter Code "

    'Diese Methode ist für die Unterstützung des Designers erforderlich.
    'Der Inhalt der Methode kann nicht mit dem Code-Editor bearbeitet werden.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart18()
        '
        'lblFSinn7
        '
        Me.lblFSinn7.Size = New System.Drawing.Size(32, 16)
        Me.lblFSinn7.TabIndex = 85
        Me.lblFSinn7.Text = "Ja"
        Me.lblFSinn7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFDeut7
        '
        Me.lblFDeut7.BackColor = System.Drawing.Color.White
        Me.lblFDeut7.Location = New System.Drawing.Point(304, 216)
        Me.lblFDeut7.Name = "lblFDeut7"
        Me.lblFDeut7.Size = New System.Drawing.Size(72, 16)
        Me.lblFDeut7.TabIndex = 84
        Me.lblFDeut7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFKrist7
        '
        Me.lblFKrist7.BackColor = System.Drawing.Color.White
        Me.lblFKrist7.Location = New System.Drawing.Point(224, 216)
        Me.lblFKrist7.Name = "lblFKrist7"
        Me.lblFKrist7.Size = New System.Drawing.Size(72, 16)
        Me.lblFKrist7.TabIndex = 83
        Me.lblFKrist7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFMet7
        '
        Me.lblFMet7.BackColor = System.Drawing.Color.White
        Me.lblFMet7.Location = New System.Drawing.Point(144, 216)
        Me.lblFMet7.Name = "lblFMet7"
        Me.lblFMet7.Size = New System.Drawing.Size(72, 16)
        Me.lblFMet7.TabIndex = 82
        Me.lblFMet7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFSinn12
        '
        Me.lblFSinn12.BackColor = System.Drawing.Color.White
        Me.lblFSinn12.ForeColor = System.Drawing.Color.Green
        Me.lblFSinn12.Location = New System.Drawing.Point(808, 168)
        Me.lblFSinn12.Name = "lblFSinn12"
        Me.lblFSinn12.Size = New System.Drawing.Size(32, 16)
        Me.lblFSinn12.TabIndex = 81
        Me.lblFSinn12.Text = "Ja"
        Me.lblFSinn12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFDeut12
        '
        Me.lblFDeut12.BackColor = System.Drawing.Color.White
        Me.lblFDeut12.Location = New System.Drawing.Point(728, 168)
        Me.lblFDeut12.Name = "lblFDeut12"
        Me.lblFDeut12.Size = New System.Drawing.Size(72, 16)
        Me.lblFDeut12.TabIndex = 80
        Me.lblFDeut12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFKrist12
        '
        Me.lblFKrist12.BackColor = System.Drawing.Color.White
        Me.lblFKrist12.Location = New System.Drawing.Point(648, 168)
        Me.lblFKrist12.Name = "lblFKrist12"
        Me.lblFKrist12.Size = New System.Drawing.Size(72, 16)
        Me.lblFKrist12.TabIndex = 79
        Me.lblFKrist12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFMet12
        '
        Me.lblFMet12.BackColor = System.Drawing.Color.White
        Me.lblFMet12.Location = New System.Drawing.Point(568, 168)
        Me.lblFMet12.Name = "lblFMet12"
        Me.lblFMet12.Size = New System.Drawing.Size(72, 16)
        Me.lblFMet12.TabIndex = 78
        Me.lblFMet12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFSinn11
        '
        Me.lblFSinn11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblFSinn11.ForeColor = System.Drawing.Color.Green
        Me.lblFSinn11.Location = New System.Drawing.Point(808, 144)
        Me.lblFSinn11.Name = "lblFSinn11"
        Me.lblFSinn11.Size = New System.Drawing.Size(32, 16)
        Me.lblFSinn11.TabIndex = 77
        Me.lblFSinn11.Text = "Ja"
        Me.lblFSinn11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFDeut11
        '
        Me.lblFDeut11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblFDeut11.Location = New System.Drawing.Point(728, 144)
        Me.lblFDeut11.Name = "lblFDeut11"
        Me.lblFDeut11.Size = New System.Drawing.Size(72, 16)
        Me.lblFDeut11.TabIndex = 76
        Me.lblFDeut11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFKrist11
        '
        Me.lblFKrist11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblFKrist11.Location = New System.Drawing.Point(648, 144)
        Me.lblFKrist11.Name = "lblFKrist11"
        Me.lblFKrist11.Size = New System.Drawing.Size(72, 16)
        Me.lblFKrist11.TabIndex = 75
        Me.lblFKrist11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFMet11
        '
        Me.lblFMet11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblFMet11.Location = New System.Drawing.Point(568, 144)
        Me.lblFMet11.Name = "lblFMet11"
        Me.lblFMet11.Size = New System.Drawing.Size(72, 16)
        Me.lblFMet11.TabIndex = 74
        Me.lblFMet11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFSinn10
        '
        Me.lblFSinn10.BackColor = System.Drawing.Color.White
        Me.lblFSinn10.ForeColor = System.Drawing.Color.Green
        Me.lblFSinn10.Location = New System.Drawing.Point(808, 120)
        Me.lblFSinn10.Name = "lblFSinn10"
        Me.lblFSinn10.Size = New System.Drawing.Size(32, 16)
        Me.lblFSinn10.TabIndex = 73
        Me.lblFSinn10.Text = "Ja"
        Me.lblFSinn10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFDeut10
        '
        Me.lblFDeut10.BackColor = System.Drawing.Color.White
        Me.lblFDeut10.Location = New System.Drawing.Point(728, 120)
        Me.lblFDeut10.Name = "lblFDeut10"
        Me.lblFDeut10.Size = New System.Drawing.Size(72, 16)
        Me.lblFDeut10.TabIndex = 72
        Me.lblFDeut10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFKrist10
        '
        Me.lblFKrist10.BackColor = System.Drawing.Color.White
        Me.lblFKrist10.Location = New System.Drawing.Point(648, 120)
        Me.lblFKrist10.Name = "lblFKrist10"
        Me.lblFKrist10.Size = New System.Drawing.Size(72, 16)
        Me.lblFKrist10.TabIndex = 71
        Me.lblFKrist10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFMet10
        '
        Me.lblFMet10.BackColor = System.Drawing.Color.White
        Me.lblFMet10.Location = New System.Drawing.Point(568, 120)
        Me.lblFMet10.Name = "lblFMet10"
        Me.lblFMet10.Size = New System.Drawing.Size(72, 16)
        Me.lblFMet10.TabIndex = 70
        Me.lblFMet10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFSinn9
        '
        Me.lblFSinn9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblFSinn9.ForeColor = System.Drawing.Color.Green
        Me.lblFSinn9.Location = New System.Drawing.Point(808, 96)
        Me.lblFSinn9.Name = "lblFSinn9"
        Me.lblFSinn9.Size = New System.Drawing.Size(32, 16)
        Me.lblFSinn9.TabIndex = 69
        Me.lblFSinn9.Text = "Ja"
        Me.lblFSinn9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFDeut9
        '
        Me.lblFDeut9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblFDeut9.Location = New System.Drawing.Point(728, 96)
        Me.lblFDeut9.Name = "lblFDeut9"
        Me.lblFDeut9.Size = New System.Drawing.Size(72, 16)
        Me.lblFDeut9.TabIndex = 68
        Me.lblFDeut9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFKrist9
        '
        Me.lblFKrist9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblFKrist9.Location = New System.Drawing.Point(648, 96)
        Me.lblFKrist9.Name = "lblFKrist9"
        Me.lblFKrist9.Size = New System.Drawing.Size(72, 16)
        Me.lblFKrist9.TabIndex = 67
        Me.lblFKrist9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFMet9
        '
        Me.lblFMet9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblFMet9.Location = New System.Drawing.Point(568, 96)
        Me.lblFMet9.Name = "lblFMet9"
        Me.lblFMet9.Size = New System.Drawing.Size(72, 16)
        Me.lblFMet9.TabIndex = 66
        Me.lblFMet9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFSinn6
        '
        Me.lblFSinn6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblFSinn6.ForeColor = System.Drawing.Color.Green
        Me.lblFSinn6.Location = New System.Drawing.Point(384, 192)
        Me.lblFSinn6.Name = "lblFSinn6"
        Me.lblFSinn6.Size = New System.Drawing.Size(32, 16)
        Me.lblFSinn6.TabIndex = 65
        Me.lblFSinn6.Text = "Ja"
        Me.lblFSinn6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFDeut6
        '
        Me.lblFDeut6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblFDeut6.Location = New System.Drawing.Point(304, 192)
        Me.lblFDeut6.Name = "lblFDeut6"
        Me.lblFDeut6.Size = New System.Drawing.Size(72, 16)
        Me.lblFDeut6.TabIndex = 64
        Me.lblFDeut6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFKrist6
        '
        Me.lblFKrist6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblFKrist6.Location = New System.Drawing.Point(224, 192)
        Me.lblFKrist6.Name = "lblFKrist6"
        Me.lblFKrist6.Size = New System.Drawing.Size(72, 16)
        Me.lblFKrist6.TabIndex = 63
        Me.lblFKrist6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFMet6
        '
        Me.lblFMet6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblFMet6.Location = New System.Drawing.Point(144, 192)
        Me.lblFMet6.Name = "lblFMet6"
        Me.lblFMet6.Size = New System.Drawing.Size(72, 16)
        Me.lblFMet6.TabIndex = 62
        Me.lblFMet6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFSinn5
        '
        Me.lblFSinn5.BackColor = System.Drawing.Color.White
        Me.lblFSinn5.ForeColor = System.Drawing.Color.Green
        Me.lblFSinn5.Location = New System.Drawing.Point(384, 168)
        Me.lblFSinn5.Name = "lblFSinn5"
        Me.lblFSinn5.Size = New System.Drawing.Size(32, 16)
        Me.lblFSinn5.TabIndex = 61
        Me.lblFSinn5.Text = "Ja"
        Me.lblFSinn5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFDeut5
        '
        Me.lblFDeut5.BackColor = System.Drawing.Color.White
        Me.lblFDeut5.Location = New System.Drawing.Point(304, 168)
        Me.lblFDeut5.Name = "lblFDeut5"
        Me.lblFDeut5.Size = New System.Drawing.Size(72, 16)
        Me.lblFDeut5.TabIndex = 60
        Me.lblFDeut5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFKrist5
        '
        Me.lblFKrist5.BackColor = System.Drawing.Color.White
        Me.lblFKrist5.Location = New System.Drawing.Point(224, 168)
        Me.lblFKrist5.Name = "lblFKrist5"
        Me.lblFKrist5.Size = New System.Drawing.Size(72, 16)
        Me.lblFKrist5.TabIndex = 59
        Me.lblFKrist5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFMet5
        '
        Me.lblFMet5.BackColor = System.Drawing.Color.White
        Me.lblFMet5.Location = New System.Drawing.Point(144, 168)
        Me.lblFMet5.Name = "lblFMet5"
        Me.lblFMet5.Size = New System.Drawing.Size(72, 16)
        Me.lblFMet5.TabIndex = 58
        Me.lblFMet5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFSinn4
        '
        Me.lblFSinn4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblFSinn4.ForeColor = System.Drawing.Color.Green
        Me.lblFSinn4.Location = New System.Drawing.Point(384, 144)
        Me.lblFSinn4.Name = "lblFSinn4"
        Me.lblFSinn4.Size = New System.Drawing.Size(32, 16)
        Me.lblFSinn4.TabIndex = 57
        Me.lblFSinn4.Text = "Ja"
        Me.lblFSinn4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFDeut4
        '
        Me.lblFDeut4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblFDeut4.Location = New System.Drawing.Point(304, 144)
        Me.lblFDeut4.Name = "lblFDeut4"
        Me.lblFDeut4.Size = New System.Drawing.Size(72, 16)
        Me.lblFDeut4.TabIndex = 56
        Me.lblFDeut4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFKrist4
        '
        Me.lblFKrist4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblFKrist4.Location = New System.Drawing.Point(224, 144)
        Me.lblFKrist4.Name = "lblFKrist4"
        Me.lblFKrist4.Size = New System.Drawing.Size(72, 16)
        Me.lblFKrist4.TabIndex = 55
        Me.lblFKrist4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFMet4
        '
        Me.lblFMet4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblFMet4.Location = New System.Drawing.Point(144, 144)
        Me.lblFMet4.Name = "lblFMet4"
        Me.lblFMet4.Size = New System.Drawing.Size(72, 16)
        Me.lblFMet4.TabIndex = 54
        Me.lblFMet4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFSinn3
        '
        Me.lblFSinn3.BackColor = System.Drawing.Color.White
        Me.lblFSinn3.ForeColor = System.Drawing.Color.Green
        Me.lblFSinn3.Location = New System.Drawing.Point(384, 120)
        Me.lblFSinn3.Name = "lblFSinn3"
        Me.lblFSinn3.Size = New System.Drawing.Size(32, 16)
        Me.lblFSinn3.TabIndex = 53
        Me.lblFSinn3.Text = "Ja"
        Me.lblFSinn3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFDeut3
        '
        Me.lblFDeut3.BackColor = System.Drawing.Color.White
        Me.lblFDeut3.Location = New System.Drawing.Point(304, 120)
        Me.lblFDeut3.Name = "lblFDeut3"
        Me.lblFDeut3.Size = New System.Drawing.Size(72, 16)
        Me.lblFDeut3.TabIndex = 52
        Me.lblFDeut3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFKrist3
        '
        Me.lblFKrist3.BackColor = System.Drawing.Color.White
        Me.lblFKrist3.Location = New System.Drawing.Point(224, 120)
        Me.lblFKrist3.Name = "lblFKrist3"
        Me.lblFKrist3.Size = New System.Drawing.Size(72, 16)
        Me.lblFKrist3.TabIndex = 51
        Me.lblFKrist3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFMet3
        '
        Me.lblFMet3.BackColor = System.Drawing.Color.White
        Me.lblFMet3.Location = New System.Drawing.Point(144, 120)
        Me.lblFMet3.Name = "lblFMet3"
        Me.lblFMet3.Size = New System.Drawing.Size(72, 16)
        Me.lblFMet3.TabIndex = 50
        Me.lblFMet3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label118
        '
        Me.Label118.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label118.Location = New System.Drawing.Point(808, 24)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(32, 40)
        Me.Label118.TabIndex = 49
        Me.Label118.Text = "Sinn- voll?"
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFSinn2
        '
        Me.lblFSinn2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblFSinn2.ForeColor = System.Drawing.Color.Green
        Me.lblFSinn2.Location = New System.Drawing.Point(384, 96)
        Me.lblFSinn2.Name = "lblFSinn2"
        Me.lblFSinn2.Size = New System.Drawing.Size(32, 16)
        Me.lblFSinn2.TabIndex = 48
        Me.lblFSinn2.Text = "Ja"
        Me.lblFSinn2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFDeut2
        '
        Me.lblFDeut2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblFDeut2.Location = New System.Drawing.Point(304, 96)
        Me.lblFDeut2.Name = "lblFDeut2"
        Me.lblFDeut2.Size = New System.Drawing.Size(72, 16)
        Me.lblFDeut2.TabIndex = 47
        Me.lblFDeut2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFKrist2
        '
        Me.lblFKrist2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblFKrist2.Location = New System.Drawing.Point(224, 96)
        Me.lblFKrist2.Name = "lblFKrist2"
        Me.lblFKrist2.Size = New System.Drawing.Size(72, 16)
        Me.lblFKrist2.TabIndex = 46
        Me.lblFKrist2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFMet2
        '
        Me.lblFMet2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblFMet2.Location = New System.Drawing.Point(144, 96)
        Me.lblFMet2.Name = "lblFMet2"
        Me.lblFMet2.Size = New System.Drawing.Size(72, 16)
        Me.lblFMet2.TabIndex = 45
        Me.lblFMet2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFSinn8
        '
        Me.lblFSinn8.BackColor = System.Drawing.Color.White
        Me.lblFSinn8.ForeColor = System.Drawing.Color.Green
        Me.lblFSinn8.Location = New System.Drawing.Point(808, 72)
        Me.lblFSinn8.Name = "lblFSinn8"
        Me.lblFSinn8.Size = New System.Drawing.Size(32, 16)
        Me.lblFSinn8.TabIndex = 44
        Me.lblFSinn8.Text = "Ja"
        Me.lblFSinn8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFDeut8
        '
        Me.lblFDeut8.BackColor = System.Drawing.Color.White
        Me.lblFDeut8.Location = New System.Drawing.Point(728, 72)
        Me.lblFDeut8.Name = "lblFDeut8"
        Me.lblFDeut8.Size = New System.Drawing.Size(72, 16)
        Me.lblFDeut8.TabIndex = 43
        Me.lblFDeut8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFKrist8
        '
        Me.lblFKrist8.BackColor = System.Drawing.Color.White
        Me.lblFKrist8.Location = New System.Drawing.Point(648, 72)
        Me.lblFKrist8.Name = "lblFKrist8"
        Me.lblFKrist8.Size = New System.Drawing.Size(72, 16)
        Me.lblFKrist8.TabIndex = 42
        Me.lblFKrist8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFMet8
        '
        Me.lblFMet8.BackColor = System.Drawing.Color.White
        Me.lblFMet8.Location = New System.Drawing.Point(568, 72)
        Me.lblFMet8.Name = "lblFMet8"
        Me.lblFMet8.Size = New System.Drawing.Size(72, 16)
        Me.lblFMet8.TabIndex = 41
        Me.lblFMet8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label104
        '
        Me.Label104.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label104.Location = New System.Drawing.Point(648, 48)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(72, 16)
        Me.Label104.TabIndex = 40
        Me.Label104.Text = "Kristall"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label105
        '
        Me.Label105.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label105.Location = New System.Drawing.Point(728, 48)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(72, 16)
        Me.Label105.TabIndex = 39
        Me.Label105.Text = "Deuterium"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label106
        '
        Me.Label106.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label106.Location = New System.Drawing.Point(568, 48)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(72, 16)
        Me.Label106.TabIndex = 38
        Me.Label106.Text = "Metall"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label112
        '
        Me.Label112.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label112.Location = New System.Drawing.Point(568, 24)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(232, 16)
        Me.Label112.TabIndex = 36
        Me.Label112.Text = "Aufbaukosten nächstes Level:"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFSinn1
        '
        Me.lblFSinn1.BackColor = System.Drawing.Color.White
        Me.lblFSinn1.ForeColor = System.Drawing.Color.Green
        Me.lblFSinn1.Location = New System.Drawing.Point(384, 72)
        Me.lblFSinn1.Name = "lblFSinn1"
        Me.lblFSinn1.Size = New System.Drawing.Size(32, 16)
        Me.lblFSinn1.TabIndex = 35
        Me.lblFSinn1.Text = "Ja"
        Me.lblFSinn1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFDeut1
        '
        Me.lblFDeut1.BackColor = System.Drawing.Color.White
        Me.lblFDeut1.Location = New System.Drawing.Point(304, 72)
        Me.lblFDeut1.Name = "lblFDeut1"
        Me.lblFDeut1.Size = New System.Drawing.Size(72, 16)
        Me.lblFDeut1.TabIndex = 34
        Me.lblFDeut1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFKrist1
        '
        Me.lblFKrist1.BackColor = System.Drawing.Color.White
        Me.lblFKrist1.Location = New System.Drawing.Point(224, 72)
        Me.lblFKrist1.Name = "lblFKrist1"
        Me.lblFKrist1.Size = New System.Drawing.Size(72, 16)
        Me.lblFKrist1.TabIndex = 33
        Me.lblFKrist1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFMet1
        '
        Me.lblFMet1.BackColor = System.Drawing.Color.White
        Me.lblFMet1.Location = New System.Drawing.Point(144, 72)
        Me.lblFMet1.Name = "lblFMet1"
        Me.lblFMet1.Size = New System.Drawing.Size(72, 16)
        Me.lblFMet1.TabIndex = 32
        Me.lblFMet1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label95
        '
        Me.Label95.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label95.Location = New System.Drawing.Point(224, 48)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(72, 16)
        Me.Label95.TabIndex = 31
        Me.Label95.Text = "Kristall"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label94
        '
        Me.Label94.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label94.Location = New System.Drawing.Point(304, 48)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(72, 16)
        Me.Label94.TabIndex = 30
        Me.Label94.Text = "Deuterium"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label93
        '
        Me.Label93.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label93.Location = New System.Drawing.Point(144, 48)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(72, 16)
        Me.Label93.TabIndex = 29
        Me.Label93.Text = "Metall"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label92
        '
        Me.Label92.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label92.Location = New System.Drawing.Point(384, 24)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(32, 40)
        Me.Label92.TabIndex = 28
        Me.Label92.Text = "Sinn- voll?"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label91
        '
        Me.Label91.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label91.Location = New System.Drawing.Point(144, 24)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(232, 16)
        Me.Label91.TabIndex = 27
        Me.Label91.Text = "Aufbaukosten nächstes Level:"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label90
        '
        Me.Label90.Location = New System.Drawing.Point(424, 192)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(104, 16)
        Me.Label90.TabIndex = 26
        Me.Label90.Text = "Plasmatechnik "
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label89
        '
        Me.Label89.Location = New System.Drawing.Point(424, 240)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(104, 16)
        Me.Label89.TabIndex = 25
        Me.Label89.Text = "Gravitonforschung"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label88
        '
        Me.Label88.Location = New System.Drawing.Point(424, 144)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(104, 16)
        Me.Label88.TabIndex = 24
        Me.Label88.Text = "Lasertechnik"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label87
        '
        Me.Label87.Location = New System.Drawing.Point(424, 96)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(104, 16)
        Me.Label87.TabIndex = 23
        Me.Label87.Text = "Impulstriebwerk"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label86
        '
        Me.Label86.Location = New System.Drawing.Point(424, 120)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(104, 16)
        Me.Label86.TabIndex = 22
        Me.Label86.Text = "Hyperraumantrieb"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label85
        '
        Me.Label85.Location = New System.Drawing.Point(424, 72)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(104, 16)
        Me.Label85.TabIndex = 21
        Me.Label85.Text = "Verbrennungstrieb"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label84
        '
        Me.Label84.Location = New System.Drawing.Point(8, 216)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(96, 16)
        Me.Label84.TabIndex = 20
        Me.Label84.Text = "Hyperraumtechnik"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label83
        '
        Me.Label83.Location = New System.Drawing.Point(8, 192)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(96, 16)
        Me.Label83.TabIndex = 19
        Me.Label83.Text = "Energietechnik"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label82
        '
        Me.Label82.Location = New System.Drawing.Point(8, 168)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(96, 16)
        Me.Label82.TabIndex = 18
        Me.Label82.Text = "Raumschiffpanzer"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label81
        '
        Me.Label81.Location = New System.Drawing.Point(8, 144)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(96, 16)
        Me.Label81.TabIndex = 17
        Me.Label81.Text = "Schildtechnik"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label80
        '
        Me.Label80.Location = New System.Drawing.Point(8, 120)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(96, 16)
        Me.Label80.TabIndex = 16
        Me.Label80.Text = "Waffentechnik"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label79
        '
        Me.Label79.Location = New System.Drawing.Point(8, 96)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(96, 16)
        Me.Label79.TabIndex = 15
        Me.Label79.Text = "Computertechnik"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label78
        '
        Me.Label78.Location = New System.Drawing.Point(8, 72)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(96, 16)
        Me.Label78.TabIndex = 14
        Me.Label78.Text = "Spionagetechnik"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtFStufe13
        '
        Me.txtFStufe13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFStufe13.Location = New System.Drawing.Point(528, 190)
        Me.txtFStufe13.MaxLength = 2
        Me.txtFStufe13.Name = "txtFStufe13"
        Me.txtFStufe13.Size = New System.Drawing.Size(32, 20)
        Me.txtFStufe13.TabIndex = 12
        Me.txtFStufe13.Text = "0"
        '
        'txtFStufe12
        '
        Me.txtFStufe12.Location = New System.Drawing.Point(528, 166)
        Me.txtFStufe12.MaxLength = 2
        Me.txtFStufe12.Name = "txtFStufe12"
        Me.txtFStufe12.Size = New System.Drawing.Size(32, 20)
        Me.txtFStufe12.TabIndex = 11
        Me.txtFStufe12.Text = "0"
        '
        'txtFStufe11
        '
        Me.txtFStufe11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFStufe11.Location = New System.Drawing.Point(528, 142)
        Me.txtFStufe11.MaxLength = 2
        Me.txtFStufe11.Name = "txtFStufe11"
        Me.txtFStufe11.Size = New System.Drawing.Size(32, 20)
        Me.txtFStufe11.TabIndex = 10
        Me.txtFStufe11.Text = "0"
        '
        'txtFStufe10
        '
        Me.txtFStufe10.Location = New System.Drawing.Point(528, 118)
        Me.txtFStufe10.MaxLength = 2
        Me.txtFStufe10.Name = "txtFStufe10"
        Me.txtFStufe10.Size = New System.Drawing.Size(32, 20)
        Me.txtFStufe10.TabIndex = 9
        Me.txtFStufe10.Text = "0"
        '
        'txtFStufe9
        '
        Me.txtFStufe9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFStufe9.Location = New System.Drawing.Point(528, 94)
        Me.txtFStufe9.MaxLength = 2
        Me.txtFStufe9.Name = "txtFStufe9"
        Me.txtFStufe9.Size = New System.Drawing.Size(32, 20)
        Me.txtFStufe9.TabIndex = 8
        Me.txtFStufe9.Text = "0"
        '
        'txtFStufe8
        '
        Me.txtFStufe8.Location = New System.Drawing.Point(528, 70)
        Me.txtFStufe8.MaxLength = 2
        Me.txtFStufe8.Name = "txtFStufe8"
        Me.txtFStufe8.Size = New System.Drawing.Size(32, 20)
        Me.txtFStufe8.TabIndex = 7
        Me.txtFStufe8.Text = "0"
        '
        'txtFStufe7
        '
        Me.txtFStufe7.Location = New System.Drawing.Point(104, 214)
        Me.txtFStufe7.MaxLength = 2
        Me.txtFStufe7.Name = "txtFStufe7"
        Me.txtFStufe7.Size = New System.Drawing.Size(32, 20)
        Me.txtFStufe7.TabIndex = 6
        Me.txtFStufe7.Text = "0"
        '
        'txtFStufe6
        '
        Me.txtFStufe6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFStufe6.Location = New System.Drawing.Point(104, 190)
        Me.txtFStufe6.MaxLength = 2
        Me.txtFStufe6.Name = "txtFStufe6"
        Me.txtFStufe6.Size = New System.Drawing.Size(32, 20)
        Me.txtFStufe6.TabIndex = 5
        Me.txtFStufe6.Text = "0"
        '
        'txtFStufe5
        '
        Me.txtFStufe5.Location = New System.Drawing.Point(104, 166)
        Me.txtFStufe5.MaxLength = 2
        Me.txtFStufe5.Name = "txtFStufe5"
        Me.txtFStufe5.Size = New System.Drawing.Size(32, 20)
        Me.txtFStufe5.TabIndex = 4
        Me.txtFStufe5.Text = "0"
        '
        'txtFStufe4
        '
        Me.txtFStufe4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFStufe4.Location = New System.Drawing.Point(104, 142)
        Me.txtFStufe4.MaxLength = 2
        Me.txtFStufe4.Name = "txtFStufe4"
        Me.txtFStufe4.Size = New System.Drawing.Size(32, 20)
        Me.txtFStufe4.TabIndex = 3
        Me.txtFStufe4.Text = "0"
        '
        'txtFStufe3
        '
        Me.txtFStufe3.Location = New System.Drawing.Point(104, 118)
        Me.txtFStufe3.MaxLength = 2
        Me.txtFStufe3.Name = "txtFStufe3"
        Me.txtFStufe3.Size = New System.Drawing.Size(32, 20)
        Me.txtFStufe3.TabIndex = 2
        Me.txtFStufe3.Text = "0"
        '
        'txtFStufe2
        '
        Me.txtFStufe2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFStufe2.Location = New System.Drawing.Point(104, 94)
        Me.txtFStufe2.MaxLength = 2
        Me.txtFStufe2.Name = "txtFStufe2"
        Me.txtFStufe2.Size = New System.Drawing.Size(32, 20)
        Me.txtFStufe2.TabIndex = 1
        Me.txtFStufe2.Text = "0"
        '
        'txtFStufe1
        '
        Me.txtFStufe1.Location = New System.Drawing.Point(104, 70)
        Me.txtFStufe1.MaxLength = 2
        Me.txtFStufe1.Name = "txtFStufe1"
        Me.txtFStufe1.Size = New System.Drawing.Size(32, 20)
        Me.txtFStufe1.TabIndex = 0
        Me.txtFStufe1.Text = "0"
        '
        'TauschOMat
        '
        Me.TauschOMat.Controls.Add(Me.GroupBox3)
        Me.TauschOMat.Controls.Add(Me.GroupBox2)
        Me.TauschOMat.Controls.Add(Me.GroupBox1)
        Me.TauschOMat.Location = New System.Drawing.Point(4, 40)
        Me.TauschOMat.Name = "TauschOMat"
        Me.TauschOMat.Size = New System.Drawing.Size(856, 364)
        Me.TauschOMat.TabIndex = 0
        Me.TauschOMat.Text = "Tausch-O-Mat"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.cmbRes)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.txtVmet)
        Me.GroupBox3.Controls.Add(Me.cmbVerh)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.txtVdeut)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.txtVkrist)
        Me.GroupBox3.Controls.Add(Me.lblgewverh)
        Me.GroupBox3.Controls.Add(Me.txtEing)
        Me.GroupBox3.Location = New System.Drawing.Point(136, 16)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(400, 136)
        Me.GroupBox3.TabIndex = 26
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Tausch-O-Mat"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(352, 104)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(24, 24)
        Me.Label9.TabIndex = 21
        Me.Label9.Text = "%"
        '
        'cmbRes
        '
        Me.cmbRes.Items.AddRange(New Object() {"Metall", "Kristall", "Deuterium"})
        Me.cmbRes.Location = New System.Drawing.Point(184, 72)
        Me.cmbRes.Name = "cmbRes"
        Me.cmbRes.Size = New System.Drawing.Size(96, 21)
        Me.cmbRes.TabIndex = 20
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(184, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 16)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "Kristall (2)"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(288, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 16)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "Deuterium (1)"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtVmet
        '
        Me.txtVmet.Location = New System.Drawing.Point(80, 48)
        Me.txtVmet.MaxLength = 4
        Me.txtVmet.Name = "txtVmet"
    End Sub

#End Region

End Class
