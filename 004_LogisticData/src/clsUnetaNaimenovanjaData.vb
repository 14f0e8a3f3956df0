''' <summary>
''' Items entered in earlier declarations, and the documents attached to one such item.
''' </summary>
Public Class clsUnetaNaimenovanjaData

    ''' <summary>The items whose description (RUB31P4) contains Filter.</summary>
    Public Function UcitajNaimenovanja(Filter As String) As DataTable
        Dim dt As New DataTable("DeklaracijaNaimenovanje")
        Napuni(dt, "SELECT BrojDeklaracije, RedniBroj, RUB31P4, RUB33P1, RUB33P2, RUB34P1, RUB35P1, RUB38P1 FROM dbo.DeklaracijaNaimenovanje " +
                                      "WHERE RUB31P4 LIKE @Filter ORDER BY BrojDeklaracije, RedniBroj", _
               "@Filter", "%" + Filter + "%")
        Return dt
    End Function

    Public Function UcitajIsprave(BrojDeklaracije As String, NaimenovanjeRBr As Integer) As DataTable
        Dim dt As New DataTable("NaimPrilozeneIsprave")
        Napuni(dt, "SELECT * FROM dbo.NaimPrilozeneIsprave WHERE BrojDeklaracije = @BrojDeklaracije AND NaimRBr = @NaimRBr ORDER BY RedniBroj", _
               "@BrojDeklaracije", BrojDeklaracije, "@NaimRBr", NaimenovanjeRBr)
        Return dt
    End Function

End Class
