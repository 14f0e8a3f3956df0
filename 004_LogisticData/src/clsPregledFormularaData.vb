Imports Logistic.General

''' <summary>
''' The forms library: each form is a file kept as bytes (FormularDATA) with the path it was taken
''' from, its name, its kind (VrstaFormularaID, the VrstaID of its group in Grupe) and its file type
''' (TipFormulara).
''' </summary>
Public Class clsPregledFormularaData

    Public Function DajGrupeFormulara() As DSGrupePregled.GrupeDataTable
        Return Grupe("Formulari")
    End Function

    ''' <summary>The forms of the given kinds (without their bytes) whose name holds Filter.</summary>
    Public Function UcitajFormulare(ByVal Filter As String, ByVal VrstaFormularaID As ArrayList) As DSFormulari.FormulariDataTable
        Dim ds As New DSFormulari
        If VrstaFormularaID.Count > 0 Then
            Dim Parametri As New List(Of Object)({"@Filter", "%" & Filter & "%"})
            Napuni(ds.Formulari, "SELECT FormularID, Putanja, Naziv, VrstaFormularaID, TipFormulara FROM dbo.Formulari " & _
                                 "WHERE VrstaFormularaID IN (" & ListaVrsta(VrstaFormularaID, Parametri) & ") AND Naziv LIKE @Filter ORDER BY Naziv", Parametri.ToArray())
        End If
        Return ds.Formulari
    End Function

    Public Sub SnimNoviFormular(ByVal FormularID As String, ByVal Putanja As String, ByVal Naziv As String, ByVal FormularDATA() As Byte, ByVal VrstaFormularaID As Integer, ByVal TipFormulara As Integer)
        Izvrsi("INSERT INTO dbo.Formulari (FormularID, Putanja, Naziv, VrstaFormularaID, TipFormulara, FormularDATA) " & _
               "VALUES (@FormularID, @Putanja, @Naziv, @VrstaFormularaID, @TipFormulara, @FormularDATA)", _
               "@FormularID", FormularID, "@Putanja", If(Putanja, DBNull.Value), "@Naziv", Naziv, "@VrstaFormularaID", VrstaFormularaID, _
               "@TipFormulara", TipFormulara, "@FormularDATA", If(FormularDATA, DBNull.Value))
    End Sub

    ''' <summary>The form's bytes; Nothing when there is no such form.</summary>
    Public Function OtvoriFormular(ByVal FormularID As String) As Byte()
        Return Bajtovi(Vrednost("SELECT FormularDATA FROM dbo.Formulari WHERE FormularID = @FormularID", "@FormularID", FormularID))
    End Function

    Public Sub ObrisiFormular(ByVal FormularID As String)
        Izvrsi("DELETE FROM dbo.Formulari WHERE FormularID = @FormularID", "@FormularID", FormularID)
    End Sub

End Class
