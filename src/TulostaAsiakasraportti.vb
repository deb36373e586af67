' Placeholder until its issue delivers the form.
Public Class TulostaAsiakasraportti
    Inherits Form
End Class
