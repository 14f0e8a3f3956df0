Partial Public Class DSDeklaracijaEPD
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DeklaracijaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDeklaracija = CType(Me.Table,DeklaracijaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BrojDokumenta() As String
            Get
                Return CType(Me(Me.tableDeklaracija.BrojDokumentaColumn),String)
            End Get
            Set
                Me(Me.tableDeklaracija.BrojDokumentaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BrojOriginalDokumenta() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.BrojOriginalDokumentaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BrojOriginalDokumenta' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.BrojOriginalDokumentaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OrgJedID() As String
            Get
                Return CType(Me(Me.tableDeklaracija.OrgJedIDColumn),String)
            End Get
            Set
                Me(Me.tableDeklaracija.OrgJedIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KorisnikID() As String
            Get
                Return CType(Me(Me.tableDeklaracija.KorisnikIDColumn),String)
            End Get
            Set
                Me(Me.tableDeklaracija.KorisnikIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TipDokumenta() As Byte
            Get
                Return CType(Me(Me.tableDeklaracija.TipDokumentaColumn),Byte)
            End Get
            Set
                Me(Me.tableDeklaracija.TipDokumentaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EPDStatus() As Integer
            Get
                Return CType(Me(Me.tableDeklaracija.EPDStatusColumn),Integer)
            End Get
            Set
                Me(Me.tableDeklaracija.EPDStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EPDUpdate() As Byte
            Get
                Return CType(Me(Me.tableDeklaracija.EPDUpdateColumn),Byte)
            End Get
            Set
                Me(Me.tableDeklaracija.EPDUpdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VrstaDokumentaID() As Integer
            Get
                Return CType(Me(Me.tableDeklaracija.VrstaDokumentaIDColumn),Integer)
            End Get
            Set
                Me(Me.tableDeklaracija.VrstaDokumentaIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Datum() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.DatumColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Datum' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.DatumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Datum2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.Datum2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Datum2' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.Datum2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Pozicija() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.PozicijaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pozicija' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.PozicijaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Opis() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.OpisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opis' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.OpisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Postupak() As Integer
            Get
                Return CType(Me(Me.tableDeklaracija.PostupakColumn),Integer)
            End Get
            Set
                Me(Me.tableDeklaracija.PostupakColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SpecifikacijaVozila() As Byte
            Get
                Return CType(Me(Me.tableDeklaracija.SpecifikacijaVozilaColumn),Byte)
            End Get
            Set
                Me(Me.tableDeklaracija.SpecifikacijaVozilaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SpisakPosiljke() As Boolean
            Get
                Return CType(Me(Me.tableDeklaracija.SpisakPosiljkeColumn),Boolean)
            End Get
            Set
                Me(Me.tableDeklaracija.SpisakPosiljkeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB1P1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB1P1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB1P1' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB1P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB1P2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracija.RUB1P2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB1P2' in table 'Deklaracija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracija.RUB1P2Column) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class SpecifikacijaVozilaDataTable
        Inherits Global.System.Data.TypedTableBase(Of SpecifikacijaVozilaRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SpecifikacijaVozilaRowDeleting As SpecifikacijaVozilaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SpecifikacijaVozilaRowDeleted As SpecifikacijaVozilaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddSpecifikacijaVozilaRow(ByVal row As SpecifikacijaVozilaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddSpecifikacijaVozilaRow(ByVal BrojDeklaracije As String, ByVal RedniBroj As Integer, ByVal RegBroj As String, ByVal RegBrojPrikolice As String, ByVal Zemlja As String) As SpecifikacijaVozilaRow
            Dim rowSpecifikacijaVozilaRow As SpecifikacijaVozilaRow = CType(Me.NewRow,SpecifikacijaVozilaRow)
            Dim columnValuesArray() As Object = New Object() {BrojDeklaracije, RedniBroj, RegBroj, RegBrojPrikolice, Zemlja}
            rowSpecifikacijaVozilaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSpecifikacijaVozilaRow)
            Return rowSpecifikacijaVozilaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByBrojDeklaracijeRedniBroj(ByVal BrojDeklaracije As String, ByVal RedniBroj As Integer) As SpecifikacijaVozilaRow
            Return CType(Me.Rows.Find(New Object() {BrojDeklaracije, RedniBroj}),SpecifikacijaVozilaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SpecifikacijaVozilaDataTable = CType(MyBase.Clone,SpecifikacijaVozilaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SpecifikacijaVozilaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnBrojDeklaracije = MyBase.Columns("BrojDeklaracije")
            Me.columnRedniBroj = MyBase.Columns("RedniBroj")
            Me.columnRegBroj = MyBase.Columns("RegBroj")
            Me.columnRegBrojPrikolice = MyBase.Columns("RegBrojPrikolice")
            Me.columnZemlja = MyBase.Columns("Zemlja")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnBrojDeklaracije = New Global.System.Data.DataColumn("BrojDeklaracije", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojDeklaracije)
            Me.columnRedniBroj = New Global.System.Data.DataColumn("RedniBroj", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRedniBroj)
            Me.columnRegBroj = New Global.System.Data.DataColumn("RegBroj", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegBroj)
            Me.columnRegBrojPrikolice = New Global.System.Data.DataColumn("RegBrojPrikolice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegBrojPrikolice)
            Me.columnZemlja = New Global.System.Data.DataColumn("Zemlja", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZemlja)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("DSDeklaracijaEPDSpecifikacijaVozilaKey1", New Global.System.Data.DataColumn() {Me.columnBrojDeklaracije, Me.columnRedniBroj}, true))
            Me.columnBrojDeklaracije.AllowDBNull = false
            Me.columnRedniBroj.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewSpecifikacijaVozilaRow() As SpecifikacijaVozilaRow
            Return CType(Me.NewRow,SpecifikacijaVozilaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SpecifikacijaVozilaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SpecifikacijaVozilaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SpecifikacijaVozilaRowChanged(Me, New SpecifikacijaVozilaRowChangeEvent(CType(e.Row,SpecifikacijaVozilaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SpecifikacijaVozilaRowChanging(Me, New SpecifikacijaVozilaRowChangeEvent(CType(e.Row,SpecifikacijaVozilaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SpecifikacijaVozilaRowDeleted(Me, New SpecifikacijaVozilaRowChangeEvent(CType(e.Row,SpecifikacijaVozilaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SpecifikacijaVozilaRowDeleting(Me, New SpecifikacijaVozilaRowChangeEvent(CType(e.Row,SpecifikacijaVozilaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveSpecifikacijaVozilaRow(ByVal row As SpecifikacijaVozilaRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class SpecifikacijaIspravaDataTable
        Inherits Global.System.Data.TypedTableBase(Of SpecifikacijaIspravaRow)
        
        Private columnBrojDeklaracije As Global.System.Data.DataColumn
        
        Private columnRBNaimenovanje As Global.System.Data.DataColumn
        
        Private columnRedniBroj As Global.System.Data.DataColumn
        
        Private columnCarinskaIspostava As Global.System.Data.DataColumn
        
        Private columnVrstaIsprave As Global.System.Data.DataColumn
        
        Private columnBrojIsprave As Global.System.Data.DataColumn
        
        Private columnGodina As Global.System.Data.DataColumn
        
        Private columnNaimenovanje As Global.System.Data.DataColumn
        
        Private columnBrutoMasa As Global.System.Data.DataColumn
        
        Private columnBrojKoleta As Global.System.Data.DataColumn
        
        Private columnMRN As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SpecifikacijaIsprava"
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
        Public ReadOnly Property BrojDeklaracijeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrojDeklaracije
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RBNaimenovanjeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRBNaimenovanje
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
        Public ReadOnly Property CarinskaIspostavaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCarinskaIspostava
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VrstaIspraveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVrstaIsprave
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BrojIspraveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrojIsprave
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GodinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGodina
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
        Public ReadOnly Property BrutoMasaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrutoMasa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BrojKoletaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrojKoleta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MRNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMRN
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SpecifikacijaIspravaRow
            Get
                Return CType(Me.Rows(index),SpecifikacijaIspravaRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SpecifikacijaIspravaRowChanging As SpecifikacijaIspravaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SpecifikacijaIspravaRowChanged As SpecifikacijaIspravaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SpecifikacijaIspravaRowDeleting As SpecifikacijaIspravaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SpecifikacijaIspravaRowDeleted As SpecifikacijaIspravaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddSpecifikacijaIspravaRow(ByVal row As SpecifikacijaIspravaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddSpecifikacijaIspravaRow(ByVal BrojDeklaracije As String, ByVal RBNaimenovanje As Integer, ByVal RedniBroj As Integer, ByVal CarinskaIspostava As String, ByVal VrstaIsprave As String, ByVal BrojIsprave As String, ByVal Godina As String, ByVal Naimenovanje As Integer, ByVal BrutoMasa As Decimal, ByVal BrojKoleta As Integer, ByVal MRN As String) As SpecifikacijaIspravaRow
            Dim rowSpecifikacijaIspravaRow As SpecifikacijaIspravaRow = CType(Me.NewRow,SpecifikacijaIspravaRow)
            Dim columnValuesArray() As Object = New Object() {BrojDeklaracije, RBNaimenovanje, RedniBroj, CarinskaIspostava, VrstaIsprave, BrojIsprave, Godina, Naimenovanje, BrutoMasa, BrojKoleta, MRN}
            rowSpecifikacijaIspravaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSpecifikacijaIspravaRow)
            Return rowSpecifikacijaIspravaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByBrojDeklaracijeRBNaimenovanjeRedniBroj(ByVal BrojDeklaracije As String, ByVal RBNaimenovanje As Integer, ByVal RedniBroj As Integer) As SpecifikacijaIspravaRow
            Return CType(Me.Rows.Find(New Object() {BrojDeklaracije, RBNaimenovanje, RedniBroj}),SpecifikacijaIspravaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SpecifikacijaIspravaDataTable = CType(MyBase.Clone,SpecifikacijaIspravaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SpecifikacijaIspravaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnBrojDeklaracije = MyBase.Columns("BrojDeklaracije")
            Me.columnRBNaimenovanje = MyBase.Columns("RBNaimenovanje")
            Me.columnRedniBroj = MyBase.Columns("RedniBroj")
            Me.columnCarinskaIspostava = MyBase.Columns("CarinskaIspostava")
            Me.columnVrstaIsprave = MyBase.Columns("VrstaIsprave")
            Me.columnBrojIsprave = MyBase.Columns("BrojIsprave")
            Me.columnGodina = MyBase.Columns("Godina")
            Me.columnNaimenovanje = MyBase.Columns("Naimenovanje")
            Me.columnBrutoMasa = MyBase.Columns("BrutoMasa")
            Me.columnBrojKoleta = MyBase.Columns("BrojKoleta")
            Me.columnMRN = MyBase.Columns("MRN")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnBrojDeklaracije = New Global.System.Data.DataColumn("BrojDeklaracije", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojDeklaracije)
            Me.columnRBNaimenovanje = New Global.System.Data.DataColumn("RBNaimenovanje", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRBNaimenovanje)
            Me.columnRedniBroj = New Global.System.Data.DataColumn("RedniBroj", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRedniBroj)
            Me.columnCarinskaIspostava = New Global.System.Data.DataColumn("CarinskaIspostava", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCarinskaIspostava)
            Me.columnVrstaIsprave = New Global.System.Data.DataColumn("VrstaIsprave", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVrstaIsprave)
            Me.columnBrojIsprave = New Global.System.Data.DataColumn("BrojIsprave", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojIsprave)
            Me.columnGodina = New Global.System.Data.DataColumn("Godina", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGodina)
            Me.columnNaimenovanje = New Global.System.Data.DataColumn("Naimenovanje", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaimenovanje)
            Me.columnBrutoMasa = New Global.System.Data.DataColumn("BrutoMasa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrutoMasa)
            Me.columnBrojKoleta = New Global.System.Data.DataColumn("BrojKoleta", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojKoleta)
            Me.columnMRN = New Global.System.Data.DataColumn("MRN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMRN)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("DSDeklaracijaEPDSpecifikacijaIspravaKey1", New Global.System.Data.DataColumn() {Me.columnBrojDeklaracije, Me.columnRBNaimenovanje, Me.columnRedniBroj}, true))
            Me.columnBrojDeklaracije.AllowDBNull = false
            Me.columnRBNaimenovanje.AllowDBNull = false
            Me.columnRedniBroj.AllowDBNull = false
            Me.columnCarinskaIspostava.AllowDBNull = false
            Me.columnVrstaIsprave.AllowDBNull = false
            Me.columnBrojIsprave.AllowDBNull = false
            Me.columnGodina.AllowDBNull = false
            Me.columnNaimenovanje.AllowDBNull = false
            Me.columnBrutoMasa.AllowDBNull = false
            Me.columnBrojKoleta.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewSpecifikacijaIspravaRow() As SpecifikacijaIspravaRow
            Return CType(Me.NewRow,SpecifikacijaIspravaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SpecifikacijaIspravaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SpecifikacijaIspravaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SpecifikacijaIspravaRowChanged(Me, New SpecifikacijaIspravaRowChangeEvent(CType(e.Row,SpecifikacijaIspravaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SpecifikacijaIspravaRowChanging(Me, New SpecifikacijaIspravaRowChangeEvent(CType(e.Row,SpecifikacijaIspravaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SpecifikacijaIspravaRowDeleted(Me, New SpecifikacijaIspravaRowChangeEvent(CType(e.Row,SpecifikacijaIspravaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SpecifikacijaIspravaRowDeleting(Me, New SpecifikacijaIspravaRowChangeEvent(CType(e.Row,SpecifikacijaIspravaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveSpecifikacijaIspravaRow(ByVal row As SpecifikacijaIspravaRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class NAPPorukaDataTable
        Inherits Global.System.Data.TypedTableBase(Of NAPPorukaRow)
        
        Private columnPorukaID As Global.System.Data.DataColumn
        
        Private columnOperacija As Global.System.Data.DataColumn
        
        Private columnMessageID As Global.System.Data.DataColumn
        
        Private columnTipPoruke As Global.System.Data.DataColumn
        
        Private columnRezultat As Global.System.Data.DataColumn
        
        Private columnSifraPoruke As Global.System.Data.DataColumn
        
        Private columnOpis As Global.System.Data.DataColumn
        
        Private columnDatum As Global.System.Data.DataColumn
        
        Private columnDatumNAP As Global.System.Data.DataColumn
        
        Private columnPackageID As Global.System.Data.DataColumn
        
        Private columnScenarioID As Global.System.Data.DataColumn
        
        Private columnBrojDokumenta As Global.System.Data.DataColumn
        
        Private columnKorisnikID As Global.System.Data.DataColumn
        
        Private columnErrCode As Global.System.Data.DataColumn
        
        Private columnErrType As Global.System.Data.DataColumn
        
        Private columnErrDescr As Global.System.Data.DataColumn
        
        Private columnPrilog As Global.System.Data.DataColumn
        
        Private columnBrojKontrolnik As Global.System.Data.DataColumn
        
        Private columnLG As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "NAPPoruka"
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
        Public ReadOnly Property PorukaIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorukaID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OperacijaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOperacija
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MessageIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMessageID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TipPorukeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipPoruke
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RezultatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRezultat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SifraPorukeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSifraPoruke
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
        Public ReadOnly Property DatumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DatumNAPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatumNAP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PackageIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPackageID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ScenarioIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScenarioID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BrojDokumentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrojDokumenta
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
        Public ReadOnly Property ErrCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnErrCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ErrTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnErrType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ErrDescrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnErrDescr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PrilogColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrilog
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BrojKontrolnikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrojKontrolnik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLG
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As NAPPorukaRow
            Get
                Return CType(Me.Rows(index),NAPPorukaRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event NAPPorukaRowChanging As NAPPorukaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event NAPPorukaRowChanged As NAPPorukaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event NAPPorukaRowDeleting As NAPPorukaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event NAPPorukaRowDeleted As NAPPorukaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddNAPPorukaRow(ByVal row As NAPPorukaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddNAPPorukaRow(ByVal PorukaID As Integer, ByVal Operacija As String, ByVal MessageID As String, ByVal TipPoruke As String, ByVal Rezultat As String, ByVal SifraPoruke As String, ByVal Opis As String, ByVal Datum As Date, ByVal DatumNAP As Date, ByVal PackageID As String, ByVal ScenarioID As String, ByVal BrojDokumenta As String, ByVal KorisnikID As String, ByVal ErrCode As String, ByVal ErrType As String, ByVal ErrDescr As String, ByVal Prilog As String, ByVal BrojKontrolnik As String, ByVal LG As String) As NAPPorukaRow
            Dim rowNAPPorukaRow As NAPPorukaRow = CType(Me.NewRow,NAPPorukaRow)
            Dim columnValuesArray() As Object = New Object() {PorukaID, Operacija, MessageID, TipPoruke, Rezultat, SifraPoruke, Opis, Datum, DatumNAP, PackageID, ScenarioID, BrojDokumenta, KorisnikID, ErrCode, ErrType, ErrDescr, Prilog, BrojKontrolnik, LG}
            rowNAPPorukaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowNAPPorukaRow)
            Return rowNAPPorukaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As NAPPorukaDataTable = CType(MyBase.Clone,NAPPorukaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New NAPPorukaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPorukaID = MyBase.Columns("PorukaID")
            Me.columnOperacija = MyBase.Columns("Operacija")
            Me.columnMessageID = MyBase.Columns("MessageID")
            Me.columnTipPoruke = MyBase.Columns("TipPoruke")
            Me.columnRezultat = MyBase.Columns("Rezultat")
            Me.columnSifraPoruke = MyBase.Columns("SifraPoruke")
            Me.columnOpis = MyBase.Columns("Opis")
            Me.columnDatum = MyBase.Columns("Datum")
            Me.columnDatumNAP = MyBase.Columns("DatumNAP")
            Me.columnPackageID = MyBase.Columns("PackageID")
            Me.columnScenarioID = MyBase.Columns("ScenarioID")
            Me.columnBrojDokumenta = MyBase.Columns("BrojDokumenta")
            Me.columnKorisnikID = MyBase.Columns("KorisnikID")
            Me.columnErrCode = MyBase.Columns("ErrCode")
            Me.columnErrType = MyBase.Columns("ErrType")
            Me.columnErrDescr = MyBase.Columns("ErrDescr")
            Me.columnPrilog = MyBase.Columns("Prilog")
            Me.columnBrojKontrolnik = MyBase.Columns("BrojKontrolnik")
            Me.columnLG = MyBase.Columns("LG")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPorukaID = New Global.System.Data.DataColumn("PorukaID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorukaID)
            Me.columnOperacija = New Global.System.Data.DataColumn("Operacija", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOperacija)
            Me.columnMessageID = New Global.System.Data.DataColumn("MessageID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMessageID)
            Me.columnTipPoruke = New Global.System.Data.DataColumn("TipPoruke", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipPoruke)
            Me.columnRezultat = New Global.System.Data.DataColumn("Rezultat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRezultat)
            Me.columnSifraPoruke = New Global.System.Data.DataColumn("SifraPoruke", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSifraPoruke)
            Me.columnOpis = New Global.System.Data.DataColumn("Opis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpis)
            Me.columnDatum = New Global.System.Data.DataColumn("Datum", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatum)
            Me.columnDatumNAP = New Global.System.Data.DataColumn("DatumNAP", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumNAP)
            Me.columnPackageID = New Global.System.Data.DataColumn("PackageID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPackageID)
            Me.columnScenarioID = New Global.System.Data.DataColumn("ScenarioID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScenarioID)
            Me.columnBrojDokumenta = New Global.System.Data.DataColumn("BrojDokumenta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojDokumenta)
            Me.columnKorisnikID = New Global.System.Data.DataColumn("KorisnikID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKorisnikID)
            Me.columnErrCode = New Global.System.Data.DataColumn("ErrCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnErrCode)
            Me.columnErrType = New Global.System.Data.DataColumn("ErrType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnErrType)
            Me.columnErrDescr = New Global.System.Data.DataColumn("ErrDescr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnErrDescr)
            Me.columnPrilog = New Global.System.Data.DataColumn("Prilog", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrilog)
            Me.columnBrojKontrolnik = New Global.System.Data.DataColumn("BrojKontrolnik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojKontrolnik)
            Me.columnLG = New Global.System.Data.DataColumn("LG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLG)
            Me.columnOperacija.AllowDBNull = false
            Me.columnMessageID.AllowDBNull = false
            Me.columnTipPoruke.AllowDBNull = false
            Me.columnRezultat.AllowDBNull = false
            Me.columnSifraPoruke.AllowDBNull = false
            Me.columnOpis.AllowDBNull = false
            Me.columnDatum.AllowDBNull = false
            Me.columnDatumNAP.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewNAPPorukaRow() As NAPPorukaRow
            Return CType(Me.NewRow,NAPPorukaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NAPPorukaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NAPPorukaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent NAPPorukaRowChanged(Me, New NAPPorukaRowChangeEvent(CType(e.Row,NAPPorukaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent NAPPorukaRowChanging(Me, New NAPPorukaRowChangeEvent(CType(e.Row,NAPPorukaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent NAPPorukaRowDeleted(Me, New NAPPorukaRowChangeEvent(CType(e.Row,NAPPorukaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent NAPPorukaRowDeleting(Me, New NAPPorukaRowChangeEvent(CType(e.Row,NAPPorukaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveNAPPorukaRow(ByVal row As NAPPorukaRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
End Class
