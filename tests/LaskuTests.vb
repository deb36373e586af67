''' <summary>Work rows, VAT and saving the invoice.</summary>
<TestFixture>
Public Class LaskuTests

    <Test>
    Public Sub Tyorivi_lisataan_muutetaan_ja_poistetaan()
        Dim f As frmMDIpää = UusiLaskuOmistajalla("Rivit Oy")
        ' Two units at 50 give 100 in column 5, and 24 % VAT on 100 gives 24,00; the totals are
        ' shown with a comma as the decimal separator.
        LisääRivi(f, "Asennus", "2", "50")
        Assert.That(f.TyöerittelyDataGridView.Rows.Count, [Is].EqualTo(1))
        Assert.That(CDec(f.TyöerittelyDataGridView.Item(5, 0).Value), [Is].EqualTo(100D))
        Assert.That(f.txtLaskuYhteensä.Text, [Is].EqualTo("100,00"))
        Assert.That(f.txtALV.Text, [Is].EqualTo("24,00"))
        ' The row's VAT-inclusive total is the net total plus its VAT.
        Assert.That(Kysy("SELECT YhteensäALV FROM tblTyöerittely WHERE Laskurivi = ?", LaskuRivi), [Is].EqualTo(124D))

        LisääRivi(f, "Tarvikkeet", "1", "10")
        Assert.That(f.TyöerittelyDataGridView.Rows.Count, [Is].EqualTo(2))
        ' The second row adds 1 × 10, so the total becomes 110,00.
        Assert.That(f.txtLaskuYhteensä.Text, [Is].EqualTo("110,00"))

        ' Muokkaa the first row and save it again.
        f.TyöerittelyDataGridView.CurrentCell = f.TyöerittelyDataGridView.Item(0, 0)
        ' CurrentCell is set and OnCellClick invoked, so the form's click handler takes row 0 as
        ' the chosen row before Muokkaa.
        Tapahtuma(f.TyöerittelyDataGridView, "OnCellClick", New DataGridViewCellEventArgs(0, 0))
        Paina(f.btnMuokkaa)
        Assert.That(f.txtSelite.Text, [Is].EqualTo("Asennus"))
        f.txtMäärä.Text = "3"
        ' In edit mode btnLisääTallenna updates the chosen row instead of adding one: 3 × 50 + 10
        ' = 160.
        Paina(f.btnLisääTallenna)
        Assert.That(f.TyöerittelyDataGridView.Rows.Count, [Is].EqualTo(2))
        Assert.That(f.txtLaskuYhteensä.Text, [Is].EqualTo("160,00"))

        f.TyöerittelyDataGridView.CurrentCell = f.TyöerittelyDataGridView.Item(0, 1)
        Tapahtuma(f.TyöerittelyDataGridView, "OnCellClick", New DataGridViewCellEventArgs(0, 1))
        ' Deleting the 10 row leaves 150, and the row is also removed from tblTyöerittely.
        Paina(f.btnPoista)
        Assert.That(f.TyöerittelyDataGridView.Rows.Count, [Is].EqualTo(1))
        Assert.That(f.txtLaskuYhteensä.Text, [Is].EqualTo("150,00"))
        Assert.That(Kysy("SELECT COUNT(*) FROM tblTyöerittely WHERE Laskurivi = ?", LaskuRivi), [Is].EqualTo(1))
    End Sub

    <Test>
    Public Sub Laskutuslisa_lisaa_ja_poistaa_rivin_999()
        Dim f As frmMDIpää = UusiLaskuOmistajalla("Lisä Oy")
        LisääRivi(f, "Työ", "1", "100")
        ' The surcharge is set straight in Perus before the tick; the stored row holds 5 itself,
        ' so 100 + 5 = 105.
        Perus.Laskutuslisä = 5
        f.cheLaskutuslisä.Checked = True
        ' DoEvents lets the UI work triggered by the tick finish before the database is read.
        Application.DoEvents()
        Assert.That(Kysy("SELECT Yhteensä FROM tblTyöerittely WHERE Laskurivi = ? AND Rivi = 999", LaskuRivi), [Is].EqualTo(5D))
        Assert.That(f.txtLaskuYhteensä.Text, [Is].EqualTo("105,00"))
        f.cheLaskutuslisä.Checked = False
        Application.DoEvents()
        ' Unticking deletes row 999, and the total falls back to 100,00.
        Assert.That(Kysy("SELECT COUNT(*) FROM tblTyöerittely WHERE Laskurivi = ? AND Rivi = 999", LaskuRivi), [Is].EqualTo(0))
        Assert.That(f.txtLaskuYhteensä.Text, [Is].EqualTo("100,00"))

        ' Ticked on a new invoice, the surcharge row goes to the invoice that the tick stores.
        f = UusiLaskuOmistajalla("Lisä Oy 2")
        f.cheLaskutuslisä.Checked = True
        Application.DoEvents()
        Assert.That(LaskuRivi, [Is].GreaterThan(0))
        Assert.That(Kysy("SELECT COUNT(*) FROM tblTyöerittely WHERE Laskurivi = ? AND Rivi = 999", LaskuRivi), [Is].EqualTo(1))
        ' No surcharge row is left under Laskurivi 0, the number of an invoice that has not been
        ' stored.
        Assert.That(Kysy("SELECT COUNT(*) FROM tblTyöerittely WHERE Laskurivi = 0"), [Is].EqualTo(0))
    End Sub

    <Test>
    Public Sub Poista_laskusta_ALV_nollaa_veron_ja_palauttaa_sen()
        ' A new invoice with ALV 0 % ticked before it is stored is stored with zero VAT.
        Dim f As frmMDIpää = UusiLaskuOmistajalla("Alv Oy")
        f.cheALV0.Checked = True
        Application.DoEvents()
        Viestit.Clear()
        LisääRivi(f, "Työ", "1", "100")
        Assert.That(Viestit, [Is].Empty)
        ' ALV_nolla is stored true for the invoice that the first row created.
        Assert.That(Kysy("SELECT ALV_nolla FROM tblLaskut WHERE Rivi = ?", LaskuRivi), [Is].True)
        Assert.That(Kysy("SELECT COUNT(*) FROM tblTyöerittely WHERE Laskurivi = 0"), [Is].EqualTo(0))

        f = UusiLaskuOmistajalla("Alv Oy 2")
        LisääRivi(f, "Työ", "1", "100")
        f.cheALV0.Checked = True
        Application.DoEvents()
        ' With ALV 0 % ticked after a row exists, the rows' VAT is zeroed both on screen and in
        ' tblTyöerittely.
        Assert.That(f.txtALV.Text, [Is].EqualTo("0.00"))
        Assert.That(Kysy("SELECT SUM(ALV) FROM tblTyöerittely WHERE Laskurivi = ?", LaskuRivi), [Is].EqualTo(0D))
        f.cheALV0.Checked = False
        Application.DoEvents()
        Assert.That(f.txtALV.Text, [Is].EqualTo("24,00"))
        ' Unticking restores 24 % of 100 on screen and in the rows.
        Assert.That(Kysy("SELECT SUM(ALV) FROM tblTyöerittely WHERE Laskurivi = ?", LaskuRivi), [Is].EqualTo(24D))
    End Sub

    <Test>
    Public Sub Tallenna_tallentaa_uuden_laskun_seuraavalla_numerolla_ja_sitten_paivittaa()
        Dim f As frmMDIpää = UusiLaskuOmistajalla("Lasku Oy")
        ' The next number is read before the first save; that save must use it and raise
        ' Seuraavanro by one.
        Dim seuraava As Integer = CInt(Kysy("SELECT Seuraavanro FROM tblYritys"))
        Dim laskuja As Long = CLng(Kysy("SELECT COUNT(*) FROM tblLaskut"))
        Paina(f.btnTallennaLasku)
        Assert.That(Kysy("SELECT COUNT(*) FROM tblLaskut"), [Is].EqualTo(laskuja + 1))
        Assert.That(Kysy("SELECT Laskunumero FROM tblLaskut WHERE Rivi = ?", LaskuRivi), [Is].EqualTo(seuraava))
        Assert.That(Kysy("SELECT Seuraavanro FROM tblYritys"), [Is].EqualTo(seuraava + 1))
        Assert.That(f.txtLaskunumero.Text, [Is].EqualTo(seuraava.ToString))

        f.txtAsiakasviite.Text = "Tilaus 7"
        f.cboMaksutapa.Text = "Käteinen"
        Paina(f.btnTallennaLasku)
        f.txtAsiakasviite.Text = "Tilaus 8"
        ' The second and third saves, by button and by toolbar, update the same invoice row, so
        ' the count stays at laskuja + 1 and the latest values win.
        f.SaveToolStripButton.PerformClick()
        Assert.That(Kysy("SELECT COUNT(*) FROM tblLaskut"), [Is].EqualTo(laskuja + 1))
        Assert.That(Kysy("SELECT Asiakasviite FROM tblLaskut WHERE Rivi = ?", LaskuRivi), [Is].EqualTo("Tilaus 8"))
        Assert.That(Kysy("SELECT Maksutapa FROM tblLaskut WHERE Rivi = ?", LaskuRivi), [Is].EqualTo("Käteinen"))
        ' The MA role row in tblLaskunbAsiakkaat holds the owner's name, since the payer follows
        ' the owner while Tilaaja is chosen.
        Assert.That(Kysy("SELECT AsiakkaanNimi FROM tblLaskunbAsiakkaat WHERE LaskuRivi = ? AND Rooli = 'MA'", LaskuRivi), [Is].EqualTo("Lasku Oy"))
    End Sub

    <Test>
    Public Sub Ytunnus_sailyy_asiakkaalla_ja_maksajalla_kun_lasku_tallennetaan()
        Dim f As frmMDIpää = Pää()
        Valitse(f.UuusiLaskuToolStripMenuItem)
        ' The customer is created by hand rather than with UusiLaskuOmistajalla, so its Y-tunnus
        ' is set before it is first stored.
        Paina(f.btnUusiAsiakas)
        f.txtAsiakkaanNimi.Text = "Tunnus Oy"
        f.txtYtunnus.Text = "1234567-1"
        Paina(f.btnTallennaAsiakas)
        LisääRivi(f, "Työ", "1", "10")
        Paina(f.btnTallennaLasku)
        Assert.That(Kysy("SELECT Ytunnus FROM tblAsiakkaat WHERE Rivi = ?", OmNro), [Is].EqualTo("1234567-1"))
        Assert.That(Kysy("SELECT Ytunnus FROM tblLaskunbAsiakkaat WHERE LaskuRivi = ? AND Rooli = 'MA'", LaskuRivi), [Is].EqualTo("1234567-1"))

        ' The holder's Y-tunnus follows to the payer the same way while Haltija is chosen.
        Paina(f.btnUusiHa)
        f.txtHaNimi.Text = "Haltija Ky"
        f.optHa.Checked = True
        f.txtHaYtunnus.Text = "7654321-7"
        ' The payer's Y-tunnus follows as soon as the holder's field changes.
        Assert.That(f.txtMaYtunnus.Text, [Is].EqualTo("7654321-7"))
    End Sub

    <Test>
    Public Sub Valmis_laskutettavaksi_asettaa_paivat_ja_viitenumeron()
        Dim f As frmMDIpää = UusiLaskuOmistajalla("Valmis Oy")
        Paina(f.btnTallennaLasku)
        ' The date is cleared first, so the tick itself must fill in today's date.
        f.txtLaskunPäivä.Text = ""
        f.cheValmisLaskutettavaksi.Checked = True
        Assert.That(f.txtLaskunPäivä.Text, [Is].EqualTo(Date.Today.ToShortDateString))
        ' The due date is today plus Perus.Maksuehto days.
        Assert.That(f.txtEräpäivä.Text, [Is].EqualTo(Date.Today.AddDays(Perus.Maksuehto).ToShortDateString))
        Assert.That(f.txtViitenro.Text, [Is].EqualTo(Viitenumero.Tarkista(f.txtLaskunumero.Text)))
        ' The reference number is rebuilt independently: digits weighted 7, 3, 1 from the right,
        ' check digit (10 − sum mod 10) mod 10, then appended; for invoice 123 the sum is 3×7 +
        ' 2×3 + 1×1 = 28, so the reference is 1232.
        Assert.That(f.txtViitenro.Text.Replace(" ", ""), [Is].EqualTo(f.txtLaskunumero.Text & (10 - (f.txtLaskunumero.Text.Select(Function(c, i) Val(c) * {7, 3, 1}((f.txtLaskunumero.Text.Length - 1 - i) Mod 3)).Sum() Mod 10)) Mod 10))
        Assert.That(f.btnTulosta.Enabled, [Is].True)
        ' Unticked, the invoice goes back to a work order.
        f.cheValmisLaskutettavaksi.Checked = False
        Assert.That(f.btnTulosta.Enabled, [Is].False)
        Assert.That(Valmis, [Is].False)
        ' Whatever the date fields' current state, btnMuutaPvm must flip both of them.
        Dim päivä As Boolean = f.txtLaskunPäivä.Enabled
        Paina(f.btnMuutaPvm)
        Assert.That(f.txtLaskunPäivä.Enabled, [Is].EqualTo(Not päivä))
        Assert.That(f.txtEräpäivä.Enabled, [Is].EqualTo(Not päivä))
    End Sub

    <Test>
    Public Sub Sulje_lasku_piilottaa_laskun()
        Dim f As frmMDIpää = UusiLaskuOmistajalla("Sulje Oy")
        Valitse(f.SuljeToolStripMenuItem)
        ' Sulje hides the tabs and sets the title back to "Lastu".
        Assert.That(f.TabControl1.Visible, [Is].False)
        Assert.That(f.Text, [Is].EqualTo("Lastu"))
        Valitse(f.UuusiLaskuToolStripMenuItem)
        f.CloseToolStripButton.PerformClick()
        ' The toolbar close button does the same after a new invoice.
        Assert.That(f.TabControl1.Visible, [Is].False)
    End Sub
End Class
