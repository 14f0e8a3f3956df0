Partial Public Class DSTarifa
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class vCarinskaTarifaDataTable
        Inherits Global.System.Data.TypedTableBase(Of vCarinskaTarifaRow)
        
        Private columnEx As Global.System.Data.DataColumn
        
        Private columnTarifnaOznaka As Global.System.Data.DataColumn
        
        Private columnTB As Global.System.Data.DataColumn
        
        Private columnExBroj As Global.System.Data.DataColumn
        
        Private columnRedniBroj As Global.System.Data.DataColumn
        
        Private columnNaimenovanje As Global.System.Data.DataColumn
        
        Private columnStopa As Global.System.Data.DataColumn
        
        Private columnPDV As Global.System.Data.DataColumn
        
        Private columnJM As Global.System.Data.DataColumn
        
        Private columnRezimIzvoz As Global.System.Data.DataColumn
        
        Private columnRezimUvoz As Global.System.Data.DataColumn
        
        Private columnRezimIzvozDodatak As Global.System.Data.DataColumn
        
        Private columnRezimUvozDodatak As Global.System.Data.DataColumn
        
        Private columnOdeljakID As Global.System.Data.DataColumn
        
        Private columnGlavaID As Global.System.Data.DataColumn
        
        Private columnSifraAkciza As Global.System.Data.DataColumn
        
        Private columnSifraPorez As Global.System.Data.DataColumn
        
        Private columnSporazum As Global.System.Data.DataColumn
        
        Private columnSporazumKom As Global.System.Data.DataColumn
        
        Private columnDokUvoz As Global.System.Data.DataColumn
        
        Private columnDokUvozKom As Global.System.Data.DataColumn
        
        Private columnDokIzvoz As Global.System.Data.DataColumn
        
        Private columnDokIzvozKom As Global.System.Data.DataColumn
        
        Private columnIznosPorez As Global.System.Data.DataColumn
        
        Private columnAkcizaIznos As Global.System.Data.DataColumn
        
        Private columnAkcizaJM As Global.System.Data.DataColumn
        
        Private columnPPDazbina As Global.System.Data.DataColumn
        
        Private columnPPJM As Global.System.Data.DataColumn
        
        Private columnSezonskaStopa As Global.System.Data.DataColumn
        
        Private columnSStpDatumOD As Global.System.Data.DataColumn
        
        Private columnSStpDatumDO As Global.System.Data.DataColumn
        
        Private columnCTID As Global.System.Data.DataColumn
        
        Private columnAkcizaProcenat As Global.System.Data.DataColumn
        
        Private columnEUPovlastica As Global.System.Data.DataColumn
        
        Private columnEUPovlasticaIznos As Global.System.Data.DataColumn
        
        Private columnEUStopa As Global.System.Data.DataColumn
        
        Private columnAL As Global.System.Data.DataColumn
        
        Private columnBA As Global.System.Data.DataColumn
        
        Private columnMK As Global.System.Data.DataColumn
        
        Private columnMD As Global.System.Data.DataColumn
        
        Private columnHR As Global.System.Data.DataColumn
        
        Private columnCG As Global.System.Data.DataColumn
        
        Private columnUN1244 As Global.System.Data.DataColumn
        
        Private columnRU As Global.System.Data.DataColumn
        
        Private columnBLR As Global.System.Data.DataColumn
        
        Private columnTR As Global.System.Data.DataColumn
        
        Private columnTRPovl As Global.System.Data.DataColumn
        
        Private columnISL As Global.System.Data.DataColumn
        
        Private columnISLPovl As Global.System.Data.DataColumn
        
        Private columnNOR As Global.System.Data.DataColumn
        
        Private columnNORPovl As Global.System.Data.DataColumn
        
        Private columnCH As Global.System.Data.DataColumn
        
        Private columnCHPovl As Global.System.Data.DataColumn
        
        Private columnLI As Global.System.Data.DataColumn
        
        Private columnLIPovl As Global.System.Data.DataColumn
        
        Private columnALPovl As Global.System.Data.DataColumn
        
        Private columnBAPovl As Global.System.Data.DataColumn
        
        Private columnMKPovl As Global.System.Data.DataColumn
        
        Private columnMDPovl As Global.System.Data.DataColumn
        
        Private columnCGPovl As Global.System.Data.DataColumn
        
        Private columnKSPovl As Global.System.Data.DataColumn
        
        Private columnRUPovl As Global.System.Data.DataColumn
        
        Private columnBLRPovl As Global.System.Data.DataColumn
        
        Private columnGB As Global.System.Data.DataColumn
        
        Private columnGBPovl As Global.System.Data.DataColumn
        
        Private columnKZ As Global.System.Data.DataColumn
        
        Private columnKZPovl As Global.System.Data.DataColumn
        
        Private columnAM As Global.System.Data.DataColumn
        
        Private columnAMPovl As Global.System.Data.DataColumn
        
        Private columnKG As Global.System.Data.DataColumn
        
        Private columnKGPovl As Global.System.Data.DataColumn
        
        Private columnCN As Global.System.Data.DataColumn
        
        Private columnCNPovl As Global.System.Data.DataColumn
        
        Private columnAE As Global.System.Data.DataColumn
        
        Private columnAEPovl As Global.System.Data.DataColumn
        
        Private columnEG As Global.System.Data.DataColumn
        
        Private columnEGPovl As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "vCarinskaTarifa"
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
        Public ReadOnly Property ExColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEx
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
        Public ReadOnly Property TBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExBrojColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExBroj
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RedniBrojColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRedniBroj
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NaimenovanjeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaimenovanje
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StopaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStopa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PDVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPDV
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
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As vCarinskaTarifaDataTable = CType(MyBase.Clone,vCarinskaTarifaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New vCarinskaTarifaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnEx = MyBase.Columns("Ex")
            Me.columnTarifnaOznaka = MyBase.Columns("TarifnaOznaka")
            Me.columnTB = MyBase.Columns("TB")
            Me.columnExBroj = MyBase.Columns("ExBroj")
            Me.columnRedniBroj = MyBase.Columns("RedniBroj")
            Me.columnNaimenovanje = MyBase.Columns("Naimenovanje")
            Me.columnStopa = MyBase.Columns("Stopa")
            Me.columnPDV = MyBase.Columns("PDV")
            Me.columnJM = MyBase.Columns("JM")
            Me.columnRezimIzvoz = MyBase.Columns("RezimIzvoz")
            Me.columnRezimUvoz = MyBase.Columns("RezimUvoz")
            Me.columnRezimIzvozDodatak = MyBase.Columns("RezimIzvozDodatak")
            Me.columnRezimUvozDodatak = MyBase.Columns("RezimUvozDodatak")
            Me.columnOdeljakID = MyBase.Columns("OdeljakID")
            Me.columnGlavaID = MyBase.Columns("GlavaID")
            Me.columnSifraAkciza = MyBase.Columns("SifraAkciza")
            Me.columnSifraPorez = MyBase.Columns("SifraPorez")
            Me.columnSporazum = MyBase.Columns("Sporazum")
            Me.columnSporazumKom = MyBase.Columns("SporazumKom")
            Me.columnDokUvoz = MyBase.Columns("DokUvoz")
            Me.columnDokUvozKom = MyBase.Columns("DokUvozKom")
            Me.columnDokIzvoz = MyBase.Columns("DokIzvoz")
            Me.columnDokIzvozKom = MyBase.Columns("DokIzvozKom")
            Me.columnIznosPorez = MyBase.Columns("IznosPorez")
            Me.columnAkcizaIznos = MyBase.Columns("AkcizaIznos")
            Me.columnAkcizaJM = MyBase.Columns("AkcizaJM")
            Me.columnPPDazbina = MyBase.Columns("PPDazbina")
            Me.columnPPJM = MyBase.Columns("PPJM")
            Me.columnSezonskaStopa = MyBase.Columns("SezonskaStopa")
            Me.columnSStpDatumOD = MyBase.Columns("SStpDatumOD")
            Me.columnSStpDatumDO = MyBase.Columns("SStpDatumDO")
            Me.columnCTID = MyBase.Columns("CTID")
            Me.columnAkcizaProcenat = MyBase.Columns("AkcizaProcenat")
            Me.columnEUPovlastica = MyBase.Columns("EUPovlastica")
            Me.columnEUPovlasticaIznos = MyBase.Columns("EUPovlasticaIznos")
            Me.columnEUStopa = MyBase.Columns("EUStopa")
            Me.columnAL = MyBase.Columns("AL")
            Me.columnBA = MyBase.Columns("BA")
            Me.columnMK = MyBase.Columns("MK")
            Me.columnMD = MyBase.Columns("MD")
            Me.columnHR = MyBase.Columns("HR")
            Me.columnCG = MyBase.Columns("CG")
            Me.columnUN1244 = MyBase.Columns("UN1244")
            Me.columnRU = MyBase.Columns("RU")
            Me.columnBLR = MyBase.Columns("BLR")
            Me.columnTR = MyBase.Columns("TR")
            Me.columnTRPovl = MyBase.Columns("TRPovl")
            Me.columnISL = MyBase.Columns("ISL")
            Me.columnISLPovl = MyBase.Columns("ISLPovl")
            Me.columnNOR = MyBase.Columns("NOR")
            Me.columnNORPovl = MyBase.Columns("NORPovl")
            Me.columnCH = MyBase.Columns("CH")
            Me.columnCHPovl = MyBase.Columns("CHPovl")
            Me.columnLI = MyBase.Columns("LI")
            Me.columnLIPovl = MyBase.Columns("LIPovl")
            Me.columnALPovl = MyBase.Columns("ALPovl")
            Me.columnBAPovl = MyBase.Columns("BAPovl")
            Me.columnMKPovl = MyBase.Columns("MKPovl")
            Me.columnMDPovl = MyBase.Columns("MDPovl")
            Me.columnCGPovl = MyBase.Columns("CGPovl")
            Me.columnKSPovl = MyBase.Columns("KSPovl")
            Me.columnRUPovl = MyBase.Columns("RUPovl")
            Me.columnBLRPovl = MyBase.Columns("BLRPovl")
            Me.columnGB = MyBase.Columns("GB")
            Me.columnGBPovl = MyBase.Columns("GBPovl")
            Me.columnKZ = MyBase.Columns("KZ")
            Me.columnKZPovl = MyBase.Columns("KZPovl")
            Me.columnAM = MyBase.Columns("AM")
            Me.columnAMPovl = MyBase.Columns("AMPovl")
            Me.columnKG = MyBase.Columns("KG")
            Me.columnKGPovl = MyBase.Columns("KGPovl")
            Me.columnCN = MyBase.Columns("CN")
            Me.columnCNPovl = MyBase.Columns("CNPovl")
            Me.columnAE = MyBase.Columns("AE")
            Me.columnAEPovl = MyBase.Columns("AEPovl")
            Me.columnEG = MyBase.Columns("EG")
            Me.columnEGPovl = MyBase.Columns("EGPovl")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnEx = New Global.System.Data.DataColumn("Ex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEx)
            Me.columnTarifnaOznaka = New Global.System.Data.DataColumn("TarifnaOznaka", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTarifnaOznaka)
            Me.columnTB = New Global.System.Data.DataColumn("TB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTB)
            Me.columnExBroj = New Global.System.Data.DataColumn("ExBroj", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExBroj)
            Me.columnRedniBroj = New Global.System.Data.DataColumn("RedniBroj", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRedniBroj)
            Me.columnNaimenovanje = New Global.System.Data.DataColumn("Naimenovanje", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaimenovanje)
            Me.columnStopa = New Global.System.Data.DataColumn("Stopa", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStopa)
            Me.columnPDV = New Global.System.Data.DataColumn("PDV", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPDV)
            Me.columnJM = New Global.System.Data.DataColumn("JM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJM)
            Me.columnRezimIzvoz = New Global.System.Data.DataColumn("RezimIzvoz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRezimIzvoz)
            Me.columnRezimUvoz = New Global.System.Data.DataColumn("RezimUvoz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRezimUvoz)
            Me.columnRezimIzvozDodatak = New Global.System.Data.DataColumn("RezimIzvozDodatak", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRezimIzvozDodatak)
            Me.columnRezimUvozDodatak = New Global.System.Data.DataColumn("RezimUvozDodatak", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRezimUvozDodatak)
            Me.columnOdeljakID = New Global.System.Data.DataColumn("OdeljakID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOdeljakID)
            Me.columnGlavaID = New Global.System.Data.DataColumn("GlavaID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGlavaID)
            Me.columnSifraAkciza = New Global.System.Data.DataColumn("SifraAkciza", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSifraAkciza)
            Me.columnSifraPorez = New Global.System.Data.DataColumn("SifraPorez", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSifraPorez)
            Me.columnSporazum = New Global.System.Data.DataColumn("Sporazum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSporazum)
            Me.columnSporazumKom = New Global.System.Data.DataColumn("SporazumKom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSporazumKom)
            Me.columnDokUvoz = New Global.System.Data.DataColumn("DokUvoz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDokUvoz)
            Me.columnDokUvozKom = New Global.System.Data.DataColumn("DokUvozKom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDokUvozKom)
            Me.columnDokIzvoz = New Global.System.Data.DataColumn("DokIzvoz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDokIzvoz)
            Me.columnDokIzvozKom = New Global.System.Data.DataColumn("DokIzvozKom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDokIzvozKom)
            Me.columnIznosPorez = New Global.System.Data.DataColumn("IznosPorez", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIznosPorez)
            Me.columnAkcizaIznos = New Global.System.Data.DataColumn("AkcizaIznos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAkcizaIznos)
            Me.columnAkcizaJM = New Global.System.Data.DataColumn("AkcizaJM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAkcizaJM)
            Me.columnPPDazbina = New Global.System.Data.DataColumn("PPDazbina", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPPDazbina)
            Me.columnPPJM = New Global.System.Data.DataColumn("PPJM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPPJM)
            Me.columnSezonskaStopa = New Global.System.Data.DataColumn("SezonskaStopa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSezonskaStopa)
            Me.columnSStpDatumOD = New Global.System.Data.DataColumn("SStpDatumOD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSStpDatumOD)
            Me.columnSStpDatumDO = New Global.System.Data.DataColumn("SStpDatumDO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSStpDatumDO)
            Me.columnCTID = New Global.System.Data.DataColumn("CTID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCTID)
            Me.columnAkcizaProcenat = New Global.System.Data.DataColumn("AkcizaProcenat", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAkcizaProcenat)
            Me.columnEUPovlastica = New Global.System.Data.DataColumn("EUPovlastica", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEUPovlastica)
            Me.columnEUPovlasticaIznos = New Global.System.Data.DataColumn("EUPovlasticaIznos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEUPovlasticaIznos)
            Me.columnEUStopa = New Global.System.Data.DataColumn("EUStopa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEUStopa)
            Me.columnAL = New Global.System.Data.DataColumn("AL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAL)
            Me.columnBA = New Global.System.Data.DataColumn("BA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBA)
            Me.columnMK = New Global.System.Data.DataColumn("MK", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMK)
            Me.columnMD = New Global.System.Data.DataColumn("MD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMD)
            Me.columnHR = New Global.System.Data.DataColumn("HR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHR)
            Me.columnCG = New Global.System.Data.DataColumn("CG", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCG)
            Me.columnUN1244 = New Global.System.Data.DataColumn("UN1244", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUN1244)
            Me.columnRU = New Global.System.Data.DataColumn("RU", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRU)
            Me.columnBLR = New Global.System.Data.DataColumn("BLR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBLR)
            Me.columnTR = New Global.System.Data.DataColumn("TR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTR)
            Me.columnTRPovl = New Global.System.Data.DataColumn("TRPovl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTRPovl)
            Me.columnISL = New Global.System.Data.DataColumn("ISL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISL)
            Me.columnISLPovl = New Global.System.Data.DataColumn("ISLPovl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISLPovl)
            Me.columnNOR = New Global.System.Data.DataColumn("NOR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOR)
            Me.columnNORPovl = New Global.System.Data.DataColumn("NORPovl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNORPovl)
            Me.columnCH = New Global.System.Data.DataColumn("CH", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCH)
            Me.columnCHPovl = New Global.System.Data.DataColumn("CHPovl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHPovl)
            Me.columnLI = New Global.System.Data.DataColumn("LI", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLI)
            Me.columnLIPovl = New Global.System.Data.DataColumn("LIPovl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLIPovl)
            Me.columnALPovl = New Global.System.Data.DataColumn("ALPovl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnALPovl)
            Me.columnBAPovl = New Global.System.Data.DataColumn("BAPovl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBAPovl)
            Me.columnMKPovl = New Global.System.Data.DataColumn("MKPovl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMKPovl)
            Me.columnMDPovl = New Global.System.Data.DataColumn("MDPovl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMDPovl)
            Me.columnCGPovl = New Global.System.Data.DataColumn("CGPovl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCGPovl)
            Me.columnKSPovl = New Global.System.Data.DataColumn("KSPovl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKSPovl)
            Me.columnRUPovl = New Global.System.Data.DataColumn("RUPovl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUPovl)
            Me.columnBLRPovl = New Global.System.Data.DataColumn("BLRPovl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBLRPovl)
            Me.columnGB = New Global.System.Data.DataColumn("GB", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGB)
            Me.columnGBPovl = New Global.System.Data.DataColumn("GBPovl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGBPovl)
            Me.columnKZ = New Global.System.Data.DataColumn("KZ", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKZ)
            Me.columnKZPovl = New Global.System.Data.DataColumn("KZPovl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKZPovl)
            Me.columnAM = New Global.System.Data.DataColumn("AM", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAM)
            Me.columnAMPovl = New Global.System.Data.DataColumn("AMPovl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAMPovl)
            Me.columnKG = New Global.System.Data.DataColumn("KG", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKG)
            Me.columnKGPovl = New Global.System.Data.DataColumn("KGPovl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKGPovl)
            Me.columnCN = New Global.System.Data.DataColumn("CN", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCN)
            Me.columnCNPovl = New Global.System.Data.DataColumn("CNPovl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCNPovl)
            Me.columnAE = New Global.System.Data.DataColumn("AE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAE)
            Me.columnAEPovl = New Global.System.Data.DataColumn("AEPovl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAEPovl)
            Me.columnEG = New Global.System.Data.DataColumn("EG", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEG)
            Me.columnEGPovl = New Global.System.Data.DataColumn("EGPovl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEGPovl)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewvCarinskaTarifaRow() As vCarinskaTarifaRow
            Return CType(Me.NewRow,vCarinskaTarifaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vCarinskaTarifaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vCarinskaTarifaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent vCarinskaTarifaRowChanged(Me, New vCarinskaTarifaRowChangeEvent(CType(e.Row,vCarinskaTarifaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent vCarinskaTarifaRowChanging(Me, New vCarinskaTarifaRowChangeEvent(CType(e.Row,vCarinskaTarifaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent vCarinskaTarifaRowDeleted(Me, New vCarinskaTarifaRowChangeEvent(CType(e.Row,vCarinskaTarifaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent vCarinskaTarifaRowDeleting(Me, New vCarinskaTarifaRowChangeEvent(CType(e.Row,vCarinskaTarifaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovevCarinskaTarifaRow(ByVal row As vCarinskaTarifaRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vCarinskaTarifaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevCarinskaTarifa = CType(Me.Table,vCarinskaTarifaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Ex() As String
            Get
                Try 
                    Return CType(Me(Me.tablevCarinskaTarifa.ExColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ex' in table 'vCarinskaTarifa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevCarinskaTarifa.ExColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TarifnaOznaka() As String
            Get
                Try 
                    Return CType(Me(Me.tablevCarinskaTarifa.TarifnaOznakaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TarifnaOznaka' in table 'vCarinskaTarifa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevCarinskaTarifa.TarifnaOznakaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TB() As String
            Get
                Try 
                    Return CType(Me(Me.tablevCarinskaTarifa.TBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TB' in table 'vCarinskaTarifa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevCarinskaTarifa.TBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExBroj() As String
            Get
                Try 
                    Return CType(Me(Me.tablevCarinskaTarifa.ExBrojColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExBroj' in table 'vCarinskaTarifa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevCarinskaTarifa.ExBrojColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RedniBroj() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevCarinskaTarifa.RedniBrojColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RedniBroj' in table 'vCarinskaTarifa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevCarinskaTarifa.RedniBrojColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Naimenovanje() As String
            Get
                Try 
                    Return CType(Me(Me.tablevCarinskaTarifa.NaimenovanjeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Naimenovanje' in table 'vCarinskaTarifa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevCarinskaTarifa.NaimenovanjeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stopa() As Double
            Get
                Try 
                    Return CType(Me(Me.tablevCarinskaTarifa.StopaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stopa' in table 'vCarinskaTarifa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevCarinskaTarifa.StopaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PDV() As Double
            Get
                Try 
                    Return CType(Me(Me.tablevCarinskaTarifa.PDVColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PDV' in table 'vCarinskaTarifa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevCarinskaTarifa.PDVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property JM() As String
            Get
                Try 
                    Return CType(Me(Me.tablevCarinskaTarifa.JMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JM' in table 'vCarinskaTarifa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevCarinskaTarifa.JMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RezimIzvoz() As String
            Get
                Try 
                    Return CType(Me(Me.tablevCarinskaTarifa.RezimIzvozColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RezimIzvoz' in table 'vCarinskaTarifa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevCarinskaTarifa.RezimIzvozColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RezimUvoz() As String
            Get
                Try 
                    Return CType(Me(Me.tablevCarinskaTarifa.RezimUvozColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RezimUvoz' in table 'vCarinskaTarifa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevCarinskaTarifa.RezimUvozColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RezimIzvozDodatak() As String
            Get
                Try 
                    Return CType(Me(Me.tablevCarinskaTarifa.RezimIzvozDodatakColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RezimIzvozDodatak' in table 'vCarinskaTarifa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevCarinskaTarifa.RezimIzvozDodatakColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RezimUvozDodatak() As String
            Get
                Try 
                    Return CType(Me(Me.tablevCarinskaTarifa.RezimUvozDodatakColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RezimUvozDodatak' in table 'vCarinskaTarifa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevCarinskaTarifa.RezimUvozDodatakColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OdeljakID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevCarinskaTarifa.OdeljakIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OdeljakID' in table 'vCarinskaTarifa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevCarinskaTarifa.OdeljakIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GlavaID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevCarinskaTarifa.GlavaIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GlavaID' in table 'vCarinskaTarifa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevCarinskaTarifa.GlavaIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SifraAkciza() As String
            Get
                Try 
                    Return CType(Me(Me.tablevCarinskaTarifa.SifraAkcizaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SifraAkciza' in table 'vCarinskaTarifa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevCarinskaTarifa.SifraAkcizaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SifraPorez() As String
            Get
                Try 
                    Return CType(Me(Me.tablevCarinskaTarifa.SifraPorezColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SifraPorez' in table 'vCarinskaTarifa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevCarinskaTarifa.SifraPorezColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Sporazum() As String
            Get
                Try 
                    Return CType(Me(Me.tablevCarinskaTarifa.SporazumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sporazum' in table 'vCarinskaTarifa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevCarinskaTarifa.SporazumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SporazumKom() As String
            Get
                Try 
                    Return CType(Me(Me.tablevCarinskaTarifa.SporazumKomColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SporazumKom' in table 'vCarinskaTarifa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevCarinskaTarifa.SporazumKomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DokUvoz() As String
            Get
                Try 
                    Return CType(Me(Me.tablevCarinskaTarifa.DokUvozColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DokUvoz' in table 'vCarinskaTarifa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevCarinskaTarifa.DokUvozColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DokUvozKom() As String
            Get
                Try 
                    Return CType(Me(Me.tablevCarinskaTarifa.DokUvozKomColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DokUvozKom' in table 'vCarinskaTarifa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevCarinskaTarifa.DokUvozKomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DokIzvoz() As String
            Get
                Try 
                    Return CType(Me(Me.tablevCarinskaTarifa.DokIzvozColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DokIzvoz' in table 'vCarinskaTarifa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevCarinskaTarifa.DokIzvozColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DokIzvozKom() As String
            Get
                Try 
                    Return CType(Me(Me.tablevCarinskaTarifa.DokIzvozKomColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DokIzvozKom' in table 'vCarinskaTarifa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevCarinskaTarifa.DokIzvozKomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IznosPorez() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevCarinskaTarifa.IznosPorezColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IznosPorez' in table 'vCarinskaTarifa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevCarinskaTarifa.IznosPorezColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AkcizaIznos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevCarinskaTarifa.AkcizaIznosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AkcizaIznos' in table 'vCarinskaTarifa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevCarinskaTarifa.AkcizaIznosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AkcizaJM() As String
            Get
                Try 
                    Return CType(Me(Me.tablevCarinskaTarifa.AkcizaJMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AkcizaJM' in table 'vCarinskaTarifa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevCarinskaTarifa.AkcizaJMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PPDazbina() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevCarinskaTarifa.PPDazbinaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PPDazbina' in table 'vCarinskaTarifa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevCarinskaTarifa.PPDazbinaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PPJM() As String
            Get
                Try 
                    Return CType(Me(Me.tablevCarinskaTarifa.PPJMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PPJM' in table 'vCarinskaTarifa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevCarinskaTarifa.PPJMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SezonskaStopa() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevCarinskaTarifa.SezonskaStopaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SezonskaStopa' in table 'vCarinskaTarifa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevCarinskaTarifa.SezonskaStopaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SStpDatumOD() As String
            Get
                Try 
                    Return CType(Me(Me.tablevCarinskaTarifa.SStpDatumODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SStpDatumOD' in table 'vCarinskaTarifa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevCarinskaTarifa.SStpDatumODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTBNull() As Boolean
            Return Me.IsNull(Me.tablevCarinskaTarifa.TBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTBNull()
            Me(Me.tablevCarinskaTarifa.TBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRedniBrojNull() As Boolean
            Return Me.IsNull(Me.tablevCarinskaTarifa.RedniBrojColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRedniBrojNull()
            Me(Me.tablevCarinskaTarifa.RedniBrojColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOdeljakIDNull() As Boolean
            Return Me.IsNull(Me.tablevCarinskaTarifa.OdeljakIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOdeljakIDNull()
            Me(Me.tablevCarinskaTarifa.OdeljakIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGlavaIDNull() As Boolean
            Return Me.IsNull(Me.tablevCarinskaTarifa.GlavaIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGlavaIDNull()
            Me(Me.tablevCarinskaTarifa.GlavaIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class GlavaDataTable
        Inherits Global.System.Data.TypedTableBase(Of GlavaRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewGlavaRow() As GlavaRow
            Return CType(Me.NewRow,GlavaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GlavaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GlavaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent GlavaRowChanged(Me, New GlavaRowChangeEvent(CType(e.Row,GlavaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent GlavaRowChanging(Me, New GlavaRowChangeEvent(CType(e.Row,GlavaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent GlavaRowDeleted(Me, New GlavaRowChangeEvent(CType(e.Row,GlavaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent GlavaRowDeleting(Me, New GlavaRowChangeEvent(CType(e.Row,GlavaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveGlavaRow(ByVal row As GlavaRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class GlavaRow
        Inherits Global.System.Data.DataRow
        
        Private tableGlava As GlavaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGlava = CType(Me.Table,GlavaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GlavaID() As Integer
            Get
                Return CType(Me(Me.tableGlava.GlavaIDColumn),Integer)
            End Get
            Set
                Me(Me.tableGlava.GlavaIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GlavaOpis() As String
            Get
                Return CType(Me(Me.tableGlava.GlavaOpisColumn),String)
            End Get
            Set
                Me(Me.tableGlava.GlavaOpisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OdeljakID() As Integer
            Get
                Return CType(Me(Me.tableGlava.OdeljakIDColumn),Integer)
            End Get
            Set
                Me(Me.tableGlava.OdeljakIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GlavaNaziv() As String
            Get
                Return CType(Me(Me.tableGlava.GlavaNazivColumn),String)
            End Get
            Set
                Me(Me.tableGlava.GlavaNazivColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class OdeljakDataTable
        Inherits Global.System.Data.TypedTableBase(Of OdeljakRow)
        
        Private columnOdeljakID As Global.System.Data.DataColumn
        
        Private columnOdeljakNaziv As Global.System.Data.DataColumn
        
        Private columnOdeljakOpis As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Odeljak"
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
        Public ReadOnly Property OdeljakIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOdeljakID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OdeljakNazivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOdeljakNaziv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OdeljakOpisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOdeljakOpis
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As OdeljakRow
            Get
                Return CType(Me.Rows(index),OdeljakRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event OdeljakRowChanging As OdeljakRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event OdeljakRowChanged As OdeljakRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event OdeljakRowDeleting As OdeljakRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event OdeljakRowDeleted As OdeljakRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddOdeljakRow(ByVal row As OdeljakRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddOdeljakRow(ByVal OdeljakID As Integer, ByVal OdeljakNaziv As String, ByVal OdeljakOpis As String) As OdeljakRow
            Dim rowOdeljakRow As OdeljakRow = CType(Me.NewRow,OdeljakRow)
            Dim columnValuesArray() As Object = New Object() {OdeljakID, OdeljakNaziv, OdeljakOpis}
            rowOdeljakRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowOdeljakRow)
            Return rowOdeljakRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As OdeljakDataTable = CType(MyBase.Clone,OdeljakDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New OdeljakDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnOdeljakID = MyBase.Columns("OdeljakID")
            Me.columnOdeljakNaziv = MyBase.Columns("OdeljakNaziv")
            Me.columnOdeljakOpis = MyBase.Columns("OdeljakOpis")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnOdeljakID = New Global.System.Data.DataColumn("OdeljakID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOdeljakID)
            Me.columnOdeljakNaziv = New Global.System.Data.DataColumn("OdeljakNaziv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOdeljakNaziv)
            Me.columnOdeljakOpis = New Global.System.Data.DataColumn("OdeljakOpis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOdeljakOpis)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewOdeljakRow() As OdeljakRow
            Return CType(Me.NewRow,OdeljakRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New OdeljakRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(OdeljakRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent OdeljakRowChanged(Me, New OdeljakRowChangeEvent(CType(e.Row,OdeljakRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent OdeljakRowChanging(Me, New OdeljakRowChangeEvent(CType(e.Row,OdeljakRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent OdeljakRowDeleted(Me, New OdeljakRowChangeEvent(CType(e.Row,OdeljakRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent OdeljakRowDeleting(Me, New OdeljakRowChangeEvent(CType(e.Row,OdeljakRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveOdeljakRow(ByVal row As OdeljakRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class OdeljakRow
        Inherits Global.System.Data.DataRow
        
        Private tableOdeljak As OdeljakDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOdeljak = CType(Me.Table,OdeljakDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OdeljakID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOdeljak.OdeljakIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OdeljakID' in table 'Odeljak' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOdeljak.OdeljakIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OdeljakNaziv() As String
            Get
                Try 
                    Return CType(Me(Me.tableOdeljak.OdeljakNazivColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OdeljakNaziv' in table 'Odeljak' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOdeljak.OdeljakNazivColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OdeljakOpis() As String
            Get
                Try 
                    Return CType(Me(Me.tableOdeljak.OdeljakOpisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OdeljakOpis' in table 'Odeljak' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOdeljak.OdeljakOpisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOdeljakIDNull() As Boolean
            Return Me.IsNull(Me.tableOdeljak.OdeljakIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOdeljakIDNull()
            Me(Me.tableOdeljak.OdeljakIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOdeljakNazivNull() As Boolean
            Return Me.IsNull(Me.tableOdeljak.OdeljakNazivColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOdeljakNazivNull()
            Me(Me.tableOdeljak.OdeljakNazivColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOdeljakOpisNull() As Boolean
            Return Me.IsNull(Me.tableOdeljak.OdeljakOpisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOdeljakOpisNull()
            Me(Me.tableOdeljak.OdeljakOpisColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class OdeljakGlavaDataTable
        Inherits Global.System.Data.TypedTableBase(Of OdeljakGlavaRow)
        
        Private columnOdeljakID As Global.System.Data.DataColumn
        
        Private columnGlavaID As Global.System.Data.DataColumn
        
        Private columnNaziv As Global.System.Data.DataColumn
        
        Private columnOpis As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "OdeljakGlava"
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
        Public ReadOnly Property OdeljakIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOdeljakID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GlavaIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGlavaID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NazivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaziv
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As OdeljakGlavaRow
            Get
                Return CType(Me.Rows(index),OdeljakGlavaRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event OdeljakGlavaRowChanging As OdeljakGlavaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event OdeljakGlavaRowChanged As OdeljakGlavaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event OdeljakGlavaRowDeleting As OdeljakGlavaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event OdeljakGlavaRowDeleted As OdeljakGlavaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddOdeljakGlavaRow(ByVal row As OdeljakGlavaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddOdeljakGlavaRow(ByVal OdeljakID As Integer, ByVal GlavaID As Integer, ByVal Naziv As String, ByVal Opis As String) As OdeljakGlavaRow
            Dim rowOdeljakGlavaRow As OdeljakGlavaRow = CType(Me.NewRow,OdeljakGlavaRow)
            Dim columnValuesArray() As Object = New Object() {OdeljakID, GlavaID, Naziv, Opis}
            rowOdeljakGlavaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowOdeljakGlavaRow)
            Return rowOdeljakGlavaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As OdeljakGlavaDataTable = CType(MyBase.Clone,OdeljakGlavaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New OdeljakGlavaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnOdeljakID = MyBase.Columns("OdeljakID")
            Me.columnGlavaID = MyBase.Columns("GlavaID")
            Me.columnNaziv = MyBase.Columns("Naziv")
            Me.columnOpis = MyBase.Columns("Opis")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnOdeljakID = New Global.System.Data.DataColumn("OdeljakID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOdeljakID)
            Me.columnGlavaID = New Global.System.Data.DataColumn("GlavaID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGlavaID)
            Me.columnNaziv = New Global.System.Data.DataColumn("Naziv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaziv)
            Me.columnOpis = New Global.System.Data.DataColumn("Opis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpis)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewOdeljakGlavaRow() As OdeljakGlavaRow
            Return CType(Me.NewRow,OdeljakGlavaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New OdeljakGlavaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(OdeljakGlavaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent OdeljakGlavaRowChanged(Me, New OdeljakGlavaRowChangeEvent(CType(e.Row,OdeljakGlavaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent OdeljakGlavaRowChanging(Me, New OdeljakGlavaRowChangeEvent(CType(e.Row,OdeljakGlavaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent OdeljakGlavaRowDeleted(Me, New OdeljakGlavaRowChangeEvent(CType(e.Row,OdeljakGlavaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent OdeljakGlavaRowDeleting(Me, New OdeljakGlavaRowChangeEvent(CType(e.Row,OdeljakGlavaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveOdeljakGlavaRow(ByVal row As OdeljakGlavaRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class OdeljakGlavaRow
        Inherits Global.System.Data.DataRow
        
        Private tableOdeljakGlava As OdeljakGlavaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOdeljakGlava = CType(Me.Table,OdeljakGlavaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OdeljakID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOdeljakGlava.OdeljakIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OdeljakID' in table 'OdeljakGlava' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOdeljakGlava.OdeljakIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GlavaID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOdeljakGlava.GlavaIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GlavaID' in table 'OdeljakGlava' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOdeljakGlava.GlavaIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Naziv() As String
            Get
                Try 
                    Return CType(Me(Me.tableOdeljakGlava.NazivColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Naziv' in table 'OdeljakGlava' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOdeljakGlava.NazivColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Opis() As String
            Get
                Try 
                    Return CType(Me(Me.tableOdeljakGlava.OpisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opis' in table 'OdeljakGlava' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOdeljakGlava.OpisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOdeljakIDNull() As Boolean
            Return Me.IsNull(Me.tableOdeljakGlava.OdeljakIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOdeljakIDNull()
            Me(Me.tableOdeljakGlava.OdeljakIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGlavaIDNull() As Boolean
            Return Me.IsNull(Me.tableOdeljakGlava.GlavaIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGlavaIDNull()
            Me(Me.tableOdeljakGlava.GlavaIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNazivNull() As Boolean
            Return Me.IsNull(Me.tableOdeljakGlava.NazivColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNazivNull()
            Me(Me.tableOdeljakGlava.NazivColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOpisNull() As Boolean
            Return Me.IsNull(Me.tableOdeljakGlava.OpisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOpisNull()
            Me(Me.tableOdeljakGlava.OpisColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
End Class
