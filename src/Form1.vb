''' <summary>
''' Fills the report's dataset tables, filtered by Lasku.LaskuRivi and Asiakas.MaNro, renders the
''' report, then places the form offset from frmMDIpää.
''' </summary>
Public Class Form1
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.tblYritysTableAdapter.Fill(Me.DataSet1.tblYritys)
        Me.tblLaskutTableAdapter.FillByLaskurivi(Me.DataSet1.tblLaskut, Lasku.LaskuRivi)
        Me.tblTyöerittelyTableAdapter.FillByLaskurivi(Me.DataSet1.tblTyöerittely, Lasku.LaskuRivi)
        Me.tblAsiakkaatTableAdapter.FillByAsiakasnumero(Me.DataSet1.tblAsiakkaat, Asiakas.MaNro)
        ' Set before RefreshReport so that this render may load images from outside the report.
        Me.ReportViewer1.LocalReport.EnableExternalImages = True
        Me.ReportViewer1.RefreshReport()
        Me.Left = frmMDIpää.Left + 40
        Me.Top = frmMDIpää.Top + 60
    End Sub

End Class
