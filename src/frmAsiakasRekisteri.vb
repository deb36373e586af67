' Placeholder until its issue delivers the form.
Public Class frmAsiakasRekisteri
    Inherits Form
End Class
