''' <summary>Perustiedot: the customer register, workers, payment methods and company details.</summary>
<TestFixture>
Public Class RekisteriTests

    Private Function Poimittavat() As List(Of String)
        Dim nimet As New List(Of String)
        Kun(Of frmValitseAsiakas)(Sub(d)
                                      nimet.AddRange(d.AsiakkaatDataGridView.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("AsiakkaanNimi").Value)))
                                      d.btnPeruuta.PerformClick()
                                  End Sub)
        Paina(Pää().btnHaeAsiakas)
        Return nimet
    End Function

    ''' <summary>
    ''' Opens the customer register from the menu, runs the caller's steps on it and then closes it,
    ''' so each caller supplies only the edits.
    ''' </summary>
    Private Sub Rekisterissä(ByVal toimi As Action(Of frmAsiakasRekisteri))
        Kun(Of frmAsiakasRekisteri)(Sub(d)
                                        toimi(d)
                                        d.btnSulje.PerformClick()
                                    End Sub)
        Valitse(Pää().AsiakasrekisteriToolStripMenuItem)
    End Sub

    ''' <summary>
    ''' Makes the row with exactly this customer name the current one. First throws if no row has
    ''' that name, which fails the test at that point.
    ''' </summary>
    Private Sub ValitseRivi(ByVal d As frmAsiakasRekisteri, ByVal nimi As String)
        Dim rivi As DataGridViewRow = d.AsiakkaatDataGridView.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells("AsiakkaanNimi").Value) = nimi)
        d.AsiakkaatDataGridView.CurrentCell = rivi.Cells("AsiakkaanNimi")
    End Sub

    <Test>
    Public Sub Asiakas_lisataan_muutetaan_ja_poistetaan_rekisterissa()
        Valitse(Pää().UuusiLaskuToolStripMenuItem)
        ' Adds a new customer. The database must then hold the typed postcode, and the picker must
        ' list the name.
        Rekisterissä(Sub(d)
                         d.btnUusi.PerformClick()
                         d.txtNimi.Text = "Rekisteri Oy"
                         d.txtPostinumero.Text = "00100"
                         d.btnTallenna.PerformClick()
                     End Sub)
        Assert.That(Kysy("SELECT Postinumero FROM tblAsiakkaat WHERE AsiakkaanNimi = 'Rekisteri Oy'"), [Is].EqualTo("00100"))
        Assert.That(Poimittavat(), Has.Member("Rekisteri Oy"))

        ' Filled inside the handler and asserted only after the register has closed.
        Dim osoite As String = Nothing
        ' Renaming the selected row must replace the name rather than add a second customer. So
        ' the picker must show "Rekisteri Oyj" and no longer "Rekisteri Oy".
        Rekisterissä(Sub(d)
                         ValitseRivi(d, "Rekisteri Oy")
                         osoite = d.txtPostinumero.Text
                         d.txtNimi.Text = "Rekisteri Oyj"
                         d.btnTallenna.PerformClick()
                     End Sub)
        Assert.That(osoite, [Is].EqualTo("00100"))
        Assert.That(Poimittavat(), Has.Member("Rekisteri Oyj").And.No.Member("Rekisteri Oy"))

        ' Sets the answer given to the delete confirmation, so the delete goes through.
        Vastaus = DialogResult.Yes
        Rekisterissä(Sub(d)
                         ValitseRivi(d, "Rekisteri Oyj")
                         d.btnPoista.PerformClick()
                     End Sub)
        Assert.That(Poimittavat(), Has.No.Member("Rekisteri Oyj"))
    End Sub

    <Test>
    Public Sub Tyontekija_ja_maksutapa_lisataan_ja_tarjotaan_laskulla()
        Dim f As frmMDIpää = Pää()
        ' Adds two workers and removes one in the same dialog. The invoice form's worker list must
        ' then offer only the one that was kept.
        Kun(Of frmAsentajat)(Sub(d)
                                 d.txtTunnus.Text = "Pekka"
                                 d.btnLisää.PerformClick()
                                 d.txtTunnus.Text = "Poistuva"
                                 d.btnLisää.PerformClick()
                                 d.lstAsentajat.SelectedItem = "Poistuva"
                                 d.btnPoista.PerformClick()
                                 d.btnSulje.PerformClick()
                             End Sub)
        Valitse(f.AsentajatToolStripMenuItem)
        Kun(Of frmMaksutavat)(Sub(d)
                                  d.txtTapa.Text = "Lasku 30 pv"
                                  d.btnLisää.PerformClick()
                                  d.btnSulje.PerformClick()
                              End Sub)
        Valitse(f.MaksutavatToolStripMenuItem)
        Assert.That(f.cboAsentaja.Items.Cast(Of String), Has.Member("Pekka").And.No.Member("Poistuva"))
        ' "Lasku" must still be offered alongside the added method, so adding a payment method
        ' keeps the existing ones.
        Assert.That(f.cboMaksutapa.Items.Cast(Of String), Has.Member("Lasku 30 pv").And.Member("Lasku"))
    End Sub

    <Test>
    Public Sub Yrityksen_tiedot_tallennetaan_ja_ohjelma_kayttaa_niita()
        Dim f As frmMDIpää = Pää()
        ' The Finally block puts the VAT rate back to 24 and reloads the basic data even if an
        ' assertion fails, so later tests do not run with 25,5.
        Try
            Kun(Of frmYritys)(Sub(d)
                                  d.NimiTextBox.Text = "Uusi Nimi Oy"
                                  d.SeuraavanroTextBox.Text = "5001"
                                  d.ALVprosTextBox.Text = "25,5"
                                  d.btnTallenna.PerformClick()
                              End Sub)
            Valitse(f.YrityksenTiedotToolStripMenuItem)
            Dim nimi As String = Nothing, numero As String = Nothing
            ' Reopens the dialog to read the stored values back instead of relying on what was
            ' typed.
            Kun(Of frmYritys)(Sub(d)
                                  nimi = d.NimiTextBox.Text
                                  numero = d.SeuraavanroTextBox.Text
                                  d.btnSulje.PerformClick()
                              End Sub)
            Valitse(f.YrityksenTiedotToolStripMenuItem)
            Assert.That(nimi, [Is].EqualTo("Uusi Nimi Oy"))
            Assert.That(numero, [Is].EqualTo("5001"))

            ' A new invoice must take its number from the saved next number 5001. Its row must
            ' show the new VAT rate.
            UusiLaskuOmistajalla("Uusi numero Oy")
            LisääRivi(f, "Työ", "1", "100")
            Assert.That(f.txtLaskunumero.Text, [Is].EqualTo("5001"))
            Assert.That(f.txtALV.Text, [Is].EqualTo("25,50"))
        Finally
            Kysy("UPDATE tblYritys SET ALVpros = 24")
            HaePerustiedot()
        End Try
    End Sub

    <Test>
    Public Sub Ei_numeerinen_hinta_hylataan()
        Dim f As frmMDIpää = Pää()
        ' Read before the failed save, so the value can be compared against the unchanged stored
        ' one.
        Dim ennen As Object = Kysy("SELECT Tuntiveloitus FROM tblYritys")
        ' Cleared so that only messages from this save are checked.
        Viestit.Clear()
        ' "kymppi" is not a number, so the save must fail with a message starting
        ' "Virhe_TallennaYritys". Neither field may be stored, not even the valid name typed in
        ' the same save.
        Kun(Of frmYritys)(Sub(d)
                              d.TuntiveloitusTextBox.Text = "kymppi"
                              d.NimiTextBox.Text = "Ei tallennu"
                              d.btnTallenna.PerformClick()
                          End Sub)
        Valitse(f.YrityksenTiedotToolStripMenuItem)
        Assert.That(Viestit, Has.Some.StartsWith("Virhe_TallennaYritys"))
        Assert.That(Kysy("SELECT Tuntiveloitus FROM tblYritys"), [Is].EqualTo(ennen))
        Assert.That(Kysy("SELECT Nimi FROM tblYritys"), [Is].Not.EqualTo("Ei tallennu"))
    End Sub
End Class
