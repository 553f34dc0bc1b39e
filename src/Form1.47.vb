' Works out a per-planet energy balance and a unit-count statistic for a planet planner, and feeds
' the gravitation panel. EnergieBerech reads building levels, temperatures and satellite counts
' from parallel text-box arrays, all indexed by planet. It writes consumption, production, balance
' and missing-satellite labels. lstGAusw_SelectedIndexChanged later copies these labels, so
' EnergieBerech must run first for the gravitation panel to show current numbers. Separately,
' lblSBerech_Click loads the chosen planet's or the summed production into the lblS fields, and
' StatistikBerech turns those into unit counts.
Imports System.Drawing.Drawing2D
Imports Microsoft.Win32

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Datenzuordnung EnergieBerechnung"

    ''' <summary>
    ''' Fills one energy row per planet index. Every m_ array here is read in parallel, so index i
    ''' must mean the same planet in all of them, and each must be at least as long as the label
    ''' array that bounds its loop. On Error Resume Next skips only the failing statement and
    ''' carries on, so one unparsable entry does not stop the other planets from being recalculated.
    ''' </summary>
    Private Sub EnergieBerech()
        On Error Resume Next
        Dim Pnr As Integer
        Dim MetNr As Integer
        Dim KristNr As Integer
        Dim DeutNr As Integer
        Dim SolNr As Integer
        Dim FusNr As Integer
        Dim SonnE As Integer
        ' Holds the per-satellite energy derived from the temperature. It is declared Object, so
        ' the comparisons and products that use it below are late-bound.
        Dim CheckBoxCheck As Object
        Dim GesE As Integer
        Dim FehlSatNr As Integer
        ' Planet names are copied first so each energy row is labelled with the same planet its
        ' numbers come from.
        For Pnr = 0 To m_lblEPlan3.Length - 1
            m_lblEPlan3(Pnr).Text = m_TextPlan(Pnr).Text
        Next
        For MetNr = 0 To m_lblEMet.Length - 1
            ' A level of 0 is written as 0 directly, because the "###,###,###" format renders zero
            ' as an empty string, which the balance loop could not convert back.
            If (CType(m_TextPMet(MetNr).Text, Double)) = 0 Then
                m_lblEMet(MetNr).Text = 0
            Else
                ' Metal mine use is level x 10 x 1.1^level, cut to a whole number by Floor with 0
                ' places. For level 5: 5 x 10 x 1.61051 = 80.53, giving 80.
                m_lblEMet(MetNr).Text = (Floor(CType(Me.m_TextPMet(MetNr).Text, Double) * 10 * (1.1 ^ CType(Me.m_TextPMet(MetNr).Text, Double)), 0)).ToString("###,###,###")
            End If
        Next
        For KristNr = 0 To m_lblEKrist.Length - 1
            If (CType(m_TextPKrist(KristNr).Text, Double)) = 0 Then
                m_lblEKrist(KristNr).Text = 0
            Else
                ' Crystal uses the same factor 10. For level 10: 10 x 10 x 2.5937 = 259.37, giving
                ' 259.
                m_lblEKrist(KristNr).Text = (Floor(CType(Me.m_TextPKrist(KristNr).Text, Double) * 10 * (1.1 ^ CType(Me.m_TextPKrist(KristNr).Text, Double)), 0)).ToString("###,###,###")
            End If
        Next
        For DeutNr = 0 To m_lblEDeut.Length - 1
            If (CType(m_TextPDeut(DeutNr).Text, Double)) = 0 Then
                m_lblEDeut(DeutNr).Text = 0
            Else
                ' Deuterium uses factor 20. For level 3: 3 x 20 x 1.331 = 79.86, giving 79.
                m_lblEDeut(DeutNr).Text = (Floor(CType(Me.m_TextPDeut(DeutNr).Text, Double) * 20 * (1.1 ^ CType(Me.m_TextPDeut(DeutNr).Text, Double)), 0)).ToString("###,###,###")
            End If
        Next
        For SolNr = 0 To m_lblESol.Length - 1
            If (CType(m_TextPSo(SolNr).Text, Double)) = 0 Then
                m_lblESol(SolNr).Text = 0
            Else
                ' The solar plant uses the same 20 x 1.1^level curve, but the balance adds this
                ' result instead of subtracting it.
                m_lblESol(SolNr).Text = (Floor(CType(Me.m_TextPSo(SolNr).Text, Double) * 20 * (1.1 ^ CType(Me.m_TextPSo(SolNr).Text, Double)), 0)).ToString("###,###,###")
            End If
        Next
        For FusNr = 0 To m_lblEFus.Length - 1
            If (CType(m_TextPFu(FusNr).Text, Double)) = 0 Then
                m_lblEFus(FusNr).Text = 0
            Else
                ' The fusion plant uses factor 50 and also counts as a gain. For level 2: 2 x 50 x
                ' 1.21 = 121.
                m_lblEFus(FusNr).Text = (Floor(CType(Me.m_TextPFu(FusNr).Text, Double) * 50 * (1.1 ^ CType(Me.m_TextPFu(FusNr).Text, Double)), 0)).ToString("###,###,###")
            End If
        Next
        For GesE = 0 To m_lblESoSa.Length - 1
            ' Energy per satellite is temperature / 4 + 20, rounded down. At 40 degrees this gives
            ' 30; at -10 it gives 17.5, so 17.
            CheckBoxCheck = (Floor(CType(m_TextPTemp(GesE).Text, Double) / 4 + 20, 0))
            ' Cleared first, so an empty satellite box shows 0 and not the value from before.
            m_lblESoSa(GesE).Text = 0
            ' Above 50, which means temperatures over 120, each satellite is capped at 50. For
            ' example, 130 degrees gives 52.5, floored to 52, so the cap applies and 10 satellites
            ' give 500.
            If CheckBoxCheck > 50 Then
                m_lblESoSa(GesE).Text = (50 * CType(Me.m_TextPSSat(GesE).Text, Double)).ToString("###,###,###")
            Else
                ' This branch stores the plain product without the group format. At 40 degrees, 10
                ' satellites give 300.
                m_lblESoSa(GesE).Text = (CheckBoxCheck * (CType(Me.m_TextPSSat(GesE).Text, Double)))
            End If
            ' No satellites above 120 degrees format to an empty string, which the balance could
            ' not convert, so "0" is written.
            If m_lblESoSa(GesE).Text = "" Then
                m_lblESoSa(GesE).Text = 0
            End If
        Next
        For SonnE = 0 To m_lblEGesEn.Length - 1
            ' The balance is satellites + fusion + solar minus metal, crystal and deuterium, all
            ' parsed back from the label texts written above. For example, 300 + 121 + 500 - (80 +
            ' 259 + 79) = 503.
            m_lblEGesEn(SonnE).Text = (CType(Me.m_lblESoSa(SonnE).Text, Double) + CType(Me.m_lblEFus(SonnE).Text, Double) + CType(Me.m_lblESol(SonnE).Text, Double) - _
                (CType(Me.m_lblEMet(SonnE).Text, Double) + CType(Me.m_lblEKrist(SonnE).Text, Double) + CType(Me.m_lblEDeut(SonnE).Text, Double))).ToString("###,###,###")
            ' A balance of exactly 0 formats to an empty string, so 0 is written back for the
            ' negative check and for the shortfall loop that reads this label.
            If Me.m_lblEGesEn(SonnE).Text = "" Then
                Me.m_lblEGesEn(SonnE).Text = 0
            End If
            If CType(Me.m_lblEGesEn(SonnE).Text, Double) < 0 Then
                Me.m_lblEGesEn(SonnE).ForeColor = Color.Red
            End If
        Next
        For FehlSatNr = 0 To m_lblEFehlSat.Length - 1
            ' For a negative balance, the number of missing satellites is the deficit divided by
            ' the per-satellite energy, rounded up with Ceil. For -250 at 40 degrees (30 each),
            ' 250 / 30 = 8.33, so 9.
            If CType(Me.m_lblEGesEn(FehlSatNr).Text, Double) < 0 Then
                CheckBoxCheck = (Floor(CType(m_TextPTemp(FehlSatNr).Text, Double) / 4 + 20, 0))
                ' The same 50 cap as above applies. A deficit of 250 at 130 degrees needs 250 / 50
                ' = 5 satellites.
                If CheckBoxCheck > 50 Then
                    Me.m_lblEFehlSat(FehlSatNr).Text = Ceil(CType(Me.m_lblEGesEn(FehlSatNr).Text, Double) * -1 / 50, 0)
                Else
                    Me.m_lblEFehlSat(FehlSatNr).Text = (Ceil((CType(Me.m_lblEGesEn(FehlSatNr).Text, Double) * -1) / CheckBoxCheck, 0))
                End If
            Else
                ' A balance of zero or more means no satellites are missing.
                Me.m_lblEFehlSat(FehlSatNr).Text = 0
            End If
        Next
    End Sub

