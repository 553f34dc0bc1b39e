' Turns research levels, point labels and per-planet and per-moon ship counts into overview
' figures, switches each moon's input row on or off from its existence checkbox, and builds a
' BBCode text report from the computed labels. uebersicht writes the bonus, research-point and
' fleet-total labels that bbcode later reads, so the report shows current figures only when
' uebersicht has run first. The moon-row switching and the fleet totals both walk several control
' arrays with one shared index, so those arrays are expected to line up position by position.
Imports Microsoft.Win32.Registry
Imports Microsoft.Win32.RegistryKey

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Übersicht Berechnung"
    Private Sub uebersicht()
        ' On Error Resume Next means any text that CDbl cannot convert, such as an empty or
        ' non-numeric box, skips just that statement. The label keeps its previous text and the
        ' rest of the method still runs.
        On Error Resume Next
        ' Each bonus is the level times a fixed step. Level 4 in txtFStufe3 gives "+ 40%", while
        ' the same level gives "+ 80%" in txtFStufe9 (step 20) and "+ 120%" in txtFStufe10 (step
        ' 30).
        lblUAngriff.Text = "+ " & CStr(CDbl(txtFStufe3.Text) * 10) & "%"
        lblUSchild.Text = "+ " & CStr(CDbl(txtFStufe4.Text) * 10) & "%"
        lblUPanzer.Text = "+ " & CStr(CDbl(txtFStufe5.Text) * 10) & "%"
        lblUVerbr.Text = "+ " & CStr(CDbl(txtFStufe8.Text) * 10) & "%"
        lblUImp.Text = "+ " & CStr(CDbl(txtFStufe9.Text) * 20) & "%"
        lblUHyper.Text = "+ " & CStr(CDbl(txtFStufe10.Text) * 30) & "%"
        lblUPunkteForschung.Text = CStr(0)
        ' The running sum is kept in the label text itself and reparsed on each pass. Starting
        ' from 0, levels 3, 5 and 2 show 3, then 8, then 10; a level that fails to parse is simply
        ' left out of the sum.
        For n As Integer = 0 To m_TextFStufe.Length - 1
            lblUPunkteForschung.Text = CStr(CDbl(lblUPunkteForschung.Text) + CDbl(m_TextFStufe(n).Text))
        Next
        lblUPunktePlan.Text = CStr(0)

        ' Shows one more than the level in txtFStufe2, so level 6 displays 7.
        lblUSimFlotte.Text = CStr(CDbl(txtFStufe2.Text) + 1)

        ' The point labels are reparsed and regrouped with thousands separators, so 1234567
        ' becomes 1,234,567 under a culture that groups with commas. Because the pattern has no
        ' mandatory digit, a value of zero formats to empty text.
        lblUPunktePlan.Text = CDbl(lblPuGesPlan.Text).ToString("###,###,###")
        lblUPunkteFor.Text = CDbl(lblPuGesFor.Text).ToString("###,###,###")
        lblUPunkteFlo.Text = CDbl(lblPuGesFlo.Text).ToString("###,###,###")


        ' Sets every label in m_LblFlGes to 0 before the ship totals are summed below.
        For n As Integer = 0 To m_LblFlGes.Length - 1
            m_LblFlGes(n).Text = CStr(0)
        Next

        ' The loop adds onto the number each lblGesFl label already shows rather than starting its
        ' own sum, so the totals depend on those labels holding zero when it begins. The loop
        ' bound comes from m_TextFlKlTrans, and every other planet and moon array is read at the
        ' same index.
        For n As Integer = 0 To m_TextFlKlTrans.Length - 1
            ' Each ship type's total is the planet count plus the moon count at the same index.
            ' With two planets holding 5 and 3 small transporters and their moons holding 1 and 0,
            ' lblGesFl1 ends at 9. An index or parse failure skips only that one line.
            lblGesFl1.Text = CStr(CDbl(lblGesFl1.Text) + CDbl(m_TextFlKlTrans(n).Text) + CDbl(m_txtMKTrans(n).Text))
            lblGesFl2.Text = CStr(CDbl(lblGesFl2.Text) + CDbl(m_TextFlGlTrans(n).Text) + CDbl(m_txtMGTrans(n).Text))
            lblGesFl3.Text = CStr(CDbl(lblGesFl3.Text) + CDbl(m_TextFlLJgr(n).Text) + CDbl(m_txtMLJgr(n).Text))
            lblGesFl4.Text = CStr(CDbl(lblGesFl4.Text) + CDbl(m_TextFlSJgr(n).Text) + CDbl(m_txtMSJgr(n).Text))
            lblGesFl5.Text = CStr(CDbl(lblGesFl5.Text) + CDbl(m_TextFlKreu(n).Text) + CDbl(m_txtMKreuz(n).Text))
            lblGesFl6.Text = CStr(CDbl(lblGesFl6.Text) + CDbl(m_TextFlSchl(n).Text) + CDbl(m_txtMSchlacht(n).Text))
            lblGesFl7.Text = CStr(CDbl(lblGesFl7.Text) + CDbl(m_TextFlBomb(n).Text) + CDbl(m_txtMBomber(n).Text))
            lblGesFl8.Text = CStr(CDbl(lblGesFl8.Text) + CDbl(m_TextFlZerst(n).Text) + CDbl(m_txtMZerst(n).Text))
            lblGesFl9.Text = CStr(CDbl(lblGesFl9.Text) + CDbl(m_TextFlRip(n).Text) + CDbl(m_txtMRip(n).Text))
            lblGesFl10.Text = CStr(CDbl(lblGesFl10.Text) + CDbl(m_TextFlKolo(n).Text) + CDbl(m_txtMKolos(n).Text))
            lblGesFl11.Text = CStr(CDbl(lblGesFl11.Text) + CDbl(m_TextFlRec(n).Text) + CDbl(m_txtMRec(n).Text))
            lblGesFl12.Text = CStr(CDbl(lblGesFl12.Text) + CDbl(m_TextFlSpio(n).Text) + CDbl(m_txtMSpio(n).Text))
        Next

    End Sub
