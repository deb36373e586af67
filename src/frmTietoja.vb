' Placeholder until its issue delivers the form.
Public Class frmTietoja
    Inherits Form
End Class
