' Computes, for the entry picked in lstAuswahl, its resource cost and build time, and for some
' buildings also production, energy need or consumption, and payback time. All results are written
' into form labels. One click handler runs a chain of independent If blocks, each keyed on a
' distinct list text, so at most one block's formulas run. Building and research costs grow
' geometrically with the level in txtStufe. Entries from Kleiner Transporter onward read txtStufe
' as a unit count and scale linearly. Inside each block the cost labels are written first and then
' read back with CDbl to get a time in hours, so the labels are shared state and the order of
' writes matters.
Imports System.Math

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Eingabebereich Gebäude etc"

    ''' <summary>
    ''' Every input arrives as TextBox text, and all arithmetic on it is late-bound, so each use
    ''' such as txtStufe.Text - 1 converts the string to a number on the spot. A non-numeric or
    ''' empty entry raises a conversion exception at the first formula that uses it. The handler
    ''' returns nothing; its only output is the label texts it sets.
    ''' </summary>
    Private Sub cmdEBerech_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEBerech.Click
        ' KProdZeit holds the build time in hours and KRentab the metal-mine payback time in
        ' hours. Both are declared Object, so every operation on them is resolved at run time
        ' rather than checked at compile time.
        Dim KProdZeit, KRentab As Object
        ' Whatever the names suggest, the code uses KProdZ as whole days, DProdZ as the hours left
        ' over, SProdZ as minutes and MProdZ as seconds of the build time.
        Dim KProdZ, DProdZ, SProdZ, MProdZ As Object
        ' These hold the same days, hours, minutes and seconds split as the line above, but for
        ' the payback times of the three mines.
        Dim KRentabT, KRentabD, KRentabS, KRentabM As Object

        ' lblPlusen gets its energy caption back here because the Fusionskraftwerk block relabels
        ' it. The restore and the zeroing below happen only while radGebäude is checked.
        If radGebäude.Checked = True Then
            lblPlusen.Text = "+Energiebed:"
            lblKProdl.Text = "Produktion:"
            ' These labels start at 0, so a building that writes only some of them does not show
            ' the others from an earlier item.
            lblKProd.Text = 0
            lblKEnbed.Text = 0
            lblKRentab.Text = 0
        End If

        ' The separator row in the list matches none of the item blocks below, so the cost and
        ' time labels are cleared here and nothing else is computed.
        If lstAuswahl.SelectedItem = "--------------------------" Then
            lblProdzeit.Text = "00:00:00"
            lblKMet.Text = 0
            lblKKrist.Text = 0
            lblKDeut.Text = 0
        End If

        'Berechnung der Kosten, Produktionszeit und Rentabilität
        '---------------------------------------------------------------
        '---------------------- Metallmine -----------------------------
        '---------------------------------------------------------------
        If lstAuswahl.SelectedItem = "Metallmine" Then
            ' Level n costs 60·1.5^(n−1) metal and 15·1.5^(n−1) crystal, cut to whole units. Level
            ' 1 gives 60 and 15, and level 2 gives 90 and 22 (22.5 cut down). The "###,###,###"
            ' pattern inserts the culture's group separator. The CDbl calls further down parse the
            ' same culture, so the text converts back to the number.
            lblKMet.Text = Floor(60 * 1.5 ^ (txtStufe.Text - 1), 0).ToString("###,###,###") 'Zahlen formatieren
            lblKKrist.Text = Floor(15 * 1.5 ^ (txtStufe.Text - 1), 0).ToString("###,###,###")
            lblKDeut.Text = 0
            ' Hourly output at level n is 30·n·1.1^n + 20, cut to a whole number. Level 1 gives
            ' 30·1.1 + 20 = 53, and level 2 gives 72.6 + 20, shown as 92.
            lblKProd.Text = Floor(30 * txtStufe.Text * 1.1 ^ txtStufe.Text + 20, 0).ToString("###,###,###")
            ' The displayed energy need is the extra energy for this level only: 10·n·1.1^n minus
            ' the same term for n−1. Level 1 gives 11 − 0 = 11, and level 2 gives 24.2 − 11 =
            ' 13.2, shown as 13.
            lblKEnbed.Text = Floor(10 * txtStufe.Text * 1.1 ^ txtStufe.Text - (10 * (txtStufe.Text - 1) * 1.1 ^ (txtStufe.Text - 1)), 0).ToString("###,###,###")
            'Berechnung Produktionszeit
            '------------------------------------------
            KProdZeit = (CDbl(lblKMet.Text) + CDbl(lblKKrist.Text)) / 2500 * (1 / (txtRobot.Text + 1)) * 0.5 ^ txtNani.Text
            ' KProdZeit above is (metal + crystal) / 2500 hours, divided by (txtRobot + 1) and
            ' halved once per txtNani level. It reads the cost labels just written, so the cost
            ' lines must stay before it, and the time uses the rounded costs. This line takes the
            ' whole days.
            KProdZ = Floor(KProdZeit / 24, 0)
            ' Hours left after removing the whole days; the value is always below 24 for
            ' non-negative times.
            DProdZ = Floor(KProdZeit - (KProdZ * 24), 0)
            ' The fractional hour is scaled by 60 and cut, giving whole minutes.
            SProdZ = Floor((KProdZeit - (KProdZ * 24) - DProdZ) * 60, 0)
            ' The remaining fraction of a minute is scaled by 60 and cut, so seconds are
            ' truncated, never rounded up.
            MProdZ = Floor(((KProdZeit - (KProdZ * 24) - DProdZ) * 60 - SProdZ) * 60, 0)
            ' Each part is zero-padded to two digits. A day count above 99 is printed in full, for
            ' example 150 days shows as "150T".
            lblProdzeit.Text = Format(KProdZ, "00") & "T " & Format(DProdZ, "00") & ":" & Format(SProdZ, "00") & ":" & Format(MProdZ, "00")
            'Berechnung Rentabilität
            '-----------------------------------------
            Dim KProdGes As Double
            ' Production of the previous level, using the same formula with n−1. It goes through
            ' the same cut, format and CDbl round trip as lblKProd, so both sides of the
            ' difference below are rounded alike. At level 1 this is 0 + 20 = 20.
            KProdGes = CDbl(Floor(30 * (txtStufe.Text - 1) * 1.1 ^ (txtStufe.Text - 1) + 20, 0).ToString("###,###,###"))
            ' Payback hours = (metal cost + crystal cost converted to metal units by
            ' txtVmet/txtVkrist) / output gained by this level. Example: at level 1 with both
            ' ratios 1, the result is (60 + 15) / (53 − 20) = 75/33 ≈ 2.27 h, shown below as "00T
            ' 02:16:21". The label texts are parsed back to numbers by the late-bound + and −.
            KRentab = (lblKMet.Text + lblKKrist.Text / txtVkrist.Text * txtVmet.Text) / (lblKProd.Text - KProdGes)
            ' Split into days, hours, minutes and seconds exactly like the build time above, with
            ' the same truncation at each step.
            KRentabT = Floor(KRentab / 24, 0)
            KRentabD = Floor(KRentab - (KRentabT * 24), 0)
            KRentabS = Floor(((KRentab - (KRentabT * 24)) - KRentabD) * 60, 0)
            KRentabM = Floor(((((KRentab - (KRentabT * 24)) - KRentabD) * 60) - KRentabS) * 60, 0)
            ' The payback is shown in the same "ddT hh:mm:ss" layout as the build time, so both
            ' labels read alike.
            lblKRentab.Text = Format(KRentabT, "00") & "T " & Format(KRentabD, "00") & ":" & Format(KRentabS, "00") & ":" & Format(KRentabM, "00")

        End If
        '---------------------------------------------------------------
        '-------------------------- Kristallmine -----------------------
        '---------------------------------------------------------------
        If lstAuswahl.SelectedItem = "Kristallmine" Then
            ' The crystal mine scales by 1.6 per level from 48 metal and 24 crystal. Level 2 gives
            ' 76.8 and 38.4, shown as 76 and 38.
            lblKMet.Text = Floor(48 * 1.6 ^ (txtStufe.Text - 1), 0).ToString("###,###,###")   'Zahlen formatieren
            lblKKrist.Text = Floor(24 * 1.6 ^ (txtStufe.Text - 1), 0).ToString("###,###,###")
            lblKDeut.Text = 0
            ' Hourly output is 20·n·1.1^n + 10, so level 1 yields 22 + 10 = 32.
            lblKProd.Text = Floor(20 * txtStufe.Text * 1.1 ^ txtStufe.Text + 10, 0).ToString("###,###,###")
            ' The energy increment uses the same formula and factor 10 as the metal mine, so both
            ' mines report the same energy need at equal levels.
            lblKEnbed.Text = Floor(10 * txtStufe.Text * 1.1 ^ txtStufe.Text - (10 * (txtStufe.Text - 1) * 1.1 ^ (txtStufe.Text - 1)), 0).ToString("###,###,###")
            'Berechnung Produktionszeit
            '------------------------------------------
            KProdZeit = (CDbl(lblKMet.Text) + CDbl(lblKKrist.Text)) / 2500 * (1 / (txtRobot.Text + 1)) * 0.5 ^ txtNani.Text
            ' The build time uses the same robot and nanite formula as the other buildings, fed by
            ' the crystal mine's rounded cost labels.
            KProdZ = Floor(KProdZeit / 24, 0)
            DProdZ = Floor(KProdZeit - (KProdZ * 24), 0)
            SProdZ = Floor((KProdZeit - (KProdZ * 24) - DProdZ) * 60, 0)
            MProdZ = Floor(((KProdZeit - (KProdZ * 24) - DProdZ) * 60 - SProdZ) * 60, 0)
            lblProdzeit.Text = Format(KProdZ, "00") & "T " & Format(DProdZ, "00") & ":" & Format(SProdZ, "00") & ":" & Format(MProdZ, "00")
            'Berechnung Rentabilität
            '-----------------------------------------
            Dim KRentabZ As Object
            Dim KProdGes As Double
            ' Previous-level output with the crystal-mine formula; at level 1 this is 10.
            KProdGes = CDbl(Floor(20 * (txtStufe.Text - 1) * 1.1 ^ (txtStufe.Text - 1) + 10, 0).ToString("###,###,###"))
            ' The payback here is in crystal units: crystal cost plus metal cost converted by
            ' txtVkrist/txtVmet, divided by the output gain. At level 1 with both ratios 1: (24 +
            ' 48) / (32 − 10) = 72/22 ≈ 3.27 h, shown as "00T 03:16:21".
            KRentabZ = (lblKKrist.Text + lblKMet.Text / txtVmet.Text * txtVkrist.Text) / (lblKProd.Text - KProdGes)
            ' Days of the crystal-mine payback; the next lines take hours, minutes and seconds
            ' from the remainder.
            KRentabT = Floor(KRentabZ / 24, 0)
            KRentabD = Floor(KRentabZ - (KRentabT * 24), 0)
            KRentabS = Floor(((KRentabZ - (KRentabT * 24)) - KRentabD) * 60, 0)
            KRentabM = Floor(((((KRentabZ - (KRentabT * 24)) - KRentabD) * 60) - KRentabS) * 60, 0)
            ' Writes the crystal-mine payback into the same label the metal mine uses, in the same
            ' layout.
            lblKRentab.Text = Format(KRentabT, "00") & "T " & Format(KRentabD, "00") & ":" & Format(KRentabS, "00") & ":" & Format(KRentabM, "00")

        End If
        '---------------------------------------------------------------
        '---------------------- Deuteriumsynthesizer -------------------
        '---------------------------------------------------------------
        If lstAuswahl.SelectedItem = "Deuteriumsynthesizer" Then
            ' The synthesizer scales by 1.5 per level from 225 metal and 75 crystal; level 2 gives
            ' 337.5 and 112.5, shown as 337 and 112.
            lblKMet.Text = Floor(225 * 1.5 ^ (txtStufe.Text - 1), 0).ToString("###,###,###")    'Zahlen formatieren
            lblKKrist.Text = Floor(75 * 1.5 ^ (txtStufe.Text - 1), 0).ToString("###,###,###")
            lblKDeut.Text = 0
            ' With no temperature entered, the box is set to "0" and production shows the text
            ' "keine Temp". Later formulas on this click, and on later clicks, read 0 from the
            ' box.
            If txtMaxtemp.Text = "" Then
                txtMaxtemp.Text = 0
                lblKProd.Text = "keine Temp"
            Else
                ' Output = 10·n·1.1^n scaled by (1.28 − 0.002·T), where T is the temperature from
                ' txtMaxtemp. At T = 40 the factor is 1.2, so level 1 gives 11·1.2 = 13.2, shown
                ' as 13. Higher temperatures lower the output, and the factor reaches zero at T =
                ' 640.
                lblKProd.Text = Floor(10 * txtStufe.Text * 1.1 ^ txtStufe.Text * (-0.002 * txtMaxtemp.Text + 1.28), 0).ToString("###,###,###")
            End If

            ' The energy increment uses factor 20 instead of 10, so level 1 needs 22 and level 2
            ' needs 44 − 22 = 22 (44.2 − 22 cut to 22).
            lblKEnbed.Text = Floor(20 * txtStufe.Text * 1.1 ^ txtStufe.Text - (20 * (txtStufe.Text - 1) * 1.1 ^ (txtStufe.Text - 1)), 0).ToString("###,###,###")
            'Berechnung Produktionszeit
            '------------------------------------------
            KProdZeit = (CDbl(lblKMet.Text) + CDbl(lblKKrist.Text)) / 2500 * (1 / (txtRobot.Text + 1)) * 0.5 ^ txtNani.Text
            ' Build time from metal and crystal only; the zero deuterium cost plays no part in it.
            KProdZ = Floor(KProdZeit / 24, 0)
            DProdZ = Floor(KProdZeit - (KProdZ * 24), 0)
            SProdZ = Floor((KProdZeit - (KProdZ * 24) - DProdZ) * 60, 0)
            MProdZ = Floor(((KProdZeit - (KProdZ * 24) - DProdZ) * 60 - SProdZ) * 60, 0)
            lblProdzeit.Text = Format(KProdZ, "00") & "T " & Format(DProdZ, "00") & ":" & Format(SProdZ, "00") & ":" & Format(MProdZ, "00")
            'Berechnung Rentabilität
            '-----------------------------------------
            If txtStufe.Text <> 1 Then
                Dim KRentabDeut As Object
                Dim KProdGes As Double
                ' Previous-level output with the same temperature factor, so a change in
                ' txtMaxtemp moves both terms of the difference together.
                KProdGes = CDbl(Floor(10 * (txtStufe.Text - 1) * 1.1 ^ (txtStufe.Text - 1) * (-0.002 * (txtMaxtemp.Text) + 1.28), 0).ToString("###,###,###"))
                ' Both costs are converted into deuterium units: crystal by txtVdeut/txtVkrist and
                ' metal by txtVdeut/txtVmet. Their sum is divided by the output gained over the
                ' previous level, giving hours.
                KRentabDeut = (lblKKrist.Text / txtVkrist.Text * txtVdeut.Text + (lblKMet.Text / txtVmet.Text * txtVdeut.Text)) / (lblKProd.Text - KProdGes)
                ' Days of the synthesizer payback; the following lines split the remainder as for
                ' the mines.
                KRentabT = Floor(KRentabDeut / 24, 0)
                KRentabD = Floor(KRentabDeut - (KRentabT * 24), 0)
                KRentabS = Floor(((KRentabDeut - (KRentabT * 24)) - KRentabD) * 60, 0)
                KRentabM = Floor(((((KRentabDeut - (KRentabT * 24)) - KRentabD) * 60) - KRentabS) * 60, 0)
                ' Shown only for levels other than 1, in the shared payback label.
                lblKRentab.Text = Format(KRentabT, "00") & "T " & Format(KRentabD, "00") & ":" & Format(KRentabS, "00") & ":" & Format(KRentabM, "00")
            End If
        End If
        '---------------------------------------------------------------
        '--------------------------- Solarkraftwerk --------------------
        '---------------------------------------------------------------
        If lstAuswahl.SelectedItem = "Solarkraftwerk" Then
            ' The solar plant scales by 1.5 from 75 metal and 30 crystal; level 3 costs 168.75 and
            ' 67.5, shown as 168 and 67.
            lblKMet.Text = Floor(75 * 1.5 ^ (txtStufe.Text - 1), 0).ToString("###,###,###")   'Zahlen formatieren
            lblKKrist.Text = Floor(30 * 1.5 ^ (txtStufe.Text - 1), 0).ToString("###,###,###")
            lblKDeut.Text = 0
            ' The energy output 20·n·1.1^n has no constant term: level 1 yields 22 and level 2
            ' yields 48.4, shown as 48. No energy-need or payback value is written for this plant.
            lblKProd.Text = Floor(20 * txtStufe.Text * 1.1 ^ txtStufe.Text, 0).ToString("###,###,###")
            'Berechnung Produktionszeit
            '------------------------------------------
            KProdZeit = (CDbl(lblKMet.Text) + CDbl(lblKKrist.Text)) / 2500 * (1 / (txtRobot.Text + 1)) * 0.5 ^ txtNani.Text
            ' Build time from the solar plant's cost labels with the standard building formula.
            KProdZ = Floor(KProdZeit / 24, 0)
            DProdZ = Floor(KProdZeit - (KProdZ * 24), 0)
            SProdZ = Floor((KProdZeit - (KProdZ * 24) - DProdZ) * 60, 0)
            MProdZ = Floor(((KProdZeit - (KProdZ * 24) - DProdZ) * 60 - SProdZ) * 60, 0)
            lblProdzeit.Text = Format(KProdZ, "00") & "T " & Format(DProdZ, "00") & ":" & Format(SProdZ, "00") & ":" & Format(MProdZ, "00")
        End If
        '---------------------------------------------------------------
        '-------------------------- Solarsatelliten --------------------
        '---------------------------------------------------------------
        If lstAuswahl.SelectedItem = "Solarsatelliten" Then
            ' Costs grow linearly because txtStufe is read as the number of satellites: 3
            ' satellites cost 6,000 crystal and 1,500 deuterium.
            lblKMet.Text = 0
            lblKKrist.Text = (2000 * txtStufe.Text).ToString("###,###,###")
            lblKDeut.Text = (500 * txtStufe.Text).ToString("###,###,###")
            'Berechnung Kosten
            '------------------------------------------
            Dim KProd
            ' Output per satellite is T/4 + 20, cut to whole units, where T comes from txtMaxtemp.
            ' T = 100 gives 45, and T = 200 gives 70. The formatted result is text, and the
            ' comparison below turns it back into a number.
            KProd = Floor(txtMaxtemp.Text / 4 + 20, 0).ToString("###,###,###")
            ' Output per satellite is capped at 50, so any temperature giving more than 50 is
            ' treated as 50.
            If KProd > 50 Then
                ' Capped case: 50 per satellite times the count, e.g. 4 satellites give 200.
                lblKProd.Text = 50 * txtStufe.Text
            Else
                ' Uncapped case: T = 100 and 4 satellites give 45·4 = 180.
                lblKProd.Text = KProd * txtStufe.Text
            End If
            'Berechnung Produktionszeit
            '------------------------------------------
            KProdZeit = (CDbl(lblKMet.Text) + CDbl(lblKKrist.Text)) / 5000 * (2 / (txtRaumsch.Text + 1)) * 0.5 ^ txtNani.Text
            ' Satellites use the shipyard formula rather than the building one: (metal + crystal)
            ' / 5000 hours, times 2/(txtRaumsch + 1), halved per nanite level. That equals
            ' /2500/(txtRaumsch + 1), so it matches the building formula with the shipyard level
            ' in place of the robot level.
            KProdZ = Floor(KProdZeit / 24, 0)
            DProdZ = Floor(KProdZeit - (KProdZ * 24), 0)
            SProdZ = Floor((KProdZeit - (KProdZ * 24) - DProdZ) * 60, 0)
            MProdZ = Floor(((KProdZeit - (KProdZ * 24) - DProdZ) * 60 - SProdZ) * 60, 0)
            lblProdzeit.Text = Format(KProdZ, "00") & "T " & Format(DProdZ, "00") & ":" & Format(SProdZ, "00") & ":" & Format(MProdZ, "00")
        End If
        '---------------------------------------------------------------
        '--------------------------Fusionskraftwerk ---------------------
        '---------------------------------------------------------------
        If lstAuswahl.SelectedItem = "Fusionskraftwerk" Then
            ' The fusion plant scales by 1.8 per level from 900 metal, 360 crystal and 180
            ' deuterium. Level 2 costs 1,620, 648 and 324.
            lblKMet.Text = Floor(900 * 1.8 ^ (txtStufe.Text - 1), 0).ToString("###,###,###")
            lblKKrist.Text = Floor(360 * 1.8 ^ (txtStufe.Text - 1), 0).ToString("###,###,###")
            lblKDeut.Text = Floor(180 * 1.8 ^ (txtStufe.Text - 1), 0).ToString("###,###,###")
            ' Energy output is 50·n·1.1^n; level 1 gives 55 and level 2 gives 121.
            lblKProd.Text = Floor(50 * txtStufe.Text * 1.1 ^ txtStufe.Text, 0).ToString("###,###,###")
            ' From here the energy label shows deuterium consumption. The caption goes back to
            ' "+Energiebed:" only at the start of a click with radGebäude checked.
            lblPlusen.Text = "Deutverbr.:"
            ' Consumption uses the synthesizer's temperature factor (1.28 − 0.002·T) on
            ' 10·n·1.1^n; the doubled plus sign is just unary plus. At T = 40, level 1 uses 13.2,
            ' shown as 13.
            lblKEnbed.Text = Floor(10 * txtStufe.Text * 1.1 ^ txtStufe.Text * (-0.002 * txtMaxtemp.Text + +1.28), 0).ToString("###,###,###")
            'Berechnung Produktionszeit
            '------------------------------------------
            KProdZeit = (CDbl(lblKMet.Text) + CDbl(lblKKrist.Text)) / 2500 * (1 / (txtRobot.Text + 1)) * 0.5 ^ txtNani.Text
            ' The deuterium cost does not enter the build time; only the metal and crystal labels
            ' are summed.
            KProdZ = Floor(KProdZeit / 24, 0)
            DProdZ = Floor(KProdZeit - (KProdZ * 24), 0)
            SProdZ = Floor((KProdZeit - (KProdZ * 24) - DProdZ) * 60, 0)
            MProdZ = Floor(((KProdZeit - (KProdZ * 24) - DProdZ) * 60 - SProdZ) * 60, 0)
            lblProdzeit.Text = Format(KProdZ, "00") & "T " & Format(DProdZ, "00") & ":" & Format(SProdZ, "00") & ":" & Format(MProdZ, "00")
        End If
        '---------------------------------------------------------------
        '-------------------------- Roboterfabrik --------------------
        '---------------------------------------------------------------
        If lstAuswahl.SelectedItem = "Roboterfabrik" Then
            ' Doubling per level from 400 metal, 120 crystal and 200 deuterium. Level 3 costs
            ' 1,600, 480 and 800.
            lblKMet.Text = Floor(400 * 2 ^ (txtStufe.Text - 1), 0).ToString("###,###,###")    'Zahlen formatieren
            lblKKrist.Text = Floor(120 * 2 ^ (txtStufe.Text - 1), 0).ToString("###,###,###")
            lblKDeut.Text = Floor(200 * 2 ^ (txtStufe.Text - 1), 0).ToString("###,###,###")

            'Berechnung Produktionszeit
            '------------------------------------------
            KProdZeit = (CDbl(lblKMet.Text) + CDbl(lblKKrist.Text)) / 2500 * (1 / (txtRobot.Text + 1)) * 0.5 ^ txtNani.Text
            ' Build time uses the current robot level in txtRobot, not the level being computed.
            KProdZ = Floor(KProdZeit / 24, 0)
            DProdZ = Floor(KProdZeit - (KProdZ * 24), 0)
            SProdZ = Floor((KProdZeit - (KProdZ * 24) - DProdZ) * 60, 0)
            MProdZ = Floor(((KProdZeit - (KProdZ * 24) - DProdZ) * 60 - SProdZ) * 60, 0)
            lblProdzeit.Text = Format(KProdZ, "00") & "T " & Format(DProdZ, "00") & ":" & Format(SProdZ, "00") & ":" & Format(MProdZ, "00")

        End If
        '---------------------------------------------------------------
        '-------------------------- Nanitenfabrik --------------------
        '---------------------------------------------------------------
        If lstAuswahl.SelectedItem = "Nanitenfabrik" Then
            ' Doubling from 1,000,000 metal, 500,000 crystal and 100,000 deuterium, so even level
            ' 1 takes a large time below.
            lblKMet.Text = Floor(1000000 * 2 ^ (txtStufe.Text - 1), 0).ToString("###,###,###")    'Zahlen formatieren
            lblKKrist.Text = Floor(500000 * 2 ^ (txtStufe.Text - 1), 0).ToString("###,###,###")
            lblKDeut.Text = Floor(100000 * 2 ^ (txtStufe.Text - 1), 0).ToString("###,###,###")

            'Berechnung Produktionszeit
            '------------------------------------------
            KProdZeit = (CDbl(lblKMet.Text) + CDbl(lblKKrist.Text)) / 2500 * (1 / (txtRobot.Text + 1)) * 0.5 ^ txtNani.Text
            ' Level 1 with txtRobot 0 and txtNani 0: 1,500,000 / 2500 = 600 h = 25 days, shown as
            ' "25T 00:00:00". With txtRobot 1 and txtNani 1 it becomes 600 / 2 · 0.5 = 150 h,
            ' shown as "06T 06:00:00".
            KProdZ = Floor(KProdZeit / 24, 0)
            DProdZ = Floor(KProdZeit - (KProdZ * 24), 0)
            SProdZ = Floor((KProdZeit - (KProdZ * 24) - DProdZ) * 60, 0)
            MProdZ = Floor(((KProdZeit - (KProdZ * 24) - DProdZ) * 60 - SProdZ) * 60, 0)
            lblProdzeit.Text = Format(KProdZ, "00") & "T " & Format(DProdZ, "00") & ":" & Format(SProdZ, "00") & ":" & Format(MProdZ, "00")
        End If
        '---------------------------------------------------------------
        '---------------------------------------------------------------
        '-------------------------- Raumschiffwerft --------------------
        '---------------------------------------------------------------
        '---------------------------------------------------------------
        If lstAuswahl.SelectedItem = "Raumschiffwerft" Then
            ' Doubling from 400 metal, 200 crystal and 100 deuterium; level 4 costs 3,200, 1,600
            ' and 800.
            lblKMet.Text = Floor(400 * 2 ^ (txtStufe.Text - 1), 0).ToString("###,###,###")    'Zahlen formatieren
            lblKKrist.Text = Floor(200 * 2 ^ (txtStufe.Text - 1), 0).ToString("###,###,###")
            lblKDeut.Text = Floor(100 * 2 ^ (txtStufe.Text - 1), 0).ToString("###,###,###")

            'Berechnung Produktionszeit
            '------------------------------------------
            KProdZeit = (CDbl(lblKMet.Text) + CDbl(lblKKrist.Text)) / 2500 * (1 / (txtRobot.Text + 1)) * 0.5 ^ txtNani.Text
            ' Same building time formula; this entry's own level does not shorten its build, only
            ' txtRobot and txtNani do.
            KProdZ = Floor(KProdZeit / 24, 0)
            DProdZ = Floor(KProdZeit - (KProdZ * 24), 0)
            SProdZ = Floor((KProdZeit - (KProdZ * 24) - DProdZ) * 60, 0)
            MProdZ = Floor(((KProdZeit - (KProdZ * 24) - DProdZ) * 60 - SProdZ) * 60, 0)
            lblProdzeit.Text = Format(KProdZ, "00") & "T " & Format(DProdZ, "00") & ":" & Format(SProdZ, "00") & ":" & Format(MProdZ, "00")
        End If
        '---------------------------------------------------------------
        '-------------------------- Metallspeicher --------------------
        '---------------------------------------------------------------

        If lstAuswahl.SelectedItem = "Metallspeicher" Then
            ' Only metal is charged: 2,000 at level 1, doubling each level, so level 3 costs
            ' 8,000.
            lblKMet.Text = Floor(2000 * 2 ^ (txtStufe.Text - 1), 0).ToString("###,###,###")
            lblKKrist.Text = 0
            lblKDeut.Text = 0
            'Berechnung Produktionszeit
            '------------------------------------------
            KProdZeit = (CDbl(lblKMet.Text) + CDbl(lblKKrist.Text)) / 2500 * (1 / (txtRobot.Text + 1)) * 0.5 ^ txtNani.Text
            ' With crystal at 0, the time depends on the metal label alone.
            KProdZ = Floor(KProdZeit / 24, 0)
            DProdZ = Floor(KProdZeit - (KProdZ * 24), 0)
            SProdZ = Floor((KProdZeit - (KProdZ * 24) - DProdZ) * 60, 0)
            MProdZ = Floor(((KProdZeit - (KProdZ * 24) - DProdZ) * 60 - SProdZ) * 60, 0)
            lblProdzeit.Text = Format(KProdZ, "00") & "T " & Format(DProdZ, "00") & ":" & Format(SProdZ, "00") & ":" & Format(MProdZ, "00")
        End If

        '---------------------------------------------------------------
        '-------------------------- Kristallspeicher -------------------
        '---------------------------------------------------------------

        If lstAuswahl.SelectedItem = "Kristallspeicher" Then
            ' Metal and crystal double from 2,000 and 1,000; no deuterium.
            lblKMet.Text = Floor(2000 * 2 ^ (txtStufe.Text - 1), 0).ToString("###,###,###")
            lblKKrist.Text = Floor(1000 * 2 ^ (txtStufe.Text - 1), 0).ToString("###,###,###")
            lblKDeut.Text = 0
            'Berechnung Produktionszeit
            '------------------------------------------
            KProdZeit = (CDbl(lblKMet.Text) + CDbl(lblKKrist.Text)) / 2500 * (1 / (txtRobot.Text + 1)) * 0.5 ^ txtNani.Text
            ' Build time from both cost labels with the robot and nanite divisors.
            KProdZ = Floor(KProdZeit / 24, 0)
            DProdZ = Floor(KProdZeit - (KProdZ * 24), 0)
            SProdZ = Floor((KProdZeit - (KProdZ * 24) - DProdZ) * 60, 0)
            MProdZ = Floor(((KProdZeit - (KProdZ * 24) - DProdZ) * 60 - SProdZ) * 60, 0)
            lblProdzeit.Text = Format(KProdZ, "00") & "T " & Format(DProdZ, "00") & ":" & Format(SProdZ, "00") & ":" & Format(MProdZ, "00")
        End If

        '---------------------------------------------------------------
        '-------------------------- Deuteriumtank ----------------------
        '---------------------------------------------------------------

        If lstAuswahl.SelectedItem = "Deuteriumtank" Then
            ' Metal and crystal both double from 2,000; level 2 costs 4,000 of each.
            lblKMet.Text = Floor(2000 * 2 ^ (txtStufe.Text - 1), 0).ToString("###,###,###")
            lblKKrist.Text = Floor(2000 * 2 ^ (txtStufe.Text - 1), 0).ToString("###,###,###")
            lblKDeut.Text = 0
            'Berechnung Produktionszeit
            '------------------------------------------
            KProdZeit = (CDbl(lblKMet.Text) + CDbl(lblKKrist.Text)) / 2500 * (1 / (txtRobot.Text + 1)) * 0.5 ^ txtNani.Text
            ' Level 1 with no robots or nanites: 4,000 / 2500 = 1.6 h, roughly one hour and 36
            ' minutes before truncation.
            KProdZ = Floor(KProdZeit / 24, 0)
            DProdZ = Floor(KProdZeit - (KProdZ * 24), 0)
            SProdZ = Floor((KProdZeit - (KProdZ * 24) - DProdZ) * 60, 0)
            MProdZ = Floor(((KProdZeit - (KProdZ * 24) - DProdZ) * 60 - SProdZ) * 60, 0)
            lblProdzeit.Text = Format(KProdZ, "00") & "T " & Format(DProdZ, "00") & ":" & Format(SProdZ, "00") & ":" & Format(MProdZ, "00")
        End If
        '---------------------------------------------------------------
        '-------------------------- Forschungslabor --------------------
        '---------------------------------------------------------------
        If lstAuswahl.SelectedItem = "Forschungslabor" Then
            ' Doubling from 200 metal, 400 crystal and 200 deuterium.
            lblKMet.Text = Floor(200 * 2 ^ (txtStufe.Text - 1), 0).ToString("###,###,###")    'Zahlen formatieren
            lblKKrist.Text = Floor(400 * 2 ^ (txtStufe.Text - 1), 0).ToString("###,###,###")
            lblKDeut.Text = Floor(200 * 2 ^ (txtStufe.Text - 1), 0).ToString("###,###,###")
            'Berechnung Produktionszeit
            '------------------------------------------
            KProdZeit = (CDbl(lblKMet.Text) + CDbl(lblKKrist.Text)) / 2500 * (1 / (txtRobot.Text + 1)) * 0.5 ^ txtNani.Text
            ' Build time for this entry uses txtRobot; the research blocks further down read
            ' txtForschung instead.
            KProdZ = Floor(KProdZeit / 24, 0)
            DProdZ = Floor(KProdZeit - (KProdZ * 24), 0)
            SProdZ = Floor((KProdZeit - (KProdZ * 24) - DProdZ) * 60, 0)
            MProdZ = Floor(((KProdZeit - (KProdZ * 24) - DProdZ) * 60 - SProdZ) * 60, 0)
            lblProdzeit.Text = Format(KProdZ, "00") & "T " & Format(DProdZ, "00") & ":" & Format(SProdZ, "00") & ":" & Format(MProdZ, "00")
        End If
        '---------------------------------------------------------------
        '-------------------------- Raketensilo --------------------
        '---------------------------------------------------------------
        If lstAuswahl.SelectedItem = "Raketensilo" Then
            ' Doubling from 20,000 metal, 20,000 crystal and 1,000 deuterium.
            lblKMet.Text = Floor(20000 * 2 ^ (txtStufe.Text - 1), 0).ToString("###,###,###")    'Zahlen formatieren
            lblKKrist.Text = Floor(20000 * 2 ^ (txtStufe.Text - 1), 0).ToString("###,###,###")
            lblKDeut.Text = Floor(1000 * 2 ^ (txtStufe.Text - 1), 0).ToString("###,###,###")
            'Berechnung Produktionszeit
            '------------------------------------------
            KProdZeit = (CDbl(lblKMet.Text) + CDbl(lblKKrist.Text)) / 2500 * (1 / (txtRobot.Text + 1)) * 0.5 ^ txtNani.Text
            ' Level 1 with no robots or nanites: 40,000 / 2500 = 16 h, shown as "00T 16:00:00".
            KProdZ = Floor(KProdZeit / 24, 0)
            DProdZ = Floor(KProdZeit - (KProdZ * 24), 0)
            SProdZ = Floor((KProdZeit - (KProdZ * 24) - DProdZ) * 60, 0)
            MProdZ = Floor(((KProdZeit - (KProdZ * 24) - DProdZ) * 60 - SProdZ) * 60, 0)
            lblProdzeit.Text = Format(KProdZ, "00") & "T " & Format(DProdZ, "00") & ":" & Format(SProdZ, "00") & ":" & Format(MProdZ, "00")
        End If
        '---------------------------------------------------------------
        '-------------------------- Allianzdepot --------------------
        '---------------------------------------------------------------
        If lstAuswahl.SelectedItem = "Allianzdepot" Then
            ' Doubling from 20,000 metal and 40,000 crystal; no deuterium.
            lblKMet.Text = Floor(20000 * 2 ^ (txtStufe.Text - 1), 0).ToString("###,###,###")    'Zahlen formatieren
            lblKKrist.Text = Floor(40000 * 2 ^ (txtStufe.Text - 1), 0).ToString("###,###,###")
            lblKDeut.Text = 0
            'Berechnung Produktionszeit
            '------------------------------------------
            KProdZeit = (CDbl(lblKMet.Text) + CDbl(lblKKrist.Text)) / 2500 * (1 / (txtRobot.Text + 1)) * 0.5 ^ txtNani.Text
            ' Level 1 with no robots or nanites: 60,000 / 2500 = 24 h, which rolls over into one
            ' day, shown as "01T 00:00:00".
            KProdZ = Floor(KProdZeit / 24, 0)
            DProdZ = Floor(KProdZeit - (KProdZ * 24), 0)
            SProdZ = Floor((KProdZeit - (KProdZ * 24) - DProdZ) * 60, 0)
            MProdZ = Floor(((KProdZeit - (KProdZ * 24) - DProdZ) * 60 - SProdZ) * 60, 0)
            lblProdzeit.Text = Format(KProdZ, "00") & "T " & Format(DProdZ, "00") & ":" & Format(SProdZ, "00") & ":" & Format(MProdZ, "00")
        End If
        '---------------------------------------------------------------
        '-------------------------- Terraformer --------------------
        '---------------------------------------------------------------
        If lstAuswahl.SelectedItem = "Terraformer" Then
            ' No metal cost; crystal doubles from 50,000 and deuterium from 100,000.
            lblKMet.Text = 0
            lblKKrist.Text = Floor(50000 * 2 ^ (txtStufe.Text - 1), 0).ToString("###,###,###")
            lblKDeut.Text = Floor(100000 * 2 ^ (txtStufe.Text - 1), 0).ToString("###,###,###")
            ' The energy label holds 1000·3^(n−1): 1,000 at level 1 and 9,000 at level 3. It grows
            ' by factor 3 while the costs double.
            lblKEnbed.Text = Floor((3 ^ (txtStufe.Text - 1)) * 1000, 0).ToString("###,###,###")
            'Berechnung Produktionszeit
            '------------------------------------------
            KProdZeit = (CDbl(lblKMet.Text) + CDbl(lblKKrist.Text)) / 2500 * (1 / (txtRobot.Text + 1)) * 0.5 ^ txtNani.Text
            ' Metal is 0 here, so the time comes from the crystal cost alone.
            KProdZ = Floor(KProdZeit / 24, 0)
            DProdZ = Floor(KProdZeit - (KProdZ * 24), 0)
            SProdZ = Floor((KProdZeit - (KProdZ * 24) - DProdZ) * 60, 0)
            MProdZ = Floor(((KProdZeit - (KProdZ * 24) - DProdZ) * 60 - SProdZ) * 60, 0)
            lblProdzeit.Text = Format(KProdZ, "00") & "T " & Format(DProdZ, "00") & ":" & Format(SProdZ, "00") & ":" & Format(MProdZ, "00")
        End If
        '---------------------------------------------------------------
        '-------------------------- Mondbasis --------------------
        '---------------------------------------------------------------
        If lstAuswahl.SelectedItem = "Mondbasis" Then
            ' Same cost scheme as Sensorphalanx below: doubling from 20,000 metal, 40,000 crystal
            ' and 20,000 deuterium.
            lblKMet.Text = Floor(20000 * 2 ^ (txtStufe.Text - 1), 0).ToString("###,###,###")    'Zahlen formatieren
            lblKKrist.Text = Floor(40000 * 2 ^ (txtStufe.Text - 1), 0).ToString("###,###,###")
            lblKDeut.Text = Floor(20000 * 2 ^ (txtStufe.Text - 1), 0).ToString("###,###,###")
            'Berechnung Produktionszeit
            '------------------------------------------
            KProdZeit = (CDbl(lblKMet.Text) + CDbl(lblKKrist.Text)) / 2500 * (1 / (txtRobot.Text + 1)) * 0.5 ^ txtNani.Text
            ' Build time from metal and crystal with the robot and nanite divisors.
            KProdZ = Floor(KProdZeit / 24, 0)
            DProdZ = Floor(KProdZeit - (KProdZ * 24), 0)
            SProdZ = Floor((KProdZeit - (KProdZ * 24) - DProdZ) * 60, 0)
            MProdZ = Floor(((KProdZeit - (KProdZ * 24) - DProdZ) * 60 - SProdZ) * 60, 0)
            lblProdzeit.Text = Format(KProdZ, "00") & "T " & Format(DProdZ, "00") & ":" & Format(SProdZ, "00") & ":" & Format(MProdZ, "00")
        End If
        '---------------------------------------------------------------
        '-------------------------- Sensorphalanx --------------------
        '---------------------------------------------------------------
        If lstAuswahl.SelectedItem = "Sensorphalanx" Then
            ' Doubling from 20,000 metal, 40,000 crystal and 20,000 deuterium.
            lblKMet.Text = Floor(20000 * 2 ^ (txtStufe.Text - 1), 0).ToString("###,###,###")    'Zahlen formatieren
            lblKKrist.Text = Floor(40000 * 2 ^ (txtStufe.Text - 1), 0).ToString("###,###,###")
            lblKDeut.Text = Floor(20000 * 2 ^ (txtStufe.Text - 1), 0).ToString("###,###,###")
            'Berechnung Produktionszeit
            '------------------------------------------
            KProdZeit = (CDbl(lblKMet.Text) + CDbl(lblKKrist.Text)) / 2500 * (1 / (txtRobot.Text + 1)) * 0.5 ^ txtNani.Text
            ' Level 2 with no robots or nanites: 120,000 / 2500 = 48 h, shown as "02T 00:00:00".
            KProdZ = Floor(KProdZeit / 24, 0)
            DProdZ = Floor(KProdZeit - (KProdZ * 24), 0)
            SProdZ = Floor((KProdZeit - (KProdZ * 24) - DProdZ) * 60, 0)
            MProdZ = Floor(((KProdZeit - (KProdZ * 24) - DProdZ) * 60 - SProdZ) * 60, 0)
            lblProdzeit.Text = Format(KProdZ, "00") & "T " & Format(DProdZ, "00") & ":" & Format(SProdZ, "00") & ":" & Format(MProdZ, "00")
        End If
        '---------------------------------------------------------------
        '-------------------------- Sprungtor --------------------
        '---------------------------------------------------------------
        If lstAuswahl.SelectedItem = "Sprungtor" Then
            ' Doubling from 2,000,000 metal, 4,000,000 crystal and 2,000,000 deuterium.
            lblKMet.Text = Floor(2000000 * 2 ^ (txtStufe.Text - 1), 0).ToString("###,###,###")    'Zahlen formatieren
            lblKKrist.Text = Floor(4000000 * 2 ^ (txtStufe.Text - 1), 0).ToString("###,###,###")
            lblKDeut.Text = Floor(2000000 * 2 ^ (txtStufe.Text - 1), 0).ToString("###,###,###")
            'Berechnung Produktionszeit
            '------------------------------------------
            KProdZeit = (CDbl(lblKMet.Text) + CDbl(lblKKrist.Text)) / 2500 * (1 / (txtRobot.Text + 1)) * 0.5 ^ txtNani.Text
            ' Level 1 with no robots or nanites: 6,000,000 / 2500 = 2,400 h = 100 days, so the day
            ' field prints three digits as "100T 00:00:00".
            KProdZ = Floor(KProdZeit / 24, 0)
            DProdZ = Floor(KProdZeit - (KProdZ * 24), 0)
            SProdZ = Floor((KProdZeit - (KProdZ * 24) - DProdZ) * 60, 0)
            MProdZ = Floor(((KProdZeit - (KProdZ * 24) - DProdZ) * 60 - SProdZ) * 60, 0)
            lblProdzeit.Text = Format(KProdZ, "00") & "T " & Format(DProdZ, "00") & ":" & Format(SProdZ, "00") & ":" & Format(MProdZ, "00")
        End If
        '---------------------------------------------------------------
        '-------------------------- Spionagetechnik --------------------
        '---------------------------------------------------------------
        If lstAuswahl.SelectedItem = "Spionagetechnik" Then
            ' Research costs also double per level; this one starts from 200 metal, 1,000 crystal
            ' and 200 deuterium.
            lblKMet.Text = Floor(200 * 2 ^ (txtStufe.Text - 1), 0).ToString("###,###,###")    'Zahlen formatieren
            lblKKrist.Text = Floor(1000 * 2 ^ (txtStufe.Text - 1), 0).ToString("###,###,###")
            lblKDeut.Text = Floor(200 * 2 ^ (txtStufe.Text - 1), 0).ToString("###,###,###")
            'Berechnung Produktionszeit
            '------------------------------------------
            KProdZeit = (CDbl(lblKMet.Text) + CDbl(lblKKrist.Text)) / (1000 * (1 + txtForschung.Text))
            ' Research time is (metal + crystal) / (1000·(1 + txtForschung)) hours. Neither
            ' txtRobot nor txtNani has any effect here.
            KProdZ = Floor(KProdZeit / 24, 0)
            DProdZ = Floor(KProdZeit - (KProdZ * 24), 0)
            SProdZ = Floor((KProdZeit - (KProdZ * 24) - DProdZ) * 60, 0)
            MProdZ = Floor(((KProdZeit - (KProdZ * 24) - DProdZ) * 60 - SProdZ) * 60, 0)
            lblProdzeit.Text = Format(KProdZ, "00") & "T " & Format(DProdZ, "00") & ":" & Format(SProdZ, "00") & ":" & Format(MProdZ, "00")
        End If
        '---------------------------------------------------------------
        '-------------------------- Computertechnik --------------------
        '---------------------------------------------------------------
        If lstAuswahl.SelectedItem = "Computertechnik" Then
            ' No metal cost; crystal doubles from 400 and deuterium from 600.
            lblKMet.Text = 0
            lblKKrist.Text = Floor(400 * 2 ^ (txtStufe.Text - 1), 0).ToString("###,###,###")    'Zahlen formatieren
            lblKDeut.Text = Floor(600 * 2 ^ (txtStufe.Text - 1), 0).ToString("###,###,###")
            'Berechnung Produktionszeit
            '------------------------------------------
            KProdZeit = (CDbl(lblKMet.Text) + CDbl(lblKKrist.Text)) / (1000 * (1 + txtForschung.Text))
            ' With metal at 0, level 1 and txtForschung 0 take 400 / 1000 = 0.4 h, about 24
            ' minutes before truncation.
            KProdZ = Floor(KProdZeit / 24, 0)
            DProdZ = Floor(KProdZeit - (KProdZ * 24), 0)
            SProdZ = Floor((KProdZeit - (KProdZ * 24) - DProdZ) * 60, 0)
            MProdZ = Floor(((KProdZeit - (KProdZ * 24) - DProdZ) * 60 - SProdZ) * 60, 0)
            lblProdzeit.Text = Format(KProdZ, "00") & "T " & Format(DProdZ, "00") & ":" & Format(SProdZ, "00") & ":" & Format(MProdZ, "00")
        End If
        '---------------------------------------------------------------
        '-------------------------- Waffentechnik --------------------
        '---------------------------------------------------------------
        If lstAuswahl.SelectedItem = "Waffentechnik" Then
            ' Doubling from 800 metal and 200 crystal; no deuterium.
            lblKMet.Text = Floor(800 * 2 ^ (txtStufe.Text - 1), 0).ToString("###,###,###")    'Zahlen formatieren
            lblKKrist.Text = Floor(200 * 2 ^ (txtStufe.Text - 1), 0).ToString("###,###,###")
            lblKDeut.Text = 0
            'Berechnung Produktionszeit
            '------------------------------------------
            KProdZeit = (CDbl(lblKMet.Text) + CDbl(lblKKrist.Text)) / (1000 * (1 + txtForschung.Text))
            ' Level 1 with txtForschung 0: 1,000 / 1000 = 1 h, shown as "00T 01:00:00". With
            ' txtForschung 1 it halves to 30 minutes.
            KProdZ = Floor(KProdZeit / 24, 0)
            DProdZ = Floor(KProdZeit - (KProdZ * 24), 0)
            SProdZ = Floor((KProdZeit - (KProdZ * 24) - DProdZ) * 60, 0)
            MProdZ = Floor(((KProdZeit - (KProdZ * 24) - DProdZ) * 60 - SProdZ) * 60, 0)
            lblProdzeit.Text = Format(KProdZ, "00") & "T " & Format(DProdZ, "00") & ":" & Format(SProdZ, "00") & ":" & Format(MProdZ, "00")
        End If
        '---------------------------------------------------------------
        '-------------------------- Schildtechnik --------------------
        '---------------------------------------------------------------
        If lstAuswahl.SelectedItem = "Schildtechnik" Then
            ' Doubling from 200 metal and 600 crystal; no deuterium.
            lblKMet.Text = Floor(200 * 2 ^ (txtStufe.Text - 1), 0).ToString("###,###,###")    'Zahlen formatieren
            lblKKrist.Text = Floor(600 * 2 ^ (txtStufe.Text - 1), 0).ToString("###,###,###")
            lblKDeut.Text = 0
            'Berechnung Produktionszeit
            '------------------------------------------
            KProdZeit = (CDbl(lblKMet.Text) + CDbl(lblKKrist.Text)) / (1000 * (1 + txtForschung.Text))
            ' Level 1 with txtForschung 3: 800 / 4000 = 0.2 h, about 12 minutes before truncation.
            KProdZ = Floor(KProdZeit / 24, 0)
            DProdZ = Floor(KProdZeit - (KProdZ * 24), 0)
            SProdZ = Floor((KProdZeit - (KProdZ * 24) - DProdZ) * 60, 0)
            MProdZ = Floor(((KProdZeit - (KProdZ * 24) - DProdZ) * 60 - SProdZ) * 60, 0)
            lblProdzeit.Text = Format(KProdZ, "00") & "T " & Format(DProdZ, "00") & ":" & Format(SProdZ, "00") & ":" & Format(MProdZ, "00")
        End If
        '---------------------------------------------------------------
        '------------------------- Raumschiffpanzerung -----------------
        '---------------------------------------------------------------
        If lstAuswahl.SelectedItem = "Raumschiffpanzerung" Then
            ' Metal only, doubling from 1,000.
            lblKMet.Text = Floor(1000 * 2 ^ (txtStufe.Text - 1), 0).ToString("###,###,###")    'Zahlen formatieren
            lblKKrist.Text = 0
            lblKDeut.Text = 0
            'Berechnung Produktionszeit
            '------------------------------------------
            KProdZeit = (CDbl(lblKMet.Text) + CDbl(lblKKrist.Text)) / (1000 * (1 + txtForschung.Text))
            ' Level 2 with txtForschung 1: 2,000 / 2000 = 1 h.
            KProdZ = Floor(KProdZeit / 24, 0)
            DProdZ = Floor(KProdZeit - (KProdZ * 24), 0)
            SProdZ = Floor((KProdZeit - (KProdZ * 24) - DProdZ) * 60, 0)
            MProdZ = Floor(((KProdZeit - (KProdZ * 24) - DProdZ) * 60 - SProdZ) * 60, 0)
            lblProdzeit.Text = Format(KProdZ, "00") & "T " & Format(DProdZ, "00") & ":" & Format(SProdZ, "00") & ":" & Format(MProdZ, "00")
        End If
        '---------------------------------------------------------------
        '-------------------------- Energietechnik --------------------
        '---------------------------------------------------------------
        If lstAuswahl.SelectedItem = "Energietechnik" Then
            ' No metal; crystal doubles from 800 and deuterium from 400.
            lblKMet.Text = 0
            lblKKrist.Text = Floor(800 * 2 ^ (txtStufe.Text - 1), 0).ToString("###,###,###")
            lblKDeut.Text = Floor(400 * 2 ^ (txtStufe.Text - 1), 0).ToString("###,###,###")
            'Berechnung Produktionszeit
            '------------------------------------------
            KProdZeit = (CDbl(lblKMet.Text) + CDbl(lblKKrist.Text)) / (1000 * (1 + txtForschung.Text))
            ' Time uses crystal only, because the metal label was just set to 0.
            KProdZ = Floor(KProdZeit / 24, 0)
            DProdZ = Floor(KProdZeit - (KProdZ * 24), 0)
            SProdZ = Floor((KProdZeit - (KProdZ * 24) - DProdZ) * 60, 0)
            MProdZ = Floor(((KProdZeit - (KProdZ * 24) - DProdZ) * 60 - SProdZ) * 60, 0)
            lblProdzeit.Text = Format(KProdZ, "00") & "T " & Format(DProdZ, "00") & ":" & Format(SProdZ, "00") & ":" & Format(MProdZ, "00")
        End If
        '---------------------------------------------------------------
        '-------------------------- Hyperraumtechnik --------------------
        '---------------------------------------------------------------
        If lstAuswahl.SelectedItem = "Hyperraumtechnik" Then
            ' No metal; crystal doubles from 4,000 and deuterium from 2,000.
            lblKMet.Text = 0
            lblKKrist.Text = Floor(4000 * 2 ^ (txtStufe.Text - 1), 0).ToString("###,###,###")
            lblKDeut.Text = Floor(2000 * 2 ^ (txtStufe.Text - 1), 0).ToString("###,###,###")
            'Berechnung Produktionszeit
            '------------------------------------------
            KProdZeit = (CDbl(lblKMet.Text) + CDbl(lblKKrist.Text)) / (1000 * (1 + txtForschung.Text))
            ' Level 1 with txtForschung 0: 4,000 / 1000 = 4 h, shown as "00T 04:00:00".
            KProdZ = Floor(KProdZeit / 24, 0)
            DProdZ = Floor(KProdZeit - (KProdZ * 24), 0)
            SProdZ = Floor((KProdZeit - (KProdZ * 24) - DProdZ) * 60, 0)
            MProdZ = Floor(((KProdZeit - (KProdZ * 24) - DProdZ) * 60 - SProdZ) * 60, 0)
            lblProdzeit.Text = Format(KProdZ, "00") & "T " & Format(DProdZ, "00") & ":" & Format(SProdZ, "00") & ":" & Format(MProdZ, "00")
        End If
        '---------------------------------------------------------------
        '-------------------------- Verbrennungsantrieb --------------------
        '---------------------------------------------------------------
        If lstAuswahl.SelectedItem = "Verbrennungsantrieb" Then
            ' Metal doubles from 400 and deuterium from 600; no crystal.
            lblKMet.Text = Floor(400 * 2 ^ (txtStufe.Text - 1), 0).ToString("###,###,###")    'Zahlen formatieren
            lblKKrist.Text = 0
            lblKDeut.Text = Floor(600 * 2 ^ (txtStufe.Text - 1), 0).ToString("###,###,###")
            'Berechnung Produktionszeit
            '------------------------------------------
            KProdZeit = (CDbl(lblKMet.Text) + CDbl(lblKKrist.Text)) / (1000 * (1 + txtForschung.Text))
            ' The deuterium cost is not counted, so level 1 with txtForschung 0 takes 400 / 1000 =
            ' 0.4 h.
            KProdZ = Floor(KProdZeit / 24, 0)
            DProdZ = Floor(KProdZeit - (KProdZ * 24), 0)
            SProdZ = Floor((KProdZeit - (KProdZ * 24) - DProdZ) * 60, 0)
            MProdZ = Floor(((KProdZeit - (KProdZ * 24) - DProdZ) * 60 - SProdZ) * 60, 0)
            lblProdzeit.Text = Format(KProdZ, "00") & "T " & Format(DProdZ, "00") & ":" & Format(SProdZ, "00") & ":" & Format(MProdZ, "00")
        End If
        '---------------------------------------------------------------
        '-------------------------- Impulstriebwerke --------------------
        '---------------------------------------------------------------
        If lstAuswahl.SelectedItem = "Impulstriebwerke" Then
            ' Doubling from 2,000 metal, 4,000 crystal and 600 deuterium.
            lblKMet.Text = Floor(2000 * 2 ^ (txtStufe.Text - 1), 0).ToString("###,###,###")    'Zahlen formatieren
            lblKKrist.Text = Floor(4000 * 2 ^ (txtStufe.Text - 1), 0).ToString("###,###,###")
            lblKDeut.Text = Floor(600 * 2 ^ (txtStufe.Text - 1), 0).ToString("###,###,###")
            'Berechnung Produktionszeit
            '------------------------------------------
            KProdZeit = (CDbl(lblKMet.Text) + CDbl(lblKKrist.Text)) / (1000 * (1 + txtForschung.Text))
            ' Level 1 with txtForschung 0: 6,000 / 1000 = 6 h, shown as "00T 06:00:00".
            KProdZ = Floor(KProdZeit / 24, 0)
            DProdZ = Floor(KProdZeit - (KProdZ * 24), 0)
            SProdZ = Floor((KProdZeit - (KProdZ * 24) - DProdZ) * 60, 0)
            MProdZ = Floor(((KProdZeit - (KProdZ * 24) - DProdZ) * 60 - SProdZ) * 60, 0)
            lblProdzeit.Text = Format(KProdZ, "00") & "T " & Format(DProdZ, "00") & ":" & Format(SProdZ, "00") & ":" & Format(MProdZ, "00")
        End If
        '---------------------------------------------------------------
        '-------------------------- Hyperraumantrieb --------------------
        '---------------------------------------------------------------
        If lstAuswahl.SelectedItem = "Hyperraumantrieb" Then
            ' Doubling from 10,000 metal, 20,000 crystal and 6,000 deuterium.
            lblKMet.Text = Floor(10000 * 2 ^ (txtStufe.Text - 1), 0).ToString("###,###,###")    'Zahlen formatieren
            lblKKrist.Text = Floor(20000 * 2 ^ (txtStufe.Text - 1), 0).ToString("###,###,###")
            lblKDeut.Text = Floor(6000 * 2 ^ (txtStufe.Text - 1), 0).ToString("###,###,###")
            'Berechnung Produktionszeit
            '------------------------------------------
            KProdZeit = (CDbl(lblKMet.Text) + CDbl(lblKKrist.Text)) / (1000 * (1 + txtForschung.Text))
            ' Level 1 with txtForschung 0: 30,000 / 1000 = 30 h, one day and six hours, shown as
            ' "01T 06:00:00".
            KProdZ = Floor(KProdZeit / 24, 0)
            DProdZ = Floor(KProdZeit - (KProdZ * 24), 0)
            SProdZ = Floor((KProdZeit - (KProdZ * 24) - DProdZ) * 60, 0)
            MProdZ = Floor(((KProdZeit - (KProdZ * 24) - DProdZ) * 60 - SProdZ) * 60, 0)
            lblProdzeit.Text = Format(KProdZ, "00") & "T " & Format(DProdZ, "00") & ":" & Format(SProdZ, "00") & ":" & Format(MProdZ, "00")
        End If
        '---------------------------------------------------------------
        '-------------------------- Lasertechnik --------------------
        '---------------------------------------------------------------
        If lstAuswahl.SelectedItem = "Lasertechnik" Then
            ' Doubling from 200 metal and 100 crystal; no deuterium.
            lblKMet.Text = Floor(200 * 2 ^ (txtStufe.Text - 1), 0).ToString("###,###,###")    'Zahlen formatieren
            lblKKrist.Text = Floor(100 * 2 ^ (txtStufe.Text - 1), 0).ToString("###,###,###")
            lblKDeut.Text = 0
            'Berechnung Produktionszeit
            '------------------------------------------
            KProdZeit = (CDbl(lblKMet.Text) + CDbl(lblKKrist.Text)) / (1000 * (1 + txtForschung.Text))
            ' Level 1 with txtForschung 2: 300 / 3000 = 0.1 h, about six minutes before
            ' truncation.
            KProdZ = Floor(KProdZeit / 24, 0)
            DProdZ = Floor(KProdZeit - (KProdZ * 24), 0)
            SProdZ = Floor((KProdZeit - (KProdZ * 24) - DProdZ) * 60, 0)
            MProdZ = Floor(((KProdZeit - (KProdZ * 24) - DProdZ) * 60 - SProdZ) * 60, 0)
            lblProdzeit.Text = Format(KProdZ, "00") & "T " & Format(DProdZ, "00") & ":" & Format(SProdZ, "00") & ":" & Format(MProdZ, "00")
        End If
        '---------------------------------------------------------------
        '-------------------------- Ionentechnik --------------------
        '---------------------------------------------------------------
        If lstAuswahl.SelectedItem = "Ionentechnik" Then
            ' Doubling from 1,000 metal, 300 crystal and 100 deuterium.
            lblKMet.Text = Floor(1000 * 2 ^ (txtStufe.Text - 1), 0).ToString("###,###,###")    'Zahlen formatieren
            lblKKrist.Text = Floor(300 * 2 ^ (txtStufe.Text - 1), 0).ToString("###,###,###")
            lblKDeut.Text = Floor(100 * 2 ^ (txtStufe.Text - 1), 0).ToString("###,###,###")
            'Berechnung Produktionszeit
            '------------------------------------------
            KProdZeit = (CDbl(lblKMet.Text) + CDbl(lblKKrist.Text)) / (1000 * (1 + txtForschung.Text))
            ' Level 1 with txtForschung 0: 1,300 / 1000 = 1.3 h, one hour and about 18 minutes
            ' before truncation.
            KProdZ = Floor(KProdZeit / 24, 0)
            DProdZ = Floor(KProdZeit - (KProdZ * 24), 0)
            SProdZ = Floor((KProdZeit - (KProdZ * 24) - DProdZ) * 60, 0)
            MProdZ = Floor(((KProdZeit - (KProdZ * 24) - DProdZ) * 60 - SProdZ) * 60, 0)
            lblProdzeit.Text = Format(KProdZ, "00") & "T " & Format(DProdZ, "00") & ":" & Format(SProdZ, "00") & ":" & Format(MProdZ, "00")
        End If
        '---------------------------------------------------------------
        '-------------------------- Plasmatechnik --------------------
        '---------------------------------------------------------------
        If lstAuswahl.SelectedItem = "Plasmatechnik" Then
            ' Doubling from 2,000 metal, 4,000 crystal and 1,000 deuterium.
            lblKMet.Text = Floor(2000 * 2 ^ (txtStufe.Text - 1), 0).ToString("###,###,###")    'Zahlen formatieren
            lblKKrist.Text = Floor(4000 * 2 ^ (txtStufe.Text - 1), 0).ToString("###,###,###")
            lblKDeut.Text = Floor(1000 * 2 ^ (txtStufe.Text - 1), 0).ToString("###,###,###")
            'Berechnung Produktionszeit
            '------------------------------------------
            KProdZeit = (CDbl(lblKMet.Text) + CDbl(lblKKrist.Text)) / (1000 * (1 + txtForschung.Text))
            ' Same research time as Impulstriebwerke at equal level, since both start from 6,000
            ' metal plus crystal.
            KProdZ = Floor(KProdZeit / 24, 0)
            DProdZ = Floor(KProdZeit - (KProdZ * 24), 0)
            SProdZ = Floor((KProdZeit - (KProdZ * 24) - DProdZ) * 60, 0)
            MProdZ = Floor(((KProdZeit - (KProdZ * 24) - DProdZ) * 60 - SProdZ) * 60, 0)
            lblProdzeit.Text = Format(KProdZ, "00") & "T " & Format(DProdZ, "00") & ":" & Format(SProdZ, "00") & ":" & Format(MProdZ, "00")
        End If
        '---------------------------------------------------------------
        '-------------------------- Forschungsnetzwerk --------------------
        '---------------------------------------------------------------
        If lstAuswahl.SelectedItem = "Forschungsnetzwerk" Then
            ' Doubling from 240,000 metal, 400,000 crystal and 160,000 deuterium.
            lblKMet.Text = Floor(240000 * 2 ^ (txtStufe.Text - 1), 0).ToString("###,###,###")    'Zahlen formatieren
            lblKKrist.Text = Floor(400000 * 2 ^ (txtStufe.Text - 1), 0).ToString("###,###,###")
            lblKDeut.Text = Floor(160000 * 2 ^ (txtStufe.Text - 1), 0).ToString("###,###,###")
            'Berechnung Produktionszeit
            '------------------------------------------
            KProdZeit = (CDbl(lblKMet.Text) + CDbl(lblKKrist.Text)) / (1000 * (1 + txtForschung.Text))
            ' Level 1 with txtForschung 0: 640,000 / 1000 = 640 h, which is 26 days and 16 hours,
            ' shown as "26T 16:00:00".
            KProdZ = Floor(KProdZeit / 24, 0)
            DProdZ = Floor(KProdZeit - (KProdZ * 24), 0)
            SProdZ = Floor((KProdZeit - (KProdZ * 24) - DProdZ) * 60, 0)
            MProdZ = Floor(((KProdZeit - (KProdZ * 24) - DProdZ) * 60 - SProdZ) * 60, 0)
            lblProdzeit.Text = Format(KProdZ, "00") & "T " & Format(DProdZ, "00") & ":" & Format(SProdZ, "00") & ":" & Format(MProdZ, "00")
        End If
        '---------------------------------------------------------------
        '-------------------------- Gravitonforschung --------------------
        '---------------------------------------------------------------
        If lstAuswahl.SelectedItem = "Gravitonforschung" Then
            'Berechnung Kosten
            '------------------------------------------
            lblKMet.Text = 0
            ' All three resource costs are zero for this entry.
            lblKKrist.Text = 0
            lblKDeut.Text = 0
            ' The only demand is energy, 300,000·3^(n−1): 300,000 at level 1 and 900,000 at level
            ' 2. The time label below is set to a fixed text without the day prefix the other
            ' entries use.
            lblKEnbed.Text = Floor(((3 ^ (txtStufe.Text - 1)) * 300000), 0).ToString("###,###,###")
            'Berechnung Produktionszeit
            '------------------------------------------
            lblProdzeit.Text = "00:00:00"
        End If

        'Eingabebereich Flotte
        '---------------------------------------------------------------
        '-------------------------- Kleiner Transporter --------------------
        '---------------------------------------------------------------
        If lstAuswahl.SelectedItem = "Kleiner Transporter" Then
            ' From here txtStufe is a unit count and costs are linear: each transporter costs
            ' 2,000 metal and 2,000 crystal, so 5 cost 10,000 of each.
            lblKMet.Text = (2000 * txtStufe.Text).ToString("###,###,###")    'Zahlen formatieren
            lblKKrist.Text = (2000 * txtStufe.Text).ToString("###,###,###")
            lblKDeut.Text = 0
            'Berechnung Produktionszeit
            '------------------------------------------
            KProdZeit = (CDbl(lblKMet.Text) + CDbl(lblKKrist.Text)) / (5000) * (2 / (txtRaumsch.Text + 1)) * 0.5 ^ txtNani.Text
            ' The shipyard formula: (metal + crystal) / 5000 · 2/(txtRaumsch + 1) hours, halved
            ' per nanite level. For 5 units with txtRaumsch 0 and txtNani 0: 20,000 / 5000 · 2 = 8
            ' h, shown as "00T 08:00:00".
            KProdZ = Floor(KProdZeit / 24, 0)
            DProdZ = Floor(KProdZeit - (KProdZ * 24), 0)
            SProdZ = Floor((KProdZeit - (KProdZ * 24) - DProdZ) * 60, 0)
            MProdZ = Floor(((KProdZeit - (KProdZ * 24) - DProdZ) * 60 - SProdZ) * 60, 0)
            lblProdzeit.Text = Format(KProdZ, "00") & "T " & Format(DProdZ, "00") & ":" & Format(SProdZ, "00") & ":" & Format(MProdZ, "00")
        End If
        '---------------------------------------------------------------
        '-------------------------- Großer Transporter --------------------
        '---------------------------------------------------------------
        If lstAuswahl.SelectedItem = "Grosser Transporter" Then
            ' 6,000 metal and 6,000 crystal per unit, no deuterium.
            lblKMet.Text = (6000 * txtStufe.Text).ToString("###,###,###")    'Zahlen formatieren
            lblKKrist.Text = (6000 * txtStufe.Text).ToString("###,###,###")
            lblKDeut.Text = 0
            'Berechnung Produktionszeit
            '------------------------------------------
            KProdZeit = (CDbl(lblKMet.Text) + CDbl(lblKKrist.Text)) / (5000) * (2 / (txtRaumsch.Text + 1)) * 0.5 ^ txtNani.Text
            ' One unit with txtRaumsch 2: 12,000 / 5000 · 2/3 = 1.6 h.
            KProdZ = Floor(KProdZeit / 24, 0)
            DProdZ = Floor(KProdZeit - (KProdZ * 24), 0)
            SProdZ = Floor((KProdZeit - (KProdZ * 24) - DProdZ) * 60, 0)
            MProdZ = Floor(((KProdZeit - (KProdZ * 24) - DProdZ) * 60 - SProdZ) * 60, 0)
            lblProdzeit.Text = Format(KProdZ, "00") & "T " & Format(DProdZ, "00") & ":" & Format(SProdZ, "00") & ":" & Format(MProdZ, "00")
        End If
        '---------------------------------------------------------------
        '-------------------------- Leichter Jäger --------------------
        '---------------------------------------------------------------
        If lstAuswahl.SelectedItem = "Leichter Jäger" Then
            ' 3,000 metal and 1,000 crystal per unit.
            lblKMet.Text = (3000 * txtStufe.Text).ToString("###,###,###")    'Zahlen formatieren
            lblKKrist.Text = (1000 * txtStufe.Text).ToString("###,###,###")
            lblKDeut.Text = 0
            'Berechnung Produktionszeit
            '------------------------------------------
            KProdZeit = (CDbl(lblKMet.Text) + CDbl(lblKKrist.Text)) / (5000) * (2 / (txtRaumsch.Text + 1)) * 0.5 ^ txtNani.Text
            ' 10 units with txtRaumsch 1 and txtNani 0: 40,000 / 5000 · 1 = 8 h.
            KProdZ = Floor(KProdZeit / 24, 0)
            DProdZ = Floor(KProdZeit - (KProdZ * 24), 0)
            SProdZ = Floor((KProdZeit - (KProdZ * 24) - DProdZ) * 60, 0)
            MProdZ = Floor(((KProdZeit - (KProdZ * 24) - DProdZ) * 60 - SProdZ) * 60, 0)
            lblProdzeit.Text = Format(KProdZ, "00") & "T " & Format(DProdZ, "00") & ":" & Format(SProdZ, "00") & ":" & Format(MProdZ, "00")
        End If
        '---------------------------------------------------------------
        '-------------------------- Schwerer Jäger --------------------
        '---------------------------------------------------------------
        If lstAuswahl.SelectedItem = "Schwerer Jäger" Then
            ' 6,000 metal and 4,000 crystal per unit.
            lblKMet.Text = (6000 * txtStufe.Text).ToString("###,###,###")    'Zahlen formatieren
            lblKKrist.Text = (4000 * txtStufe.Text).ToString("###,###,###")
            lblKDeut.Text = 0
            'Berechnung Produktionszeit
            '------------------------------------------
            KProdZeit = (CDbl(lblKMet.Text) + CDbl(lblKKrist.Text)) / (5000) * (2 / (txtRaumsch.Text + 1)) * 0.5 ^ txtNani.Text
            ' One unit with txtRaumsch 0: 10,000 / 5000 · 2 = 4 h.
            KProdZ = Floor(KProdZeit / 24, 0)
            DProdZ = Floor(KProdZeit - (KProdZ * 24), 0)
            SProdZ = Floor((KProdZeit - (KProdZ * 24) - DProdZ) * 60, 0)
            MProdZ = Floor(((KProdZeit - (KProdZ * 24) - DProdZ) * 60 - SProdZ) * 60, 0)
            lblProdzeit.Text = Format(KProdZ, "00") & "T " & Format(DProdZ, "00") & ":" & Format(SProdZ, "00") & ":" & Format(MProdZ, "00")
        End If
        '---------------------------------------------------------------
        '-------------------------- Kreuzer --------------------
        '---------------------------------------------------------------
        If lstAuswahl.SelectedItem = "Kreuzer" Then
            ' 20,000 metal, 7,000 crystal and 2,000 deuterium per unit; the deuterium does not
            ' enter the time.
            lblKMet.Text = (20000 * txtStufe.Text).ToString("###,###,###")    'Zahlen formatieren
            lblKKrist.Text = (7000 * txtStufe.Text).ToString("###,###,###")
            lblKDeut.Text = (2000 * txtStufe.Text).ToString("###,###,###")
            'Berechnung Produktionszeit
            '------------------------------------------
            KProdZeit = (CDbl(lblKMet.Text) + CDbl(lblKKrist.Text)) / (5000) * (2 / (txtRaumsch.Text + 1)) * 0.5 ^ txtNani.Text
            ' One unit with txtRaumsch 0 and txtNani 1: 27,000 / 5000 · 2 · 0.5 = 5.4 h.
            KProdZ = Floor(KProdZeit / 24, 0)
            DProdZ = Floor(KProdZeit - (KProdZ * 24), 0)
            SProdZ = Floor((KProdZeit - (KProdZ * 24) - DProdZ) * 60, 0)
            MProdZ = Floor(((KProdZeit - (KProdZ * 24) - DProdZ) * 60 - SProdZ) * 60, 0)
            lblProdzeit.Text = Format(KProdZ, "00") & "T " & Format(DProdZ, "00") & ":" & Format(SProdZ, "00") & ":" & Format(MProdZ, "00")

        End If
        '---------------------------------------------------------------
        '-------------------------- Schlachtschiff --------------------
        '---------------------------------------------------------------
        If lstAuswahl.SelectedItem = "Schlachtschiff" Then
            ' 40,000 metal and 20,000 crystal per unit.
            lblKMet.Text = (40000 * txtStufe.Text).ToString("###,###,###")    'Zahlen formatieren
            lblKKrist.Text = (20000 * txtStufe.Text).ToString("###,###,###")
            lblKDeut.Text = 0
            'Berechnung Produktionszeit
            '------------------------------------------
            KProdZeit = (CDbl(lblKMet.Text) + CDbl(lblKKrist.Text)) / (5000) * (2 / (txtRaumsch.Text + 1)) * 0.5 ^ txtNani.Text
            ' One unit with txtRaumsch 0: 60,000 / 5000 · 2 = 24 h, shown as "01T 00:00:00".
            KProdZ = Floor(KProdZeit / 24, 0)
            DProdZ = Floor(KProdZeit - (KProdZ * 24), 0)
            SProdZ = Floor((KProdZeit - (KProdZ * 24) - DProdZ) * 60, 0)
            MProdZ = Floor(((KProdZeit - (KProdZ * 24) - DProdZ) * 60 - SProdZ) * 60, 0)
            lblProdzeit.Text = Format(KProdZ, "00") & "T " & Format(DProdZ, "00") & ":" & Format(SProdZ, "00") & ":" & Format(MProdZ, "00")
        End If
        '---------------------------------------------------------------
        '-------------------------- Kolonialisierungsschiff --------------------
        '---------------------------------------------------------------
        If lstAuswahl.SelectedItem = "Kolonialisierungsschiff" Then
            ' 10,000 metal, 20,000 crystal and 10,000 deuterium per unit.
            lblKMet.Text = (10000 * txtStufe.Text).ToString("###,###,###")    'Zahlen formatieren
            lblKKrist.Text = (20000 * txtStufe.Text).ToString("###,###,###")
            lblKDeut.Text = (10000 * txtStufe.Text).ToString("###,###,###")
            'Berechnung Produktionszeit
            '------------------------------------------
            KProdZeit = (CDbl(lblKMet.Text) + CDbl(lblKKrist.Text)) / (5000) * (2 / (txtRaumsch.Text + 1)) * 0.5 ^ txtNani.Text
            ' One unit with txtRaumsch 0: 30,000 / 5000 · 2 = 12 h.
            KProdZ = Floor(KProdZeit / 24, 0)
            DProdZ = Floor(KProdZeit - (KProdZ * 24), 0)
            SProdZ = Floor((KProdZeit - (KProdZ * 24) - DProdZ) * 60, 0)
            MProdZ = Floor(((KProdZeit - (KProdZ * 24) - DProdZ) * 60 - SProdZ) * 60, 0)
            lblProdzeit.Text = Format(KProdZ, "00") & "T " & Format(DProdZ, "00") & ":" & Format(SProdZ, "00") & ":" & Format(MProdZ, "00")
        End If
        '---------------------------------------------------------------
        '-------------------------- Recycler --------------------
        '---------------------------------------------------------------
        If lstAuswahl.SelectedItem = "Recycler" Then
            ' 10,000 metal, 6,000 crystal and 2,000 deuterium per unit.
            lblKMet.Text = (10000 * txtStufe.Text).ToString("###,###,###")    'Zahlen formatieren
            lblKKrist.Text = (6000 * txtStufe.Text).ToString("###,###,###")
            lblKDeut.Text = (2000 * txtStufe.Text).ToString("###,###,###")
            'Berechnung Produktionszeit
            '------------------------------------------
            KProdZeit = (CDbl(lblKMet.Text) + CDbl(lblKKrist.Text)) / (5000) * (2 / (txtRaumsch.Text + 1)) * 0.5 ^ txtNani.Text
            ' Time from the 16,000 metal plus crystal per unit, scaled by the shipyard and nanite
            ' factors.
            KProdZ = Floor(KProdZeit / 24, 0)
            DProdZ = Floor(KProdZeit - (KProdZ * 24), 0)
            SProdZ = Floor((KProdZeit - (KProdZ * 24) - DProdZ) * 60, 0)
            MProdZ = Floor(((KProdZeit - (KProdZ * 24) - DProdZ) * 60 - SProdZ) * 60, 0)
            lblProdzeit.Text = Format(KProdZ, "00") & "T " & Format(DProdZ, "00") & ":" & Format(SProdZ, "00") & ":" & Format(MProdZ, "00")
        End If
        '---------------------------------------------------------------
        '-------------------------- Spionagesonde --------------------
        '---------------------------------------------------------------
        If lstAuswahl.SelectedItem = "Spionagesonde" Then
            ' Crystal only, 1,000 per unit.
            lblKMet.Text = 0
            lblKKrist.Text = (1000 * txtStufe.Text).ToString("###,###,###")
            lblKDeut.Text = 0
            'Berechnung Produktionszeit
            '------------------------------------------
            KProdZeit = (CDbl(lblKMet.Text) + CDbl(lblKKrist.Text)) / (5000) * (2 / (txtRaumsch.Text + 1)) * 0.5 ^ txtNani.Text
            ' 5 units with txtRaumsch 0: 5,000 / 5000 · 2 = 2 h.
            KProdZ = Floor(KProdZeit / 24, 0)
            DProdZ = Floor(KProdZeit - (KProdZ * 24), 0)
            SProdZ = Floor((KProdZeit - (KProdZ * 24) - DProdZ) * 60, 0)
            MProdZ = Floor(((KProdZeit - (KProdZ * 24) - DProdZ) * 60 - SProdZ) * 60, 0)
            lblProdzeit.Text = Format(KProdZ, "00") & "T " & Format(DProdZ, "00") & ":" & Format(SProdZ, "00") & ":" & Format(MProdZ, "00")
        End If
        '---------------------------------------------------------------
        '-------------------------- Solar-Satellit --------------------
        '---------------------------------------------------------------
        If lstAuswahl.SelectedItem = "Solar Satellit" Then
            ' This entry charges the same per-unit costs as Solarsatelliten above but is matched
            ' by a different list text.
            lblKMet.Text = 0
            lblKKrist.Text = (2000 * txtStufe.Text).ToString("###,###,###")
            lblKDeut.Text = (500 * txtStufe.Text).ToString("###,###,###")
            'Berechnung Kosten
            '------------------------------------------
            Dim KProd
            ' Same output rule as above, T/4 + 20 cut to whole units, from txtMaxtemp.
            KProd = Floor(txtMaxtemp.Text / 4 + 20, 0).ToString("###,###,###")
            ' Unlike Solarsatelliten, the result here is per single satellite: it is capped at 50
            ' but not multiplied by the count.
            If KProd > 50 Then
                lblKProd.Text = 50
            Else
                ' T = 100 shows 45, whatever the count in txtStufe.
                lblKProd.Text = KProd
            End If
            'Berechnung Produktionszeit
            '------------------------------------------
            KProdZeit = (CDbl(lblKMet.Text) + CDbl(lblKKrist.Text)) / (5000) * (2 / (txtRaumsch.Text + 1)) * 0.5 ^ txtNani.Text
            ' Build time still scales with the count, through the crystal cost label.
            KProdZ = Floor(KProdZeit / 24, 0)
            DProdZ = Floor(KProdZeit - (KProdZ * 24), 0)
            SProdZ = Floor((KProdZeit - (KProdZ * 24) - DProdZ) * 60, 0)
            MProdZ = Floor(((KProdZeit - (KProdZ * 24) - DProdZ) * 60 - SProdZ) * 60, 0)
            lblProdzeit.Text = Format(KProdZ, "00") & "T " & Format(DProdZ, "00") & ":" & Format(SProdZ, "00") & ":" & Format(MProdZ, "00")
        End If
        '---------------------------------------------------------------
        '-------------------------- Bomber --------------------
        '---------------------------------------------------------------
        If lstAuswahl.SelectedItem = "Bomber" Then
            ' 50,000 metal, 25,000 crystal and 15,000 deuterium per unit.
            lblKMet.Text = (50000 * txtStufe.Text).ToString("###,###,###")    'Zahlen formatieren
            lblKKrist.Text = (25000 * txtStufe.Text).ToString("###,###,###")
            lblKDeut.Text = (15000 * txtStufe.Text).ToString("###,###,###")
            'Berechnung Produktionszeit
            '------------------------------------------
            KProdZeit = (CDbl(lblKMet.Text) + CDbl(lblKKrist.Text)) / (5000) * (2 / (txtRaumsch.Text + 1)) * 0.5 ^ txtNani.Text
            ' One unit with txtRaumsch 0: 75,000 / 5000 · 2 = 30 h, shown as "01T 06:00:00".
            KProdZ = Floor(KProdZeit / 24, 0)
            DProdZ = Floor(KProdZeit - (KProdZ * 24), 0)
            SProdZ = Floor((KProdZeit - (KProdZ * 24) - DProdZ) * 60, 0)
            MProdZ = Floor(((KProdZeit - (KProdZ * 24) - DProdZ) * 60 - SProdZ) * 60, 0)
            lblProdzeit.Text = Format(KProdZ, "00") & "T " & Format(DProdZ, "00") & ":" & Format(SProdZ, "00") & ":" & Format(MProdZ, "00")
        End If
        '---------------------------------------------------------------
        '-------------------------- Zerstörer --------------------
        '---------------------------------------------------------------
        If lstAuswahl.SelectedItem = "Zerstörer" Then
            ' 60,000 metal, 50,000 crystal and 15,000 deuterium per unit.
            lblKMet.Text = (60000 * txtStufe.Text).ToString("###,###,###")    'Zahlen formatieren
            lblKKrist.Text = (50000 * txtStufe.Text).ToString("###,###,###")
            lblKDeut.Text = (15000 * txtStufe.Text).ToString("###,###,###")
            'Berechnung Produktionszeit
            '------------------------------------------
            KProdZeit = (CDbl(lblKMet.Text) + CDbl(lblKKrist.Text)) / (5000) * (2 / (txtRaumsch.Text + 1)) * 0.5 ^ txtNani.Text
            ' One unit with txtRaumsch 0: 110,000 / 5000 · 2 = 44 h, shown as "01T 20:00:00".
            KProdZ = Floor(KProdZeit / 24, 0)
            DProdZ = Floor(KProdZeit - (KProdZ * 24), 0)
            SProdZ = Floor((KProdZeit - (KProdZ * 24) - DProdZ) * 60, 0)
            MProdZ = Floor(((KProdZeit - (KProdZ * 24) - DProdZ) * 60 - SProdZ) * 60, 0)
            lblProdzeit.Text = Format(KProdZ, "00") & "T " & Format(DProdZ, "00") & ":" & Format(SProdZ, "00") & ":" & Format(MProdZ, "00")
        End If
        '---------------------------------------------------------------
        '-------------------------- Todesstern --------------------
        '---------------------------------------------------------------
        If lstAuswahl.SelectedItem = "Todesstern" Then
            ' 5,000,000 metal, 4,000,000 crystal and 1,000,000 deuterium per unit.
            lblKMet.Text = (5000000 * txtStufe.Text).ToString("###,###,###")    'Zahlen formatieren
            lblKKrist.Text = (4000000 * txtStufe.Text).ToString("###,###,###")
            lblKDeut.Text = (1000000 * txtStufe.Text).ToString("###,###,###")
            'Berechnung Produktionszeit
            '------------------------------------------
            KProdZeit = (CDbl(lblKMet.Text) + CDbl(lblKKrist.Text)) / (5000) * (2 / (txtRaumsch.Text + 1)) * 0.5 ^ txtNani.Text
            ' One unit with txtRaumsch 0 and txtNani 0: 9,000,000 / 5000 · 2 = 3,600 h = 150 days,
            ' so the day field shows "150T".
            KProdZ = Floor(KProdZeit / 24, 0)
            DProdZ = Floor(KProdZeit - (KProdZ * 24), 0)
            SProdZ = Floor((KProdZeit - (KProdZ * 24) - DProdZ) * 60, 0)
            MProdZ = Floor(((KProdZeit - (KProdZ * 24) - DProdZ) * 60 - SProdZ) * 60, 0)
            lblProdzeit.Text = Format(KProdZ, "00") & "T " & Format(DProdZ, "00") & ":" & Format(SProdZ, "00") & ":" & Format(MProdZ, "00")
        End If
        '---------------------------------------------------------------
        '-------------------------- Raketenwerfer --------------------
        '---------------------------------------------------------------
        If lstAuswahl.SelectedItem = "Raketenwerfer" Then
            ' 2,000 metal per unit and nothing else.
            lblKMet.Text = (2000 * txtStufe.Text).ToString("###,###,###")    'Zahlen formatieren
            lblKKrist.Text = 0
            lblKDeut.Text = 0
            'Berechnung Produktionszeit
            '------------------------------------------
            KProdZeit = (CDbl(lblKMet.Text) + CDbl(lblKKrist.Text)) / (5000) * (2 / (txtRaumsch.Text + 1)) * 0.5 ^ txtNani.Text
            ' 10 units with txtRaumsch 0: 20,000 / 5000 · 2 = 8 h.
            KProdZ = Floor(KProdZeit / 24, 0)
            DProdZ = Floor(KProdZeit - (KProdZ * 24), 0)
            SProdZ = Floor((KProdZeit - (KProdZ * 24) - DProdZ) * 60, 0)
            MProdZ = Floor(((KProdZeit - (KProdZ * 24) - DProdZ) * 60 - SProdZ) * 60, 0)
            lblProdzeit.Text = Format(KProdZ, "00") & "T " & Format(DProdZ, "00") & ":" & Format(SProdZ, "00") & ":" & Format(MProdZ, "00")
        End If
        '---------------------------------------------------------------
        '-------------------------- Leichtes Lasergeschuetz --------------------
        '---------------------------------------------------------------
        If lstAuswahl.SelectedItem = "Leichtes Lasergeschuetz" Then
            ' 1,500 metal and 500 crystal per unit.
            lblKMet.Text = (1500 * txtStufe.Text).ToString("###,###,###")    'Zahlen formatieren
            lblKKrist.Text = (500 * txtStufe.Text).ToString("###,###,###")
            lblKDeut.Text = 0
            'Berechnung Produktionszeit
            '------------------------------------------
            KProdZeit = (CDbl(lblKMet.Text) + CDbl(lblKKrist.Text)) / (5000) * (2 / (txtRaumsch.Text + 1)) * 0.5 ^ txtNani.Text
            ' 10 units with txtRaumsch 0: 20,000 / 5000 · 2 = 8 h, the same as 10 units of the
            ' previous entry.
            KProdZ = Floor(KProdZeit / 24, 0)
            DProdZ = Floor(KProdZeit - (KProdZ * 24), 0)
            SProdZ = Floor((KProdZeit - (KProdZ * 24) - DProdZ) * 60, 0)
            MProdZ = Floor(((KProdZeit - (KProdZ * 24) - DProdZ) * 60 - SProdZ) * 60, 0)
            lblProdzeit.Text = Format(KProdZ, "00") & "T " & Format(DProdZ, "00") & ":" & Format(SProdZ, "00") & ":" & Format(MProdZ, "00")
        End If
        '---------------------------------------------------------------
        '-------------------------- Schweres Lasergeschuetz --------------------
        '---------------------------------------------------------------
        If lstAuswahl.SelectedItem = "Schweres Lasergeschuetz" Then
            ' 6,000 metal and 2,000 crystal per unit.
            lblKMet.Text = (6000 * txtStufe.Text).ToString("###,###,###")    'Zahlen formatieren
            lblKKrist.Text = (2000 * txtStufe.Text).ToString("###,###,###")
            lblKDeut.Text = 0
            'Berechnung Produktionszeit
            '------------------------------------------
            KProdZeit = (CDbl(lblKMet.Text) + CDbl(lblKKrist.Text)) / (5000) * (2 / (txtRaumsch.Text + 1)) * 0.5 ^ txtNani.Text
            ' One unit with txtRaumsch 3: 8,000 / 5000 · 0.5 = 0.8 h, about 48 minutes before
            ' truncation.
            KProdZ = Floor(KProdZeit / 24, 0)
            DProdZ = Floor(KProdZeit - (KProdZ * 24), 0)
            SProdZ = Floor((KProdZeit - (KProdZ * 24) - DProdZ) * 60, 0)
            MProdZ = Floor(((KProdZeit - (KProdZ * 24) - DProdZ) * 60 - SProdZ) * 60, 0)
            lblProdzeit.Text = Format(KProdZ, "00") & "T " & Format(DProdZ, "00") & ":" & Format(SProdZ, "00") & ":" & Format(MProdZ, "00")
        End If
        '---------------------------------------------------------------
        '-------------------------- Gaußkanone --------------------
        '---------------------------------------------------------------
        If lstAuswahl.SelectedItem = "Gaußkanone" Then
            ' 20,000 metal, 15,000 crystal and 2,000 deuterium per unit.
            lblKMet.Text = (20000 * txtStufe.Text).ToString("###,###,###")    'Zahlen formatieren
            lblKKrist.Text = (15000 * txtStufe.Text).ToString("###,###,###")
            lblKDeut.Text = (2000 * txtStufe.Text).ToString("###,###,###")
            'Berechnung Produktionszeit
            '------------------------------------------
            KProdZeit = (CDbl(lblKMet.Text) + CDbl(lblKKrist.Text)) / (5000) * (2 / (txtRaumsch.Text + 1)) * 0.5 ^ txtNani.Text
            ' One unit with txtRaumsch 0: 35,000 / 5000 · 2 = 14 h.
            KProdZ = Floor(KProdZeit / 24, 0)
            DProdZ = Floor(KProdZeit - (KProdZ * 24), 0)
            SProdZ = Floor((KProdZeit - (KProdZ * 24) - DProdZ) * 60, 0)
            MProdZ = Floor(((KProdZeit - (KProdZ * 24) - DProdZ) * 60 - SProdZ) * 60, 0)
            lblProdzeit.Text = Format(KProdZ, "00") & "T " & Format(DProdZ, "00") & ":" & Format(SProdZ, "00") & ":" & Format(MProdZ, "00")
        End If
        '---------------------------------------------------------------
        '-------------------------- Ionengeschuetz --------------------
        '---------------------------------------------------------------
        If lstAuswahl.SelectedItem = "Ionengeschuetz" Then
            ' 2,000 metal and 6,000 crystal per unit.
            lblKMet.Text = (2000 * txtStufe.Text).ToString("###,###,###")    'Zahlen formatieren
            lblKKrist.Text = (6000 * txtStufe.Text).ToString("###,###,###")
            lblKDeut.Text = 0
            'Berechnung Produktionszeit
            '------------------------------------------
            KProdZeit = (CDbl(lblKMet.Text) + CDbl(lblKKrist.Text)) / (5000) * (2 / (txtRaumsch.Text + 1)) * 0.5 ^ txtNani.Text
            ' One unit with txtRaumsch 0: 8,000 / 5000 · 2 = 3.2 h.
            KProdZ = Floor(KProdZeit / 24, 0)
            DProdZ = Floor(KProdZeit - (KProdZ * 24), 0)
            SProdZ = Floor((KProdZeit - (KProdZ * 24) - DProdZ) * 60, 0)
            MProdZ = Floor(((KProdZeit - (KProdZ * 24) - DProdZ) * 60 - SProdZ) * 60, 0)
            lblProdzeit.Text = Format(KProdZ, "00") & "T " & Format(DProdZ, "00") & ":" & Format(SProdZ, "00") & ":" & Format(MProdZ, "00")
        End If
        '---------------------------------------------------------------
        '-------------------------- Plasmawerfer --------------------
        '---------------------------------------------------------------
        If lstAuswahl.SelectedItem = "Plasmawerfer" Then
            ' 50,000 metal, 50,000 crystal and 30,000 deuterium per unit.
            lblKMet.Text = (50000 * txtStufe.Text).ToString("###,###,###")    'Zahlen formatieren
            lblKKrist.Text = (50000 * txtStufe.Text).ToString("###,###,###")
            lblKDeut.Text = (30000 * txtStufe.Text).ToString("###,###,###")
            'Berechnung Produktionszeit
            '------------------------------------------
            KProdZeit = (CDbl(lblKMet.Text) + CDbl(lblKKrist.Text)) / (5000) * (2 / (txtRaumsch.Text + 1)) * 0.5 ^ txtNani.Text
            ' One unit with txtRaumsch 0: 100,000 / 5000 · 2 = 40 h, shown as "01T 16:00:00".
            KProdZ = Floor(KProdZeit / 24, 0)
            DProdZ = Floor(KProdZeit - (KProdZ * 24), 0)
            SProdZ = Floor((KProdZeit - (KProdZ * 24) - DProdZ) * 60, 0)
            MProdZ = Floor(((KProdZeit - (KProdZ * 24) - DProdZ) * 60 - SProdZ) * 60, 0)
            lblProdzeit.Text = Format(KProdZ, "00") & "T " & Format(DProdZ, "00") & ":" & Format(SProdZ, "00") & ":" & Format(MProdZ, "00")
        End If
        '---------------------------------------------------------------
        '-------------------------- Kleine Schildkuppel --------------------
        '---------------------------------------------------------------
        If lstAuswahl.SelectedItem = "Kleine Schildkuppel" Then
            ' 10,000 metal and 10,000 crystal per unit.
            lblKMet.Text = (10000 * txtStufe.Text).ToString("###,###,###")    'Zahlen formatieren
            lblKKrist.Text = (10000 * txtStufe.Text).ToString("###,###,###")
            lblKDeut.Text = 0
            'Berechnung Produktionszeit
            '------------------------------------------
            KProdZeit = (CDbl(lblKMet.Text) + CDbl(lblKKrist.Text)) / (5000) * (2 / (txtRaumsch.Text + 1)) * 0.5 ^ txtNani.Text
            ' One unit with txtRaumsch 1: 20,000 / 5000 · 1 = 4 h.
            KProdZ = Floor(KProdZeit / 24, 0)
            DProdZ = Floor(KProdZeit - (KProdZ * 24), 0)
            SProdZ = Floor((KProdZeit - (KProdZ * 24) - DProdZ) * 60, 0)
            MProdZ = Floor(((KProdZeit - (KProdZ * 24) - DProdZ) * 60 - SProdZ) * 60, 0)
            lblProdzeit.Text = Format(KProdZ, "00") & "T " & Format(DProdZ, "00") & ":" & Format(SProdZ, "00") & ":" & Format(MProdZ, "00")
        End If
        '---------------------------------------------------------------
        '-------------------------- Grosse Schildkuppel --------------------
        '---------------------------------------------------------------
        If lstAuswahl.SelectedItem = "Grosse Schildkuppel" Then
            ' 50,000 metal and 50,000 crystal per unit.
            lblKMet.Text = (50000 * txtStufe.Text).ToString("###,###,###")    'Zahlen formatieren
            lblKKrist.Text = (50000 * txtStufe.Text).ToString("###,###,###")
            lblKDeut.Text = 0
            'Berechnung Produktionszeit
            '------------------------------------------
            KProdZeit = (CDbl(lblKMet.Text) + CDbl(lblKKrist.Text)) / (5000) * (2 / (txtRaumsch.Text + 1)) * 0.5 ^ txtNani.Text
            ' One unit with txtRaumsch 0: 100,000 / 5000 · 2 = 40 h, the same as Plasmawerfer,
            ' because deuterium is not counted.
            KProdZ = Floor(KProdZeit / 24, 0)
            DProdZ = Floor(KProdZeit - (KProdZ * 24), 0)
            SProdZ = Floor((KProdZeit - (KProdZ * 24) - DProdZ) * 60, 0)
            MProdZ = Floor(((KProdZeit - (KProdZ * 24) - DProdZ) * 60 - SProdZ) * 60, 0)
            lblProdzeit.Text = Format(KProdZ, "00") & "T " & Format(DProdZ, "00") & ":" & Format(SProdZ, "00") & ":" & Format(MProdZ, "00")
        End If
        '---------------------------------------------------------------
        '-------------------------- Abfang Rakete --------------------
        '---------------------------------------------------------------
        If lstAuswahl.SelectedItem = "Abfang Rakete" Then
            ' 8,000 metal and 2,000 deuterium per unit; no crystal.
            lblKMet.Text = (8000 * txtStufe.Text).ToString("###,###,###")    'Zahlen formatieren
            lblKKrist.Text = 0
            lblKDeut.Text = (2000 * txtStufe.Text).ToString("###,###,###")
            'Berechnung Produktionszeit
            '------------------------------------------
            KProdZeit = (CDbl(lblKMet.Text) + CDbl(lblKKrist.Text)) / (5000) * (2 / (txtRaumsch.Text + 1)) * 0.5 ^ txtNani.Text
            ' Only the metal label feeds the time: one unit with txtRaumsch 0 gives 8,000 / 5000 ·
            ' 2 = 3.2 h.
            KProdZ = Floor(KProdZeit / 24, 0)
            DProdZ = Floor(KProdZeit - (KProdZ * 24), 0)
            SProdZ = Floor((KProdZeit - (KProdZ * 24) - DProdZ) * 60, 0)
            MProdZ = Floor(((KProdZeit - (KProdZ * 24) - DProdZ) * 60 - SProdZ) * 60, 0)
            lblProdzeit.Text = Format(KProdZ, "00") & "T " & Format(DProdZ, "00") & ":" & Format(SProdZ, "00") & ":" & Format(MProdZ, "00")
        End If
        '---------------------------------------------------------------
        '-------------------------- Interplanetar Rakete --------------------
        '---------------------------------------------------------------
        If lstAuswahl.SelectedItem = "Interplanetar Rakete" Then
            ' 25,000 metal, 5,000 crystal and 20,000 deuterium per unit.
            lblKMet.Text = (25000 * txtStufe.Text).ToString("###,###,###")    'Zahlen formatieren
            lblKKrist.Text = (5000 * txtStufe.Text).ToString("###,###,###")
            lblKDeut.Text = (20000 * txtStufe.Text).ToString("###,###,###")
            'Berechnung Produktionszeit
            '------------------------------------------
            KProdZeit = (CDbl(lblKMet.Text) + CDbl(lblKKrist.Text)) / (5000) * (2 / (txtRaumsch.Text + 1)) * 0.5 ^ txtNani.Text
            ' One unit with txtRaumsch 0: 30,000 / 5000 · 2 = 12 h, shown as "00T 12:00:00". This
            ' is the last block, so the label values set here stay until the next click.
            KProdZ = Floor(KProdZeit / 24, 0)
            DProdZ = Floor(KProdZeit - (KProdZ * 24), 0)
            SProdZ = Floor((KProdZeit - (KProdZ * 24) - DProdZ) * 60, 0)
            MProdZ = Floor(((KProdZeit - (KProdZ * 24) - DProdZ) * 60 - SProdZ) * 60, 0)
            lblProdzeit.Text = Format(KProdZ, "00") & "T " & Format(DProdZ, "00") & ":" & Format(SProdZ, "00") & ":" & Format(MProdZ, "00")
        End If

    End Sub

#End Region

End Class
