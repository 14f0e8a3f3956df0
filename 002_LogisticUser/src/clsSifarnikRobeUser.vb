' Forwards loading, inserting, deleting and updating of a PIB's goods register to
' clsSifarnikRobeData, and exposes its two Boolean checks.
Imports Logistic.Data
Imports Logistic.General
Public Class clsSifarnikRobeUser
    Public Function UcitajSifarnik(PIB As String) As DSSifarnikRobeKomintent
        Dim objData As New clsSifarnikRobeData
        Return objData.UcitajSifarnik(PIB)
    End Function
    Public Sub InsertRobaKomintent(objNovaStavka As DSSifarnikRobeKomintent.SifarnikRobeRow)
        Dim objData As New clsSifarnikRobeData
        objData.InsertRobaKomintent(objNovaStavka)
    End Sub
    Public Sub ObrisiRobaKomintent(RobaID As Integer)
        Dim objData As New clsSifarnikRobeData
        objData.ObrisiRobaKomintent(RobaID)
    End Sub

    Public Sub UpdateRobaKomintent(objDSSifarnik As DSSifarnikRobeKomintent)
        Dim objData As New clsSifarnikRobeData
        objData.UpdateRobaKomintent(objDSSifarnik)
    End Sub

    Public Function ProveriSifruRobe(sifra As String, PIB As String) As Boolean
        Dim objData As New clsSifarnikRobeData
        ' The lowercase pib is the same PIB parameter, because Visual Basic identifiers are not
        ' case-sensitive.
        Return objData.ProveriSifruRobe(sifra, pib)
    End Function

    ''' <summary>
    ''' The result is whatever Boolean the data layer computes from sifra, naziv, tb and PIB
    ''' together; nothing is checked here.
    ''' </summary>
    Public Function ProveriRobu(sifra As String, naziv As String, tb As String, PIB As String) As Boolean
        Dim objData As New clsSifarnikRobeData
        Return objData.ProveriRobu(sifra, naziv, tb, PIB)
    End Function

End Class
