''' <summary>
''' Header of one declaration plus its item sheets in DCVBIS. Every field sits behind a pass-through
''' property, and no property validates, trims or rejects Nothing. Whatever a caller assigns is
''' stored as is and later copied as is by Kopiraj.
''' </summary>
Public Class clsDCV
    Implements iDokument

    ''' <summary>
    ''' String fields start as "", so a fresh document never returns Nothing from them. Only an
    ''' explicit assignment of Nothing can make one of them Nothing.
    ''' </summary>
    Private _BrojDokumenta As String = ""
    ''' <summary>
    ''' BrojOriginalDokumenta is a separate field from BrojDokumenta. No setter here copies one into
    ''' the other, so a caller that changes the document number leaves the original number as it
    ''' was, and Kopiraj carries both unchanged into a copy.
    ''' </summary>
    Private _BrojOriginalDokumenta As String = ""
    ''' <summary>
    ''' OrgJedID and KorisnikID are kept as strings, so an identifier such as "07" stays distinct
    ''' from "7". This class never compares or converts them, and any matching against other records
    ''' happens outside it.
    ''' </summary>
    Private _OrgJedID As String = ""
    Private _KorisnikID As String = ""
    ''' <summary>
    ''' Pozicija and Opis are plain text reachable through iDokument as well as through clsDCV. A
    ''' fresh document reports "" for both until a caller assigns them.
    ''' </summary>
    Private _Pozicija As String = ""
    Private _Opis As String = ""
    ''' <summary>
    ''' New documents start with VrstaDokumentaID 3 unless a caller sets another value. Kopiraj
    ''' carries over the current value, not this default.
    ''' </summary>
    Private _VrstaDokumentaID As Integer = 3
    ''' <summary>
    ''' With no initializer, a new document holds the default of the TipDokumenta type until a
    ''' caller sets it. Kopiraj reads it back through the property and assigns it to the copy
    ''' unchanged.
    ''' </summary>
    Private _TipDokumenta As TipDokumenta
    ''' <summary>
    ''' Datum keeps the default Date value until a caller sets it. Nothing in this class fills it
    ''' in.
    ''' </summary>
    Private _Datum As Date
    ''' <summary>
    ''' Postupak and Posao start at 0 because Integer fields without an initializer take the type
    ''' default. An unset value and an explicit 0 look the same to any reader.
    ''' </summary>
    Private _Postupak As Integer
    Private _Posao As Integer
    ''' <summary>
    ''' The explicit False matches the Boolean default, so removing the initializer would not change
    ''' behaviour. Kopiraj copies the current flag as is.
    ''' </summary>
    Private _Ucitavanje As Boolean = False
    Private _EPDStatus As Integer = 0
    ''' <summary>
    ''' The box fields RUB1P1 to RUB10P4 are free text with no format or length check. They are
    ''' reachable only through clsDCV, not through iDokument.
    ''' </summary>
    Private _RUB1P1 As String = ""
    ''' <summary>
    ''' Box fields are declared in the same order as their properties below and as Kopiraj copies
    ''' them. A new box needs a field, a property and a line in Kopiraj, or the copy keeps the ""
    ''' start value for it instead of the source's text.
    ''' </summary>
    Private _RUB1P2 As String = ""
    Private _RUB1P3 As String = ""
    Private _RUB2P1 As String = ""
    Private _RUB2P2 As String = ""
    Private _RUB2P3 As String = ""
    Private _RUB2P4 As String = ""
    Private _RUB2P5 As String = ""
    Private _RUB2P6 As String = ""
    ''' <summary>
    ''' RUBSBP1 is declared between box 2 and box 3 and is copied at the same point in Kopiraj. Its
    ''' position has no effect on behaviour, because every field is assigned by name.
    ''' </summary>
    Private _RUBSBP1 As String = ""
    Private _RUB3P1 As String = ""
    Private _RUB4P1 As String = ""
    Private _RUB5P1 As String = ""
    Private _RUB5P2 As String = ""
    Private _RUB6P1 As String = ""
    Private _RUB7P1 As String = ""
    ''' <summary>
    ''' Box 7 has a P1 value followed by A, B and C pairs, and boxes 8 and 9 have a P1 value
    ''' followed by A and B pairs. This class keeps each as an independent string with no link
    ''' between the two members of a pair.
    ''' </summary>
    Private _RUB7A1 As String = ""
    Private _RUB7A2 As String = ""
    Private _RUB7B1 As String = ""
    Private _RUB7B2 As String = ""
    Private _RUB7C1 As String = ""
    Private _RUB7C2 As String = ""
    Private _RUB8P1 As String = ""
    Private _RUB8A1 As String = ""
    Private _RUB8A2 As String = ""
    Private _RUB8B1 As String = ""
    Private _RUB8B2 As String = ""
    Private _RUB9P1 As String = ""
    Private _RUB9A1 As String = ""
    Private _RUB9A2 As String = ""
    Private _RUB9B1 As String = ""
    Private _RUB9B2 As String = ""
    ''' <summary>
    ''' RUB10P1 to RUB10P4 are the last header boxes and the last header values Kopiraj assigns
    ''' before it turns to the items.
    ''' </summary>
    Private _RUB10P1 As String = ""
    Private _RUB10P2 As String = ""
    Private _RUB10P3 As String = ""
    Private _RUB10P4 As String = ""

    ''' <summary>
    ''' Each document gets its own empty item collection when it is constructed. Kopiraj relies on
    ''' this and adds items straight to the copy's collection without creating one first.
    ''' </summary>
    Private _DCVBIS As New DCVBISCollection

