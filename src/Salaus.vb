Imports System.Security.Cryptography
Imports System.Text

''' <summary>
''' Symmetric encryption of short texts (the trial dates in the settings, the licence key in
''' tblYritys): AES with the given key and IV, the result as Base64 text.
''' </summary>
Public Class Salaus
    Private ReadOnly _key() As Byte
    Private ReadOnly _iv() As Byte

    Public Sub New(ByVal key() As Byte, ByVal iv() As Byte)
        _key = key
        _iv = iv
    End Sub

    Public Function Encrypt(ByVal teksti As String) As String
        Using aes As Aes = Aes.Create()
            Dim tavut() As Byte = Encoding.UTF8.GetBytes(teksti)
            Return Convert.ToBase64String(aes.CreateEncryptor(_key, _iv).TransformFinalBlock(tavut, 0, tavut.Length))
        End Using
    End Function

    Public Function Decrypt(ByVal salattu As String) As String
        Using aes As Aes = Aes.Create()
            Dim tavut() As Byte = Convert.FromBase64String(salattu)
            Return Encoding.UTF8.GetString(aes.CreateDecryptor(_key, _iv).TransformFinalBlock(tavut, 0, tavut.Length))
        End Using
    End Function
End Class
