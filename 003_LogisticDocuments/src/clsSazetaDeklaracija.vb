''' <summary>
''' Holds a document header that implements iDokument, plus a list of item records kept in a
''' SazetaNaimenovanjeCollection. Header values are plain properties, almost all strings that
''' default to empty. Both constructors hook the collection's ItemAdded and ItemRemoved events to
''' private handlers. Those handlers re-raise them as DodatoNaimenovanje and ObrisanoNaimenovanje,
''' with this object as sender and the item wrapped in SazetaGoodsItemEventArgs. The Boolean
''' constructor can seed one numbered item before those hooks exist. Kopiraj returns a new instance
''' carrying the header values and a per-item copy made by clsSazetaNaimenovanje.Kopija.
''' </summary>
Public Class clsSazetaDeklaracija
    Implements iDokument

    ''' <summary>
    ''' Header strings start as empty rather than Nothing, so a fresh instance can be read and
    ''' copied without null checks.
    ''' </summary>
    Private _BrojDokumenta As String = ""
    Private _BrojOriginalDokumenta As String = ""
    Private _OrgJedID As String = ""
    Private _KorisnikID As String = ""
    Private _Pozicija As String = ""
    Private _Opis As String = ""
    ''' <summary>
    ''' Starts at 2 unless a caller assigns another value; Kopiraj carries the current value over to
    ''' the copy.
    ''' </summary>
    Private _VrstaDokumentaID As Integer = 2
    Private _TipDokumenta As TipDokumenta
    Private _Datum As Date
    Private _Postupak As Integer
    Private _Posao As Integer
    ''' <summary>
    ''' Starts False, and Kopiraj sets it to False on every copy whatever the source holds.
    ''' </summary>
    Private _Ucitavanje As Boolean = False
    Private _SpecifikacijaVozila As Boolean
    Private _Napomena As String = ""

    ''' <summary>
    ''' Starts as a one-element byte array rather than Nothing, so Izmena returns an array on a
    ''' fresh instance unless a caller assigns Nothing.
    ''' </summary>
    Private _Izmena() As Byte = New Byte(0) {}
    Private _EPDStatus As Integer = 0

    Private _RUB1P1 As String = ""
    Private _RUB1P2 As String = ""
    Private _RUB1P3 As String = ""
    Private _RUB2P1 As String = ""
    Private _RUB2P2 As String = ""
    Private _RUB2P3 As String = ""
    Private _RUB2P4 As String = ""
    Private _RUB2P5 As String = ""
    Private _RUB2P6 As String = ""
    Private _RUB3P1 As String = ""
    Private _RUB3P2 As String = ""
    Private _RUB3P3 As String = ""
    Private _RUB4P1 As String = ""
    Private _RUB4P2 As String = ""
    Private _RUB5P1 As String = ""
    Private _RUB5P2 As String = ""
    Private _RUB6P1 As String = ""
    Private _RUB6P2 As String = ""
    Private _RUB6P3 As String = ""
    Private _RUB6P4 As String = ""
    Private _RUB6P5 As String = ""
    Private _RUB12P1 As String = ""
    Private _RUB12P2 As String = ""
    Private _RUB12P3 As String = ""
    Private _RUB12P4 As String = ""
    Private _RUBAP1 As String = ""
    Private _RUBAP2 As String = ""
    Private _RUBCP1 As String = ""
    ''' <summary>
    ''' This initializer runs before either constructor body, so the constructors attach their
    ''' handlers to this instance.
    ''' </summary>
    Private _Naimenovanja As New SazetaNaimenovanjeCollection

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

    Public Property Datum() As Date Implements iDokument.Datum
        Get
            Return _Datum
        End Get
        Set(ByVal Value As Date)
            _Datum = Value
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

    Public Property Opis() As String Implements iDokument.Opis
        Get
            Return _Opis
        End Get
        Set(ByVal Value As String)
            _Opis = Value
        End Set
    End Property

    Public Property OrgJedID() As String Implements iDokument.OrgJedID
        Get
            Return _OrgJedID
        End Get
        Set(ByVal Value As String)
            _OrgJedID = Value
        End Set
    End Property

    Public Property Postupak() As Integer Implements iDokument.Postupak
        Get
            Return _Postupak
        End Get
        Set(ByVal Value As Integer)
            _Postupak = Value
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

    Public Property TipDokumenta() As TipDokumenta Implements iDokument.TipDokumenta
        Get
            Return _TipDokumenta
        End Get
        Set(ByVal Value As TipDokumenta)
            _TipDokumenta = Value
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

    ''' <summary>
    ''' Not part of iDokument; it starts at 0 and is left out of Kopiraj.
    ''' </summary>
    Public Property EPDstatus() As Integer
        Get
            Return _EPDStatus
        End Get
        Set(ByVal Value As Integer)
            _EPDStatus = Value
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

    Public Property Napomena() As String
        Get
            Return _Napomena
        End Get
        Set(ByVal Value As String)
            _Napomena = Value
        End Set
    End Property

    ''' <summary>
    ''' Returns the stored array itself, so writing into the returned array changes this object's
    ''' data.
    ''' </summary>
    Public Property Izmena() As Byte()
        Get
            Return _Izmena
        End Get
        Set(ByVal Value As Byte())
            _Izmena = Value
        End Set
    End Property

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


    Public Property RUB2P6() As String
        Get
            Return _RUB2P6
        End Get
        Set(ByVal Value As String)
            _RUB2P6 = Value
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

    Public Property RUB3P3() As String
        Get
            Return _RUB3P3
        End Get
        Set(ByVal Value As String)
            _RUB3P3 = Value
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

    Public Property RUB4P2() As String
        Get
            Return _RUB4P2
        End Get
        Set(ByVal Value As String)
            _RUB4P2 = Value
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

    Public Property RUB5P2() As String
        Get
            Return _RUB5P2
        End Get
        Set(ByVal Value As String)
            _RUB5P2 = Value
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

    Public Property RUB6P5() As String
        Get
            Return _RUB6P5
        End Get
        Set(ByVal Value As String)
            _RUB6P5 = Value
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

    Public Property RUBCP1() As String
        Get
            Return _RUBCP1
        End Get
        Set(ByVal Value As String)
            _RUBCP1 = Value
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

    ''' <summary>
    ''' Handlers are attached only in the constructors. A collection assigned through this setter is
    ''' therefore not hooked, and its additions and removals raise no DodatoNaimenovanje or
    ''' ObrisanoNaimenovanje from this object.
    ''' </summary>
    Public Property Naimenovanja() As SazetaNaimenovanjeCollection
        Get
            Return _Naimenovanja
        End Get
        Set(ByVal Value As SazetaNaimenovanjeCollection)
            _Naimenovanja = Value
        End Set
    End Property


