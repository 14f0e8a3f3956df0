' Holds one FBL document in memory: header values that other document classes share through
' iDokument, and a flat set of string fields named R<n>P<m>, grouped by the first number from R1
' to R18. Callers fill the document through property setters that store values unchanged and read
' it back through the getters, and the class performs no checks or conversions. Kopiraj creates a
' new instance and copies every header value, including the remarks, byte array and status, plus
' every R field, so the copy matches the source field for field. After copying, the byte array is
' shared by reference between the two documents.
#Region "FBL"
''' <summary>
''' Only members with an Implements clause are visible through iDokument, so EPDstatus, Napomena,
''' Izmena and all R properties need a clsFBL reference.
''' </summary>
Public Class clsFBL
    Implements iDokument

#Region "Deklaracija promenljivih"
    ''' <summary>
    ''' Every string field starts as "" rather than Nothing, so a new document returns empty strings
    ''' from all its string getters until a setter stores something else.
    ''' </summary>
    Private _BrojDokumenta As String = ""
    Private _BrojOriginalDokumenta As String = ""
    Private _OrgJedID As String = ""
    Private _KorisnikID As String = ""
    Private _Pozicija As String = ""
    Private _Opis As String = ""
    ''' <summary>
    ''' Each new instance starts with 8 here, and Kopiraj copies the current value, so a copy keeps
    ''' whatever the source holds even if a caller replaced the 8.
    ''' </summary>
    Private _VrstaDokumentaID As Integer = 8
    ''' <summary>
    ''' _TipDokumenta, _Datum and _Postupak have no initializer and start at their type defaults:
    ''' the enum's zero value, Date.MinValue and 0.
    ''' </summary>
    Private _TipDokumenta As Logistic.Documents.TipDokumenta
    Private _Datum As Date
    Private _Postupak As Integer
    Private _Posao As Integer
    ''' <summary>
    ''' False until a caller sets it, and nothing in this class reads or changes it.
    ''' </summary>
    Private _Ucitavanje As Boolean = False
    Private _Napomena As String = ""
    ''' <summary>
    ''' Unlike the string fields, this starts as Nothing, so readers of Izmena on a fresh document
    ''' must handle a null array.
    ''' </summary>
    Private _Izmena As Byte()
    ''' <summary>
    ''' Starts at 0 and is reachable only through EPDstatus, outside the interface.
    ''' </summary>
    Private _EPDStatus As Integer = 0

    ''' <summary>
    ''' Groups R1, R2 and R3 hold five fields each, P1 to P5.
    ''' </summary>
    Private _R1P1 As String = ""
    Private _R1P2 As String = ""
    Private _R1P3 As String = ""
    Private _R1P4 As String = ""
    Private _R1P5 As String = ""
    Private _R2P1 As String = ""
    Private _R2P2 As String = ""
    Private _R2P3 As String = ""
    Private _R2P4 As String = ""
    Private _R2P5 As String = ""
    Private _R3P1 As String = ""
    Private _R3P2 As String = ""
    Private _R3P3 As String = ""
    Private _R3P4 As String = ""
    Private _R3P5 As String = ""
    ''' <summary>
    ''' R4 holds thirteen fields, R4P1 to R4P13.
    ''' </summary>
    Private _R4P1 As String = ""
    Private _R4P2 As String = ""
    Private _R4P3 As String = ""
    Private _R4P4 As String = ""
    Private _R4P5 As String = ""
    Private _R4P6 As String = ""
    Private _R4P7 As String = ""
    Private _R4P8 As String = ""
    Private _R4P9 As String = ""
    Private _R4P10 As String = ""
    Private _R4P11 As String = ""
    Private _R4P12 As String = ""
    Private _R4P13 As String = ""

    ''' <summary>
    ''' R5 to R8 each hold a single field, and numbering then resumes at R10, with no group numbered
    ''' 9 declared.
    ''' </summary>
    Private _R5P1 As String = ""
    Private _R6P1 As String = ""
    Private _R7P1 As String = ""
    Private _R8P1 As String = ""

    ''' <summary>
    ''' R10 holds twenty fields, R10P1 to R10P20, the largest group in the class.
    ''' </summary>
    Private _R10P1 As String = ""
    Private _R10P2 As String = ""
    Private _R10P3 As String = ""
    Private _R10P4 As String = ""
    Private _R10P5 As String = ""
    Private _R10P6 As String = ""
    Private _R10P7 As String = ""
    Private _R10P8 As String = ""
    Private _R10P9 As String = ""
    Private _R10P10 As String = ""
    Private _R10P11 As String = ""
    Private _R10P12 As String = ""
    Private _R10P13 As String = ""
    Private _R10P14 As String = ""
    Private _R10P15 As String = ""
    Private _R10P16 As String = ""
    Private _R10P17 As String = ""
    Private _R10P18 As String = ""
    Private _R10P19 As String = ""
    Private _R10P20 As String = ""

    ''' <summary>
    ''' The remaining groups are small: R11 and R15 have two fields each, R17 three, R18 five, and
    ''' R12, R13, R14 and R16 one each. Together with the groups above, that gives 68 R fields.
    ''' </summary>
    Private _R11P1 As String = ""
    Private _R11P2 As String = ""

    Private _R12P1 As String = ""

    Private _R13P1 As String = ""

    Private _R14P1 As String = ""

    Private _R15P1 As String = ""
    Private _R15P2 As String = ""

    Private _R16P1 As String = ""

    Private _R17P1 As String = ""
    Private _R17P2 As String = ""
    Private _R17P3 As String = ""

    Private _R18P1 As String = ""
    Private _R18P2 As String = ""
    Private _R18P3 As String = ""
    Private _R18P4 As String = ""
    Private _R18P5 As String = ""

#End Region
#Region "Properties"
    ''' <summary>
    ''' Every header property here stores and returns its value unchanged, with no check for
    ''' Nothing, length or format.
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
    ''' <summary>
    ''' Date is a value type, so Datum can never be Nothing, and an unset date reads back as
    ''' Date.MinValue rather than failing.
    ''' </summary>
    Public Property Datum() As Date Implements Logistic.Documents.iDokument.Datum
        Get
            Return _Datum
        End Get
        Set(ByVal Value As Date)
            _Datum = Value
        End Set
    End Property
    ''' <summary>
    ''' This setter omits ByVal, which Visual Basic assumes by default, so it behaves exactly like
    ''' the other setters. The property has no Implements clause and is invisible through iDokument.
    ''' </summary>
    Public Property EPDstatus() As Integer
        Get
            Return _EPDStatus
        End Get
        Set(Value As Integer)
            _EPDStatus = Value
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
    ''' <summary>
    ''' Reads 0 until a caller assigns a value, since the field has no initializer.
    ''' </summary>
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
    ''' <summary>
    ''' The class never sets this itself, so a new instance reports the enum's zero value until a
    ''' caller assigns one.
    ''' </summary>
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
    ''' The setter can overwrite the default 8 with any integer, and nothing here restricts the
    ''' range.
    ''' </summary>
    Public Property VrstaDokumentaID() As Integer Implements Logistic.Documents.iDokument.VrstaDokumentaID
        Get
            Return _VrstaDokumentaID
        End Get
        Set(ByVal Value As Integer)
            _VrstaDokumentaID = Value
        End Set
    End Property

    ''' <summary>
    ''' Napomena is not part of iDokument, so it is reachable only through a clsFBL reference.
    ''' </summary>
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
    ''' Each R property is a plain pass-through. The setter accepts Nothing, and the getter then
    ''' returns Nothing instead of the "" default, so readers that expect a string should guard for
    ''' it.
    ''' </summary>
    Public Property R1P1() As String
        Get
            Return _R1P1
        End Get
        Set(ByVal Value As String)
            _R1P1 = Value
        End Set
    End Property
    Public Property R1P2() As String
        Get
            Return _R1P2
        End Get
        Set(ByVal Value As String)
            _R1P2 = Value
        End Set
    End Property
    Public Property R1P3() As String
        Get
            Return _R1P3
        End Get
        Set(ByVal Value As String)
            _R1P3 = Value
        End Set
    End Property
    Public Property R1P4() As String
        Get
            Return _R1P4
        End Get
        Set(ByVal Value As String)
            _R1P4 = Value
        End Set
    End Property
    Public Property R1P5() As String
        Get
            Return _R1P5
        End Get
        Set(ByVal Value As String)
            _R1P5 = Value
        End Set
    End Property
    Public Property R2P1() As String
        Get
            Return _R2P1
        End Get
        Set(ByVal Value As String)
            _R2P1 = Value
        End Set
    End Property
    Public Property R2P2() As String
        Get
            Return _R2P2
        End Get
        Set(ByVal Value As String)
            _R2P2 = Value
        End Set
    End Property
    Public Property R2P3() As String
        Get
            Return _R2P3
        End Get
        Set(ByVal Value As String)
            _R2P3 = Value
        End Set
    End Property
    Public Property R2P4() As String
        Get
            Return _R2P4
        End Get
        Set(ByVal Value As String)
            _R2P4 = Value
        End Set
    End Property
    Public Property R2P5() As String
        Get
            Return _R2P5
        End Get
        Set(ByVal Value As String)
            _R2P5 = Value
        End Set
    End Property
    Public Property R3P1() As String
        Get
            Return _R3P1
        End Get
        Set(ByVal Value As String)
            _R3P1 = Value
        End Set
    End Property
    Public Property R3P2() As String
        Get
            Return _R3P2
        End Get
        Set(ByVal Value As String)
            _R3P2 = Value
        End Set
    End Property
    Public Property R3P3() As String
        Get
            Return _R3P3
        End Get
        Set(ByVal Value As String)
            _R3P3 = Value
        End Set
    End Property
    Public Property R3P4() As String
        Get
            Return _R3P4
        End Get
        Set(ByVal Value As String)
            _R3P4 = Value
        End Set
    End Property
    Public Property R3P5() As String
        Get
            Return _R3P5
        End Get
        Set(ByVal Value As String)
            _R3P5 = Value
        End Set
    End Property
    ''' <summary>
    ''' The thirteen R4 properties follow the same pass-through pattern, R4P1 to R4P13 in order.
    ''' </summary>
    Public Property R4P1() As String
        Get
            Return _R4P1
        End Get
        Set(ByVal Value As String)
            _R4P1 = Value
        End Set
    End Property
    Public Property R4P2() As String
        Get
            Return _R4P2
        End Get
        Set(ByVal Value As String)
            _R4P2 = Value
        End Set
    End Property
    Public Property R4P3() As String
        Get
            Return _R4P3
        End Get
        Set(ByVal Value As String)
            _R4P3 = Value
        End Set
    End Property
    Public Property R4P4() As String
        Get
            Return _R4P4
        End Get
        Set(ByVal Value As String)
            _R4P4 = Value
        End Set
    End Property
    Public Property R4P5() As String
        Get
            Return _R4P5
        End Get
        Set(ByVal Value As String)
            _R4P5 = Value
        End Set
    End Property
    Public Property R4P6() As String
        Get
            Return _R4P6
        End Get
        Set(ByVal Value As String)
            _R4P6 = Value
        End Set
    End Property
    Public Property R4P7() As String
        Get
            Return _R4P7
        End Get
        Set(ByVal Value As String)
            _R4P7 = Value
        End Set
    End Property
    Public Property R4P8() As String
        Get
            Return _R4P8
        End Get
        Set(ByVal Value As String)
            _R4P8 = Value
        End Set
    End Property
    Public Property R4P9() As String
        Get
            Return _R4P9
        End Get
        Set(ByVal Value As String)
            _R4P9 = Value
        End Set
    End Property
    Public Property R4P10() As String
        Get
            Return _R4P10
        End Get
        Set(ByVal Value As String)
            _R4P10 = Value
        End Set
    End Property
    Public Property R4P11() As String
        Get
            Return _R4P11
        End Get
        Set(ByVal Value As String)
            _R4P11 = Value
        End Set
    End Property
    Public Property R4P12() As String
        Get
            Return _R4P12
        End Get
        Set(ByVal Value As String)
            _R4P12 = Value
        End Set
    End Property
    Public Property R4P13() As String
        Get
            Return _R4P13
        End Get
        Set(ByVal Value As String)
            _R4P13 = Value
        End Set
    End Property

    ''' <summary>
    ''' R5 to R8 expose one property each, and the next group is R10.
    ''' </summary>
    Public Property R5P1() As String
        Get
            Return _R5P1
        End Get
        Set(ByVal Value As String)
            _R5P1 = Value
        End Set
    End Property
    Public Property R6P1() As String
        Get
            Return _R6P1
        End Get
        Set(ByVal Value As String)
            _R6P1 = Value
        End Set
    End Property
    Public Property R7P1() As String
        Get
            Return _R7P1
        End Get
        Set(ByVal Value As String)
            _R7P1 = Value
        End Set
    End Property
    Public Property R8P1() As String
        Get
            Return _R8P1
        End Get
        Set(ByVal Value As String)
            _R8P1 = Value
        End Set
    End Property

    ''' <summary>
    ''' The twenty R10 properties run from R10P1 to R10P20, each backed by its own field.
    ''' </summary>
    Public Property R10P1() As String
        Get
            Return _R10P1
        End Get
        Set(ByVal Value As String)
            _R10P1 = Value
        End Set
    End Property
    Public Property R10P2() As String
        Get
            Return _R10P2
        End Get
        Set(ByVal Value As String)
            _R10P2 = Value
        End Set
    End Property
    Public Property R10P3() As String
        Get
            Return _R10P3
        End Get
        Set(ByVal Value As String)
            _R10P3 = Value
        End Set
    End Property
    Public Property R10P4() As String
        Get
            Return _R10P4
        End Get
        Set(ByVal Value As String)
            _R10P4 = Value
        End Set
    End Property
    Public Property R10P5() As String
        Get
            Return _R10P5
        End Get
        Set(ByVal Value As String)
            _R10P5 = Value
        End Set
    End Property
    Public Property R10P6() As String
        Get
            Return _R10P6
        End Get
        Set(ByVal Value As String)
            _R10P6 = Value
        End Set
    End Property
    Public Property R10P7() As String
        Get
            Return _R10P7
        End Get
        Set(ByVal Value As String)
            _R10P7 = Value
        End Set
    End Property
    Public Property R10P8() As String
        Get
            Return _R10P8
        End Get
        Set(ByVal Value As String)
            _R10P8 = Value
        End Set
    End Property
    Public Property R10P9() As String
        Get
            Return _R10P9
        End Get
        Set(ByVal Value As String)
            _R10P9 = Value
        End Set
    End Property
    Public Property R10P10() As String
        Get
            Return _R10P10
        End Get
        Set(ByVal Value As String)
            _R10P10 = Value
        End Set
    End Property
    Public Property R10P11() As String
        Get
            Return _R10P11
        End Get
        Set(ByVal Value As String)
            _R10P11 = Value
        End Set
    End Property
    Public Property R10P12() As String
        Get
            Return _R10P12
        End Get
        Set(ByVal Value As String)
            _R10P12 = Value
        End Set
    End Property
    Public Property R10P13() As String
        Get
            Return _R10P13
        End Get
        Set(ByVal Value As String)
            _R10P13 = Value
        End Set
    End Property
    Public Property R10P14() As String
        Get
            Return _R10P14
        End Get
        Set(ByVal Value As String)
            _R10P14 = Value
        End Set
    End Property
    Public Property R10P15() As String
        Get
            Return _R10P15
        End Get
        Set(ByVal Value As String)
            _R10P15 = Value
        End Set
    End Property
    Public Property R10P16() As String
        Get
            Return _R10P16
        End Get
        Set(ByVal Value As String)
            _R10P16 = Value
        End Set
    End Property
    Public Property R10P17() As String
        Get
            Return _R10P17
        End Get
        Set(ByVal Value As String)
            _R10P17 = Value
        End Set
    End Property
    Public Property R10P18() As String
        Get
            Return _R10P18
        End Get
        Set(ByVal Value As String)
            _R10P18 = Value
        End Set
    End Property
    Public Property R10P19() As String
        Get
            Return _R10P19
        End Get
        Set(ByVal Value As String)
            _R10P19 = Value
        End Set
    End Property
    Public Property R10P20() As String
        Get
            Return _R10P20
        End Get
        Set(ByVal Value As String)
            _R10P20 = Value
        End Set
    End Property

    ''' <summary>
    ''' From R11 onward the groups are small, and each property still maps one to one to its field.
    ''' </summary>
    Public Property R11P1() As String
        Get
            Return _R11P1
        End Get
        Set(ByVal Value As String)
            _R11P1 = Value
        End Set
    End Property
    Public Property R11P2() As String
        Get
            Return _R11P2
        End Get
        Set(ByVal Value As String)
            _R11P2 = Value
        End Set
    End Property
    Public Property R12P1() As String
        Get
            Return _R12P1
        End Get
        Set(ByVal Value As String)
            _R12P1 = Value
        End Set
    End Property
    Public Property R13P1() As String
        Get
            Return _R13P1
        End Get
        Set(ByVal Value As String)
            _R13P1 = Value
        End Set
    End Property
    Public Property R14P1() As String
        Get
            Return _R14P1
        End Get
        Set(ByVal Value As String)
            _R14P1 = Value
        End Set
    End Property
    Public Property R15P1() As String
        Get
            Return _R15P1
        End Get
        Set(ByVal Value As String)
            _R15P1 = Value
        End Set
    End Property
    Public Property R15P2() As String
        Get
            Return _R15P2
        End Get
        Set(ByVal Value As String)
            _R15P2 = Value
        End Set
    End Property

    Public Property R16P1() As String
        Get
            Return _R16P1
        End Get
        Set(ByVal Value As String)
            _R16P1 = Value
        End Set
    End Property

    Public Property R17P1() As String
        Get
            Return _R17P1
        End Get
        Set(ByVal Value As String)
            _R17P1 = Value
        End Set
    End Property
    Public Property R17P2() As String
        Get
            Return _R17P2
        End Get
        Set(ByVal Value As String)
            _R17P2 = Value
        End Set
    End Property
    Public Property R17P3() As String
        Get
            Return _R17P3
        End Get
        Set(ByVal Value As String)
            _R17P3 = Value
        End Set
    End Property

    ''' <summary>
    ''' R18 is the last group, with five properties, R18P1 to R18P5.
    ''' </summary>
    Public Property R18P1() As String
        Get
            Return _R18P1
        End Get
        Set(ByVal Value As String)
            _R18P1 = Value
        End Set
    End Property
    Public Property R18P2() As String
        Get
            Return _R18P2
        End Get
        Set(ByVal Value As String)
            _R18P2 = Value
        End Set
    End Property
    Public Property R18P3() As String
        Get
            Return _R18P3
        End Get
        Set(ByVal Value As String)
            _R18P3 = Value
        End Set
    End Property
    Public Property R18P4() As String
        Get
            Return _R18P4
        End Get
        Set(ByVal Value As String)
            _R18P4 = Value
        End Set
    End Property
    Public Property R18P5() As String
        Get
            Return _R18P5
        End Get
        Set(ByVal Value As String)
            _R18P5 = Value
        End Set
    End Property

