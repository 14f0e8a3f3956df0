Option Strict Off
Option Explicit On

Partial Public Class DSDeklaracijaERP
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DCVDataTable
        Inherits Global.System.Data.TypedTableBase(Of DCVRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB8B1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB8B1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB8B2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB8B2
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
        Public ReadOnly Property RUB9A1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB9A1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB9A2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB9A2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB9B1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB9B1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB9B2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB9B2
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
        Public ReadOnly Property RUB10P3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB10P3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB10P4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB10P4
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DCVRow
            Get
                Return CType(Me.Rows(index),DCVRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event DCVRowChanging As DCVRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event DCVRowChanged As DCVRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event DCVRowDeleting As DCVRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event DCVRowDeleted As DCVRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddDCVRow(ByVal row As DCVRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddDCVRow( _
                    ByVal BrojDokumenta As String,  _
                    ByVal BrojOriginalDokumenta As String,  _
                    ByVal OrgJedID As String,  _
                    ByVal KorisnikID As String,  _
                    ByVal TipDokumenta As Byte,  _
                    ByVal VrstaDokumentaID As Integer,  _
                    ByVal Datum As Date,  _
                    ByVal Datum2 As Date,  _
                    ByVal Pozicija As String,  _
                    ByVal Opis As String,  _
                    ByVal Postupak As Integer,  _
                    ByVal RUB1P1 As String,  _
                    ByVal RUB1P2 As String,  _
                    ByVal RUB1P3 As String,  _
                    ByVal RUB2P1 As String,  _
                    ByVal RUB2P2 As String,  _
                    ByVal RUB2P3 As String,  _
                    ByVal RUB2P4 As String,  _
                    ByVal RUB2P5 As String,  _
                    ByVal RUB2P6 As String,  _
                    ByVal RSBP1 As String,  _
                    ByVal RUB3P1 As String,  _
                    ByVal RUB4P1 As String,  _
                    ByVal RUB5P1 As String,  _
                    ByVal RUB5P2 As String,  _
                    ByVal RUB6P1 As String,  _
                    ByVal RUB7P1 As String,  _
                    ByVal RUB7A1 As String,  _
                    ByVal RUB7A2 As String,  _
                    ByVal RUB7B1 As String,  _
                    ByVal RUB7B2 As String,  _
                    ByVal RUB7C1 As String,  _
                    ByVal RUB7C2 As String,  _
                    ByVal RUB8P1 As String,  _
                    ByVal RUB8A1 As String,  _
                    ByVal RUB8A2 As String,  _
                    ByVal RUB8B1 As String,  _
                    ByVal RUB8B2 As String,  _
                    ByVal RUB9P1 As String,  _
                    ByVal RUB9A1 As String,  _
                    ByVal RUB9A2 As String,  _
                    ByVal RUB9B1 As String,  _
                    ByVal RUB9B2 As String,  _
                    ByVal RUB10P1 As String,  _
                    ByVal RUB10P2 As String,  _
                    ByVal RUB10P3 As String,  _
                    ByVal RUB10P4 As String) As DCVRow
            Dim rowDCVRow As DCVRow = CType(Me.NewRow,DCVRow)
            Dim columnValuesArray() As Object = New Object() {BrojDokumenta, BrojOriginalDokumenta, OrgJedID, KorisnikID, TipDokumenta, VrstaDokumentaID, Datum, Datum2, Pozicija, Opis, Postupak, RUB1P1, RUB1P2, RUB1P3, RUB2P1, RUB2P2, RUB2P3, RUB2P4, RUB2P5, RUB2P6, RSBP1, RUB3P1, RUB4P1, RUB5P1, RUB5P2, RUB6P1, RUB7P1, RUB7A1, RUB7A2, RUB7B1, RUB7B2, RUB7C1, RUB7C2, RUB8P1, RUB8A1, RUB8A2, RUB8B1, RUB8B2, RUB9P1, RUB9A1, RUB9A2, RUB9B1, RUB9B2, RUB10P1, RUB10P2, RUB10P3, RUB10P4}
            rowDCVRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDCVRow)
            Return rowDCVRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByBrojDokumenta(ByVal BrojDokumenta As String) As DCVRow
            Return CType(Me.Rows.Find(New Object() {BrojDokumenta}),DCVRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DCVDataTable = CType(MyBase.Clone,DCVDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DCVDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnBrojDokumenta = MyBase.Columns("BrojDokumenta")
            Me.columnBrojOriginalDokumenta = MyBase.Columns("BrojOriginalDokumenta")
            Me.columnOrgJedID = MyBase.Columns("OrgJedID")
            Me.columnKorisnikID = MyBase.Columns("KorisnikID")
            Me.columnTipDokumenta = MyBase.Columns("TipDokumenta")
            Me.columnVrstaDokumentaID = MyBase.Columns("VrstaDokumentaID")
            Me.columnDatum = MyBase.Columns("Datum")
            Me.columnDatum2 = MyBase.Columns("Datum2")
            Me.columnPozicija = MyBase.Columns("Pozicija")
            Me.columnOpis = MyBase.Columns("Opis")
            Me.columnPostupak = MyBase.Columns("Postupak")
            Me.columnRUB1P1 = MyBase.Columns("RUB1P1")
            Me.columnRUB1P2 = MyBase.Columns("RUB1P2")
            Me.columnRUB1P3 = MyBase.Columns("RUB1P3")
            Me.columnRUB2P1 = MyBase.Columns("RUB2P1")
            Me.columnRUB2P2 = MyBase.Columns("RUB2P2")
            Me.columnRUB2P3 = MyBase.Columns("RUB2P3")
            Me.columnRUB2P4 = MyBase.Columns("RUB2P4")
            Me.columnRUB2P5 = MyBase.Columns("RUB2P5")
            Me.columnRUB2P6 = MyBase.Columns("RUB2P6")
            Me.columnRSBP1 = MyBase.Columns("RSBP1")
            Me.columnRUB3P1 = MyBase.Columns("RUB3P1")
            Me.columnRUB4P1 = MyBase.Columns("RUB4P1")
            Me.columnRUB5P1 = MyBase.Columns("RUB5P1")
            Me.columnRUB5P2 = MyBase.Columns("RUB5P2")
            Me.columnRUB6P1 = MyBase.Columns("RUB6P1")
            Me.columnRUB7P1 = MyBase.Columns("RUB7P1")
            Me.columnRUB7A1 = MyBase.Columns("RUB7A1")
            Me.columnRUB7A2 = MyBase.Columns("RUB7A2")
            Me.columnRUB7B1 = MyBase.Columns("RUB7B1")
            Me.columnRUB7B2 = MyBase.Columns("RUB7B2")
            Me.columnRUB7C1 = MyBase.Columns("RUB7C1")
            Me.columnRUB7C2 = MyBase.Columns("RUB7C2")
            Me.columnRUB8P1 = MyBase.Columns("RUB8P1")
            Me.columnRUB8A1 = MyBase.Columns("RUB8A1")
            Me.columnRUB8A2 = MyBase.Columns("RUB8A2")
            Me.columnRUB8B1 = MyBase.Columns("RUB8B1")
            Me.columnRUB8B2 = MyBase.Columns("RUB8B2")
            Me.columnRUB9P1 = MyBase.Columns("RUB9P1")
            Me.columnRUB9A1 = MyBase.Columns("RUB9A1")
            Me.columnRUB9A2 = MyBase.Columns("RUB9A2")
            Me.columnRUB9B1 = MyBase.Columns("RUB9B1")
            Me.columnRUB9B2 = MyBase.Columns("RUB9B2")
            Me.columnRUB10P1 = MyBase.Columns("RUB10P1")
            Me.columnRUB10P2 = MyBase.Columns("RUB10P2")
            Me.columnRUB10P3 = MyBase.Columns("RUB10P3")
            Me.columnRUB10P4 = MyBase.Columns("RUB10P4")
        End Sub
        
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
            Me.columnRUB1P1 = New Global.System.Data.DataColumn("RUB1P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB1P1)
            Me.columnRUB1P2 = New Global.System.Data.DataColumn("RUB1P2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB1P2)
            Me.columnRUB1P3 = New Global.System.Data.DataColumn("RUB1P3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB1P3)
            Me.columnRUB2P1 = New Global.System.Data.DataColumn("RUB2P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB2P1)
            Me.columnRUB2P2 = New Global.System.Data.DataColumn("RUB2P2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB2P2)
            Me.columnRUB2P3 = New Global.System.Data.DataColumn("RUB2P3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB2P3)
            Me.columnRUB2P4 = New Global.System.Data.DataColumn("RUB2P4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB2P4)
            Me.columnRUB2P5 = New Global.System.Data.DataColumn("RUB2P5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB2P5)
            Me.columnRUB2P6 = New Global.System.Data.DataColumn("RUB2P6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB2P6)
            Me.columnRSBP1 = New Global.System.Data.DataColumn("RSBP1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRSBP1)
            Me.columnRUB3P1 = New Global.System.Data.DataColumn("RUB3P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB3P1)
            Me.columnRUB4P1 = New Global.System.Data.DataColumn("RUB4P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB4P1)
            Me.columnRUB5P1 = New Global.System.Data.DataColumn("RUB5P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB5P1)
            Me.columnRUB5P2 = New Global.System.Data.DataColumn("RUB5P2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB5P2)
            Me.columnRUB6P1 = New Global.System.Data.DataColumn("RUB6P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB6P1)
            Me.columnRUB7P1 = New Global.System.Data.DataColumn("RUB7P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB7P1)
            Me.columnRUB7A1 = New Global.System.Data.DataColumn("RUB7A1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB7A1)
            Me.columnRUB7A2 = New Global.System.Data.DataColumn("RUB7A2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB7A2)
            Me.columnRUB7B1 = New Global.System.Data.DataColumn("RUB7B1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB7B1)
            Me.columnRUB7B2 = New Global.System.Data.DataColumn("RUB7B2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB7B2)
            Me.columnRUB7C1 = New Global.System.Data.DataColumn("RUB7C1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB7C1)
            Me.columnRUB7C2 = New Global.System.Data.DataColumn("RUB7C2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB7C2)
            Me.columnRUB8P1 = New Global.System.Data.DataColumn("RUB8P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB8P1)
            Me.columnRUB8A1 = New Global.System.Data.DataColumn("RUB8A1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB8A1)
            Me.columnRUB8A2 = New Global.System.Data.DataColumn("RUB8A2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB8A2)
            Me.columnRUB8B1 = New Global.System.Data.DataColumn("RUB8B1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB8B1)
            Me.columnRUB8B2 = New Global.System.Data.DataColumn("RUB8B2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB8B2)
            Me.columnRUB9P1 = New Global.System.Data.DataColumn("RUB9P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB9P1)
            Me.columnRUB9A1 = New Global.System.Data.DataColumn("RUB9A1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB9A1)
            Me.columnRUB9A2 = New Global.System.Data.DataColumn("RUB9A2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB9A2)
            Me.columnRUB9B1 = New Global.System.Data.DataColumn("RUB9B1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB9B1)
            Me.columnRUB9B2 = New Global.System.Data.DataColumn("RUB9B2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB9B2)
            Me.columnRUB10P1 = New Global.System.Data.DataColumn("RUB10P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB10P1)
            Me.columnRUB10P2 = New Global.System.Data.DataColumn("RUB10P2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB10P2)
            Me.columnRUB10P3 = New Global.System.Data.DataColumn("RUB10P3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB10P3)
            Me.columnRUB10P4 = New Global.System.Data.DataColumn("RUB10P4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB10P4)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("DSDeklaracijaERPKey9", New Global.System.Data.DataColumn() {Me.columnBrojDokumenta}, true))
            Me.columnBrojDokumenta.AllowDBNull = false
            Me.columnBrojDokumenta.Unique = true
            Me.columnOrgJedID.AllowDBNull = false
            Me.columnKorisnikID.AllowDBNull = false
            Me.columnTipDokumenta.AllowDBNull = false
            Me.columnVrstaDokumentaID.AllowDBNull = false
            Me.columnPostupak.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewDCVRow() As DCVRow
            Return CType(Me.NewRow,DCVRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DCVRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DCVRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DCVRowChangedEvent) Is Nothing) Then
                RaiseEvent DCVRowChanged(Me, New DCVRowChangeEvent(CType(e.Row,DCVRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DCVRowChangingEvent) Is Nothing) Then
                RaiseEvent DCVRowChanging(Me, New DCVRowChangeEvent(CType(e.Row,DCVRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DCVRowDeletedEvent) Is Nothing) Then
                RaiseEvent DCVRowDeleted(Me, New DCVRowChangeEvent(CType(e.Row,DCVRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DCVRowDeletingEvent) Is Nothing) Then
                RaiseEvent DCVRowDeleting(Me, New DCVRowChangeEvent(CType(e.Row,DCVRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveDCVRow(ByVal row As DCVRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
