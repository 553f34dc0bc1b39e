' Computes mine output for each planet over a span of days and hours entered by the user, then
' totals it for each resource. The same code loads the form's many input fields from a plain text
' file, one value per line, and saves them back. Laden lets the user pick a file and hands the
' path to DatenLaden, which fills control arrays in a fixed line order. Save As and Save hand a
' path to DatenSpeichern. lblfileopen holds the current path: loading or Save As sets it, and
' plain Save reuses it. PreCalc runs after a load, a save or a cancel so that every derived value
' is refreshed.
Option Strict Off
Option Explicit On 
Imports System.IO
Imports Microsoft.VisualBasic.Compatibility
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' With On Error Resume Next, a failed numeric conversion skips only that statement, so a label
    ''' can keep its previous value instead of the routine stopping.
    ''' </summary>
    Private Sub Prodber()

        'Fuer Fehlersuche auskommentieren
        On Error Resume Next

        ' Total production time in hours; it stays 0 when the days field holds a negative number.
        Dim PlaneStat As Integer

        'Minenproduktion

        Dim I As Integer
        ' Copies each planet name from its text box into the matching label so the result rows
        ' show the same names.
        For I = 0 To m_LblPlan.Length - 1
            m_LblPlan(I).Text = m_TextPlan(I).Text
        Next

        ' Option Strict Off lets the text fields take part in arithmetic. For example, days 2 and
        ' hours 5 give 2*24+5 = 53 hours.
        If txtPtage.Text = 0 Then
            PlaneStat = txtPstunde.Text
        ElseIf txtPtage.Text > 0 Then
            PlaneStat = (txtPtage.Text * 24) + txtPstunde.Text
        End If

        Dim InErzeug As Double

        For I = 0 To m_LblAMet.Length - 1
            ' Metal per hour is 30*L*1.1^L+20 for mine level L, multiplied by the hours and passed
            ' to Floor with 0. For example, L=10 gives 30*10*2.594+20 ≈ 798 for one hour.
            InErzeug = Floor((30 * m_TextPMet(I).Text * 1.1 ^ m_TextPMet(I).Text + 20) * PlaneStat, 0)
            ' The "###,###,###" format writes an empty string for zero, which is why the check
            ' below exists.
            m_LblAMet(I).Text = InErzeug.ToString("###,###,###")

            ' Puts "0" back so that the CDbl sums further down do not fail on an empty label.
            If m_LblAMet(I).Text = "" Then
                m_LblAMet(I).Text = 0
            End If
        Next I

        For I = 0 To m_LblAKrist.Length - 1
            ' Crystal uses the same curve with 20 and +10. For example, L=10 gives about
            ' 20*10*2.594+10 ≈ 529 per hour.
            InErzeug = Floor((20 * m_TextPKrist(I).Text * 1.1 ^ m_TextPKrist(I).Text + 10) * PlaneStat, 0)
            m_LblAKrist(I).Text = InErzeug.ToString("###,###,###")

            If m_LblAKrist(I).Text = "" Then
                m_LblAKrist(I).Text = 0
            End If
        Next I

        For I = 0 To m_LblADeut.Length - 1

            ' Deuterium is 10*L*1.1^L scaled by (1.28 - 0.002*temperature), so hotter planets
            ' yield less. For example, L=10 at temperature 40 gives factor 1.2 and about 311 per
            ' hour.
            InErzeug = Floor((10 * m_TextPDeut(I).Text * 1.1 ^ m_TextPDeut(I).Text * (-0.002 * m_TextPTemp(I).Text + 1.28)) * PlaneStat, 0)
            m_LblADeut(I).Text = InErzeug.ToString("###,###,###")

            If m_LblADeut(I).Text = "" Then
                m_LblADeut(I).Text = 0
            End If
        Next

        'Summen Minenproduktion
        'Zusammenfassung der einzelnen Minen eines Rohstoffs
        InErzeug = CDbl(lblProdMA1.Text) + CDbl(lblProdMA2.Text) + CDbl(lblProdMA3.Text) + CDbl(lblProdMA4.Text) + CDbl(lblProdMA5.Text) + CDbl(lblProdMA6.Text) + CDbl(lblProdMA7.Text) + CDbl(lblProdMA8.Text) + CDbl(lblProdMA9.Text) 'MetSumme
        ' Each total reads back nine named labels, not the arrays above. CDbl has to parse the
        ' grouped text that the format wrote.
        lblPMeth.Text = InErzeug.ToString("###,###,###")
        InErzeug = CDbl(lblProdKA1.Text) + CDbl(lblProdKA2.Text) + CDbl(lblProdKA3.Text) + CDbl(lblProdKA4.Text) + CDbl(lblProdKA5.Text) + CDbl(lblProdKA6.Text) + CDbl(lblProdKA7.Text) + CDbl(lblProdKA8.Text) + CDbl(lblProdKA9.Text) 'KristSumme
        lblPKristh.Text = InErzeug.ToString("###,###,###")
        InErzeug = CDbl(lblProdDA1.Text) + CDbl(lblProdDA2.Text) + CDbl(lblProdDA3.Text) + CDbl(lblProdDA4.Text) + CDbl(lblProdDA5.Text) + CDbl(lblProdDA6.Text) + CDbl(lblProdDA7.Text) + CDbl(lblProdDA8.Text) + CDbl(lblProdDA9.Text) 'DeutSumme
        lblPDeuth.Text = InErzeug.ToString("###,###,###")
    End Sub

    ''' <summary>
    ''' Replaces an empty field with 0 so that Prodber's comparisons and arithmetic have a number.
    ''' Setting the text raises TextChanged again, but the field is no longer empty, so the handler
    ''' stops.
    ''' </summary>
    Private Sub txtPtage_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPtage.TextChanged
        If txtPtage.Text = "" Then
            txtPtage.Text = 0
        End If
    End Sub

    ''' <summary>
    ''' Same guard for the hours field.
    ''' </summary>
    Private Sub txtPstunde_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPstunde.TextChanged
        If txtPstunde.Text = "" Then
            txtPstunde.Text = 0
        End If
    End Sub

    ''' <summary>
    ''' A manual recalculation of everything, with no file involved.
    ''' </summary>
    Private Sub mitPreloader_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mitPreloader.Click
        PreCalc()
        StatusBarProzess.Text = "Alle Daten neu berechnet..."

    End Sub

    Private Sub mitLaden_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mitLaden.Click
        Laden()

    End Sub

    ''' <summary>
    ''' Shows the open dialog, loads the chosen file through DatenLaden and recalculates. A load
    ''' that throws only reports the error and skips the recalculation.
    ''' </summary>
    Private Sub Laden()
        Dim myStream As System.IO.Stream
        Dim openFileDialog1 As New System.Windows.Forms.OpenFileDialog()
        Dim filename As String
        With openFileDialog1
            .InitialDirectory = Application.StartupPath
            .Filter = "txt files (*.txt)|*.txt|All files (*.*)|*.*"
            .FilterIndex = 1
            .Title = "O-Tool - Laden"
            .RestoreDirectory = True

            If .ShowDialog() = DialogResult.OK Then
                ' The stream from OpenFile is used only to be closed. DatenLaden opens its own
                ' reader from the file name.
                myStream = openFileDialog1.OpenFile()
                filename = openFileDialog1.FileName
                ' The path is stored before the load is attempted, so plain Save targets this file
                ' even if loading fails.
                lblfileopen.Text = openFileDialog1.FileName

                If File.Exists(filename) = False Then
                    Exit Sub
                End If
                ' Catch shows the message in the status bar. Finally closes the dialog's stream on
                ' both the success and the error path, including the Exit Sub.
                Try
                    DatenLaden(filename)
                Catch ex As Exception
                    StatusBarProzess.Text = "Fehler beim Laden: " & ex.Message
                    Exit Sub
                Finally
                    myStream.Close()
                End Try
            Else
                ' Recalculates even when the dialog is cancelled.
                PreCalc()
                StatusBarProzess.Text = "Laden abgebrochen..."
                Exit Sub
            End If
        End With

        ' Reached only after a successful load.
        PreCalc()
        StatusBarProzess.Text = "Daten geladen..."
    End Sub

    ''' <summary>
    ''' Reads the file strictly one line per field, in this exact order. A file written with a
    ''' different layout shifts every later field by the missing or extra lines.
    ''' </summary>
    Private Sub DatenLaden(ByVal filename As String)
        Dim ct As Integer = 0
        Dim I As Integer

        Dim objReader As New StreamReader(filename)
        Try
        StatusBarProzess.Text = "Laden der Daten..."

        ' ct is 0, so this loop covers every planet name.
        For I = ct To m_LblPlan.Length - 1
            m_TextPlan(I).Text = objReader.ReadLine()
        Next

        For I = 0 To m_TextPMet.Length - 1
            m_TextPMet(I).Text = objReader.ReadLine()
        Next

        For I = 0 To m_TextPKrist.Length - 1
            m_TextPKrist(I).Text = objReader.ReadLine()
        Next

        For I = 0 To m_TextPDeut.Length - 1
            m_TextPDeut(I).Text = objReader.ReadLine()
        Next

        For I = 0 To m_TextPTemp.Length - 1
            m_TextPTemp(I).Text = objReader.ReadLine()
        Next

        For I = 0 To m_TextPRo.Length - 1
            m_TextPRo(I).Text = objReader.ReadLine()
        Next

        For I = 0 To m_TextPRa.Length - 1
            m_TextPRa(I).Text = objReader.ReadLine()
        Next

        For I = 0 To m_TextPNa.Length - 1
            m_TextPNa(I).Text = objReader.ReadLine()
        Next

        For I = 0 To m_TextPFo.Length - 1
            m_TextPFo(I).Text = objReader.ReadLine()
        Next

        For I = 0 To m_TextKGala.Length - 1
            m_TextKGala(I).Text = objReader.ReadLine()
        Next

        For I = 0 To m_TextKSys.Length - 1
            m_TextKSys(I).Text = objReader.ReadLine()
        Next

        For I = 0 To m_TextKPlan.Length - 1
            m_TextKPlan(I).Text = objReader.ReadLine()
        Next

        ' The line layout depends on a value stored in the user's settings, not on the file. With
        ' a matching stored value, every m_TextFStufe entry is read; otherwise the last entry is
        ' skipped.
        If GetSetting("OTool", "Version", "Version") = "Version 0.66 BETA" Then
            For I = 0 To m_TextFStufe.Length - 1
                m_TextFStufe(I).Text = objReader.ReadLine()
            Next
        Else
            For I = 0 To m_TextFStufe.Length - 2
                m_TextFStufe(I).Text = objReader.ReadLine()
            Next
        End If


        For I = 0 To m_TextPSo.Length - 1
            m_TextPSo(I).Text = objReader.ReadLine()
        Next

        For I = 0 To m_TextPFu.Length - 1
            m_TextPFu(I).Text = objReader.ReadLine()
        Next

        For I = 0 To m_TextPSSat.Length - 1
            m_TextPSSat(I).Text = objReader.ReadLine()
        Next

        For I = 0 To m_TextPMSp.Length - 1
            m_TextPMSp(I).Text = objReader.ReadLine()
        Next

        For I = 0 To m_TextPKSp.Length - 1
            m_TextPKSp(I).Text = objReader.ReadLine()
        Next

        For I = 0 To m_TextPDSp.Length - 1
            m_TextPDSp(I).Text = objReader.ReadLine()
        Next

        ' These two arrays exist in the file only under the same stored-setting condition, which
        ' keeps the count of lines in step with the check above.
        If GetSetting("OTool", "Version", "Version") = "Version 0.66 BETA" Then
            For I = 0 To m_TextPTerSp.Length - 1
                m_TextPTerSp(I).Text = objReader.ReadLine()
            Next

            For I = 0 To m_TextPAdSp.Length - 1
                m_TextPAdSp(I).Text = objReader.ReadLine()
            Next
        End If

        For I = 0 To m_TextPRSp.Length - 1
            m_TextPRSp(I).Text = objReader.ReadLine()
        Next

        'Planttypparameter

        txtUUni.Text = objReader.ReadLine()
        txtUNick.Text = objReader.ReadLine()

        For I = 0 To m_TextP3Ra.Length - 1
            m_TextP3Ra(I).Text = objReader.ReadLine()
        Next

        For I = 0 To m_TextP3LL.Length - 1
            m_TextP3LL(I).Text = objReader.ReadLine()
        Next

        For I = 0 To m_TextP3SL.Length - 1
            m_TextP3SL(I).Text = objReader.ReadLine()
        Next

        For I = 0 To m_TextP3Ga.Length - 1
            m_TextP3Ga(I).Text = objReader.ReadLine()
        Next

        For I = 0 To m_TextP3Io.Length - 1
            m_TextP3Io(I).Text = objReader.ReadLine()
        Next

        For I = 0 To m_TextP3PL.Length - 1
            m_TextP3PL(I).Text = objReader.ReadLine()
        Next

        For I = 0 To m_TextP3GS.Length - 1
            m_TextP3GS(I).Text = objReader.ReadLine()
        Next

        For I = 0 To m_TextP3KS.Length - 1
            m_TextP3KS(I).Text = objReader.ReadLine()
        Next

        For I = 0 To m_TextP3Ab.Length - 1
            m_TextP3Ab(I).Text = objReader.ReadLine()
        Next

        For I = 0 To m_TextP3In.Length - 1
            m_TextP3In(I).Text = objReader.ReadLine()
        Next

        For I = 0 To m_TextFlKlTrans.Length - 1
            m_TextFlKlTrans(I).Text = objReader.ReadLine()
        Next

        For I = 0 To m_TextFlGlTrans.Length - 1
            m_TextFlGlTrans(I).Text = objReader.ReadLine()
        Next

        For I = 0 To m_TextFlLJgr.Length - 1
            m_TextFlLJgr(I).Text = objReader.ReadLine()
        Next

        For I = 0 To m_TextFlSJgr.Length - 1
            m_TextFlSJgr(I).Text = objReader.ReadLine()
        Next

        For I = 0 To m_TextFlKreu.Length - 1
            m_TextFlKreu(I).Text = objReader.ReadLine()
        Next

        For I = 0 To m_TextFlSchl.Length - 1
            m_TextFlSchl(I).Text = objReader.ReadLine()
        Next

        For I = 0 To m_TextFlBomb.Length - 1
            m_TextFlBomb(I).Text = objReader.ReadLine()
        Next

        For I = 0 To m_TextFlZerst.Length - 1
            m_TextFlZerst(I).Text = objReader.ReadLine()
        Next

        For I = 0 To m_TextFlRip.Length - 1
            m_TextFlRip(I).Text = objReader.ReadLine()
        Next

        For I = 0 To m_TextFlKolo.Length - 1
            m_TextFlKolo(I).Text = objReader.ReadLine()
        Next

        For I = 0 To m_TextFlRec.Length - 1
            m_TextFlRec(I).Text = objReader.ReadLine()
        Next

        For I = 0 To m_TextFlSpio.Length - 1
            m_TextFlSpio(I).Text = objReader.ReadLine()
        Next

        'Basiswerte
        txtVmet.Text = objReader.ReadLine()
        txtVkrist.Text = objReader.ReadLine()
        txtVdeut.Text = objReader.ReadLine()

        ' This block is record-wise: each index takes ten consecutive lines, one for each field
        ' group. The loop bound comes from m_txtMGroesse, so the other arrays here must be at
        ' least that long.
        For I = 0 To m_txtMGroesse.Length - 1
            ' With Option Strict Off, text such as "True" or "False" is converted to the Boolean
            ' checkbox state.
            m_cbkMExistent(I).Checked = (objReader.ReadLine())
            m_txtMGroesse(I).Text = objReader.ReadLine()
            m_txtMRobo(I).Text = objReader.ReadLine()
            m_txtMRaumsch(I).Text = objReader.ReadLine()
            m_txtMMetsp(I).Text = objReader.ReadLine()
            m_txtMKristsp(I).Text = objReader.ReadLine()
            m_txtMDeutsp(I).Text = objReader.ReadLine()
            m_txtMBasis(I).Text = objReader.ReadLine()
            m_txtMphala(I).Text = objReader.ReadLine()
            m_txtMSprungt(I).Text = objReader.ReadLine()
        Next

        ' Eight lines per index, using the bound of m_txtMRaketen.
        For I = 0 To m_txtMRaketen.Length - 1
            m_txtMRaketen(I).Text = objReader.ReadLine()
            m_txtMLLaser(I).Text = objReader.ReadLine()
            m_txtMSLaser(I).Text = objReader.ReadLine()
            m_txtMGauss(I).Text = objReader.ReadLine()
            m_txtMIonen(I).Text = objReader.ReadLine()
            m_txtMPlasma(I).Text = objReader.ReadLine()
            m_txtMKSchild(I).Text = objReader.ReadLine()
            m_txtMGSchild(I).Text = objReader.ReadLine()
        Next

        ' Twelve lines per index, using the bound of m_txtMKTrans.
        For I = 0 To m_txtMKTrans.Length - 1
            m_txtMKTrans(I).Text = objReader.ReadLine()
            m_txtMGTrans(I).Text = objReader.ReadLine()
            m_txtMLJgr(I).Text = objReader.ReadLine()
            m_txtMSJgr(I).Text = objReader.ReadLine()
            m_txtMKreuz(I).Text = objReader.ReadLine()
            m_txtMSchlacht(I).Text = objReader.ReadLine()
            m_txtMBomber(I).Text = objReader.ReadLine()
            m_txtMZerst(I).Text = objReader.ReadLine()
            m_txtMRip(I).Text = objReader.ReadLine()
            m_txtMKolos(I).Text = objReader.ReadLine()
            m_txtMRec(I).Text = objReader.ReadLine()
            m_txtMSpio(I).Text = objReader.ReadLine()
        Next

        Finally
            ' Closes the reader even when a read or a conversion throws, so the exception reaches
            ' Laden with the file released.
            objReader.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Shows the Save As dialog. A confirmed path is written and recalculated; a cancel still
    ''' recalculates.
    ''' </summary>
    Private Sub mitSpeichernunter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mitSpeichernunter.Click
        Dim SaveFileDialog1 As New System.Windows.Forms.SaveFileDialog()
        Dim filename As String
        With SaveFileDialog1
            .InitialDirectory = Application.StartupPath
            .Filter = "txt files (*.txt)|*.txt|All files (*.*)|*.*"
            .FilterIndex = 1
            .Title = "O-Tool - Speichern"
            .RestoreDirectory = True

            If .ShowDialog() = DialogResult.OK Then
                StatusBarProzess.Text = "Daten werden gespeichert..."
                'Daten werden gespeichert
                filename = SaveFileDialog1.FileName
                ' Keeps the chosen path so that later plain saves reuse it.
                lblfileopen.Text = SaveFileDialog1.FileName
                DatenSpeichern(filename)
                PreCalc()
                StatusBarProzess.Text = "Daten gespeichert..."
            Else
                ' Recalculates even when the dialog is cancelled.
                PreCalc()
                StatusBarProzess.Text = "Speichern abgebrochen..."
            End If
        End With
    End Sub

    ''' <summary>
    ''' Saves to the path last shown in lblfileopen. Any exception from DatenSpeichern falls through
    ''' to the Save As dialog.
    ''' </summary>
    Private Sub mitSpeichern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mitSpeichern.Click
        StatusBarProzess.Text = "..."
        Dim Pfad As String


        Try
            StatusBarProzess.Text = "Daten werden gespeichert..."
            Pfad = lblfileopen.Text
            DatenSpeichern(Pfad)
            PreCalc()
            StatusBarProzess.Text = "Daten gespeichert unter " & Pfad
        Catch
            ' PerformClick runs mitSpeichernunter_Click, so the user can choose a path when the
            ' stored one cannot be written.
            mitSpeichernunter.PerformClick()
        End Try
    End Sub
End Class
