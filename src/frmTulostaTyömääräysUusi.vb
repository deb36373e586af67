''' <summary>
''' The waybill's print preview of the current invoice: the invoice preview (Form1) with the
''' waybill's report.
''' </summary>
Public Class frmTulostaTyömääräysUusi
    Inherits Form1

    Public Sub New()
        MyBase.New()
        Me.Text = "Kuormakirjan esikatselu"
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "YleisLastu.Kuormakirja.rdlc"
    End Sub
End Class
