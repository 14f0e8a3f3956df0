' Thin pass-through for stored forms: each method builds a new Data.clsPregledFormularaData and
' passes its arguments unchanged. Listing, saving, opening and deleting therefore share no state.
Imports Logistic.General
Public Class clsPregledFormularaUser
    Public Function DajGrupeFormulara() As General.DSGrupePregled.GrupeDataTable
        Dim DbFo As New Data.clsPregledFormularaData
        Return DbFo.DajGrupeFormulara()
    End Function

    Public Function UcitajFormulare(ByVal Filter As String, ByVal VrstaFormularaID As ArrayList) As DSFormulari.FormulariDataTable
        Dim DbFo As New Data.clsPregledFormularaData
        Return DbFo.UcitajFormulare(Filter, VrstaFormularaID)
    End Function

    ''' <summary>
    ''' FormularDATA is handed over as given, together with its path, name and type ids.
    ''' OtvoriFormular returns the bytes kept for the same FormularID.
    ''' </summary>
    Public Sub SnimNoviFormular(ByVal FormularID As String, ByVal Putanja As String, ByVal Naziv As String, ByVal FormularDATA() As Byte, ByVal VrstaFormularaID As Integer, ByVal TipFormulara As Integer)
        Dim DbFo As New Data.clsPregledFormularaData
        DbFo.SnimNoviFormular(FormularID, Putanja, Naziv, FormularDATA, VrstaFormularaID, TipFormulara)
    End Sub

    Public Function OtvoriFormular(ByVal FormularID As String) As Byte()
        Dim DbPT As New Data.clsPregledFormularaData
        Return DbPT.OtvoriFormular(FormularID)
    End Function

    Public Function ObrisiFormular(ByVal FormularID As String)
        Dim DbPT As New Data.clsPregledFormularaData
        DbPT.ObrisiFormular(FormularID)
    End Function

End Class