#End Region

#Region "Monde/Planeten nicht vorhanden"
    ''' <summary>
    ''' Walks every moon checkbox and sets the Enabled state of the labels and inputs at the same
    ''' index to match it, so a moon marked absent cannot be edited.
    ''' </summary>
    Private Sub ckbMExistensAktiv()
        For n As Integer = 0 To m_cbkMExistent.Length - 1
            ' Two separate If blocks cover the checked and unchecked states, so every row is set
            ' on each pass, not only the row whose box changed.
            If m_cbkMExistent(n).Checked = True Then
                m_lblMondN(n).Enabled = True
                m_lblMondVN(n).Enabled = True
                m_lblMondFN(n).Enabled = True
                m_lblMScanber(n).Enabled = True
                m_lblMFelder(n).Enabled = True
                '#####
                m_txtMGroesse(n).Enabled = True
                m_txtMRobo(n).Enabled = True
                m_txtMRaumsch(n).Enabled = True
                m_txtMMetsp(n).Enabled = True
                m_txtMKristsp(n).Enabled = True
                m_txtMDeutsp(n).Enabled = True
                m_txtMBasis(n).Enabled = True
                m_txtMphala(n).Enabled = True
                m_txtMSprungt(n).Enabled = True
                m_txtMRaketen(n).Enabled = True
                m_txtMLLaser(n).Enabled = True
                m_txtMSLaser(n).Enabled = True
                m_txtMGauss(n).Enabled = True
                m_txtMIonen(n).Enabled = True
                m_txtMPlasma(n).Enabled = True
                m_txtMKSchild(n).Enabled = True
                m_txtMGSchild(n).Enabled = True
                '#####
                m_txtMKTrans(n).Enabled = True
                m_txtMGTrans(n).Enabled = True
                m_txtMLJgr(n).Enabled = True
                m_txtMSJgr(n).Enabled = True
                m_txtMKreuz(n).Enabled = True
                m_txtMSchlacht(n).Enabled = True
                m_txtMBomber(n).Enabled = True
                m_txtMZerst(n).Enabled = True
                m_txtMRip(n).Enabled = True
                m_txtMKolos(n).Enabled = True
                m_txtMRec(n).Enabled = True
                m_txtMSpio(n).Enabled = True
            End If
            If m_cbkMExistent(n).Checked = False Then
                m_lblMondN(n).Enabled = False
                m_lblMondVN(n).Enabled = False
                m_lblMondFN(n).Enabled = False
                m_lblMScanber(n).Enabled = False
                m_lblMFelder(n).Enabled = False
                '#####
                m_txtMGroesse(n).Enabled = False
                m_txtMRobo(n).Enabled = False
                m_txtMRaumsch(n).Enabled = False
                m_txtMMetsp(n).Enabled = False
                m_txtMKristsp(n).Enabled = False
                m_txtMDeutsp(n).Enabled = False
                m_txtMBasis(n).Enabled = False
                m_txtMphala(n).Enabled = False
                m_txtMSprungt(n).Enabled = False
                m_txtMRaketen(n).Enabled = False
                m_txtMLLaser(n).Enabled = False
                m_txtMSLaser(n).Enabled = False
                m_txtMGauss(n).Enabled = False
                m_txtMIonen(n).Enabled = False
                m_txtMPlasma(n).Enabled = False
                m_txtMKSchild(n).Enabled = False
                m_txtMGSchild(n).Enabled = False
                '#####
                m_txtMKTrans(n).Enabled = False
                m_txtMGTrans(n).Enabled = False
                m_txtMLJgr(n).Enabled = False
                m_txtMSJgr(n).Enabled = False
                m_txtMKreuz(n).Enabled = False
                m_txtMSchlacht(n).Enabled = False
                m_txtMBomber(n).Enabled = False
                m_txtMZerst(n).Enabled = False
                m_txtMRip(n).Enabled = False
                m_txtMKolos(n).Enabled = False
                m_txtMRec(n).Enabled = False
                m_txtMSpio(n).Enabled = False
            End If
        Next
    End Sub


    ''' <summary>
    ''' Each of the nine checkbox handlers reruns the full pass over all rows instead of touching
    ''' only its own index, so every row's state always matches its box after any change.
    ''' </summary>
    Private Sub cbkMExistent1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbkMExistent1.CheckedChanged
        ckbMExistensAktiv()
    End Sub

    Private Sub cbkMExistent2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbkMExistent2.CheckedChanged
        ckbMExistensAktiv()
    End Sub

    Private Sub cbkMExistent3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbkMExistent3.CheckedChanged
        ckbMExistensAktiv()
    End Sub

    Private Sub cbkMExistent4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbkMExistent4.CheckedChanged
        ckbMExistensAktiv()
    End Sub

    Private Sub cbkMExistent5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbkMExistent5.CheckedChanged
        ckbMExistensAktiv()
    End Sub

    Private Sub cbkMExistent6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbkMExistent6.CheckedChanged
        ckbMExistensAktiv()
    End Sub

    Private Sub cbkMExistent7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbkMExistent7.CheckedChanged
        ckbMExistensAktiv()
    End Sub

    Private Sub cbkMExistent8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbkMExistent8.CheckedChanged
        ckbMExistensAktiv()
    End Sub

    Private Sub cbkMExistent9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbkMExistent9.CheckedChanged
        ckbMExistensAktiv()
    End Sub
