Imports System.Security.Cryptography
Imports System.Text

Public Class frmRekisteröi

    ' Julkinen avain, jolla lisenssiavaimen allekirjoitus tarkistetaan:
    Private Const Allekirjoitusavain As String = "<RSAKeyValue><Modulus>uiUAexBgkN6SFlF+L0SdkE8tCM7cwjz6gZ1PlOCpixRVtRySMZW8RFq0pwCA8jZ+4O+TzPt9Xh5u7uL2XfzGZbLBgncCGsX6Aj95zSbuvKlBjx/H/tYsAbJVkQ8x24GCXUQB/am0hB/ibm7oKV1paRV9UsdeGa0AA+0S8U3rTJM=</Modulus><Exponent>AQAB</Exponent></RSAKeyValue>"

    ''' <summary>
    ''' The key's bytes from its Base32 text (dashes allowed): two bytes of feature value, then the
    ''' RSA signature (SHA-256) of the customer's Tunnus, the extra text and the feature bytes.
    ''' </summary>
    Private Function Avaimen_tavut(ByVal key As String) As Byte()
        Return Base32Dec(RemoveDashes(UCase(Trim(key)))).Select(Function(c) CByte(Asc(c))).ToArray()
    End Function

    Public Function IsKeyValid(ByVal key As String, ByVal tunnus As String, ByVal extra As String) As Boolean
        Try
            Dim tavut() As Byte = Avaimen_tavut(key)
            If tavut.Length <> 130 Then Return False
            Using rsa As New RSACryptoServiceProvider
                rsa.FromXmlString(Allekirjoitusavain)
                Dim data() As Byte = Encoding.UTF8.GetBytes(tunnus & extra).Concat(tavut.Take(2)).ToArray()
                Return rsa.VerifyData(data, "SHA256", tavut.Skip(2).ToArray())
            End Using
        Catch ex As Exception
            Return False
        End Try
    End Function

    Public Function GetKeyFeat(ByVal key As String, ByVal tunnus As String, ByVal extra As String) As Long
        If Not IsKeyValid(key, tunnus, extra) Then Return 0
        Dim tavut() As Byte = Avaimen_tavut(key)
        Return tavut(0) * 256L + tavut(1)
    End Function

    Private Sub frmRekisteröi_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TunnusTextBox.Text = Perus.Yritys
        txtAvain.Text = ""
        txtSalattu.Text = ""
    End Sub

    Private Sub btnRekisteröi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRekisteröi.Click
        ' Only a key valid for this Tunnus with the program's feature value is stored.
        If IsKeyValid(txtAvain.Text, Trim(TunnusTextBox.Text), "") AndAlso GetKeyFeat(txtAvain.Text, Trim(TunnusTextBox.Text), "") = 1339 Then
            txtSalattu.Text = New Salaus(Key, Iv).Encrypt(txtAvain.Text)
            Rekisteröi()
            Perus.LisenssiOK = True
            MessageBox.Show("Rekisteröinti onnistui.", "Rekisteröinti")
            Me.Close()
        Else
            MessageBox.Show("Lisenssi on virheellinen!")
        End If
    End Sub

    Private Sub btnPeruuta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPeruuta.Click
        Me.Close()
    End Sub

End Class
