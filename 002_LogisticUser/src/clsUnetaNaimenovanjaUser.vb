' Forwards two reads to clsUnetaNaimenovanjaData: naimenovanja that match a filter text, and the
' isprave for one naimenovanje number of a declaration.
Imports Logistic.Data
Imports Logistic.General

Public Class clsUnetaNaimenovanjaUser

    Public Function UcitajNaimenovanja(Filter As String) As DataTable
        Dim objUNData As New clsUnetaNaimenovanjaData

        Return objUNData.UcitajNaimenovanja(Filter)

    End Function

    Public Function UcitajIsprave(BrojDeklaracije As String, NaimenovanjeRBr As Integer) As DataTable
        Dim objUNData As New clsUnetaNaimenovanjaData
        Return objUNData.UcitajIsprave(BrojDeklaracije, NaimenovanjeRBr)
    End Function
End Class
