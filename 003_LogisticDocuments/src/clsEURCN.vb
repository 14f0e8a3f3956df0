''' <summary>
''' Holds one document's values as plain properties behind the iDokument contract, together with a
''' line-item record and two typed collections. clsEURCN carries the header values the interface
''' requires, a fixed set of RUB string fields and a CT2BISCollection that is created on first read.
''' clsEURBIS is a flat record keyed by BrojDokumenta and RedniBroj. EURBISCollection and
''' CT2BISCollection wrap CollectionBase, accept only objects of exactly their element type, and
''' raise ItemAdded or ItemRemoved once an insert or removal has finished. Each record offers
''' Kopiraj and each collection offers Kopija, which calls Kopiraj on every element in list order.
''' </summary>
Public Class clsEURCN
    Implements Logistic.Documents.iDokument

    Private _BrojDokumenta As String = ""
    Private _BrojOriginalDokumenta As String = ""
    Private _OrgJedID As String = ""
    Private _KorisnikID As String = ""
    Private _Pozicija As String = ""
    Private _Opis As String = ""
    ''' <summary>
    ''' Every new instance starts at 6. Kopiraj copies the current value, so a copy keeps whatever
    ''' value its source had, not necessarily 6.
    ''' </summary>
    Private _VrstaDokumentaID As Integer = 6
    ''' <summary>
    ''' Has no initializer, so it holds its type's default value until a caller sets it.
    ''' </summary>
    Private _TipDokumenta As TipDokumenta
    ''' <summary>
    ''' Holds the default Date value until assigned; nothing here checks that a date was set.
    ''' </summary>
    Private _Datum As Date
    Private _Postupak As Integer
    Private _Posao As Integer
    Private _Ucitavanje As Boolean = False
    Private _Napomena As String = ""
    ''' <summary>
    ''' Nothing until assigned. The property stores and returns the caller's array reference, so
    ''' writing to the array's elements changes this document's value too.
    ''' </summary>
    Private _Izmena As Byte()
    Private _EPDStatus As Integer = 0
    Private _ERPStatus As Integer = 0

    ''' <summary>
    ''' Does no work of its own. Every starting value comes from the field initializers above.
    ''' </summary>
    Public Sub New()

    End Sub

    Public Property BrojDokumenta As String Implements IDokument.BrojDokumenta
        Get
            Return _BrojDokumenta
        End Get
        Set(value As String)
            _BrojDokumenta = value
        End Set
    End Property

    ''' <summary>
    ''' Stays empty on a new document. Kopiraj fills it on the copy with the source's BrojDokumenta.
    ''' </summary>
    Public Property BrojOriginalDokumenta As String Implements Documents.IDokument.BrojOriginalDokumenta
        Get
            Return _BrojOriginalDokumenta
        End Get
        Set(value As String)
            _BrojOriginalDokumenta = value
        End Set
    End Property

    Public Property Datum As Date Implements IDokument.Datum
        Get
            Return _Datum
        End Get
        Set(value As Date)
            _Datum = value
        End Set
    End Property

    Public Property KorisnikID As String Implements IDokument.KorisnikID
        Get
            Return _KorisnikID
        End Get
        Set(value As String)
            _KorisnikID = value
        End Set
    End Property

    Public Property Opis As String Implements IDokument.Opis
        Get
            Return _Opis
        End Get
        Set(value As String)
            _Opis = value
        End Set
    End Property

    Public Property OrgJedID As String Implements IDokument.OrgJedID
        Get
            Return _OrgJedID
        End Get
        Set(value As String)
            _OrgJedID = value
        End Set
    End Property

    Public Property Postupak As Integer Implements IDokument.Postupak
        Get
            Return _Postupak
        End Get
        Set(value As Integer)
            _Postupak = value
        End Set
    End Property

    Public Property Pozicija As String Implements IDokument.Pozicija
        Get
            Return _Pozicija
        End Get
        Set(value As String)
            _Pozicija = value
        End Set
    End Property

    Public Property TipDokumenta() As TipDokumenta Implements IDokument.TipDokumenta
        Get
            Return _TipDokumenta
        End Get
        Set(value As TipDokumenta)
            _TipDokumenta = value
        End Set
    End Property

    Public Property Ucitavanje As Boolean Implements IDokument.Ucitavanje
        Get
            Return _Ucitavanje
        End Get
        Set(value As Boolean)
            _Ucitavanje = value
        End Set
    End Property

    ''' <summary>
    ''' Not part of iDokument and not carried over by Kopiraj, so a copy starts back at 0.
    ''' </summary>
    Public Property EPDstatus As Integer
        Get
            Return _EPDStatus
        End Get
        Set(value As Integer)
            _EPDStatus = value
        End Set
    End Property

    Public Property VrstaDokumentaID As Integer Implements Documents.IDokument.VrstaDokumentaID
        Get
            Return _VrstaDokumentaID
        End Get
        Set(value As Integer)
            _VrstaDokumentaID = value
        End Set
    End Property

    ''' <summary>
    ''' Not part of iDokument. Kopiraj does not assign it, so a copy's note is empty.
    ''' </summary>
    Public Property Napomena As String
        Get
            Return _Napomena
        End Get
        Set(value As String)
            _Napomena = value
        End Set
    End Property

    ''' <summary>
    ''' Kopiraj does not assign it, so a copy has no array here.
    ''' </summary>
    Public Property Izmena As Byte()
        Get
            Return _Izmena
        End Get
        Set(value As Byte())
            _Izmena = value
        End Set
    End Property

    ''' <summary>
    ''' All RUB fields start as empty strings, so reads return "" rather than Nothing unless a
    ''' caller assigns Nothing. The RUB3 group has P1 to P5 and then P11 to P15. Kopiraj copies each
    ''' field by name, so any field added here must also be added there or copies will silently lose
    ''' it.
    ''' </summary>
    Private _RUB1P1 As String = ""
    Private _RUB1P2 As String = ""
    Private _RUB1P3 As String = ""
    Private _RUB1P4 As String = ""
    Private _RUB2P1 As String = ""
    Private _RUB2P2 As String = ""
    Private _RUB2P3 As String = ""
    Private _RUB2P4 As String = ""
    Private _RUB3P1 As String = ""
    Private _RUB3P2 As String = ""
    Private _RUB3P3 As String = ""
    Private _RUB3P4 As String = ""
    Private _RUB3P5 As String = ""
    Private _RUB3P11 As String = ""
    Private _RUB3P12 As String = ""
    Private _RUB3P13 As String = ""
    Private _RUB3P14 As String = ""
    Private _RUB3P15 As String = ""
    Private _RUB4P1 As String = ""
    Private _RUB4P2 As String = ""
    Private _RUB4P3 As String = ""
    Private _RUB4P4 As String = ""
    Private _RUB4P5 As String = ""
    Private _RUB4P6 As String = ""
    ''' <summary>
    ''' The RUB0 fields sit between RUB4 and RUB5 here. Their order only matters in that Kopiraj
    ''' lists every field by name.
    ''' </summary>
    Private _RUB0P1 As String = ""
    Private _RUB0P2 As String = ""
    Private _RUB5P1 As String = ""
    Private _RUB5P2 As String = ""
    Private _RUB5P3 As String = ""
    Private _RUB5P4 As String = ""
    Private _RUB5P5 As String = ""
    Private _RUB5P6 As String = ""
    Private _RUB6P1 As String = ""
    Private _RUB7P1 As String = ""
    Private _RUB8P1 As String = ""
    Private _RUB9P1 As String = ""
    Private _RUB10P1 As String = ""
    Private _RUB11P1 As String = ""
    Private _RUB12P1 As String = ""
    Private _RUB13P1 As String = ""
    Private _RUB13P2 As String = ""
    Private _RUB13P3 As String = ""
    Private _RUB13P4 As String = ""
    Private _RUB13P5 As String = ""
    Private _RUB14P1 As String = ""
    Private _RUB14P2 As String = ""
    Private _RUB14P3 As String = ""
    Private _RUB14P4 As String = ""
    Private _RUB14P5 As String = ""
    Private _RUB14P6 As String = ""
    Private _RUB14P7 As String = ""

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

    Public Property RUB2P1 As String
        Get
            Return _RUB2P1
        End Get
        Set(value As String)
            _RUB2P1 = value
        End Set
    End Property

    Public Property RUB2P2 As String
        Get
            Return _RUB2P2
        End Get
        Set(value As String)
            _RUB2P2 = value
        End Set
    End Property

    Public Property RUB2P3 As String
        Get
            Return _RUB2P3
        End Get
        Set(value As String)
            _RUB2P3 = value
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

    Public Property RUB3P2 As String
        Get
            Return _RUB3P2
        End Get
        Set(value As String)
            _RUB3P2 = value
        End Set
    End Property

    Public Property RUB3P3 As String
        Get
            Return _RUB3P3
        End Get
        Set(value As String)
            _RUB3P3 = value
        End Set
    End Property

    Public Property RUB3P4 As String
        Get
            Return _RUB3P4
        End Get
        Set(value As String)
            _RUB3P4 = value
        End Set
    End Property

    Public Property RUB3P5 As String
        Get
            Return _RUB3P5
        End Get
        Set(value As String)
            _RUB3P5 = value
        End Set
    End Property

    Public Property RUB3P11 As String
        Get
            Return _RUB3P11
        End Get
        Set(value As String)
            _RUB3P11 = value
        End Set
    End Property

    Public Property RUB3P12 As String
        Get
            Return _RUB3P12
        End Get
        Set(value As String)
            _RUB3P12 = value
        End Set
    End Property

    Public Property RUB3P13 As String
        Get
            Return _RUB3P13
        End Get
        Set(value As String)
            _RUB3P13 = value
        End Set
    End Property

    Public Property RUB3P14 As String
        Get
            Return _RUB3P14
        End Get
        Set(value As String)
            _RUB3P14 = value
        End Set
    End Property

    Public Property RUB3P15 As String
        Get
            Return _RUB3P15
        End Get
        Set(value As String)
            _RUB3P15 = value
        End Set
    End Property

    Public Property RUB2P4 As String
        Get
            Return _RUB2P4
        End Get
        Set(value As String)
            _RUB2P4 = value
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

    Public Property RUB4P2 As String
        Get
            Return _RUB4P2
        End Get
        Set(value As String)
            _RUB4P2 = value
        End Set
    End Property

    Public Property RUB4P3 As String
        Get
            Return _RUB4P3
        End Get
        Set(value As String)
            _RUB4P3 = value
        End Set
    End Property

    Public Property RUB4P4 As String
        Get
            Return _RUB4P4
        End Get
        Set(value As String)
            _RUB4P4 = value
        End Set
    End Property

    Public Property RUB4P5 As String
        Get
            Return _RUB4P5
        End Get
        Set(value As String)
            _RUB4P5 = value
        End Set
    End Property

    Public Property RUB4P6 As String
        Get
            Return _RUB4P6
        End Get
        Set(value As String)
            _RUB4P6 = value
        End Set
    End Property

    Public Property RUB0P1 As String
        Get
            Return _RUB0P1
        End Get
        Set(value As String)
            _RUB0P1 = value
        End Set
    End Property

    Public Property RUB0P2 As String
        Get
            Return _RUB0P2
        End Get
        Set(value As String)
            _RUB0P2 = value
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

    Public Property RUB5P2 As String
        Get
            Return _RUB5P2
        End Get
        Set(value As String)
            _RUB5P2 = value
        End Set
    End Property

    Public Property RUB5P3 As String
        Get
            Return _RUB5P3
        End Get
        Set(value As String)
            _RUB5P3 = value
        End Set
    End Property

    Public Property RUB5P4 As String
        Get
            Return _RUB5P4
        End Get
        Set(value As String)
            _RUB5P4 = value
        End Set
    End Property

    Public Property RUB5P5 As String
        Get
            Return _RUB5P5
        End Get
        Set(value As String)
            _RUB5P5 = value
        End Set
    End Property

    Public Property RUB5P6 As String
        Get
            Return _RUB5P6
        End Get
        Set(value As String)
            _RUB5P6 = value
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

    Public Property RUB7P1 As String
        Get
            Return _RUB7P1
        End Get
        Set(value As String)
            _RUB7P1 = value
        End Set
    End Property

    Public Property RUB8P1 As String
        Get
            Return _RUB8P1
        End Get
        Set(value As String)
            _RUB8P1 = value
        End Set
    End Property

    Public Property RUB9P1 As String
        Get
            Return _RUB9P1
        End Get
        Set(value As String)
            _RUB9P1 = value
        End Set
    End Property

    Public Property RUB10P1 As String
        Get
            Return _RUB10P1
        End Get
        Set(value As String)
            _RUB10P1 = value
        End Set
    End Property

    Public Property RUB11P1 As String
        Get
            Return _RUB11P1
        End Get
        Set(value As String)
            _RUB11P1 = value
        End Set
    End Property

    Public Property RUB12P1 As String
        Get
            Return _RUB12P1
        End Get
        Set(value As String)
            _RUB12P1 = value
        End Set
    End Property

    Public Property RUB13P1 As String
        Get
            Return _RUB13P1
        End Get
        Set(value As String)
            _RUB13P1 = value
        End Set
    End Property


    Public Property RUB13P2 As String
        Get
            Return _RUB13P2
        End Get
        Set(value As String)
            _RUB13P2 = value
        End Set
    End Property

    Public Property RUB13P3 As String
        Get
            Return _RUB13P3
        End Get
        Set(value As String)
            _RUB13P3 = value
        End Set
    End Property

    Public Property RUB13P4 As String
        Get
            Return _RUB13P4
        End Get
        Set(value As String)
            _RUB13P4 = value
        End Set
    End Property

    Public Property RUB13P5 As String
        Get
            Return _RUB13P5
        End Get
        Set(value As String)
            _RUB13P5 = value
        End Set
    End Property

    Public Property RUB14P1 As String
        Get
            Return _RUB14P1
        End Get
        Set(value As String)
            _RUB14P1 = value
        End Set
    End Property

    Public Property RUB14P2 As String
        Get
            Return _RUB14P2
        End Get
        Set(value As String)
            _RUB14P2 = value
        End Set
    End Property

    Public Property RUB14P3 As String
        Get
            Return _RUB14P3
        End Get
        Set(value As String)
            _RUB14P3 = value
        End Set
    End Property

    Public Property RUB14P4 As String
        Get
            Return _RUB14P4
        End Get
        Set(value As String)
            _RUB14P4 = value
        End Set
    End Property

    Public Property RUB14P5 As String
        Get
            Return _RUB14P5
        End Get
        Set(value As String)
            _RUB14P5 = value
        End Set
    End Property

    Public Property RUB14P6 As String
        Get
            Return _RUB14P6
        End Get
        Set(value As String)
            _RUB14P6 = value
        End Set
    End Property

    Public Property RUB14P7 As String
        Get
            Return _RUB14P7
        End Get
        Set(value As String)
            _RUB14P7 = value
        End Set
    End Property

    ''' <summary>
    ''' Stays Nothing until the property is first read or assigned.
    ''' </summary>
    Private _CT2BIS As CT2BISCollection
    Public Property CT2BIS As CT2BISCollection
        Get
            ' Creates an empty collection on first read, so the getter never returns Nothing.
            ' Assigning Nothing through the setter only means the next read creates a new empty
            ' collection, and the earlier items are no longer reachable from this document.
            If _CT2BIS Is Nothing Then _CT2BIS = New CT2BISCollection
            Return _CT2BIS
        End Get
        Set(value As CT2BISCollection)
            _CT2BIS = value
        End Set
    End Property

    ''' <summary>
    ''' Builds a new document from this one rather than an exact clone. BrojDokumenta is blanked,
    ''' and the source's BrojDokumenta becomes the copy's BrojOriginalDokumenta. For example,
    ''' copying a document whose numbers are "A" and "B" gives a copy with "" and "A", so "B" is not
    ''' carried forward.
    ''' </summary>
    Public Function Kopiraj() As iDokument Implements Documents.IDokument.Kopiraj
        Dim doc As New clsEURCN

        doc.BrojDokumenta = ""
        doc.BrojOriginalDokumenta = Me.BrojDokumenta
        ' Copies the header values the interface exposes, so the copy keeps the same OrgJedID,
        ' user, position, kinds, date and procedure as its source.
        doc.OrgJedID = Me.OrgJedID
        doc.KorisnikID = Me.KorisnikID
        doc.Pozicija = Me.Pozicija
        doc.Opis = Me.Opis
        doc.VrstaDokumentaID = Me.VrstaDokumentaID
        doc.TipDokumenta = Me.TipDokumenta
        doc.Datum = Me.Datum
        doc.Postupak = Me.Postupak
        doc.Ucitavanje = Me.Ucitavanje
        ' Copies every RUB field one by one. Strings are immutable, so sharing the values means an
        ' edit to one document can never show up in the other.
        doc.RUB1P1 = Me.RUB1P1
        doc.RUB1P2 = Me.RUB1P2
        doc.RUB1P3 = Me.RUB1P3
        doc.RUB1P4 = Me.RUB1P4
        doc.RUB2P1 = Me.RUB2P1
        doc.RUB2P2 = Me.RUB2P2
        doc.RUB2P3 = Me.RUB2P3
        doc.RUB2P4 = Me.RUB2P4
        doc.RUB3P1 = Me.RUB3P1
        doc.RUB3P2 = Me.RUB3P2
        doc.RUB3P3 = Me.RUB3P3
        doc.RUB3P4 = Me.RUB3P4
        doc.RUB3P5 = Me.RUB3P5
        doc.RUB3P11 = Me.RUB3P11
        doc.RUB3P12 = Me.RUB3P12
        doc.RUB3P13 = Me.RUB3P13
        doc.RUB3P14 = Me.RUB3P14
        doc.RUB3P15 = Me.RUB3P15
        doc.RUB4P1 = Me.RUB4P1
        doc.RUB4P2 = Me.RUB4P2
        doc.RUB4P3 = Me.RUB4P3
        doc.RUB4P4 = Me.RUB4P4
        doc.RUB4P5 = Me.RUB4P5
        doc.RUB4P6 = Me.RUB4P6
        doc.RUB0P1 = Me.RUB0P1
        doc.RUB0P2 = Me.RUB0P2
        doc.RUB5P1 = Me.RUB5P1
        doc.RUB5P2 = Me.RUB5P2
        doc.RUB5P3 = Me.RUB5P3
        doc.RUB5P4 = Me.RUB5P4
        doc.RUB5P5 = Me.RUB5P5
        doc.RUB5P6 = Me.RUB5P6
        doc.RUB6P1 = Me.RUB6P1
        doc.RUB7P1 = Me.RUB7P1
        doc.RUB8P1 = Me.RUB8P1
        doc.RUB9P1 = Me.RUB9P1
        doc.RUB10P1 = Me.RUB10P1
        doc.RUB11P1 = Me.RUB11P1
        doc.RUB12P1 = Me.RUB12P1
        doc.RUB13P1 = Me.RUB13P1
        doc.RUB13P2 = Me.RUB13P2
        doc.RUB13P3 = Me.RUB13P3
        doc.RUB13P4 = Me.RUB13P4
        doc.RUB13P5 = Me.RUB13P5
        doc.RUB14P1 = Me.RUB14P1
        doc.RUB14P2 = Me.RUB14P2
        doc.RUB14P3 = Me.RUB14P3
        doc.RUB14P4 = Me.RUB14P4
        doc.RUB14P5 = Me.RUB14P5
        doc.RUB14P6 = Me.RUB14P6
        doc.RUB14P7 = Me.RUB14P7
        ' Napomena, Izmena, EPDstatus and CT2BIS are not assigned above, so the copy keeps their
        ' defaults. Its CT2BIS collection is created empty on first read, and nothing from the
        ' source's collection is copied.
        Return doc
    End Function
End Class

''' <summary>
''' Holds one flat record of string fields identified by BrojDokumenta and RedniBroj.
''' EURBISCollection stores these records and copies them.
''' </summary>
Public Class clsEURBIS
    Private _BrojDokumenta As String = ""
    ''' <summary>
    ''' Defaults to 0. Kopiraj does not carry it over.
    ''' </summary>
    Private _RedniBroj As Integer
    Private _RUB1P1 As String = ""
    Private _RUB1P2 As String = ""
    Private _RUB1P3 As String = ""
    Private _RUB1P4 As String = ""
    Private _RUB1P5 As String = ""
    Private _RUB2P1 As String = ""
    Private _RUB2P2 As String = ""
    Private _RUB2P3 As String = ""
    Private _RUB2P4 As String = ""
    Private _RUB2P5 As String = ""
    Private _RUB2P6 As String = ""
    Private _RUBSIG1 As String = ""
    Private _RUBSIG2 As String = ""

    Public Property BrojDokumenta As String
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

    Public Property RUB2P1 As String
        Get
            Return _RUB2P1
        End Get
        Set(value As String)
            _RUB2P1 = value
        End Set
    End Property

    Public Property RUB2P2 As String
        Get
            Return _RUB2P2
        End Get
        Set(value As String)
            _RUB2P2 = value
        End Set
    End Property

    Public Property RUB2P3 As String
        Get
            Return _RUB2P3
        End Get
        Set(value As String)
            _RUB2P3 = value
        End Set
    End Property

    Public Property RUB2P4 As String
        Get
            Return _RUB2P4
        End Get
        Set(value As String)
            _RUB2P4 = value
        End Set
    End Property

    Public Property RUB2P5 As String
        Get
            Return _RUB2P5
        End Get
        Set(value As String)
            _RUB2P5 = value
        End Set
    End Property

    Public Property RUB2P6 As String
        Get
            Return _RUB2P6
        End Get
        Set(value As String)
            _RUB2P6 = value
        End Set
    End Property

    Public Property RUBSIG1 As String
        Get
            Return _RUBSIG1
        End Get
        Set(value As String)
            _RUBSIG1 = value
        End Set
    End Property

    Public Property RUBSIG2 As String
        Get
            Return _RUBSIG2
        End Get
        Set(value As String)
            _RUBSIG2 = value
        End Set
    End Property

    ''' <summary>
    ''' Returns a new record with BrojDokumenta and every RUB and RUBSIG field copied. RedniBroj is
    ''' not assigned, so it stays 0: a record with RedniBroj 3 produces a copy with RedniBroj 0
    ''' until a caller renumbers it.
    ''' </summary>
    Public Function Kopiraj() As clsEURBIS
        Dim bis As New clsEURBIS

        bis.BrojDokumenta = Me.BrojDokumenta
        bis.RUB1P1 = Me.RUB1P1
        bis.RUB1P2 = Me.RUB1P2
        bis.RUB1P3 = Me.RUB1P3
        bis.RUB1P4 = Me.RUB1P4
        bis.RUB1P5 = Me.RUB1P5
        bis.RUB2P1 = Me.RUB2P1
        bis.RUB2P2 = Me.RUB2P2
        bis.RUB2P3 = Me.RUB2P3
        bis.RUB2P4 = Me.RUB2P4
        bis.RUB2P5 = Me.RUB2P5
        bis.RUB2P6 = Me.RUB2P6
        bis.RUBSIG1 = Me.RUBSIG1
        bis.RUBSIG2 = Me.RUBSIG2
        Return bis
    End Function
End Class

''' <summary>
''' Typed list of clsEURBIS built on CollectionBase. The On* overrides enforce the element type, and
''' the *Complete overrides raise the events.
''' </summary>
Public Class EURBISCollection
    Inherits System.Collections.CollectionBase
    ''' <summary>
    ''' Raised only from the *Complete hooks, so only after the list has actually changed. Replacing
    ''' an item through Item and calling Clear raise neither event.
    ''' </summary>
    Public Event ItemAdded(ByVal sender As Object)
    Public Event ItemRemoved(ByVal sender As Object)
    ''' <summary>
    ''' Goes through the base List, so an index outside 0 to Count-1 throws
    ''' ArgumentOutOfRangeException. Setting runs OnValidate and OnSet first, then replaces the item
    ''' without raising ItemAdded or ItemRemoved.
    ''' </summary>
    Default Public Property Item(ByVal index As Integer) As clsEURBIS
        Get
            Return CType(MyBase.List(index), clsEURBIS)
        End Get
        Set(ByVal value As clsEURBIS)
            MyBase.List(index) = value
        End Set
    End Property

    ''' <summary>
    ''' Returns the index where the item landed, which is the old Count. Nothing checks for
    ''' duplicates, so the same instance can be added twice and will then appear twice.
    ''' </summary>
    Public Function Add(ByVal value As clsEURBIS) As Integer
        Return MyBase.List.Add(value)
    End Function

    ''' <summary>
    ''' clsEURBIS does not override Equals, so matching is by reference. Two records with identical
    ''' fields are still different items, and a record not in the list gives -1.
    ''' </summary>
    Public Function IndexOf(ByVal value As clsEURBIS) As Integer
        Return MyBase.List.IndexOf(value)
    End Function

    ''' <summary>
    ''' Accepts indexes 0 to Count inclusive, with Count meaning append. Like Add, it raises
    ''' ItemAdded once the insert has finished.
    ''' </summary>
    Public Sub Insert(ByVal index As Integer, ByVal value As clsEURBIS)
        MyBase.List.Insert(index, value)
    End Sub

    ''' <summary>
    ''' Removes the first occurrence only. CollectionBase throws ArgumentException if the item is
    ''' not in the list, so callers should check Contains first when unsure.
    ''' </summary>
    Public Sub Remove(ByVal value As clsEURBIS)
        MyBase.List.Remove(value)
    End Sub

    Public Function Contains(ByVal value As clsEURBIS) As Boolean
        Return MyBase.List.Contains(value)
    End Function

    ''' <summary>
    ''' Compares the exact runtime type, so an instance of a class derived from clsEURBIS is
    ''' rejected. Calling GetType on Nothing throws NullReferenceException, so Nothing never gets
    ''' into the list. The check guards objects that arrive through the non-generic IList interface
    ''' as well.
    ''' </summary>
    Protected Overrides Sub OnInsert(ByVal index As Integer, ByVal value As Object)
        If value.GetType IsNot GetType(clsEURBIS) Then
            Throw New ArgumentException("value must be of type clsEURBIS.", "value")
        End If
    End Sub

    ''' <summary>
    ''' Runs before the item is taken out, so a rejected value leaves the list unchanged.
    ''' </summary>
    Protected Overrides Sub OnRemove(ByVal index As Integer, ByVal value As Object)
        If value.GetType IsNot GetType(clsEURBIS) Then
            Throw New ArgumentException("value must be of type clsEURBIS.", "value")
        End If
    End Sub

    ''' <summary>
    ''' Checks only the incoming value; the value being replaced is not inspected.
    ''' </summary>
    Protected Overrides Sub OnSet(ByVal index As Integer, ByVal oldValue As Object, ByVal newValue As Object)
        If newValue.GetType IsNot GetType(clsEURBIS) Then
            Throw New ArgumentException("value must be of type clsEURBIS.", "value")
        End If
    End Sub

    ''' <summary>
    ''' CollectionBase calls this before OnInsert, OnRemove and OnSet, so on those paths the same
    ''' type check runs twice. This message omits the parameter name that the others pass.
    ''' </summary>
    Protected Overrides Sub OnValidate(ByVal value As Object)
        If value.GetType IsNot GetType(clsEURBIS) Then
            Throw New ArgumentException("value must be of type clsEURBIS.")
        End If
    End Sub

    ''' <summary>
    ''' Calls the base first and then raises ItemAdded with the inserted item as sender. If a
    ''' handler throws, CollectionBase removes the item again and rethrows, so the list is
    ''' unchanged.
    ''' </summary>
    Protected Overrides Sub OnInsertComplete(ByVal index As Integer, ByVal value As Object)
        MyBase.OnInsertComplete(index, value)
        RaiseEvent ItemAdded(value)
    End Sub

    ''' <summary>
    ''' Raises ItemRemoved with the removed item. If a handler throws, CollectionBase puts the item
    ''' back at its index and rethrows.
    ''' </summary>
    Protected Overrides Sub OnRemoveComplete(ByVal index As Integer, ByVal value As Object)
        MyBase.OnRemoveComplete(index, value)
        RaiseEvent ItemRemoved(value)
    End Sub

    ''' <summary>
    ''' Produces a deep copy that keeps list order, with each element rebuilt by clsEURBIS.Kopiraj,
    ''' so every copied record has RedniBroj 0. The new collection has no event handlers attached,
    ''' so the caller must wire them again.
    ''' </summary>
    Public Function Kopija() As EURBISCollection
        Dim kol As New EURBISCollection
        For Each bis As clsEURBIS In List
            kol.Add(bis.Kopiraj)
        Next

        Return kol
    End Function
