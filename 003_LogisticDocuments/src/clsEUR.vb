' Holds one EUR document in memory: header values that other document classes share through
' iDokument, a flat set of string fields named RUB<n>P<m> grouped by the first number from RUB1 to
' RUB12, and an EURBIS collection created on first read. Callers fill the document through
' property setters and read it back through the getters, and the class performs no checks or
' conversions of its own. Kopiraj builds a new instance and copies the header values and every RUB
' field into it. It leaves the remarks, the byte array, the status and the collection at their
' defaults on the copy. GoodsItemEventArgs, declared in the same file, only carries a single
' clsNaimenovanje reference between the code that creates it and the code that receives it.
#Region "EUR"
''' <summary>
''' Only members with an Implements clause are visible through iDokument, so EPDstatus, Napomena,
''' Izmena, EURBIS and all RUB properties can be reached only through a clsEUR reference.
''' </summary>
Public Class clsEUR
    Implements iDokument

#Region "Deklaracija promenljivih"
    ''' <summary>
    ''' Every string field starts as "" rather than Nothing, so a freshly constructed document
    ''' returns empty strings from all its string getters until a setter stores something else.
    ''' </summary>
    Private _BrojDokumenta As String = ""
    Private _BrojOriginalDokumenta As String = ""
    Private _OrgJedID As String = ""
    Private _KorisnikID As String = ""
    Private _Pozicija As String = ""
    Private _Opis As String = ""
    ''' <summary>
    ''' Each new instance starts with 6 here, and Kopiraj carries over the current value, so a copy
    ''' keeps whatever the source holds even if a caller changed it from 6.
    ''' </summary>
    Private _VrstaDokumentaID As Integer = 6
    ''' <summary>
    ''' _TipDokumenta, _Datum and _Postupak have no initializer, so they start at their type
    ''' defaults: the enum's zero value, Date.MinValue (midnight, 1 January of year 1) and 0.
    ''' </summary>
    Private _TipDokumenta As Logistic.Documents.TipDokumenta
    Private _Datum As Date
    Private _Postupak As Integer
    Private _Posao As Integer
    ''' <summary>
    ''' False until a caller sets it, and nothing in this class reads or changes it afterwards.
    ''' </summary>
    Private _Ucitavanje As Boolean = False
    Private _Napomena As String = ""
    ''' <summary>
    ''' Unlike the string fields, this starts as Nothing, so code that reads Izmena on a new
    ''' document must be ready for a null array.
    ''' </summary>
    Private _Izmena As Byte()
    ''' <summary>
    ''' Starts at 0 and is exposed only through EPDstatus, which is not part of the interface.
    ''' </summary>
    Private _EPDStatus As Integer = 0

    ''' <summary>
    ''' The RUB fields are grouped by their first number and indexed by P: RUB1 has four, RUB2 five,
    ''' RUB3 two, RUB6 and RUB7 six each, RUB11 seven, RUB12 four, and RUB4, RUB5, RUB8, RUB9 and
    ''' RUB10 one each, 39 in all.
    ''' </summary>
    Private _RUB1P1 As String = ""
    Private _RUB1P2 As String = ""
    Private _RUB1P3 As String = ""
    Private _RUB1P4 As String = ""
    Private _RUB2P1 As String = ""
    Private _RUB2P2 As String = ""
    Private _RUB2P3 As String = ""
    Private _RUB2P4 As String = ""
    Private _RUB2P5 As String = ""
    Private _RUB3P1 As String = ""
    Private _RUB3P2 As String = ""
    Private _RUB4P1 As String = ""
    Private _RUB5P1 As String = ""
    Private _RUB6P1 As String = ""
    Private _RUB6P2 As String = ""
    Private _RUB6P3 As String = ""
    Private _RUB6P4 As String = ""
    ''' <summary>
    ''' _RUB6P6 is declared before _RUB6P5, which has no effect on behavior because every access,
    ''' including Kopiraj, goes by name.
    ''' </summary>
    Private _RUB6P6 As String = ""
    Private _RUB6P5 As String = ""
    Private _RUB7P1 As String = ""
    Private _RUB7P2 As String = ""
    Private _RUB7P3 As String = ""
    Private _RUB7P4 As String = ""
    Private _RUB7P5 As String = ""
    Private _RUB7P6 As String = ""
    Private _RUB8P1 As String = ""
    Private _RUB9P1 As String = ""
    Private _RUB10P1 As String = ""
    Private _RUB11P1 As String = ""
    Private _RUB11P2 As String = ""
    Private _RUB11P3 As String = ""
    Private _RUB11P4 As String = ""
    Private _RUB11P5 As String = ""
    Private _RUB11P6 As String = ""
    Private _RUB11P7 As String = ""
    Private _RUB12P1 As String = ""
    Private _RUB12P2 As String = ""
    Private _RUB12P3 As String = ""
    Private _RUB12P4 As String = ""

    ''' <summary>
    ''' Left as Nothing at construction, and the EURBIS getter creates it on first read.
    ''' </summary>
    Private _EURBIS As EURBISCollection

