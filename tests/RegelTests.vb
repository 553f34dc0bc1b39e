''' <summary>
''' The rules, branches and error paths that the jobs rest on, grouped by the part of OTool.
''' </summary>
Public Class RegelTests

#Region "Produktion"
    <Fact>
    Public Sub Produktion_mit_null_Tagen_zaehlt_nur_die_Stunden()
        Using f As Form1 = Starten()
            ' With zero days and two hours, each planet makes 2 × 20 = 40 metal and 2 × 10 = 20
            ' crystal, and the total over nine planets is 9 × 40 = 360.
            Setze(f, "txtPtage", "0", "txtPstunde", "2")
            Klick(f, "cmdPBerech")
            ' Level 0 mines give the base output of 20 metal and 10 crystal an hour.
            Assert.Equal({"40", "20", "360"}, {Text(f, "lblProdMA1"), Text(f, "lblProdKA1"), Text(f, "lblPMeth")})
        End Using
    End Sub
#End Region

#Region "Forschung"
    <Fact>
    Public Sub Forschung_unter_der_Schwelle_ist_sinnvoll()
        Using f As Form1 = Starten()
            ' Level 7 in row 6 stays below the threshold that level 8 crosses in JobTests, and
            ' level 0 in row 15 also counts as worthwhile.
            Setze(f, "txtFStufe6", "7", "txtFStufe15", "0")
            Klick(f, "cmdFBerech")
            Assert.Equal({"Ja", "Ja"}, {Text(f, "lblFSinn6"), Text(f, "lblFSinn15")})
            Assert.Equal(Color.Green, Teil(f, "lblFSinn6").ForeColor)
        End Using
    End Sub
#End Region

#Region "Energie"
    <Fact>
    Public Sub Energie_Satelliten_liefern_hoechstens_50()
        Using f As Form1 = Starten()
            ' At 200 degrees two satellites give 100, so each gives at most 50.
            Setze(f, "txtProdM1", "10", "txtProdT1", "200", "txtProdSSat1", "2")
            Klick(f, "mitPreloader")
            ' The balance is 100 − 259 = −159, and 159 / 50 rounds up to 4 missing satellites.
            Assert.Equal({"100", "-159", "4"}, {Text(f, "lblEPSat1"), Text(f, "lblEEnges1"), Text(f, "lblEFehlSat1")})
        End Using
    End Sub
#End Region

#Region "Monddaten"
    <Fact>
    Public Sub Monddaten_Scanbereich_nach_Phalanxstufe_nur_fuer_vorhandene_Monde()
        Using f As Form1 = Starten()
            Teil(f, "cbkMExistent1").Checked = True
            Teil(f, "cbkMExistent2").Checked = True
            ' Moon 3 stays unticked, and its label is preset to "alt" to show that no run writes
            ' to it.
            Setze(f, "txtMphala1", "0", "txtMphala2", "1", "txtMphala3", "5", "lblMScanber3", "alt")
            Klick(f, "mitPreloader")
            ' Level 0 shows 0 and level 1 shows the own system only, while level 5 on the unticked
            ' moon is not worked out.
            Assert.Equal({"0", "eig. Sys", "alt"}, {Text(f, "lblMScanber1"), Text(f, "lblMScanber2"), Text(f, "lblMScanber3")})
            Assert.False(Teil(f, "txtMRobo3").Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub Monde_stehen_in_der_Auswahl_und_liefern_ihre_Stufen()
        Using f As Form1 = Starten()
            Teil(f, "cbkMExistent1").Checked = True
            Setze(f, "txtProdP1", "Heimat", "txtProdN1", "2", "txtMRobo1", "4")
            Klick(f, "mitPreloader")
            ' The moon entry follows its planet as "M. " plus the planet's name, and the next
            ' entry, the unnamed planet 2, shows "0".
            Assert.Equal({"Heimat", "M. Heimat", "0"}, {Teil(f, "lstEAusw").Items(0), Teil(f, "lstEAusw").Items(1), Teil(f, "lstEAusw").Items(2)})
            Waehle(f, "lstEAusw", "M. Heimat", "lstEAusw_Click")
            ' The moon gives its robotics level of 4, and nanites show 0 even though planet 1 has
            ' level 2.
            Assert.Equal({"4", "0"}, {Text(f, "txtRobot"), Text(f, "txtNani")})
        End Using
    End Sub
#End Region

#Region "Einheitenrechner"
    <Fact>
    Public Sub Einheitenrechner_jede_Kategorie_und_die_Trennzeile()
        Using f As Form1 = Starten()
            ' Each row holds the radio button, the list entry, then the expected metal, crystal,
            ' deuterium and build time at level 1.
            For Each fall As String() In {
                    ({"radForschung", "Spionagetechnik", "200", "1.000", "200", "00T 00:36:00"}),
                    ({"radFlotte", "Kleiner Transporter", "2.000", "2.000", "0", "00T 00:48:00"}),
                    ({"RatVerteidigung", "Raketenwerfer", "2.000", "0", "0", "00T 00:24:00"}),
                    ({"ratMond", "Mondbasis", "20.000", "40.000", "20.000", "01T 00:00:00"}),
                    ({"radGebäude", "--------------------------", "0", "0", "0", "00:00:00"})}
                ' The category is set first, so lstAuswahl holds that category's entries before
                ' Waehle selects one.
                Teil(f, fall(0)).Checked = True
                Setze(f, "txtStufe", "1")
                Waehle(f, "lstAuswahl", fall(1))
                Klick(f, "cmdEBerech")
                ' The separator row gives zero costs and a time without the day part.
                Assert.Equal({fall(2), fall(3), fall(4), fall(5)}, {Text(f, "lblKMet"), Text(f, "lblKKrist"), Text(f, "lblKDeut"), Text(f, "lblProdzeit")})
            Next
        End Using
    End Sub
#End Region

#Region "Mond"
    <Fact>
    Public Sub Mondchance_bleibt_zwischen_0_und_100_und_meldet_leere_Felder()
        Using f As Form1 = Starten()
            ' √100 = 10, so (100 − 10) × √200 lies far above 100 and is capped at 100, while the
            ' risk is 10 / 2 = 5.
            Setze(f, "txtMgrösse", "100", "txtMrips", "200")
            Klick(f, "cmdMberech")
            Assert.Equal({"100", "5"}, {Text(f, "lblMmz"), Text(f, "lblMrz")})
            ' √44100 = 210, so the chance (100 − 210) × 1 is negative and clamped to 0, and the
            ' risk of 105 is capped at 100.
            Setze(f, "txtMgrösse", "44100", "txtMrips", "1")
            Klick(f, "cmdMberech")
            Assert.Equal({"0", "100"}, {Text(f, "lblMmz"), Text(f, "lblMrz")})
            ' An empty rips box makes the calculation report its error in the status bar, and no
            ' exception reaches the test.
            Setze(f, "txtMrips", "")
            Klick(f, "cmdMberech")
            Assert.Equal("Es ist ein Fehler bei der Mondberechnung aufgetreten bitte prüfen sie ihre Eingaben", Text(f, "StatusBarProzess"))
        End Using
    End Sub

    <Fact>
    Public Sub Phalanx_Reichweite_fuer_Stufe_0_1_und_hoeher()
        Using f As Form1 = Starten()
            ' Level 1 gives a text, level 0 gives 0 and level 1000 gives 1000² − 1 = 999.999; the
            ' label follows the text box without a click.
            For Each fall As String() In {({"1", "nur eigenes System"}), ({"0", "0"}), ({"1000", "999.999"})}
                Setze(f, "txtMstufe", fall(0))
                Assert.Equal(fall(1), Text(f, "lblmbereich"))
            Next
        End Using
    End Sub
#End Region

#Region "Tausch-O-Mat"
    <Fact>
    Public Sub Tausch_jeder_Rohstoff_und_kleine_Mengen()
        Using f As Form1 = Starten()
            Waehle(f, "cmbVerh", "50")
            ' For Kristall, 50.000 / 1,5 × 2,5 = 83.333 metal and 50.000 / 1,5 = 33.333 deuterium.
            ' For Deuterium, 50.000 × 2,5 = 125.000 and 50.000 × 1,5 = 75.000. Transporter counts
            ' round up at 25.000 each.
            For Each fall As String() In {
                    ({"Kristall", "100000", "Metall", "Deuterium", "83.333", "33.333", "5", "4"}),
                    ({"Deuterium", "100000", "Metall", "Kristall", "125.000", "75.000", "8", "4"}),
                    ({"Metall", "100", "Kristall", "Deuterium", "30", "20", "1", "1"})}
                Waehle(f, "cmbRes", fall(0))
                Setze(f, "txtEing", fall(1))
                Assert.Equal(fall.Skip(2).ToArray(), {Text(f, "lblErg1"), Text(f, "lblErg2"), Text(f, "txtErg1"), Text(f, "txtErg2"), Text(f, "lblBTranse"), Text(f, "lblBtransl")})
            Next
        End Using
    End Sub
#End Region

#Region "Transenkalk"
    <Fact>
    Public Sub Transenkalk_je_Schiffstyp_und_genau_passende_Ladung()
        Using f As Form1 = Starten()
            ' Each case sets its own radio button, because the choice carries over from the
            ' previous case. rdbSchiff1 fits 5.000 per ship, rounded up: 60.000 needs 12 and 4.000
            ' needs 1.
            For Each fall As String() In {({"rdbSchiff1", "60000", "12"}), ({"rdbSchiff3", "60000", "3"}), ({"rdbSchiff2", "50000", "2"}), ({"rdbSchiff1", "4000", "1"})}
                Teil(f, fall(0)).Checked = True
                Setze(f, "txtTKmet", fall(1), "txtTKkrist", "0", "txtTKdeut", "0")
                Klick(f, "cmdTKberech")
                Assert.Equal(fall(2), Text(f, "lblTKbtrans"))
            Next
        End Using
    End Sub
#End Region

#Region "Flugzeiten"
    <Fact>
    Public Sub Flugzeiten_Galaxie_System_und_Mond()
        Using f As Form1 = Starten()
            ' The fleet and the start at 1:100:5 stay fixed, and only the target changes.
            Setze(f, "txtFklTrans", "10", "txtFVerb", "5", "txtFImp", "0", "txtFHyper", "0", "txtGalas", "1", "txtSyss", "100", "txtPlans", "5")
            ' The targets lie in another galaxy, in another system and at the start position
            ' itself.
            For Each fall As String() In {({"3", "100", "5", "2", "458"}), ({"1", "103", "5", "3", "35"}), ({"1", "100", "5", "1", "0"})}
                Setze(f, "txtGalae", fall(0), "txtSyse", fall(1), "txtPlane", fall(2))
                Klick(f, "cmdFBerechnen")
                Assert.Equal({fall(3), fall(4)}, {Text(f, "lblFentf"), Text(f, "lblFTreibst")})
            Next
            ' The duration read here belongs to the last case, the flight to the start position
            ' itself.
            Assert.Equal("00:04:56", Text(f, "lblFDauer"))
        End Using
    End Sub

    <Fact>
    Public Sub Flugzeiten_Mond_Ziel_und_fehlende_Antriebsstufe()
        Using f As Form1 = Starten()
            Setze(f, "txtGalas", "2", "txtSyss", "40", "txtPlans", "9")
            ' Ticking the moon target copies the start coordinates into the target boxes.
            Teil(f, "radFMond").Checked = True
            Assert.Equal({"2", "40", "9"}, {Text(f, "txtGalae"), Text(f, "txtSyse"), Text(f, "txtPlane")})
            ' The impulse level is left empty while a hyperspace level is given, and the
            ' calculation stops with its error in the status bar.
            Setze(f, "txtFVerb", "3", "txtFHyper", "1", "txtFImp", "")
            Klick(f, "cmdFBerechnen")
            Assert.Equal("FEHLER: Bitte Stufe des Impulstriebwerkes eintragen!", Text(f, "StatusBarProzess"))
        End Using
    End Sub
#End Region

#Region "CountDownTimer"
    <Fact>
    Public Sub CFullTime_teilt_in_Stunden_Minuten_Sekunden()
        Using f As Form1 = Starten()
            ' 3723 seconds are 1 hour, 2 minutes and 3 seconds, and each part is padded to two
            ' digits.
            Assert.Equal({"00:00:59", "00:59:59", "01:02:03"}, {Rufe(f, "CFullTime", 59), Rufe(f, "CFullTime", 3599), Rufe(f, "CFullTime", 3723)})
        End Using
    End Sub
#End Region

#Region "Statistik"
    <Fact>
    Public Sub Statistik_Summe_nimmt_die_Gesamtproduktion()
        Using f As Form1 = Starten()
            Setze(f, "txtProdM1", "10", "txtProdK1", "10", "txtPtage", "1", "txtPstunde", "0")
            Klick(f, "mitPreloader")
            ' Entries 0 to 8 hold the nine planets, so the sum entry sits at index 9.
            Assert.Equal("***Summe***", Teil(f, "lstSAusw").Items(9))
            Waehle(f, "lstSAusw", "***Summe***", "lblSBerech_Click")
            ' 22.994 = 19.154 + 8 × 480 and 14.609 = 12.689 + 8 × 240: the level 10 mines on
            ' planet 1 plus the base output of the eight other planets.
            Assert.Equal({"22.994", "14.609", "8", "Produnktion - ***Summe***"}, {Text(f, "lblSMet"), Text(f, "lblSKrist"), Text(f, "lblSLJgr"), Text(f, "grbSName")})
        End Using
    End Sub
#End Region

#Region "Punkte und Übersicht"
    <Fact>
    Public Sub Punkte_Mond_mit_Phalanx_0_und_Fusionskraftwerk()
        Using f As Form1 = Starten()
            Teil(f, "cbkMExistent1").Checked = True
            ' A moon base costs 20000 metal and 40000 crystal, an unbuilt phalanx nothing.
            Setze(f, "txtMBasis1", "1", "txtMphala1", "0", "txtProdFu2", "5")
            ' The 60.000 for the moon base give 60 points. For fusion, (900 + 360) × (1,8⁵ − 1) /
            ' 0,8 = 1.260 × 22,37 ≈ 28.186, which shows as 28.
            Klick(f, "mitPreloader")
            Assert.Equal("60", Text(f, "lblPPunkteM1"))
            ' Fusion levels 1 to 5 cost 900 and 360 times (1.8^5 - 1) / 0.8 in all.
            Assert.Equal("28", Text(f, "lblPPunkteG2"))
        End Using
    End Sub

    <Fact>
    Public Sub Punktesummen_zaehlen_auch_nach_Stufen_und_Schiffen_mit_null()
        Using f As Form1 = Starten()
            ' Research row 3 at level 5 gives 31 points, and 100 light fighters give 400; the sums
            ' still include them although the later rows and ships are 0.
            Setze(f, "txtFStufe3", "5", "txtFlLJgr1", "100")
            Klick(f, "mitPreloader")
            Assert.Equal({"31", "400", "431"}, {Text(f, "lblPuGesFor"), Text(f, "lblPuGesFlo"), Text(f, "lblPuGes")})
        End Using
    End Sub

    <Fact>
    Public Sub Uebersicht_zaehlt_die_Flotte_bei_jeder_Rechnung_neu()
        Using f As Form1 = Starten()
            Setze(f, "txtFlKlTrans1", "200", "txtMKTrans1", "50")
            ' Running the preloader twice still shows 250, so the fleet count is rebuilt on each
            ' run rather than added to.
            Klick(f, "mitPreloader")
            Klick(f, "mitPreloader")
            Assert.Equal("250", Text(f, "lblGesFl1"))
        End Using
    End Sub
#End Region

End Class
