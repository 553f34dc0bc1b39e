' Holds several Form1 routines that read values from parallel control arrays and text boxes,
' compute results and write them back into labels as text. graviberech finds the planet picked in
' lstGAusw and computes its energy shortfall against 300000 and a unit count from that shortfall
' and the planet temperature. From the count it derives crystal and deuterium costs and
' day/hour/minute/second durations, for that planet alone and for all planets together.
' Monddatenber fills per-moon labels, and the two click handlers pick a file and persist the
' option checkboxes with SaveSetting.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.Win32

Partial Public Class Form1
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Every m_ array is indexed in parallel with m_TextPlan, and a matching index i reads the same
	''' planet from each. Every index whose text equals the list selection is processed. Later steps
	''' parse labels written by earlier steps, so the order of steps matters.
	''' </summary>
	Private Sub graviberech()
		Dim ZT As Object
		Dim BinZ As Double
		Dim DinZ As Double
		Dim Stunde As Object
		Dim min As Object
		Dim Sek As Object
		Dim Gs As Integer
		Dim N As Integer
		Dim BKs As Integer
		Dim KSs As Integer
		Dim KostKT As Double
		Dim KostDT As Double
		Dim FeldT As Integer
		
		Dim i As Integer
		FeldT = 0

		For i = FeldT To m_TextPlan.Length - 1
			If lstGAusw.SelectedItem = m_TextPlan(i).Text Then
				Gs = CInt(CDbl(m_lblESol(i).Text) + CDbl(m_lblEFus(i).Text) + CDbl(m_lblESoSa(i).Text))
				lblGGesEn.Text = Gs.ToString("###,###,###")
				' The shortfall is clamped at zero. For example, Gs 250000 gives 50000 and Gs
				' 320000 gives 0.
				lblGBenEn.Text = Math.Max(300000 - Gs, 0).ToString("###,###,##0")
				' The divisor comes from the planet temperature as temp/4 + 20, capped at 50
				' below; for example, temp 40 gives 30. A temperature of -80 or lower makes it 0
				' or less, and Exit For then leaves every label unchanged, before the division on
				' the next step.
				BKs = CInt(Floor(CDbl(m_TextPTemp(i).Text) / 4 + 20, 0))
				Const varmin As Integer = 50
				If BKs > varmin Then
					KSs = varmin
				Else
					KSs = BKs
				End If
				If KSs <= 0 Then Exit For

				' The count is rounded up, so 50000 / 30 = 1666.67 becomes 1667. The count is read
				' back by parsing the separator-formatted label text.
				lblGBenSoSa.Text = Ceil(CDbl(lblGBenEn.Text) / KSs, 0).ToString("###,###,##0")

				If ckbGEinbez.Checked = True Then
					' The "###,###,###" format renders 0 as an empty string, so the checks below
					' restore "0" before CDbl parses these labels again.
					lblGKKrist.Text = Math.Max(CDbl(lblGBenSoSa.Text) * 2000 - CDbl(txtGKrist.Text), 0).ToString("###,###,###")
					If lblGKKrist.Text = "" Then
						lblGKKrist.Text = CStr(0)
					End If
					lblGKDeut.Text = Math.Max(CDbl(lblGBenSoSa.Text) * 500 - CDbl(txtGDeut.Text), 0).ToString("###,###,###")
					If lblGKDeut.Text = "" Then
						lblGKDeut.Text = CStr(0)
					End If
				ElseIf ckbGEinbez.Checked = False Then
					lblGKKrist.Text = (CDbl(lblGBenSoSa.Text) * 2000).ToString("###,###,##0")
					lblGKDeut.Text = (CDbl(lblGBenSoSa.Text) * 500).ToString("###,###,##0")
				End If

				' BinZ is 20*L*1.1^L + 10 for the crystal level L; L = 0 gives 10. The cost is
				' divided by it into hours.
				BinZ = Floor(20 * CDbl(m_TextPKrist(i).Text) * (1.1 ^ CDbl(m_TextPKrist(i).Text)) + 10, 0)

				If CDbl(lblGKKrist.Text) = 0 Then
					lblGZeitKristP.Text = "00:00:00"
				Else
					' ZT is in hours and is split into days, hours, minutes and seconds without
					' zero padding. For example, 50.5 becomes "2T 2:30:0". Tag here is the form's
					' inherited Tag property.
					ZT = CDbl(lblGKKrist.Text) / BinZ
					Tag = Floor(ZT / 24, 0)
					Stunde = Floor(ZT - Tag * 24, 0)
					min = Floor((ZT - Tag * 24 - Stunde) * 60, 0)
					Sek = Floor(((ZT - Tag * 24 - Stunde) * 60 - min) * 60, 0)
					lblGZeitKristP.Text = CStr(Tag & "T " & Stunde & ":" & min & ":" & Sek)

					' Summing the rate over every planet gives the combined time. KostKT is local,
					' so it starts at 0 on each call.
					For N = FeldT To m_TextPlan.Length - 1
						KostKT = KostKT + Floor(20 * CDbl(m_TextPKrist(N).Text) * (1.1 ^ CDbl(m_TextPKrist(N).Text)) + 10, 0)
					Next N

					ZT = CDbl(lblGKKrist.Text) / KostKT
					Tag = Floor(ZT / 24, 0)
					Stunde = Floor(ZT - Tag * 24, 0)
					min = Floor((ZT - Tag * 24 - Stunde) * 60, 0)
					Sek = Floor(((ZT - Tag * 24 - Stunde) * 60 - min) * 60, 0)
					lblGZeitKristS.Text = CStr(Tag & "T " & Stunde & ":" & min & ":" & Sek)
				End If

				If CDbl(lblGKDeut.Text) = 0 Then
					lblGZeitDeutP.Text = "00:00:00"
				Else
					' The temperature factor is 1.28 - 0.002*temp, so temp 40 gives 1.2. A level
					' of 0 makes DinZ 0, and the per-planet label then keeps its old text.
					DinZ = Floor(10 * CDbl(m_TextPDeut(i).Text) * (1.1 ^ CDbl(m_TextPDeut(i).Text)) * (-0.002 * CDbl(m_TextPTemp(i).Text) + 1.28), 0)
					If DinZ > 0 Then
						ZT = CDbl(lblGKDeut.Text) / DinZ
						Tag = Floor(ZT / 24, 0)
						Stunde = Floor(ZT - Tag * 24, 0)
						min = Floor((ZT - Tag * 24 - Stunde) * 60, 0)
						Sek = Floor(((ZT - Tag * 24 - Stunde) * 60 - min) * 60, 0)
						lblGZeitDeutP.Text = CStr(Tag & "T " & Stunde & ":" & min & ":" & Sek)
					End If

					For N = FeldT To m_TextPlan.Length - 1
						KostDT = KostDT + Floor(10 * CDbl(m_TextPDeut(N).Text) * (1.1 ^ CDbl(m_TextPDeut(N).Text)) * (-0.002 * CDbl(m_TextPTemp(N).Text) + 1.28), 0)
					Next N
					If KostDT > 0 Then
						ZT = CDbl(lblGKDeut.Text) / KostDT
						Tag = Floor(ZT / 24, 0)
						Stunde = Floor(ZT - Tag * 24, 0)
						min = Floor((ZT - Tag * 24 - Stunde) * 60, 0)
						Sek = Floor(((ZT - Tag * 24 - Stunde) * 60 - min) * 60, 0)
						lblGZeitDeutS.Text = CStr(Tag & "T " & Stunde & ":" & min & ":" & Sek)
					End If
				End If

				' Hours = count * 0.4 * 2/(R+1) * 0.5^N, with R from m_TextPRa and N from
				' txtGNani. For example, count 100, R 9 and N 0 give 8 hours, shown as "0T 8:0:0".
				ZT = CDbl(lblGBenSoSa.Text) * 0.4 * (2 / (CDbl(m_TextPRa(i).Text) + 1)) * (0.5 ^ CDbl(txtGNani.Text))
				Tag = Floor(ZT / 24, 0)
				Stunde = Floor(ZT - Tag * 24, 0)
				min = Floor((ZT - Tag * 24 - Stunde) * 60, 0)
				Sek = Floor(((ZT - Tag * 24 - Stunde) * 60 - min) * 60, 0)
				lblGBauzSoSa.Text = CStr(Tag & "T " & Stunde & ":" & min & ":" & Sek)
			End If
		Next i

	End Sub

	Private Sub txtGKrist_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtGKrist.TextChanged
		' An empty box is reset to "0" so CDbl on it in graviberech does not throw. Setting the
		' text raises this event once more, but the box is no longer empty then.
		If txtGKrist.Text = "" Then
			txtGKrist.Text = CStr(0)
		End If
	End Sub

	Private Sub txtGDeut_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtGDeut.TextChanged
		If txtGDeut.Text = "" Then
			txtGDeut.Text = CStr(0)
		End If
	End Sub
	''' <summary>
	''' Both loops run over the length of m_lblMScanber and touch only moons whose checkbox is
	''' ticked.
	''' </summary>
	Private Sub Monddatenber()
		
		Dim FelderL As Double
		Dim AnzahlF As Double
		Dim i As Integer
		Dim FeldT As Integer
		
		FeldT = 0
		For i = FeldT To m_lblMScanber.Length - 1

			If m_cbkMExistent(i).Checked = True Then
				If CDbl(m_txtMphala(i).Text) = 0 Then
					m_lblMScanber(i).Text = CStr(0)
				End If

				If CDbl(m_txtMphala(i).Text) = 1 Then
					m_lblMScanber(i).Text = "eig. Sys"
				End If

				' A level above 1 shows L^2 - 1, so level 3 gives "(+/-) 8". Values between 0 and
				' 1 match no branch and leave the label unchanged.
				If CDbl(m_txtMphala(i).Text) > 1 Then
					m_lblMScanber(i).Text = "(+/-) " & CStr(CDbl(m_txtMphala(i).Text) ^ 2 - 1)
				End If
			End If
		Next i


		For i = FeldT To m_lblMScanber.Length - 1

			If m_cbkMExistent(i).Checked = True Then
				' The field text is shown as used/available. Available is Basis*3 + 1, so Basis 2
				' gives 7, and used is the sum of the eight building fields.
				FelderL = CDbl(m_txtMBasis(i).Text) * 3 + 1
				AnzahlF = CDbl(m_txtMRobo(i).Text) + CDbl(m_txtMRaumsch(i).Text) + CDbl(m_txtMMetsp(i).Text) + CDbl(m_txtMKristsp(i).Text) + CDbl(m_txtMDeutsp(i).Text) + CDbl(m_txtMBasis(i).Text) + CDbl(m_txtMphala(i).Text) + CDbl(m_txtMSprungt(i).Text)
				m_lblMFelder(i).Text = CStr(AnzahlF) & "/" & CStr(FelderL)
			End If
		Next i
	End Sub

	Private Sub cmdEinf_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdEinf.Click
		Dim OpenFileDialog1 As New OpenFileDialog
		StatusBarProzess.Text = "Datei auswählen..."
		With OpenFileDialog1
			.InitialDirectory = Application.StartupPath
			.Filter = "txt files (*.txt)|*.txt|All files (*.*)|*.*"
			.FilterIndex = 1
			.Title = "O-Tool - PreLoad"
			.RestoreDirectory = True

			' txtdatei changes only when the dialog returns OK. The status text after it is set
			' even when the dialog is cancelled.
			If .ShowDialog() = System.Windows.Forms.DialogResult.OK Then
				txtdatei.Text = .FileName
			End If
		End With
		StatusBarProzess.Text = "Datei ausgewählt..."
	End Sub

	Private Sub cmdESpeichern_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdESpeichern.Click
		StatusBarProzess.Text = "Optionen werden gespeichert..."
		
		' The PreLoad flag and the file path are stored only when a path is present. The remaining
		' settings below are saved in either case.
		If txtdatei.Text = "" Then
			MsgBox("Fehler bitte Datei auswählen")
			StatusBarProzess.Text = "Fehler!!!"
		Else
			' SaveSetting writes under the current user's "VB and VBA Program Settings" registry
			' key. Booleans are stored as the strings "True" or "False".
			SaveSetting("OTool", "Settings", "PreLoad", CStr(ckbpreload.Checked))
			SaveSetting("OTool", "Settings", "Datei", txtdatei.Text)
		End If
		
		SaveSetting("OTool", "Settings", "Tabs", CStr(ckbTabs.Checked))
		SaveSetting("OTool", "Settings", "Plandaten1", CStr(ckbPlandaten1.Checked))
		SaveSetting("OTool", "Settings", "Plandaten2", CStr(ckbPlandaten2.Checked))
		SaveSetting("OTool", "Settings", "Verteidigung", CStr(ckbVerteidigung.Checked))
		SaveSetting("OTool", "Settings", "Forschung", CStr(ckbForschung.Checked))
		SaveSetting("OTool", "Settings", "Flotte", CStr(ckbFlotte.Checked))
		SaveSetting("OTool", "Settings", "Mdaten", CStr(ckbMdaten.Checked))
		SaveSetting("OTool", "Settings", "Mverteid", CStr(ckbMverteid.Checked))
		SaveSetting("OTool", "Settings", "Mflotte", CStr(ckbMflotte.Checked))
		SaveSetting("OTool", "Settings", "Energie", CStr(ckbEnergie.Checked))
		SaveSetting("OTool", "Settings", "Einheitenr", CStr(ckbEinheitenr.Checked))
		SaveSetting("OTool", "Settings", "Mond", CStr(ckbMond.Checked))
		SaveSetting("OTool", "Settings", "Produktion", CStr(ckbProdukt.Checked))
		SaveSetting("OTool", "Settings", "Tausch", CStr(ckbTausch.Checked))
		SaveSetting("OTool", "Settings", "Transenk", CStr(ckbTransenk.Checked))
		SaveSetting("OTool", "Settings", "Flugzeiten", CStr(ckbFlugzeiten.Checked))
		SaveSetting("OTool", "Settings", "Stats", CStr(ckbStats.Checked))
		SaveSetting("OTool", "Settings", "Gravi", CStr(ckbGravi.Checked))
		SaveSetting("OTool", "Settings", "Punkte1", CStr(ckbPunkte1.Checked))
		SaveSetting("OTool", "Settings", "Punkte2", CStr(ckbPunkte2.Checked))
		SaveSetting("OTool", "Settings", "Countdown", CStr(ckbCountdown.Checked))
		SaveSetting("OTool", "Settings", "Sprache", cmbSprache.Text)
		SaveSetting("OTool", "Version", "Version", StatusBarVersion.Text)
		StatusBarProzess.Text = "Optionen gespeichert..."
	End Sub
End Class
