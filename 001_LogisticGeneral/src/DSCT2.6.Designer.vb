Partial Public Class DSCT2
    Inherits Global.System.Data.DataSet
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub CT2RowChangeEventHandler(ByVal sender As Object, ByVal e As CT2RowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class CT2DataTable
        Inherits Global.System.Data.TypedTableBase(Of CT2Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CT2"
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
        Public ReadOnly Property BrojDokumentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrojDokumenta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BrojOriginalDokumentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrojOriginalDokumenta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OrgJedIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrgJedID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KorisnikIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKorisnikID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TipDokumentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipDokumenta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EPDStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEPDStatus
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
        Public ReadOnly Property VrstaDokumentaIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVrstaDokumentaID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DatumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Datum2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatum2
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
        Public ReadOnly Property PostupakColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostupak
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
        Public ReadOnly Property RUB1P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB1P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB1P2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB1P2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB1P3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB1P3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB1P4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB1P4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB2P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB2P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB2P2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB2P2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB2P3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB2P3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB2P4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB2P4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB3P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB3P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB3P2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB3P2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB3P3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB3P3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB3P4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB3P4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB3P5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB3P5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB3P6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB3P6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB4P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB4P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB4P2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB4P2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB5P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB5P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB5P2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB5P2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB5P3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB5P3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB5P4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB5P4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB5P5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB5P5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB5P6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB5P6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnBrojDokumenta = New Global.System.Data.DataColumn("BrojDokumenta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojDokumenta)
            Me.columnBrojOriginalDokumenta = New Global.System.Data.DataColumn("BrojOriginalDokumenta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojOriginalDokumenta)
            Me.columnOrgJedID = New Global.System.Data.DataColumn("OrgJedID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrgJedID)
            Me.columnKorisnikID = New Global.System.Data.DataColumn("KorisnikID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKorisnikID)
            Me.columnTipDokumenta = New Global.System.Data.DataColumn("TipDokumenta", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipDokumenta)
            Me.columnEPDStatus = New Global.System.Data.DataColumn("EPDStatus", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEPDStatus)
            Me.columnERPStatus = New Global.System.Data.DataColumn("ERPStatus", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnERPStatus)
            Me.columnVrstaDokumentaID = New Global.System.Data.DataColumn("VrstaDokumentaID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVrstaDokumentaID)
            Me.columnDatum = New Global.System.Data.DataColumn("Datum", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatum)
            Me.columnDatum2 = New Global.System.Data.DataColumn("Datum2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatum2)
            Me.columnPozicija = New Global.System.Data.DataColumn("Pozicija", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPozicija)
            Me.columnOpis = New Global.System.Data.DataColumn("Opis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpis)
            Me.columnPostupak = New Global.System.Data.DataColumn("Postupak", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostupak)
            Me.columnNapomena = New Global.System.Data.DataColumn("Napomena", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNapomena)
            Me.columnRUB1P1 = New Global.System.Data.DataColumn("RUB1P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB1P1)
            Me.columnRUB1P2 = New Global.System.Data.DataColumn("RUB1P2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB1P2)
            Me.columnRUB1P3 = New Global.System.Data.DataColumn("RUB1P3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB1P3)
            Me.columnRUB1P4 = New Global.System.Data.DataColumn("RUB1P4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB1P4)
            Me.columnRUB2P1 = New Global.System.Data.DataColumn("RUB2P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB2P1)
            Me.columnRUB2P2 = New Global.System.Data.DataColumn("RUB2P2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB2P2)
            Me.columnRUB2P3 = New Global.System.Data.DataColumn("RUB2P3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB2P3)
            Me.columnRUB2P4 = New Global.System.Data.DataColumn("RUB2P4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB2P4)
            Me.columnRUB3P1 = New Global.System.Data.DataColumn("RUB3P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB3P1)
            Me.columnRUB3P2 = New Global.System.Data.DataColumn("RUB3P2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB3P2)
            Me.columnRUB3P3 = New Global.System.Data.DataColumn("RUB3P3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB3P3)
            Me.columnRUB3P4 = New Global.System.Data.DataColumn("RUB3P4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB3P4)
            Me.columnRUB3P5 = New Global.System.Data.DataColumn("RUB3P5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB3P5)
            Me.columnRUB3P6 = New Global.System.Data.DataColumn("RUB3P6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB3P6)
            Me.columnRUB4P1 = New Global.System.Data.DataColumn("RUB4P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB4P1)
            Me.columnRUB4P2 = New Global.System.Data.DataColumn("RUB4P2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB4P2)
            Me.columnRUB5P1 = New Global.System.Data.DataColumn("RUB5P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB5P1)
            Me.columnRUB5P2 = New Global.System.Data.DataColumn("RUB5P2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB5P2)
            Me.columnRUB5P3 = New Global.System.Data.DataColumn("RUB5P3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB5P3)
            Me.columnRUB5P4 = New Global.System.Data.DataColumn("RUB5P4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB5P4)
            Me.columnRUB5P5 = New Global.System.Data.DataColumn("RUB5P5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB5P5)
            Me.columnRUB5P6 = New Global.System.Data.DataColumn("RUB5P6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB5P6)
            Me.columnRUB6P1 = New Global.System.Data.DataColumn("RUB6P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB6P1)
            Me.columnRUB7P1 = New Global.System.Data.DataColumn("RUB7P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB7P1)
            Me.columnRUB8P1 = New Global.System.Data.DataColumn("RUB8P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB8P1)
            Me.columnRUB9P1 = New Global.System.Data.DataColumn("RUB9P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB9P1)
            Me.columnRUB10P1 = New Global.System.Data.DataColumn("RUB10P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB10P1)
            Me.columnRUB11P1 = New Global.System.Data.DataColumn("RUB11P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB11P1)
            Me.columnRUB12P1 = New Global.System.Data.DataColumn("RUB12P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB12P1)
            Me.columnRUB12P2 = New Global.System.Data.DataColumn("RUB12P2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB12P2)
            Me.columnRUB12P3 = New Global.System.Data.DataColumn("RUB12P3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB12P3)
            Me.columnRUB12P4 = New Global.System.Data.DataColumn("RUB12P4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB12P4)
            Me.columnRUB12P5 = New Global.System.Data.DataColumn("RUB12P5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB12P5)
            Me.columnRUB12P6 = New Global.System.Data.DataColumn("RUB12P6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB12P6)
            Me.columnRUB12P7 = New Global.System.Data.DataColumn("RUB12P7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB12P7)
            Me.columnRUB13P1 = New Global.System.Data.DataColumn("RUB13P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB13P1)
            Me.columnRUB13P2 = New Global.System.Data.DataColumn("RUB13P2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB13P2)
            Me.columnRUB13P3 = New Global.System.Data.DataColumn("RUB13P3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB13P3)
            Me.columnRUB13P4 = New Global.System.Data.DataColumn("RUB13P4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB13P4)
            Me.columnRUB13P5 = New Global.System.Data.DataColumn("RUB13P5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB13P5)
            Me.columnIzmena = New Global.System.Data.DataColumn("Izmena", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIzmena)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("DSCT2CT2Key1", New Global.System.Data.DataColumn() {Me.columnBrojDokumenta}, true))
            Me.columnBrojDokumenta.AllowDBNull = false
            Me.columnBrojDokumenta.Unique = true
            Me.columnOrgJedID.AllowDBNull = false
            Me.columnKorisnikID.AllowDBNull = false
            Me.columnTipDokumenta.AllowDBNull = false
            Me.columnEPDStatus.AllowDBNull = false
            Me.columnERPStatus.AllowDBNull = false
            Me.columnVrstaDokumentaID.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewCT2Row() As CT2Row
            Return CType(Me.NewRow,CT2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CT2Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CT2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CT2RowChanged(Me, New CT2RowChangeEvent(CType(e.Row,CT2Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CT2RowChanging(Me, New CT2RowChangeEvent(CType(e.Row,CT2Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CT2RowDeleted(Me, New CT2RowChangeEvent(CType(e.Row,CT2Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CT2RowDeleting(Me, New CT2RowChangeEvent(CType(e.Row,CT2Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveCT2Row(ByVal row As CT2Row)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class CT2BISDataTable
        Inherits Global.System.Data.TypedTableBase(Of CT2BISRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CT2BISDataTable = CType(MyBase.Clone,CT2BISDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CT2BISDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnBrojDokumenta = MyBase.Columns("BrojDokumenta")
            Me.columnRedniBroj = MyBase.Columns("RedniBroj")
            Me.columnRUB6P1 = MyBase.Columns("RUB6P1")
            Me.columnRUB7P1 = MyBase.Columns("RUB7P1")
            Me.columnRUB8P1 = MyBase.Columns("RUB8P1")
            Me.columnRUB9P1 = MyBase.Columns("RUB9P1")
            Me.columnRUB10P1 = MyBase.Columns("RUB10P1")
            Me.columnRUB11P1 = MyBase.Columns("RUB11P1")
            Me.columnRUB12P1 = MyBase.Columns("RUB12P1")
            Me.columnRUB12P2 = MyBase.Columns("RUB12P2")
            Me.columnRUB12P3 = MyBase.Columns("RUB12P3")
            Me.columnRUB12P4 = MyBase.Columns("RUB12P4")
            Me.columnRUB12P5 = MyBase.Columns("RUB12P5")
            Me.columnRUB12P6 = MyBase.Columns("RUB12P6")
            Me.columnRUB12P7 = MyBase.Columns("RUB12P7")
            Me.columnRUB13P1 = MyBase.Columns("RUB13P1")
            Me.columnRUB13P2 = MyBase.Columns("RUB13P2")
            Me.columnRUB13P3 = MyBase.Columns("RUB13P3")
            Me.columnRUB13P4 = MyBase.Columns("RUB13P4")
            Me.columnRUB13P5 = MyBase.Columns("RUB13P5")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnBrojDokumenta = New Global.System.Data.DataColumn("BrojDokumenta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojDokumenta)
            Me.columnRedniBroj = New Global.System.Data.DataColumn("RedniBroj", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRedniBroj)
            Me.columnRUB6P1 = New Global.System.Data.DataColumn("RUB6P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB6P1)
            Me.columnRUB7P1 = New Global.System.Data.DataColumn("RUB7P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB7P1)
            Me.columnRUB8P1 = New Global.System.Data.DataColumn("RUB8P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB8P1)
            Me.columnRUB9P1 = New Global.System.Data.DataColumn("RUB9P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB9P1)
            Me.columnRUB10P1 = New Global.System.Data.DataColumn("RUB10P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB10P1)
            Me.columnRUB11P1 = New Global.System.Data.DataColumn("RUB11P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB11P1)
            Me.columnRUB12P1 = New Global.System.Data.DataColumn("RUB12P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB12P1)
            Me.columnRUB12P2 = New Global.System.Data.DataColumn("RUB12P2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB12P2)
            Me.columnRUB12P3 = New Global.System.Data.DataColumn("RUB12P3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB12P3)
            Me.columnRUB12P4 = New Global.System.Data.DataColumn("RUB12P4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB12P4)
            Me.columnRUB12P5 = New Global.System.Data.DataColumn("RUB12P5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB12P5)
            Me.columnRUB12P6 = New Global.System.Data.DataColumn("RUB12P6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB12P6)
            Me.columnRUB12P7 = New Global.System.Data.DataColumn("RUB12P7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB12P7)
            Me.columnRUB13P1 = New Global.System.Data.DataColumn("RUB13P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB13P1)
            Me.columnRUB13P2 = New Global.System.Data.DataColumn("RUB13P2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB13P2)
            Me.columnRUB13P3 = New Global.System.Data.DataColumn("RUB13P3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB13P3)
            Me.columnRUB13P4 = New Global.System.Data.DataColumn("RUB13P4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB13P4)
            Me.columnRUB13P5 = New Global.System.Data.DataColumn("RUB13P5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB13P5)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewCT2BISRow() As CT2BISRow
            Return CType(Me.NewRow,CT2BISRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CT2BISRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CT2BISRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CT2BISRowChanged(Me, New CT2BISRowChangeEvent(CType(e.Row,CT2BISRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CT2BISRowChanging(Me, New CT2BISRowChangeEvent(CType(e.Row,CT2BISRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CT2BISRowDeleted(Me, New CT2BISRowChangeEvent(CType(e.Row,CT2BISRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CT2BISRowDeleting(Me, New CT2BISRowChangeEvent(CType(e.Row,CT2BISRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveCT2BISRow(ByVal row As CT2BISRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class CT2BISRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCT2BIS = CType(Me.Table,CT2BISDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BrojDokumenta() As String
            Get
                Try 
                    Return CType(Me(Me.tableCT2BIS.BrojDokumentaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BrojDokumenta' in table 'CT2BIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCT2BIS.BrojDokumentaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RedniBroj() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCT2BIS.RedniBrojColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RedniBroj' in table 'CT2BIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCT2BIS.RedniBrojColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB6P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCT2BIS.RUB6P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB6P1' in table 'CT2BIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCT2BIS.RUB6P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB7P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCT2BIS.RUB7P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB7P1' in table 'CT2BIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCT2BIS.RUB7P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB8P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCT2BIS.RUB8P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB8P1' in table 'CT2BIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCT2BIS.RUB8P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB9P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCT2BIS.RUB9P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB9P1' in table 'CT2BIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCT2BIS.RUB9P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB10P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCT2BIS.RUB10P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB10P1' in table 'CT2BIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCT2BIS.RUB10P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB11P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCT2BIS.RUB11P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB11P1' in table 'CT2BIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCT2BIS.RUB11P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB12P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCT2BIS.RUB12P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB12P1' in table 'CT2BIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCT2BIS.RUB12P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB12P2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCT2BIS.RUB12P2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB12P2' in table 'CT2BIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCT2BIS.RUB12P2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB12P3() As String
            Get
                Try 
                    Return CType(Me(Me.tableCT2BIS.RUB12P3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB12P3' in table 'CT2BIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCT2BIS.RUB12P3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB12P4() As String
            Get
                Try 
                    Return CType(Me(Me.tableCT2BIS.RUB12P4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB12P4' in table 'CT2BIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCT2BIS.RUB12P4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB12P5() As String
            Get
                Try 
                    Return CType(Me(Me.tableCT2BIS.RUB12P5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB12P5' in table 'CT2BIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCT2BIS.RUB12P5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB12P6() As String
            Get
                Try 
                    Return CType(Me(Me.tableCT2BIS.RUB12P6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB12P6' in table 'CT2BIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCT2BIS.RUB12P6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBrojDokumentaNull() As Boolean
            Return Me.IsNull(Me.tableCT2BIS.BrojDokumentaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBrojDokumentaNull()
            Me(Me.tableCT2BIS.BrojDokumentaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRedniBrojNull() As Boolean
            Return Me.IsNull(Me.tableCT2BIS.RedniBrojColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRedniBrojNull()
            Me(Me.tableCT2BIS.RedniBrojColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
End Class
