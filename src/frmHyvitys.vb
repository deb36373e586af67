' Placeholder until its issue delivers the form.
Public Class frmHyvitys
    Inherits Form
End Class
