' Placeholder until its issue delivers the form.
Public Class frmMaksutavat
    Inherits Form
End Class
