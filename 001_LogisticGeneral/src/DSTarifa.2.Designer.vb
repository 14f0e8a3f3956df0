Partial Public Class DSTarifa
    Inherits Global.System.Data.DataSet
    
    Partial Public Class vCarinskaTarifaDataTable
        Inherits Global.System.Data.TypedTableBase(Of vCarinskaTarifaRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RezimIzvozColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRezimIzvoz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RezimUvozColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRezimUvoz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RezimIzvozDodatakColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRezimIzvozDodatak
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RezimUvozDodatakColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRezimUvozDodatak
            End Get
        End Property
        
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
        Public ReadOnly Property SifraAkcizaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSifraAkciza
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SifraPorezColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSifraPorez
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SporazumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSporazum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SporazumKomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSporazumKom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DokUvozColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDokUvoz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DokUvozKomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDokUvozKom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DokIzvozColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDokIzvoz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DokIzvozKomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDokIzvozKom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IznosPorezColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIznosPorez
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AkcizaIznosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAkcizaIznos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AkcizaJMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAkcizaJM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PPDazbinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPPDazbina
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PPJMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPPJM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SezonskaStopaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSezonskaStopa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SStpDatumODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSStpDatumOD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SStpDatumDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSStpDatumDO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CTIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCTID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AkcizaProcenatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAkcizaProcenat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EUPovlasticaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEUPovlastica
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EUPovlasticaIznosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEUPovlasticaIznos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EUStopaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEUStopa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UN1244Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUN1244
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BLRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBLR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TRPovlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTRPovl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ISLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ISLPovlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISLPovl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NORPovlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNORPovl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CHPovlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHPovl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LIPovlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLIPovl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ALPovlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnALPovl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BAPovlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBAPovl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MKPovlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMKPovl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MDPovlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMDPovl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CGPovlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCGPovl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KSPovlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKSPovl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUPovlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUPovl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BLRPovlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBLRPovl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GBPovlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGBPovl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KZPovlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKZPovl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AMPovlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAMPovl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KGPovlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKGPovl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CNPovlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCNPovl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AEPovlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAEPovl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EGPovlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEGPovl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As vCarinskaTarifaRow
            Get
                Return CType(Me.Rows(index),vCarinskaTarifaRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event vCarinskaTarifaRowChanging As vCarinskaTarifaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event vCarinskaTarifaRowChanged As vCarinskaTarifaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event vCarinskaTarifaRowDeleting As vCarinskaTarifaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event vCarinskaTarifaRowDeleted As vCarinskaTarifaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddvCarinskaTarifaRow(ByVal row As vCarinskaTarifaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddvCarinskaTarifaRow( _
                    ByVal Ex As String,  _
                    ByVal TarifnaOznaka As String,  _
                    ByVal TB As String,  _
                    ByVal ExBroj As String,  _
                    ByVal RedniBroj As Integer,  _
                    ByVal Naimenovanje As String,  _
                    ByVal Stopa As Double,  _
                    ByVal PDV As Double,  _
                    ByVal JM As String,  _
                    ByVal RezimIzvoz As String,  _
                    ByVal RezimUvoz As String,  _
                    ByVal RezimIzvozDodatak As String,  _
                    ByVal RezimUvozDodatak As String,  _
                    ByVal OdeljakID As Integer,  _
                    ByVal GlavaID As Integer,  _
                    ByVal SifraAkciza As String,  _
                    ByVal SifraPorez As String,  _
                    ByVal Sporazum As String,  _
                    ByVal SporazumKom As String,  _
                    ByVal DokUvoz As String,  _
                    ByVal DokUvozKom As String,  _
                    ByVal DokIzvoz As String,  _
                    ByVal DokIzvozKom As String,  _
                    ByVal IznosPorez As Decimal,  _
                    ByVal AkcizaIznos As Decimal,  _
                    ByVal AkcizaJM As String,  _
                    ByVal PPDazbina As Decimal,  _
                    ByVal PPJM As String,  _
                    ByVal SezonskaStopa As Decimal,  _
                    ByVal SStpDatumOD As String,  _
                    ByVal SStpDatumDO As String,  _
                    ByVal CTID As Integer,  _
                    ByVal AkcizaProcenat As Decimal,  _
                    ByVal EUPovlastica As String,  _
                    ByVal EUPovlasticaIznos As Decimal,  _
                    ByVal EUStopa As Decimal,  _
                    ByVal AL As Decimal,  _
                    ByVal BA As Decimal,  _
                    ByVal MK As Decimal,  _
                    ByVal MD As Decimal,  _
                    ByVal HR As Decimal,  _
                    ByVal CG As Decimal,  _
                    ByVal UN1244 As Decimal,  _
                    ByVal RU As Decimal,  _
                    ByVal BLR As Decimal,  _
                    ByVal TR As Decimal,  _
                    ByVal TRPovl As String,  _
                    ByVal ISL As Decimal,  _
                    ByVal ISLPovl As String,  _
                    ByVal NOR As Decimal,  _
                    ByVal NORPovl As String,  _
                    ByVal CH As Decimal,  _
                    ByVal CHPovl As String,  _
                    ByVal LI As Decimal,  _
                    ByVal LIPovl As String,  _
                    ByVal ALPovl As String,  _
                    ByVal BAPovl As String,  _
                    ByVal MKPovl As String,  _
                    ByVal MDPovl As String,  _
                    ByVal CGPovl As String,  _
                    ByVal KSPovl As String,  _
                    ByVal RUPovl As String,  _
                    ByVal BLRPovl As String,  _
                    ByVal GB As Decimal,  _
                    ByVal GBPovl As String,  _
                    ByVal KZ As Decimal,  _
                    ByVal KZPovl As String,  _
                    ByVal AM As Decimal,  _
                    ByVal AMPovl As String,  _
                    ByVal KG As Decimal,  _
                    ByVal KGPovl As String,  _
                    ByVal CN As Decimal,  _
                    ByVal CNPovl As String,  _
                    ByVal AE As Decimal,  _
                    ByVal AEPovl As String,  _
                    ByVal EG As Decimal,  _
                    ByVal EGPovl As String) As vCarinskaTarifaRow
            Dim rowvCarinskaTarifaRow As vCarinskaTarifaRow = CType(Me.NewRow,vCarinskaTarifaRow)
            Dim columnValuesArray() As Object = New Object() {Ex, TarifnaOznaka, TB, ExBroj, RedniBroj, Naimenovanje, Stopa, PDV, JM, RezimIzvoz, RezimUvoz, RezimIzvozDodatak, RezimUvozDodatak, OdeljakID, GlavaID, SifraAkciza, SifraPorez, Sporazum, SporazumKom, DokUvoz, DokUvozKom, DokIzvoz, DokIzvozKom, IznosPorez, AkcizaIznos, AkcizaJM, PPDazbina, PPJM, SezonskaStopa, SStpDatumOD, SStpDatumDO, CTID, AkcizaProcenat, EUPovlastica, EUPovlasticaIznos, EUStopa, AL, BA, MK, MD, HR, CG, UN1244, RU, BLR, TR, TRPovl, ISL, ISLPovl, NOR, NORPovl, CH, CHPovl, LI, LIPovl, ALPovl, BAPovl, MKPovl, MDPovl, CGPovl, KSPovl, RUPovl, BLRPovl, GB, GBPovl, KZ, KZPovl, AM, AMPovl, KG, KGPovl, CN, CNPovl, AE, AEPovl, EG, EGPovl}
            rowvCarinskaTarifaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowvCarinskaTarifaRow)
            Return rowvCarinskaTarifaRow
        End Function
        
    End Class
    
End Class
