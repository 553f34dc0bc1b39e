' Saves the form's entered values to a text file, handles the menu and a few label clicks, and
' computes the costs shown for the levels typed into the txtFStufe boxes. DatenSpeichern writes
' each control's current text one per line in a fixed order, with no headers or counts, so
' whatever reads the file back has to follow the same order and the same array lengths. The menu
' handlers add tab pages to TabControl1 the first time they are used, and hidden check boxes
' record which pages have been added. ForschBerech fills the cost labels from the level boxes, and
' StufeErreicht decides each "Ja"/"Nein" label.
#Region "Imports"

Imports System.IO
Imports System.Math
#End Region

Partial Public Class Form1
	Inherits System.Windows.Forms.Form

#Region "Data Saver"

    ''' <summary>
    ''' Writes every value as a separate line, in the order of the statements below. Inserting,
    ''' removing or reordering a line shifts the position of every later value in the file. New
    ''' StreamWriter(filename) creates the file or overwrites an existing one.
    ''' </summary>
    Private Sub DatenSpeichern(ByVal filename As String)

        Dim myStream As New System.IO.StreamWriter(filename)
        Dim n As Integer
        Dim i As Integer
        Dim j As Integer
        Dim k As Integer
        Dim l As Integer
        Dim m As Integer
        Dim o As Integer
        Dim p As Integer
        Dim q As Integer
        Dim r As Integer
        Dim s As Integer
        Dim t As Integer
        Dim u As Integer
        Dim v As Integer
        Dim w As Integer
        Dim x As Integer
        Dim y As Integer
        Dim z As Integer
        Dim aa As Integer
        Dim ab As Integer
        Dim ac As Integer
        Dim ad As Integer
        Dim ae As Integer
        Dim af As Integer
        Dim ag As Integer
        Dim ah As Integer
        Dim ai As Integer
        Dim aj As Integer
        Dim ak As Integer
        Dim al As Integer
        Dim am As Integer
        Dim an As Integer
        Dim ao As Integer
        Dim ap As Integer
        Dim aq As Integer
        Dim ar As Integer
        Dim at As Integer
        Dim au As Integer
        Dim av As Integer
        Dim aw As Integer
        Dim ax As Integer
        Dim ay As Integer
        Dim az As Integer
        Dim ba As Integer
        Dim bb As Integer
        Dim bc As Integer
        Dim bd As Integer

        ' The loop runs to the length of m_LblPlan but reads m_TextPlan, so m_TextPlan must have
        ' at least as many elements as m_LblPlan.
        For n = 0 To m_LblPlan.Length - 1
            myStream.WriteLine(m_TextPlan(n).Text)
        Next

        For i = 0 To m_TextPMet.Length - 1
            myStream.WriteLine(m_TextPMet(i).Text)
        Next
        For j = 0 To m_TextPKrist.Length - 1
            myStream.WriteLine(m_TextPKrist(j).Text)
        Next
        For k = 0 To m_TextPDeut.Length - 1
            myStream.WriteLine(m_TextPDeut(k).Text)
        Next
        For l = 0 To m_TextPTemp.Length - 1
            myStream.WriteLine(m_TextPTemp(l).Text)
        Next
        For m = 0 To m_TextPRo.Length - 1
            myStream.WriteLine(m_TextPRo(m).Text)
        Next
        For o = 0 To m_TextPRa.Length - 1
            myStream.WriteLine(m_TextPRa(o).Text)
        Next
        For p = 0 To m_TextPNa.Length - 1
            myStream.WriteLine(m_TextPNa(p).Text)
        Next
        For q = 0 To m_TextPFo.Length - 1
            myStream.WriteLine(m_TextPFo(q).Text)
        Next
        For r = 0 To m_TextKGala.Length - 1
            myStream.WriteLine(m_TextKGala(r).Text)
        Next
        For s = 0 To m_TextKSys.Length - 1
            myStream.WriteLine(m_TextKSys(s).Text)
        Next
        For t = 0 To m_TextKPlan.Length - 1
            myStream.WriteLine(m_TextKPlan(t).Text)
        Next
        For u = 0 To m_TextFStufe.Length - 1
            myStream.WriteLine(m_TextFStufe(u).Text)
        Next
        For v = 0 To m_TextPSo.Length - 1
            myStream.WriteLine(m_TextPSo(v).Text)
        Next
        For w = 0 To m_TextPFu.Length - 1
            myStream.WriteLine(m_TextPFu(w).Text)
        Next
        For x = 0 To m_TextPSSat.Length - 1
            myStream.WriteLine(m_TextPSSat(x).Text)
        Next
        For y = 0 To m_TextPMSp.Length - 1
            myStream.WriteLine(m_TextPMSp(y).Text)
        Next

        For z = 0 To m_TextPKSp.Length - 1
            myStream.WriteLine(m_TextPKSp(z).Text)
        Next
        For aa = 0 To m_TextPDSp.Length - 1
            myStream.WriteLine(m_TextPDSp(aa).Text)
        Next
        For ab = 0 To m_TextPTerSp.Length - 1
            myStream.WriteLine(m_TextPTerSp(ab).Text)
        Next
        For ac = 0 To m_TextPAdSp.Length - 1
            myStream.WriteLine(m_TextPAdSp(ac).Text)
        Next
        For ad = 0 To m_TextPRSp.Length - 1
            myStream.WriteLine(m_TextPRSp(ad).Text)
        Next
        ' These two single fields sit between the array blocks, so their line positions depend on
        ' the lengths of every array written before them.
        myStream.WriteLine(txtUUni.Text)
        myStream.WriteLine(txtUNick.Text)
        For ae = 0 To m_TextP3Ra.Length - 1
            myStream.WriteLine(m_TextP3Ra(ae).Text)
        Next
        For af = 0 To m_TextP3LL.Length - 1
            myStream.WriteLine(m_TextP3LL(af).Text)
        Next
        For ag = 0 To m_TextP3SL.Length - 1
            myStream.WriteLine(m_TextP3SL(ag).Text)
        Next
        For ah = 0 To m_TextP3Ga.Length - 1
            myStream.WriteLine(m_TextP3Ga(ah).Text)
        Next
        For ai = 0 To m_TextP3Io.Length - 1
            myStream.WriteLine(m_TextP3Io(ai).Text)
        Next
        For aj = 0 To m_TextP3PL.Length - 1
            myStream.WriteLine(m_TextP3PL(aj).Text)
        Next
        For ak = 0 To m_TextP3GS.Length - 1
            myStream.WriteLine(m_TextP3GS(ak).Text)
        Next
        For al = 0 To m_TextP3KS.Length - 1
            myStream.WriteLine(m_TextP3KS(al).Text)
        Next
        For am = 0 To m_TextP3Ab.Length - 1
            myStream.WriteLine(m_TextP3Ab(am).Text)
        Next
        For an = 0 To m_TextP3In.Length - 1
            myStream.WriteLine(m_TextP3In(an).Text)
        Next
        For ao = 0 To m_TextFlKlTrans.Length - 1
            myStream.WriteLine(m_TextFlKlTrans(ao).Text)
        Next
        For ap = 0 To m_TextFlGlTrans.Length - 1
            myStream.WriteLine(m_TextFlGlTrans(ap).Text)
        Next
        For aq = 0 To m_TextFlLJgr.Length - 1
            myStream.WriteLine(m_TextFlLJgr(aq).Text)
        Next
        For ar = 0 To m_TextFlSJgr.Length - 1
            myStream.WriteLine(m_TextFlSJgr(ar).Text)
        Next

        For at = 0 To m_TextFlKreu.Length - 1
            myStream.WriteLine(m_TextFlKreu(at).Text)
        Next
        For au = 0 To m_TextFlSchl.Length - 1
            myStream.WriteLine(m_TextFlSchl(au).Text)
        Next
        For av = 0 To m_TextFlBomb.Length - 1
            myStream.WriteLine(m_TextFlBomb(av).Text)
        Next
        For aw = 0 To m_TextFlZerst.Length - 1
            myStream.WriteLine(m_TextFlZerst(aw).Text)
        Next
        For ax = 0 To m_TextFlRip.Length - 1
            myStream.WriteLine(m_TextFlRip(ax).Text)
        Next
        For ay = 0 To m_TextFlKolo.Length - 1
            myStream.WriteLine(m_TextFlKolo(ay).Text)
        Next
        For az = 0 To m_TextFlRec.Length - 1
            myStream.WriteLine(m_TextFlRec(az).Text)
        Next
        For ba = 0 To m_TextFlSpio.Length - 1
            myStream.WriteLine(m_TextFlSpio(ba).Text)
        Next

        ' Three single values follow the last fleet array and come before the per-index blocks.
        myStream.WriteLine(txtVmet.Text)
        myStream.WriteLine(txtVkrist.Text)
        myStream.WriteLine(txtVdeut.Text)

        ' Writes one 10-line record per index: first the check box state, which WriteLine turns
        ' into "True" or "False", then nine text values. Every other array indexed here must have
        ' at least as many elements as m_txtMGroesse. Otherwise an IndexOutOfRangeException stops
        ' the write partway through.
        For bb = 0 To m_txtMGroesse.Length - 1

            myStream.WriteLine(m_cbkMExistent(bb).Checked)
            myStream.WriteLine(m_txtMGroesse(bb).Text)
            myStream.WriteLine(m_txtMRobo(bb).Text)
            myStream.WriteLine(m_txtMRaumsch(bb).Text)

            myStream.WriteLine(m_txtMMetsp(bb).Text)
            myStream.WriteLine(m_txtMKristsp(bb).Text)
            myStream.WriteLine(m_txtMDeutsp(bb).Text)
            myStream.WriteLine(m_txtMBasis(bb).Text)
            myStream.WriteLine(m_txtMphala(bb).Text)
            myStream.WriteLine(m_txtMSprungt(bb).Text)
        Next

        ' Writes an 8-line record per index. The count comes from m_txtMRaketen, so the other
        ' seven arrays must be at least that long.
        For bc = 0 To m_txtMRaketen.Length - 1
            myStream.WriteLine(m_txtMRaketen(bc).Text)
            myStream.WriteLine(m_txtMLLaser(bc).Text)
            myStream.WriteLine(m_txtMSLaser(bc).Text)
            myStream.WriteLine(m_txtMGauss(bc).Text)
            myStream.WriteLine(m_txtMIonen(bc).Text)
            myStream.WriteLine(m_txtMPlasma(bc).Text)
            myStream.WriteLine(m_txtMKSchild(bc).Text)
            myStream.WriteLine(m_txtMGSchild(bc).Text)
        Next

        ' Writes a 12-line record per index, with the count taken from m_txtMKTrans. With two
        ' indices, for example, this block adds 24 lines.
        For bd = 0 To m_txtMKTrans.Length - 1
            myStream.WriteLine(m_txtMKTrans(bd).Text)
            myStream.WriteLine(m_txtMGTrans(bd).Text)
            myStream.WriteLine(m_txtMLJgr(bd).Text)
            myStream.WriteLine(m_txtMSJgr(bd).Text)

            myStream.WriteLine(m_txtMKreuz(bd).Text)
            myStream.WriteLine(m_txtMSchlacht(bd).Text)
            myStream.WriteLine(m_txtMBomber(bd).Text)
            myStream.WriteLine(m_txtMZerst(bd).Text)

            myStream.WriteLine(m_txtMRip(bd).Text)
            myStream.WriteLine(m_txtMKolos(bd).Text)
            myStream.WriteLine(m_txtMRec(bd).Text)
            myStream.WriteLine(m_txtMSpio(bd).Text)
        Next
        ' Close flushes the buffered lines to disk. Until this line runs, the file can be
        ' incomplete.
        myStream.Close()

    End Sub

#End Region

#Region "Menü Events"

    ''' <summary>
    ''' End stops the program immediately, without running the form's normal closing sequence.
    ''' </summary>
    Private Sub mitBeenden_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mitBeenden.Click

        End

    End Sub

    ''' <summary>
    ''' Sets the stored "Version" setting to "alteVersion" while Laden runs, then writes back the
    ''' version text from the status bar. The call order matters, because the marker is only in
    ''' place during the Laden call.
    ''' </summary>
    Private Sub mitaltladen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mitAltLaden.Click
        SaveSetting("OTool", "Version", "Version", "alteVersion")
        Laden()
        SaveSetting("OTool", "Version", "Version", StatusBarVersion.Text)
    End Sub

    Private Sub mitHilfe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mitHilfe.Click
        ' Process.Start with a web address opens it with the system's default handler, normally
        ' the browser.
        Process.Start("http://www.toolhilfe.example/otoolhilfe/")
    End Sub

    Private Sub mitVCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mitVCheck.Click
        ' Appends the version text from the status bar as a query parameter, so the page receives
        ' the version that is currently displayed.
        Process.Start("http://www.toolhilfe.example/otoolhilfe/vcheck.php?version=" & StatusBarVersion.Text)
    End Sub

    ''' <summary>
    ''' ckbhilfe records whether the Help page has already been added to TabControl1. Without it,
    ''' every click would add the same page again. Later clicks only select the page.
    ''' </summary>
    Private Sub mitInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mitInfo.Click
        If ckbhilfe.Checked = False Then
            Me.TabControl1.TabPages.AddRange(New System.Windows.Forms.TabPage() {Help})
            Me.TabControl1.SelectedTab = Help
            ckbhilfe.Checked = True
        Else
            Me.TabControl1.SelectedTab = Help
        End If
    End Sub

    ''' <summary>
    ''' Works like the Help handler, but ckballgem guards the Allgemein page.
    ''' </summary>
    Private Sub mitAllgemein_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mitAllgemein.Click
        If ckballgem.Checked = False Then
            Me.TabControl1.TabPages.AddRange(New System.Windows.Forms.TabPage() {Allgemein})
            Me.TabControl1.SelectedTab = Allgemein
            ckballgem.Checked = True
        Else
            Me.TabControl1.SelectedTab = Allgemein
        End If
    End Sub

    ''' <summary>
    ''' Works like the Help handler, but ckbeinst guards the Einstellungen page.
    ''' </summary>
    Private Sub miteinstellungen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miteinstellungen.Click
        If ckbeinst.Checked = False Then
            Me.TabControl1.TabPages.AddRange(New System.Windows.Forms.TabPage() {Einstellungen})
            Me.TabControl1.SelectedTab = Einstellungen
            ckbeinst.Checked = True
        Else
            Me.TabControl1.SelectedTab = Einstellungen
        End If
    End Sub

    ''' <summary>
    ''' Both branches call bbcode before selecting the Export page, so it runs on every click, not
    ''' only on the first one. ckbexport keeps the page from being added twice.
    ''' </summary>
    Private Sub mitexport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mitexport.Click
        If ckbexport.Checked = False Then
            Me.TabControl1.TabPages.AddRange(New System.Windows.Forms.TabPage() {Export})
            ckbexport.Checked = True
            bbcode()
            Me.TabControl1.SelectedTab = Export
        Else
            bbcode()
            Me.TabControl1.SelectedTab = Export
        End If
    End Sub

    ''' <summary>
    ''' Each of these label handlers raises one group box to the top of the z-order, so it appears
    ''' above any sibling controls that overlap it.
    ''' </summary>
    Private Sub Label44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label44.Click
        GroupBox12.BringToFront()
    End Sub

    Private Sub Label47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label47.Click
        GroupBox16.BringToFront()
    End Sub

    Private Sub Label76_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label76.Click
        GroupBox44.BringToFront()
    End Sub

    Private Sub Label143_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label143.Click
        GroupBox45.BringToFront()
    End Sub

    Private Sub Label137_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label137.Click
        GroupBox63.BringToFront()
    End Sub

#End Region

    ''' <summary>
    ''' Recalculates every cost label from the current level boxes when the button is clicked.
    ''' </summary>
    Private Sub cmdFBerech_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFBerech.Click

        ForschBerech()

    End Sub

