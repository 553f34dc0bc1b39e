' Partial class Form1 handles the events of several tool tabs: a moon calculation from two inputs,
' a moon range from a level, two independent countdown timers with an optional sound and message,
' a set of link labels, and a fleet calculator. Many input boxes put 0 back when they are cleared,
' so later numeric checks and conversions never see empty text. Each start button stores a second
' count in a field that its own timer's Tick handler then counts down and formats through a
' matching CFullTime function. The fleet calculator fills coordinates and ship counts from the
' stored planet and moon lists. It then takes the slowest speed among the ship types that are
' present, sums the counts weighted per type, and runs a pair of routines picked by the first
' coordinate that differs, followed by fzeitberech.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "TOOLS - Mondberechnung"

#Region "Manuelle Berechnung"
    Private Sub txtRobot_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRobot.TextChanged
        ' Setting Text here raises TextChanged again, but the new text "0" is no longer empty, so
        ' the handler ends after one extra call and the box is never left empty.
        If txtRobot.Text = "" Then txtRobot.Text = 0
    End Sub

    Private Sub txtNani_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNani.TextChanged
        If txtNani.Text = "" Then txtNani.Text = 0
    End Sub
    Private Sub txtRaumsch_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRaumsch.TextChanged
        If txtRaumsch.Text = "" Then txtRaumsch.Text = 0
    End Sub
    Private Sub txtForschung_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtForschung.TextChanged
        If txtForschung.Text = "" Then txtForschung.Text = 0
    End Sub
    Private Sub txtMaxtemp_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMaxtemp.TextChanged
        If txtMaxtemp.Text = "" Then txtMaxtemp.Text = 0
    End Sub
    Private Sub cmdMberech_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdMberech.Click
        StatusBarProzess.Text = "..."
        ' Both are untyped Objects. If either input is empty they stay Nothing, and the clamping
        ' below still runs on them.
        Dim mmz, mrz
        If txtMgrösse.Text = "" Or txtMrips.Text = "" Then
            StatusBarProzess.Text = "Es ist ein Fehler bei der Mondberechnung aufgetreten bitte prüfen sie ihre Eingaben"

        Else
            ' Only emptiness is checked above, so non-numeric text makes CDbl throw here. Because
            ' ^ binds tighter than *, the root of the second value multiplies the difference. For
            ' example, size 81 and value 1 give (100 - 9) * 1 = 91, and mrz = 9 / 2 = 4.5. Size
            ' 100 and value 16 give 90 * 4 = 360, which is clamped below.
            mmz = Round((100 - (CDbl(txtMgrösse.Text) ^ 0.5)) * CDbl(txtMrips.Text) ^ 0.5, 2)
            mrz = Round(CDbl(txtMgrösse.Text) ^ 0.5 / 2, 2)
        End If
        ' Both results are shown within 0 to 100. Values inside the range appear as rounded above,
        ' so 360 shows as 100.
        If mmz > 100 Then
            Me.lblMmz.Text = 100
        ElseIf mmz < 0 Then
            Me.lblMmz.Text = 0
        Else
            Me.lblMmz.Text = mmz
        End If
        If mrz > 100 Then
            Me.lblMrz.Text = 100
        ElseIf mrz < 0 Then
            Me.lblMrz.Text = 0
        Else
            Me.lblMrz.Text = mrz
        End If
    End Sub
#End Region

