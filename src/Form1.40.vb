' Form1 builds its tab strip from registry settings, hides to the tray icon when minimized, and
' supplies rounding helpers used by its calculators. PreCalc runs the recalculation routines in a
' fixed sequence, and AuswPlan, one of them, copies the planet names from m_TextPlan into
' selection lists and label arrays. The "M. " prefix it adds for moons is what lstEAusw_Click
' later matches. The transport calculator reacts to a button click. The resource-exchange
' calculator, berechnen, reruns whenever its amount, percentage, ratio or resource inputs change.
Option Strict Off
Option Explicit On

Imports System
Imports Microsoft.Win32
Imports Microsoft.VisualBasic
Imports System.Drawing.Printing

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Tabcon()
        Try
            ' GetSetting returns "" when the key is missing, and comparing a string to True under
            ' Option Strict Off converts it to Boolean. That conversion throws for "" or for any
            ' text other than a Boolean word, so the Catch falls back to the full default tab set.
            If GetSetting("OTool", "Settings", "Tabs", "") = True Then bentab() Else deftab()
        Catch : deftab()
        End Try
    End Sub
    ''' <summary>
    ''' Shows all 21 pages in one fixed order; this is both the fallback and the layout when the
    ''' Tabs setting is not True.
    ''' </summary>
    Private Sub deftab()
        With TabControl1
            ' Clearing first keeps repeated calls from duplicating pages.
            .TabPages.Clear()
            .TabPages.AddRange(New System.Windows.Forms.TabPage() {Übersicht, Plandaten1, Plandaten2, Plandaten3, Forschung, Flotte, Monddaten, MondVerteid, MondFlotte, _
                                                                   Energie, Produktion, Einheitenrech, Mond, TauschOMat, TransenKalk, Flugzeiten, Gravi, Statistik, Punkte1, _
                                                                   Punkte2, CountDown})
        End With
    End Sub
    ''' <summary>
    ''' Übersicht is always first; each other page follows in the same order as deftab, but only
    ''' when its own key reads True. Any missing key throws from inside this method, and because
    ''' Tabcon calls it within its Try, the partly built set is replaced by deftab's full set.
    ''' </summary>
    Private Sub bentab()
        With TabControl1
            .TabPages.Clear()
            .TabPages.AddRange(New System.Windows.Forms.TabPage() {Übersicht})
            If GetSetting("OTool", "Settings", "Plandaten1", "") = True Then .TabPages.AddRange(New System.Windows.Forms.TabPage() {Plandaten1})
            If GetSetting("OTool", "Settings", "Plandaten2", "") = True Then .TabPages.AddRange(New System.Windows.Forms.TabPage() {Plandaten2})
            ' The registry key name differs from the page it controls: "Verteidigung" switches
            ' Plandaten3.
            If GetSetting("OTool", "Settings", "Verteidigung", "") = True Then .TabPages.AddRange(New System.Windows.Forms.TabPage() {Plandaten3})
            If GetSetting("OTool", "Settings", "Forschung", "") = True Then .TabPages.AddRange(New System.Windows.Forms.TabPage() {Forschung})
            If GetSetting("OTool", "Settings", "Flotte", "") = True Then .TabPages.AddRange(New System.Windows.Forms.TabPage() {Flotte})
            If GetSetting("OTool", "Settings", "Mdaten", "") = True Then .TabPages.AddRange(New System.Windows.Forms.TabPage() {Monddaten})
            If GetSetting("OTool", "Settings", "Mverteid", "") = True Then .TabPages.AddRange(New System.Windows.Forms.TabPage() {MondVerteid})
            If GetSetting("OTool", "Settings", "Mflotte", "") = True Then .TabPages.AddRange(New System.Windows.Forms.TabPage() {MondFlotte})
            If GetSetting("OTool", "Settings", "Energie", "") = True Then .TabPages.AddRange(New System.Windows.Forms.TabPage() {Energie})
            If GetSetting("OTool", "Settings", "Produktion", "") = True Then .TabPages.AddRange(New System.Windows.Forms.TabPage() {Produktion})
            If GetSetting("OTool", "Settings", "Einheitenr", "") = True Then .TabPages.AddRange(New System.Windows.Forms.TabPage() {Einheitenrech})
            If GetSetting("OTool", "Settings", "Mond", "") = True Then .TabPages.AddRange(New System.Windows.Forms.TabPage() {Mond})
            If GetSetting("OTool", "Settings", "Tausch", "") = True Then .TabPages.AddRange(New System.Windows.Forms.TabPage() {TauschOMat})
            If GetSetting("OTool", "Settings", "Transenk", "") = True Then .TabPages.AddRange(New System.Windows.Forms.TabPage() {TransenKalk})
            If GetSetting("OTool", "Settings", "Flugzeiten", "") = True Then .TabPages.AddRange(New System.Windows.Forms.TabPage() {Flugzeiten})
            If GetSetting("OTool", "Settings", "Gravi", "") = True Then .TabPages.AddRange(New System.Windows.Forms.TabPage() {Gravi})
            If GetSetting("OTool", "Settings", "Stats", "") = True Then .TabPages.AddRange(New System.Windows.Forms.TabPage() {Statistik})
            If GetSetting("OTool", "Settings", "Punkte1", "") = True Then .TabPages.AddRange(New System.Windows.Forms.TabPage() {Punkte1})
            If GetSetting("OTool", "Settings", "Punkte2", "") = True Then .TabPages.AddRange(New System.Windows.Forms.TabPage() {Punkte2})
            If GetSetting("OTool", "Settings", "Countdown", "") = True Then .TabPages.AddRange(New System.Windows.Forms.TabPage() {CountDown})
        End With
    End Sub
    ''' <summary>
    ''' Minimizing removes the form from the taskbar, leaving the tray icon as the way back, through
    ''' NotifyIcon1_Click or MenuItem1.
    ''' </summary>
    Private Sub Form1_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        If WindowState = FormWindowState.Minimized Then
            ShowInTaskbar = False
        End If
    End Sub
    ''' <summary>
    ''' Restores only a minimized window, but attaches ContextMenu1 to the icon on every click.
    ''' </summary>
    Private Sub NotifyIcon1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NotifyIcon1.Click
        If WindowState = FormWindowState.Minimized Then
            WindowState = FormWindowState.Normal
            ShowInTaskbar = True
        End If
        NotifyIcon1.ContextMenu = ContextMenu1
    End Sub
    ''' <summary>
    ''' Restores unconditionally and also sets Visible, unlike the icon click.
    ''' </summary>
    Private Sub MenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        WindowState = FormWindowState.Normal
        ShowInTaskbar = True
        Visible = True
    End Sub
    Private Sub MenuItem2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        Close()
    End Sub
    ''' <summary>
    ''' Adds 0.5 and then floors with Int, so halves round toward positive infinity. For example,
    ''' Round(2.345) scales to 234.5, becomes Int(235.0) = 235 and returns 2.35, while Round(-2.5,
    ''' 0) gives Int(-2.0) = -2.
    ''' </summary>
    Function Round(ByVal Number As Double, _
  Optional ByVal NumDigitsAfterDecimal As Integer = 2) As Double
        Round = (Int(Number * (10 ^ NumDigitsAfterDecimal) + 0.5) / (10 ^ _
   NumDigitsAfterDecimal))
    End Function
    ''' <summary>
    ''' The same arithmetic as Round, but defaulting to whole numbers.
    ''' </summary>
    Function Roundn(ByVal Number As Double, _
  Optional ByVal NumDigitsAfterDecimal As Integer = 0) As Double
        Roundn = (Int(Number * (10 ^ NumDigitsAfterDecimal) + 0.5) / (10 ^ _
   NumDigitsAfterDecimal))
    End Function
    ''' <summary>
    ''' Negating twice around Int turns its flooring into a ceiling: Ceil(2.1) = -Int(-2.1) = -(-3)
    ''' = 3, while Ceil(2.0) stays 2.
    ''' </summary>
    Function Ceil(ByVal Number As Double, _
 Optional ByVal NumDigitsAfterDecimal As Integer = 0) As Double
        Ceil = (-Int(-Number * (10 ^ NumDigitsAfterDecimal)) / (10 ^ _
   NumDigitsAfterDecimal))
    End Function
    ''' <summary>
    ''' Int floors toward negative infinity, so Floor(-2.1) gives -3 rather than -2.
    ''' </summary>
    Function Floor(ByVal Number As Double, _
  Optional ByVal NumDigitsAfterDecimal As Integer = 0) As Double
        Floor = (Int(Number * (10 ^ NumDigitsAfterDecimal)) / (10 ^ _
   NumDigitsAfterDecimal))
    End Function
    ''' <summary>
    ''' Runs every recalculation step one after another on the UI thread; AuswPlan sits after the
    ''' production, research, energy and moon steps and before the statistics and points steps.
    ''' </summary>
    Private Sub PreCalc()
        Prodber()
        ForschBerech()
        EnergieBerech()
        Monddatenber()
        AuswPlan()
        StatistikBerech()
        PunktePlaneten()
        PunkteForschung()
        PunkteFlotte()
        PunkteSumme()
        uebersicht()
        schnitt()
        bbcode()
        ckbMExistensAktiv()
    End Sub
    ''' <summary>
    ''' Rebuilds every planet-name list and label from m_TextPlan, so it must run again after names
    ''' or moon checkboxes change.
    ''' </summary>
    Private Sub AuswPlan()
        Dim i, i1, i2, i3, i7, i8, i9, i10, i15, i26, i27 As Integer
        ' lstEAusw and lstEAusw1 list each planet and, right after it, its moon entry when the
        ' matching m_cbkMExistent box is checked.
        lstEAusw.Items.Clear()
        For i = 0 To m_TextPlan.Length - 1
            lstEAusw.Items.Add(m_TextPlan(i).Text)
            If m_cbkMExistent(i).Checked Then
                lstEAusw.Items.Add("M. " + m_TextPlan(i).Text)
            End If
        Next i

        lstEAusw1.Items.Clear()
        For i26 = 0 To m_TextPlan.Length - 1
            lstEAusw1.Items.Add(m_TextPlan(i26).Text)
            If m_cbkMExistent(i26).Checked Then
                lstEAusw1.Items.Add("M. " + m_TextPlan(i26).Text)
            End If
        Next i26

        lstSAusw.Items.Clear()
        For i1 = 0 To m_TextPlan.Length - 1
            lstSAusw.Items.Add(m_TextPlan(i1).Text)
        Next i1
        ' The sum entry is appended after the planets, so its index equals m_TextPlan.Length.
        lstSAusw.Items.Add("***Summe***")

        txtFVerb.Text = txtFStufe8.Text
        txtFHyper.Text = txtFStufe10.Text
        txtFImp.Text = txtFStufe9.Text

        ' Each label loop is bounded by its own array length but indexes m_TextPlan, so no label
        ' array may be longer than m_TextPlan.
        For i2 = 0 To m_LblPlan2.Length - 1
            m_LblPlan2(i2).Text = m_TextPlan(i2).Text
        Next i2
        For i3 = 0 To m_LblPlan3.Length - 1
            m_LblPlan3(i3).Text = m_TextPlan(i3).Text
        Next i3
        For i27 = 0 To m_lblPunkteP.Length - 1
            m_lblPunkteP(i27).Text = m_TextPlan(i27).Text
        Next
        For i7 = 0 To m_lblPlanF.Length - 1
            m_lblPlanF(i7).Text = m_TextPlan(i7).Text
        Next i7
        ' The three moon-label loops use m_lblPlanF.Length as their bound, so m_lblMondN,
        ' m_lblMondFN and m_lblMondVN need at least that many elements.
        For i8 = 0 To m_lblPlanF.Length - 1
            m_lblMondN(i8).Text = "M. " + m_TextPlan(i8).Text
        Next i8
        For i9 = 0 To m_lblPlanF.Length - 1
            m_lblMondFN(i9).Text = "M. " + m_TextPlan(i9).Text
        Next i9
        For i10 = 0 To m_lblPlanF.Length - 1
            m_lblMondVN(i10).Text = "M. " + m_TextPlan(i10).Text
        Next i10
        lblSMet.Text = lblPMeth.Text
        lblSKrist.Text = lblPKristh.Text
        lblSDeut.Text = lblPDeuth.Text
        lstGAusw.Items.Clear()
        For i15 = 0 To m_TextPlan.Length - 1
            lstGAusw.Items.Add(m_TextPlan(i15).Text)
        Next i15
    End Sub
    ''' <summary>
    ''' Resetting an emptied box to 0 raises TextChanged again, but the text is no longer empty, so
    ''' the recursion stops after one step.
    ''' </summary>
    Private Sub txtTKmet_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTKmet.TextChanged
        If txtTKmet.Text = "" Then txtTKmet.Text = 0
    End Sub
    Private Sub txtTKkrist_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTKkrist.TextChanged
        If txtTKkrist.Text = "" Then txtTKkrist.Text = 0
    End Sub
    Private Sub txtTKdeut_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTKdeut.TextChanged
        If txtTKdeut.Text = "" Then txtTKdeut.Text = 0
    End Sub
    ''' <summary>
    ''' On Error Resume Next makes a failing CDbl skip its line rather than raise, so the remaining
    ''' lines still run.
    ''' </summary>
    Private Sub cmdTKberech_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdTKberech.Click
        On Error Resume Next
        Dim KTrans As Integer
        Dim sum, int As Double
        ' KTrans is the capacity per ship for the chosen radio button. If none is checked it stays
        ' 0 and the division yields a non-finite Double.
        If rdbSchiff1.Checked Then
            KTrans = 5000
        ElseIf rdbSchiff2.Checked Then
            KTrans = 25000
        ElseIf rdbSchiff3.Checked Then
            KTrans = 20000
        End If
        ' The crystal and deuterium boxes are only reset when the metal box was empty too.
        If txtTKmet.Text = "" Then
            txtTKmet.Text = "0"
            If txtTKkrist.Text = "" Then
                txtTKkrist.Text = "0"
                If txtTKdeut.Text = "" Then
                    txtTKdeut.Text = "0"
                End If
            End If
        End If

        ' Worked example: 12,000 in total with the 5,000 option gives int = 2.4, which falls into
        ' the second branch, and Ceil makes it 3 ships.
        sum = (CDbl(txtTKmet.Text) + CDbl(txtTKkrist.Text) + CDbl(txtTKdeut.Text))
        int = sum / KTrans
        ' A total of 0 or less matches neither branch, so both labels keep their previous text.
        If sum <= KTrans And sum > 0 Then
            lblTKSum.Text = sum.ToString("###,###,###")
            lblTKbtrans.Text = 1
        ElseIf sum > KTrans Then
            lblTKSum.Text = sum.ToString("###,###,###")
            lblTKbtrans.Text = Ceil(int, 0).ToString("###,###,###")
        End If
    End Sub
    ''' <summary>
    ''' Splits the amount in txtEing between the two other resources by the percentage in cmbVerh
    ''' and converts each share with the txtV* ratios. It also counts loads of 25,000. On Error
    ''' Resume Next lets a non-numeric field skip only its own line.
    ''' </summary>
    Private Sub berechnen()
        On Error Resume Next
        Dim a, b, c, d, e, f As Double
        If cmbRes.Text = "Metall" Then
            ' Worked example for Metall: input 100,000 at 50% with ratios 3:2:1 gives a = b =
            ' 50,000, c = 50,000·2/3 ≈ 33,333 crystal and d = 50,000·1/3 ≈ 16,667 deuterium. That
            ' makes e = 50,000/25,000 = 2 and f = 4.
            a = (CDbl(txtEing.Text) * (CDbl(cmbVerh.Text) / 100))
            b = (CDbl(txtEing.Text) - a)
            c = a * CDbl(txtVkrist.Text) / CDbl(txtVmet.Text)
            d = b * CDbl(txtVdeut.Text) / CDbl(txtVmet.Text)
            e = (c + d) / 25000
            f = CDbl(txtEing.Text) / 25000
            txtErg1.Text = Round(c, 2).ToString("###,###,###")
            txtErg2.Text = Round(d, 2).ToString("###,###,###")
            ' A fraction above 0 and below 1 still needs one load. Otherwise Ceil rounds up, and a
            ' result of 0 formats as empty text because the pattern contains only #.
            If e < 1 And e > 0 Then
                lblBTranse.Text = 1
            Else
                lblBTranse.Text = Ceil(e, 0).ToString("###,###,###")
            End If
            If f < 1 And e > 0 Then
                lblBtransl.Text = 1
            Else
                lblBtransl.Text = Ceil(f, 0).ToString("###,###,###")
            End If
        ElseIf cmbRes.Text = "Kristall" Then
            ' Mirrors the metal branch with crystal as the source, so both ratios divide by
            ' txtVkrist.
            a = (CDbl(txtEing.Text) * (CDbl(cmbVerh.Text) / 100))
            b = (CDbl(txtEing.Text) - a)
            c = a * CDbl(txtVmet.Text) / CDbl(txtVkrist.Text)
            d = b * CDbl(txtVdeut.Text) / CDbl(txtVkrist.Text)
            e = (c + d) / 25000
            f = CDbl(txtEing.Text) / 25000
            txtErg1.Text = Round(c, 2).ToString("###,###,###")
            txtErg2.Text = Round(d, 2).ToString("###,###,###")
            If e < 1 And e > 0 Then
                lblBTranse.Text = 1
            Else
                lblBTranse.Text = Ceil(e, 0).ToString("###,###,###")
            End If
            If f < 1 And f > 0 Then
                lblBtransl.Text = 1
            Else
                lblBtransl.Text = Ceil(f, 0).ToString("###,###,###")
            End If
        ElseIf cmbRes.Text = "Deuterium" Then
            ' Mirrors the metal branch with deuterium as the source, dividing by txtVdeut.
            a = (CDbl(txtEing.Text) * (CDbl(cmbVerh.Text) / 100))
            b = (CDbl(txtEing.Text) - a)
            c = a * CDbl(txtVmet.Text) / CDbl(txtVdeut.Text)
            d = b * CDbl(txtVkrist.Text) / CDbl(txtVdeut.Text)
            e = (c + d) / 25000
            f = CDbl(txtEing.Text) / 25000
            txtErg1.Text = Round(c, 2).ToString("###,###,###")
            txtErg2.Text = Round(d, 2).ToString("###,###,###")
            If e < 1 And e > 0 Then
                lblBTranse.Text = 1
            Else
                lblBTranse.Text = Ceil(e, 0).ToString("###,###,###")
            End If
            If f < 1 And f > 0 Then
                lblBtransl.Text = 1
            Else
                lblBtransl.Text = Ceil(f, 0).ToString("###,###,###")
            End If
        End If
    End Sub
    Private Sub txtEing_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEing.TextChanged
        ' The text is captured before the reset because writing "0" re-enters this handler, and
        ' the nested call runs berechnen. The outer call then sees IsNumeric("") as False and does
        ' not calculate a second time.
        Dim testtxtEing As String
        testtxtEing = txtEing.Text
        If txtEing.Text = "" Then txtEing.Text = 0
        If IsNumeric(testtxtEing) = True Then
            berechnen()
        End If
    End Sub
    ''' <summary>
    ''' Relabels the two outputs to match the two resources berechnen produces for the new source,
    ''' then recomputes.
    ''' </summary>
    Private Sub cmbRes_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbRes.SelectedIndexChanged
        If cmbRes.Text = "Metall" Then
            lblgewverh.Text = "Kristall"
            lblErg1.Text = "Kristall"
            lblErg2.Text = "Deuterium"
        ElseIf cmbRes.Text = "Kristall" Then
            lblgewverh.Text = "Metall"
            lblErg1.Text = "Metall"
            lblErg2.Text = "Deuterium"
        ElseIf cmbRes.Text = "Deuterium" Then
            lblgewverh.Text = "Metall"
            lblErg1.Text = "Metall"
            lblErg2.Text = "Kristall"
        End If
        berechnen()
    End Sub
    Private Sub txtVdeut_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVdeut.TextChanged
        ' Writing 0 into an emptied box re-enters the handler, and that second call recalculates.
        If txtVdeut.text = "" Then txtVdeut.text = 0 Else berechnen()
    End Sub
    Private Sub txtVkrist_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVkrist.TextChanged
        If txtVkrist.Text = "" Then txtVkrist.Text = 0 Else berechnen()
    End Sub
    Private Sub txtVmet_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVmet.TextChanged
        If txtVmet.Text = "" Then txtVmet.Text = 0 Else berechnen()
    End Sub
    Private Sub cmbVerh_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbVerh.SelectedIndexChanged
        berechnen()
    End Sub
    ''' <summary>
    ''' Compares the selected text with each planet name and with its "M. " form, scanning all
    ''' entries, so with duplicate names the last match fills the boxes.
    ''' </summary>
    Private Sub lstEAusw_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstEAusw.Click
        Dim i As Integer
        For i = 0 To m_TextPlan.Length - 1
            If lstEAusw.SelectedItem = m_TextPlan(i).Text Then
                txtRobot.Text = m_TextPRo(i).Text
                txtRaumsch.Text = m_TextPRa(i).Text
                txtNani.Text = m_TextPNa(i).Text
                txtForschung.Text = m_TextPFo(i).Text
                txtMaxtemp.Text = m_TextPTemp(i).Text
            ElseIf lstEAusw.SelectedItem = "M. " + m_TextPlan(i).Text Then
                txtRobot.Text = m_txtMRobo(i).Text
                txtRaumsch.Text = m_txtMRaumsch(i).Text
                txtNani.Text = 0
                txtForschung.Text = 0
                txtMaxtemp.Text = 0
            End If
        Next i

    End Sub
    ''' <summary>
    ''' CheckedChanged fires when the button is both checked and unchecked, so this reset and list
    ''' refill also run when another option is chosen. The dashed rows are plain items in the list.
    ''' </summary>
    Private Sub radGebäude_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radGebäude.CheckedChanged
        lblstaz.Text = "Stufe"
        lblPlusen.Text = "+Energiebed:"
        lblKProdl.Text = "Produktion:"
        lblKRentab.Text = 0
        lblRentab.Text = "Amortisierung:"
        lblKProd.Text = 0
        lblKEnbed.Text = 0
        lblPlusen.BackColor = Color.FromArgb(128, 128, 255)
        lblKProdl.BackColor = Color.FromArgb(128, 128, 255)
        lblKProd.BackColor = Color.White
        lblKEnbed.BackColor = Color.White
        lblKRentab.BackColor = Color.White
        lblRentab.BackColor = Color.FromArgb(128, 128, 255)
        lstAuswahl.Items.Clear()
        lstAuswahl.Items.Add("Metallmine")
        lstAuswahl.Items.Add("Kristallmine")
        lstAuswahl.Items.Add("Deuteriumsynthesizer")
        lstAuswahl.Items.Add("--------------------------")
        lstAuswahl.Items.Add("Solarkraftwerk")
        lstAuswahl.Items.Add("Fusionskraftwerk")
        lstAuswahl.Items.Add("Roboterfabrik")
        lstAuswahl.Items.Add("Nanitenfabrik")
        lstAuswahl.Items.Add("Raumschiffwerft")
        lstAuswahl.Items.Add("--------------------------")
        lstAuswahl.Items.Add("Metallspeicher")
        lstAuswahl.Items.Add("Kristallspeicher")
        lstAuswahl.Items.Add("Deuteriumtank")
        lstAuswahl.Items.Add("--------------------------")
        lstAuswahl.Items.Add("Forschungslabor")
        lstAuswahl.Items.Add("Terraformer")
        lstAuswahl.Items.Add("Allianzdepot")
        lstAuswahl.Items.Add("Raketensilo")
    End Sub


End Class
