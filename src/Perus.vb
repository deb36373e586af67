' Keeps program-wide settings in Shared fields behind Shared read/write properties, so every part
' of the program reads and writes one copy without creating an instance. Each getter returns its
' field unchanged and each setter stores the given value as is, with no range check, conversion,
' locking or saving to disk. Until a caller assigns a property, it returns the default written in
' its field's declaration, so code that reads settings before they are loaded gets those defaults.
Imports System.Security.Cryptography

Public Class Perus
    ''' <summary>
    ''' Starts False, so LisenssiOK reads False until some caller sets it; nothing in this class
    ''' changes it on its own.
    ''' </summary>
    Private Shared _lisenssi As Boolean = False
    ''' <summary>
    ''' Starts at 0 and is never advanced here; reading Seuraavanro does not increment it, so a
    ''' caller handing out numbers must read, use and write back the next value itself.
    ''' </summary>
    Private Shared _seuraavanro As Long = 0
    ''' <summary>
    ''' String settings start as empty strings rather than Nothing, so callers can concatenate or
    ''' compare them before anything is loaded.
    ''' </summary>
    Private Shared _email As String = ""
    Private Shared _isolla As Boolean = False
    Private Shared _ale As Boolean = False
    Private Shared _tulosteita As Integer = 1
    ''' <summary>
    ''' Independent of _verotontuntihinta although both start at 10.0; setting either property
    ''' leaves the other unchanged, so keeping any relation between the two is up to the caller.
    ''' </summary>
    Private Shared _tuntihinta As Double = 10.0
    Private Shared _verotontuntihinta As Double = 10.0
    Private Shared _laskulisa As Double = 0.0
    ''' <summary>
    ''' Integer with default 14; zero or negative values are stored unchanged.
    ''' </summary>
    Private Shared _ehto As Integer = 14
    Private Shared _alv As Double = 24.0
    Private Shared _pientarv As Double = 0.0
    Private Shared _smtp As String = ""
    Private Shared _yritys As String = ""
    ''' <summary>
    ''' The five Double rates from here down all default to 10.0 and, like the other numeric
    ''' settings, accept any value, including negative ones.
    ''' </summary>
    Private Shared _kplhinta As Double = 10.0
    Private Shared _painohinta As Double = 10.0
    Private Shared _kmhinta As Double = 10.0
    Private Shared _m3hinta As Double = 10.0
    Private Shared _lavahinta As Double = 10.0

    Public Shared Property LisenssiOK() As Boolean
        Get
            Return _lisenssi
        End Get
        Set(ByVal Lisen As Boolean)
            _lisenssi = Lisen
        End Set
    End Property

    Public Shared Property Seuraavanro() As Long
        Get
            Return _seuraavanro
        End Get
        Set(ByVal Seura As Long)
            _seuraavanro = Seura
        End Set
    End Property

    Public Shared Property Sähköposti() As String
        Get
            Return _email
        End Get
        Set(ByVal Email As String)
            _email = Email
        End Set
    End Property

    Public Shared Property TekstitIsolla() As Boolean
        Get
            Return _isolla
        End Get
        Set(ByVal Isoll As Boolean)
            _isolla = Isoll
        End Set
    End Property

    Public Shared Property NäytäAlennus() As Boolean
        Get
            Return _ale
        End Get
        Set(ByVal Ale1 As Boolean)
            _ale = Ale1
        End Set
    End Property

    ''' <summary>
    ''' No lower bound is enforced: 0 or a negative count is stored and returned as given.
    ''' </summary>
    Public Shared Property Tulosteita() As Integer
        Get
            Return _tulosteita
        End Get
        Set(ByVal Tulo As Integer)
            _tulosteita = Tulo
        End Set
    End Property

    Public Shared Property Tuntiveloitus() As Double
        Get
            Return _tuntihinta
        End Get
        Set(ByVal Tu As Double)
            _tuntihinta = Tu
        End Set
    End Property

    Public Shared Property VerotonTuntiveloitus() As Double
        Get
            Return _verotontuntihinta
        End Get
        Set(ByVal Tu As Double)
            _verotontuntihinta = Tu
        End Set
    End Property

    Public Shared Property Laskutuslisä() As Double
        Get
            Return _laskulisa
        End Get
        Set(ByVal Lis As Double)
            _laskulisa = Lis
        End Set
    End Property

    Public Shared Property Maksuehto() As Integer
        Get
            Return _ehto
        End Get
        Set(ByVal Ehto As Integer)
            _ehto = Ehto
        End Set
    End Property

    Public Shared Property ALVpro() As Double
        Get
            Return _alv
        End Get
        Set(ByVal Pro As Double)
            _alv = Pro
        End Set
    End Property

    Public Shared Property Pientarvike() As Double
        Get
            Return _pientarv
        End Get
        Set(ByVal Pien As Double)
            _pientarv = Pien
        End Set
    End Property

    Public Shared Property SMTP() As String
        Get
            Return _smtp
        End Get
        Set(ByVal Smt As String)
            _smtp = Smt
        End Set
    End Property

    Public Shared Property Yritys() As String
        Get
            Return _yritys
        End Get
        Set(ByVal Yri As String)
            _yritys = Yri
        End Set
    End Property
    Public Shared Property Kplveloitus() As Double
        Get
            Return _kplhinta
        End Get
        Set(ByVal kH As Double)
            _kplhinta = kH
        End Set
    End Property
    Public Shared Property Painoveloitus() As Double
        Get
            Return _painohinta
        End Get
        Set(ByVal pH As Double)
            _painohinta = pH
        End Set
    End Property
    Public Shared Property Kmveloitus() As Double
        Get
            Return _kmhinta
        End Get
        Set(ByVal kMH As Double)
            _kmhinta = kMH
        End Set
    End Property
    Public Shared Property M3veloitus() As Double
        Get
            Return _m3hinta
        End Get
        Set(ByVal m3H As Double)
            _m3hinta = m3H
        End Set
    End Property
    Public Shared Property Lavaveloitus() As Double
        Get
            Return _lavahinta
        End Get
        Set(ByVal lH As Double)
            _lavahinta = lH
        End Set
    End Property
End Class
