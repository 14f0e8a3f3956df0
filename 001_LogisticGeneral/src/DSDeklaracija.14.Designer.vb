Partial Public Class DSDeklaracija
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class DeklaracijaDataTable
        Inherits Global.System.Data.TypedTableBase(Of DeklaracijaRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Deklaracija"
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
        Public ReadOnly Property EPDUpdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEPDUpdate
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
        Public ReadOnly Property SpecifikacijaVozilaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecifikacijaVozila
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SpisakPosiljkeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpisakPosiljke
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
        Public ReadOnly Property RUB2P5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB2P5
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
        Public ReadOnly Property RUB4P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB4P1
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
        Public ReadOnly Property RUB6P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB6P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB7P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB7P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB7P2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB7P2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB8P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB8P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB8P2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB8P2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB8P3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB8P3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB8P4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB8P4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB8P5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB8P5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB9P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB9P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB9P2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB9P2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB9P3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB9P3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB10P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB10P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB10P2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB10P2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB11P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB11P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB12P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB12P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB13P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB13P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB14P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB14P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB14P2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB14P2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB14P3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB14P3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB14P4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB14P4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB14P5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB14P5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB14PPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB14PP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB15P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB15P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB15P2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB15P2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB15P3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB15P3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB16P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB16P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB16P2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB16P2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB17P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB17P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB17P2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB17P2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB17P3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB17P3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB18P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB18P1
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class NaimPrilozeneIspraveDataTable
        Inherits Global.System.Data.TypedTableBase(Of NaimPrilozeneIspraveRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event NaimPrilozeneIspraveRowDeleting As NaimPrilozeneIspraveRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event NaimPrilozeneIspraveRowDeleted As NaimPrilozeneIspraveRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddNaimPrilozeneIspraveRow(ByVal row As NaimPrilozeneIspraveRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddNaimPrilozeneIspraveRow(ByVal BrojDeklaracije As String, ByVal NaimRBr As Integer, ByVal RedniBroj As Integer, ByVal Sifra As String, ByVal Zbirni As String, ByVal OriginalDok As String, ByVal Iznos As String, ByVal CI As String, ByVal VrstaIsprave As String, ByVal BrojDok As String, ByVal Godina As String, ByVal Proizvod As String, ByVal Datum As String, ByVal PIB As String, ByVal Valuta As String) As NaimPrilozeneIspraveRow
            Dim rowNaimPrilozeneIspraveRow As NaimPrilozeneIspraveRow = CType(Me.NewRow,NaimPrilozeneIspraveRow)
            Dim columnValuesArray() As Object = New Object() {BrojDeklaracije, NaimRBr, RedniBroj, Sifra, Zbirni, OriginalDok, Iznos, CI, VrstaIsprave, BrojDok, Godina, Proizvod, Datum, PIB, Valuta}
            rowNaimPrilozeneIspraveRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowNaimPrilozeneIspraveRow)
            Return rowNaimPrilozeneIspraveRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByBrojDeklaracijeNaimRBrRedniBroj(ByVal BrojDeklaracije As String, ByVal NaimRBr As Integer, ByVal RedniBroj As Integer) As NaimPrilozeneIspraveRow
            Return CType(Me.Rows.Find(New Object() {BrojDeklaracije, NaimRBr, RedniBroj}),NaimPrilozeneIspraveRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As NaimPrilozeneIspraveDataTable = CType(MyBase.Clone,NaimPrilozeneIspraveDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New NaimPrilozeneIspraveDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnBrojDeklaracije = MyBase.Columns("BrojDeklaracije")
            Me.columnNaimRBr = MyBase.Columns("NaimRBr")
            Me.columnRedniBroj = MyBase.Columns("RedniBroj")
            Me.columnSifra = MyBase.Columns("Sifra")
            Me.columnZbirni = MyBase.Columns("Zbirni")
            Me.columnOriginalDok = MyBase.Columns("OriginalDok")
            Me.columnIznos = MyBase.Columns("Iznos")
            Me.columnCI = MyBase.Columns("CI")
            Me.columnVrstaIsprave = MyBase.Columns("VrstaIsprave")
            Me.columnBrojDok = MyBase.Columns("BrojDok")
            Me.columnGodina = MyBase.Columns("Godina")
            Me.columnProizvod = MyBase.Columns("Proizvod")
            Me.columnDatum = MyBase.Columns("Datum")
            Me.columnPIB = MyBase.Columns("PIB")
            Me.columnValuta = MyBase.Columns("Valuta")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnBrojDeklaracije = New Global.System.Data.DataColumn("BrojDeklaracije", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojDeklaracije)
            Me.columnNaimRBr = New Global.System.Data.DataColumn("NaimRBr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaimRBr)
            Me.columnRedniBroj = New Global.System.Data.DataColumn("RedniBroj", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRedniBroj)
            Me.columnSifra = New Global.System.Data.DataColumn("Sifra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSifra)
            Me.columnZbirni = New Global.System.Data.DataColumn("Zbirni", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZbirni)
            Me.columnOriginalDok = New Global.System.Data.DataColumn("OriginalDok", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOriginalDok)
            Me.columnIznos = New Global.System.Data.DataColumn("Iznos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIznos)
            Me.columnCI = New Global.System.Data.DataColumn("CI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCI)
            Me.columnVrstaIsprave = New Global.System.Data.DataColumn("VrstaIsprave", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVrstaIsprave)
            Me.columnBrojDok = New Global.System.Data.DataColumn("BrojDok", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojDok)
            Me.columnGodina = New Global.System.Data.DataColumn("Godina", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGodina)
            Me.columnProizvod = New Global.System.Data.DataColumn("Proizvod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProizvod)
            Me.columnDatum = New Global.System.Data.DataColumn("Datum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatum)
            Me.columnPIB = New Global.System.Data.DataColumn("PIB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPIB)
            Me.columnValuta = New Global.System.Data.DataColumn("Valuta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValuta)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("DSDeklaracijaNaimPrilozeneIspraveKey1", New Global.System.Data.DataColumn() {Me.columnBrojDeklaracije, Me.columnNaimRBr, Me.columnRedniBroj}, true))
            Me.columnBrojDeklaracije.AllowDBNull = false
            Me.columnNaimRBr.AllowDBNull = false
            Me.columnRedniBroj.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewNaimPrilozeneIspraveRow() As NaimPrilozeneIspraveRow
            Return CType(Me.NewRow,NaimPrilozeneIspraveRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NaimPrilozeneIspraveRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NaimPrilozeneIspraveRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent NaimPrilozeneIspraveRowChanged(Me, New NaimPrilozeneIspraveRowChangeEvent(CType(e.Row,NaimPrilozeneIspraveRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent NaimPrilozeneIspraveRowChanging(Me, New NaimPrilozeneIspraveRowChangeEvent(CType(e.Row,NaimPrilozeneIspraveRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent NaimPrilozeneIspraveRowDeleted(Me, New NaimPrilozeneIspraveRowChangeEvent(CType(e.Row,NaimPrilozeneIspraveRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent NaimPrilozeneIspraveRowDeleting(Me, New NaimPrilozeneIspraveRowChangeEvent(CType(e.Row,NaimPrilozeneIspraveRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveNaimPrilozeneIspraveRow(ByVal row As NaimPrilozeneIspraveRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class NaimPrilozeneIspraveRow
        Inherits Global.System.Data.DataRow
        
        Private tableNaimPrilozeneIsprave As NaimPrilozeneIspraveDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNaimPrilozeneIsprave = CType(Me.Table,NaimPrilozeneIspraveDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BrojDeklaracije() As String
            Get
                Return CType(Me(Me.tableNaimPrilozeneIsprave.BrojDeklaracijeColumn),String)
            End Get
            Set
                Me(Me.tableNaimPrilozeneIsprave.BrojDeklaracijeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NaimRBr() As Integer
            Get
                Return CType(Me(Me.tableNaimPrilozeneIsprave.NaimRBrColumn),Integer)
            End Get
            Set
                Me(Me.tableNaimPrilozeneIsprave.NaimRBrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RedniBroj() As Integer
            Get
                Return CType(Me(Me.tableNaimPrilozeneIsprave.RedniBrojColumn),Integer)
            End Get
            Set
                Me(Me.tableNaimPrilozeneIsprave.RedniBrojColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Sifra() As String
            Get
                Try 
                    Return CType(Me(Me.tableNaimPrilozeneIsprave.SifraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sifra' in table 'NaimPrilozeneIsprave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNaimPrilozeneIsprave.SifraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Zbirni() As String
            Get
                Try 
                    Return CType(Me(Me.tableNaimPrilozeneIsprave.ZbirniColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Zbirni' in table 'NaimPrilozeneIsprave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNaimPrilozeneIsprave.ZbirniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OriginalDok() As String
            Get
                Try 
                    Return CType(Me(Me.tableNaimPrilozeneIsprave.OriginalDokColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OriginalDok' in table 'NaimPrilozeneIsprave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNaimPrilozeneIsprave.OriginalDokColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Iznos() As String
            Get
                Try 
                    Return CType(Me(Me.tableNaimPrilozeneIsprave.IznosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos' in table 'NaimPrilozeneIsprave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNaimPrilozeneIsprave.IznosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CI() As String
            Get
                Try 
                    Return CType(Me(Me.tableNaimPrilozeneIsprave.CIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CI' in table 'NaimPrilozeneIsprave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNaimPrilozeneIsprave.CIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VrstaIsprave() As String
            Get
                Try 
                    Return CType(Me(Me.tableNaimPrilozeneIsprave.VrstaIspraveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VrstaIsprave' in table 'NaimPrilozeneIsprave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNaimPrilozeneIsprave.VrstaIspraveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BrojDok() As String
            Get
                Try 
                    Return CType(Me(Me.tableNaimPrilozeneIsprave.BrojDokColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BrojDok' in table 'NaimPrilozeneIsprave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNaimPrilozeneIsprave.BrojDokColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Godina() As String
            Get
                Try 
                    Return CType(Me(Me.tableNaimPrilozeneIsprave.GodinaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Godina' in table 'NaimPrilozeneIsprave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNaimPrilozeneIsprave.GodinaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Proizvod() As String
            Get
                Try 
                    Return CType(Me(Me.tableNaimPrilozeneIsprave.ProizvodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Proizvod' in table 'NaimPrilozeneIsprave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNaimPrilozeneIsprave.ProizvodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Datum() As String
            Get
                Try 
                    Return CType(Me(Me.tableNaimPrilozeneIsprave.DatumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Datum' in table 'NaimPrilozeneIsprave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNaimPrilozeneIsprave.DatumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PIB() As String
            Get
                Try 
                    Return CType(Me(Me.tableNaimPrilozeneIsprave.PIBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PIB' in table 'NaimPrilozeneIsprave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNaimPrilozeneIsprave.PIBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Valuta() As String
            Get
                Try 
                    Return CType(Me(Me.tableNaimPrilozeneIsprave.ValutaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Valuta' in table 'NaimPrilozeneIsprave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNaimPrilozeneIsprave.ValutaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSifraNull() As Boolean
            Return Me.IsNull(Me.tableNaimPrilozeneIsprave.SifraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSifraNull()
            Me(Me.tableNaimPrilozeneIsprave.SifraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsZbirniNull() As Boolean
            Return Me.IsNull(Me.tableNaimPrilozeneIsprave.ZbirniColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetZbirniNull()
            Me(Me.tableNaimPrilozeneIsprave.ZbirniColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOriginalDokNull() As Boolean
            Return Me.IsNull(Me.tableNaimPrilozeneIsprave.OriginalDokColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOriginalDokNull()
            Me(Me.tableNaimPrilozeneIsprave.OriginalDokColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIznosNull() As Boolean
            Return Me.IsNull(Me.tableNaimPrilozeneIsprave.IznosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIznosNull()
            Me(Me.tableNaimPrilozeneIsprave.IznosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCINull() As Boolean
            Return Me.IsNull(Me.tableNaimPrilozeneIsprave.CIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCINull()
            Me(Me.tableNaimPrilozeneIsprave.CIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVrstaIspraveNull() As Boolean
            Return Me.IsNull(Me.tableNaimPrilozeneIsprave.VrstaIspraveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVrstaIspraveNull()
            Me(Me.tableNaimPrilozeneIsprave.VrstaIspraveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBrojDokNull() As Boolean
            Return Me.IsNull(Me.tableNaimPrilozeneIsprave.BrojDokColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBrojDokNull()
            Me(Me.tableNaimPrilozeneIsprave.BrojDokColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGodinaNull() As Boolean
            Return Me.IsNull(Me.tableNaimPrilozeneIsprave.GodinaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGodinaNull()
            Me(Me.tableNaimPrilozeneIsprave.GodinaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsProizvodNull() As Boolean
            Return Me.IsNull(Me.tableNaimPrilozeneIsprave.ProizvodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetProizvodNull()
            Me(Me.tableNaimPrilozeneIsprave.ProizvodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDatumNull() As Boolean
            Return Me.IsNull(Me.tableNaimPrilozeneIsprave.DatumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDatumNull()
            Me(Me.tableNaimPrilozeneIsprave.DatumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPIBNull() As Boolean
            Return Me.IsNull(Me.tableNaimPrilozeneIsprave.PIBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPIBNull()
            Me(Me.tableNaimPrilozeneIsprave.PIBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsValutaNull() As Boolean
            Return Me.IsNull(Me.tableNaimPrilozeneIsprave.ValutaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetValutaNull()
            Me(Me.tableNaimPrilozeneIsprave.ValutaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class DeklaracijaNaimenovanjeDataTable
        Inherits Global.System.Data.TypedTableBase(Of DeklaracijaNaimenovanjeRow)
        
        Private columnBrojDeklaracije As Global.System.Data.DataColumn
        
        Private columnRedniBroj As Global.System.Data.DataColumn
        
        Private columnSpecifikacijaIsprava As Global.System.Data.DataColumn
        
        Private columnSpecifikacijaR44 As Global.System.Data.DataColumn
        
        Private columnStopaCarine As Global.System.Data.DataColumn
        
        Private columnStopaPoreza As Global.System.Data.DataColumn
        
        Private columnRUB31P1 As Global.System.Data.DataColumn
        
        Private columnRUB31P2 As Global.System.Data.DataColumn
        
        Private columnRUB31P3 As Global.System.Data.DataColumn
        
        Private columnRUB31P4 As Global.System.Data.DataColumn
        
        Private columnRUB33P1 As Global.System.Data.DataColumn
        
        Private columnRUB33P2 As Global.System.Data.DataColumn
        
        Private columnRUB33P3 As Global.System.Data.DataColumn
        
        Private columnRUB33P4I As Global.System.Data.DataColumn
        
        Private columnRUB33P4II As Global.System.Data.DataColumn
        
        Private columnRUB33P5I As Global.System.Data.DataColumn
        
        Private columnRUB33P5II As Global.System.Data.DataColumn
        
        Private columnRUB34P1 As Global.System.Data.DataColumn
        
        Private columnRUB35P1 As Global.System.Data.DataColumn
        
        Private columnRUB36P1 As Global.System.Data.DataColumn
        
        Private columnRUB37P1I As Global.System.Data.DataColumn
        
        Private columnRUB37P1II As Global.System.Data.DataColumn
        
        Private columnRUB37P2 As Global.System.Data.DataColumn
        
        Private columnRUB38P1 As Global.System.Data.DataColumn
        
        Private columnRUB39P1 As Global.System.Data.DataColumn
        
        Private columnRUB39P2 As Global.System.Data.DataColumn
        
        Private columnRUB40P1 As Global.System.Data.DataColumn
        
        Private columnRUB40P2 As Global.System.Data.DataColumn
        
        Private columnRUB40P3 As Global.System.Data.DataColumn
        
        Private columnRUB40P4 As Global.System.Data.DataColumn
        
        Private columnRUB40P5 As Global.System.Data.DataColumn
        
        Private columnRUB41P1 As Global.System.Data.DataColumn
        
        Private columnRUB42P1 As Global.System.Data.DataColumn
        
        Private columnRUB43P1 As Global.System.Data.DataColumn
        
        Private columnRUB44P1 As Global.System.Data.DataColumn
        
        Private columnRUB45P1 As Global.System.Data.DataColumn
        
        Private columnRUB46P1 As Global.System.Data.DataColumn
        
        Private columnRUB47P1 As Global.System.Data.DataColumn
        
        Private columnSifraAkciza As Global.System.Data.DataColumn
        
        Private columnMRN As Global.System.Data.DataColumn
        
        Private columnSpecEUR As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DeklaracijaNaimenovanje"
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
        Public ReadOnly Property RedniBrojColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRedniBroj
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SpecifikacijaIspravaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecifikacijaIsprava
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SpecifikacijaR44Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecifikacijaR44
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StopaCarineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStopaCarine
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StopaPorezaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStopaPoreza
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB31P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB31P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB31P2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB31P2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB31P3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB31P3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB31P4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB31P4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB33P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB33P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB33P2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB33P2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB33P3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB33P3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB33P4IColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB33P4I
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB33P4IIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB33P4II
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB33P5IColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB33P5I
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB33P5IIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB33P5II
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB34P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB34P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB35P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB35P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB36P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB36P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB37P1IColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB37P1I
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB37P1IIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB37P1II
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB37P2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB37P2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB38P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB38P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DeklaracijaNaimenovanjeRowChanging(Me, New DeklaracijaNaimenovanjeRowChangeEvent(CType(e.Row,DeklaracijaNaimenovanjeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DeklaracijaNaimenovanjeRowDeleted(Me, New DeklaracijaNaimenovanjeRowChangeEvent(CType(e.Row,DeklaracijaNaimenovanjeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DeklaracijaNaimenovanjeRowDeleting(Me, New DeklaracijaNaimenovanjeRowChangeEvent(CType(e.Row,DeklaracijaNaimenovanjeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveDeklaracijaNaimenovanjeRow(ByVal row As DeklaracijaNaimenovanjeRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DeklaracijaNaimenovanjeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDeklaracijaNaimenovanje = CType(Me.Table,DeklaracijaNaimenovanjeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BrojDeklaracije() As String
            Get
                Return CType(Me(Me.tableDeklaracijaNaimenovanje.BrojDeklaracijeColumn),String)
            End Get
            Set
                Me(Me.tableDeklaracijaNaimenovanje.BrojDeklaracijeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RedniBroj() As Integer
            Get
                Return CType(Me(Me.tableDeklaracijaNaimenovanje.RedniBrojColumn),Integer)
            End Get
            Set
                Me(Me.tableDeklaracijaNaimenovanje.RedniBrojColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SpecifikacijaIsprava() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracijaNaimenovanje.SpecifikacijaIspravaColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SpecifikacijaIsprava' in table 'DeklaracijaNaimenovanje' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracijaNaimenovanje.SpecifikacijaIspravaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SpecifikacijaR44() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracijaNaimenovanje.SpecifikacijaR44Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SpecifikacijaR44' in table 'DeklaracijaNaimenovanje' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracijaNaimenovanje.SpecifikacijaR44Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StopaCarine() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracijaNaimenovanje.StopaCarineColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StopaCarine' in table 'DeklaracijaNaimenovanje' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracijaNaimenovanje.StopaCarineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StopaPoreza() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracijaNaimenovanje.StopaPorezaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StopaPoreza' in table 'DeklaracijaNaimenovanje' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracijaNaimenovanje.StopaPorezaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB31P1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracijaNaimenovanje.RUB31P1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB31P1' in table 'DeklaracijaNaimenovanje' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracijaNaimenovanje.RUB31P1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB31P2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracijaNaimenovanje.RUB31P2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB31P2' in table 'DeklaracijaNaimenovanje' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracijaNaimenovanje.RUB31P2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RUB31P3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeklaracijaNaimenovanje.RUB31P3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUB31P3' in table 'DeklaracijaNaimenovanje' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeklaracijaNaimenovanje.RUB31P3Column) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class DeklaracijaObracunDataTable
        Inherits Global.System.Data.TypedTableBase(Of DeklaracijaObracunRow)
        
        Private columnBrojDeklaracije As Global.System.Data.DataColumn
        
        Private columnNaimRbr As Global.System.Data.DataColumn
        
        Private columnRedniBroj As Global.System.Data.DataColumn
        
        Private columnVrsta As Global.System.Data.DataColumn
        
        Private columnOsnovica As Global.System.Data.DataColumn
        
        Private columnStopa As Global.System.Data.DataColumn
        
        Private columnIznos As Global.System.Data.DataColumn
        
        Private columnNacinPlacanja As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DeklaracijaObracun"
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
        Public ReadOnly Property NaimRbrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaimRbr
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
        Public ReadOnly Property VrstaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVrsta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OsnovicaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOsnovica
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
        Public ReadOnly Property IznosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIznos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NacinPlacanjaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNacinPlacanja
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DeklaracijaObracunRow
            Get
                Return CType(Me.Rows(index),DeklaracijaObracunRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event DeklaracijaObracunRowChanging As DeklaracijaObracunRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event DeklaracijaObracunRowChanged As DeklaracijaObracunRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event DeklaracijaObracunRowDeleting As DeklaracijaObracunRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event DeklaracijaObracunRowDeleted As DeklaracijaObracunRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddDeklaracijaObracunRow(ByVal row As DeklaracijaObracunRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddDeklaracijaObracunRow(ByVal BrojDeklaracije As String, ByVal NaimRbr As Integer, ByVal RedniBroj As Integer, ByVal Vrsta As String, ByVal Osnovica As String, ByVal Stopa As String, ByVal Iznos As String, ByVal NacinPlacanja As String) As DeklaracijaObracunRow
            Dim rowDeklaracijaObracunRow As DeklaracijaObracunRow = CType(Me.NewRow,DeklaracijaObracunRow)
            Dim columnValuesArray() As Object = New Object() {BrojDeklaracije, NaimRbr, RedniBroj, Vrsta, Osnovica, Stopa, Iznos, NacinPlacanja}
            rowDeklaracijaObracunRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDeklaracijaObracunRow)
            Return rowDeklaracijaObracunRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByBrojDeklaracijeNaimRbrRedniBroj(ByVal BrojDeklaracije As String, ByVal NaimRbr As Integer, ByVal RedniBroj As Integer) As DeklaracijaObracunRow
            Return CType(Me.Rows.Find(New Object() {BrojDeklaracije, NaimRbr, RedniBroj}),DeklaracijaObracunRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DeklaracijaObracunDataTable = CType(MyBase.Clone,DeklaracijaObracunDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DeklaracijaObracunDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnBrojDeklaracije = MyBase.Columns("BrojDeklaracije")
            Me.columnNaimRbr = MyBase.Columns("NaimRbr")
            Me.columnRedniBroj = MyBase.Columns("RedniBroj")
            Me.columnVrsta = MyBase.Columns("Vrsta")
            Me.columnOsnovica = MyBase.Columns("Osnovica")
            Me.columnStopa = MyBase.Columns("Stopa")
            Me.columnIznos = MyBase.Columns("Iznos")
            Me.columnNacinPlacanja = MyBase.Columns("NacinPlacanja")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnBrojDeklaracije = New Global.System.Data.DataColumn("BrojDeklaracije", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojDeklaracije)
            Me.columnNaimRbr = New Global.System.Data.DataColumn("NaimRbr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaimRbr)
            Me.columnRedniBroj = New Global.System.Data.DataColumn("RedniBroj", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRedniBroj)
            Me.columnVrsta = New Global.System.Data.DataColumn("Vrsta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVrsta)
            Me.columnOsnovica = New Global.System.Data.DataColumn("Osnovica", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOsnovica)
            Me.columnStopa = New Global.System.Data.DataColumn("Stopa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStopa)
            Me.columnIznos = New Global.System.Data.DataColumn("Iznos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIznos)
            Me.columnNacinPlacanja = New Global.System.Data.DataColumn("NacinPlacanja", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNacinPlacanja)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("DSDeklaracijaDeklaracijaObracunKey1", New Global.System.Data.DataColumn() {Me.columnBrojDeklaracije, Me.columnNaimRbr, Me.columnRedniBroj}, true))
            Me.columnBrojDeklaracije.AllowDBNull = false
            Me.columnNaimRbr.AllowDBNull = false
            Me.columnRedniBroj.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewDeklaracijaObracunRow() As DeklaracijaObracunRow
            Return CType(Me.NewRow,DeklaracijaObracunRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DeklaracijaObracunRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DeklaracijaObracunRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DeklaracijaObracunRowChanged(Me, New DeklaracijaObracunRowChangeEvent(CType(e.Row,DeklaracijaObracunRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DeklaracijaObracunRowChanging(Me, New DeklaracijaObracunRowChangeEvent(CType(e.Row,DeklaracijaObracunRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DeklaracijaObracunRowDeleted(Me, New DeklaracijaObracunRowChangeEvent(CType(e.Row,DeklaracijaObracunRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DeklaracijaObracunRowDeleting(Me, New DeklaracijaObracunRowChangeEvent(CType(e.Row,DeklaracijaObracunRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveDeklaracijaObracunRow(ByVal row As DeklaracijaObracunRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
End Class
