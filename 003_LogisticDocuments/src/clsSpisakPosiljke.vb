' Holds one document that implements iDokument: the shared header values, a sequence number, an
' EPD status and fifteen RUB text values. The RUB values are laid out as RUB1 with seven parts,
' RUB2 to RUB6 with one part each, and RUB7 with three. Every property is a direct get/set over a
' private field with no checks, and every string field starts as an empty string.
Imports Logistic.General

''' <summary>
''' Only the members with an Implements clause are reachable through iDokument. RedniBroj, EPDstatus
''' and all RUB properties need a clsSpisakPosiljke reference.
''' </summary>
Public Class clsSpisakPosiljke
    Implements iDokument

    Private _BrojDokumenta As String = ""
    ''' <summary>
    ''' Has no initialiser, so it reads 0 on a new instance; it is not part of iDokument.
    ''' </summary>
    Private _RedniBroj As Integer
    Private _BrojOriginalDokumenta As String = ""
    Private _OrgJedID As String = ""
    Private _KorisnikID As String = ""
    Private _Pozicija As String = ""
    Private _Opis As String = ""
    ''' <summary>
    ''' Every new instance starts with 4 here, unlike the 6 that clsCT2 starts with; the setter can
    ''' still change it.
    ''' </summary>
    Private _VrstaDokumentaID As Integer = 4
    Private _TipDokumenta As TipDokumenta
    ''' <summary>
    ''' Date cannot be Nothing, so an unset Datum reads as the Date default of 1 January 0001.
    ''' </summary>
    Private _Datum As Date
    ''' <summary>
    ''' Integer with no initialiser, so Postupak reads 0 until it is set.
    ''' </summary>
    Private _Postupak As Integer
    Private _Posao As Integer
    Private _Ucitavanje As Boolean = False
    ''' <summary>
    ''' Starts at 0, and is exposed only through the class property, not through iDokument.
    ''' </summary>
    Private _EPDStatus As Integer = 0
    ''' <summary>
    ''' The RUB names here are separate fields from the same-named properties on clsCT2, and the
    ''' groups differ in size. For example, RUB1 has seven parts here and four there, and RUB7 has
    ''' three parts here but one there.
    ''' </summary>
    Private _RUB1P1 As String = ""
    Private _RUB1P2 As String = ""
    Private _RUB1P3 As String = ""
    Private _RUB1P4 As String = ""
    Private _RUB1P5 As String = ""
    Private _RUB1P6 As String = ""
    Private _RUB1P7 As String = ""
    Private _RUB2P1 As String = ""
    Private _RUB3P1 As String = ""
    Private _RUB4P1 As String = ""
    Private _RUB5P1 As String = ""
    Private _RUB6P1 As String = ""
    Private _RUB7P1 As String = ""
    Private _RUB7P2 As String = ""
    Private _RUB7P3 As String = ""


    Public Property BrojDokumenta As String Implements iDokument.BrojDokumenta
        Get
            Return _BrojDokumenta
        End Get
        Set(value As String)
            _BrojDokumenta = value
        End Set
    End Property

    Public Property RedniBroj As Integer
        Get
            Return _RedniBroj
        End Get
        Set(value As Integer)
            _RedniBroj = value
        End Set
    End Property

    Public Property BrojOriginalDokumenta As String Implements iDokument.BrojOriginalDokumenta
        Get
            Return _BrojOriginalDokumenta
        End Get
        Set(value As String)
            _BrojOriginalDokumenta = value
        End Set
    End Property

    Public Property Datum As Date Implements iDokument.Datum
        Get
            Return _Datum
        End Get
        Set(value As Date)
            _Datum = value
        End Set
    End Property

    Public Property KorisnikID As String Implements iDokument.KorisnikID
        Get
            Return _KorisnikID
        End Get
        Set(value As String)
            _KorisnikID = value
        End Set
    End Property

    Public Property Opis As String Implements iDokument.Opis
        Get
            Return _Opis
        End Get
        Set(value As String)
            _Opis = value
        End Set
    End Property

    Public Property OrgJedID As String Implements iDokument.OrgJedID
        Get
            Return _OrgJedID
        End Get
        Set(value As String)
            _OrgJedID = value
        End Set
    End Property

    Public Property Postupak As Integer Implements iDokument.Postupak
        Get
            Return _Postupak
        End Get
        Set(value As Integer)
            _Postupak = value
        End Set
    End Property

    Public Property Pozicija As String Implements iDokument.Pozicija
        Get
            Return _Pozicija
        End Get
        Set(value As String)
            _Pozicija = value
        End Set
    End Property

    Public Property TipDokumenta As TipDokumenta Implements iDokument.TipDokumenta
        Get
            Return _TipDokumenta
        End Get
        Set(value As TipDokumenta)
            _TipDokumenta = value
        End Set
    End Property

    Public Property Ucitavanje As Boolean Implements iDokument.Ucitavanje
        Get

            Return _Ucitavanje
        End Get
        Set(value As Boolean)
            _Ucitavanje = value
        End Set
    End Property

    Public Property EPDstatus As Integer
        Get
            Return _EPDStatus
        End Get
        Set(value As Integer)
            _EPDStatus = value
        End Set
    End Property

    Public Property VrstaDokumentaID As Integer Implements iDokument.VrstaDokumentaID
        Get
            Return _VrstaDokumentaID
        End Get
        Set(value As Integer)
            _VrstaDokumentaID = value
        End Set
    End Property

    ''' <summary>
    ''' Stores whatever it is given, including Nothing, so the getter returns "" only while the
    ''' field has never been assigned.
    ''' </summary>
    Public Property RUB1P1 As String
        Get
            Return _RUB1P1
        End Get
        Set(value As String)
            _RUB1P1 = value
        End Set
    End Property

    Public Property RUB1P2 As String
        Get
            Return _RUB1P2
        End Get
        Set(value As String)
            _RUB1P2 = value
        End Set
    End Property

    Public Property RUB1P3 As String
        Get
            Return _RUB1P3
        End Get
        Set(value As String)
            _RUB1P3 = value
        End Set
    End Property

    Public Property RUB1P4 As String
        Get
            Return _RUB1P4
        End Get
        Set(value As String)
            _RUB1P4 = value
        End Set
    End Property

    Public Property RUB1P5 As String
        Get
            Return _RUB1P5
        End Get
        Set(value As String)
            _RUB1P5 = value
        End Set
    End Property

    Public Property RUB1P6 As String
        Get
            Return _RUB1P6
        End Get
        Set(value As String)
            _RUB1P6 = value
        End Set
    End Property

    Public Property RUB1P7 As String
        Get
            Return _RUB1P7
        End Get
        Set(value As String)
            _RUB1P7 = value
        End Set
    End Property

    Public Property RUB2P1 As String
        Get
            Return _RUB2P1
        End Get
        Set(value As String)
            _RUB2P1 = value
        End Set
    End Property

    Public Property RUB3P1 As String
        Get
            Return _RUB3P1
        End Get
        Set(value As String)
            _RUB3P1 = value
        End Set
    End Property

    Public Property RUB4P1 As String
        Get
            Return _RUB4P1
        End Get
        Set(value As String)
            _RUB4P1 = value
        End Set
    End Property

    Public Property RUB5P1 As String
        Get
            Return _RUB5P1
        End Get
        Set(value As String)
            _RUB5P1 = value
        End Set
    End Property

    Public Property RUB6P1 As String
        Get
            Return _RUB6P1
        End Get
        Set(value As String)
            _RUB6P1 = value
        End Set
    End Property

    ''' <summary>
    ''' RUB7 is the only group after RUB1 with more than one part: P1, P2 and P3.
    ''' </summary>
    Public Property RUB7P1 As String
        Get
            Return _RUB7P1
        End Get
        Set(value As String)
            _RUB7P1 = value
        End Set
    End Property

    Public Property RUB7P2 As String
        Get
            Return _RUB7P2
        End Get
        Set(value As String)
            _RUB7P2 = value
        End Set
    End Property

    Public Property RUB7P3 As String
        Get
            Return _RUB7P3
        End Get
        Set(value As String)
            _RUB7P3 = value
        End Set
    End Property

    Public Function Kopiraj() As iDokument Implements iDokument.Kopiraj
    End Function
End Class
