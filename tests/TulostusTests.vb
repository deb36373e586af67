''' <summary>Printing and reports: invoice, credit note, waybill, monthly sales, customer report,
''' Lisätiedot and the invoice as PDF by e-mail.</summary>
<TestFixture>
Public Class TulostusTests

    ''' <summary>Clicks the button and returns what the preview of type T showed.</summary>
    Private Function Esikatselu(Of T As Form)(ByVal nappi As Control) As String
        ' Filled by the handler while the preview form is open and returned after the click.
        Dim teksti As String = Nothing
        Kun(Of T)(Sub(d)
                      ' Takes the Text of the first ReportViewer on the form; First throws if the
                      ' form has none.
                      teksti = d.Controls.OfType(Of Microsoft.Reporting.WinForms.ReportViewer)().First().Text
                      d.Close()
                  End Sub)
        Paina(nappi)
        Return teksti
    End Function

    ''' <summary>
    ''' Builds a saved invoice with two rows, 2 × 50 and 1 × 30, for a total of 130, marked ready
    ''' for invoicing. The printing and report tests start from it.
    ''' </summary>
    Private Function ValmisLasku(ByVal nimi As String) As frmMDIpää
        Dim f As frmMDIpää = UusiLaskuOmistajalla(nimi)
        LisääRivi(f, "Kuljetus", "2", "50")
        LisääRivi(f, "Odotus", "1", "30")
        f.cheValmisLaskutettavaksi.Checked = True
        Paina(f.btnTallennaLasku)
        Return f
    End Function

    <Test>
    Public Sub Laskun_esikatselussa_yritys_lasku_maksaja_ja_rivit()
        Dim f As frmMDIpää = ValmisLasku("Esikatselu Oy")
        Dim teksti As String = Esikatselu(Of Form1)(f.btnTulosta)
        Assert.That(teksti, Does.StartWith("Lasku"))
        Assert.That(teksti, Does.Contain(CStr(Kysy("SELECT Nimi FROM tblYritys"))))
        ' The number followed by a tab shows that it appears as a field of its own in the preview
        ' text.
        Assert.That(teksti, Does.Contain(f.txtLaskunumero.Text & vbTab))
        Assert.That(teksti, Does.Contain("Esikatselu Oy"))
        Assert.That(teksti, Does.Contain("Kuljetus").And.Contain("Odotus"))

        ' Without a licence nothing is printed.
        Perus.LisenssiOK = False
        ' The licence flag is restored in Finally, so later tests can still print even if this
        ' assertion fails.
        Try
            Dim avattu As Boolean = False
            Kun(Of Form1)(Sub(d)
                              avattu = True
                              d.Close()
                          End Sub)
            Paina(f.btnTulosta)
            Assert.That(avattu, [Is].False)
        Finally
            Peru()
            Perus.LisenssiOK = True
        End Try
    End Sub

    <Test>
    Public Sub Hyvityslasku_tehdaan_ja_esikatsellaan()
        Dim f As frmMDIpää = ValmisLasku("Hyvitettävä Oy")
        ' The invoice row before the credit note; the credit note must become a different row.
        Dim alkuperäinen As Integer = LaskuRivi
        AvaaLasku(f.txtLaskunumero.Text)
        ' The credit note must take this next number from the company data.
        Dim seuraava As Integer = CInt(Kysy("SELECT Seuraavanro FROM tblYritys"))
        Vastaus = DialogResult.Yes
        Paina(f.btnHyvitys)
        Assert.That(LaskuRivi, [Is].Not.EqualTo(alkuperäinen))
        Assert.That(Kysy("SELECT Laskunumero FROM tblLaskut WHERE Rivi = ?", LaskuRivi), [Is].EqualTo(seuraava))
        Assert.That(Kysy("SELECT Hyvitys FROM tblLaskut WHERE Rivi = ?", LaskuRivi), [Is].EqualTo(1))
        ' The credit note's rows are the originals negated: −(2 × 50 + 1 × 30) = −130.
        Assert.That(Kysy("SELECT SUM(Yhteensä) FROM tblTyöerittely WHERE Laskurivi = ?", LaskuRivi), [Is].EqualTo(-130D))
        Assert.That(Kysy("SELECT AsiakkaanNimi FROM tblLaskunbAsiakkaat WHERE LaskuRivi = ? AND Rooli = 'MA'", LaskuRivi), [Is].EqualTo("Hyvitettävä Oy"))
        Assert.That(f.txtLaskuYhteensä.Text, [Is].EqualTo("-130,00"))
        Assert.That(f.btnHyvitys.Enabled, [Is].False)

        Dim teksti As String = Esikatselu(Of frmHyvitys)(f.btnTulosta)
        Assert.That(teksti, Does.StartWith("Hyvityslasku"))
        ' "-100" is the negated Kuljetus row, 2 × 50.
        Assert.That(teksti, Does.Contain("-100"))
    End Sub

    <Test>
    Public Sub Kuormakirjan_esikatselu()
        Dim f As frmMDIpää = ValmisLasku("Kuorma Oy")
        Dim teksti As String = Esikatselu(Of frmTulostaTyömääräysUusi)(f.btnTyömääräys)
        Assert.That(teksti, Does.StartWith("Kuormakirja"))
        Assert.That(teksti, Does.Contain("Kuorma Oy").And.Contain("Kuljetus"))
    End Sub

    <Test>
    Public Sub Kuukausimyynti_maksutavoittain_ja_tyhja_kuukausi()
        Dim f As frmMDIpää = ValmisLasku("Myynti Oy")
        f.cboMaksutapa.Text = "Pankkikortti"
        Paina(f.btnTallennaLasku)
        ' The expected sum is read directly from the table for this month and payment method, and
        ' the report's Pankkikortti line must end with exactly this value.
        Dim summa As Decimal = CDec(Kysy("SELECT SUM(Yhteensä_eur) FROM tblLaskut WHERE Maksutapa = 'Pankkikortti' AND strftime('%Y-%m', Laskunpvm) = ?", Date.Today.ToString("yyyy-MM")))
        Dim raportit As New List(Of String)
        ' Two handlers are registered because the dialog below clicks Näytä twice; each report's
        ' text is collected in order.
        For i As Integer = 1 To 2
            Kun(Of TulostusMyyntiraportti)(Sub(d)
                                               raportit.Add(d.ReportViewer1.Text)
                                               d.Close()
                                           End Sub)
        Next
        Kun(Of frmMyyntiraportti)(Sub(d)
                                      d.cboKuukausi.Text = Date.Today.Month.ToString
                                      d.txtVuosi.Text = Date.Today.Year.ToString
                                      d.btnNäytä.PerformClick()
                                      ' January 1990 has no invoices, so the second report must
                                      ' end with just its header row.
                                      d.cboKuukausi.Text = "1"
                                      d.txtVuosi.Text = "1990"
                                      d.btnNäytä.PerformClick()
                                      d.btnSulje.PerformClick()
                                  End Sub)
        Valitse(f.KuukausimyyntiToolStripMenuItem)
        Assert.That(raportit.Count, [Is].EqualTo(2))
        Assert.That(raportit(0), Does.Contain("Kuukausi: " & Date.Today.Month).And.Contain("Vuosi: " & Date.Today.Year))
        Assert.That(raportit(0).Split({vbCrLf, vbLf}, StringSplitOptions.None), Has.Some.StartsWith("Pankkikortti" & vbTab).And.Some.EndsWith(vbTab & summa.ToString()))
        Assert.That(raportit(1), Does.Contain("Kuukausi: 1"))
        ' TrimEnd drops trailing line breaks. The raw report text is passed as the failure message
        ' so it is shown if the check fails.
        Assert.That(raportit(1).TrimEnd().EndsWith("Maksutapa" & vbTab & "Veroton" & vbTab & "ALV" & vbTab & "KaikkiYhteensä"), [Is].True, raportit(1))
    End Sub

    <Test>
    Public Sub Asiakasraportti_nayttaa_asiakkaan_tyorivit()
        Dim f As frmMDIpää = ValmisLasku("Raportoitava Oy")
        ' The owner's customer number is read right after the invoice is built, and it is chosen
        ' in the report's customer box by value.
        Dim asiakas As Integer = OmNro
        Dim teksti As String = Nothing
        Kun(Of TulostaAsiakasraportti)(Sub(d)
                                           d.cboAsiakas.SelectedValue = asiakas
                                           d.btnNäytä.PerformClick()
                                           teksti = d.ReportViewer1.Text
                                           d.Close()
                                       End Sub)
        Valitse(f.AsiakasraportitToolStripMenuItem)
        Assert.That(teksti, Does.Contain("Raportoitava Oy" & vbTab))
        Assert.That(teksti, Does.Contain("Kuljetus").And.Contain("Odotus"))
    End Sub

    <Test>
    Public Sub Lisatiedot_tulostetaan_esikatseluun()
        Dim f As frmMDIpää = ValmisLasku("Lisätieto Oy")
        f.txtLisätiedot.Text = "Toimitus takaovelle"
        Dim teksti As String = Esikatselu(Of Form1)(f.btnTulostaLisatiedot)
        Assert.That(teksti, Does.StartWith("Lisätiedot"))
        Assert.That(teksti, Does.Contain("Toimitus takaovelle"))
    End Sub

    <Test>
    Public Sub Lasku_lahetetaan_PDF_tiedostona_sahkopostilla()
        Dim f As frmMDIpää = ValmisLasku("Sähköposti Oy")
        ' Points the program at the local listener and sets a sender address, then reloads the
        ' basic data so the program uses them.
        Kysy("UPDATE tblYritys SET SMTP = 'localhost', Sähköposti = 'laskutus@example.com'")
        HaePerustiedot()
        Viestit.Clear()
        ' With no payer e-mail address, the send must stop with the missing-address message.
        Paina(f.btnMailPdf)
        Assert.That(Viestit, Has.Some.Contains("Maksajan sähköpostiosoite puuttuu!"))

        ' Pressed twice: first to start editing the payer, then to save the typed address.
        Paina(f.btnMuutaTallennaOM)
        f.txtSähköpostiosoite.Text = "asiakas@example.com"
        Paina(f.btnMuutaTallennaOM)
        ' The listener starts before the send and is disposed when the block ends, even if an
        ' assertion fails.
        Using smtp As New SmtpKuuntelija
            Paina(f.btnMailPdf)
            Dim viesti As String = smtp.Odota()
            Assert.That(viesti, Does.Contain("asiakas@example.com"))
            Assert.That(viesti, Does.Contain("Lasku_" & f.txtLaskunumero.Text & ".pdf"))
            ' The attachment is a PDF file: "%PDF-1.4" in Base64.
            Assert.That(viesti, Does.Contain("JVBERi0xLjQK"))
        End Using
        Assert.That(Viestit, Has.Some.Contains("Lasku lähetetty osoitteeseen asiakas@example.com"))
    End Sub
End Class
