''' <summary>Apuohjelmat: backup and restore of the database file the program uses.</summary>
<TestFixture>
Public Class VarmuuskopioTests

    <Test>
    Public Sub Varmuuskopio_ja_palautus_kopioivat_kaytossa_olevan_tiedoston()
        Dim f As frmMDIpää = Pää()
        ' A unique temp file name, so test runs never collide; it is handed to the file dialog of
        ' the next menu choice.
        Dim kopio As String = IO.Path.Combine(IO.Path.GetTempPath(), "YleisLastu_" & Guid.NewGuid().ToString("N") & ".bak")
        ValitseTiedosto(kopio)
        Valitse(f.TietokannanVarmuuskopiointiToolStripMenuItem)
        ' The backup must be a byte-for-byte copy of the database file in use.
        Assert.That(IO.File.ReadAllBytes(kopio), [Is].EqualTo(IO.File.ReadAllBytes(Tietokanta())))

        ' A customer added after the backup must be gone once the backup is restored, which shows
        ' that the restore replaced the file in use.
        UusiLaskuOmistajalla("Palautuksessa katoava")
        Assert.That(Kysy("SELECT COUNT(*) FROM tblAsiakkaat WHERE AsiakkaanNimi = 'Palautuksessa katoava'"), [Is].EqualTo(1))
        Vastaus = DialogResult.Yes
        ValitseTiedosto(kopio)
        Valitse(f.VarmuuskopionPalautusToolStripMenuItem)
        Assert.That(Viestit, Has.Some.Contains("menetetään kaikki nykyiset tiedot"))
        Assert.That(Kysy("SELECT COUNT(*) FROM tblAsiakkaat WHERE AsiakkaanNimi = 'Palautuksessa katoava'"), [Is].EqualTo(0))
    End Sub
End Class
