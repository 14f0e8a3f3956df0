''' <summary>
''' Document record for the consignment note: the shared iDokument details plus one string property
''' for each filled-in spot on the form. The class does no checking of its own, so any rules on the
''' values belong to the code that fills or reads it.
''' </summary>
Public Class clsCIM
    Implements iDokument
    ''' <summary>
    ''' String fields start as empty strings, not Nothing, so a new record can be read without null
    ''' checks. The setters store whatever they get, so assigning Nothing through a property brings
    ''' Nothing back.
    ''' </summary>
    Private _BrojDokumenta As String = ""
    ''' <summary>
    ''' BrojOriginalDokumenta is kept apart from BrojDokumenta. Nothing in the class fills one from
    ''' the other, so a record whose original number was never set reports "" here even when it has
    ''' its own number. Kopiraj copies both values unchanged.
    ''' </summary>
    Private _BrojOriginalDokumenta As String = ""
    ''' <summary>
    ''' Organisational unit and user IDs are held as text, so any comparison on them is a string
    ''' comparison. For example, "07" and "7" are different values here, and the class never pads,
    ''' trims or converts them.
    ''' </summary>
    Private _OrgJedID As String = ""
    Private _KorisnikID As String = ""
    Private _Pozicija As String = ""
    Private _Opis As String = ""
    ''' <summary>
    ''' Every new instance starts with document kind 7. Kopiraj then assigns the source's value
    ''' through the property, so a copy always keeps the source's kind and not this default.
    ''' </summary>
    Private _VrstaDokumentaID As Integer = 7
    ''' <summary>
    ''' _TipDokumenta has no initializer, so a new record holds the default value of the
    ''' TipDokumenta type until its setter is called. Kopiraj passes the source's value on, so a
    ''' copy of an untouched record holds that same default.
    ''' </summary>
    Private _TipDokumenta As TipDokumenta
    ''' <summary>
    ''' Until Datum is set it holds the default Date value, midnight on 1 January 0001. Code that
    ''' treats that value as "no date" depends on this field never being given another starting
    ''' value.
    ''' </summary>
    Private _Datum As Date
    ''' <summary>
    ''' _Postupak starts at 0 and, being an Integer, can never hold Nothing. In Visual Basic,
    ''' assigning Nothing through Postupak stores 0, so a stored 0 cannot be told apart from a value
    ''' that was never set.
    ''' </summary>
    Private _Postupak As Integer
    Private _Posao As Integer
    ''' <summary>
    ''' A new record starts with Ucitavanje False. Kopiraj carries the source's flag over, so a copy
    ''' made during loading still reports True.
    ''' </summary>
    Private _Ucitavanje As Boolean = False
    Private _Napomena As String = ""
    ''' <summary>
    ''' Izmena stays Nothing until a caller assigns an array, so readers must handle Nothing.
    ''' </summary>
    Private _Izmena() As Byte
    ''' <summary>
    ''' The status starts at 0, and Kopiraj never sets it, so a copy always starts back at 0.
    ''' </summary>
    Private _EPDStatus As Integer = 0


    '***********CARINA**********************
    Private _RUB1P1 As String = ""
    Private _RUB1P2 As String = ""
    Private _RUB1P3 As String = ""
    Private _RUB1P4 As String = ""
    Private _RUB1P5 As String = ""
    Private _RUB1P6 As String = ""
    Private _RUB1P7 As String = ""
    Private _RUB1P8 As String = ""
    Private _RUB1P9 As String = ""
    ''' <summary>
    ''' RUB2 and RUB3 have a single field each, numbered P1. In every group the P numbers start at 1
    ''' and run without gaps.
    ''' </summary>
    Private _RUB2P1 As String = ""
    Private _RUB3P1 As String = ""
    ''' <summary>
    ''' RUB4 has nine fields, P1 to P9, the same count as RUB1. No group in the block goes past P9.
    ''' </summary>
    Private _RUB4P1 As String = ""
    Private _RUB4P2 As String = ""
    Private _RUB4P3 As String = ""
    Private _RUB4P4 As String = ""
    Private _RUB4P5 As String = ""
    Private _RUB4P6 As String = ""
    Private _RUB4P7 As String = ""
    Private _RUB4P8 As String = ""
    Private _RUB4P9 As String = ""
    ''' <summary>
    ''' Each of the groups RUB5 to RUB9 has exactly one field, P1.
    ''' </summary>
    Private _RUB5P1 As String = ""
    Private _RUB6P1 As String = ""
    Private _RUB7P1 As String = ""
    Private _RUB8P1 As String = ""
    Private _RUB9P1 As String = ""
    ''' <summary>
    ''' RUB10 has three fields, P1 to P3, and RUB11 has only P1.
    ''' </summary>
    Private _RUB10P1 As String = ""
    Private _RUB10P2 As String = ""
    Private _RUB10P3 As String = ""
    Private _RUB11P1 As String = ""
    ''' <summary>
    ''' RUB12 has eight fields, P1 to P8, and RUB13 has only P1.
    ''' </summary>
    Private _RUB12P1 As String = ""
    Private _RUB12P2 As String = ""
    Private _RUB12P3 As String = ""
    Private _RUB12P4 As String = ""
    Private _RUB12P5 As String = ""
    Private _RUB12P6 As String = ""
    Private _RUB12P7 As String = ""
    Private _RUB12P8 As String = ""
    Private _RUB13P1 As String = ""
    ''' <summary>
    ''' RUB14 has two fields, P1 and P2, and RUB15 has only P1.
    ''' </summary>
    Private _RUB14P1 As String = ""
    Private _RUB14P2 As String = ""
    Private _RUB15P1 As String = ""
    ''' <summary>
    ''' RUB16 has seven fields, P1 to P7. RUB17 and RUB18 have one field each.
    ''' </summary>
    Private _RUB16P1 As String = ""
    Private _RUB16P2 As String = ""
    Private _RUB16P3 As String = ""
    Private _RUB16P4 As String = ""
    Private _RUB16P5 As String = ""
    Private _RUB16P6 As String = ""
    Private _RUB16P7 As String = ""
    Private _RUB17P1 As String = ""
    Private _RUB18P1 As String = ""
    ''' <summary>
    ''' RUB20 has eight fields, P1 to P8. RUB21, RUB22 and RUB23 have one field each.
    ''' </summary>
    Private _RUB20P1 As String = ""
    Private _RUB20P2 As String = ""
    Private _RUB20P3 As String = ""
    Private _RUB20P4 As String = ""
    Private _RUB20P5 As String = ""
    Private _RUB20P6 As String = ""
    Private _RUB20P7 As String = ""
    Private _RUB20P8 As String = ""
    Private _RUB21P1 As String = ""
    Private _RUB22P1 As String = ""
    Private _RUB23P1 As String = ""
    ''' <summary>
    ''' RUB24 has six fields, P1 to P6, and RUB25 has only P1.
    ''' </summary>
    Private _RUB24P1 As String = ""
    Private _RUB24P2 As String = ""
    Private _RUB24P3 As String = ""
    Private _RUB24P4 As String = ""
    Private _RUB24P5 As String = ""
    Private _RUB24P6 As String = ""
    Private _RUB25P1 As String = ""
    ''' <summary>
    ''' RUB26, RUB27 and RUB28 have four fields each, P1 to P4. RUB29 has one field.
    ''' </summary>
    Private _RUB26P1 As String = ""
    Private _RUB26P2 As String = ""
    Private _RUB26P3 As String = ""
    Private _RUB26P4 As String = ""
    Private _RUB27P1 As String = ""
    Private _RUB27P2 As String = ""
    Private _RUB27P3 As String = ""
    Private _RUB27P4 As String = ""
    Private _RUB28P1 As String = ""
    Private _RUB28P2 As String = ""
    Private _RUB28P3 As String = ""
    Private _RUB28P4 As String = ""
    Private _RUB29P1 As String = ""
    ''' <summary>
    ''' RUB30 has two fields, P1 and P2.
    ''' </summary>
    Private _RUB30P1 As String = ""
    Private _RUB30P2 As String = ""
    ''' <summary>
    ''' RUB50 has one field and RUB51 has nine, P1 to P9, matching RUB1 and RUB4 in size.
    ''' </summary>
    Private _RUB50P1 As String = ""
    Private _RUB51P1 As String = ""
    Private _RUB51P2 As String = ""
    Private _RUB51P3 As String = ""
    Private _RUB51P4 As String = ""
    Private _RUB51P5 As String = ""
    Private _RUB51P6 As String = ""
    Private _RUB51P7 As String = ""
    Private _RUB51P8 As String = ""
    Private _RUB51P9 As String = ""
    ''' <summary>
    ''' RUB56 has one field, RUB57 has three, and RUB58 and RUB59 have one each. RUB59P1 is the last
    ''' field of the block and the last value Kopiraj copies.
    ''' </summary>
    Private _RUB56P1 As String = ""
    Private _RUB57P1 As String = ""
    Private _RUB57P2 As String = ""
    Private _RUB57P3 As String = ""
    Private _RUB58P1 As String = ""
    Private _RUB59P1 As String = ""
    '*****************************************************************


    Public Property BrojDokumenta As String Implements iDokument.BrojDokumenta
        Get
            ' BrojDokumenta and BrojOriginalDokumenta implement iDokument members, so code holding
            ' only the interface can read and set them without a cast, unlike EPDstatus or
            ' Napomena.
            Return _BrojDokumenta
        End Get
        Set(value As String)
            _BrojDokumenta = value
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
    ''' <summary>
    ''' The setter keeps the whole Date value, time of day and Kind included. It does not round to
    ''' the day or convert between local and universal time, so two records dated the same day but
    ''' at different times do not compare equal.
    ''' </summary>
    Public Property Datum As Date Implements iDokument.Datum
        Get
            Return _Datum
        End Get
        Set(value As Date)
            ' Date is a value type, so the record keeps its own copy. Changing the caller's
            ' variable after the assignment does not change Datum, which is unlike the byte array
            ' held by Izmena.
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
    ''' <summary>
    ''' The class only stores and returns this flag; it never reads it and never resets it to False.
    ''' Whatever behaviour the flag controls lives in the code that checks it, and a caller that
    ''' sets it must also clear it.
    ''' </summary>
    Public Property Ucitavanje As Boolean Implements iDokument.Ucitavanje
        Get
            Return _Ucitavanje
        End Get
        Set(value As Boolean)
            _Ucitavanje = value
        End Set
    End Property
    ''' <summary>
    ''' EPDstatus is not part of iDokument. Code that only holds the interface cannot read or set it
    ''' without casting to clsCIM.
    ''' </summary>
    Public Property EPDstatus As Integer
        Get
            ' Visual Basic ignores case in names, so callers may write EPDStatus and still reach
            ' this property. A reflection lookup by name is case-sensitive by default, though, and
            ' needs the exact spelling EPDstatus.
            Return _EPDStatus
        End Get
        Set(value As Integer)
            ' Any Integer is accepted, negative values included. The class gives no meaning to
            ' particular status numbers and never changes the value itself, apart from a new
            ' record, including one made by Kopiraj, starting at 0.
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
    ''' Napomena is also outside iDokument, and Kopiraj does not carry it over, so a copy starts
    ''' with an empty note.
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
    ''' The getter returns the stored array itself and the setter keeps the caller's array. Changing
    ''' an element through either reference changes what this record holds, with no copy taken.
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
    ''' The RUB properties are plain pass-throughs, with no trimming, length limit or format check.
    ''' Their numbers are not continuous: 19, 31 to 49 and 52 to 55 do not exist. A new field here
    ''' needs a backing field, a property and its own line in Kopiraj, or copies will silently drop
    ''' it.
    ''' </summary>
    Public Property RUB1P1 As String
        Get
            Return _RUB1P1
        End Get
        Set(value As String)
            _RUB1P1 = value
        End Set
    End Property
    ''' <summary>
    ''' Each RUB getter returns its own backing field, and each setter writes only that field. A
    ''' value set through RUB1P2 never shows up in RUB1P3 or any other neighbour. When a new
    ''' property is made by copying a neighbour, both the getter and the setter must be pointed at
    ''' the new field.
    ''' </summary>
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
    Public Property RUB1P8 As String
        Get
            Return _RUB1P8
        End Get
        Set(value As String)
            _RUB1P8 = value
        End Set
    End Property
    Public Property RUB1P9 As String
        Get
            Return _RUB1P9
        End Get
        Set(value As String)
            _RUB1P9 = value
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
    Public Property RUB4P7 As String
        Get
            Return _RUB4P7
        End Get
        Set(value As String)
            _RUB4P7 = value
        End Set
    End Property
    Public Property RUB4P8 As String
        Get
            Return _RUB4P8
        End Get
        Set(value As String)
            _RUB4P8 = value
        End Set
    End Property
    Public Property RUB4P9 As String
        Get
            Return _RUB4P9
        End Get
        Set(value As String)
            _RUB4P9 = value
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
    ''' <summary>
    ''' Because no group reaches P10, a name such as RUB1P10 never exists. RUB10P1 can only be read
    ''' as RUB number 10 with P number 1.
    ''' </summary>
    Public Property RUB10P1 As String
        Get
            Return _RUB10P1
        End Get
        Set(value As String)
            _RUB10P1 = value
        End Set
    End Property
    Public Property RUB10P2 As String
        Get
            Return _RUB10P2
        End Get
        Set(value As String)
            _RUB10P2 = value
        End Set
    End Property
    Public Property RUB10P3 As String
        Get
            Return _RUB10P3
        End Get
        Set(value As String)
            _RUB10P3 = value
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
    Public Property RUB12P2 As String
        Get
            Return _RUB12P2
        End Get
        Set(value As String)
            _RUB12P2 = value
        End Set
    End Property
    Public Property RUB12P3 As String
        Get
            Return _RUB12P3
        End Get
        Set(value As String)
            _RUB12P3 = value
        End Set
    End Property
    Public Property RUB12P4 As String
        Get
            Return _RUB12P4
        End Get
        Set(value As String)
            _RUB12P4 = value
        End Set
    End Property
    Public Property RUB12P5 As String
        Get
            Return _RUB12P5
        End Get
        Set(value As String)
            _RUB12P5 = value
        End Set
    End Property
    Public Property RUB12P6 As String
        Get
            Return _RUB12P6
        End Get
        Set(value As String)
            _RUB12P6 = value
        End Set
    End Property
    Public Property RUB12P7 As String
        Get
            Return _RUB12P7
        End Get
        Set(value As String)
            _RUB12P7 = value
        End Set
    End Property
    Public Property RUB12P8 As String
        Get
            Return _RUB12P8
        End Get
        Set(value As String)
            _RUB12P8 = value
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
    Public Property RUB15P1 As String
        Get
            Return _RUB15P1
        End Get
        Set(value As String)
            _RUB15P1 = value
        End Set
    End Property
    Public Property RUB16P1 As String
        Get
            Return _RUB16P1
        End Get
        Set(value As String)
            _RUB16P1 = value
        End Set
    End Property
    Public Property RUB16P2 As String
        Get
            Return _RUB16P2
        End Get
        Set(value As String)
            _RUB16P2 = value
        End Set
    End Property
    Public Property RUB16P3 As String
        Get
            Return _RUB16P3
        End Get
        Set(value As String)
            _RUB16P3 = value
        End Set
    End Property
    Public Property RUB16P4 As String
        Get
            Return _RUB16P4
        End Get
        Set(value As String)
            _RUB16P4 = value
        End Set
    End Property
    Public Property RUB16P5 As String
        Get
            Return _RUB16P5
        End Get
        Set(value As String)
            _RUB16P5 = value
        End Set
    End Property
    Public Property RUB16P6 As String
        Get
            Return _RUB16P6
        End Get
        Set(value As String)
            _RUB16P6 = value
        End Set
    End Property
    Public Property RUB16P7 As String
        Get
            Return _RUB16P7
        End Get
        Set(value As String)
            _RUB16P7 = value
        End Set
    End Property
    Public Property RUB17P1 As String
        Get
            Return _RUB17P1
        End Get
        Set(value As String)
            _RUB17P1 = value
        End Set
    End Property
    Public Property RUB18P1 As String
        Get
            Return _RUB18P1
        End Get
        Set(value As String)
            _RUB18P1 = value
        End Set
    End Property
    Public Property RUB20P1 As String
        Get
            Return _RUB20P1
        End Get
        Set(value As String)
            _RUB20P1 = value
        End Set
    End Property
    Public Property RUB20P2 As String
        Get
            Return _RUB20P2
        End Get
        Set(value As String)
            _RUB20P2 = value
        End Set
    End Property
    Public Property RUB20P3 As String
        Get
            Return _RUB20P3
        End Get
        Set(value As String)
            _RUB20P3 = value
        End Set
    End Property
    Public Property RUB20P4 As String
        Get
            Return _RUB20P4
        End Get
        Set(value As String)
            _RUB20P4 = value
        End Set
    End Property
    Public Property RUB20P5 As String
        Get
            Return _RUB20P5
        End Get
        Set(value As String)
            _RUB20P5 = value
        End Set
    End Property
    Public Property RUB20P6 As String
        Get
            Return _RUB20P6
        End Get
        Set(value As String)
            _RUB20P6 = value
        End Set
    End Property
    Public Property RUB20P7 As String
        Get
            Return _RUB20P7
        End Get
        Set(value As String)
            _RUB20P7 = value
        End Set
    End Property
    Public Property RUB20P8 As String
        Get
            Return _RUB20P8
        End Get
        Set(value As String)
            _RUB20P8 = value
        End Set
    End Property
    Public Property RUB21P1 As String
        Get
            Return _RUB21P1
        End Get
        Set(value As String)
            _RUB21P1 = value
        End Set
    End Property
    Public Property RUB22P1 As String
        Get
            Return _RUB22P1
        End Get
        Set(value As String)
            _RUB22P1 = value
        End Set
    End Property
    Public Property RUB23P1 As String
        Get
            Return _RUB23P1
        End Get
        Set(value As String)
            _RUB23P1 = value
        End Set
    End Property
    Public Property RUB24P1 As String
        Get
            Return _RUB24P1
        End Get
        Set(value As String)
            _RUB24P1 = value
        End Set
    End Property
    Public Property RUB24P2 As String
        Get
            Return _RUB24P2
        End Get
        Set(value As String)
            _RUB24P2 = value
        End Set
    End Property
    Public Property RUB24P3 As String
        Get
            Return _RUB24P3
        End Get
        Set(value As String)
            _RUB24P3 = value
        End Set
    End Property
    Public Property RUB24P4 As String
        Get
            Return _RUB24P4
        End Get
        Set(value As String)
            _RUB24P4 = value
        End Set
    End Property
    Public Property RUB24P5 As String
        Get
            Return _RUB24P5
        End Get
        Set(value As String)
            _RUB24P5 = value
        End Set
    End Property
    Public Property RUB24P6 As String
        Get
            Return _RUB24P6
        End Get
        Set(value As String)
            _RUB24P6 = value
        End Set
    End Property
    Public Property RUB25P1 As String
        Get
            Return _RUB25P1
        End Get
        Set(value As String)
            _RUB25P1 = value
        End Set
    End Property
    Public Property RUB26P1 As String
        Get
            Return _RUB26P1
        End Get
        Set(value As String)
            _RUB26P1 = value
        End Set
    End Property
    Public Property RUB26P2 As String
        Get
            Return _RUB26P2
        End Get
        Set(value As String)
            _RUB26P2 = value
        End Set
    End Property
    Public Property RUB26P3 As String
        Get
            Return _RUB26P3
        End Get
        Set(value As String)
            _RUB26P3 = value
        End Set
    End Property
    Public Property RUB26P4 As String
        Get
            Return _RUB26P4
        End Get
        Set(value As String)
            _RUB26P4 = value
        End Set
    End Property
    Public Property RUB27P1 As String
        Get
            Return _RUB27P1
        End Get
        Set(value As String)
            _RUB27P1 = value
        End Set
    End Property
    Public Property RUB27P2 As String
        Get
            Return _RUB27P2
        End Get
        Set(value As String)
            _RUB27P2 = value
        End Set
    End Property
    Public Property RUB27P3 As String
        Get
            Return _RUB27P3
        End Get
        Set(value As String)
            _RUB27P3 = value
        End Set
    End Property
    Public Property RUB27P4 As String
        Get
            Return _RUB27P4
        End Get
        Set(value As String)
            _RUB27P4 = value
        End Set
    End Property
    Public Property RUB28P1 As String
        Get
            Return _RUB28P1
        End Get
        Set(value As String)
            _RUB28P1 = value
        End Set
    End Property
    Public Property RUB28P2 As String
        Get
            Return _RUB28P2
        End Get
        Set(value As String)
            _RUB28P2 = value
        End Set
    End Property
    Public Property RUB28P3 As String
        Get
            Return _RUB28P3
        End Get
        Set(value As String)
            _RUB28P3 = value
        End Set
    End Property
    Public Property RUB28P4 As String
        Get
            Return _RUB28P4
        End Get
        Set(value As String)
            _RUB28P4 = value
        End Set
    End Property
    Public Property RUB29P1 As String
        Get
            Return _RUB29P1
        End Get
        Set(value As String)
            _RUB29P1 = value
        End Set
    End Property
    Public Property RUB30P1 As String
        Get
            Return _RUB30P1
        End Get
        Set(value As String)
            _RUB30P1 = value
        End Set
    End Property
    Public Property RUB30P2 As String
        Get
            Return _RUB30P2
        End Get
        Set(value As String)
            _RUB30P2 = value
        End Set
    End Property
    ''' <summary>
    ''' The RUB numbers jump from 30 to 50 here. Code that builds property names in a loop counting
    ''' upward from 1 would reach names with no property behind them, so such code needs the actual
    ''' list of names.
    ''' </summary>
    Public Property RUB50P1 As String
        Get
            Return _RUB50P1
        End Get
        Set(value As String)
            _RUB50P1 = value
        End Set
    End Property
    Public Property RUB51P1 As String
        Get
            Return _RUB51P1
        End Get
        Set(value As String)
            _RUB51P1 = value
        End Set
    End Property
    Public Property RUB51P2 As String
        Get
            Return _RUB51P2
        End Get
        Set(value As String)
            _RUB51P2 = value
        End Set
    End Property
    Public Property RUB51P3 As String
        Get
            Return _RUB51P3
        End Get
        Set(value As String)
            _RUB51P3 = value
        End Set
    End Property
    Public Property RUB51P4 As String
        Get
            Return _RUB51P4
        End Get
        Set(value As String)
            _RUB51P4 = value
        End Set
    End Property
    Public Property RUB51P5 As String
        Get
            Return _RUB51P5
        End Get
        Set(value As String)
            _RUB51P5 = value
        End Set
    End Property
    Public Property RUB51P6 As String
        Get
            Return _RUB51P6
        End Get
        Set(value As String)
            _RUB51P6 = value
        End Set
    End Property
    Public Property RUB51P7 As String
        Get
            Return _RUB51P7
        End Get
        Set(value As String)
            _RUB51P7 = value
        End Set
    End Property
    Public Property RUB51P8 As String
        Get
            Return _RUB51P8
        End Get
        Set(value As String)
            _RUB51P8 = value
        End Set
    End Property
    Public Property RUB51P9 As String
        Get
            Return _RUB51P9
        End Get
        Set(value As String)
            _RUB51P9 = value
        End Set
    End Property
    Public Property RUB56P1 As String
        Get
            Return _RUB56P1
        End Get
        Set(value As String)
            _RUB56P1 = value
        End Set
    End Property
    Public Property RUB57P1 As String
        Get
            Return _RUB57P1
        End Get
        Set(value As String)
            _RUB57P1 = value
        End Set
    End Property
    Public Property RUB57P2 As String
        Get
            Return _RUB57P2
        End Get
        Set(value As String)
            _RUB57P2 = value
        End Set
    End Property
    Public Property RUB57P3 As String
        Get
            Return _RUB57P3
        End Get
        Set(value As String)
            _RUB57P3 = value
        End Set
    End Property
    Public Property RUB58P1 As String
        Get
            Return _RUB58P1
        End Get
        Set(value As String)
            _RUB58P1 = value
        End Set
    End Property
    ''' <summary>
    ''' RUB59P1 is the last of the 99 RUB properties. A property added after it must also get its
    ''' own assignment at the end of Kopiraj.
    ''' </summary>
    Public Property RUB59P1 As String
        Get
            Return _RUB59P1
        End Get
        Set(value As String)
            _RUB59P1 = value
        End Set
    End Property

    '**************KOPIRAJ********************
    Public Function Kopiraj() As iDokument Implements iDokument.Kopiraj
        ' Builds a new, separate record and fills it property by property. Every assignment is an
        ' independent setter call, so the order of the lines carries no meaning. Strings cannot be
        ' changed in place, so sharing them between source and copy is harmless. Editing one
        ' record's RUB values later never affects the other.
        Dim novi As New clsCIM
        ' The document number is copied unchanged, so the copy and the source report the same
        ' BrojDokumenta. A caller that needs the copy stored as a separate document has to give it
        ' its own number.
        novi.BrojDokumenta = Me.BrojDokumenta
        ' The copy keeps the source's original-document number, so source and copy refer to the
        ' same original.
        novi.BrojOriginalDokumenta = Me.BrojOriginalDokumenta
        ' The copy keeps the source's OrgJedID and KorisnikID. Kopiraj does not fill them from
        ' whoever calls it, so a caller that wants the copy under another unit or user must set
        ' them afterwards.
        novi.OrgJedID = Me.OrgJedID
        novi.KorisnikID = Me.KorisnikID
        novi.Pozicija = Me.Pozicija
        novi.Opis = Me.Opis
        ' The constructor's default of 7 is overwritten here. For example, a source with kind 12
        ' gives a copy with kind 12.
        novi.VrstaDokumentaID = Me.VrstaDokumentaID
        ' TipDokumenta is passed through the getter and setter exactly as the source holds it, so
        ' the copy reports the same document type.
        novi.TipDokumenta = Me.TipDokumenta
        ' The whole Date value is copied, so the copy carries the source's date and time, not the
        ' moment of copying. A caller that wants the current date on the copy must set Datum
        ' afterwards.
        novi.Datum = Me.Datum
        novi.Postupak = Me.Postupak
        ' Ucitavanje is copied like the other header values, so a copy of a record being loaded is
        ' also marked as loading.
        novi.Ucitavanje = Me.Ucitavanje
        ' Only the header values above and the RUB values below are copied. Napomena, Izmena,
        ' EPDstatus and _Posao are not set, so the copy holds an empty note, Nothing, 0 and 0 for
        ' them.
        novi.RUB1P1 = Me.RUB1P1
        novi.RUB1P2 = Me.RUB1P2
        novi.RUB1P3 = Me.RUB1P3
        novi.RUB1P4 = Me.RUB1P4
        novi.RUB1P5 = Me.RUB1P5
        novi.RUB1P6 = Me.RUB1P6
        novi.RUB1P7 = Me.RUB1P7
        novi.RUB1P8 = Me.RUB1P8
        novi.RUB1P9 = Me.RUB1P9
        ' An untouched source field gives "" to the copy, and a field set to Nothing gives
        ' Nothing, because values pass through unchanged.
        novi.RUB2P1 = Me.RUB2P1
        novi.RUB3P1 = Me.RUB3P1
        novi.RUB4P1 = Me.RUB4P1
        novi.RUB4P2 = Me.RUB4P2
        novi.RUB4P3 = Me.RUB4P3
        novi.RUB4P4 = Me.RUB4P4
        novi.RUB4P5 = Me.RUB4P5
        novi.RUB4P6 = Me.RUB4P6
        novi.RUB4P7 = Me.RUB4P7
        novi.RUB4P8 = Me.RUB4P8
        novi.RUB4P9 = Me.RUB4P9
        novi.RUB5P1 = Me.RUB5P1
        novi.RUB6P1 = Me.RUB6P1
        novi.RUB7P1 = Me.RUB7P1
        novi.RUB8P1 = Me.RUB8P1
        novi.RUB9P1 = Me.RUB9P1
        novi.RUB10P1 = Me.RUB10P1
        novi.RUB10P2 = Me.RUB10P2
        novi.RUB10P3 = Me.RUB10P3
        novi.RUB11P1 = Me.RUB11P1
        novi.RUB12P1 = Me.RUB12P1
        novi.RUB12P2 = Me.RUB12P2
        novi.RUB12P3 = Me.RUB12P3
        novi.RUB12P4 = Me.RUB12P4
        novi.RUB12P5 = Me.RUB12P5
        novi.RUB12P6 = Me.RUB12P6
        novi.RUB12P7 = Me.RUB12P7
        novi.RUB12P8 = Me.RUB12P8
        novi.RUB13P1 = Me.RUB13P1
        novi.RUB14P1 = Me.RUB14P1
        novi.RUB14P2 = Me.RUB14P2
        novi.RUB15P1 = Me.RUB15P1
        novi.RUB16P1 = Me.RUB16P1
        novi.RUB16P2 = Me.RUB16P2
        novi.RUB16P3 = Me.RUB16P3
        novi.RUB16P4 = Me.RUB16P4
        novi.RUB16P5 = Me.RUB16P5
        novi.RUB16P6 = Me.RUB16P6
        novi.RUB16P7 = Me.RUB16P7
        novi.RUB17P1 = Me.RUB17P1
        novi.RUB18P1 = Me.RUB18P1
        ' There are 99 RUB assignments here, one for each of the 99 RUB properties, in the same
        ' order as the properties. Counting the two lists against each other is a quick check that
        ' nothing was left out.
        novi.RUB20P1 = Me.RUB20P1
        novi.RUB20P2 = Me.RUB20P2
        novi.RUB20P3 = Me.RUB20P3
        novi.RUB20P4 = Me.RUB20P4
        novi.RUB20P5 = Me.RUB20P5
        novi.RUB20P6 = Me.RUB20P6
        novi.RUB20P7 = Me.RUB20P7
        novi.RUB20P8 = Me.RUB20P8
        novi.RUB21P1 = Me.RUB21P1
        novi.RUB22P1 = Me.RUB22P1
        novi.RUB23P1 = Me.RUB23P1
        novi.RUB24P1 = Me.RUB24P1
        novi.RUB24P2 = Me.RUB24P2
        novi.RUB24P3 = Me.RUB24P3
        novi.RUB24P4 = Me.RUB24P4
        novi.RUB24P5 = Me.RUB24P5
        novi.RUB24P6 = Me.RUB24P6
        novi.RUB25P1 = Me.RUB25P1
        novi.RUB26P1 = Me.RUB26P1
        novi.RUB26P2 = Me.RUB26P2
        novi.RUB26P3 = Me.RUB26P3
        novi.RUB26P4 = Me.RUB26P4
        novi.RUB27P1 = Me.RUB27P1
        novi.RUB27P2 = Me.RUB27P2
        novi.RUB27P3 = Me.RUB27P3
        novi.RUB27P4 = Me.RUB27P4
        novi.RUB28P1 = Me.RUB28P1
        novi.RUB28P2 = Me.RUB28P2
        novi.RUB28P3 = Me.RUB28P3
        novi.RUB28P4 = Me.RUB28P4
        novi.RUB29P1 = Me.RUB29P1
        novi.RUB30P1 = Me.RUB30P1
        novi.RUB30P2 = Me.RUB30P2
        ' The copy gets RUB50P1 and all nine RUB51 values, P1 to P9, in the same order as their
        ' declarations.
        novi.RUB50P1 = Me.RUB50P1
        novi.RUB51P1 = Me.RUB51P1
        novi.RUB51P2 = Me.RUB51P2
        novi.RUB51P3 = Me.RUB51P3
        novi.RUB51P4 = Me.RUB51P4
        novi.RUB51P5 = Me.RUB51P5
        novi.RUB51P6 = Me.RUB51P6
        novi.RUB51P7 = Me.RUB51P7
        novi.RUB51P8 = Me.RUB51P8
        novi.RUB51P9 = Me.RUB51P9
        novi.RUB56P1 = Me.RUB56P1
        novi.RUB57P1 = Me.RUB57P1
        novi.RUB57P2 = Me.RUB57P2
        novi.RUB57P3 = Me.RUB57P3
        novi.RUB58P1 = Me.RUB58P1
        ' This is the last assignment. Kopiraj only reads from Me and never writes to it, so the
        ' source record is left exactly as it was.
        novi.RUB59P1 = Me.RUB59P1
        ' The result is typed as iDokument. Callers must cast it back to clsCIM to reach the RUB
        ' properties, Napomena, Izmena or EPDstatus.
        Return novi
    End Function


End Class
