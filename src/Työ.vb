''' <summary>
''' Holds a single shared row count, starting at zero, with no per-instance state.
''' </summary>
Public Class Työ
    Private Shared _rivejä As Integer = 0
    Public Shared Property Rivejä() As Integer
        Get
            Return _rivejä
        End Get
        Set(ByVal value As Integer)
            _rivejä = value
        End Set
    End Property
End Class
