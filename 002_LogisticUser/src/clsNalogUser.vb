' Thin wrapper over clsNalogData for customs clearance orders. Each method creates a data object
' and forwards its arguments with no validation or status checks. UcitajNalog passes sortiraj
' through, with False as the default.
Option Strict On
Option Explicit On
Imports Logistic.Data
Imports Logistic.General

Public Class clsNalogUser

    Public Function UcitajNalog(NalogID As String, Optional sortiraj As Boolean = False) As DSNalogCarinjenje
        Dim obj As New clsNalogData

        Return obj.UcitajNalog(NalogID, sortiraj)
    End Function

    Public Sub SnimiNalog(objDSNalog As DSNalogCarinjenje)
        Dim obj As New clsNalogData

        obj.SnimiNalog(objDSNalog)
    End Sub

    ''' <summary>
    ''' Unlike clsNalogSSUser.ObrisiNalogSS, this delete is not gated by status at this level.
    ''' </summary>
    Public Sub ObrisiNalog(NalogID As String)
        Dim obj As New clsNalogData
        obj.ObrisiNalog(NalogID)

    End Sub

    Public Sub ObrisiStavkuNaloga(NalogID As String, RedniBroj As Integer)
        Dim obj As New clsNalogData
        obj.ObrisiStavkuNaloga(NalogID, RedniBroj)

    End Sub

    Public Function DajBrojNalogaSS(BrojSpecifikacije As String) As String
        Dim obj As New clsNalogData

        Return obj.DajBrojNalogaSS(BrojSpecifikacije)
    End Function

    Public Sub SnimiBrojJCI(NalogID As String, BrojJCI As String)
        Dim obj As New clsNalogData

        obj.SnimiBrojJCI(NalogID, BrojJCI)
    End Sub

End Class
