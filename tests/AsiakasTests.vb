''' <summary>New invoice, owner, holder and payer on the main window's customer tab.</summary>
<TestFixture>
Public Class AsiakasTests

    <Test>
    Public Sub Uusi_lasku_tyhjentaa_lomakkeen_valikosta_ja_napista()
        Dim f As frmMDIpää = Pää()
        ' Both the menu item and the toolbar button go through the same checks, and the fields are
        ' refilled each round so the clearing is visible.
        For Each uusi As Action In {Sub() Valitse(f.UuusiLaskuToolStripMenuItem), Sub() f.NewToolStripButton.PerformClick()}
            f.txtAsiakkaanNimi.Text = "Vanha"
            f.txtSelite.Text = "Vanha rivi"
            uusi()
            Assert.That(f.txtAsiakkaanNimi.Text, [Is].Empty)
            Assert.That(f.txtSelite.Text, [Is].Empty)
            ' A new invoice resets the customer number to "0" rather than leaving it empty.
            Assert.That(f.txtAsiakasnumero.Text, [Is].EqualTo("0"))
            Assert.That(f.TabControl1.Visible, [Is].True)
            Assert.That(f.Text, [Is].EqualTo("Lastu - Uusi, tallentamaton"))
        Next
    End Sub

    <Test>
    Public Sub Uusi_asiakas_numeroidaan_ja_tallenna_tallentaa_kaikki_roolit()
        Dim f As frmMDIpää = UusiLaskuOmistajalla("Matti Meikäläinen")
        ' The owner's number is parsed from the text box; a value above zero shows the customer
        ' was stored and given a row.
        Dim om As Integer = CInt(f.txtAsiakasnumero.Text)
        Assert.That(om, [Is].GreaterThan(0))
        Assert.That(Kysy("SELECT AsiakkaanNimi FROM tblAsiakkaat WHERE Rivi = ?", om), [Is].EqualTo("Matti Meikäläinen"))
        ' The payer follows the owner while Tilaaja is chosen.
        Assert.That(f.txtMaNimi.Text, [Is].EqualTo("Matti Meikäläinen"))

        Paina(f.btnUusiHa)
        f.txtHaNimi.Text = "Hanna Haltija"
        Dim ha As Integer = CInt(f.txtHaAsiakasnumero.Text)
        ' The holder is created after the owner, so its row number must be higher.
        Assert.That(ha, [Is].GreaterThan(om))
        f.txtAsiakkaanNimi.Text = "Matti M."
        ' One press of btnTallennaAsiakas stores both the renamed owner and the new holder.
        Paina(f.btnTallennaAsiakas)
        Assert.That(Kysy("SELECT AsiakkaanNimi FROM tblAsiakkaat WHERE Rivi = ?", ha), [Is].EqualTo("Hanna Haltija"))
        Assert.That(Kysy("SELECT AsiakkaanNimi FROM tblAsiakkaat WHERE Rivi = ?", om), [Is].EqualTo("Matti M."))
    End Sub

    <Test>
    Public Sub Postinumerosta_haetaan_postitoimipaikka()
        Dim f As frmMDIpää = UusiLaskuOmistajalla("Posti")
        f.txtPostinumero.Text = "33100"
        ' The lost-focus handler is triggered by invoking the control's OnLostFocus directly,
        ' since no real focus change happens in the test.
        Tapahtuma(f.txtPostinumero, "OnLostFocus", EventArgs.Empty)
        Assert.That(f.txtPostitoimipaikka.Text, [Is].EqualTo("TAMPERE"))
        f.txtPostinumero.Text = "99999"
        ' The field is preset before an unknown postcode is tried, so clearing or overwriting it
        ' would show up.
        f.txtPostitoimipaikka.Text = "ENNALLEEN"
        Tapahtuma(f.txtPostinumero, "OnLostFocus", EventArgs.Empty)
        Assert.That(f.txtPostitoimipaikka.Text, [Is].EqualTo("ENNALLEEN"))
    End Sub

    <Test>
    Public Sub Virheellinen_ytunnus_hylataan()
        Dim f As frmMDIpää = UusiLaskuOmistajalla("Yritys Oy")
        Viestit.Clear()
        ' The two Y-tunnus values differ only in the digit after the hyphen; the first must pass
        ' silently and the second must raise the message.
        f.txtYtunnus.Text = "1234567-1"
        Tapahtuma(f.txtYtunnus, "OnLostFocus", EventArgs.Empty)
        Assert.That(Viestit, [Is].Empty)
        f.txtYtunnus.Text = "1234567-2"
        Tapahtuma(f.txtYtunnus, "OnLostFocus", EventArgs.Empty)
        Assert.That(Viestit, Has.Some.Contains("Y-tunnus on virheellinen"))
    End Sub

    <Test>
    Public Sub Maksajavalinta_kopioi_tai_tyhjentaa_maksajan()
        Dim f As frmMDIpää = UusiLaskuOmistajalla("Tilaaja Oy")
        Paina(f.btnUusiHa)
        f.txtHaNimi.Text = "Haltija Ky"
        ' Choosing Haltija copies the holder's name and customer number to the payer.
        f.optHa.Checked = True
        Assert.That(f.txtMaNimi.Text, [Is].EqualTo("Haltija Ky"))
        Assert.That(MaNro, [Is].EqualTo(HaNro))
        f.optMuu.Checked = True
        ' Choosing Muu clears the payer and enables creating a new one.
        Assert.That(f.txtMaNimi.Text, [Is].Empty)
        Assert.That(f.btnUusiMa.Enabled, [Is].True)
        ' Without a payer picked, the new invoice is not stored.
        Viestit.Clear()
        Paina(f.btnTallennaLasku)
        Assert.That(Viestit, Has.Some.Contains("Maksajan tiedot puuttuu!"))
        ' LaskuRivi stays 0 because the invoice row was never inserted.
        Assert.That(LaskuRivi, [Is].EqualTo(0))
        f.optOm.Checked = True
        Assert.That(f.txtMaNimi.Text, [Is].EqualTo("Tilaaja Oy"))
        ' Switching back to Tilaaja copies the owner to the payer again.
        Assert.That(MaNro, [Is].EqualTo(OmNro))
    End Sub
End Class
