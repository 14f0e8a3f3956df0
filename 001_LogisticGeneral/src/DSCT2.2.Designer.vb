Option Strict Off
Option Explicit On

Partial Public Class DSCT2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CT2DataTable
        Inherits Global.System.Data.TypedTableBase(Of CT2Row)
        
        Private columnBrojDokumenta As Global.System.Data.DataColumn
        
        Private columnBrojOriginalDokumenta As Global.System.Data.DataColumn
        
        Private columnOrgJedID As Global.System.Data.DataColumn
        
        Private columnKorisnikID As Global.System.Data.DataColumn
        
        Private columnTipDokumenta As Global.System.Data.DataColumn
        
        Private columnEPDStatus As Global.System.Data.DataColumn
        
        Private columnERPStatus As Global.System.Data.DataColumn
        
        Private columnVrstaDokumentaID As Global.System.Data.DataColumn
        
        Private columnDatum As Global.System.Data.DataColumn
        
        Private columnDatum2 As Global.System.Data.DataColumn
        
        Private columnPozicija As Global.System.Data.DataColumn
        
        Private columnOpis As Global.System.Data.DataColumn
        
        Private columnPostupak As Global.System.Data.DataColumn
        
        Private columnNapomena As Global.System.Data.DataColumn
        
        Private columnRUB1P1 As Global.System.Data.DataColumn
        
        Private columnRUB1P2 As Global.System.Data.DataColumn
        
        Private columnRUB1P3 As Global.System.Data.DataColumn
        
        Private columnRUB1P4 As Global.System.Data.DataColumn
        
        Private columnRUB2P1 As Global.System.Data.DataColumn
        
        Private columnRUB2P2 As Global.System.Data.DataColumn
        
        Private columnRUB2P3 As Global.System.Data.DataColumn
        
        Private columnRUB2P4 As Global.System.Data.DataColumn
        
        Private columnRUB3P1 As Global.System.Data.DataColumn
        
        Private columnRUB3P2 As Global.System.Data.DataColumn
        
        Private columnRUB3P3 As Global.System.Data.DataColumn
        
        Private columnRUB3P4 As Global.System.Data.DataColumn
        
        Private columnRUB3P5 As Global.System.Data.DataColumn
        
        Private columnRUB3P6 As Global.System.Data.DataColumn
        
        Private columnRUB4P1 As Global.System.Data.DataColumn
        
        Private columnRUB4P2 As Global.System.Data.DataColumn
        
        Private columnRUB5P1 As Global.System.Data.DataColumn
        
        Private columnRUB5P2 As Global.System.Data.DataColumn
        
        Private columnRUB5P3 As Global.System.Data.DataColumn
        
        Private columnRUB5P4 As Global.System.Data.DataColumn
        
        Private columnRUB5P5 As Global.System.Data.DataColumn
        
        Private columnRUB5P6 As Global.System.Data.DataColumn
        
        Private columnRUB6P1 As Global.System.Data.DataColumn
        
        Private columnRUB7P1 As Global.System.Data.DataColumn
        
        Private columnRUB8P1 As Global.System.Data.DataColumn
        
        Private columnRUB9P1 As Global.System.Data.DataColumn
        
        Private columnRUB10P1 As Global.System.Data.DataColumn
        
        Private columnRUB11P1 As Global.System.Data.DataColumn
        
        Private columnRUB12P1 As Global.System.Data.DataColumn
        
        Private columnRUB12P2 As Global.System.Data.DataColumn
        
        Private columnRUB12P3 As Global.System.Data.DataColumn
        
        Private columnRUB12P4 As Global.System.Data.DataColumn
        
        Private columnRUB12P5 As Global.System.Data.DataColumn
        
        Private columnRUB12P6 As Global.System.Data.DataColumn
        
        Private columnRUB12P7 As Global.System.Data.DataColumn
        
        Private columnRUB13P1 As Global.System.Data.DataColumn
        
        Private columnRUB13P2 As Global.System.Data.DataColumn
        
        Private columnRUB13P3 As Global.System.Data.DataColumn
        
        Private columnRUB13P4 As Global.System.Data.DataColumn
        
        Private columnRUB13P5 As Global.System.Data.DataColumn
        
        Private columnIzmena As Global.System.Data.DataColumn
        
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
        Public ReadOnly Property RUB8P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB8P1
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
        Public ReadOnly Property RUB10P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB10P1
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
        Public ReadOnly Property RUB12P2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB12P2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB12P3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB12P3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB12P4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB12P4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB12P5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB12P5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB12P6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB12P6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB12P7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB12P7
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
        Public ReadOnly Property RUB13P2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB13P2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB13P3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB13P3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB13P4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB13P4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB13P5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB13P5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IzmenaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIzmena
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CT2Row
            Get
                Return CType(Me.Rows(index),CT2Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event CT2RowChanging As CT2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event CT2RowChanged As CT2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event CT2RowDeleting As CT2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event CT2RowDeleted As CT2RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddCT2Row(ByVal row As CT2Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddCT2Row( _
                    ByVal BrojDokumenta As String,  _
                    ByVal BrojOriginalDokumenta As String,  _
                    ByVal OrgJedID As String,  _
                    ByVal KorisnikID As String,  _
                    ByVal TipDokumenta As Byte,  _
                    ByVal EPDStatus As Integer,  _
                    ByVal ERPStatus As Integer,  _
                    ByVal VrstaDokumentaID As Integer,  _
                    ByVal Datum As Date,  _
                    ByVal Datum2 As Date,  _
                    ByVal Pozicija As String,  _
                    ByVal Opis As String,  _
                    ByVal Postupak As Integer,  _
                    ByVal Napomena As String,  _
                    ByVal RUB1P1 As String,  _
                    ByVal RUB1P2 As String,  _
                    ByVal RUB1P3 As String,  _
                    ByVal RUB1P4 As String,  _
                    ByVal RUB2P1 As String,  _
                    ByVal RUB2P2 As String,  _
                    ByVal RUB2P3 As String,  _
                    ByVal RUB2P4 As String,  _
                    ByVal RUB3P1 As String,  _
                    ByVal RUB3P2 As String,  _
                    ByVal RUB3P3 As String,  _
                    ByVal RUB3P4 As String,  _
                    ByVal RUB3P5 As String,  _
                    ByVal RUB3P6 As String,  _
                    ByVal RUB4P1 As String,  _
                    ByVal RUB4P2 As String,  _
                    ByVal RUB5P1 As String,  _
                    ByVal RUB5P2 As String,  _
                    ByVal RUB5P3 As String,  _
                    ByVal RUB5P4 As String,  _
                    ByVal RUB5P5 As String,  _
                    ByVal RUB5P6 As String,  _
                    ByVal RUB6P1 As String,  _
                    ByVal RUB7P1 As String,  _
                    ByVal RUB8P1 As String,  _
                    ByVal RUB9P1 As String,  _
                    ByVal RUB10P1 As String,  _
                    ByVal RUB11P1 As String,  _
                    ByVal RUB12P1 As String,  _
                    ByVal RUB12P2 As String,  _
                    ByVal RUB12P3 As String,  _
                    ByVal RUB12P4 As String,  _
                    ByVal RUB12P5 As String,  _
                    ByVal RUB12P6 As String,  _
                    ByVal RUB12P7 As String,  _
                    ByVal RUB13P1 As String,  _
                    ByVal RUB13P2 As String,  _
                    ByVal RUB13P3 As String,  _
                    ByVal RUB13P4 As String,  _
                    ByVal RUB13P5 As String,  _
                    ByVal Izmena() As Byte) As CT2Row
            Dim rowCT2Row As CT2Row = CType(Me.NewRow,CT2Row)
            Dim columnValuesArray() As Object = New Object() {BrojDokumenta, BrojOriginalDokumenta, OrgJedID, KorisnikID, TipDokumenta, EPDStatus, ERPStatus, VrstaDokumentaID, Datum, Datum2, Pozicija, Opis, Postupak, Napomena, RUB1P1, RUB1P2, RUB1P3, RUB1P4, RUB2P1, RUB2P2, RUB2P3, RUB2P4, RUB3P1, RUB3P2, RUB3P3, RUB3P4, RUB3P5, RUB3P6, RUB4P1, RUB4P2, RUB5P1, RUB5P2, RUB5P3, RUB5P4, RUB5P5, RUB5P6, RUB6P1, RUB7P1, RUB8P1, RUB9P1, RUB10P1, RUB11P1, RUB12P1, RUB12P2, RUB12P3, RUB12P4, RUB12P5, RUB12P6, RUB12P7, RUB13P1, RUB13P2, RUB13P3, RUB13P4, RUB13P5, Izmena}
            rowCT2Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowCT2Row)
            Return rowCT2Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByBrojDokumenta(ByVal BrojDokumenta As String) As CT2Row
            Return CType(Me.Rows.Find(New Object() {BrojDokumenta}),CT2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CT2DataTable = CType(MyBase.Clone,CT2DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CT2DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnBrojDokumenta = MyBase.Columns("BrojDokumenta")
            Me.columnBrojOriginalDokumenta = MyBase.Columns("BrojOriginalDokumenta")
            Me.columnOrgJedID = MyBase.Columns("OrgJedID")
            Me.columnKorisnikID = MyBase.Columns("KorisnikID")
            Me.columnTipDokumenta = MyBase.Columns("TipDokumenta")
            Me.columnEPDStatus = MyBase.Columns("EPDStatus")
            Me.columnERPStatus = MyBase.Columns("ERPStatus")
            Me.columnVrstaDokumentaID = MyBase.Columns("VrstaDokumentaID")
            Me.columnDatum = MyBase.Columns("Datum")
            Me.columnDatum2 = MyBase.Columns("Datum2")
            Me.columnPozicija = MyBase.Columns("Pozicija")
            Me.columnOpis = MyBase.Columns("Opis")
            Me.columnPostupak = MyBase.Columns("Postupak")
            Me.columnNapomena = MyBase.Columns("Napomena")
            Me.columnRUB1P1 = MyBase.Columns("RUB1P1")
            Me.columnRUB1P2 = MyBase.Columns("RUB1P2")
            Me.columnRUB1P3 = MyBase.Columns("RUB1P3")
            Me.columnRUB1P4 = MyBase.Columns("RUB1P4")
            Me.columnRUB2P1 = MyBase.Columns("RUB2P1")
            Me.columnRUB2P2 = MyBase.Columns("RUB2P2")
            Me.columnRUB2P3 = MyBase.Columns("RUB2P3")
            Me.columnRUB2P4 = MyBase.Columns("RUB2P4")
            Me.columnRUB3P1 = MyBase.Columns("RUB3P1")
            Me.columnRUB3P2 = MyBase.Columns("RUB3P2")
            Me.columnRUB3P3 = MyBase.Columns("RUB3P3")
            Me.columnRUB3P4 = MyBase.Columns("RUB3P4")
            Me.columnRUB3P5 = MyBase.Columns("RUB3P5")
            Me.columnRUB3P6 = MyBase.Columns("RUB3P6")
            Me.columnRUB4P1 = MyBase.Columns("RUB4P1")
            Me.columnRUB4P2 = MyBase.Columns("RUB4P2")
            Me.columnRUB5P1 = MyBase.Columns("RUB5P1")
            Me.columnRUB5P2 = MyBase.Columns("RUB5P2")
            Me.columnRUB5P3 = MyBase.Columns("RUB5P3")
            Me.columnRUB5P4 = MyBase.Columns("RUB5P4")
            Me.columnRUB5P5 = MyBase.Columns("RUB5P5")
            Me.columnRUB5P6 = MyBase.Columns("RUB5P6")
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
            Me.columnIzmena = MyBase.Columns("Izmena")
        End Sub
        
    End Class
    
End Class
