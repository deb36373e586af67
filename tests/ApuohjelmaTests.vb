''' <summary>Apuohjelmat and Ohje: copying customers, CSV export by e-mail, updates, registration,
''' help and about.</summary>
<TestFixture>
Public Class ApuohjelmaTests

    <Test>
    Public Sub Asiakkaat_kopioidaan_vanhasta_tietokannasta()
        Dim f As frmMDIpää = Pää()
        ' The GUID in "N" format gives each run a file name of its own, and copying the live
        ' database gives the old file the same tables as the program's own.
        Dim vanha As String = IO.Path.Combine(IO.Path.GetTempPath(), "Vanha_" & Guid.NewGuid().ToString("N") & ".lda")
        IO.File.Copy(Tietokanta(), vanha)
        Using yhteys As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & vanha)
            yhteys.Open()
            Dim k As Mono.Data.Sqlite.SqliteCommand = yhteys.CreateCommand()
            ' The copy is left with exactly two customers, one of them without a postcode, so the
            ' import must add exactly two rows and carry a missing postcode as well as a filled
            ' one.
            k.CommandText = "DELETE FROM tblAsiakkaat; INSERT INTO tblAsiakkaat (AsiakkaanNimi, Postinumero) VALUES ('Vanha Asiakas 1', '20100'); INSERT INTO tblAsiakkaat (AsiakkaanNimi) VALUES ('Vanha Asiakas 2');"
            k.ExecuteNonQuery()
        End Using
        ' The count is taken before the import, so the later check against ennen + 2 also shows
        ' that the existing customers are kept rather than replaced.
        Dim ennen As Long = CLng(Kysy("SELECT COUNT(*) FROM tblAsiakkaat"))
        Viestit.Clear()
        ' The file path is queued before the menu item is chosen, because the copy reads the
        ' customers from the file picked during that menu choice.
        ValitseTiedosto(vanha)
        Valitse(f.AsiakasrekisteriToolStripMenuItem1)
        Assert.That(Kysy("SELECT COUNT(*) FROM tblAsiakkaat"), [Is].EqualTo(ennen + 2))
        Assert.That(Kysy("SELECT Postinumero FROM tblAsiakkaat WHERE AsiakkaanNimi = 'Vanha Asiakas 1'"), [Is].EqualTo("20100"))
        Assert.That(Viestit, Has.Some.Contains("2 asiakasta kopioitu"))
    End Sub

    <Test>
    Public Sub Kuukauden_laskut_viedaan_CSV_tiedostoon_ja_lahetetaan()
        Dim f As frmMDIpää = Pää()
        ' The second name holds the field separator and double quotes, so the export must quote
        ' and escape it.
        For Each nimi As String In {"CSV Oy 1", "CSV; ""Oy"" 2"}
            UusiLaskuOmistajalla(nimi)
            Paina(f.btnTallennaLasku)
        Next
        ' Every invoice dated this month is counted, including those from other tests, because the
        ' export writes them all; that is why at least two are expected rather than exactly two.
        Dim laskuja As Long = CLng(Kysy("SELECT COUNT(*) FROM tblLaskut WHERE strftime('%Y-%m', Laskunpvm) = ?", Date.Today.ToString("yyyy-MM")))
        Assert.That(laskuja, [Is].GreaterThanOrEqualTo(2))
        ' The company's SMTP server is pointed at localhost so the mail reaches the SmtpKuuntelija
        ' opened below; HaePerustiedot reloads the company data after this direct update.
        Kysy("UPDATE tblYritys SET SMTP = 'localhost', Sähköposti = 'laskutus@example.com'")
        HaePerustiedot()
        Dim tiedosto As String = IO.Path.Combine(IO.Path.GetTempPath(), "Laskut_" & Guid.NewGuid().ToString("N") & ".csv")
        ' The Using closes the listener even when an assertion inside it fails.
        Using smtp As New SmtpKuuntelija
            ' The month and then the year are queued as answers before the menu choice;
            ' Month.ToString gives no leading zero, matching the "Kuukauden m/yyyy laskut" text
            ' checked below.
            Kirjoita(Date.Today.Month.ToString)
            Kirjoita(Date.Today.Year.ToString)
            ValitseTiedosto(tiedosto)
            Kun(Of frmMailCSV)(Sub(d)
                                   d.txtTo.Text = "kirjanpito@example.com"
                                   d.OK_Button.PerformClick()
                               End Sub)
            ' The mail dialog callback is set before this choice, so the dialog is answered with a
            ' recipient and OK while the export runs.
            Valitse(f.VieTiedotCSVToolStripMenuItem)
            Dim rivit() As String = IO.File.ReadAllLines(tiedosto)
            Assert.That(rivit(0), Does.StartWith("Rivi;Laskunumero;AsiakkaanNimi"))
            ' The file holds the header line plus one line for each invoice counted above.
            Assert.That(rivit.Length, [Is].EqualTo(laskuja + 1))
            ' A value holding the separator or a quote is quoted, with its quotes doubled.
            Assert.That(rivit.Skip(1), Has.Some.Contains(";""CSV; """"Oy"""" 2"";"))
            ' The message is read only after the file checks, once the export has sent it; it must
            ' name the recipient, the month and the attached file's name.
            Dim viesti As String = smtp.Odota()
            Assert.That(viesti, Does.Contain("kirjanpito@example.com"))
            Assert.That(viesti, Does.Contain("Kuukauden " & Date.Today.Month & "/" & Date.Today.Year & " laskut"))
            Assert.That(viesti, Does.Contain(IO.Path.GetFileName(tiedosto)))
        End Using

        ' An empty month gives the header only.
        Kirjoita("1")
        ' The same file path is used again, so a single line afterwards also shows that the export
        ' rewrites the file rather than appending to it.
        Kirjoita("1990")
        ValitseTiedosto(tiedosto)
        ' Cancelling the mail dialog still leaves the written file, as the line count below shows.
        Kun(Of frmMailCSV)(Sub(d) d.Cancel_Button.PerformClick())
        Valitse(f.VieTiedotCSVToolStripMenuItem)
        Assert.That(IO.File.ReadAllLines(tiedosto).Length, [Is].EqualTo(1))
    End Sub

    <Test>
    Public Sub Paivitysten_tarkistus_vastaa()
        Viestit.Clear()
        Valitse(Pää().TarkistaPäivityksetToolStripMenuItem)
        ' The test runs from a plain build folder, so the update check reports that the program
        ' was not installed from the network.
        Assert.That(Viestit, Has.Some.Contains("Ohjelmaa ei ole asennettu verkosta"))
    End Sub

    <Test>
    Public Sub Paivitys_samasta_versiosta_vastaa_ajan_tasalla()
        Päivitys("1.0.0.0", Sub(versiotiedosto, vanha)
                                Assert.That(Viestit, Has.Some.Contains("Ohjelma on ajan tasalla (versio 1.0.0.0)"))
                                ' With equal versions the installed manifest stays byte for byte
                                ' as it was.
                                Assert.That(IO.File.ReadAllText(versiotiedosto), [Is].EqualTo(vanha))
                            End Sub)
    End Sub

    <Test>
    Public Sub Uudempi_versio_asennetaan_paivityspaikasta()
        Päivitys("1.0.1.0", Sub(versiotiedosto, vanha)
                                Assert.That(Viestit, Has.Some.Contains("Päivitys on asennettu. Käynnistä ohjelma uudelleen."))
                                ' With a newer published version the installed manifest is
                                ' replaced by the published one.
                                Assert.That(IO.File.ReadAllText(versiotiedosto), Does.Contain("version=""1.0.1.0"""))
                            End Sub)
    End Sub

    ''' <summary>Installs the program from a folder of its own (YleisLastu.application beside
    ''' YleisLastu.exe), publishes the given version there, chooses Tarkista päivitykset and puts
    ''' the program's folder back.</summary>
    Private Sub Päivitys(ByVal versio As String, ByVal tarkista As Action(Of String, String))
        ' Assembly.Location is the program file; the .application file beside it marks a network
        ' install, and the .manifest beside it is what an installed update replaces.
        Dim ohjelma As String = GetType(frmMDIpää).Assembly.Location
        Dim asennus As String = IO.Path.ChangeExtension(ohjelma, ".application")
        Dim versiotiedosto As String = ohjelma & ".manifest"
        ' The original manifest text is kept so the Finally block can restore it and the
        ' same-version test can compare against it.
        Dim vanha As String = IO.File.ReadAllText(versiotiedosto)
        Dim julkaisu As String = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "Julkaisu_" & Guid.NewGuid().ToString("N"))).FullName
        Dim julkaistu As String = IO.Path.Combine(julkaisu, "YleisLastu.application")
        ' The lambda builds a deployment manifest for a given version whose deploymentProvider
        ' codebase is the published file as a file URI, so the update check reads from the
        ' temporary publish folder.
        Dim manifesti = Function(v As String) "<?xml version=""1.0"" encoding=""utf-8""?>" _
            & "<asmv1:assembly manifestVersion=""1.0"" xmlns=""urn:schemas-microsoft-com:asm.v2"" xmlns:asmv1=""urn:schemas-microsoft-com:asm.v1"">" _
            & "<assemblyIdentity name=""YleisLastu.application"" version=""" & v & """ xmlns=""urn:schemas-microsoft-com:asm.v1"" />" _
            & "<deployment install=""true""><deploymentProvider codebase=""" & New Uri(julkaistu).AbsoluteUri & """ /></deployment></asmv1:assembly>"
        Try
            IO.File.WriteAllText(asennus, manifesti("1.0.0.0"))
            IO.File.WriteAllText(julkaistu, manifesti(versio))
            IO.File.WriteAllText(IO.Path.Combine(julkaisu, "YleisLastu.exe.manifest"), vanha.Replace("1.0.0.0", versio))
            Viestit.Clear()
            Valitse(Pää().TarkistaPäivityksetToolStripMenuItem)
            tarkista(versiotiedosto, vanha)
        Finally
            ' Removing the marker file and restoring the manifest lets later tests, such as the
            ' plain update check, see a program that is not network-installed.
            IO.File.Delete(asennus)
            IO.File.WriteAllText(versiotiedosto, vanha)
        End Try
    End Sub

    <Test>
    Public Sub Vaara_lisenssiavain_hylataan_eika_mitaan_tallenneta()
        Dim f As frmMDIpää = Pää()
        ' A short formatted key and a 208-character run of sevens are both tried, and both must be
        ' rejected.
        For Each avain As String In {"ABCD-EFGH-1234", New String("7"c, 208)}
            Viestit.Clear()
            ' Rekisteröi and then Peruuta are clicked in one callback, so the dialog closes after
            ' the rejection and the menu choice returns.
            Kun(Of frmRekisteröi)(Sub(d)
                                      d.TunnusTextBox.Text = "Oma Yritys"
                                      d.txtAvain.Text = avain
                                      d.btnRekisteröi.PerformClick()
                                      d.btnPeruuta.PerformClick()
                                  End Sub)
            Valitse(f.RekisteröiToolStripMenuItem)
            Assert.That(Viestit, Has.Some.Contains("Lisenssi on virheellinen!"))
            ' Lisenssi in tblYritys is read after each attempt, showing that neither key was
            ' written.
            Assert.That(Kysy("SELECT Lisenssi FROM tblYritys"), [Is].EqualTo(""))
        Next
    End Sub

    <Test>
    Public Sub Ohje_ja_tietoja_avautuvat()
        Dim f As frmMDIpää = Pää()
        Dim avattu As Boolean = False
        ' The callback only records that the browser window appeared and closes it, so the menu
        ' choice returns.
        Kun(Of frmSelain)(Sub(d)
                              avattu = True
                              d.Close()
                          End Sub)
        Valitse(f.OhjeToolStripMenuItem1)
        Assert.That(avattu, [Is].True)
        ' The help page is read from beside the test binaries, where the program's BaseDirectory
        ' points.
        Assert.That(IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Ohje.html")), Does.Contain("Lastu - Ohje"))

        Dim tiedot As String = Nothing
        Kun(Of frmTietoja)(Sub(d)
                               ' The three labels are joined with "|" so one assertion checks them
                               ' all and a failure shows which one differed.
                               tiedot = d.LabelProductName.Text & "|" & d.LabelVersion.Text & "|" & d.LabelCompanyName.Text
                               d.OKButton.PerformClick()
                           End Sub)
        Valitse(f.TietojaOhjelmastaToolStripMenuItem)
        Assert.That(tiedot, [Is].EqualTo("YleisLastu|Versio 1.0.0.0|YleisLastu"))
    End Sub
End Class