#Region " Events "

    Public Delegate Sub OnDodatoNaimenovanje(ByVal sender As Object, ByVal e As SazetaGoodsItemEventArgs)
    Public Delegate Sub OnObrisanoNaimenovanje(ByVal sender As Object, ByVal e As SazetaGoodsItemEventArgs)

    ''' <summary>
    ''' Raised after the collection reports an added item, with this declaration as sender and the
    ''' item inside SazetaGoodsItemEventArgs.
    ''' </summary>
    Public Event DodatoNaimenovanje As OnDodatoNaimenovanje
    ''' <summary>
    ''' Raised the same way for a removed item; it uses the OnDodatoNaimenovanje signature.
    ''' </summary>
    Public Event ObrisanoNaimenovanje As OnDodatoNaimenovanje

#End Region


#Region " Public procedures "

    ''' <summary>
    ''' Leaves the item list empty and only attaches the two handlers. Every later Add or Remove on
    ''' this collection is then reported through this object's events.
    ''' </summary>
    Public Sub New()
        If _Naimenovanja Is Nothing Then
            _Naimenovanja = New SazetaNaimenovanjeCollection()
        End If

        AddHandler _Naimenovanja.ItemAdded, AddressOf ItemNaimenovanjeAdded
        AddHandler _Naimenovanja.ItemRemoved, AddressOf ItemNaimenovanjeRemoved
    End Sub

    Public Sub New(ByVal DodajPrvoNaimenovanje As Boolean)
        If _Naimenovanja Is Nothing Then
            _Naimenovanja = New SazetaNaimenovanjeCollection()
        End If

        ' The seed item is added before the handlers are attached, so no DodatoNaimenovanje fires
        ' for it; no outside code could be subscribed yet in any case.
        If DodajPrvoNaimenovanje Then DodajNaimenovanje()

        AddHandler _Naimenovanja.ItemAdded, AddressOf ItemNaimenovanjeAdded
        AddHandler _Naimenovanja.ItemRemoved, AddressOf ItemNaimenovanjeRemoved
    End Sub

#End Region


#Region " Private procedures "

    ''' <summary>
    ''' Appends one item numbered after the current count: with an empty list RedniBroj becomes 1,
    ''' and with three items it becomes 4. The item takes the current BrojDokumenta. On the
    ''' constructor path that is still the initial value, and a document number assigned later is
    ''' not written back to this item.
    ''' </summary>
    Private Sub DodajNaimenovanje()
        Dim Naim As New clsSazetaNaimenovanje

        With Naim
            .RedniBroj = _Naimenovanja.Count + 1
            .BrojDeklaracije = _BrojDokumenta
        End With

        _Naimenovanja.Add(Naim)
    End Sub

    Private Sub ItemNaimenovanjeAdded(ByVal sender As Object)
        ' Treats sender as the affected item; CType throws InvalidCastException if sender is
        ' anything other than a clsSazetaNaimenovanje or Nothing.
        RaiseEvent DodatoNaimenovanje(Me, New SazetaGoodsItemEventArgs(CType(sender, clsSazetaNaimenovanje)))
    End Sub

    Private Sub ItemNaimenovanjeRemoved(ByVal sender As Object)
        RaiseEvent ObrisanoNaimenovanje(Me, New SazetaGoodsItemEventArgs(CType(sender, clsSazetaNaimenovanje)))
    End Sub

#End Region


#Region " Kopiraj iDokument.Kopiraj "

    ''' <summary>
    ''' The parameterless constructor already hooks the copy's collection, so each Add below raises
    ''' the copy's DodatoNaimenovanje, which has no subscribers at that point.
    ''' </summary>
    Public Function Kopiraj() As iDokument Implements iDokument.Kopiraj
        Dim Clone As New clsSazetaDeklaracija

        With Clone
            .BrojDokumenta = Me.BrojDokumenta
            .BrojOriginalDokumenta = Me.BrojOriginalDokumenta
            .OrgJedID = Me.OrgJedID
            .KorisnikID = Me.KorisnikID
            .Pozicija = Me.Pozicija
            .Opis = Me.Opis
            .VrstaDokumentaID = Me.VrstaDokumentaID
            .TipDokumenta = Me.TipDokumenta
            .Datum = Me.Datum
            ' Ucitavanje is forced to False rather than copied. Postupak, EPDstatus, Napomena,
            ' Izmena and SpecifikacijaVozila are never assigned here, so the copy keeps their
            ' defaults.
            .Ucitavanje = False

            .RUB1P1 = Me.RUB1P1
            .RUB1P2 = Me.RUB1P2
            .RUB1P3 = Me.RUB1P3
            .RUB2P1 = Me.RUB2P1
            .RUB2P2 = Me.RUB2P2
            .RUB2P3 = Me.RUB2P3
            .RUB2P4 = Me.RUB2P4
            .RUB2P5 = Me.RUB2P5
            .RUB2P6 = Me.RUB2P6
            .RUB3P1 = Me.RUB3P1
            .RUB3P2 = Me.RUB3P2
            .RUB3P3 = Me.RUB3P3
            .RUB4P1 = Me.RUB4P1
            .RUB4P2 = Me.RUB4P2
            .RUB5P1 = Me.RUB5P1
            .RUB5P2 = Me.RUB5P2
            .RUB6P1 = Me.RUB6P1
            .RUB6P2 = Me.RUB6P2
            .RUB6P3 = Me.RUB6P3
            .RUB6P4 = Me.RUB6P4
            .RUB6P5 = Me.RUB6P5
            .RUB12P1 = Me.RUB12P1
            .RUB12P2 = Me.RUB12P2
            .RUB12P3 = Me.RUB12P3
            .RUB12P4 = Me.RUB12P4
            .RUBAP1 = Me.RUBAP1
            .RUBAP2 = Me.RUBAP2
            .RUBCP1 = Me.RUBCP1

            ' Each item is duplicated with Kopija rather than shared, so editing an item on the
            ' copy leaves the source untouched. Items keep their own RedniBroj and BrojDeklaracije
            ' and are not renumbered.
            For Each Naim As clsSazetaNaimenovanje In Me.Naimenovanja
                .Naimenovanja.Add(Naim.Kopija)
            Next

        End With

        Return Clone
    End Function


#End Region

End Class
