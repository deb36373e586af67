Public Class Työ
    ''' <summary>
    ''' Shared, so the whole application reads and writes one counter, starting at 0.
    ''' </summary>
    Private Shared _laskurivi As Integer = 0
    Public Shared Property Rivejä() As Integer
        Get
            Return _laskurivi
        End Get
        Set(ByVal value As Integer)
            _laskurivi = value
        End Set
    End Property
End Class
