''' <summary>
''' A rule of the business layer that the data broke: the message for the user and its code.
''' </summary>
Public Class DataValidationException
    Inherits Exception

    Private _Kod As Integer

    Public Sub New(ByVal Poruka As String, ByVal Kod As Integer)
        MyBase.New(Poruka)
        _Kod = Kod
    End Sub

    Public ReadOnly Property Kod As Integer
        Get
            Return _Kod
        End Get
    End Property

End Class
