Imports System.Text

''' <summary>
''' State shared by the forms and Tietokanta, and the helpers the main form's handlers call.
''' </summary>
Module Yleiset
    ''' <summary>The role whose fields are read or written: "Omistaja", "Haltija" or "Maksaja".</summary>
    Public AsiakasLaji As String = ""
    ''' <summary>False while code sets controls, so that their change handlers skip the change.</summary>
    Public EventsOn As Boolean
    Public Datapolku As String = ""
    Public VersioNro As String = ""
    ''' <summary>True while a saved invoice is being loaded into the main form.</summary>
    Public LaskuHaettu As Boolean
    Public Valmis As Boolean
    Public ALVnolla As Boolean
    Public Maksaja As String = ""
    ''' <summary>Month, year and file of the invoice export that frmMailCSV offers to send.</summary>
    Public CSVkuu As String = ""
    Public CSVvuosi As String = ""
    Public CSVpolku As String = ""
    ''' <summary>Key and initialisation vector of Salaus.</summary>
    Public Key() As Byte = Encoding.ASCII.GetBytes("YleisLastuLaskutusOhjelmaAvain01")
    Public Iv() As Byte = Encoding.ASCII.GetBytes("YleisLastuAlkuIv")

    ''' <summary>Turns the typed letter to upper case when the company setting asks for it.</summary>
    Public Sub TekstitIsolla(ByVal sender As Object, ByVal e As KeyPressEventArgs)
        If Perus.TekstitIsolla Then e.KeyChar = Char.ToUpper(e.KeyChar)
    End Sub

    ''' <summary>Sets the open invoice's rows to zero VAT (Nolla) or back to ALVpro, and shows the
    ''' rows and totals again.</summary>
    Public Sub MuutaALV(ByVal Nolla As Boolean)
        ALVnolla = Nolla
        MuutaTyöALV(LaskuRivi.ToString, Nolla)
        HaeErittely(LaskuRivi.ToString)
    End Sub
End Module