#End Region

#Region " Datenzuordnung Statszeit"

    ''' <summary>
    ''' Copies the production time inputs, days and hours, into the statistics panel labels.
    ''' </summary>
    Private Sub Statszeit()
        lblSTage.Text = txtPtage.Text
        lblSStunden.Text = txtPstunde.Text
    End Sub

#End Region

#Region " Auswahlliste für Stats"

    ''' <summary>
    ''' Finds the planet whose name equals the list selection and loads its production values into
    ''' the statistics fields before calling StatistikBerech. Names are compared as text, so with
    ''' duplicate names each match recalculates and the last one stays. If nothing matches, the
    ''' fields keep their old values and no calculation runs.
    ''' </summary>
    Private Sub lblSBerech_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSBerech.Click
        Dim SPlanet As Integer
        For SPlanet = 0 To m_TextPlan.Length - 1
            If lstSAusw.SelectedItem = m_TextPlan(SPlanet).Text Then
                lblSMet.Text = m_LblAMet(SPlanet).Text
                lblSKrist.Text = m_LblAKrist(SPlanet).Text
                lblSDeut.Text = m_LblADeut(SPlanet).Text
                grbSName.Text = "Produnktion - " & m_TextPlan(SPlanet).Text
                StatistikBerech()
            ElseIf lstSAusw.SelectedItem = "***Summe***" Then
                lblSMet.Text = lblPMeth.Text
                lblSKrist.Text = lblPKristh.Text
                lblSDeut.Text = lblPDeuth.Text
                grbSName.Text = "Produnktion - ***Summe***"
                StatistikBerech()
            End If
        Next
    End Sub

#End Region

#Region " Statsberechnung"

    ''' <summary>
    ''' Each count is written only when its resource thresholds are met. Otherwise the label shows
    ''' the 0 it is cleared to first.
    ''' </summary>
    Private Sub StatistikBerech()
        ' A non-numeric lblSMet, lblSKrist or lblSDeut makes each failing statement skip, so the
        ' affected counts keep the values set by the reset loops below.
        On Error Resume Next
        Dim lblS As Label
        For Each lblS In New Label() {lblSLJgr, lblSSchwJgr, lblSKreuz, lblSSchlachter, lblSBomber, lblSZerst, lblSRacks, lblLLaser, lblSschwL, lblSIonen, lblSGauss, lblSPlasma}
            lblS.Text = 0
        Next
        ' The resource-name labels are emptied so that a unit whose thresholds fail shows no
        ' resource text left over from an earlier selection.
        For Each lblS In New Label() {lblSLJgrF, lblSSchwJgrF, lblSKreuzF, lblSSchlachterF, lblSBomberF, lblSZerstF, lblSRacksF, lblLLaserF, lblSschwLF, lblSIonenF, lblSGaussF, lblSPlasmaF}
            lblS.Text = ""
        Next
        '--------------------------1Metalzeichung---------------------------------
        '   Ships:Leichter Jäger Kosten:3000Met-1000Krist-0Deut--Conv:
        '   lblSMet/3000>lblSKrist/1000 ==> lblSLJgr=Ceil(lblSKrist/1000;0)
        '   lblSMet/3000<=lblSKrist/1000==> lblSLJgr=Ceil(lblSMet/3000;0)
        '   Ships:Schwerer Jäger 6000Met-4000Krist-0Deut--Conv:
        '   lblSMet/6000>lblSKrist/4000 ==> lblSSchwJgr=Ceil(lblSKrist/4000;0)
        '   lblSMet/6000<=lblSKrist/4000==> lblSSchwJgr=Ceil(lblSMet/6000;0)
        If CType(lblSMet.Text, Double) >= 3000 And CType(lblSKrist.Text, Double) >= 1000 Then
            ' The larger ratio marks the resource in surplus. The count comes from the smaller
            ' ratio through Ceil, and the F label gets the text of this branch. With 10000 metal
            ' and 2500 crystal, 3.33 > 2.5, so the count is Ceil(2.5) = 3 and the label reads
            ' "Metall".
            If CType(lblSMet.Text, Double) / 3000 > CType(lblSKrist.Text, Double) / 1000 Then
                Me.lblSLJgr.Text = Ceil(CType(lblSKrist.Text, Double) / 1000, 0).ToString("###,###,###")
                Me.lblSLJgrF.Text = "Metall"
            Else
                Me.lblSLJgr.Text = Ceil(CType(lblSMet.Text, Double) / 3000, 0).ToString("###,###,###")
                Me.lblSLJgrF.Text = "Kristall"
            End If
        End If
        ' Ties go to the Else branch. With 12000 metal and 8000 crystal, both ratios are 2, so the
        ' count is taken from metal (2) and the label reads "Kristall".
        If CType(lblSMet.Text, Double) >= 6000 And CType(lblSKrist.Text, Double) >= 4000 Then
            If CType(lblSMet.Text, Double) / 6000 > CType(lblSKrist.Text, Double) / 4000 Then
                Me.lblSSchwJgr.Text = Ceil(CType(lblSKrist.Text, Double) / 4000, 0).ToString("###,###,###")
                Me.lblSSchwJgrF.Text = "Metall"
            Else
                Me.lblSSchwJgr.Text = Ceil(CType(lblSMet.Text, Double) / 6000, 0).ToString("###,###,###")
                Me.lblSSchwJgrF.Text = "Kristall"
            End If
        End If
        '   Ships:Leichter Kreuzer 20000Met-7000Krist-2000Deut--Conv:
        '   lblSMet/20000>lblSKrist/7000 ==> lblSKreuz=Ceil(lblSKrist/7000;0)
        '                                lblSMet/20000<=lblSKrist/7000==> lblSKreuz=Ceil(lblSMet/20000;0)
        If CType(lblSMet.Text, Double) >= 20000 And CType(lblSKrist.Text, Double) >= 7000 And CType(lblSDeut.Text, Double) >= 2000 Then
            ' For three-resource ships, deuterium is compared with whichever of metal and crystal
            ' has the lower ratio.
            If CType(lblSMet.Text, Double) / 20000 > CType(lblSKrist.Text, Double) / 7000 Then
                ' With 60000 metal, 14000 crystal and 10000 deuterium, 3 > 2 leads here. Since 2
                ' is not greater than 5, the count is Ceil(2) = 2 with "Metall". With 3000
                ' deuterium instead, 2 > 1.5 gives Ceil(1.5) = 2 with "Kristall".
                If CType(lblSKrist.Text, Double) / 7000 > CType(lblSDeut.Text, Double) / 2000 Then
                    Me.lblSKreuz.Text = Ceil(CType(lblSDeut.Text, Double) / 2000, 0).ToString("###,###,###")
                    Me.lblSKreuzF.Text = "Kristall"
                Else
                    Me.lblSKreuz.Text = Ceil(CType(lblSKrist.Text, Double) / 7000, 0).ToString("###,###,###")
                    Me.lblSKreuzF.Text = "Metall"
                End If
            Else
                ' Reached when the crystal ratio is at least the metal ratio. With 40000 metal,
                ' 21000 crystal and 3000 deuterium, 2 > 1.5, so the count is Ceil(1.5) = 2 and the
                ' label reads "Kristall".
                If CType(lblSMet.Text, Double) / 20000 > CType(lblSDeut.Text, Double) / 2000 Then
                    Me.lblSKreuz.Text = Ceil(CType(lblSDeut.Text, Double) / 2000, 0).ToString("###,###,###")
                    Me.lblSKreuzF.Text = "Kristall"
                Else
                    Me.lblSKreuz.Text = Ceil(CType(lblSMet.Text, Double) / 20000, 0).ToString("###,###,###")
                    Me.lblSKreuzF.Text = "Deuterium"
                End If
            End If
        End If
        '   Ships:Schlachtschiff 40000Met-20000Krist-7000Deut--Conv:
        '   lblSMet/40000>lblSKrist/20000 ==> lblSSchlachter=Ceil(lblSKrist/20000;0)
        '   lblSMet/40000<=lblSKrist/20000==> lblSSchlachter=Ceil(lblSMet/40000;0)
        If CType(lblSMet.Text, Double) >= 40000 And CType(lblSKrist.Text, Double) >= 20000 Then
            ' Only metal and crystal are tested, in both the gate and the ratio, so deuterium has
            ' no effect on this count.
            If CType(lblSMet.Text, Double) / 40000 > CType(lblSKrist.Text, Double) / 20000 Then
                Me.lblSSchlachter.Text = Ceil(CType(lblSKrist.Text, Double) / 20000, 0).ToString("###,###,###")
                Me.lblSSchlachterF.Text = "Metall"
            Else
                Me.lblSSchlachter.Text = Ceil(CType(lblSMet.Text, Double) / 40000, 0).ToString("###,###,###")
                Me.lblSSchlachterF.Text = "Kristall"
            End If
        End If
        '   Ships:Bomber 50000Met-25000Krist-15000Deut--Conv:
        '   lblSMet/50000>lblSKrist/25000 ==> lblSBomber=Ceil(lblSKrist/25000;0)
        '                                lblSMet/50000<=lblSKrist/25000==> lblSBomber=Ceil(lblSMet/50000;0)
        If CType(lblSMet.Text, Double) >= 50000 And CType(lblSKrist.Text, Double) >= 25000 And CType(lblSDeut.Text, Double) >= 15000 Then
            ' The same three-way scheme as above, with divisors 50000, 25000 and 15000. Deuterium
            ' is compared only after metal and crystal are ranked.
            If CType(lblSMet.Text, Double) / 50000 > CType(lblSKrist.Text, Double) / 25000 Then
                If CType(lblSKrist.Text, Double) / 25000 > CType(lblSDeut.Text, Double) / 15000 Then
                    Me.lblSBomber.Text = Ceil(CType(lblSDeut.Text, Double) / 15000, 0).ToString("###,###,###")
                    Me.lblSBomberF.Text = "Kristall"
                Else
                    Me.lblSBomber.Text = Ceil(CType(lblSKrist.Text, Double) / 25000, 0).ToString("###,###,###")
                    Me.lblSBomberF.Text = "Metall"
                End If
            Else
                If CType(lblSMet.Text, Double) / 50000 > CType(lblSDeut.Text, Double) / 15000 Then
                    Me.lblSBomber.Text = Ceil(CType(lblSDeut.Text, Double) / 15000, 0).ToString("###,###,###")
                    Me.lblSBomberF.Text = "Kristall"
                Else
                    Me.lblSBomber.Text = Ceil(CType(lblSMet.Text, Double) / 50000, 0).ToString("###,###,###")
                    Me.lblSBomberF.Text = "Deuterium"
                End If
            End If
        End If
        '   Ships:Zerstörer 60000Met-50000Krist-15000Deut--Conv:
        '   lblSMet/60000>lblSKrist/50000 ==> lblSZerst=Ceil(lblSKrist/50000;0)
        '                                lblSMet/60000<=lblSKrist/50000==> lblSZerst=Ceil(lblSMet/60000;0)
        If CType(lblSMet.Text, Double) >= 60000 And CType(lblSKrist.Text, Double) >= 50000 And CType(lblSDeut.Text, Double) >= 15000 Then
            ' The same scheme with divisors 60000, 50000 and 15000. All three thresholds must be
            ' met before any count is written.
            If CType(lblSMet.Text, Double) / 60000 > CType(lblSKrist.Text, Double) / 50000 Then
                If CType(lblSKrist.Text, Double) / 50000 > CType(lblSDeut.Text, Double) / 15000 Then
                    Me.lblSZerst.Text = Ceil(CType(lblSDeut.Text, Double) / 15000, 0).ToString("###,###,###")
                    Me.lblSZerstF.Text = "Kristall"
                Else
                    Me.lblSZerst.Text = Ceil(CType(lblSKrist.Text, Double) / 50000, 0).ToString("###,###,###")
                    Me.lblSZerstF.Text = "Metall"
                End If
            Else
                If CType(lblSMet.Text, Double) / 60000 > CType(lblSDeut.Text, Double) / 15000 Then
                    Me.lblSZerst.Text = Ceil(CType(lblSDeut.Text, Double) / 15000, 0).ToString("###,###,###")
                    Me.lblSZerstF.Text = "Kristall"
                Else
                    Me.lblSZerst.Text = Ceil(CType(lblSMet.Text, Double) / 60000, 0).ToString("###,###,###")
                    Me.lblSZerstF.Text = "Deuterium"
                End If
            End If
        End If
        '--------------------------2Kristallzeichung------------------------------
        '   Ships:Raketenwerfer Kosten:2000Met-0Krist-0Deut--Conv:
        '   lblSMet>2000 ==> lblSRacks=Ceil(lblSMet/2000;0)
        If CType(lblSMet.Text, Double) >= 2000 Then
            ' Only metal is tested. With 5000 metal the count is Ceil(2.5) = 3 and the label reads
            ' "Metall".
            Me.lblSRacks.Text = Ceil(CType(lblSMet.Text, Double) / 2000, 0).ToString("###,###,###")
            Me.lblSRacksF.Text = "Metall"
        End If

        '   Ships:Leichtes Lasergeschütz Kosten:1500Met-500Krist-0Deut--Conv:
        '   lblSMet/1500>lblSKrist/500 ==> lblLLaser=Ceil(lblSKrist/500;0)
        '                             lblSMet/1500<=lblSKrist/500==> lblLLaser=Ceil(lblSMet/1500;0)
        If CType(lblSMet.Text, Double) >= 1500 And CType(lblSKrist.Text, Double) >= 500 Then
            ' Divisors are 1500 metal and 500 crystal. With 4500 metal and 1000 crystal, 3 > 2, so
            ' the count is 2 and the label reads "Metall".
            If CType(lblSMet.Text, Double) / 1500 > CType(lblSKrist.Text, Double) / 500 Then
                Me.lblLLaser.Text = Ceil(CType(lblSKrist.Text, Double) / 500, 0).ToString("###,###,###")
                Me.lblLLaserF.Text = "Metall"
            Else
                Me.lblLLaser.Text = Ceil(CType(lblSMet.Text, Double) / 1500, 0).ToString("###,###,###")
                Me.lblLLaserF.Text = "Kristall"
            End If
        End If
        '   Ships:Schweres Lasergeschütz Kosten:6000Met-2000Krist-0Deut--Conv:
        '   lblSMet/6000>lblSKrist/2000 ==> lblSschwL=Ceil(lblSKrist/2000;0)
        '                             lblSMet/6000<=lblSKrist/2000==> lblSschwL=Ceil(lblSMet/6000;0)
        If CType(lblSMet.Text, Double) >= 6000 And CType(lblSKrist.Text, Double) >= 2000 Then
            ' Divisors are 6000 metal and 2000 crystal, in the same two-resource scheme.
            If CType(lblSMet.Text, Double) / 6000 > CType(lblSKrist.Text, Double) / 2000 Then
                Me.lblSschwL.Text = Ceil(CType(lblSKrist.Text, Double) / 2000, 0).ToString("###,###,###")
                Me.lblSschwLF.Text = "Metall"
            Else
                Me.lblSschwL.Text = Ceil(CType(lblSMet.Text, Double) / 6000, 0).ToString("###,###,###")
                Me.lblSschwLF.Text = "Kristall"
            End If
        End If
        '   Ships:Ionengeschütz Kosten:2000Met-6000Krist-0Deut--Conv:
        '   lblSMet/2000>lblSKrist/6000 ==> lblSIonen=Ceil(lblSKrist/6000;0)
        '                              lblSMet/2000<=lblSKrist/6000==> lblSIonen=Ceil(lblSMet/2000;0)
        If CType(lblSMet.Text, Double) >= 2000 And CType(lblSKrist.Text, Double) >= 6000 Then
            ' Crystal is the larger cost here. With 4000 metal and 9000 crystal, 2 > 1.5, so the
            ' count is Ceil(1.5) = 2 and the label reads "Metall".
            If CType(lblSMet.Text, Double) / 2000 > CType(lblSKrist.Text, Double) / 6000 Then
                Me.lblSIonen.Text = Ceil(CType(lblSKrist.Text, Double) / 6000, 0).ToString("###,###,###")
                Me.lblSIonenF.Text = "Metall"
            Else
                Me.lblSIonen.Text = Ceil(CType(lblSMet.Text, Double) / 2000, 0).ToString("###,###,###")
                Me.lblSIonenF.Text = "Kristall"
            End If
        End If
        '   Ships:GaussKanone 20000Met-15000Krist-2000Deut--Conv:
        '   lblSMet/20000>lblSKrist/15000 ==> lblSGauss=Ceil(lblSKrist/15000;0)
        '                              lblSMet/20000<=lblSKrist/15000==> lblSGauss=Ceil(lblSMet/20000;0)
        If CType(lblSMet.Text, Double) >= 20000 And CType(lblSKrist.Text, Double) >= 15000 And CType(lblSDeut.Text, Double) >= 2000 Then
            ' The three-way scheme with divisors 20000, 15000 and 2000. The low deuterium divisor
            ' makes the deuterium ratio large unless deuterium is scarce.
            If CType(lblSMet.Text, Double) / 20000 > CType(lblSKrist.Text, Double) / 15000 Then
                If CType(lblSKrist.Text, Double) / 15000 > CType(lblSDeut.Text, Double) / 2000 Then
                    Me.lblSGauss.Text = Ceil(CType(lblSDeut.Text, Double) / 2000, 0).ToString("###,###,###")
                    Me.lblSGaussF.Text = "Kristall"
                Else
                    Me.lblSGauss.Text = Ceil(CType(lblSKrist.Text, Double) / 15000, 0).ToString("###,###,###")
                    Me.lblSGaussF.Text = "Metall"
                End If
            Else
                If CType(lblSMet.Text, Double) / 20000 > CType(lblSDeut.Text, Double) / 2000 Then
                    Me.lblSGauss.Text = Ceil(CType(lblSDeut.Text, Double) / 2000, 0).ToString("###,###,###")
                    Me.lblSGaussF.Text = "Kristall"
                Else
                    Me.lblSGauss.Text = Ceil(CType(lblSMet.Text, Double) / 20000, 0).ToString("###,###,###")
                    Me.lblSGaussF.Text = "Deuterium"
                End If
            End If
        End If
        '   Ships:Plasmawerfer 50000Met-50000Krist-30000Deut--Conv:
        '   lblSMet/50000>lblSKrist/50000 ==> lblSPlasma=Ceil(lblSKrist/50000;0)
        '                               lblSMet/50000<=lblSKrist/50000==> lblSPlasma=Ceil(lblSMet/50000;0)
        If CType(lblSMet.Text, Double) >= 50000 And CType(lblSKrist.Text, Double) >= 50000 And CType(lblSDeut.Text, Double) >= 30000 Then
            ' Metal and crystal share the divisor 50000, so the first test compares the raw metal
            ' and crystal amounts directly.
            If CType(lblSMet.Text, Double) / 50000 > CType(lblSKrist.Text, Double) / 50000 Then
                If CType(lblSKrist.Text, Double) / 50000 > CType(lblSDeut.Text, Double) / 30000 Then
                    Me.lblSPlasma.Text = Ceil(CType(lblSDeut.Text, Double) / 30000, 0).ToString("###,###,###")
                    Me.lblSPlasmaF.Text = "Kristall"
                Else
                    Me.lblSPlasma.Text = Ceil(CType(lblSKrist.Text, Double) / 50000, 0).ToString("###,###,###")
                    Me.lblSPlasmaF.Text = "Metall"
                End If
            Else
                If CType(lblSMet.Text, Double) / 50000 > CType(lblSDeut.Text, Double) / 30000 Then
                    Me.lblSPlasma.Text = Ceil(CType(lblSDeut.Text, Double) / 30000, 0).ToString("###,###,###")
                    Me.lblSPlasmaF.Text = "Kristall"
                Else
                    Me.lblSPlasma.Text = Ceil(CType(lblSMet.Text, Double) / 50000, 0).ToString("###,###,###")
                    Me.lblSPlasmaF.Text = "Deuterium"
                End If
            End If
        End If
    End Sub

#End Region

#Region " Zeitpunkt mit Hilfe--um Stats zu bekommen"

    Private Sub lblStatsHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblStatsHelp.Click
        ' Only writes a hint to the status bar. The statistics do not change until the time values
        ' are edited under production and recalculated there.
        StatusBarProzess.Text = "ACHTUNG: Zeitwerte bitte unter Produktion ändern und neu berechnen!"
    End Sub

#End Region

#Region " Auswahl für Gravitationsberechnung"

    ''' <summary>
    ''' Copies the selected planet's solar, fusion and satellite energy from EnergieBerech's labels,
    ''' plus its m_TextPNa entry, into the gravitation panel. The panel therefore reflects the last
    ''' EnergieBerech run. If no planet name matches, the panel is left unchanged.
    ''' </summary>
    Private Sub lstGAusw_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstGAusw.SelectedIndexChanged
        Dim Pgrav As Integer
        For Pgrav = 0 To m_TextPlan.Length - 1
            If lstGAusw.SelectedItem = m_TextPlan(Pgrav).Text Then
                lblGSol.Text = m_lblESol(Pgrav).Text
                lblGFus.Text = m_lblEFus(Pgrav).Text
                lblGSolSat.Text = m_lblESoSa(Pgrav).Text
                txtGNani.Text = m_TextPNa(Pgrav).Text
                lblGPlan.Text = m_TextPlan(Pgrav).Text
            End If
        Next
    End Sub

    Private Sub cmdGBerech_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGBerech.Click
        ' graviberech runs only on this button click. Choosing a planet in lstGAusw fills the
        ' panel but does not trigger the calculation.
        graviberech()
    End Sub

#End Region

End Class
