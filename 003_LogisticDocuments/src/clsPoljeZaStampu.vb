' Keeps the layout and text of one positioned field as plain data: a name, the text, an X/Y
' position, a width and height, a font name, size, alignment and style, a Boolean flag and a line
' count. Nothing is drawn here; the System.Drawing import supplies the StringAlignment and
' FontStyle types held by two of the properties. The name and text enter through the sole
' constructor. After that the name stays fixed, while every other value can be changed through its
' property.
Imports System.Drawing

Public Class clsPoljeZaStampu

#Region " Property procedures "

    ''' <summary>
    ''' Only the constructor writes this, because Naziv has no setter, so the name stays the same
    ''' for the object's whole lifetime.
    ''' </summary>
    Private _Naziv As String = ""
    Private _Data As String = ""
    Private _PozicijaX As Integer
    Private _PozicijaY As Integer
    ''' <summary>
    ''' Width and height stay at 100 and 20 when a caller never sets them.
    ''' </summary>
    Private _Sirina As Integer = 100
    Private _Visina As Integer = 20
    ''' <summary>
    ''' A field whose font settings are never touched uses Arial at size 9, regular style, aligned
    ''' to the near edge.
    ''' </summary>
    Private _NazivFonta As String = "Arial"
    Private _VelicinaFonta As Integer = 9
    Private _UravnanjeFonta As StringAlignment = StringAlignment.Near
    Private _StilFonta As FontStyle = FontStyle.Regular
    ''' <summary>
    ''' StampaSe starts False and BrojRedova starts at 0 until a caller assigns them.
    ''' </summary>
    Private _StampaSe As Boolean
    Private _BrojRedova As Integer


    Public ReadOnly Property Naziv() As String
        Get
            Return _Naziv
        End Get
    End Property

    Public Property Data() As String
        Get
            Return _Data
        End Get
        Set(ByVal Value As String)
            _Data = Value
        End Set
    End Property

    Public Property PozicijaX() As Integer
        Get
            Return _PozicijaX
        End Get
        Set(ByVal Value As Integer)
            _PozicijaX = Value
        End Set
    End Property

    Public Property PozicijaY() As Integer
        Get
            Return _PozicijaY
        End Get
        Set(ByVal Value As Integer)
            _PozicijaY = Value
        End Set
    End Property

    Public Property Sirina() As Integer
        Get
            Return _Sirina
        End Get
        Set(ByVal Value As Integer)
            _Sirina = Value
        End Set
    End Property

    Public Property Visina() As Integer
        Get
            Return _Visina
        End Get
        Set(ByVal Value As Integer)
            _Visina = Value
        End Set
    End Property

    Public Property NazivFonta() As String
        Get
            Return _NazivFonta
        End Get
        Set(ByVal Value As String)
            _NazivFonta = Value
        End Set
    End Property

    Public Property VelicinaFonta() As Integer
        Get
            Return _VelicinaFonta
        End Get
        Set(ByVal Value As Integer)
            _VelicinaFonta = Value
        End Set
    End Property

    Public Property UravnanjeFonta() As StringAlignment
        Get
            Return _UravnanjeFonta
        End Get
        Set(ByVal Value As StringAlignment)
            _UravnanjeFonta = Value
        End Set
    End Property

    Public Property StilFonta() As FontStyle
        Get
            Return _StilFonta
        End Get
        Set(ByVal Value As FontStyle)
            _StilFonta = Value
        End Set
    End Property

    Public Property StampaSe() As Boolean
        Get
            Return _StampaSe
        End Get
        Set(ByVal Value As Boolean)
            _StampaSe = Value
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

#End Region


#Region " Public procedures "

    ''' <summary>
    ''' No other constructor exists, so every instance needs a name and text. Passing Nothing here
    ''' replaces the empty-string defaults with Nothing.
    ''' </summary>
    Public Sub New(ByVal strNaziv As String, ByVal strData As String)
        _Naziv = strNaziv
        _Data = strData
    End Sub

#End Region


#Region " Private procedures "


#End Region


End Class