#End Region

#Region "BBCode Übersicht"
    ''' <summary>
    ''' Joins a fixed BBCode template with the current text of the production, average-building,
    ''' moon-building, point, research and fleet labels, and puts the result into txtbbbox. It does
    ''' no calculation itself, so each value is whatever the other calculations last wrote.
    ''' </summary>
    Private Sub bbcode()
        ' Date.Now is turned into text with the current culture's default date and time format.
        ' txtPtage and txtPstunde are inserted unchecked to name the period the production figures
        ' cover. The point lines take the raw lblPuGes labels rather than the grouped lblUPunkte
        ' copies, while the research points, bonuses and ship totals come from labels that
        ' uebersicht fills.
        txtbbbox.Text = "[B]Statistik vom: " & Date.Now & _
        "[/B]" & vbNewLine & vbNewLine & "[B]Produktion:[/B]" & vbNewLine & "Metallproduktion pro " & txtPtage.Text & " Tag/e " & txtPstunde.Text & " Stunde/n: [B]" & lblPMeth.Text & _
        "[/B]" & vbNewLine & "Kristallproduktion pro " & txtPtage.Text & " Tag/e " & txtPstunde.Text & " Stunde/n: [B]" & lblPKristh.Text & _
        "[/B]" & vbNewLine & "Deuteriumproduktion pro " & txtPtage.Text & " Tag/e " & txtPstunde.Text & " Stunde/n: [B]" & lblPDeuth.Text & _
        "[/B]" & vbNewLine & vbNewLine & "[B]Gebäude im Schnitt:[/B]" & vbNewLine & "Metallmine: [B]" & lblPSchnitt2.Text & _
        "[/B]" & vbNewLine & "Kristallmine: [B]" & lblPSchnitt3.Text & _
        "[/B]" & vbNewLine & "Deuteriumsynthetisierer: [B]" & lblPSchnitt4.Text & _
        "[/B]" & vbNewLine & "Solarkraftwerk: [B]" & lblPSchnitt9.Text & _
        "[/B]" & vbNewLine & "Fusionskraftwerk: [B]" & lblPSchnitt10.Text & _
        "[/B]" & vbNewLine & "Roboterfabrik: [B]" & lblPSchnitt5.Text & _
        "[/B]" & vbNewLine & "Nanitenfabrik: [B]" & lblPSchnitt6.Text & _
        "[/B]" & vbNewLine & "Raumschiffwerft: [B]" & lblPSchnitt7.Text & _
        "[/B]" & vbNewLine & "Metallspeicher: [B]" & lblPSchnitt12.Text & _
        "[/B]" & vbNewLine & "Kristallspeicher : [B]" & lblPSchnitt13.Text & _
        "[/B]" & vbNewLine & "Deuteriumtank: [B]" & lblPSchnitt14.Text & _
        "[/B]" & vbNewLine & "Forschungslabor: [B]" & lblPSchnitt8.Text & _
        "[/B]" & vbNewLine & "Terraformer: [B]" & lblPSchnitt15.Text & _
        "[/B]" & vbNewLine & "Allianzdepot: [B]" & lblPSchnitt16.Text & _
        "[/B]" & vbNewLine & "Raketensilo: [B]" & lblPSchnitt17.Text & _
        "[/B]" & vbNewLine & vbNewLine & "[B]Mondgebäude im Schnitt:[/B]" & vbNewLine & "Roboterfabrik: [B]" & lblMSRobo.Text & _
        "[/B]" & vbNewLine & "Raumschiffwerft: [B]" & lblMSRaums.Text & _
        "[/B]" & vbNewLine & "Metallspeicher: [B]" & lblMSMetsp.Text & _
        "[/B]" & vbNewLine & "Kristallspeicher : [B]" & lblMSKristsp.Text & _
        "[/B]" & vbNewLine & "Deuteriumtank: [B]" & lblMSDeutsp.Text & _
        "[/B]" & vbNewLine & "Mondbasis: [B]" & lblMSMondb.Text & _
        "[/B]" & vbNewLine & "Sensorphalanx: [B]" & lblMSPhala.Text & _
        "[/B]" & vbNewLine & vbNewLine & "[B]Punkte:[/B]" & vbNewLine & "Punkte durch Planeten: [B]" & lblPuGesPlan.Text & _
        "[/B]" & vbNewLine & "Punkte durch Forschung: [B]" & lblPuGesFor.Text & _
        "[/B]" & vbNewLine & "Punkte durch Flotte: [B]" & lblPuGesFlo.Text & _
        "[/B]" & vbNewLine & "Gesamtpunkte: [B]" & lblPuGes.Text & _
        "[/B]" & vbNewLine & vbNewLine & "Forschungspunkte: [B]" & lblUPunkteForschung.Text & _
        "[/B]" & vbNewLine & vbNewLine & "[B]Flottentechnik:[/B]" & vbNewLine & "Angriffswert: [B]" & lblUAngriff.Text & _
        "[/B]" & vbNewLine & "Schildwert: [B]" & lblUSchild.Text & _
        "[/B]" & vbNewLine & "Panzerung: [B]" & lblUPanzer.Text & _
        "[/B]" & vbNewLine & "Verbrennungstriebwerk: [B]" & lblUVerbr.Text & _
        "[/B]" & vbNewLine & "Impulstriebwerk: [B]" & lblUImp.Text & _
        "[/B]" & vbNewLine & "Hyperraumantrieb: [B]" & lblUHyper.Text & _
        "[/B]" & vbNewLine & vbNewLine & "[B]Flotte:[/B]" & vbNewLine & "Kleiner Transporter: [B]" & lblGesFl1.Text & _
        "[/B]" & vbNewLine & "Großer Transporter: [B]" & lblGesFl2.Text & _
        "[/B]" & vbNewLine & "Leichter Jäger: [B]" & lblGesFl3.Text & _
        "[/B]" & vbNewLine & "Schwerer Jäger: [B]" & lblGesFl4.Text & _
        "[/B]" & vbNewLine & "Kreuzer: [B]" & lblGesFl5.Text & _
        "[/B]" & vbNewLine & "Schlachtschiff: [B]" & lblGesFl6.Text & _
        "[/B]" & vbNewLine & "Bomber: [B]" & lblGesFl7.Text & _
        "[/B]" & vbNewLine & "Zerstörer: [B]" & lblGesFl8.Text & _
        "[/B]" & vbNewLine & "Todesstern: [B]" & lblGesFl9.Text & _
        "[/B]" & vbNewLine & "Kolonieschiff: [B]" & lblGesFl10.Text & _
        "[/B]" & vbNewLine & "Recycler: [B]" & lblGesFl11.Text & _
        "[/B]" & vbNewLine & "Spionagesonde: [B]" & lblGesFl12.Text & "[/B]" & vbNewLine & vbNewLine & vbNewLine & "Erstellt mit O-Tool - http://www.tool-site.example"
    End Sub
#End Region

End Class
