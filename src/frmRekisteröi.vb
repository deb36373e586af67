' Placeholder until its issue delivers the form.
Public Class frmRekisteröi
    Inherits Form
    Friend TunnusTextBox As New TextBox
    Friend txtSalattu As New TextBox
    Public Function IsKeyValid(ByVal key As String, ByVal tunnus As String, ByVal extra As String) As Boolean
        Return False
    End Function
    Public Function GetKeyFeat(ByVal key As String, ByVal tunnus As String, ByVal extra As String) As Long
        Return 0
    End Function
End Class
