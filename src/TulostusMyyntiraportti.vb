' Loads sales-report rows for the month and year entered on frmMyyntiraportti, passes both values
' to the report as parameters, then renders the report.
Imports Microsoft.Reporting.WinForms
Public Class TulostusMyyntiraportti

    Private Sub TulostusMyyntiraportti_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.qryMyyntiraporttiTableAdapter.FillByKKjaVVVV(Me.DataSet1.qryMyyntiraportti, frmMyyntiraportti.cboKuukausi.Text, frmMyyntiraportti.txtVuosi.Text)
        Dim reportparameters As New List(Of ReportParameter)
        reportparameters.Add(New ReportParameter("Kuukausi", frmMyyntiraportti.cboKuukausi.Text))
        reportparameters.Add(New ReportParameter("Vuosi", frmMyyntiraportti.txtVuosi.Text))
        Me.ReportViewer1.LocalReport.SetParameters(reportparameters)

        Me.ReportViewer1.RefreshReport()
        ' Places this window 40 pixels right of and 60 pixels below the top-left corner of
        ' frmMDIpää.
        Me.Left = frmMDIpää.Left + 40
        Me.Top = frmMDIpää.Top + 60

    End Sub
End Class
