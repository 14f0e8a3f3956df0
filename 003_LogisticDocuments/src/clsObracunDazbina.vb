''' <summary>
''' Holds one calculation row, identified by declaration number, parent item number (NaimRBr) and
''' its own RedniBroj. Its five value fields, including Osnovica, Stopa and Iznos, are stored as
''' strings, so no numeric check or arithmetic happens here. The three-argument constructor sets
''' only the identifiers, while the parameterless one leaves them "" and 0. Kopija builds a new row
''' with the same identifiers and the same five values, and callers restamp the identifiers
''' afterwards. clsNaimenovanje creates nine such rows per item, restamps them when its own keys
''' change, and sorts them by swapping only the value fields.
''' </summary>
Public Class clsObracunDazbina
    Private _BrojDeklaracije As String = ""
    Private _NaimRBr As Integer
    Private _RedniBroj As Integer
    Private _Vrsta As String = ""
    Private _Osnovica As String = ""
    Private _Stopa As String = ""
    Private _Iznos As String = ""
    Private _NacinPlacanja As String = ""

    Public Sub New()

    End Sub

    Public Property BrojDeklaracije As String
        Get
            Return _BrojDeklaracije
        End Get
        Set(value As String)
            _BrojDeklaracije = value
        End Set
    End Property

    Public Property NaimRBr As Integer
        Get
            Return _NaimRBr
        End Get
        Set(value As Integer)
            _NaimRBr = value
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

    Public Property Vrsta As String
        Get
            Return _Vrsta
        End Get
        Set(value As String)
            _Vrsta = value
        End Set
    End Property

    Public Property Osnovica As String
        Get
            Return _Osnovica
        End Get
        Set(value As String)
            _Osnovica = value
        End Set
    End Property

    Public Property Stopa As String
        Get
            Return _Stopa
        End Get
        Set(value As String)
            _Stopa = value
        End Set
    End Property

    Public Property Iznos As String
        Get
            Return _Iznos
        End Get
        Set(value As String)
            _Iznos = value
        End Set
    End Property

    Public Property NacinPlacanja As String
        Get
            Return _NacinPlacanja
        End Get
        Set(value As String)
            _NacinPlacanja = value
        End Set
    End Property

    Public Sub New(RBr As Integer, BrojDek As String, NaimRB As Integer)
        _RedniBroj = RBr
        _BrojDeklaracije = BrojDek
        _NaimRBr = NaimRB
    End Sub


    Public Function Kopija() As clsObracunDazbina
        Dim kopObracun As New clsObracunDazbina(_RedniBroj, _BrojDeklaracije, _NaimRBr)
        With kopObracun
            .Vrsta = _Vrsta
            .Osnovica = _Osnovica
            .Stopa = _Stopa
            .Iznos = _Iznos
            .NacinPlacanja = _NacinPlacanja

        End With

        Return kopObracun

    End Function

End Class
