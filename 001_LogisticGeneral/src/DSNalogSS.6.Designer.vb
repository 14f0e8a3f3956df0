Partial Public Class DSNalogSS
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class NalogSSDataTable
        Inherits Global.System.Data.TypedTableBase(Of NalogSSRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "NalogSS"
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
        Public ReadOnly Property PozicijaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPozicija
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OpisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OJKomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOJKom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OJCarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOJCar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OJIzvrsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOJIzvrs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReferentKomIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReferentKomID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReferentCarIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReferentCarID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KontrolnikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKontrolnik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IzvrsilacIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIzvrsilacID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReferentKomImeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReferentKomIme
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReferentCarImeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReferentCarIme
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IzvrsilacImeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIzvrsilacIme
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UvoznikPIBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUvoznikPIB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UvoznikNazivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUvoznikNaziv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UvoznikAdresaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUvoznikAdresa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UvoznikZemljaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUvoznikZemlja
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KorisnikPIBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKorisnikPIB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KorisnikNazivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKorisnikNaziv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KorisnikAdresaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKorisnikAdresa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KorisnikZemljaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKorisnikZemlja
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ProdavacPIBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProdavacPIB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ProdavacNazivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProdavacNaziv
            End Get
        End Property
        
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
        Public ReadOnly Property ERPStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnERPStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AzuriranERPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAzuriranERP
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
            Me.columnERPStatus = New Global.System.Data.DataColumn("ERPStatus", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnERPStatus)
            Me.columnAzuriranERP = New Global.System.Data.DataColumn("AzuriranERP", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAzuriranERP)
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
            Me.columnBrojJCI = New Global.System.Data.DataColumn("BrojJCI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojJCI)
            Me.columnNaTockovima = New Global.System.Data.DataColumn("NaTockovima", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaTockovima)
            Me.columnBrojPrijaveVozila = New Global.System.Data.DataColumn("BrojPrijaveVozila", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojPrijaveVozila)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("DSNalogSSNalogSSKey1", New Global.System.Data.DataColumn() {Me.columnBrojNaloga}, true))
            Me.columnBrojNaloga.AllowDBNull = false
            Me.columnBrojNaloga.Unique = true
            Me.columnPozicija.AllowDBNull = false
            Me.columnOJKom.AllowDBNull = false
            Me.columnOJCar.AllowDBNull = false
            Me.columnReferentKomID.AllowDBNull = false
            Me.columnDatumKreiranja.AllowDBNull = false
            Me.columnERPStatus.AllowDBNull = false
            Me.columnAzuriranERP.AllowDBNull = false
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
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class NalogSSRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNalogSS = CType(Me.Table,NalogSSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BrojNaloga() As String
            Get
                Return CType(Me(Me.tableNalogSS.BrojNalogaColumn),String)
            End Get
            Set
                Me(Me.tableNalogSS.BrojNalogaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Pozicija() As String
            Get
                Return CType(Me(Me.tableNalogSS.PozicijaColumn),String)
            End Get
            Set
                Me(Me.tableNalogSS.PozicijaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Opis() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.OpisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opis' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.OpisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OJKom() As String
            Get
                Return CType(Me(Me.tableNalogSS.OJKomColumn),String)
            End Get
            Set
                Me(Me.tableNalogSS.OJKomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OJCar() As String
            Get
                Return CType(Me(Me.tableNalogSS.OJCarColumn),String)
            End Get
            Set
                Me(Me.tableNalogSS.OJCarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OJIzvrs() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.OJIzvrsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OJIzvrs' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.OJIzvrsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReferentKomID() As String
            Get
                Return CType(Me(Me.tableNalogSS.ReferentKomIDColumn),String)
            End Get
            Set
                Me(Me.tableNalogSS.ReferentKomIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReferentCarID() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.ReferentCarIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReferentCarID' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.ReferentCarIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Kontrolnik() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.KontrolnikColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kontrolnik' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.KontrolnikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IzvrsilacID() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.IzvrsilacIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IzvrsilacID' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.IzvrsilacIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReferentKomIme() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.ReferentKomImeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReferentKomIme' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.ReferentKomImeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReferentCarIme() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.ReferentCarImeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReferentCarIme' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.ReferentCarImeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IzvrsilacIme() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.IzvrsilacImeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IzvrsilacIme' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.IzvrsilacImeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UvoznikPIB() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.UvoznikPIBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UvoznikPIB' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.UvoznikPIBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UvoznikNaziv() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.UvoznikNazivColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UvoznikNaziv' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.UvoznikNazivColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UvoznikAdresa() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.UvoznikAdresaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UvoznikAdresa' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.UvoznikAdresaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UvoznikZemlja() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.UvoznikZemljaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UvoznikZemlja' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.UvoznikZemljaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KorisnikPIB() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.KorisnikPIBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KorisnikPIB' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.KorisnikPIBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KorisnikNaziv() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.KorisnikNazivColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KorisnikNaziv' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.KorisnikNazivColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KorisnikAdresa() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.KorisnikAdresaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KorisnikAdresa' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.KorisnikAdresaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KorisnikZemlja() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.KorisnikZemljaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KorisnikZemlja' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.KorisnikZemljaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProdavacPIB() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.ProdavacPIBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdavacPIB' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.ProdavacPIBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProdavacNaziv() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.ProdavacNazivColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdavacNaziv' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.ProdavacNazivColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProdavacAdresa() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.ProdavacAdresaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdavacAdresa' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.ProdavacAdresaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProdavacZemlja() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.ProdavacZemljaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdavacZemlja' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.ProdavacZemljaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VrstaRobe() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.VrstaRobeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VrstaRobe' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.VrstaRobeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PakovanjeBroj() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.PakovanjeBrojColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PakovanjeBroj' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.PakovanjeBrojColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PakovanjeVrsta() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.PakovanjeVrstaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PakovanjeVrsta' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.PakovanjeVrstaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BrutoTezina() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.BrutoTezinaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BrutoTezina' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.BrutoTezinaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NetoTezina() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.NetoTezinaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NetoTezina' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.NetoTezinaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VrednostIznos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.VrednostIznosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VrednostIznos' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.VrednostIznosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VrednostValuta() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.VrednostValutaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VrednostValuta' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.VrednostValutaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParitetSifra() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.ParitetSifraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParitetSifra' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.ParitetSifraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParitetMesto() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.ParitetMestoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParitetMesto' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.ParitetMestoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PSredstvo() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.PSredstvoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PSredstvo' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.PSredstvoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PSPrikolica() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.PSPrikolicaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PSPrikolica' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.PSPrikolicaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PSVrsta() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.PSVrstaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PSVrsta' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.PSVrstaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PSZemlja() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.PSZemljaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PSZemlja' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.PSZemljaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ZemljaPorekla() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.ZemljaPoreklaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZemljaPorekla' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.ZemljaPoreklaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ZemljaOtpreme() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.ZemljaOtpremeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZemljaOtpreme' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.ZemljaOtpremeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Napomena() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.NapomenaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Napomena' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.NapomenaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PrimedbaCR() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogSS.PrimedbaCRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrimedbaCR' in table 'NalogSS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSS.PrimedbaCRColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class NalogSSIspraveDataTable
        Inherits Global.System.Data.TypedTableBase(Of NalogSSIspraveRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent NalogSSIspraveRowChanged(Me, New NalogSSIspraveRowChangeEvent(CType(e.Row,NalogSSIspraveRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent NalogSSIspraveRowChanging(Me, New NalogSSIspraveRowChangeEvent(CType(e.Row,NalogSSIspraveRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent NalogSSIspraveRowDeleted(Me, New NalogSSIspraveRowChangeEvent(CType(e.Row,NalogSSIspraveRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent NalogSSIspraveRowDeleting(Me, New NalogSSIspraveRowChangeEvent(CType(e.Row,NalogSSIspraveRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveNalogSSIspraveRow(ByVal row As NalogSSIspraveRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class NalogSSIspraveRow
        Inherits Global.System.Data.DataRow
        
        Private tableNalogSSIsprave As NalogSSIspraveDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNalogSSIsprave = CType(Me.Table,NalogSSIspraveDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BrojNaloga() As String
            Get
                Return CType(Me(Me.tableNalogSSIsprave.BrojNalogaColumn),String)
            End Get
            Set
                Me(Me.tableNalogSSIsprave.BrojNalogaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RedniBroj() As Integer
            Get
                Return CType(Me(Me.tableNalogSSIsprave.RedniBrojColumn),Integer)
            End Get
            Set
                Me(Me.tableNalogSSIsprave.RedniBrojColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SifraIsprave() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogSSIsprave.SifraIspraveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SifraIsprave' in table 'NalogSSIsprave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSSIsprave.SifraIspraveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BrojIsprave() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogSSIsprave.BrojIspraveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BrojIsprave' in table 'NalogSSIsprave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSSIsprave.BrojIspraveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Napomena() As String
            Get
                Try 
                    Return CType(Me(Me.tableNalogSSIsprave.NapomenaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Napomena' in table 'NalogSSIsprave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNalogSSIsprave.NapomenaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSifraIspraveNull() As Boolean
            Return Me.IsNull(Me.tableNalogSSIsprave.SifraIspraveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSifraIspraveNull()
            Me(Me.tableNalogSSIsprave.SifraIspraveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBrojIspraveNull() As Boolean
            Return Me.IsNull(Me.tableNalogSSIsprave.BrojIspraveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBrojIspraveNull()
            Me(Me.tableNalogSSIsprave.BrojIspraveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNapomenaNull() As Boolean
            Return Me.IsNull(Me.tableNalogSSIsprave.NapomenaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNapomenaNull()
            Me(Me.tableNalogSSIsprave.NapomenaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
End Class
