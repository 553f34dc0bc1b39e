Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Partial Public Class Form1
	Inherits System.Windows.Forms.Form
#Region "Vom Windows Form Designer generierter Code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        Me.lblPPunkteMV1 = New System.Windows.Forms.Label
        Me.Label293 = New System.Windows.Forms.Label
        Me.lblPPunkteM9 = New System.Windows.Forms.Label
        Me.lblPPunkteM8 = New System.Windows.Forms.Label
        Me.lblPPunkteM7 = New System.Windows.Forms.Label
        Me.lblPPunkteM6 = New System.Windows.Forms.Label
        Me.lblPPunkteM5 = New System.Windows.Forms.Label
        Me.lblPPunkteM4 = New System.Windows.Forms.Label
        Me.lblPPunkteM3 = New System.Windows.Forms.Label
        Me.lblPPunkteM2 = New System.Windows.Forms.Label
        Me.lblPPunkteM1 = New System.Windows.Forms.Label
        Me.Label340 = New System.Windows.Forms.Label
        Me.Label307 = New System.Windows.Forms.Label
        Me.Label305 = New System.Windows.Forms.Label
        Me.lblPPunkteV9 = New System.Windows.Forms.Label
        Me.lblPPunkteV8 = New System.Windows.Forms.Label
        Me.lblPPunkteV7 = New System.Windows.Forms.Label
        Me.lblPPunkteV6 = New System.Windows.Forms.Label
        Me.lblPPunkteV5 = New System.Windows.Forms.Label
        Me.lblPPunkteV4 = New System.Windows.Forms.Label
        Me.lblPPunkteV3 = New System.Windows.Forms.Label
        Me.lblPPunkteV2 = New System.Windows.Forms.Label
        Me.lblPPunkteV1 = New System.Windows.Forms.Label
        Me.Label304 = New System.Windows.Forms.Label
        Me.lblPPunkteG9 = New System.Windows.Forms.Label
        Me.lblPPunkteG8 = New System.Windows.Forms.Label
        Me.lblPPunkteG7 = New System.Windows.Forms.Label
        Me.lblPPunkteG6 = New System.Windows.Forms.Label
        Me.lblPPunkteG5 = New System.Windows.Forms.Label
        Me.lblPPunkteG4 = New System.Windows.Forms.Label
        Me.lblPPunkteG3 = New System.Windows.Forms.Label
        Me.lblPPunkteG2 = New System.Windows.Forms.Label
        Me.lblPPunkteG1 = New System.Windows.Forms.Label
        Me.Label291 = New System.Windows.Forms.Label
        Me.lblPPunkte9 = New System.Windows.Forms.Label
        Me.lblPPunkte8 = New System.Windows.Forms.Label
        Me.lblPPunkte7 = New System.Windows.Forms.Label
        Me.lblPPunkte6 = New System.Windows.Forms.Label
        Me.lblPPunkte5 = New System.Windows.Forms.Label
        Me.lblPPunkte4 = New System.Windows.Forms.Label
        Me.lblPPunkte3 = New System.Windows.Forms.Label
        Me.lblPPunkte2 = New System.Windows.Forms.Label
        Me.lblPPunkte1 = New System.Windows.Forms.Label
        Me.Label248 = New System.Windows.Forms.Label
        Me.lblPuP9 = New System.Windows.Forms.Label
        Me.lblPuP8 = New System.Windows.Forms.Label
        Me.lblPuP7 = New System.Windows.Forms.Label
        Me.lblPuP6 = New System.Windows.Forms.Label
        Me.lblPuP5 = New System.Windows.Forms.Label
        Me.lblPuP4 = New System.Windows.Forms.Label
        Me.lblPuP3 = New System.Windows.Forms.Label
        Me.lblPuP2 = New System.Windows.Forms.Label
        Me.lblPuP1 = New System.Windows.Forms.Label
        Me.Label237 = New System.Windows.Forms.Label
        Me.CountDown = New System.Windows.Forms.TabPage
        Me.GroupBox59 = New System.Windows.Forms.GroupBox
        Me.Label280 = New System.Windows.Forms.Label
        Me.txtCsec2 = New System.Windows.Forms.TextBox
        Me.txtCh2 = New System.Windows.Forms.TextBox
        Me.Label281 = New System.Windows.Forms.Label
        Me.txtCmin2 = New System.Windows.Forms.TextBox
        Me.Label282 = New System.Windows.Forms.Label
        Me.cmdCstart2 = New System.Windows.Forms.Button
        Me.GroupBox60 = New System.Windows.Forms.GroupBox
        Me.cmbCsound2 = New System.Windows.Forms.ComboBox
        Me.txtCmsgtext2 = New System.Windows.Forms.TextBox
        Me.Label284 = New System.Windows.Forms.Label
        Me.Label285 = New System.Windows.Forms.Label
        Me.chbCsound2 = New System.Windows.Forms.CheckBox
        Me.chbCmsgbox2 = New System.Windows.Forms.CheckBox
        Me.GroupBox61 = New System.Windows.Forms.GroupBox
        Me.lblcount2 = New System.Windows.Forms.Label
        Me.GroupBox19 = New System.Windows.Forms.GroupBox
        Me.Label164 = New System.Windows.Forms.Label
        Me.txtCsec = New System.Windows.Forms.TextBox
        Me.txtCh = New System.Windows.Forms.TextBox
        Me.lblmin = New System.Windows.Forms.Label
        Me.txtCmin = New System.Windows.Forms.TextBox
        Me.lblsec = New System.Windows.Forms.Label
        Me.cmdCstart = New System.Windows.Forms.Button
        Me.GroupBox18 = New System.Windows.Forms.GroupBox
        Me.lblCshelpf = New System.Windows.Forms.Label
        Me.cmbCsound = New System.Windows.Forms.ComboBox
        Me.txtCmsgtext = New System.Windows.Forms.TextBox
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.chbCsound = New System.Windows.Forms.CheckBox
        Me.chbCmsgbox = New System.Windows.Forms.CheckBox
        Me.GroupBox17 = New System.Windows.Forms.GroupBox
        Me.lblcount = New System.Windows.Forms.Label
        Me.Übersicht = New System.Windows.Forms.TabPage
        Me.GroupBox55 = New System.Windows.Forms.GroupBox
        Me.lblGesFl12 = New System.Windows.Forms.Label
        Me.lblGesFl11 = New System.Windows.Forms.Label
        Me.lblGesFl10 = New System.Windows.Forms.Label
        Me.lblGesFl9 = New System.Windows.Forms.Label
        Me.lblGesFl8 = New System.Windows.Forms.Label
        Me.lblGesFl7 = New System.Windows.Forms.Label
        Me.lblGesFl6 = New System.Windows.Forms.Label
        Me.lblGesFl5 = New System.Windows.Forms.Label
        Me.lblGesFl4 = New System.Windows.Forms.Label
        Me.lblGesFl3 = New System.Windows.Forms.Label
        Me.lblGesFl2 = New System.Windows.Forms.Label
        Me.lblGesFl1 = New System.Windows.Forms.Label
        Me.Label276 = New System.Windows.Forms.Label
        Me.Label277 = New System.Windows.Forms.Label
        Me.Label278 = New System.Windows.Forms.Label
        Me.Label279 = New System.Windows.Forms.Label
        Me.Label270 = New System.Windows.Forms.Label
        Me.Label271 = New System.Windows.Forms.Label
        Me.Label274 = New System.Windows.Forms.Label
        Me.Label275 = New System.Windows.Forms.Label
        Me.Label263 = New System.Windows.Forms.Label
        Me.Label267 = New System.Windows.Forms.Label
        Me.Label268 = New System.Windows.Forms.Label
        Me.Label269 = New System.Windows.Forms.Label
        Me.GroupBox47 = New System.Windows.Forms.GroupBox
        Me.lblUPunkteGes = New System.Windows.Forms.Label
        Me.Label266 = New System.Windows.Forms.Label
        Me.lblUPunkteFor = New System.Windows.Forms.Label
        Me.Label265 = New System.Windows.Forms.Label
        Me.lblUPunkteFlo = New System.Windows.Forms.Label
        Me.Label264 = New System.Windows.Forms.Label
        Me.lblUSimFlotte = New System.Windows.Forms.Label
        Me.Label207 = New System.Windows.Forms.Label
        Me.lblUPunktePlan = New System.Windows.Forms.Label
        Me.Label209 = New System.Windows.Forms.Label
        Me.lblUPunkteForschung = New System.Windows.Forms.Label
        Me.Label211 = New System.Windows.Forms.Label
        Me.lblUHyper = New System.Windows.Forms.Label
        Me.Label201 = New System.Windows.Forms.Label
        Me.lblUImp = New System.Windows.Forms.Label
        Me.Label203 = New System.Windows.Forms.Label
        Me.lblUVerbr = New System.Windows.Forms.Label
        Me.Label205 = New System.Windows.Forms.Label
        Me.lblUPanzer = New System.Windows.Forms.Label
        Me.Label199 = New System.Windows.Forms.Label
        Me.lblUSchild = New System.Windows.Forms.Label
        Me.Label196 = New System.Windows.Forms.Label
        Me.lblUAngriff = New System.Windows.Forms.Label
        Me.Label185 = New System.Windows.Forms.Label
        Me.GroupBox46 = New System.Windows.Forms.GroupBox
        Me.Label182 = New System.Windows.Forms.Label
        Me.Label179 = New System.Windows.Forms.Label
        Me.txtUUni = New System.Windows.Forms.ComboBox
        Me.txtUNick = New System.Windows.Forms.TextBox
        Me.Forschung = New System.Windows.Forms.TabPage
        Me.GroupBox28 = New System.Windows.Forms.GroupBox
        Me.lblFDeut14 = New System.Windows.Forms.Label
        Me.lblFKrist14 = New System.Windows.Forms.Label
        Me.lblFMet14 = New System.Windows.Forms.Label
        Me.lblFSinn14 = New System.Windows.Forms.Label
        Me.Label289 = New System.Windows.Forms.Label
        Me.txtFStufe14 = New System.Windows.Forms.TextBox
        Me.Label100 = New System.Windows.Forms.Label
        Me.lblFSinn15 = New System.Windows.Forms.Label
        Me.lblFDeut13 = New System.Windows.Forms.Label
        Me.lblFKrist13 = New System.Windows.Forms.Label
        Me.lblFMet13 = New System.Windows.Forms.Label
        Me.txtFStufe15 = New System.Windows.Forms.TextBox
        Me.cmdFBerech = New System.Windows.Forms.Button
        Me.lblFSinn13 = New System.Windows.Forms.Label
        Me.lblFGraEn = New System.Windows.Forms.Label
        Me.lblFSinn7 = New System.Windows.Forms.Label
        Me.lblFDeut7 = New System.Windows.Forms.Label
        Me.lblFKrist7 = New System.Windows.Forms.Label
        Me.lblFMet7 = New System.Windows.Forms.Label
        Me.lblFSinn12 = New System.Windows.Forms.Label
        Me.lblFDeut12 = New System.Windows.Forms.Label
        Me.lblFKrist12 = New System.Windows.Forms.Label
        Me.lblFMet12 = New System.Windows.Forms.Label
        Me.lblFSinn11 = New System.Windows.Forms.Label
        Me.lblFDeut11 = New System.Windows.Forms.Label
        Me.lblFKrist11 = New System.Windows.Forms.Label
        Me.lblFMet11 = New System.Windows.Forms.Label
        Me.lblFSinn10 = New System.Windows.Forms.Label
        Me.lblFDeut10 = New System.Windows.Forms.Label
        Me.lblFKrist10 = New System.Windows.Forms.Label
        Me.lblFMet10 = New System.Windows.Forms.Label
        Me.lblFSinn9 = New System.Windows.Forms.Label
        Me.lblFDeut9 = New System.Windows.Forms.Label
        Me.lblFKrist9 = New System.Windows.Forms.Label
        Me.lblFMet9 = New System.Windows.Forms.Label
        Me.lblFSinn6 = New System.Windows.Forms.Label
        Me.lblFDeut6 = New System.Windows.Forms.Label
        Me.lblFKrist6 = New System.Windows.Forms.Label
        Me.lblFMet6 = New System.Windows.Forms.Label
        Me.lblFSinn5 = New System.Windows.Forms.Label
        Me.lblFDeut5 = New System.Windows.Forms.Label
        Me.lblFKrist5 = New System.Windows.Forms.Label
        Me.lblFMet5 = New System.Windows.Forms.Label
        Me.lblFSinn4 = New System.Windows.Forms.Label
        Me.lblFDeut4 = New System.Windows.Forms.Label
        Me.lblFKrist4 = New System.Windows.Forms.Label
        Me.lblFMet4 = New System.Windows.Forms.Label
        Me.lblFSinn3 = New System.Windows.Forms.Label
        Me.lblFDeut3 = New System.Windows.Forms.Label
        Me.lblFKrist3 = New System.Windows.Forms.Label
        Me.lblFMet3 = New System.Windows.Forms.Label
        Me.Label118 = New System.Windows.Forms.Label
        Me.lblFSinn2 = New System.Windows.Forms.Label
        Me.lblFDeut2 = New System.Windows.Forms.Label
        Me.lblFKrist2 = New System.Windows.Forms.Label
        Me.lblFMet2 = New System.Windows.Forms.Label
        Me.lblFSinn8 = New System.Windows.Forms.Label
        Me.lblFDeut8 = New System.Windows.Forms.Label
        Me.lblFKrist8 = New System.Windows.Forms.Label
        Me.lblFMet8 = New System.Windows.Forms.Label
        Me.Label104 = New System.Windows.Forms.Label
        Me.Label105 = New System.Windows.Forms.Label
        Me.Label106 = New System.Windows.Forms.Label
        Me.Label112 = New System.Windows.Forms.Label
        Me.lblFSinn1 = New System.Windows.Forms.Label
        Me.lblFDeut1 = New System.Windows.Forms.Label
        Me.lblFKrist1 = New System.Windows.Forms.Label
        Me.lblFMet1 = New System.Windows.Forms.Label
        Me.Label95 = New System.Windows.Forms.Label
        Me.Label94 = New System.Windows.Forms.Label
        Me.Label93 = New System.Windows.Forms.Label
        Me.Label92 = New System.Windows.Forms.Label
        Me.Label91 = New System.Windows.Forms.Label
        Me.Label90 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.txtFStufe13 = New System.Windows.Forms.TextBox
        Me.txtFStufe12 = New System.Windows.Forms.TextBox
        Me.txtFStufe11 = New System.Windows.Forms.TextBox
        Me.txtFStufe10 = New System.Windows.Forms.TextBox
        Me.txtFStufe9 = New System.Windows.Forms.TextBox
        Me.txtFStufe8 = New System.Windows.Forms.TextBox
        Me.txtFStufe7 = New System.Windows.Forms.TextBox
        Me.txtFStufe6 = New System.Windows.Forms.TextBox
        Me.txtFStufe5 = New System.Windows.Forms.TextBox
        Me.txtFStufe4 = New System.Windows.Forms.TextBox
        Me.txtFStufe3 = New System.Windows.Forms.TextBox
        Me.txtFStufe2 = New System.Windows.Forms.TextBox
        Me.txtFStufe1 = New System.Windows.Forms.TextBox
        Me.TauschOMat = New System.Windows.Forms.TabPage
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.cmbRes = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtVmet = New System.Windows.Forms.TextBox
        Me.cmbVerh = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtVdeut = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtVkrist = New System.Windows.Forms.TextBox
        Me.lblgewverh = New System.Windows.Forms.Label
        Me.txtEing = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label130 = New System.Windows.Forms.Label
        Me.Label129 = New System.Windows.Forms.Label
        Me.lblBTranse = New System.Windows.Forms.Label
        Me.lblBtransl = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.lblErg2 = New System.Windows.Forms.Label
        Me.lblErg1 = New System.Windows.Forms.Label
        Me.txtErg2 = New System.Windows.Forms.TextBox
        Me.txtErg1 = New System.Windows.Forms.TextBox
        Me.Gravi = New System.Windows.Forms.TabPage
        Me.GroupBox39 = New System.Windows.Forms.GroupBox
        Me.txtGNani = New System.Windows.Forms.TextBox
        Me.lblGBauzSoSa = New System.Windows.Forms.Label
        Me.Label197 = New System.Windows.Forms.Label
        Me.Label195 = New System.Windows.Forms.Label
        Me.Label190 = New System.Windows.Forms.Label
        Me.lblGZeitDeutS = New System.Windows.Forms.Label
        Me.lblGZeitKristS = New System.Windows.Forms.Label
        Me.Label193 = New System.Windows.Forms.Label
        Me.Label194 = New System.Windows.Forms.Label
        Me.lblGPlan = New System.Windows.Forms.Label
        Me.lblGZeitDeutP = New System.Windows.Forms.Label
        Me.lblGZeitKristP = New System.Windows.Forms.Label
        Me.Label183 = New System.Windows.Forms.Label
        Me.Label184 = New System.Windows.Forms.Label
        Me.Label176 = New System.Windows.Forms.Label
        Me.Label180 = New System.Windows.Forms.Label
        Me.Label181 = New System.Windows.Forms.Label
        Me.Label175 = New System.Windows.Forms.Label
        Me.lblGKKrist = New System.Windows.Forms.Label
        Me.lblGKDeut = New System.Windows.Forms.Label
        Me.GroupBox38 = New System.Windows.Forms.GroupBox
        Me.lblGBenSoSa = New System.Windows.Forms.Label
        Me.Label142 = New System.Windows.Forms.Label
        Me.Label132 = New System.Windows.Forms.Label
        Me.Label172 = New System.Windows.Forms.Label
        Me.Label174 = New System.Windows.Forms.Label
        Me.lblGBenEn = New System.Windows.Forms.Label
        Me.Label168 = New System.Windows.Forms.Label
        Me.lblGGesEn = New System.Windows.Forms.Label
        Me.Label166 = New System.Windows.Forms.Label
        Me.Label146 = New System.Windows.Forms.Label
        Me.lblGSolSat = New System.Windows.Forms.Label
        Me.lblGFus = New System.Windows.Forms.Label
        Me.lblGSol = New System.Windows.Forms.Label
        Me.Label154 = New System.Windows.Forms.Label
        Me.Label158 = New System.Windows.Forms.Label
        Me.Label162 = New System.Windows.Forms.Label
        Me.GroupBox37 = New System.Windows.Forms.GroupBox
        Me.ckbGEinbez = New System.Windows.Forms.CheckBox
        Me.Label314 = New System.Windows.Forms.Label
        Me.Label313 = New System.Windows.Forms.Label
        Me.txtGDeut = New System.Windows.Forms.TextBox
        Me.txtGKrist = New System.Windows.Forms.TextBox
        Me.cmdGBerech = New System.Windows.Forms.Button
        Me.lstGAusw = New System.Windows.Forms.ListBox
        Me.Flugzeiten = New System.Windows.Forms.TabPage
        Me.GroupBox30 = New System.Windows.Forms.GroupBox
        Me.radFZiel = New System.Windows.Forms.RadioButton
        Me.radFStart = New System.Windows.Forms.RadioButton
        Me.txtFHyper = New System.Windows.Forms.TextBox
        Me.txtFImp = New System.Windows.Forms.TextBox
        Me.txtFVerb = New System.Windows.Forms.TextBox
        Me.lblFHyperColor = New System.Windows.Forms.Label
        Me.lblFImpColor = New System.Windows.Forms.Label
        Me.lblFVerbColor = New System.Windows.Forms.Label
        Me.lstEAusw1 = New System.Windows.Forms.ListBox
        Me.GroupBox22 = New System.Windows.Forms.GroupBox
        Me.lblFSpioColor = New System.Windows.Forms.Label
        Me.lblFRecColor = New System.Windows.Forms.Label
        Me.lblFKoloColor = New System.Windows.Forms.Label
        Me.lblFRipColor = New System.Windows.Forms.Label
        Me.lblFZerstColor = New System.Windows.Forms.Label
        Me.lblFBomberColor = New System.Windows.Forms.Label
        Me.lblFSchlColor = New System.Windows.Forms.Label
        Me.lblFKreuzColor = New System.Windows.Forms.Label
        Me.lblFSchwJgrColor = New System.Windows.Forms.Label
        Me.lblFLeiJgrColor = New System.Windows.Forms.Label
        Me.lblFGrTransColor = New System.Windows.Forms.Label
        Me.lblFKlTransColor = New System.Windows.Forms.Label
        Me.txtFSpio = New System.Windows.Forms.TextBox
        Me.txtFRec = New System.Windows.Forms.TextBox
        Me.txtFKolo = New System.Windows.Forms.TextBox
        Me.txtFRip = New System.Windows.Forms.TextBox
        Me.txtFZerst = New System.Windows.Forms.TextBox
        Me.txtFBomber = New System.Windows.Forms.TextBox
        Me.txtFSchlachter = New System.Windows.Forms.TextBox
        Me.txtFKreuzer = New System.Windows.Forms.TextBox
        Me.txtFshwJgr = New System.Windows.Forms.TextBox
        Me.txtFleiJgr = New System.Windows.Forms.TextBox
        Me.txtFgrTrans = New System.Windows.Forms.TextBox
        Me.txtFklTrans = New System.Windows.Forms.TextBox
        Me.GroupBox21 = New System.Windows.Forms.GroupBox
        Me.lblFZeit = New System.Windows.Forms.Label
        Me.Label379 = New System.Windows.Forms.Label
        Me.txtFbasis = New System.Windows.Forms.Label
        Me.Label128 = New System.Windows.Forms.Label
        Me.lblFentf = New System.Windows.Forms.Label
        Me.Label127 = New System.Windows.Forms.Label
        Me.lblFgeschw = New System.Windows.Forms.Label
        Me.Label126 = New System.Windows.Forms.Label
        Me.lblFDauer = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.lblFTreibst = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.GroupBox20 = New System.Windows.Forms.GroupBox
        Me.Label380 = New System.Windows.Forms.Label
        Me.Label378 = New System.Windows.Forms.Label
        Me.lblFZeits = New System.Windows.Forms.Label
        Me.Label376 = New System.Windows.Forms.Label
        Me.Label377 = New System.Windows.Forms.Label
        Me.txtFh = New System.Windows.Forms.TextBox
        Me.txtFmin = New System.Windows.Forms.TextBox
        Me.txtFsec = New System.Windows.Forms.TextBox
        Me.radFMond = New System.Windows.Forms.RadioButton
        Me.radFPlan = New System.Windows.Forms.RadioButton
        Me.cmdFClr = New System.Windows.Forms.Button
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.cmbFproz = New System.Windows.Forms.ComboBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.txtGalae = New System.Windows.Forms.TextBox
        Me.txtSyse = New System.Windows.Forms.TextBox
        Me.txtPlane = New System.Windows.Forms.TextBox
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.txtGalas = New System.Windows.Forms.TextBox
        Me.txtSyss = New System.Windows.Forms.TextBox
        Me.txtPlans = New System.Windows.Forms.TextBox
        Me.cmdFBerechnen = New System.Windows.Forms.Button
        Me.Allgemein = New System.Windows.Forms.TabPage
        Me.GroupBox63 = New System.Windows.Forms.GroupBox
        Me.GroupBox45 = New System.Windows.Forms.GroupBox
        Me.GroupBox44 = New System.Windows.Forms.GroupBox
        Me.Label137 = New System.Windows.Forms.Label
        Me.Label143 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.GroupBox62 = New System.Windows.Forms.GroupBox
        Me.Einheitenrech = New System.Windows.Forms.TabPage
        Me.GroupBox27 = New System.Windows.Forms.GroupBox
        Me.lstEAusw = New System.Windows.Forms.ListBox
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.lstAuswahl = New System.Windows.Forms.ListBox
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.lblKRentab = New System.Windows.Forms.Label
        Me.lblRentab = New System.Windows.Forms.Label
        Me.lblKEnbed = New System.Windows.Forms.Label
        Me.lblPlusen = New System.Windows.Forms.Label
        Me.lblKProd = New System.Windows.Forms.Label
        Me.lblKProdl = New System.Windows.Forms.Label
        Me.lblKDeut = New System.Windows.Forms.Label
        Me.lblKKrist = New System.Windows.Forms.Label
        Me.lblKMet = New System.Windows.Forms.Label
        Me.lblProdzeit = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.txtMaxtemp = New System.Windows.Forms.TextBox
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.lblstaz = New System.Windows.Forms.Label
        Me.txtForschung = New System.Windows.Forms.TextBox
        Me.txtRaumsch = New System.Windows.Forms.TextBox
        Me.txtNani = New System.Windows.Forms.TextBox
        Me.txtRobot = New System.Windows.Forms.TextBox
        Me.txtStufe = New System.Windows.Forms.TextBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.ratMond = New System.Windows.Forms.RadioButton
        Me.radGebäude = New System.Windows.Forms.RadioButton
        Me.radForschung = New System.Windows.Forms.RadioButton
        Me.radFlotte = New System.Windows.Forms.RadioButton
        Me.RatVerteidigung = New System.Windows.Forms.RadioButton
        Me.cmdEBerech = New System.Windows.Forms.Button
        Me.Produktion = New System.Windows.Forms.TabPage
        Me.GroupBox26 = New System.Windows.Forms.GroupBox
        Me.lblPDeuth = New System.Windows.Forms.Label
        Me.Label113 = New System.Windows.Forms.Label
        Me.lblPKristh = New System.Windows.Forms.Label
        Me.Label111 = New System.Windows.Forms.Label
        Me.lblPMeth = New System.Windows.Forms.Label
        Me.Label109 = New System.Windows.Forms.Label
        Me.GroupBox25 = New System.Windows.Forms.GroupBox
        Me.Label156 = New System.Windows.Forms.Label
        Me.txtPtage = New System.Windows.Forms.TextBox
        Me.Label108 = New System.Windows.Forms.Label
        Me.Label107 = New System.Windows.Forms.Label
        Me.txtPstunde = New System.Windows.Forms.TextBox
        Me.cmdPBerech = New System.Windows.Forms.Button
        Me.GroupBox24 = New System.Windows.Forms.GroupBox
        Me.lblProdDA9 = New System.Windows.Forms.Label
        Me.lblProdKA9 = New System.Windows.Forms.Label
        Me.lblProdMA9 = New System.Windows.Forms.Label
        Me.lblProdAP9 = New System.Windows.Forms.Label
        Me.lblProdDA8 = New System.Windows.Forms.Label
        Me.lblProdKA8 = New System.Windows.Forms.Label
        Me.lblProdMA8 = New System.Windows.Forms.Label
        Me.lblProdAP8 = New System.Windows.Forms.Label
        Me.lblProdDA7 = New System.Windows.Forms.Label
        Me.lblProdKA7 = New System.Windows.Forms.Label
        Me.lblProdMA7 = New System.Windows.Forms.Label
        Me.lblProdAP7 = New System.Windows.Forms.Label
        Me.lblProdDA6 = New System.Windows.Forms.Label
        Me.lblProdKA6 = New System.Windows.Forms.Label
        Me.lblProdMA6 = New System.Windows.Forms.Label
        Me.lblProdAP6 = New System.Windows.Forms.Label
        Me.lblProdDA5 = New System.Windows.Forms.Label
        Me.lblProdKA5 = New System.Windows.Forms.Label
        Me.lblProdMA5 = New System.Windows.Forms.Label
        Me.lblProdAP5 = New System.Windows.Forms.Label
        Me.lblProdDA4 = New System.Windows.Forms.Label
        Me.lblProdKA4 = New System.Windows.Forms.Label
        Me.lblProdMA4 = New System.Windows.Forms.Label
        Me.lblProdAP4 = New System.Windows.Forms.Label
        Me.lblProdDA3 = New System.Windows.Forms.Label
        Me.lblProdKA3 = New System.Windows.Forms.Label
        Me.lblProdMA3 = New System.Windows.Forms.Label
        Me.lblProdAP3 = New System.Windows.Forms.Label
        Me.lblProdDA2 = New System.Windows.Forms.Label
        Me.lblProdKA2 = New System.Windows.Forms.Label
        Me.lblProdMA2 = New System.Windows.Forms.Label
        Me.lblProdAP2 = New System.Windows.Forms.Label
        Me.lblProdDA1 = New System.Windows.Forms.Label
        Me.lblProdKA1 = New System.Windows.Forms.Label
        Me.lblProdMA1 = New System.Windows.Forms.Label
        Me.lblProdAP1 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.Mond = New System.Windows.Forms.TabPage
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.Label52 = New System.Windows.Forms.Label
        Me.lblmbereich = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.txtMstufe = New System.Windows.Forms.TextBox
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.lblMrz = New System.Windows.Forms.Label
        Me.lblMmz = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.cmdMberech = New System.Windows.Forms.Button
        Me.txtMrips = New System.Windows.Forms.TextBox
        Me.txtMgrösse = New System.Windows.Forms.TextBox
        Me.Statistik = New System.Windows.Forms.TabPage
        Me.GroupBox35 = New System.Windows.Forms.GroupBox
        Me.lblSZerstF = New System.Windows.Forms.Label
        Me.lblSBomberF = New System.Windows.Forms.Label
        Me.lblSSchlachterF = New System.Windows.Forms.Label
        Me.lblSKreuzF = New System.Windows.Forms.Label
        Me.lblSSchwJgrF = New System.Windows.Forms.Label
        Me.lblSLJgrF = New System.Windows.Forms.Label
        Me.GroupBox32 = New System.Windows.Forms.GroupBox
        Me.lblSZerst = New System.Windows.Forms.Label
        Me.Label161 = New System.Windows.Forms.Label
        Me.lblSBomber = New System.Windows.Forms.Label
        Me.Label159 = New System.Windows.Forms.Label
        Me.lblSSchlachter = New System.Windows.Forms.Label
        Me.Label157 = New System.Windows.Forms.Label
        Me.lblSKreuz = New System.Windows.Forms.Label
        Me.Label133 = New System.Windows.Forms.Label
        Me.lblSSchwJgr = New System.Windows.Forms.Label
        Me.Label131 = New System.Windows.Forms.Label
        Me.lblSLJgr = New System.Windows.Forms.Label
        Me.Label125 = New System.Windows.Forms.Label
        Me.GroupBox31 = New System.Windows.Forms.GroupBox
        Me.lblStatsHelp = New System.Windows.Forms.Label
        Me.lblSTage = New System.Windows.Forms.Label
        Me.lblSStunden = New System.Windows.Forms.Label
        Me.Label147 = New System.Windows.Forms.Label
        Me.Label148 = New System.Windows.Forms.Label
        Me.Label149 = New System.Windows.Forms.Label
        Me.lblSBerech = New System.Windows.Forms.Button
        Me.lstSAusw = New System.Windows.Forms.ListBox
        Me.GroupBox33 = New System.Windows.Forms.GroupBox
        Me.lblSPlasma = New System.Windows.Forms.Label
        Me.Label163 = New System.Windows.Forms.Label
        Me.lblSGauss = New System.Windows.Forms.Label
        Me.Label165 = New System.Windows.Forms.Label
        Me.lblSIonen = New System.Windows.Forms.Label
        Me.Label167 = New System.Windows.Forms.Label
        Me.lblSschwL = New System.Windows.Forms.Label
        Me.Label169 = New System.Windows.Forms.Label
        Me.lblLLaser = New System.Windows.Forms.Label
        Me.Label171 = New System.Windows.Forms.Label
        Me.lblSRacks = New System.Windows.Forms.Label
        Me.Label173 = New System.Windows.Forms.Label
        Me.grbSName = New System.Windows.Forms.GroupBox
        Me.lblSDeut = New System.Windows.Forms.Label
        Me.Label153 = New System.Windows.Forms.Label
        Me.lblSKrist = New System.Windows.Forms.Label
        Me.Label155 = New System.Windows.Forms.Label
        Me.lblSMet = New System.Windows.Forms.Label
        Me.Label160 = New System.Windows.Forms.Label
        Me.GroupBox36 = New System.Windows.Forms.GroupBox
        Me.lblSPlasmaF = New System.Windows.Forms.Label
        Me.lblSGaussF = New System.Windows.Forms.Label
        Me.lblSIonenF = New System.Windows.Forms.Label
        Me.lblSschwLF = New System.Windows.Forms.Label
        Me.lblLLaserF = New System.Windows.Forms.Label
        Me.lblSRacksF = New System.Windows.Forms.Label
        Me.TransenKalk = New System.Windows.Forms.TabPage
        Me.GroupBox34 = New System.Windows.Forms.GroupBox
        Me.rdbSchiff3 = New System.Windows.Forms.RadioButton
        Me.rdbSchiff2 = New System.Windows.Forms.RadioButton
        Me.rdbSchiff1 = New System.Windows.Forms.RadioButton
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.cmdTKberech = New System.Windows.Forms.Button
        Me.Label29 = New System.Windows.Forms.Label
        Me.lblTKbtrans = New System.Windows.Forms.Label
        Me.lblTKSum = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtTKdeut = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtTKkrist = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtTKmet = New System.Windows.Forms.TextBox
        Me.Export = New System.Windows.Forms.TabPage
        Me.GroupBox54 = New System.Windows.Forms.GroupBox
        Me.txtbbbox = New System.Windows.Forms.RichTextBox
        Me.Punkte2 = New System.Windows.Forms.TabPage
        Me.GroupBox51 = New System.Windows.Forms.GroupBox
        Me.Label250 = New System.Windows.Forms.Label
        Me.Label252 = New System.Windows.Forms.Label
        Me.Label253 = New System.Windows.Forms.Label
        Me.Label254 = New System.Windows.Forms.Label
        Me.Label255 = New System.Windows.Forms.Label
        Me.Label273 = New System.Windows.Forms.Label
        Me.Label243 = New System.Windows.Forms.Label
        Me.Label244 = New System.Windows.Forms.Label
        Me.Label245 = New System.Windows.Forms.Label
        Me.Label246 = New System.Windows.Forms.Label
        Me.Label247 = New System.Windows.Forms.Label
        Me.Label249 = New System.Windows.Forms.Label
        Me.lblPu12 = New System.Windows.Forms.Label
        Me.lblPu11 = New System.Windows.Forms.Label
        Me.lblPu10 = New System.Windows.Forms.Label
        Me.lblPu9 = New System.Windows.Forms.Label
        Me.lblPu8 = New System.Windows.Forms.Label
        Me.lblPu7 = New System.Windows.Forms.Label
        Me.lblPu6 = New System.Windows.Forms.Label
        Me.lblPu5 = New System.Windows.Forms.Label
        Me.lblPu4 = New System.Windows.Forms.Label
        Me.lblPu3 = New System.Windows.Forms.Label
        Me.lblPu2 = New System.Windows.Forms.Label
        Me.lblPu1 = New System.Windows.Forms.Label
        Me.Label292 = New System.Windows.Forms.Label
        Me.Label302 = New System.Windows.Forms.Label
        Me.GroupBox50 = New System.Windows.Forms.GroupBox
        Me.lblPuFo14 = New System.Windows.Forms.Label
        Me.Label177 = New System.Windows.Forms.Label
        Me.lblPuFo13 = New System.Windows.Forms.Label
        Me.lblPuFo12 = New System.Windows.Forms.Label
        Me.lblPuFo11 = New System.Windows.Forms.Label
        Me.lblPuFo10 = New System.Windows.Forms.Label
        Me.lblPuFo9 = New System.Windows.Forms.Label
        Me.Label251 = New System.Windows.Forms.Label
        Me.Label256 = New System.Windows.Forms.Label
        Me.Label257 = New System.Windows.Forms.Label
        Me.Label259 = New System.Windows.Forms.Label
        Me.Label260 = New System.Windows.Forms.Label
        Me.Label261 = New System.Windows.Forms.Label
        Me.Label262 = New System.Windows.Forms.Label
        Me.lblPuFo8 = New System.Windows.Forms.Label
        Me.lblPuFo7 = New System.Windows.Forms.Label
        Me.lblPuFo6 = New System.Windows.Forms.Label
        Me.lblPuFo5 = New System.Windows.Forms.Label
        Me.lblPuFo4 = New System.Windows.Forms.Label
        Me.lblPuFo3 = New System.Windows.Forms.Label
        Me.lblPuFo2 = New System.Windows.Forms.Label
        Me.lblPuFo1 = New System.Windows.Forms.Label
        Me.Label225 = New System.Windows.Forms.Label
        Me.Label226 = New System.Windows.Forms.Label
        Me.Label227 = New System.Windows.Forms.Label
        Me.Label232 = New System.Windows.Forms.Label
        Me.Label233 = New System.Windows.Forms.Label
        Me.Label234 = New System.Windows.Forms.Label
        Me.Label235 = New System.Windows.Forms.Label
        Me.Label236 = New System.Windows.Forms.Label
        Me.Label220 = New System.Windows.Forms.Label
        Me.Label239 = New System.Windows.Forms.Label
        Me.GroupBox52 = New System.Windows.Forms.GroupBox
        Me.Label312 = New System.Windows.Forms.Label
        Me.lblPuGes = New System.Windows.Forms.Label
        Me.Label310 = New System.Windows.Forms.Label
        Me.lblPuGesFlo = New System.Windows.Forms.Label
        Me.Label308 = New System.Windows.Forms.Label
        Me.lblPuGesFor = New System.Windows.Forms.Label
        Me.Label306 = New System.Windows.Forms.Label
        Me.lblPuGesPlan = New System.Windows.Forms.Label
        Me.Label303 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.ContextMenu1 = New System.Windows.Forms.ContextMenu()
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.MenuItem2 = New System.Windows.Forms.MenuItem()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu()
        Me.MenuItem3 = New System.Windows.Forms.MenuItem()
        Me.mitLaden = New System.Windows.Forms.MenuItem()
        Me.MenuItem5 = New System.Windows.Forms.MenuItem()
        Me.mitSpeichern = New System.Windows.Forms.MenuItem()
        Me.mitSpeichernunter = New System.Windows.Forms.MenuItem()
        Me.MenuItem6 = New System.Windows.Forms.MenuItem()
        Me.mitBeenden = New System.Windows.Forms.MenuItem()
        Me.MenuItem7 = New System.Windows.Forms.MenuItem()
        Me.mitPreloader = New System.Windows.Forms.MenuItem()
        Me.MenuItem8 = New System.Windows.Forms.MenuItem()
        Me.mitexport = New System.Windows.Forms.MenuItem()
        Me.MenuItem11 = New System.Windows.Forms.MenuItem()
        Me.miteinstellungen = New System.Windows.Forms.MenuItem()
        Me.MenuItem13 = New System.Windows.Forms.MenuItem()
        Me.mitVCheck = New System.Windows.Forms.MenuItem()
        Me.MenuItem4 = New System.Windows.Forms.MenuItem()
        Me.mitAllgemein = New System.Windows.Forms.MenuItem()
        Me.MenuItem10 = New System.Windows.Forms.MenuItem()
        Me.mitInfo = New System.Windows.Forms.MenuItem()
        Me.MenuItem12 = New System.Windows.Forms.MenuItem()
        Me.mitHilfe = New System.Windows.Forms.MenuItem()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.StatusBar1 = New System.Windows.Forms.StatusBar()
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel()
        Me.StatusBarProzess = New System.Windows.Forms.StatusBarPanel()
        Me.StatusBarCount = New System.Windows.Forms.StatusBarPanel()
        Me.StatusBarCount2 = New System.Windows.Forms.StatusBarPanel()
        Me.StatusBarVersion = New System.Windows.Forms.StatusBarPanel()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.mitAltLaden = New System.Windows.Forms.MenuItem()
        Me.TabControl1.SuspendLayout()
        Me.Plandaten1.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.Plandaten2.SuspendLayout()
        Me.GroupBox29.SuspendLayout()
        Me.Monddaten.SuspendLayout()
        Me.GroupBox56.SuspendLayout()
        Me.Einstellungen.SuspendLayout()
        Me.GroupBox64.SuspendLayout()
        Me.GroupBox43.SuspendLayout()
        Me.GroupBox42.SuspendLayout()
        Me.GroupBox41.SuspendLayout()
        Me.GroupBox40.SuspendLayout()
        Me.MondVerteid.SuspendLayout()
        Me.GroupBox57.SuspendLayout()
        Me.MondFlotte.SuspendLayout()
        Me.GroupBox58.SuspendLayout()
        Me.Energie.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.Plandaten3.SuspendLayout()
        Me.GroupBox48.SuspendLayout()
        Me.Flotte.SuspendLayout()
        Me.GroupBox53.SuspendLayout()
        Me.Help.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.Punkte1.SuspendLayout()
        Me.GroupBox49.SuspendLayout()
        Me.CountDown.SuspendLayout()
        Me.GroupBox59.SuspendLayout()
        Me.GroupBox60.SuspendLayout()
        Me.GroupBox61.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.Übersicht.SuspendLayout()
        Me.GroupBox55.SuspendLayout()
        Me.GroupBox47.SuspendLayout()
        Me.GroupBox46.SuspendLayout()
        Me.Forschung.SuspendLayout()
        Me.GroupBox28.SuspendLayout()
        Me.TauschOMat.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Gravi.SuspendLayout()
        Me.GroupBox39.SuspendLayout()
        Me.GroupBox38.SuspendLayout()
        Me.GroupBox37.SuspendLayout()
        Me.Flugzeiten.SuspendLayout()
        Me.GroupBox30.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.Allgemein.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.Einheitenrech.SuspendLayout()
        Me.GroupBox27.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.Produktion.SuspendLayout()
        Me.GroupBox26.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        Me.Mond.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.Statistik.SuspendLayout()
        Me.GroupBox35.SuspendLayout()
        Me.GroupBox32.SuspendLayout()
        Me.GroupBox31.SuspendLayout()
        Me.GroupBox33.SuspendLayout()
        Me.grbSName.SuspendLayout()
        Me.GroupBox36.SuspendLayout()
        Me.TransenKalk.SuspendLayout()
        Me.GroupBox34.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.Export.SuspendLayout()
        Me.GroupBox54.SuspendLayout()
        Me.Punkte2.SuspendLayout()
        Me.GroupBox51.SuspendLayout()
        Me.GroupBox50.SuspendLayout()
        Me.GroupBox52.SuspendLayout()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarProzess, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarCount2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarVersion, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.Plandaten1)
        Me.TabControl1.Controls.Add(Me.Plandaten2)
        Me.TabControl1.Controls.Add(Me.Monddaten)
        Me.TabControl1.Controls.Add(Me.Einstellungen)
        Me.TabControl1.Controls.Add(Me.MondVerteid)
        Me.TabControl1.Controls.Add(Me.MondFlotte)
        Me.TabControl1.Controls.Add(Me.Energie)
        Me.TabControl1.Controls.Add(Me.Plandaten3)
        Me.TabControl1.Controls.Add(Me.Flotte)
        Me.TabControl1.Controls.Add(Me.Help)
        Me.TabControl1.Controls.Add(Me.Punkte1)
        Me.TabControl1.Controls.Add(Me.CountDown)
        Me.TabControl1.Controls.Add(Me.Übersicht)
        Me.TabControl1.Controls.Add(Me.Forschung)
        Me.TabControl1.Controls.Add(Me.TauschOMat)
        Me.TabControl1.Controls.Add(Me.Gravi)
        Me.TabControl1.Controls.Add(Me.Flugzeiten)
        Me.TabControl1.Controls.Add(Me.Allgemein)
        Me.TabControl1.Controls.Add(Me.Einheitenrech)
        Me.TabControl1.Controls.Add(Me.Produktion)
        Me.TabControl1.Controls.Add(Me.Mond)
        Me.TabControl1.Controls.Add(Me.Statistik)
        Me.TabControl1.Controls.Add(Me.TransenKalk)
        Me.TabControl1.Controls.Add(Me.Export)
        Me.TabControl1.Controls.Add(Me.Punkte2)
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(864, 408)
        Me.TabControl1.TabIndex = 0
        '
        'Plandaten1
        '
        Me.Plandaten1.Controls.Add(Me.GroupBox23)
        Me.Plandaten1.Location = New System.Drawing.Point(4, 40)
        Me.Plandaten1.Name = "Plandaten1"
        Me.Plandaten1.Size = New System.Drawing.Size(856, 364)
        Me.Plandaten1.TabIndex = 9
        Me.Plandaten1.Text = "Planetendaten1"
        '
        'GroupBox23
        '
        Me.GroupBox23.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox23.Controls.Add(Me.Label287)
        Me.GroupBox23.Controls.Add(Me.lblPSchnitt8)
        Me.GroupBox23.Controls.Add(Me.lblPSchnitt7)
        Me.GroupBox23.Controls.Add(Me.lblPSchnitt6)
        Me.GroupBox23.Controls.Add(Me.lblPSchnitt5)
        Me.GroupBox23.Controls.Add(Me.lblPSchnitt4)
        Me.GroupBox23.Controls.Add(Me.lblPSchnitt3)
        Me.GroupBox23.Controls.Add(Me.lblPSchnitt2)
        Me.GroupBox23.Controls.Add(Me.Label124)
        Me.GroupBox23.Controls.Add(Me.Label123)
        Me.GroupBox23.Controls.Add(Me.Label122)
        Me.GroupBox23.Controls.Add(Me.Label121)
        Me.GroupBox23.Controls.Add(Me.Label120)
        Me.GroupBox23.Controls.Add(Me.Label119)
        Me.GroupBox23.Controls.Add(Me.Label117)
        Me.GroupBox23.Controls.Add(Me.Label116)
        Me.GroupBox23.Controls.Add(Me.Label115)
        Me.GroupBox23.Controls.Add(Me.Label114)
        Me.GroupBox23.Controls.Add(Me.Label110)
        Me.GroupBox23.Controls.Add(Me.Label103)
        Me.GroupBox23.Controls.Add(Me.Label102)
        Me.GroupBox23.Controls.Add(Me.Label101)
        Me.GroupBox23.Controls.Add(Me.Label99)
        Me.GroupBox23.Controls.Add(Me.Label98)
        Me.GroupBox23.Controls.Add(Me.Label97)
        Me.GroupBox23.Controls.Add(Me.Label96)
        Me.GroupBox23.Controls.Add(Me.txtPlan9)
        Me.GroupBox23.Controls.Add(Me.txtSys9)
        Me.GroupBox23.Controls.Add(Me.txtGala9)
        Me.GroupBox23.Controls.Add(Me.txtPlan8)
        Me.GroupBox23.Controls.Add(Me.txtSys8)
        Me.GroupBox23.Controls.Add(Me.txtGala8)
        Me.GroupBox23.Controls.Add(Me.txtPlan7)
        Me.GroupBox23.Controls.Add(Me.txtSys7)
        Me.GroupBox23.Controls.Add(Me.txtGala7)
        Me.GroupBox23.Controls.Add(Me.txtPlan6)
        Me.GroupBox23.Controls.Add(Me.txtSys6)
        Me.GroupBox23.Controls.Add(Me.txtGala6)
        Me.GroupBox23.Controls.Add(Me.txtPlan5)
        Me.GroupBox23.Controls.Add(Me.txtSys5)
        Me.GroupBox23.Controls.Add(Me.txtGala5)
        Me.GroupBox23.Controls.Add(Me.txtPlan4)
        Me.GroupBox23.Controls.Add(Me.txtSys4)
        Me.GroupBox23.Controls.Add(Me.txtGala4)
        Me.GroupBox23.Controls.Add(Me.txtPlan3)
        Me.GroupBox23.Controls.Add(Me.txtSys3)
        Me.GroupBox23.Controls.Add(Me.txtGala3)
        Me.GroupBox23.Controls.Add(Me.txtPlan2)
        Me.GroupBox23.Controls.Add(Me.txtSys2)
        Me.GroupBox23.Controls.Add(Me.txtGala2)
        Me.GroupBox23.Controls.Add(Me.Label77)
        Me.GroupBox23.Controls.Add(Me.txtPlan1)
        Me.GroupBox23.Controls.Add(Me.txtSys1)
        Me.GroupBox23.Controls.Add(Me.txtGala1)
        Me.GroupBox23.Controls.Add(Me.txtProdF9)
        Me.GroupBox23.Controls.Add(Me.txtProdF8)
        Me.GroupBox23.Controls.Add(Me.txtProdF7)
        Me.GroupBox23.Controls.Add(Me.txtProdF6)
        Me.GroupBox23.Controls.Add(Me.txtProdF5)
        Me.GroupBox23.Controls.Add(Me.txtProdF4)
        Me.GroupBox23.Controls.Add(Me.txtProdF3)
        Me.GroupBox23.Controls.Add(Me.txtProdF2)
        Me.GroupBox23.Controls.Add(Me.Label72)
        Me.GroupBox23.Controls.Add(Me.txtProdF1)
        Me.GroupBox23.Controls.Add(Me.txtProdN9)
        Me.GroupBox23.Controls.Add(Me.txtProdRa9)
        Me.GroupBox23.Controls.Add(Me.txtProdRo9)
        Me.GroupBox23.Controls.Add(Me.txtProdN8)
        Me.GroupBox23.Controls.Add(Me.txtProdRa8)
        Me.GroupBox23.Controls.Add(Me.txtProdRo8)
        Me.GroupBox23.Controls.Add(Me.txtProdN7)
        Me.GroupBox23.Controls.Add(Me.txtProdRa7)
        Me.GroupBox23.Controls.Add(Me.txtProdRo7)
        Me.GroupBox23.Controls.Add(Me.txtProdN6)
        Me.GroupBox23.Controls.Add(Me.txtProdRa6)
        Me.GroupBox23.Controls.Add(Me.txtProdRo6)
        Me.GroupBox23.Controls.Add(Me.txtProdN5)
        Me.GroupBox23.Controls.Add(Me.txtProdRa5)
    End Sub
#End Region
End Class
