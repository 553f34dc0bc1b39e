' Four radio-button handlers switch the form between research, fleet, defence and moon modes. They
' share one set of result labels and the list lstAuswahl. Each handler sets the labels' captions,
' text and background colors, then clears lstAuswahl and fills it with that category's item names.
' Research and moon modes label the input "Stufe" and highlight an energy field. Fleet and defence
' modes label it "Anzahl" and make all result labels transparent. CheckedChanged fires on both
' checking and unchecking, so handlers without a Checked test also run when their button is
' cleared, and the labels end up as the handler that runs last leaves them.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

    Private Sub radForschung_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radForschung.CheckedChanged

        lblstaz.Text = "Stufe"
        lblPlusen.Text = "Energiebed:"

        lblKProdl.Text = ""
        lblKProd.Text = ""
        ' Setting Text to the number 0 relies on implicit conversion, so the label shows "0". The
        ' energy label starts at zero rather than blank, unlike the other result labels.
        lblKEnbed.Text = 0
        lblKRentab.Text = ""
        lblRentab.Text = ""
        ' The three bytes are red, green and blue components, giving an opaque highlight. The
        ' fleet and defence handlers reset this label to Transparent.
        lblPlusen.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        lblKProdl.BackColor = Color.Transparent
        lblKProd.BackColor = Color.Transparent
        lblKEnbed.BackColor = Color.White
        lblKRentab.BackColor = Color.Transparent
        lblRentab.BackColor = Color.Transparent

        ' The text is converted to a number for this comparison; empty or non-numeric text counts
        ' as zero. A zero is raised to 1 so a research level starts at 1.
        If Val(txtForschung.Text) = 0 Then txtForschung.Text = 1

        ' Clearing first keeps one category's items from piling up on another's when the mode
        ' changes more than once.
        lstAuswahl.Items.Clear()
        lstAuswahl.Items.Add("Spionagetechnik")
        lstAuswahl.Items.Add("Computertechnik")
        lstAuswahl.Items.Add("Waffentechnik")
        lstAuswahl.Items.Add("Schildtechnik")
        lstAuswahl.Items.Add("Raumschiffpanzerung")
        lstAuswahl.Items.Add("Energietechnik")
        lstAuswahl.Items.Add("Hyperraumtechnik")
        lstAuswahl.Items.Add("Verbrennungsantrieb")
        lstAuswahl.Items.Add("Impulstriebwerke")
        lstAuswahl.Items.Add("Hyperraumantrieb")
        lstAuswahl.Items.Add("Lasertechnik")
        lstAuswahl.Items.Add("Ionentechnik")
        lstAuswahl.Items.Add("Plasmatechnik")
        lstAuswahl.Items.Add("Forschungsnetzwerk")
        lstAuswahl.Items.Add("Gravitonforschung")

    End Sub

    Private Sub radFlotte_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radFlotte.CheckedChanged

        lblstaz.Text = "Anzahl"
        lblPlusen.Text = ""

        lblKProdl.Text = ""
        lblKProd.Text = ""
        lblKEnbed.Text = ""
        lblKRentab.Text = ""
        lblRentab.Text = ""
        lblPlusen.BackColor = Color.Transparent
        lblKProdl.BackColor = Color.Transparent
        lblKProd.BackColor = Color.Transparent
        lblKEnbed.BackColor = Color.Transparent
        lblKRentab.BackColor = Color.Transparent
        lblRentab.BackColor = Color.Transparent

        ' Val treats empty or non-numeric text as zero. That zero is raised to 1, so the ship
        ' count starts at one.
        If Val(txtRaumsch.Text) = 0 Then txtRaumsch.Text = 1

        lstAuswahl.Items.Clear()
        lstAuswahl.Items.Add("Kleiner Transporter")
        lstAuswahl.Items.Add("Grosser Transporter")
        lstAuswahl.Items.Add("Leichter Jäger")
        lstAuswahl.Items.Add("Schwerer Jäger")
        lstAuswahl.Items.Add("Kreuzer")
        lstAuswahl.Items.Add("Schlachtschiff")
        lstAuswahl.Items.Add("Kolonialisierungsschiff")
        lstAuswahl.Items.Add("Recycler")
        lstAuswahl.Items.Add("Spionagesonde")
        lstAuswahl.Items.Add("Solar Satellit")
        lstAuswahl.Items.Add("Bomber")
        lstAuswahl.Items.Add("Zerstörer")
        lstAuswahl.Items.Add("Todesstern")

    End Sub

    ''' <summary>
    ''' Unlike the research and fleet handlers, this handler sets no input text box. Any value left
    ''' from a previous mode stays in place.
    ''' </summary>
    Private Sub RatVerteidigung_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RatVerteidigung.CheckedChanged

        lblstaz.Text = "Anzahl"
        lblPlusen.Text = ""

        lblKProdl.Text = ""
        lblKProd.Text = ""
        lblKEnbed.Text = ""
        lblKRentab.Text = ""
        lblRentab.Text = ""
        lblPlusen.BackColor = Color.Transparent
        lblKProdl.BackColor = Color.Transparent
        lblKProd.BackColor = Color.Transparent
        lblKEnbed.BackColor = Color.Transparent
        lblKRentab.BackColor = Color.Transparent
        lblRentab.BackColor = Color.Transparent

        lstAuswahl.Items.Clear()
        lstAuswahl.Items.Add("Raketenwerfer")
        lstAuswahl.Items.Add("Leichtes Lasergeschuetz")
        lstAuswahl.Items.Add("Schweres Lasergeschuetz")
        lstAuswahl.Items.Add("Gaußkanone")
        lstAuswahl.Items.Add("Ionengeschuetz")
        lstAuswahl.Items.Add("Plasmawerfer")
        lstAuswahl.Items.Add("Kleine Schildkuppel")
        lstAuswahl.Items.Add("Grosse Schildkuppel")
        lstAuswahl.Items.Add("Abfang Rakete")
        lstAuswahl.Items.Add("Interplanetar Rakete")

    End Sub

    Private Sub ratMond_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ratMond.CheckedChanged

        lblstaz.Text = "Stufe"
        lblPlusen.Text = "Energiebed:"

        lblKProdl.Text = ""
        lblKProd.Text = ""
        lblKEnbed.Text = 0
        lblKRentab.Text = ""
        lblRentab.Text = ""
        lblPlusen.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        lblKProdl.BackColor = Color.Transparent
        lblKProd.BackColor = Color.Transparent
        lblKEnbed.BackColor = Color.White
        lblKRentab.BackColor = Color.Transparent
        lblRentab.BackColor = Color.Transparent

        ' This is the only handler that tests Checked. The inputs are reset only when the moon
        ' option becomes selected, not when it is cleared. The stage is set to 1 and the other
        ' inputs to 0.
        If ratMond.Checked Then
            txtStufe.Text = 1
            txtRobot.Text = 0
            txtRaumsch.Text = 0
            txtNani.Text = 0
            txtForschung.Text = 0
            txtMaxtemp.Text = 0
        End If

        ' The moon list has three buildings, so a selection index taken from an earlier, longer
        ' list no longer applies here.
        lstAuswahl.Items.Clear()

        lstAuswahl.Items.Add("Mondbasis")
        lstAuswahl.Items.Add("Sensorphalanx")
        lstAuswahl.Items.Add("Sprungtor")


    End Sub

End Class
