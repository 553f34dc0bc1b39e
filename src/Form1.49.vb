' Loads saved UI options and turns building levels, defence counts and research levels typed into
' text boxes into point totals, shown in thousands. The per-planet controls are kept in parallel
' arrays that share one index. PunktePlaneten fills four part labels for each planet and then
' reads those labels back to form the planet total, so the parts must be written before the total
' is summed. PunkteForschung works on its own and writes one label per research entry. The
' System.Math import is what lets Round be called without a qualifier.
Imports System.Math
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Dimensionen"
#Region "Arrays"
    ''' <summary>
    ''' Its Length sets how many planet rows PunktePlaneten walks, and every other per-planet array
    ''' is read at the same index i.
    ''' </summary>
    Private m_TextPlan() As TextBox
    Private m_TextPMet() As TextBox
    Private m_TextPKrist() As TextBox
    Private m_TextPDeut() As TextBox
    Private m_TextPRo() As TextBox
    Private m_TextPRa() As TextBox
    Private m_TextPNa() As TextBox
    Private m_TextPFo() As TextBox
    Private m_TextPSo() As TextBox
    Private m_TextPFu() As TextBox
    Private m_TextPSSat() As TextBox
    Private m_TextPMSp() As TextBox
    Private m_TextPKSp() As TextBox
    Private m_TextPDSp() As TextBox
    Private m_TextPRSp() As TextBox
    Private m_TextPTerSp() As TextBox
    Private m_TextPAdSp() As TextBox
    Private m_TextP3Ra() As TextBox
    Private m_TextP3LL() As TextBox
    Private m_TextP3SL() As TextBox
    Private m_TextP3Ga() As TextBox
    Private m_TextP3Io() As TextBox
    Private m_TextP3PL() As TextBox
    Private m_TextP3GS() As TextBox
    Private m_TextP3KS() As TextBox
    Private m_TextP3Ab() As TextBox
    Private m_TextP3In() As TextBox
    ''' <summary>
    ''' Research level boxes, read by PunkteForschung at indices 0 to 13.
    ''' </summary>
    Private m_TextFStufe() As TextBox
    ''' <summary>
    ''' Building points per planet, in thousands, as grouped text; read back by the total step.
    ''' </summary>
    Private m_lblPPunkteG() As Label
    ''' <summary>
    ''' Defence points per planet, in thousands; an input to the per-planet total.
    ''' </summary>
    Private m_lblPPunkteV() As Label
    ''' <summary>
    ''' Moon building points per planet; written only while the matching moon checkbox is ticked.
    ''' </summary>
    Private m_lblPPunkteM() As Label
    Private m_lblPPunkteMV() As Label
    ''' <summary>
    ''' Per-planet total, the sum of the four labels above as parsed from their text.
    ''' </summary>
    Private m_lblPPunkte() As Label
    ''' <summary>
    ''' A ticked box is what makes PunktePlaneten score the moon of the same planet index.
    ''' </summary>
    Private m_cbkMExistent() As CheckBox
    Private m_txtMRobo() As TextBox
    Private m_txtMRaumsch() As TextBox
    Private m_txtMMetsp() As TextBox
    Private m_txtMKristsp() As TextBox
    Private m_txtMDeutsp() As TextBox
    Private m_txtMBasis() As TextBox
    Private m_txtMphala() As TextBox
    Private m_txtMSprungt() As TextBox
    Private m_txtMRaketen() As TextBox
    Private m_txtMLLaser() As TextBox
    Private m_txtMSLaser() As TextBox
    Private m_txtMGauss() As TextBox
    Private m_txtMIonen() As TextBox
    Private m_txtMPlasma() As TextBox
    Private m_txtMKSchild() As TextBox
    Private m_txtMGSchild() As TextBox
    Private m_LblPlan() As Label
    Private m_LblAMet() As Label
    Private m_LblAKrist() As Label
    Private m_LblADeut() As Label
    Private m_TextPTemp() As TextBox
    Private m_TextKGala() As TextBox
    Private m_TextKSys() As TextBox
    Private m_TextKPlan() As TextBox
    Private m_LblPlan2() As Label
    Private m_LblPlan3() As Label
    Private m_LblFMet() As Label
    Private m_LblFKrist() As Label
    Private m_LblFDeut() As Label
    Private m_LblFSinn() As Label
    Private m_lblEPlan3() As Label
    Private m_lblEMet() As Label
    Private m_lblEKrist() As Label
    Private m_lblEDeut() As Label
    Private m_lblESol() As Label
    Private m_lblEFus() As Label
    Private m_lblESoSa() As Label
    Private m_lblEGesEn() As Label
    Private m_lblEFehlSat() As Label
    Private m_lblPunkteP() As Label
    Private m_lblPForsch() As Label
    Private m_lblPFlotte() As Label
    Private m_lblPlanF() As Label
    Private m_TextFlKlTrans() As TextBox
    Private m_TextFlGlTrans() As TextBox
    Private m_TextFlLJgr() As TextBox
    Private m_TextFlSJgr() As TextBox
    Private m_TextFlKreu() As TextBox
    Private m_TextFlSchl() As TextBox
    Private m_TextFlBomb() As TextBox
    Private m_TextFlZerst() As TextBox
    Private m_TextFlRip() As TextBox
    Private m_TextFlKolo() As TextBox
    Private m_TextFlRec() As TextBox
    Private m_TextFlSpio() As TextBox
    Private m_LblFlGes() As Label
    Private m_lblMondN() As Label
    Private m_lblMondFN() As Label
    Private m_lblMondVN() As Label
    Private m_lblMScanber() As Label
    Private m_lblMFelder() As Label
    Private m_txtMGroesse() As TextBox
    Private m_txtMKTrans() As TextBox
    Private m_txtMGTrans() As TextBox
    Private m_txtMLJgr() As TextBox
    Private m_txtMSJgr() As TextBox
    Private m_txtMKreuz() As TextBox
    Private m_txtMSchlacht() As TextBox
    Private m_txtMBomber() As TextBox
    Private m_txtMZerst() As TextBox
    Private m_txtMRip() As TextBox
    Private m_txtMKolos() As TextBox
    Private m_txtMRec() As TextBox
    Private m_txtMSpio() As TextBox
    Private m_LblLang() As Label
