Option Strict Off
Option Explicit On

Partial Public Class DSNalogSS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class NalogSSDataTable
        Inherits Global.System.Data.TypedTableBase(Of NalogSSRow)
        
        Private columnBrojNaloga As Global.System.Data.DataColumn
        
        Private columnPozicija As Global.System.Data.DataColumn
        
        Private columnOpis As Global.System.Data.DataColumn
        
        Private columnOJKom As Global.System.Data.DataColumn
        
        Private columnOJCar As Global.System.Data.DataColumn
        
        Private columnOJIzvrs As Global.System.Data.DataColumn
        
        Private columnReferentKomID As Global.System.Data.DataColumn
        
        Private columnReferentCarID As Global.System.Data.DataColumn
        
        Private columnKontrolnik As Global.System.Data.DataColumn
        
        Private columnIzvrsilacID As Global.System.Data.DataColumn
        
        Private columnReferentKomIme As Global.System.Data.DataColumn
        
        Private columnReferentCarIme As Global.System.Data.DataColumn
        
        Private columnIzvrsilacIme As Global.System.Data.DataColumn
        
        Private columnUvoznikPIB As Global.System.Data.DataColumn
        
        Private columnUvoznikNaziv As Global.System.Data.DataColumn
        
        Private columnUvoznikAdresa As Global.System.Data.DataColumn
        
        Private columnUvoznikZemlja As Global.System.Data.DataColumn
        
        Private columnKorisnikPIB As Global.System.Data.DataColumn
        
        Private columnKorisnikNaziv As Global.System.Data.DataColumn
        
        Private columnKorisnikAdresa As Global.System.Data.DataColumn
        
        Private columnKorisnikZemlja As Global.System.Data.DataColumn
        
        Private columnProdavacPIB As Global.System.Data.DataColumn
        
        Private columnProdavacNaziv As Global.System.Data.DataColumn
        
        Private columnProdavacAdresa As Global.System.Data.DataColumn
        
        Private columnProdavacZemlja As Global.System.Data.DataColumn
        
        Private columnVrstaRobe As Global.System.Data.DataColumn
        
        Private columnPakovanjeBroj As Global.System.Data.DataColumn
        
        Private columnPakovanjeVrsta As Global.System.Data.DataColumn
        
        Private columnBrutoTezina As Global.System.Data.DataColumn
        
        Private columnNetoTezina As Global.System.Data.DataColumn
        
        Private columnVrednostIznos As Global.System.Data.DataColumn
        
        Private columnVrednostValuta As Global.System.Data.DataColumn
        
        Private columnParitetSifra As Global.System.Data.DataColumn
        
        Private columnParitetMesto As Global.System.Data.DataColumn
        
        Private columnPSredstvo As Global.System.Data.DataColumn
        
        Private columnPSPrikolica As Global.System.Data.DataColumn
        
        Private columnPSVrsta As Global.System.Data.DataColumn
        
        Private columnPSZemlja As Global.System.Data.DataColumn
        
        Private columnZemljaPorekla As Global.System.Data.DataColumn
        
        Private columnZemljaOtpreme As Global.System.Data.DataColumn
        
        Private columnNapomena As Global.System.Data.DataColumn
        
        Private columnPrimedbaCR As Global.System.Data.DataColumn
        
        Private columnPrimedbaIzvrsilac As Global.System.Data.DataColumn
        
        Private columnCIRoba As Global.System.Data.DataColumn
        
        Private columnCIRobaNaziv As Global.System.Data.DataColumn
        
        Private columnDatumKreiranja As Global.System.Data.DataColumn
        
        Private columnERPStatus As Global.System.Data.DataColumn
        
        Private columnAzuriranERP As Global.System.Data.DataColumn
        
        Private columnVrstaNalogaID As Global.System.Data.DataColumn
        
        Private columnPostupak As Global.System.Data.DataColumn
        
        Private columnTarifnaOznaka As Global.System.Data.DataColumn
        
        Private columnPrethIsprava1 As Global.System.Data.DataColumn
        
        Private columnPrethIsprava2 As Global.System.Data.DataColumn
        
        Private columnPrethIsprava3 As Global.System.Data.DataColumn
        
        Private columnPrethIsprava4 As Global.System.Data.DataColumn
        
        Private columnPrethIsprava5 As Global.System.Data.DataColumn
        
        Private columnBrojSpecifikacije As Global.System.Data.DataColumn
        
        Private columnTipNaloga As Global.System.Data.DataColumn
        
        Private columnSifraGaran As Global.System.Data.DataColumn
        
        Private columnPIBGaran As Global.System.Data.DataColumn
        
        Private columnCIGaran As Global.System.Data.DataColumn
        
        Private columnBrojGaran As Global.System.Data.DataColumn
        
        Private columnGodinaGaran As Global.System.Data.DataColumn
        
        Private columnNamenaUvoza As Global.System.Data.DataColumn
        
        Private columnVrstaSTP As Global.System.Data.DataColumn
        
        Private columnJM As Global.System.Data.DataColumn
        
        Private columnKolicina As Global.System.Data.DataColumn
        
        Private columnSkladiste1 As Global.System.Data.DataColumn
        
        Private columnSkladiste2 As Global.System.Data.DataColumn
        
        Private columnSkladiste3 As Global.System.Data.DataColumn
        
        Private columnSkladiste4 As Global.System.Data.DataColumn
        
        Private columnSpecVozila As Global.System.Data.DataColumn
        
        Private columnSpecIsprava As Global.System.Data.DataColumn
        
        Private columnStatusNaloga As Global.System.Data.DataColumn
        
        Private columnBrojJCI As Global.System.Data.DataColumn
        
        Private columnNaTockovima As Global.System.Data.DataColumn
        
        Private columnBrojPrijaveVozila As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SifraGaranColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSifraGaran
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PIBGaranColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPIBGaran
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CIGaranColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCIGaran
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BrojGaranColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrojGaran
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GodinaGaranColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGodinaGaran
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NamenaUvozaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNamenaUvoza
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VrstaSTPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVrstaSTP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property JMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KolicinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKolicina
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Skladiste1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSkladiste1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Skladiste2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSkladiste2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Skladiste3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSkladiste3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Skladiste4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSkladiste4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SpecVozilaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecVozila
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SpecIspravaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecIsprava
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StatusNalogaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatusNaloga
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BrojJCIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrojJCI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NaTockovimaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaTockovima
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BrojPrijaveVozilaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrojPrijaveVozila
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As NalogSSRow
            Get
                Return CType(Me.Rows(index),NalogSSRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event NalogSSRowChanging As NalogSSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event NalogSSRowChanged As NalogSSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event NalogSSRowDeleting As NalogSSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event NalogSSRowDeleted As NalogSSRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddNalogSSRow(ByVal row As NalogSSRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddNalogSSRow( _
                    ByVal BrojNaloga As String,  _
                    ByVal Pozicija As String,  _
                    ByVal Opis As String,  _
                    ByVal OJKom As String,  _
                    ByVal OJCar As String,  _
                    ByVal OJIzvrs As String,  _
                    ByVal ReferentKomID As String,  _
                    ByVal ReferentCarID As String,  _
                    ByVal Kontrolnik As String,  _
                    ByVal IzvrsilacID As String,  _
                    ByVal ReferentKomIme As String,  _
                    ByVal ReferentCarIme As String,  _
                    ByVal IzvrsilacIme As String,  _
                    ByVal UvoznikPIB As String,  _
                    ByVal UvoznikNaziv As String,  _
                    ByVal UvoznikAdresa As String,  _
                    ByVal UvoznikZemlja As String,  _
                    ByVal KorisnikPIB As String,  _
                    ByVal KorisnikNaziv As String,  _
                    ByVal KorisnikAdresa As String,  _
                    ByVal KorisnikZemlja As String,  _
                    ByVal ProdavacPIB As String,  _
                    ByVal ProdavacNaziv As String,  _
                    ByVal ProdavacAdresa As String,  _
                    ByVal ProdavacZemlja As String,  _
                    ByVal VrstaRobe As String,  _
                    ByVal PakovanjeBroj As Integer,  _
                    ByVal PakovanjeVrsta As String,  _
                    ByVal BrutoTezina As Decimal,  _
                    ByVal NetoTezina As Decimal,  _
                    ByVal VrednostIznos As Decimal,  _
                    ByVal VrednostValuta As String,  _
                    ByVal ParitetSifra As String,  _
                    ByVal ParitetMesto As String,  _
                    ByVal PSredstvo As String,  _
                    ByVal PSPrikolica As String,  _
                    ByVal PSVrsta As String,  _
                    ByVal PSZemlja As String,  _
                    ByVal ZemljaPorekla As String,  _
                    ByVal ZemljaOtpreme As String,  _
                    ByVal Napomena As String,  _
                    ByVal PrimedbaCR As String,  _
                    ByVal PrimedbaIzvrsilac As String,  _
                    ByVal CIRoba As String,  _
                    ByVal CIRobaNaziv As String,  _
                    ByVal DatumKreiranja As Date,  _
                    ByVal ERPStatus As Byte,  _
                    ByVal AzuriranERP As Byte,  _
                    ByVal VrstaNalogaID As Integer,  _
                    ByVal Postupak As Integer,  _
                    ByVal TarifnaOznaka As String,  _
                    ByVal PrethIsprava1 As String,  _
                    ByVal PrethIsprava2 As String,  _
                    ByVal PrethIsprava3 As String,  _
                    ByVal PrethIsprava4 As String,  _
                    ByVal PrethIsprava5 As String,  _
                    ByVal BrojSpecifikacije As String,  _
                    ByVal TipNaloga As Integer,  _
                    ByVal SifraGaran As String,  _
                    ByVal PIBGaran As String,  _
                    ByVal CIGaran As String,  _
                    ByVal BrojGaran As String,  _
                    ByVal GodinaGaran As String,  _
                    ByVal NamenaUvoza As String,  _
                    ByVal VrstaSTP As String,  _
                    ByVal JM As String,  _
                    ByVal Kolicina As Decimal,  _
                    ByVal Skladiste1 As String,  _
                    ByVal Skladiste2 As String,  _
                    ByVal Skladiste3 As String,  _
                    ByVal Skladiste4 As String,  _
                    ByVal SpecVozila As Boolean,  _
                    ByVal SpecIsprava As Boolean,  _
                    ByVal StatusNaloga As Integer,  _
                    ByVal BrojJCI As String,  _
                    ByVal NaTockovima As Boolean,  _
                    ByVal BrojPrijaveVozila As String) As NalogSSRow
            Dim rowNalogSSRow As NalogSSRow = CType(Me.NewRow,NalogSSRow)
            Dim columnValuesArray() As Object = New Object() {BrojNaloga, Pozicija, Opis, OJKom, OJCar, OJIzvrs, ReferentKomID, ReferentCarID, Kontrolnik, IzvrsilacID, ReferentKomIme, ReferentCarIme, IzvrsilacIme, UvoznikPIB, UvoznikNaziv, UvoznikAdresa, UvoznikZemlja, KorisnikPIB, KorisnikNaziv, KorisnikAdresa, KorisnikZemlja, ProdavacPIB, ProdavacNaziv, ProdavacAdresa, ProdavacZemlja, VrstaRobe, PakovanjeBroj, PakovanjeVrsta, BrutoTezina, NetoTezina, VrednostIznos, VrednostValuta, ParitetSifra, ParitetMesto, PSredstvo, PSPrikolica, PSVrsta, PSZemlja, ZemljaPorekla, ZemljaOtpreme, Napomena, PrimedbaCR, PrimedbaIzvrsilac, CIRoba, CIRobaNaziv, DatumKreiranja, ERPStatus, AzuriranERP, VrstaNalogaID, Postupak, TarifnaOznaka, PrethIsprava1, PrethIsprava2, PrethIsprava3, PrethIsprava4, PrethIsprava5, BrojSpecifikacije, TipNaloga, SifraGaran, PIBGaran, CIGaran, BrojGaran, GodinaGaran, NamenaUvoza, VrstaSTP, JM, Kolicina, Skladiste1, Skladiste2, Skladiste3, Skladiste4, SpecVozila, SpecIsprava, StatusNaloga, BrojJCI, NaTockovima, BrojPrijaveVozila}
            rowNalogSSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowNalogSSRow)
            Return rowNalogSSRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByBrojNaloga(ByVal BrojNaloga As String) As NalogSSRow
            Return CType(Me.Rows.Find(New Object() {BrojNaloga}),NalogSSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As NalogSSDataTable = CType(MyBase.Clone,NalogSSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New NalogSSDataTable()
        End Function
        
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
            Me.columnERPStatus = MyBase.Columns("ERPStatus")
            Me.columnAzuriranERP = MyBase.Columns("AzuriranERP")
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
            Me.columnBrojJCI = MyBase.Columns("BrojJCI")
            Me.columnNaTockovima = MyBase.Columns("NaTockovima")
            Me.columnBrojPrijaveVozila = MyBase.Columns("BrojPrijaveVozila")
        End Sub
    End Class
    
End Class
