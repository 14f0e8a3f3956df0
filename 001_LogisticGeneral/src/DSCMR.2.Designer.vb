Partial Public Class DSCMR
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CMRDataTable
        Inherits Global.System.Data.TypedTableBase(Of CMRRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUBRAZP1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUBRAZP1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUBRAZP2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUBRAZP2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUBBRP1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUBBRP1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUBBRP2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUBBRP2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUBSLP1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUBSLP1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUBSLP2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUBSLP2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUBADRP1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUBADRP1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUBADRP2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUBADRP2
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
        Public ReadOnly Property RUB16P3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB16P3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB16P4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB16P4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB16P5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB16P5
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
        Public ReadOnly Property RUB17P4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB17P4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB17P5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB17P5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB18P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB18P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB18P2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB18P2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB18P3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB18P3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB19P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB19P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB20P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB20P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB20P2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB20P2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB20P3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB20P3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB20P4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB20P4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB20P5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB20P5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB20P6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB20P6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB20P7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB20P7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB20P8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB20P8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB20P9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB20P9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB20P10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB20P10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB20P11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB20P11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB20P12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB20P12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB20P13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB20P13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB20P14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB20P14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB20P15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB20P15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB20P16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB20P16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB20P17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB20P17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB20P18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB20P18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB20P19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB20P19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB20P20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB20P20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB20P21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB20P21
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB20P22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB20P22
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB20P23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB20P23
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB20P24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB20P24
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB21P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB21P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB21P2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB21P2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB22P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB22P1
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
        Public ReadOnly Property RUBCMRP1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUBCMRP1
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CMRRow
            Get
                Return CType(Me.Rows(index),CMRRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddCMRRow(ByVal row As CMRRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddCMRRow( _
                    ByVal BrojDokumenta As String,  _
                    ByVal BrojOriginalDokumenta As String,  _
                    ByVal OrgJedID As String,  _
                    ByVal KorisnikID As String,  _
                    ByVal TipDokumenta As Byte,  _
                    ByVal EPDStatus As Integer,  _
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
                    ByVal RUB1P5 As String,  _
                    ByVal RUB1P6 As String,  _
                    ByVal RUB1P7 As String,  _
                    ByVal RUB2P1 As String,  _
                    ByVal RUB2P2 As String,  _
                    ByVal RUB2P3 As String,  _
                    ByVal RUB2P4 As String,  _
                    ByVal RUB2P5 As String,  _
                    ByVal RUB3P1 As String,  _
                    ByVal RUB3P2 As String,  _
                    ByVal RUB3P3 As String,  _
                    ByVal RUB3P4 As String,  _
                    ByVal RUB3P5 As String,  _
                    ByVal RUB4P1 As String,  _
                    ByVal RUB4P2 As String,  _
                    ByVal RUB5P1 As String,  _
                    ByVal RUB6P1 As String,  _
                    ByVal RUB7P1 As String,  _
                    ByVal RUB8P1 As String,  _
                    ByVal RUB9P1 As String,  _
                    ByVal RUB10P1 As String,  _
                    ByVal RUB11P1 As String,  _
                    ByVal RUB12P1 As String,  _
                    ByVal RUBRAZP1 As String,  _
                    ByVal RUBRAZP2 As String,  _
                    ByVal RUBBRP1 As String,  _
                    ByVal RUBBRP2 As String,  _
                    ByVal RUBSLP1 As String,  _
                    ByVal RUBSLP2 As String,  _
                    ByVal RUBADRP1 As String,  _
                    ByVal RUBADRP2 As String,  _
                    ByVal RUB13P1 As String,  _
                    ByVal RUB14P1 As String,  _
                    ByVal RUB14P2 As String,  _
                    ByVal RUB15P1 As String,  _
                    ByVal RUB15P2 As String,  _
                    ByVal RUB16P1 As String,  _
                    ByVal RUB16P2 As String,  _
                    ByVal RUB16P3 As String,  _
                    ByVal RUB16P4 As String,  _
                    ByVal RUB16P5 As String,  _
                    ByVal RUB17P1 As String,  _
                    ByVal RUB17P2 As String,  _
                    ByVal RUB17P3 As String,  _
                    ByVal RUB17P4 As String,  _
                    ByVal RUB17P5 As String,  _
                    ByVal RUB18P1 As String,  _
                    ByVal RUB18P2 As String,  _
                    ByVal RUB18P3 As String,  _
                    ByVal RUB19P1 As String,  _
                    ByVal RUB20P1 As String,  _
                    ByVal RUB20P2 As String,  _
                    ByVal RUB20P3 As String,  _
                    ByVal RUB20P4 As String,  _
                    ByVal RUB20P5 As String,  _
                    ByVal RUB20P6 As String,  _
                    ByVal RUB20P7 As String,  _
                    ByVal RUB20P8 As String,  _
                    ByVal RUB20P9 As String,  _
                    ByVal RUB20P10 As String,  _
                    ByVal RUB20P11 As String,  _
                    ByVal RUB20P12 As String,  _
                    ByVal RUB20P13 As String,  _
                    ByVal RUB20P14 As String,  _
                    ByVal RUB20P15 As String,  _
                    ByVal RUB20P16 As String,  _
                    ByVal RUB20P17 As String,  _
                    ByVal RUB20P18 As String,  _
                    ByVal RUB20P19 As String,  _
                    ByVal RUB20P20 As String,  _
                    ByVal RUB20P21 As String,  _
                    ByVal RUB20P22 As String,  _
                    ByVal RUB20P23 As String,  _
                    ByVal RUB20P24 As String,  _
                    ByVal RUB21P1 As String,  _
                    ByVal RUB21P2 As String,  _
                    ByVal RUB22P1 As String,  _
                    ByVal RUB23P1 As String,  _
                    ByVal RUB24P1 As String,  _
                    ByVal RUB24P2 As String,  _
                    ByVal RUBCMRP1 As String,  _
                    ByVal RUB24P3 As String,  _
                    ByVal Izmena() As Byte) As CMRRow
            Dim rowCMRRow As CMRRow = CType(Me.NewRow,CMRRow)
            Dim columnValuesArray() As Object = New Object() {BrojDokumenta, BrojOriginalDokumenta, OrgJedID, KorisnikID, TipDokumenta, EPDStatus, VrstaDokumentaID, Datum, Datum2, Pozicija, Opis, Postupak, Napomena, RUB1P1, RUB1P2, RUB1P3, RUB1P4, RUB1P5, RUB1P6, RUB1P7, RUB2P1, RUB2P2, RUB2P3, RUB2P4, RUB2P5, RUB3P1, RUB3P2, RUB3P3, RUB3P4, RUB3P5, RUB4P1, RUB4P2, RUB5P1, RUB6P1, RUB7P1, RUB8P1, RUB9P1, RUB10P1, RUB11P1, RUB12P1, RUBRAZP1, RUBRAZP2, RUBBRP1, RUBBRP2, RUBSLP1, RUBSLP2, RUBADRP1, RUBADRP2, RUB13P1, RUB14P1, RUB14P2, RUB15P1, RUB15P2, RUB16P1, RUB16P2, RUB16P3, RUB16P4, RUB16P5, RUB17P1, RUB17P2, RUB17P3, RUB17P4, RUB17P5, RUB18P1, RUB18P2, RUB18P3, RUB19P1, RUB20P1, RUB20P2, RUB20P3, RUB20P4, RUB20P5, RUB20P6, RUB20P7, RUB20P8, RUB20P9, RUB20P10, RUB20P11, RUB20P12, RUB20P13, RUB20P14, RUB20P15, RUB20P16, RUB20P17, RUB20P18, RUB20P19, RUB20P20, RUB20P21, RUB20P22, RUB20P23, RUB20P24, RUB21P1, RUB21P2, RUB22P1, RUB23P1, RUB24P1, RUB24P2, RUBCMRP1, RUB24P3, Izmena}
            rowCMRRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCMRRow)
            Return rowCMRRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByBrojDokumenta(ByVal BrojDokumenta As String) As CMRRow
            Return CType(Me.Rows.Find(New Object() {BrojDokumenta}),CMRRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CMRDataTable = CType(MyBase.Clone,CMRDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CMRDataTable()
        End Function
        
    End Class
    
End Class
