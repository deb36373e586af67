''' <summary>The start: database, upgrade, basic data and the trial check.</summary>
<TestFixture>
Public Class KaynnistysTests

    <Test>
    Public Sub Kaynnistys_luo_kannan_ja_lataa_perustiedot()
        ' Pää opens the main window; the checks below read what its start left in the database and
        ' in Perus.
        Dim f As frmMDIpää = Pää()
        Assert.That(IO.File.Exists(Tietokanta()), [Is].True)
        ' PaivitaKanta added tblLaskut.Hyvitys on the first start.
        Assert.That(Kysy("SELECT COUNT(*) FROM pragma_table_info('tblLaskut') WHERE name = 'Hyvitys'"), [Is].EqualTo(1))
        ' The payment method and installer lists are filled from the basic data when the window
        ' starts.
        Assert.That(f.cboMaksutapa.Items.Cast(Of String), Does.Contain("Lasku"))
        Assert.That(f.cboAsentaja.Items.Cast(Of String), Does.Contain("Ei"))
        Assert.That(Perus.ALVpro, [Is].EqualTo(24))
        ' The collected messages are joined with " | " into the failure text, so a failing licence
        ' check shows why.
        Assert.That(Perus.LisenssiOK, [Is].True, String.Join(" | ", Viestit))
        ' The first start fills Demopvm2, which the trial check then reads.
        Assert.That(Kysy("SELECT Demopvm2 FROM tblYritys"), [Is].Not.EqualTo(""))
        Assert.That(Viestit, Has.None.Contains("kokeiluaika"))
    End Sub

    <Test>
    Public Sub Kokeiluaika_pysyy_seuraavalla_kaynnistyksella_ja_paattyy_aikanaan()
        Pää()
        ' Demopvm is read cast to text so that the same value can be written back in the Finally
        ' block.
        Dim demo As Object = Kysy("SELECT CAST(Demopvm AS TEXT) FROM tblYritys")
        Dim demo2 As Object = Kysy("SELECT Demopvm2 FROM tblYritys")
        ' A second window is shown and DoEvents lets its Load run, so the trial check runs again
        ' on a database that already holds trial dates.
        Using toinen As New frmMDIpää
            toinen.Show()
            Application.DoEvents()
        End Using
        Assert.That(Perus.LisenssiOK, [Is].True, String.Join(" | ", Viestit))
        Assert.That(Viestit, Has.None.Contains("kokeiluaika"))

        ' An expired trial: both stored expiry dates in the past.
        Dim s As New Salaus(Key, Iv)
        Dim eilen As Date = Date.Today.AddDays(-1)
        ' Demopvm is written as month.day.year, while Demopvm2 is written as day.month.year and
        ' encrypted; both are set to yesterday.
        Kysy("UPDATE tblYritys SET Demopvm = ?, Demopvm2 = ?", eilen.ToString("M.d.yyyy"), s.Encrypt(eilen.ToString("d.M.yyyy")))
        Try
            Using kolmas As New frmMDIpää
                kolmas.Show()
                Application.DoEvents()
            End Using
            Assert.That(Perus.LisenssiOK, [Is].False)
            Assert.That(Viestit.Last(), Does.Contain("Ohjelman kokeiluaika on päättynyt"))
            ' Printing stays disabled.
            Dim f As frmMDIpää = UusiLaskuOmistajalla("Kokeilu")
            f.cheValmisLaskutettavaksi.Checked = True
            Assert.That(f.btnTulosta.Enabled, [Is].False)
        Finally
            ' The saved dates are written back and LisenssiOK reset, because later tests read the
            ' same database and the shared Perus values.
            Kysy("UPDATE tblYritys SET Demopvm = ?, Demopvm2 = ?", demo, demo2)
            Perus.LisenssiOK = True
        End Try
    End Sub

    <Test>
    Public Sub Ohjelma_kaynnistyy_omasta_kaynnistyksestaan()
        ' YleisLastu.exe started as a user starts it: splash, then the main window, whose Load
        ' creates the database in a data folder of its own.
        Dim koti As String = IO.Path.Combine(IO.Path.GetTempPath(), "Kaynnistys_" & Guid.NewGuid().ToString("N"))
        ' UseShellExecute must be False for EnvironmentVariables to apply to the started mono
        ' process.
        Dim alku As New Diagnostics.ProcessStartInfo("mono", """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "YleisLastu.exe") & """") With {.UseShellExecute = False}
        ' XDG_CONFIG_HOME and HOME point at a fresh folder, so the started program creates its
        ' database at kanta rather than touching the test database.
        alku.EnvironmentVariables("XDG_CONFIG_HOME") = koti
        alku.EnvironmentVariables("HOME") = koti
        Dim kanta As String = IO.Path.Combine(koti, "YleisLastu", "YleisLastu", "YleisLastu.lda")
        Using ohjelma As Diagnostics.Process = Diagnostics.Process.Start(alku)
            Try
                ' The database is polled every 500 ms for up to 60 seconds until Demopvm2 is
                ' filled; read errors while the file is still being created are ignored and the
                ' poll repeats.
                Dim raja As Date = Date.Now.AddSeconds(60)
                Dim kokeilu As String = ""
                While Date.Now < raja AndAlso kokeilu = ""
                    Threading.Thread.Sleep(500)
                    Try
                        If IO.File.Exists(kanta) Then kokeilu = Convert.ToString(KysyKannasta(kanta, "SELECT Demopvm2 FROM tblYritys"))
                    Catch ex As Exception
                    End Try
                End While
                ' A process that is still running shows the start did not end in a crash.
                Assert.That(ohjelma.HasExited, [Is].False)
                Assert.That(kokeilu, [Is].Not.Empty, "kokeiluaika ei alkanut")
                Assert.That(KysyKannasta(kanta, "SELECT COUNT(*) FROM pragma_table_info('tblLaskut') WHERE name = 'Hyvitys'"), [Is].EqualTo(1))
            Finally
                ' The started program is killed in Finally whether or not the assertions pass.
                If Not ohjelma.HasExited Then ohjelma.Kill()
            End Try
        End Using
    End Sub
End Class
