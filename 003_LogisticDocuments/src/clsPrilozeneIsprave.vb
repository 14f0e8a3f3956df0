''' <summary>
''' Stores one attached-document record as a flat set of read/write properties and can produce an
''' independent duplicate of itself. Every value except NaimRBr, RedniBroj and Izabrana is a String,
''' including Iznos and Datum. No parsing, range checking or formatting happens here, so callers
''' decide what each text holds. Kopija gives a caller a second instance that can be edited or
''' stored without affecting the first.
''' </summary>
Public Class clsPrilozeneIsprave

#Region " Property procedures "

    ''' <summary>
    ''' String fields start as empty strings rather than Nothing, so members such as Length or Trim
    ''' can be called on a fresh instance without a null check.
    ''' </summary>
    Private _BrojDeklaracije As String = ""
    ''' <summary>
    ''' The three Integer fields, NaimRBr, RedniBroj and Izabrana, start at 0 until assigned.
    ''' </summary>
    Private _NaimRBr As Integer
    Private _RedniBroj As Integer
    Private _Sifra As String = ""
    Private _Zbirni As String = ""
    Private _OriginalDok As String = ""
    ''' <summary>
    ''' Kept as text, so a value such as "12,50" is stored exactly as given, with no numeric
    ''' conversion or decimal-separator handling.
    ''' </summary>
    Private _Iznos As String = ""
    Private _CI As String = ""
    Private _VrstaIsprave As String = ""
    Private _BrojDok As String = ""
    Private _Godina As String = ""
    Private _Proizvod As String = ""
    ''' <summary>
    ''' Also plain text, so this class enforces no date format or validity.
    ''' </summary>
    Private _Datum As String = ""
    Private _PIB As String = ""
    Private _Izabrana As Integer
    Private _Valuta As String = ""

    Public Property BrojDeklaracije() As String
        Get
            Return _BrojDeklaracije
        End Get
        Set(ByVal Value As String)
            _BrojDeklaracije = Value
        End Set
    End Property

    Public Property NaimRBr() As Integer
        Get
            Return _NaimRBr
        End Get
        Set(ByVal Value As Integer)
            _NaimRBr = Value
        End Set
    End Property

    Public Property RedniBroj() As Integer
        Get
            Return _RedniBroj
        End Get
        Set(ByVal Value As Integer)
            _RedniBroj = Value
        End Set
    End Property

    Public Property Sifra() As String
        Get
            Return _Sifra
        End Get
        Set(ByVal Value As String)
            _Sifra = Value
        End Set
    End Property

    Public Property Zbirni() As String
        Get
            Return _Zbirni
        End Get
        Set(ByVal Value As String)
            _Zbirni = Value
        End Set
    End Property

    Public Property OriginalDok() As String
        Get
            Return _OriginalDok
        End Get
        Set(ByVal Value As String)
            _OriginalDok = Value
        End Set
    End Property

    Public Property Iznos() As String
        Get
            Return _Iznos
        End Get
        Set(ByVal Value As String)
            _Iznos = Value
        End Set
    End Property

    Public Property CI() As String
        Get
            Return _CI
        End Get
        Set(ByVal Value As String)
            _CI = Value
        End Set
    End Property

    Public Property VrstaIsprave() As String
        Get
            Return _VrstaIsprave
        End Get
        Set(ByVal Value As String)
            _VrstaIsprave = Value
        End Set
    End Property

    Public Property BrojDok() As String
        Get
            Return _BrojDok
        End Get
        Set(ByVal Value As String)
            _BrojDok = Value
        End Set
    End Property

    Public Property Godina() As String
        Get
            Return _Godina
        End Get
        Set(ByVal Value As String)
            _Godina = Value
        End Set
    End Property

    Public Property Proizvod() As String
        Get
            Return _Proizvod
        End Get
        Set(ByVal Value As String)
            _Proizvod = Value
        End Set
    End Property

    Public Property Datum() As String
        Get
            Return _Datum
        End Get
        Set(ByVal Value As String)
            _Datum = Value
        End Set
    End Property

    Public Property PIB() As String
        Get
            Return _PIB
        End Get
        Set(ByVal Value As String)
            _PIB = Value
        End Set
    End Property

    Public Property Izabrana() As Integer
        Get
            Return _Izabrana
        End Get
        Set(ByVal Value As Integer)
            _Izabrana = Value
        End Set
    End Property

    Public Property Valuta() As String
        Get
            Return _Valuta
        End Get
        Set(ByVal Value As String)
            _Valuta = Value
        End Set
    End Property

#End Region


#Region " Public procedures "


    ''' <summary>
    ''' Reads each private field and assigns it through the matching public setter of a new
    ''' instance. Every field is a String or an Integer, so the copy shares no mutable state with
    ''' the original. A field added to the class must also be assigned here, or the copy will hold
    ''' its declared default instead.
    ''' </summary>
    Public Function Kopija() As clsPrilozeneIsprave
        ' The implicit parameterless constructor gives every field its declared default before the
        ' assignments below replace it.
        Dim Clone As New clsPrilozeneIsprave

        With Clone
            .BrojDeklaracije = Me._BrojDeklaracije
            .NaimRBr = Me._NaimRBr
            .RedniBroj = Me._RedniBroj
            .Sifra = Me._Sifra
            .Zbirni = Me._Zbirni
            .OriginalDok = Me._OriginalDok
            .Iznos = Me._Iznos
            .CI = Me._CI
            .VrstaIsprave = Me._VrstaIsprave
            .BrojDok = Me._BrojDok
            .Godina = Me._Godina
            .Proizvod = Me._Proizvod
            .Datum = Me._Datum
            .PIB = Me._PIB
            .Izabrana = Me._Izabrana
            .Valuta = Me._Valuta
        End With

        Return Clone
    End Function


#End Region


#Region " Private procedures "


#End Region


End Class
