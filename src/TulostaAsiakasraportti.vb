''' <summary>
''' Shows a report of the work rows of one customer's invoices. Load fills the combo with all
''' customers, showing the name and keeping Rivi as the value, and places the form relative to the
''' main form. btnNäytä passes the chosen Rivi to FillByAsiakas and redraws the report, and it does
''' nothing while no customer is selected.
''' </summary>
Public Class TulostaAsiakasraportti

    Private Sub TulostaAsiakasraportti_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim asiakkaat As New DataSet1.tblAsiakkaatDataTable
        Dim sovitin As New DataSet1TableAdapters.tblAsiakkaatTableAdapter
        sovitin.Fill(asiakkaat)
        cboAsiakas.DisplayMember = "AsiakkaanNimi"
        cboAsiakas.ValueMember = "Rivi"
        cboAsiakas.DataSource = asiakkaat
        Me.Left = frmMDIpää.Left + 40
        Me.Top = frmMDIpää.Top + 60
    End Sub

    'Valitun asiakkaan työrivit raporttiin:
    Private Sub btnNäytä_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNäytä.Click
        If cboAsiakas.SelectedValue Is Nothing Then Exit Sub
        Me.qryAsiakkaanTyötTableAdapter.FillByAsiakas(Me.DataSet1.qryAsiakkaanTyöt, CInt(cboAsiakas.SelectedValue))
        Me.ReportViewer1.RefreshReport()
    End Sub

End Class
