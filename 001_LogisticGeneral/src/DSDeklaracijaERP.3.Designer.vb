Option Strict Off
Option Explicit On

Partial Public Class DSDeklaracijaERP
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DeklaracijaDataTable
        Inherits Global.System.Data.TypedTableBase(Of DeklaracijaRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB24P2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB24P2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB25P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB25P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB26P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB26P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB27P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB27P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB28P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB28P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB28P2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB28P2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB29P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB29P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB30P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB30P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB48P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB48P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB48P2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB48P2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB48P3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB48P3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB48P4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB48P4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB48P5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB48P5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB49P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB49P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB49P2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB49P2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB49P3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB49P3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB49P4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB49P4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB50P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB50P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB50P2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB50P2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB50P3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB50P3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB50P4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB50P4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB50P5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB50P5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB50P6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB50P6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB51P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB51P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB51P2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB51P2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB51P3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB51P3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB51P4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB51P4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB51P5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB51P5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB51P6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB51P6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB52P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB52P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB52P2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB52P2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB52P3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB52P3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB52P4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB52P4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB53P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB53P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB54P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB54P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB54P2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB54P2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB54P3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB54P3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUB54P4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUB54P4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUBAP1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUBAP1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUBAP2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUBAP2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUBAP3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUBAP3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUBCP1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUBCP1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUBCP2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUBCP2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUBCP3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUBCP3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUBDJP1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUBDJP1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUBDJP2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUBDJP2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUBDJP3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUBDJP3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUBDJP4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUBDJP4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUBDJP5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUBDJP5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RUBBP1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUBBP1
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NAPBrojKontrolnikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAPBrojKontrolnik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AutorizovanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutorizovan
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DeklaracijaRow
            Get
                Return CType(Me.Rows(index),DeklaracijaRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddDeklaracijaRow(ByVal row As DeklaracijaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddDeklaracijaRow( _
                    ByVal BrojDokumenta As String,  _
                    ByVal BrojOriginalDokumenta As String,  _
                    ByVal OrgJedID As String,  _
                    ByVal KorisnikID As String,  _
                    ByVal TipDokumenta As Byte,  _
                    ByVal EPDStatus As Integer,  _
                    ByVal EPDUpdate As Byte,  _
                    ByVal ERPStatus As Integer,  _
                    ByVal VrstaDokumentaID As Integer,  _
                    ByVal Datum As Date,  _
                    ByVal Datum2 As Date,  _
                    ByVal Pozicija As String,  _
                    ByVal Opis As String,  _
                    ByVal Postupak As Integer,  _
                    ByVal SpecifikacijaVozila As Byte,  _
                    ByVal SpisakPosiljke As Boolean,  _
                    ByVal Napomena As String,  _
                    ByVal CarinskaOznaka As String,  _
                    ByVal RUB1P1 As String,  _
                    ByVal RUB1P2 As String,  _
                    ByVal RUB1P3 As String,  _
                    ByVal RUB1P4 As String,  _
                    ByVal RUB2P1 As String,  _
                    ByVal RUB2P2 As String,  _
                    ByVal RUB2P3 As String,  _
                    ByVal RUB2P4 As String,  _
                    ByVal RUB2P5 As String,  _
                    ByVal RUB3P1 As Integer,  _
                    ByVal RUB3P2 As Integer,  _
                    ByVal RUB4P1 As String,  _
                    ByVal RUB5P1 As Integer,  _
                    ByVal RUB6P1 As Integer,  _
                    ByVal RUB7P1 As String,  _
                    ByVal RUB7P2 As String,  _
                    ByVal RUB8P1 As String,  _
                    ByVal RUB8P2 As String,  _
                    ByVal RUB8P3 As String,  _
                    ByVal RUB8P4 As String,  _
                    ByVal RUB8P5 As String,  _
                    ByVal RUB9P1 As String,  _
                    ByVal RUB10P1 As String,  _
                    ByVal RUB10P2 As String,  _
                    ByVal RUB11P1 As String,  _
                    ByVal RUB12P1 As String,  _
                    ByVal RUB13P1 As String,  _
                    ByVal RUB14P1 As String,  _
                    ByVal RUB14P2 As String,  _
                    ByVal RUB14P3 As String,  _
                    ByVal RUB14P4 As String,  _
                    ByVal RUB14P5 As String,  _
                    ByVal RUB14PP As String,  _
                    ByVal RUB15P1 As String,  _
                    ByVal RUB15P2 As String,  _
                    ByVal RUB15P3 As String,  _
                    ByVal RUB16P1 As String,  _
                    ByVal RUB16P2 As String,  _
                    ByVal RUB17P1 As String,  _
                    ByVal RUB17P2 As String,  _
                    ByVal RUB17P3 As String,  _
                    ByVal RUB18P1 As String,  _
                    ByVal RUB18P2 As String,  _
                    ByVal RUB18P3 As String,  _
                    ByVal RUB19P1 As Byte,  _
                    ByVal RUB20P1 As String,  _
                    ByVal RUB20P2 As String,  _
                    ByVal RUB20P3 As String,  _
                    ByVal RUB21P1 As String,  _
                    ByVal RUB21P2 As String,  _
                    ByVal RUB21P3 As String,  _
                    ByVal RUB22P1 As String,  _
                    ByVal RUB22P2 As Decimal,  _
                    ByVal RUB23P1 As Decimal,  _
                    ByVal RUB24P1 As String,  _
                    ByVal RUB24P2 As String,  _
                    ByVal RUB25P1 As String,  _
                    ByVal RUB26P1 As String,  _
                    ByVal RUB27P1 As String,  _
                    ByVal RUB28P1 As String,  _
                    ByVal RUB28P2 As String,  _
                    ByVal RUB29P1 As String,  _
                    ByVal RUB30P1 As String,  _
                    ByVal RUB48P1 As String,  _
                    ByVal RUB48P2 As String,  _
                    ByVal RUB48P3 As String,  _
                    ByVal RUB48P4 As String,  _
                    ByVal RUB48P5 As String,  _
                    ByVal RUB49P1 As String,  _
                    ByVal RUB49P2 As String,  _
                    ByVal RUB49P3 As String,  _
                    ByVal RUB49P4 As String,  _
                    ByVal RUB50P1 As String,  _
                    ByVal RUB50P2 As String,  _
                    ByVal RUB50P3 As String,  _
                    ByVal RUB50P4 As String,  _
                    ByVal RUB50P5 As String,  _
                    ByVal RUB50P6 As String,  _
                    ByVal RUB51P1 As String,  _
                    ByVal RUB51P2 As String,  _
                    ByVal RUB51P3 As String,  _
                    ByVal RUB51P4 As String,  _
                    ByVal RUB51P5 As String,  _
                    ByVal RUB51P6 As String,  _
                    ByVal RUB52P1 As String,  _
                    ByVal RUB52P2 As String,  _
                    ByVal RUB52P3 As String,  _
                    ByVal RUB52P4 As String,  _
                    ByVal RUB53P1 As String,  _
                    ByVal RUB54P1 As String,  _
                    ByVal RUB54P2 As String,  _
                    ByVal RUB54P3 As String,  _
                    ByVal RUB54P4 As String,  _
                    ByVal RUBAP1 As String,  _
                    ByVal RUBAP2 As String,  _
                    ByVal RUBAP3 As String,  _
                    ByVal RUBCP1 As String,  _
                    ByVal RUBCP2 As String,  _
                    ByVal RUBCP3 As String,  _
                    ByVal RUBDJP1 As String,  _
                    ByVal RUBDJP2 As String,  _
                    ByVal RUBDJP3 As Integer,  _
                    ByVal RUBDJP4 As String,  _
                    ByVal RUBDJP5 As String,  _
                    ByVal RUBBP1 As String,  _
                    ByVal Izmena() As Byte,  _
                    ByVal NAPBrojKontrolnik As String,  _
                    ByVal Autorizovan As Integer) As DeklaracijaRow
            Dim rowDeklaracijaRow As DeklaracijaRow = CType(Me.NewRow,DeklaracijaRow)
            Dim columnValuesArray() As Object = New Object() {BrojDokumenta, BrojOriginalDokumenta, OrgJedID, KorisnikID, TipDokumenta, EPDStatus, EPDUpdate, ERPStatus, VrstaDokumentaID, Datum, Datum2, Pozicija, Opis, Postupak, SpecifikacijaVozila, SpisakPosiljke, Napomena, CarinskaOznaka, RUB1P1, RUB1P2, RUB1P3, RUB1P4, RUB2P1, RUB2P2, RUB2P3, RUB2P4, RUB2P5, RUB3P1, RUB3P2, RUB4P1, RUB5P1, RUB6P1, RUB7P1, RUB7P2, RUB8P1, RUB8P2, RUB8P3, RUB8P4, RUB8P5, RUB9P1, RUB10P1, RUB10P2, RUB11P1, RUB12P1, RUB13P1, RUB14P1, RUB14P2, RUB14P3, RUB14P4, RUB14P5, RUB14PP, RUB15P1, RUB15P2, RUB15P3, RUB16P1, RUB16P2, RUB17P1, RUB17P2, RUB17P3, RUB18P1, RUB18P2, RUB18P3, RUB19P1, RUB20P1, RUB20P2, RUB20P3, RUB21P1, RUB21P2, RUB21P3, RUB22P1, RUB22P2, RUB23P1, RUB24P1, RUB24P2, RUB25P1, RUB26P1, RUB27P1, RUB28P1, RUB28P2, RUB29P1, RUB30P1, RUB48P1, RUB48P2, RUB48P3, RUB48P4, RUB48P5, RUB49P1, RUB49P2, RUB49P3, RUB49P4, RUB50P1, RUB50P2, RUB50P3, RUB50P4, RUB50P5, RUB50P6, RUB51P1, RUB51P2, RUB51P3, RUB51P4, RUB51P5, RUB51P6, RUB52P1, RUB52P2, RUB52P3, RUB52P4, RUB53P1, RUB54P1, RUB54P2, RUB54P3, RUB54P4, RUBAP1, RUBAP2, RUBAP3, RUBCP1, RUBCP2, RUBCP3, RUBDJP1, RUBDJP2, RUBDJP3, RUBDJP4, RUBDJP5, RUBBP1, Izmena, NAPBrojKontrolnik, Autorizovan}
            rowDeklaracijaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDeklaracijaRow)
            Return rowDeklaracijaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByBrojDokumenta(ByVal BrojDokumenta As String) As DeklaracijaRow
            Return CType(Me.Rows.Find(New Object() {BrojDokumenta}),DeklaracijaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DeklaracijaDataTable = CType(MyBase.Clone,DeklaracijaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DeklaracijaDataTable()
        End Function
        
    End Class
    
End Class
