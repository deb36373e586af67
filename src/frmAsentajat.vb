' Placeholder until its issue delivers the form.
Public Class frmAsentajat
    Inherits Form
End Class
