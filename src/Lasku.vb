''' <summary>
''' The open invoice: LaskuRivi is its row in tblLaskut (0 = not saved yet), Laskunro its invoice
''' number, and Hyvitys tells that it is a credit note.
''' </summary>
Module Lasku
    Public LaskuRivi As Integer
    Public Laskunro As Integer
    Public Hyvitys As Boolean
End Module