End Class

''' <summary>
''' Same typed-list pattern as EURBISCollection, but for clsCT2BIS. clsEURCN.CT2BIS exposes an
''' instance of this collection.
''' </summary>
Public Class CT2BISCollection
    Inherits System.Collections.CollectionBase
    Public Event ItemAdded(ByVal sender As Object)
    Public Event ItemRemoved(ByVal sender As Object)
    ''' <summary>
    ''' An index outside 0 to Count-1 throws from the base list. Setting goes through OnValidate and
    ''' OnSet and raises no event.
    ''' </summary>
    Default Public Property Item(ByVal index As Integer) As clsCT2BIS
        Get
            Return CType(MyBase.List(index), clsCT2BIS)
        End Get
        Set(ByVal value As clsCT2BIS)
            MyBase.List(index) = value
        End Set
    End Property

    ''' <summary>
    ''' Returns the new item's index. Duplicates are allowed, and ItemAdded fires once the add has
    ''' finished.
    ''' </summary>
    Public Function Add(ByVal value As clsCT2BIS) As Integer
        Return MyBase.List.Add(value)
    End Function

    Public Function IndexOf(ByVal value As clsCT2BIS) As Integer
        Return MyBase.List.IndexOf(value)
    End Function

    Public Sub Insert(ByVal index As Integer, ByVal value As clsCT2BIS)
        MyBase.List.Insert(index, value)
    End Sub

    ''' <summary>
    ''' Removes the first matching occurrence. CollectionBase throws ArgumentException when the item
    ''' is absent.
    ''' </summary>
    Public Sub Remove(ByVal value As clsCT2BIS)
        MyBase.List.Remove(value)
    End Sub

    Public Function Contains(ByVal value As clsCT2BIS) As Boolean
        Return MyBase.List.Contains(value)
    End Function

    ''' <summary>
    ''' Uses an exact type match, so derived types are rejected. A Nothing value throws
    ''' NullReferenceException from GetType before the list changes.
    ''' </summary>
    Protected Overrides Sub OnInsert(ByVal index As Integer, ByVal value As Object)
        If value.GetType IsNot GetType(clsCT2BIS) Then
            Throw New ArgumentException("value must be of type clsCT2BIS.", "value")
        End If
    End Sub

    Protected Overrides Sub OnRemove(ByVal index As Integer, ByVal value As Object)
        If value.GetType IsNot GetType(clsCT2BIS) Then
            Throw New ArgumentException("value must be of type clsCT2BIS.", "value")
        End If
    End Sub

    ''' <summary>
    ''' Validates only the incoming item.
    ''' </summary>
    Protected Overrides Sub OnSet(ByVal index As Integer, ByVal oldValue As Object, ByVal newValue As Object)
        If newValue.GetType IsNot GetType(clsCT2BIS) Then
            Throw New ArgumentException("value must be of type clsCT2BIS.", "value")
        End If
    End Sub

    ''' <summary>
    ''' Runs ahead of the insert, remove and set hooks, so those paths check the type twice.
    ''' </summary>
    Protected Overrides Sub OnValidate(ByVal value As Object)
        If value.GetType IsNot GetType(clsCT2BIS) Then
            Throw New ArgumentException("value must be of type clsCT2BIS.")
        End If
    End Sub

    ''' <summary>
    ''' Raises ItemAdded after the base hook. An exception from a handler makes CollectionBase undo
    ''' the insert.
    ''' </summary>
    Protected Overrides Sub OnInsertComplete(ByVal index As Integer, ByVal value As Object)
        MyBase.OnInsertComplete(index, value)
        RaiseEvent ItemAdded(value)
    End Sub

    ''' <summary>
    ''' Raises ItemRemoved after the base hook. An exception from a handler makes CollectionBase
    ''' reinsert the item.
    ''' </summary>
    Protected Overrides Sub OnRemoveComplete(ByVal index As Integer, ByVal value As Object)
        MyBase.OnRemoveComplete(index, value)
        RaiseEvent ItemRemoved(value)
    End Sub

    ''' <summary>
    ''' Builds a new collection in the same order from each element's Kopiraj result.
    ''' clsEURCN.Kopiraj does not call this, so a copied document starts with an empty CT2BIS
    ''' collection unless a caller assigns one.
    ''' </summary>
    Public Function Kopija() As CT2BISCollection
        Dim kol As New CT2BISCollection
        For Each ct2 As clsCT2BIS In List
            kol.Add(ct2.Kopiraj)
        Next

        Return kol
    End Function
End Class