#Region "Mondbeschüsse"
    Private Sub txtMgrösse_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMgrösse.TextChanged
        If (txtEing.Text = "") Then txtEing.Text = ""
    End Sub
    Private Sub txtMrips_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMrips.TextChanged
        ' When txtEing is empty it is filled with 0. The edited box itself is left as typed.
        If (txtEing.Text = "") Then txtEing.Text = 0

    End Sub
    ''' <summary>
    ''' Level 0 shows 0, level 1 shows the own-system text, and any other level shows level squared
    ''' minus one. For example, 4 gives 15 and 10 gives 99. The format string adds group separators,
    ''' so 1000 gives 999,999.
    ''' </summary>
    Private Sub Mbereich()
        ' Comparing Text with a number converts the text, so "0.0" also counts as level 0. The
        ' caller's IsNumeric check keeps non-numeric text out of these conversions.
        If txtMstufe.Text = 0 Then
            Me.lblmbereich.Text = 0
        ElseIf txtMstufe.Text = 1 Then
            Me.lblmbereich.Text = "nur eigenes System"
        Else

            Me.lblmbereich.Text = Round((CDbl(txtMstufe.Text) ^ 2) - 1, 2).ToString("###,###,###")
        End If
    End Sub
    Private Sub txtMstufe_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMstufe.TextChanged
        Dim zahl As String = Me.txtMstufe.Text

        If (txtEing.Text = "") Then txtEing.Text = 0
        ' Only numeric text reaches Mbereich. A cleared or non-numeric box leaves the range label
        ' at its last value.
        If IsNumeric(zahl) Then Mbereich()

    End Sub
#End Region

#End Region

#Region "TOOLS - Kalender"
    ''' <summary>
    ''' This is the ANSI entry point of the Windows sound API. It plays the file named by the path
    ''' string.
    ''' </summary>
    Private Declare Function sndPlaySound Lib "winmm.dll" Alias "sndPlaySoundA" (ByVal lpszSoundName As String, ByVal uFlags As Integer) As Integer
    ''' <summary>
    ''' Seconds left on the first countdown. cmdCstart_Click sets it and Timer1_Tick lowers it by
    ''' one per tick. lngAmtTime2 below plays the same role for the second countdown.
    ''' </summary>
    Private lngAmtTime As Integer
    Private lngAmtTime2 As Integer
    Private Sub txtCsec_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCsec.TextChanged
        ' Keeping the box non-empty lets Zeitsekunden's IsNumeric check pass after the field is
        ' cleared. Otherwise the start button would only reset the display.
        If txtCsec.Text = "" Then txtCsec.Text = 0

    End Sub
    Private Sub txtCh_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCh.TextChanged
        If txtCh.Text = "" Then txtCh.Text = 0
    End Sub
    Private Sub txtCmin_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCmin.TextChanged
        If txtCmin.Text = "" Then txtCmin.Text = 0
    End Sub
    ''' <summary>
    ''' The total seconds as text, or "" when a box holds no number.
    ''' </summary>
    Private Function Zeitsekunden(ByVal h As String, ByVal min As String, ByVal sec As String) As String
        ' For example, 1 hour, 2 minutes and 3 seconds give 3723. Fractional or negative entries
        ' also pass IsNumeric and go into the sum.
        If IsNumeric(h) AndAlso IsNumeric(min) AndAlso IsNumeric(sec) Then Return CStr(CDbl(h) * 3600 + CDbl(min) * 60 + CDbl(sec))
        Return ""
    End Function
    Private Sub cmdCstart_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCstart.Click
        Dim strZeit As String = Zeitsekunden(txtCh.Text, txtCmin.Text, txtCsec.Text)
        If IsNumeric(strZeit) Then
            Timer1.Enabled = True
            ' CInt rounds a fractional total and throws when the total is beyond the Integer
            ' range.
            lngAmtTime = CInt(strZeit)
            ' Calling the tick at once shows the starting value immediately instead of after the
            ' first interval. It also uses up the first second, so the next tick shows one less.
            Call Timer1_Tick(Timer1, New System.EventArgs())
        Else
            lblcount.Text = "00:00:00"

        End If

    End Sub
    Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick
        ' The value is shown before it is lowered. A start of 2 shows 2, 1, 0, and the alarm fires
        ' on the tick that shows 00:00:00. A start of 0 fires the alarm during the click itself.
        lblcount.Text = CFullTime(lngAmtTime)
        StatusBarCount.Text = CFullTime(lngAmtTime)
        lngAmtTime = lngAmtTime - 1
        ' The timer is turned off before the modal message box opens, so no further ticks arrive
        ' while the box waits for the user.
        If lngAmtTime < 0 Then
            Timer1.Enabled = False
        End If
        If lngAmtTime < 0 Then
            If chbCsound.Checked = True Then
                ' The combo box text goes to the API unchanged as a file path. Flag 1 (SND_ASYNC)
                ' returns without waiting for the sound to end.
                sndPlaySound(cmbCsound.Text, 1)
            End If
        End If
        If lngAmtTime < 0 Then
            If chbCmsgbox.Checked = True Then
                MsgBox(txtCmsgtext.Text, MsgBoxStyle.Critical, "CountDownTimer")
            End If
        End If
    End Sub
    ''' <summary>
    ''' The seconds are split into hours, minutes and seconds. For example, 3723 gives seconds 3,
    ''' then 62 minutes, which becomes 2 minutes and 1 hour, so the result is "01:02:03". Input 125
    ''' stays at 2 minutes and 0 hours, giving "00:02:05". Hours are not capped, so 360000 gives
    ''' "100:00:00".
    ''' </summary>
    Private Function CFullTime(ByVal lngSecs As Integer) As String
        Dim strHours As Integer
        Dim strMinutes As Short
        Dim strSeconds As Short
        If lngSecs > 59 Then
            strSeconds = (lngSecs Mod 60)
            lngSecs = lngSecs - strSeconds
            ' The remainder is subtracted first, so the division by 60 is exact even though /
            ' yields a Double that goes back into the Integer.
            lngSecs = lngSecs / 60
            strMinutes = lngSecs
            If strMinutes > 59 Then
                strMinutes = lngSecs Mod 60
                lngSecs = lngSecs - strMinutes
                lngSecs = lngSecs / 60
                strHours = lngSecs
            End If
        Else
            ' For 0 to 59, only the seconds are set, and minutes and hours keep their default of
            ' 0.
            strSeconds = lngSecs
        End If
        CFullTime = Format(strHours, "00") & ":" & Format(strMinutes, "00") & ":" & Format(strSeconds, "00")
    End Function

    Private Sub txtCh2_TextChanged_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCh2.TextChanged
        If txtCh2.Text = "" Then txtCh2.Text = 0
    End Sub
    Private Sub txtCsec2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCsec2.TextChanged
        If txtCsec2.Text = "" Then txtCsec2.Text = 0
    End Sub
    Private Sub txtCmin2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCmin2.TextChanged
        If txtCmin2.Text = "" Then txtCmin2.Text = 0
    End Sub
    ''' <summary>
    ''' This is the twin of cmdCstart_Click. It has its own boxes, timer and lngAmtTime2, so both
    ''' countdowns can run at the same time without touching each other.
    ''' </summary>
    Private Sub cmdCstart2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCstart2.Click
        Dim strZeit As String = Zeitsekunden(txtCh2.Text, txtCmin2.Text, txtCsec2.Text)
        If IsNumeric(strZeit) Then
            Timer2.Enabled = True
            lngAmtTime2 = CInt(strZeit)
            Call Timer2_Tick(Timer2, New System.EventArgs())
        Else
            lblcount2.Text = "00:00:00"

        End If


    End Sub
    Private Sub Timer2_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer2.Tick
        lblcount2.Text = CFullTime2(lngAmtTime2)
        StatusBarCount2.Text = CFullTime2(lngAmtTime2)
        lngAmtTime2 = lngAmtTime2 - 1
        If lngAmtTime2 < 0 Then
            Timer2.Enabled = False
        End If
        If lngAmtTime2 < 0 Then
            If chbCsound2.Checked = True Then
                sndPlaySound(cmbCsound2.Text, 1)
            End If
        End If
        If lngAmtTime2 < 0 Then
            If chbCmsgbox2.Checked = True Then
                MsgBox(txtCmsgtext2.Text, MsgBoxStyle.Critical, "CountDownTimer")
            End If
        End If
    End Sub
    ''' <summary>
    ''' The arithmetic is the same as in CFullTime, applied to the second countdown's value.
    ''' </summary>
    Private Function CFullTime2(ByVal lngSecs2 As Integer) As String
        Dim strHours As Integer
        Dim strMinutes As Short
        Dim strSeconds As Short
        If lngSecs2 > 59 Then
            strSeconds = (lngSecs2 Mod 60)
            lngSecs2 = lngSecs2 - strSeconds
            lngSecs2 = lngSecs2 / 60
            strMinutes = lngSecs2
            If strMinutes > 59 Then
                strMinutes = lngSecs2 Mod 60
                lngSecs2 = lngSecs2 - strMinutes
                lngSecs2 = lngSecs2 / 60
                strHours = lngSecs2
            End If
        Else
            strSeconds = lngSecs2
        End If
        CFullTime2 = Format(strHours, "00") & ":" & Format(strMinutes, "00") & ":" & Format(strSeconds, "00")
    End Function
#End Region


#Region "TOOLS - FlottenRechner"
    Private Sub lblCshelpf_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblCshelpf.Click
        ' The help text explains how to provide a custom .wav file, because the chosen sound name
        ' is passed to sndPlaySound as a path.
        MsgBox("Eigener Sound hinzufügen" & vbCrLf & "1. *.wav datei unter ''C:\WINDOWS\Media\'' kopieren" & vbCrLf & "2. Datei umbenennen in CTDSound.wav" & vbCrLf & "3. Soundfile ''EigenerSound'' auswählen", MsgBoxStyle.Information, "Hilfe")
    End Sub
#End Region

#Region "Informationen"
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llbfho.LinkClicked
        ' Process.Start with a URL hands it to the handler registered for its scheme. The irc
        ' links below need a registered IRC client.
        Process.Start("http://allianz.example")
    End Sub
    Private Sub llbfhoforum_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llbfhoforum.LinkClicked
        Process.Start("http://board.allianz.example")
    End Sub
    Private Sub llblNoMoreP_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llblNoMoreP.LinkClicked
        Process.Start("http://paste.allianz.example/")
    End Sub
    Private Sub llblQuakeNet_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llblQuakeNet.LinkClicked
        Process.Start("irc://de.quakenet.org/Allianz/")
    End Sub
    Private Sub llblOGameNet_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llblOGameNet.LinkClicked
        Process.Start("irc://irc.ogamenet.net/Allianz/")
    End Sub
#End Region

    ''' <summary>
    ''' The labels colored here belong to the ship types whose speed in cmdFBerechnen_Click is
    ''' computed from the combustion drive level in txtFVerb.
    ''' </summary>
    Private Sub lblFVerbColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblFVerbColor.Click
        Me.txtFVerb.ForeColor = System.Drawing.Color.Blue
        Me.lblFKlTransColor.ForeColor = System.Drawing.Color.Blue
        Me.lblFGrTransColor.ForeColor = System.Drawing.Color.Blue
        Me.lblFLeiJgrColor.ForeColor = System.Drawing.Color.Blue
        Me.lblFRecColor.ForeColor = System.Drawing.Color.Blue
        Me.lblFSpioColor.ForeColor = System.Drawing.Color.Blue
    End Sub
    ''' <summary>
    ''' These labels belong to the ship types whose speed formula uses the impulse drive level in
    ''' txtFImp.
    ''' </summary>
    Private Sub lblFImpColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblFImpColor.Click
        Me.txtFImp.ForeColor = System.Drawing.Color.YellowGreen
        Me.lblFSchwJgrColor.ForeColor = System.Drawing.Color.YellowGreen
        Me.lblFKreuzColor.ForeColor = System.Drawing.Color.YellowGreen
        Me.lblFBomberColor.ForeColor = System.Drawing.Color.YellowGreen
        Me.lblFKoloColor.ForeColor = System.Drawing.Color.YellowGreen
    End Sub
    ''' <summary>
    ''' These labels belong to the ship types whose speed formula uses the hyperspace drive level in
    ''' txtFHyper.
    ''' </summary>
    Private Sub lblFHyperColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblFHyperColor.Click
        Me.txtFHyper.ForeColor = System.Drawing.Color.Orange
        Me.lblFRipColor.ForeColor = System.Drawing.Color.Orange
        Me.lblFSchlColor.ForeColor = System.Drawing.Color.Orange
        Me.lblFZerstColor.ForeColor = System.Drawing.Color.Orange

    End Sub
    ''' <summary>
    ''' Coordinates and ship counts go back to 0, but the three drive levels keep their values.
    ''' </summary>
    Private Sub cmdFClr_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdFClr.Click
        txtGalas.Text = 0
        txtSyss.Text = 0
        txtPlans.Text = 0
        txtGalae.Text = 0
        txtSyse.Text = 0
        txtPlane.Text = 0

        txtFklTrans.Text = 0
        txtFgrTrans.Text = 0
        txtFleiJgr.Text = 0
        txtFshwJgr.Text = 0
        txtFKreuzer.Text = 0
        txtFSchlachter.Text = 0
        txtFBomber.Text = 0
        txtFZerst.Text = 0
        txtFRip.Text = 0
        txtFKolo.Text = 0
        txtFRec.Text = 0
        txtFSpio.Text = 0
    End Sub
    ''' <summary>
    ''' The m_ arrays are read in parallel: index zz selects the name, coordinates and fleet counts
    ''' of one stored entry. The loop does not stop at a match, so a later entry with the same text
    ''' overwrites an earlier one. If neither start nor target is checked, nothing is copied.
    ''' </summary>
    Private Sub lstEAusw1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstEAusw1.Click
        Dim zz As Integer
        For zz = 0 To Me.m_TextPlan.Length - 1
            ' An exact name match copies the planet's fleet arrays. When target is checked, only
            ' the coordinates are filled.
            If lstEAusw1.SelectedItem = m_TextPlan(zz).Text Then
                If radFStart.Checked = True Then
                    txtGalas.Text = m_TextKGala(zz).Text
                    txtSyss.Text = m_TextKSys(zz).Text
                    txtPlans.Text = m_TextKPlan(zz).Text

                    txtFklTrans.Text = m_TextFlKlTrans(zz).Text
                    txtFgrTrans.Text = m_TextFlGlTrans(zz).Text
                    txtFleiJgr.Text = m_TextFlLJgr(zz).Text
                    txtFshwJgr.Text = m_TextFlSJgr(zz).Text
                    txtFKreuzer.Text = m_TextFlKreu(zz).Text
                    txtFSchlachter.Text = m_TextFlSchl(zz).Text
                    txtFBomber.Text = m_TextFlBomb(zz).Text
                    txtFZerst.Text = m_TextFlZerst(zz).Text
                    txtFRip.Text = m_TextFlRip(zz).Text
                    txtFKolo.Text = m_TextFlKolo(zz).Text
                    txtFRec.Text = m_TextFlRec(zz).Text
                    txtFSpio.Text = m_TextFlSpio(zz).Text

                ElseIf radFZiel.Checked = True Then
                    txtGalae.Text = m_TextKGala(zz).Text
                    txtSyse.Text = m_TextKSys(zz).Text
                    txtPlane.Text = m_TextKPlan(zz).Text

                End If
            End If
            ' The "M. " prefix selects the moon of the same entry. It uses the planet's
            ' coordinates but the moon's own fleet arrays.
            If lstEAusw1.SelectedItem = "M. " & m_TextPlan(zz).Text Then

                If radFStart.Checked = True Then

                    txtGalas.Text = m_TextKGala(zz).Text
                    txtSyss.Text = m_TextKSys(zz).Text
                    txtPlans.Text = m_TextKPlan(zz).Text

                    txtFklTrans.Text = m_txtMKTrans(zz).Text
                    txtFgrTrans.Text = m_txtMGTrans(zz).Text
                    txtFleiJgr.Text = m_txtMLJgr(zz).Text
                    txtFshwJgr.Text = m_txtMSJgr(zz).Text
                    txtFKreuzer.Text = m_txtMKreuz(zz).Text
                    txtFSchlachter.Text = m_txtMSchlacht(zz).Text
                    txtFBomber.Text = m_txtMBomber(zz).Text
                    txtFZerst.Text = m_txtMZerst(zz).Text
                    txtFRip.Text = m_txtMRip(zz).Text
                    txtFKolo.Text = m_txtMKolos(zz).Text
                    txtFRec.Text = m_txtMRec(zz).Text
                    txtFSpio.Text = m_txtMSpio(zz).Text

                ElseIf radFZiel.Checked = True Then
                    txtGalae.Text = m_TextKGala(zz).Text
                    txtSyse.Text = m_TextKSys(zz).Text
                    txtPlane.Text = m_TextKPlan(zz).Text

                End If
            End If
        Next zz


    End Sub

    Private Sub radFMond_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radFMond.CheckedChanged
        ' Copying start into target makes all three coordinate pairs equal, so cmdFBerechnen_Click
        ' takes its final branch. The handler also runs on unchecking but then does nothing.
        If radFMond.Checked = True Then
            txtGalae.Text = txtGalas.Text
            txtSyse.Text = txtSyss.Text
            txtPlane.Text = txtPlans.Text
        End If

    End Sub
    Private Sub cmdFBerechnen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdFBerechnen.Click
        ' A failed conversion does not stop the handler. The failing statement is skipped and
        ' execution goes on with the next one.
        On Error Resume Next
        ' All three drive levels are required even when the fleet uses none of the ships that
        ' depend on them.
        If txtFHyper.Text = "" Then
            StatusBarProzess.Text = "FEHLER: Bitte Stufe des Hyperraumantriebes eintragen!"
            Exit Sub
        End If
        If txtFVerb.Text = "" Then
            StatusBarProzess.Text = "FEHLER: Bitte Stufe des Verbrennungstriebwerkes eintragen!"
            Exit Sub
        End If
        If txtFImp.Text = "" Then
            StatusBarProzess.Text = "FEHLER: Bitte Stufe des Impulstriebwerkes eintragen!"
            Exit Sub
        End If
        ' The three drive levels and twelve ship counts must be numeric. The coordinate boxes are
        ' not checked here.
        For Each strFeld As String In New String() {txtFHyper.Text, txtFVerb.Text, txtFImp.Text, txtFRip.Text, txtFRec.Text, txtFKolo.Text, txtFBomber.Text, txtFklTrans.Text, txtFZerst.Text, txtFgrTrans.Text, txtFshwJgr.Text, txtFSchlachter.Text, txtFleiJgr.Text, txtFKreuzer.Text, txtFSpio.Text}
            If Not IsNumeric(strFeld) Then
                StatusBarProzess.Text = "FEHLER: Bitte nur Zahlen bei Antrieben und Schiffen eintragen!"
                Exit Sub
            End If
        Next

        ' ECos is the running sum of each ship count times its per-type factor, and the result is
        ' written to txtFbasis.
        Dim ECos As Object = 0
        Dim Fgeschw
        ' Every type with a count above zero is checked, and the lowest actual speed among them
        ' sets the fleet speed. If no ship count is above zero, Fgeschw stays empty.
        If CDbl(txtFRip.Text) > 0 Then
            ' For example, colony ships with impulse level 4 give 2500 + 2000 = 4500, and small
            ' transporters with combustion level 6 give 5000 + 3000 = 8000. FLangsamer keeps 4500.
            Fgeschw = FLangsamer(Fgeschw, 100 + 30 * (CDbl(txtFHyper.Text)))
        End If
        If CDbl(txtFRec.Text) > 0 Then
            Fgeschw = FLangsamer(Fgeschw, 2000 + 200 * (CDbl(txtFVerb.Text)))
        End If
        If CDbl(txtFKolo.Text) > 0 Then
            Fgeschw = FLangsamer(Fgeschw, 2500 + 500 * (CDbl(txtFImp.Text)))
        End If
        If CDbl(txtFBomber.Text) > 0 Then
            Fgeschw = FLangsamer(Fgeschw, 4000 + 800 * (CDbl(txtFImp.Text)))
        End If
        If CDbl(txtFklTrans.Text) > 0 Then
            Fgeschw = FLangsamer(Fgeschw, 5000 + 500 * (CDbl(txtFVerb.Text)))
        End If
        If CDbl(txtFZerst.Text) > 0 Then
            Fgeschw = FLangsamer(Fgeschw, 5000 + 1500 * (CDbl(txtFHyper.Text)))
        End If
        If CDbl(txtFgrTrans.Text) > 0 Then
            Fgeschw = FLangsamer(Fgeschw, 7500 + 750 * (CDbl(txtFVerb.Text)))
        End If
        If CDbl(txtFshwJgr.Text) > 0 Then
            Fgeschw = FLangsamer(Fgeschw, 10000 + 2000 * (CDbl(txtFImp.Text)))
        End If
        If CDbl(txtFSchlachter.Text) > 0 Then
            Fgeschw = FLangsamer(Fgeschw, 10000 + 3000 * (CDbl(txtFHyper.Text)))
        End If
        If CDbl(txtFleiJgr.Text) > 0 Then
            Fgeschw = FLangsamer(Fgeschw, 12500 + 1250 * (CDbl(txtFVerb.Text)))
        End If
        If CDbl(txtFKreuzer.Text) > 0 Then
            Fgeschw = FLangsamer(Fgeschw, 15000 + 3000 * (CDbl(txtFImp.Text)))
        End If
        If CDbl(txtFSpio.Text) > 0 Then
            Fgeschw = FLangsamer(Fgeschw, 100000000 + 10000000 * (CDbl(txtFVerb.Text)))
        End If
        ' If no ship count is above zero, Nothing is assigned here.
        Me.lblFgeschw.Text = Fgeschw

        ' The > 0 guards skip negative counts, which pass IsNumeric, in both the speed and the
        ' sum. For example, 10 small and 2 large transporters give 10 * 10 + 2 * 50 = 200.
        If CDbl(txtFRip.Text) > 0 Then
            ECos = ECos + (CDbl(txtFRip.Text) * 1)
        End If
        If CDbl(txtFRec.Text) > 0 Then
            ECos = ECos + (CDbl(txtFRec.Text) * 300)
        End If
        If CDbl(txtFKolo.Text) > 0 Then
            ECos = ECos + (CDbl(txtFKolo.Text) * 1000)
        End If
        If CDbl(txtFBomber.Text) > 0 Then
            ECos = ECos + (CDbl(txtFBomber.Text) * 1000)
        End If
        If CDbl(txtFklTrans.Text) > 0 Then
            ECos = ECos + (CDbl(txtFklTrans.Text) * 10)
        End If
        If CDbl(txtFZerst.Text) > 0 Then
            ECos = ECos + (CDbl(txtFZerst.Text) * 1000)
        End If
        If CDbl(txtFgrTrans.Text) > 0 Then
            ECos = ECos + (CDbl(txtFgrTrans.Text) * 50)
        End If
        If CDbl(txtFshwJgr.Text) > 0 Then
            ECos = ECos + (CDbl(txtFshwJgr.Text) * 75)
        End If
        If CDbl(txtFSchlachter.Text) > 0 Then
            ECos = ECos + (CDbl(txtFSchlachter.Text) * 500)
        End If
        If CDbl(txtFleiJgr.Text) > 0 Then
            ECos = ECos + (CDbl(txtFleiJgr.Text) * 20)
        End If
        If CDbl(txtFKreuzer.Text) > 0 Then
            ECos = ECos + (CDbl(txtFKreuzer.Text) * 300)
        End If
        If CDbl(txtFSpio.Text) > 0 Then
            ECos = ECos + (CDbl(txtFSpio.Text) * 1)
        End If
        Me.txtFbasis.Text = ECos


        ' Coordinates are compared as text, so "1" and "01" count as different. The first level
        ' that differs, checked as galaxy, then system, then planet, picks the pair of routines.
        ' fzeitberech runs last in every branch.
        If txtGalas.Text <> txtGalae.Text Then
            Call ueberGalas()
            Call verbuebergala()
            Call fzeitberech()
        ElseIf txtSyss.Text <> txtSyse.Text Then
            Call Gala()
            Call verbgala()
            Call fzeitberech()
        ElseIf txtPlans.Text <> txtPlane.Text Then
            Call Sys()
            Call verbsys()
            Call fzeitberech()
        Else
            Call MondTF()
            Call verbzummond()
            Call fzeitberech()
        End If

    End Sub

    ''' <summary>
    ''' Returns the lower of the two speeds, treating Nothing as "no speed yet". On a tie, the
    ''' earlier value is kept.
    ''' </summary>
    Private Function FLangsamer(ByVal bisher As Object, ByVal geschw As Double) As Object
        If bisher Is Nothing OrElse geschw < CDbl(bisher) Then Return geschw
        Return bisher
    End Function

End Class
