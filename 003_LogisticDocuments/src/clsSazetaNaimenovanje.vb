''' <summary>
''' Defines an item record and the event-argument type used to report it. clsSazetaNaimenovanje
''' holds a link to its declaration, an ordinal, a line count, MRN and a set of RUB values, one
''' Decimal and the rest strings. It can duplicate itself through Kopija. SazetaGoodsItemEventArgs
''' only wraps one such item, so that clsSazetaDeklaracija can pass it to handlers of its
''' DodatoNaimenovanje and ObrisanoNaimenovanje events.
''' </summary>
Public Class SazetaGoodsItemEventArgs

    ''' <summary>
    ''' Holds a reference to the item, not a copy, so a handler that changes it changes the same
    ''' object the declaration received from its collection event.
    ''' </summary>
    Private _Naimenovanje As clsSazetaNaimenovanje

    Public Property Naimenovanje() As clsSazetaNaimenovanje
        Get
            Return _Naimenovanje
        End Get
        Set(ByVal Value As clsSazetaNaimenovanje)
            _Naimenovanje = Value
        End Set
    End Property

    Public Sub New(ByVal argNaim As clsSazetaNaimenovanje)
        _Naimenovanje = argNaim
    End Sub
End Class

''' <summary>
''' clsSazetaDeklaracija.DodajNaimenovanje fills BrojDeklaracije and RedniBroj when it creates an
''' item; all other values start at their declared defaults.
''' </summary>
Public Class clsSazetaNaimenovanje

    Private _BrojDeklaracije As String = ""
    ''' <summary>
    ''' For items made by DodajNaimenovanje this is one more than the collection count at the moment
    ''' of adding, for example 1 for the first item.
    ''' </summary>
    Private _RedniBroj As Integer

    Private _RUB8P1 As String = ""
    Private _RUB8P2 As String = ""
    Private _RUB9P1 As String = ""
    Private _RUB9P2 As String = ""
    Private _RUB9P3 As String = ""
    ''' <summary>
    ''' The only numeric value field. As a Decimal it stores base-10 values exactly and starts at 0.
    ''' </summary>
    Private _RUB10P1 As Decimal
    Private _RUB11P1 As String = ""
    Private _RUB11P2 As String = ""
    Private _RUB11P3 As String = ""
    Private _RUB11P4 As String = ""
    Private _RUB11P5 As String = ""
    Private _RUBBP1 As String = ""
    Private _MRN As String = ""
    ''' <summary>
    ''' Kopija does not carry this over, so every copy starts with 0 here.
    ''' </summary>
    Private _BrojRedova As Integer


#Region " Public procedures "

    Public Property BrojDeklaracije() As String
        Get
            Return _BrojDeklaracije
        End Get
        Set(ByVal Value As String)
            _BrojDeklaracije = Value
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

    Public Property BrojRedova() As Integer
        Get
            Return _BrojRedova
        End Get
        Set(ByVal Value As Integer)
            _BrojRedova = Value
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

    Public Property RUB10P1() As Decimal
        Get
            Return _RUB10P1
        End Get
        Set(ByVal Value As Decimal)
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

    Public Property RUBBP1() As String
        Get
            Return _RUBBP1
        End Get
        Set(ByVal Value As String)
            _RUBBP1 = Value
        End Set
    End Property

    Public Property MRN() As String
        Get
            Return _MRN
        End Get
        Set(ByVal Value As String)
            _MRN = Value
        End Set
    End Property

    ''' <summary>
    ''' Copies each field except BrojRedova into a new instance: an item with RedniBroj 2 and
    ''' BrojRedova 3 yields a copy with RedniBroj 2 and BrojRedova 0. Strings and Decimal cannot be
    ''' changed in place, so the copy shares nothing mutable with the source.
    ''' clsSazetaDeklaracija.Kopiraj calls this once for each item.
    ''' </summary>
    Public Function Kopija() As clsSazetaNaimenovanje
        Dim Clone As New clsSazetaNaimenovanje

        With Clone
            .BrojDeklaracije = Me._BrojDeklaracije
            .RedniBroj = Me.RedniBroj
            .RUB8P1 = Me._RUB8P1
            .RUB8P2 = Me._RUB8P2
            .RUB9P1 = Me._RUB9P1
            .RUB9P2 = Me._RUB9P2
            .RUB9P3 = Me._RUB9P3
            .RUB10P1 = Me._RUB10P1
            .RUB11P1 = Me._RUB11P1
            .RUB11P2 = Me._RUB11P2
            .RUB11P3 = Me._RUB11P3
            .RUB11P4 = Me._RUB11P4
            .RUB11P5 = Me._RUB11P5
            .RUBBP1 = Me._RUBBP1
            .MRN = Me._MRN
        End With

        Return Clone
    End Function


#End Region

End Class
