''' <summary>
''' Holds one repeated item of a clsCT2 document: a document number, a sequence number and the RUB6
''' to RUB13 text values that clsCT2 also carries at its own level. clsCT2 keeps these items in its
''' CT2BIS collection. When a clsCT2 is copied, it calls Kopiraj on each item, so the copied
''' document gets separate item objects rather than shared ones.
''' </summary>
Public Class clsCT2BIS

    ''' <summary>
    ''' Text fields start as empty strings, so an item that was never filled in reads "" for every
    ''' value rather than Nothing.
    ''' </summary>
    Private _BrojDokumenta As String = ""
    ''' <summary>
    ''' Has no initialiser, so a new item reads 0 here until a caller assigns a position.
    ''' </summary>
    Private _RedniBroj As Integer
    Private _RUB6P1 As String = ""
    Private _RUB7P1 As String = ""
    Private _RUB8P1 As String = ""
    Private _RUB9P1 As String = ""
    Private _RUB10P1 As String = ""
    Private _RUB11P1 As String = ""
    Private _RUB12P1 As String = ""
    Private _RUB12P2 As String = ""
    Private _RUB12P3 As String = ""
    Private _RUB12P4 As String = ""
    Private _RUB12P5 As String = ""
    Private _RUB12P6 As String = ""
    Private _RUB12P7 As String = ""
    Private _RUB13P1 As String = ""
    Private _RUB13P2 As String = ""
    Private _RUB13P3 As String = ""
    Private _RUB13P4 As String = ""
    Private _RUB13P5 As String = ""


    ''' <summary>
    ''' Plain get/set with no link to the owning clsCT2; nothing in this class keeps the two numbers
    ''' in step.
    ''' </summary>
    Public Property BrojDokumenta As String
        Get
            Return _BrojDokumenta
        End Get
        Set(value As String)
            _BrojDokumenta = value
        End Set
    End Property

    Public Property RedniBroj As Integer
        Get
            Return _RedniBroj
        End Get
        Set(value As Integer)
            _RedniBroj = value
        End Set
    End Property

    ''' <summary>
    ''' The RUB properties below use the same names as their counterparts on clsCT2, and like them
    ''' they store whatever they are given, including Nothing.
    ''' </summary>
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

    Public Property RUB10P1 As String
        Get
            Return _RUB10P1
        End Get
        Set(value As String)
            _RUB10P1 = value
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

    Public Property RUB13P1 As String
        Get
            Return _RUB13P1
        End Get
        Set(value As String)
            _RUB13P1 = value
        End Set
    End Property

    Public Property RUB13P2 As String
        Get
            Return _RUB13P2
        End Get
        Set(value As String)
            _RUB13P2 = value
        End Set
    End Property

    Public Property RUB13P3 As String
        Get
            Return _RUB13P3
        End Get
        Set(value As String)
            _RUB13P3 = value
        End Set
    End Property

    Public Property RUB13P4 As String
        Get
            Return _RUB13P4
        End Get
        Set(value As String)
            _RUB13P4 = value
        End Set
    End Property

    Public Property RUB13P5 As String
        Get
            Return _RUB13P5
        End Get
        Set(value As String)
            _RUB13P5 = value
        End Set
    End Property

    ''' <summary>
    ''' Builds a new item and assigns values from this one. Strings are immutable, so the two items
    ''' share no mutable state and later edits on either side stay separate.
    ''' </summary>
    Public Function Kopiraj() As clsCT2BIS
        ' The new item starts from the field defaults, and the assignments below overwrite them
        ' one by one.
        Dim kopija As New clsCT2BIS

        ' The document number is copied as is.
        kopija.BrojDokumenta = BrojDokumenta
        kopija.RUB6P1 = RUB6P1
        kopija.RUB7P1 = RUB7P1
        kopija.RUB8P1 = RUB8P1
        kopija.RUB9P1 = RUB9P1
        kopija.RUB10P1 = RUB10P1
        kopija.RUB11P1 = RUB11P1
        ' RUB12 and RUB13 are copied part by part in declaration order. A RUB property added to
        ' this class needs its own line here, or copies will keep the empty default for it.
        kopija.RUB12P1 = RUB12P1
        kopija.RUB12P2 = RUB12P2
        kopija.RUB12P3 = RUB12P3
        kopija.RUB12P4 = RUB12P4
        kopija.RUB12P5 = RUB12P5
        kopija.RUB12P6 = RUB12P6
        kopija.RUB12P7 = RUB12P7
        kopija.RUB13P1 = RUB13P1
        kopija.RUB13P2 = RUB13P2
        kopija.RUB13P3 = RUB13P3
        kopija.RUB13P4 = RUB13P4
        kopija.RUB13P5 = RUB13P5

        Return kopija
    End Function


End Class
