''' <summary>
''' The customer numbers of the open invoice's roles (owner, holder, payer); 0 means the role is
''' unset. The Uusi flags are set while a new customer of that role is being added.
''' </summary>
Module Asiakas
    Public OmNro As Integer
    Public HaNro As Integer
    Public MaNro As Integer
    Public UusiOM As Boolean
    Public UusiHA As Boolean
    Public UusiMA As Boolean
End Module
