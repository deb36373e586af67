' Main invoicing window: the Load handler sets up paths, version, database and lookup data and
' licence state, then the other handlers move one invoice through customer entry, work rows,
' surcharge, marking as billable and printing. Shared module-level state ties them together:
' OmNro, HaNro and MaNro for the three customer slots, LaskuRivi and Laskunro for the stored
' invoice, Hyvitys, LaskuHaettu and EventsOn as guards. Uusi resets that state and the controls;
' work rows are saved through LisääLasku, LisääTyörivi, PäivitäTyörivi and PoistaTyörivi, and
' HaeErittely then reloads the grid. Buttons such as btnLisääTallenna and the customer buttons
' work in two phases, where a disabled field means the first click only opens the fields for
' entry.
Partial Public Class frmMDIpää
    Inherits System.Windows.Forms.Form

    Private Sub frmMDIpää_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Any exception inside this Try skips every later setup step, including licence check,
        ' centering and release notes, but the two RefreshReport calls below still run because
        ' they sit after End Try.
        Try
            'Näkymä pysyy näytöllä pidempään:
            toolTip1.AutoPopDelay = 5000

            'Näyttää ohjetekstin heti:
            toolTip1.InitialDelay = 1000

            'Jos montaa komponenttia vierekkäin, reagoi pikaremmin:
            toolTip1.ReshowDelay = 500

            'Näytetään vaikka komponentti ei ole aktiivisena:
            toolTip1.ShowAlways = True

            'Paikallinen koneelle:
            AppDomain.CurrentDomain.SetData("DataDirectory", Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\" & My.Application.Info.CompanyName & "\" & My.Application.Info.AssemblyName)
            ' Same folder as the DataDirectory setting above; later used to find the release-notes
            ' text file.
            Datapolku = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\" & My.Application.Info.CompanyName & "\" & My.Application.Info.AssemblyName
            'Otetaan talteen version numero
            Dim xmlDoc As New Xml.XmlDocument()
            xmlDoc.Load(Application.ExecutablePath & ".manifest")
            Dim xmlNode As Xml.XmlNode
            ' ChildNodes index 1 skips the document's first top-level node; if the manifest file
            ' or its version attribute is missing, the exception lands in the Catch and the
            ' remaining load steps are not done.
            xmlNode = xmlDoc.ChildNodes.Item(1).ChildNodes.Item(0)
            VersioNro = xmlNode.Attributes.GetNamedItem("version").Value

            'Suorita tietokannan päivittäminen uudempaan versioon:
            PaivitaKanta("Hyvitys", "tblLaskut", "int")

            'Ohjelman perusatiedot tietomuuttujiin:
            HaePerustiedot()

            'Haetaan maksutavat
            HaeMaksutavat()

            'Haetaan työntekijät
            HaeAsentajat()

            'Tapahtumat käyttöön:
            'Tarkastukset käyttöön:
            EventsOn = True

            'Välilehdet punaiseksi
            TabControl1.DrawMode = TabDrawMode.OwnerDrawFixed

            'TARKISTUKSET:
            If LisenssiOK() = True Then
                ' Perus.LisenssiOK is read later by btnTulosta_Click and
                ' cheValmisLaskutettavaksi_CheckedChanged to decide whether printing is allowed.
                Perus.LisenssiOK = True
            Else
                Perus.LisenssiOK = False
                Using New Centered_MessageBox(Me)
                    MessageBox.Show("Ohjelman kokeiluaika on päättynyt. Laskun tulostaminen on estetty!", "YleisLastu", MessageBoxButtons.OK)
                End Using
            End If


            'Keskitetään kuntoon:
            StartPosition = System.Windows.Forms.FormStartPosition.Manual

            'Otetaan näytön työtila huomioon kun haetaan näytön X ja Y keskikohdat.
            'Lisätään keskikohdat tallennettuun lokaatioon.
            'Katsotaan näytön sijainti ja muuttujien sijainti:
            Dim currentScreen As Screen = Screen.FromPoint(Me.Location)
            Dim Xmoving As Integer
            Dim Ymoving As Integer
            ' Width difference halved and offset by the working area's left edge; e.g. working
            ' width 1920, left 0, form width 1000 gives 460. The "/" result is a Double converted
            ' to Integer, so a half such as 460.5 rounds to the even value 460.
            Xmoving = ((currentScreen.WorkingArea.Width - Me.Width) / 2) + currentScreen.WorkingArea.Left
            Ymoving = ((currentScreen.WorkingArea.Height - Me.Height) / 2) + currentScreen.WorkingArea.Top
            'Keskitetään Screeniin:
            StartPosition = System.Windows.Forms.FormStartPosition.Manual
            Location = New Point(Xmoving, Ymoving)

            'Lukee julkaisutiedostot:
            If My.Computer.FileSystem.FileExists(Datapolku & "\Julkaisuversiot_muutokset.txt") = True Then
                'Tuotetaan julkaisutekstiä:
                My.Computer.FileSystem.CopyFile(Datapolku & "\Julkaisuversiot_muutokset.txt", Datapolku & "\Julkaisuversiot_muutokset_luettu.txt", True)
                ' The notes file is copied under a new name and the original deleted, so notepad
                ' opens the notes once per delivered file and the next start finds nothing to
                ' show.
                My.Computer.FileSystem.DeleteFile(Datapolku & "\Julkaisuversiot_muutokset.txt")
                Process.Start("notepad", Datapolku & "\Julkaisuversiot_muutokset_luettu.txt")
            End If

        Catch exc As Exception
            clsTopMostMessageBox.Show("frmMDIPää_Load", exc.Message, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try

        ReportViewer1.RefreshReport()

        ReportViewer1.RefreshReport()

    End Sub

    Private Sub btnTallennaAsiakas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTallennaAsiakas.Click

        Try
            ' A zero number means that slot has no customer; AsiakasLaji is set before each call
            ' because TallennaAsiakas gets only the number as its argument.
            If OmNro > 0 Then
                AsiakasLaji = "Omistaja"
                TallennaAsiakas(OmNro.ToString)
            End If

            If HaNro > 0 Then
                AsiakasLaji = "Haltija"
                TallennaAsiakas(HaNro.ToString)
            End If

            If MaNro > 0 Then
                AsiakasLaji = "Maksaja"
                TallennaAsiakas(MaNro.ToString)
            End If

        Catch exc As Exception
            MessageBox.Show(exc.Message(), "btnTallennaAsiakas_Click")
        End Try

    End Sub

    Private Sub TietojaOhjelmastaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TietojaOhjelmastaToolStripMenuItem.Click

        frmTietoja.ShowDialog()

    End Sub

    Private Sub AsiakasrekisteriToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AsiakasrekisteriToolStripMenuItem.Click

        frmAsiakasRekisteri.ShowDialog()

    End Sub

    Private Sub btnHaeAsiakas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHaeAsiakas.Click

        ' AsiakasLaji is set before the picker dialog opens, so the choice is made for the
        ' Omistaja slot.
        AsiakasLaji = "Omistaja"
        frmValitseAsiakas.ShowDialog()

    End Sub

    Private Sub YrityksenTiedotToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YrityksenTiedotToolStripMenuItem.Click

        frmYritys.ShowDialog()

    End Sub

    Private Sub NewToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripButton.Click

        Uusi()

    End Sub

    ''' <summary>
    ''' Resets the module state and every control to an empty, unsaved invoice; called from the
    ''' toolbar button and the menu item.
    ''' </summary>
    Public Sub Uusi()
        'File->Uusi

        Try
            'Tyhjennetään kaikki:
            EventsOn = False

            ' LaskuRivi 0 makes the next row save or surcharge tick call LisääLasku first, so a
            ' new invoice is stored before any row refers to it.
            OmNro = 0
            HaNro = 0
            MaNro = 0
            Laskunro = 0
            LaskuRivi = 0
            Hyvitys = False

            LaskuHaettu = False

            ' Customer number fields show "0" to match the zeroed OmNro, HaNro and MaNro.
            txtAsiakasnumero.Text = "0"
            txtAsiakkaanNimi.Text = ""
            txtLaskutusosoite.Text = ""
            txtPostinumero.Text = ""
            txtPostitoimipaikka.Text = ""
            txtPuhelin.Text = ""
            txtGSM.Text = ""
            txtSähköpostiosoite.Text = ""
            txtYtunnus.Text = ""

            txtMaAsiakasnumero.Text = "0"
            txtMaNimi.Text = ""
            txtMaOsoite.Text = ""
            txtMaPostinumero.Text = ""
            txtMaPtp.Text = ""
            txtMaPuhelin.Text = ""
            txtMaGsm.Text = ""
            txtMaSähköposti.Text = ""
            txtMaYtunnus.Text = ""

            txtHaAsiakasnumero.Text = "0"
            txtHaNimi.Text = ""
            txtHaOsoite.Text = ""
            txtHaPostinumero.Text = ""
            txtHaPtp.Text = ""
            txtHaPuhelin.Text = ""
            txtHaGsm.Text = ""
            txtHaSähköposti.Text = ""
            txtHaYtunnus.Text = ""

            'Nappien korjaukset:
            optOm.Checked = True
            ' The customer fields below are locked again, so the next Uusi-button click on any
            ' slot starts in its first phase.
            btnHaeAsiakas.Enabled = True
            btnUusiAsiakas.Enabled = True
            btnUusiHa.Enabled = True
            btnUusiMa.Enabled = True
            btnHaeHa.Enabled = True
            btnHaeMa.Enabled = True

            'Nappien oletukset:
            btnMuutaTallennaOM.Text = "Muokkaa"
            btnMuutaTallennaHA.Text = "Muokkaa"
            btnMuutaTallennaMA.Text = "Muokkaa"

            'Kentät suojatuiksi
            txtAsiakasnumero.Enabled = False
            txtAsiakkaanNimi.Enabled = False
            txtLaskutusosoite.Enabled = False
            txtPostinumero.Enabled = False
            txtPostitoimipaikka.Enabled = False
            txtPuhelin.Enabled = False
            txtGSM.Enabled = False
            txtSähköpostiosoite.Enabled = False
            txtYtunnus.Enabled = False

            'Kentät suojatuiksi
            txtMaAsiakasnumero.Enabled = False
            txtMaNimi.Enabled = False
            txtMaOsoite.Enabled = False
            txtMaPostinumero.Enabled = False
            txtMaPtp.Enabled = False
            txtMaPuhelin.Enabled = False
            txtMaGsm.Enabled = False
            txtMaSähköposti.Enabled = False
            txtMaYtunnus.Enabled = False

            'Kentät suojatuiksi
            txtHaAsiakasnumero.Enabled = False
            txtHaNimi.Enabled = False
            txtHaOsoite.Enabled = False
            txtHaPostinumero.Enabled = False
            txtHaPtp.Enabled = False
            txtHaPuhelin.Enabled = False
            txtHaGsm.Enabled = False
            txtHaSähköposti.Enabled = False
            txtHaYtunnus.Enabled = False

            'Työn erittelyn korjaukset:
            TyöerittelyDataGridView.Rows.Clear()
            cheTyöAlv.Checked = False
            cheLaskutuslisä.Checked = False
            txtSelite.Text = ""
            txtMäärä.Text = "0"
            txtAHinta.Text = "0"
            txtAlennus.Text = "0"
            txtYhteensä.Text = "0"
            txtYksikkö.Text = "h"
            cheValmisLaskutettavaksi.Checked = False
            ' Printing stays off until cheValmisLaskutettavaksi is ticked and the licence check
            ' passed.
            btnTulosta.Enabled = False

            'Laskun korjaukset:
            txtLaskunPäivä.Text = ""
            txtLaskunumero.Text = ""
            txtViitenro.Text = ""
            txtLaskunPäivä.Text = ""
            txtEräpäivä.Text = ""
            txtAsiakasviite.Text = ""

            btnHyvitys.Enabled = False

            txtYhteensä_eur.Text = "0"
            txtALV.Text = "0"
            cheALV0.Checked = False

            TabControl1.Visible = True

            TabControl1.SelectedTab = tabAsiakas

            Me.Text = "Lastu - Uusi, tallentamaton"
            ' EventsOn is switched back on only on the normal path; an exception before this line
            ' leaves it False.
            EventsOn = True

            ' Enter now moves the user from the customer tab to the work tab through btnSeuraava.
            Me.AcceptButton = btnSeuraava

        Catch exc As Exception
            MessageBox.Show(exc.Message(), "Uusi")
        End Try
    End Sub

    Private Sub btnUusiAsiakas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUusiAsiakas.Click

        Try
            ' Acts only when the name field is locked; while the fields are already open for
            ' editing a click does nothing.
            If Not txtAsiakkaanNimi.Enabled = True Then
                AsiakasLaji = "Omistaja"
                'Lisätään asiakas runkoon ja haetaan uusin rivi muuttujiin ja ruudulle:
                UusiOM = True
                txtAsiakkaanNimi.Text = ""
                txtLaskutusosoite.Text = ""
                txtPostinumero.Text = ""
                txtPostitoimipaikka.Text = ""
                txtPuhelin.Text = ""
                txtGSM.Text = ""
                txtSähköpostiosoite.Text = ""
                txtYtunnus.Text = ""


                ' Fields are emptied before LisääAsiakas so the new customer does not inherit the
                ' previous one's text.
                LisääAsiakas()


                ' txtAsiakasnumero stays disabled, so the number itself cannot be typed.
                txtYtunnus.Enabled = True
                txtAsiakkaanNimi.Enabled = True
                txtLaskutusosoite.Enabled = True
                txtPostinumero.Enabled = True
                txtPostitoimipaikka.Enabled = True
                txtPuhelin.Enabled = True
                txtGSM.Enabled = True
                txtSähköpostiosoite.Enabled = True

                btnMuutaTallennaOM.Text = "Tallenna"
                btnMuutaTallennaOM.Enabled = True

                ' Hae and Uusi are disabled until the edit is saved, so the open slot cannot be
                ' replaced mid-edit.
                btnHaeAsiakas.Enabled = False
                btnUusiAsiakas.Enabled = False
                txtAsiakkaanNimi.Select()
            End If
        Catch exc As Exception
            MessageBox.Show(exc.Message(), "btnUusiAsiakas_Click")
        End Try
    End Sub

    ''' <summary>
    ''' The invoice is saved through btnTallennaLasku_Click before any dialog; without a valid
    ''' licence it is still saved but no print dialog opens.
    ''' </summary>
    Private Sub btnTulosta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTulosta.Click

        Try
            'Tallennetaan lasku ennen tulosteen lähettämistä:
            btnTallennaLasku_Click(sender, e)

            'Tarkastetaan käyttöoikeudet
            If Perus.LisenssiOK = True Then
                ' Credit invoices (Hyvitys True) use frmHyvitys; ordinary invoices use Form1.
                If Hyvitys = True Then
                    frmHyvitys.ShowDialog()
                Else
                    Form1.ShowDialog()
                End If
            End If
        Catch exc As Exception
            MessageBox.Show(exc.Message(), "btnTulosta_Click")
        End Try
    End Sub

    Private Sub btnSeuraava_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSeuraava.Click

        TabControl1.SelectedTab = tabTyoErittely

    End Sub

    Private Sub OpenToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripButton.Click

        'Näytetään laskujen selailuruutu:
        frmValitseLasku.ShowDialog()

    End Sub

    ''' <summary>
    ''' End stops the program at once, without raising the forms' closing events.
    ''' </summary>
    Private Sub LopetaOhjelmaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LopetaOhjelmaToolStripMenuItem.Click

        End

    End Sub

    Private Sub btnMeneAsiakas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMeneAsiakas.Click

        TabControl1.SelectedTab = tabAsiakas

    End Sub

    Private Sub txtYhteensä_eur_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtYhteensä_eur.TextChanged

        Dim ALV As Double
        Try
            If cheALV0.Checked = True Then
                txtALV.Text = "0,00"
                ALVnolla = True
            Else
                ' e.g. total 100 and ALVpro 24 give 24, shown with the "N" format and current
                ' culture separators.
                ALV = Convert.ToDouble(txtYhteensä_eur.Text) * ALVpro / 100
                txtALV.Text = ALV.ToString("N")
                ALVnolla = False
            End If
        Catch exc As Exception
            MessageBox.Show(exc.Message(), "cheALV0_CheckedChanged")
        End Try
    End Sub

    ' Runs when the tab is chosen: Mono raises a tab page's Enter on every focus move inside the
    ' page, which would lock the fields that Lisää/Tallenna has just opened.
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        ' Other tabs are ignored, so the work fields are locked only when the work tab itself is
        ' chosen.
        If TabControl1.SelectedTab IsNot tabTyoErittely Then Exit Sub
        txtSelite.Enabled = False
        txtMäärä.Enabled = False
        txtAHinta.Enabled = False
        txtYksikkö.Enabled = False
        txtAlennus.Enabled = False
        btnMuokkaa.Enabled = False
        btnPoista.Enabled = False

    End Sub

    ''' <summary>
    ''' Two-phase handler: with txtSelite locked, the first click opens and prefills the fields and
    ''' exits; the second click checks, prices and stores the row, then locks the fields again.
    ''' </summary>
    Public Sub btnLisääTallenna_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLisääTallenna.Click

        Try
            If Not txtSelite.Enabled = True Then
                'Näytetään ruudut uutta tietoa varten:
                txtSelite.Enabled = True
                txtMäärä.Enabled = True
                txtAHinta.Enabled = True
                txtYksikkö.Enabled = True
                txtAlennus.Enabled = True
                cboLaskutusperuste.Enabled = True

                'Aloitetaan syöttö erittelystä, jos nappi on jo painettu
                txtSelite.Select()

                'Selvitetään rivimäärä ja tuodaan ruudulle:
                Työ.Rivejä = TyöerittelyDataGridView.RowCount
                txtTyöRivi.Text = TyöerittelyDataGridView.RowCount.ToString

                txtSelite.Text = ""
                txtMäärä.Text = "0"
                txtYksikkö.Text = "h"
                txtAHinta.Text = VerotonTuntiveloitus.ToString
                cboLaskutusperuste.Text = "Tuntiveloitus"
                txtAlennus.Text = "0"

                ' An empty txtTyöRivi tells the second click to add a new row; CellClick or
                ' btnMuokkaa fill it with a row id so the row is updated instead.
                txtTyöRivi.Text = ""

                Exit Sub
            End If

            ' Only an empty quantity is caught here; other non-numeric text makes
            ' Convert.ToDecimal throw and goes to the Catch without saving.
            If txtMäärä.Text = "" Then
                MessageBox.Show("Määrä puuttuu.")
                txtMäärä.Select()
                Exit Sub
            End If

            'Lasketaan hinnat rivitiedoille:
            txtYhteensä.Text = Math.Round(Convert.ToDecimal(txtMäärä.Text) * Convert.ToDecimal(txtAHinta.Text) * (1 - (Convert.ToDecimal(txtAlennus.Text) / 100)), 2).ToString("0.00")

            ' A ticked cheTyöAlv means the row carries no VAT, so the total with VAT equals the
            ' net total.
            If cheTyöAlv.Checked = True Then
                txtTyöYhteensäALV.Text = txtYhteensä.Text
                txtTyöAlv.Text = "0,00"
            Else
                ' e.g. net 90.00 with ALVpro 24 gives VAT 21.60 and a total of 111.60.
                txtTyöAlv.Text = Math.Round((Convert.ToDecimal(txtYhteensä.Text) * (ALVpro / 100)), 2).ToString("0.00")
                txtTyöYhteensäALV.Text = (Convert.ToDecimal(txtYhteensä.Text) + Convert.ToDecimal(txtTyöAlv.Text)).ToString("0.00")
            End If

            ' LaskuRivi 0 means the invoice is not stored yet, so it is created before the row
            ' that refers to it.
            If LaskuRivi = 0 Then
                LisääLasku()
            End If

            If txtTyöRivi.Text = "" Then
                LisääTyörivi(Työ.Rivejä + 1)

            Else
                PäivitäTyörivi(txtTyöRivi.Text)
            End If

            'Haetaan työrivit:
            HaeErittely(LaskuRivi.ToString)

            txtSelite.Enabled = False
            txtMäärä.Enabled = False
            txtAHinta.Enabled = False
            txtYksikkö.Enabled = False
            txtAlennus.Enabled = False
            cboLaskutusperuste.Enabled = False

            btnMuokkaa.Enabled = False
            btnPoista.Enabled = False

        Catch exc As Exception
            MessageBox.Show(exc.Message(), "btnLisääTallenna_Click")
        End Try

    End Sub


    ''' <summary>
    ''' Selecting a cell stores the row id from column 6 and enables editing and deleting; if no row
    ''' is current the exception is shown.
    ''' </summary>
    Private Sub TyöerittelyDataGridView_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TyöerittelyDataGridView.CellClick

        Dim Rivi As Integer

        Try
            btnMuokkaa.Enabled = True
            btnPoista.Enabled = True

            'Haetaan vain rivin tunnus muuttujiin, jotta voidaan päivittää oikea rivi tietokantaan
            Rivi = TyöerittelyDataGridView.CurrentRow.Index
            txtTyöRivi.Text = Convert.ToString(TyöerittelyDataGridView.Item(6, Rivi).Value)

        Catch exc As Exception
            MessageBox.Show(exc.Message(), "TyöerittelyDataGridView_CellClick")
        End Try

    End Sub

    ''' <summary>
    ''' Copies the current grid row into the fields, in column order text, quantity, unit, unit
    ''' price, discount, total and row id, so the next btnLisääTallenna click updates that row.
    ''' </summary>
    Private Sub btnMuokkaa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMuokkaa.Click

        Dim Rivi As Integer

        txtSelite.Enabled = True
        txtMäärä.Enabled = True
        txtAHinta.Enabled = True
        txtYksikkö.Enabled = True
        txtAlennus.Enabled = True
        cboLaskutusperuste.Enabled = True

        Try
            'Haetaan valitun rivin tiedot ruudulle:
            Rivi = TyöerittelyDataGridView.CurrentRow.Index
            txtSelite.Text = Convert.ToString(TyöerittelyDataGridView.Item(0, Rivi).Value)
            txtMäärä.Text = Convert.ToString(TyöerittelyDataGridView.Item(1, Rivi).Value)
            txtYksikkö.Text = Convert.ToString(TyöerittelyDataGridView.Item(2, Rivi).Value)
            txtAHinta.Text = Convert.ToString(TyöerittelyDataGridView.Item(3, Rivi).Value)
            txtAlennus.Text = Convert.ToString(TyöerittelyDataGridView.Item(4, Rivi).Value)
            txtYhteensä.Text = Convert.ToString(TyöerittelyDataGridView.Item(5, Rivi).Value)
            txtTyöRivi.Text = Convert.ToString(TyöerittelyDataGridView.Item(6, Rivi).Value)

            'Kun näytetään rivin tiedot, tarkastetaan laskutusperusteet:
            Select Case txtYksikkö.Text
                Case "h"
                    cboLaskutusperuste.Text = "Tuntiveloitus"
                    toolTip1.SetToolTip(txtYksikkö, "")
                Case "kpl"
                    cboLaskutusperuste.Text = "Kpl-veloitus"
                    toolTip1.SetToolTip(txtYksikkö, "")
                Case "kg"
                    cboLaskutusperuste.Text = "Painoveloitus"
                    toolTip1.SetToolTip(txtYksikkö, "")
                Case "km"
                    cboLaskutusperuste.Text = "km-veloitus"
                    toolTip1.SetToolTip(txtYksikkö, "")
                Case "m3"
                    cboLaskutusperuste.Text = "Tilavuusveloitus"
                    toolTip1.SetToolTip(txtYksikkö, "")
                Case "m"
                    cboLaskutusperuste.Text = "Lavametriveloitus"
                    toolTip1.SetToolTip(txtYksikkö, "1 Finlava = 0,5 lavametriä, 1 Eurolava = 0,4 lavametriä, 1 Teholava = 0,2 lavametriä")

            End Select


        Catch exc As Exception
            MessageBox.Show(exc.Message(), "btnMuokkaa_Click")
        End Try

    End Sub

    ''' <summary>
    ''' The row id is read again from the current row rather than trusting txtTyöRivi; an empty id
    ''' skips the delete, but the fields and buttons are still locked.
    ''' </summary>
    Private Sub btnPoista_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPoista.Click

        Dim Rivi As Integer

        Try
            'Haetaan vain rivin tunnus muuttujiin, jotta voidaan poistaa oikea rivi tietokannasta
            Rivi = TyöerittelyDataGridView.CurrentRow.Index
            txtTyöRivi.Text = Convert.ToString(TyöerittelyDataGridView.Item(6, Rivi).Value)

            If txtTyöRivi.Text <> "" Then
                PoistaTyörivi(txtTyöRivi.Text)
                HaeErittely(LaskuRivi.ToString)
            End If

            'Suojataan ruudut:
            txtSelite.Enabled = False
            txtMäärä.Enabled = False
            txtAHinta.Enabled = False
            txtYksikkö.Enabled = False
            txtAlennus.Enabled = False

            'Tehdään toiminnot epäkelvoiksi:
            btnMuokkaa.Enabled = False
            btnPoista.Enabled = False

        Catch exc As Exception
            MessageBox.Show(exc.Message(), "btnPoista_Click")
        End Try

    End Sub

    ''' <summary>
    ''' When LaskuHaettu is True or EventsOn is False, ticking or unticking only changes the box and
    ''' nothing is written.
    ''' </summary>
    Private Sub cheLaskutuslisä_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cheLaskutuslisä.CheckedChanged

        Try
            If LaskuHaettu = False And EventsOn = True Then
                If cheLaskutuslisä.Checked = True Then
                    txtLaskutuslisä.Text = Laskutuslisä.ToString
                    ' The surcharge row is always added and removed under row number 999, apart
                    ' from ordinary rows, which are numbered from 1. A new invoice is stored first,
                    ' so that the row goes under its LaskuRivi.
                    If LaskuRivi = 0 Then LisääLasku()
                    LisääTyörivi(999)
                    HaeErittely(LaskuRivi.ToString)
                Else
                    txtLaskutuslisä.Text = "0"
                    PoistaTyörivi("999")
                    HaeErittely(LaskuRivi.ToString)
                End If

                ' After the surcharge row changes, the invoice header is stored: created while
                ' Laskunro is 0, otherwise saved under LaskuRivi.
                If Laskunro = 0 Then
                    LisääLasku()
                Else
                    TallennaLasku(LaskuRivi.ToString)
                End If

            End If

        Catch exc As Exception
            MessageBox.Show(exc.Message(), "cheLaskutuslisä_CheckedChanged")
        End Try

    End Sub

    ''' <summary>
    ''' Ticking turns the work order into an invoice and may enable printing; unticking leaves only
    ''' the work order button, and only with a valid licence.
    ''' </summary>
    Private Sub cheValmisLaskutettavaksi_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cheValmisLaskutettavaksi.CheckedChanged

        Try
            If cheValmisLaskutettavaksi.Checked = True Then
                'Kun tätä merkitään, laskusta tulee todellinen lasku:
                '- valmis lähetettäväksi.
                '- jos ei ole vanha, jonka tulee jäädä aloituspäivältään
                'ennalleen, laskun laskupäivä ja eräpäivä nousevat tähän tietoon.

                If txtLaskunPäivä.Text = "" Then
                    txtLaskunPäivä.Text = DateTime.Today.ToShortDateString
                    ' Due date is today plus Maksuehto days; e.g. Maksuehto 14 gives a date two
                    ' weeks from today.
                    txtEräpäivä.Text = DateAdd(DateInterval.Day, Maksuehto, Date.Today).ToShortDateString
                End If

                'Onko lisenssissä lasku- ja latausoikeudet?
                If Perus.LisenssiOK = True Then
                    btnTulosta.Enabled = True
                    btnTyömääräys.Enabled = True
                Else
                    btnTulosta.Enabled = False
                    btnTyömääräys.Enabled = False
                End If
            Else
                'Kun laskutettavaksi -check irtoaa, lasku on työmääräys,
                'eikä laskua voi tulostaa.
                If Perus.LisenssiOK = True Then
                    btnTulosta.Enabled = False
                    btnTyömääräys.Enabled = True
                Else
                    btnTulosta.Enabled = False
                    btnTyömääräys.Enabled = False
                End If
            End If
            ' Follows the box: ticked is an invoice, unticked a work order.
            Valmis = cheValmisLaskutettavaksi.Checked

            'Viitenumero tietokenttään:
            txtViitenro.Text = Viitenumero.Tarkista(txtLaskunumero.Text)

        Catch exc As Exception
            MessageBox.Show(exc.Message(), "cheValmisLaskutettavaksi_CheckedChanged")
        End Try

    End Sub

    ''' <summary>
    ''' One handler serves the Y-tunnus fields of all three customer slots; sender is used
    ''' late-bound for the field that lost focus.
    ''' </summary>
    Private Sub txtYtunnus_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtYtunnus.LostFocus, txtHaYtunnus.LostFocus, txtMaYtunnus.LostFocus

        'Tarkastetaan Y-tunnus:
        Try
            ' Concatenating with "" and trimming lets blank or whitespace-only fields skip the
            ' check.
            If "" & Trim(sender.Text) <> "" Then
                If Ytunnus.Tarkista(sender.Text) = False Then
                    MessageBox.Show("Y-tunnus on virheellinen")
                    ' Focus is returned to the field that failed, so the user stays on it until
                    ' the value passes or is cleared.
                    sender.Select()
                    Exit Sub
                End If
            End If
        Catch exc As Exception
            MessageBox.Show(exc.Message(), "txtYtunnus_LostFocus")
        End Try
    End Sub

    Private Sub UuusiLaskuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UuusiLaskuToolStripMenuItem.Click

        Uusi()

    End Sub

    Private Sub HallinnoiLaskujaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HallinnoiLaskujaToolStripMenuItem.Click

        frmValitseLasku.ShowDialog()

    End Sub

    ''' <summary>
    ''' Hides the tabs and resets the title but leaves LaskuRivi and the other state as they are;
    ''' Uusi makes the tabs visible again.
    ''' </summary>
    Private Sub SuljeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SuljeToolStripMenuItem.Click

        Me.TabControl1.Visible = False
        Me.Text = "Lastu"

    End Sub

    ''' <summary>
    ''' Keeps the checkbox in step with the surcharge amount: any number above zero ticks it, zero
    ''' or text that does not parse unticks it.
    ''' </summary>
    Private Sub txtLaskutuslisä_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLaskutuslisä.TextChanged
        Dim Summa As Double
        If Double.TryParse(txtLaskutuslisä.Text, Summa) AndAlso Summa > 0 Then
            ' Setting CheckState raises cheLaskutuslisä_CheckedChanged only when the state really
            ' changes; that handler writes this text again, but the state already matches, so the
            ' two handlers do not loop.
            cheLaskutuslisä.CheckState = CheckState.Checked
        Else
            cheLaskutuslisä.CheckState = CheckState.Unchecked
        End If
    End Sub

    Private Sub RekisteröiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RekisteröiToolStripMenuItem.Click

        'Rekisteröidään lupakoodin saamiseksi:
        frmRekisteröi.ShowDialog()

    End Sub

End Class
