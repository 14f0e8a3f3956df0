' Forwards client and blacklist operations to clsKomintentData, adding validation only when a
' client is saved. Blacklist entries are saved, deleted and looked up by PIB, while clients are
' deleted by their numeric ID.
Imports Logistic.General
Imports Logistic.Data

Public Class clsKomintentUser
    Public Function UcitajKomintente() As DataTable
        Dim KomData As New clsKomintentData
        Return KomData.UcitajKomintente
    End Function

    Public Sub SnimiKomintenta(Komintent As clsKomintent)
        ' Only the length of PIB is checked, not its characters: 0, 9 or 13 pass, so 9 is accepted
        ' and 10 throws. A Nothing PIB fails on .Length before this message can be raised.
        If Komintent.PIB.Length <> 9 And Komintent.PIB.Length <> 13 And Komintent.PIB.Length <> 0 Then
            Throw New Exception("PIB ili JMBG moraju imati ili 9 ili 13 cifara ili ne sme biti unešen uopšte!")
        End If
        ' Naziv is trimmed first, so a name of only spaces is rejected. This check runs after the
        ' PIB check, so with both wrong the PIB message wins.
        If Komintent.Naziv.Trim = "" Then Throw New Exception("Morate uneti naziv komintenta!")
        Dim KomData As New clsKomintentData
        KomData.SnimiKomintenta(Komintent)
    End Sub

    Public Sub ObrisiKomintenta(KomintentID As Integer)
        Dim KomData As New clsKomintentData
        KomData.ObrisiKomintenta(KomintentID)
    End Sub

    Public Function UcitajCrnuListu() As DSCrnaLista
        Dim CLData As New clsKomintentData
        Return CLData.UcitajCrnuListu
    End Function

    Public Sub SnimiKomintentaCrnaLista(ByVal PIB As String, ByVal Naziv As String, Napomena As String, Status As Integer)
        Dim CLData As New clsKomintentData
        CLData.SnimiKomintentaCrnaLista(PIB, Naziv, Napomena, Status)
    End Sub

    Public Sub ObrisiKomintentaCrnaLista(ByVal PIB As String)
        Dim CLData As New clsKomintentData
        CLData.ObrisiKomintentaCrnaLista(PIB)
    End Sub

    Public Function VratiStatusKomintentCrnaLista(PIB As String) As Integer
        Dim CLData As New clsKomintentData
        Return CLData.VratiStatusKomintentCrnaLista(PIB)
    End Function
End Class
