''' <summary>
''' Goods code lists of clients (clsSifarnikRobeUser) and KC code lists (clsSifarnikKCUser).
''' </summary>
Public Class SifarnikRobeTests

    ''' <summary>
    ''' Builds a row from the table of a new, throwaway DSSifarnikRobeKomintent without adding it.
    ''' The row stays detached and is only handed to InsertRobaKomintent, with RobaID left unset for
    ''' the insert to fill.
    ''' </summary>
    Private Shared Function NovaRoba(PIB As String, Sifra As String, Naziv As String, TarifnaOznaka As String) As DSSifarnikRobeKomintent.SifarnikRobeRow
        Dim Red = CType(New DSSifarnikRobeKomintent().SifarnikRobe.NewRow(), DSSifarnikRobeKomintent.SifarnikRobeRow)
        Red("PIB") = PIB
        Red("Sifra") = Sifra
        Red("Naziv") = Naziv
        Red("TarifnaOznaka") = TarifnaOznaka
        Return Red
    End Function

    ''' <summary>
    ''' Works like NovaRoba for the KC list, with the procedure code as an extra key. The tariff
    ''' code is fixed because no KC test reads it.
    ''' </summary>
    Private Shared Function NovaRobaKC(PIB As String, Postupak As String, Sifra As String, Naziv As String) As DSSifarnikKC.SifarnikKCRow
        Dim Red = CType(New DSSifarnikKC().SifarnikKC.NewRow(), DSSifarnikKC.SifarnikKCRow)
        Red("PIB") = PIB
        Red("Postupak") = Postupak
        Red("Sifra") = Sifra
        Red("Naziv") = Naziv
        Red("TarifnaOznaka") = "8471300000"
        Return Red
    End Function

    <Fact>
    Public Sub InsertRobaKomintent_UcitajSifarnik_VracaRobuSamoTogKomintenta()
        Dim Folder = TestBaza.NovaBaza()
        Dim Sifarnik As New clsSifarnikRobeUser
        Dim Roba = NovaRoba("100000001", "A-1", "Laptop", "8471300000")
        ' The test expects the insert to write the new RobaID back into Roba, and the comparison
        ' after loading relies on that.
        Sifarnik.InsertRobaKomintent(Roba)
        Sifarnik.InsertRobaKomintent(NovaRoba("100000002", "B-1", "Monitor", "8528520000"))

        ' Loading by PIB 100000001 must skip the Monitor saved under 100000002.
        Dim ds = Sifarnik.UcitajSifarnik("100000001")

        Dim Red = Assert.Single(ds.SifarnikRobe)
        Assert.Equal(Roba.RobaID, Red.RobaID)
        Assert.Equal("Laptop", CStr(Red("Naziv")))
        Assert.Equal("8471300000", CStr(Red("TarifnaOznaka")))
    End Sub

    <Fact>
    Public Sub ObrisiRobaKomintent_BriseRobu()
        Dim Folder = TestBaza.NovaBaza()
        Dim Sifarnik As New clsSifarnikRobeUser
        Dim Roba = NovaRoba("100000001", "A-1", "Laptop", "8471300000")
        Sifarnik.InsertRobaKomintent(Roba)
        Sifarnik.InsertRobaKomintent(NovaRoba("100000001", "A-2", "Miš", "8471607000"))

        ' The delete goes by RobaID only, so A-2 of the same client stays.
        Sifarnik.ObrisiRobaKomintent(Roba.RobaID)

        Assert.Equal("A-2", CStr(Assert.Single(Sifarnik.UcitajSifarnik("100000001").SifarnikRobe)("Sifra")))
    End Sub

    <Fact>
    Public Sub UpdateRobaKomintent_UpisujeIzmenjeneDodateIObrisaneRedove()
        Dim Folder = TestBaza.NovaBaza()
        Dim Sifarnik As New clsSifarnikRobeUser
        Sifarnik.InsertRobaKomintent(NovaRoba("100000001", "A-1", "Laptop", "8471300000"))
        Sifarnik.InsertRobaKomintent(NovaRoba("100000001", "A-2", "Miš", "8471607000"))
        Dim ds = Sifarnik.UcitajSifarnik("100000001")
        ' Taking Rows(0) as Laptop and Rows(1) as Miš assumes the load returns rows in insertion
        ' order.
        ds.SifarnikRobe.Rows(0)("Naziv") = "Prenosni računar"
        ds.SifarnikRobe.Rows(1).Delete()
        Dim Nova = ds.SifarnikRobe.NewRow()
        Nova("PIB") = "100000001"
        Nova("Sifra") = "A-3"
        Nova("Naziv") = "Tastatura"
        Nova("TarifnaOznaka") = "8471606000"
        ds.SifarnikRobe.Rows.Add(Nova)

        ' One call writes the edit, the delete and the new row A-3. Afterwards the dataset has no
        ' pending changes, so its changes have been accepted.
        Sifarnik.UpdateRobaKomintent(ds)

        Assert.False(ds.HasChanges())
        Dim Ucitano = Sifarnik.UcitajSifarnik("100000001")
        ' The reload shows the renamed A-1, no Miš, and the new Tastatura last.
        Assert.Equal(New String() {"Prenosni računar", "Tastatura"}, Ucitano.SifarnikRobe.Select(Function(r) CStr(r("Naziv"))).ToArray())
    End Sub

    <Fact>
    Public Sub ProveriSifruRobe_NalaziSifruSamoKodTogKomintenta()
        Dim Folder = TestBaza.NovaBaza()
        Dim Sifarnik As New clsSifarnikRobeUser
        Sifarnik.InsertRobaKomintent(NovaRoba("100000001", "A-1", "Laptop", "8471300000"))

        ' A code counts only under the given PIB: A-1 exists for 100000001 but not for 100000002,
        ' and A-9 exists for no client.
        Assert.True(Sifarnik.ProveriSifruRobe("A-1", "100000001"))
        Assert.False(Sifarnik.ProveriSifruRobe("A-1", "100000002"))
        Assert.False(Sifarnik.ProveriSifruRobe("A-9", "100000001"))
    End Sub

    <Fact>
    Public Sub ProveriRobu_TraziIstuSifruNazivITarifniBroj()
        Dim Folder = TestBaza.NovaBaza()
        Dim Sifarnik As New clsSifarnikRobeUser
        Sifarnik.InsertRobaKomintent(NovaRoba("100000001", "A-1", "Laptop", "8471300000"))

        ' All four values must match one stored row, and each False case changes just one of
        ' tariff code, name or PIB.
        Assert.True(Sifarnik.ProveriRobu("A-1", "Laptop", "8471300000", "100000001"))
        Assert.False(Sifarnik.ProveriRobu("A-1", "Laptop", "8471490000", "100000001"))
        Assert.False(Sifarnik.ProveriRobu("A-1", "Monitor", "8471300000", "100000001"))
        Assert.False(Sifarnik.ProveriRobu("A-1", "Laptop", "8471300000", "100000002"))
    End Sub

    <Fact>
    Public Sub SifarnikKC_InsertUcitajSifarnik_VracaRobuKomintentaZaPostupak()
        Dim Folder = TestBaza.NovaBaza()
        Dim Sifarnik As New clsSifarnikKCUser
        Dim Roba = NovaRobaKC("100000001", "4000", "K-1", "Laptop")
        Sifarnik.InsertRobaKomintent(Roba)
        Sifarnik.InsertRobaKomintent(NovaRobaKC("100000001", "1000", "K-2", "Monitor"))
        Sifarnik.InsertRobaKomintent(NovaRobaKC("100000002", "4000", "K-3", "Miš"))

        ' KC loads filter on both PIB and procedure. Of the three rows, only K-1 has PIB 100000001
        ' and procedure 4000.
        Dim Red = Assert.Single(Sifarnik.UcitajSifarnik("100000001", "4000").SifarnikKC)

        Assert.Equal(Roba.RobaID, Red.RobaID)
        Assert.Equal("Laptop", CStr(Red("Naziv")))
    End Sub

    <Fact>
    Public Sub SifarnikKC_ObrisiRobaKomintent_BriseRobu()
        Dim Folder = TestBaza.NovaBaza()
        Dim Sifarnik As New clsSifarnikKCUser
        Dim Roba = NovaRobaKC("100000001", "4000", "K-1", "Laptop")
        Sifarnik.InsertRobaKomintent(Roba)

        Sifarnik.ObrisiRobaKomintent(Roba.RobaID)

        ' After its only row is deleted, this client and procedure pair has an empty list.
        Assert.Empty(Sifarnik.UcitajSifarnik("100000001", "4000").SifarnikKC)
    End Sub

    <Fact>
    Public Sub SifarnikKC_UpdateSifarnikKC_UpisujeIzmene()
        Dim Folder = TestBaza.NovaBaza()
        Dim Sifarnik As New clsSifarnikKCUser
        Sifarnik.InsertRobaKomintent(NovaRobaKC("100000001", "4000", "K-1", "Laptop"))
        Sifarnik.InsertRobaKomintent(NovaRobaKC("100000001", "4000", "K-2", "Monitor"))
        Dim ds = Sifarnik.UcitajSifarnik("100000001", "4000")
        ds.SifarnikKC.Rows(0)("Naziv") = "Prenosni računar"
        ds.SifarnikKC.Rows(1).Delete()

        ' Writes the rename of row 0 and the delete of row 1 in one call, leaving only the renamed
        ' row.
        Sifarnik.UpdateSifarnikKC(ds)

        Assert.Equal("Prenosni računar", CStr(Assert.Single(Sifarnik.UcitajSifarnik("100000001", "4000").SifarnikKC)("Naziv")))
    End Sub

End Class
