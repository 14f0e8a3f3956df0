''' <summary>
''' Holds one declaration as a flat set of header values, numbered RUB fields and a collection of
''' clsNaimenovanje goods items, and implements iDokument over the header values. Both constructors
''' create the item collection and wire its ItemAdded and ItemRemoved notifications to handlers that
''' re-raise them as DodatoNaimenovanje and ObrisanoNaimenovanje, with this declaration as the
''' sender. The Postupak setter pushes values below 100 into every item's RUB37P1I, so the
''' collection must exist before Postupak is assigned. Kopiraj rebuilds a second declaration value
''' by value and copies each item, while the Suma functions, the SviTrgNazivi functions and
''' SortirajNaimenovanja read or reorder the items in place.
''' </summary>
Public Class clsDeklaracija
    Implements iDokument

    ''' <summary>
    ''' Header strings start as "" rather than Nothing, so code that reads them before any
    ''' assignment gets an empty string and can call string methods on it until a caller explicitly
    ''' assigns Nothing.
    ''' </summary>
    Private _BrojDokumenta As String = ""
    Private _BrojOriginalDokumenta As String= ""
    Private _OrgJedID As String= ""
    Private _KorisnikID As String= ""
    Private _Pozicija As String= ""
    Private _Opis As String= ""
    ''' <summary>
    ''' Starts at 1, not 0, so a declaration built by either constructor already carries 1 here;
    ''' Kopiraj overwrites it with the source's value.
    ''' </summary>
    Private _VrstaDokumentaID As Integer= 1
    ''' <summary>
    ''' _TipDokumenta, _Datum, _Postupak and _Posao have no initializer and hold their type
    ''' defaults; the parameterless constructor leaves _Postupak at 0.
    ''' </summary>
    Private _TipDokumenta As TipDokumenta
    Private _Datum As Date
    Private _Postupak As Integer
    Private _Posao As Integer
    Private _Ucitavanje As Boolean= false
    Private _SpecifikacijaVozila As Boolean
    Private _SpisakPosiljke As Boolean
    Private _Napomena As String= ""
    ''' <summary>
    ''' Plain Integer defaulting to 0, unlike _KCStatus below, which can also be Nothing.
    ''' </summary>
    Private _EPDStatus As Integer= 0
    ''' <summary>
    ''' New Byte(0) {} gives upper bound 0, so the default Izmena is a one-element array holding a
    ''' zero byte, not an empty array; a check for Length = 0 will not treat a fresh declaration as
    ''' having no Izmena.
    ''' </summary>
    Private _Izmena() As Byte = New Byte(0) {}
    ''' <summary>
    ''' Nullable, so Nothing can mean no value has been assigned; Kopiraj passes Nothing through to
    ''' the copy unchanged.
    ''' </summary>
    Private _DatumKC As Date?
    Private _KCStatus As Integer?
    ''' <summary>
    ''' The only header value that Kopiraj sets to "" in the copy instead of taking it from the
    ''' source.
    ''' </summary>
    Private _BrojKontrolnik As String= ""
    ''' <summary>
    ''' The RUB string fields start as "", so an unset value reads as empty rather than Nothing.
    ''' Every one of them is copied by name in Kopiraj, and a RUB field added here but not there
    ''' comes out of Kopiraj with its default.
    ''' </summary>
    Private _RUB1P1 As String= ""
    Private _RUB1P2 As String= ""
    Private _RUB1P3 As String= ""
    Private _RUB1P4 As String= ""
    Private _RUB2P1 As String= ""
    Private _RUB2P2 As String= ""
    Private _RUB2P3 As String= ""
    Private _RUB2P4 As String= ""
    Private _RUB2P5 As String= ""
    ''' <summary>
    ''' Integer and Decimal RUB fields (_RUB3P1, _RUB3P2, _RUB5P1, _RUB6P1, _RUB19P1, _RUB22P2,
    ''' _RUB23P1, _RUBDJP3) cannot be Nothing and read as 0 until set.
    ''' </summary>
    Private _RUB3P1 As Integer
    Private _RUB3P2 As Integer
    Private _RUB4P1 As String= ""
    Private _RUB5P1 As Integer
    Private _RUB6P1 As Integer
    Private _RUB7P1 As String= ""
    Private _RUB7P2 As String= ""
    Private _RUB8P1 As String= ""
    Private _RUB8P2 As String= ""
    Private _RUB8P3 As String= ""
    Private _RUB8P4 As String= ""
    Private _RUB8P5 As String= ""
    Private _RUB9P1 As String= ""
    Private _RUB9P2 As String= ""
    Private _RUB9P3 As String= ""
    Private _RUB10P1 As String= ""
    Private _RUB10P2 As String= ""
    Private _RUB11P1 As String= ""
    Private _RUB12P1 As String= ""
    Private _RUB13P1 As String= ""
    Private _RUB14PP As String= ""
    Private _RUB14P1 As String= ""
    Private _RUB14P2 As String= ""
    Private _RUB14P3 As String= ""
    Private _RUB14P4 As String= ""
    Private _RUB14P5 As String= ""
    Private _RUB15P1 As String= ""
    Private _RUB15P2 As String= ""
    Private _RUB15P3 As String= ""
    Private _RUB16P1 As String= ""
    Private _RUB16P2 As String= ""
    Private _RUB17P1 As String= ""
    Private _RUB17P2 As String= ""
    Private _RUB17P3 As String= ""
    Private _RUB18P1 As String= ""
    Private _RUB18P2 As String= ""
    Private _RUB18P3 As String= ""
    Private _RUB19P1 As Integer
    Private _RUB20P1 As String= ""
    Private _RUB20P2 As String= ""
    Private _RUB20P3 As String= ""
    Private _RUB21P1 As String= ""
    Private _RUB21P2 As String= ""
    Private _RUB21P3 As String= ""
    Private _RUB22P1 As String= ""
    Private _RUB22P2 As Decimal
    Private _RUB23P1 As Decimal
    Private _RUB24P1 As String= ""
    Private _RUB24P2 As String= ""
    Private _RUB25P1 As String= ""
    Private _RUB26P1 As String= ""
    Private _RUB27P1 As String= ""
    Private _RUB28P1 As String= ""
    Private _RUB28P2 As String= ""
    Private _RUB29P1 As String= ""
    Private _RUB30P1 As String= ""
    Private _RUB48P1 As String= ""
    Private _RUB48P2 As String= ""
    Private _RUB48P3 As String= ""
    Private _RUB48P4 As String= ""
    Private _RUB48P5 As String= ""
    Private _RUB49P1 As String= ""
    Private _RUB49P2 As String= ""
    Private _RUB49P3 As String= ""
    Private _RUB49P4 As String= ""
    Private _RUB50P1 As String= ""
    Private _RUB50P2 As String= ""
    Private _RUB50P3 As String= ""
    Private _RUB50P4 As String= ""
    Private _RUB50P5 As String= ""
    Private _RUB50P6 As String= ""
    Private _RUB51P1 As String= ""
    Private _RUB51P2 As String= ""
    Private _RUB51P3 As String= ""
    Private _RUB51P4 As String= ""
    Private _RUB51P5 As String= ""
    Private _RUB51P6 As String= ""
    Private _RUB52P1 As String= ""
    Private _RUB52P2 As String= ""
    Private _RUB52P3 As String= ""
    Private _RUB52P4 As String= ""
    Private _RUB53P1 As String= ""
    Private _RUB54P1 As String= ""
    Private _RUB54P2 As String= ""
    Private _RUB54P3 As String= ""
    Private _RUB54P4 As String= ""
    Private _RUB54P5 As String= ""
    Private _RUB54P6 As String= ""
    Private _RUBAP1 As String= ""
    Private _RUBAP2 As String= ""
    Private _RUBAP3 As String= ""
    Private _RUBCP1 As String= ""
    Private _RUBCP2 As String= ""
    Private _RUBCP3 As String= ""
    Private _RUBDJP1 As String= ""
    Private _RUBDJP2 As String= ""
    Private _RUBDJP3 As Integer
    Private _RUBDJP4 As String= ""
    Private _RUBDJP5 As String= ""
    Private _RUBBP1 As String= ""
    ''' <summary>
    ''' Created by both constructors, which also attach the item handlers. The Postupak setter,
    ''' SortirajNaimenovanja, the Suma functions and the SviTrgNazivi functions all loop over it, so
    ''' it must never be Nothing when they run.
    ''' </summary>
    Private _Naimenovanja As NamenovanjeCollection

    ''' <summary>
    ''' The RUB properties are plain pass-throughs with no validation or conversion: any string,
    ''' including Nothing, is stored as given, and reading returns exactly what was stored.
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
    ''' <summary>
    ''' Integer-typed RUB property; a caller binding text to it must convert first, because the
    ''' setter takes only Integer.
    ''' </summary>
    Public Property RUB3P1() As Integer
        Get
            Return _RUB3P1
        End Get
        Set(ByVal Value As Integer)
            _RUB3P1 = Value
        End Set
    End Property
    Public Property RUB3P2() As Integer
        Get
            Return _RUB3P2
        End Get
        Set(ByVal Value As Integer)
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
    Public Property RUB5P1() As Integer
        Get
            Return _RUB5P1
        End Get
        Set(ByVal Value As Integer)
            _RUB5P1 = Value
        End Set
    End Property
    Public Property RUB6P1() As Integer
        Get
            Return _RUB6P1
        End Get
        Set(ByVal Value As Integer)
            _RUB6P1 = Value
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
    Public Property RUB8P1() As String
        Get
            Return _RUB8P1
        End Get
        Set(ByVal Value As String)
            _RUB8P1 = Value
        End Set
    End Property
    Public Property RUB8P2() As String
        Get
            Return _RUB8P2
        End Get
        Set(ByVal Value As String)
            _RUB8P2 = Value
        End Set
    End Property
    Public Property RUB8P3() As String
        Get
            Return _RUB8P3
        End Get
        Set(ByVal Value As String)
            _RUB8P3 = Value
        End Set
    End Property
    Public Property RUB8P4() As String
        Get
            Return _RUB8P4
        End Get
        Set(ByVal Value As String)
            _RUB8P4 = Value
        End Set
    End Property
    Public Property RUB8P5() As String
        Get
            Return _RUB8P5
        End Get
        Set(ByVal Value As String)
            _RUB8P5 = Value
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
    Public Property RUB9P2() As String
        Get
            Return _RUB9P2
        End Get
        Set(ByVal Value As String)
            _RUB9P2 = Value
        End Set
    End Property
    Public Property RUB9P3() As String
        Get
            Return _RUB9P3
        End Get
        Set(ByVal Value As String)
            _RUB9P3 = Value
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
    Public Property RUB10P2() As String
        Get
            Return _RUB10P2
        End Get
        Set(ByVal Value As String)
            _RUB10P2 = Value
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
    Public Property RUB12P1() As String
        Get
            Return _RUB12P1
        End Get
        Set(ByVal Value As String)
            _RUB12P1 = Value
        End Set
    End Property
    Public Property RUB13P1() As String
        Get
            Return _RUB13P1
        End Get
        Set(ByVal Value As String)
            _RUB13P1 = Value
        End Set
    End Property
    Public Property RUB14PP() As String
        Get
            Return _RUB14PP
        End Get
        Set(ByVal Value As String)
            _RUB14PP = Value
        End Set
    End Property
    Public Property RUB14P1() As String
        Get
            Return _RUB14P1
        End Get
        Set(ByVal Value As String)
            _RUB14P1 = Value
        End Set
    End Property
    Public Property RUB14P2() As String
        Get
            Return _RUB14P2
        End Get
        Set(ByVal Value As String)
            _RUB14P2 = Value
        End Set
    End Property
    Public Property RUB14P3() As String
        Get
            Return _RUB14P3
        End Get
        Set(ByVal Value As String)
            _RUB14P3 = Value
        End Set
    End Property
    Public Property RUB14P4() As String
        Get
            Return _RUB14P4
        End Get
        Set(ByVal Value As String)
            _RUB14P4 = Value
        End Set
    End Property
    Public Property RUB14P5() As String
        Get
            Return _RUB14P5
        End Get
        Set(ByVal Value As String)
            _RUB14P5 = Value
        End Set
    End Property
    Public Property RUB15P1() As String
        Get
            Return _RUB15P1
        End Get
        Set(ByVal Value As String)
            _RUB15P1 = Value
        End Set
    End Property
    Public Property RUB15P2() As String
        Get
            Return _RUB15P2
        End Get
        Set(ByVal Value As String)
            _RUB15P2 = Value
        End Set
    End Property
    Public Property RUB15P3() As String
        Get
            Return _RUB15P3
        End Get
        Set(ByVal Value As String)
            _RUB15P3 = Value
        End Set
    End Property
    Public Property RUB16P1() As String
        Get
            Return _RUB16P1
        End Get
        Set(ByVal Value As String)
            _RUB16P1 = Value
        End Set
    End Property
    Public Property RUB16P2() As String
        Get
            Return _RUB16P2
        End Get
        Set(ByVal Value As String)
            _RUB16P2 = Value
        End Set
    End Property
    Public Property RUB17P1() As String
        Get
            Return _RUB17P1
        End Get
        Set(ByVal Value As String)
            _RUB17P1 = Value
        End Set
    End Property
    Public Property RUB17P2() As String
        Get
            Return _RUB17P2
        End Get
        Set(ByVal Value As String)
            _RUB17P2 = Value
        End Set
    End Property
    Public Property RUB17P3() As String
        Get
            Return _RUB17P3
        End Get
        Set(ByVal Value As String)
            _RUB17P3 = Value
        End Set
    End Property
    Public Property RUB18P1() As String
        Get
            Return _RUB18P1
        End Get
        Set(ByVal Value As String)
            _RUB18P1 = Value
        End Set
    End Property
    Public Property RUB18P2() As String
        Get
            Return _RUB18P2
        End Get
        Set(ByVal Value As String)
            _RUB18P2 = Value
        End Set
    End Property
    Public Property RUB18P3() As String
        Get
            Return _RUB18P3
        End Get
        Set(ByVal Value As String)
            _RUB18P3 = Value
        End Set
    End Property
    Public Property RUB19P1() As Integer
        Get
            Return _RUB19P1
        End Get
        Set(ByVal Value As Integer)
            _RUB19P1 = Value
        End Set
    End Property
    Public Property RUB20P1() As String
        Get
            Return _RUB20P1
        End Get
        Set(ByVal Value As String)
            _RUB20P1 = Value
        End Set
    End Property
    Public Property RUB20P2() As String
        Get
            Return _RUB20P2
        End Get
        Set(ByVal Value As String)
            _RUB20P2 = Value
        End Set
    End Property
    Public Property RUB20P3() As String
        Get
            Return _RUB20P3
        End Get
        Set(ByVal Value As String)
            _RUB20P3 = Value
        End Set
    End Property
    Public Property RUB21P1() As String
        Get
            Return _RUB21P1
        End Get
        Set(ByVal Value As String)
            _RUB21P1 = Value
        End Set
    End Property
    Public Property RUB21P2() As String
        Get
            Return _RUB21P2
        End Get
        Set(ByVal Value As String)
            _RUB21P2 = Value
        End Set
    End Property
    Public Property RUB21P3() As String
        Get
            Return _RUB21P3
        End Get
        Set(ByVal Value As String)
            _RUB21P3 = Value
        End Set
    End Property
    Public Property RUB22P1() As String
        Get
            Return _RUB22P1
        End Get
        Set(ByVal Value As String)
            _RUB22P1 = Value
        End Set
    End Property
    ''' <summary>
    ''' Decimal-typed, like RUB23P1; both are copied into the new declaration by Kopiraj just like
    ''' the string boxes.
    ''' </summary>
    Public Property RUB22P2() As Decimal
        Get
            Return _RUB22P2
        End Get
        Set(ByVal Value As Decimal)
            _RUB22P2 = Value
        End Set
    End Property
    Public Property RUB23P1() As Decimal
        Get
            Return _RUB23P1
        End Get
        Set(ByVal Value As Decimal)
            _RUB23P1 = Value
        End Set
    End Property
    Public Property RUB24P1() As String
        Get
            Return _RUB24P1
        End Get
        Set(ByVal Value As String)
            _RUB24P1 = Value
        End Set
    End Property
    Public Property RUB24P2() As String
        Get
            Return _RUB24P2
        End Get
        Set(ByVal Value As String)
            _RUB24P2 = Value
        End Set
    End Property
    Public Property RUB25P1() As String
        Get
            Return _RUB25P1
        End Get
        Set(ByVal Value As String)
            _RUB25P1 = Value
        End Set
    End Property
    Public Property RUB26P1() As String
        Get
            Return _RUB26P1
        End Get
        Set(ByVal Value As String)
            _RUB26P1 = Value
        End Set
    End Property
    Public Property RUB27P1() As String
        Get
            Return _RUB27P1
        End Get
        Set(ByVal Value As String)
            _RUB27P1 = Value
        End Set
    End Property
    Public Property RUB28P1() As String
        Get
            Return _RUB28P1
        End Get
        Set(ByVal Value As String)
            _RUB28P1 = Value
        End Set
    End Property
    Public Property RUB28P2() As String
        Get
            Return _RUB28P2
        End Get
        Set(ByVal Value As String)
            _RUB28P2 = Value
        End Set
    End Property
    Public Property RUB29P1() As String
        Get
            Return _RUB29P1
        End Get
        Set(ByVal Value As String)
            _RUB29P1 = Value
        End Set
    End Property
    Public Property RUB30P1() As String
        Get
            Return _RUB30P1
        End Get
        Set(ByVal Value As String)
            _RUB30P1 = Value
        End Set
    End Property
    Public Property RUB48P1() As String
        Get
            Return _RUB48P1
        End Get
        Set(ByVal Value As String)
            _RUB48P1 = Value
        End Set
    End Property
    Public Property RUB48P2() As String
        Get
            Return _RUB48P2
        End Get
        Set(ByVal Value As String)
            _RUB48P2 = Value
        End Set
    End Property
    Public Property RUB48P3() As String
        Get
            Return _RUB48P3
        End Get
        Set(ByVal Value As String)
            _RUB48P3 = Value
        End Set
    End Property
    Public Property RUB48P4() As String
        Get
            Return _RUB48P4
        End Get
        Set(ByVal Value As String)
            _RUB48P4 = Value
        End Set
    End Property
    Public Property RUB48P5() As String
        Get
            Return _RUB48P5
        End Get
        Set(ByVal Value As String)
            _RUB48P5 = Value
        End Set
    End Property
    Public Property RUB49P1() As String
        Get
            Return _RUB49P1
        End Get
        Set(ByVal Value As String)
            _RUB49P1 = Value
        End Set
    End Property
    Public Property RUB49P2() As String
        Get
            Return _RUB49P2
        End Get
        Set(ByVal Value As String)
            _RUB49P2 = Value
        End Set
    End Property
    Public Property RUB49P3() As String
        Get
            Return _RUB49P3
        End Get
        Set(ByVal Value As String)
            _RUB49P3 = Value
        End Set
    End Property
    Public Property RUB49P4() As String
        Get
            Return _RUB49P4
        End Get
        Set(ByVal Value As String)
            _RUB49P4 = Value
        End Set
    End Property
    Public Property RUB50P1() As String
        Get
            Return _RUB50P1
        End Get
        Set(ByVal Value As String)
            _RUB50P1 = Value
        End Set
    End Property
    Public Property RUB50P2() As String
        Get
            Return _RUB50P2
        End Get
        Set(ByVal Value As String)
            _RUB50P2 = Value
        End Set
    End Property
    Public Property RUB50P3() As String
        Get
            Return _RUB50P3
        End Get
        Set(ByVal Value As String)
            _RUB50P3 = Value
        End Set
    End Property
    Public Property RUB50P4() As String
        Get
            Return _RUB50P4
        End Get
        Set(ByVal Value As String)
            _RUB50P4 = Value
        End Set
    End Property
    Public Property RUB50P5() As String
        Get
            Return _RUB50P5
        End Get
        Set(ByVal Value As String)
            _RUB50P5 = Value
        End Set
    End Property
    Public Property RUB50P6() As String
        Get
            Return _RUB50P6
        End Get
        Set(ByVal Value As String)
            _RUB50P6 = Value
        End Set
    End Property
    Public Property RUB51P1() As String
        Get
            Return _RUB51P1
        End Get
        Set(ByVal Value As String)
            _RUB51P1 = Value
        End Set
    End Property
    Public Property RUB51P2() As String
        Get
            Return _RUB51P2
        End Get
        Set(ByVal Value As String)
            _RUB51P2 = Value
        End Set
    End Property
    Public Property RUB51P3() As String
        Get
            Return _RUB51P3
        End Get
        Set(ByVal Value As String)
            _RUB51P3 = Value
        End Set
    End Property
    Public Property RUB51P4() As String
        Get
            Return _RUB51P4
        End Get
        Set(ByVal Value As String)
            _RUB51P4 = Value
        End Set
    End Property
    Public Property RUB51P5() As String
        Get
            Return _RUB51P5
        End Get
        Set(ByVal Value As String)
            _RUB51P5 = Value
        End Set
    End Property
    Public Property RUB51P6() As String
        Get
            Return _RUB51P6
        End Get
        Set(ByVal Value As String)
            _RUB51P6 = Value
        End Set
    End Property
    Public Property RUB52P1() As String
        Get
            Return _RUB52P1
        End Get
        Set(ByVal Value As String)
            _RUB52P1 = Value
        End Set
    End Property
    Public Property RUB52P2() As String
        Get
            Return _RUB52P2
        End Get
        Set(ByVal Value As String)
            _RUB52P2 = Value
        End Set
    End Property
    Public Property RUB52P3() As String
        Get
            Return _RUB52P3
        End Get
        Set(ByVal Value As String)
            _RUB52P3 = Value
        End Set
    End Property
    Public Property RUB52P4() As String
        Get
            Return _RUB52P4
        End Get
        Set(ByVal Value As String)
            _RUB52P4 = Value
        End Set
    End Property
    Public Property RUB53P1() As String
        Get
            Return _RUB53P1
        End Get
        Set(ByVal Value As String)
            _RUB53P1 = Value
        End Set
    End Property
    Public Property RUB54P1() As String
        Get
            Return _RUB54P1
        End Get
        Set(ByVal Value As String)
            _RUB54P1 = Value
        End Set
    End Property
    Public Property RUB54P2() As String
        Get
            Return _RUB54P2
        End Get
        Set(ByVal Value As String)
            _RUB54P2 = Value
        End Set
    End Property
    Public Property RUB54P3() As String
        Get
            Return _RUB54P3
        End Get
        Set(ByVal Value As String)
            _RUB54P3 = Value
        End Set
    End Property
    Public Property RUB54P4() As String
        Get
            Return _RUB54P4
        End Get
        Set(ByVal Value As String)
            _RUB54P4 = Value
        End Set
    End Property
    Public Property RUB54P5() As String
        Get
            Return _RUB54P5
        End Get
        Set(ByVal Value As String)
            _RUB54P5 = Value
        End Set
    End Property
    Public Property RUB54P6() As String
        Get
            Return _RUB54P6
        End Get
        Set(ByVal Value As String)
            _RUB54P6 = Value
        End Set
    End Property
    Public Property RUBAP1() As String
        Get
            Return _RUBAP1
        End Get
        Set(ByVal Value As String)
            _RUBAP1 = Value
        End Set
    End Property
    Public Property RUBAP2() As String
        Get
            Return _RUBAP2
        End Get
        Set(ByVal Value As String)
            _RUBAP2 = Value
        End Set
    End Property
    Public Property RUBAP3() As String
        Get
            Return _RUBAP3
        End Get
        Set(ByVal Value As String)
            _RUBAP3 = Value
        End Set
    End Property
    Public Property RUBCP1() As String
        Get
            Return _RUBCP1
        End Get
        Set(ByVal Value As String)
            _RUBCP1 = Value
        End Set
    End Property
    Public Property RUBCP2() As String
        Get
            Return _RUBCP2
        End Get
        Set(ByVal Value As String)
            _RUBCP2 = Value
        End Set
    End Property
    Public Property RUBCP3() As String
        Get
            Return _RUBCP3
        End Get
        Set(ByVal Value As String)
            _RUBCP3 = Value
        End Set
    End Property
    Public Property RUBDJP1() As String
        Get
            Return _RUBDJP1
        End Get
        Set(ByVal Value As String)
            _RUBDJP1 = Value
        End Set
    End Property
    Public Property RUBDJP2() As String
        Get
            Return _RUBDJP2
        End Get
        Set(ByVal Value As String)
            _RUBDJP2 = Value
        End Set
    End Property
    Public Property RUBDJP3() As Integer
        Get
            Return _RUBDJP3
        End Get
        Set(ByVal Value As Integer)
            _RUBDJP3 = Value
        End Set
    End Property
    Public Property RUBDJP4() As String
        Get
            Return _RUBDJP4
        End Get
        Set(ByVal Value As String)
            _RUBDJP4 = Value
        End Set
    End Property
    Public Property RUBDJP5() As String
        Get
            Return _RUBDJP5
        End Get
        Set(ByVal Value As String)
            _RUBDJP5 = Value
        End Set
    End Property
    Public Property RUBBP1() As String
        Get
            Return _RUBBP1
        End Get
        Set(ByVal Value As String)
            _RUBBP1 = Value
        End Set
    End Property

    ''' <summary>
    ''' The setter replaces the collection without attaching ItemAdded or ItemRemoved handlers, so
    ''' items added to a collection supplied here do not raise DodatoNaimenovanje or
    ''' ObrisanoNaimenovanje. Assigning Nothing makes any later Postupak assignment and every item
    ''' loop throw NullReferenceException, because For Each over Nothing throws.
    ''' </summary>
    Public Property Naimenovanja() As NamenovanjeCollection
        Get
            Return _Naimenovanja
        End Get
        Set(Value As NamenovanjeCollection)
            _Naimenovanja = Value
        End Set
    End Property
    ''' <summary>
    ''' OrgJedID through TipDokumenta, plus Postupak and Ucitavanje, implement iDokument members;
    ''' Posao, EPDstatus and the properties after Ucitavanje are reachable only through
    ''' clsDeklaracija itself.
    ''' </summary>
    Public Property OrgJedID() As String Implements iDokument.OrgJedID
        Get
            Return _OrgJedID
        End Get
        Set(ByVal Value As String)
            _OrgJedID = Value
        End Set
    End Property
    Public Property KorisnikID() As String Implements iDokument.KorisnikID
        Get
            Return _KorisnikID
        End Get
        Set(ByVal Value As String)
            _KorisnikID = Value
        End Set
    End Property
    Public Property Datum() As Date Implements iDokument.Datum
        Get
            Return _Datum
        End Get
        Set(ByVal Value As Date)
            _Datum = Value
        End Set
    End Property
    ''' <summary>
    ''' DodajNaimenovanje copies this value into an item's BrojDeklaracije only when the item is
    ''' created, so changing BrojDokumenta later does not update items that already exist.
    ''' </summary>
    Public Property BrojDokumenta() As String Implements iDokument.BrojDokumenta
        Get
            Return _BrojDokumenta
        End Get
        Set(ByVal Value As String)
            _BrojDokumenta = Value
        End Set
    End Property
    Public Property BrojOriginalDokumenta() As String Implements iDokument.BrojOriginalDokumenta
        Get
            Return _BrojOriginalDokumenta
        End Get
        Set(ByVal Value As String)
            _BrojOriginalDokumenta = Value
        End Set
    End Property
    Public Property Pozicija() As String Implements iDokument.Pozicija
        Get
            Return _Pozicija
        End Get
        Set(ByVal Value As String)
            _Pozicija = Value
        End Set
    End Property
    Public Property Opis() As String Implements iDokument.Opis
        Get
            Return _Opis
        End Get
        Set(ByVal Value As String)
            _Opis = Value
        End Set
    End Property
    Public Property VrstaDokumentaID() As Integer Implements iDokument.VrstaDokumentaID
        Get
            Return _VrstaDokumentaID
        End Get
        Set(ByVal Value As Integer)
            _VrstaDokumentaID = Value
        End Set
    End Property
    Public Property TipDokumenta() As TipDokumenta Implements iDokument.TipDokumenta
        Get
            Return _TipDokumenta
        End Get
        Set(ByVal Value As TipDokumenta)
            _TipDokumenta = Value
        End Set
    End Property
    ''' <summary>
    ''' The only property whose setter affects anything beyond its own field.
    ''' </summary>
    Public Property Postupak() As Integer Implements iDokument.Postupak
        Get
            Return _Postupak
        End Get
        Set(ByVal Value As Integer)
            ' The value is stored first, so the loop and any later DodajNaimenovanje read the new
            ' Postupak.
            _Postupak = Value
            ' Only values below 100 propagate: setting 40 writes 40 into every existing item's
            ' RUB37P1I, while setting 140 stores 140 here and leaves each item's RUB37P1I as it
            ' was, including a value pushed by an earlier assignment.
            If _Postupak < 100 Then
                ' Runs on every assignment, even when the value is unchanged; with an empty
                ' collection the loop body never executes, and with a Nothing collection it throws
                ' NullReferenceException.
                For Each Naimenovanje As clsNaimenovanje In Naimenovanja
                    Naimenovanje.RUB37P1I = _Postupak
                Next
            End If
        End Set
    End Property
    ''' <summary>
    ''' Not part of iDokument, so code that holds the declaration only as iDokument cannot read or
    ''' set it; Kopiraj still copies it.
    ''' </summary>
    Public Property Posao() As Integer
        Get
            Return _Posao
        End Get
        Set(ByVal Value As Integer)
            _Posao = Value
        End Set
    End Property
    Public Property Ucitavanje() As Boolean Implements iDokument.Ucitavanje
        Get
            Return _Ucitavanje
        End Get
        Set(ByVal Value As Boolean)
            _Ucitavanje = Value
        End Set
    End Property
    Public Property EPDstatus() As Integer
        Get
            Return _EPDStatus
        End Get
        Set(ByVal Value As Integer)
            _EPDStatus = Value
        End Set
    End Property
    Public Property SpecifikacijaVozila() As Boolean
        Get
            Return _SpecifikacijaVozila
        End Get
        Set(ByVal Value As Boolean)
            _SpecifikacijaVozila = Value
        End Set
    End Property
    Public Property SpisakPosiljke() As Boolean
        Get
            Return _SpisakPosiljke
        End Get
        Set(ByVal Value As Boolean)
            _SpisakPosiljke = Value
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
    ''' Returns and stores the array reference itself, so a caller that changes bytes in the
    ''' returned array changes this declaration's Izmena, and Kopiraj's copy shares the same array.
    ''' </summary>
    Public Property Izmena() As Byte()
        Get
            Return _Izmena
        End Get
        Set(ByVal value As Byte())
            _Izmena = value
        End Set
    End Property
    ''' <summary>
    ''' KCDatum is backed by _DatumKC; the property and field names differ in word order, so search
    ''' for both when tracing it.
    ''' </summary>
    Public Property KCDatum() As Date?
        Get
            Return _DatumKC
        End Get
        Set(ByVal Value As Date?)
            _DatumKC = Value
        End Set
    End Property
    ''' <summary>
    ''' Nothing is kept as Nothing; HasValue tells a stored 0 apart from no status.
    ''' </summary>
    Public Property KCStatus() As Integer?
        Get
            Return _KCStatus
        End Get
        Set(ByVal Value As Integer?)
            _KCStatus = Value
        End Set
    End Property
    Public Property BrojKontrolnik() As String
        Get
            Return _BrojKontrolnik
        End Get
        Set(ByVal Value As String)
            _BrojKontrolnik = Value
        End Set
    End Property
    ''' <summary>
    ''' Both events use the OnDodatoNaimenovanje delegate, so a handler for either one has the same
    ''' signature: this declaration as sender and the affected item wrapped in GoodsItemEventArgs.
    ''' </summary>
    Public Event DodatoNaimenovanje As OnDodatoNaimenovanje
    Public Event ObrisanoNaimenovanje As OnDodatoNaimenovanje
    Public Delegate Sub OnDodatoNaimenovanje(ByVal sender As Object, ByVal e As GoodsItemEventArgs)
    Public Delegate Sub OnObrisanoNaimenovanje(ByVal sender As Object, ByVal e As GoodsItemEventArgs)

    ''' <summary>
    ''' One goods item is added only when DodajPrvoNaimenovanje is True. The collection and its
    ''' handlers must exist before Postupak is set, because the Postupak setter loops over
    ''' Naimenovanja.
    ''' </summary>
    Public Sub New(ByVal paramPostupak As Integer, DodajPrvoNaimenovanje As Boolean)

        ' The collection must exist before Postupak is assigned on the next lines, because the
        ' Postupak setter iterates over it.
        Me._Naimenovanja = New NamenovanjeCollection()
        ' Connects the collection's notifications to the private handlers, which turn the bare
        ' item sender into GoodsItemEventArgs and re-raise with Me as sender.
        AddHandler Me._Naimenovanja.ItemAdded, AddressOf ItemNaimenovanjeAdded
        AddHandler Me._Naimenovanja.ItemRemoved, AddressOf ItemNaimenovanjeRemoved

        ' Assigned through the property, not the field, so the RUB37P1I push runs; the collection
        ' is still empty here, so the assignment's lasting effect is storing _Postupak for
        ' DodajNaimenovanje to read.
        Me.Postupak = paramPostupak

        ' The first item gets RedniBroj 1 (Count 0 plus 1), BrojDeklaracije "" because
        ' _BrojDokumenta has not been set yet, and RUB37P1I equal to paramPostupak when that is
        ' below 100; adding it raises DodatoNaimenovanje, which no outside code can have
        ' subscribed to yet.
        If DodajPrvoNaimenovanje Then DodajNaimenovanje()
    End Sub
    ''' <summary>
    ''' Creates an empty collection, leaves Postupak at 0 and adds no item; Kopiraj uses this form
    ''' so the copy does not gain an extra first item before the source's items are copied in.
    ''' </summary>
    Public Sub New()

        Me._Naimenovanja = New NamenovanjeCollection()
        AddHandler Me._Naimenovanja.ItemAdded, AddressOf ItemNaimenovanjeAdded
        AddHandler Me._Naimenovanja.ItemRemoved, AddressOf ItemNaimenovanjeRemoved

    End Sub

    ''' <summary>
    ''' Appends one new item numbered after the current last position; the constructor calls it only
    ''' when DodajPrvoNaimenovanje is True.
    ''' </summary>
    Private Sub DodajNaimenovanje()
        Dim naim As New clsNaimenovanje(True)
        ' Numbering comes from the current count, not from the highest RedniBroj: with three items
        ' the new one gets 4, even if the existing numbers are not 1 to 3.
        naim.RedniBroj = Me._Naimenovanja.Count + 1
        naim.BrojDeklaracije = Me._BrojDokumenta
        ' Same below-100 rule as the Postupak setter, so a new item matches items that were
        ' present when Postupak was assigned.
        If Me.Postupak < 100 Then naim.RUB37P1I = Me.Postupak
        ' Adding fires the collection's ItemAdded, which reaches ItemNaimenovanjeAdded and raises
        ' DodatoNaimenovanje.
        _Naimenovanja.Add(naim)
    End Sub
    Private Sub ObrisiNaimenovanje()
        ' Removes the item at the last position, for example index 2 of three items; the remaining
        ' items keep their RedniBroj values. With an empty collection the index passed is -1.
        _Naimenovanja.RemoveAt(Me.Naimenovanja.Count - 1)
    End Sub
    ''' <summary>
    ''' Builds a new declaration from header fields, boxes and copies of every goods item. Napomena,
    ''' EPDstatus, KCDatum, KCStatus and SpisakPosiljke are copied from the source as well.
    ''' </summary>
    Public Function Kopiraj() As iDokument  Implements iDokument.Kopiraj
        ' Built with the parameterless constructor, so the copy has its own empty, handler-wired
        ' collection and no default first item.
        Dim Kopija As New clsDeklaracija()
        With Kopija

            .BrojDokumenta = Me.BrojDokumenta
            .BrojOriginalDokumenta = Me.BrojOriginalDokumenta
            .OrgJedID = Me.OrgJedID
            .KorisnikID = Me.KorisnikID
            .Pozicija = Me.Pozicija
            .Opis = Me.Opis
            .VrstaDokumentaID = Me.VrstaDokumentaID
            .TipDokumenta = Me.TipDokumenta()
            .Datum = Me.Datum
            ' Assigned through the property while the copy's collection is still empty, so the
            ' RUB37P1I push touches nothing; the copied items later carry whatever nam.Kopija()
            ' gives them.
            .Postupak = Me.Postupak
            .Posao = Me.Posao
            .Ucitavanje = Me.Ucitavanje
            .SpecifikacijaVozila = Me.SpecifikacijaVozila
            .SpisakPosiljke = Me.SpisakPosiljke
            .Napomena = Me.Napomena
            .EPDstatus = Me.EPDstatus
            .KCDatum = Me.KCDatum
            .KCStatus = Me.KCStatus

            .RUB1P1 = Me.RUB1P1
            .RUB1P2 = Me.RUB1P2
            .RUB1P3 = Me.RUB1P3
            .RUB1P4 = Me.RUB1P4
            .RUB2P1 = Me.RUB2P1
            .RUB2P2 = Me.RUB2P2
            .RUB2P3 = Me.RUB2P3
            .RUB2P4 = Me.RUB2P4
            .RUB2P5 = Me.RUB2P5
            .RUB3P1 = Me.RUB3P1
            .RUB3P2 = Me.RUB3P2
            .RUB4P1 = Me.RUB4P1
            .RUB5P1 = Me.RUB5P1
            .RUB6P1 = Me.RUB6P1
            .RUB7P1 = Me.RUB7P1
            .RUB7P2 = Me.RUB7P2
            .RUB8P1 = Me.RUB8P1
            .RUB8P2 = Me.RUB8P2
            .RUB8P3 = Me.RUB8P3
            .RUB8P4 = Me.RUB8P4
            .RUB8P5 = Me.RUB8P5
            .RUB9P1 = Me.RUB9P1
            .RUB9P2 = Me.RUB9P2
            .RUB9P3 = Me.RUB9P3
            .RUB10P1 = Me.RUB10P1
            .RUB10P2 = Me.RUB10P2
            .RUB11P1 = Me.RUB11P1
            .RUB12P1 = Me.RUB12P1
            .RUB13P1 = Me.RUB13P1
            .RUB14PP = Me.RUB14PP
            .RUB14P1 = Me.RUB14P1
            .RUB14P2 = Me.RUB14P2
            .RUB14P3 = Me.RUB14P3
            .RUB14P4 = Me.RUB14P4
            .RUB14P5 = Me.RUB14P5
            .RUB15P1 = Me.RUB15P1
            .RUB15P2 = Me.RUB15P2
            .RUB15P3 = Me.RUB15P3
            .RUB16P1 = Me.RUB16P1
            .RUB16P2 = Me.RUB16P2
            .RUB17P1 = Me.RUB17P1
            .RUB17P2 = Me.RUB17P2
            .RUB17P3 = Me.RUB17P3
            .RUB18P1 = Me.RUB18P1
            .RUB18P2 = Me.RUB18P2
            .RUB18P3 = Me.RUB18P3
            .RUB19P1 = Me.RUB19P1
            .RUB20P1 = Me.RUB20P1
            .RUB20P2 = Me.RUB20P2
            .RUB20P3 = Me.RUB20P3
            .RUB21P1 = Me.RUB21P1
            .RUB21P2 = Me.RUB21P2
            .RUB21P3 = Me.RUB21P3
            .RUB22P1 = Me.RUB22P1
            .RUB22P2() = Me.RUB22P2
            .RUB23P1() = Me.RUB23P1
            .RUB24P1 = Me.RUB24P1
            .RUB24P2 = Me.RUB24P2
            .RUB25P1() = Me.RUB25P1
            .RUB26P1 = Me.RUB26P1
            .RUB27P1 = Me.RUB27P1
            .RUB28P1 = Me.RUB28P1
            .RUB28P2 = Me.RUB28P2
            .RUB29P1 = Me.RUB29P1
            .RUB30P1 = Me.RUB30P1
            .RUB48P1 = Me.RUB48P1
            .RUB48P2 = Me.RUB48P2
            .RUB48P3 = Me.RUB48P3
            .RUB48P4 = Me.RUB48P4
            .RUB48P5 = Me.RUB48P5
            .RUB49P1 = Me.RUB49P1
            .RUB49P2 = Me.RUB49P2
            .RUB49P3 = Me.RUB49P3
            .RUB49P4 = Me.RUB49P4
            .RUB50P1 = Me.RUB50P1
            .RUB50P2 = Me.RUB50P2
            .RUB50P3 = Me.RUB50P3
            .RUB50P4 = Me.RUB50P4
            .RUB50P5 = Me.RUB50P5
            .RUB50P6 = Me.RUB50P6
            .RUB51P1 = Me.RUB51P1
            .RUB51P2 = Me.RUB51P2
            .RUB51P3 = Me.RUB51P3
            .RUB51P4 = Me.RUB51P4
            .RUB51P5 = Me.RUB51P5
            .RUB51P6 = Me.RUB51P6
            .RUB52P1 = Me.RUB52P1
            .RUB52P2 = Me.RUB52P2
            .RUB52P3 = Me.RUB52P3
            .RUB52P4 = Me.RUB52P4
            .RUB53P1 = Me.RUB53P1
            .RUB54P1 = Me.RUB54P1
            .RUB54P2 = Me.RUB54P2
            .RUB54P3 = Me.RUB54P3
            .RUB54P4 = Me.RUB54P4
            .RUB54P5 = Me.RUB54P5
            .RUB54P6 = Me.RUB54P6
            .RUBAP1 = Me.RUBAP1
            .RUBAP2 = Me.RUBAP2
            .RUBAP3 = Me.RUBAP3
            .RUBCP1 = Me.RUBCP1
            .RUBCP2 = Me.RUBCP2
            .RUBCP3 = Me.RUBCP3
            .RUBDJP1 = Me.RUBDJP1
            .RUBDJP2 = Me.RUBDJP2
            .RUBDJP3 = Me.RUBDJP3
            .RUBDJP4 = Me.RUBDJP4
            .RUBDJP5 = Me.RUBDJP5
            .RUBBP1 = Me.RUBBP1

            ' Arrays are reference types, so this shares the source's Izmena array rather than
            ' duplicating it; changing bytes through either declaration is visible in both.
            .Izmena = Me.Izmena
            ' The copy always starts with an empty BrojKontrolnik, whatever the source held.
            .BrojKontrolnik = ""

            ' Each item is copied through its own Kopija and added to the copy's collection in
            ' source order; every Add raises the copy's DodatoNaimenovanje, which nothing can be
            ' subscribed to yet because the copy has not been returned.
            For Each nam As clsNaimenovanje In Me.Naimenovanja
                .Naimenovanja.Add(nam.Kopija())
            Next
        End With

        Return Kopija

    End Function

    ''' <summary>
    ''' The collection passes the affected item as sender; this wraps it and re-raises so
    ''' subscribers see the declaration as sender and the item in the event arguments.
    ''' </summary>
    Private Sub ItemNaimenovanjeAdded(ByVal sender As Object)
        ' CType throws InvalidCastException if the collection ever reports a sender that is not a
        ' clsNaimenovanje.
        Dim e As New GoodsItemEventArgs(CType(sender, clsNaimenovanje))
        RaiseEvent DodatoNaimenovanje(Me, e)
    End Sub
    ''' <summary>
    ''' Mirror of ItemNaimenovanjeAdded for removals, raising ObrisanoNaimenovanje with the
    ''' declaration as sender.
    ''' </summary>
    Private Sub ItemNaimenovanjeRemoved(ByVal sender As Object)
        Dim e As New GoodsItemEventArgs(CType(sender, clsNaimenovanje))
        RaiseEvent ObrisanoNaimenovanje(Me, e)
    End Sub
    ''' <summary>
    ''' Reorders the items in place so that those with RUB33P3 = "LT" come first, each group ordered
    ''' by ascending TarifnaOznaka. Items change position but RedniBroj values stay tied to
    ''' positions, so after sorting the numbering still runs in position order.
    ''' </summary>
    Public Sub SortirajNaimenovanja()
        ' With zero or one item the outer loop's upper bound is -2 or -1, so neither loop runs and
        ' nothing changes.
        Dim broj As Integer = Me.Naimenovanja.Count
        For index As Integer = 0 To broj - 2
            ' orderIndex starts at index itself; comparing an item with itself matches no branch,
            ' because each branch needs the two items' RUB33P3 values to differ or one
            ' TarifnaOznaka to be strictly greater.
            For orderIndex As Integer = index To broj - 1
                ' A non-LT item sits ahead of an LT item, so they are exchanged. Example: [A
                ' non-LT 8500, B LT 9000, C LT 1000] becomes [B, A, C] here, then C moves ahead of
                ' B by the LT branch below, giving [C, A, B], and the pass for index 1 swaps A and
                ' B, ending as [C, B, A].
                If Me.Naimenovanja(index).RUB33P3 <> "LT" And Me.Naimenovanja(orderIndex).RUB33P3 = "LT" Then
                    ' The swap exchanges the two objects' positions but also their RedniBroj
                    ' values: if positions 0 and 1 hold numbers 1 and 2, the item moved to 1 gets
                    ' 2 and the item moved to 0 gets 1.
                    Dim temp As Integer = Me.Naimenovanja(index).RedniBroj
                    Dim tmpNaimenovanje As clsNaimenovanje = Me.Naimenovanja(index)
                    tmpNaimenovanje.RedniBroj = Me.Naimenovanja(orderIndex).RedniBroj
                    Me.Naimenovanja(index) = Me.Naimenovanja(orderIndex)
                    Me.Naimenovanja(index).RedniBroj = temp
                    Me.Naimenovanja(orderIndex) = tmpNaimenovanje
                ElseIf Me.Naimenovanja(index).RUB33P3 = "LT" And Me.Naimenovanja(orderIndex).RUB33P3 <> "LT" Then
                ElseIf Me.Naimenovanja(index).RUB33P3 = "LT" And Me.Naimenovanja(orderIndex).RUB33P3 = "LT" And Me.Naimenovanja(index).TarifnaOznaka > Me.Naimenovanja(orderIndex).TarifnaOznaka Then

                    ' Reached when both items are LT and the earlier one has the greater
                    ' TarifnaOznaka; the LT-before-non-LT case has already fallen into the empty
                    ' branch above, which leaves that pair where it is.
                    Dim temp As Integer = Me.Naimenovanja(index).RedniBroj
                    Dim tmpNaimenovanje As clsNaimenovanje = Me.Naimenovanja(index)
                    tmpNaimenovanje.RedniBroj = Me.Naimenovanja(orderIndex).RedniBroj
                    Me.Naimenovanja(index) = Me.Naimenovanja(orderIndex)
                    Me.Naimenovanja(index).RedniBroj = temp
                    Me.Naimenovanja(orderIndex) = tmpNaimenovanje

                ElseIf Me.Naimenovanja(index).TarifnaOznaka > Me.Naimenovanja(orderIndex).TarifnaOznaka Then
                    ' By this point LT/non-LT pairs and LT/LT pairs have been handled, so this
                    ' branch swaps only when both items are non-LT and the earlier one has the
                    ' greater TarifnaOznaka, ordering the non-LT group among itself.
                    Dim temp As Integer = Me.Naimenovanja(index).RedniBroj
                    Dim tmpNaimenovanje As clsNaimenovanje = Me.Naimenovanja(index)
                    tmpNaimenovanje.RedniBroj = Me.Naimenovanja(orderIndex).RedniBroj
                    Me.Naimenovanja(index) = Me.Naimenovanja(orderIndex)
                    Me.Naimenovanja(index).RedniBroj = temp
                    Me.Naimenovanja(orderIndex) = tmpNaimenovanje
                End If
            Next
        Next
    End Sub
    ''' <summary>
    ''' Adds RUB35P1 over every item; an empty collection gives 0.
    ''' </summary>
    Public Function SumaBrutoMasa() As Decimal
        Dim suma As Decimal = 0
        For Each naim As clsNaimenovanje In Me.Naimenovanja
            suma += naim.RUB35P1
        Next
        Return suma
    End Function
    ''' <summary>
    ''' Adds RUB38P1 over every item; an empty collection gives 0.
    ''' </summary>
    Public Function SumaNetoMasa() As Decimal
        Dim suma As Decimal = 0
        For Each naim As clsNaimenovanje In Me.Naimenovanja
            suma += naim.RUB38P1
        Next
        Return suma
    End Function
    ''' <summary>
    ''' Adds RUB42P1 over every item, then rounds the total through a formatted string before
    ''' returning it.
    ''' </summary>
    Public Function SumaCenaNaimenovanja() As Decimal
        Dim suma As Decimal = 0
        For Each naim As clsNaimenovanje In Me.Naimenovanja
            suma += naim.RUB42P1
        Next
        ' The "n" format rounds to the current culture's NumberDecimalDigits and inserts group
        ' separators, and CDbl parses that text back with the same culture; the Double result then
        ' becomes Decimal on return. In a culture with two decimal digits, comma grouping and a
        ' point decimal, 1234.567 becomes "1,234.57" and returns 1234.57.
        Return CDbl(suma.ToString("n"))
    End Function
    ''' <summary>
    ''' Adds RUB41P1 over every item; an empty collection gives 0.
    ''' </summary>
    Public Function SumaDopunskaJedinica() As Decimal
        Dim suma As Decimal = 0
        For Each naim As clsNaimenovanje In Me.Naimenovanja
            suma += naim.RUB41P1
        Next
        Return suma
    End Function
    ''' <summary>
    ''' Adds RUB31P1 over every item and returns the total as Decimal; an empty collection gives 0.
    ''' </summary>
    Public Function SumaBrojKoleta() As Decimal
        Dim suma As Decimal = 0
        For Each naim As clsNaimenovanje In Me.Naimenovanja
            suma += naim.RUB31P1
        Next
        Return suma
    End Function
    ''' <summary>
    ''' Empties each item's Troskovi collection and leaves the items themselves in place; as a
    ''' Function with no Return it hands back Nothing.
    ''' </summary>
    Function ResetujTroskoveZaNaimenovanja()
        For Each naim As clsNaimenovanje In Me.Naimenovanja
            naim.Troskovi.Clear()

        Next
    End Function
    ''' <summary>
    ''' Joins every item's RUB31P4 in collection order, with a comma, a space and a newline between
    ''' entries.
    ''' </summary>
    Function SviTrgNazivi() As String
        Dim broj As String = ""
        For Each naim As clsNaimenovanje In Me.Naimenovanja
            ' The separator is added only after the text built so far has non-blank content, so
            ' leading blank values add nothing: "", "B" gives "B". A blank value after a non-blank
            ' one still gets a separator, so "A", "", "B" gives "A," newline "," newline "B".
            If Not broj.Trim = "" Then
                broj += ", " + vbNewLine
            End If
            ' String concatenation in Visual Basic treats a Nothing RUB31P4 as "", so a Nothing
            ' value behaves like a blank one.
            broj += naim.RUB31P4
        Next
        Return broj
    End Function
    ''' <summary>
    ''' Same joining and separator rule as SviTrgNazivi, but only for items that ProveriEURRUB44
    ''' accepts; the result is "" when none qualify or the collection is empty.
    ''' </summary>
    Function SviTrgNaziviEUR() As String
        Dim broj As String = ""
        For Each naim As clsNaimenovanje In Me.Naimenovanja
            ' Called once per item, so the first-item scan inside ProveriEURRUB44 is repeated for
            ' every item even though its outcome is the same each time.
            If ProveriEURRUB44(naim) Then
                If Not broj.Trim = "" Then
                    broj += ", " + vbNewLine
                End If
                broj += naim.RUB31P4
            End If
        Next
        Return broj
    End Function

    ''' <summary>
    ''' Returns True for every item when the first item has an attached document with one of the
    ''' codes U01, U04, U03 or U15 marked Zbirni = "S"; otherwise returns True only when the given
    ''' item itself has an attached document with one of those codes, whatever its Zbirni value.
    ''' </summary>
    Private Function ProveriEURRUB44(naim As clsNaimenovanje) As Boolean

        Dim vratiRUB44 As Boolean = False

        ' Reads Naimenovanja(0), so at least one item must exist; SviTrgNaziviEUR calls this only
        ' from inside its loop over the items, which guarantees that.
        For Each PrilozenaIsprava As clsPrilozeneIsprave In Me.Naimenovanja(0).PrilozeneIsprave
            ' Or and And here do not short-circuit, so every Sifra comparison and the Zbirni
            ' comparison are evaluated for each attached document; the parentheses make Zbirni =
            ' "S" apply to all four codes.
            If (PrilozenaIsprava.Sifra = "U01" Or PrilozenaIsprava.Sifra = "U04" Or PrilozenaIsprava.Sifra = "U03" Or PrilozenaIsprava.Sifra = "U15") And PrilozenaIsprava.Zbirni = "S" Then
                vratiRUB44 = True
                Exit For
            End If
        Next


        ' Skipped in effect when the first loop already found a match, since vratiRUB44 is then
        ' already True; for the first item itself, this loop accepts it on the code alone.
        For Each PrilozenaIsprava As clsPrilozeneIsprave In naim.PrilozeneIsprave
            If (PrilozenaIsprava.Sifra = "U01" Or PrilozenaIsprava.Sifra = "U04" Or PrilozenaIsprava.Sifra = "U03" Or PrilozenaIsprava.Sifra = "U15") Then
                vratiRUB44 = True
                Exit For
            End If
        Next

        ' False when the collection's first item has no qualifying attached document and the given
        ' item has none with a listed code, including when its PrilozeneIsprave is empty.
        Return vratiRUB44


    End Function

End Class
