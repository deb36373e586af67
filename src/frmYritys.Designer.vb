<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmYritys
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.NimiTextBox = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.OsoiteTextBox = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PostinumeroTextBox = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PostitoimipaikkaTextBox = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PuhelinTextBox = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.FaxiTextBox = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.YtunnusTextBox = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.KotipaikkaTextBox = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.PankkiTextBox = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Pankkitili1TextBox = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Pankkitili2TextBox = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.SähköpostiTextBox = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtSMTP = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.LogoTextBox = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TuntiveloitusTextBox = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.KplVeloitusTextBox = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.PainoVeloitusTextBox = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.MatkaVeloitusTextBox = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TilavuusveloitusTextBox = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.LavametriVeloitusTextBox = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.PolttoainelisaTextBox = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.ALVprosTextBox = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.MaksuehtoTextBox = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.HuomautusaikaTextBox = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.ViivastyskorkoTextBox = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.MaksukehoitusTextBox = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.LaskutuslisaTextBox = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.SeuraavanroTextBox = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.TulosteitaComboBox = New System.Windows.Forms.ComboBox()
        Me.cheISOTEKSTI = New System.Windows.Forms.CheckBox()
        Me.cheAleSarake = New System.Windows.Forms.CheckBox()
        Me.btnTallenna = New System.Windows.Forms.Button()
        Me.btnSulje = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        Me.TulosteitaComboBox.Items.AddRange(New Object() {"1", "2", "3"})
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Text = "Nimi:"
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        '
        'NimiTextBox
        '
        Me.NimiTextBox.Location = New System.Drawing.Point(130, 12)
        Me.NimiTextBox.Size = New System.Drawing.Size(220, 20)
        Me.NimiTextBox.Name = "NimiTextBox"
        Me.NimiTextBox.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 41)
        Me.Label2.Text = "Osoite:"
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 2
        '
        'OsoiteTextBox
        '
        Me.OsoiteTextBox.Location = New System.Drawing.Point(130, 38)
        Me.OsoiteTextBox.Size = New System.Drawing.Size(220, 20)
        Me.OsoiteTextBox.Name = "OsoiteTextBox"
        Me.OsoiteTextBox.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 67)
        Me.Label3.Text = "Postinumero:"
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 4
        '
        'PostinumeroTextBox
        '
        Me.PostinumeroTextBox.Location = New System.Drawing.Point(130, 64)
        Me.PostinumeroTextBox.Size = New System.Drawing.Size(220, 20)
        Me.PostinumeroTextBox.Name = "PostinumeroTextBox"
        Me.PostinumeroTextBox.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 93)
        Me.Label4.Text = "Postitoimipaikka:"
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 6
        '
        'PostitoimipaikkaTextBox
        '
        Me.PostitoimipaikkaTextBox.Location = New System.Drawing.Point(130, 90)
        Me.PostitoimipaikkaTextBox.Size = New System.Drawing.Size(220, 20)
        Me.PostitoimipaikkaTextBox.Name = "PostitoimipaikkaTextBox"
        Me.PostitoimipaikkaTextBox.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 119)
        Me.Label5.Text = "Puhelin:"
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 8
        '
        'PuhelinTextBox
        '
        Me.PuhelinTextBox.Location = New System.Drawing.Point(130, 116)
        Me.PuhelinTextBox.Size = New System.Drawing.Size(220, 20)
        Me.PuhelinTextBox.Name = "PuhelinTextBox"
        Me.PuhelinTextBox.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 145)
        Me.Label6.Text = "Faksi:"
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 10
        '
        'FaxiTextBox
        '
        Me.FaxiTextBox.Location = New System.Drawing.Point(130, 142)
        Me.FaxiTextBox.Size = New System.Drawing.Size(220, 20)
        Me.FaxiTextBox.Name = "FaxiTextBox"
        Me.FaxiTextBox.TabIndex = 11
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 171)
        Me.Label7.Text = "Y-tunnus:"
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 12
        '
        'YtunnusTextBox
        '
        Me.YtunnusTextBox.Location = New System.Drawing.Point(130, 168)
        Me.YtunnusTextBox.Size = New System.Drawing.Size(220, 20)
        Me.YtunnusTextBox.Name = "YtunnusTextBox"
        Me.YtunnusTextBox.TabIndex = 13
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 197)
        Me.Label8.Text = "Kotipaikka:"
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 14
        '
        'KotipaikkaTextBox
        '
        Me.KotipaikkaTextBox.Location = New System.Drawing.Point(130, 194)
        Me.KotipaikkaTextBox.Size = New System.Drawing.Size(220, 20)
        Me.KotipaikkaTextBox.Name = "KotipaikkaTextBox"
        Me.KotipaikkaTextBox.TabIndex = 15
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(12, 223)
        Me.Label9.Text = "Pankki:"
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 16
        '
        'PankkiTextBox
        '
        Me.PankkiTextBox.Location = New System.Drawing.Point(130, 220)
        Me.PankkiTextBox.Size = New System.Drawing.Size(220, 20)
        Me.PankkiTextBox.Name = "PankkiTextBox"
        Me.PankkiTextBox.TabIndex = 17
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(12, 249)
        Me.Label10.Text = "Pankkitili 1:"
        Me.Label10.Name = "Label10"
        Me.Label10.TabIndex = 18
        '
        'Pankkitili1TextBox
        '
        Me.Pankkitili1TextBox.Location = New System.Drawing.Point(130, 246)
        Me.Pankkitili1TextBox.Size = New System.Drawing.Size(220, 20)
        Me.Pankkitili1TextBox.Name = "Pankkitili1TextBox"
        Me.Pankkitili1TextBox.TabIndex = 19
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(12, 275)
        Me.Label11.Text = "Pankkitili 2:"
        Me.Label11.Name = "Label11"
        Me.Label11.TabIndex = 20
        '
        'Pankkitili2TextBox
        '
        Me.Pankkitili2TextBox.Location = New System.Drawing.Point(130, 272)
        Me.Pankkitili2TextBox.Size = New System.Drawing.Size(220, 20)
        Me.Pankkitili2TextBox.Name = "Pankkitili2TextBox"
        Me.Pankkitili2TextBox.TabIndex = 21
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(12, 301)
        Me.Label12.Text = "Sähköposti:"
        Me.Label12.Name = "Label12"
        Me.Label12.TabIndex = 22
        '
        'SähköpostiTextBox
        '
        Me.SähköpostiTextBox.Location = New System.Drawing.Point(130, 298)
        Me.SähköpostiTextBox.Size = New System.Drawing.Size(220, 20)
        Me.SähköpostiTextBox.Name = "SähköpostiTextBox"
        Me.SähköpostiTextBox.TabIndex = 23
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(12, 327)
        Me.Label13.Text = "SMTP-palvelin:"
        Me.Label13.Name = "Label13"
        Me.Label13.TabIndex = 24
        '
        'txtSMTP
        '
        Me.txtSMTP.Location = New System.Drawing.Point(130, 324)
        Me.txtSMTP.Size = New System.Drawing.Size(220, 20)
        Me.txtSMTP.Name = "txtSMTP"
        Me.txtSMTP.TabIndex = 25
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(12, 353)
        Me.Label14.Text = "Logo:"
        Me.Label14.Name = "Label14"
        Me.Label14.TabIndex = 26
        '
        'LogoTextBox
        '
        Me.LogoTextBox.Location = New System.Drawing.Point(130, 350)
        Me.LogoTextBox.Size = New System.Drawing.Size(220, 20)
        Me.LogoTextBox.Name = "LogoTextBox"
        Me.LogoTextBox.TabIndex = 27
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(380, 15)
        Me.Label21.Text = "Tuntiveloitus:"
        Me.Label21.Name = "Label21"
        Me.Label21.TabIndex = 28
        '
        'TuntiveloitusTextBox
        '
        Me.TuntiveloitusTextBox.Location = New System.Drawing.Point(500, 12)
        Me.TuntiveloitusTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TuntiveloitusTextBox.Name = "TuntiveloitusTextBox"
        Me.TuntiveloitusTextBox.TabIndex = 29
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(380, 41)
        Me.Label22.Text = "Kpl-veloitus:"
        Me.Label22.Name = "Label22"
        Me.Label22.TabIndex = 30
        '
        'KplVeloitusTextBox
        '
        Me.KplVeloitusTextBox.Location = New System.Drawing.Point(500, 38)
        Me.KplVeloitusTextBox.Size = New System.Drawing.Size(100, 20)
        Me.KplVeloitusTextBox.Name = "KplVeloitusTextBox"
        Me.KplVeloitusTextBox.TabIndex = 31
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(380, 67)
        Me.Label23.Text = "Painoveloitus:"
        Me.Label23.Name = "Label23"
        Me.Label23.TabIndex = 32
        '
        'PainoVeloitusTextBox
        '
        Me.PainoVeloitusTextBox.Location = New System.Drawing.Point(500, 64)
        Me.PainoVeloitusTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PainoVeloitusTextBox.Name = "PainoVeloitusTextBox"
        Me.PainoVeloitusTextBox.TabIndex = 33
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(380, 93)
        Me.Label24.Text = "km-veloitus:"
        Me.Label24.Name = "Label24"
        Me.Label24.TabIndex = 34
        '
        'MatkaVeloitusTextBox
        '
        Me.MatkaVeloitusTextBox.Location = New System.Drawing.Point(500, 90)
        Me.MatkaVeloitusTextBox.Size = New System.Drawing.Size(100, 20)
        Me.MatkaVeloitusTextBox.Name = "MatkaVeloitusTextBox"
        Me.MatkaVeloitusTextBox.TabIndex = 35
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(380, 119)
        Me.Label25.Text = "Tilavuusveloitus:"
        Me.Label25.Name = "Label25"
        Me.Label25.TabIndex = 36
        '
        'TilavuusveloitusTextBox
        '
        Me.TilavuusveloitusTextBox.Location = New System.Drawing.Point(500, 116)
        Me.TilavuusveloitusTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TilavuusveloitusTextBox.Name = "TilavuusveloitusTextBox"
        Me.TilavuusveloitusTextBox.TabIndex = 37
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(380, 145)
        Me.Label26.Text = "Lavametriveloitus:"
        Me.Label26.Name = "Label26"
        Me.Label26.TabIndex = 38
        '
        'LavametriVeloitusTextBox
        '
        Me.LavametriVeloitusTextBox.Location = New System.Drawing.Point(500, 142)
        Me.LavametriVeloitusTextBox.Size = New System.Drawing.Size(100, 20)
        Me.LavametriVeloitusTextBox.Name = "LavametriVeloitusTextBox"
        Me.LavametriVeloitusTextBox.TabIndex = 39
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(380, 171)
        Me.Label27.Text = "Polttoainelisä:"
        Me.Label27.Name = "Label27"
        Me.Label27.TabIndex = 40
        '
        'PolttoainelisaTextBox
        '
        Me.PolttoainelisaTextBox.Location = New System.Drawing.Point(500, 168)
        Me.PolttoainelisaTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PolttoainelisaTextBox.Name = "PolttoainelisaTextBox"
        Me.PolttoainelisaTextBox.TabIndex = 41
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(380, 197)
        Me.Label28.Text = "ALV-%:"
        Me.Label28.Name = "Label28"
        Me.Label28.TabIndex = 42
        '
        'ALVprosTextBox
        '
        Me.ALVprosTextBox.Location = New System.Drawing.Point(500, 194)
        Me.ALVprosTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ALVprosTextBox.Name = "ALVprosTextBox"
        Me.ALVprosTextBox.TabIndex = 43
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(380, 223)
        Me.Label29.Text = "Maksuehto (pv):"
        Me.Label29.Name = "Label29"
        Me.Label29.TabIndex = 44
        '
        'MaksuehtoTextBox
        '
        Me.MaksuehtoTextBox.Location = New System.Drawing.Point(500, 220)
        Me.MaksuehtoTextBox.Size = New System.Drawing.Size(100, 20)
        Me.MaksuehtoTextBox.Name = "MaksuehtoTextBox"
        Me.MaksuehtoTextBox.TabIndex = 45
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(380, 249)
        Me.Label30.Text = "Huomautusaika (pv):"
        Me.Label30.Name = "Label30"
        Me.Label30.TabIndex = 46
        '
        'HuomautusaikaTextBox
        '
        Me.HuomautusaikaTextBox.Location = New System.Drawing.Point(500, 246)
        Me.HuomautusaikaTextBox.Size = New System.Drawing.Size(100, 20)
        Me.HuomautusaikaTextBox.Name = "HuomautusaikaTextBox"
        Me.HuomautusaikaTextBox.TabIndex = 47
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(380, 275)
        Me.Label31.Text = "Viivästyskorko:"
        Me.Label31.Name = "Label31"
        Me.Label31.TabIndex = 48
        '
        'ViivastyskorkoTextBox
        '
        Me.ViivastyskorkoTextBox.Location = New System.Drawing.Point(500, 272)
        Me.ViivastyskorkoTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ViivastyskorkoTextBox.Name = "ViivastyskorkoTextBox"
        Me.ViivastyskorkoTextBox.TabIndex = 49
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(380, 301)
        Me.Label32.Text = "Maksukehotus:"
        Me.Label32.Name = "Label32"
        Me.Label32.TabIndex = 50
        '
        'MaksukehoitusTextBox
        '
        Me.MaksukehoitusTextBox.Location = New System.Drawing.Point(500, 298)
        Me.MaksukehoitusTextBox.Size = New System.Drawing.Size(100, 20)
        Me.MaksukehoitusTextBox.Name = "MaksukehoitusTextBox"
        Me.MaksukehoitusTextBox.TabIndex = 51
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(380, 327)
        Me.Label33.Text = "Laskutuslisä:"
        Me.Label33.Name = "Label33"
        Me.Label33.TabIndex = 52
        '
        'LaskutuslisaTextBox
        '
        Me.LaskutuslisaTextBox.Location = New System.Drawing.Point(500, 324)
        Me.LaskutuslisaTextBox.Size = New System.Drawing.Size(100, 20)
        Me.LaskutuslisaTextBox.Name = "LaskutuslisaTextBox"
        Me.LaskutuslisaTextBox.TabIndex = 53
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(380, 353)
        Me.Label34.Text = "Seuraava laskunro:"
        Me.Label34.Name = "Label34"
        Me.Label34.TabIndex = 54
        '
        'SeuraavanroTextBox
        '
        Me.SeuraavanroTextBox.Location = New System.Drawing.Point(500, 350)
        Me.SeuraavanroTextBox.Size = New System.Drawing.Size(100, 20)
        Me.SeuraavanroTextBox.Name = "SeuraavanroTextBox"
        Me.SeuraavanroTextBox.TabIndex = 55
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(380, 379)
        Me.Label40.Text = "Tulosteita:"
        Me.Label40.Name = "Label40"
        Me.Label40.TabIndex = 56
        '
        'TulosteitaComboBox
        '
        Me.TulosteitaComboBox.Location = New System.Drawing.Point(500, 376)
        Me.TulosteitaComboBox.Size = New System.Drawing.Size(100, 21)
        Me.TulosteitaComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TulosteitaComboBox.Name = "TulosteitaComboBox"
        Me.TulosteitaComboBox.TabIndex = 57
        '
        'cheISOTEKSTI
        '
        Me.cheISOTEKSTI.AutoSize = True
        Me.cheISOTEKSTI.Location = New System.Drawing.Point(12, 376)
        Me.cheISOTEKSTI.Text = "Tekstit isolla"
        Me.cheISOTEKSTI.UseVisualStyleBackColor = True
        Me.cheISOTEKSTI.Name = "cheISOTEKSTI"
        Me.cheISOTEKSTI.TabIndex = 58
        '
        'cheAleSarake
        '
        Me.cheAleSarake.AutoSize = True
        Me.cheAleSarake.Location = New System.Drawing.Point(130, 376)
        Me.cheAleSarake.Text = "Näytä alennussarake"
        Me.cheAleSarake.UseVisualStyleBackColor = True
        Me.cheAleSarake.Name = "cheAleSarake"
        Me.cheAleSarake.TabIndex = 59
        '
        'btnTallenna
        '
        Me.btnTallenna.Location = New System.Drawing.Point(410, 412)
        Me.btnTallenna.Size = New System.Drawing.Size(90, 23)
        Me.btnTallenna.Text = "Tallenna"
        Me.btnTallenna.UseVisualStyleBackColor = True
        Me.btnTallenna.Name = "btnTallenna"
        Me.btnTallenna.TabIndex = 60
        '
        'btnSulje
        '
        Me.btnSulje.Location = New System.Drawing.Point(510, 412)
        Me.btnSulje.Size = New System.Drawing.Size(90, 23)
        Me.btnSulje.Text = "Sulje"
        Me.btnSulje.UseVisualStyleBackColor = True
        Me.btnSulje.Name = "btnSulje"
        Me.btnSulje.TabIndex = 61
        '
        'frmYritys
        '
        Me.CancelButton = Me.btnSulje
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(620, 447)
        Me.Controls.Add(Me.btnSulje)
        Me.Controls.Add(Me.btnTallenna)
        Me.Controls.Add(Me.cheAleSarake)
        Me.Controls.Add(Me.cheISOTEKSTI)
        Me.Controls.Add(Me.TulosteitaComboBox)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.SeuraavanroTextBox)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.LaskutuslisaTextBox)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.MaksukehoitusTextBox)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.ViivastyskorkoTextBox)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.HuomautusaikaTextBox)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.MaksuehtoTextBox)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.ALVprosTextBox)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.PolttoainelisaTextBox)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.LavametriVeloitusTextBox)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.TilavuusveloitusTextBox)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.MatkaVeloitusTextBox)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.PainoVeloitusTextBox)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.KplVeloitusTextBox)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.TuntiveloitusTextBox)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.LogoTextBox)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.txtSMTP)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.SähköpostiTextBox)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Pankkitili2TextBox)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Pankkitili1TextBox)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.PankkiTextBox)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.KotipaikkaTextBox)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.YtunnusTextBox)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.FaxiTextBox)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.PuhelinTextBox)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.PostitoimipaikkaTextBox)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.PostinumeroTextBox)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.OsoiteTextBox)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.NimiTextBox)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmYritys"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Yrityksen tiedot"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents NimiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents OsoiteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PostinumeroTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PostitoimipaikkaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PuhelinTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents FaxiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents YtunnusTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents KotipaikkaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents PankkiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Pankkitili1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Pankkitili2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents SähköpostiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtSMTP As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents LogoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TuntiveloitusTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents KplVeloitusTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents PainoVeloitusTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents MatkaVeloitusTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents TilavuusveloitusTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents LavametriVeloitusTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents PolttoainelisaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents ALVprosTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents MaksuehtoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents HuomautusaikaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents ViivastyskorkoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents MaksukehoitusTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents LaskutuslisaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents SeuraavanroTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents TulosteitaComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents cheISOTEKSTI As System.Windows.Forms.CheckBox
    Friend WithEvents cheAleSarake As System.Windows.Forms.CheckBox
    Friend WithEvents btnTallenna As System.Windows.Forms.Button
    Friend WithEvents btnSulje As System.Windows.Forms.Button
End Class
