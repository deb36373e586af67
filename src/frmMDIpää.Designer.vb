Partial Class frmMDIpää
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim AsiakasnumeroLabel As System.Windows.Forms.Label
        Dim AsiakkaanNimiLabel As System.Windows.Forms.Label
        Dim LaskutusosoiteLabel As System.Windows.Forms.Label
        Dim PostinumeroLabel As System.Windows.Forms.Label
        Dim PuhelinLabel As System.Windows.Forms.Label
        Dim GSMLabel As System.Windows.Forms.Label
        Dim SähköpostiosoiteLabel As System.Windows.Forms.Label
        Dim YtunnusLabel As System.Windows.Forms.Label
        Dim LaskunumeroLabel As System.Windows.Forms.Label
        Dim LaskunPäiväLabel As System.Windows.Forms.Label
        Dim ViitenroLabel As System.Windows.Forms.Label
        Dim AsiakasviiteLabel As System.Windows.Forms.Label
        Dim EräpvmLabel As System.Windows.Forms.Label
        Dim Label16 As System.Windows.Forms.Label
        Dim Label17 As System.Windows.Forms.Label
        Dim Label18 As System.Windows.Forms.Label
        Dim Label19 As System.Windows.Forms.Label
        Dim Label20 As System.Windows.Forms.Label
        Dim Label21 As System.Windows.Forms.Label
        Dim Label22 As System.Windows.Forms.Label
        Dim Label23 As System.Windows.Forms.Label
        Dim Label25 As System.Windows.Forms.Label
        Dim Label26 As System.Windows.Forms.Label
        Dim Label27 As System.Windows.Forms.Label
        Dim Label28 As System.Windows.Forms.Label
        Dim Label29 As System.Windows.Forms.Label
        Dim Label30 As System.Windows.Forms.Label
        Dim Label31 As System.Windows.Forms.Label
        Dim Label32 As System.Windows.Forms.Label
        Dim Label33 As System.Windows.Forms.Label
        Dim Yhteensä_eurLabel As System.Windows.Forms.Label
        Dim ALV_eurLabel As System.Windows.Forms.Label
        Dim AsentajaTunnusLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMDIpää))
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Me.tblTyöerittelyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet1 = New YleisLastu.DataSet1
        Me.tblAsiakkaatBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.tblLaskutBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.tblYritysBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.TiedostoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UuusiLaskuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HallinnoiLaskujaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SuljeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TallennaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LopetaOhjelmaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PerustiedotToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AsentajatToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AsiakasrekisteriToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MaksutavatToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.YrityksenTiedotToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RaportitToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.AsiakasraportitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KuukausimyyntiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ApuohjelmatToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TietokannanVarmuuskopiointiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VarmuuskopionPalautusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KoipiTiedotVanhastaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AsiakasrekisteriToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.VieTiedotCSVToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OhjeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OhjeToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.RekisteröiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TarkistaPäivityksetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TietojaOhjelmastaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.NewToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.OpenToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.SaveToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.CloseToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.tabAsiakas = New System.Windows.Forms.TabPage
        Me.btnMuutaTallennaMA = New System.Windows.Forms.Button
        Me.btnMuutaTallennaHA = New System.Windows.Forms.Button
        Me.btnMuutaTallennaOM = New System.Windows.Forms.Button
        Me.optMuu = New System.Windows.Forms.RadioButton
        Me.optHa = New System.Windows.Forms.RadioButton
        Me.optOm = New System.Windows.Forms.RadioButton
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.btnUusiHa = New System.Windows.Forms.Button
        Me.btnHaeHa = New System.Windows.Forms.Button
        Me.txtHaAsiakasnumero = New System.Windows.Forms.TextBox
        Me.txtHaNimi = New System.Windows.Forms.TextBox
        Me.txtHaOsoite = New System.Windows.Forms.TextBox
        Me.txtHaPostinumero = New System.Windows.Forms.TextBox
        Me.txtHaPtp = New System.Windows.Forms.TextBox
        Me.txtHaPuhelin = New System.Windows.Forms.TextBox
        Me.txtHaGsm = New System.Windows.Forms.TextBox
        Me.txtHaSähköposti = New System.Windows.Forms.TextBox
        Me.txtHaYtunnus = New System.Windows.Forms.TextBox
        Me.btnUusiMa = New System.Windows.Forms.Button
        Me.btnHaeMa = New System.Windows.Forms.Button
        Me.txtMaAsiakasnumero = New System.Windows.Forms.TextBox
        Me.txtMaNimi = New System.Windows.Forms.TextBox
        Me.txtMaOsoite = New System.Windows.Forms.TextBox
        Me.txtMaPostinumero = New System.Windows.Forms.TextBox
        Me.txtMaPtp = New System.Windows.Forms.TextBox
        Me.txtMaPuhelin = New System.Windows.Forms.TextBox
        Me.txtMaGsm = New System.Windows.Forms.TextBox
        Me.txtMaSähköposti = New System.Windows.Forms.TextBox
        Me.txtMaYtunnus = New System.Windows.Forms.TextBox
        Me.btnUusiAsiakas = New System.Windows.Forms.Button
        Me.btnTallennaAsiakas = New System.Windows.Forms.Button
        Me.btnSeuraava = New System.Windows.Forms.Button
        Me.btnEdellinen = New System.Windows.Forms.Button
        Me.btnHaeAsiakas = New System.Windows.Forms.Button
        Me.txtAsiakasnumero = New System.Windows.Forms.TextBox
        Me.txtAsiakkaanNimi = New System.Windows.Forms.TextBox
        Me.txtLaskutusosoite = New System.Windows.Forms.TextBox
        Me.txtPostinumero = New System.Windows.Forms.TextBox
        Me.txtPostitoimipaikka = New System.Windows.Forms.TextBox
        Me.txtPuhelin = New System.Windows.Forms.TextBox
        Me.txtGSM = New System.Windows.Forms.TextBox
        Me.txtSähköpostiosoite = New System.Windows.Forms.TextBox
        Me.txtYtunnus = New System.Windows.Forms.TextBox
        Me.tabTyoErittely = New System.Windows.Forms.TabPage
        Me.Label4 = New System.Windows.Forms.Label
        Me.cboLaskutusperuste = New System.Windows.Forms.ComboBox
        Me.txtTyöAlv = New System.Windows.Forms.TextBox
        Me.txtTyöYhteensäALV = New System.Windows.Forms.TextBox
        Me.cheTyöAlv = New System.Windows.Forms.CheckBox
        Me.txtLaskuYhteensä = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtTyöRivi = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtLaskutuslisä = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtYhteensä = New System.Windows.Forms.TextBox
        Me.btnMeneLaskutus = New System.Windows.Forms.Button
        Me.btnMeneAsiakas = New System.Windows.Forms.Button
        Me.btnPoista = New System.Windows.Forms.Button
        Me.btnMuokkaa = New System.Windows.Forms.Button
        Me.btnLisääTallenna = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.lblAlennus = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.cheLaskutuslisä = New System.Windows.Forms.CheckBox
        Me.txtMäärä = New System.Windows.Forms.TextBox
        Me.txtYksikkö = New System.Windows.Forms.TextBox
        Me.txtAHinta = New System.Windows.Forms.TextBox
        Me.txtAlennus = New System.Windows.Forms.TextBox
        Me.txtSelite = New System.Windows.Forms.TextBox
        Me.TyöerittelyDataGridView = New System.Windows.Forms.DataGridView
        Me.Kuvaus = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Määrä = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Yksikkö = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Ahinta = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Alennus = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Yhteensä = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rivi = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tabLaskutus = New System.Windows.Forms.TabPage
        Me.btnHyvitys = New System.Windows.Forms.Button
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.btnTulostaLisatiedot = New System.Windows.Forms.Button
        Me.btnMailPdf = New System.Windows.Forms.Button
        Me.lblLisätiedot = New System.Windows.Forms.Label
        Me.txtLisätiedot = New System.Windows.Forms.TextBox
        Me.cboMaksutapa = New System.Windows.Forms.ComboBox
        Me.cboAsentaja = New System.Windows.Forms.ComboBox
        Me.cheALV0 = New System.Windows.Forms.CheckBox
        Me.btnTyömääräys = New System.Windows.Forms.Button
        Me.txtALV = New System.Windows.Forms.TextBox
        Me.txtYhteensä_eur = New System.Windows.Forms.TextBox
        Me.btnMuutaPvm = New System.Windows.Forms.Button
        Me.txtEräpäivä = New System.Windows.Forms.TextBox
        Me.txtLaskunPäivä = New System.Windows.Forms.TextBox
        Me.btnTallennaLasku = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.btnMeneErittely = New System.Windows.Forms.Button
        Me.btnTulosta = New System.Windows.Forms.Button
        Me.txtLaskunumero = New System.Windows.Forms.TextBox
        Me.cheValmisLaskutettavaksi = New System.Windows.Forms.CheckBox
        Me.txtViitenro = New System.Windows.Forms.TextBox
        Me.txtAsiakasviite = New System.Windows.Forms.TextBox
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.tblTyöerittelyTableAdapter = New YleisLastu.DataSet1TableAdapters.tblTyöerittelyTableAdapter
        Me.tblAsiakkaatTableAdapter = New YleisLastu.DataSet1TableAdapters.tblAsiakkaatTableAdapter
        Me.tblLaskutTableAdapter = New YleisLastu.DataSet1TableAdapters.tblLaskutTableAdapter
        Me.tblYritysTableAdapter = New YleisLastu.DataSet1TableAdapters.tblYritysTableAdapter
        Me.Label6 = New System.Windows.Forms.Label
        AsiakasnumeroLabel = New System.Windows.Forms.Label
        AsiakkaanNimiLabel = New System.Windows.Forms.Label
        LaskutusosoiteLabel = New System.Windows.Forms.Label
        PostinumeroLabel = New System.Windows.Forms.Label
        PuhelinLabel = New System.Windows.Forms.Label
        GSMLabel = New System.Windows.Forms.Label
        SähköpostiosoiteLabel = New System.Windows.Forms.Label
        YtunnusLabel = New System.Windows.Forms.Label
        LaskunumeroLabel = New System.Windows.Forms.Label
        LaskunPäiväLabel = New System.Windows.Forms.Label
        ViitenroLabel = New System.Windows.Forms.Label
        AsiakasviiteLabel = New System.Windows.Forms.Label
        EräpvmLabel = New System.Windows.Forms.Label
        Label16 = New System.Windows.Forms.Label
        Label17 = New System.Windows.Forms.Label
        Label18 = New System.Windows.Forms.Label
        Label19 = New System.Windows.Forms.Label
        Label20 = New System.Windows.Forms.Label
        Label21 = New System.Windows.Forms.Label
        Label22 = New System.Windows.Forms.Label
        Label23 = New System.Windows.Forms.Label
        Label25 = New System.Windows.Forms.Label
        Label26 = New System.Windows.Forms.Label
        Label27 = New System.Windows.Forms.Label
        Label28 = New System.Windows.Forms.Label
        Label29 = New System.Windows.Forms.Label
        Label30 = New System.Windows.Forms.Label
        Label31 = New System.Windows.Forms.Label
        Label32 = New System.Windows.Forms.Label
        Label33 = New System.Windows.Forms.Label
        Yhteensä_eurLabel = New System.Windows.Forms.Label
        ALV_eurLabel = New System.Windows.Forms.Label
        AsentajaTunnusLabel = New System.Windows.Forms.Label
        CType(Me.tblTyöerittelyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tblAsiakkaatBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tblLaskutBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tblYritysBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.tabAsiakas.SuspendLayout()
        Me.tabTyoErittely.SuspendLayout()
        CType(Me.TyöerittelyDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabLaskutus.SuspendLayout()
        Me.SuspendLayout()
        '
        'AsiakasnumeroLabel
        '
        AsiakasnumeroLabel.AutoSize = True
        AsiakasnumeroLabel.Location = New System.Drawing.Point(27, 38)
        AsiakasnumeroLabel.Name = "AsiakasnumeroLabel"
        AsiakasnumeroLabel.Size = New System.Drawing.Size(82, 13)
        AsiakasnumeroLabel.TabIndex = 0
        AsiakasnumeroLabel.Text = "Asiakasnumero:"
        '
        'AsiakkaanNimiLabel
        '
        AsiakkaanNimiLabel.AutoSize = True
        AsiakkaanNimiLabel.Location = New System.Drawing.Point(27, 64)
        AsiakkaanNimiLabel.Name = "AsiakkaanNimiLabel"
        AsiakkaanNimiLabel.Size = New System.Drawing.Size(83, 13)
        AsiakkaanNimiLabel.TabIndex = 2
        AsiakkaanNimiLabel.Text = "Asiakkaan Nimi:"
        '
        'LaskutusosoiteLabel
        '
        LaskutusosoiteLabel.AutoSize = True
        LaskutusosoiteLabel.Location = New System.Drawing.Point(27, 90)
        LaskutusosoiteLabel.Name = "LaskutusosoiteLabel"
        LaskutusosoiteLabel.Size = New System.Drawing.Size(40, 13)
        LaskutusosoiteLabel.TabIndex = 4
        LaskutusosoiteLabel.Text = "Osoite:"
        '
        'PostinumeroLabel
        '
        PostinumeroLabel.AutoSize = True
        PostinumeroLabel.Location = New System.Drawing.Point(27, 116)
        PostinumeroLabel.Name = "PostinumeroLabel"
        PostinumeroLabel.Size = New System.Drawing.Size(68, 13)
        PostinumeroLabel.TabIndex = 6
        PostinumeroLabel.Text = "Postinumero:"
        '
        'PuhelinLabel
        '
        PuhelinLabel.AutoSize = True
        PuhelinLabel.Location = New System.Drawing.Point(27, 146)
        PuhelinLabel.Name = "PuhelinLabel"
        PuhelinLabel.Size = New System.Drawing.Size(45, 13)
        PuhelinLabel.TabIndex = 10
        PuhelinLabel.Text = "Puhelin:"
        '
        'GSMLabel
        '
        GSMLabel.AutoSize = True
        GSMLabel.Location = New System.Drawing.Point(27, 168)
        GSMLabel.Name = "GSMLabel"
        GSMLabel.Size = New System.Drawing.Size(74, 13)
        GSMLabel.TabIndex = 12
        GSMLabel.Text = "Matkapuhelin:"
        '
        'SähköpostiosoiteLabel
        '
        SähköpostiosoiteLabel.AutoSize = True
        SähköpostiosoiteLabel.Location = New System.Drawing.Point(27, 194)
        SähköpostiosoiteLabel.Name = "SähköpostiosoiteLabel"
        SähköpostiosoiteLabel.Size = New System.Drawing.Size(91, 13)
        SähköpostiosoiteLabel.TabIndex = 14
        SähköpostiosoiteLabel.Text = "Sähköpostiosoite:"
        '
        'YtunnusLabel
        '
        YtunnusLabel.AutoSize = True
        YtunnusLabel.Location = New System.Drawing.Point(254, 38)
        YtunnusLabel.Name = "YtunnusLabel"
        YtunnusLabel.Size = New System.Drawing.Size(49, 13)
        YtunnusLabel.TabIndex = 16
        YtunnusLabel.Text = "Ytunnus:"
        '
        'LaskunumeroLabel
        '
        LaskunumeroLabel.AutoSize = True
        LaskunumeroLabel.Location = New System.Drawing.Point(34, 79)
        LaskunumeroLabel.Name = "LaskunumeroLabel"
        LaskunumeroLabel.Size = New System.Drawing.Size(74, 13)
        LaskunumeroLabel.TabIndex = 0
        LaskunumeroLabel.Text = "Laskunumero:"
        '
        'LaskunPäiväLabel
        '
        LaskunPäiväLabel.AutoSize = True
        LaskunPäiväLabel.Location = New System.Drawing.Point(302, 79)
        LaskunPäiväLabel.Name = "LaskunPäiväLabel"
        LaskunPäiväLabel.Size = New System.Drawing.Size(74, 13)
        LaskunPäiväLabel.TabIndex = 6
        LaskunPäiväLabel.Text = "Laskun päivä:"
        '
        'ViitenroLabel
        '
        ViitenroLabel.AutoSize = True
        ViitenroLabel.Location = New System.Drawing.Point(146, 79)
        ViitenroLabel.Name = "ViitenroLabel"
        ViitenroLabel.Size = New System.Drawing.Size(45, 13)
        ViitenroLabel.TabIndex = 8
        ViitenroLabel.Text = "Viitenro:"
        '
        'AsiakasviiteLabel
        '
        AsiakasviiteLabel.AutoSize = True
        AsiakasviiteLabel.Location = New System.Drawing.Point(35, 167)
        AsiakasviiteLabel.Name = "AsiakasviiteLabel"
        AsiakasviiteLabel.Size = New System.Drawing.Size(66, 13)
        AsiakasviiteLabel.TabIndex = 16
        AsiakasviiteLabel.Text = "Asiakasviite:"
        '
        'EräpvmLabel
        '
        EräpvmLabel.AutoSize = True
        EräpvmLabel.Location = New System.Drawing.Point(454, 79)
        EräpvmLabel.Name = "EräpvmLabel"
        EräpvmLabel.Size = New System.Drawing.Size(46, 13)
        EräpvmLabel.TabIndex = 34
        EräpvmLabel.Text = "Eräpvm:"
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.Location = New System.Drawing.Point(465, 62)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(82, 13)
        Label16.TabIndex = 34
        Label16.Text = "Asiakasnumero:"
        '
        'Label17
        '
        Label17.AutoSize = True
        Label17.Location = New System.Drawing.Point(465, 88)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(83, 13)
        Label17.TabIndex = 36
        Label17.Text = "Asiakkaan Nimi:"
        '
        'Label18
        '
        Label18.AutoSize = True
        Label18.Location = New System.Drawing.Point(465, 114)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(40, 13)
        Label18.TabIndex = 38
        Label18.Text = "Osoite:"
        '
        'Label19
        '
        Label19.AutoSize = True
        Label19.Location = New System.Drawing.Point(465, 140)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(68, 13)
        Label19.TabIndex = 40
        Label19.Text = "Postinumero:"
        '
        'Label20
        '
        Label20.AutoSize = True
        Label20.Location = New System.Drawing.Point(465, 170)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(45, 13)
        Label20.TabIndex = 43
        Label20.Text = "Puhelin:"
        '
        'Label21
        '
        Label21.AutoSize = True
        Label21.Location = New System.Drawing.Point(465, 192)
        Label21.Name = "Label21"
        Label21.Size = New System.Drawing.Size(74, 13)
        Label21.TabIndex = 45
        Label21.Text = "Matkapuhelin:"
        '
        'Label22
        '
        Label22.AutoSize = True
        Label22.Location = New System.Drawing.Point(465, 218)
        Label22.Name = "Label22"
        Label22.Size = New System.Drawing.Size(91, 13)
        Label22.TabIndex = 47
        Label22.Text = "Sähköpostiosoite:"
        '
        'Label23
        '
        Label23.AutoSize = True
        Label23.Location = New System.Drawing.Point(692, 62)
        Label23.Name = "Label23"
        Label23.Size = New System.Drawing.Size(49, 13)
        Label23.TabIndex = 49
        Label23.Text = "Ytunnus:"
        '
        'Label25
        '
        Label25.AutoSize = True
        Label25.Location = New System.Drawing.Point(27, 241)
        Label25.Name = "Label25"
        Label25.Size = New System.Drawing.Size(82, 13)
        Label25.TabIndex = 55
        Label25.Text = "Asiakasnumero:"
        Label25.Visible = False
        '
        'Label26
        '
        Label26.AutoSize = True
        Label26.Location = New System.Drawing.Point(27, 267)
        Label26.Name = "Label26"
        Label26.Size = New System.Drawing.Size(83, 13)
        Label26.TabIndex = 57
        Label26.Text = "Asiakkaan Nimi:"
        Label26.Visible = False
        '
        'Label27
        '
        Label27.AutoSize = True
        Label27.Location = New System.Drawing.Point(27, 293)
        Label27.Name = "Label27"
        Label27.Size = New System.Drawing.Size(40, 13)
        Label27.TabIndex = 59
        Label27.Text = "Osoite:"
        Label27.Visible = False
        '
        'Label28
        '
        Label28.AutoSize = True
        Label28.Location = New System.Drawing.Point(27, 319)
        Label28.Name = "Label28"
        Label28.Size = New System.Drawing.Size(68, 13)
        Label28.TabIndex = 61
        Label28.Text = "Postinumero:"
        Label28.Visible = False
        '
        'Label29
        '
        Label29.AutoSize = True
        Label29.Location = New System.Drawing.Point(27, 349)
        Label29.Name = "Label29"
        Label29.Size = New System.Drawing.Size(45, 13)
        Label29.TabIndex = 64
        Label29.Text = "Puhelin:"
        Label29.Visible = False
        '
        'Label30
        '
        Label30.AutoSize = True
        Label30.Location = New System.Drawing.Point(27, 371)
        Label30.Name = "Label30"
        Label30.Size = New System.Drawing.Size(74, 13)
        Label30.TabIndex = 66
        Label30.Text = "Matkapuhelin:"
        Label30.Visible = False
        '
        'Label31
        '
        Label31.AutoSize = True
        Label31.Location = New System.Drawing.Point(27, 397)
        Label31.Name = "Label31"
        Label31.Size = New System.Drawing.Size(91, 13)
        Label31.TabIndex = 68
        Label31.Text = "Sähköpostiosoite:"
        Label31.Visible = False
        '
        'Label32
        '
        Label32.AutoSize = True
        Label32.Location = New System.Drawing.Point(254, 241)
        Label32.Name = "Label32"
        Label32.Size = New System.Drawing.Size(49, 13)
        Label32.TabIndex = 70
        Label32.Text = "Ytunnus:"
        Label32.Visible = False
        '
        'Label33
        '
        Label33.AutoSize = True
        Label33.Location = New System.Drawing.Point(593, 79)
        Label33.Name = "Label33"
        Label33.Size = New System.Drawing.Size(63, 13)
        Label33.TabIndex = 36
        Label33.Text = "Maksutapa:"
        '
        'Yhteensä_eurLabel
        '
        Yhteensä_eurLabel.AutoSize = True
        Yhteensä_eurLabel.Location = New System.Drawing.Point(35, 322)
        Yhteensä_eurLabel.Name = "Yhteensä_eurLabel"
        Yhteensä_eurLabel.Size = New System.Drawing.Size(103, 13)
        Yhteensä_eurLabel.TabIndex = 39
        Yhteensä_eurLabel.Text = "Kaikki yhteensä eur:"
        '
        'ALV_eurLabel
        '
        ALV_eurLabel.AutoSize = True
        ALV_eurLabel.Location = New System.Drawing.Point(35, 359)
        ALV_eurLabel.Name = "ALV_eurLabel"
        ALV_eurLabel.Size = New System.Drawing.Size(79, 13)
        ALV_eurLabel.TabIndex = 40
        ALV_eurLabel.Text = "ALV osuus eur:"
        '
        'AsentajaTunnusLabel
        '
        AsentajaTunnusLabel.AutoSize = True
        AsentajaTunnusLabel.Location = New System.Drawing.Point(593, 166)
        AsentajaTunnusLabel.Name = "AsentajaTunnusLabel"
        AsentajaTunnusLabel.Size = New System.Drawing.Size(39, 13)
        AsentajaTunnusLabel.TabIndex = 41
        AsentajaTunnusLabel.Text = "Tekijä:"
        '
        'tblTyöerittelyBindingSource
        '
        Me.tblTyöerittelyBindingSource.DataMember = "tblTyöerittely"
        Me.tblTyöerittelyBindingSource.DataSource = Me.DataSet1
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'tblAsiakkaatBindingSource
        '
        Me.tblAsiakkaatBindingSource.DataMember = "tblAsiakkaat"
        Me.tblAsiakkaatBindingSource.DataSource = Me.DataSet1
        '
        'tblLaskutBindingSource
        '
        Me.tblLaskutBindingSource.DataMember = "tblLaskut"
        Me.tblLaskutBindingSource.DataSource = Me.DataSet1
        '
        'tblYritysBindingSource
        '
        Me.tblYritysBindingSource.DataMember = "tblYritys"
        Me.tblYritysBindingSource.DataSource = Me.DataSet1
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TiedostoToolStripMenuItem, Me.PerustiedotToolStripMenuItem, Me.RaportitToolStripMenuItem1, Me.ApuohjelmatToolStripMenuItem, Me.OhjeToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(882, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'TiedostoToolStripMenuItem
        '
        Me.TiedostoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UuusiLaskuToolStripMenuItem, Me.HallinnoiLaskujaToolStripMenuItem, Me.SuljeToolStripMenuItem, Me.TallennaToolStripMenuItem, Me.LopetaOhjelmaToolStripMenuItem})
        Me.TiedostoToolStripMenuItem.Name = "TiedostoToolStripMenuItem"
        Me.TiedostoToolStripMenuItem.Size = New System.Drawing.Size(65, 20)
        Me.TiedostoToolStripMenuItem.Text = "Tiedosto"
        '
        'UuusiLaskuToolStripMenuItem
        '
        Me.UuusiLaskuToolStripMenuItem.Name = "UuusiLaskuToolStripMenuItem"
        Me.UuusiLaskuToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.UuusiLaskuToolStripMenuItem.Text = "Uusi lasku"
        '
        'HallinnoiLaskujaToolStripMenuItem
        '
        Me.HallinnoiLaskujaToolStripMenuItem.Name = "HallinnoiLaskujaToolStripMenuItem"
        Me.HallinnoiLaskujaToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.HallinnoiLaskujaToolStripMenuItem.Text = "Hallinnoi laskuja"
        '
        'SuljeToolStripMenuItem
        '
        Me.SuljeToolStripMenuItem.Name = "SuljeToolStripMenuItem"
        Me.SuljeToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.SuljeToolStripMenuItem.Text = "Sulje lasku"
        '
        'TallennaToolStripMenuItem
        '
        Me.TallennaToolStripMenuItem.Name = "TallennaToolStripMenuItem"
        Me.TallennaToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.TallennaToolStripMenuItem.Text = "Tallenna"
        '
        'LopetaOhjelmaToolStripMenuItem
        '
        Me.LopetaOhjelmaToolStripMenuItem.Name = "LopetaOhjelmaToolStripMenuItem"
        Me.LopetaOhjelmaToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.LopetaOhjelmaToolStripMenuItem.Text = "Lopeta ohjelma"
        '
        'PerustiedotToolStripMenuItem
        '
        Me.PerustiedotToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AsentajatToolStripMenuItem, Me.AsiakasrekisteriToolStripMenuItem, Me.MaksutavatToolStripMenuItem, Me.YrityksenTiedotToolStripMenuItem})
        Me.PerustiedotToolStripMenuItem.Name = "PerustiedotToolStripMenuItem"
        Me.PerustiedotToolStripMenuItem.Size = New System.Drawing.Size(79, 20)
        Me.PerustiedotToolStripMenuItem.Text = "Perustiedot"
        '
        'AsentajatToolStripMenuItem
        '
        Me.AsentajatToolStripMenuItem.Name = "AsentajatToolStripMenuItem"
        Me.AsentajatToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.AsentajatToolStripMenuItem.Text = "Työntekijät"
        '
        'AsiakasrekisteriToolStripMenuItem
        '
        Me.AsiakasrekisteriToolStripMenuItem.Name = "AsiakasrekisteriToolStripMenuItem"
        Me.AsiakasrekisteriToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.AsiakasrekisteriToolStripMenuItem.Text = "Asiakasrekisteri"
        '
        'MaksutavatToolStripMenuItem
        '
        Me.MaksutavatToolStripMenuItem.Name = "MaksutavatToolStripMenuItem"
        Me.MaksutavatToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.MaksutavatToolStripMenuItem.Text = "Maksutavat"
        '
        'YrityksenTiedotToolStripMenuItem
        '
        Me.YrityksenTiedotToolStripMenuItem.Name = "YrityksenTiedotToolStripMenuItem"
        Me.YrityksenTiedotToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.YrityksenTiedotToolStripMenuItem.Text = "Yrityksen tiedot"
        '
        'RaportitToolStripMenuItem1
        '
        Me.RaportitToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AsiakasraportitToolStripMenuItem, Me.KuukausimyyntiToolStripMenuItem})
        Me.RaportitToolStripMenuItem1.Name = "RaportitToolStripMenuItem1"
        Me.RaportitToolStripMenuItem1.Size = New System.Drawing.Size(61, 20)
        Me.RaportitToolStripMenuItem1.Text = "Raportit"
        '
        'AsiakasraportitToolStripMenuItem
        '
        Me.AsiakasraportitToolStripMenuItem.Name = "AsiakasraportitToolStripMenuItem"
        Me.AsiakasraportitToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.AsiakasraportitToolStripMenuItem.Text = "Asiakas raportit"
        '
        'KuukausimyyntiToolStripMenuItem
        '
        Me.KuukausimyyntiToolStripMenuItem.Name = "KuukausimyyntiToolStripMenuItem"
        Me.KuukausimyyntiToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.KuukausimyyntiToolStripMenuItem.Text = "Kuukausimyynti"
        '
        'ApuohjelmatToolStripMenuItem
        '
        Me.ApuohjelmatToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TietokannanVarmuuskopiointiToolStripMenuItem, Me.VarmuuskopionPalautusToolStripMenuItem, Me.KoipiTiedotVanhastaToolStripMenuItem, Me.VieTiedotCSVToolStripMenuItem})
        Me.ApuohjelmatToolStripMenuItem.Name = "ApuohjelmatToolStripMenuItem"
        Me.ApuohjelmatToolStripMenuItem.Size = New System.Drawing.Size(88, 20)
        Me.ApuohjelmatToolStripMenuItem.Text = "Apuohjelmat"
        '
        'TietokannanVarmuuskopiointiToolStripMenuItem
        '
        Me.TietokannanVarmuuskopiointiToolStripMenuItem.Name = "TietokannanVarmuuskopiointiToolStripMenuItem"
        Me.TietokannanVarmuuskopiointiToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.TietokannanVarmuuskopiointiToolStripMenuItem.Text = "Tietokannan varmuuskopiointi"
        '
        'VarmuuskopionPalautusToolStripMenuItem
        '
        Me.VarmuuskopionPalautusToolStripMenuItem.Name = "VarmuuskopionPalautusToolStripMenuItem"
        Me.VarmuuskopionPalautusToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.VarmuuskopionPalautusToolStripMenuItem.Text = "Varmuuskopion palautus"
        '
        'KoipiTiedotVanhastaToolStripMenuItem
        '
        Me.KoipiTiedotVanhastaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AsiakasrekisteriToolStripMenuItem1})
        Me.KoipiTiedotVanhastaToolStripMenuItem.Name = "KoipiTiedotVanhastaToolStripMenuItem"
        Me.KoipiTiedotVanhastaToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.KoipiTiedotVanhastaToolStripMenuItem.Text = "Kopioi tiedot vanhasta"
        '
        'AsiakasrekisteriToolStripMenuItem1
        '
        Me.AsiakasrekisteriToolStripMenuItem1.Name = "AsiakasrekisteriToolStripMenuItem1"
        Me.AsiakasrekisteriToolStripMenuItem1.Size = New System.Drawing.Size(154, 22)
        Me.AsiakasrekisteriToolStripMenuItem1.Text = "Asiakasrekisteri"
        '
        'VieTiedotCSVToolStripMenuItem
        '
        Me.VieTiedotCSVToolStripMenuItem.Name = "VieTiedotCSVToolStripMenuItem"
        Me.VieTiedotCSVToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.VieTiedotCSVToolStripMenuItem.Text = "Vie laskujen tiedot tiedostoon"
        '
        'OhjeToolStripMenuItem
        '
        Me.OhjeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OhjeToolStripMenuItem1, Me.RekisteröiToolStripMenuItem, Me.TarkistaPäivityksetToolStripMenuItem, Me.TietojaOhjelmastaToolStripMenuItem})
        Me.OhjeToolStripMenuItem.Name = "OhjeToolStripMenuItem"
        Me.OhjeToolStripMenuItem.Size = New System.Drawing.Size(55, 20)
        Me.OhjeToolStripMenuItem.Text = "Tietoja"
        '
        'OhjeToolStripMenuItem1
        '
        Me.OhjeToolStripMenuItem1.Name = "OhjeToolStripMenuItem1"
        Me.OhjeToolStripMenuItem1.Size = New System.Drawing.Size(174, 22)
        Me.OhjeToolStripMenuItem1.Text = "Ohje"
        '
        'RekisteröiToolStripMenuItem
        '
        Me.RekisteröiToolStripMenuItem.Name = "RekisteröiToolStripMenuItem"
        Me.RekisteröiToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.RekisteröiToolStripMenuItem.Text = "Rekisteröinti"
        '
        'TarkistaPäivityksetToolStripMenuItem
        '
        Me.TarkistaPäivityksetToolStripMenuItem.Name = "TarkistaPäivityksetToolStripMenuItem"
        Me.TarkistaPäivityksetToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.TarkistaPäivityksetToolStripMenuItem.Text = "Tarkista päivitykset"
        '
        'TietojaOhjelmastaToolStripMenuItem
        '
        Me.TietojaOhjelmastaToolStripMenuItem.Name = "TietojaOhjelmastaToolStripMenuItem"
        Me.TietojaOhjelmastaToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.TietojaOhjelmastaToolStripMenuItem.Text = "Tietoja ohjelmasta"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripButton, Me.OpenToolStripButton, Me.SaveToolStripButton, Me.CloseToolStripButton})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(882, 25)
        Me.ToolStrip1.TabIndex = 2
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'NewToolStripButton
        '
        Me.NewToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.NewToolStripButton.Image = CType(resources.GetObject("NewToolStripButton.Image"), System.Drawing.Image)
        Me.NewToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NewToolStripButton.Name = "NewToolStripButton"
        Me.NewToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.NewToolStripButton.Text = "&New"
        Me.NewToolStripButton.ToolTipText = "Uusi"
        '
        'OpenToolStripButton
        '
        Me.OpenToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.OpenToolStripButton.Image = CType(resources.GetObject("OpenToolStripButton.Image"), System.Drawing.Image)
        Me.OpenToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.OpenToolStripButton.Name = "OpenToolStripButton"
        Me.OpenToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.OpenToolStripButton.Text = "&Open"
        Me.OpenToolStripButton.ToolTipText = "Avaa"
        '
        'SaveToolStripButton
        '
        Me.SaveToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SaveToolStripButton.Image = CType(resources.GetObject("SaveToolStripButton.Image"), System.Drawing.Image)
        Me.SaveToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SaveToolStripButton.Name = "SaveToolStripButton"
        Me.SaveToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.SaveToolStripButton.Text = "&Save"
        Me.SaveToolStripButton.ToolTipText = "Tallenna"
        '
        'CloseToolStripButton
        '
        Me.CloseToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CloseToolStripButton.Image = CType(resources.GetObject("CloseToolStripButton.Image"), System.Drawing.Image)
        Me.CloseToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CloseToolStripButton.Name = "CloseToolStripButton"
        Me.CloseToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.CloseToolStripButton.Text = "&Close"
        Me.CloseToolStripButton.ToolTipText = "Sulje"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.tabAsiakas)
        Me.TabControl1.Controls.Add(Me.tabTyoErittely)
        Me.TabControl1.Controls.Add(Me.tabLaskutus)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(0, 49)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(882, 490)
        Me.TabControl1.TabIndex = 0
        Me.TabControl1.Visible = False
        '
        'tabAsiakas
        '
        Me.tabAsiakas.AutoScroll = True
        Me.tabAsiakas.Controls.Add(Me.btnMuutaTallennaMA)
        Me.tabAsiakas.Controls.Add(Me.btnMuutaTallennaHA)
        Me.tabAsiakas.Controls.Add(Me.btnMuutaTallennaOM)
        Me.tabAsiakas.Controls.Add(Me.optMuu)
        Me.tabAsiakas.Controls.Add(Me.optHa)
        Me.tabAsiakas.Controls.Add(Me.optOm)
        Me.tabAsiakas.Controls.Add(Me.Label50)
        Me.tabAsiakas.Controls.Add(Me.Label49)
        Me.tabAsiakas.Controls.Add(Me.Label48)
        Me.tabAsiakas.Controls.Add(Me.btnUusiHa)
        Me.tabAsiakas.Controls.Add(Me.btnHaeHa)
        Me.tabAsiakas.Controls.Add(Label25)
        Me.tabAsiakas.Controls.Add(Me.txtHaAsiakasnumero)
        Me.tabAsiakas.Controls.Add(Label26)
        Me.tabAsiakas.Controls.Add(Me.txtHaNimi)
        Me.tabAsiakas.Controls.Add(Label27)
        Me.tabAsiakas.Controls.Add(Me.txtHaOsoite)
        Me.tabAsiakas.Controls.Add(Label28)
        Me.tabAsiakas.Controls.Add(Me.txtHaPostinumero)
        Me.tabAsiakas.Controls.Add(Me.txtHaPtp)
        Me.tabAsiakas.Controls.Add(Label29)
        Me.tabAsiakas.Controls.Add(Me.txtHaPuhelin)
        Me.tabAsiakas.Controls.Add(Label30)
        Me.tabAsiakas.Controls.Add(Me.txtHaGsm)
        Me.tabAsiakas.Controls.Add(Label31)
        Me.tabAsiakas.Controls.Add(Me.txtHaSähköposti)
        Me.tabAsiakas.Controls.Add(Label32)
        Me.tabAsiakas.Controls.Add(Me.txtHaYtunnus)
        Me.tabAsiakas.Controls.Add(Me.btnUusiMa)
        Me.tabAsiakas.Controls.Add(Me.btnHaeMa)
        Me.tabAsiakas.Controls.Add(Label16)
        Me.tabAsiakas.Controls.Add(Me.txtMaAsiakasnumero)
        Me.tabAsiakas.Controls.Add(Label17)
        Me.tabAsiakas.Controls.Add(Me.txtMaNimi)
        Me.tabAsiakas.Controls.Add(Label18)
        Me.tabAsiakas.Controls.Add(Me.txtMaOsoite)
        Me.tabAsiakas.Controls.Add(Label19)
        Me.tabAsiakas.Controls.Add(Me.txtMaPostinumero)
        Me.tabAsiakas.Controls.Add(Me.txtMaPtp)
        Me.tabAsiakas.Controls.Add(Label20)
        Me.tabAsiakas.Controls.Add(Me.txtMaPuhelin)
        Me.tabAsiakas.Controls.Add(Label21)
        Me.tabAsiakas.Controls.Add(Me.txtMaGsm)
        Me.tabAsiakas.Controls.Add(Label22)
        Me.tabAsiakas.Controls.Add(Me.txtMaSähköposti)
        Me.tabAsiakas.Controls.Add(Label23)
        Me.tabAsiakas.Controls.Add(Me.txtMaYtunnus)
        Me.tabAsiakas.Controls.Add(Me.btnUusiAsiakas)
        Me.tabAsiakas.Controls.Add(Me.btnTallennaAsiakas)
        Me.tabAsiakas.Controls.Add(Me.btnSeuraava)
        Me.tabAsiakas.Controls.Add(Me.btnEdellinen)
        Me.tabAsiakas.Controls.Add(Me.btnHaeAsiakas)
        Me.tabAsiakas.Controls.Add(AsiakasnumeroLabel)
        Me.tabAsiakas.Controls.Add(Me.txtAsiakasnumero)
        Me.tabAsiakas.Controls.Add(AsiakkaanNimiLabel)
        Me.tabAsiakas.Controls.Add(Me.txtAsiakkaanNimi)
        Me.tabAsiakas.Controls.Add(LaskutusosoiteLabel)
        Me.tabAsiakas.Controls.Add(Me.txtLaskutusosoite)
        Me.tabAsiakas.Controls.Add(PostinumeroLabel)
        Me.tabAsiakas.Controls.Add(Me.txtPostinumero)
        Me.tabAsiakas.Controls.Add(Me.txtPostitoimipaikka)
        Me.tabAsiakas.Controls.Add(PuhelinLabel)
        Me.tabAsiakas.Controls.Add(Me.txtPuhelin)
        Me.tabAsiakas.Controls.Add(GSMLabel)
        Me.tabAsiakas.Controls.Add(Me.txtGSM)
        Me.tabAsiakas.Controls.Add(SähköpostiosoiteLabel)
        Me.tabAsiakas.Controls.Add(Me.txtSähköpostiosoite)
        Me.tabAsiakas.Controls.Add(YtunnusLabel)
        Me.tabAsiakas.Controls.Add(Me.txtYtunnus)
        Me.tabAsiakas.Location = New System.Drawing.Point(4, 22)
        Me.tabAsiakas.Name = "tabAsiakas"
        Me.tabAsiakas.Padding = New System.Windows.Forms.Padding(3)
        Me.tabAsiakas.Size = New System.Drawing.Size(874, 464)
        Me.tabAsiakas.TabIndex = 0
        Me.tabAsiakas.Text = "Asiakas"
        Me.tabAsiakas.UseVisualStyleBackColor = True
        '
        'btnMuutaTallennaMA
        '
        Me.btnMuutaTallennaMA.Enabled = False
        Me.btnMuutaTallennaMA.Location = New System.Drawing.Point(748, 187)
        Me.btnMuutaTallennaMA.Name = "btnMuutaTallennaMA"
        Me.btnMuutaTallennaMA.Size = New System.Drawing.Size(99, 23)
        Me.btnMuutaTallennaMA.TabIndex = 36
        Me.btnMuutaTallennaMA.Text = "Muokkaa"
        Me.btnMuutaTallennaMA.UseVisualStyleBackColor = True
        '
        'btnMuutaTallennaHA
        '
        Me.btnMuutaTallennaHA.Enabled = False
        Me.btnMuutaTallennaHA.Location = New System.Drawing.Point(309, 365)
        Me.btnMuutaTallennaHA.Name = "btnMuutaTallennaHA"
        Me.btnMuutaTallennaHA.Size = New System.Drawing.Size(99, 23)
        Me.btnMuutaTallennaHA.TabIndex = 24
        Me.btnMuutaTallennaHA.Text = "Muokkaa"
        Me.btnMuutaTallennaHA.UseVisualStyleBackColor = True
        Me.btnMuutaTallennaHA.Visible = False
        '
        'btnMuutaTallennaOM
        '
        Me.btnMuutaTallennaOM.Enabled = False
        Me.btnMuutaTallennaOM.Location = New System.Drawing.Point(309, 163)
        Me.btnMuutaTallennaOM.Name = "btnMuutaTallennaOM"
        Me.btnMuutaTallennaOM.Size = New System.Drawing.Size(99, 23)
        Me.btnMuutaTallennaOM.TabIndex = 12
        Me.btnMuutaTallennaOM.Text = "Muokkaa"
        Me.btnMuutaTallennaOM.UseVisualStyleBackColor = True
        '
        'optMuu
        '
        Me.optMuu.AutoSize = True
        Me.optMuu.Location = New System.Drawing.Point(726, 13)
        Me.optMuu.Name = "optMuu"
        Me.optMuu.Size = New System.Drawing.Size(46, 17)
        Me.optMuu.TabIndex = 81
        Me.optMuu.Text = "Muu"
        Me.optMuu.UseVisualStyleBackColor = True
        '
        'optHa
        '
        Me.optHa.AutoSize = True
        Me.optHa.Location = New System.Drawing.Point(647, 11)
        Me.optHa.Name = "optHa"
        Me.optHa.Size = New System.Drawing.Size(54, 17)
        Me.optHa.TabIndex = 80
        Me.optHa.Text = "Haltija"
        Me.optHa.UseVisualStyleBackColor = True
        Me.optHa.Visible = False
        '
        'optOm
        '
        Me.optOm.AutoSize = True
        Me.optOm.Checked = True
        Me.optOm.Location = New System.Drawing.Point(562, 13)
        Me.optOm.Name = "optOm"
        Me.optOm.Size = New System.Drawing.Size(56, 17)
        Me.optOm.TabIndex = 79
        Me.optOm.TabStop = True
        Me.optOm.Text = "Tilaaja"
        Me.optOm.UseVisualStyleBackColor = True
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(454, 37)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(67, 16)
        Me.Label50.TabIndex = 78
        Me.Label50.Text = "Maksaja"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(16, 220)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(53, 16)
        Me.Label49.TabIndex = 77
        Me.Label49.Text = "Haltija"
        Me.Label49.Visible = False
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(21, 13)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(57, 16)
        Me.Label48.TabIndex = 76
        Me.Label48.Text = "Tilaaja"
        '
        'btnUusiHa
        '
        Me.btnUusiHa.Location = New System.Drawing.Point(365, 340)
        Me.btnUusiHa.Name = "btnUusiHa"
        Me.btnUusiHa.Size = New System.Drawing.Size(44, 23)
        Me.btnUusiHa.TabIndex = 23
        Me.btnUusiHa.Text = "Uusi"
        Me.btnUusiHa.UseVisualStyleBackColor = True
        Me.btnUusiHa.Visible = False
        '
        'btnHaeHa
        '
        Me.btnHaeHa.Location = New System.Drawing.Point(309, 339)
        Me.btnHaeHa.Name = "btnHaeHa"
        Me.btnHaeHa.Size = New System.Drawing.Size(52, 23)
        Me.btnHaeHa.TabIndex = 22
        Me.btnHaeHa.Text = "Hae..."
        Me.btnHaeHa.UseVisualStyleBackColor = True
        Me.btnHaeHa.Visible = False
        '
        'txtHaAsiakasnumero
        '
        Me.txtHaAsiakasnumero.Enabled = False
        Me.txtHaAsiakasnumero.Location = New System.Drawing.Point(124, 238)
        Me.txtHaAsiakasnumero.Name = "txtHaAsiakasnumero"
        Me.txtHaAsiakasnumero.Size = New System.Drawing.Size(53, 20)
        Me.txtHaAsiakasnumero.TabIndex = 13
        Me.txtHaAsiakasnumero.Text = "0"
        Me.txtHaAsiakasnumero.Visible = False
        '
        'txtHaNimi
        '
        Me.txtHaNimi.Enabled = False
        Me.txtHaNimi.Location = New System.Drawing.Point(124, 264)
        Me.txtHaNimi.Name = "txtHaNimi"
        Me.txtHaNimi.Size = New System.Drawing.Size(285, 20)
        Me.txtHaNimi.TabIndex = 15
        Me.txtHaNimi.Visible = False
        '
        'txtHaOsoite
        '
        Me.txtHaOsoite.Enabled = False
        Me.txtHaOsoite.Location = New System.Drawing.Point(124, 290)
        Me.txtHaOsoite.Name = "txtHaOsoite"
        Me.txtHaOsoite.Size = New System.Drawing.Size(285, 20)
        Me.txtHaOsoite.TabIndex = 16
        Me.txtHaOsoite.Visible = False
        '
        'txtHaPostinumero
        '
        Me.txtHaPostinumero.Enabled = False
        Me.txtHaPostinumero.Location = New System.Drawing.Point(124, 316)
        Me.txtHaPostinumero.MaxLength = 5
        Me.txtHaPostinumero.Name = "txtHaPostinumero"
        Me.txtHaPostinumero.Size = New System.Drawing.Size(100, 20)
        Me.txtHaPostinumero.TabIndex = 17
        Me.txtHaPostinumero.Visible = False
        '
        'txtHaPtp
        '
        Me.txtHaPtp.Enabled = False
        Me.txtHaPtp.Location = New System.Drawing.Point(230, 316)
        Me.txtHaPtp.Name = "txtHaPtp"
        Me.txtHaPtp.Size = New System.Drawing.Size(179, 20)
        Me.txtHaPtp.TabIndex = 18
        Me.txtHaPtp.Visible = False
        '
        'txtHaPuhelin
        '
        Me.txtHaPuhelin.Enabled = False
        Me.txtHaPuhelin.Location = New System.Drawing.Point(124, 342)
        Me.txtHaPuhelin.Name = "txtHaPuhelin"
        Me.txtHaPuhelin.Size = New System.Drawing.Size(179, 20)
        Me.txtHaPuhelin.TabIndex = 19
        Me.txtHaPuhelin.Visible = False
        '
        'txtHaGsm
        '
        Me.txtHaGsm.Enabled = False
        Me.txtHaGsm.Location = New System.Drawing.Point(124, 368)
        Me.txtHaGsm.Name = "txtHaGsm"
        Me.txtHaGsm.Size = New System.Drawing.Size(179, 20)
        Me.txtHaGsm.TabIndex = 20
        Me.txtHaGsm.Visible = False
        '
        'txtHaSähköposti
        '
        Me.txtHaSähköposti.Enabled = False
        Me.txtHaSähköposti.Location = New System.Drawing.Point(124, 394)
        Me.txtHaSähköposti.Name = "txtHaSähköposti"
        Me.txtHaSähköposti.Size = New System.Drawing.Size(285, 20)
        Me.txtHaSähköposti.TabIndex = 21
        Me.txtHaSähköposti.Visible = False
        '
        'txtHaYtunnus
        '
        Me.txtHaYtunnus.Enabled = False
        Me.txtHaYtunnus.Location = New System.Drawing.Point(309, 238)
        Me.txtHaYtunnus.Name = "txtHaYtunnus"
        Me.txtHaYtunnus.Size = New System.Drawing.Size(100, 20)
        Me.txtHaYtunnus.TabIndex = 14
        Me.txtHaYtunnus.Visible = False
        '
        'btnUusiMa
        '
        Me.btnUusiMa.Enabled = False
        Me.btnUusiMa.Location = New System.Drawing.Point(803, 161)
        Me.btnUusiMa.Name = "btnUusiMa"
        Me.btnUusiMa.Size = New System.Drawing.Size(44, 23)
        Me.btnUusiMa.TabIndex = 35
        Me.btnUusiMa.Text = "Uusi"
        Me.btnUusiMa.UseVisualStyleBackColor = True
        '
        'btnHaeMa
        '
        Me.btnHaeMa.Enabled = False
        Me.btnHaeMa.Location = New System.Drawing.Point(747, 161)
        Me.btnHaeMa.Name = "btnHaeMa"
        Me.btnHaeMa.Size = New System.Drawing.Size(52, 23)
        Me.btnHaeMa.TabIndex = 34
        Me.btnHaeMa.Text = "Hae..."
        Me.btnHaeMa.UseVisualStyleBackColor = True
        '
        'txtMaAsiakasnumero
        '
        Me.txtMaAsiakasnumero.Enabled = False
        Me.txtMaAsiakasnumero.Location = New System.Drawing.Point(562, 59)
        Me.txtMaAsiakasnumero.Name = "txtMaAsiakasnumero"
        Me.txtMaAsiakasnumero.Size = New System.Drawing.Size(53, 20)
        Me.txtMaAsiakasnumero.TabIndex = 25
        Me.txtMaAsiakasnumero.Text = "0"
        '
        'txtMaNimi
        '
        Me.txtMaNimi.Enabled = False
        Me.txtMaNimi.Location = New System.Drawing.Point(562, 85)
        Me.txtMaNimi.Name = "txtMaNimi"
        Me.txtMaNimi.Size = New System.Drawing.Size(285, 20)
        Me.txtMaNimi.TabIndex = 27
        '
        'txtMaOsoite
        '
        Me.txtMaOsoite.Enabled = False
        Me.txtMaOsoite.Location = New System.Drawing.Point(562, 111)
        Me.txtMaOsoite.Name = "txtMaOsoite"
        Me.txtMaOsoite.Size = New System.Drawing.Size(285, 20)
        Me.txtMaOsoite.TabIndex = 28
        '
        'txtMaPostinumero
        '
        Me.txtMaPostinumero.Enabled = False
        Me.txtMaPostinumero.Location = New System.Drawing.Point(562, 137)
        Me.txtMaPostinumero.MaxLength = 5
        Me.txtMaPostinumero.Name = "txtMaPostinumero"
        Me.txtMaPostinumero.Size = New System.Drawing.Size(100, 20)
        Me.txtMaPostinumero.TabIndex = 29
        '
        'txtMaPtp
        '
        Me.txtMaPtp.Enabled = False
        Me.txtMaPtp.Location = New System.Drawing.Point(668, 137)
        Me.txtMaPtp.Name = "txtMaPtp"
        Me.txtMaPtp.Size = New System.Drawing.Size(179, 20)
        Me.txtMaPtp.TabIndex = 30
        '
        'txtMaPuhelin
        '
        Me.txtMaPuhelin.Enabled = False
        Me.txtMaPuhelin.Location = New System.Drawing.Point(562, 163)
        Me.txtMaPuhelin.Name = "txtMaPuhelin"
        Me.txtMaPuhelin.Size = New System.Drawing.Size(179, 20)
        Me.txtMaPuhelin.TabIndex = 31
        '
        'txtMaGsm
        '
        Me.txtMaGsm.Enabled = False
        Me.txtMaGsm.Location = New System.Drawing.Point(562, 189)
        Me.txtMaGsm.Name = "txtMaGsm"
        Me.txtMaGsm.Size = New System.Drawing.Size(179, 20)
        Me.txtMaGsm.TabIndex = 32
        '
        'txtMaSähköposti
        '
        Me.txtMaSähköposti.Enabled = False
        Me.txtMaSähköposti.Location = New System.Drawing.Point(562, 215)
        Me.txtMaSähköposti.Name = "txtMaSähköposti"
        Me.txtMaSähköposti.Size = New System.Drawing.Size(285, 20)
        Me.txtMaSähköposti.TabIndex = 33
        '
        'txtMaYtunnus
        '
        Me.txtMaYtunnus.Enabled = False
        Me.txtMaYtunnus.Location = New System.Drawing.Point(747, 59)
        Me.txtMaYtunnus.Name = "txtMaYtunnus"
        Me.txtMaYtunnus.Size = New System.Drawing.Size(100, 20)
        Me.txtMaYtunnus.TabIndex = 26
        '
        'btnUusiAsiakas
        '
        Me.btnUusiAsiakas.Location = New System.Drawing.Point(365, 137)
        Me.btnUusiAsiakas.Name = "btnUusiAsiakas"
        Me.btnUusiAsiakas.Size = New System.Drawing.Size(44, 23)
        Me.btnUusiAsiakas.TabIndex = 11
        Me.btnUusiAsiakas.Text = "Uusi"
        Me.btnUusiAsiakas.UseVisualStyleBackColor = True
        '
        'btnTallennaAsiakas
        '
        Me.btnTallennaAsiakas.Location = New System.Drawing.Point(772, 433)
        Me.btnTallennaAsiakas.Name = "btnTallennaAsiakas"
        Me.btnTallennaAsiakas.Size = New System.Drawing.Size(75, 23)
        Me.btnTallennaAsiakas.TabIndex = 38
        Me.btnTallennaAsiakas.Text = "Tallenna"
        Me.btnTallennaAsiakas.UseVisualStyleBackColor = True
        '
        'btnSeuraava
        '
        Me.btnSeuraava.Location = New System.Drawing.Point(653, 433)
        Me.btnSeuraava.Name = "btnSeuraava"
        Me.btnSeuraava.Size = New System.Drawing.Size(75, 23)
        Me.btnSeuraava.TabIndex = 37
        Me.btnSeuraava.Text = "Seuraava"
        Me.btnSeuraava.UseVisualStyleBackColor = True
        '
        'btnEdellinen
        '
        Me.btnEdellinen.Enabled = False
        Me.btnEdellinen.Location = New System.Drawing.Point(519, 433)
        Me.btnEdellinen.Name = "btnEdellinen"
        Me.btnEdellinen.Size = New System.Drawing.Size(75, 23)
        Me.btnEdellinen.TabIndex = 39
        Me.btnEdellinen.Text = "Edellinen"
        Me.btnEdellinen.UseVisualStyleBackColor = True
        '
        'btnHaeAsiakas
        '
        Me.btnHaeAsiakas.Location = New System.Drawing.Point(309, 137)
        Me.btnHaeAsiakas.Name = "btnHaeAsiakas"
        Me.btnHaeAsiakas.Size = New System.Drawing.Size(52, 23)
        Me.btnHaeAsiakas.TabIndex = 10
        Me.btnHaeAsiakas.Text = "Hae..."
        Me.btnHaeAsiakas.UseVisualStyleBackColor = True
        '
        'txtAsiakasnumero
        '
        Me.txtAsiakasnumero.Enabled = False
        Me.txtAsiakasnumero.Location = New System.Drawing.Point(124, 35)
        Me.txtAsiakasnumero.Name = "txtAsiakasnumero"
        Me.txtAsiakasnumero.Size = New System.Drawing.Size(53, 20)
        Me.txtAsiakasnumero.TabIndex = 1
        Me.txtAsiakasnumero.Text = "0"
        '
        'txtAsiakkaanNimi
        '
        Me.txtAsiakkaanNimi.Enabled = False
        Me.txtAsiakkaanNimi.Location = New System.Drawing.Point(124, 61)
        Me.txtAsiakkaanNimi.Name = "txtAsiakkaanNimi"
        Me.txtAsiakkaanNimi.Size = New System.Drawing.Size(285, 20)
        Me.txtAsiakkaanNimi.TabIndex = 3
        '
        'txtLaskutusosoite
        '
        Me.txtLaskutusosoite.Enabled = False
        Me.txtLaskutusosoite.Location = New System.Drawing.Point(124, 87)
        Me.txtLaskutusosoite.Name = "txtLaskutusosoite"
        Me.txtLaskutusosoite.Size = New System.Drawing.Size(285, 20)
        Me.txtLaskutusosoite.TabIndex = 4
        '
        'txtPostinumero
        '
        Me.txtPostinumero.Enabled = False
        Me.txtPostinumero.Location = New System.Drawing.Point(124, 113)
        Me.txtPostinumero.MaxLength = 5
        Me.txtPostinumero.Name = "txtPostinumero"
        Me.txtPostinumero.Size = New System.Drawing.Size(100, 20)
        Me.txtPostinumero.TabIndex = 5
        '
        'txtPostitoimipaikka
        '
        Me.txtPostitoimipaikka.Enabled = False
        Me.txtPostitoimipaikka.Location = New System.Drawing.Point(230, 113)
        Me.txtPostitoimipaikka.Name = "txtPostitoimipaikka"
        Me.txtPostitoimipaikka.Size = New System.Drawing.Size(179, 20)
        Me.txtPostitoimipaikka.TabIndex = 6
        '
        'txtPuhelin
        '
        Me.txtPuhelin.Enabled = False
        Me.txtPuhelin.Location = New System.Drawing.Point(124, 139)
        Me.txtPuhelin.Name = "txtPuhelin"
        Me.txtPuhelin.Size = New System.Drawing.Size(179, 20)
        Me.txtPuhelin.TabIndex = 7
        '
        'txtGSM
        '
        Me.txtGSM.Enabled = False
        Me.txtGSM.Location = New System.Drawing.Point(124, 165)
        Me.txtGSM.Name = "txtGSM"
        Me.txtGSM.Size = New System.Drawing.Size(179, 20)
        Me.txtGSM.TabIndex = 8
        '
        'txtSähköpostiosoite
        '
        Me.txtSähköpostiosoite.Enabled = False
        Me.txtSähköpostiosoite.Location = New System.Drawing.Point(124, 191)
        Me.txtSähköpostiosoite.Name = "txtSähköpostiosoite"
        Me.txtSähköpostiosoite.Size = New System.Drawing.Size(285, 20)
        Me.txtSähköpostiosoite.TabIndex = 9
        '
        'txtYtunnus
        '
        Me.txtYtunnus.Enabled = False
        Me.txtYtunnus.Location = New System.Drawing.Point(309, 35)
        Me.txtYtunnus.Name = "txtYtunnus"
        Me.txtYtunnus.Size = New System.Drawing.Size(100, 20)
        Me.txtYtunnus.TabIndex = 2
        '
        'tabTyoErittely
        '
        Me.tabTyoErittely.AutoScroll = True
        Me.tabTyoErittely.Controls.Add(Me.Label6)
        Me.tabTyoErittely.Controls.Add(Me.Label4)
        Me.tabTyoErittely.Controls.Add(Me.cboLaskutusperuste)
        Me.tabTyoErittely.Controls.Add(Me.txtTyöAlv)
        Me.tabTyoErittely.Controls.Add(Me.txtTyöYhteensäALV)
        Me.tabTyoErittely.Controls.Add(Me.cheTyöAlv)
        Me.tabTyoErittely.Controls.Add(Me.txtLaskuYhteensä)
        Me.tabTyoErittely.Controls.Add(Me.Label10)
        Me.tabTyoErittely.Controls.Add(Me.txtTyöRivi)
        Me.tabTyoErittely.Controls.Add(Me.Label11)
        Me.tabTyoErittely.Controls.Add(Me.txtLaskutuslisä)
        Me.tabTyoErittely.Controls.Add(Me.Label9)
        Me.tabTyoErittely.Controls.Add(Me.txtYhteensä)
        Me.tabTyoErittely.Controls.Add(Me.btnMeneLaskutus)
        Me.tabTyoErittely.Controls.Add(Me.btnMeneAsiakas)
        Me.tabTyoErittely.Controls.Add(Me.btnPoista)
        Me.tabTyoErittely.Controls.Add(Me.btnMuokkaa)
        Me.tabTyoErittely.Controls.Add(Me.btnLisääTallenna)
        Me.tabTyoErittely.Controls.Add(Me.Label5)
        Me.tabTyoErittely.Controls.Add(Me.lblAlennus)
        Me.tabTyoErittely.Controls.Add(Me.Label3)
        Me.tabTyoErittely.Controls.Add(Me.Label2)
        Me.tabTyoErittely.Controls.Add(Me.Label1)
        Me.tabTyoErittely.Controls.Add(Me.cheLaskutuslisä)
        Me.tabTyoErittely.Controls.Add(Me.txtMäärä)
        Me.tabTyoErittely.Controls.Add(Me.txtYksikkö)
        Me.tabTyoErittely.Controls.Add(Me.txtAHinta)
        Me.tabTyoErittely.Controls.Add(Me.txtAlennus)
        Me.tabTyoErittely.Controls.Add(Me.txtSelite)
        Me.tabTyoErittely.Controls.Add(Me.TyöerittelyDataGridView)
        Me.tabTyoErittely.Location = New System.Drawing.Point(4, 22)
        Me.tabTyoErittely.Name = "tabTyoErittely"
        Me.tabTyoErittely.Padding = New System.Windows.Forms.Padding(3)
        Me.tabTyoErittely.Size = New System.Drawing.Size(874, 464)
        Me.tabTyoErittely.TabIndex = 1
        Me.tabTyoErittely.Text = "Työerittely"
        Me.tabTyoErittely.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(314, 17)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(85, 13)
        Me.Label4.TabIndex = 77
        Me.Label4.Text = "Laskutusperuste"
        Me.Label4.Visible = False
        '
        'cboLaskutusperuste
        '
        Me.cboLaskutusperuste.Enabled = False
        Me.cboLaskutusperuste.FormattingEnabled = True
        Me.cboLaskutusperuste.Items.AddRange(New Object() {"Tuntiveloitus", "Kpl-veloitus", "Painoveloitus", "km-veloitus", "Tilavuusveloitus", "Lavametriveloitus"})
        Me.cboLaskutusperuste.Location = New System.Drawing.Point(405, 14)
        Me.cboLaskutusperuste.Name = "cboLaskutusperuste"
        Me.cboLaskutusperuste.Size = New System.Drawing.Size(147, 21)
        Me.cboLaskutusperuste.TabIndex = 76
        Me.cboLaskutusperuste.Text = "Tuntiveloitus"
        Me.cboLaskutusperuste.Visible = False
        '
        'txtTyöAlv
        '
        Me.txtTyöAlv.Enabled = False
        Me.txtTyöAlv.Location = New System.Drawing.Point(681, 6)
        Me.txtTyöAlv.Name = "txtTyöAlv"
        Me.txtTyöAlv.Size = New System.Drawing.Size(62, 20)
        Me.txtTyöAlv.TabIndex = 75
        Me.txtTyöAlv.Text = "0"
        Me.txtTyöAlv.Visible = False
        '
        'txtTyöYhteensäALV
        '
        Me.txtTyöYhteensäALV.Enabled = False
        Me.txtTyöYhteensäALV.Location = New System.Drawing.Point(769, 59)
        Me.txtTyöYhteensäALV.Name = "txtTyöYhteensäALV"
        Me.txtTyöYhteensäALV.Size = New System.Drawing.Size(62, 20)
        Me.txtTyöYhteensäALV.TabIndex = 74
        Me.txtTyöYhteensäALV.Text = "0"
        Me.txtTyöYhteensäALV.Visible = False
        '
        'cheTyöAlv
        '
        Me.cheTyöAlv.AutoSize = True
        Me.cheTyöAlv.Location = New System.Drawing.Point(769, 29)
        Me.cheTyöAlv.Name = "cheTyöAlv"
        Me.cheTyöAlv.Size = New System.Drawing.Size(63, 17)
        Me.cheTyöAlv.TabIndex = 73
        Me.cheTyöAlv.Text = "ALV 0%"
        Me.cheTyöAlv.UseVisualStyleBackColor = True
        Me.cheTyöAlv.Visible = False
        '
        'txtLaskuYhteensä
        '
        Me.txtLaskuYhteensä.Location = New System.Drawing.Point(779, 276)
        Me.txtLaskuYhteensä.Name = "txtLaskuYhteensä"
        Me.txtLaskuYhteensä.Size = New System.Drawing.Size(71, 20)
        Me.txtLaskuYhteensä.TabIndex = 71
        Me.txtLaskuYhteensä.Text = "0"
        Me.txtLaskuYhteensä.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(738, 279)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(26, 13)
        Me.Label10.TabIndex = 67
        Me.Label10.Text = "Yht."
        '
        'txtTyöRivi
        '
        Me.txtTyöRivi.Location = New System.Drawing.Point(681, 32)
        Me.txtTyöRivi.Name = "txtTyöRivi"
        Me.txtTyöRivi.Size = New System.Drawing.Size(60, 20)
        Me.txtTyöRivi.TabIndex = 37
        Me.txtTyöRivi.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(153, 422)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(13, 13)
        Me.Label11.TabIndex = 36
        Me.Label11.Text = "e"
        '
        'txtLaskutuslisä
        '
        Me.txtLaskutuslisä.Location = New System.Drawing.Point(106, 419)
        Me.txtLaskutuslisä.Name = "txtLaskutuslisä"
        Me.txtLaskutuslisä.Size = New System.Drawing.Size(41, 20)
        Me.txtLaskutuslisä.TabIndex = 35
        Me.txtLaskutuslisä.Text = "0"
        Me.txtLaskutuslisä.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(541, 45)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(52, 13)
        Me.Label9.TabIndex = 34
        Me.Label9.Text = "Yhteensä"
        '
        'txtYhteensä
        '
        Me.txtYhteensä.Enabled = False
        Me.txtYhteensä.Location = New System.Drawing.Point(544, 61)
        Me.txtYhteensä.Name = "txtYhteensä"
        Me.txtYhteensä.Size = New System.Drawing.Size(62, 20)
        Me.txtYhteensä.TabIndex = 33
        Me.txtYhteensä.Text = "0"
        '
        'btnMeneLaskutus
        '
        Me.btnMeneLaskutus.Location = New System.Drawing.Point(653, 433)
        Me.btnMeneLaskutus.Name = "btnMeneLaskutus"
        Me.btnMeneLaskutus.Size = New System.Drawing.Size(75, 23)
        Me.btnMeneLaskutus.TabIndex = 26
        Me.btnMeneLaskutus.Text = "Seuraava"
        Me.btnMeneLaskutus.UseVisualStyleBackColor = True
        '
        'btnMeneAsiakas
        '
        Me.btnMeneAsiakas.Location = New System.Drawing.Point(519, 433)
        Me.btnMeneAsiakas.Name = "btnMeneAsiakas"
        Me.btnMeneAsiakas.Size = New System.Drawing.Size(75, 23)
        Me.btnMeneAsiakas.TabIndex = 25
        Me.btnMeneAsiakas.Text = "Edellinen"
        Me.btnMeneAsiakas.UseVisualStyleBackColor = True
        '
        'btnPoista
        '
        Me.btnPoista.Location = New System.Drawing.Point(740, 125)
        Me.btnPoista.Name = "btnPoista"
        Me.btnPoista.Size = New System.Drawing.Size(91, 23)
        Me.btnPoista.TabIndex = 24
        Me.btnPoista.Text = "Poista"
        Me.btnPoista.UseVisualStyleBackColor = True
        '
        'btnMuokkaa
        '
        Me.btnMuokkaa.Location = New System.Drawing.Point(740, 96)
        Me.btnMuokkaa.Name = "btnMuokkaa"
        Me.btnMuokkaa.Size = New System.Drawing.Size(91, 23)
        Me.btnMuokkaa.TabIndex = 23
        Me.btnMuokkaa.Text = "Muokkaa"
        Me.btnMuokkaa.UseVisualStyleBackColor = True
        '
        'btnLisääTallenna
        '
        Me.btnLisääTallenna.Location = New System.Drawing.Point(637, 59)
        Me.btnLisääTallenna.Name = "btnLisääTallenna"
        Me.btnLisääTallenna.Size = New System.Drawing.Size(91, 23)
        Me.btnLisääTallenna.TabIndex = 8
        Me.btnLisääTallenna.Text = "Lisää/Tallenna"
        Me.btnLisääTallenna.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(13, 396)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(87, 13)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Laskuun lisätään"
        '
        'lblAlennus
        '
        Me.lblAlennus.AutoSize = True
        Me.lblAlennus.Location = New System.Drawing.Point(473, 45)
        Me.lblAlennus.Name = "lblAlennus"
        Me.lblAlennus.Size = New System.Drawing.Size(56, 13)
        Me.lblAlennus.TabIndex = 11
        Me.lblAlennus.Text = "Alennus-%"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(411, 45)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(52, 13)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "á veloitus"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(313, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(37, 13)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Määrä"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, 45)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(43, 13)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Kuvaus"
        '
        'cheLaskutuslisä
        '
        Me.cheLaskutuslisä.AutoSize = True
        Me.cheLaskutuslisä.Location = New System.Drawing.Point(16, 421)
        Me.cheLaskutuslisä.Name = "cheLaskutuslisä"
        Me.cheLaskutuslisä.Size = New System.Drawing.Size(84, 17)
        Me.cheLaskutuslisä.TabIndex = 6
        Me.cheLaskutuslisä.Text = "Laskutuslisä"
        Me.cheLaskutuslisä.UseVisualStyleBackColor = True
        '
        'txtMäärä
        '
        Me.txtMäärä.Location = New System.Drawing.Point(316, 61)
        Me.txtMäärä.Name = "txtMäärä"
        Me.txtMäärä.Size = New System.Drawing.Size(61, 20)
        Me.txtMäärä.TabIndex = 5
        Me.txtMäärä.Text = "0"
        '
        'txtYksikkö
        '
        Me.txtYksikkö.Location = New System.Drawing.Point(383, 61)
        Me.txtYksikkö.Name = "txtYksikkö"
        Me.txtYksikkö.Size = New System.Drawing.Size(21, 20)
        Me.txtYksikkö.TabIndex = 4
        Me.txtYksikkö.Text = "h"
        '
        'txtAHinta
        '
        Me.txtAHinta.Location = New System.Drawing.Point(410, 61)
        Me.txtAHinta.Name = "txtAHinta"
        Me.txtAHinta.Size = New System.Drawing.Size(60, 20)
        Me.txtAHinta.TabIndex = 6
        Me.txtAHinta.Text = "0"
        '
        'txtAlennus
        '
        Me.txtAlennus.Location = New System.Drawing.Point(476, 61)
        Me.txtAlennus.Name = "txtAlennus"
        Me.txtAlennus.Size = New System.Drawing.Size(62, 20)
        Me.txtAlennus.TabIndex = 7
        Me.txtAlennus.Text = "0"
        '
        'txtSelite
        '
        Me.txtSelite.Enabled = False
        Me.txtSelite.Location = New System.Drawing.Point(16, 61)
        Me.txtSelite.Name = "txtSelite"
        Me.txtSelite.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtSelite.Size = New System.Drawing.Size(294, 20)
        Me.txtSelite.TabIndex = 4
        '
        'TyöerittelyDataGridView
        '
        Me.TyöerittelyDataGridView.AllowUserToAddRows = False
        Me.TyöerittelyDataGridView.AllowUserToDeleteRows = False
        Me.TyöerittelyDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Kuvaus, Me.Määrä, Me.Yksikkö, Me.Ahinta, Me.Alennus, Me.Yhteensä, Me.Rivi})
        Me.TyöerittelyDataGridView.Location = New System.Drawing.Point(16, 96)
        Me.TyöerittelyDataGridView.MultiSelect = False
        Me.TyöerittelyDataGridView.Name = "TyöerittelyDataGridView"
        Me.TyöerittelyDataGridView.ReadOnly = True
        Me.TyöerittelyDataGridView.RowHeadersWidth = 25
        Me.TyöerittelyDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TyöerittelyDataGridView.Size = New System.Drawing.Size(712, 285)
        Me.TyöerittelyDataGridView.TabIndex = 0
        '
        'Kuvaus
        '
        Me.Kuvaus.HeaderText = "Kuvaus"
        Me.Kuvaus.Name = "Kuvaus"
        Me.Kuvaus.ReadOnly = True
        '
        'Määrä
        '
        Me.Määrä.HeaderText = "Määrä"
        Me.Määrä.Name = "Määrä"
        Me.Määrä.ReadOnly = True
        '
        'Yksikkö
        '
        Me.Yksikkö.HeaderText = "Yksikkö"
        Me.Yksikkö.Name = "Yksikkö"
        Me.Yksikkö.ReadOnly = True
        '
        'Ahinta
        '
        Me.Ahinta.HeaderText = "Ahinta"
        Me.Ahinta.Name = "Ahinta"
        Me.Ahinta.ReadOnly = True
        '
        'Alennus
        '
        Me.Alennus.HeaderText = "Alennus"
        Me.Alennus.Name = "Alennus"
        Me.Alennus.ReadOnly = True
        '
        'Yhteensä
        '
        Me.Yhteensä.HeaderText = "Yhteensä"
        Me.Yhteensä.Name = "Yhteensä"
        Me.Yhteensä.ReadOnly = True
        '
        'Rivi
        '
        Me.Rivi.HeaderText = "Rivi"
        Me.Rivi.Name = "Rivi"
        Me.Rivi.ReadOnly = True
        Me.Rivi.Visible = False
        '
        'tabLaskutus
        '
        Me.tabLaskutus.AutoScroll = True
        Me.tabLaskutus.Controls.Add(Me.btnHyvitys)
        Me.tabLaskutus.Controls.Add(Me.ReportViewer1)
        Me.tabLaskutus.Controls.Add(Me.btnTulostaLisatiedot)
        Me.tabLaskutus.Controls.Add(Me.btnMailPdf)
        Me.tabLaskutus.Controls.Add(Me.lblLisätiedot)
        Me.tabLaskutus.Controls.Add(Me.txtLisätiedot)
        Me.tabLaskutus.Controls.Add(Me.cboMaksutapa)
        Me.tabLaskutus.Controls.Add(Me.cboAsentaja)
        Me.tabLaskutus.Controls.Add(Me.cheALV0)
        Me.tabLaskutus.Controls.Add(Me.btnTyömääräys)
        Me.tabLaskutus.Controls.Add(AsentajaTunnusLabel)
        Me.tabLaskutus.Controls.Add(ALV_eurLabel)
        Me.tabLaskutus.Controls.Add(Me.txtALV)
        Me.tabLaskutus.Controls.Add(Yhteensä_eurLabel)
        Me.tabLaskutus.Controls.Add(Me.txtYhteensä_eur)
        Me.tabLaskutus.Controls.Add(Label33)
        Me.tabLaskutus.Controls.Add(Me.btnMuutaPvm)
        Me.tabLaskutus.Controls.Add(EräpvmLabel)
        Me.tabLaskutus.Controls.Add(Me.txtEräpäivä)
        Me.tabLaskutus.Controls.Add(Me.txtLaskunPäivä)
        Me.tabLaskutus.Controls.Add(Me.btnTallennaLasku)
        Me.tabLaskutus.Controls.Add(Me.Button5)
        Me.tabLaskutus.Controls.Add(Me.btnMeneErittely)
        Me.tabLaskutus.Controls.Add(Me.btnTulosta)
        Me.tabLaskutus.Controls.Add(LaskunumeroLabel)
        Me.tabLaskutus.Controls.Add(Me.txtLaskunumero)
        Me.tabLaskutus.Controls.Add(Me.cheValmisLaskutettavaksi)
        Me.tabLaskutus.Controls.Add(LaskunPäiväLabel)
        Me.tabLaskutus.Controls.Add(ViitenroLabel)
        Me.tabLaskutus.Controls.Add(Me.txtViitenro)
        Me.tabLaskutus.Controls.Add(AsiakasviiteLabel)
        Me.tabLaskutus.Controls.Add(Me.txtAsiakasviite)
        Me.tabLaskutus.Location = New System.Drawing.Point(4, 22)
        Me.tabLaskutus.Name = "tabLaskutus"
        Me.tabLaskutus.Padding = New System.Windows.Forms.Padding(3)
        Me.tabLaskutus.Size = New System.Drawing.Size(874, 464)
        Me.tabLaskutus.TabIndex = 2
        Me.tabLaskutus.Text = "Laskutus"
        Me.tabLaskutus.UseVisualStyleBackColor = True
        '
        'btnHyvitys
        '
        Me.btnHyvitys.Location = New System.Drawing.Point(596, 25)
        Me.btnHyvitys.Name = "btnHyvitys"
        Me.btnHyvitys.Size = New System.Drawing.Size(121, 23)
        Me.btnHyvitys.TabIndex = 53
        Me.btnHyvitys.Text = "Tee hyvityslasku"
        Me.btnHyvitys.UseVisualStyleBackColor = True
        '
        'ReportViewer1
        '
        ReportDataSource1.Name = "DataSet1_tblTyöerittely"
        ReportDataSource1.Value = Me.tblTyöerittelyBindingSource
        ReportDataSource2.Name = "DataSet1_tblAsiakkaat"
        ReportDataSource2.Value = Me.tblAsiakkaatBindingSource
        ReportDataSource3.Name = "DataSet1_tblLaskut"
        ReportDataSource3.Value = Me.tblLaskutBindingSource
        ReportDataSource4.Name = "DataSet1_tblYritys"
        ReportDataSource4.Value = Me.tblYritysBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "YleisLastu.Report1.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(728, 113)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(119, 118)
        Me.ReportViewer1.TabIndex = 52
        Me.ReportViewer1.Visible = False
        '
        'btnTulostaLisatiedot
        '
        Me.btnTulostaLisatiedot.Location = New System.Drawing.Point(396, 350)
        Me.btnTulostaLisatiedot.Name = "btnTulostaLisatiedot"
        Me.btnTulostaLisatiedot.Size = New System.Drawing.Size(118, 21)
        Me.btnTulostaLisatiedot.TabIndex = 51
        Me.btnTulostaLisatiedot.Text = "Tulosta Lisätiedot"
        Me.btnTulostaLisatiedot.UseVisualStyleBackColor = True
        '
        'btnMailPdf
        '
        Me.btnMailPdf.Location = New System.Drawing.Point(684, 386)
        Me.btnMailPdf.Name = "btnMailPdf"
        Me.btnMailPdf.Size = New System.Drawing.Size(163, 23)
        Me.btnMailPdf.TabIndex = 49
        Me.btnMailPdf.Text = "Lähetä lasku sähköpostilla"
        Me.btnMailPdf.UseVisualStyleBackColor = True
        '
        'lblLisätiedot
        '
        Me.lblLisätiedot.AutoSize = True
        Me.lblLisätiedot.Location = New System.Drawing.Point(259, 229)
        Me.lblLisätiedot.Name = "lblLisätiedot"
        Me.lblLisätiedot.Size = New System.Drawing.Size(154, 13)
        Me.lblLisätiedot.TabIndex = 48
        Me.lblLisätiedot.Text = "Lisätiedot (Ctrl+Enter = uusi rivi)"
        '
        'txtLisätiedot
        '
        Me.txtLisätiedot.Location = New System.Drawing.Point(259, 248)
        Me.txtLisätiedot.Multiline = True
        Me.txtLisätiedot.Name = "txtLisätiedot"
        Me.txtLisätiedot.Size = New System.Drawing.Size(457, 92)
        Me.txtLisätiedot.TabIndex = 47
        '
        'cboMaksutapa
        '
        Me.cboMaksutapa.FormattingEnabled = True
        Me.cboMaksutapa.Location = New System.Drawing.Point(596, 94)
        Me.cboMaksutapa.Name = "cboMaksutapa"
        Me.cboMaksutapa.Size = New System.Drawing.Size(121, 21)
        Me.cboMaksutapa.TabIndex = 46
        Me.cboMaksutapa.Text = "Valitse"
        '
        'cboAsentaja
        '
        Me.cboAsentaja.FormattingEnabled = True
        Me.cboAsentaja.Location = New System.Drawing.Point(596, 182)
        Me.cboAsentaja.Name = "cboAsentaja"
        Me.cboAsentaja.Size = New System.Drawing.Size(121, 21)
        Me.cboAsentaja.TabIndex = 45
        Me.cboAsentaja.Text = "Valitse"
        '
        'cheALV0
        '
        Me.cheALV0.AutoSize = True
        Me.cheALV0.Location = New System.Drawing.Point(259, 358)
        Me.cheALV0.Name = "cheALV0"
        Me.cheALV0.Size = New System.Drawing.Size(120, 17)
        Me.cheALV0.TabIndex = 44
        Me.cheALV0.Text = "Poista laskusta ALV"
        Me.cheALV0.UseVisualStyleBackColor = True
        '
        'btnTyömääräys
        '
        Me.btnTyömääräys.Location = New System.Drawing.Point(728, 311)
        Me.btnTyömääräys.Name = "btnTyömääräys"
        Me.btnTyömääräys.Size = New System.Drawing.Size(119, 23)
        Me.btnTyömääräys.TabIndex = 43
        Me.btnTyömääräys.Text = "Tulosta kuormakirja"
        Me.btnTyömääräys.UseVisualStyleBackColor = True
        Me.btnTyömääräys.Visible = False
        '
        'txtALV
        '
        Me.txtALV.Location = New System.Drawing.Point(141, 355)
        Me.txtALV.Name = "txtALV"
        Me.txtALV.Size = New System.Drawing.Size(100, 20)
        Me.txtALV.TabIndex = 41
        Me.txtALV.Text = "0"
        Me.txtALV.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtYhteensä_eur
        '
        Me.txtYhteensä_eur.Location = New System.Drawing.Point(141, 319)
        Me.txtYhteensä_eur.Name = "txtYhteensä_eur"
        Me.txtYhteensä_eur.Size = New System.Drawing.Size(100, 20)
        Me.txtYhteensä_eur.TabIndex = 40
        Me.txtYhteensä_eur.Text = "0"
        Me.txtYhteensä_eur.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnMuutaPvm
        '
        Me.btnMuutaPvm.Location = New System.Drawing.Point(305, 122)
        Me.btnMuutaPvm.Name = "btnMuutaPvm"
        Me.btnMuutaPvm.Size = New System.Drawing.Size(276, 23)
        Me.btnMuutaPvm.TabIndex = 36
        Me.btnMuutaPvm.Text = "Muuta pvm"
        Me.btnMuutaPvm.UseVisualStyleBackColor = True
        '
        'txtEräpäivä
        '
        Me.txtEräpäivä.Enabled = False
        Me.txtEräpäivä.Location = New System.Drawing.Point(457, 95)
        Me.txtEräpäivä.Name = "txtEräpäivä"
        Me.txtEräpäivä.Size = New System.Drawing.Size(124, 20)
        Me.txtEräpäivä.TabIndex = 35
        '
        'txtLaskunPäivä
        '
        Me.txtLaskunPäivä.Enabled = False
        Me.txtLaskunPäivä.Location = New System.Drawing.Point(305, 95)
        Me.txtLaskunPäivä.Name = "txtLaskunPäivä"
        Me.txtLaskunPäivä.Size = New System.Drawing.Size(146, 20)
        Me.txtLaskunPäivä.TabIndex = 34
        '
        'btnTallennaLasku
        '
        Me.btnTallennaLasku.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTallennaLasku.Location = New System.Drawing.Point(728, 246)
        Me.btnTallennaLasku.Name = "btnTallennaLasku"
        Me.btnTallennaLasku.Size = New System.Drawing.Size(119, 53)
        Me.btnTallennaLasku.TabIndex = 33
        Me.btnTallennaLasku.Text = "Tallenna"
        Me.btnTallennaLasku.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Enabled = False
        Me.Button5.Location = New System.Drawing.Point(653, 433)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 23)
        Me.Button5.TabIndex = 32
        Me.Button5.Text = "Seuraava"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'btnMeneErittely
        '
        Me.btnMeneErittely.Location = New System.Drawing.Point(519, 433)
        Me.btnMeneErittely.Name = "btnMeneErittely"
        Me.btnMeneErittely.Size = New System.Drawing.Size(75, 23)
        Me.btnMeneErittely.TabIndex = 31
        Me.btnMeneErittely.Text = "Edellinen"
        Me.btnMeneErittely.UseVisualStyleBackColor = True
        '
        'btnTulosta
        '
        Me.btnTulosta.Location = New System.Drawing.Point(728, 348)
        Me.btnTulosta.Name = "btnTulosta"
        Me.btnTulosta.Size = New System.Drawing.Size(119, 23)
        Me.btnTulosta.TabIndex = 30
        Me.btnTulosta.Text = "Tulosta lasku"
        Me.btnTulosta.UseVisualStyleBackColor = True
        '
        'txtLaskunumero
        '
        Me.txtLaskunumero.Enabled = False
        Me.txtLaskunumero.Location = New System.Drawing.Point(38, 95)
        Me.txtLaskunumero.Name = "txtLaskunumero"
        Me.txtLaskunumero.Size = New System.Drawing.Size(105, 20)
        Me.txtLaskunumero.TabIndex = 1
        '
        'cheValmisLaskutettavaksi
        '
        Me.cheValmisLaskutettavaksi.Location = New System.Drawing.Point(37, 41)
        Me.cheValmisLaskutettavaksi.Name = "cheValmisLaskutettavaksi"
        Me.cheValmisLaskutettavaksi.Size = New System.Drawing.Size(200, 24)
        Me.cheValmisLaskutettavaksi.TabIndex = 5
        Me.cheValmisLaskutettavaksi.Text = "Valmis laskutettavaksi"
        '
        'txtViitenro
        '
        Me.txtViitenro.Enabled = False
        Me.txtViitenro.Location = New System.Drawing.Point(149, 95)
        Me.txtViitenro.Name = "txtViitenro"
        Me.txtViitenro.Size = New System.Drawing.Size(150, 20)
        Me.txtViitenro.TabIndex = 9
        '
        'txtAsiakasviite
        '
        Me.txtAsiakasviite.Location = New System.Drawing.Point(37, 183)
        Me.txtAsiakasviite.Name = "txtAsiakasviite"
        Me.txtAsiakasviite.Size = New System.Drawing.Size(544, 20)
        Me.txtAsiakasviite.TabIndex = 17
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'tblTyöerittelyTableAdapter
        '
        Me.tblTyöerittelyTableAdapter.ClearBeforeFill = True
        '
        'tblAsiakkaatTableAdapter
        '
        Me.tblAsiakkaatTableAdapter.ClearBeforeFill = True
        '
        'tblLaskutTableAdapter
        '
        Me.tblLaskutTableAdapter.ClearBeforeFill = True
        '
        'tblYritysTableAdapter
        '
        Me.tblYritysTableAdapter.ClearBeforeFill = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Red
        Me.Label6.Location = New System.Drawing.Point(14, 20)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(284, 13)
        Me.Label6.TabIndex = 78
        Me.Label6.Text = "Huom. hinnat ALV 0%, vero lisätään laskun loppusummaan"
        '
        'frmMDIpää
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(882, 539)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmMDIpää"
        Me.Text = "Lastu"
        CType(Me.tblTyöerittelyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tblAsiakkaatBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tblLaskutBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tblYritysBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.tabAsiakas.ResumeLayout(False)
        Me.tabAsiakas.PerformLayout()
        Me.tabTyoErittely.ResumeLayout(False)
        Me.tabTyoErittely.PerformLayout()
        CType(Me.TyöerittelyDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabLaskutus.ResumeLayout(False)
        Me.tabLaskutus.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