#Region "Polja za vrijednosni dopunski parametar za povrat vrijednosti"
    ''' <summary>
    ''' Because the property implements iDokument.BrojDokumenta, code holding the object as
    ''' iDokument and code holding it as clsDCV read and write the same field. A change through
    ''' either reference is seen through the other.
    ''' </summary>
    Public Property BrojDokumenta() As String Implements iDokument.BrojDokumenta
        Get
            Return _BrojDokumenta
        End Get
        Set(value As String)
            _BrojDokumenta = value
        End Set
    End Property
    Public Property BrojOriginalDokumenta() As String Implements iDokument.BrojOriginalDokumenta
        Get
            Return _BrojOriginalDokumenta
        End Get
        Set(value As String)
            _BrojOriginalDokumenta = value
        End Set
    End Property
    ''' <summary>
    ''' Datum is a Date value, so assignment stores its own copy. A document whose date was never
    ''' set reports the default Date, midnight on 1 January of year 1, and Kopiraj carries that same
    ''' default into the copy.
    ''' </summary>
    Public Property Datum() As Date Implements iDokument.Datum
        Get
            Return _Datum
        End Get
        Set(value As Date)
            _Datum = value
        End Set
    End Property
    Public Property KorisnikID() As String Implements iDokument.KorisnikID
        Get
            Return _KorisnikID
        End Get
        Set(value As String)
            _KorisnikID = value
        End Set
    End Property
    Public Property Opis() As String Implements iDokument.Opis
        Get
            Return _Opis
        End Get
        Set(value As String)
            _Opis = value
        End Set
    End Property
    Public Property OrgJedID() As String Implements iDokument.OrgJedID
        Get
            Return _OrgJedID
        End Get
        Set(value As String)
            _OrgJedID = value
        End Set
    End Property
    ''' <summary>
    ''' Postupak accepts any Integer, including 0 and negative numbers. The setter checks no range.
    ''' </summary>
    Public Property Postupak() As Integer Implements iDokument.Postupak
        Get
            Return _Postupak
        End Get
        Set(value As Integer)
            _Postupak = value
        End Set
    End Property
    ''' <summary>
    ''' Posao has no Implements clause, so code that holds the document only as an iDokument cannot
    ''' read or set it.
    ''' </summary>
    Public Property Posao() As Integer
        Get
            Return _Posao
        End Get
        Set(value As Integer)
            _Posao = value
        End Set
    End Property
    Public Property Pozicija() As String Implements iDokument.Pozicija
        Get
            Return _Pozicija
        End Get
        Set(value As String)
            _Pozicija = value
        End Set
    End Property
    ''' <summary>
    ''' The getter returns the stored TipDokumenta as it stands. No code here converts between it
    ''' and VrstaDokumentaID, so the two are set independently of each other.
    ''' </summary>
    Public Property TipDokumenta() As TipDokumenta Implements iDokument.TipDokumenta
        Get
            Return _TipDokumenta
        End Get
        Set(value As TipDokumenta)
            _TipDokumenta = value
        End Set
    End Property
    ''' <summary>
    ''' Ucitavanje belongs to iDokument, so unlike Posao and EPDstatus it can be read and set
    ''' through the interface reference that Kopiraj returns.
    ''' </summary>
    Public Property Ucitavanje() As Boolean Implements iDokument.Ucitavanje
        Get
            Return _Ucitavanje
        End Get
        Set(value As Boolean)
            _Ucitavanje = value
        End Set
    End Property
    ''' <summary>
    ''' EPDstatus is also outside iDokument and defaults to 0.
    ''' </summary>
    Public Property EPDstatus() As Integer
        Get
            Return _EPDStatus
        End Get
        Set(value As Integer)
            _EPDStatus = value
        End Set
    End Property
    ''' <summary>
    ''' The setter overwrites the start value without checks. After an assignment the property
    ''' reports whatever was passed, 0 and negative numbers included.
    ''' </summary>
    Public Property VrstaDokumentaID() As Integer Implements iDokument.VrstaDokumentaID
        Get
            Return _VrstaDokumentaID
        End Get
        Set(value As Integer)
            _VrstaDokumentaID = value
        End Set
    End Property

    Public Property RUB1P1() As String
        Get
            Return _RUB1P1
        End Get
        Set(value As String)
            _RUB1P1 = value
        End Set
    End Property
    Public Property RUB1P2() As String
        Get
            Return _RUB1P2
        End Get
        Set(value As String)
            _RUB1P2 = value
        End Set
    End Property
    Public Property RUB1P3() As String
        Get
            Return _RUB1P3
        End Get
        Set(value As String)
            _RUB1P3 = value
        End Set
    End Property
    ''' <summary>
    ''' Box 2 has six text lines, RUB2P1 to RUB2P6, the largest header group. Each is set and copied
    ''' on its own, so clearing one leaves the other five unchanged.
    ''' </summary>
    Public Property RUB2P1() As String
        Get
            Return _RUB2P1
        End Get
        Set(value As String)
            _RUB2P1 = value
        End Set
    End Property
    Public Property RUB2P2() As String
        Get
            Return _RUB2P2
        End Get
        Set(value As String)
            _RUB2P2 = value
        End Set
    End Property
    Public Property RUB2P3() As String
        Get
            Return _RUB2P3
        End Get
        Set(value As String)
            _RUB2P3 = value
        End Set
    End Property
    Public Property RUB2P4() As String
        Get
            Return _RUB2P4
        End Get
        Set(value As String)
            _RUB2P4 = value
        End Set
    End Property
    Public Property RUB2P5() As String
        Get
            Return _RUB2P5
        End Get
        Set(value As String)
            _RUB2P5 = value
        End Set
    End Property
    Public Property RUB2P6() As String
        Get
            Return _RUB2P6
        End Get
        Set(value As String)
            _RUB2P6 = value
        End Set
    End Property
    Public Property RUBSBP1() As String
        Get
            Return _RUBSBP1
        End Get
        Set(value As String)
            _RUBSBP1 = value
        End Set
    End Property
    Public Property RUB3P1() As String
        Get
            Return _RUB3P1
        End Get
        Set(value As String)
            _RUB3P1 = value
        End Set
    End Property
    Public Property RUB4P1() As String
        Get
            Return _RUB4P1
        End Get
        Set(value As String)
            _RUB4P1 = value
        End Set
    End Property
    Public Property RUB5P1() As String
        Get
            Return _RUB5P1
        End Get
        Set(value As String)
            _RUB5P1 = value
        End Set
    End Property
    Public Property RUB5P2() As String
        Get
            Return _RUB5P2
        End Get
        Set(value As String)
            _RUB5P2 = value
        End Set
    End Property
    Public Property RUB6P1() As String
        Get
            Return _RUB6P1
        End Get
        Set(value As String)
            _RUB6P1 = value
        End Set
    End Property
    Public Property RUB7P1() As String
        Get
            Return _RUB7P1
        End Get
        Set(value As String)
            _RUB7P1 = value
        End Set
    End Property
    Public Property RUB7A1() As String
        Get
            Return _RUB7A1
        End Get
        Set(value As String)
            _RUB7A1 = value
        End Set
    End Property
    Public Property RUB7A2() As String
        Get
            Return _RUB7A2
        End Get
        Set(value As String)
            _RUB7A2 = value
        End Set
    End Property
    Public Property RUB7B1() As String
        Get
            Return _RUB7B1
        End Get
        Set(value As String)
            _RUB7B1 = value
        End Set
    End Property
    Public Property RUB7B2() As String
        Get
            Return _RUB7B2
        End Get
        Set(value As String)
            _RUB7B2 = value
        End Set
    End Property
    Public Property RUB7C1() As String
        Get
            Return _RUB7C1
        End Get
        Set(value As String)
            _RUB7C1 = value
        End Set
    End Property
    Public Property RUB7C2() As String
        Get
            Return _RUB7C2
        End Get
        Set(value As String)
            _RUB7C2 = value
        End Set
    End Property
    Public Property RUB8P1() As String
        Get
            Return _RUB8P1
        End Get
        Set(value As String)
            _RUB8P1 = value
        End Set
    End Property
    Public Property RUB8A1() As String
        Get
            Return _RUB8A1
        End Get
        Set(value As String)
            _RUB8A1 = value
        End Set
    End Property
    Public Property RUB8A2() As String
        Get
            Return _RUB8A2
        End Get
        Set(value As String)
            _RUB8A2 = value
        End Set
    End Property
    Public Property RUB8B1() As String
        Get
            Return _RUB8B1
        End Get
        Set(value As String)
            _RUB8B1 = value
        End Set
    End Property
    Public Property RUB8B2() As String
        Get
            Return _RUB8B2
        End Get
        Set(value As String)
            _RUB8B2 = value
        End Set
    End Property
    Public Property RUB9P1() As String
        Get
            Return _RUB9P1
        End Get
        Set(value As String)
            _RUB9P1 = value
        End Set
    End Property
    Public Property RUB9A1() As String
        Get
            Return _RUB9A1
        End Get
        Set(value As String)
            _RUB9A1 = value
        End Set
    End Property
    Public Property RUB9A2() As String
        Get
            Return _RUB9A2
        End Get
        Set(value As String)
            _RUB9A2 = value
        End Set
    End Property
    Public Property RUB9B1() As String
        Get
            Return _RUB9B1
        End Get
        Set(value As String)
            _RUB9B1 = value
        End Set
    End Property
    Public Property RUB9B2() As String
        Get
            Return _RUB9B2
        End Get
        Set(value As String)
            _RUB9B2 = value
        End Set
    End Property
    ''' <summary>
    ''' The four box 10 properties are independent strings. Setting RUB10P1 does not touch RUB10P2
    ''' to RUB10P4.
    ''' </summary>
    Public Property RUB10P1() As String
        Get
            Return _RUB10P1
        End Get
        Set(value As String)
            _RUB10P1 = value
        End Set
    End Property
    Public Property RUB10P2() As String
        Get
            Return _RUB10P2
        End Get
        Set(value As String)
            _RUB10P2 = value
        End Set
    End Property
    Public Property RUB10P3() As String
        Get
            Return _RUB10P3
        End Get
        Set(value As String)
            _RUB10P3 = value
        End Set
    End Property
    Public Property RUB10P4() As String
        Get
            Return _RUB10P4
        End Get
        Set(value As String)
            _RUB10P4 = value
        End Set
    End Property
