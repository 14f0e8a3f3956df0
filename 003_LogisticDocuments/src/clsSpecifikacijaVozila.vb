''' <summary>
''' Holds one numbered entry of three string values (BrojVozila, BrojPrikolice, Zemlja), with plain
''' get/set properties and no validation or copy method.
''' </summary>
Public Class clsSpecifikacijaVozila

    Private _RedniBroj As Integer
    ''' <summary>
    ''' Unlike the other classes, these String fields have no initializer and start as Nothing, so
    ''' callers must check for Nothing before calling String members.
    ''' </summary>
    Private _BrojVozila As String
    Private _BrojPrikolice As String
    Private _Zemlja As String

    Public Property RedniBroj() As Integer
        Get
            Return _RedniBroj
        End Get
        Set(ByVal Value As Integer)
            _RedniBroj = Value
        End Set
    End Property

    Public Property BrojVozila() As String
        Get
            Return _BrojVozila
        End Get
        Set(ByVal Value As String)
            _BrojVozila = Value
        End Set
    End Property

    Public Property BrojPrikolice() As String
        Get
            Return _BrojPrikolice
        End Get
        Set(ByVal Value As String)
            _BrojPrikolice = Value
        End Set
    End Property

    Public Property Zemlja() As String
        Get
            Return _Zemlja
        End Get
        Set(ByVal Value As String)
            _Zemlja = Value
        End Set
    End Property
End Class
