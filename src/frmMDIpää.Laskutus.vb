Imports System.Data.OleDb

Partial Public Class frmMDIpää
    Inherits System.Windows.Forms.Form

#Region "Yleistä"

    'Päivien laskenta demoa varten
    Private Function PäiväOK(ByVal intPvmLkm As Integer) As Boolean
        ' Every run must use the same Key and Iv from Yleiset, because the registry values written
        ' by one run are decrypted by the next.
        Dim s As Salaus = New Salaus(Key, Iv)
        ' These initial values are replaced before they are read.
        Dim dpvm As DateTime = New Date()
        Dim aRD As DateTime = New Date()
        Dim tRD As DateTime = New Date()
        ' dpvm keeps the time of day, while dates parsed back from the d.M.yyyy text fall at
        ' midnight.
        dpvm = Now
        ' A missing LRD or FRD setting falls back to the encrypted "1.1.2000" marker, which the
        ' check below treats as the first run.
        aRD = s.Decrypt(GetSetting("YleisLastu", "Param", "LRD", s.Encrypt("1.1.2000")))
        tRD = s.Decrypt(GetSetting("YleisLastu", "Param", "FRD", s.Encrypt("1.1.2000")))

        ' The result starts as False, and each branch below sets it again.
        PäiväOK = False
        ' On the first run both settings start at today's date, so the trial window counts from
        ' this day.
        If aRD = "1.1.2000" Then
            ' Dates are stored as d.M.yyyy text, and reading them back into a DateTime relies on
            ' the current culture accepting that form.
            SaveSetting("YleisLastu", "Param", "LRD", s.Encrypt(dpvm.ToString("d.M.yyyy")))
            SaveSetting("YleisLastu", "Param", "FRD", s.Encrypt(dpvm.ToString("d.M.yyyy")))
        End If

        ' Both values are read again so that a first run goes on with the dates just saved.
        aRD = s.Decrypt(GetSetting("YleisLastu", "Param", "LRD", s.Encrypt("1.1.2000")))
        tRD = s.Decrypt(GetSetting("YleisLastu", "Param", "FRD", s.Encrypt("1.1.2000")))

        ' tRD is the first-run day. For example, with FRD holding day 10 and the clock now on day
        ' 8, the check fails at once.
        If tRD > dpvm Then 'tietokoneen kellonaika asetettu taaksepäin
            PäiväOK = False
        ElseIf Now > DateAdd("d", intPvmLkm, tRD) Then
            PäiväOK = False
        ElseIf dpvm > aRD Then
            SaveSetting("YleisLastu", "Param", "LRD", s.Encrypt(dpvm.ToString("d.M.yyyy")))
            PäiväOK = True
        ElseIf dpvm = aRD Then
            PäiväOK = True
        Else
            ' Reached when the clock reads earlier than the last recorded day, so the check fails.
            PäiväOK = False
        End If

    End Function

    ''' <summary>
    ''' Checks the first tblYritys row. An empty Lisenssi means the trial path. Otherwise the stored
    ''' key must be valid for Tunnus. With no row or on any exception the result is False, because a
    ''' Function that never sets its return value returns the Boolean default.
    ''' </summary>
    Private Function LisenssiOK() As Boolean
        ' The connection is created outside the Try so that Finally can test its state on every
        ' path.
        Dim conn As OleDbConnection = New OleDbConnection
        Dim cmd As OleDbCommand
        Dim dtr As OleDbDataReader
        Dim cmd2 As OleDbCommand
        Dim SQL As String
        Dim sLisenssi2 As String
        Dim nDemoPvm2 As String
        Dim sLisenssi As String
        Dim sTunnus As String
        Dim lFeatures As Long
        Dim s As Salaus = New Salaus(Key, Iv)

        Try
            conn.ConnectionString = My.Settings.YleisLastuConnectionString
            conn.Open()

            cmd = New OleDbCommand
            cmd.CommandType = CommandType.Text
            ' CommandTimeout is in seconds, so the query may wait up to ten minutes.
            cmd.CommandTimeout = 600
            cmd.CommandText = "SELECT * FROM tblYritys"
            cmd.Connection = conn
            ' The reader stays open while its row is checked, and the trial update below has to
            ' close it first.
            dtr = cmd.ExecuteReader()

            If dtr.HasRows Then
                dtr.Read()

                ' DBNull.ToString gives an empty string, so a NULL Lisenssi also takes the trial
                ' path.
                If dtr("Lisenssi").ToString = "" Then

                    'Demopäivien laskenta
                    If (dtr("Demopvm2").ToString = "") And PäiväOK(30) Then
                        ' Starts the trial. Demopvm holds the expiry day in M.d.yyyy form and
                        ' Demopvm2 holds the same day in d.M.yyyy form, encrypted. For example,
                        ' today + 30 gives the expiry.
                        sLisenssi2 = s.Encrypt(System.DateTime.Now.AddDays(30).ToString("d.M.yyyy"))
                        ' The statement has no WHERE clause, so the dates are written to every
                        ' tblYritys row.
                        SQL = "UPDATE tblYritys SET Demopvm = '" & System.DateTime.Now.AddDays(30).ToString("M.d.yyyy") & "',  Demopvm2 = '" & sLisenssi2 & "' "
                        cmd2 = New OleDbCommand
                        cmd2.CommandTimeout = 600
                        cmd2.CommandText = SQL
                        cmd2.Connection = conn
                        ' The reader must be closed before another command can run on the same
                        ' OleDb connection.
                        dtr.Close()
                        ' The update runs on the same connection once the reader is closed.
                        cmd2.ExecuteNonQuery()
                        cmd2.Dispose()
                        LisenssiOK = True
                        Exit Function
                    End If

                    ' Reached when Demopvm2 already holds a value or PäiväOK failed. Because And
                    ' evaluates both operands, PäiväOK(30) has already run once, and may have
                    ' moved LRD, before the test below runs it again. The decrypted text is the
                    ' d.M.yyyy day written when the trial started.
                    nDemoPvm2 = s.Decrypt(dtr("Demopvm2").ToString)
                    ' The trial passes only if the plain and decrypted expiry dates match, the
                    ' expiry is today or later, and the registry day check also passes.
                    If (CDate(dtr("Demopvm")) = CDate(nDemoPvm2)) And (CDate(dtr("Demopvm")) >= CDate(System.DateTime.Today.Date)) And PäiväOK(30) Then
                        LisenssiOK = True
                        Exit Function
                    Else
                        LisenssiOK = False
                        Exit Function
                    End If

                Else

                    ' Tunnus is trimmed before validation, so padding in the column does not
                    ' change the result.
                    sTunnus = Trim(dtr("Tunnus").ToString)
                    ' Only the decrypted key text goes to validation. The stored column value is
                    ' never compared directly.
                    sLisenssi = s.Decrypt(dtr("Lisenssi").ToString)

                    If frmRekisteröi.IsKeyValid(sLisenssi, sTunnus, "") Then
                        ' GetKeyFeat runs only for a key that IsKeyValid accepted, with the same
                        ' three arguments.
                        lFeatures = frmRekisteröi.GetKeyFeat(sLisenssi, sTunnus, "")

                        ' A valid key still fails unless its feature value is exactly 1339.
                        If lFeatures = 1339 Then
                            LisenssiOK = True
                            Exit Function
                        Else
                            LisenssiOK = False
                            Exit Function
                        End If

                    Else
                        ' Only a key that fails validation shows this message. A valid key with
                        ' other features fails silently.
                        MessageBox.Show("Lisenssi on virheellinen!")
                    End If

                    ' Reached after the invalid-key message, so the result is False.
                    LisenssiOK = False

                End If

            Else
                ' An empty tblYritys gives False without any message.
                LisenssiOK = False
                Exit Function
            End If

        Catch ex As Exception
            ' The message goes through clsTopMostMessageBox, so it shows above other windows.
            ' Catch sets no value, so the function returns False.
            clsTopMostMessageBox.Show("Virhe_LisenssiOK", ex.Message, MessageBoxButtons.OK, MessageBoxIcon.Warning)

        Finally
            ' Finally runs on every Exit Function inside the Try, so the connection is closed on
            ' each return path.
            If conn.State = ConnectionState.Open Then
                conn.Close()
            End If
        End Try

    End Function

#End Region

    Private Sub OhjeToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OhjeToolStripMenuItem1.Click
        frmSelain.ShowDialog()
    End Sub

    ''' <summary>
    ''' Only the tab area is hidden and the title reset. The values in the Lasku and Asiakas modules
    ''' stay as they were.
    ''' </summary>
    Private Sub CloseToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripButton.Click
        TabControl1.Visible = False
        Me.Text = "Lastu"

    End Sub

    Private Sub btnTallennaLasku_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTallennaLasku.Click
        ' Declared here because the Catch below names ex without As and so reuses this variable.
        Dim ex As Exception
        Try
            ' LaskuRivi > 0 means the invoice already exists. Holder and payer are saved only when
            ' both a name and a customer number are present.
            If Lasku.LaskuRivi > 0 Then
                ' Each TallennaAsiakas call runs with AsiakasLaji set to the role whose fields are
                ' being saved.
                AsiakasLaji = "Omistaja"
                ' The owner is saved by the number text in txtAsiakasnumero, and the link row uses
                ' the role code OM.
                Tietokanta.TallennaAsiakas(txtAsiakasnumero.Text)
                Tietokanta.LisääLaskunAsiakas(Lasku.LaskuRivi.ToString, "OM")
                ' And evaluates both sides. A holder name without a holder number, for example a
                ' typed name with HaNro 0, is skipped.
                If txtHaNimi.Text <> "" And Asiakas.HaNro > 0 Then
                    AsiakasLaji = "Haltija"
                    Tietokanta.TallennaAsiakas(txtHaAsiakasnumero.Text)
                    Tietokanta.LisääLaskunAsiakas(Lasku.LaskuRivi.ToString, "HA")
                End If
                If txtMaNimi.Text <> "" And Asiakas.MaNro > 0 Then
                    AsiakasLaji = "Maksaja"
                    Tietokanta.TallennaAsiakas(txtMaAsiakasnumero.Text)
                    Tietokanta.LisääLaskunAsiakas(Lasku.LaskuRivi.ToString, "MA")
                End If
                ' The invoice row itself is saved after all the customers and links.
                Tietokanta.TallennaLasku(Lasku.LaskuRivi.ToString)
            Else
                'Tallennetaan uusi lasku
                If Asiakas.OmNro = 0 Then
                    ' OmNro 0 means no owner was fetched or added, so nothing is written.
                    MessageBox.Show("Omistajan tiedot puuttuu!")
                    Exit Sub
                End If
                ' The payer check passes when either a payer name is typed or MaNro is set. After
                ' optMuu with nothing entered, both are empty and the save stops here.
                If txtMaNimi.Text = "" And Asiakas.MaNro = 0 Then
                    MessageBox.Show("Maksajan tiedot puuttuu!")
                    Exit Sub
                End If
                ' LisääLasku runs before the customer links, which all use Lasku.LaskuRivi as the
                ' invoice key.
                Tietokanta.LisääLasku()
                ' In this branch each link is added before the customer fields are saved, which is
                ' the reverse of the order used for an existing invoice.
                Tietokanta.LisääLaskunAsiakas(Lasku.LaskuRivi.ToString, "OM")
                AsiakasLaji = "Omistaja"
                Tietokanta.TallennaAsiakas(txtAsiakasnumero.Text)
                If txtHaNimi.Text <> "" And Asiakas.HaNro > 0 Then
                    Tietokanta.LisääLaskunAsiakas(Lasku.LaskuRivi.ToString, "HA")
                    AsiakasLaji = "Haltija"
                    Tietokanta.TallennaAsiakas(txtHaAsiakasnumero.Text)
                End If
                ' On a new invoice the payer link is always added, even when the payer is the
                ' owner.
                Tietokanta.LisääLaskunAsiakas(Lasku.LaskuRivi.ToString, "MA")
                AsiakasLaji = "Maksaja"
                Tietokanta.TallennaAsiakas(txtMaAsiakasnumero.Text)
            End If
        Catch ex
            ' Calls that finished before the exception are not undone here.
            MessageBox.Show(ex.Message, "btnTallennaLasku_Click")
        End Try
    End Sub

    ''' <summary>
    ''' One handler serves both the toolbar button and the menu item.
    ''' </summary>
    Private Sub SaveToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripButton.Click, TallennaToolStripMenuItem.Click
        ' Only existing invoices are saved from the toolbar. A new invoice has to be saved with
        ' btnTallennaLasku.
        If Lasku.LaskuRivi > 0 Then
            ' The handler is called directly with this click's sender and arguments.
            btnTallennaLasku_Click(sender, e)
        End If
    End Sub

    Private Sub AsentajatToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AsentajatToolStripMenuItem.Click

        ' frmAsentajat refreshes this form's cboAsentaja itself each time it shows its list.
        frmAsentajat.ShowDialog()

    End Sub

    Private Sub btnMeneErittely_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMeneErittely.Click
        TabControl1.SelectedTab = tabTyoErittely
    End Sub

    Private Sub btnMeneLaskutus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMeneLaskutus.Click
        TabControl1.SelectedTab = tabLaskutus
    End Sub

    Private Sub btnUusiHa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUusiHa.Click
        Try
            ' This acts only while the holder fields are locked. Fetch and new are then disabled,
            ' so only one new holder is open at a time.
            If txtHaNimi.Enabled = False Then
                ' AsiakasLaji is set first so that LisääAsiakas acts for the holder role.
                AsiakasLaji = "Haltija"
                Asiakas.UusiHA = True
                txtHaNimi.Text = ""
                txtHaOsoite.Text = ""
                txtHaPostinumero.Text = ""
                txtHaPtp.Text = ""
                txtHaPuhelin.Text = ""
                txtHaGsm.Text = ""
                txtHaSähköposti.Text = ""
                txtHaYtunnus.Text = ""
                ' The fields are cleared before LisääAsiakas runs with AsiakasLaji set to Haltija.
                Tietokanta.LisääAsiakas()
                ' The fields open only after LisääAsiakas. The Tallenna text makes the next click
                ' on btnMuutaTallennaHA take its save branch.
                txtHaYtunnus.Enabled = True
                txtHaNimi.Enabled = True
                txtHaOsoite.Enabled = True
                txtHaPostinumero.Enabled = True
                txtHaPtp.Enabled = True
                txtHaPuhelin.Enabled = True
                txtHaGsm.Enabled = True
                txtHaSähköposti.Enabled = True
                btnMuutaTallennaHA.Text = "Tallenna"
                ' Fetch and new stay off until the save branch of btnMuutaTallenna_Click turns
                ' them on again.
                btnHaeHa.Enabled = False
                btnUusiHa.Enabled = False
                txtHaNimi.Select()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "btnUusiHa_Click")
        End Try
    End Sub

    Private Sub btnHaeHa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHaeHa.Click
        AsiakasLaji = "Haltija"
        ' AsiakasLaji tells the shared frmValitseAsiakas dialog which role the picked customer is
        ' for.
        frmValitseAsiakas.ShowDialog()

    End Sub

    Private Sub btnUusiMa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUusiMa.Click
        Try
            If txtMaNimi.Enabled = False Then
                AsiakasLaji = "Maksaja"
                Asiakas.UusiMA = True
                txtMaNimi.Text = ""
                txtMaOsoite.Text = ""
                txtMaPostinumero.Text = ""
                txtMaPtp.Text = ""
                txtMaPuhelin.Text = ""
                txtMaGsm.Text = ""
                txtMaSähköposti.Text = ""
                txtMaYtunnus.Text = ""
                Tietokanta.LisääAsiakas()
                txtMaYtunnus.Enabled = True
                txtMaNimi.Enabled = True
                txtMaOsoite.Enabled = True
                txtMaPostinumero.Enabled = True
                txtMaPtp.Enabled = True
                txtMaPuhelin.Enabled = True
                txtMaGsm.Enabled = True
                txtMaSähköposti.Enabled = True
                btnMuutaTallennaMA.Text = "Tallenna"
                ' optOm and optHa turn this save button off, so it is turned on again here for the
                ' new payer.
                btnMuutaTallennaMA.Enabled = True
                btnHaeMa.Enabled = False
                btnUusiMa.Enabled = False
                txtMaNimi.Select()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "btnUusiMa_Click")
        End Try
    End Sub

    Private Sub btnHaeMa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHaeMa.Click
        AsiakasLaji = "Maksaja"
        frmValitseAsiakas.ShowDialog()
    End Sub

    Private Sub btnMuutaPvm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMuutaPvm.Click
        ' Both boxes toggle together, so they stay in step as long as only this handler changes
        ' them.
        txtLaskunPäivä.Enabled = Not txtLaskunPäivä.Enabled
        txtEräpäivä.Enabled = Not txtEräpäivä.Enabled

    End Sub


    'Maksaja
    Private Sub optOm_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optOm.CheckedChanged
        ' CheckedChanged also fires when optOm is unchecked, and nothing here tests Checked, so
        ' the owner is copied on that change too.
        Dim ex As Exception
        Try
            ' The payer number and MaNro take the owner's number, so a later save links the owner
            ' as the payer.
            txtMaAsiakasnumero.Text = Asiakas.OmNro.ToString
            txtMaNimi.Text = txtAsiakkaanNimi.Text
            txtMaOsoite.Text = txtLaskutusosoite.Text
            txtMaPostinumero.Text = txtPostinumero.Text
            txtMaPtp.Text = txtPostitoimipaikka.Text
            txtMaGsm.Text = txtGSM.Text
            txtMaPuhelin.Text = txtPuhelin.Text
            txtMaSähköposti.Text = txtSähköpostiosoite.Text
            txtMaYtunnus.Text = txtYtunnus.Text
            Asiakas.MaNro = Asiakas.OmNro
            ' The mirrored payer fields and their buttons are locked, so they change only through
            ' the owner block.
            txtMaAsiakasnumero.Enabled = False
            txtMaNimi.Enabled = False
            txtMaOsoite.Enabled = False
            txtMaPostinumero.Enabled = False
            txtMaPtp.Enabled = False
            txtMaPuhelin.Enabled = False
            txtMaGsm.Enabled = False
            txtMaSähköposti.Enabled = False
            txtMaYtunnus.Enabled = False
            btnHaeMa.Enabled = False
            btnUusiMa.Enabled = False
            btnMuutaTallennaMA.Enabled = False
        Catch ex
            MessageBox.Show(ex.Message, "Omistajasta maksaja")
        End Try
    End Sub

    Private Sub optHa_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optHa.CheckedChanged
        ' With no holder number or name the choice falls back to the owner option, which runs
        ' optOm_CheckedChanged.
        If txtHaNimi.Text <> "" And Asiakas.HaNro > 0 Then
            ' This is the same copy as for the owner, but it takes the holder's fields and HaNro.
            txtMaAsiakasnumero.Text = Asiakas.HaNro.ToString
            txtMaNimi.Text = txtHaNimi.Text
            txtMaOsoite.Text = txtHaOsoite.Text
            txtMaPostinumero.Text = txtHaPostinumero.Text
            txtMaPtp.Text = txtHaPtp.Text
            txtMaPuhelin.Text = txtHaPuhelin.Text
            txtMaGsm.Text = txtHaGsm.Text
            txtMaSähköposti.Text = txtHaSähköposti.Text
            txtMaYtunnus.Text = txtHaYtunnus.Text
            Asiakas.MaNro = Asiakas.HaNro
            txtMaAsiakasnumero.Enabled = False
            txtMaNimi.Enabled = False
            txtMaOsoite.Enabled = False
            txtMaPostinumero.Enabled = False
            txtMaPtp.Enabled = False
            txtMaPuhelin.Enabled = False
            txtMaGsm.Enabled = False
            txtMaSähköposti.Enabled = False
            txtMaYtunnus.Enabled = False
            btnHaeMa.Enabled = False
            btnUusiMa.Enabled = False
            btnMuutaTallennaMA.Enabled = False
        Else
            optOm.Checked = True
        End If
    End Sub

    Private Sub optMuu_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optMuu.CheckedChanged
        ' Clears the payer fields and reopens fetch and new so that another payer can be picked or
        ' entered.
        txtMaAsiakasnumero.Text = "0"
        Asiakas.MaNro = 0
        txtMaNimi.Text = ""
        txtMaOsoite.Text = ""
        txtMaPostinumero.Text = ""
        txtMaPtp.Text = ""
        txtMaPuhelin.Text = ""
        txtMaGsm.Text = ""
        txtMaSähköposti.Text = ""
        txtMaYtunnus.Text = ""
        txtMaPuhelin.Text = ""
        btnHaeMa.Enabled = True
        btnUusiMa.Enabled = True
        ' The save button stays off until btnUusiMa turns it on.
        btnMuutaTallennaMA.Enabled = False
    End Sub

    Private Sub txtSelite_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSelite.KeyPress
        ' TekstitIsolla upper-cases the typed character only when Perus.TekstitIsolla is set.
        TekstitIsolla(sender, e)

    End Sub

    ''' <summary>
    ''' One handler covers five boxes, and each passes its own KeyPress arguments on.
    ''' </summary>
    Private Sub TekstitIsolla_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAsiakasviite.KeyPress, txtLisätiedot.KeyPress, txtMaNimi.KeyPress, txtMaOsoite.KeyPress, txtMaPtp.KeyPress
        TekstitIsolla(sender, e)

    End Sub

    'Työt ja tarvikkeet
    Private Sub cheALV0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cheALV0.CheckedChanged
        Try
            ' EventsOn is cleared while cheTyöAlv is set from code, so handlers that test the flag
            ' skip that change. It is restored before MuutaALV runs.
            If EventsOn Then
                EventsOn = False
                ' Setting cheTyöAlv raises its CheckedChanged, which sees EventsOn False and does
                ' nothing, so the change does not come back to this handler.
                cheTyöAlv.Checked = cheALV0.Checked
                EventsOn = True
                ' MuutaALV works on Lasku.LaskuRivi, which is 0 for an invoice that is not saved
                ' yet.
                MuutaALV(cheALV0.Checked)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ALV0")
        End Try
    End Sub

    Private Sub btnTyömääräys_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTyömääräys.Click
        Try
            ' The invoice is saved before the licence check, so saving happens even when printing
            ' is refused.
            btnTallennaLasku_Click(sender, e)
            ' This is Perus.LisenssiOK, not the private LisenssiOK of this form.
            If Perus.LisenssiOK Then
                frmTulostaTyömääräysUusi.ShowDialog()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "btnTyömääräys")
        End Try
    End Sub

    Private Sub MaksutavatToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaksutavatToolStripMenuItem.Click
        frmMaksutavat.ShowDialog()
    End Sub

    Private Sub KuukausimyyntiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KuukausimyyntiToolStripMenuItem.Click
        frmMyyntiraportti.ShowDialog()
    End Sub

    Private Sub AsiakasraportitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AsiakasraportitToolStripMenuItem.Click
        ' The report form is shown modally through its default instance.
        TulostaAsiakasraportti.ShowDialog()
    End Sub

    Private Sub txtAsiakkaanNimi_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAsiakkaanNimi.KeyPress
        TekstitIsolla(sender, e)
    End Sub

    Private Sub txtAsiakkaanNimi_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAsiakkaanNimi.TextChanged
        ' Every owner field's TextChanged copies the owner again while optOm is checked, so the
        ' payer mirror stays current as the user types.
        If optOm.Checked Then
            ' The text box is passed as sender, and optOm_CheckedChanged does not use it. Each
            ' keystroke copies all nine owner fields again.
            optOm_CheckedChanged(sender, e)
        End If

    End Sub

    Private Sub txtLaskutusosoite_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtLaskutusosoite.KeyPress
        TekstitIsolla(sender, e)
    End Sub

    Private Sub txtLaskutusosoite_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLaskutusosoite.TextChanged
        If optOm.Checked Then
            optOm_CheckedChanged(sender, e)
        End If
    End Sub

    Private Sub txtPostinumero_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPostinumero.KeyPress
        TekstitIsolla(sender, e)
    End Sub

    ''' <summary>
    ''' LostFocus runs even when the number did not change, so the lookup repeats each time focus
    ''' leaves the box.
    ''' </summary>
    Private Sub txtPostinumero_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPostinumero.LostFocus
        ' The role code tells HaePtp which block's post office field to fill.
        Tietokanta.HaePtp(txtPostinumero.Text, "OM")
    End Sub

    Private Sub txtPostinumero_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPostinumero.TextChanged
        If optOm.Checked Then
            optOm_CheckedChanged(sender, e)
        End If
    End Sub

    Private Sub txtPostitoimipaikka_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPostitoimipaikka.KeyPress
        TekstitIsolla(sender, e)
    End Sub

    Private Sub txtPostitoimipaikka_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPostitoimipaikka.TextChanged
        If optOm.Checked Then
            optOm_CheckedChanged(sender, e)
        End If
    End Sub

    Private Sub txtPuhelin_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPuhelin.TextChanged
        If optOm.Checked Then
            optOm_CheckedChanged(sender, e)
        End If
    End Sub

    Private Sub txtGSM_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGSM.TextChanged
        If optOm.Checked Then
            optOm_CheckedChanged(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' One handler serves both the e-mail box and the Ytunnus box.
    ''' </summary>
    Private Sub txtSähköpostiosoite_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSähköpostiosoite.TextChanged, txtYtunnus.TextChanged
        If optOm.Checked Then
            optOm_CheckedChanged(sender, e)
        End If
    End Sub

    Private Sub txtHaNimi_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtHaNimi.KeyPress
        TekstitIsolla(sender, e)
    End Sub

    Private Sub txtHaNimi_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHaNimi.TextChanged
        ' Same as the owner mirroring, but for the holder while optHa is checked.
        If optHa.Checked Then
            ' If the holder name is cleared while optHa is checked, optHa_CheckedChanged finds it
            ' empty and checks optOm, so the payer switches to the owner.
            optHa_CheckedChanged(sender, e)
        End If
    End Sub

    Private Sub txtHaOsoite_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtHaOsoite.KeyPress
        TekstitIsolla(sender, e)
    End Sub

    Private Sub txtHaOsoite_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHaOsoite.TextChanged
        If optHa.Checked Then
            optHa_CheckedChanged(sender, e)
        End If
    End Sub

    Private Sub txtHaPostinumero_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHaPostinumero.LostFocus
        ' The role code HA selects the holder block.
        Tietokanta.HaePtp(txtHaPostinumero.Text, "HA")
    End Sub

    Private Sub txtHaPostinumero_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHaPostinumero.TextChanged
        If optHa.Checked Then
            optHa_CheckedChanged(sender, e)
        End If
    End Sub

    Private Sub txtHaPtp_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtHaPtp.KeyPress
        TekstitIsolla(sender, e)
    End Sub

    Private Sub txtHaPtp_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHaPtp.TextChanged
        If optHa.Checked Then
            optHa_CheckedChanged(sender, e)
        End If
    End Sub

    Private Sub txtHaPuhelin_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHaPuhelin.TextChanged
        If optHa.Checked Then
            optHa_CheckedChanged(sender, e)
        End If
    End Sub

    Private Sub txtHaGsm_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHaGsm.TextChanged
        If optHa.Checked Then
            optHa_CheckedChanged(sender, e)
        End If
    End Sub

    Private Sub txtHaSähköposti_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHaSähköposti.TextChanged, txtHaYtunnus.TextChanged
        If optHa.Checked Then
            optHa_CheckedChanged(sender, e)
        End If
    End Sub

    Private Sub txtMaPostinumero_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMaPostinumero.LostFocus
        ' The role code MA selects the payer block. The payer fields mirror nothing, so there is
        ' no TextChanged handler here.
        Tietokanta.HaePtp(txtMaPostinumero.Text, "MA")
    End Sub

    Private Sub TietokannanVarmuuskopiointiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TietokannanVarmuuskopiointiToolStripMenuItem.Click
        ' Datapolku is the folder that holds YleisLastu.lda.
        Dim tiedosto As String = Datapolku
        Dim sTarget As String = ""


        Try
            SaveFileDialog1.Title = "Varmuuskopiointi"
            SaveFileDialog1.InitialDirectory = System.Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
            SaveFileDialog1.FileName = "Yleislastu_varmuuskopio.bak"
            ' The dialog's result is not read. The cancel test below uses FileName instead.
            SaveFileDialog1.ShowDialog()

            sTarget = SaveFileDialog1.FileName

            ' A cancelled dialog leaves FileName at the preset bare name, while a confirmed choice
            ' gives a full path. Comparing with the preset detects the cancel.
            If sTarget = "Yleislastu_varmuuskopio.bak" Then
                Exit Sub
            End If

            ' The wait cursor shows during the copy, which blocks the UI thread.
            Cursor.Current = Cursors.WaitCursor
            ' FileCopy overwrites an existing target file.
            FileCopy(tiedosto & "\YleisLastu.lda", sTarget)
            Cursor.Current = Cursors.Default
            MsgBox("Kopiointi suoritettu", , "Varmuuskopiointi")

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Virhe_TietokannanVarmuuskopiointiToolStripMenuItem_Click")
        Finally
            ' The cursor is reset here too, so a failed copy does not leave the wait cursor
            ' showing.
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub VarmuuskopionPalautusToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VarmuuskopionPalautusToolStripMenuItem.Click
        Dim tiedosto As String = Datapolku
        Dim sSource As String = ""

        ' Restoring replaces the live database file, so the user must confirm before the dialog
        ' opens.
        If MessageBox.Show("Palautettaessa varmuuskopio, menetetään kaikki nykyiset tiedot!" & vbCrLf & "Haluatko varmasti jatkaa?", "Varmuuskopiointi", MessageBoxButtons.YesNo) = DialogResult.No Then Exit Sub

        Try
            OpenFileDialog1.Title = "Varmuuskopiointi"
            OpenFileDialog1.InitialDirectory = System.Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
            OpenFileDialog1.FileName = "Yleislastu_varmuuskopio.bak"
            OpenFileDialog1.ShowDialog()

            sSource = OpenFileDialog1.FileName

            ' Same cancel test as in the backup.
            If sSource = "Yleislastu_varmuuskopio.bak" Then
                Exit Sub
            End If

            Cursor.Current = Cursors.WaitCursor
            ' The chosen file is copied over YleisLastu.lda in Datapolku.
            FileCopy(sSource, tiedosto & "\YleisLastu.lda")
            Cursor.Current = Cursors.Default
            MsgBox("Varmuuskopion palautus suoritettu", , "Varmuuskopiointi")

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Virhe_VarmuuskopionPalautusToolStripMenuItem_Click")
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    'Muokkaa avaa roolin kentät, Tallenna tallentaa roolin asiakkaan ja suojaa kentät:
    Private Sub btnMuutaTallenna_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMuutaTallennaOM.Click, btnMuutaTallennaHA.Click, btnMuutaTallennaMA.Click
        ' Three buttons share this handler, and the sender tells which role block it acts on.
        Dim nappi As Button = CType(sender, Button)
        Dim kentät() As TextBox
        Dim haku() As Button
        Try
            If nappi Is btnMuutaTallennaOM Then
                AsiakasLaji = "Omistaja"
                ' The name box is first in each array, so kentät(0) gets the focus when editing
                ' starts.
                kentät = {txtAsiakkaanNimi, txtLaskutusosoite, txtPostinumero, txtPostitoimipaikka, txtPuhelin, txtGSM, txtSähköpostiosoite, txtYtunnus}
                haku = {btnHaeAsiakas, btnUusiAsiakas}
            ElseIf nappi Is btnMuutaTallennaHA Then
                AsiakasLaji = "Haltija"
                kentät = {txtHaNimi, txtHaOsoite, txtHaPostinumero, txtHaPtp, txtHaPuhelin, txtHaGsm, txtHaSähköposti, txtHaYtunnus}
                haku = {btnHaeHa, btnUusiHa}
            Else
                AsiakasLaji = "Maksaja"
                kentät = {txtMaNimi, txtMaOsoite, txtMaPostinumero, txtMaPtp, txtMaPuhelin, txtMaGsm, txtMaSähköposti, txtMaYtunnus}
                haku = {btnHaeMa, btnUusiMa}
            End If

            ' The button's text is its state. Muokkaa means the fields are locked, and any other
            ' text means the next click saves. btnUusiHa and btnUusiMa set it to Tallenna for that
            ' reason.
            If nappi.Text = "Muokkaa" Then
                For Each kenttä As TextBox In kentät
                    kenttä.Enabled = True
                Next
                nappi.Text = "Tallenna"
                kentät(0).Select()
            Else
                Select Case AsiakasLaji
                    ' The number comes from the Asiakas module, not from the number text box that
                    ' btnTallennaLasku_Click uses.
                    Case "Omistaja" : TallennaAsiakas(OmNro.ToString)
                    Case "Haltija" : TallennaAsiakas(HaNro.ToString)
                    Case "Maksaja" : TallennaAsiakas(MaNro.ToString)
                End Select
                For Each kenttä As TextBox In kentät
                    kenttä.Enabled = False
                Next
                nappi.Text = "Muokkaa"
                ' The payer is picked or added only when Muu is chosen.
                For Each hae As Button In haku
                    ' For example, Maksaja with optOm checked gives False Or False, so fetch and
                    ' new stay off. Omistaja or Haltija always turn them on.
                    hae.Enabled = AsiakasLaji <> "Maksaja" Or optMuu.Checked
                Next
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "btnMuutaTallenna_Click")
        End Try
    End Sub

    ''' <summary>
    ''' A change here sets cheALV0. Its handler sets cheTyöAlv to the value it already has, so no
    ''' further event fires, and then it runs MuutaALV once.
    ''' </summary>
    Private Sub cheTyöAlv_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cheTyöAlv.CheckedChanged
        ' cheALV0 and cheTyöAlv show the same choice; a change here runs cheALV0's handler.
        If EventsOn Then cheALV0.Checked = cheTyöAlv.Checked
    End Sub

    'Välilehtien otsikot, valittu punaisella:
    Private Sub TabControl1_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles TabControl1.DrawItem
        ' DrawItem is raised only when the TabControl's DrawMode is owner-drawn. The selected tab
        ' gets a red background and white text.
        Dim valittu As Boolean = (e.Index = TabControl1.SelectedIndex)
        e.Graphics.FillRectangle(If(valittu, Brushes.Red, SystemBrushes.Control), e.Bounds)
        TextRenderer.DrawText(e.Graphics, TabControl1.TabPages(e.Index).Text, e.Font, e.Bounds, If(valittu, Color.White, SystemColors.ControlText))
    End Sub

    'Apuohjelmat -> Kopioi tiedot vanhasta -> Asiakasrekisteri
    Private Sub AsiakasrekisteriToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AsiakasrekisteriToolStripMenuItem1.Click
        ' The connection is closed in Finally if the copy fails after opening.
        Dim vanha As New OleDbConnection
        Dim lkm As Integer = 0

        Try
            OpenFileDialog1.Title = "Vanha YleisLastu-tietokanta"
            OpenFileDialog1.FileName = "YleisLastu.lda"
            If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub

            ' The chosen file is opened through the Jet 4.0 provider, separately from the
            ' program's own connection.
            vanha.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & OpenFileDialog1.FileName
            vanha.Open()
            ' The SELECT lists the columns in the same order as the INSERT below, so the values
            ' pass over by position. Rivi is used only for ordering and is not copied.
            Dim cmd As New OleDbCommand("SELECT AsiakkaanNimi, Laskutusosoite, Postinumero, Postitoimipaikka, Puhelin, GSM, Sähköpostiosoite, Ytunnus FROM tblAsiakkaat ORDER BY Rivi", vanha)
            Dim dtr As OleDbDataReader = cmd.ExecuteReader()
            While dtr.Read()
                ' There are eight slots, one per selected column, and GetValues fills them in
                ' SELECT order.
                Dim arvot(7) As Object
                dtr.GetValues(arvot)
                ' Each row is inserted with its own call, and nothing here checks for existing
                ' customers, so running the copy twice adds every customer twice.
                SuoritaSQL("INSERT INTO tblAsiakkaat (AsiakkaanNimi, Laskutusosoite, Postinumero, Postitoimipaikka, Puhelin, GSM, Sähköpostiosoite, Ytunnus) VALUES (?, ?, ?, ?, ?, ?, ?, ?)", arvot)
                lkm += 1
            End While
            dtr.Close()
            ' lkm counts the rows read and passed to the insert.
            MsgBox(lkm & " asiakasta kopioitu", , "Kopioi tiedot vanhasta")

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Virhe_KopioiAsiakasrekisteri")
        Finally
            If vanha.State = ConnectionState.Open Then
                vanha.Close()
            End If
        End Try
    End Sub

    'Apuohjelmat -> Vie laskujen tiedot tiedostoon
    Private Sub VieTiedotCSVToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VieTiedotCSVToolStripMenuItem.Click
        Try
            ' InputBox returns an empty string on Cancel, which ends the export.
            CSVkuu = InputBox("Kuukausi (1-12):", "Vie laskujen tiedot", Month(Today).ToString)
            If CSVkuu = "" Then Exit Sub
            CSVvuosi = InputBox("Vuosi:", "Vie laskujen tiedot", Year(Today).ToString)
            If CSVvuosi = "" Then Exit Sub

            SaveFileDialog1.Title = "Vie laskujen tiedot"
            SaveFileDialog1.InitialDirectory = System.Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
            SaveFileDialog1.FileName = "Laskut_" & CSVkuu & "_" & CSVvuosi & ".csv"
            If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
            ' CSVkuu, CSVvuosi and CSVpolku stay in Yleiset for frmMailCSV to read.
            CSVpolku = SaveFileDialog1.FileName

            Dim laskut As New DataSet1.taHallintaDataTable
            Dim sovitin As New DataSet1TableAdapters.taHallintaTableAdapter
            ' CInt throws on text that is not a number, and the Catch shows that error. A month
            ' such as 13 matches no invoice, so the export gets an empty table.
            sovitin.FillByKuukausi(laskut, CInt(CSVkuu), CInt(CSVvuosi))
            DataTable2CSV(laskut, CSVpolku)

            'Tiedosto sähköpostiin:
            frmMailCSV.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Virhe_VieTiedotCSV")
        End Try
    End Sub

    'Ohje -> Tarkista päivitykset
    Private Sub TarkistaPäivityksetToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TarkistaPäivityksetToolStripMenuItem.Click
        Try
            ' IsNetworkDeployed is False when the program was not installed through ClickOnce, and
            ' CurrentDeployment would throw in that case.
            If Not Deployment.Application.ApplicationDeployment.IsNetworkDeployed Then
                MessageBox.Show("Ohjelmaa ei ole asennettu verkosta, joten päivityksiä ei voi tarkistaa.", "Tarkista päivitykset")
                Exit Sub
            End If
            Dim asennus As Deployment.Application.ApplicationDeployment = Deployment.Application.ApplicationDeployment.CurrentDeployment
            ' CheckForUpdate and Update run synchronously on the UI thread. The new version runs
            ' only after a restart.
            If asennus.CheckForUpdate() Then
                asennus.Update()
                MessageBox.Show("Päivitys on asennettu. Käynnistä ohjelma uudelleen.", "Tarkista päivitykset")
            Else
                MessageBox.Show("Ohjelma on ajan tasalla (versio " & VersioNro & ").", "Tarkista päivitykset")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Virhe_TarkistaPäivitykset")
        End Try
    End Sub

    'Tee hyvityslasku: uusi lasku samoille osapuolille, rivit vastakkaisin etumerkein:
    Private Sub btnHyvitys_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHyvitys.Click
        ' LisääLasku sets LaskuRivi to the new invoice's row, so the original row is kept here for
        ' copying its work rows.
        Dim strAlkuperäinen As String = LaskuRivi.ToString

        Try
            If MessageBox.Show("Tehdäänkö laskusta " & txtLaskunumero.Text & " hyvityslasku?", "Hyvityslasku", MessageBoxButtons.YesNo) = DialogResult.No Then Exit Sub

            ' The new dates go into the form before LisääLasku runs. With Maksuehto 14, for
            ' example, the due date is 14 days after today.
            txtLaskunPäivä.Text = DateTime.Today.ToShortDateString
            txtEräpäivä.Text = DateAdd(DateInterval.Day, Maksuehto, Date.Today).ToShortDateString
            LisääLasku()
            LisääLaskunAsiakas(LaskuRivi.ToString, "OM")
            ' The holder link is added only when there is a holder name and number, while the
            ' owner and payer links are always added.
            If txtHaNimi.Text <> "" And HaNro > 0 Then LisääLaskunAsiakas(LaskuRivi.ToString, "HA")
            LisääLaskunAsiakas(LaskuRivi.ToString, "MA")
            ' The first ? is the new LaskuRivi and the second is the original row. Määrä and the
            ' totals are negated while Veloitus and AleProsentti stay, so a row of 2 × 50
            ' totalling 100 becomes -2 × 50 totalling -100. Rivi is copied, so the row order is
            ' kept.
            SuoritaSQL("INSERT INTO tblTyöerittely (Laskurivi, Kuvaus, Määrä, Yksikkö, Veloitus, Yhteensä, AleProsentti, Rivi, YhteensäALV, ALV) " _
                & "SELECT ?, Kuvaus, -Määrä, Yksikkö, Veloitus, -Yhteensä, AleProsentti, Rivi, -YhteensäALV, -ALV FROM tblTyöerittely WHERE Laskurivi = ?", LaskuRivi, CInt(strAlkuperäinen))

            ' Hyvitys is set before the rows are loaded and the invoice is saved.
            Hyvitys = True
            HaeErittely(LaskuRivi.ToString)
            txtViitenro.Text = Viitenumero.Tarkista(txtLaskunumero.Text)
            TallennaLasku(LaskuRivi.ToString)
            ' The button is turned off so that this view cannot start a second credit note.
            btnHyvitys.Enabled = False
        Catch ex As Exception
            MessageBox.Show(ex.Message, "btnHyvitys_Click")
        End Try
    End Sub

    Private Sub btnTulostaLisatiedot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTulostaLisatiedot.Click
        Try
            btnTallennaLasku_Click(sender, e)
            If Perus.LisenssiOK = True Then
                'Lisätiedot laskun esikatseluun omalla raportillaan:
                Using esikatselu As New Form1
                    esikatselu.Text = "Lisätietojen esikatselu"
                    ' Form1 is reused with a different embedded report, and Using disposes it
                    ' after the dialog closes.
                    esikatselu.ReportViewer1.LocalReport.ReportEmbeddedResource = "YleisLastu.Lisatiedot.rdlc"
                    esikatselu.ShowDialog()
                End Using
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "btnTulostaLisatiedot_Click")
        End Try
    End Sub

    'Lasku PDF-tiedostona maksajan sähköpostiin:
    Private Sub btnMailPdf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMailPdf.Click
        Try
            btnTallennaLasku_Click(sender, e)
            ' The invoice is saved first, so the PDF is built from the saved data.
            If Perus.LisenssiOK = False Then Exit Sub

            If txtMaSähköposti.Text = "" Then
                MessageBox.Show("Maksajan sähköpostiosoite puuttuu!", "Varoitus")
                Exit Sub
            End If
            ' An empty SMTP server name stops the send before anything is rendered.
            If SMTP = "" Then
                MessageBox.Show("SMTP-palvelimen osoite puuttuu!" + Environment.NewLine + "Lisää palvelin perustietoihin.", "Varoitus")
                Exit Sub
            End If

            ' These fills load ReportViewer1's data for this invoice. The customer is fetched by
            ' MaNro, so the report carries the payer.
            Me.tblYritysTableAdapter.Fill(Me.DataSet1.tblYritys)
            Me.tblLaskutTableAdapter.FillByLaskurivi(Me.DataSet1.tblLaskut, LaskuRivi)
            Me.tblTyöerittelyTableAdapter.FillByLaskurivi(Me.DataSet1.tblTyöerittely, LaskuRivi)
            Me.tblAsiakkaatTableAdapter.FillByAsiakasnumero(Me.DataSet1.tblAsiakkaat, MaNro)
            ' For example, Laskunro 1005 gives Lasku_1005.pdf in the temp folder. WriteAllBytes
            ' overwrites the file when the same invoice is sent again.
            Dim strPolku As String = IO.Path.Combine(IO.Path.GetTempPath(), "Lasku_" & Laskunro & ".pdf")
            ' Render("PDF") returns the whole report as one byte array.
            IO.File.WriteAllBytes(strPolku, ReportViewer1.LocalReport.Render("PDF"))

            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
            ' Using disposes the attachment after sending, which releases the temp file.
            Using mail As New System.Net.Mail.MailMessage(), liite As New System.Net.Mail.Attachment(strPolku)
                ' MailAddress throws a FormatException for a malformed sender address, and the
                ' Catch shows it.
                mail.From = New System.Net.Mail.MailAddress(Sähköposti)
                mail.To.Add(txtMaSähköposti.Text)
                mail.Subject = "Lasku " & Laskunro
                mail.Body = "Liitteenä lasku " & Laskunro & "."
                mail.Attachments.Add(liite)
                Dim client As New System.Net.Mail.SmtpClient(SMTP)
                ' Port 25 is fixed, and no credentials or encryption are set on the client.
                client.Port = 25
                ' Send blocks until the server answers.
                client.Send(mail)
            End Using
            System.Windows.Forms.Cursor.Current = Cursors.Default
            MessageBox.Show("Lasku lähetetty osoitteeseen " & txtMaSähköposti.Text, "Lähetä lasku")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "btnMailPdf_Click")
        Finally
            ' The cursor is reset here as well, so it goes back to normal when sending fails.
            System.Windows.Forms.Cursor.Current = Cursors.Default
        End Try
    End Sub

End Class
