' Moves invoice, customer, work-line and company data between an OLE DB database and the controls
' of frmMDIpää, frmYritys and frmRekisteröi. Each database method opens its own connection from
' My.Settings.YleisLastuConnectionString and closes it before returning. Most errors end in a
' message box titled after the method instead of reaching the caller. Shared values link the
' calls: LaskuRivi names the current invoice row for the work-line methods and is set by
' LisääLasku from the new row's identity. AsiakasLaji picks the customer block, and OmNro, HaNro
' and MaNro hold the chosen customers. OLE DB binds ? markers by position, so the order of
' AddWithValue calls must follow the order of the markers.
Imports System.Data.OleDb
Imports System.Math
Imports System.Globalization

Module Tietokanta
    ''' <summary>
    ''' Looks up the place name for a postal code and writes it into the box of the role given by
    ''' strRooli: "OM" fills txtPostitoimipaikka, "HA" fills txtHaPtp and "MA" fills txtMaPtp. Any
    ''' other role fills nothing, but the function still returns True when the code exists. If
    ''' several rows match, the last one read stays in the box.
    ''' </summary>
    Function HaePtp(ByVal strPostinro As String, ByVal strRooli As String) As Boolean
        ' HAE POSTITOIMIPAIKKA
        Dim cOledbyhteys As New OleDbConnection
        Dim cOledbkomento As OleDbCommand
        Dim cOledbKyselytulos As OleDbDataReader

        Try

            cOledbyhteys.ConnectionString = My.Settings.YleisLastuConnectionString
            cOledbyhteys.Open()

            'Datan luku
            cOledbkomento = New OleDbCommand
            cOledbkomento.CommandType = CommandType.Text
            cOledbkomento.CommandTimeout = 600
            cOledbkomento.CommandText = "SELECT Postitoimipaikka FROM tblPostinumerot WHERE Postinumero = ?"
            ' The ? is bound by position, and the "@Postinumero" name only labels the parameter.
            ' The code is passed on unchanged as the text typed, so leading zeros are kept.
            cOledbkomento.Parameters.AddWithValue("@Postinumero", strPostinro)
            cOledbkomento.Connection = cOledbyhteys
            cOledbKyselytulos = cOledbkomento.ExecuteReader

            ' HasRows tells a known code (True) from an unknown one (False). The result is
            ' assigned only in this If, so an exception anywhere in the Try leaves the function's
            ' default False.
            If cOledbKyselytulos.HasRows Then
                While cOledbKyselytulos.Read()

                    With frmMDIpää

                        Select Case strRooli

                            Case "OM"
                                .txtPostitoimipaikka.Text = Convert.ToString(cOledbKyselytulos("Postitoimipaikka"))
                            Case "HA"
                                .txtHaPtp.Text = Convert.ToString(cOledbKyselytulos("Postitoimipaikka"))
                            Case "MA"
                                .txtMaPtp.Text = Convert.ToString(cOledbKyselytulos("Postitoimipaikka"))

                        End Select

                    End With

                End While

                HaePtp = True

            Else
                HaePtp = False

            End If

            cOledbKyselytulos.Close()
            cOledbkomento.Dispose()


        Catch ex As Exception
            MessageBox.Show(ex.Message, "Virhe_HaePtp")
        End Try

        ' The Close sits after the Try block, so the connection is also closed when the Catch has
        ' shown an error.
        cOledbyhteys.Close()
    End Function

    ''' <summary>
    ''' Loads one tblAsiakkaat row by its Rivi key and copies it into the frmMDIpää block chosen by
    ''' the shared AsiakasLaji ("Omistaja", "Haltija" or "Maksaja"), not by a parameter, so
    ''' AsiakasLaji must be set before the call. The number is also stored in OmNro, HaNro or MaNro
    ''' exactly as the caller passed it, and that block's change-save button is enabled. With no
    ''' matching row, or with another AsiakasLaji, nothing on the form changes.
    ''' </summary>
    Sub HaeAsiakas(ByVal strAsiakasNro As String)

        Dim cOledbyhteys As New OleDbConnection
        Dim cOledbkomento As OleDbCommand
        Dim cOledbKyselytulos As OleDbDataReader

        Try

            cOledbyhteys.ConnectionString = My.Settings.YleisLastuConnectionString
            cOledbyhteys.Open()

            'Datan luku
            cOledbkomento = New OleDbCommand
            cOledbkomento.CommandType = CommandType.Text
            cOledbkomento.CommandTimeout = 600
            cOledbkomento.CommandText = "SELECT * FROM tblAsiakkaat WHERE Rivi = ?"
            ' Lukuarvo accepts the number with either decimal mark. A blank or non-numeric string
            ' throws FormatException here, the Catch reports it, and the form keeps its old
            ' values.
            cOledbkomento.Parameters.AddWithValue("@Rivi", Lukuarvo(strAsiakasNro))
            cOledbkomento.Connection = cOledbyhteys
            cOledbKyselytulos = cOledbkomento.ExecuteReader

            If cOledbKyselytulos.HasRows Then
                While cOledbKyselytulos.Read()
                    Select Case AsiakasLaji
                        Case "Omistaja"
                            With frmMDIpää
                                .txtAsiakasnumero.Text = strAsiakasNro
                                OmNro = strAsiakasNro
                                .txtAsiakkaanNimi.Text = Convert.ToString(cOledbKyselytulos("AsiakkaanNimi"))
                                .txtLaskutusosoite.Text = Convert.ToString(cOledbKyselytulos("Laskutusosoite"))
                                .txtPostinumero.Text = Convert.ToString(cOledbKyselytulos("Postinumero"))
                                .txtPostitoimipaikka.Text = Convert.ToString(cOledbKyselytulos("Postitoimipaikka"))
                                .txtPuhelin.Text = Convert.ToString(cOledbKyselytulos("Puhelin"))
                                .txtGSM.Text = Convert.ToString(cOledbKyselytulos("GSM"))
                                .txtSähköpostiosoite.Text = Convert.ToString(cOledbKyselytulos("Sähköpostiosoite"))
                                .txtYtunnus.Text = Convert.ToString(cOledbKyselytulos("Ytunnus"))

                                .btnMuutaTallennaOM.Enabled = True
                            End With

                        Case "Haltija"
                            With frmMDIpää
                                .txtHaAsiakasnumero.Text = strAsiakasNro
                                HaNro = strAsiakasNro
                                .txtHaNimi.Text = Convert.ToString(cOledbKyselytulos("AsiakkaanNimi"))
                                .txtHaOsoite.Text = Convert.ToString(cOledbKyselytulos("Laskutusosoite"))
                                .txtHaPostinumero.Text = Convert.ToString(cOledbKyselytulos("Postinumero"))
                                .txtHaPtp.Text = Convert.ToString(cOledbKyselytulos("Postitoimipaikka"))
                                .txtHaPuhelin.Text = Convert.ToString(cOledbKyselytulos("Puhelin"))
                                .txtHaGsm.Text = Convert.ToString(cOledbKyselytulos("GSM"))
                                .txtHaSähköposti.Text = Convert.ToString(cOledbKyselytulos("Sähköpostiosoite"))
                                .txtHaYtunnus.Text = Convert.ToString(cOledbKyselytulos("Ytunnus"))

                                .btnMuutaTallennaHA.Enabled = True
                            End With

                        Case "Maksaja"
                            With frmMDIpää
                                .txtMaAsiakasnumero.Text = strAsiakasNro
                                MaNro = strAsiakasNro
                                .txtMaNimi.Text = Convert.ToString(cOledbKyselytulos("AsiakkaanNimi"))
                                .txtMaOsoite.Text = Convert.ToString(cOledbKyselytulos("Laskutusosoite"))
                                .txtMaPostinumero.Text = Convert.ToString(cOledbKyselytulos("Postinumero"))
                                .txtMaPtp.Text = Convert.ToString(cOledbKyselytulos("Postitoimipaikka"))
                                .txtMaPuhelin.Text = Convert.ToString(cOledbKyselytulos("Puhelin"))
                                .txtMaGsm.Text = Convert.ToString(cOledbKyselytulos("GSM"))
                                .txtMaSähköposti.Text = Convert.ToString(cOledbKyselytulos("Sähköpostiosoite"))
                                .txtMaYtunnus.Text = Convert.ToString(cOledbKyselytulos("Ytunnus"))

                                .btnMuutaTallennaMA.Enabled = True
                            End With

                    End Select
                End While
            End If

            cOledbKyselytulos.Close()
            cOledbkomento.Dispose()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Virhe_HaeAsiakas")
        End Try

        cOledbyhteys.Close()
    End Sub

    ''' <summary>
    ''' Copies the company settings from tblYritys into frmYritys for editing. The query has no
    ''' WHERE, so the table is read as one settings row; if there are more rows, each overwrites the
    ''' boxes and the last one read wins. Convert.ToString turns a null column into an empty string,
    ''' so null settings show as empty boxes instead of throwing.
    ''' </summary>
    Sub HaeYritys()

        Dim cOledbyhteys As New OleDbConnection
        Dim cOledbkomento As OleDbCommand
        Dim cOledbKyselytulos As OleDbDataReader

        Try

            cOledbyhteys.ConnectionString = My.Settings.YleisLastuConnectionString
            cOledbyhteys.Open()

            'Datan luku
            cOledbkomento = New OleDbCommand
            cOledbkomento.CommandType = CommandType.Text
            cOledbkomento.CommandTimeout = 600
            cOledbkomento.CommandText = "SELECT * FROM tblYritys "
            cOledbkomento.Connection = cOledbyhteys
            cOledbKyselytulos = cOledbkomento.ExecuteReader

            If cOledbKyselytulos.HasRows Then
                While cOledbKyselytulos.Read()

                    With frmYritys
                        .NimiTextBox.Text = Convert.ToString(cOledbKyselytulos("Nimi"))
                        .OsoiteTextBox.Text = Convert.ToString(cOledbKyselytulos("Osoite"))
                        .PostinumeroTextBox.Text = Convert.ToString(cOledbKyselytulos("Postinumero"))
                        .PostitoimipaikkaTextBox.Text = Convert.ToString(cOledbKyselytulos("Postitoimipaikka"))
                        .PuhelinTextBox.Text = Convert.ToString(cOledbKyselytulos("Puhelin"))
                        .FaxiTextBox.Text = Convert.ToString(cOledbKyselytulos("Faxi"))
                        .YtunnusTextBox.Text = Convert.ToString(cOledbKyselytulos("Ytunnus"))
                        .TuntiveloitusTextBox.Text = Convert.ToString(cOledbKyselytulos("Tuntiveloitus"))
                        .KplVeloitusTextBox.Text = Convert.ToString(cOledbKyselytulos("KplVeloitus"))
                        .PainoVeloitusTextBox.Text = Convert.ToString(cOledbKyselytulos("PainoVeloitus"))
                        .MatkaVeloitusTextBox.Text = Convert.ToString(cOledbKyselytulos("MatkaVeloitus"))
                        .TilavuusveloitusTextBox.Text = Convert.ToString(cOledbKyselytulos("TilavuusVeloitus"))
                        .LavametriVeloitusTextBox.Text = Convert.ToString(cOledbKyselytulos("LavametriVeloitus"))
                        .PolttoainelisaTextBox.Text = Convert.ToString(cOledbKyselytulos("Polttoainelisa"))
                        .ALVprosTextBox.Text = Convert.ToString(cOledbKyselytulos("ALVpros"))
                        .PankkiTextBox.Text = Convert.ToString(cOledbKyselytulos("Pankki"))
                        .Pankkitili1TextBox.Text = Convert.ToString(cOledbKyselytulos("Pankkitili1"))
                        .Pankkitili2TextBox.Text = Convert.ToString(cOledbKyselytulos("Pankkitili2"))
                        .KotipaikkaTextBox.Text = Convert.ToString(cOledbKyselytulos("Kotipaikka"))
                        .MaksuehtoTextBox.Text = Convert.ToString(cOledbKyselytulos("Maksuehto"))
                        .HuomautusaikaTextBox.Text = Convert.ToString(cOledbKyselytulos("Huomautusaika"))
                        .ViivastyskorkoTextBox.Text = Convert.ToString(cOledbKyselytulos("Viivastyskorko"))
                        .MaksukehoitusTextBox.Text = Convert.ToString(cOledbKyselytulos("Maksukehoitus"))
                        .TulosteitaComboBox.Text = Convert.ToString(cOledbKyselytulos("Tulosteita"))
                        .LaskutuslisaTextBox.Text = Convert.ToString(cOledbKyselytulos("Laskutuslisa"))
                        .SähköpostiTextBox.Text = Convert.ToString(cOledbKyselytulos("Sähköposti"))
                        .LogoTextBox.Text = Convert.ToString(cOledbKyselytulos("Logo"))
                        .SeuraavanroTextBox.Text = Convert.ToString(cOledbKyselytulos("Seuraavanro"))

                        ' TekstitIsolla is compared as text and only "0" clears the box, so "1",
                        ' any other value and a null (read as an empty string) all tick it.
                        ' TallennaYritys writes back "1" or "0".
                        If Convert.ToString(cOledbKyselytulos("TekstitIsolla")) = "0" Then
                            .cheISOTEKSTI.Checked = False
                        Else
                            .cheISOTEKSTI.Checked = True
                        End If

                        .txtSMTP.Text = Convert.ToString(cOledbKyselytulos("SMTP"))

                    End With
                End While
            End If

            cOledbKyselytulos.Close()
            cOledbkomento.Dispose()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Virhe_HaeYritys")
        End Try

        cOledbyhteys.Close()
    End Sub

    ''' <summary>
    ''' Fills one customer block of frmMDIpää from the customer copy stored with an invoice in
    ''' tblLaskunbAsiakkaat, keyed by invoice row and role code "OM", "HA" or "MA". Unlike
    ''' HaeAsiakas, the role comes from strRooli, the number comes from the stored AsiakasRivi, the
    ''' e-mail column is Sähköposti, and no save button is enabled. LisääLaskunAsiakas writes these
    ''' rows, so the invoice shows the customer as saved with it even if tblAsiakkaat has changed
    ''' since.
    ''' </summary>
    Sub HaeLaskunAsiakas(ByVal strLaskuRivi As String, ByVal strRooli As String)

        Dim cOledbyhteys As New OleDbConnection
        Dim cOledbkomento As OleDbCommand
        Dim cOledbKyselytulos As OleDbDataReader

        Try

            cOledbyhteys.ConnectionString = My.Settings.YleisLastuConnectionString
            cOledbyhteys.Open()

            'Datan luku
            cOledbkomento = New OleDbCommand
            cOledbkomento.CommandType = CommandType.Text
            cOledbkomento.CommandTimeout = 600
            cOledbkomento.CommandText = "SELECT * FROM tblLaskunbAsiakkaat WHERE LaskuRivi = ? AND Rooli = ?"
            cOledbkomento.Parameters.AddWithValue("@LaskuRivi", Lukuarvo(strLaskuRivi))
            cOledbkomento.Parameters.AddWithValue("@Rooli", strRooli)
            cOledbkomento.Connection = cOledbyhteys
            cOledbKyselytulos = cOledbkomento.ExecuteReader

            If cOledbKyselytulos.HasRows Then
                While cOledbKyselytulos.Read()

                    Select Case strRooli
                        Case "OM"
                            With frmMDIpää
                                .txtAsiakasnumero.Text = Convert.ToString(cOledbKyselytulos("AsiakasRivi"))
                                OmNro = cOledbKyselytulos("AsiakasRivi")
                                .txtAsiakkaanNimi.Text = Convert.ToString(cOledbKyselytulos("AsiakkaanNimi"))
                                .txtLaskutusosoite.Text = Convert.ToString(cOledbKyselytulos("Laskutusosoite"))
                                .txtPostinumero.Text = Convert.ToString(cOledbKyselytulos("Postinumero"))
                                .txtPostitoimipaikka.Text = Convert.ToString(cOledbKyselytulos("Postitoimipaikka"))
                                .txtPuhelin.Text = Convert.ToString(cOledbKyselytulos("Puhelin"))
                                .txtGSM.Text = Convert.ToString(cOledbKyselytulos("GSM"))
                                .txtSähköpostiosoite.Text = Convert.ToString(cOledbKyselytulos("Sähköposti"))
                                .txtYtunnus.Text = Convert.ToString(cOledbKyselytulos("Ytunnus"))

                            End With
                            OmNro = cOledbKyselytulos("AsiakasRivi")

                        Case "HA"
                            With frmMDIpää
                                .txtHaAsiakasnumero.Text = Convert.ToString(cOledbKyselytulos("AsiakasRivi"))
                                HaNro = cOledbKyselytulos("AsiakasRivi")
                                .txtHaNimi.Text = Convert.ToString(cOledbKyselytulos("AsiakkaanNimi"))
                                .txtHaOsoite.Text = Convert.ToString(cOledbKyselytulos("Laskutusosoite"))
                                .txtHaPostinumero.Text = Convert.ToString(cOledbKyselytulos("Postinumero"))
                                .txtHaPtp.Text = Convert.ToString(cOledbKyselytulos("Postitoimipaikka"))
                                .txtHaPuhelin.Text = Convert.ToString(cOledbKyselytulos("Puhelin"))
                                .txtHaGsm.Text = Convert.ToString(cOledbKyselytulos("GSM"))
                                .txtHaSähköposti.Text = Convert.ToString(cOledbKyselytulos("Sähköposti"))
                                .txtHaYtunnus.Text = Convert.ToString(cOledbKyselytulos("Ytunnus"))

                            End With
                            HaNro = cOledbKyselytulos("AsiakasRivi")

                        Case "MA"
                            With frmMDIpää
                                .txtMaAsiakasnumero.Text = Convert.ToString(cOledbKyselytulos("AsiakasRivi"))
                                MaNro = cOledbKyselytulos("AsiakasRivi")
                                .txtMaNimi.Text = Convert.ToString(cOledbKyselytulos("AsiakkaanNimi"))
                                .txtMaOsoite.Text = Convert.ToString(cOledbKyselytulos("Laskutusosoite"))
                                .txtMaPostinumero.Text = Convert.ToString(cOledbKyselytulos("Postinumero"))
                                .txtMaPtp.Text = Convert.ToString(cOledbKyselytulos("Postitoimipaikka"))
                                .txtMaPuhelin.Text = Convert.ToString(cOledbKyselytulos("Puhelin"))
                                .txtMaGsm.Text = Convert.ToString(cOledbKyselytulos("GSM"))
                                .txtMaSähköposti.Text = Convert.ToString(cOledbKyselytulos("Sähköposti"))
                                .txtMaYtunnus.Text = Convert.ToString(cOledbKyselytulos("Ytunnus"))
                            End With
                            MaNro = cOledbKyselytulos("AsiakasRivi")

                    End Select
                End While
            End If

            cOledbKyselytulos.Close()
            cOledbkomento.Dispose()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Virhe_HaeLaskuAsiakas")
        End Try

        cOledbyhteys.Close()
    End Sub


    ''' <summary>
    ''' Rebuilds the work-line grid of frmMDIpää for one invoice and then refreshes the total and
    ''' VAT boxes. Rows arrive in Rivi order and fill grid columns 0 to 6 by position, so the grid's
    ''' column order must match the SELECT list. Column 6 holds each line's Rivi key.
    ''' </summary>
    Sub HaeErittely(ByVal strLaskuNro2 As String)

        Dim cOledbyhteys As New OleDbConnection

        Dim strSQL As String = "select Kuvaus, Määrä, Yksikkö, Veloitus, AleProsentti, Yhteensä, Rivi from tblTyöerittely where Laskurivi = ?" _
                    & " ORDER BY Rivi"

        Try

            Dim cOledbkomento As OleDbCommand
            Dim cOledbKyselytulos As OleDbDataReader
            cOledbyhteys.ConnectionString = My.Settings.YleisLastuConnectionString
            cOledbyhteys.Open()
            cOledbkomento = New OleDbCommand
            cOledbkomento.CommandTimeout = 600
            cOledbkomento.CommandText = strSQL
            cOledbkomento.Parameters.AddWithValue("@Laskurivi", Lukuarvo(strLaskuNro2))
            cOledbkomento.Connection = cOledbyhteys
            cOledbKyselytulos = cOledbkomento.ExecuteReader
            Dim lGRivi As Integer

            With frmMDIpää
                ' Clearing first keeps a reload from adding the lines to those of the invoice
                ' shown before.
                .TyöerittelyDataGridView.Rows.Clear()
                While cOledbKyselytulos.Read()

                    ' Rows.Add returns the index of the new row, and the cell writes below use
                    ' that index.
                    lGRivi = .TyöerittelyDataGridView.Rows.Add()

                    .TyöerittelyDataGridView.Rows(lGRivi).Cells(0).Value = cOledbKyselytulos("Kuvaus")
                    .TyöerittelyDataGridView.Rows(lGRivi).Cells(1).Value = cOledbKyselytulos("Määrä")
                    .TyöerittelyDataGridView.Rows(lGRivi).Cells(2).Value = cOledbKyselytulos("Yksikkö")
                    .TyöerittelyDataGridView.Rows(lGRivi).Cells(3).Value = cOledbKyselytulos("Veloitus")
                    .TyöerittelyDataGridView.Rows(lGRivi).Cells(4).Value = cOledbKyselytulos("AleProsentti")
                    .TyöerittelyDataGridView.Rows(lGRivi).Cells(5).Value = cOledbKyselytulos("Yhteensä")
                    .TyöerittelyDataGridView.Rows(lGRivi).Cells(6).Value = cOledbKyselytulos("Rivi")

                End While
                ' EventsOn is False while the total, the VAT and the discount column are set
                ' below, and is set back to True once they are done.
                EventsOn = False
                ' The total is summed in the database by HaeTyötYhteensä, not from the grid cells.
                ' It is formatted with two decimals in the current culture, so under a comma
                ' culture a sum of 100 shows as "100,00".
                .txtLaskuYhteensä.Text = HaeTyötYhteensä(strLaskuNro2).ToString("0.00")
                .txtYhteensä_eur.Text = .txtLaskuYhteensä.Text
                ' With the zero-VAT box ticked, VAT is the literal "0.00" that TallennaLasku tests
                ' for. Otherwise the text total is converted implicitly with the current culture,
                ' multiplied by ALVpro percent and rounded to two decimals. For example, 100,00 at
                ' 24 gives 24 and shows as "24,00". Math.Round rounds exact halves to the even
                ' neighbour by default.
                If .cheALV0.Checked Then
                    .txtALV.Text = "0.00"
                Else
                    .txtALV.Text = (Format(Round(.txtYhteensä_eur.Text * ALVpro / 100, 2), "0.00"))
                End If

                ' Column 4 holds AleProsentti and is shown only when NäytäAlennus is set.
                If NäytäAlennus Then
                    .TyöerittelyDataGridView.Columns(4).Visible = True
                Else
                    .TyöerittelyDataGridView.Columns(4).Visible = False
                End If
                EventsOn = True
            End With

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Virhe_HaeErittely")
        Finally
            If cOledbyhteys.State = ConnectionState.Open Then
                cOledbyhteys.Close()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Returns the sum of the Yhteensä column over all work lines of one invoice; for example,
    ''' lines of 40 and 60 give 100. SUM over no rows still yields one row holding NULL, which reads
    ''' as an empty string and becomes 0. On an error the message is shown and the function returns
    ''' its default 0, so HaeErittely then shows the same total as for an invoice with no lines.
    ''' </summary>
    Function HaeTyötYhteensä(ByVal strLaskuNro2 As String) As Double

        Dim cOledbyhteys As New OleDbConnection

        Dim strSQL As String = "select sum(Yhteensä) as Tyot from tblTyöerittely where Laskurivi = ? "

        Try

            cOledbyhteys.ConnectionString = My.Settings.YleisLastuConnectionString
            cOledbyhteys.Open()

            Dim cOledbkomento = New OleDbCommand
            cOledbkomento.CommandTimeout = 600
            cOledbkomento.CommandText = strSQL
            cOledbkomento.Connection = cOledbyhteys
            cOledbkomento.Parameters.AddWithValue("@Laskurivi", Lukuarvo(strLaskuNro2))
            Dim cOledbKyselytulos = cOledbkomento.ExecuteReader

            While cOledbKyselytulos.Read()

                If "" & cOledbKyselytulos("Tyot").ToString = "" Then
                    HaeTyötYhteensä = 0.0
                Else
                    HaeTyötYhteensä = Convert.ToDouble(cOledbKyselytulos("Tyot"))
                End If

            End While

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Virhe_HaeTyötYhteensä")
        Finally
            If cOledbyhteys.State = ConnectionState.Open Then
                cOledbyhteys.Close()
            End If
        End Try

    End Function

    ''' <summary>
    ''' Loads the tblLaskut row with this Rivi into the invoice header controls of frmMDIpää and
    ''' into Lasku. The flags Valmis, ALV_nolla and Hyvitys count as set only when they equal 1.
    ''' Customer details are not loaded here; only the OmRivi and MaRivi numbers go into their
    ''' boxes.
    ''' </summary>
    Sub HaeLasku(ByVal strLaskurivi As String)  'Haetaan aktiivinen lasku. Parametrina lasku numero
        Dim cOledbyhteys As New OleDbConnection
        Dim cOledbkomento As OleDbCommand
        Dim cOledbKyselytulos As OleDbDataReader

        Try

            cOledbyhteys.ConnectionString = My.Settings.YleisLastuConnectionString
            cOledbyhteys.Open()

            'Datan luku
            cOledbkomento = New OleDbCommand
            cOledbkomento.CommandType = CommandType.Text
            cOledbkomento.CommandTimeout = 600
            cOledbkomento.CommandText = "SELECT tblLaskut.* FROM tblLaskut WHERE tblLaskut.Rivi = ?"
            cOledbkomento.Parameters.AddWithValue("@Rivi", Lukuarvo(strLaskurivi))
            cOledbkomento.Connection = cOledbyhteys
            cOledbKyselytulos = cOledbkomento.ExecuteReader

            If cOledbKyselytulos.HasRows Then
                While cOledbKyselytulos.Read()

                    With frmMDIpää
                        Lasku.Laskunro = Convert.ToInt32(cOledbKyselytulos("Laskunumero"))
                        .txtLaskunumero.Text = Lasku.Laskunro.ToString
                        ' Convert.ToInt16 throws on a null Valmis, which ends the load at this
                        ' point with a message. With LisenssiOK, a finished invoice enables both
                        ' btnTulosta and btnTyömääräys, and an unfinished one enables only
                        ' btnTyömääräys; without it, both stay disabled. On a single-line If, the
                        ' colon-joined statements all belong to the branch they follow.
                        If Convert.ToInt16(cOledbKyselytulos("Valmis")) = 1 Then
                            .cheValmisLaskutettavaksi.Checked = True
                            If LisenssiOK Then .btnTulosta.Enabled = True : .btnTyömääräys.Enabled = True Else .btnTulosta.Enabled = False : .btnTyömääräys.Enabled = False
                        Else
                            .cheValmisLaskutettavaksi.Checked = False
                            If LisenssiOK Then .btnTulosta.Enabled = False : .btnTyömääräys.Enabled = True Else .btnTulosta.Enabled = False : .btnTyömääräys.Enabled = False
                        End If


                        ' Format with "dd.MM.yyyy" puts literal dots between the parts whatever
                        ' the culture; LisääLasku and TallennaLasku parse this text back, with a
                        ' slash fallback.
                        .txtLaskunPäivä.Text = Format(cOledbKyselytulos("Laskunpvm"), "dd.MM.yyyy")
                        .txtViitenro.Text = Convert.ToString(cOledbKyselytulos("Viitenumero"))
                        .txtEräpäivä.Text = Format(cOledbKyselytulos("Eräpvm"), "dd.MM.yyyy")
                        EventsOn = False
                        .txtYhteensä_eur.Text = Convert.ToString(cOledbKyselytulos("Yhteensä_eur"))
                        .txtALV.Text = Convert.ToString(cOledbKyselytulos("ALV_eur"))
                        .txtAsiakasviite.Text = Convert.ToString(cOledbKyselytulos("Asiakasviite"))

                        EventsOn = False
                        If Convert.ToDouble(cOledbKyselytulos("Laskutuslisä")) > 0 Then
                            .cheLaskutuslisä.Checked = True
                            .txtLaskutuslisä.Text = Convert.ToString(cOledbKyselytulos("Laskutuslisä"))
                        Else
                            .cheLaskutuslisä.Checked = False
                        End If
                        EventsOn = False
                        ' ALV_nolla = 1 ticks both zero-VAT boxes together, and any other value
                        ' clears both. EventsOn is False from the total boxes up to this point.
                        If Convert.ToInt16(cOledbKyselytulos("ALV_nolla")) = 1 Then
                            .cheALV0.Checked = True
                            .cheTyöAlv.Checked = True
                        Else
                            .cheALV0.Checked = False
                            .cheTyöAlv.Checked = False

                        End If
                        EventsOn = True

                        .cboMaksutapa.Text = Convert.ToString(cOledbKyselytulos("Maksutapa"))
                        .txtLisätiedot.Text = Convert.ToString(cOledbKyselytulos("Lisätiedot"))

                        ' TallennaLasku stores "Ei" when the installer combo is empty, and this
                        ' maps "Ei" back to an empty combo, so saving and loading give the same
                        ' text.
                        If Convert.ToString(cOledbKyselytulos("AsentajaTunnus")) = "Ei" Then
                            .cboAsentaja.Text = ""
                        Else
                            .cboAsentaja.Text = Convert.ToString(cOledbKyselytulos("AsentajaTunnus"))
                        End If

                        .txtAsiakasnumero.Text = Convert.ToString(cOledbKyselytulos("OmRivi"))
                        .txtMaAsiakasnumero.Text = Convert.ToString(cOledbKyselytulos("MaRivi"))

                        ' Empty Ha and Ma numbers become "0" so that later Lukuarvo calls on these
                        ' boxes, in TallennaLasku, LisääLasku and LisääLaskunAsiakas, do not throw
                        ' on an empty string.
                        If .txtHaAsiakasnumero.Text = "" Then .txtHaAsiakasnumero.Text = "0"
                        If .txtMaAsiakasnumero.Text = "" Then .txtMaAsiakasnumero.Text = "0"

                        ' The stored Maksaja code picks the payer option. For "OM" the button is
                        ' first cleared and then set, so CheckedChanged is raised even when it was
                        ' already checked, because the event fires only when Checked actually
                        ' changes. A code outside the three Cases leaves the options as they were.
                        Select Case Convert.ToString(cOledbKyselytulos("Maksaja"))
                            Case "OM"
                                .optOm.Checked = False
                                .optOm.Checked = True

                            Case "HA"
                                .optHa.Checked = True

                            Case "MUU"
                                .optMuu.Checked = True

                        End Select

                        ' The flag and button are reset first so a credited invoice loaded earlier
                        ' does not carry its state over. A Hyvitys column of "1" sets
                        ' Lasku.Hyvitys and disables btnHyvitys.
                        Lasku.Hyvitys = False
                        .btnHyvitys.Enabled = True

                        If "" & cOledbKyselytulos("Hyvitys").ToString = "1" Then
                            Lasku.Hyvitys = True
                            .btnHyvitys.Enabled = False
                        End If


                    End With

                End While
            End If

            cOledbKyselytulos.Close()
            cOledbkomento.Dispose()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Virhe_HaeLasku")
        End Try

        cOledbyhteys.Close()
    End Sub

    ''' <summary>
    ''' Inserts one work line for the invoice named by the shared LaskuRivi, taking the values from
    ''' the line-entry boxes of frmMDIpää. intRivi becomes the line's Rivi number. LaskuRivi and
    ''' intRivi are written into the SQL text as numbers, while the other values are bound
    ''' parameters. The value 999 switches to a Laskutuslisä line built wholly from literals.
    ''' </summary>
    Sub LisääTyörivi(ByVal intRivi As Integer)
        Dim cOledbyhteys As New OleDbConnection

        Try
            Dim strSQL As String

            strSQL = "INSERT INTO tblTyöerittely (Laskurivi, Kuvaus, Määrä, Yksikkö, Veloitus, Yhteensä, AleProsentti, Rivi, YhteensäALV, ALV) VALUES (" _
                & LaskuRivi & ", ?, ?, ?, ?, ?, ?, " _
                & intRivi & ", ?, ?)"

            ' For 999 the line gets Kuvaus 'Laskutuslisä', quantity 1, unit 'kpl', and price and
            ' total both equal to the shared Laskutuslisä. It also gets discount 0, YhteensäALV as
            ' Laskutuslisä rounded to two decimals, and ALV 0. ToString follows the current
            ' culture, so a value shown as "5,5" is turned into "5.5" for the SQL literal.
            If intRivi = 999 Then
                strSQL = _
                    "INSERT INTO tblTyöerittely (Laskurivi, Kuvaus, Määrä, Yksikkö, Veloitus, Yhteensä, AleProsentti, Rivi, YhteensäALV, ALV) VALUES (" _
                    & LaskuRivi & ", 'Laskutuslisä', 1, 'kpl', " _
                    & Replace(Laskutuslisä.ToString, ",", ".") & ", " _
                    & Replace(Laskutuslisä.ToString, ",", ".") & ", 0, " _
                    & intRivi & ", " _
                    & Replace(Round(Laskutuslisä, 2).ToString, ",", ".") & ", " _
                    & 0 & ")"
            End If


            cOledbyhteys.ConnectionString = My.Settings.YleisLastuConnectionString
            cOledbyhteys.Open()
            Dim cOledbkomento As New OleDbCommand
            cOledbkomento.CommandTimeout = 600
            cOledbkomento.CommandText = strSQL
            ' Parameters are added only for ordinary lines, in marker order: Kuvaus, Määrä,
            ' Yksikkö, Veloitus, Yhteensä and AleProsentti, then YhteensäALV and ALV after the
            ' literal Rivi. Numeric boxes pass through Lukuarvo, so an empty box throws
            ' FormatException and no line is inserted.
            If intRivi <> 999 Then
                cOledbkomento.Parameters.AddWithValue("@Kuvaus", frmMDIpää.txtSelite.Text)
                cOledbkomento.Parameters.AddWithValue("@Määrä", Lukuarvo(frmMDIpää.txtMäärä.Text))
                cOledbkomento.Parameters.AddWithValue("@Yksikkö", frmMDIpää.txtYksikkö.Text)
                cOledbkomento.Parameters.AddWithValue("@Veloitus", Lukuarvo(frmMDIpää.txtAHinta.Text))
                cOledbkomento.Parameters.AddWithValue("@Yhteensä", Lukuarvo(frmMDIpää.txtYhteensä.Text))
                cOledbkomento.Parameters.AddWithValue("@AleProsentti", Lukuarvo(frmMDIpää.txtAlennus.Text))
                cOledbkomento.Parameters.AddWithValue("@YhteensäALV", Lukuarvo(frmMDIpää.txtTyöYhteensäALV.Text))
                cOledbkomento.Parameters.AddWithValue("@ALV", Lukuarvo(frmMDIpää.txtTyöAlv.Text))
            End If
            cOledbkomento.Connection = cOledbyhteys
            cOledbkomento.ExecuteNonQuery()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Virhe_LisääTyörivi")
        Finally
            If cOledbyhteys.State = ConnectionState.Open Then
                cOledbyhteys.Close()
            End If
        End Try
    End Sub

    Sub PäivitäTyörivi(ByVal strRivi As String)
        Dim cOledbyhteys As New OleDbConnection

        Try
            Dim strSQL As String

            strSQL = "UPDATE tblTyöerittely SET Laskurivi = " & LaskuRivi & ", " _
                & "Kuvaus = ?, " _
                & "Määrä = ?, " _
                & "Yksikkö = ?, " _
                & "Veloitus = ?, " _
                & "Yhteensä = ?, " _
                & "AleProsentti = ?, " _
                & "YhteensäALV = ?, " _
                & "ALV = ? " _
                & "WHERE        (Rivi = ?) and Laskurivi = " & LaskuRivi

            cOledbyhteys.ConnectionString = My.Settings.YleisLastuConnectionString
            cOledbyhteys.Open()
            Dim cOledbkomento As New OleDbCommand
            cOledbkomento.CommandTimeout = 600
            cOledbkomento.CommandText = strSQL
            cOledbkomento.Parameters.AddWithValue("@Kuvaus", frmMDIpää.txtSelite.Text)
            cOledbkomento.Parameters.AddWithValue("@Määrä", Lukuarvo(frmMDIpää.txtMäärä.Text))
            cOledbkomento.Parameters.AddWithValue("@Yksikkö", frmMDIpää.txtYksikkö.Text.Trim)
            cOledbkomento.Parameters.AddWithValue("@Veloitus", Lukuarvo(frmMDIpää.txtAHinta.Text))
            cOledbkomento.Parameters.AddWithValue("@Yhteensä", Lukuarvo(frmMDIpää.txtYhteensä.Text))
            cOledbkomento.Parameters.AddWithValue("@AleProsentti", Lukuarvo(frmMDIpää.txtAlennus.Text))
            cOledbkomento.Parameters.AddWithValue("@YhteensäALV", Lukuarvo(frmMDIpää.txtTyöYhteensäALV.Text))
            cOledbkomento.Parameters.AddWithValue("@ALV", Lukuarvo(frmMDIpää.txtTyöAlv.Text))
            cOledbkomento.Parameters.AddWithValue("@Rivi", Lukuarvo(strRivi))
            cOledbkomento.Connection = cOledbyhteys
            cOledbkomento.ExecuteNonQuery()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Virhe_PäivitäTyörivi")
        Finally
            If cOledbyhteys.State = ConnectionState.Open Then
                cOledbyhteys.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Recomputes the VAT columns of every work line of one invoice; strRivi is the invoice row
    ''' here, not a line's Rivi. With Nolla, YhteensäALV equals Yhteensä and ALV is 0. Otherwise the
    ''' rate ALVpro/100 goes into the SQL as a literal with a dot: at 24, a line with Yhteensä 100
    ''' gets YhteensäALV 124 and ALV 24. Both assignments read Yhteensä, which the statement does
    ''' not change, so their order does not matter.
    ''' </summary>
    Sub MuutaTyöALV(ByVal strRivi As String, ByVal Nolla As Boolean)
        Dim cOledbyhteys As New OleDbConnection

        Try
            Dim strSQL As String = ""

            If Nolla Then
                strSQL = "UPDATE tblTyöerittely SET YhteensäALV = Yhteensä, " _
                    & "ALV = 0 " _
                    & "WHERE        (LaskuRivi = ?)"
            Else
                strSQL = "UPDATE tblTyöerittely SET YhteensäALV = Yhteensä + Yhteensä * " _
                    & Replace((ALVpro / 100).ToString, ",", ".") _
                    & " , ALV = Yhteensä * " & Replace((ALVpro / 100).ToString, ",", ".") _
                    & " WHERE        (LaskuRivi = ?)"
            End If

            cOledbyhteys.ConnectionString = My.Settings.YleisLastuConnectionString
            cOledbyhteys.Open()
            Dim cOledbkomento As New OleDbCommand
            cOledbkomento.CommandTimeout = 600
            cOledbkomento.CommandText = strSQL
            cOledbkomento.Parameters.AddWithValue("@LaskuRivi", Lukuarvo(strRivi))
            cOledbkomento.Connection = cOledbyhteys
            cOledbkomento.ExecuteNonQuery()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Virhe_MuutaTyöALV")
        Finally
            If cOledbyhteys.State = ConnectionState.Open Then
                cOledbyhteys.Close()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Deletes one work line of the current invoice by its Rivi. The LaskuRivi condition leaves
    ''' untouched any lines of other invoices that share the same Rivi. A Rivi that does not exist
    ''' deletes nothing and raises no error.
    ''' </summary>
    Sub PoistaTyörivi(ByVal strRivi As String)
        Dim cOledbyhteys As New OleDbConnection

        Try
            Dim strSQL As String = "DELETE FROM tblTyöerittely WHERE        (Rivi = ?) and LaskuRivi = " & LaskuRivi

            cOledbyhteys.ConnectionString = My.Settings.YleisLastuConnectionString
            cOledbyhteys.Open()
            Dim cOledbkomento As New OleDbCommand
            cOledbkomento.CommandTimeout = 600
            cOledbkomento.CommandText = strSQL
            cOledbkomento.Parameters.AddWithValue("@Rivi", Lukuarvo(strRivi))
            cOledbkomento.Connection = cOledbyhteys
            cOledbkomento.ExecuteNonQuery()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Virhe_PoistaTyörivi")
        Finally
            If cOledbyhteys.State = ConnectionState.Open Then
                cOledbyhteys.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Creates a new tblLaskut row from the header controls of frmMDIpää and makes it the current
    ''' invoice. The invoice number is taken from Perus.Seuraavanro. After the insert, the new row's
    ''' identity becomes LaskuRivi and the counter goes up by one, both in Perus and in tblYritys.
    ''' Since the counter changes only after the insert, a failed insert jumps to the Catch and
    ''' leaves the counter as it was.
    ''' </summary>
    Sub LisääLasku()
        Dim cOledbyhteys As New OleDbConnection
        Dim strSQL As String
        Dim intLaskunro As Integer
        Dim lngSuoraseuraavaro As Long
        Dim MaksajaRooli As String
        Dim strPaiva, strEräPäivä As String

        Try
            ' optOm gives "OM", optHa gives "HA", and anything else gives "MUU". The role goes
            ' both into the shared Maksaja and into the new row.
            If frmMDIpää.optOm.Checked = True Then MaksajaRooli = "OM" Else If frmMDIpää.optHa.Checked Then MaksajaRooli = "HA" Else MaksajaRooli = "MUU"
            Maksaja = MaksajaRooli
            lngSuoraseuraavaro = Perus.Seuraavanro
            ' Empty dates are filled on the form itself. The invoice date gets today, and the due
            ' date gets today plus Perus.Maksuehto days, so a Maksuehto of 14 gives a date two
            ' weeks ahead. DateAdd returns a Date whose ToString includes a time part.
            If frmMDIpää.txtLaskunPäivä.Text = "" Then frmMDIpää.txtLaskunPäivä.Text = DateTime.Today.ToShortDateString
            If frmMDIpää.txtEräpäivä.Text = "" Then frmMDIpää.txtEräpäivä.Text = DateAdd(DateInterval.Day, Perus.Maksuehto, DateTime.Today).ToString

            ' CDate parses with the current culture. If that fails, dots become slashes and the "
            ' 0.00.00" time part left by the due-date default is removed before a second try. A
            ' failure there reaches the outer Catch and nothing is inserted. Both dates end up as
            ' yyyy-MM-dd text in quotes inside the SQL.
            Try
                strPaiva = Format(CDate(frmMDIpää.txtLaskunPäivä.Text), "yyyy-MM-dd")
                strEräPäivä = Format(CDate(frmMDIpää.txtEräpäivä.Text), "yyyy-MM-dd")

            Catch ex As Exception
                strPaiva = Replace(frmMDIpää.txtLaskunPäivä.Text, ".", "/")
                strPaiva = Format(CDate(strPaiva), "yyyy-MM-dd")
                strEräPäivä = Replace(frmMDIpää.txtEräpäivä.Text, " 0.00.00", "")
                strEräPäivä = Replace(strEräPäivä, ".", "/")
                strEräPäivä = Format(CDate(strEräPäivä), "yyyy-MM-dd")
            End Try


            ' Booleans are written as 0 or 1: CInt(True) is -1 in VB, so multiplying by -1 gives
            ' 1, and False gives 0. HaeLasku tests Valmis and ALV_nolla against 1. A new invoice
            ' always starts with Maksettu 0 and Hyvitys 0. Yhteensä_eur is the work total plus
            ' VAT, for example 100 + 24 = 124; the VAT is read with either decimal mark, as the
            ' zero-VAT box holds "0.00". A decimal comma from the current culture is turned into a
            ' dot for the SQL literal.
            strSQL = "INSERT INTO tblLaskut (Valmis, Laskunpvm, Viitenumero, Eräpvm, Yhteensä_eur, ALV_eur, Asiakasviite, Laskutuslisä, ALV_nolla, Maksettu, Laskunumero, Maksutapa, Lisätiedot, AsentajaTunnus, OmRivi, MaRivi, Maksaja, Hyvitys) VALUES (" _
                & CInt(frmMDIpää.cheValmisLaskutettavaksi.Checked) * -1 & ", '" _
                & strPaiva & "', ?, '" _
                & strEräPäivä & "', " _
                & Replace((CDbl(frmMDIpää.txtLaskuYhteensä.Text) + Lukuarvo(frmMDIpää.txtALV.Text)).ToString, ",", ".") & ", ?, ?, ?, " _
                & CInt(frmMDIpää.cheALV0.Checked) * -1 & ", " _
                & 0 & ", " _
                & Perus.Seuraavanro & ", ?, ?, ?, ?, ?, '" _
                & MaksajaRooli & "', " _
                & 0 & " ); "

            cOledbyhteys.ConnectionString = My.Settings.YleisLastuConnectionString
            cOledbyhteys.Open()
            Dim cOledbkomento As New OleDbCommand
            cOledbkomento.CommandTimeout = 600
            cOledbkomento.CommandText = strSQL
            cOledbkomento.Parameters.AddWithValue("@Viitenumero", frmMDIpää.txtViitenro.Text)
            cOledbkomento.Parameters.AddWithValue("@ALV_eur", Lukuarvo(frmMDIpää.txtALV.Text))
            cOledbkomento.Parameters.AddWithValue("@Asiakasviite", frmMDIpää.txtAsiakasviite.Text)
            cOledbkomento.Parameters.AddWithValue("@Laskutuslisä", Lukuarvo(frmMDIpää.txtLaskutuslisä.Text))
            cOledbkomento.Parameters.AddWithValue("@Maksutapa", frmMDIpää.cboMaksutapa.Text)
            cOledbkomento.Parameters.AddWithValue("@Lisätiedot", frmMDIpää.txtLisätiedot.Text)
            cOledbkomento.Parameters.AddWithValue("@AsentajaTunnus", frmMDIpää.cboAsentaja.Text)
            cOledbkomento.Parameters.AddWithValue("@OmRivi", Lukuarvo(frmMDIpää.txtAsiakasnumero.Text))
            cOledbkomento.Parameters.AddWithValue("@MaRivi", Lukuarvo(frmMDIpää.txtMaAsiakasnumero.Text))
            cOledbkomento.Connection = cOledbyhteys
            cOledbkomento.ExecuteNonQuery()
            ' The same command and open connection are reused because @@Identity returns the last
            ' identity created on this connection. The parameters are cleared because the new text
            ' has no markers.
            cOledbkomento.Parameters.Clear()
            cOledbkomento.CommandText = "Select @@Identity"
            ' ExecuteScalar returns an Object that is converted implicitly to Integer. That value
            ' is the new row's identity, which the work-line methods then use through LaskuRivi.
            intLaskunro = cOledbkomento.ExecuteScalar()
            LaskuRivi = intLaskunro

            ' The shared Hyvitys flag, which TallennaLasku writes back to the row, is cleared for
            ' the new invoice.
            Hyvitys = False

            ' For example, if Seuraavanro was 1001, this invoice gets number 1001 and the counter
            ' becomes 1002, both in memory and in tblYritys below.
            Perus.Seuraavanro = lngSuoraseuraavaro + 1

            Lasku.Laskunro = lngSuoraseuraavaro

            frmMDIpää.txtLaskunumero.Text = lngSuoraseuraavaro.ToString
            frmMDIpää.Text = "Lastu - Laskunumero " & lngSuoraseuraavaro.ToString

            ' The UPDATE has no WHERE, so it sets the counter in every tblYritys row. It runs on
            ' the connection that is still open, before the Finally closes it.
            strSQL = "UPDATE tblYritys SET Seuraavanro = " & lngSuoraseuraavaro + 1
            cOledbkomento.CommandText = strSQL
            cOledbkomento.ExecuteNonQuery()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Virhe_LisääLasku")
        Finally
            If cOledbyhteys.State = ConnectionState.Open Then
                cOledbyhteys.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Writes the header controls of frmMDIpää over the tblLaskut row strLaskurivi, with the same
    ''' date and flag handling as LisääLasku. Differences from LisääLasku: an empty installer combo
    ''' is stored as "Ei", the invoice number comes from txtLaskunumero so a typed change is saved,
    ''' and Hyvitys follows the shared Hyvitys flag. OmRivi takes the shared OmNro directly in the
    ''' SQL text, not txtAsiakasnumero.
    ''' </summary>
    Sub TallennaLasku(ByVal strLaskurivi As String)
        Dim cOledbyhteys As New OleDbConnection

        Dim laskuyht_alv_eur As Double
        Dim Hyvitysluku As Integer
        Try
            Dim strSQL As String

            Dim MaksajaRooli, Asentaja As String

            If frmMDIpää.optOm.Checked = True Then MaksajaRooli = "OM" Else If frmMDIpää.optHa.Checked Then MaksajaRooli = "HA" Else MaksajaRooli = "MUU"

            If frmMDIpää.cboAsentaja.Text = "" Then Asentaja = "Ei" Else Asentaja = frmMDIpää.cboAsentaja.Text
            If Hyvitys Then Hyvitysluku = 1 Else Hyvitysluku = 0

            Dim strPaiva, strEräPäivä As String


            Try
                strPaiva = Format(CDate(frmMDIpää.txtLaskunPäivä.Text), "yyyy-MM-dd")
                strEräPäivä = Format(CDate(frmMDIpää.txtEräpäivä.Text), "yyyy-MM-dd")

            Catch ex As Exception
                strPaiva = Replace(frmMDIpää.txtLaskunPäivä.Text, ".", "/")
                strPaiva = Format(CDate(strPaiva), "yyyy-MM-dd")
                strEräPäivä = Replace(frmMDIpää.txtEräpäivä.Text, " 0.00.00", "")
                strEräPäivä = Replace(strEräPäivä, ".", "/")
                strEräPäivä = Format(CDate(strEräPäivä), "yyyy-MM-dd")
            End Try


            ' The zero-VAT text "0.00" is caught explicitly. Any other text is converted to Double
            ' implicitly with the current culture, so "24,00" reads as 24 under a comma culture.
            If frmMDIpää.txtALV.Text = "0.00" Then
                laskuyht_alv_eur = 0
            Else
                laskuyht_alv_eur = (frmMDIpää.txtALV.Text)
            End If

            ' Yhteensä_eur is the text of txtLaskuYhteensä plus the VAT. VB adds a String and a
            ' Double numerically, so "100,00" + 24 gives 124, and ToString with Replace turns any
            ' decimal comma into a dot. The bound values follow the ? order: MaRivi, Viitenumero,
            ' ALV_eur, Asiakasviite, Laskutuslisä, Laskunumero, Maksutapa, Lisätiedot,
            ' AsentajaTunnus, and finally Rivi in the WHERE.
            strSQL = "UPDATE tblLaskut SET OmRivi = " & OmNro & "," _
                & "MaRivi = ?, " _
                & "Valmis = " & CInt(frmMDIpää.cheValmisLaskutettavaksi.Checked) * -1 & ", " _
                & "Laskunpvm = '" & strPaiva & "', " _
                & "Viitenumero = ?, " _
                & "Eräpvm = '" & strEräPäivä & "', " _
                & "Yhteensä_eur = " & Replace(((frmMDIpää.txtLaskuYhteensä.Text) + laskuyht_alv_eur).ToString, ",", ".") & ", " _
                & "ALV_eur = ?, " _
                & "Asiakasviite = ?, " _
                & "Laskutuslisä = ?, " _
                & "ALV_nolla = " & CInt(frmMDIpää.cheALV0.Checked) * -1 & ", " _
                & "Laskunumero = ?, " _
                & "Maksutapa = ?, " _
                & " Lisätiedot = ?, " _
                & "AsentajaTunnus = ?, " _
                & " Maksaja = '" & MaksajaRooli & "', " _
                & "Hyvitys = " & Hyvitysluku & " " _
                & "WHERE        (Rivi = ?)"

            cOledbyhteys.ConnectionString = My.Settings.YleisLastuConnectionString
            cOledbyhteys.Open()
            Dim cOledbkomento As New OleDbCommand
            cOledbkomento.CommandTimeout = 600
            cOledbkomento.CommandText = strSQL
            cOledbkomento.Parameters.AddWithValue("@MaRivi", Lukuarvo(frmMDIpää.txtMaAsiakasnumero.Text))
            cOledbkomento.Parameters.AddWithValue("@Viitenumero", frmMDIpää.txtViitenro.Text)
            cOledbkomento.Parameters.AddWithValue("@ALV_eur", Lukuarvo(frmMDIpää.txtALV.Text))
            cOledbkomento.Parameters.AddWithValue("@Asiakasviite", frmMDIpää.txtAsiakasviite.Text)
            cOledbkomento.Parameters.AddWithValue("@Laskutuslisä", Lukuarvo(frmMDIpää.txtLaskutuslisä.Text))
            cOledbkomento.Parameters.AddWithValue("@Laskunumero", Lukuarvo(frmMDIpää.txtLaskunumero.Text))
            cOledbkomento.Parameters.AddWithValue("@Maksutapa", frmMDIpää.cboMaksutapa.Text)
            cOledbkomento.Parameters.AddWithValue("@Lisätiedot", frmMDIpää.txtLisätiedot.Text)
            cOledbkomento.Parameters.AddWithValue("@AsentajaTunnus", Asentaja)
            cOledbkomento.Parameters.AddWithValue("@Rivi", Lukuarvo(strLaskurivi))
            cOledbkomento.Connection = cOledbyhteys
            cOledbkomento.ExecuteNonQuery()
            ' Lasku.Laskunro and the window title follow the number just saved. These two lines
            ' run only when the update did not throw.
            Lasku.Laskunro = CInt(frmMDIpää.txtLaskunumero.Text)
            frmMDIpää.Text = "Lastu - Laskunumero " & Lasku.Laskunro.ToString

        Catch ex As Exception
            ' Err.Number is added to the message text here, unlike in the other methods.
            MessageBox.Show("Virhe nro " & Err.Number & ", " & ex.Message, "Virhe_TallennaLasku")

        Finally
            If cOledbyhteys.State = ConnectionState.Open Then
                cOledbyhteys.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Updates the tblAsiakkaat row strAsiakasrivi from the customer block chosen by AsiakasLaji
    ''' and stores the number in OmNro, HaNro or MaNro. Parameters are added before the SQL and
    ''' connection are set; binding happens only when the command runs, so this order works. If
    ''' AsiakasLaji matches no Case, the command text stays empty and the execute fails into the
    ''' Catch.
    ''' </summary>
    Sub TallennaAsiakas(ByVal strAsiakasrivi As String)

        Dim cOledbyhteys As New OleDbConnection
        Dim strSQL As String = ""

        Try
            Dim cOledbkomento As New OleDbCommand

            Select Case AsiakasLaji
                Case "Omistaja"
                    strSQL = "UPDATE tblAsiakkaat SET AsiakkaanNimi = ?, " _
                        & "Laskutusosoite = ?, " _
                        & "Postinumero = ?, " _
                        & "Postitoimipaikka = ?, " _
                        & "Puhelin = ?, " _
                        & "GSM = ?, " _
                        & "Sähköpostiosoite = ?, " _
                        & "Ytunnus = ? " _
                        & "WHERE        (Rivi = ?)"
                    cOledbkomento.Parameters.AddWithValue("@AsiakkaanNimi", frmMDIpää.txtAsiakkaanNimi.Text)
                    cOledbkomento.Parameters.AddWithValue("@Laskutusosoite", frmMDIpää.txtLaskutusosoite.Text)
                    cOledbkomento.Parameters.AddWithValue("@Postinumero", frmMDIpää.txtPostinumero.Text)
                    cOledbkomento.Parameters.AddWithValue("@Postitoimipaikka", frmMDIpää.txtPostitoimipaikka.Text)
                    cOledbkomento.Parameters.AddWithValue("@Puhelin", frmMDIpää.txtPuhelin.Text)
                    cOledbkomento.Parameters.AddWithValue("@GSM", frmMDIpää.txtGSM.Text)
                    cOledbkomento.Parameters.AddWithValue("@Sähköpostiosoite", frmMDIpää.txtSähköpostiosoite.Text)
                    cOledbkomento.Parameters.AddWithValue("@Ytunnus", frmMDIpää.txtYtunnus.Text)
                    cOledbkomento.Parameters.AddWithValue("@Rivi", Lukuarvo(strAsiakasrivi))
                    ' CInt converts the text with the current culture; it runs after Lukuarvo has
                    ' already parsed the same string for the parameter.
                    OmNro = CInt(strAsiakasrivi)

                Case "Haltija"
                    strSQL = "UPDATE tblAsiakkaat SET AsiakkaanNimi = ?, " _
                        & "Laskutusosoite = ?, " _
                        & "Postinumero = ?, " _
                        & "Postitoimipaikka = ?, " _
                        & "Puhelin = ?, " _
                        & "GSM = ?, " _
                        & "Sähköpostiosoite = ?, " _
                        & "Ytunnus = ? " _
                        & "WHERE        (Rivi = ?)"
                    cOledbkomento.Parameters.AddWithValue("@AsiakkaanNimi", frmMDIpää.txtHaNimi.Text)
                    cOledbkomento.Parameters.AddWithValue("@Laskutusosoite", frmMDIpää.txtHaOsoite.Text)
                    cOledbkomento.Parameters.AddWithValue("@Postinumero", frmMDIpää.txtHaPostinumero.Text)
                    cOledbkomento.Parameters.AddWithValue("@Postitoimipaikka", frmMDIpää.txtHaPtp.Text)
                    cOledbkomento.Parameters.AddWithValue("@Puhelin", frmMDIpää.txtHaPuhelin.Text)
                    cOledbkomento.Parameters.AddWithValue("@GSM", frmMDIpää.txtHaGsm.Text)
                    cOledbkomento.Parameters.AddWithValue("@Sähköpostiosoite", frmMDIpää.txtHaSähköposti.Text)
                    cOledbkomento.Parameters.AddWithValue("@Ytunnus", frmMDIpää.txtHaYtunnus.Text)
                    cOledbkomento.Parameters.AddWithValue("@Rivi", Lukuarvo(strAsiakasrivi))
                    HaNro = CInt(strAsiakasrivi)

                Case "Maksaja"
                    strSQL = "UPDATE tblAsiakkaat SET AsiakkaanNimi = ?, " _
                        & "Laskutusosoite = ?, " _
                        & "Postinumero = ?, " _
                        & "Postitoimipaikka = ?, " _
                        & "Puhelin = ?, " _
                        & "GSM = ?, " _
                        & "Sähköpostiosoite = ?, " _
                        & "Ytunnus = ? " _
                        & "WHERE        (Rivi = ?)"
                    cOledbkomento.Parameters.AddWithValue("@AsiakkaanNimi", frmMDIpää.txtMaNimi.Text)
                    cOledbkomento.Parameters.AddWithValue("@Laskutusosoite", frmMDIpää.txtMaOsoite.Text)
                    cOledbkomento.Parameters.AddWithValue("@Postinumero", frmMDIpää.txtMaPostinumero.Text)
                    cOledbkomento.Parameters.AddWithValue("@Postitoimipaikka", frmMDIpää.txtMaPtp.Text)
                    cOledbkomento.Parameters.AddWithValue("@Puhelin", frmMDIpää.txtMaPuhelin.Text)
                    cOledbkomento.Parameters.AddWithValue("@GSM", frmMDIpää.txtMaGsm.Text)
                    cOledbkomento.Parameters.AddWithValue("@Sähköpostiosoite", frmMDIpää.txtMaSähköposti.Text)
                    cOledbkomento.Parameters.AddWithValue("@Ytunnus", frmMDIpää.txtMaYtunnus.Text)
                    cOledbkomento.Parameters.AddWithValue("@Rivi", Lukuarvo(strAsiakasrivi))
                    MaNro = CInt(strAsiakasrivi)

            End Select

            cOledbyhteys.ConnectionString = My.Settings.YleisLastuConnectionString
            cOledbyhteys.Open()
            cOledbkomento.CommandTimeout = 600
            cOledbkomento.CommandText = strSQL
            cOledbkomento.Connection = cOledbyhteys
            cOledbkomento.ExecuteNonQuery()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Virhe_TallennaAsiakas")
        Finally
            If cOledbyhteys.State = ConnectionState.Open Then
                cOledbyhteys.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Saves every setting on frmYritys into tblYritys with one UPDATE without a WHERE, so every
    ''' row of the table gets the same values. Empty Laskutuslisa, Maksuehto, Huomautusaika,
    ''' Viivastyskorko and Maksukehoitus boxes are set to "0" on the form first so Lukuarvo can
    ''' parse them. The other numeric boxes, including Seuraavanro and Tulosteita, must hold a
    ''' number, or the save fails with a message and nothing is written.
    ''' </summary>
    Sub TallennaYritys()

        Dim cOledbyhteys As New OleDbConnection
        Dim strSQL As String = ""
        Dim strISO As String

        Dim strAle As String

        Try

            ' TekstitIsolla is written as the quoted text "1" or "0", which HaeYritys and
            ' HaePerustiedot compare against "0". AleSarake is written as the bare word True or
            ' False, which HaePerustiedot reads back with Convert.ToBoolean.
            If frmYritys.cheISOTEKSTI.Checked Then
                strISO = "1"
            Else
                strISO = "0"
            End If

            If frmYritys.cheAleSarake.Checked Then
                strAle = "True"
            Else
                strAle = "False"
            End If


            If frmYritys.LaskutuslisaTextBox.Text = "" Then
                frmYritys.LaskutuslisaTextBox.Text = "0"
            End If

            If frmYritys.MaksuehtoTextBox.Text = "" Then
                frmYritys.MaksuehtoTextBox.Text = "0"
            End If
            If frmYritys.HuomautusaikaTextBox.Text = "" Then
                frmYritys.HuomautusaikaTextBox.Text = "0"
            End If
            If frmYritys.ViivastyskorkoTextBox.Text = "" Then
                frmYritys.ViivastyskorkoTextBox.Text = "0"
            End If
            If frmYritys.MaksukehoitusTextBox.Text = "" Then
                frmYritys.MaksukehoitusTextBox.Text = "0"
            End If

            strSQL = "UPDATE tblYritys SET Nimi = ? , " _
             & "Osoite = ? , " _
             & "Postinumero = ? , " _
             & "Postitoimipaikka = ? , " _
             & "Puhelin = ? , " _
             & "Faxi = ? , " _
             & "Ytunnus = ? , " _
             & "Tuntiveloitus = ? , " _
             & "Kplveloitus = ? , " _
             & "Painoveloitus = ? , " _
             & "Matkaveloitus = ? , " _
             & "Tilavuusveloitus = ? , " _
             & "Lavametriveloitus = ? , " _
             & "Polttoainelisa = ? , " _
             & "ALVpros = ? , " _
             & "Pankki = ? , " _
             & "Pankkitili1 = ? , " _
             & "Pankkitili2 = ? , " _
             & "Kotipaikka = ? , " _
             & "Maksuehto = ? , " _
             & "Huomautusaika = ? , " _
             & "Viivastyskorko = ? , " _
             & "Maksukehoitus = ? , " _
             & "Tulosteita = ? , " _
             & "Laskutuslisa = ? , " _
             & "Sähköposti = ? , " _
             & "Logo = ? , " _
             & "Seuraavanro = ? , " _
             & "TekstitIsolla = " & """" & strISO & """" & " , " _
             & "AleSarake = " & strAle & " , " _
             & "SMTP = ? "

            cOledbyhteys.ConnectionString = My.Settings.YleisLastuConnectionString
            cOledbyhteys.Open()
            Dim cOledbkomento As New OleDbCommand
            cOledbkomento.CommandTimeout = 600
            ' The bound values are added in exactly the order of the ? markers in the SET list,
            ' ending with SMTP after the two literal columns. A column added in the middle of the
            ' SQL needs its parameter added at the same place.
            cOledbkomento.CommandText = strSQL
            cOledbkomento.Parameters.AddWithValue("@Nimi", frmYritys.NimiTextBox.Text)
            cOledbkomento.Parameters.AddWithValue("@Osoite", frmYritys.OsoiteTextBox.Text)
            cOledbkomento.Parameters.AddWithValue("@Postinumero", frmYritys.PostinumeroTextBox.Text)
            cOledbkomento.Parameters.AddWithValue("@Postitoimipaikka", frmYritys.PostitoimipaikkaTextBox.Text)
            cOledbkomento.Parameters.AddWithValue("@Puhelin", frmYritys.PuhelinTextBox.Text)
            cOledbkomento.Parameters.AddWithValue("@Faxi", frmYritys.FaxiTextBox.Text)
            cOledbkomento.Parameters.AddWithValue("@Ytunnus", frmYritys.YtunnusTextBox.Text)
            cOledbkomento.Parameters.AddWithValue("@Tuntiveloitus", Lukuarvo(frmYritys.TuntiveloitusTextBox.Text))
            cOledbkomento.Parameters.AddWithValue("@Kplveloitus", Lukuarvo(frmYritys.KplVeloitusTextBox.Text))
            cOledbkomento.Parameters.AddWithValue("@Painoveloitus", Lukuarvo(frmYritys.PainoVeloitusTextBox.Text))
            cOledbkomento.Parameters.AddWithValue("@Matkaveloitus", Lukuarvo(frmYritys.MatkaVeloitusTextBox.Text))
            cOledbkomento.Parameters.AddWithValue("@Tilavuusveloitus", Lukuarvo(frmYritys.TilavuusveloitusTextBox.Text))
            cOledbkomento.Parameters.AddWithValue("@Lavametriveloitus", Lukuarvo(frmYritys.LavametriVeloitusTextBox.Text))
            cOledbkomento.Parameters.AddWithValue("@Polttoainelisa", Lukuarvo(frmYritys.PolttoainelisaTextBox.Text))
            cOledbkomento.Parameters.AddWithValue("@ALVpros", Lukuarvo(frmYritys.ALVprosTextBox.Text))
            cOledbkomento.Parameters.AddWithValue("@Pankki", frmYritys.PankkiTextBox.Text)
            cOledbkomento.Parameters.AddWithValue("@Pankkitili1", frmYritys.Pankkitili1TextBox.Text)
            cOledbkomento.Parameters.AddWithValue("@Pankkitili2", frmYritys.Pankkitili2TextBox.Text)
            cOledbkomento.Parameters.AddWithValue("@Kotipaikka", frmYritys.KotipaikkaTextBox.Text)
            cOledbkomento.Parameters.AddWithValue("@Maksuehto", Lukuarvo(frmYritys.MaksuehtoTextBox.Text))
            cOledbkomento.Parameters.AddWithValue("@Huomautusaika", Lukuarvo(frmYritys.HuomautusaikaTextBox.Text))
            cOledbkomento.Parameters.AddWithValue("@Viivastyskorko", Lukuarvo(frmYritys.ViivastyskorkoTextBox.Text))
            cOledbkomento.Parameters.AddWithValue("@Maksukehoitus", Lukuarvo(frmYritys.MaksukehoitusTextBox.Text))
            cOledbkomento.Parameters.AddWithValue("@Tulosteita", Lukuarvo(frmYritys.TulosteitaComboBox.Text))
            cOledbkomento.Parameters.AddWithValue("@Laskutuslisa", Lukuarvo(frmYritys.LaskutuslisaTextBox.Text))
            cOledbkomento.Parameters.AddWithValue("@Sähköposti", frmYritys.SähköpostiTextBox.Text)
            cOledbkomento.Parameters.AddWithValue("@Logo", frmYritys.LogoTextBox.Text)
            cOledbkomento.Parameters.AddWithValue("@Seuraavanro", Lukuarvo(frmYritys.SeuraavanroTextBox.Text))
            cOledbkomento.Parameters.AddWithValue("@SMTP", frmYritys.txtSMTP.Text)
            cOledbkomento.Connection = cOledbyhteys
            cOledbkomento.ExecuteNonQuery()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Virhe_TallennaYritys")
        Finally
            If cOledbyhteys.State = ConnectionState.Open Then
                cOledbyhteys.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Writes the Tunnus and Lisenssi texts from frmRekisteröi into every tblYritys row, since the
    ''' UPDATE has no WHERE. HaePerustiedot later reads Tunnus into Perus.Yritys.
    ''' </summary>
    Sub Rekisteröi()

        Dim cOledbyhteys As New OleDbConnection

        Dim strSQL As String = ""

        Try
            strSQL = "UPDATE tblYritys SET Tunnus = ? , " _
             & "Lisenssi = ? "

            cOledbyhteys.ConnectionString = My.Settings.YleisLastuConnectionString
            cOledbyhteys.Open()
            Dim cOledbkomento As New OleDbCommand
            cOledbkomento.CommandTimeout = 600
            cOledbkomento.CommandText = strSQL
            cOledbkomento.Parameters.AddWithValue("@Tunnus", frmRekisteröi.TunnusTextBox.Text)
            cOledbkomento.Parameters.AddWithValue("@Lisenssi", frmRekisteröi.txtSalattu.Text)
            cOledbkomento.Connection = cOledbyhteys
            cOledbkomento.ExecuteNonQuery()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Virhe_Rekisteröi")
        Finally
            If cOledbyhteys.State = ConnectionState.Open Then
                cOledbyhteys.Close()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Inserts a new customer from the block chosen by AsiakasLaji and reads the new identity on
    ''' the same connection. It puts that identity in the block's number box and in OmNro, HaNro or
    ''' MaNro, and clears the matching UusiOM, UusiHA or UusiMA flag. An AsiakasLaji outside the
    ''' three Cases leaves the SQL empty, so the insert fails into the Catch before any shared value
    ''' changes.
    ''' </summary>
    Sub LisääAsiakas()
        Dim cOledbyhteys As New OleDbConnection
        Dim strSQL As String = ""
        Dim intUusiRivi As Integer

        Try
            Dim cOledbkomento As New OleDbCommand

            Select Case AsiakasLaji
                Case "Omistaja"
                    strSQL = "INSERT INTO tblAsiakkaat (AsiakkaanNimi, Laskutusosoite, Postinumero, Postitoimipaikka, Puhelin, GSM, Sähköpostiosoite, Ytunnus) VALUES (?, ?, ?, ?, ?, ?, ?, ?); "
                    cOledbkomento.Parameters.AddWithValue("@AsiakkaanNimi", frmMDIpää.txtAsiakkaanNimi.Text)
                    cOledbkomento.Parameters.AddWithValue("@Laskutusosoite", frmMDIpää.txtLaskutusosoite.Text)
                    cOledbkomento.Parameters.AddWithValue("@Postinumero", frmMDIpää.txtPostinumero.Text)
                    cOledbkomento.Parameters.AddWithValue("@Postitoimipaikka", frmMDIpää.txtPostitoimipaikka.Text)
                    cOledbkomento.Parameters.AddWithValue("@Puhelin", frmMDIpää.txtPuhelin.Text)
                    cOledbkomento.Parameters.AddWithValue("@GSM", frmMDIpää.txtGSM.Text)
                    cOledbkomento.Parameters.AddWithValue("@Sähköpostiosoite", frmMDIpää.txtSähköpostiosoite.Text)
                    cOledbkomento.Parameters.AddWithValue("@Ytunnus", frmMDIpää.txtYtunnus.Text)

                Case "Haltija"
                    strSQL = "INSERT INTO tblAsiakkaat (AsiakkaanNimi, Laskutusosoite, Postinumero, Postitoimipaikka, Puhelin, GSM, Sähköpostiosoite, Ytunnus) VALUES (?, ?, ?, ?, ?, ?, ?, ?); "
                    cOledbkomento.Parameters.AddWithValue("@AsiakkaanNimi", frmMDIpää.txtHaNimi.Text)
                    cOledbkomento.Parameters.AddWithValue("@Laskutusosoite", frmMDIpää.txtHaOsoite.Text)
                    cOledbkomento.Parameters.AddWithValue("@Postinumero", frmMDIpää.txtHaPostinumero.Text)
                    cOledbkomento.Parameters.AddWithValue("@Postitoimipaikka", frmMDIpää.txtHaPtp.Text)
                    cOledbkomento.Parameters.AddWithValue("@Puhelin", frmMDIpää.txtHaPuhelin.Text)
                    cOledbkomento.Parameters.AddWithValue("@GSM", frmMDIpää.txtHaGsm.Text)
                    cOledbkomento.Parameters.AddWithValue("@Sähköpostiosoite", frmMDIpää.txtHaSähköposti.Text)
                    cOledbkomento.Parameters.AddWithValue("@Ytunnus", frmMDIpää.txtHaYtunnus.Text)

                Case "Maksaja"
                    strSQL = "INSERT INTO tblAsiakkaat (AsiakkaanNimi, Laskutusosoite, Postinumero, Postitoimipaikka, Puhelin, GSM, Sähköpostiosoite, Ytunnus) VALUES (?, ?, ?, ?, ?, ?, ?, ?); "
                    cOledbkomento.Parameters.AddWithValue("@AsiakkaanNimi", frmMDIpää.txtMaNimi.Text)
                    cOledbkomento.Parameters.AddWithValue("@Laskutusosoite", frmMDIpää.txtMaOsoite.Text)
                    cOledbkomento.Parameters.AddWithValue("@Postinumero", frmMDIpää.txtMaPostinumero.Text)
                    cOledbkomento.Parameters.AddWithValue("@Postitoimipaikka", frmMDIpää.txtMaPtp.Text)
                    cOledbkomento.Parameters.AddWithValue("@Puhelin", frmMDIpää.txtMaPuhelin.Text)
                    cOledbkomento.Parameters.AddWithValue("@GSM", frmMDIpää.txtMaGsm.Text)
                    cOledbkomento.Parameters.AddWithValue("@Sähköpostiosoite", frmMDIpää.txtMaSähköposti.Text)
                    cOledbkomento.Parameters.AddWithValue("@Ytunnus", frmMDIpää.txtMaYtunnus.Text)

            End Select

            cOledbyhteys.ConnectionString = My.Settings.YleisLastuConnectionString
            cOledbyhteys.Open()
            cOledbkomento.CommandTimeout = 600
            cOledbkomento.CommandText = strSQL
            cOledbkomento.Connection = cOledbyhteys
            cOledbkomento.ExecuteNonQuery()
            ' The insert's parameters are removed before @@Identity is read. The read must happen
            ' before the Finally closes this connection, because the identity belongs to it.
            cOledbkomento.Parameters.Clear()
            cOledbkomento.CommandText = "Select @@Identity"
            intUusiRivi = cOledbkomento.ExecuteScalar

            Select Case AsiakasLaji
                Case "Omistaja"
                    frmMDIpää.txtAsiakasnumero.Text = intUusiRivi.ToString
                    OmNro = intUusiRivi
                    UusiOM = False
                Case "Haltija"
                    frmMDIpää.txtHaAsiakasnumero.Text = intUusiRivi.ToString
                    HaNro = intUusiRivi
                    UusiHA = False
                Case "Maksaja"
                    frmMDIpää.txtMaAsiakasnumero.Text = intUusiRivi.ToString
                    MaNro = intUusiRivi
                    UusiMA = False
            End Select

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Virhe_LisääAsiakas")
        Finally
            If cOledbyhteys.State = ConnectionState.Open Then
                cOledbyhteys.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Stores a copy of one customer block with an invoice in tblLaskunbAsiakkaat, first deleting
    ''' any earlier copy for the same invoice and role. HaeLaskunAsiakas later shows the details as
    ''' they were at this point. With a role outside "OM", "HA" and "MA", the insert text has no
    ''' VALUES and fails after the delete has run, which leaves the invoice with no copy for that
    ''' role.
    ''' </summary>
    Sub LisääLaskunAsiakas(ByVal strLaskuRivi As String, ByVal strRooli As String)

        Dim cOledbyhteys As New OleDbConnection
        Dim strSQL As String

        Try
            strSQL = "DELETE FROM tblLaskunbAsiakkaat WHERE LaskuRivi = ? AND Rooli = ?"

            cOledbyhteys.ConnectionString = My.Settings.YleisLastuConnectionString
            cOledbyhteys.Open()
            Dim cOledbkomento As New OleDbCommand
            cOledbkomento.CommandTimeout = 600
            cOledbkomento.CommandText = strSQL
            cOledbkomento.Parameters.AddWithValue("@LaskuRivi", Lukuarvo(strLaskuRivi))
            cOledbkomento.Parameters.AddWithValue("@Rooli", strRooli)
            cOledbkomento.Connection = cOledbyhteys
            cOledbkomento.ExecuteNonQuery()
            ' The command is reused. Its parameters are cleared and LaskuRivi is added first
            ' because the first ? of the insert is LaskuRivi, followed by AsiakasRivi. The role
            ' itself is a literal in the VALUES list and takes no parameter.
            cOledbkomento.Parameters.Clear()
            cOledbkomento.Parameters.AddWithValue("@LaskuRivi", Lukuarvo(strLaskuRivi))

            strSQL = "INSERT INTO tblLaskunbAsiakkaat (LaskuRivi, AsiakasRivi, Rooli, AsiakkaanNimi, Laskutusosoite, Postinumero, Postitoimipaikka, Puhelin, GSM, Sähköposti, Ytunnus) "
            Select Case strRooli
                Case "OM"
                    strSQL = strSQL & "VALUES (?, ?, 'OM', ?, ?, ?, ?, ?, ?, ?, ?);"
                    cOledbkomento.Parameters.AddWithValue("@AsiakasRivi", Lukuarvo(frmMDIpää.txtAsiakasnumero.Text))
                    cOledbkomento.Parameters.AddWithValue("@AsiakkaanNimi", frmMDIpää.txtAsiakkaanNimi.Text)
                    cOledbkomento.Parameters.AddWithValue("@Laskutusosoite", frmMDIpää.txtLaskutusosoite.Text)
                    cOledbkomento.Parameters.AddWithValue("@Postinumero", frmMDIpää.txtPostinumero.Text)
                    cOledbkomento.Parameters.AddWithValue("@Postitoimipaikka", frmMDIpää.txtPostitoimipaikka.Text)
                    cOledbkomento.Parameters.AddWithValue("@Puhelin", frmMDIpää.txtPuhelin.Text)
                    cOledbkomento.Parameters.AddWithValue("@GSM", frmMDIpää.txtGSM.Text)
                    cOledbkomento.Parameters.AddWithValue("@Sähköposti", frmMDIpää.txtSähköpostiosoite.Text)
                    cOledbkomento.Parameters.AddWithValue("@Ytunnus", frmMDIpää.txtYtunnus.Text)

                Case "HA"
                    strSQL = strSQL & "VALUES (?, ?, 'HA', ?, ?, ?, ?, ?, ?, ?, ?);"
                    cOledbkomento.Parameters.AddWithValue("@AsiakasRivi", Lukuarvo(frmMDIpää.txtHaAsiakasnumero.Text))
                    cOledbkomento.Parameters.AddWithValue("@AsiakkaanNimi", frmMDIpää.txtHaNimi.Text)
                    cOledbkomento.Parameters.AddWithValue("@Laskutusosoite", frmMDIpää.txtHaOsoite.Text)
                    cOledbkomento.Parameters.AddWithValue("@Postinumero", frmMDIpää.txtHaPostinumero.Text)
                    cOledbkomento.Parameters.AddWithValue("@Postitoimipaikka", frmMDIpää.txtHaPtp.Text)
                    cOledbkomento.Parameters.AddWithValue("@Puhelin", frmMDIpää.txtHaPuhelin.Text)
                    cOledbkomento.Parameters.AddWithValue("@GSM", frmMDIpää.txtHaGsm.Text)
                    cOledbkomento.Parameters.AddWithValue("@Sähköposti", frmMDIpää.txtHaSähköposti.Text)
                    cOledbkomento.Parameters.AddWithValue("@Ytunnus", frmMDIpää.txtHaYtunnus.Text)

                Case "MA"
                    strSQL = strSQL & "VALUES (?, ?, 'MA', ?, ?, ?, ?, ?, ?, ?, ?);"
                    cOledbkomento.Parameters.AddWithValue("@AsiakasRivi", Lukuarvo(frmMDIpää.txtMaAsiakasnumero.Text))
                    cOledbkomento.Parameters.AddWithValue("@AsiakkaanNimi", frmMDIpää.txtMaNimi.Text)
                    cOledbkomento.Parameters.AddWithValue("@Laskutusosoite", frmMDIpää.txtMaOsoite.Text)
                    cOledbkomento.Parameters.AddWithValue("@Postinumero", frmMDIpää.txtMaPostinumero.Text)
                    cOledbkomento.Parameters.AddWithValue("@Postitoimipaikka", frmMDIpää.txtMaPtp.Text)
                    cOledbkomento.Parameters.AddWithValue("@Puhelin", frmMDIpää.txtMaPuhelin.Text)
                    cOledbkomento.Parameters.AddWithValue("@GSM", frmMDIpää.txtMaGsm.Text)
                    cOledbkomento.Parameters.AddWithValue("@Sähköposti", frmMDIpää.txtMaSähköposti.Text)
                    cOledbkomento.Parameters.AddWithValue("@Ytunnus", frmMDIpää.txtMaYtunnus.Text)

            End Select

            cOledbkomento.CommandText = strSQL
            cOledbkomento.ExecuteNonQuery()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Virhe_LisääLaskunAsiakas")
        Finally
            If cOledbyhteys.State = ConnectionState.Open Then
                cOledbyhteys.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Updates the database schema one column at a time. With a column and a type, it probes by
    ''' selecting the column from strTaulu; when that probe throws with Err.Number 5, the column is
    ''' added with ALTER TABLE ... ADD and the given type. With both column and type empty, strTaulu
    ''' is run as a whole SQL statement, and a failure with number 5 is ignored. Other errors show a
    ''' message with their number.
    ''' </summary>
    Sub PaivitaKanta(ByVal strUusiSarake As String, ByVal strTaulu As String, ByVal strTyyppi As String)

        Using cOledbyhteys As New OleDbConnection

            Dim strSQL As String = ""

            Dim cOledbkomento = New OleDbCommand
            cOledbyhteys.ConnectionString = My.Settings.YleisLastuConnectionString
            ' Open sits outside the Try, so a connection failure goes to the caller instead of a
            ' message box; Using still disposes the connection in that case.
            cOledbyhteys.Open()
            Try
                If strUusiSarake = "" And strTyyppi = "" Then
                    strSQL = strTaulu
                Else
                    ' For example, column SMTP on table tblYritys probes with SELECT SMTP FROM
                    ' tblYritys; if that fails, the code runs ALTER TABLE tblYritys ADD SMTP
                    ' followed by the type text. The names are pasted into the SQL exactly as
                    ' given.
                    strSQL = "SELECT " & strUusiSarake & " FROM " & strTaulu & ";"
                End If

                cOledbkomento.CommandTimeout = 600
                cOledbkomento.CommandText = strSQL
                cOledbkomento.Connection = cOledbyhteys
                ' Only whether the probe succeeds matters; the reader it returns is never read.
                cOledbkomento.ExecuteReader()

            Catch ex As Exception When Err.Number = 5
                Err.Clear()
                If strUusiSarake = "" And strTyyppi = "" Then

                    ' Exit Sub inside the Catch still runs the Finally and then the disposal at
                    ' End Using.
                    Exit Sub

                End If
                strSQL = "ALTER TABLE " & strTaulu & " ADD " & strUusiSarake & " " & strTyyppi & ";"

                cOledbkomento.CommandText = strSQL
                cOledbkomento.ExecuteNonQuery()

            Catch ex As Exception
                MessageBox.Show(ex.Message & ": " & Err.Number.ToString, "Virhe_PaivitaKanta")
            Finally
                If cOledbyhteys.State = ConnectionState.Open Then
                    cOledbyhteys.Close()
                End If
            End Try
        End Using

    End Sub

    ''' <summary>
    ''' Appends every Tunnus from tblAsentajat except "Ei" to the given combo box without clearing
    ''' it first, so a second call lists each Tunnus twice. GetString(0) expects text and throws on
    ''' a null Tunnus, which stops the list at that row.
    ''' </summary>
    Sub LisääAsentaja(ByVal cboAs As ComboBox)

        ' First we get the data from our table
        Dim cOledbyhteys As New OleDbConnection

        Dim strSQL As String = "SELECT Tunnus FROM tblAsentajat WHERE Tunnus <> 'Ei';"
        Try

            cOledbyhteys.ConnectionString = My.Settings.YleisLastuConnectionString
            cOledbyhteys.Open()
            Dim cOledbkomento As New OleDbCommand
            cOledbkomento.CommandTimeout = 600
            cOledbkomento.CommandText = strSQL
            cOledbkomento.Connection = cOledbyhteys
            Dim cOledbKyselytulos As OleDbDataReader = cOledbkomento.ExecuteReader
            ' Loop over and add to the ComboBox


            While cOledbKyselytulos.Read()

                cboAs.Items.Add(cOledbKyselytulos.GetString(0))
            End While

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Virhe_LisääAsentaja")
        Finally
            If cOledbyhteys.State = ConnectionState.Open Then
                cOledbyhteys.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Reads the company settings of tblYritys into the shared Perus values, then shows or hides
    ''' the discount entry on frmMDIpää. If the table holds several rows, the last one read wins. A
    ''' null numeric column makes its Convert call throw, and the settings after it keep their
    ''' earlier values.
    ''' </summary>
    Sub HaePerustiedot()
        Dim cOledbyhteys As New OleDbConnection

        Dim strSQL As String = "select * from tblYritys "

        Try

            cOledbyhteys.ConnectionString = My.Settings.YleisLastuConnectionString
            cOledbyhteys.Open()

            Dim cOledbkomento = New OleDbCommand
            cOledbkomento.CommandTimeout = 600
            cOledbkomento.CommandText = strSQL
            cOledbkomento.Connection = cOledbyhteys
            Dim cOledbKyselytulos = cOledbkomento.ExecuteReader

            While cOledbKyselytulos.Read()

                ' Seuraavanro is the number LisääLasku gives to the next new invoice before
                ' raising it by one.
                Perus.Seuraavanro = Convert.ToInt64(cOledbKyselytulos("Seuraavanro"))

                Perus.Sähköposti = cOledbKyselytulos("Sähköposti").ToString

                If cOledbKyselytulos("TekstitIsolla").ToString = "0" Then
                    Perus.TekstitIsolla = False
                Else
                    Perus.TekstitIsolla = True
                End If

                ' Convert.ToBoolean accepts a Boolean column or the strings "True" and "False",
                ' matching what TallennaYritys writes.
                Perus.NäytäAlennus = Convert.ToBoolean(cOledbKyselytulos("AleSarake"))

                Perus.Tulosteita = Convert.ToInt32(cOledbKyselytulos("Tulosteita"))

                Perus.Tuntiveloitus = Convert.ToDouble(cOledbKyselytulos("Tuntiveloitus"))

                Perus.Laskutuslisä = Convert.ToDouble(cOledbKyselytulos("Laskutuslisa"))

                Perus.Maksuehto = Convert.ToInt32(cOledbKyselytulos("Maksuehto"))

                Perus.ALVpro = Convert.ToDouble(cOledbKyselytulos("ALVpros"))
                ' The hourly rate without VAT is derived from the stored rate: 62 at ALVpro 24
                ' gives 62 × 100 / 124 = 50. It needs ALVpro read first, hence this order.
                Perus.VerotonTuntiveloitus = Perus.Tuntiveloitus * 100 / (100 + Perus.ALVpro)

                Perus.SMTP = cOledbKyselytulos("SMTP").ToString

                Perus.Yritys = "" & cOledbKyselytulos("Tunnus").ToString

            End While

            ' This runs after the loop, so with no rows the discount box follows whatever
            ' Perus.NäytäAlennus already held.
            If Perus.NäytäAlennus Then
                frmMDIpää.txtAlennus.Visible = True
                frmMDIpää.lblAlennus.Visible = True
            Else
                frmMDIpää.txtAlennus.Visible = False
                frmMDIpää.lblAlennus.Visible = False
            End If

        Catch ex As Exception
            clsTopMostMessageBox.Show("Virhe_HaePerustiedot", ex.Message, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Finally
            If cOledbyhteys.State = ConnectionState.Open Then
                cOledbyhteys.Close()
            End If
        End Try
    End Sub

    Sub HaeMaksutavat()
        Dim cOledbyhteys As New OleDbConnection

        Dim strSQL As String = "select * from tblMaksutavat "

        Try

            cOledbyhteys.ConnectionString = My.Settings.YleisLastuConnectionString
            cOledbyhteys.Open()

            Dim cOledbkomento = New OleDbCommand
            cOledbkomento.CommandTimeout = 600
            cOledbkomento.CommandText = strSQL
            cOledbkomento.Connection = cOledbyhteys


            ' The list is emptied by removing the first item until none remain, so a reload
            ' replaces the items instead of adding to them.
            While frmMDIpää.cboMaksutapa.Items.Count > 0
                frmMDIpää.cboMaksutapa.Items.RemoveAt(0)

            End While

            Dim cOledbKyselytulos = cOledbkomento.ExecuteReader

            While cOledbKyselytulos.Read()


                ' ToString turns a null Tapa into an empty item instead of throwing.
                frmMDIpää.cboMaksutapa.Items.Add(cOledbKyselytulos("Tapa").ToString)


            End While
        Catch ex As Exception
            clsTopMostMessageBox.Show("Virhe_HaeMaksutavat", ex.Message, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Finally
            If cOledbyhteys.State = ConnectionState.Open Then
                cOledbyhteys.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Refills cboAsentaja on frmMDIpää from tblAsentajat, skipping the Tunnus "Valitse". Unlike
    ''' LisääAsentaja, it clears the combo first and keeps "Ei" if the table holds it.
    ''' </summary>
    Sub HaeAsentajat()
        Dim cOledbyhteys As New OleDbConnection

        Dim strSQL As String = "select * from tblAsentajat where Tunnus <> 'Valitse' "

        Try

            cOledbyhteys.ConnectionString = My.Settings.YleisLastuConnectionString
            cOledbyhteys.Open()

            Dim cOledbkomento = New OleDbCommand
            cOledbkomento.CommandTimeout = 600
            cOledbkomento.CommandText = strSQL
            cOledbkomento.Connection = cOledbyhteys


            While frmMDIpää.cboAsentaja.Items.Count > 0
                frmMDIpää.cboAsentaja.Items.RemoveAt(0)

            End While

            Dim cOledbKyselytulos = cOledbkomento.ExecuteReader

            While cOledbKyselytulos.Read()


                frmMDIpää.cboAsentaja.Items.Add(cOledbKyselytulos("Tunnus").ToString)


            End While
        Catch ex As Exception
            clsTopMostMessageBox.Show("Virhe_HaeAsentajat", ex.Message, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Finally
            If cOledbyhteys.State = ConnectionState.Open Then
                cOledbyhteys.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Parses a number written with either a comma or a dot as decimal mark, independent of the
    ''' current culture: "12,5" and "12.5" both give 12.5. NumberStyles.Float allows surrounding
    ''' spaces, a sign, one decimal point and an exponent, but no thousands separators, so "1.234,5"
    ''' fails. An empty or non-numeric string throws FormatException, which the calling method's
    ''' Catch reports.
    ''' </summary>
    Private Function Lukuarvo(ByVal strArvo As String) As Double
        Return Double.Parse(Replace(strArvo, ",", "."), NumberStyles.Float, CultureInfo.InvariantCulture)
    End Function
    ''' <summary>
    ''' Runs one SQL statement whose ? marks take the given values in order (the registers'
    ''' additions, changes and deletions).
    ''' </summary>
    Sub SuoritaSQL(ByVal strSQL As String, ByVal ParamArray arvot() As Object)
        Dim cOledbyhteys As New OleDbConnection

        Try
            cOledbyhteys.ConnectionString = My.Settings.YleisLastuConnectionString
            cOledbyhteys.Open()
            Dim cOledbkomento As New OleDbCommand
            cOledbkomento.CommandTimeout = 600
            cOledbkomento.CommandText = strSQL
            ' Each value becomes a parameter named "@0", "@1" and so on from the current count.
            ' The names only keep them distinct; the values bind to the ? markers in the order
            ' passed.
            For Each arvo As Object In arvot
                cOledbkomento.Parameters.AddWithValue("@" & cOledbkomento.Parameters.Count, arvo)
            Next
            cOledbkomento.Connection = cOledbyhteys
            cOledbkomento.ExecuteNonQuery()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Virhe_SuoritaSQL")
        Finally
            If cOledbyhteys.State = ConnectionState.Open Then
                cOledbyhteys.Close()
            End If
        End Try
    End Sub
End Module
