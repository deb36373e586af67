' Placeholder until its issue delivers the form.
Public Class frmValitseAsiakas
    Inherits Form
End Class
