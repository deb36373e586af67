''' <summary>
''' Lists every customer in a grid. A button click or a double-click passes the chosen row's Rivi
''' value to HaeAsiakas and closes the form, and the caption names the AsiakasLaji role.
''' </summary>
Public Class frmValitseAsiakas

    Private Sub frmValitseAsiakas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim asiakkaat As New DataSet1.tblAsiakkaatDataTable
        Dim sovitin As New DataSet1TableAdapters.tblAsiakkaatTableAdapter
        sovitin.Fill(asiakkaat)
        AsiakkaatDataGridView.DataSource = asiakkaat
        Me.Text = "Valitse asiakas: " & AsiakasLaji
    End Sub

    Private Sub btnValitse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnValitse.Click, AsiakkaatDataGridView.CellDoubleClick
        ' Nothing happens when the grid has no current row, e.g. when the customer table is empty.
        If AsiakkaatDataGridView.CurrentRow Is Nothing Then Exit Sub
        'Valittu asiakas sen roolin kenttiin, jonka AsiakasLaji kertoo:
        HaeAsiakas(AsiakkaatDataGridView.CurrentRow.Cells("Rivi").Value.ToString)
        Me.Close()
    End Sub

    Private Sub btnPeruuta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPeruuta.Click
        Me.Close()
    End Sub

End Class