#End Region

    ''' <summary>
    ''' The copy is returned typed as iDokument, so a caller must cast it to clsFBL to read its R
    ''' values, Napomena, Izmena or EPDstatus.
    ''' </summary>
    Public Function Kopiraj() As iDokument Implements iDokument.Kopiraj
        ' The new instance starts with every field default, including VrstaDokumentaID 8, before
        ' the assignments below overwrite them.
        Dim res As New clsFBL()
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
        ' These three members are not part of iDokument but are still copied here, so the copy
        ' keeps the source's remarks, byte array and status.
        res.Napomena = Me.Napomena
        ' Only the array reference is copied, so both documents hold the same Byte array: changing
        ' an element through one shows in the other, while assigning a new array to either leaves
        ' the other unaffected.
        res.Izmena = Me.Izmena
        res.EPDstatus = Me.EPDstatus

        ' Every R property is copied group by group in declaration order, 68 in all. A newly added
        ' R field needs its own line here, or the copy keeps "" for it.
        res.R1P1 = Me.R1P1
        res.R1P2 = Me.R1P2
        res.R1P3 = Me.R1P3
        res.R1P4 = Me.R1P4
        res.R1P5 = Me.R1P5

        res.R2P1 = Me.R2P1
        res.R2P2 = Me.R2P2
        res.R2P3 = Me.R2P3
        res.R2P4 = Me.R2P4
        res.R2P5 = Me.R2P5

        res.R3P1 = Me.R3P1
        res.R3P2 = Me.R3P2
        res.R3P3 = Me.R3P3
        res.R3P4 = Me.R3P4
        res.R3P5 = Me.R3P5

        res.R4P1 = Me.R4P1
        res.R4P2 = Me.R4P2
        res.R4P3 = Me.R4P3
        res.R4P4 = Me.R4P4
        res.R4P5 = Me.R4P5
        res.R4P6 = Me.R4P6
        res.R4P7 = Me.R4P7
        res.R4P8 = Me.R4P8
        res.R4P9 = Me.R4P9
        res.R4P10 = Me.R4P10
        res.R4P11 = Me.R4P11
        res.R4P12 = Me.R4P12
        res.R4P13 = Me.R4P13

        ' The single-field groups R5 to R8 are copied one line each.
        res.R5P1 = Me.R5P1

        res.R6P1 = Me.R6P1

        res.R7P1 = Me.R7P1

        res.R8P1 = Me.R8P1

        ' All twenty R10 values are copied in order.
        res.R10P1 = Me.R10P1
        res.R10P2 = Me.R10P2
        res.R10P3 = Me.R10P3
        res.R10P4 = Me.R10P4
        res.R10P5 = Me.R10P5
        res.R10P6 = Me.R10P6
        res.R10P7 = Me.R10P7
        res.R10P8 = Me.R10P8
        res.R10P9 = Me.R10P9
        res.R10P10 = Me.R10P10
        res.R10P11 = Me.R10P11
        res.R10P12 = Me.R10P12
        res.R10P13 = Me.R10P13
        res.R10P14 = Me.R10P14
        res.R10P15 = Me.R10P15
        res.R10P16 = Me.R10P16
        res.R10P17 = Me.R10P17
        res.R10P18 = Me.R10P18
        res.R10P19 = Me.R10P19
        res.R10P20 = Me.R10P20

        ' R11 to R17 follow, matching the small groups declared above.
        res.R11P1 = Me.R11P1
        res.R11P2 = Me.R11P2

        res.R12P1 = Me.R12P1

        res.R13P1 = Me.R13P1

        res.R14P1 = Me.R14P1

        res.R15P1 = Me.R15P1
        res.R15P2 = Me.R15P2

        res.R16P1 = Me.R16P1

        res.R17P1 = Me.R17P1
        res.R17P2 = Me.R17P2
        res.R17P3 = Me.R17P3

        ' R18 is the last group copied, after which every R field declared in the class has been
        ' assigned.
        res.R18P1 = Me.R18P1
        res.R18P2 = Me.R18P2
        res.R18P3 = Me.R18P3
        res.R18P4 = Me.R18P4
        res.R18P5 = Me.R18P5

        ' Only res receives assignments, so the source document is left unchanged apart from the
        ' Izmena array it now shares with the copy.
        Return res
    End Function

End Class
#End Region
