Imports System.Windows.Forms
Public Class Viitenumero
    Public Shared Function Tarkista(ByVal numero As String) As String

        Dim kerroin As Integer = 7
        Dim i As Integer
        Dim tempNumero As String
        Dim summa As Integer = 0
        Dim viitenumero As String

        ' A limit of 19 digits keeps the result, with check digit, at most 20 digits.
        If numero.Length > 19 Then
            MessageBox.Show("Viitenumero on liian pitkä")
            Return ""
        End If

        Try
            'Jos viitenumeron pituus on alle 4, lisätään nollia alkuun, jotta pituus olisi vähintään 4 
            If numero.Length < 4 Then
                ' Short input, even empty, is padded to 3 digits and prefixed with 1, e.g. "5"
                ' becomes "1005".
                While numero.Length <> 3
                    numero = "0" + numero
                End While

                'Lisätään viitenumeron alkuun 1
                numero = "1" + numero
            End If

            ' Weights 7,3,1 repeat from the rightmost digit; a non-digit makes CInt throw and ends
            ' in the catch. E.g. 1234: 4*7+3*3+2*1+1*7=46, check digit 4, giving 12344.
            For i = numero.Length To 1 Step -1
                'Haetaan viitenumeron yksittäiset numerot viitenumeron perästä alkaen
                tempNumero = numero.Substring(i - 1, 1)
                'kerrotaan viitenumeron yksittäiset numerot kertoimella ja lisätään summaan
                summa += (kerroin * CInt(tempNumero))

                'Määritetään kerroin (kertoimena käytetään lukujen (7,3,1) sarjaa oikealta vasemmalle)
                Select Case kerroin
                    Case 7
                        kerroin = 3
                    Case 3
                        kerroin = 1
                    Case 1
                        kerroin = 7
                End Select
            Next

            'Vähennetään summan jakojäännös kymmenellä kymmenestä, josta viitenumeron tarkiste on
            viitenumero = numero + ((10 - (summa Mod 10)) Mod 10).ToString()

            Return FormatKeyCode(viitenumero, 5)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Viitenumero")
            Return ""
        End Try

    End Function

    'Rivitetään viitenumero
    Public Shared Function FormatKeyCode(ByVal StrIn As String, ByVal GrpLen As Integer) As String
        Dim i As Integer
        Dim sIdx As Integer
        Dim sLgh As Integer
        Dim sTmp1 As String
        Dim Result As String = ""
        Dim Groups As Integer
        Dim Rest As String
        'merkkijonon pituus
        sLgh = StrIn.Length
        'montako Grouplen mittaista merkkijonoon mahtuu
        Groups = Math.Truncate(sLgh / GrpLen)
        Rest = (sLgh Mod GrpLen).ToString()
        ' Groups are cut from the right, so leftover leading characters form a shorter first
        ' group: 123456789012 becomes 12 34567 89012.
        For i = 1 To Groups
            sIdx = (sLgh - (i * GrpLen))
            sTmp1 = StrIn.Substring(sIdx, GrpLen)
            If i > 1 Then
                Result = sTmp1 & " " & Result
            Else
                Result = sTmp1 & Result
            End If
        Next
        If CInt(Rest) > 0 Then
            Result = StrIn.Substring(0, CInt(Rest)) & " " & Result
        End If
        FormatKeyCode = Result
    End Function
End Class
