' Placeholder until its issue delivers the form.
Public Class frmSelain
    Inherits Form
End Class
