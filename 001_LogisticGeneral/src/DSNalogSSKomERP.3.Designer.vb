Option Strict Off
Option Explicit On

Partial Public Class DSNalogSSKomERP
    Inherits Global.System.Data.DataSet
    
    Partial Public Class NalogSSDataTable
        Inherits Global.System.Data.TypedTableBase(Of NalogSSRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnBrojNaloga = MyBase.Columns("BrojNaloga")
            Me.columnPozicija = MyBase.Columns("Pozicija")
            Me.columnOpis = MyBase.Columns("Opis")
            Me.columnOJKom = MyBase.Columns("OJKom")
            Me.columnOJCar = MyBase.Columns("OJCar")
            Me.columnOJIzvrs = MyBase.Columns("OJIzvrs")
            Me.columnReferentKomID = MyBase.Columns("ReferentKomID")
            Me.columnReferentCarID = MyBase.Columns("ReferentCarID")
            Me.columnKontrolnik = MyBase.Columns("Kontrolnik")
            Me.columnIzvrsilacID = MyBase.Columns("IzvrsilacID")
            Me.columnReferentKomIme = MyBase.Columns("ReferentKomIme")
            Me.columnReferentCarIme = MyBase.Columns("ReferentCarIme")
            Me.columnIzvrsilacIme = MyBase.Columns("IzvrsilacIme")
            Me.columnUvoznikPIB = MyBase.Columns("UvoznikPIB")
            Me.columnUvoznikNaziv = MyBase.Columns("UvoznikNaziv")
            Me.columnUvoznikAdresa = MyBase.Columns("UvoznikAdresa")
            Me.columnUvoznikZemlja = MyBase.Columns("UvoznikZemlja")
            Me.columnKorisnikPIB = MyBase.Columns("KorisnikPIB")
            Me.columnKorisnikNaziv = MyBase.Columns("KorisnikNaziv")
            Me.columnKorisnikAdresa = MyBase.Columns("KorisnikAdresa")
            Me.columnKorisnikZemlja = MyBase.Columns("KorisnikZemlja")
            Me.columnProdavacPIB = MyBase.Columns("ProdavacPIB")
            Me.columnProdavacNaziv = MyBase.Columns("ProdavacNaziv")
            Me.columnProdavacAdresa = MyBase.Columns("ProdavacAdresa")
            Me.columnProdavacZemlja = MyBase.Columns("ProdavacZemlja")
            Me.columnVrstaRobe = MyBase.Columns("VrstaRobe")
            Me.columnPakovanjeBroj = MyBase.Columns("PakovanjeBroj")
            Me.columnPakovanjeVrsta = MyBase.Columns("PakovanjeVrsta")
            Me.columnBrutoTezina = MyBase.Columns("BrutoTezina")
            Me.columnNetoTezina = MyBase.Columns("NetoTezina")
            Me.columnVrednostIznos = MyBase.Columns("VrednostIznos")
            Me.columnVrednostValuta = MyBase.Columns("VrednostValuta")
            Me.columnParitetSifra = MyBase.Columns("ParitetSifra")
            Me.columnParitetMesto = MyBase.Columns("ParitetMesto")
            Me.columnPSredstvo = MyBase.Columns("PSredstvo")
            Me.columnPSPrikolica = MyBase.Columns("PSPrikolica")
            Me.columnPSVrsta = MyBase.Columns("PSVrsta")
            Me.columnPSZemlja = MyBase.Columns("PSZemlja")
            Me.columnZemljaPorekla = MyBase.Columns("ZemljaPorekla")
            Me.columnZemljaOtpreme = MyBase.Columns("ZemljaOtpreme")
            Me.columnNapomena = MyBase.Columns("Napomena")
            Me.columnPrimedbaCR = MyBase.Columns("PrimedbaCR")
            Me.columnPrimedbaIzvrsilac = MyBase.Columns("PrimedbaIzvrsilac")
            Me.columnCIRoba = MyBase.Columns("CIRoba")
            Me.columnCIRobaNaziv = MyBase.Columns("CIRobaNaziv")
            Me.columnDatumKreiranja = MyBase.Columns("DatumKreiranja")
            Me.columnVrstaNalogaID = MyBase.Columns("VrstaNalogaID")
            Me.columnPostupak = MyBase.Columns("Postupak")
            Me.columnTarifnaOznaka = MyBase.Columns("TarifnaOznaka")
            Me.columnPrethIsprava1 = MyBase.Columns("PrethIsprava1")
            Me.columnPrethIsprava2 = MyBase.Columns("PrethIsprava2")
            Me.columnPrethIsprava3 = MyBase.Columns("PrethIsprava3")
            Me.columnPrethIsprava4 = MyBase.Columns("PrethIsprava4")
            Me.columnPrethIsprava5 = MyBase.Columns("PrethIsprava5")
            Me.columnBrojSpecifikacije = MyBase.Columns("BrojSpecifikacije")
            Me.columnTipNaloga = MyBase.Columns("TipNaloga")
            Me.columnSifraGaran = MyBase.Columns("SifraGaran")
            Me.columnPIBGaran = MyBase.Columns("PIBGaran")
            Me.columnCIGaran = MyBase.Columns("CIGaran")
            Me.columnBrojGaran = MyBase.Columns("BrojGaran")
            Me.columnGodinaGaran = MyBase.Columns("GodinaGaran")
            Me.columnNamenaUvoza = MyBase.Columns("NamenaUvoza")
            Me.columnVrstaSTP = MyBase.Columns("VrstaSTP")
            Me.columnJM = MyBase.Columns("JM")
            Me.columnKolicina = MyBase.Columns("Kolicina")
            Me.columnSkladiste1 = MyBase.Columns("Skladiste1")
            Me.columnSkladiste2 = MyBase.Columns("Skladiste2")
            Me.columnSkladiste3 = MyBase.Columns("Skladiste3")
            Me.columnSkladiste4 = MyBase.Columns("Skladiste4")
            Me.columnSpecVozila = MyBase.Columns("SpecVozila")
            Me.columnSpecIsprava = MyBase.Columns("SpecIsprava")
            Me.columnStatusNaloga = MyBase.Columns("StatusNaloga")
            Me.columnNaTockovima = MyBase.Columns("NaTockovima")
            Me.columnBrojPrijaveVozila = MyBase.Columns("BrojPrijaveVozila")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnBrojNaloga = New Global.System.Data.DataColumn("BrojNaloga", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojNaloga)
            Me.columnPozicija = New Global.System.Data.DataColumn("Pozicija", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPozicija)
            Me.columnOpis = New Global.System.Data.DataColumn("Opis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpis)
            Me.columnOJKom = New Global.System.Data.DataColumn("OJKom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOJKom)
            Me.columnOJCar = New Global.System.Data.DataColumn("OJCar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOJCar)
            Me.columnOJIzvrs = New Global.System.Data.DataColumn("OJIzvrs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOJIzvrs)
            Me.columnReferentKomID = New Global.System.Data.DataColumn("ReferentKomID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferentKomID)
            Me.columnReferentCarID = New Global.System.Data.DataColumn("ReferentCarID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferentCarID)
            Me.columnKontrolnik = New Global.System.Data.DataColumn("Kontrolnik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKontrolnik)
            Me.columnIzvrsilacID = New Global.System.Data.DataColumn("IzvrsilacID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIzvrsilacID)
            Me.columnReferentKomIme = New Global.System.Data.DataColumn("ReferentKomIme", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferentKomIme)
            Me.columnReferentCarIme = New Global.System.Data.DataColumn("ReferentCarIme", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferentCarIme)
            Me.columnIzvrsilacIme = New Global.System.Data.DataColumn("IzvrsilacIme", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIzvrsilacIme)
            Me.columnUvoznikPIB = New Global.System.Data.DataColumn("UvoznikPIB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUvoznikPIB)
            Me.columnUvoznikNaziv = New Global.System.Data.DataColumn("UvoznikNaziv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUvoznikNaziv)
            Me.columnUvoznikAdresa = New Global.System.Data.DataColumn("UvoznikAdresa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUvoznikAdresa)
            Me.columnUvoznikZemlja = New Global.System.Data.DataColumn("UvoznikZemlja", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUvoznikZemlja)
            Me.columnKorisnikPIB = New Global.System.Data.DataColumn("KorisnikPIB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKorisnikPIB)
            Me.columnKorisnikNaziv = New Global.System.Data.DataColumn("KorisnikNaziv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKorisnikNaziv)
            Me.columnKorisnikAdresa = New Global.System.Data.DataColumn("KorisnikAdresa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKorisnikAdresa)
            Me.columnKorisnikZemlja = New Global.System.Data.DataColumn("KorisnikZemlja", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKorisnikZemlja)
            Me.columnProdavacPIB = New Global.System.Data.DataColumn("ProdavacPIB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdavacPIB)
            Me.columnProdavacNaziv = New Global.System.Data.DataColumn("ProdavacNaziv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdavacNaziv)
            Me.columnProdavacAdresa = New Global.System.Data.DataColumn("ProdavacAdresa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdavacAdresa)
            Me.columnProdavacZemlja = New Global.System.Data.DataColumn("ProdavacZemlja", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdavacZemlja)
            Me.columnVrstaRobe = New Global.System.Data.DataColumn("VrstaRobe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVrstaRobe)
            Me.columnPakovanjeBroj = New Global.System.Data.DataColumn("PakovanjeBroj", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPakovanjeBroj)
            Me.columnPakovanjeVrsta = New Global.System.Data.DataColumn("PakovanjeVrsta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPakovanjeVrsta)
            Me.columnBrutoTezina = New Global.System.Data.DataColumn("BrutoTezina", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrutoTezina)
            Me.columnNetoTezina = New Global.System.Data.DataColumn("NetoTezina", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNetoTezina)
            Me.columnVrednostIznos = New Global.System.Data.DataColumn("VrednostIznos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVrednostIznos)
            Me.columnVrednostValuta = New Global.System.Data.DataColumn("VrednostValuta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVrednostValuta)
            Me.columnParitetSifra = New Global.System.Data.DataColumn("ParitetSifra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParitetSifra)
            Me.columnParitetMesto = New Global.System.Data.DataColumn("ParitetMesto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParitetMesto)
            Me.columnPSredstvo = New Global.System.Data.DataColumn("PSredstvo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPSredstvo)
            Me.columnPSPrikolica = New Global.System.Data.DataColumn("PSPrikolica", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPSPrikolica)
            Me.columnPSVrsta = New Global.System.Data.DataColumn("PSVrsta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPSVrsta)
            Me.columnPSZemlja = New Global.System.Data.DataColumn("PSZemlja", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPSZemlja)
            Me.columnZemljaPorekla = New Global.System.Data.DataColumn("ZemljaPorekla", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZemljaPorekla)
            Me.columnZemljaOtpreme = New Global.System.Data.DataColumn("ZemljaOtpreme", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZemljaOtpreme)
            Me.columnNapomena = New Global.System.Data.DataColumn("Napomena", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNapomena)
            Me.columnPrimedbaCR = New Global.System.Data.DataColumn("PrimedbaCR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrimedbaCR)
            Me.columnPrimedbaIzvrsilac = New Global.System.Data.DataColumn("PrimedbaIzvrsilac", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrimedbaIzvrsilac)
            Me.columnCIRoba = New Global.System.Data.DataColumn("CIRoba", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCIRoba)
            Me.columnCIRobaNaziv = New Global.System.Data.DataColumn("CIRobaNaziv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCIRobaNaziv)
            Me.columnDatumKreiranja = New Global.System.Data.DataColumn("DatumKreiranja", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumKreiranja)
            Me.columnVrstaNalogaID = New Global.System.Data.DataColumn("VrstaNalogaID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVrstaNalogaID)
            Me.columnPostupak = New Global.System.Data.DataColumn("Postupak", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostupak)
            Me.columnTarifnaOznaka = New Global.System.Data.DataColumn("TarifnaOznaka", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTarifnaOznaka)
            Me.columnPrethIsprava1 = New Global.System.Data.DataColumn("PrethIsprava1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrethIsprava1)
            Me.columnPrethIsprava2 = New Global.System.Data.DataColumn("PrethIsprava2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrethIsprava2)
            Me.columnPrethIsprava3 = New Global.System.Data.DataColumn("PrethIsprava3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrethIsprava3)
            Me.columnPrethIsprava4 = New Global.System.Data.DataColumn("PrethIsprava4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrethIsprava4)
            Me.columnPrethIsprava5 = New Global.System.Data.DataColumn("PrethIsprava5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrethIsprava5)
            Me.columnBrojSpecifikacije = New Global.System.Data.DataColumn("BrojSpecifikacije", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojSpecifikacije)
            Me.columnTipNaloga = New Global.System.Data.DataColumn("TipNaloga", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipNaloga)
            Me.columnSifraGaran = New Global.System.Data.DataColumn("SifraGaran", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSifraGaran)
            Me.columnPIBGaran = New Global.System.Data.DataColumn("PIBGaran", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPIBGaran)
            Me.columnCIGaran = New Global.System.Data.DataColumn("CIGaran", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCIGaran)
            Me.columnBrojGaran = New Global.System.Data.DataColumn("BrojGaran", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojGaran)
            Me.columnGodinaGaran = New Global.System.Data.DataColumn("GodinaGaran", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGodinaGaran)
            Me.columnNamenaUvoza = New Global.System.Data.DataColumn("NamenaUvoza", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNamenaUvoza)
            Me.columnVrstaSTP = New Global.System.Data.DataColumn("VrstaSTP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVrstaSTP)
            Me.columnJM = New Global.System.Data.DataColumn("JM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJM)
            Me.columnKolicina = New Global.System.Data.DataColumn("Kolicina", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKolicina)
            Me.columnSkladiste1 = New Global.System.Data.DataColumn("Skladiste1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSkladiste1)
            Me.columnSkladiste2 = New Global.System.Data.DataColumn("Skladiste2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSkladiste2)
            Me.columnSkladiste3 = New Global.System.Data.DataColumn("Skladiste3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSkladiste3)
            Me.columnSkladiste4 = New Global.System.Data.DataColumn("Skladiste4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSkladiste4)
            Me.columnSpecVozila = New Global.System.Data.DataColumn("SpecVozila", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecVozila)
            Me.columnSpecIsprava = New Global.System.Data.DataColumn("SpecIsprava", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecIsprava)
            Me.columnStatusNaloga = New Global.System.Data.DataColumn("StatusNaloga", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatusNaloga)
            Me.columnNaTockovima = New Global.System.Data.DataColumn("NaTockovima", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaTockovima)
            Me.columnBrojPrijaveVozila = New Global.System.Data.DataColumn("BrojPrijaveVozila", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojPrijaveVozila)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("DSNalogSSKomERPKey1", New Global.System.Data.DataColumn() {Me.columnBrojNaloga}, true))
            Me.columnBrojNaloga.AllowDBNull = false
            Me.columnBrojNaloga.Unique = true
            Me.columnPozicija.AllowDBNull = false
            Me.columnOJKom.AllowDBNull = false
            Me.columnOJCar.AllowDBNull = false
            Me.columnReferentKomID.AllowDBNull = false
            Me.columnDatumKreiranja.AllowDBNull = false
            Me.columnVrstaNalogaID.AllowDBNull = false
            Me.columnTipNaloga.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewNalogSSRow() As NalogSSRow
            Return CType(Me.NewRow,NalogSSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NalogSSRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NalogSSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent NalogSSRowChanged(Me, New NalogSSRowChangeEvent(CType(e.Row,NalogSSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent NalogSSRowChanging(Me, New NalogSSRowChangeEvent(CType(e.Row,NalogSSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent NalogSSRowDeleted(Me, New NalogSSRowChangeEvent(CType(e.Row,NalogSSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent NalogSSRowDeleting(Me, New NalogSSRowChangeEvent(CType(e.Row,NalogSSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveNalogSSRow(ByVal row As NalogSSRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DSNalogSSKomERP = New DSNalogSSKomERP()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "NalogSSDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class NalogSSIspraveDataTable
        Inherits Global.System.Data.TypedTableBase(Of NalogSSIspraveRow)
        
        Private columnBrojNaloga As Global.System.Data.DataColumn
        
        Private columnRedniBroj As Global.System.Data.DataColumn
        
        Private columnSifraIsprave As Global.System.Data.DataColumn
        
        Private columnBrojIsprave As Global.System.Data.DataColumn
        
        Private columnNapomena As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "NalogSSIsprave"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BrojNalogaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrojNaloga
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RedniBrojColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRedniBroj
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event NalogSSIspraveRowChanging As NalogSSIspraveRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event NalogSSIspraveRowChanged As NalogSSIspraveRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event NalogSSIspraveRowDeleting As NalogSSIspraveRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event NalogSSIspraveRowDeleted As NalogSSIspraveRowChangeEventHandler
        
    End Class
    
End Class