#Region "Forschungsfunktion"

    ''' <summary>
    ''' Returns True only when the text parses as a Double in the current culture and is at least
    ''' the threshold. Empty or non-numeric text gives False. For example, "8" with threshold 8
    ''' gives True, while "" or "abc" gives False.
    ''' </summary>
    Private Function StufeErreicht(ByVal stufe As String, ByVal schwelle As Double) As Boolean
        Dim wert As Double
        Return Double.TryParse(stufe, wert) AndAlso wert >= schwelle
    End Function

    ''' <summary>
    ''' Each cost is a base amount times 2 raised to the level, rounded down and shown with the
    ''' group separators of the current culture. The level text is converted to a number implicitly
    ''' during the exponentiation.
    ''' </summary>
    Private Sub ForschBerech()

        ' Because of this line, if a level box holds text that cannot be converted, the failing
        ' statement is skipped and that label keeps its previous text, while the remaining labels
        ' are still updated.
        On Error Resume Next

        ' Worked example: a level of 3 gives 200 * 2^3 = 1600, shown as "1,600" or "1.600"
        ' depending on the culture. The pattern has only optional digits, so a result of 0 is
        ' shown as an empty string.
        lblFMet1.Text = Floor(200 * 2 ^ txtFStufe1.Text, 0).ToString("###,###,###")
        lblFKrist1.Text = Floor(1000 * 2 ^ txtFStufe1.Text, 0).ToString("###,###,###")
        lblFDeut1.Text = Floor(200 * 2 ^ txtFStufe1.Text, 0).ToString("###,###,###")

        ' This line sets an empty label instead of computing a value. The same pattern appears
        ' wherever a Met, Krist or Deut label is set to "".
        lblFMet2.Text = ""
        lblFKrist2.Text = Floor(400 * 2 ^ txtFStufe2.Text, 0).ToString("###,###,###")
        lblFDeut2.Text = Floor(600 * 2 ^ txtFStufe2.Text, 0).ToString("###,###,###")

        lblFMet3.Text = Floor(800 * 2 ^ txtFStufe3.Text, 0).ToString("###,###,###")
        lblFKrist3.Text = Floor(200 * 2 ^ txtFStufe3.Text, 0).ToString("###,###,###")
        lblFDeut3.Text = ""

        lblFMet4.Text = Floor(200 * 2 ^ txtFStufe4.Text, 0).ToString("###,###,###")
        lblFKrist4.Text = Floor(600 * 2 ^ txtFStufe4.Text, 0).ToString("###,###,###")
        lblFDeut4.Text = ""

        lblFMet5.Text = Floor(1000 * 2 ^ txtFStufe5.Text, 0).ToString("###,###,###")
        lblFKrist5.Text = ""
        lblFDeut5.Text = ""

        ' Shows "Nein" in red when the level is at or above the threshold, and "Ja" in green
        ' otherwise. Because StufeErreicht returns False for empty text, an empty level box shows
        ' "Ja". The thresholds differ for each row that has this check.
        If StufeErreicht(txtFStufe6.Text, 8) Then
            lblFSinn6.Text = "Nein"
            lblFSinn6.ForeColor = Color.Red
        Else
            lblFSinn6.Text = "Ja"
            lblFSinn6.ForeColor = Color.Green
        End If

        lblFMet6.Text = ""
        lblFKrist6.Text = Floor(800 * 2 ^ txtFStufe6.Text, 0).ToString("###,###,###")
        lblFDeut6.Text = Floor(400 * 2 ^ txtFStufe6.Text, 0).ToString("###,###,###")

        If StufeErreicht(txtFStufe7.Text, 7) Then
            lblFSinn7.Text = "Nein"
            lblFSinn7.ForeColor = Color.Red
        Else
            lblFSinn7.Text = "Ja"
            lblFSinn7.ForeColor = Color.Green
        End If

        lblFMet7.Text = ""
        lblFKrist7.Text = Floor(4000 * 2 ^ txtFStufe7.Text, 0).ToString("###,###,###")
        lblFDeut7.Text = Floor(2000 * 2 ^ txtFStufe7.Text, 0).ToString("###,###,###")

        lblFMet8.Text = Floor(400 * 2 ^ txtFStufe8.Text, 0).ToString("###,###,###")
        lblFKrist8.Text = ""
        lblFDeut8.Text = Floor(600 * 2 ^ txtFStufe8.Text, 0).ToString("###,###,###")

        lblFMet9.Text = Floor(2000 * 2 ^ txtFStufe9.Text, 0).ToString("###,###,###")
        lblFKrist9.Text = Floor(4000 * 2 ^ txtFStufe9.Text, 0).ToString("###,###,###")
        lblFDeut9.Text = Floor(600 * 2 ^ txtFStufe9.Text, 0).ToString("###,###,###")

        ' A level of 1 here gives 10000 * 2 = 20,000 for the first label. Each further level
        ' doubles every value in the row.
        lblFMet10.Text = Floor(10000 * 2 ^ txtFStufe10.Text, 0).ToString("###,###,###")
        lblFKrist10.Text = Floor(20000 * 2 ^ txtFStufe10.Text, 0).ToString("###,###,###")
        lblFDeut10.Text = Floor(6000 * 2 ^ txtFStufe10.Text, 0).ToString("###,###,###")

        If StufeErreicht(txtFStufe11.Text, 10) Then
            lblFSinn11.Text = "Nein"
            lblFSinn11.ForeColor = Color.Red
        Else
            lblFSinn11.Text = "Ja"
            lblFSinn11.ForeColor = Color.Green
        End If

        lblFMet11.Text = Floor(200 * 2 ^ txtFStufe11.Text, 0).ToString("###,###,###")
        lblFKrist11.Text = Floor(100 * 2 ^ txtFStufe11.Text, 0).ToString("###,###,###")
        lblFDeut11.Text = ""

        If StufeErreicht(txtFStufe12.Text, 5) Then
            lblFSinn12.Text = "Nein"
            lblFSinn12.ForeColor = Color.Red
        Else
            lblFSinn12.Text = "Ja"
            lblFSinn12.ForeColor = Color.Green
        End If

        lblFMet12.Text = Floor(1000 * 2 ^ txtFStufe12.Text, 0).ToString("###,###,###")
        lblFKrist12.Text = Floor(300 * 2 ^ txtFStufe12.Text, 0).ToString("###,###,###")
        lblFDeut12.Text = Floor(100 * 2 ^ txtFStufe12.Text, 0).ToString("###,###,###")

        If StufeErreicht(txtFStufe13.Text, 7) Then
            lblFSinn13.Text = "Nein"
            lblFSinn13.ForeColor = Color.Red
        Else
            lblFSinn13.Text = "Ja"
            lblFSinn13.ForeColor = Color.Green
        End If

        lblFMet13.Text = Floor(2000 * 2 ^ txtFStufe13.Text, 0).ToString("###,###,###")
        lblFKrist13.Text = Floor(4000 * 2 ^ txtFStufe13.Text, 0).ToString("###,###,###")
        lblFDeut13.Text = Floor(1000 * 2 ^ txtFStufe13.Text, 0).ToString("###,###,###")

        If StufeErreicht(txtFStufe14.Text, 9) Then
            lblFSinn14.Text = "Nein"
            lblFSinn14.ForeColor = Color.Red
        Else
            lblFSinn14.Text = "Ja"
            lblFSinn14.ForeColor = Color.Green
        End If

        ' These bases are large, so the results grow quickly: a level of 9 already gives 240000 *
        ' 512 = 122,880,000 for the first label.
        lblFMet14.Text = Floor(240000 * 2 ^ txtFStufe14.Text, 0).ToString("###,###,###")
        lblFKrist14.Text = Floor(400000 * 2 ^ txtFStufe14.Text, 0).ToString("###,###,###")
        lblFDeut14.Text = Floor(160000 * 2 ^ txtFStufe14.Text, 0).ToString("###,###,###")

        ' The threshold here is 1, so every level from 1 up shows "Nein".
        If StufeErreicht(txtFStufe15.Text, 1) Then
            lblFSinn15.Text = "Nein"
            lblFSinn15.ForeColor = Color.Red
        Else
            lblFSinn15.Text = "Ja"
            lblFSinn15.ForeColor = Color.Green
        End If

        ' This label uses base 3 instead of 2: a level of 2 gives 3^2 * 300000 = 2,700,000. Unlike
        ' the other rows, only this one value is calculated.
        lblFGraEn.Text = Floor(3 ^ txtFStufe15.Text * 300000, 0).ToString("###,###,###")

    End Sub

#End Region

End Class