#End Region
#End Region
#Region "Optionen"
    ''' <summary>
    ''' Each GetSetting call falls back to the control's current value, so a key that was never
    ''' saved leaves that control as it is. This method has no On Error Resume Next, so a stored
    ''' flag that CBool cannot parse raises an exception out of the method, and the settings after
    ''' it are not loaded.
    ''' </summary>
    Private Sub OptionenLaden()
        ' Booleans are stored as the strings made by CStr, such as "True", which CBool turns back
        ' into a flag.
        ckbpreload.Checked = CBool(GetSetting("OTool", "Settings", "PreLoad", CStr(ckbpreload.Checked)))
        txtdatei.Text = GetSetting("OTool", "Settings", "Datei", txtdatei.Text)
        ckbTabs.Checked = CBool(GetSetting("OTool", "Settings", "Tabs", CStr(ckbTabs.Checked)))
        ckbPlandaten1.Checked = CBool(GetSetting("OTool", "Settings", "Plandaten1", CStr(ckbPlandaten1.Checked)))
        ckbPlandaten2.Checked = CBool(GetSetting("OTool", "Settings", "Plandaten2", CStr(ckbPlandaten2.Checked)))
        ckbVerteidigung.Checked = CBool(GetSetting("OTool", "Settings", "Verteidigung", CStr(ckbVerteidigung.Checked)))
        ckbForschung.Checked = CBool(GetSetting("OTool", "Settings", "Forschung", CStr(ckbForschung.Checked)))
        ckbFlotte.Checked = CBool(GetSetting("OTool", "Settings", "Flotte", CStr(ckbFlotte.Checked)))
        ckbMdaten.Checked = CBool(GetSetting("OTool", "Settings", "Mdaten", CStr(ckbMdaten.Checked)))
        ckbMverteid.Checked = CBool(GetSetting("OTool", "Settings", "Mverteid", CStr(ckbMverteid.Checked)))
        ckbMflotte.Checked = CBool(GetSetting("OTool", "Settings", "Mflotte", CStr(ckbMflotte.Checked)))
        ckbEnergie.Checked = CBool(GetSetting("OTool", "Settings", "Energie", CStr(ckbEnergie.Checked)))
        ckbEinheitenr.Checked = CBool(GetSetting("OTool", "Settings", "Einheitenr", CStr(ckbEinheitenr.Checked)))
        ckbMond.Checked = CBool(GetSetting("OTool", "Settings", "Mond", CStr(ckbMond.Checked)))
        ckbProdukt.Checked = CBool(GetSetting("OTool", "Settings", "Produktion", CStr(ckbProdukt.Checked)))
        ckbTausch.Checked = CBool(GetSetting("OTool", "Settings", "Tausch", CStr(ckbTausch.Checked)))
        ckbTransenk.Checked = CBool(GetSetting("OTool", "Settings", "Transenk", CStr(ckbTransenk.Checked)))
        ckbFlugzeiten.Checked = CBool(GetSetting("OTool", "Settings", "Flugzeiten", CStr(ckbFlugzeiten.Checked)))
        ckbStats.Checked = CBool(GetSetting("OTool", "Settings", "Stats", CStr(ckbStats.Checked)))
        ckbGravi.Checked = CBool(GetSetting("OTool", "Settings", "Gravi", CStr(ckbGravi.Checked)))
        ckbPunkte1.Checked = CBool(GetSetting("OTool", "Settings", "Punkte1", CStr(ckbPunkte1.Checked)))
        ckbPunkte2.Checked = CBool(GetSetting("OTool", "Settings", "Punkte2", CStr(ckbPunkte2.Checked)))
        ckbCountdown.Checked = CBool(GetSetting("OTool", "Settings", "Countdown", CStr(ckbCountdown.Checked)))
        ' The language is stored and restored as plain combo text, with no conversion.
        cmbSprache.Text = GetSetting("OTool", "Settings", "Sprache", cmbSprache.Text)
    End Sub