#End Region

    ''' <summary>
    ''' The setter replaces the whole collection object, so a reference a caller kept to the old
    ''' collection no longer reflects this document. Nothing is accepted here, but Kopiraj then
    ''' throws a NullReferenceException at its For Each. DCVBIS must therefore hold a collection
    ''' whenever the document is copied.
    ''' </summary>
    Public Property DCVBIS() As DCVBISCollection
        Get
            ' The getter returns the document's own collection object, not a copy. Items added or
            ' removed through it change this document directly, and a later Kopiraj sees those
            ' changes.
            Return _DCVBIS
        End Get
        Set(value As DCVBISCollection)
            _DCVBIS = value
        End Set
    End Property


    ''' <summary>
    ''' Returns a new clsDCV typed as iDokument. Callers must cast back to clsDCV to reach the
    ''' boxes, Posao and DCVBIS. Header values are copied by plain assignment. Because strings are
    ''' immutable and Date, Integer and Boolean are values, a later edit to one document never shows
    ''' in the other.
    ''' </summary>
    Public Function Kopiraj() As iDokument Implements iDokument.Kopiraj
        ' New clsDCV runs the field initializers. Before the assignments below, the copy holds
        ' VrstaDokumentaID 3, "" in every string and its own empty DCVBIS, and each assignment
        ' then overwrites one of these.
        Dim NoviDokument As New clsDCV
        ' BrojDokumenta and BrojOriginalDokumenta are copied unchanged, so the copy starts with
        ' the same number as the source. A caller that needs a distinct number must set it on the
        ' copy. It must also set it on each copied item, whose own BrojDokumenta is copied
        ' unchanged by Kopija as well.
        NoviDokument.BrojDokumenta = BrojDokumenta
        NoviDokument.BrojOriginalDokumenta = BrojOriginalDokumenta
        NoviDokument.OrgJedID = OrgJedID
        NoviDokument.KorisnikID = KorisnikID
        NoviDokument.Pozicija = Pozicija
        NoviDokument.Opis = Opis
        NoviDokument.VrstaDokumentaID = VrstaDokumentaID
        ' Me.TipDokumenta reads the same property an unqualified TipDokumenta would. The qualifier
        ' changes nothing here.
        NoviDokument.TipDokumenta = Me.TipDokumenta
        NoviDokument.Datum = Datum
        NoviDokument.Postupak = Postupak
        ' Posao and EPDstatus are not part of iDokument but are still copied here. A caller that
        ' casts the result back to clsDCV finds them equal to the source's values.
        NoviDokument.Posao = Posao
        NoviDokument.Ucitavanje = Ucitavanje
        NoviDokument.EPDstatus = EPDstatus
        ' Each box is assigned through its property, in declaration order. The copy never shares a
        ' field with the source; it holds only the same immutable string values.
        NoviDokument.RUB1P1 = RUB1P1
        NoviDokument.RUB1P2 = RUB1P2
        NoviDokument.RUB1P3 = RUB1P3
        NoviDokument.RUB2P1 = RUB2P1
        NoviDokument.RUB2P2 = RUB2P2
        NoviDokument.RUB2P3 = RUB2P3
        NoviDokument.RUB2P4 = RUB2P4
        NoviDokument.RUB2P5 = RUB2P5
        NoviDokument.RUB2P6 = RUB2P6
        NoviDokument.RUBSBP1 = RUBSBP1
        NoviDokument.RUB3P1 = RUB3P1
        NoviDokument.RUB4P1 = RUB4P1
        NoviDokument.RUB5P1 = RUB5P1
        NoviDokument.RUB5P2 = RUB5P2
        NoviDokument.RUB6P1 = RUB6P1
        NoviDokument.RUB7P1 = RUB7P1
        NoviDokument.RUB7A1 = RUB7A1
        NoviDokument.RUB7A2 = RUB7A2
        NoviDokument.RUB7B1 = RUB7B1
        NoviDokument.RUB7B2 = RUB7B2
        NoviDokument.RUB7C1 = RUB7C1
        NoviDokument.RUB7C2 = RUB7C2
        NoviDokument.RUB8P1 = RUB8P1
        NoviDokument.RUB8A1 = RUB8A1
        NoviDokument.RUB8A2 = RUB8A2
        NoviDokument.RUB8B1 = RUB8B1
        NoviDokument.RUB8B2 = RUB8B2
        NoviDokument.RUB9P1 = RUB9P1
        NoviDokument.RUB9A1 = RUB9A1
        NoviDokument.RUB9A2 = RUB9A2
        NoviDokument.RUB9B1 = RUB9B1
        NoviDokument.RUB9B2 = RUB9B2
        NoviDokument.RUB10P1 = RUB10P1
        NoviDokument.RUB10P2 = RUB10P2
        NoviDokument.RUB10P3 = RUB10P3
        NoviDokument.RUB10P4 = RUB10P4

        ' Each item is copied through Kopija rather than added by reference, so editing an item of
        ' the copy leaves the source item untouched. Items are added in the order the source
        ' collection enumerates them. An empty source collection gives a copy with no items. An
        ' entry that is Nothing throws when Kopija is called on it, and the copy is left half
        ' filled.
        For Each Stavka As clsDCVBIS In DCVBIS
            ' Stavka.Kopija returns a new clsDCVBIS with the same field values, and the target
            ' collection is the one New clsDCV created for the copy. For example, a source with
            ' three items gives a copy whose collection holds three new item objects whose values
            ' match the source items one for one.
            NoviDokument.DCVBIS.Add(Stavka.Kopija)
        Next

        ' The result is typed as iDokument, but the object is a full clsDCV with header, boxes and
        ' items filled in.
        Return NoviDokument
    End Function
