' Marks declarations as delivered or not delivered through clsKCData. Each time it first calls
' ProveriDeklaracijuZaKC, and it throws without writing when that check returns False.
Imports Logistic.Documents
Imports Logistic.Data

Public Class clsKCUser

    Public Sub KCDostavljen(brojDokumenta As String)
        Dim KCData As New clsKCData

        If Not KCData.ProveriDeklaracijuZaKC(brojDokumenta) Then Throw New Exception("Deklaracija nije iz KC!")

        KCData.KCDostavljen(brojDokumenta)
    End Sub

    Public Sub KCNijeDostavljen(brojDokumenta As String)
        Dim KCData As New clsKCData

        If Not KCData.ProveriDeklaracijuZaKC(brojDokumenta) Then Throw New Exception("Deklaracija nije iz KC!")

        KCData.KCNijeDostavljen(brojDokumenta)
    End Sub
End Class
