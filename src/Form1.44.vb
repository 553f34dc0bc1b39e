' Computes a fleet's flight time, fuel and start time from numbers typed into the form. A distance
' routine writes the absolute coordinate difference to lblFentf. A time routine turns that
' distance, the speed in lblFgeschw and the percentage in cmbFproz into seconds in lblFZeit and an
' hh:mm:ss text in lblFDauer. A fuel routine reads lblFentf back to fill lblFTreibst. The four
' travel cases differ only in their constants, and labels carry values between routines, so each
' fuel routine needs the matching distance or time routine to have run first.
Option Strict Off
Option Explicit On 
Imports VB = Microsoft.VisualBasic
Imports System.Math
Imports Microsoft.VisualBasic

Partial Public Class Form1
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
#End Region
    ''' <summary>
    ''' Travel time inside a system is 10 + (35000 / percentage) * sqrt((1000000 + 5000 * distance)
    ''' / speed) seconds. Example: distance 3, percentage 100 and speed 10000 give sqrt(101.5) ≈
    ''' 10.07, times 350 ≈ 3526, plus 10 ≈ 3536 seconds.
    ''' </summary>
    Private Sub Sys()
        ' Runs first so lblFentf holds the current distance, which is written even when the speed
        ' check below stops the routine.
        entfsys()
        Dim Ergebnis
        Ergebnis = lblFentf.Text
        ' With no fleet speed there is nothing to divide by, so only a status message is shown and
        ' both time labels keep their old values.
        If lblFgeschw.Text = "" Then
            StatusBarProzess.Text = "ACHTUNG: Bitte Flotte eingeben!!"
            Exit Sub
        End If
        Ergebnis = (10 + (((35000 / cmbFproz.Text) * (((1000000 + (Ergebnis * 5000)) / CDbl(lblFgeschw.Text)) ^ 0.5))))
        ' The raw, unformatted seconds stay in lblFZeit because fzeitberech reads and rounds them
        ' later.
        lblFZeit.Text = (Ergebnis)
        lblFDauer.Text = zeitformat(Ergebnis)
    End Sub
    ''' <summary>
    ''' Splits a second count into hh:mm:ss. Rounding the seconds can give 60, so it carries into
    ''' the minutes, and a minute count of 60 carries into the hours.
    ''' </summary>
    Private Function zeitformat(ByVal sekunden As Double) As String
        Dim sec As Double
        Dim min As Double
        Dim h As Double
        h = Floor(Floor(sekunden / 60, 0) / 60, 0)
        min = Floor((Floor(sekunden / 60, 0) / 60 - h) * 60, 0)
        sec = Roundn((((sekunden) / 60) - Floor((sekunden) / 60, 0)) * 60, 0)
        If sec >= 60 Then
            sec = 0
            min = min + 1
        End If
        If min >= 60 Then
            min = 0
            h = h + 1
        End If
        Return Format(h, "00") + ":" + Format(min, "00") + ":" + Format(sec, "00")
    End Function
    Private Sub entfsys()
        Dim Ergebnis
        ' Absolute difference of the two numbers, so their order does not matter: 7 and 3 or 3 and
        ' 7 both give 4. The TextChanged handlers keep these boxes from being empty, so CDbl gets
        ' a number.
        Ergebnis = CDbl(txtPlans.Text) - CDbl(txtPlane.Text)
        If Ergebnis < 0 Then Ergebnis = Ergebnis * -1
        lblFentf.Text = (Ergebnis)
    End Sub
    ''' <summary>
    ''' Fuel is 1 + Roundn(basis * (1000000 + 5000 * distance) / 35000000 * (percentage / 100 +
    ''' 1)^2). Example: basis 1000, distance 3 and percentage 100 give 29 * 4 = 116, then 117. It
    ''' reads lblFentf, so entfsys must have run before.
    ''' </summary>
    Private Sub verbsys()
        Dim Ergebnis
        Dim Ergebnis2
        Ergebnis = txtFbasis.Text
        Ergebnis2 = lblFentf.Text

        'fertig addieren
        lblFTreibst.Text = 1 + Roundn((((Ergebnis * ((1000000 + (5000 * Ergebnis2)) / 35000000)) * ((cmbFproz.Text / 100 + 1) ^ 2))), 0)
    End Sub
    ''' <summary>
    ''' Same shape as Sys with the larger constants 2700000 + 95000 * distance. Example: distance 2,
    ''' percentage 100 and speed 10000 give sqrt(289) = 17, times 350 = 5950, plus 10 = 5960
    ''' seconds.
    ''' </summary>
    Private Sub Gala()
        netfgala()
        Dim Ergebnis
        Ergebnis = lblFentf.Text
        If lblFgeschw.Text = "" Then
            StatusBarProzess.Text = "ACHTUNG: Bitte Flotte eingeben!!"
            Exit Sub
        End If
        Ergebnis = (10 + (((35000 / cmbFproz.Text) * (((2700000 + (Ergebnis * 95000)) / CDbl(lblFgeschw.Text)) ^ 0.5))))
        lblFZeit.Text = (Ergebnis)
        lblFDauer.Text = zeitformat(Ergebnis)
    End Sub
    ''' <summary>
    ''' Same absolute difference as entfsys, taken from txtSyss and txtSyse.
    ''' </summary>
    Private Sub netfgala()
        Dim Ergebnis
        Ergebnis = CDbl(txtSyss.Text) - CDbl(txtSyse.Text)
        If Ergebnis < 0 Then Ergebnis = Ergebnis * -1
        lblFentf.Text = (Ergebnis)
    End Sub

    ''' <summary>
    ''' Same fuel formula as verbsys with the constants of Gala, so it depends on netfgala having
    ''' filled lblFentf.
    ''' </summary>
    Private Sub verbgala()
        Dim Ergebnis
        Dim Ergebnis2
        Ergebnis = txtFbasis.Text
        Ergebnis2 = lblFentf.Text

        'fertig addieren
        lblFTreibst.Text = 1 + Roundn((((Ergebnis * ((2700000 + (95000 * Ergebnis2)) / 35000000)) * ((cmbFproz.Text / 100 + 1) ^ 2))), 0)
    End Sub

    ''' <summary>
    ''' With no constant term, the time grows only with the square root of distance. A distance of 0
    ''' leaves exactly the 10 extra seconds.
    ''' </summary>
    Private Sub ueberGalas()
        entfueberGalas()
        Dim Ergebnis
        Ergebnis = lblFentf.Text
        If lblFgeschw.Text = "" Then
            StatusBarProzess.Text = "ACHTUNG: Bitte Flotte eingeben!!"
            Exit Sub
        End If
        Ergebnis = (10 + (((35000 / cmbFproz.Text) * (((Ergebnis * 20000000) / CDbl(lblFgeschw.Text)) ^ 0.5))))
        lblFZeit.Text = (Ergebnis)
        lblFDauer.Text = zeitformat(Ergebnis)
    End Sub

    Private Sub entfueberGalas()
        Dim Ergebnis
        Ergebnis = CDbl(txtGalas.Text) - CDbl(txtGalae.Text)
        If Ergebnis < 0 Then Ergebnis = Ergebnis * -1
        lblFentf.Text = (Ergebnis)
    End Sub
    ''' <summary>
    ''' At distance 0 the product is 0, so only the added 1 remains as fuel.
    ''' </summary>
    Private Sub verbuebergala()
        Dim Ergebnis
        Dim Ergebnis2
        Ergebnis = txtFbasis.Text
        Ergebnis2 = lblFentf.Text

        'fertig addieren
        lblFTreibst.Text = 1 + Roundn((((Ergebnis * ((20000000 * Ergebnis2) / 35000000)) * ((cmbFproz.Text / 100 + 1) ^ 2))), 0)
    End Sub


    ''' <summary>
    ''' No distance routine runs here. The distance label is fixed at 1, and the constant 5005 takes
    ''' the place of the distance term. Example: speed 10000 and percentage 100 give sqrt(0.5005) ≈
    ''' 0.7075, times 350 ≈ 248, plus 10 ≈ 258 seconds.
    ''' </summary>
    Private Sub MondTF()
        Dim Ergebnis
        lblFentf.Text = 1
        If lblFgeschw.Text = "" Then
            StatusBarProzess.Text = "ACHTUNG: Bitte Flotte eingeben!!"
            Exit Sub
        End If
        Ergebnis = (10 + ((35000 / cmbFproz.Text) * (((5005) / CDbl(lblFgeschw.Text)) ^ 0.5)))
        lblFZeit.Text = (Ergebnis)
        lblFDauer.Text = zeitformat(Ergebnis)
    End Sub
    ''' <summary>
    ''' Fuel is basis * 0.000143 * (percentage / 100 + 1)^2 without the added 1 of the other cases.
    ''' Example: basis 1000 at percentage 100 gives 0.143 * 4 = 0.572 before Roundn.
    ''' </summary>
    Private Sub verbzummond()
        Dim Ergebnis
        Dim Ergebnis2
        Ergebnis = txtFbasis.Text
        Ergebnis2 = lblFentf.Text

        'fertig addieren
        lblFTreibst.Text = Roundn((((Ergebnis * 0.000143) * ((cmbFproz.Text / 100 + 1) ^ 2))), 0)
    End Sub
    ''' <summary>
    ''' Works back from the time entered in txtFh, txtFmin and txtFsec to the start time. It uses
    ''' the flight seconds one of the time routines left in lblFZeit.
    ''' </summary>
    Private Sub fzeitberech()
        Dim gesamt As Double
        Dim Ergebnis As Double
        Dim Ergebnis2 As Double
        Dim fzeit As Double
        Dim einfzeit As Double
        Dim bfzeit As Double
        ' Rounds the flight time first so the subtraction works on whole seconds.
        Ergebnis = Roundn(lblFZeit.Text, 0)
        ' Option Strict Off lets the box texts take part in the arithmetic as numbers, so 01:02:03
        ' becomes 3723 seconds.
        einfzeit = txtFh.Text * 3600 + txtFmin.Text * 60 + txtFsec.Text
        bfzeit = einfzeit - Ergebnis
        ' Subtracting the flight seconds from the entered time can go below zero, so whole days
        ' (86400 s each) are added. Example: entered 00:10:00 = 600 s, flight 3519 s gives -2919, then
        ' 83481 s, shown as 23:11:21.
        If bfzeit < 0 Then bfzeit = ((bfzeit Mod 86400) + 86400) Mod 86400


        lblFZeits.Text = zeitformat(bfzeit)
    End Sub
    Private Sub txtFBomber_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtFBomber.TextChanged
        ' Puts 0 back into an emptied box so the arithmetic that reads it never gets empty text.
        ' Setting Text fires this handler once more, which then finds "0" and does nothing.
        If txtFBomber.Text = "" Then Me.txtFBomber.Text = 0
    End Sub
    Private Sub txtFgrTrans_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtFgrTrans.TextChanged
        If txtFgrTrans.Text = "" Then Me.txtFgrTrans.Text = 0
    End Sub
    Private Sub txtFKolo_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtFKolo.TextChanged
        If txtFKolo.Text = "" Then Me.txtFKolo.Text = 0
    End Sub
    Private Sub txtFKreuzer_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtFKreuzer.TextChanged
        If txtFKreuzer.Text = "" Then Me.txtFKreuzer.Text = 0
    End Sub
    Private Sub txtFleiJgr_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtFleiJgr.TextChanged
        If txtFleiJgr.Text = "" Then Me.txtFleiJgr.Text = 0
    End Sub
    Private Sub txtFklTrans_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtFklTrans.TextChanged
        If txtFklTrans.Text = "" Then Me.txtFklTrans.Text = 0
    End Sub
    Private Sub txtFRec_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtFRec.TextChanged
        If txtFRec.Text = "" Then Me.txtFRec.Text = 0
    End Sub
    Private Sub txtFRip_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtFRip.TextChanged
        If txtFRip.Text = "" Then Me.txtFRip.Text = 0
    End Sub
    Private Sub txtFSchlachter_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtFSchlachter.TextChanged
        If txtFSchlachter.Text = "" Then Me.txtFSchlachter.Text = 0
    End Sub
    Private Sub txtFshwJgr_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtFshwJgr.TextChanged
        If txtFshwJgr.Text = "" Then Me.txtFshwJgr.Text = 0
    End Sub
    Private Sub txtFSpio_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtFSpio.TextChanged
        If txtFSpio.Text = "" Then Me.txtFSpio.Text = 0
    End Sub

    Private Sub txtFZerst_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtFZerst.TextChanged
        If txtFZerst.Text = "" Then Me.txtFZerst.Text = 0
    End Sub

    ''' <summary>
    ''' Same rule for the coordinate boxes that the three distance routines pass to CDbl.
    ''' </summary>
    Private Sub txtGalas_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtGalas.TextChanged
        If txtGalas.Text = "" Then Me.txtGalas.Text = 0
    End Sub

    Private Sub txtSyss_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtSyss.TextChanged
        If txtSyss.Text = "" Then Me.txtSyss.Text = 0
    End Sub

    Private Sub txtPlans_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPlans.TextChanged
        If txtPlans.Text = "" Then Me.txtPlans.Text = 0
    End Sub
    Private Sub txtGalae_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtGalae.TextChanged
        If txtGalae.Text = "" Then Me.txtGalae.Text = 0
    End Sub
    Private Sub txtSyse_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtSyse.TextChanged
        If txtSyse.Text = "" Then Me.txtSyse.Text = 0
    End Sub
    Private Sub txtPlane_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPlane.TextChanged
        If txtPlane.Text = "" Then Me.txtPlane.Text = 0
    End Sub
    ''' <summary>
    ''' One click runs Prodber and then Statszeit, in that order.
    ''' </summary>
    Private Sub cmdPBerech_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPBerech.Click
        Prodber()
        Statszeit()
    End Sub

End Class
