Partial Public Class DSNalogSSKomERP
    Inherits Global.System.Data.DataSet
    
    Partial Public Class NalogSSDataTable
        Inherits Global.System.Data.TypedTableBase(Of NalogSSRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ProdavacAdresaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProdavacAdresa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ProdavacZemljaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProdavacZemlja
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VrstaRobeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVrstaRobe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PakovanjeBrojColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPakovanjeBroj
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PakovanjeVrstaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPakovanjeVrsta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BrutoTezinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrutoTezina
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NetoTezinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNetoTezina
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VrednostIznosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVrednostIznos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VrednostValutaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVrednostValuta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ParitetSifraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParitetSifra
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ParitetMestoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParitetMesto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PSredstvoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPSredstvo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PSPrikolicaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPSPrikolica
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PSVrstaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPSVrsta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PSZemljaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPSZemlja
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ZemljaPoreklaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZemljaPorekla
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ZemljaOtpremeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZemljaOtpreme
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NapomenaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNapomena
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PrimedbaCRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrimedbaCR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PrimedbaIzvrsilacColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrimedbaIzvrsilac
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CIRobaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCIRoba
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CIRobaNazivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCIRobaNaziv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DatumKreiranjaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatumKreiranja
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VrstaNalogaIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVrstaNalogaID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PostupakColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostupak
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TarifnaOznakaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTarifnaOznaka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PrethIsprava1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrethIsprava1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PrethIsprava2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrethIsprava2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PrethIsprava3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrethIsprava3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PrethIsprava4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrethIsprava4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PrethIsprava5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrethIsprava5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BrojSpecifikacijeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrojSpecifikacije
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TipNalogaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipNaloga
            End Get
        End Property
        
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
                    ByVal NaTockovima As Boolean,  _
                    ByVal BrojPrijaveVozila As String) As NalogSSRow
            Dim rowNalogSSRow As NalogSSRow = CType(Me.NewRow,NalogSSRow)
            Dim columnValuesArray() As Object = New Object() {BrojNaloga, Pozicija, Opis, OJKom, OJCar, OJIzvrs, ReferentKomID, ReferentCarID, Kontrolnik, IzvrsilacID, ReferentKomIme, ReferentCarIme, IzvrsilacIme, UvoznikPIB, UvoznikNaziv, UvoznikAdresa, UvoznikZemlja, KorisnikPIB, KorisnikNaziv, KorisnikAdresa, KorisnikZemlja, ProdavacPIB, ProdavacNaziv, ProdavacAdresa, ProdavacZemlja, VrstaRobe, PakovanjeBroj, PakovanjeVrsta, BrutoTezina, NetoTezina, VrednostIznos, VrednostValuta, ParitetSifra, ParitetMesto, PSredstvo, PSPrikolica, PSVrsta, PSZemlja, ZemljaPorekla, ZemljaOtpreme, Napomena, PrimedbaCR, PrimedbaIzvrsilac, CIRoba, CIRobaNaziv, DatumKreiranja, VrstaNalogaID, Postupak, TarifnaOznaka, PrethIsprava1, PrethIsprava2, PrethIsprava3, PrethIsprava4, PrethIsprava5, BrojSpecifikacije, TipNaloga, SifraGaran, PIBGaran, CIGaran, BrojGaran, GodinaGaran, NamenaUvoza, VrstaSTP, JM, Kolicina, Skladiste1, Skladiste2, Skladiste3, Skladiste4, SpecVozila, SpecIsprava, StatusNaloga, NaTockovima, BrojPrijaveVozila}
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
        
    End Class
    
End Class