#End Region
#Region "Punktefunktionen"
    Private Sub PunktePlaneten()
        ' Any statement that fails is skipped and the loop goes on, so a failed assignment leaves
        ' the label's old text. Val yields 0 for empty or non-numeric boxes and does not fail.
        On Error Resume Next
        ' In VB.NET every name before "As Double" takes that type, so all of them are Double and
        ' only i is Integer.
        Dim PkteBgw, PkteMetgw, PkteKrist, PkteKrgw, PkteDeut, PkteDeutgw, PkteSolgw, PkteFugw, PkteRo, PkteNa, PkteRa, PkteFo, _
            PkteMSp, PkteKSp, PkteDSp, PkteRSp, PkteTerSp, PkteAdSp, PkteKSat, PkteRaum, PkteTran, PkteEnergie, PkteGebaeu, _
            PkteGeb, PkteBasis, PkteSprung As Double, i As Integer
        'Punkte Gebäude und Flotte
        For i = 0 To m_TextPlan.Length - 1
            'Metallgw
            PkteMetgw = Val(m_TextPMet(i).Text)
            ' Dividing by −0.5 turns each term into base·(1.5^n − 1)/0.5, the sum of
            ' base·1.5^(k−1) for levels 1 to n. Level 1 gives 60 + 15 = 75, and level 2 gives
            ' 75·2.5 = 187.5.
            PkteBgw = ((60 * (1 - (1.5 ^ PkteMetgw))) / -0.5) + ((15 * (1 - (1.5 ^ PkteMetgw))) / -0.5)
            'Kristallgw
            PkteKrist = Val(m_TextPKrist(i).Text)
            ' −0.6000000000000001 is the double value of 1 − 1.6, so each term is base·(1.6^n −
            ' 1)/0.6. Level 1 gives 48 + 24 = 72, and level 2 gives 72·2.6 = 187.2.
            PkteKrgw = ((48 * (1 - (1.6 ^ PkteKrist))) / -0.6000000000000001) + ((24 * (1 - (1.6 ^ PkteKrist))) / -0.6000000000000001)
            'Deut
            PkteDeut = Val(m_TextPDeut(i).Text)
            ' The first term is the 225-based series, like the mines above, while the second is a
            ' single power 75·1.5^n. Level 1 gives 225 + 112.5 = 337.5.
            PkteDeutgw = ((225 * (1 - (1.5 ^ PkteDeut))) / -0.5) + (75 * (1.5 ^ PkteDeut))
            'Solargw
            PkteSolgw = ((75 * (1.5 ^ Val(m_TextPSo(i).Text))) + ((30 * (1 - (1.5 ^ Val(m_TextPSo(i).Text)))) / -0.5))
            'Fusionsgw
            PkteFugw = ((900 * (1 - (1.8 ^ Val(m_TextPFu(i).Text)))) / -0.8) + ((360 * (1 - (1.8 ^ Val(m_TextPFu(i).Text)))) / -0.8)
            'Roboter
            PkteRo = (((2 ^ Val(m_TextPRo(i).Text)) * 520) - 520)
            'Nanitenfabrik
            PkteNa = (((2 ^ Val(m_TextPNa(i).Text)) * 1500000) - 1500000)
            'Raumschmiede
            PkteRa = (((2 ^ Val(m_TextPRa(i).Text)) * 600) - 600)
            'Forschungseinrichtung
            PkteFo = (((2 ^ Val(m_TextPFo(i).Text)) * 600) - 600)
            'Metallspeicher
            PkteMSp = (((2 ^ Val(m_TextPMSp(i).Text)) * 2000) - 2000)
            'Kristallspeicher
            PkteKSp = (((2 ^ Val(m_TextPKSp(i).Text)) * 3000) - 3000)
            'Deuteriumsp
            PkteDSp = (((2 ^ Val(m_TextPDSp(i).Text)) * 4000) - 4000)
            'Raffinerie
            PkteRSp = (((2 ^ Val(m_TextPRSp(i).Text)) * 40000) - 40000)
            'Terraformer
            PkteTerSp = (((2 ^ Val(m_TextPTerSp(i).Text)) * 150000) - 150000)
            'Ad. Forschungszentrum
            PkteAdSp = (((2 ^ Val(m_TextPAdSp(i).Text)) * 60000) - 60000)
            'Sonnensatelliten
            ' Cleared first, so an empty satellite box counts 0 and not the previous planet's.
            PkteKSat = 0
            ' This line multiplies the raw text, not a Val result. Text that cannot be converted
            ' raises an error, On Error Resume Next skips the assignment, and the 0 set just
            ' before stays.
            PkteKSat = m_TextPSSat(i).Text * 2500
            ' The doubling buildings above use base·(2^n − 1), the sum of base·2^(k−1) for levels
            ' 1 to n. Roboter level 3 gives 520·7 = 3640. The total is divided by 1000 and
            ' rounded. The "###,###,###" format turns 0 into an empty string, so "0" is written
            ' instead.
            m_lblPPunkteG(i).Text = CStr(Round((PkteKSat + PkteBgw + PkteKrgw + PkteDeutgw + PkteSolgw + PkteFugw + PkteRo + PkteTerSp + PkteAdSp + PkteNa + PkteRa + PkteFo + PkteMSp + PkteKSp + PkteDSp + PkteRSp) / 1000, 0).ToString("###,###,###"))
            ' A sum under 500 rounds to 0 and formats as "". Setting the Integer 0 makes the text
            ' "0", which CDbl can read in the total step.
            If m_lblPPunkteG(i).Text = "" Then
                m_lblPPunkteG(i).Text = 0
            End If
        Next
        'Verteidigung
        For i = 0 To m_TextPlan.Length - 1
            'Verteidigungspunkte
            m_lblPPunkteV(i).Text = CStr(Round((Val(m_TextP3Ra(i).Text) * 2000 + Val(m_TextP3LL(i).Text) * 2000 + Val(m_TextP3SL(i).Text) * 8000 + Val(m_TextP3Io(i).Text) * 8000 + Val(m_TextP3Ga(i).Text) * 37000 + Val(m_TextP3PL(i).Text) * 130000 + Val(m_TextP3KS(i).Text) * 20000 + Val(m_TextP3GS(i).Text) * 100000 + Val(m_TextP3Ab(i).Text) * 10000 + Val(m_TextP3In(i).Text) * 50000) / 1000, 0).ToString("###,###,###"))
            ' The same empty-for-zero guard as for buildings.
            If m_lblPPunkteV(i).Text = "" Then
                m_lblPPunkteV(i).Text = 0
            End If
        Next
        'Punkte Monde
        For i = 0 To m_TextPlan.Length - 1
            ' When the box is not ticked, m_lblPPunkteM(i) keeps whatever text it already had, and
            ' that value still goes into the planet total below.
            If m_cbkMExistent(i).Checked = True Then
                'Roboterfabrik
                PkteBgw = (((2 ^ Val(m_txtMRobo(i).Text)) * 520) - 520)
                'Raumschiffwerft
                PkteRaum = (((2 ^ Val(m_txtMRaumsch(i).Text)) * 600) - 600)
                'Metallspeicher
                PkteTran = (((2 ^ Val(m_txtMMetsp(i).Text)) * 2000) - 2000)
                'Kristallspeicher
                PkteEnergie = (((2 ^ Val(m_txtMKristsp(i).Text)) * 3000) - 3000)
                'Deuteriumsp
                PkteGebaeu = (((2 ^ Val(m_txtMDeutsp(i).Text)) * 4000) - 4000)
                'Mondbasis
                PkteGeb = (((2 ^ Val(m_txtMBasis(i).Text)) * 60000) - 60000)
                'Phalanx
                PkteBasis = (((2 ^ Val(m_txtMphala(i).Text)) * 60000) - 60000)
                'Sprungtor
                PkteSprung = (((2 ^ Val(m_txtMSprungt(i).Text)) * 6000000) - 6000000)
                ' The planet-loop variables are reused here as scratch values for the eight moon
                ' buildings. All eight are set above before this sum, so nothing carries over from
                ' the planet loop. Each uses base·(2^n − 1); a phalanx at level 2 alone gives
                ' 180000/1000 = 180.
                m_lblPPunkteM(i).Text = CStr(Round((PkteBgw + PkteRaum + PkteTran + PkteEnergie + PkteGebaeu + PkteGeb + PkteBasis + PkteSprung) / 1000, 0).ToString("###,###,###"))
                If m_lblPPunkteM(i).Text = "" Then
                    m_lblPPunkteM(i).Text = 0
                End If
            End If
        Next
        'Verteidigung Monde
        For i = 0 To m_TextPlan.Length - 1
            ' Moon defence is scored only for ticked moons, like moon buildings. An unticked row
            ' keeps its old label text.
            If m_cbkMExistent(i).Checked = True Then
                'Verteidigungspunkte
                m_lblPPunkteMV(i).Text = CStr(Round((Val(m_txtMRaketen(i).Text) * 2000 + Val(m_txtMLLaser(i).Text) * 2000 + Val(m_txtMSLaser(i).Text) * 8000 + Val(m_txtMGauss(i).Text) * 8000 + Val(m_txtMIonen(i).Text) * 37000 + Val(m_txtMPlasma(i).Text) * 130000 + Val(m_txtMKSchild(i).Text) * 20000 + Val(m_txtMGSchild(i).Text) * 100000) / 1000, 0).ToString("###,###,###"))
                ' The same empty-for-zero guard, so the total step gets "0" and not "".
                If m_lblPPunkteMV(i).Text = "" Then
                    m_lblPPunkteMV(i).Text = 0
                End If
            End If
        Next
        'Punkte Planeten gesamt
        For i = 0 To (m_TextPlan.Length - 1)
            ' The four parts are read back from their grouped label text with CDbl, so the total
            ' is in thousands, like its parts.
            m_lblPPunkte(i).Text = CStr(Round(CDbl(m_lblPPunkteG(i).Text) + CDbl(m_lblPPunkteV(i).Text) + CDbl(m_lblPPunkteM(i).Text) + CDbl(m_lblPPunkteMV(i).Text), 0).ToString("###,###,###"))
        Next

    End Sub
    ''' <summary>
    ''' Each of the 14 level boxes in m_TextFStufe maps to a fixed label, where index k writes
    ''' lblPuFo(k+1). Points are base·(2^n − 1)/1000, rounded. Unlike PunktePlaneten, there is no
    ''' fix-up after formatting, so a level whose points round to 0 shows an empty label.
    ''' </summary>
    Private Sub PunkteForschung()
        ' A failing statement here leaves that label's previous text.
        On Error Resume Next
        ' Spionagetechnik
        If Val(m_TextFStufe(0).Text) > 0 Then
            ' Level 4 gives 1400·15 = 21000, shown as 21. Level 1 gives 1.4, which rounds to 1.
            lblPuFo1.Text = CStr(Round(((((2 ^ Val(m_TextFStufe(0).Text)) * 1400) - 1400) / 1000), 0).ToString("###,###,###"))
        Else
            ' Levels of 0, empty or negative skip the formula and show "0" directly, since the
            ' format would give an empty string for 0.
            lblPuFo1.Text = CStr(0)
        End If
        ' Computertechnik
        If Val(m_TextFStufe(1).Text) > 0 Then
            lblPuFo2.Text = CStr(Round(((((2 ^ Val(m_TextFStufe(1).Text)) * 1000) - 1000) / 1000), 0).ToString("###,###,###"))
        Else
            lblPuFo2.Text = CStr(0)
        End If
        ' Waffentechnik
        If Val(m_TextFStufe(2).Text) > 0 Then
            ' Level 3 gives 1000·7/1000 = 7.
            lblPuFo3.Text = CStr(Round(((((2 ^ Val(m_TextFStufe(2).Text)) * 1000) - 1000) / 1000), 0).ToString("###,###,###"))
        Else
            lblPuFo3.Text = CStr(0)
        End If
        ' Schildtechnik
        If Val(m_TextFStufe(3).Text) > 0 Then
            ' Level 1 gives 0.8, which rounds to 1. Level 2 gives 2.4, which rounds to 2.
            lblPuFo4.Text = CStr(Round(((((2 ^ Val(m_TextFStufe(3).Text)) * 800) - 800) / 1000), 0).ToString("###,###,###"))
        Else
            lblPuFo4.Text = CStr(0)
        End If
        ' Raumschiffpanzerung
        If Val(m_TextFStufe(4).Text) > 0 Then
            lblPuFo5.Text = CStr(Round(((((2 ^ Val(m_TextFStufe(4).Text)) * 1000) - 1000) / 1000), 0).ToString("###,###,###"))
        Else
            lblPuFo5.Text = CStr(0)
        End If
        ' Raktentaktik
        If Val(m_TextFStufe(5).Text) > 0 Then
            ' Level 1 gives 1.2, which rounds to 1.
            lblPuFo6.Text = CStr(Round(((((2 ^ Val(m_TextFStufe(5).Text)) * 1200) - 1200) / 1000), 0).ToString("###,###,###"))
        Else
            lblPuFo6.Text = CStr(0)
        End If
        ' Lasertechnik
        If Val(m_TextFStufe(6).Text) > 0 Then
            ' Level 2 gives 6000·3/1000 = 18.
            lblPuFo7.Text = CStr(Round(((((2 ^ Val(m_TextFStufe(6).Text)) * 6000) - 6000) / 1000), 0).ToString("###,###,###"))
        Else
            lblPuFo7.Text = CStr(0)
        End If
        ' Ionentechnik
        If Val(m_TextFStufe(7).Text) > 0 Then
            lblPuFo8.Text = CStr(Round(((((2 ^ Val(m_TextFStufe(7).Text)) * 1000) - 1000) / 1000), 0).ToString("###,###,###"))
        Else
            lblPuFo8.Text = CStr(0)
        End If
        ' Plasmatechnik
        If Val(m_TextFStufe(8).Text) > 0 Then
            ' Level 1 gives 6.6, which rounds to 7.
            lblPuFo9.Text = CStr(Round(((((2 ^ Val(m_TextFStufe(8).Text)) * 6600) - 6600) / 1000), 0).ToString("###,###,###"))
        Else
            lblPuFo9.Text = CStr(0)
        End If
        ' Hyperraumtechnik
        If Val(m_TextFStufe(9).Text) > 0 Then
            ' Level 2 gives 36000·3/1000 = 108.
            lblPuFo10.Text = CStr(Round(((((2 ^ Val(m_TextFStufe(9).Text)) * 36000) - 36000) / 1000), 0).ToString("###,###,###"))
        Else
            lblPuFo10.Text = CStr(0)
        End If
        ' Energietechnik
        If Val(m_TextFStufe(10).Text) > 0 Then
            ' At level 1 the value is 0.3, which rounds to 0 and formats as an empty label even
            ' though the level is above 0. Level 2 gives 0.9, which shows 1.
            lblPuFo11.Text = CStr(Round(((((2 ^ Val(m_TextFStufe(10).Text)) * 300) - 300) / 1000), 0).ToString("###,###,###"))
        Else
            lblPuFo11.Text = CStr(0)
        End If
        ' Verbrennungstriebwerk
        If Val(m_TextFStufe(11).Text) > 0 Then
            lblPuFo12.Text = CStr(Round(((((2 ^ Val(m_TextFStufe(11).Text)) * 1400) - 1400) / 1000), 0).ToString("###,###,###"))
        Else
            lblPuFo12.Text = CStr(0)
        End If
        ' Impulstriebwerk
        If Val(m_TextFStufe(12).Text) > 0 Then
            ' Level 3 gives 7000·7/1000 = 49.
            lblPuFo13.Text = CStr(Round(((((2 ^ Val(m_TextFStufe(12).Text)) * 7000) - 7000) / 1000), 0).ToString("###,###,###"))
        Else
            lblPuFo13.Text = CStr(0)
        End If
        ' Hyperraumantrieb
        If Val(m_TextFStufe(13).Text) > 0 Then
            ' The largest base in this method; level 1 already gives 800 and level 3 gives 5,600
            ' with a group separator.
            lblPuFo14.Text = CStr(Round(((((2 ^ Val(m_TextFStufe(13).Text)) * 800000) - 800000) / 1000), 0).ToString("###,###,###"))
        Else
            ' The last fallback, reached for a Hyperraumantrieb level of 0 or less.
            lblPuFo14.Text = CStr(0)
        End If
    End Sub
#End Region
End Class
