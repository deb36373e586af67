Partial Class frmMDIpää
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblAlennus As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cheLaskutuslisä As System.Windows.Forms.CheckBox
    Friend WithEvents txtMäärä As System.Windows.Forms.TextBox
    Friend WithEvents txtYksikkö As System.Windows.Forms.TextBox
    Friend WithEvents txtAHinta As System.Windows.Forms.TextBox
    Friend WithEvents txtAlennus As System.Windows.Forms.TextBox
    Friend WithEvents txtSelite As System.Windows.Forms.TextBox
    Friend WithEvents btnPoista As System.Windows.Forms.Button
    Friend WithEvents btnMuokkaa As System.Windows.Forms.Button
    Friend WithEvents btnLisääTallenna As System.Windows.Forms.Button
    Friend WithEvents btnMeneLaskutus As System.Windows.Forms.Button
    Friend WithEvents btnMeneAsiakas As System.Windows.Forms.Button
    Friend WithEvents btnTallennaLasku As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents btnMeneErittely As System.Windows.Forms.Button
    Friend WithEvents txtLaskunPäivä As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtYhteensä As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtLaskutuslisä As System.Windows.Forms.TextBox
    Friend WithEvents txtEräpäivä As System.Windows.Forms.TextBox
    Friend WithEvents CloseToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Kuvaus As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Määrä As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Yksikkö As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ahinta As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Alennus As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Yhteensä As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rivi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtTyöRivi As System.Windows.Forms.TextBox

    Friend WithEvents AsentajatToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TietokannanVarmuuskopiointiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnUusiHa As System.Windows.Forms.Button
    Friend WithEvents btnHaeHa As System.Windows.Forms.Button
    Friend WithEvents txtHaAsiakasnumero As System.Windows.Forms.TextBox
    Friend WithEvents txtHaNimi As System.Windows.Forms.TextBox
    Friend WithEvents txtHaOsoite As System.Windows.Forms.TextBox
    Friend WithEvents txtHaPostinumero As System.Windows.Forms.TextBox
    Friend WithEvents txtHaPtp As System.Windows.Forms.TextBox
    Friend WithEvents txtHaPuhelin As System.Windows.Forms.TextBox
    Friend WithEvents txtHaGsm As System.Windows.Forms.TextBox
    Friend WithEvents txtHaSähköposti As System.Windows.Forms.TextBox
    Friend WithEvents txtHaYtunnus As System.Windows.Forms.TextBox
    Friend WithEvents btnUusiMa As System.Windows.Forms.Button
    Friend WithEvents btnHaeMa As System.Windows.Forms.Button
    Friend WithEvents txtMaAsiakasnumero As System.Windows.Forms.TextBox
    Friend WithEvents txtMaNimi As System.Windows.Forms.TextBox
    Friend WithEvents txtMaOsoite As System.Windows.Forms.TextBox
    Friend WithEvents txtMaPostinumero As System.Windows.Forms.TextBox
End Class
