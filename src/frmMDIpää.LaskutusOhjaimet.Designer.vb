Partial Class frmMDIpää
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtMaPtp As System.Windows.Forms.TextBox
    Friend WithEvents txtMaPuhelin As System.Windows.Forms.TextBox
    Friend WithEvents txtMaGsm As System.Windows.Forms.TextBox
    Friend WithEvents txtMaSähköposti As System.Windows.Forms.TextBox
    Friend WithEvents txtMaYtunnus As System.Windows.Forms.TextBox
    Friend WithEvents btnMuutaPvm As System.Windows.Forms.Button
    Friend WithEvents txtYhteensä_eur As System.Windows.Forms.TextBox
    Friend WithEvents btnTyömääräys As System.Windows.Forms.Button
    Friend WithEvents txtALV As System.Windows.Forms.TextBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents txtLaskuYhteensä As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents cheALV0 As System.Windows.Forms.CheckBox
    Friend WithEvents cboAsentaja As System.Windows.Forms.ComboBox
    Friend WithEvents cboMaksutapa As System.Windows.Forms.ComboBox
    Friend WithEvents lblLisätiedot As System.Windows.Forms.Label
    Friend WithEvents txtLisätiedot As System.Windows.Forms.TextBox
    Friend WithEvents optMuu As System.Windows.Forms.RadioButton
    Friend WithEvents optHa As System.Windows.Forms.RadioButton
    Friend WithEvents optOm As System.Windows.Forms.RadioButton
    Friend WithEvents MaksutavatToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RaportitToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KuukausimyyntiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AsiakasraportitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents VarmuuskopionPalautusToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents btnMailPdf As System.Windows.Forms.Button
    Friend WithEvents cheTyöAlv As System.Windows.Forms.CheckBox
    Friend WithEvents txtTyöYhteensäALV As System.Windows.Forms.TextBox
    Friend WithEvents txtTyöAlv As System.Windows.Forms.TextBox
    Friend WithEvents KoipiTiedotVanhastaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AsiakasrekisteriToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TarkistaPäivityksetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VieTiedotCSVToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnMuutaTallennaOM As System.Windows.Forms.Button
    Friend WithEvents btnMuutaTallennaMA As System.Windows.Forms.Button
    Friend WithEvents btnMuutaTallennaHA As System.Windows.Forms.Button
    Friend WithEvents btnTulostaLisatiedot As System.Windows.Forms.Button
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents tblTyöerittelyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet1 As Global.YleisLastu.DataSet1
    Friend WithEvents tblAsiakkaatBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents tblLaskutBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents tblYritysBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents tblTyöerittelyTableAdapter As Global.YleisLastu.DataSet1TableAdapters.tblTyöerittelyTableAdapter
    Friend WithEvents tblAsiakkaatTableAdapter As Global.YleisLastu.DataSet1TableAdapters.tblAsiakkaatTableAdapter
    Friend WithEvents tblLaskutTableAdapter As Global.YleisLastu.DataSet1TableAdapters.tblLaskutTableAdapter
    Friend WithEvents tblYritysTableAdapter As Global.YleisLastu.DataSet1TableAdapters.tblYritysTableAdapter
    Friend WithEvents Label4 As System.Windows.Forms.Label

End Class
