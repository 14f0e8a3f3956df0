''' <summary>
''' The company-wide settings.
''' </summary>
Public Class clsOsnovnaPodesavanja

    ''' <summary>
    ''' Every String field starts as "", every Integer at 0 and every Boolean at False, so a new
    ''' object is a complete set of empty settings. None of the setters below validates or converts
    ''' what it is given.
    ''' </summary>
    Private _NazivPreduzeca As String = ""
    Private _AdresaPreduzeca As String = ""
    Private _KontaktOsoba As String = ""
    Private _KontaktBroj As String = ""
    Private _PIBPreduzeca As String = ""
    ''' <summary>
    ''' EPDAdresa and EPDCertAdresa are separate strings; nothing here checks that either one is
    ''' well formed.
    ''' </summary>
    Private _EPDAdresa As String = ""
    Private _EPDCertAdresa As String = ""
    ''' <summary>
    ''' EPDLogOUT and EPDTimeOUT are plain Integers with no unit recorded in this class and no lower
    ''' bound, so 0 or a negative value is stored as is.
    ''' </summary>
    Private _EPDLogOUT As Integer
    Private _EPDTimeOUT As Integer
    ''' <summary>
    ''' ERPUkljuceno starts False. ERPAdresa and ERPLozinka are kept whatever the flag holds, so
    ''' code that reads them must check the flag itself.
    ''' </summary>
    Private _ERPUkljuceno As Boolean
    Private _ERPAdresa As String = ""
    ''' <summary>
    ''' Held as the text assigned, with no transformation here.
    ''' </summary>
    Private _ERPLozinka As String = ""
    ''' <summary>
    ''' An Integer code; this class gives no meaning to its values.
    ''' </summary>
    Private _Otvaranje As Integer
    ''' <summary>
    ''' SnimanjeInterval, PregledInterval and BackupInterval start at 0. The setters accept 0, so
    ''' any code that uses one of them as a period must handle a zero value itself.
    ''' </summary>
    Private _SnimanjeInterval As Integer
    Private _PregledInterval As Integer
    ''' <summary>
    ''' Also defaults to 0, with no range check.
    ''' </summary>
    Private _RokSazeta As Integer
    Private _BackupInterval As Integer
    ''' <summary>
    ''' Free text; its pattern is not checked when it is set.
    ''' </summary>
    Private _FormatPozicije As String = ""
    Private _StampajPoziciju As Boolean
    Private _PotpisujKorisnika As Boolean
    ''' <summary>
    ''' Stored as given; nothing here checks that the path exists.
    ''' </summary>
    Private _PutanjaBackup As String = ""
    ''' <summary>
    ''' These Booleans all start False, so a new object has every one of these options switched off.
    ''' </summary>
    Private _Rubrika3 As Boolean
    Private _SamoKorisnikPregled As Boolean
    Private _SamoKorisnikEPD As Boolean
    ''' <summary>
    ''' CDExchangeURL, NAPServiceURL and NAPApplicationID are plain strings that stay empty until
    ''' set.
    ''' </summary>
    Private _CDExchangeURL As String = ""
    ''' <summary>
    ''' Starts at 0; the class defines no set of allowed values.
    ''' </summary>
    Private _EPDTip As Integer
    Private _NAPServiceURL As String = ""
    Private _NAPApplicationID As String = ""

    Public Property NazivPreduzeca() As String
        Get
            Return _NazivPreduzeca
        End Get
        Set(value As String)
            _NazivPreduzeca = value
        End Set
    End Property

    Public Property AdresaPreduzeca() As String
        Get
            Return _AdresaPreduzeca
        End Get
        Set(value As String)
            _AdresaPreduzeca = value
        End Set
    End Property

    Public Property KontaktOsoba() As String
        Get
            Return _KontaktOsoba
        End Get
        Set(value As String)
            _KontaktOsoba = value
        End Set
    End Property

    Public Property KontaktBroj() As String
        Get
            Return _KontaktBroj
        End Get
        Set(value As String)
            _KontaktBroj = value
        End Set
    End Property

    Public Property PIBPreduzeca() As String
        Get
            Return _PIBPreduzeca
        End Get
        Set(value As String)
            _PIBPreduzeca = value
        End Set
    End Property

    Public Property EPDAdresa() As String
        Get
            Return _EPDAdresa
        End Get
        Set(value As String)
            _EPDAdresa = value
        End Set
    End Property

    Public Property EPDCertAdresa() As String
        Get
            Return _EPDCertAdresa
        End Get
        Set(value As String)
            _EPDCertAdresa = value
        End Set
    End Property

    Public Property EPDLogOUT() As Integer
        Get
            Return _EPDLogOUT
        End Get
        Set(value As Integer)
            ' Stores any Integer, 0 and negative values included.
            _EPDLogOUT = value
        End Set
    End Property

    Public Property EPDTimeOUT() As Integer
        Get
            Return _EPDTimeOUT
        End Get
        Set(value As Integer)
            _EPDTimeOUT = value
        End Set
    End Property

    Public Property ERPUkljuceno() As Boolean
        Get
            Return _ERPUkljuceno
        End Get
        Set(value As Boolean)
            ' Changing the flag leaves ERPAdresa and ERPLozinka untouched.
            _ERPUkljuceno = value
        End Set
    End Property

    Public Property ERPAdresa() As String
        Get
            Return _ERPAdresa
        End Get
        Set(value As String)
            _ERPAdresa = value
        End Set
    End Property

    Public Property ERPLozinka() As String
        Get
            Return _ERPLozinka
        End Get
        Set(value As String)
            _ERPLozinka = value
        End Set
    End Property

    Public Property Otvaranje() As Integer
        Get
            Return _Otvaranje
        End Get
        Set(value As Integer)
            _Otvaranje = value
        End Set
    End Property

    Public Property SnimanjeInterval() As Integer
        Get
            Return _SnimanjeInterval
        End Get
        Set(value As Integer)
            ' A 0 or negative interval is accepted unchanged.
            _SnimanjeInterval = value
        End Set
    End Property

    Public Property PregledInterval() As Integer
        Get
            Return _PregledInterval
        End Get
        Set(value As Integer)
            _PregledInterval = value
        End Set
    End Property

    Public Property RokSazeta() As Integer
        Get
            Return _RokSazeta
        End Get
        Set(value As Integer)
            _RokSazeta = value
        End Set
    End Property

    Public Property BackupInterval() As Integer
        Get
            Return _BackupInterval
        End Get
        Set(value As Integer)
            _BackupInterval = value
        End Set
    End Property

    Public Property FormatPozicije() As String
        Get
            Return _FormatPozicije
        End Get
        Set(value As String)
            _FormatPozicije = value
        End Set
    End Property

    Public Property StampajPoziciju() As Boolean
        Get
            Return _StampajPoziciju
        End Get
        Set(value As Boolean)
            _StampajPoziciju = value
        End Set
    End Property

    Public Property PotpisujKorisnika() As Boolean
        Get
            Return _PotpisujKorisnika
        End Get
        Set(value As Boolean)
            _PotpisujKorisnika = value
        End Set
    End Property

    Public Property PutanjaBackup() As String
        Get
            Return _PutanjaBackup
        End Get
        Set(value As String)
            _PutanjaBackup = value
        End Set
    End Property

    Public Property Rubrika3() As Boolean
        Get
            Return _Rubrika3
        End Get
        Set(value As Boolean)
            _Rubrika3 = value
        End Set
    End Property

    Public Property SamoKorisnikPregled() As Boolean
        Get
            Return _SamoKorisnikPregled
        End Get
        Set(value As Boolean)
            _SamoKorisnikPregled = value
        End Set
    End Property

    Public Property SamoKorisnikEPD() As Boolean
        Get
            Return _SamoKorisnikEPD
        End Get
        Set(value As Boolean)
            _SamoKorisnikEPD = value
        End Set
    End Property

    Public Property CDExchangeURL() As String
        Get
            Return _CDExchangeURL
        End Get
        Set(value As String)
            _CDExchangeURL = value
        End Set
    End Property

    Public Property EPDTip() As Integer
        Get
            Return _EPDTip
        End Get
        Set(value As Integer)
            ' Any Integer is accepted; no list of valid types is enforced.
            _EPDTip = value
        End Set
    End Property

    Public Property NAPServiceURL() As String
        Get
            Return _NAPServiceURL
        End Get
        Set(value As String)
            _NAPServiceURL = value
        End Set
    End Property

    Public Property NAPApplicationID() As String
        Get
            Return _NAPApplicationID
        End Get
        Set(value As String)
            ' Like every other setting here, the value is stored exactly as given.
            _NAPApplicationID = value
        End Set
    End Property

End Class
