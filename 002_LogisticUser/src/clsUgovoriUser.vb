' Loads the Ugovori list with an added display column, and fetches one Ugovor dataset by ID.
Imports Logistic.Data
Imports Logistic.General
Public Class clsUgovoriUser
    Public Function UcitajUgovore() As DataTable
        Dim objUgovoriData As New clsUgovoriData
        Dim tblUgovori As DataTable
        Dim clmnTipSKZaGrid As DataColumn

        tblUgovori = objUgovoriData.UcitajUgovore()

        clmnTipSKZaGrid = New DataColumn("TipSK")
        ' SUBSTRING counts from 1, so this takes the first character of TipNaziv, for example
        ' "Kupac" gives "K".
        clmnTipSKZaGrid.Expression = "SUBSTRING(TipNaziv,1,1)"
        tblUgovori.Columns.Add(clmnTipSKZaGrid)

        Return tblUgovori
    End Function

    Public Function DajUgovor(UgovorID As Integer) As DSUgovor
        Dim objUgovoriData As New clsUgovoriData
        Return objUgovoriData.DajUgovor(UgovorID)
    End Function
End Class
