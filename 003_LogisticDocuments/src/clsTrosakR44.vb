''' <summary>
''' Holds one cost entry: a code, a current amount, the amount it started with, two integer values
''' (CarinaPorez and TipTroska) and a flag. The constructor that takes parameters sets both Iznos
''' and OrigIznos from prIznos. If Iznos is later changed from 100 to 40, OrigIznos still reads 100
''' unless it is set itself. Sifra has no setter, so only that constructor gives it a value; the
''' empty constructor leaves it "" and the numbers at 0.
''' </summary>
Public Class clsTrosakR44

    Private _Sifra As String = ""
    Private _Iznos As Decimal
    Private _CarinaPorez As Integer = 0
    Private _TipTroska As Integer
    Private _OrigIznos As Decimal
    Private _Rasporedjeni As Boolean


    Public Sub New()
    End Sub

    Public Sub New(prSifra As String, prIznos As Decimal, CarPor As Integer, PrTip As Integer, prRasp As Boolean)
        _Sifra = prSifra
        _Iznos = prIznos
        _OrigIznos = prIznos
        _CarinaPorez = CarPor
        _TipTroska = PrTip
        _Rasporedjeni = prRasp
    End Sub

    Public ReadOnly Property Sifra As String
        Get
            Return _Sifra
        End Get
    End Property
    Public Property Iznos As Decimal
        Get
            Return _Iznos
        End Get
        Set(value As Decimal)
            _Iznos = value
        End Set
    End Property
    Public Property CarinaPorez As Integer
        Get
            Return _CarinaPorez
        End Get
        Set(value As Integer)
            _CarinaPorez = value
        End Set
    End Property

    Public Property TipTroska As Integer
        Get
            Return _TipTroska
        End Get
        Set(value As Integer)
            _TipTroska = value
        End Set
    End Property

    Public Property OrigIznos As Decimal
        Get
            Return _OrigIznos
        End Get
        Set(value As Decimal)
            _OrigIznos = value
        End Set
    End Property

    Public Property Rasporedjeni As Boolean
        Get
            Return _Rasporedjeni
        End Get
        Set(value As Boolean)
            _Rasporedjeni = value
        End Set
    End Property
End Class
