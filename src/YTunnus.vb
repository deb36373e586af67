Imports System.Windows.Forms
Public Class Ytunnus

    Public Shared Function Tarkista(ByVal Ytunnus As String) As Boolean
        ''Toimii vaan tarkistus numerolle saa olla 0-9 ja kirjaimia ei hyväksytä

        Dim i As Int16
        Dim tarkister As Int32
        Dim laskutaulukko(6) As Int32
        Dim summa As Int32

        Try
            If Ytunnus.Length > 9 Then
                MessageBox.Show("Y-tunnus on liian pitkä, maksimi pituus on 9 merkkiä")
                Return False
            End If

            ' The hyphen stands before the last digit; a shorter ID is padded with leading zeros
            ' below.
            If Ytunnus.Substring(Ytunnus.Length - 2, 1) = "-" Then 'Tarkastaa onko kohdassa tunnus oikea tunnus

                While Ytunnus.Length < 9
                    Ytunnus = "0" & Ytunnus 'Lisää nollia tarvittaessa, tunnus pitää olla 9 merkkiä pitkä
                End While


                For i = 0 To 6
                    laskutaulukko(i) = CInt(Ytunnus.Substring(i, 1))
                Next

                Dim tarkistusnumero As Integer = CInt(Ytunnus.Substring(8, 1))

                ' Weights 7,9,10,5,8,4,2 apply to the first seven digits.
                summa = (laskutaulukko(0) * 7) + (laskutaulukko(1) * 9) + (laskutaulukko(2) * 10) + (laskutaulukko(3) * 5) + (laskutaulukko(4) * 8) + (laskutaulukko(5) * 4) + (laskutaulukko(6) * 2)
                ' Remainder 0 needs check digit 0, 2 to 10 need 11 minus the remainder, and 1 is
                ' never valid. E.g. 1234567: sum 153, remainder 10, so 1234567-1.
                tarkister = summa Mod 11

                If tarkister = 0 Then
                    If tarkistusnumero = 0 Then
                        Return True
                    Else
                        Return False
                    End If
                ElseIf tarkister > 1 Then
                    If tarkistusnumero = (11 - tarkister) Then
                        Return True
                    Else
                        Return False
                    End If
                Else
                    Return False
                End If
            Else
                MessageBox.Show("Tunnus pitää olla muotoa 1234567-8")
                Return False
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Tarkista Y-tunnus")
            Return False
        End Try
    End Function
End Class
