' Computes derived display values on the form from its text-box arrays: fleet totals scaled into
' point labels, sums of three point-label arrays with a grand total, and averages of planet and
' moon fields. Every method keeps its working values as label text, parsing with CDbl on each read
' and writing numbers or formatted strings back, so the labels act as the accumulators. Each
' method runs under On Error Resume Next, so a box that CDbl cannot read skips its whole statement
' and the method carries on.
Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' For each index up to m_TextFlKlTrans.Length, adds the value of an m_TextFl box and its
    ''' m_txtM partner into one of twelve accumulators. It then scales each total by a fixed factor
    ''' divided by 1000 and writes the result to lblPu1 through lblPu12. If either box cannot be
    ''' parsed, the whole line is skipped for that index, so neither of its two values is added.
    ''' </summary>
    Private Sub PunkteFlotte()
        On Error Resume Next
        Dim TlFlGesMet As Double
        Dim TlFlGesKris As Double
        Dim TlFlGesDeu As Double
        Dim TlFlGesLJäger As Double
        Dim TlFlGesSJäger As Double
        Dim TlFlGesKreu As Double
        Dim TlFlGesSchl As Double
        Dim TlFlGesBomb As Double
        Dim TlFlGesZerst As Double
        Dim TlFlGesRip As Double
        Dim TlFlGesKolos As Double
        Dim TlFlGesRecy As Double
        Dim i As Integer

        ' The other arrays are read at the same i, so each should have at least as many elements
        ' as m_TextFlKlTrans. An index past the end of one of them raises an error, which On Error
        ' Resume Next turns into a skipped line.
        For i = 0 To m_TextFlKlTrans.Length - 1
            TlFlGesMet = TlFlGesMet + CDbl(m_TextFlKlTrans(i).Text) + CDbl(m_txtMKTrans(i).Text)
            TlFlGesKris = TlFlGesKris + CDbl(m_TextFlGlTrans(i).Text) + CDbl(m_txtMGTrans(i).Text)
            TlFlGesDeu = TlFlGesDeu + CDbl(m_TextFlLJgr(i).Text) + CDbl(m_txtMLJgr(i).Text)
            TlFlGesLJäger = TlFlGesLJäger + CDbl(m_TextFlSJgr(i).Text) + CDbl(m_txtMSJgr(i).Text)
            TlFlGesSJäger = TlFlGesSJäger + CDbl(m_TextFlKreu(i).Text) + CDbl(m_txtMKreuz(i).Text)
            TlFlGesKreu = TlFlGesKreu + CDbl(m_TextFlSchl(i).Text) + CDbl(m_txtMSchlacht(i).Text)
            TlFlGesSchl = TlFlGesSchl + CDbl(m_TextFlBomb(i).Text) + CDbl(m_txtMBomber(i).Text)
            TlFlGesBomb = TlFlGesBomb + CDbl(m_TextFlZerst(i).Text) + CDbl(m_txtMZerst(i).Text)
            TlFlGesZerst = TlFlGesZerst + CDbl(m_TextFlRip(i).Text) + CDbl(m_txtMRip(i).Text)
            TlFlGesRip = TlFlGesRip + CDbl(m_TextFlKolo(i).Text) + CDbl(m_txtMKolos(i).Text)
            TlFlGesKolos = TlFlGesKolos + CDbl(m_TextFlRec(i).Text) + CDbl(m_txtMRec(i).Text)
            TlFlGesRecy = TlFlGesRecy + CDbl(m_TextFlSpio(i).Text) + CDbl(m_txtMSpio(i).Text)
        Next

        ' A total of 3 gives 3 * 4000 / 1000 = 12, shown as "12", and larger results get group
        ' separators, as in 1,200. A total of zero or less writes 0 instead, and for zero this
        ' matters because the "###,###,###" pattern renders zero as an empty string.
        If TlFlGesMet > 0 Then
            lblPu1.Text = (TlFlGesMet * 4000 / 1000).ToString("###,###,###")
        Else : lblPu1.Text = 0
        End If

        If TlFlGesKris > 0 Then
            lblPu2.Text = (TlFlGesKris * 12000 / 1000).ToString("###,###,###")
        Else : lblPu2.Text = 0
        End If

        If TlFlGesDeu > 0 Then
            lblPu3.Text = (TlFlGesDeu * 4000 / 1000).ToString("###,###,###")
        Else : lblPu3.Text = 0
        End If

        If TlFlGesLJäger > 0 Then
            lblPu4.Text = (TlFlGesLJäger * 10000 / 1000).ToString("###,###,###")
        Else : lblPu4.Text = 0
        End If

        If TlFlGesSJäger > 0 Then
            lblPu5.Text = (TlFlGesSJäger * 29000 / 1000).ToString("###,###,###")
        Else : lblPu5.Text = 0
        End If

        If TlFlGesKreu > 0 Then
            lblPu6.Text = (TlFlGesKreu * 60000 / 1000).ToString("###,###,###")
        Else : lblPu6.Text = 0
        End If

        If TlFlGesSchl > 0 Then
            lblPu7.Text = (TlFlGesSchl * 90000 / 1000).ToString("###,###,###")
        Else : lblPu7.Text = 0
        End If

        If TlFlGesBomb > 0 Then
            lblPu8.Text = (TlFlGesBomb * 125000 / 1000).ToString("###,###,###")
        Else : lblPu8.Text = 0
        End If

        If TlFlGesZerst > 0 Then
            ' This row has the largest factor, 10000000 / 1000 = 10000 per unit, so a total of 2
            ' shows as 20,000.
            lblPu9.Text = (TlFlGesZerst * 10000000 / 1000).ToString("###,###,###")
        Else : lblPu9.Text = 0
        End If

        If TlFlGesRip > 0 Then
            lblPu10.Text = (TlFlGesRip * 40000 / 1000).ToString("###,###,###")
        Else : lblPu10.Text = 0
        End If

        If TlFlGesKolos > 0 Then
            lblPu11.Text = (TlFlGesKolos * 18000 / 1000).ToString("###,###,###")
        Else : lblPu11.Text = 0
        End If

        If TlFlGesRecy > 0 Then
            lblPu12.Text = (TlFlGesRecy * 1000 / 1000).ToString("###,###,###")
        Else : lblPu12.Text = 0
        End If

    End Sub

    ''' <summary>
    ''' Builds three subtotals and a grand total, each held in its own label. A subtotal label
    ''' starts at "0". For each element, the label is parsed with CDbl, the element's value is
    ''' added, and the sum is written back with group separators, which CDbl parses again on the
    ''' next pass under the current culture.
    ''' </summary>
    Private Sub PunkteSumme()
        On Error Resume Next
        Dim i As Integer

        lblPuGesFor.Text = 0

        For i = 0 To m_lblPForsch.Length - 1
            If m_lblPForsch(i).Text = 0 Then i = i + 1
            lblPuGesFor.Text = (CDbl(lblPuGesFor.Text) + CDbl(m_lblPForsch(i).Text)).ToString("###,###,###")
            ' A zero sum formats as "", which the next CDbl could not read, so "0" is written back.
            If lblPuGesFor.Text = "" Then lblPuGesFor.Text = 0
        Next

        lblPuGesPlan.Text = 0

        For i = 0 To m_lblPPunkte.Length - 1
            If m_lblPPunkte(i).Text = 0 Then i = i + 1
            lblPuGesPlan.Text = (CDbl(lblPuGesPlan.Text) + CDbl(m_lblPPunkte(i).Text)).ToString("###,###,###")
            If lblPuGesPlan.Text = "" Then lblPuGesPlan.Text = 0
        Next

        lblPuGesFlo.Text = 0

        For i = 0 To m_lblPFlotte.Length - 1
            If m_lblPFlotte(i).Text = 0 Then i = i + 1
            lblPuGesFlo.Text = (CDbl(lblPuGesFlo.Text) + CDbl(m_lblPFlotte(i).Text)).ToString("###,###,###")
            If lblPuGesFlo.Text = "" Then lblPuGesFlo.Text = 0
        Next

        ' The grand total adds the three formatted subtotals after parsing them back, so 1,200 +
        ' 300 + 0 gives "1,500".
        lblPuGes.Text = (CDbl(lblPuGesFor.Text) + CDbl(lblPuGesPlan.Text) + CDbl(lblPuGesFlo.Text)).ToString("###,###,###")
        If lblPuGes.Text = "" Then lblPuGes.Text = 0

        ' lblUPunkteGes gets the same total reformatted, so it always shows what lblPuGes shows.
        lblUPunkteGes.Text = (CDbl(lblPuGes.Text)).ToString("###,###,###")
        If lblUPunkteGes.Text = "" Then lblUPunkteGes.Text = 0

    End Sub

    ''' <summary>
    ''' Fills the planet averages and the averages over moons that exist. A field that CDbl cannot
    ''' read, such as an empty box, is skipped and so adds nothing to its sum.
    ''' </summary>
    Private Sub schnitt()
        On Error Resume Next

        'PRit Durchschnitt füllen
        lblPSchnitt2.Text = 0
        lblPSchnitt3.Text = 0
        lblPSchnitt4.Text = 0
        lblPSchnitt5.Text = 0
        lblPSchnitt6.Text = 0
        lblPSchnitt7.Text = 0
        lblPSchnitt8.Text = 0
        lblPSchnitt9.Text = 0
        lblPSchnitt10.Text = 0
        lblPSchnitt11.Text = 0
        lblPSchnitt12.Text = 0
        lblPSchnitt13.Text = 0
        lblPSchnitt14.Text = 0
        lblPSchnitt15.Text = 0
        lblPSchnitt16.Text = 0
        lblPSchnitt17.Text = 0


        Dim Zaehler As Integer, j As Integer
        ' The sums build up directly in the label text, which is why each label is set to 0 just
        ' above. Without that reset, a value left from an earlier run would be added into the new
        ' sum.
        For Zaehler = 0 To m_TextPMet.Length - 1

            lblPSchnitt2.Text = CDbl(lblPSchnitt2.Text) + CDbl(m_TextPMet(Zaehler).Text)
            lblPSchnitt3.Text = CDbl(lblPSchnitt3.Text) + CDbl(m_TextPKrist(Zaehler).Text)
            lblPSchnitt4.Text = CDbl(lblPSchnitt4.Text) + CDbl(m_TextPDeut(Zaehler).Text)
            lblPSchnitt5.Text = CDbl(lblPSchnitt5.Text) + CDbl(m_TextPRo(Zaehler).Text)
            lblPSchnitt6.Text = CDbl(lblPSchnitt6.Text) + CDbl(m_TextPNa(Zaehler).Text)
            lblPSchnitt7.Text = CDbl(lblPSchnitt7.Text) + CDbl(m_TextPRa(Zaehler).Text)
            lblPSchnitt8.Text = CDbl(lblPSchnitt8.Text) + CDbl(m_TextPFo(Zaehler).Text)
            lblPSchnitt9.Text = CDbl(lblPSchnitt9.Text) + CDbl(m_TextPSo(Zaehler).Text)
            lblPSchnitt10.Text = CDbl(lblPSchnitt10.Text) + CDbl(m_TextPFu(Zaehler).Text)
            lblPSchnitt11.Text = CDbl(lblPSchnitt11.Text) + CDbl(m_TextPSSat(Zaehler).Text)
            lblPSchnitt12.Text = CDbl(lblPSchnitt12.Text) + CDbl(m_TextPMSp(Zaehler).Text)
            lblPSchnitt13.Text = CDbl(lblPSchnitt13.Text) + CDbl(m_TextPKSp(Zaehler).Text)
            lblPSchnitt14.Text = CDbl(lblPSchnitt14.Text) + CDbl(m_TextPDSp(Zaehler).Text)
            lblPSchnitt15.Text = CDbl(lblPSchnitt15.Text) + CDbl(m_TextPTerSp(Zaehler).Text)
            lblPSchnitt16.Text = CDbl(lblPSchnitt16.Text) + CDbl(m_TextPAdSp(Zaehler).Text)
            lblPSchnitt17.Text = CDbl(lblPSchnitt17.Text) + CDbl(m_TextPRSp(Zaehler).Text)

        Next

        ' Each planet sum is divided by a fixed 9, not by m_TextPMet.Length, and then passed to
        ' Roundn with 0 digits. For example, a sum of 40 gives about 4.44 before rounding.
        lblPSchnitt2.Text = Roundn(CDbl(lblPSchnitt2.Text) / 9, 0)
        lblPSchnitt3.Text = Roundn(CDbl(lblPSchnitt3.Text) / 9, 0)
        lblPSchnitt4.Text = Roundn(CDbl(lblPSchnitt4.Text) / 9, 0)
        lblPSchnitt5.Text = Roundn(CDbl(lblPSchnitt5.Text) / 9, 0)
        lblPSchnitt6.Text = Roundn(CDbl(lblPSchnitt6.Text) / 9, 0)
        lblPSchnitt7.Text = Roundn(CDbl(lblPSchnitt7.Text) / 9, 0)
        lblPSchnitt8.Text = Roundn(CDbl(lblPSchnitt8.Text) / 9, 0)
        lblPSchnitt9.Text = Roundn(CDbl(lblPSchnitt9.Text) / 9, 0)
        lblPSchnitt10.Text = Roundn(CDbl(lblPSchnitt10.Text) / 9, 0)
        lblPSchnitt11.Text = Roundn(CDbl(lblPSchnitt11.Text) / 9, 0)
        lblPSchnitt12.Text = Roundn(CDbl(lblPSchnitt12.Text) / 9, 0)
        lblPSchnitt13.Text = Roundn(CDbl(lblPSchnitt13.Text) / 9, 0)
        lblPSchnitt14.Text = Roundn(CDbl(lblPSchnitt14.Text) / 9, 0)
        lblPSchnitt15.Text = Roundn(CDbl(lblPSchnitt15.Text) / 9, 0)
        lblPSchnitt16.Text = Roundn(CDbl(lblPSchnitt16.Text) / 9, 0)
        lblPSchnitt17.Text = Roundn(CDbl(lblPSchnitt17.Text) / 9, 0)

        'MasterPLanet Schnitt
        lblMSRobo.Text = 0
        lblMSRaums.Text = 0
        lblMSMetsp.Text = 0
        lblMSKristsp.Text = 0
        lblMSDeutsp.Text = 0
        lblMSMondb.Text = 0
        lblMSPhala.Text = 0

        ' temp counts the moons whose m_cbkMExistent box is checked, so only those moons feed the
        ' sums and the divisor.
        Dim temp As Double = 0
        ' m_txtMRobo.Length sets the loop range, and each of the other moon arrays is read at the
        ' same j.
        For j = 0 To m_txtMRobo.Length - 1
            If (m_cbkMExistent(j).Checked) Then
                lblMSRobo.Text = CDbl(lblMSRobo.Text) + CDbl(m_txtMRobo(j).Text)
                lblMSRaums.Text = CDbl(lblMSRaums.Text) + CDbl(m_txtMRaumsch(j).Text)
                lblMSMetsp.Text = CDbl(lblMSMetsp.Text) + CDbl(m_txtMMetsp(j).Text)
                lblMSKristsp.Text = CDbl(lblMSKristsp.Text) + CDbl(m_txtMKristsp(j).Text)
                lblMSDeutsp.Text = CDbl(lblMSDeutsp.Text) + CDbl(m_txtMDeutsp(j).Text)
                lblMSMondb.Text = CDbl(lblMSMondb.Text) + CDbl(m_txtMBasis(j).Text)
                lblMSPhala.Text = CDbl(lblMSPhala.Text) + CDbl(m_txtMphala(j).Text)
                temp = temp + 1
            End If
        Next
        ' If no moon is checked, every sum stays 0, and forcing the divisor to 1 makes the
        ' averages 0 instead of the NaN that 0 / 0 gives for Double. Two checked moons with values
        ' 3 and 4 give 7 / 2 = 3.5 before Roundn.
        If temp = 0 Then temp = 1
        lblMSRobo.Text = Roundn(CDbl(lblMSRobo.Text) / temp, 0)
        lblMSRaums.Text = Roundn(CDbl(lblMSRaums.Text) / temp, 0)
        lblMSMetsp.Text = Roundn(CDbl(lblMSMetsp.Text) / temp, 0)
        lblMSKristsp.Text = Roundn(CDbl(lblMSKristsp.Text) / temp, 0)
        lblMSDeutsp.Text = Roundn(CDbl(lblMSDeutsp.Text) / temp, 0)
        lblMSMondb.Text = Roundn(CDbl(lblMSMondb.Text) / temp, 0)
        lblMSPhala.Text = Roundn(CDbl(lblMSPhala.Text) / temp, 0)
    End Sub
End Class
