''' <summary>
''' The credit note's print preview: the invoice preview (Form1) with the credit note's report.
''' </summary>
Public Class frmHyvitys
    Inherits Form1

    Public Sub New()
        MyBase.New()
        Me.Text = "Hyvityslaskun esikatselu"
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "YleisLastu.Hyvitys.rdlc"
    End Sub
End Class
