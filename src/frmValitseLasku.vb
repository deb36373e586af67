' Placeholder until its issue delivers the form.
Public Class frmValitseLasku
    Inherits Form
End Class