#End Region
#Region "Properties"
    ''' <summary>
    ''' Every header property in this region stores and returns its value unchanged, with no check
    ''' for Nothing, length or format.
    ''' </summary>
    Public Property BrojDokumenta() As String Implements Logistic.Documents.iDokument.BrojDokumenta
        Get
            Return _BrojDokumenta
        End Get
        Set(ByVal Value As String)
            _BrojDokumenta = Value
        End Set
    End Property
    Public Property BrojOriginalDokumenta() As String Implements Logistic.Documents.iDokument.BrojOriginalDokumenta
        Get
            Return _BrojOriginalDokumenta
        End Get
        Set(ByVal Value As String)
            _BrojOriginalDokumenta = Value
        End Set
    End Property
    Public Property Datum() As Date Implements Logistic.Documents.iDokument.Datum
        Get
            Return _Datum
        End Get
        Set(ByVal Value As Date)
            _Datum = Value
        End Set
    End Property

    Public Property KorisnikID() As String Implements Logistic.Documents.iDokument.KorisnikID
        Get
            Return _KorisnikID
        End Get
        Set(ByVal Value As String)
            _KorisnikID = Value
        End Set
    End Property
    Public Property Opis() As String Implements Logistic.Documents.iDokument.Opis
        Get
            Return _Opis
        End Get
        Set(ByVal Value As String)
            _Opis = Value
        End Set
    End Property
    Public Property OrgJedID() As String Implements Logistic.Documents.iDokument.OrgJedID
        Get
            Return _OrgJedID
        End Get
        Set(ByVal Value As String)
            _OrgJedID = Value
        End Set
    End Property
    Public Property Postupak() As Integer Implements Logistic.Documents.iDokument.Postupak
        Get
            Return _Postupak
        End Get
        Set(ByVal Value As Integer)
            _Postupak = Value
        End Set
    End Property
    Public Property Pozicija() As String Implements Logistic.Documents.iDokument.Pozicija
        Get
            Return _Pozicija
        End Get
        Set(ByVal Value As String)
            _Pozicija = Value
        End Set
    End Property
    Public Property TipDokumenta() As Logistic.Documents.TipDokumenta Implements Logistic.Documents.iDokument.TipDokumenta
        Get
            Return _TipDokumenta
        End Get
        Set(ByVal Value As Logistic.Documents.TipDokumenta)
            _TipDokumenta = Value
        End Set
    End Property
    Public Property Ucitavanje() As Boolean Implements Logistic.Documents.iDokument.Ucitavanje
        Get
            Return _Ucitavanje
        End Get
        Set(ByVal Value As Boolean)
            _Ucitavanje = Value
        End Set
    End Property
    ''' <summary>
    ''' EPDstatus, Napomena and Izmena carry no Implements clause, so code holding only an iDokument
    ''' cannot read or set them without casting to clsEUR.
    ''' </summary>
    Public Property EPDstatus() As Integer
        Get
            Return _EPDStatus
        End Get
        Set(ByVal Value As Integer)
            _EPDStatus = Value
        End Set
    End Property

    Public Property VrstaDokumentaID() As Integer Implements Logistic.Documents.iDokument.VrstaDokumentaID
        Get
            Return _VrstaDokumentaID
        End Get
        Set(ByVal Value As Integer)
            _VrstaDokumentaID = Value
        End Set
    End Property

    Public Property Napomena() As String
        Get
            Return _Napomena
        End Get
        Set(ByVal Value As String)
            _Napomena = Value
        End Set
    End Property
    ''' <summary>
    ''' The getter hands out the stored array itself and the setter keeps the caller's array, so
    ''' element changes made by either side show through this property.
    ''' </summary>
    Public Property Izmena() As Byte()
        Get
            Return _Izmena
        End Get
        Set(ByVal Value As Byte())
            _Izmena = Value
        End Set
    End Property

    ''' <summary>
    ''' Each RUB property is a plain pass-through. The setter accepts Nothing, and the getter then
    ''' returns Nothing instead of the "" default, so readers that expect a string should guard for
    ''' it.
    ''' </summary>
    Public Property RUB1P1() As String
        Get
            Return _RUB1P1
        End Get
        Set(ByVal Value As String)
            _RUB1P1 = Value
        End Set
    End Property
    Public Property RUB1P2() As String
        Get
            Return _RUB1P2
        End Get
        Set(ByVal Value As String)
            _RUB1P2 = Value
        End Set
    End Property
    Public Property RUB1P3() As String
        Get
            Return _RUB1P3
        End Get
        Set(ByVal Value As String)
            _RUB1P3 = Value
        End Set
    End Property
    Public Property RUB1P4() As String
        Get
            Return _RUB1P4
        End Get
        Set(ByVal Value As String)
            _RUB1P4 = Value
        End Set
    End Property
    Public Property RUB2P1() As String
        Get
            Return _RUB2P1
        End Get
        Set(ByVal Value As String)
            _RUB2P1 = Value
        End Set
    End Property
    Public Property RUB2P2() As String
        Get
            Return _RUB2P2
        End Get
        Set(ByVal Value As String)
            _RUB2P2 = Value
        End Set
    End Property
    Public Property RUB2P3() As String
        Get
            Return _RUB2P3
        End Get
        Set(ByVal Value As String)
            _RUB2P3 = Value
        End Set
    End Property
    Public Property RUB2P4() As String
        Get
            Return _RUB2P4
        End Get
        Set(ByVal Value As String)
            _RUB2P4 = Value
        End Set
    End Property
    Public Property RUB2P5() As String
        Get
            Return _RUB2P5
        End Get
        Set(ByVal Value As String)
            _RUB2P5 = Value
        End Set
    End Property
    Public Property RUB3P1() As String
        Get
            Return _RUB3P1
        End Get
        Set(ByVal Value As String)
            _RUB3P1 = Value
        End Set
    End Property
    Public Property RUB3P2() As String
        Get
            Return _RUB3P2
        End Get
        Set(ByVal Value As String)
            _RUB3P2 = Value
        End Set
    End Property
    Public Property RUB4P1() As String
        Get
            Return _RUB4P1
        End Get
        Set(ByVal Value As String)
            _RUB4P1 = Value
        End Set
    End Property
    Public Property RUB5P1() As String
        Get
            Return _RUB5P1
        End Get
        Set(ByVal Value As String)
            _RUB5P1 = Value
        End Set
    End Property
    Public Property RUB6P1() As String
        Get
            Return _RUB6P1
        End Get
        Set(ByVal Value As String)
            _RUB6P1 = Value
        End Set
    End Property
    Public Property RUB6P2() As String
        Get
            Return _RUB6P2
        End Get
        Set(ByVal Value As String)
            _RUB6P2 = Value
        End Set
    End Property
    Public Property RUB6P3() As String
        Get
            Return _RUB6P3
        End Get
        Set(ByVal Value As String)
            _RUB6P3 = Value
        End Set
    End Property
    Public Property RUB6P4() As String
        Get
            Return _RUB6P4
        End Get
        Set(ByVal Value As String)
            _RUB6P4 = Value
        End Set
    End Property
    Public Property RUB6P6() As String
        Get
            Return _RUB6P6
        End Get
        Set(ByVal Value As String)
            _RUB6P6 = Value
        End Set
    End Property
    ''' <summary>
    ''' RUB6P5 follows RUB6P6 here, matching the field order, and callers address properties by
    ''' name, so the order does not matter.
    ''' </summary>
    Public Property RUB6P5() As String
        Get
            Return _RUB6P5
        End Get
        Set(ByVal Value As String)
            _RUB6P5 = Value
        End Set
    End Property
    Public Property RUB7P1() As String
        Get
            Return _RUB7P1
        End Get
        Set(ByVal Value As String)
            _RUB7P1 = Value
        End Set
    End Property
    Public Property RUB7P2() As String
        Get
            Return _RUB7P2
        End Get
        Set(ByVal Value As String)
            _RUB7P2 = Value
        End Set
    End Property
    Public Property RUB7P3() As String
        Get
            Return _RUB7P3
        End Get
        Set(ByVal Value As String)
            _RUB7P3 = Value
        End Set
    End Property
    Public Property RUB7P4() As String
        Get
            Return _RUB7P4
        End Get
        Set(ByVal Value As String)
            _RUB7P4 = Value
        End Set
    End Property
    Public Property RUB7P5() As String
        Get
            Return _RUB7P5
        End Get
        Set(ByVal Value As String)
            _RUB7P5 = Value
        End Set
    End Property
    Public Property RUB7P6() As String
        Get
            Return _RUB7P6
        End Get
        Set(ByVal Value As String)
            _RUB7P6 = Value
        End Set
    End Property
    Public Property RUB8P1() As String
        Get
            Return _RUB8P1
        End Get
        Set(ByVal Value As String)
            _RUB8P1 = Value
        End Set
    End Property
    Public Property RUB9P1() As String
        Get
            Return _RUB9P1
        End Get
        Set(ByVal Value As String)
            _RUB9P1 = Value
        End Set
    End Property
    Public Property RUB10P1() As String
        Get
            Return _RUB10P1
        End Get
        Set(ByVal Value As String)
            _RUB10P1 = Value
        End Set
    End Property
    Public Property RUB11P1() As String
        Get
            Return _RUB11P1
        End Get
        Set(ByVal Value As String)
            _RUB11P1 = Value
        End Set
    End Property
    Public Property RUB11P2() As String
        Get
            Return _RUB11P2
        End Get
        Set(ByVal Value As String)
            _RUB11P2 = Value
        End Set
    End Property
    Public Property RUB11P3() As String
        Get
            Return _RUB11P3
        End Get
        Set(ByVal Value As String)
            _RUB11P3 = Value
        End Set
    End Property
    Public Property RUB11P4() As String
        Get
            Return _RUB11P4
        End Get
        Set(ByVal Value As String)
            _RUB11P4 = Value
        End Set
    End Property
    Public Property RUB11P5() As String
        Get
            Return _RUB11P5
        End Get
        Set(ByVal Value As String)
            _RUB11P5 = Value
        End Set
    End Property
    Public Property RUB11P6() As String
        Get
            Return _RUB11P6
        End Get
        Set(ByVal Value As String)
            _RUB11P6 = Value
        End Set
    End Property
    Public Property RUB11P7() As String
        Get
            Return _RUB11P7
        End Get
        Set(ByVal Value As String)
            _RUB11P7 = Value
        End Set
    End Property
    Public Property RUB12P1() As String
        Get
            Return _RUB12P1
        End Get
        Set(ByVal Value As String)
            _RUB12P1 = Value
        End Set
    End Property
    Public Property RUB12P2() As String
        Get
            Return _RUB12P2
        End Get
        Set(ByVal Value As String)
            _RUB12P2 = Value
        End Set
    End Property
    Public Property RUB12P3() As String
        Get
            Return _RUB12P3
        End Get
        Set(ByVal Value As String)
            _RUB12P3 = Value
        End Set
    End Property
    Public Property RUB12P4() As String
        Get
            Return _RUB12P4
        End Get
        Set(ByVal Value As String)
            _RUB12P4 = Value
        End Set
    End Property
#End Region

    ''' <summary>
    ''' The getter never returns Nothing. On a new document, or after the setter was given Nothing,
    ''' the next read creates and stores an empty EURBISCollection, so merely reading the property
    ''' allocates it.
    ''' </summary>
    Public Property EURBIS() As EURBISCollection
        Get
            If _EURBIS Is Nothing Then
                _EURBIS = New EURBISCollection
            End If
            Return _EURBIS
        End Get
        Set(ByVal Value As EURBISCollection)
            ' Assigning Nothing is accepted and only defers creation of a fresh empty collection
            ' to the next read.
            _EURBIS = Value
        End Set
    End Property

    ''' <summary>
    ''' The copy is returned typed as iDokument, so a caller must cast it to clsEUR to read its RUB
    ''' values or EURBIS.
    ''' </summary>
    Public Function Kopiraj() As iDokument Implements iDokument.Kopiraj
        ' The new instance starts with every field default, including VrstaDokumentaID 6, before
        ' the assignments below overwrite them.
        Dim res As New clsEUR()
        ' Header values are copied through the properties, and .NET strings are immutable, so
        ' sharing them leaves the source and the copy independent.
        res.BrojDokumenta = Me.BrojDokumenta
        res.BrojOriginalDokumenta = Me.BrojOriginalDokumenta
        res.OrgJedID = Me.OrgJedID
        res.KorisnikID = Me.KorisnikID
        res.Pozicija = Me.Pozicija
        res.Opis = Me.Opis
        res.VrstaDokumentaID = Me.VrstaDokumentaID
        res.TipDokumenta = Me.TipDokumenta
        res.Datum = Me.Datum
        res.Postupak = Me.Postupak
        res.Ucitavanje = Me.Ucitavanje

        ' Napomena, Izmena, EPDstatus and EURBIS are not assigned on the copy, so they stay "",
        ' Nothing, 0 and an empty collection created on first read. All 39 RUB values follow, and
        ' a newly added RUB field needs its own line here or the copy will hold "" for it.
        res.RUB1P1 = Me.RUB1P1
        res.RUB1P2 = Me.RUB1P2
        res.RUB1P3 = Me.RUB1P3
        res.RUB1P4 = Me.RUB1P4
        res.RUB2P1 = Me.RUB2P1
        res.RUB2P2 = Me.RUB2P2
        res.RUB2P3 = Me.RUB2P3
        res.RUB2P4 = Me.RUB2P4
        res.RUB2P5 = Me.RUB2P5
        res.RUB3P1 = Me.RUB3P1
        res.RUB3P2 = Me.RUB3P2
        res.RUB4P1 = Me.RUB4P1
        res.RUB5P1 = Me.RUB5P1
        res.RUB6P1 = Me.RUB6P1
        res.RUB6P2 = Me.RUB6P2
        res.RUB6P3 = Me.RUB6P3
        res.RUB6P4 = Me.RUB6P4
        ' RUB6P5 is copied before RUB6P6 here, the reverse of the declaration order, which is
        ' harmless because each assignment is independent.
        res.RUB6P5 = Me.RUB6P5
        res.RUB6P6 = Me.RUB6P6
        res.RUB7P1 = Me.RUB7P1
        res.RUB7P2 = Me.RUB7P2
        res.RUB7P3 = Me.RUB7P3
        res.RUB7P4 = Me.RUB7P4
        res.RUB7P5 = Me.RUB7P5
        res.RUB7P6 = Me.RUB7P6
        res.RUB8P1 = Me.RUB8P1
        res.RUB9P1 = Me.RUB9P1
        res.RUB10P1 = Me.RUB10P1
        res.RUB11P1 = Me.RUB11P1
        res.RUB11P2 = Me.RUB11P2
        res.RUB11P3 = Me.RUB11P3
        res.RUB11P4 = Me.RUB11P4
        res.RUB11P5 = Me.RUB11P5
        res.RUB11P6 = Me.RUB11P6
        res.RUB11P7 = Me.RUB11P7
        res.RUB12P1 = Me.RUB12P1
        res.RUB12P2 = Me.RUB12P2
        res.RUB12P3 = Me.RUB12P3
        res.RUB12P4 = Me.RUB12P4
        ' Only res receives assignments, so the source document is left unchanged.
        Return res
    End Function
End Class
#End Region


''' <summary>
''' Carries a single clsNaimenovanje to whoever receives it. The only constructor takes that value,
''' so one must be supplied at creation, although Nothing is not rejected.
''' </summary>
Public Class GoodsItemEventArgs
    Private _Naimenovanje As clsNaimenovanje

    Public Sub New(ByVal argNaim As clsNaimenovanje)
        _Naimenovanje = argNaim
    End Sub
    ''' <summary>
    ''' The setter lets a receiver replace the stored reference, and any code still holding this
    ''' same args object then sees the new value.
    ''' </summary>
    Public Property Naimenovanje() As clsNaimenovanje
        Get
            Return _Naimenovanje
        End Get
        Set(ByVal Value As clsNaimenovanje)
            _Naimenovanje = Value
        End Set
    End Property

End Class
