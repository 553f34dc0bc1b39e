Imports System.Math
Imports System.ComponentModel
Imports System.Drawing.Printing


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Vom Designer generierter Code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart15()
        txtFlSchl1.Name = "txtFlSchl1"
        txtFlSchl1.Size = New System.Drawing.Size(72, 20)
        txtFlSchl1.TabIndex = 6
        txtFlSchl1.Text = "0"
        txtFlKreu2.Location = New System.Drawing.Point(200, 136)
        txtFlKreu2.MaxLength = 6
        txtFlKreu2.Name = "txtFlKreu2"
        txtFlKreu2.Size = New System.Drawing.Size(72, 20)
        txtFlKreu2.TabIndex = 17
        txtFlKreu2.Text = "0"
        txtFlKreu3.Location = New System.Drawing.Point(280, 136)
        txtFlKreu3.MaxLength = 6
        txtFlKreu3.Name = "txtFlKreu3"
        txtFlKreu3.Size = New System.Drawing.Size(72, 20)
        txtFlKreu3.TabIndex = 29
        txtFlKreu3.Text = "0"
        txtFlKreu1.Location = New System.Drawing.Point(120, 136)
        txtFlKreu1.MaxLength = 6
        txtFlKreu1.Name = "txtFlKreu1"
        txtFlKreu1.Size = New System.Drawing.Size(72, 20)
        txtFlKreu1.TabIndex = 5
        txtFlKreu1.Text = "0"
        txtFlSJgr2.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        txtFlSJgr2.Location = New System.Drawing.Point(200, 112)
        txtFlSJgr2.MaxLength = 6
        txtFlSJgr2.Name = "txtFlSJgr2"
        txtFlSJgr2.Size = New System.Drawing.Size(72, 20)
        txtFlSJgr2.TabIndex = 16
        txtFlSJgr2.Text = "0"
        txtFlSJgr3.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        txtFlSJgr3.Location = New System.Drawing.Point(280, 112)
        txtFlSJgr3.MaxLength = 6
        txtFlSJgr3.Name = "txtFlSJgr3"
        txtFlSJgr3.Size = New System.Drawing.Size(72, 20)
        txtFlSJgr3.TabIndex = 28
        txtFlSJgr3.Text = "0"
        txtFlSJgr1.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        txtFlSJgr1.Location = New System.Drawing.Point(120, 112)
        txtFlSJgr1.MaxLength = 6
        txtFlSJgr1.Name = "txtFlSJgr1"
        txtFlSJgr1.Size = New System.Drawing.Size(72, 20)
        txtFlSJgr1.TabIndex = 4
        txtFlSJgr1.Text = "0"
        txtFlLJgr2.Location = New System.Drawing.Point(200, 88)
        txtFlLJgr2.MaxLength = 6
        txtFlLJgr2.Name = "txtFlLJgr2"
        txtFlLJgr2.Size = New System.Drawing.Size(72, 20)
        txtFlLJgr2.TabIndex = 15
        txtFlLJgr2.Text = "0"
        txtFlLJgr3.Location = New System.Drawing.Point(280, 88)
        txtFlLJgr3.MaxLength = 6
        txtFlLJgr3.Name = "txtFlLJgr3"
        txtFlLJgr3.Size = New System.Drawing.Size(72, 20)
        txtFlLJgr3.TabIndex = 27
        txtFlLJgr3.Text = "0"
        txtFlLJgr1.Location = New System.Drawing.Point(120, 88)
        txtFlLJgr1.MaxLength = 6
        txtFlLJgr1.Name = "txtFlLJgr1"
        txtFlLJgr1.Size = New System.Drawing.Size(72, 20)
        txtFlLJgr1.TabIndex = 3
        txtFlLJgr1.Text = "0"
        txtFlGrTrans2.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        txtFlGrTrans2.Location = New System.Drawing.Point(200, 64)
        txtFlGrTrans2.MaxLength = 6
        txtFlGrTrans2.Name = "txtFlGrTrans2"
        txtFlGrTrans2.Size = New System.Drawing.Size(72, 20)
        txtFlGrTrans2.TabIndex = 14
        txtFlGrTrans2.Text = "0"
        txtFlGrTrans3.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        txtFlGrTrans3.Location = New System.Drawing.Point(280, 64)
        txtFlGrTrans3.MaxLength = 6
        txtFlGrTrans3.Name = "txtFlGrTrans3"
        txtFlGrTrans3.Size = New System.Drawing.Size(72, 20)
        txtFlGrTrans3.TabIndex = 26
        txtFlGrTrans3.Text = "0"
        txtFlGrTrans1.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        txtFlGrTrans1.Location = New System.Drawing.Point(120, 64)
        txtFlGrTrans1.MaxLength = 6
        txtFlGrTrans1.Name = "txtFlGrTrans1"
        txtFlGrTrans1.Size = New System.Drawing.Size(72, 20)
        txtFlGrTrans1.TabIndex = 2
        txtFlGrTrans1.Text = "0"
        txtFlKlTrans2.Location = New System.Drawing.Point(200, 40)
        txtFlKlTrans2.MaxLength = 6
        txtFlKlTrans2.Name = "txtFlKlTrans2"
        txtFlKlTrans2.Size = New System.Drawing.Size(72, 20)
        txtFlKlTrans2.TabIndex = 13
        txtFlKlTrans2.Text = "0"
        txtFlKlTrans3.Location = New System.Drawing.Point(280, 40)
        txtFlKlTrans3.MaxLength = 6
        txtFlKlTrans3.Name = "txtFlKlTrans3"
        txtFlKlTrans3.Size = New System.Drawing.Size(72, 20)
        txtFlKlTrans3.TabIndex = 25
        txtFlKlTrans3.Text = "0"
        txtFlKlTrans1.Location = New System.Drawing.Point(120, 40)
        txtFlKlTrans1.MaxLength = 6
        txtFlKlTrans1.Name = "txtFlKlTrans1"
        txtFlKlTrans1.Size = New System.Drawing.Size(72, 20)
        txtFlKlTrans1.TabIndex = 1
        txtFlKlTrans1.Text = "0"
        lblFlotteP9.BackColor = System.Drawing.Color.White
        lblFlotteP9.Location = New System.Drawing.Point(760, 16)
        lblFlotteP9.Name = "lblFlotteP9"
        lblFlotteP9.Size = New System.Drawing.Size(72, 16)
        lblFlotteP9.TabIndex = 65
        lblFlotteP9.Text = "0"
        lblFlotteP8.BackColor = System.Drawing.Color.White
        lblFlotteP8.Location = New System.Drawing.Point(680, 16)
        lblFlotteP8.Name = "lblFlotteP8"
        lblFlotteP8.Size = New System.Drawing.Size(72, 16)
        lblFlotteP8.TabIndex = 64
        lblFlotteP8.Text = "0"
        lblFlotteP7.BackColor = System.Drawing.Color.White
        lblFlotteP7.Location = New System.Drawing.Point(600, 16)
        lblFlotteP7.Name = "lblFlotteP7"
        lblFlotteP7.Size = New System.Drawing.Size(72, 16)
        lblFlotteP7.TabIndex = 63
        lblFlotteP7.Text = "0"
        lblFlotteP6.BackColor = System.Drawing.Color.White
        lblFlotteP6.Location = New System.Drawing.Point(520, 16)
        lblFlotteP6.Name = "lblFlotteP6"
        lblFlotteP6.Size = New System.Drawing.Size(72, 16)
        lblFlotteP6.TabIndex = 62
        lblFlotteP6.Text = "0"
        lblFlotteP5.BackColor = System.Drawing.Color.White
        lblFlotteP5.Location = New System.Drawing.Point(440, 16)
        lblFlotteP5.Name = "lblFlotteP5"
        lblFlotteP5.Size = New System.Drawing.Size(72, 16)
        lblFlotteP5.TabIndex = 61
        lblFlotteP5.Text = "0"
        lblFlotteP4.BackColor = System.Drawing.Color.White
        lblFlotteP4.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        lblFlotteP4.Location = New System.Drawing.Point(360, 16)
        lblFlotteP4.Name = "lblFlotteP4"
        lblFlotteP4.Size = New System.Drawing.Size(72, 16)
        lblFlotteP4.TabIndex = 60
        lblFlotteP4.Text = "0"
        lblFlotteP3.BackColor = System.Drawing.Color.White
        lblFlotteP3.Location = New System.Drawing.Point(280, 16)
        lblFlotteP3.Name = "lblFlotteP3"
        lblFlotteP3.Size = New System.Drawing.Size(72, 16)
        lblFlotteP3.TabIndex = 59
        lblFlotteP3.Text = "0"
        lblFlotteP2.BackColor = System.Drawing.Color.White
        lblFlotteP2.Location = New System.Drawing.Point(200, 16)
        lblFlotteP2.Name = "lblFlotteP2"
        lblFlotteP2.Size = New System.Drawing.Size(72, 16)
        lblFlotteP2.TabIndex = 58
        lblFlotteP2.Text = "0"
        lblFlotteP1.BackColor = System.Drawing.Color.White
        lblFlotteP1.Location = New System.Drawing.Point(120, 16)
        lblFlotteP1.Name = "lblFlotteP1"
        lblFlotteP1.Size = New System.Drawing.Size(72, 16)
        lblFlotteP1.TabIndex = 57
        lblFlotteP1.Text = "0"
        Label208.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Label208.Location = New System.Drawing.Point(16, 304)
        Label208.Name = "Label208"
        Label208.Size = New System.Drawing.Size(96, 16)
        Label208.TabIndex = 47
        Label208.Text = "Spiosonden"
        Label208.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label210.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Label210.Location = New System.Drawing.Point(16, 280)
        Label210.Name = "Label210"
        Label210.Size = New System.Drawing.Size(96, 16)
        Label210.TabIndex = 46
        Label210.Text = "Recycler "
        Label210.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label212.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Label212.Location = New System.Drawing.Point(16, 258)
        Label212.Name = "Label212"
        Label212.Size = New System.Drawing.Size(96, 16)
        Label212.TabIndex = 45
        Label212.Text = "Kolo-Schiff"
        Label212.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label213.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Label213.Location = New System.Drawing.Point(16, 234)
        Label213.Name = "Label213"
        Label213.Size = New System.Drawing.Size(96, 16)
        Label213.TabIndex = 44
        Label213.Text = "RIP / TS"
        Label213.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label214.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Label214.Location = New System.Drawing.Point(16, 210)
        Label214.Name = "Label214"
        Label214.Size = New System.Drawing.Size(96, 16)
        Label214.TabIndex = 42
        Label214.Text = "Zerstörer"
        Label214.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label215.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Label215.Location = New System.Drawing.Point(16, 186)
        Label215.Name = "Label215"
        Label215.Size = New System.Drawing.Size(96, 16)
        Label215.TabIndex = 40
        Label215.Text = "Bomber"
        Label215.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label216.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Label216.Location = New System.Drawing.Point(16, 162)
        Label216.Name = "Label216"
        Label216.Size = New System.Drawing.Size(96, 16)
        Label216.TabIndex = 39
        Label216.Text = "Schlachter"
        Label216.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label219.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Label219.Location = New System.Drawing.Point(16, 138)
        Label219.Name = "Label219"
        Label219.Size = New System.Drawing.Size(96, 16)
        Label219.TabIndex = 37
        Label219.Text = "Kreuzer"
        Label219.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label228.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Label228.Location = New System.Drawing.Point(16, 114)
        Label228.Name = "Label228"
        Label228.Size = New System.Drawing.Size(96, 16)
        Label228.TabIndex = 35
        Label228.Text = "Schw. Jgr."
        Label228.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label238.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Label238.Location = New System.Drawing.Point(16, 90)
        Label238.Name = "Label238"
        Label238.Size = New System.Drawing.Size(96, 16)
        Label238.TabIndex = 33
        Label238.Text = "Leichter Jgr."
        Label238.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label240.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Label240.Location = New System.Drawing.Point(16, 66)
        Label240.Name = "Label240"
        Label240.Size = New System.Drawing.Size(96, 16)
        Label240.TabIndex = 30
        Label240.Text = "Gr. Transport."
        Label240.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label242.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Label242.Location = New System.Drawing.Point(16, 42)
        Label242.Name = "Label242"
        Label242.Size = New System.Drawing.Size(96, 16)
        Label242.TabIndex = 28
        Label242.Text = "Kl. Transport."
        Label242.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Help.Controls.Add(GroupBox11)
        Help.Controls.Add(GroupBox10)
        Help.Location = New System.Drawing.Point(4, 40)
        Help.Name = "Help"
        Help.Size = New System.Drawing.Size(856, 364)
        Help.TabIndex = 3
        Help.Text = "Info"
        GroupBox11.Controls.Add(llblNoMoreP)
        GroupBox11.Controls.Add(RichTextBox1)
        GroupBox11.Location = New System.Drawing.Point(8, 8)
        GroupBox11.Name = "GroupBox11"
        GroupBox11.Size = New System.Drawing.Size(832, 216)
        GroupBox11.TabIndex = 2
        GroupBox11.TabStop = False
        GroupBox11.Text = "Sonstiges"
        llblNoMoreP.BackColor = System.Drawing.Color.White
        llblNoMoreP.Location = New System.Drawing.Point(16, 160)
        llblNoMoreP.Name = "llblNoMoreP"
        llblNoMoreP.Size = New System.Drawing.Size(800, 16)
        llblNoMoreP.TabIndex = 1
        llblNoMoreP.TabStop = True
        llblNoMoreP.Text = "http://paste.example"
        RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        RichTextBox1.Location = New System.Drawing.Point(16, 24)
        RichTextBox1.Name = "RichTextBox1"
        RichTextBox1.Size = New System.Drawing.Size(800, 136)
        RichTextBox1.TabIndex = 0
        RichTextBox1.Text = "NoMorePasting" & Microsoft.VisualBasic.ChrW(10) & Microsoft.VisualBasic.ChrW(10) & "NoMorePasting" &
            " ist ein freier „Paste Bin Service"" im dem Ihr eure Paste-Schnipsel, wie zum Beisp" &
            "iel Spionageberichte etc... pasten könnt, um sie anderen zu zeigen." & Microsoft.VisualBasic.ChrW(10) & "Gewöhnlich in IRC o" &
            "der anderen Chats." & Microsoft.VisualBasic.ChrW(10) & Microsoft.VisualBasic.ChrW(10) & "Du brauchst dich hiefür nicht anzumelden o" &
            "der etwas zu bezahlen, paste einfach deinen Bericht etc." & Microsoft.VisualBasic.ChrW(10) & "Du bekommst einen L" &
            "ink zu deinem Bericht etc., den du in jedem Chatroom einfügen kannst, und du wir" &
            "st niemanden mit ""flooding"" stören." & Microsoft.VisualBasic.ChrW(10) & Microsoft.VisualBasic.ChrW(10) & "Wenn du jemanden siehst, der g" &
            "erade einen Channel „floodet"" gib ihm einfach den Link zu dieser Seite. Dies ist d" &
            "ie einfache Alternative zu #flood, besonders auf Servern, auf denen „Flooder"" gebann" &
            "t werden."
        GroupBox10.Controls.Add(llblOGameNet)
        GroupBox10.Controls.Add(llblQuakeNet)
        GroupBox10.Controls.Add(Label150)
        GroupBox10.Controls.Add(Label145)
        GroupBox10.Controls.Add(Label144)
        GroupBox10.Controls.Add(llbfhoforum)
        GroupBox10.Controls.Add(Label43)
        GroupBox10.Controls.Add(llbfho)
        GroupBox10.Controls.Add(Label49)
        GroupBox10.Location = New System.Drawing.Point(8, 232)
        GroupBox10.Name = "GroupBox10"
        GroupBox10.Size = New System.Drawing.Size(832, 104)
        GroupBox10.TabIndex = 1
        GroupBox10.TabStop = False
        GroupBox10.Text = "Kontakt"
        llblOGameNet.BackColor = System.Drawing.Color.White
        llblOGameNet.Location = New System.Drawing.Point(360, 72)
        llblOGameNet.Name = "llblOGameNet"
        llblOGameNet.Size = New System.Drawing.Size(192, 16)
        llblOGameNet.TabIndex = 10
        llblOGameNet.TabStop = True
        llblOGameNet.Text = "Server: OGameNet || Channel: #FHO"
        llblOGameNet.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        llblQuakeNet.BackColor = System.Drawing.Color.White
        llblQuakeNet.Location = New System.Drawing.Point(360, 48)
        llblQuakeNet.Name = "llblQuakeNet"
        llblQuakeNet.Size = New System.Drawing.Size(192, 16)
        llblQuakeNet.TabIndex = 9
        llblQuakeNet.TabStop = True
        llblQuakeNet.Text = "Server: QuakeNet   || Channel: #FHO"
        llblQuakeNet.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label150.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Label150.Location = New System.Drawing.Point(360, 24)
        Label150.Name = "Label150"
        Label150.Size = New System.Drawing.Size(192, 16)
        Label150.TabIndex = 7
        Label150.Text = "IRC"
        Label150.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label145.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Label145.Location = New System.Drawing.Point(168, 24)
        Label145.Name = "Label145"
        Label145.Size = New System.Drawing.Size(152, 16)
        Label145.TabIndex = 6
        Label145.Text = "Forum"
        Label145.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label144.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Label144.Location = New System.Drawing.Point(16, 24)
        Label144.Name = "Label144"
        Label144.Size = New System.Drawing.Size(120, 16)
        Label144.TabIndex = 5
        Label144.Text = "Homepage"
        Label144.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        llbfhoforum.BackColor = System.Drawing.Color.White
        llbfhoforum.Location = New System.Drawing.Point(168, 48)
        llbfhoforum.Name = "llbfhoforum"
        llbfhoforum.RightToLeft = System.Windows.Forms.RightToLeft.No
        llbfhoforum.Size = New System.Drawing.Size(152, 16)
        llbfhoforum.TabIndex = 3
        llbfhoforum.TabStop = True
        llbfhoforum.Text = "http://forum.example"
        llbfhoforum.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label43.BackColor = System.Drawing.Color.White
        Label43.Location = New System.Drawing.Point(608, 72)
        Label43.Name = "Label43"
        Label43.Size = New System.Drawing.Size(208, 16)
        Label43.TabIndex = 1
        Label43.Text = "(C) 2004/2006 Max Mustermann (Player)"
        Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        llbfho.BackColor = System.Drawing.Color.White
        llbfho.Location = New System.Drawing.Point(16, 48)
        llbfho.Name = "llbfho"
        llbfho.Size = New System.Drawing.Size(120, 16)
        llbfho.TabIndex = 0
        llbfho.TabStop = True
        llbfho.Text = "http://home.example"
        llbfho.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label49.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Label49.Location = New System.Drawing.Point(608, 48)
        Label49.Name = "Label49"
        Label49.Size = New System.Drawing.Size(208, 16)
        Label49.TabIndex = 4
        Label49.Text = "Alle Angaben ohne Gewähr "
        Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Punkte1.Controls.Add(GroupBox49)
        Punkte1.Location = New System.Drawing.Point(4, 40)
        Punkte1.Name = "Punkte1"
        Punkte1.Size = New System.Drawing.Size(856, 364)
        Punkte1.TabIndex = 19
        Punkte1.Text = "Punkte1"
        'GroupBox49
        GroupBox49.BackColor = System.Drawing.SystemColors.Control
        GroupBox49.Controls.Add(lblPPunkteMV9)
        GroupBox49.Controls.Add(lblPPunkteMV8)
        GroupBox49.Controls.Add(lblPPunkteMV7)
        GroupBox49.Controls.Add(lblPPunkteMV6)
        GroupBox49.Controls.Add(lblPPunkteMV5)
        GroupBox49.Controls.Add(lblPPunkteMV4)
        GroupBox49.Controls.Add(lblPPunkteMV3)
        GroupBox49.Controls.Add(lblPPunkteMV2)
        GroupBox49.Controls.Add(lblPPunkteMV1)
        GroupBox49.Controls.Add(Label293)
        GroupBox49.Controls.Add(lblPPunkteM9)
        GroupBox49.Controls.Add(lblPPunkteM8)
        GroupBox49.Controls.Add(lblPPunkteM7)
        GroupBox49.Controls.Add(lblPPunkteM6)
        GroupBox49.Controls.Add(lblPPunkteM5)
        GroupBox49.Controls.Add(lblPPunkteM4)
        GroupBox49.Controls.Add(lblPPunkteM3)
        GroupBox49.Controls.Add(lblPPunkteM2)
        GroupBox49.Controls.Add(lblPPunkteM1)
        GroupBox49.Controls.Add(Label340)
        GroupBox49.Controls.Add(Label307)
        GroupBox49.Controls.Add(Label305)
        GroupBox49.Controls.Add(lblPPunkteV9)
        GroupBox49.Controls.Add(lblPPunkteV8)
        GroupBox49.Controls.Add(lblPPunkteV7)
        GroupBox49.Controls.Add(lblPPunkteV6)
        GroupBox49.Controls.Add(lblPPunkteV5)
        GroupBox49.Controls.Add(lblPPunkteV4)
        GroupBox49.Controls.Add(lblPPunkteV3)
        GroupBox49.Controls.Add(lblPPunkteV2)
        GroupBox49.Controls.Add(lblPPunkteV1)
        GroupBox49.Controls.Add(Label304)
        GroupBox49.Controls.Add(lblPPunkteG9)
        GroupBox49.Controls.Add(lblPPunkteG8)
        GroupBox49.Controls.Add(lblPPunkteG7)
        GroupBox49.Controls.Add(lblPPunkteG6)
        GroupBox49.Controls.Add(lblPPunkteG5)
        GroupBox49.Controls.Add(lblPPunkteG4)
        GroupBox49.Controls.Add(lblPPunkteG3)
        GroupBox49.Controls.Add(lblPPunkteG2)
        GroupBox49.Controls.Add(lblPPunkteG1)
        GroupBox49.Controls.Add(Label291)
        GroupBox49.Controls.Add(lblPPunkte9)
        GroupBox49.Controls.Add(lblPPunkte8)
        GroupBox49.Controls.Add(lblPPunkte7)
        GroupBox49.Controls.Add(lblPPunkte6)
        GroupBox49.Controls.Add(lblPPunkte5)
        GroupBox49.Controls.Add(lblPPunkte4)
        GroupBox49.Controls.Add(lblPPunkte3)
        GroupBox49.Controls.Add(lblPPunkte2)
        GroupBox49.Controls.Add(lblPPunkte1)
        GroupBox49.Controls.Add(Label248)
        GroupBox49.Controls.Add(lblPuP9)
        GroupBox49.Controls.Add(lblPuP8)
        GroupBox49.Controls.Add(lblPuP7)
        GroupBox49.Controls.Add(lblPuP6)
        GroupBox49.Controls.Add(lblPuP5)
        GroupBox49.Controls.Add(lblPuP4)
        GroupBox49.Controls.Add(lblPuP3)
        GroupBox49.Controls.Add(lblPuP2)
        GroupBox49.Controls.Add(lblPuP1)
        GroupBox49.Controls.Add(Label237)
        GroupBox49.Location = New System.Drawing.Point(8, 8)
        GroupBox49.Name = "GroupBox49"
        GroupBox49.Size = New System.Drawing.Size(528, 336)
        GroupBox49.TabIndex = 0
        GroupBox49.TabStop = False
        GroupBox49.Text = "Punkte pro Planet"
        'lblPPunkteMV9
        lblPPunkteMV9.BackColor = System.Drawing.Color.White
        lblPPunkteMV9.Location = New System.Drawing.Point(360, 248)
        lblPPunkteMV9.Name = "lblPPunkteMV9"
        lblPPunkteMV9.Size = New System.Drawing.Size(72, 16)
        lblPPunkteMV9.TabIndex = 118
        lblPPunkteMV9.Text = "0"
        lblPPunkteMV9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblPPunkteMV8
        lblPPunkteMV8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        lblPPunkteMV8.Location = New System.Drawing.Point(360, 224)
        lblPPunkteMV8.Name = "lblPPunkteMV8"
        lblPPunkteMV8.Size = New System.Drawing.Size(72, 16)
        lblPPunkteMV8.TabIndex = 117
        lblPPunkteMV8.Text = "0"
        lblPPunkteMV8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblPPunkteMV7
        lblPPunkteMV7.BackColor = System.Drawing.Color.White
        lblPPunkteMV7.Location = New System.Drawing.Point(360, 200)
        lblPPunkteMV7.Name = "lblPPunkteMV7"
        lblPPunkteMV7.Size = New System.Drawing.Size(72, 16)
        lblPPunkteMV7.TabIndex = 116
        lblPPunkteMV7.Text = "0"
        lblPPunkteMV7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblPPunkteMV6
        lblPPunkteMV6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        lblPPunkteMV6.Location = New System.Drawing.Point(360, 176)
        lblPPunkteMV6.Name = "lblPPunkteMV6"
        lblPPunkteMV6.Size = New System.Drawing.Size(72, 16)
        lblPPunkteMV6.TabIndex = 115
        lblPPunkteMV6.Text = "0"
        lblPPunkteMV6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblPPunkteMV5
        lblPPunkteMV5.BackColor = System.Drawing.Color.White
        lblPPunkteMV5.Location = New System.Drawing.Point(360, 152)
        lblPPunkteMV5.Name = "lblPPunkteMV5"
        lblPPunkteMV5.Size = New System.Drawing.Size(72, 16)
        lblPPunkteMV5.TabIndex = 114
        lblPPunkteMV5.Text = "0"
        lblPPunkteMV5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblPPunkteMV4
        lblPPunkteMV4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        lblPPunkteMV4.Location = New System.Drawing.Point(360, 128)
        lblPPunkteMV4.Name = "lblPPunkteMV4"
        lblPPunkteMV4.Size = New System.Drawing.Size(72, 16)
        lblPPunkteMV4.TabIndex = 113
        lblPPunkteMV4.Text = "0"
        lblPPunkteMV4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblPPunkteMV3
        lblPPunkteMV3.BackColor = System.Drawing.Color.White
        lblPPunkteMV3.Location = New System.Drawing.Point(360, 104)
        lblPPunkteMV3.Name = "lblPPunkteMV3"
        lblPPunkteMV3.Size = New System.Drawing.Size(72, 16)
        lblPPunkteMV3.TabIndex = 112
        lblPPunkteMV3.Text = "0"
        lblPPunkteMV3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblPPunkteMV2
        lblPPunkteMV2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        lblPPunkteMV2.Location = New System.Drawing.Point(360, 80)
        lblPPunkteMV2.Name = "lblPPunkteMV2"
        lblPPunkteMV2.Size = New System.Drawing.Size(72, 16)
        lblPPunkteMV2.TabIndex = 111
        lblPPunkteMV2.Text = "0"
        lblPPunkteMV2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblPPunkteMV1
        lblPPunkteMV1.BackColor = System.Drawing.Color.White
        lblPPunkteMV1.Location = New System.Drawing.Point(360, 56)
        lblPPunkteMV1.Name = "lblPPunkteMV1"
        lblPPunkteMV1.Size = New System.Drawing.Size(72, 16)
        lblPPunkteMV1.TabIndex = 110
        lblPPunkteMV1.Text = "0"
        lblPPunkteMV1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label293
        Label293.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Label293.Location = New System.Drawing.Point(360, 40)
        Label293.Name = "Label293"
        Label293.Size = New System.Drawing.Size(72, 16)
        Label293.TabIndex = 109
        Label293.Text = "M. Verteid"
        Label293.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblPPunkteM9
        lblPPunkteM9.BackColor = System.Drawing.Color.White
        lblPPunkteM9.Location = New System.Drawing.Point(280, 248)
        lblPPunkteM9.Name = "lblPPunkteM9"
        lblPPunkteM9.Size = New System.Drawing.Size(72, 16)
        lblPPunkteM9.TabIndex = 108
        lblPPunkteM9.Text = "0"
        lblPPunkteM9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblPPunkteM8
        lblPPunkteM8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        lblPPunkteM8.Location = New System.Drawing.Point(280, 224)
        lblPPunkteM8.Name = "lblPPunkteM8"
        lblPPunkteM8.Size = New System.Drawing.Size(72, 16)
        lblPPunkteM8.TabIndex = 107
        lblPPunkteM8.Text = "0"
        lblPPunkteM8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblPPunkteM7
        lblPPunkteM7.BackColor = System.Drawing.Color.White
        lblPPunkteM7.Location = New System.Drawing.Point(280, 200)
        lblPPunkteM7.Name = "lblPPunkteM7"
        lblPPunkteM7.Size = New System.Drawing.Size(72, 16)
        lblPPunkteM7.TabIndex = 106
        lblPPunkteM7.Text = "0"
        lblPPunkteM7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblPPunkteM6
        lblPPunkteM6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        lblPPunkteM6.Location = New System.Drawing.Point(280, 176)
        lblPPunkteM6.Name = "lblPPunkteM6"
        lblPPunkteM6.Size = New System.Drawing.Size(72, 16)
        lblPPunkteM6.TabIndex = 105
        lblPPunkteM6.Text = "0"
        lblPPunkteM6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblPPunkteM5
        lblPPunkteM5.BackColor = System.Drawing.Color.White
        lblPPunkteM5.Location = New System.Drawing.Point(280, 152)
        lblPPunkteM5.Name = "lblPPunkteM5"
        lblPPunkteM5.Size = New System.Drawing.Size(72, 16)
        lblPPunkteM5.TabIndex = 104
        lblPPunkteM5.Text = "0"
        lblPPunkteM5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblPPunkteM4
        lblPPunkteM4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        lblPPunkteM4.Location = New System.Drawing.Point(280, 128)
        lblPPunkteM4.Name = "lblPPunkteM4"
        lblPPunkteM4.Size = New System.Drawing.Size(72, 16)
        lblPPunkteM4.TabIndex = 103
        lblPPunkteM4.Text = "0"
        lblPPunkteM4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblPPunkteM3
        lblPPunkteM3.BackColor = System.Drawing.Color.White
        lblPPunkteM3.Location = New System.Drawing.Point(280, 104)
        lblPPunkteM3.Name = "lblPPunkteM3"
        lblPPunkteM3.Size = New System.Drawing.Size(72, 16)
        lblPPunkteM3.TabIndex = 102
        lblPPunkteM3.Text = "0"
        lblPPunkteM3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblPPunkteM2
        lblPPunkteM2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        lblPPunkteM2.Location = New System.Drawing.Point(280, 80)
        lblPPunkteM2.Name = "lblPPunkteM2"
        lblPPunkteM2.Size = New System.Drawing.Size(72, 16)
        lblPPunkteM2.TabIndex = 101
        lblPPunkteM2.Text = "0"
        lblPPunkteM2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblPPunkteM1
        lblPPunkteM1.BackColor = System.Drawing.Color.White
        lblPPunkteM1.Location = New System.Drawing.Point(280, 56)
        lblPPunkteM1.Name = "lblPPunkteM1"
        lblPPunkteM1.Size = New System.Drawing.Size(72, 16)
        lblPPunkteM1.TabIndex = 100
        lblPPunkteM1.Text = "0"
        lblPPunkteM1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label340
        Label340.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Label340.Location = New System.Drawing.Point(280, 40)
        Label340.Name = "Label340"
        Label340.Size = New System.Drawing.Size(72, 16)
        Label340.TabIndex = 99
        Label340.Text = "M. Gebäude"
        Label340.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label307
        Label307.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Label307.Location = New System.Drawing.Point(440, 40)
        Label307.Name = "Label307"
        Label307.Size = New System.Drawing.Size(72, 16)
        Label307.TabIndex = 98
        Label307.Text = "Summe"
        Label307.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label305
        Label305.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Label305.Location = New System.Drawing.Point(120, 16)
        Label305.Name = "Label305"
        Label305.Size = New System.Drawing.Size(312, 16)
        Label305.TabIndex = 97
        Label305.Text = "Punkte durch"
        Label305.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lblPPunkteV9
        lblPPunkteV9.BackColor = System.Drawing.Color.White
        lblPPunkteV9.Location = New System.Drawing.Point(200, 248)
        lblPPunkteV9.Name = "lblPPunkteV9"
        lblPPunkteV9.Size = New System.Drawing.Size(72, 16)
        lblPPunkteV9.TabIndex = 96
        lblPPunkteV9.Text = "0"
        lblPPunkteV9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblPPunkteV8
        lblPPunkteV8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
    End Sub

#End Region

End Class
