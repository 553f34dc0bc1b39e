''' <summary>
''' One short test for each job of OTool, through Form1 as the program starts it.
''' </summary>
Public Class JobTests

    ''' <summary>
    ''' This test checks the starting layout that other tests rely on: the top-level menus, the tab
    ''' pages in order, the spy boxes and the version as shown and as stored.
    ''' </summary>
    <Fact>
    Public Sub Start_zeigt_Menue_Statusleiste_und_alle_Tabs()
        ' Starten sets a German culture, shows the form and pumps messages once, so Form1_Load has
        ' finished before anything is read; End Using disposes the form.
        Using f As Form1 = Starten()
            Dim menue As New List(Of String)
            ' Only top-level items are read, and their Text keeps the ampersand that marks the
            ' access key, so the expected strings include it.
            For Each m As MenuItem In f.Menu.MenuItems
                menue.Add(m.Text)
            Next
            Assert.Equal({"&Datei", "&Bearbeiten", "E&xtras", "&Hilfe"}, menue)
            ' Teil returns Object, so TabPages, Checked, Text and the other members used in these
            ' tests are reached by late binding.
            Dim tabs As TabControl.TabPageCollection = Teil(f, "TabControl1").TabPages
            Assert.Equal(21, tabs.Count)
            ' Assert.Same checks identity: the page at each end of the collection must be the very
            ' TabPage held in the field of that name.
            Assert.Same(Teil(f, "Übersicht"), tabs(0))
            Assert.Same(Teil(f, "CountDown"), tabs(20))
            ' m_txtMSpio is a control array with one box per planet, and its length of nine
            ' matches the txtMSpio1 to txtMSpio9 boxes used elsewhere.
            Assert.Equal(9, Teil(f, "m_txtMSpio").Length)
            Assert.Equal("Version 0.66 BETA", Text(f, "StatusBarVersion"))
            ' The version is also stored under OTool/Version, the key that the old-format test
            ' changes and then restores.
            Assert.Equal("Version 0.66 BETA", GetSetting("OTool", "Version", "Version"))
        End Using
    End Sub

    <Fact>
    Public Sub Datei_speichert_und_laedt_alle_Felder()
        ' GetTempFileName creates an empty file, and DatenSpeichern writes over it.
        Dim pfad As String = IO.Path.GetTempFileName()
        Using f As Form1 = Starten()
            ' Setze takes name and value pairs; the fields lie on several tabs, so several
            ' sections of the saved file are covered.
            Setze(f, "txtProdP1", "Heimat", "txtProdM1", "12", "txtFStufe15", "3", "txtProdTerSp9", "2",
                  "txtUNick", "Spieler", "txtVdeut", "2", "txtMSpio9", "7")
            ' A checkbox is saved and loaded as well, not only text boxes.
            Teil(f, "cbkMExistent2").Checked = True
            Rufe(f, "DatenSpeichern", pfad)
        End Using
        ' A second, fresh form shows that the values come from the file and not from state left in
        ' the first form.
        Using g As Form1 = Starten()
            Rufe(g, "DatenLaden", pfad)
            Assert.Equal({"Heimat", "12", "3", "2", "Spieler", "2", "7"},
                         {Text(g, "txtProdP1"), Text(g, "txtProdM1"), Text(g, "txtFStufe15"), Text(g, "txtProdTerSp9"),
                          Text(g, "txtUNick"), Text(g, "txtVdeut"), Text(g, "txtMSpio9")})
            Assert.True(Teil(g, "cbkMExistent2").Checked)
        End Using
    End Sub

    <Fact>
    Public Sub Datei_alte_Version_liest_das_aeltere_Format()
        Dim pfad As String = IO.Path.GetTempFileName()
        Using f As Form1 = Starten()
            ' txtFStufe14 is the last research level that the older layout still holds; the other
            ' two boxes lie in other parts of the file.
            Setze(f, "txtFStufe14", "6", "txtProdRSp1", "4", "txtUNick", "Alt")
            Rufe(f, "DatenSpeichern", pfad)
        End Using
        ' The older layout has no 15th research level and no Terraformer and Allianzdepot rows.
        Dim zeilen As New List(Of String)(IO.File.ReadAllLines(pfad))
        ' Indices are zero-based. The later block is removed first, because removing index 122
        ' first would shift every following line down by one, and the range would then start one
        ' line too late.
        zeilen.RemoveRange(177, 18)
        zeilen.RemoveAt(122)
        ' The shortened file has 19 lines fewer than the current layout writes.
        IO.File.WriteAllLines(pfad, zeilen)
        Using g As Form1 = Starten()
            ' txtFStufe15 is set before loading, and the assertion expects it to still hold 9, so
            ' an old-format load leaves untouched the fields that the file lacks.
            Setze(g, "txtFStufe15", "9")
            ' As mitaltladen_Click marks the old version around Laden.
            SaveSetting("OTool", "Version", "Version", "alteVersion")
            Rufe(g, "DatenLaden", pfad)
            ' The real version string is written back right after loading and before any assertion
            ' can fail, so later forms see the current version again.
            SaveSetting("OTool", "Version", "Version", Text(g, "StatusBarVersion"))
            Assert.Equal({"6", "9", "4", "Alt"}, {Text(g, "txtFStufe14"), Text(g, "txtFStufe15"), Text(g, "txtProdRSp1"), Text(g, "txtUNick")})
        End Using
    End Sub

    <Fact>
    Public Sub Produktion_rechnet_Minen_und_Summen()
        Using f As Form1 = Starten()
            ' Planet 1 gets its mines at level 10 and 40 degrees, and the time span is one day
            ' with no hours.
            Setze(f, "txtProdM1", "10", "txtProdK1", "10", "txtProdD1", "10", "txtProdT1", "40", "txtPtage", "1", "txtPstunde", "0")
            Klick(f, "cmdPBerech")
            ' Values use the German thousands separator. Planet 2 is left empty and yields its
            ' base output of 20 × 24 = 480 metal a day, with no deuterium.
            Assert.Equal({"19.154", "12.689", "7.469", "480", "0"},
                         {Text(f, "lblProdMA1"), Text(f, "lblProdKA1"), Text(f, "lblProdDA1"), Text(f, "lblProdMA2"), Text(f, "lblProdDA2")})
            ' The total over nine planets is planet 1 plus eight empty planets at 480: 19.154 +
            ' 3.840 = 22.994.
            Assert.Equal("22.994", Text(f, "lblPMeth"))
            Assert.Equal("1", Text(f, "lblSTage"))
        End Using
    End Sub

    <Fact>
    Public Sub Forschung_rechnet_Kosten_und_Bewertung()
        Using f As Form1 = Starten()
            ' Levels 3, 8 and 1 go into three research rows; level 8 in row 6 lies above the
            ' threshold that RegelTests shows level 7 to be below.
            Setze(f, "txtFStufe1", "3", "txtFStufe6", "8", "txtFStufe15", "1")
            Klick(f, "cmdFBerech")
            Assert.Equal({"1.600", "8.000", "1.600"}, {Text(f, "lblFMet1"), Text(f, "lblFKrist1"), Text(f, "lblFDeut1")})
            Assert.Equal("Nein", Text(f, "lblFSinn6"))
            Assert.Equal("900.000", Text(f, "lblFGraEn"))
        End Using
    End Sub

    <Fact>
    Public Sub Energie_zeigt_Bilanz_und_fehlende_Satelliten()
        Using f As Form1 = Starten()
            ' Planet 1 has a level 10 metal mine and a level 10 solar plant at 40 degrees; planet
            ' 2 has the same mine and no power source.
            Setze(f, "txtProdM1", "10", "txtProdSo1", "10", "txtProdT1", "40", "txtProdM2", "10", "txtProdT2", "40")
            ' mitPreloader is a menu item, not a Control, so Klick skips the tab switch and only
            ' calls PerformClick, which recalculates the tabs read here.
            Klick(f, "mitPreloader")
            ' The mine draws 259 and the plant gives 518 = 2 × 259, which leaves a surplus of 259
            ' and no satellites missing.
            Assert.Equal({"259", "518", "259", "0"}, {Text(f, "lblEMet1"), Text(f, "lblEPSol1"), Text(f, "lblEEnges1"), Text(f, "lblEFehlSat1")})
            Assert.Equal({"-259", "9"}, {Text(f, "lblEEnges2"), Text(f, "lblEFehlSat2")})
            ' A negative balance is shown in red.
            Assert.Equal(Color.Red, Teil(f, "lblEEnges2").ForeColor)
            ' Above 120 degrees with no satellites, and with the satellite box emptied again.
            Setze(f, "txtProdM3", "10", "txtProdT3", "200", "txtProdSSat3", "0", "txtProdSSat2", "10")
            ' Planet 2 first gets 10 satellites, so the following run has a previous value to
            ' clear.
            Klick(f, "mitPreloader")
            Setze(f, "txtProdSSat2", "")
            Klick(f, "mitPreloader")
            ' With its box emptied, planet 2 shows 0 satellite energy and the plain deficit of 259
            ' again, so an empty box counts as zero; planet 3 at 200 degrees with no satellites
            ' shows the same deficit.
            Assert.Equal({"-259", "0", "-259"}, {Text(f, "lblEEnges3"), Text(f, "lblEPSat2"), Text(f, "lblEEnges2")})
        End Using
    End Sub

    <Fact>
    Public Sub Monddaten_und_Mond_Haekchen()
        Using f As Form1 = Starten()
            ' Ticking a moon enables its input boxes, while the boxes of the unticked moon 2 stay
            ' disabled.
            Teil(f, "cbkMExistent1").Checked = True
            Assert.True(Teil(f, "txtMRobo1").Enabled)
            Assert.False(Teil(f, "txtMRobo2").Enabled)
            Setze(f, "txtMphala1", "3", "txtMBasis1", "4", "txtMRobo1", "2")
            Klick(f, "mitPreloader")
            ' Phalanx level 3 gives 3² − 1 = 8, the same rule that lblmbereich follows on the Mond
            ' tab (5 → 24, 1000 → 999.999).
            Assert.Equal("(+/-) 8", Text(f, "lblMScanber1"))
            ' The 9 used fields are 3 + 4 + 2 from phalanx, base and robotics.
            Assert.Equal("9/13", Text(f, "lblMFelder1"))
            ' The moon average counts only the moons that exist.
            Assert.Equal("4", Text(f, "lblMSMondb"))
        End Using
    End Sub

    <Fact>
    Public Sub Einheitenrechner_Metallmine_mit_Zeit_und_Amortisierung()
        Using f As Form1 = Starten()
            ' The preloader fills lstEAusw with the planet names, so the selection below can find
            ' Heimat.
            Setze(f, "txtProdP1", "Heimat", "txtProdRo1", "3", "txtProdN1", "1", "txtProdT1", "50")
            Klick(f, "mitPreloader")
            ' Setting SelectedItem alone does not run the Click handler, so Waehle invokes
            ' lstEAusw_Click by name; it copies the planet's robotics, nanites and maximum
            ' temperature into the calculator.
            Waehle(f, "lstEAusw", "Heimat", "lstEAusw_Click")
            Assert.Equal({"3", "1", "50"}, {Text(f, "txtRobot"), Text(f, "txtNani"), Text(f, "txtMaxtemp")})
            Teil(f, "radGebäude").Checked = True
            ' Robotics and nanites are then set back to 0, so the build time is computed with both
            ' at level 0.
            Setze(f, "txtRobot", "0", "txtNani", "0", "txtStufe", "1")
            ' Without a handler name, Waehle only sets SelectedItem, and cmdEBerech reads the
            ' selection when it is clicked.
            Waehle(f, "lstAuswahl", "Metallmine")
            Klick(f, "cmdEBerech")
            Assert.Equal({"60", "15", "0", "53", "11"}, {Text(f, "lblKMet"), Text(f, "lblKKrist"), Text(f, "lblKDeut"), Text(f, "lblKProd"), Text(f, "lblKEnbed")})
            Assert.Equal("00T 00:01:47", Text(f, "lblProdzeit"))
            Assert.Equal("00T 02:34:32", Text(f, "lblKRentab"))
        End Using
    End Sub

    <Fact>
    Public Sub Mond_Chance_und_Phalanx_Reichweite()
        Using f As Form1 = Starten()
            ' The expected figures fit (100 − √8100) × √4 = (100 − 90) × 2 = 20 for the chance and
            ' √8100 / 2 = 45 for the risk.
            Setze(f, "txtMgrösse", "8100", "txtMrips", "4")
            Klick(f, "cmdMberech")
            Assert.Equal({"20", "45"}, {Text(f, "lblMmz"), Text(f, "lblMrz")})
            ' No button is clicked here: lblmbereich follows txtMstufe as soon as its text
            ' changes, and 5² − 1 = 24.
            Setze(f, "txtMstufe", "5")
            Assert.Equal("24", Text(f, "lblmbereich"))
        End Using
    End Sub

    <Fact>
    Public Sub TauschOMat_tauscht_Metall()
        Using f As Form1 = Starten()
            ' The ratio box at 50 splits the output half and half. The figures fit the default 2,5
            ' : 1,5 : 1: 50.000 / 2,5 × 1,5 = 30.000 crystal and 50.000 / 2,5 = 20.000 deuterium.
            Waehle(f, "cmbVerh", "50")
            Waehle(f, "cmbRes", "Metall")
            ' Typing the amount is enough, because the results update when txtEing changes.
            Setze(f, "txtEing", "100000")
            Assert.Equal({"Kristall", "Deuterium"}, {Text(f, "lblErg1"), Text(f, "lblErg2")})
            ' The transporter counts fit 25.000 per ship, rounded up: the 50.000 of output needs 2
            ' ships and the 100.000 of input needs 4.
            Assert.Equal({"30.000", "20.000", "2", "4"}, {Text(f, "txtErg1"), Text(f, "txtErg2"), Text(f, "lblBTranse"), Text(f, "lblBtransl")})
        End Using
    End Sub

    <Fact>
    Public Sub Transenkalk_zaehlt_Transporter()
        Using f As Form1 = Starten()
            Setze(f, "txtTKmet", "30000", "txtTKkrist", "20000", "txtTKdeut", "10000")
            Klick(f, "cmdTKberech")
            Assert.Equal({"60.000", "3"}, {Text(f, "lblTKSum"), Text(f, "lblTKbtrans")})
        End Using
    End Sub

    <Fact>
    Public Sub Flugzeiten_Dauer_Treibstoff_und_Abflug()
        Using f As Form1 = Starten()
            ' Planet 1 at 1:100:5 holds ten small transporters, and research row 8 is set to level
            ' 5.
            Setze(f, "txtProdP1", "Heimat", "txtGala1", "1", "txtSys1", "100", "txtPlan1", "5", "txtFlKlTrans1", "10", "txtFStufe8", "5")
            Klick(f, "mitPreloader")
            Teil(f, "radFStart").Checked = True
            ' The handler copies the start data of planet 1 into the flight tab.
            Waehle(f, "lstEAusw1", "Heimat", "lstEAusw1_Click")
            Setze(f, "txtGalae", "1", "txtSyse", "100", "txtPlane", "7", "txtFh", "2", "txtFmin", "0", "txtFsec", "0")
            ' The departure time is the arrival time minus the duration: 02:00:00 − 01:07:52 =
            ' 00:52:08.
            Klick(f, "cmdFBerechnen")
            Assert.Equal({"7500", "100", "2"}, {Text(f, "lblFgeschw"), Text(f, "txtFbasis"), Text(f, "lblFentf")})
            Assert.Equal({"01:07:52", "13", "00:52:08"}, {Text(f, "lblFDauer"), Text(f, "lblFTreibst"), Text(f, "lblFZeits")})
            ' The slowest ship sets the speed: colony ships at impulse 0 fly 2500, recyclers at combustion 10 fly 4000.
            Setze(f, "txtFklTrans", "0", "txtFRec", "1", "txtFKolo", "1", "txtFVerb", "10", "txtFImp", "0")
            Klick(f, "cmdFBerechnen")
            Assert.Equal("2500", Text(f, "lblFgeschw"))
            ' A flight of more than two days leaves on the day before the last.
            Setze(f, "txtFRec", "0", "txtFKolo", "0", "txtFklTrans", "10", "txtFVerb", "5", "txtGalae", "2", "cmbFproz", "10")
            ' At 10 percent speed to galaxy 2 the flight takes 50:12:29, and 02:00:00 − 50:12:29
            ' wraps by whole days to 23:47:31.
            Klick(f, "cmdFBerechnen")
            Assert.Equal({"50:12:29", "23:47:31"}, {Text(f, "lblFDauer"), Text(f, "lblFZeits")})
            ' cmdFClr resets both the start planet and the ship count to 0.
            Klick(f, "cmdFClr")
            Assert.Equal({"0", "0"}, {Text(f, "txtPlans"), Text(f, "txtFklTrans")})
        End Using
    End Sub

    <Fact>
    Public Sub Gravirechner_Satelliten_fuer_Graviton()
        Using f As Form1 = Starten()
            Setze(f, "txtProdP1", "Heimat", "txtProdSo1", "10", "txtProdT1", "40")
            Klick(f, "mitPreloader")
            ' No handler is called: lblGSol already shows the 518 from the level 10 solar plant
            ' after the selection alone.
            Waehle(f, "lstGAusw", "Heimat")
            Assert.Equal("518", Text(f, "lblGSol"))
            Klick(f, "cmdGBerech")
            ' The needed energy is 300.000 − 518 = 299.482. The figures fit 30 energy and 2.000
            ' crystal per satellite at 40 degrees: 299.482 / 30 rounds up to 9.983, and 9.983 ×
            ' 2.000 = 19.966.000.
            Assert.Equal({"518", "299.482", "9.983", "19.966.000"}, {Text(f, "lblGGesEn"), Text(f, "lblGBenEn"), Text(f, "lblGBenSoSa"), Text(f, "lblGKKrist")})
        End Using
    End Sub

    <Fact>
    Public Sub Statistik_Schiffe_aus_der_Produktion_eines_Planeten()
        Using f As Form1 = Starten()
            ' Planet 2 is given a name, so it shows up in lstSAusw later.
            Setze(f, "txtProdP1", "Heimat", "txtProdP2", "Zweit", "txtProdM1", "10", "txtProdK1", "10", "txtProdT1", "40", "txtPtage", "1", "txtPstunde", "0")
            Klick(f, "mitPreloader")
            ' lblSBerech_Click fills the statistics from that planet's production, which matches
            ' the 19.154 and 12.689 of the production test.
            Waehle(f, "lstSAusw", "Heimat", "lblSBerech_Click")
            Assert.Equal({"19.154", "12.689"}, {Text(f, "lblSMet"), Text(f, "lblSKrist")})
            Assert.Equal({"7", "Kristall"}, {Text(f, "lblSLJgr"), Text(f, "lblSLJgrF")})
            Assert.Equal("Produnktion - Heimat", Text(f, "grbSName"))
            ' Deuterium is the scarcest, then a poorer planet clears the counts it cannot reach.
            Setze(f, "lblProdMA2", "100.000", "lblProdKA2", "100.000", "lblProdDA2", "4.000")
            ' The statistics take their input from planet 2's daily production labels, so setting
            ' those labels directly is enough; deuterium at 4.000 is the scarcest.
            Waehle(f, "lstSAusw", "Zweit", "lblSBerech_Click")
            Assert.Equal({"2", "2"}, {Text(f, "lblSKreuz"), Text(f, "lblSGauss")})
            Waehle(f, "lstSAusw", "Heimat", "lblSBerech_Click")
            ' Back on Heimat, the ships Heimat cannot afford show 0 with an empty scarcity label,
            ' so nothing from Zweit's run is left over; light fighters are still 7.
            Assert.Equal({"0", "", "0", "7"}, {Text(f, "lblSKreuz"), Text(f, "lblSKreuzF"), Text(f, "lblSGauss"), Text(f, "lblSLJgr")})
        End Using
    End Sub

    <Fact>
    Public Sub Punkte_und_Uebersicht()
        Using f As Form1 = Starten()
            ' Spionagetechnik 4 and Waffentechnik 5 give 21 and 31 research points.
            Setze(f, "txtProdRo1", "10", "txtP3Ra1", "10", "txtFStufe1", "4", "txtFStufe3", "5", "txtFlKlTrans1", "200", "txtMKTrans1", "50")
            ' Ten rocket launchers at 2.000 metal give 20 defence points. 250 small transporters
            ' at 2.000 metal and 2.000 crystal give 250 × 4.000 / 1.000 = 1.000 fleet points.
            Klick(f, "mitPreloader")
            Assert.Equal({"532", "20", "552"}, {Text(f, "lblPPunkteG1"), Text(f, "lblPPunkteV1"), Text(f, "lblPPunkte1")})
            Assert.Equal({"21", "1.000"}, {Text(f, "lblPuFo1"), Text(f, "lblPu1")})
            ' The research total is 21 + 31 = 52, and 552 + 52 + 1.000 = 1.604 in all.
            Assert.Equal({"552", "52", "1.000", "1.604"}, {Text(f, "lblPuGesPlan"), Text(f, "lblPuGesFor"), Text(f, "lblPuGesFlo"), Text(f, "lblPuGes")})
            Assert.Equal({"1.604", "+ 50%", "250", "1"}, {Text(f, "lblUPunkteGes"), Text(f, "lblUAngriff"), Text(f, "lblGesFl1"), Text(f, "lblPSchnitt5")})
            ' With no moon ticked, the moon averages are 0.
            Assert.Equal("0", Text(f, "lblMSRobo"))
            ' Parts of 1000 and more, and an empty satellite box on the next planet.
            Setze(f, "txtProdRo1", "12", "txtProdSSat1", "400", "txtProdSSat2", "")
            ' Planet 2's emptied satellite box gives 0 points and raises no error, and planet 1
            ' sums to 3.130 + 20 = 3.150.
            Klick(f, "mitPreloader")
            Assert.Equal({"3.130", "3.150", "0"}, {Text(f, "lblPPunkteG1"), Text(f, "lblPPunkte1"), Text(f, "lblPPunkteG2")})
            ' With no points left, the totals show 0.
            Setze(f, "txtProdRo1", "0", "txtProdSSat1", "0", "txtP3Ra1", "0", "txtFStufe1", "0", "txtFStufe3", "0", "txtFlKlTrans1", "0", "txtMKTrans1", "0")
            Klick(f, "mitPreloader")
            Assert.Equal({"0", "0"}, {Text(f, "lblPuGes"), Text(f, "lblUPunkteGes")})
        End Using
    End Sub

    <Fact>
    Public Sub Export_schreibt_BBCode()
        Using f As Form1 = Starten()
            Setze(f, "txtProdM1", "10", "txtPtage", "1", "txtPstunde", "0", "txtFlKlTrans1", "250")
            Klick(f, "mitPreloader")
            ' mitexport brings the Export tab to the front and writes the BBCode text into
            ' txtbbbox.
            Klick(f, "mitexport")
            Assert.Same(Teil(f, "Export"), Teil(f, "TabControl1").SelectedTab)
            Dim bb As String = Text(f, "txtbbbox")
            Assert.StartsWith("[B]Statistik vom: ", bb)
            Assert.Contains("Metallproduktion pro 1 Tag/e 0 Stunde/n: [B]22.994[/B]", bb)
            Assert.Contains("Kleiner Transporter: [B]250[/B]", bb)
            ' 9 planet points for the metal mine and 1000 for the transporters.
            Assert.Contains("Gesamtpunkte: [B]1.009[/B]", bb)
        End Using
    End Sub

    <Fact>
    Public Sub CountDownTimer_beide_laufen_ab_und_spielen_ihren_Klang()
        Using f As Form1 = Starten()
            ' Letters in a time box start no countdown.
            Setze(f, "txtCh", "x", "txtCh2", "x")
            ' With letters in the boxes, both clicks leave both timers stopped.
            Klick(f, "cmdCstart")
            Klick(f, "cmdCstart2")
            Assert.False(Teil(f, "Timer1").Enabled Or Teil(f, "Timer2").Enabled)
            Setze(f, "txtCh", "0", "txtCh2", "0", "txtCsec", "1", "txtCsec2", "2")
            ' The message boxes are unticked so that no modal dialog holds up the loop below.
            Teil(f, "chbCmsgbox").Checked = False
            Teil(f, "chbCmsgbox2").Checked = False
            ' Fehlerausgabe points file descriptor 2 at a temp file while the action runs and
            ' returns what was written. The two sound names arrive in the order the timers run
            ' out, the 1-second timer before the 2-second one.
            Dim klang As String = Fehlerausgabe(
                Sub()
                    Klick(f, "cmdCstart")
                    Klick(f, "cmdCstart2")
                    ' The 10-second limit ends the loop if a timer never stops, so the assertion
                    ' fails instead of the test hanging.
                    Dim ende As Date = Date.Now.AddSeconds(10)
                    While (Teil(f, "Timer1").Enabled Or Teil(f, "Timer2").Enabled) And Date.Now < ende
                        ' The loop pumps the message queue so the timers can tick on this thread,
                        ' and Sleep keeps it from spinning.
                        Application.DoEvents()
                        Threading.Thread.Sleep(20)
                    End While
                End Sub)
            Assert.False(Teil(f, "Timer1").Enabled Or Teil(f, "Timer2").Enabled)
            Assert.Equal({"00:00:00", "00:00:00", "00:00:00"}, {Text(f, "lblcount"), Text(f, "lblcount2"), Text(f, "StatusBarCount")})
            Assert.Equal("TaDa" & vbLf & "Chimes" & vbLf, klang)
        End Using
    End Sub

    <Fact>
    Public Sub Einstellungen_gelten_beim_naechsten_Start()
        Dim pfad As String = IO.Path.GetTempFileName()
        Try
            Using f As Form1 = Starten()
                Setze(f, "txtProdP1", "Vorgeladen")
                Rufe(f, "DatenSpeichern", pfad)
                Klick(f, "miteinstellungen")
                For Each k As String In {"ckbPlandaten1", "ckbPlandaten2", "ckbVerteidigung", "ckbForschung", "ckbFlotte", "ckbMdaten", "ckbMverteid", "ckbMflotte",
                                         "ckbEnergie", "ckbEinheitenr", "ckbMond", "ckbProdukt", "ckbTausch", "ckbTransenk", "ckbFlugzeiten", "ckbStats",
                                         "ckbGravi", "ckbPunkte1", "ckbPunkte2", "ckbCountdown"}
                    ' Only Forschung and CountDown stay ticked; ckbTabs and ckbpreload then make
                    ' the next start hide the other pages and load the file named in txtdatei.
                    Teil(f, k).Checked = (k = "ckbForschung" Or k = "ckbCountdown")
                Next
                Teil(f, "ckbTabs").Checked = True
                Teil(f, "ckbpreload").Checked = True
                Setze(f, "txtdatei", pfad)
                Klick(f, "cmdESpeichern")
                Assert.Equal("Optionen gespeichert...", Text(f, "StatusBarProzess"))
            End Using
            Using g As Form1 = Starten()
                Dim tabs As TabControl.TabPageCollection = Teil(g, "TabControl1").TabPages
                ' Three pages remain, with the two ticked ones at indices 1 and 2.
                Assert.Equal(3, tabs.Count)
                Assert.Same(Teil(g, "Forschung"), tabs(1))
                Assert.Same(Teil(g, "CountDown"), tabs(2))
                ' The preloaded file fills the form at start, and its path appears in lblfileopen.
                Assert.Equal({"Vorgeladen", pfad, "PreLoader: Daten geladen..."}, {Text(g, "txtProdP1"), Text(g, "lblfileopen"), Text(g, "StatusBarProzess")})
                Assert.True(Teil(g, "ckbForschung").Checked)
            End Using
        Finally
            ' Removing the Settings section brings back the full tab set with no preload for every
            ' later start, such as the 21 pages that the first test expects.
            DeleteSetting("OTool", "Settings")
        End Try
    End Sub

    <Fact>
    Public Sub Hilfe_Menue_fuegt_seine_Tabs_einmal_an()
        Using f As Form1 = Starten()
            Dim tc As TabControl = Teil(f, "TabControl1")
            ' Each menu item is clicked twice, yet the count rises by one only: the second click
            ' selects the page already added instead of adding it again.
            For Each eintrag As String() In {({"mitInfo", "Help"}), ({"mitAllgemein", "Allgemein"}), ({"miteinstellungen", "Einstellungen"}), ({"mitexport", "Export"})}
                Dim anzahl As Integer = tc.TabPages.Count
                Klick(f, eintrag(0))
                Klick(f, eintrag(0))
                Assert.Equal(anzahl + 1, tc.TabPages.Count)
                Assert.Same(Teil(f, eintrag(1)), tc.SelectedTab)
            Next
            ' The page links of Allgemein raise Click as a mouse click does; the page in front is child 0.
            For Each seite As String() In {({"Label44", "GroupBox12"}), ({"Label47", "GroupBox16"}), ({"Label137", "GroupBox63"})}
                ' Label has no PerformClick, so its protected OnClick is invoked by reflection,
                ' which raises Click.
                GetType(Label).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Teil(f, seite(0)), {EventArgs.Empty})
                Assert.Same(Teil(f, seite(1)), Teil(f, "Allgemein").Controls(0))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub Tray_Symbol_blendet_aus_und_stellt_wieder_her()
        ' Without a window manager Xvfb ignores a minimise of a shown window, so the form is
        ' minimised before it is shown and SizeChanged is raised as Windows raises it.
        Using f As New Form1()
            f.WindowState = FormWindowState.Minimized
            ' The form itself is passed as sender.
            Rufe(f, "Form1_SizeChanged", f, EventArgs.Empty)
            Assert.False(f.ShowInTaskbar)
            ' MenuItem1 shows the form again in its normal state, with its taskbar entry back.
            Klick(f, "MenuItem1")
            Assert.True(f.Visible And f.ShowInTaskbar)
            Assert.Equal(FormWindowState.Normal, f.WindowState)
            ' Clicking the tray icon attaches ContextMenu1 to it.
            Rufe(f, "NotifyIcon1_Click", f, EventArgs.Empty)
            Assert.Same(Teil(f, "ContextMenu1"), Teil(f, "NotifyIcon1").ContextMenu)
            ' MenuItem2 ends the form, which is disposed before End Using is reached.
            Klick(f, "MenuItem2")
            Assert.True(f.IsDisposed)
        End Using
    End Sub
End Class
