Option Strict Off
Option Explicit On


Partial Public Class DSDeklaracija
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DeklaracijaNaimenovanjeDataTable
        Inherits Global.System.Data.TypedTableBase(Of DeklaracijaNaimenovanjeRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB39P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB39P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB39P2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB39P2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB40P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB40P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB40P2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB40P2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB40P3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB40P3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB40P4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB40P4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB40P5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB40P5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB41P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB41P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB42P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB42P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB43P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB43P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB44P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB44P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB45P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB45P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB46P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB46P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB47P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB47P1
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
        Public ReadOnly Property MRNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMRN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SpecEURColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecEUR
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DeklaracijaNaimenovanjeRow
            Get
                Return CType(Me.Rows(index),DeklaracijaNaimenovanjeRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event DeklaracijaNaimenovanjeRowChanging As DeklaracijaNaimenovanjeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event DeklaracijaNaimenovanjeRowChanged As DeklaracijaNaimenovanjeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event DeklaracijaNaimenovanjeRowDeleting As DeklaracijaNaimenovanjeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event DeklaracijaNaimenovanjeRowDeleted As DeklaracijaNaimenovanjeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddDeklaracijaNaimenovanjeRow(ByVal row As DeklaracijaNaimenovanjeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddDeklaracijaNaimenovanjeRow( _
                    ByVal BrojDeklaracije As String,  _
                    ByVal RedniBroj As Integer,  _
                    ByVal SpecifikacijaIsprava As Byte,  _
                    ByVal SpecifikacijaR44 As Byte,  _
                    ByVal StopaCarine As Decimal,  _
                    ByVal StopaPoreza As Decimal,  _
                    ByVal RUB31P1 As Integer,  _
                    ByVal RUB31P2 As String,  _
                    ByVal RUB31P3 As String,  _
                    ByVal RUB31P4 As String,  _
                    ByVal RUB33P1 As String,  _
                    ByVal RUB33P2 As String,  _
                    ByVal RUB33P3 As String,  _
                    ByVal RUB33P4I As String,  _
                    ByVal RUB33P4II As String,  _
                    ByVal RUB33P5I As String,  _
                    ByVal RUB33P5II As String,  _
                    ByVal RUB34P1 As String,  _
                    ByVal RUB35P1 As Decimal,  _
                    ByVal RUB36P1 As String,  _
                    ByVal RUB37P1I As String,  _
                    ByVal RUB37P1II As String,  _
                    ByVal RUB37P2 As String,  _
                    ByVal RUB38P1 As Decimal,  _
                    ByVal RUB39P1 As String,  _
                    ByVal RUB39P2 As String,  _
                    ByVal RUB40P1 As String,  _
                    ByVal RUB40P2 As String,  _
                    ByVal RUB40P3 As String,  _
                    ByVal RUB40P4 As String,  _
                    ByVal RUB40P5 As Integer,  _
                    ByVal RUB41P1 As Decimal,  _
                    ByVal RUB42P1 As Decimal,  _
                    ByVal RUB43P1 As Integer,  _
                    ByVal RUB44P1 As String,  _
                    ByVal RUB45P1 As Decimal,  _
                    ByVal RUB46P1 As Decimal,  _
                    ByVal RUB47P1 As String,  _
                    ByVal SifraAkciza As String,  _
                    ByVal MRN As String,  _
                    ByVal SpecEUR As Integer) As DeklaracijaNaimenovanjeRow
            Dim rowDeklaracijaNaimenovanjeRow As DeklaracijaNaimenovanjeRow = CType(Me.NewRow,DeklaracijaNaimenovanjeRow)
            Dim columnValuesArray() As Object = New Object() {BrojDeklaracije, RedniBroj, SpecifikacijaIsprava, SpecifikacijaR44, StopaCarine, StopaPoreza, RUB31P1, RUB31P2, RUB31P3, RUB31P4, RUB33P1, RUB33P2, RUB33P3, RUB33P4I, RUB33P4II, RUB33P5I, RUB33P5II, RUB34P1, RUB35P1, RUB36P1, RUB37P1I, RUB37P1II, RUB37P2, RUB38P1, RUB39P1, RUB39P2, RUB40P1, RUB40P2, RUB40P3, RUB40P4, RUB40P5, RUB41P1, RUB42P1, RUB43P1, RUB44P1, RUB45P1, RUB46P1, RUB47P1, SifraAkciza, MRN, SpecEUR}
            rowDeklaracijaNaimenovanjeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDeklaracijaNaimenovanjeRow)
            Return rowDeklaracijaNaimenovanjeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByBrojDeklaracijeRedniBroj(ByVal BrojDeklaracije As String, ByVal RedniBroj As Integer) As DeklaracijaNaimenovanjeRow
            Return CType(Me.Rows.Find(New Object() {BrojDeklaracije, RedniBroj}),DeklaracijaNaimenovanjeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DeklaracijaNaimenovanjeDataTable = CType(MyBase.Clone,DeklaracijaNaimenovanjeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DeklaracijaNaimenovanjeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnBrojDeklaracije = MyBase.Columns("BrojDeklaracije")
            Me.columnRedniBroj = MyBase.Columns("RedniBroj")
            Me.columnSpecifikacijaIsprava = MyBase.Columns("SpecifikacijaIsprava")
            Me.columnSpecifikacijaR44 = MyBase.Columns("SpecifikacijaR44")
            Me.columnStopaCarine = MyBase.Columns("StopaCarine")
            Me.columnStopaPoreza = MyBase.Columns("StopaPoreza")
            Me.columnRUB31P1 = MyBase.Columns("RUB31P1")
            Me.columnRUB31P2 = MyBase.Columns("RUB31P2")
            Me.columnRUB31P3 = MyBase.Columns("RUB31P3")
            Me.columnRUB31P4 = MyBase.Columns("RUB31P4")
            Me.columnRUB33P1 = MyBase.Columns("RUB33P1")
            Me.columnRUB33P2 = MyBase.Columns("RUB33P2")
            Me.columnRUB33P3 = MyBase.Columns("RUB33P3")
            Me.columnRUB33P4I = MyBase.Columns("RUB33P4I")
            Me.columnRUB33P4II = MyBase.Columns("RUB33P4II")
            Me.columnRUB33P5I = MyBase.Columns("RUB33P5I")
            Me.columnRUB33P5II = MyBase.Columns("RUB33P5II")
            Me.columnRUB34P1 = MyBase.Columns("RUB34P1")
            Me.columnRUB35P1 = MyBase.Columns("RUB35P1")
            Me.columnRUB36P1 = MyBase.Columns("RUB36P1")
            Me.columnRUB37P1I = MyBase.Columns("RUB37P1I")
            Me.columnRUB37P1II = MyBase.Columns("RUB37P1II")
            Me.columnRUB37P2 = MyBase.Columns("RUB37P2")
            Me.columnRUB38P1 = MyBase.Columns("RUB38P1")
            Me.columnRUB39P1 = MyBase.Columns("RUB39P1")
            Me.columnRUB39P2 = MyBase.Columns("RUB39P2")
            Me.columnRUB40P1 = MyBase.Columns("RUB40P1")
            Me.columnRUB40P2 = MyBase.Columns("RUB40P2")
            Me.columnRUB40P3 = MyBase.Columns("RUB40P3")
            Me.columnRUB40P4 = MyBase.Columns("RUB40P4")
            Me.columnRUB40P5 = MyBase.Columns("RUB40P5")
            Me.columnRUB41P1 = MyBase.Columns("RUB41P1")
            Me.columnRUB42P1 = MyBase.Columns("RUB42P1")
            Me.columnRUB43P1 = MyBase.Columns("RUB43P1")
            Me.columnRUB44P1 = MyBase.Columns("RUB44P1")
            Me.columnRUB45P1 = MyBase.Columns("RUB45P1")
            Me.columnRUB46P1 = MyBase.Columns("RUB46P1")
            Me.columnRUB47P1 = MyBase.Columns("RUB47P1")
            Me.columnSifraAkciza = MyBase.Columns("SifraAkciza")
            Me.columnMRN = MyBase.Columns("MRN")
            Me.columnSpecEUR = MyBase.Columns("SpecEUR")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnBrojDeklaracije = New Global.System.Data.DataColumn("BrojDeklaracije", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojDeklaracije)
            Me.columnRedniBroj = New Global.System.Data.DataColumn("RedniBroj", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRedniBroj)
            Me.columnSpecifikacijaIsprava = New Global.System.Data.DataColumn("SpecifikacijaIsprava", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecifikacijaIsprava)
            Me.columnSpecifikacijaR44 = New Global.System.Data.DataColumn("SpecifikacijaR44", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecifikacijaR44)
            Me.columnStopaCarine = New Global.System.Data.DataColumn("StopaCarine", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStopaCarine)
            Me.columnStopaPoreza = New Global.System.Data.DataColumn("StopaPoreza", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStopaPoreza)
            Me.columnRUB31P1 = New Global.System.Data.DataColumn("RUB31P1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB31P1)
            Me.columnRUB31P2 = New Global.System.Data.DataColumn("RUB31P2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB31P2)
            Me.columnRUB31P3 = New Global.System.Data.DataColumn("RUB31P3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB31P3)
            Me.columnRUB31P4 = New Global.System.Data.DataColumn("RUB31P4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB31P4)
            Me.columnRUB33P1 = New Global.System.Data.DataColumn("RUB33P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB33P1)
            Me.columnRUB33P2 = New Global.System.Data.DataColumn("RUB33P2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB33P2)
            Me.columnRUB33P3 = New Global.System.Data.DataColumn("RUB33P3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB33P3)
            Me.columnRUB33P4I = New Global.System.Data.DataColumn("RUB33P4I", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB33P4I)
            Me.columnRUB33P4II = New Global.System.Data.DataColumn("RUB33P4II", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB33P4II)
            Me.columnRUB33P5I = New Global.System.Data.DataColumn("RUB33P5I", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB33P5I)
            Me.columnRUB33P5II = New Global.System.Data.DataColumn("RUB33P5II", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB33P5II)
            Me.columnRUB34P1 = New Global.System.Data.DataColumn("RUB34P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB34P1)
            Me.columnRUB35P1 = New Global.System.Data.DataColumn("RUB35P1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB35P1)
            Me.columnRUB36P1 = New Global.System.Data.DataColumn("RUB36P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB36P1)
            Me.columnRUB37P1I = New Global.System.Data.DataColumn("RUB37P1I", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB37P1I)
            Me.columnRUB37P1II = New Global.System.Data.DataColumn("RUB37P1II", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB37P1II)
            Me.columnRUB37P2 = New Global.System.Data.DataColumn("RUB37P2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB37P2)
            Me.columnRUB38P1 = New Global.System.Data.DataColumn("RUB38P1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB38P1)
            Me.columnRUB39P1 = New Global.System.Data.DataColumn("RUB39P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB39P1)
            Me.columnRUB39P2 = New Global.System.Data.DataColumn("RUB39P2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB39P2)
            Me.columnRUB40P1 = New Global.System.Data.DataColumn("RUB40P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB40P1)
            Me.columnRUB40P2 = New Global.System.Data.DataColumn("RUB40P2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB40P2)
            Me.columnRUB40P3 = New Global.System.Data.DataColumn("RUB40P3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB40P3)
            Me.columnRUB40P4 = New Global.System.Data.DataColumn("RUB40P4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB40P4)
            Me.columnRUB40P5 = New Global.System.Data.DataColumn("RUB40P5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB40P5)
            Me.columnRUB41P1 = New Global.System.Data.DataColumn("RUB41P1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB41P1)
            Me.columnRUB42P1 = New Global.System.Data.DataColumn("RUB42P1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB42P1)
            Me.columnRUB43P1 = New Global.System.Data.DataColumn("RUB43P1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB43P1)
            Me.columnRUB44P1 = New Global.System.Data.DataColumn("RUB44P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB44P1)
            Me.columnRUB45P1 = New Global.System.Data.DataColumn("RUB45P1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB45P1)
            Me.columnRUB46P1 = New Global.System.Data.DataColumn("RUB46P1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB46P1)
            Me.columnRUB47P1 = New Global.System.Data.DataColumn("RUB47P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB47P1)
            Me.columnSifraAkciza = New Global.System.Data.DataColumn("SifraAkciza", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSifraAkciza)
            Me.columnMRN = New Global.System.Data.DataColumn("MRN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMRN)
            Me.columnSpecEUR = New Global.System.Data.DataColumn("SpecEUR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecEUR)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("DSDeklaracijaKey3", New Global.System.Data.DataColumn() {Me.columnBrojDeklaracije, Me.columnRedniBroj}, true))
            Me.columnBrojDeklaracije.AllowDBNull = false
            Me.columnRedniBroj.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewDeklaracijaNaimenovanjeRow() As DeklaracijaNaimenovanjeRow
            Return CType(Me.NewRow,DeklaracijaNaimenovanjeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DeklaracijaNaimenovanjeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DeklaracijaNaimenovanjeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DeklaracijaNaimenovanjeRowChangedEvent) Is Nothing) Then
                RaiseEvent DeklaracijaNaimenovanjeRowChanged(Me, New DeklaracijaNaimenovanjeRowChangeEvent(CType(e.Row,DeklaracijaNaimenovanjeRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
