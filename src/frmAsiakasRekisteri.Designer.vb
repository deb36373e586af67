<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAsiakasRekisteri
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
        Me.AsiakkaatDataGridView = New System.Windows.Forms.DataGridView()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtNimi = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtOsoite = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtPostinumero = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtPostitoimipaikka = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtPuhelin = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtGSM = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtSähköposti = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtYtunnus = New System.Windows.Forms.TextBox()
        Me.btnUusi = New System.Windows.Forms.Button()
        Me.btnTallenna = New System.Windows.Forms.Button()
        Me.btnPoista = New System.Windows.Forms.Button()
        Me.btnSulje = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'AsiakkaatDataGridView
        '
        Me.AsiakkaatDataGridView.AllowUserToAddRows = False
        Me.AsiakkaatDataGridView.AllowUserToDeleteRows = False
        Me.AsiakkaatDataGridView.ReadOnly = True
        Me.AsiakkaatDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.AsiakkaatDataGridView.MultiSelect = False
        Me.AsiakkaatDataGridView.Location = New System.Drawing.Point(12, 12)
        Me.AsiakkaatDataGridView.Size = New System.Drawing.Size(640, 220)
        Me.AsiakkaatDataGridView.Name = "AsiakkaatDataGridView"
        Me.AsiakkaatDataGridView.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 248)
        Me.Label1.Text = "Nimi:"
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 1
        '
        'txtNimi
        '
        Me.txtNimi.Location = New System.Drawing.Point(122, 245)
        Me.txtNimi.Size = New System.Drawing.Size(200, 20)
        Me.txtNimi.Name = "txtNimi"
        Me.txtNimi.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(342, 248)
        Me.Label2.Text = "Osoite:"
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 3
        '
        'txtOsoite
        '
        Me.txtOsoite.Location = New System.Drawing.Point(452, 245)
        Me.txtOsoite.Size = New System.Drawing.Size(200, 20)
        Me.txtOsoite.Name = "txtOsoite"
        Me.txtOsoite.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 274)
        Me.Label3.Text = "Postinumero:"
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 5
        '
        'txtPostinumero
        '
        Me.txtPostinumero.Location = New System.Drawing.Point(122, 271)
        Me.txtPostinumero.Size = New System.Drawing.Size(200, 20)
        Me.txtPostinumero.Name = "txtPostinumero"
        Me.txtPostinumero.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(342, 274)
        Me.Label4.Text = "Postitoimipaikka:"
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 7
        '
        'txtPostitoimipaikka
        '
        Me.txtPostitoimipaikka.Location = New System.Drawing.Point(452, 271)
        Me.txtPostitoimipaikka.Size = New System.Drawing.Size(200, 20)
        Me.txtPostitoimipaikka.Name = "txtPostitoimipaikka"
        Me.txtPostitoimipaikka.TabIndex = 8
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 300)
        Me.Label5.Text = "Puhelin:"
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 9
        '
        'txtPuhelin
        '
        Me.txtPuhelin.Location = New System.Drawing.Point(122, 297)
        Me.txtPuhelin.Size = New System.Drawing.Size(200, 20)
        Me.txtPuhelin.Name = "txtPuhelin"
        Me.txtPuhelin.TabIndex = 10
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(342, 300)
        Me.Label6.Text = "Matkapuhelin:"
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 11
        '
        'txtGSM
        '
        Me.txtGSM.Location = New System.Drawing.Point(452, 297)
        Me.txtGSM.Size = New System.Drawing.Size(200, 20)
        Me.txtGSM.Name = "txtGSM"
        Me.txtGSM.TabIndex = 12
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 326)
        Me.Label7.Text = "Sähköpostiosoite:"
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 13
        '
        'txtSähköposti
        '
        Me.txtSähköposti.Location = New System.Drawing.Point(122, 323)
        Me.txtSähköposti.Size = New System.Drawing.Size(200, 20)
        Me.txtSähköposti.Name = "txtSähköposti"
        Me.txtSähköposti.TabIndex = 14
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(342, 326)
        Me.Label8.Text = "Y-tunnus:"
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 15
        '
        'txtYtunnus
        '
        Me.txtYtunnus.Location = New System.Drawing.Point(452, 323)
        Me.txtYtunnus.Size = New System.Drawing.Size(200, 20)
        Me.txtYtunnus.Name = "txtYtunnus"
        Me.txtYtunnus.TabIndex = 16
        '
        'btnUusi
        '
        Me.btnUusi.Location = New System.Drawing.Point(262, 359)
        Me.btnUusi.Size = New System.Drawing.Size(90, 23)
        Me.btnUusi.Text = "Uusi"
        Me.btnUusi.UseVisualStyleBackColor = True
        Me.btnUusi.Name = "btnUusi"
        Me.btnUusi.TabIndex = 17
        '
        'btnTallenna
        '
        Me.btnTallenna.Location = New System.Drawing.Point(362, 359)
        Me.btnTallenna.Size = New System.Drawing.Size(90, 23)
        Me.btnTallenna.Text = "Tallenna"
        Me.btnTallenna.UseVisualStyleBackColor = True
        Me.btnTallenna.Name = "btnTallenna"
        Me.btnTallenna.TabIndex = 18
        '
        'btnPoista
        '
        Me.btnPoista.Location = New System.Drawing.Point(462, 359)
        Me.btnPoista.Size = New System.Drawing.Size(90, 23)
        Me.btnPoista.Text = "Poista"
        Me.btnPoista.UseVisualStyleBackColor = True
        Me.btnPoista.Name = "btnPoista"
        Me.btnPoista.TabIndex = 19
        '
        'btnSulje
        '
        Me.btnSulje.Location = New System.Drawing.Point(562, 359)
        Me.btnSulje.Size = New System.Drawing.Size(90, 23)
        Me.btnSulje.Text = "Sulje"
        Me.btnSulje.UseVisualStyleBackColor = True
        Me.btnSulje.Name = "btnSulje"
        Me.btnSulje.TabIndex = 20
        '
        'frmAsiakasRekisteri
        '
        Me.CancelButton = Me.btnSulje
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(664, 394)
        Me.Controls.Add(Me.btnSulje)
        Me.Controls.Add(Me.btnPoista)
        Me.Controls.Add(Me.btnTallenna)
        Me.Controls.Add(Me.btnUusi)
        Me.Controls.Add(Me.txtYtunnus)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtSähköposti)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtGSM)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtPuhelin)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtPostitoimipaikka)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtPostinumero)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtOsoite)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtNimi)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.AsiakkaatDataGridView)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAsiakasRekisteri"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Asiakasrekisteri"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents AsiakkaatDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtNimi As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtOsoite As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtPostinumero As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtPostitoimipaikka As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtPuhelin As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtGSM As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtSähköposti As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtYtunnus As System.Windows.Forms.TextBox
    Friend WithEvents btnUusi As System.Windows.Forms.Button
    Friend WithEvents btnTallenna As System.Windows.Forms.Button
    Friend WithEvents btnPoista As System.Windows.Forms.Button
    Friend WithEvents btnSulje As System.Windows.Forms.Button
End Class