End Class

''' <summary>
''' One item sheet of a declaration. It carries its own BrojDokumenta and RedniBroj, and nothing in
''' this class ties them to the clsDCV that holds it. Keeping them consistent with the header is up
''' to the caller.
''' </summary>
Public Class clsDCVBIS

    ''' <summary>
    ''' Only the string fields get an explicit "" start value. The Integer and Decimal fields start
    ''' at 0, so an unset amount cannot be told apart from an entered 0.
    ''' </summary>
    Private _BrojDokumenta As String = ""
    ''' <summary>
    ''' RedniBroj (Integer) and RUBRedniBroj (String) are separate fields. Setting one never updates
    ''' the other.
    ''' </summary>
    Private _RedniBroj As Integer
    ''' <summary>
    ''' RUBSB2 is the only text value among the item's leading fields. It starts as "" and Kopija
    ''' copies it unchanged.
    ''' </summary>
    Private _RUBSB2 As String = ""
    ''' <summary>
    ''' RUBNP1 to RUBNP3 hold whole numbers. Unlike the Decimal amounts that follow, they cannot
    ''' store a fraction.
    ''' </summary>
    Private _RUBNP1 As Integer
    Private _RUBNP2 As Integer
    Private _RUBNP3 As Integer
    ''' <summary>
    ''' The amounts from RUB11A1 to RUB24P3 are Decimal, so base-ten fractions such as 0.1 are held
    ''' exactly. Adding 0.1 ten times gives exactly 1.0, with no binary rounding drift.
    ''' </summary>
    Private _RUB11A1 As Decimal
    ''' <summary>
    ''' The amounts come in groups of three, with suffix 1 to 3 under one box letter, such as
    ''' RUB11A1, RUB11A2 and RUB11A3. Nothing in this class sums them or relates one member of a
    ''' group to another.
    ''' </summary>
    Private _RUB11A2 As Decimal
    Private _RUB11A3 As Decimal
    Private _RUB11B1 As Decimal
    Private _RUB11B2 As Decimal
    Private _RUB11B3 As Decimal
    Private _RUB11C1 As Decimal
    Private _RUB11C2 As Decimal
    Private _RUB11C3 As Decimal
    Private _RUB12P1 As Decimal
    Private _RUB12P2 As Decimal
    Private _RUB12P3 As Decimal
    Private _RUB13A1 As Decimal
    Private _RUB13A2 As Decimal
    Private _RUB13A3 As Decimal
    Private _RUB13B1 As Decimal
    Private _RUB13B2 As Decimal
    Private _RUB13B3 As Decimal
    Private _RUB13C1 As Decimal
    Private _RUB13C2 As Decimal
    Private _RUB13C3 As Decimal
    ''' <summary>
    ''' Box 14 has four rows, A to D, where boxes 11, 13 and 17 have three, A to C. Kopija copies
    ''' all twelve box 14 amounts.
    ''' </summary>
    Private _RUB14A1 As Decimal
    Private _RUB14A2 As Decimal
    Private _RUB14A3 As Decimal
    Private _RUB14B1 As Decimal
    Private _RUB14B2 As Decimal
    Private _RUB14B3 As Decimal
    Private _RUB14C1 As Decimal
    Private _RUB14C2 As Decimal
    Private _RUB14C3 As Decimal
    Private _RUB14D1 As Decimal
    Private _RUB14D2 As Decimal
    Private _RUB14D3 As Decimal
    ''' <summary>
    ''' Boxes 15 and 16, like boxes 12 and 18 to 24, have a single row of three amounts with suffix
    ''' P1 to P3.
    ''' </summary>
    Private _RUB15P1 As Decimal
    Private _RUB15P2 As Decimal
    Private _RUB15P3 As Decimal
    Private _RUB16P1 As Decimal
    Private _RUB16P2 As Decimal
    Private _RUB16P3 As Decimal
    ''' <summary>
    ''' RUB17P1 and RUB21N1 are the only text fields among the amounts. They are never parsed here,
    ''' so their content has no effect on the Decimal fields beside them.
    ''' </summary>
    Private _RUB17P1 As String = ""
    Private _RUB17A1 As Decimal
    Private _RUB17A2 As Decimal
    Private _RUB17A3 As Decimal
    Private _RUB17B1 As Decimal
    Private _RUB17B2 As Decimal
    Private _RUB17B3 As Decimal
    Private _RUB17C1 As Decimal
    Private _RUB17C2 As Decimal
    Private _RUB17C3 As Decimal
    Private _RUB18P1 As Decimal
    Private _RUB18P2 As Decimal
    Private _RUB18P3 As Decimal
    Private _RUB19P1 As Decimal
    Private _RUB19P2 As Decimal
    Private _RUB19P3 As Decimal
    Private _RUB20P1 As Decimal
    Private _RUB20P2 As Decimal
    Private _RUB20P3 As Decimal
    ''' <summary>
    ''' RUB21N1 sits in front of the three box 21 amounts, and Kopija copies it alongside them.
    ''' </summary>
    Private _RUB21N1 As String = ""
    Private _RUB21P1 As Decimal
    Private _RUB21P2 As Decimal
    Private _RUB21P3 As Decimal
    Private _RUB22P1 As Decimal
    Private _RUB22P2 As Decimal
    Private _RUB22P3 As Decimal
    Private _RUB23P1 As Decimal
    Private _RUB23P2 As Decimal
    Private _RUB23P3 As Decimal
    Private _RUB24P1 As Decimal
    Private _RUB24P2 As Decimal
    Private _RUB24P3 As Decimal

    ''' <summary>
    ''' These three values are kept as text. Nothing in this class converts them to or from the
    ''' Decimal fields, so a currency amount or rate stored here is not checked against any item
    ''' amount.
    ''' </summary>
    Private _RUBRedniBroj As String = ""
    Private _RUBIznosValuta As String = ""
    Private _RUBKursValuta As String = ""

    Public Property BrojDokumenta() As String
        Get
            Return _BrojDokumenta
        End Get
        Set(value As String)
            _BrojDokumenta = value
        End Set
    End Property
    ''' <summary>
    ''' RedniBroj is a plain Integer with no uniqueness or lower-bound check. An item whose number
    ''' was never set reports 0.
    ''' </summary>
    Public Property RedniBroj() As Integer
        Get
            Return _RedniBroj
        End Get
        Set(value As Integer)
            _RedniBroj = value
        End Set
    End Property
    Public Property RUBSB2() As String
        Get
            Return _RUBSB2
        End Get
        Set(value As String)
            _RUBSB2 = value
        End Set
    End Property
    ''' <summary>
    ''' RUBNP1 takes an Integer. A Long above 2147483647 cannot be converted to it, and the
    ''' conversion throws an OverflowException before the setter runs.
    ''' </summary>
    Public Property RUBNP1() As Integer
        Get
            Return _RUBNP1
        End Get
        Set(value As Integer)
            _RUBNP1 = value
        End Set
    End Property
    Public Property RUBNP2() As Integer
        Get
            Return _RUBNP2
        End Get
        Set(value As Integer)
            _RUBNP2 = value
        End Set
    End Property
    Public Property RUBNP3() As Integer
        Get
            Return _RUBNP3
        End Get
        Set(value As Integer)
            _RUBNP3 = value
        End Set
    End Property
    ''' <summary>
    ''' Decimal keeps the scale it was given. Setting 1.50D stores 1.50, the getter returns 1.50,
    ''' its text form shows two decimals, and Kopija passes that scale into the copy.
    ''' </summary>
    Public Property RUB11A1() As Decimal
        Get
            Return _RUB11A1
        End Get
        Set(value As Decimal)
            _RUB11A1 = value
        End Set
    End Property
    Public Property RUB11A2() As Decimal
        Get
            Return _RUB11A2
        End Get
        Set(value As Decimal)
            _RUB11A2 = value
        End Set
    End Property
    Public Property RUB11A3() As Decimal
        Get
            Return _RUB11A3
        End Get
        Set(value As Decimal)
            _RUB11A3 = value
        End Set
    End Property
    Public Property RUB11B1() As Decimal
        Get
            Return _RUB11B1
        End Get
        Set(value As Decimal)
            _RUB11B1 = value
        End Set
    End Property
    Public Property RUB11B2() As Decimal
        Get
            Return _RUB11B2
        End Get
        Set(value As Decimal)
            _RUB11B2 = value
        End Set
    End Property
    Public Property RUB11B3() As Decimal
        Get
            Return _RUB11B3
        End Get
        Set(value As Decimal)
            _RUB11B3 = value
        End Set
    End Property
    Public Property RUB11C1() As Decimal
        Get
            Return _RUB11C1
        End Get
        Set(value As Decimal)
            _RUB11C1 = value
        End Set
    End Property
    Public Property RUB11C2() As Decimal
        Get
            Return _RUB11C2
        End Get
        Set(value As Decimal)
            _RUB11C2 = value
        End Set
    End Property
    Public Property RUB11C3() As Decimal
        Get
            Return _RUB11C3
        End Get
        Set(value As Decimal)
            _RUB11C3 = value
        End Set
    End Property
    Public Property RUB12P1() As Decimal
        Get
            Return _RUB12P1
        End Get
        Set(value As Decimal)
            _RUB12P1 = value
        End Set
    End Property
    Public Property RUB12P2() As Decimal
        Get
            Return _RUB12P2
        End Get
        Set(value As Decimal)
            _RUB12P2 = value
        End Set
    End Property
    Public Property RUB12P3() As Decimal
        Get
            Return _RUB12P3
        End Get
        Set(value As Decimal)
            _RUB12P3 = value
        End Set
    End Property
    Public Property RUB13A1() As Decimal
        Get
            Return _RUB13A1
        End Get
        Set(value As Decimal)
            _RUB13A1 = value
        End Set
    End Property
    Public Property RUB13A2() As Decimal
        Get
            Return _RUB13A2
        End Get
        Set(value As Decimal)
            _RUB13A2 = value
        End Set
    End Property
    Public Property RUB13A3() As Decimal
        Get
            Return _RUB13A3
        End Get
        Set(value As Decimal)
            _RUB13A3 = value
        End Set
    End Property
    Public Property RUB13B1() As Decimal
        Get
            Return _RUB13B1
        End Get
        Set(value As Decimal)
            _RUB13B1 = value
        End Set
    End Property
    Public Property RUB13B2() As Decimal
        Get
            Return _RUB13B2
        End Get
        Set(value As Decimal)
            _RUB13B2 = value
        End Set
    End Property
    Public Property RUB13B3() As Decimal
        Get
            Return _RUB13B3
        End Get
        Set(value As Decimal)
            _RUB13B3 = value
        End Set
    End Property
    Public Property RUB13C1() As Decimal
        Get
            Return _RUB13C1
        End Get
        Set(value As Decimal)
            _RUB13C1 = value
        End Set
    End Property
    Public Property RUB13C2() As Decimal
        Get
            Return _RUB13C2
        End Get
        Set(value As Decimal)
            _RUB13C2 = value
        End Set
    End Property
    Public Property RUB13C3() As Decimal
        Get
            Return _RUB13C3
        End Get
        Set(value As Decimal)
            _RUB13C3 = value
        End Set
    End Property
    ''' <summary>
    ''' RUB14A1 starts the four-row box. Each setter works on one field only, so a change to RUB14A1
    ''' leaves RUB14A2 and RUB14A3 as they were.
    ''' </summary>
    Public Property RUB14A1() As Decimal
        Get
            Return _RUB14A1
        End Get
        Set(value As Decimal)
            _RUB14A1 = value
        End Set
    End Property
    Public Property RUB14A2() As Decimal
        Get
            Return _RUB14A2
        End Get
        Set(value As Decimal)
            _RUB14A2 = value
        End Set
    End Property
    Public Property RUB14A3() As Decimal
        Get
            Return _RUB14A3
        End Get
        Set(value As Decimal)
            _RUB14A3 = value
        End Set
    End Property
    Public Property RUB14B1() As Decimal
        Get
            Return _RUB14B1
        End Get
        Set(value As Decimal)
            _RUB14B1 = value
        End Set
    End Property
    Public Property RUB14B2() As Decimal
        Get
            Return _RUB14B2
        End Get
        Set(value As Decimal)
            _RUB14B2 = value
        End Set
    End Property
    Public Property RUB14B3() As Decimal
        Get
            Return _RUB14B3
        End Get
        Set(value As Decimal)
            _RUB14B3 = value
        End Set
    End Property
    Public Property RUB14C1() As Decimal
        Get
            Return _RUB14C1
        End Get
        Set(value As Decimal)
            _RUB14C1 = value
        End Set
    End Property
    Public Property RUB14C2() As Decimal
        Get
            Return _RUB14C2
        End Get
        Set(value As Decimal)
            _RUB14C2 = value
        End Set
    End Property
    Public Property RUB14C3() As Decimal
        Get
            Return _RUB14C3
        End Get
        Set(value As Decimal)
            _RUB14C3 = value
        End Set
    End Property
    Public Property RUB14D1() As Decimal
        Get
            Return _RUB14D1
        End Get
        Set(value As Decimal)
            _RUB14D1 = value
        End Set
    End Property
    Public Property RUB14D2() As Decimal
        Get
            Return _RUB14D2
        End Get
        Set(value As Decimal)
            _RUB14D2 = value
        End Set
    End Property
    Public Property RUB14D3() As Decimal
        Get
            Return _RUB14D3
        End Get
        Set(value As Decimal)
            _RUB14D3 = value
        End Set
    End Property
    ''' <summary>
    ''' The Decimal setter accepts negative amounts. Nothing here restricts an amount to zero or
    ''' above.
    ''' </summary>
    Public Property RUB15P1() As Decimal
        Get
            Return _RUB15P1
        End Get
        Set(value As Decimal)
            _RUB15P1 = value
        End Set
    End Property
    Public Property RUB15P2() As Decimal
        Get
            Return _RUB15P2
        End Get
        Set(value As Decimal)
            _RUB15P2 = value
        End Set
    End Property
    Public Property RUB15P3() As Decimal
        Get
            Return _RUB15P3
        End Get
        Set(value As Decimal)
            _RUB15P3 = value
        End Set
    End Property
    Public Property RUB16P1() As Decimal
        Get
            Return _RUB16P1
        End Get
        Set(value As Decimal)
            _RUB16P1 = value
        End Set
    End Property
    Public Property RUB16P2() As Decimal
        Get
            Return _RUB16P2
        End Get
        Set(value As Decimal)
            _RUB16P2 = value
        End Set
    End Property
    Public Property RUB16P3() As Decimal
        Get
            Return _RUB16P3
        End Get
        Set(value As Decimal)
            _RUB16P3 = value
        End Set
    End Property
    ''' <summary>
    ''' Unlike the neighbouring amounts, RUB17P1 starts as "" rather than 0, and it returns exactly
    ''' the text stored.
    ''' </summary>
    Public Property RUB17P1() As String
        Get
            Return _RUB17P1
        End Get
        Set(value As String)
            _RUB17P1 = value
        End Set
    End Property
    Public Property RUB17A1() As Decimal
        Get
            Return _RUB17A1
        End Get
        Set(value As Decimal)
            _RUB17A1 = value
        End Set
    End Property
    Public Property RUB17A2() As Decimal
        Get
            Return _RUB17A2
        End Get
        Set(value As Decimal)
            _RUB17A2 = value
        End Set
    End Property
    Public Property RUB17A3() As Decimal
        Get
            Return _RUB17A3
        End Get
        Set(value As Decimal)
            _RUB17A3 = value
        End Set
    End Property
    Public Property RUB17B1() As Decimal
        Get
            Return _RUB17B1
        End Get
        Set(value As Decimal)
            _RUB17B1 = value
        End Set
    End Property
    Public Property RUB17B2() As Decimal
        Get
            Return _RUB17B2
        End Get
        Set(value As Decimal)
            _RUB17B2 = value
        End Set
    End Property
    Public Property RUB17B3() As Decimal
        Get
            Return _RUB17B3
        End Get
        Set(value As Decimal)
            _RUB17B3 = value
        End Set
    End Property
    Public Property RUB17C1() As Decimal
        Get
            Return _RUB17C1
        End Get
        Set(value As Decimal)
            _RUB17C1 = value
        End Set
    End Property
    Public Property RUB17C2() As Decimal
        Get
            Return _RUB17C2
        End Get
        Set(value As Decimal)
            _RUB17C2 = value
        End Set
    End Property
    Public Property RUB17C3() As Decimal
        Get
            Return _RUB17C3
        End Get
        Set(value As Decimal)
            _RUB17C3 = value
        End Set
    End Property
    Public Property RUB18P1() As Decimal
        Get
            Return _RUB18P1
        End Get
        Set(value As Decimal)
            _RUB18P1 = value
        End Set
    End Property
    Public Property RUB18P2() As Decimal
        Get
            Return _RUB18P2
        End Get
        Set(value As Decimal)
            _RUB18P2 = value
        End Set
    End Property
    Public Property RUB18P3() As Decimal
        Get
            Return _RUB18P3
        End Get
        Set(value As Decimal)
            _RUB18P3 = value
        End Set
    End Property
    Public Property RUB19P1() As Decimal
        Get
            Return _RUB19P1
        End Get
        Set(value As Decimal)
            _RUB19P1 = value
        End Set
    End Property
    Public Property RUB19P2() As Decimal
        Get
            Return _RUB19P2
        End Get
        Set(value As Decimal)
            _RUB19P2 = value
        End Set
    End Property
    Public Property RUB19P3() As Decimal
        Get
            Return _RUB19P3
        End Get
        Set(value As Decimal)
            _RUB19P3 = value
        End Set
    End Property
    Public Property RUB20P1() As Decimal
        Get
            Return _RUB20P1
        End Get
        Set(value As Decimal)
            _RUB20P1 = value
        End Set
    End Property
    Public Property RUB20P2() As Decimal
        Get
            Return _RUB20P2
        End Get
        Set(value As Decimal)
            _RUB20P2 = value
        End Set
    End Property
    Public Property RUB20P3() As Decimal
        Get
            Return _RUB20P3
        End Get
        Set(value As Decimal)
            _RUB20P3 = value
        End Set
    End Property
    ''' <summary>
    ''' RUB21N1 returns the stored string as is, which is "" on a fresh item.
    ''' </summary>
    Public Property RUB21N1() As String
        Get
            Return _RUB21N1
        End Get
        Set(value As String)
            _RUB21N1 = value
        End Set
    End Property
    Public Property RUB21P1() As Decimal
        Get
            Return _RUB21P1
        End Get
        Set(value As Decimal)
            _RUB21P1 = value
        End Set
    End Property
    Public Property RUB21P2() As Decimal
        Get
            Return _RUB21P2
        End Get
        Set(value As Decimal)
            _RUB21P2 = value
        End Set
    End Property
    Public Property RUB21P3() As Decimal
        Get
            Return _RUB21P3
        End Get
        Set(value As Decimal)
            _RUB21P3 = value
        End Set
    End Property
    Public Property RUB22P1() As Decimal
        Get
            Return _RUB22P1
        End Get
        Set(value As Decimal)
            _RUB22P1 = value
        End Set
    End Property
    Public Property RUB22P2() As Decimal
        Get
            Return _RUB22P2
        End Get
        Set(value As Decimal)
            _RUB22P2 = value
        End Set
    End Property
    Public Property RUB22P3() As Decimal
        Get
            Return _RUB22P3
        End Get
        Set(value As Decimal)
            _RUB22P3 = value
        End Set
    End Property
    Public Property RUB23P1() As Decimal
        Get
            Return _RUB23P1
        End Get
        Set(value As Decimal)
            _RUB23P1 = value
        End Set
    End Property
    Public Property RUB23P2() As Decimal
        Get
            Return _RUB23P2
        End Get
        Set(value As Decimal)
            _RUB23P2 = value
        End Set
    End Property
    Public Property RUB23P3() As Decimal
        Get
            Return _RUB23P3
        End Get
        Set(value As Decimal)
            _RUB23P3 = value
        End Set
    End Property
    ''' <summary>
    ''' RUB24P1 to RUB24P3 are the last amounts of the item and the last Decimal values Kopija
    ''' assigns.
    ''' </summary>
    Public Property RUB24P1() As Decimal
        Get
            Return _RUB24P1
        End Get
        Set(value As Decimal)
            _RUB24P1 = value
        End Set
    End Property
    Public Property RUB24P2() As Decimal
        Get
            Return _RUB24P2
        End Get
        Set(value As Decimal)
            _RUB24P2 = value
        End Set
    End Property
    Public Property RUB24P3() As Decimal
        Get
            Return _RUB24P3
        End Get
        Set(value As Decimal)
            _RUB24P3 = value
        End Set
    End Property

    ''' <summary>
    ''' Being text, RUBRedniBroj stores "07" and "7" as different values, and an empty string is a
    ''' valid stored value.
    ''' </summary>
    Public Property RUBRedniBroj() As String
        Get
            Return _RUBRedniBroj
        End Get
        Set(value As String)
            _RUBRedniBroj = value
        End Set
    End Property
    ''' <summary>
    ''' RUBIznosValuta keeps the text exactly as given. A value such as "1.234,50" is neither parsed
    ''' nor normalised, so its decimal separator is whatever the caller used.
    ''' </summary>
    Public Property RUBIznosValuta() As String
        Get
            Return _RUBIznosValuta
        End Get
        Set(value As String)
            _RUBIznosValuta = value
        End Set
    End Property
    ''' <summary>
    ''' RUBKursValuta is likewise stored and copied as text, with no numeric conversion.
    ''' </summary>
    Public Property RUBKursValuta() As String
        Get
            Return _RUBKursValuta
        End Get
        Set(value As String)
            _RUBKursValuta = value
        End Set
    End Property

    ''' <summary>
    ''' Field-by-field copy of every property of the item. All values are Decimal, Integer or
    ''' String, so the result shares no changeable state with the source. The copy keeps the
    ''' source's BrojDokumenta, so it still points at the original document number until a caller
    ''' changes it.
    ''' </summary>
    Public Function Kopija() As clsDCVBIS
        ' New clsDCVBIS runs the field initializers, so the new item starts with "" in its strings
        ' and 0 in its numbers. Any property left out of the list below would keep those start
        ' values in the copy instead of the source's value.
        Dim NovaStavka As New clsDCVBIS
        NovaStavka.BrojDokumenta = BrojDokumenta
        ' RedniBroj is copied as is and never renumbered. If copied items from several sources go
        ' into one collection, the numbers can repeat.
        NovaStavka.RedniBroj = RedniBroj
        ' Fields are copied in declaration order, so the list can be checked against the
        ' declarations one field at a time.
        NovaStavka.RUBSB2 = RUBSB2
        NovaStavka.RUBNP1 = RUBNP1
        NovaStavka.RUBNP2 = RUBNP2
        NovaStavka.RUBNP3 = RUBNP3
        ' Decimal is a value type, so each amount assignment gives the copy its own value, scale
        ' included. For example, 2.500 stays 2.500 rather than becoming 2.5.
        NovaStavka.RUB11A1 = RUB11A1
        NovaStavka.RUB11A2 = RUB11A2
        NovaStavka.RUB11A3 = RUB11A3
        NovaStavka.RUB11B1 = RUB11B1
        NovaStavka.RUB11B2 = RUB11B2
        NovaStavka.RUB11B3 = RUB11B3
        NovaStavka.RUB11C1 = RUB11C1
        NovaStavka.RUB11C2 = RUB11C2
        NovaStavka.RUB11C3 = RUB11C3
        NovaStavka.RUB12P1 = RUB12P1
        NovaStavka.RUB12P2 = RUB12P2
        NovaStavka.RUB12P3 = RUB12P3
        NovaStavka.RUB13A1 = RUB13A1
        NovaStavka.RUB13A2 = RUB13A2
        NovaStavka.RUB13A3 = RUB13A3
        NovaStavka.RUB13B1 = RUB13B1
        NovaStavka.RUB13B2 = RUB13B2
        NovaStavka.RUB13B3 = RUB13B3
        NovaStavka.RUB13C1 = RUB13C1
        NovaStavka.RUB13C2 = RUB13C2
        NovaStavka.RUB13C3 = RUB13C3
        NovaStavka.RUB14A1 = RUB14A1
        NovaStavka.RUB14A2 = RUB14A2
        NovaStavka.RUB14A3 = RUB14A3
        NovaStavka.RUB14B1 = RUB14B1
        NovaStavka.RUB14B2 = RUB14B2
        NovaStavka.RUB14B3 = RUB14B3
        NovaStavka.RUB14C1 = RUB14C1
        NovaStavka.RUB14C2 = RUB14C2
        NovaStavka.RUB14C3 = RUB14C3
        NovaStavka.RUB14D1 = RUB14D1
        NovaStavka.RUB14D2 = RUB14D2
        NovaStavka.RUB14D3 = RUB14D3
        NovaStavka.RUB15P1 = RUB15P1
        NovaStavka.RUB15P2 = RUB15P2
        NovaStavka.RUB15P3 = RUB15P3
        NovaStavka.RUB16P1 = RUB16P1
        NovaStavka.RUB16P2 = RUB16P2
        NovaStavka.RUB16P3 = RUB16P3
        ' The text RUB17P1 is copied between the box 16 and box 17 amounts, matching its place in
        ' the declarations.
        NovaStavka.RUB17P1 = RUB17P1
        NovaStavka.RUB17A1 = RUB17A1
        NovaStavka.RUB17A2 = RUB17A2
        NovaStavka.RUB17A3 = RUB17A3
        NovaStavka.RUB17B1 = RUB17B1
        NovaStavka.RUB17B2 = RUB17B2
        NovaStavka.RUB17B3 = RUB17B3
        NovaStavka.RUB17C1 = RUB17C1
        NovaStavka.RUB17C2 = RUB17C2
        NovaStavka.RUB17C3 = RUB17C3
        NovaStavka.RUB18P1 = RUB18P1
        NovaStavka.RUB18P2 = RUB18P2
        NovaStavka.RUB18P3 = RUB18P3
        NovaStavka.RUB19P1 = RUB19P1
        NovaStavka.RUB19P2 = RUB19P2
        NovaStavka.RUB19P3 = RUB19P3
        NovaStavka.RUB20P1 = RUB20P1
        NovaStavka.RUB20P2 = RUB20P2
        NovaStavka.RUB20P3 = RUB20P3
        NovaStavka.RUB21N1 = RUB21N1
        NovaStavka.RUB21P1 = RUB21P1
        NovaStavka.RUB21P2 = RUB21P2
        NovaStavka.RUB21P3 = RUB21P3
        NovaStavka.RUB22P1 = RUB22P1
        NovaStavka.RUB22P2 = RUB22P2
        NovaStavka.RUB22P3 = RUB22P3
        NovaStavka.RUB23P1 = RUB23P1
        NovaStavka.RUB23P2 = RUB23P2
        NovaStavka.RUB23P3 = RUB23P3
        NovaStavka.RUB24P1 = RUB24P1
        NovaStavka.RUB24P2 = RUB24P2
        NovaStavka.RUB24P3 = RUB24P3
        ' The three text values are copied last. The copy's RUBRedniBroj stays equal to the
        ' source's, whatever RedniBroj holds.
        NovaStavka.RUBRedniBroj = RUBRedniBroj
        NovaStavka.RUBIznosValuta = RUBIznosValuta
        NovaStavka.RUBKursValuta = RUBKursValuta
        ' Kopija is typed as clsDCVBIS, so unlike Kopiraj its result needs no cast, and
        ' clsDCV.Kopiraj adds it to the copied document's collection directly.
        Return NovaStavka
    End Function

End Class
