Imports System.Drawing

''' <summary>The main window's role buttons, pickers, tabs and field handlers.</summary>
<TestFixture>
Public Class PaaikkunaTests

    <Test>
    Public Sub Muokkaa_ja_tallenna_jokaisen_roolin_asiakas()
        ' The three roles are set up as separate customers; the payer is created after choosing
        ' Muu, and each role's button is pressed once so all three start locked in "Muokkaa".
        Dim f As frmMDIpää = UusiLaskuOmistajalla("Omistaja 1")
        Paina(f.btnUusiHa)
        f.txtHaNimi.Text = "Haltija 1"
        Paina(f.btnMuutaTallennaHA)
        f.optMuu.Checked = True
        Paina(f.btnUusiMa)
        f.txtMaNimi.Text = "Maksaja 1"
        Paina(f.btnMuutaTallennaMA)
        Paina(f.btnMuutaTallennaOM)

        ' Each tuple pairs a role's edit/save button with its name box and the new name to save.
        Dim roolit = {(f.btnMuutaTallennaOM, f.txtAsiakkaanNimi, "Omistaja 2"), (f.btnMuutaTallennaHA, f.txtHaNimi, "Haltija 2"), (f.btnMuutaTallennaMA, f.txtMaNimi, "Maksaja 2")}
        For Each r In roolit
            Assert.That(r.Item1.Text, [Is].EqualTo("Muokkaa"))
            Assert.That(r.Item2.Enabled, [Is].False)
            ' One press unlocks the name box and turns the button to "Tallenna"; the second press
            ' saves and locks it again.
            Paina(r.Item1)
            Assert.That(r.Item1.Text, [Is].EqualTo("Tallenna"))
            Assert.That(r.Item2.Enabled, [Is].True)
            r.Item2.Text = r.Item3
            Paina(r.Item1)
            Assert.That(r.Item1.Text, [Is].EqualTo("Muokkaa"))
            Assert.That(r.Item2.Enabled, [Is].False)
        Next
        Assert.That(Kysy("SELECT AsiakkaanNimi FROM tblAsiakkaat WHERE Rivi = ?", OmNro), [Is].EqualTo("Omistaja 2"))
        Assert.That(Kysy("SELECT AsiakkaanNimi FROM tblAsiakkaat WHERE Rivi = ?", HaNro), [Is].EqualTo("Haltija 2"))
        Assert.That(Kysy("SELECT AsiakkaanNimi FROM tblAsiakkaat WHERE Rivi = ?", MaNro), [Is].EqualTo("Maksaja 2"))
        ' The payer picker stays enabled because Muu is still chosen.
        Assert.That(f.btnHaeMa.Enabled, [Is].True)
    End Sub

    <Test>
    Public Sub Hae_valitsee_olemassa_olevan_asiakkaan_jokaiseen_rooliin()
        UusiLaskuOmistajalla("Valittava Asiakas")
        ' The customer is created on one invoice and its number kept; a new invoice then starts
        ' with all three roles empty.
        Dim nro As Integer = OmNro
        Dim f As frmMDIpää = Pää()
        Valitse(f.UuusiLaskuToolStripMenuItem)
        ' Muu is chosen so the payer has a picker of its own instead of following the owner.
        f.optMuu.Checked = True
        For Each hae As Button In {f.btnHaeAsiakas, f.btnHaeHa, f.btnHaeMa}
            Kun(Of frmValitseAsiakas)(Sub(d)
                                          ' The dialog row is found by its Rivi cell; First throws
                                          ' if the customer is not listed, which fails the test.
                                          Dim rivi As DataGridViewRow = d.AsiakkaatDataGridView.Rows.Cast(Of DataGridViewRow).First(Function(r) CInt(r.Cells("Rivi").Value) = nro)
                                          d.AsiakkaatDataGridView.CurrentCell = rivi.Cells("AsiakkaanNimi")
                                          d.btnValitse.PerformClick()
                                      End Sub)
            ' The callback is set before each Hae press, so every picker dialog is answered by
            ' choosing the same customer.
            Paina(hae)
        Next
        Assert.That({OmNro, HaNro, MaNro}, [Is].All.EqualTo(nro))
        Assert.That({f.txtAsiakkaanNimi.Text, f.txtHaNimi.Text, f.txtMaNimi.Text}, [Is].All.EqualTo("Valittava Asiakas"))
    End Sub

    <Test>
    Public Sub Tallennettu_lasku_avataan_muutetaan_ja_tallennetaan()
        Dim f As frmMDIpää = UusiLaskuOmistajalla("Avattava Oy")
        LisääRivi(f, "Suunnittelu", "2", "40")
        f.cboMaksutapa.Text = "Lasku"
        Paina(f.btnTallennaLasku)
        Dim numero As String = f.txtLaskunumero.Text
        Dim rivi As Integer = LaskuRivi
        Dim laskuja As Object = Kysy("SELECT COUNT(*) FROM tblLaskut")

        ' The invoice is opened both through the menu and through the toolbar, each time from a
        ' fresh new invoice, so every value checked must come from loading it.
        For Each avaa As Action In {Sub() Valitse(f.HallinnoiLaskujaToolStripMenuItem), Sub() f.OpenToolStripButton.PerformClick()}
            Valitse(f.UuusiLaskuToolStripMenuItem)
            Kun(Of frmValitseLasku)(Sub(d)
                                        Dim r As DataGridViewRow = d.LaskutDataGridView.Rows.Cast(Of DataGridViewRow).First(Function(x) x.Cells("Laskunumero").Value.ToString = numero)
                                        d.LaskutDataGridView.CurrentCell = r.Cells("Laskunumero")
                                        d.btnAvaa.PerformClick()
                                    End Sub)
            avaa()
            ' DoEvents lets the opened invoice finish loading before it is checked.
            Application.DoEvents()
            Assert.That(LaskuRivi, [Is].EqualTo(rivi))
            Assert.That(f.txtLaskunumero.Text, [Is].EqualTo(numero))
            Assert.That(f.txtAsiakkaanNimi.Text, [Is].EqualTo("Avattava Oy"))
            Assert.That(f.txtMaNimi.Text, [Is].EqualTo("Avattava Oy"))
            Assert.That(f.TyöerittelyDataGridView.Rows.Count, [Is].EqualTo(1))
            ' The single row is 2 × 40 = 80.
            Assert.That(f.txtLaskuYhteensä.Text, [Is].EqualTo("80,00"))
            Assert.That(f.cboMaksutapa.Text, [Is].EqualTo("Lasku"))
            ' A stored invoice opened from the list enables the credit button.
            Assert.That(f.btnHyvitys.Enabled, [Is].True)
        Next

        f.TabControl1.SelectedTab = f.tabTyoErittely
        f.TyöerittelyDataGridView.CurrentCell = f.TyöerittelyDataGridView.Item(0, 0)
        Tapahtuma(f.TyöerittelyDataGridView, "OnCellClick", New DataGridViewCellEventArgs(0, 0))
        Paina(f.btnMuokkaa)
        f.txtMäärä.Text = "3"
        ' The row becomes 3 × 40 = 120; with 24 % VAT the invoice total is 120 × 1.24 = 148.8.
        Paina(f.btnLisääTallenna)
        Valitse(f.TallennaToolStripMenuItem)
        ' Saving an opened invoice updates it rather than adding a row to tblLaskut.
        Assert.That(Kysy("SELECT COUNT(*) FROM tblLaskut"), [Is].EqualTo(laskuja))
        Assert.That(Kysy("SELECT Yhteensä FROM tblTyöerittely WHERE Laskurivi = ?", rivi), [Is].EqualTo(120D))
        Assert.That(Kysy("SELECT Yhteensä_eur FROM tblLaskut WHERE Rivi = ?", rivi), [Is].EqualTo(148.8D))
    End Sub

    <Test>
    Public Sub Napit_siirtavat_valilehdelta_toiselle()
        Dim f As frmMDIpää = UusiLaskuOmistajalla("Siirtyjä")
        Paina(f.btnSeuraava)
        ' Each navigation button moves the tab control to its own tab.
        Assert.That(f.TabControl1.SelectedTab, [Is].SameAs(f.tabTyoErittely))
        Paina(f.btnMeneLaskutus)
        Assert.That(f.TabControl1.SelectedTab, [Is].SameAs(f.tabLaskutus))
        Paina(f.btnMeneErittely)
        Assert.That(f.TabControl1.SelectedTab, [Is].SameAs(f.tabTyoErittely))
    End Sub

    <Test>
    Public Sub Valilehtien_otsikot_piirretaan()
        Dim f As frmMDIpää = Pää()
        ' OwnerDrawFixed means the tab headers are drawn by the form's DrawItem handler.
        Assert.That(f.TabControl1.DrawMode, [Is].EqualTo(TabDrawMode.OwnerDrawFixed))
        Using kuva As New Bitmap(120, 30), g As Graphics = Graphics.FromImage(kuva)
            g.Clear(Color.Black)
            f.TabControl1.SelectedIndex = 0
            ' Tab 0 is drawn as selected onto a 120 × 30 bitmap cleared to black.
            Tapahtuma(f.TabControl1, "OnDrawItem", New DrawItemEventArgs(g, f.TabControl1.Font, New Rectangle(0, 0, 120, 30), 0, DrawItemState.Selected))
            Dim värit As New HashSet(Of Integer)
            For x As Integer = 0 To 119
                For y As Integer = 0 To 29
                    värit.Add(kuva.GetPixel(x, y).ToArgb())
                Next
            Next
            ' Red must appear for the selected tab, and more than two distinct colours show that
            ' text was drawn besides the black background and red.
            Assert.That(värit, Has.Member(Color.Red.ToArgb()))
            Assert.That(värit.Count, [Is].GreaterThan(2), "otsikon teksti puuttuu")
        End Using
    End Sub

    <Test>
    Public Sub Isot_kirjaimet_kun_yrityksen_asetus_pyytaa()
        Dim f As frmMDIpää = Pää()
        Dim kentät As TextBox() = {f.txtAsiakasviite, f.txtLisätiedot, f.txtMaNimi, f.txtMaOsoite, f.txtMaPtp, f.txtAsiakkaanNimi}
        Try
            ' The setting is tried as "1" and then "0"; HaePerustiedot reloads it after each
            ' update so the form sees the new value.
            For Each isolla As String In {"1", "0"}
                Kysy("UPDATE tblYritys SET TekstitIsolla = ?", isolla)
                HaePerustiedot()
                For Each kenttä As TextBox In kentät
                    Dim e As New KeyPressEventArgs("ä"c)
                    ' The handler changes KeyChar in place, so the same event object is read after
                    ' it runs.
                    Tapahtuma(kenttä, "OnKeyPress", e)
                    Assert.That(e.KeyChar, [Is].EqualTo(If(isolla = "1", "Ä"c, "ä"c)), kenttä.Name)
                Next
            Next
        Finally
            ' TekstitIsolla is reset to "0" so later tests type without upper-casing.
            Kysy("UPDATE tblYritys SET TekstitIsolla = '0'")
            HaePerustiedot()
        End Try
    End Sub

    <Test>
    Public Sub Haltijan_ja_maksajan_virheellinen_ytunnus_hylataan()
        Dim f As frmMDIpää = UusiLaskuOmistajalla("Tunnukset")
        ' The holder's and the payer's Y-tunnus fields get the same accept and reject checks as
        ' the owner's.
        For Each kenttä As TextBox In {f.txtHaYtunnus, f.txtMaYtunnus}
            Viestit.Clear()
            kenttä.Text = "1234567-1"
            Tapahtuma(kenttä, "OnLostFocus", EventArgs.Empty)
            Assert.That(Viestit, [Is].Empty)
            kenttä.Text = "7654321-0"
            Tapahtuma(kenttä, "OnLostFocus", EventArgs.Empty)
            Assert.That(Viestit, Has.Some.Contains("Y-tunnus on virheellinen"), kenttä.Name)
        Next
    End Sub

    <Test>
    Public Sub ALV_seuraa_summaa_ellei_ALV_0_ole_valittu()
        Dim f As frmMDIpää = UusiLaskuOmistajalla("Summa Oy")
        LisääRivi(f, "Työ", "1", "100")
        f.txtYhteensä_eur.Text = "200"
        ' VAT is recomputed from the total box: 24 % of 200 is 48,00, not 24 % of the rows' 100.
        Assert.That(f.txtALV.Text, [Is].EqualTo("48,00"))
        ' cheTyöAlv follows into cheALV0, which zeroes the rows' VAT.
        f.cheTyöAlv.Checked = True
        Application.DoEvents()
        Assert.That(f.cheALV0.Checked, [Is].True)
        Assert.That(Kysy("SELECT SUM(ALV) FROM tblTyöerittely WHERE Laskurivi = ?", LaskuRivi), [Is].EqualTo(0D))
        f.txtYhteensä_eur.Text = "300"
        ' With ALV 0 % on, a changed total leaves the VAT at zero.
        Assert.That(f.txtALV.Text, [Is].EqualTo("0,00"))
    End Sub
End Class
