''' <summary>
''' One client. KomintentID 0 is a client not saved yet.
''' </summary>
Public Class clsKomintent

    ''' <summary>
    ''' Integer fields start at zero, which is what gives a freshly built client the unsaved
    ''' KomintentID.
    ''' </summary>
    Private _KomintentID As Integer
    ''' <summary>
    ''' The text fields start as "" so a new client reads as empty text, but the setters below store
    ''' Nothing if they are given it.
    ''' </summary>
    Private _PIB As String = ""
    Private _Naziv As String = ""
    Private _Adresa As String = ""
    Private _Mesto As String = ""

    Public Property KomintentID() As Integer
        Get
            Return _KomintentID
        End Get
        Set(value As Integer)
            ' Stored with no check: 0, negative and duplicate IDs are all accepted as given.
            _KomintentID = value
        End Set
    End Property

    Public Property PIB() As String
        Get
            Return _PIB
        End Get
        Set(value As String)
            _PIB = value
        End Set
    End Property

    Public Property Naziv() As String
        Get
            Return _Naziv
        End Get
        Set(value As String)
            _Naziv = value
        End Set
    End Property

    Public Property Adresa() As String
        Get
            Return _Adresa
        End Get
        Set(value As String)
            _Adresa = value
        End Set
    End Property

    Public Property Mesto() As String
        Get
            Return _Mesto
        End Get
        Set(value As String)
            _Mesto = value
        End Set
    End Property

End Class
