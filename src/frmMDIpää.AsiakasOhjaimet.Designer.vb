Partial Class frmMDIpää
    Inherits System.Windows.Forms.Form

    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tabAsiakas As System.Windows.Forms.TabPage
    Friend WithEvents tabTyoErittely As System.Windows.Forms.TabPage
    Friend WithEvents tabLaskutus As System.Windows.Forms.TabPage
    Friend WithEvents txtAsiakasnumero As System.Windows.Forms.TextBox
    Friend WithEvents txtAsiakkaanNimi As System.Windows.Forms.TextBox
    Friend WithEvents txtLaskutusosoite As System.Windows.Forms.TextBox
    Friend WithEvents txtPostinumero As System.Windows.Forms.TextBox
    Friend WithEvents txtPostitoimipaikka As System.Windows.Forms.TextBox
    Friend WithEvents txtPuhelin As System.Windows.Forms.TextBox
    Friend WithEvents txtGSM As System.Windows.Forms.TextBox
    Friend WithEvents txtSähköpostiosoite As System.Windows.Forms.TextBox
    Friend WithEvents txtYtunnus As System.Windows.Forms.TextBox
    Friend WithEvents TiedostoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PerustiedotToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ApuohjelmatToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OhjeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents OpenToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents SaveToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnTallennaAsiakas As System.Windows.Forms.Button
    Friend WithEvents btnSeuraava As System.Windows.Forms.Button
    Friend WithEvents btnEdellinen As System.Windows.Forms.Button
    Friend WithEvents btnHaeAsiakas As System.Windows.Forms.Button
    Friend WithEvents UuusiLaskuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HallinnoiLaskujaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SuljeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TallennaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LopetaOhjelmaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AsiakasrekisteriToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YrityksenTiedotToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OhjeToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RekisteröiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TietojaOhjelmastaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnUusiAsiakas As System.Windows.Forms.Button
    Friend WithEvents TyöerittelyDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents txtLaskunumero As System.Windows.Forms.TextBox
    Friend WithEvents cheValmisLaskutettavaksi As System.Windows.Forms.CheckBox
    Friend WithEvents txtViitenro As System.Windows.Forms.TextBox
    Friend WithEvents txtAsiakasviite As System.Windows.Forms.TextBox
    Friend WithEvents btnTulosta As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label

End Class
