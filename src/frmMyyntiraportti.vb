' Placeholder until its issue delivers the form.
Public Class frmMyyntiraportti
    Inherits Form
    Friend cboKuukausi As New ComboBox
    Friend txtVuosi As New TextBox
End Class
