Partial Public Class DSDeklaracijaERP
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DCVBISDataTable
        Inherits Global.System.Data.TypedTableBase(Of DCVBISRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB22P3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB22P3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB23P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB23P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB23P2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB23P2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB23P3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB23P3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB24P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB24P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB24P2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB24P2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB24P3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB24P3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUBRedniBrojColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUBRedniBroj
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUBIznosValutaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUBIznosValuta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUBKursValutaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUBKursValuta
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DCVBISRow
            Get
                Return CType(Me.Rows(index),DCVBISRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddDCVBISRow(ByVal row As DCVBISRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddDCVBISRow( _
                    ByVal BrojDokumenta As String,  _
                    ByVal RedniBroj As Integer,  _
                    ByVal RUBSB2 As String,  _
                    ByVal RUBNP1 As Integer,  _
                    ByVal RUBNP2 As Integer,  _
                    ByVal RUBNP3 As Integer,  _
                    ByVal RUB11A1 As Decimal,  _
                    ByVal RUB11A2 As Decimal,  _
                    ByVal RUB11A3 As Decimal,  _
                    ByVal RUB11B1 As Decimal,  _
                    ByVal RUB11B2 As Decimal,  _
                    ByVal RUB11B3 As Decimal,  _
                    ByVal RUB11C1 As Decimal,  _
                    ByVal RUB11C2 As Decimal,  _
                    ByVal RUB11C3 As Decimal,  _
                    ByVal RUB12P1 As Decimal,  _
                    ByVal RUB12P2 As Decimal,  _
                    ByVal RUB12P3 As Decimal,  _
                    ByVal RUB13A1 As Decimal,  _
                    ByVal RUB13A2 As Decimal,  _
                    ByVal RUB13A3 As Decimal,  _
                    ByVal RUB13B1 As Decimal,  _
                    ByVal RUB13B2 As Decimal,  _
                    ByVal RUB13B3 As Decimal,  _
                    ByVal RUB13C1 As Decimal,  _
                    ByVal RUB13C2 As Decimal,  _
                    ByVal RUB13C3 As Decimal,  _
                    ByVal RUB14A1 As Decimal,  _
                    ByVal RUB14A2 As Decimal,  _
                    ByVal RUB14A3 As Decimal,  _
                    ByVal RUB14B1 As Decimal,  _
                    ByVal RUB14B2 As Decimal,  _
                    ByVal RUB14B3 As Decimal,  _
                    ByVal RUB14C1 As Decimal,  _
                    ByVal RUB14C2 As Decimal,  _
                    ByVal RUB14C3 As Decimal,  _
                    ByVal RUB14D1 As Decimal,  _
                    ByVal RUB14D2 As Decimal,  _
                    ByVal RUB14D3 As Decimal,  _
                    ByVal RUB15P1 As Decimal,  _
                    ByVal RUB15P2 As Decimal,  _
                    ByVal RUB15P3 As Decimal,  _
                    ByVal RUB16P1 As Decimal,  _
                    ByVal RUB16P2 As Decimal,  _
                    ByVal RUB16P3 As Decimal,  _
                    ByVal RUB17P1 As String,  _
                    ByVal RUB17A1 As Decimal,  _
                    ByVal RUB17A2 As Decimal,  _
                    ByVal RUB17A3 As Decimal,  _
                    ByVal RUB17B1 As Decimal,  _
                    ByVal RUB17B2 As Decimal,  _
                    ByVal RUB17B3 As Decimal,  _
                    ByVal RUB17C1 As Decimal,  _
                    ByVal RUB17C2 As Decimal,  _
                    ByVal RUB17C3 As Decimal,  _
                    ByVal RUB18P1 As Decimal,  _
                    ByVal RUB18P2 As Decimal,  _
                    ByVal RUB18P3 As Decimal,  _
                    ByVal RUB19P1 As Decimal,  _
                    ByVal RUB19P2 As Decimal,  _
                    ByVal RUB19P3 As Decimal,  _
                    ByVal RUB20P1 As Decimal,  _
                    ByVal RUB20P2 As Decimal,  _
                    ByVal RUB20P3 As Decimal,  _
                    ByVal RUB21N1 As String,  _
                    ByVal RUB21P1 As Decimal,  _
                    ByVal RUB21P2 As Decimal,  _
                    ByVal RUB21P3 As Decimal,  _
                    ByVal RUB22P1 As Decimal,  _
                    ByVal RUB22P2 As Decimal,  _
                    ByVal RUB22P3 As Decimal,  _
                    ByVal RUB23P1 As Decimal,  _
                    ByVal RUB23P2 As Decimal,  _
                    ByVal RUB23P3 As Decimal,  _
                    ByVal RUB24P1 As Decimal,  _
                    ByVal RUB24P2 As Decimal,  _
                    ByVal RUB24P3 As Decimal,  _
                    ByVal RUBRedniBroj As String,  _
                    ByVal RUBIznosValuta As String,  _
                    ByVal RUBKursValuta As String) As DCVBISRow
            Dim rowDCVBISRow As DCVBISRow = CType(Me.NewRow,DCVBISRow)
            Dim columnValuesArray() As Object = New Object() {BrojDokumenta, RedniBroj, RUBSB2, RUBNP1, RUBNP2, RUBNP3, RUB11A1, RUB11A2, RUB11A3, RUB11B1, RUB11B2, RUB11B3, RUB11C1, RUB11C2, RUB11C3, RUB12P1, RUB12P2, RUB12P3, RUB13A1, RUB13A2, RUB13A3, RUB13B1, RUB13B2, RUB13B3, RUB13C1, RUB13C2, RUB13C3, RUB14A1, RUB14A2, RUB14A3, RUB14B1, RUB14B2, RUB14B3, RUB14C1, RUB14C2, RUB14C3, RUB14D1, RUB14D2, RUB14D3, RUB15P1, RUB15P2, RUB15P3, RUB16P1, RUB16P2, RUB16P3, RUB17P1, RUB17A1, RUB17A2, RUB17A3, RUB17B1, RUB17B2, RUB17B3, RUB17C1, RUB17C2, RUB17C3, RUB18P1, RUB18P2, RUB18P3, RUB19P1, RUB19P2, RUB19P3, RUB20P1, RUB20P2, RUB20P3, RUB21N1, RUB21P1, RUB21P2, RUB21P3, RUB22P1, RUB22P2, RUB22P3, RUB23P1, RUB23P2, RUB23P3, RUB24P1, RUB24P2, RUB24P3, RUBRedniBroj, RUBIznosValuta, RUBKursValuta}
            rowDCVBISRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDCVBISRow)
            Return rowDCVBISRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByBrojDokumentaRedniBroj(ByVal BrojDokumenta As String, ByVal RedniBroj As Integer) As DCVBISRow
            Return CType(Me.Rows.Find(New Object() {BrojDokumenta, RedniBroj}),DCVBISRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DCVBISDataTable = CType(MyBase.Clone,DCVBISDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DCVBISDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnBrojDokumenta = MyBase.Columns("BrojDokumenta")
            Me.columnRedniBroj = MyBase.Columns("RedniBroj")
            Me.columnRUBSB2 = MyBase.Columns("RUBSB2")
            Me.columnRUBNP1 = MyBase.Columns("RUBNP1")
            Me.columnRUBNP2 = MyBase.Columns("RUBNP2")
            Me.columnRUBNP3 = MyBase.Columns("RUBNP3")
            Me.columnRUB11A1 = MyBase.Columns("RUB11A1")
            Me.columnRUB11A2 = MyBase.Columns("RUB11A2")
            Me.columnRUB11A3 = MyBase.Columns("RUB11A3")
            Me.columnRUB11B1 = MyBase.Columns("RUB11B1")
            Me.columnRUB11B2 = MyBase.Columns("RUB11B2")
            Me.columnRUB11B3 = MyBase.Columns("RUB11B3")
            Me.columnRUB11C1 = MyBase.Columns("RUB11C1")
            Me.columnRUB11C2 = MyBase.Columns("RUB11C2")
            Me.columnRUB11C3 = MyBase.Columns("RUB11C3")
            Me.columnRUB12P1 = MyBase.Columns("RUB12P1")
            Me.columnRUB12P2 = MyBase.Columns("RUB12P2")
            Me.columnRUB12P3 = MyBase.Columns("RUB12P3")
            Me.columnRUB13A1 = MyBase.Columns("RUB13A1")
            Me.columnRUB13A2 = MyBase.Columns("RUB13A2")
            Me.columnRUB13A3 = MyBase.Columns("RUB13A3")
            Me.columnRUB13B1 = MyBase.Columns("RUB13B1")
            Me.columnRUB13B2 = MyBase.Columns("RUB13B2")
            Me.columnRUB13B3 = MyBase.Columns("RUB13B3")
            Me.columnRUB13C1 = MyBase.Columns("RUB13C1")
            Me.columnRUB13C2 = MyBase.Columns("RUB13C2")
            Me.columnRUB13C3 = MyBase.Columns("RUB13C3")
            Me.columnRUB14A1 = MyBase.Columns("RUB14A1")
            Me.columnRUB14A2 = MyBase.Columns("RUB14A2")
            Me.columnRUB14A3 = MyBase.Columns("RUB14A3")
            Me.columnRUB14B1 = MyBase.Columns("RUB14B1")
            Me.columnRUB14B2 = MyBase.Columns("RUB14B2")
            Me.columnRUB14B3 = MyBase.Columns("RUB14B3")
            Me.columnRUB14C1 = MyBase.Columns("RUB14C1")
            Me.columnRUB14C2 = MyBase.Columns("RUB14C2")
            Me.columnRUB14C3 = MyBase.Columns("RUB14C3")
            Me.columnRUB14D1 = MyBase.Columns("RUB14D1")
            Me.columnRUB14D2 = MyBase.Columns("RUB14D2")
            Me.columnRUB14D3 = MyBase.Columns("RUB14D3")
            Me.columnRUB15P1 = MyBase.Columns("RUB15P1")
            Me.columnRUB15P2 = MyBase.Columns("RUB15P2")
            Me.columnRUB15P3 = MyBase.Columns("RUB15P3")
            Me.columnRUB16P1 = MyBase.Columns("RUB16P1")
            Me.columnRUB16P2 = MyBase.Columns("RUB16P2")
            Me.columnRUB16P3 = MyBase.Columns("RUB16P3")
            Me.columnRUB17P1 = MyBase.Columns("RUB17P1")
            Me.columnRUB17A1 = MyBase.Columns("RUB17A1")
            Me.columnRUB17A2 = MyBase.Columns("RUB17A2")
            Me.columnRUB17A3 = MyBase.Columns("RUB17A3")
            Me.columnRUB17B1 = MyBase.Columns("RUB17B1")
            Me.columnRUB17B2 = MyBase.Columns("RUB17B2")
            Me.columnRUB17B3 = MyBase.Columns("RUB17B3")
            Me.columnRUB17C1 = MyBase.Columns("RUB17C1")
            Me.columnRUB17C2 = MyBase.Columns("RUB17C2")
            Me.columnRUB17C3 = MyBase.Columns("RUB17C3")
            Me.columnRUB18P1 = MyBase.Columns("RUB18P1")
            Me.columnRUB18P2 = MyBase.Columns("RUB18P2")
            Me.columnRUB18P3 = MyBase.Columns("RUB18P3")
            Me.columnRUB19P1 = MyBase.Columns("RUB19P1")
            Me.columnRUB19P2 = MyBase.Columns("RUB19P2")
            Me.columnRUB19P3 = MyBase.Columns("RUB19P3")
            Me.columnRUB20P1 = MyBase.Columns("RUB20P1")
            Me.columnRUB20P2 = MyBase.Columns("RUB20P2")
            Me.columnRUB20P3 = MyBase.Columns("RUB20P3")
            Me.columnRUB21N1 = MyBase.Columns("RUB21N1")
            Me.columnRUB21P1 = MyBase.Columns("RUB21P1")
            Me.columnRUB21P2 = MyBase.Columns("RUB21P2")
            Me.columnRUB21P3 = MyBase.Columns("RUB21P3")
            Me.columnRUB22P1 = MyBase.Columns("RUB22P1")
            Me.columnRUB22P2 = MyBase.Columns("RUB22P2")
            Me.columnRUB22P3 = MyBase.Columns("RUB22P3")
            Me.columnRUB23P1 = MyBase.Columns("RUB23P1")
            Me.columnRUB23P2 = MyBase.Columns("RUB23P2")
            Me.columnRUB23P3 = MyBase.Columns("RUB23P3")
            Me.columnRUB24P1 = MyBase.Columns("RUB24P1")
            Me.columnRUB24P2 = MyBase.Columns("RUB24P2")
            Me.columnRUB24P3 = MyBase.Columns("RUB24P3")
            Me.columnRUBRedniBroj = MyBase.Columns("RUBRedniBroj")
            Me.columnRUBIznosValuta = MyBase.Columns("RUBIznosValuta")
            Me.columnRUBKursValuta = MyBase.Columns("RUBKursValuta")
        End Sub
        
    End Class
    
End Class
