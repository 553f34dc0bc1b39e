' Prepares the main form when it loads. It calls Tabcon, sets default text in a few controls, and
' turns off Timer1. It then gathers the designer-created controls into arrays, so other code can
' reach the control for a given slot by index rather than by name. Most arrays hold nine controls
' in the same order, so one index picks the same slot in every group; a few hold twelve, fourteen
' or fifteen. Once the arrays exist, it loads saved options, may load a data file and run PreCalc,
' stores the shown version text in the user's settings, and adds a tooltip.
Imports System
Imports Microsoft.VisualBasic.Compatibility

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Runs once when the form's Load event fires, before the form is first shown. The control
    ''' arrays are filled here, ahead of the calls to OptionenLaden, DatenLaden and PreCalc, so any
    ''' of those that index the arrays find them already filled.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Tabcon is called first, before any control text is set or any arrays are built.
        Tabcon()
        ' Setting Text, rather than choosing an item by index, gives the combo box this starting
        ' text even if the list has no such item.
        cmbRes.Text = "Deuterium"
        ' The same text is read back near the end of this handler and written to the user's
        ' settings, so changing it here changes the stored value too.
        StatusBarVersion.Text = "Version 0.66 BETA"
        ' Timer1 is forced off at startup, so its Tick handler cannot run until some other code
        ' turns the timer back on.
        Timer1.[Enabled] = False

        Dim sFile As Object = "C:\WINDOWS\Media\tada.wav"
        Dim sFile3 As Object = "C:\WINDOWS\Media\ringin.wav"
        Dim sFile4 As Object = "C:\WINDOWS\Media\notify.wav"
        Dim sFile5 As Object = "C:\WINDOWS\Media\chimes.wav"
        Dim sFile6 As Object = "C:\WINDOWS\Media\CTDSound.wav"
        ' Each array lists its controls in numeric order, and VB arrays start at index 0. So
        ' control N sits at index N-1: m_LblPlan(0) is lblProdAP1 and m_LblPlan(8) is lblProdAP9.
        ' Every nine-element array below follows this rule, which lets one index pick the same
        ' slot across all of them.
        m_LblPlan = New Label() {lblProdAP1, lblProdAP2, lblProdAP3, lblProdAP4, lblProdAP5, lblProdAP6, lblProdAP7, lblProdAP8, lblProdAP9}
        m_LblAMet = New Label() {lblProdMA1, lblProdMA2, lblProdMA3, lblProdMA4, lblProdMA5, lblProdMA6, lblProdMA7, lblProdMA8, lblProdMA9}
        m_LblAKrist = New Label() {lblProdKA1, lblProdKA2, lblProdKA3, lblProdKA4, lblProdKA5, lblProdKA6, lblProdKA7, lblProdKA8, lblProdKA9}
        m_LblADeut = New Label() {lblProdDA1, lblProdDA2, lblProdDA3, lblProdDA4, lblProdDA5, lblProdDA6, lblProdDA7, lblProdDA8, lblProdDA9}

        ' These nine-element TextBox groups share the slot order of the label arrays above. For
        ' example, slot 3 is txtProdP3 in m_TextPlan and txtProdM3 in m_TextPMet, both at index 2.
        ' Reordering the items in any one list would make index-based code mix data between slots.
        m_TextPlan = New TextBox() {txtProdP1, txtProdP2, txtProdP3, txtProdP4, txtProdP5, txtProdP6, txtProdP7, txtProdP8, txtProdP9}
        m_TextPMet = New TextBox() {txtProdM1, txtProdM2, txtProdM3, txtProdM4, txtProdM5, txtProdM6, txtProdM7, txtProdM8, txtProdM9}
        m_TextPKrist = New TextBox() {txtProdK1, txtProdK2, txtProdK3, txtProdK4, txtProdK5, txtProdK6, txtProdK7, txtProdK8, txtProdK9}
        m_TextPDeut = New TextBox() {txtProdD1, txtProdD2, txtProdD3, txtProdD4, txtProdD5, txtProdD6, txtProdD7, txtProdD8, txtProdD9}
        m_TextPTemp = New TextBox() {txtProdT1, txtProdT2, txtProdT3, txtProdT4, txtProdT5, txtProdT6, txtProdT7, txtProdT8, txtProdT9}
        m_TextPRo = New TextBox() {txtProdRo1, txtProdRo2, txtProdRo3, txtProdRo4, txtProdRo5, txtProdRo6, txtProdRo7, txtProdRo8, txtProdRo9}
        m_TextPRa = New TextBox() {txtProdRa1, txtProdRa2, txtProdRa3, txtProdRa4, txtProdRa5, txtProdRa6, txtProdRa7, txtProdRa8, txtProdRa9}
        m_TextPNa = New TextBox() {txtProdN1, txtProdN2, txtProdN3, txtProdN4, txtProdN5, txtProdN6, txtProdN7, txtProdN8, txtProdN9}
        m_TextPFo = New TextBox() {txtProdF1, txtProdF2, txtProdF3, txtProdF4, txtProdF5, txtProdF6, txtProdF7, txtProdF8, txtProdF9}
        ' m_TextKGala, m_TextKSys and m_TextKPlan use the txtGala, txtSys and txtPlan controls,
        ' again with the same nine-slot indexing.
        m_TextKGala = New TextBox() {txtGala1, txtGala2, txtGala3, txtGala4, txtGala5, txtGala6, txtGala7, txtGala8, txtGala9}
        m_TextKSys = New TextBox() {txtSys1, txtSys2, txtSys3, txtSys4, txtSys5, txtSys6, txtSys7, txtSys8, txtSys9}
        m_TextKPlan = New TextBox() {txtPlan1, txtPlan2, txtPlan3, txtPlan4, txtPlan5, txtPlan6, txtPlan7, txtPlan8, txtPlan9}

        ' A second nine-label group, built from the lblProdBP controls. It is separate from
        ' m_LblPlan, so the two can be filled on their own.
        m_LblPlan2 = New Label() {lblProdBP1, lblProdBP2, lblProdBP3, lblProdBP4, lblProdBP5, lblProdBP6, lblProdBP7, lblProdBP8, lblProdBP9}

        ' Nine-element TextBox groups built from the txtProdSo through txtProdRSp controls,
        ' indexed from 0 like the groups above.
        m_TextPSo = New TextBox() {txtProdSo1, txtProdSo2, txtProdSo3, txtProdSo4, txtProdSo5, txtProdSo6, txtProdSo7, txtProdSo8, txtProdSo9}
        m_TextPFu = New TextBox() {txtProdFu1, txtProdFu2, txtProdFu3, txtProdFu4, txtProdFu5, txtProdFu6, txtProdFu7, txtProdFu8, txtProdFu9}
        m_TextPSSat = New TextBox() {txtProdSSat1, txtProdSSat2, txtProdSSat3, txtProdSSat4, txtProdSSat5, txtProdSSat6, txtProdSSat7, txtProdSSat8, txtProdSSat9}
        m_TextPMSp = New TextBox() {txtProdMSp1, txtProdMSp2, txtProdMSp3, txtProdMSp4, txtProdMSp5, txtProdMSp6, txtProdMSp7, txtProdMSp8, txtProdMSp9}
        m_TextPKSp = New TextBox() {txtProdKSp1, txtProdKSp2, txtProdKSp3, txtProdKSp4, txtProdKSp5, txtProdKSp6, txtProdKSp7, txtProdKSp8, txtProdKSp9}
        m_TextPDSp = New TextBox() {txtProdDSp1, txtProdDSp2, txtProdDSp3, txtProdDSp4, txtProdDSp5, txtProdDSp6, txtProdDSp7, txtProdDSp8, txtProdDSp9}
        m_TextPTerSp = New TextBox() {txtProdTerSp1, txtProdTerSp2, txtProdTerSp3, txtProdTerSp4, txtProdTerSp5, txtProdTerSp6, txtProdTerSp7, txtProdTerSp8, txtProdTerSp9}
        m_TextPAdSp = New TextBox() {txtProdAdSp1, txtProdAdSp2, txtProdAdSp3, txtProdAdSp4, txtProdAdSp5, txtProdAdSp6, txtProdAdSp7, txtProdAdSp8, txtProdAdSp9}
        m_TextPRSp = New TextBox() {txtProdRSp1, txtProdRSp2, txtProdRSp3, txtProdRSp4, txtProdRSp5, txtProdRSp6, txtProdRSp7, txtProdRSp8, txtProdRSp9}

        ' Another nine-label group, taken from the lblPlan3P controls.
        m_LblPlan3 = New Label() {lblPlan3P1, lblPlan3P2, lblPlan3P3, lblPlan3P4, lblPlan3P5, lblPlan3P6, lblPlan3P7, lblPlan3P8, lblPlan3P9}

        ' The m_TextP3 groups, from m_TextP3Ra to m_TextP3In, each wrap nine TextBoxes in the same
        ' slot order. Note that m_TextP3PL holds the controls spelled txtP3Pl.
        m_TextP3Ra = New TextBox() {txtP3Ra1, txtP3Ra2, txtP3Ra3, txtP3Ra4, txtP3Ra5, txtP3Ra6, txtP3Ra7, txtP3Ra8, txtP3Ra9}
        m_TextP3LL = New TextBox() {txtP3LL1, txtP3LL2, txtP3LL3, txtP3LL4, txtP3LL5, txtP3LL6, txtP3LL7, txtP3LL8, txtP3LL9}
        m_TextP3SL = New TextBox() {txtP3SL1, txtP3SL2, txtP3SL3, txtP3SL4, txtP3SL5, txtP3SL6, txtP3SL7, txtP3SL8, txtP3SL9}
        m_TextP3Ga = New TextBox() {txtP3Ga1, txtP3Ga2, txtP3Ga3, txtP3Ga4, txtP3Ga5, txtP3Ga6, txtP3Ga7, txtP3Ga8, txtP3Ga9}
        m_TextP3Io = New TextBox() {txtP3Io1, txtP3Io2, txtP3Io3, txtP3Io4, txtP3Io5, txtP3Io6, txtP3Io7, txtP3Io8, txtP3Io9}
        m_TextP3PL = New TextBox() {txtP3Pl1, txtP3Pl2, txtP3Pl3, txtP3Pl4, txtP3Pl5, txtP3Pl6, txtP3Pl7, txtP3Pl8, txtP3Pl9}
        m_TextP3GS = New TextBox() {txtP3GS1, txtP3GS2, txtP3GS3, txtP3GS4, txtP3GS5, txtP3GS6, txtP3GS7, txtP3GS8, txtP3GS9}
        m_TextP3KS = New TextBox() {txtP3KS1, txtP3KS2, txtP3KS3, txtP3KS4, txtP3KS5, txtP3KS6, txtP3KS7, txtP3KS8, txtP3KS9}
        m_TextP3Ab = New TextBox() {txtP3Ab1, txtP3Ab2, txtP3Ab3, txtP3Ab4, txtP3Ab5, txtP3Ab6, txtP3Ab7, txtP3Ab8, txtP3Ab9}
        m_TextP3In = New TextBox() {txtP3In1, txtP3In2, txtP3In3, txtP3In4, txtP3In5, txtP3In6, txtP3In7, txtP3In8, txtP3In9}

        ' Unlike the nine-slot groups, this array holds fifteen TextBoxes, at indexes 0 to 14.
        ' Loops over it must stop at m_TextFStufe.Length - 1 (14), not at 8.
        m_TextFStufe = New TextBox() {txtFStufe1, txtFStufe2, txtFStufe3, txtFStufe4, txtFStufe5, _
                                      txtFStufe6, txtFStufe7, txtFStufe8, txtFStufe9, txtFStufe10, txtFStufe11, txtFStufe12, _
                                      txtFStufe13, txtFStufe14, txtFStufe15}

        ' m_LblFMet, m_LblFKrist and m_LblFDeut each hold fourteen labels (indexes 0 to 13).
        ' m_LblFSinn holds fifteen, so it matches m_TextFStufe in length. An index of 14 is valid
        ' for m_LblFSinn and m_TextFStufe, but would throw IndexOutOfRangeException on the three
        ' fourteen-element arrays.
        m_LblFMet = New Label() {lblFMet1, lblFMet2, lblFMet3, lblFMet4, lblFMet5, lblFMet6, lblFMet7, lblFMet8, lblFMet9, lblFMet10, lblFMet11, lblFMet12, lblFMet13, lblFMet14}
        m_LblFKrist = New Label() {lblFKrist1, lblFKrist2, lblFKrist3, lblFKrist4, lblFKrist5, lblFKrist6, lblFKrist7, lblFKrist8, lblFKrist9, lblFKrist10, lblFKrist11, lblFKrist12, lblFKrist13, lblFKrist14}
        m_LblFDeut = New Label() {lblFDeut1, lblFDeut2, lblFDeut3, lblFDeut4, lblFDeut5, lblFDeut6, lblFDeut7, lblFDeut8, lblFDeut9, lblFDeut10, lblFDeut11, lblFDeut12, lblFDeut13, lblFDeut14}
        m_LblFSinn = New Label() {lblFSinn1, lblFSinn2, lblFSinn3, lblFSinn4, lblFSinn5, lblFSinn6, lblFSinn7, lblFSinn8, lblFSinn9, lblFSinn10, lblFSinn11, lblFSinn12, lblFSinn13, lblFSinn14, lblFSinn15}

        ' Nine-slot label groups built from the lblEnergieP, lblEMet, lblEKrist, lblEDeut,
        ' lblEPSol, lblEPFus, lblEPSat, lblEEnges and lblEFehlSat controls. Each field name
        ' differs from the prefix of the controls it holds; for example, m_lblESoSa holds the
        ' lblEPSat labels.
        m_lblEPlan3 = New Label() {lblEnergieP1, lblEnergieP2, lblEnergieP3, lblEnergieP4, lblEnergieP5, lblEnergieP6, lblEnergieP7, lblEnergieP8, lblEnergieP9}
        m_lblEMet = New Label() {lblEMet1, lblEMet2, lblEMet3, lblEMet4, lblEMet5, lblEMet6, lblEMet7, lblEMet8, lblEMet9}
        m_lblEKrist = New Label() {lblEKrist1, lblEKrist2, lblEKrist3, lblEKrist4, lblEKrist5, lblEKrist6, lblEKrist7, lblEKrist8, lblEKrist9}
        m_lblEDeut = New Label() {lblEDeut1, lblEDeut2, lblEDeut3, lblEDeut4, lblEDeut5, lblEDeut6, lblEDeut7, lblEDeut8, lblEDeut9}
        m_lblESol = New Label() {lblEPSol1, lblEPSol2, lblEPSol3, lblEPSol4, lblEPSol5, lblEPSol6, lblEPSol7, lblEPSol8, lblEPSol9}
        m_lblEFus = New Label() {lblEPFus1, lblEPFus2, lblEPFus3, lblEPFus4, lblEPFus5, lblEPFus6, lblEPFus7, lblEPFus8, lblEPFus9}
        m_lblESoSa = New Label() {lblEPSat1, lblEPSat2, lblEPSat3, lblEPSat4, lblEPSat5, lblEPSat6, lblEPSat7, lblEPSat8, lblEPSat9}
        m_lblEGesEn = New Label() {lblEEnges1, lblEEnges2, lblEEnges3, lblEEnges4, lblEEnges5, lblEEnges6, lblEEnges7, lblEEnges8, lblEEnges9}
        m_lblEFehlSat = New Label() {lblEFehlSat1, lblEFehlSat2, lblEFehlSat3, lblEFehlSat4, lblEFehlSat5, lblEFehlSat6, lblEFehlSat7, lblEFehlSat8, lblEFehlSat9}

        ' The m_lblPunkteP and m_lblPPunkte groups each hold nine labels in slot order.
        m_lblPunkteP = New Label() {lblPuP1, lblPuP2, lblPuP3, lblPuP4, lblPuP5, lblPuP6, lblPuP7, lblPuP8, lblPuP9}
        m_lblPPunkteG = New Label() {lblPPunkteG1, lblPPunkteG2, lblPPunkteG3, lblPPunkteG4, lblPPunkteG5, lblPPunkteG6, lblPPunkteG7, lblPPunkteG8, lblPPunkteG9}
        m_lblPPunkteV = New Label() {lblPPunkteV1, lblPPunkteV2, lblPPunkteV3, lblPPunkteV4, lblPPunkteV5, lblPPunkteV6, lblPPunkteV7, lblPPunkteV8, lblPPunkteV9}
        m_lblPPunkteM = New Label() {lblPPunkteM1, lblPPunkteM2, lblPPunkteM3, lblPPunkteM4, lblPPunkteM5, lblPPunkteM6, lblPPunkteM7, lblPPunkteM8, lblPPunkteM9}
        m_lblPPunkteMV = New Label() {lblPPunkteMV1, lblPPunkteMV2, lblPPunkteMV3, lblPPunkteMV4, lblPPunkteMV5, lblPPunkteMV6, lblPPunkteMV7, lblPPunkteMV8, lblPPunkteMV9}
        m_lblPPunkte = New Label() {lblPPunkte1, lblPPunkte2, lblPPunkte3, lblPPunkte4, lblPPunkte5, lblPPunkte6, lblPPunkte7, lblPPunkte8, lblPPunkte9}

        ' This array holds fourteen labels, so its index range (0 to 13) matches m_LblFMet rather
        ' than the nine-slot groups.
        m_lblPForsch = New Label() {lblPuFo1, lblPuFo2, lblPuFo3, lblPuFo4, lblPuFo5, lblPuFo6, lblPuFo7, lblPuFo8, lblPuFo9, _
                                    lblPuFo10, lblPuFo11, lblPuFo12, lblPuFo13, lblPuFo14}

        ' Twelve labels, at indexes 0 to 11. This is the same length as m_LblFlGes below.
        m_lblPFlotte = New Label() {lblPu1, lblPu2, lblPu3, lblPu4, lblPu5, lblPu6, lblPu7, lblPu8, lblPu9, lblPu10, lblPu11, lblPu12}

        ' A nine-label group from the lblFlotteP controls, kept separate from m_LblPlan,
        ' m_LblPlan2 and m_LblPlan3.
        m_lblPlanF = New Label() {lblFlotteP1, lblFlotteP2, lblFlotteP3, lblFlotteP4, _
                                  lblFlotteP5, lblFlotteP6, lblFlotteP7, lblFlotteP8, lblFlotteP9}

        ' Nine-slot TextBox groups, one for each txtFl prefix. m_TextFlGlTrans holds the controls
        ' spelled txtFlGrTrans, so search for that spelling when looking up the designer controls.
        m_TextFlKlTrans = New TextBox() {txtFlKlTrans1, txtFlKlTrans2, txtFlKlTrans3, txtFlKlTrans4, txtFlKlTrans5, txtFlKlTrans6, txtFlKlTrans7, txtFlKlTrans8, txtFlKlTrans9}
        m_TextFlGlTrans = New TextBox() {txtFlGrTrans1, txtFlGrTrans2, txtFlGrTrans3, txtFlGrTrans4, txtFlGrTrans5, txtFlGrTrans6, txtFlGrTrans7, txtFlGrTrans8, txtFlGrTrans9}
        m_TextFlLJgr = New TextBox() {txtFlLJgr1, txtFlLJgr2, txtFlLJgr3, txtFlLJgr4, txtFlLJgr5, txtFlLJgr6, txtFlLJgr7, txtFlLJgr8, txtFlLJgr9}
        m_TextFlSJgr = New TextBox() {txtFlSJgr1, txtFlSJgr2, txtFlSJgr3, txtFlSJgr4, txtFlSJgr5, txtFlSJgr6, txtFlSJgr7, txtFlSJgr8, txtFlSJgr9}
        m_TextFlKreu = New TextBox() {txtFlKreu1, txtFlKreu2, txtFlKreu3, txtFlKreu4, txtFlKreu5, txtFlKreu6, txtFlKreu7, txtFlKreu8, txtFlKreu9}
        m_TextFlSchl = New TextBox() {txtFlSchl1, txtFlSchl2, txtFlSchl3, txtFlSchl4, txtFlSchl5, txtFlSchl6, txtFlSchl7, txtFlSchl8, txtFlSchl9}
        m_TextFlBomb = New TextBox() {txtFlBomb1, txtFlBomb2, txtFlBomb3, txtFlBomb4, txtFlBomb5, txtFlBomb6, txtFlBomb7, txtFlBomb8, txtFlBomb9}
        m_TextFlZerst = New TextBox() {txtFlZerst1, txtFlZerst2, txtFlZerst3, txtFlZerst4, txtFlZerst5, txtFlZerst6, txtFlZerst7, txtFlZerst8, txtFlZerst9}
        m_TextFlRip = New TextBox() {txtFlRip1, txtFlRip2, txtFlRip3, txtFlRip4, txtFlRip5, txtFlRip6, txtFlRip7, txtFlRip8, txtFlRip9}
        m_TextFlKolo = New TextBox() {txtFlKolo1, txtFlKolo2, txtFlKolo3, txtFlKolo4, txtFlKolo5, txtFlKolo6, txtFlKolo7, txtFlKolo8, txtFlKolo9}
        m_TextFlRec = New TextBox() {txtFlRec1, txtFlRec2, txtFlRec3, txtFlRec4, txtFlRec5, txtFlRec6, txtFlRec7, txtFlRec8, txtFlRec9}
        m_TextFlSpio = New TextBox() {txtFlSpio1, txtFlSpio2, txtFlSpio3, txtFlSpio4, txtFlSpio5, txtFlSpio6, txtFlSpio7, txtFlSpio8, txtFlSpio9}
        ' Twelve labels (lblGesFl1 to lblGesFl12). This is the same length as m_lblPFlotte, not
        ' the nine per-slot entries of the txtFl groups above.
        m_LblFlGes = New Label() {lblGesFl1, lblGesFl2, lblGesFl3, lblGesFl4, lblGesFl5, lblGesFl6, lblGesFl7, lblGesFl8, lblGesFl9, _
                                  lblGesFl10, lblGesFl11, lblGesFl12}


        ' This group holds CheckBox controls, not labels or text boxes. Code reading it gets a
        ' Checked state for each of the nine slots.
        m_cbkMExistent = New CheckBox() {cbkMExistent1, cbkMExistent2, cbkMExistent3, cbkMExistent4, cbkMExistent5, cbkMExistent6, cbkMExistent7, cbkMExistent8, cbkMExistent9}
        ' Nine-slot label groups built from the lblMondN, lblMondFN, lblMondVN, lblMScanber and
        ' lblMFelder controls.
        m_lblMondN = New Label() {lblMondN1, lblMondN2, lblMondN3, lblMondN4, lblMondN5, lblMondN6, lblMondN7, lblMondN8, lblMondN9}
        m_lblMondFN = New Label() {lblMondFN1, lblMondFN2, lblMondFN3, lblMondFN4, lblMondFN5, lblMondFN6, lblMondFN7, lblMondFN8, lblMondFN9}
        m_lblMondVN = New Label() {lblMondVN1, lblMondVN2, lblMondVN3, lblMondVN4, lblMondVN5, lblMondVN6, lblMondVN7, lblMondVN8, lblMondVN9}
        m_lblMScanber = New Label() {lblMScanber1, lblMScanber2, lblMScanber3, lblMScanber4, lblMScanber5, lblMScanber6, lblMScanber7, lblMScanber8, lblMScanber9}
        m_lblMFelder = New Label() {lblMFelder1, lblMFelder2, lblMFelder3, lblMFelder4, lblMFelder5, lblMFelder6, lblMFelder7, lblMFelder8, lblMFelder9}
        ' Nine-slot TextBox groups, one for each txtM prefix, running to m_txtMSpio. They share
        ' the slot order of m_cbkMExistent, so index i in any of them refers to the same slot as
        ' m_cbkMExistent(i).
        m_txtMGroesse = New TextBox() {txtMGroesse1, txtMGroesse2, txtMGroesse3, txtMGroesse4, txtMGroesse5, txtMGroesse6, txtMGroesse7, txtMGroesse8, txtMGroesse9}
        m_txtMRobo = New TextBox() {txtMRobo1, txtMRobo2, txtMRobo3, txtMRobo4, txtMRobo5, txtMRobo6, txtMRobo7, txtMRobo8, txtMRobo9}
        m_txtMRaumsch = New TextBox() {txtMRaumsch1, txtMRaumsch2, txtMRaumsch3, txtMRaumsch4, txtMRaumsch5, txtMRaumsch6, txtMRaumsch7, txtMRaumsch8, txtMRaumsch9}
        m_txtMMetsp = New TextBox() {txtMMetsp1, txtMMetsp2, txtMMetsp3, txtMMetsp4, txtMMetsp5, txtMMetsp6, txtMMetsp7, txtMMetsp8, txtMMetsp9}
        m_txtMKristsp = New TextBox() {txtMKristsp1, txtMKristsp2, txtMKristsp3, txtMKristsp4, txtMKristsp5, txtMKristsp6, txtMKristsp7, txtMKristsp8, txtMKristsp9}
        m_txtMDeutsp = New TextBox() {txtMDeutsp1, txtMDeutsp2, txtMDeutsp3, txtMDeutsp4, txtMDeutsp5, txtMDeutsp6, txtMDeutsp7, txtMDeutsp8, txtMDeutsp9}
        m_txtMBasis = New TextBox() {txtMBasis1, txtMBasis2, txtMBasis3, txtMBasis4, txtMBasis5, txtMBasis6, txtMBasis7, txtMBasis8, txtMBasis9}
        m_txtMphala = New TextBox() {txtMphala1, txtMphala2, txtMphala3, txtMphala4, txtMphala5, txtMphala6, txtMphala7, txtMphala8, txtMphala9}
        m_txtMSprungt = New TextBox() {txtMSprungt1, txtMSprungt2, txtMSprungt3, txtMSprungt4, txtMSprungt5, txtMSprungt6, txtMSprungt7, txtMSprungt8, txtMSprungt9}
        m_txtMRaketen = New TextBox() {txtMRaketen1, txtMRaketen2, txtMRaketen3, txtMRaketen4, txtMRaketen5, txtMRaketen6, txtMRaketen7, txtMRaketen8, txtMRaketen9}
        m_txtMLLaser = New TextBox() {txtMLLaser1, txtMLLaser2, txtMLLaser3, txtMLLaser4, txtMLLaser5, txtMLLaser6, txtMLLaser7, txtMLLaser8, txtMLLaser9}
        m_txtMSLaser = New TextBox() {txtMSLaser1, txtMSLaser2, txtMSLaser3, txtMSLaser4, txtMSLaser5, txtMSLaser6, txtMSLaser7, txtMSLaser8, txtMSLaser9}
        m_txtMGauss = New TextBox() {txtMGauss1, txtMGauss2, txtMGauss3, txtMGauss4, txtMGauss5, txtMGauss6, txtMGauss7, txtMGauss8, txtMGauss9}
        m_txtMIonen = New TextBox() {txtMIonen1, txtMIonen2, txtMIonen3, txtMIonen4, txtMIonen5, txtMIonen6, txtMIonen7, txtMIonen8, txtMIonen9}
        m_txtMPlasma = New TextBox() {txtMPlasma1, txtMPlasma2, txtMPlasma3, txtMPlasma4, txtMPlasma5, txtMPlasma6, txtMPlasma7, txtMPlasma8, txtMPlasma9}
        m_txtMKSchild = New TextBox() {txtMKSchild1, txtMKSchild2, txtMKSchild3, txtMKSchild4, txtMKSchild5, txtMKSchild6, txtMKSchild7, txtMKSchild8, txtMKSchild9}
        m_txtMGSchild = New TextBox() {txtMGSchild1, txtMGSchild2, txtMGSchild3, txtMGSchild4, txtMGSchild5, txtMGSchild6, txtMGSchild7, txtMGSchild8, txtMGSchild9}
        m_txtMKTrans = New TextBox() {txtMKTrans1, txtMKTrans2, txtMKTrans3, txtMKTrans4, txtMKTrans5, txtMKTrans6, txtMKTrans7, txtMKTrans8, txtMKTrans9}
        m_txtMGTrans = New TextBox() {txtMGTrans1, txtMGTrans2, txtMGTrans3, txtMGTrans4, txtMGTrans5, txtMGTrans6, txtMGTrans7, txtMGTrans8, txtMGTrans9}
        m_txtMLJgr = New TextBox() {txtMLJgr1, txtMLJgr2, txtMLJgr3, txtMLJgr4, txtMLJgr5, txtMLJgr6, txtMLJgr7, txtMLJgr8, txtMLJgr9}
        m_txtMSJgr = New TextBox() {txtMSJgr1, txtMSJgr2, txtMSJgr3, txtMSJgr4, txtMSJgr5, txtMSJgr6, txtMSJgr7, txtMSJgr8, txtMSJgr9}
        m_txtMKreuz = New TextBox() {txtMKreuz1, txtMKreuz2, txtMKreuz3, txtMKreuz4, txtMKreuz5, txtMKreuz6, txtMKreuz7, txtMKreuz8, txtMKreuz9}
        m_txtMSchlacht = New TextBox() {txtMSchlacht1, txtMSchlacht2, txtMSchlacht3, txtMSchlacht4, txtMSchlacht5, txtMSchlacht6, txtMSchlacht7, txtMSchlacht8, txtMSchlacht9}
        m_txtMBomber = New TextBox() {txtMBomber1, txtMBomber2, txtMBomber3, txtMBomber4, txtMBomber5, txtMBomber6, txtMBomber7, txtMBomber8, txtMBomber9}
        m_txtMZerst = New TextBox() {txtMZerst1, txtMZerst2, txtMZerst3, txtMZerst4, txtMZerst5, txtMZerst6, txtMZerst7, txtMZerst8, txtMZerst9}
        m_txtMRip = New TextBox() {txtMRip1, txtMRip2, txtMRip3, txtMRip4, txtMRip5, txtMRip6, txtMRip7, txtMRip8, txtMRip9}
        m_txtMKolos = New TextBox() {txtMKolos1, txtMKolos2, txtMKolos3, txtMKolos4, txtMKolos5, txtMKolos6, txtMKolos7, txtMKolos8, txtMKolos9}
        m_txtMRec = New TextBox() {txtMRec1, txtMRec2, txtMRec3, txtMRec4, txtMRec5, txtMRec6, txtMRec7, txtMRec8, txtMRec9}
        m_txtMSpio = New TextBox() {txtMSpio1, txtMSpio2, txtMSpio3, txtMSpio4, txtMSpio5, txtMSpio6, txtMSpio7, txtMSpio8, txtMSpio9}

        ' m_LblLang is created as an empty array (Length 0), not left as Nothing. Code can then
        ' read Length or loop over it with For Each without a null check; any direct index into it
        ' throws.
        m_LblLang = New Label() {}
        ' OptionenLaden runs after every array is built and before the preload check below.
        ' Whatever it sets in ckbpreload or txtdatei is therefore seen by that check.
        OptionenLaden()

        ' Preloading happens only if the box is ticked and a file name is present. Not applies to
        ' the comparison, so this reads Checked And Not (Text = ""). Because And does not
        ' short-circuit, both sides are always evaluated.
        If ckbpreload.Checked And Not txtdatei.Text = "" Then
            ' The file is loaded before PreCalc runs, so PreCalc works on the data just read from
            ' this path.
            DatenLaden(txtdatei.Text)
            ' The label shows the path taken from txtdatei, with no further checks.
            lblfileopen.Text = txtdatei.Text
            PreCalc()
            ' This status text is set only on the preload path. Otherwise the status bar keeps
            ' whatever it showed before.
            StatusBarProzess.Text = "PreLoader: Daten geladen..."
        End If

        ' SaveSetting writes to the per-user Visual Basic program-settings store, under
        ' application "OTool", section "Version", key "Version". It runs on every load and
        ' overwrites the earlier value with the text set into StatusBarVersion at the top of this
        ' handler.
        SaveSetting("OTool", "Version", "Version", StatusBarVersion.Text)
        ' The tooltip is attached only to Label304, after all other setup is done.
        ToolTip1.SetToolTip(Label304, "beinhaltet Sol.Sat.")
    End Sub

#End Region

End Class
