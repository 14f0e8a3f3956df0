''' <summary>
''' One organisational unit. IsCurrent marks the local unit.
''' </summary>
Public Class clsOrgJed

    ''' <summary>
    ''' Text fields start as "", and the setters below store whatever they are given, Nothing
    ''' included.
    ''' </summary>
    Private _OrgJedID As String = ""
    Private _Naziv As String = ""
    Private _Mesto As String = ""
    Private _OJNAPID As String = ""
    ''' <summary>
    ''' Starts False. Nothing in this class keeps the mark on a single unit, so several objects can
    ''' be set True at once.
    ''' </summary>
    Private _IsCurrent As Boolean

    Public Property OrgJedID() As String
        Get
            Return _OrgJedID
        End Get
        Set(value As String)
            _OrgJedID = value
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

    Public Property Mesto() As String
        Get
            Return _Mesto
        End Get
        Set(value As String)
            _Mesto = value
        End Set
    End Property

    Public Property OJNAPID() As String
        Get
            Return _OJNAPID
        End Get
        Set(value As String)
            _OJNAPID = value
        End Set
    End Property

    Public Property IsCurrent() As Boolean
        Get
            Return _IsCurrent
        End Get
        Set(value As Boolean)
            ' Stored as given, with no effect on any other clsOrgJed object.
            _IsCurrent = value
        End Set
    End Property

End Class
