Partial Public Class DSNalogSSKomERP
    Inherits Global.System.Data.DataSet
    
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class SpecIspravaNalogSSDataTable
        Inherits Global.System.Data.TypedTableBase(Of SpecIspravaNalogSSRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SpecIspravaNalogSSRowChanged As SpecIspravaNalogSSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SpecIspravaNalogSSRowDeleting As SpecIspravaNalogSSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SpecIspravaNalogSSRowDeleted As SpecIspravaNalogSSRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddSpecIspravaNalogSSRow(ByVal row As SpecIspravaNalogSSRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddSpecIspravaNalogSSRow(ByVal BrojNaloga As String, ByVal RedniBroj As Integer, ByVal CarinskaIspostava As String, ByVal VrstaIsprave As String, ByVal BrojIsprave As String, ByVal Godina As String, ByVal Naimenovanje As Integer, ByVal BrutoMasa As Decimal, ByVal BrojKoleta As Integer) As SpecIspravaNalogSSRow
            Dim rowSpecIspravaNalogSSRow As SpecIspravaNalogSSRow = CType(Me.NewRow,SpecIspravaNalogSSRow)
            Dim columnValuesArray() As Object = New Object() {BrojNaloga, RedniBroj, CarinskaIspostava, VrstaIsprave, BrojIsprave, Godina, Naimenovanje, BrutoMasa, BrojKoleta}
            rowSpecIspravaNalogSSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSpecIspravaNalogSSRow)
            Return rowSpecIspravaNalogSSRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByBrojNalogaRedniBroj(ByVal BrojNaloga As String, ByVal RedniBroj As Integer) As SpecIspravaNalogSSRow
            Return CType(Me.Rows.Find(New Object() {BrojNaloga, RedniBroj}),SpecIspravaNalogSSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SpecIspravaNalogSSDataTable = CType(MyBase.Clone,SpecIspravaNalogSSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SpecIspravaNalogSSDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnBrojNaloga = MyBase.Columns("BrojNaloga")
            Me.columnRedniBroj = MyBase.Columns("RedniBroj")
            Me.columnCarinskaIspostava = MyBase.Columns("CarinskaIspostava")
            Me.columnVrstaIsprave = MyBase.Columns("VrstaIsprave")
            Me.columnBrojIsprave = MyBase.Columns("BrojIsprave")
            Me.columnGodina = MyBase.Columns("Godina")
            Me.columnNaimenovanje = MyBase.Columns("Naimenovanje")
            Me.columnBrutoMasa = MyBase.Columns("BrutoMasa")
            Me.columnBrojKoleta = MyBase.Columns("BrojKoleta")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnBrojNaloga = New Global.System.Data.DataColumn("BrojNaloga", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojNaloga)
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("DSNalogSSKomERPSpecIspravaNalogSSKey1", New Global.System.Data.DataColumn() {Me.columnBrojNaloga, Me.columnRedniBroj}, true))
            Me.columnBrojNaloga.AllowDBNull = false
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
        Public Function NewSpecIspravaNalogSSRow() As SpecIspravaNalogSSRow
            Return CType(Me.NewRow,SpecIspravaNalogSSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SpecIspravaNalogSSRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SpecIspravaNalogSSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SpecIspravaNalogSSRowChanged(Me, New SpecIspravaNalogSSRowChangeEvent(CType(e.Row,SpecIspravaNalogSSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SpecIspravaNalogSSRowChanging(Me, New SpecIspravaNalogSSRowChangeEvent(CType(e.Row,SpecIspravaNalogSSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SpecIspravaNalogSSRowDeleted(Me, New SpecIspravaNalogSSRowChangeEvent(CType(e.Row,SpecIspravaNalogSSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SpecIspravaNalogSSRowDeleting(Me, New SpecIspravaNalogSSRowChangeEvent(CType(e.Row,SpecIspravaNalogSSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveSpecIspravaNalogSSRow(ByVal row As SpecIspravaNalogSSRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class SpecVozilaNalogSSDataTable
        Inherits Global.System.Data.TypedTableBase(Of SpecVozilaNalogSSRow)
        
        Private columnBrojNaloga As Global.System.Data.DataColumn
        
        Private columnRedniBroj As Global.System.Data.DataColumn
        
        Private columnRegBroj As Global.System.Data.DataColumn
        
        Private columnRegBrojPrikolice As Global.System.Data.DataColumn
        
        Private columnZemlja As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SpecVozilaNalogSS"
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RegBrojColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegBroj
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RegBrojPrikoliceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegBrojPrikolice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ZemljaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZemlja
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SpecVozilaNalogSSRow
            Get
                Return CType(Me.Rows(index),SpecVozilaNalogSSRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SpecVozilaNalogSSRowChanging As SpecVozilaNalogSSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SpecVozilaNalogSSRowChanged As SpecVozilaNalogSSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SpecVozilaNalogSSRowDeleting As SpecVozilaNalogSSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SpecVozilaNalogSSRowDeleted As SpecVozilaNalogSSRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddSpecVozilaNalogSSRow(ByVal row As SpecVozilaNalogSSRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddSpecVozilaNalogSSRow(ByVal BrojNaloga As String, ByVal RedniBroj As Integer, ByVal RegBroj As String, ByVal RegBrojPrikolice As String, ByVal Zemlja As String) As SpecVozilaNalogSSRow
            Dim rowSpecVozilaNalogSSRow As SpecVozilaNalogSSRow = CType(Me.NewRow,SpecVozilaNalogSSRow)
            Dim columnValuesArray() As Object = New Object() {BrojNaloga, RedniBroj, RegBroj, RegBrojPrikolice, Zemlja}
            rowSpecVozilaNalogSSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSpecVozilaNalogSSRow)
            Return rowSpecVozilaNalogSSRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByBrojNalogaRedniBroj(ByVal BrojNaloga As String, ByVal RedniBroj As Integer) As SpecVozilaNalogSSRow
            Return CType(Me.Rows.Find(New Object() {BrojNaloga, RedniBroj}),SpecVozilaNalogSSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SpecVozilaNalogSSDataTable = CType(MyBase.Clone,SpecVozilaNalogSSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SpecVozilaNalogSSDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnBrojNaloga = MyBase.Columns("BrojNaloga")
            Me.columnRedniBroj = MyBase.Columns("RedniBroj")
            Me.columnRegBroj = MyBase.Columns("RegBroj")
            Me.columnRegBrojPrikolice = MyBase.Columns("RegBrojPrikolice")
            Me.columnZemlja = MyBase.Columns("Zemlja")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnBrojNaloga = New Global.System.Data.DataColumn("BrojNaloga", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojNaloga)
            Me.columnRedniBroj = New Global.System.Data.DataColumn("RedniBroj", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRedniBroj)
            Me.columnRegBroj = New Global.System.Data.DataColumn("RegBroj", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegBroj)
            Me.columnRegBrojPrikolice = New Global.System.Data.DataColumn("RegBrojPrikolice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegBrojPrikolice)
            Me.columnZemlja = New Global.System.Data.DataColumn("Zemlja", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZemlja)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("DSNalogSSKomERPSpecVozilaNalogSSKey1", New Global.System.Data.DataColumn() {Me.columnBrojNaloga, Me.columnRedniBroj}, true))
            Me.columnBrojNaloga.AllowDBNull = false
            Me.columnRedniBroj.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewSpecVozilaNalogSSRow() As SpecVozilaNalogSSRow
            Return CType(Me.NewRow,SpecVozilaNalogSSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SpecVozilaNalogSSRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SpecVozilaNalogSSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SpecVozilaNalogSSRowChanged(Me, New SpecVozilaNalogSSRowChangeEvent(CType(e.Row,SpecVozilaNalogSSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SpecVozilaNalogSSRowChanging(Me, New SpecVozilaNalogSSRowChangeEvent(CType(e.Row,SpecVozilaNalogSSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SpecVozilaNalogSSRowDeleted(Me, New SpecVozilaNalogSSRowChangeEvent(CType(e.Row,SpecVozilaNalogSSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SpecVozilaNalogSSRowDeleting(Me, New SpecVozilaNalogSSRowChangeEvent(CType(e.Row,SpecVozilaNalogSSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveSpecVozilaNalogSSRow(ByVal row As SpecVozilaNalogSSRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
End Class
