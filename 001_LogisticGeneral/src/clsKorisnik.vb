''' <summary>
''' One user account. String fields start as "".
''' </summary>
Public Class clsKorisnik

    ''' <summary>
    ''' The setters below store any value, Nothing included, so the empty-string start holds only
    ''' until a caller assigns Nothing.
    ''' </summary>
    Private _KorisnikID As String = ""
    Private _Ime As String = ""
    Private _Prezime As String = ""
    Private _KorisnickoIme As String = ""
    ''' <summary>
    ''' Kept exactly as it is assigned; this class neither transforms nor checks it.
    ''' </summary>
    Private _Lozinka As String = ""
    ''' <summary>
    ''' A string, the same type as clsOrgJed.OrgJedID.
    ''' </summary>
    Private _OrgJedID As String = ""
    ''' <summary>
    ''' The only Integer field; it starts at 0 and no range is enforced when it is set.
    ''' </summary>
    Private _Uloga As Integer
    Private _BrojAgenta As String = ""
    Private _PristupniKod As String = ""
    ''' <summary>
    ''' SNSertifikat, PristupniKod and BrojAgenta are plain text, with no format check here.
    ''' </summary>
    Private _SNSertifikat As String = ""

    Public Property KorisnikID() As String
        Get
            Return _KorisnikID
        End Get
        Set(value As String)
            ' No validation; because KorisnikID is a string, "" is the value of a user object that
            ' has never had an ID assigned.
            _KorisnikID = value
        End Set
    End Property

    Public Property Ime() As String
        Get
            Return _Ime
        End Get
        Set(value As String)
            _Ime = value
        End Set
    End Property

    Public Property Prezime() As String
        Get
            Return _Prezime
        End Get
        Set(value As String)
            _Prezime = value
        End Set
    End Property

    Public Property KorisnickoIme() As String
        Get
            Return _KorisnickoIme
        End Get
        Set(value As String)
            _KorisnickoIme = value
        End Set
    End Property

    Public Property Lozinka() As String
        Get
            Return _Lozinka
        End Get
        Set(value As String)
            _Lozinka = value
        End Set
    End Property

    Public Property OrgJedID() As String
        Get
            Return _OrgJedID
        End Get
        Set(value As String)
            _OrgJedID = value
        End Set
    End Property

    Public Property Uloga() As Integer
        Get
            Return _Uloga
        End Get
        Set(value As Integer)
            ' Any Integer is accepted, negative values included.
            _Uloga = value
        End Set
    End Property

    Public Property BrojAgenta() As String
        Get
            Return _BrojAgenta
        End Get
        Set(value As String)
            _BrojAgenta = value
        End Set
    End Property

    Public Property PristupniKod() As String
        Get
            Return _PristupniKod
        End Get
        Set(value As String)
            _PristupniKod = value
        End Set
    End Property

    Public Property SNSertifikat() As String
        Get
            Return _SNSertifikat
        End Get
        Set(value As String)
            _SNSertifikat = value
        End Set
    End Property

End Class
