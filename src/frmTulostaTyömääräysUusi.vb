' Placeholder until its issue delivers the form.
Public Class frmTulostaTyömääräysUusi
    Inherits Form
End Class
