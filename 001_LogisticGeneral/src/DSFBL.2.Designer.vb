Option Strict Off
Option Explicit On

Partial Public Class DSFBL
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FBLDataTable
        Inherits Global.System.Data.TypedTableBase(Of FBLRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property R7P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnR7P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property R8P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnR8P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property R10P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnR10P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property R10P2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnR10P2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property R10P3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnR10P3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property R10P4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnR10P4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property R10P5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnR10P5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property R10P6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnR10P6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property R10P7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnR10P7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property R10P8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnR10P8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property R10P9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnR10P9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property R10P10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnR10P10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property R10P11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnR10P11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property R10P12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnR10P12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property R10P13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnR10P13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property R10P14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnR10P14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property R10P15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnR10P15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property R10P16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnR10P16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property R10P17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnR10P17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property R10P18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnR10P18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property R10P19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnR10P19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property R10P20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnR10P20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property R11P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnR11P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property R11P2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnR11P2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property R12P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnR12P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property R13P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnR13P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property R14P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnR14P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property R15P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnR15P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property R15P2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnR15P2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property R16P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnR16P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property R17P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnR17P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property R17P2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnR17P2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property R17P3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnR17P3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property R18P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnR18P1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property R18P2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnR18P2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property R18P3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnR18P3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property R18P4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnR18P4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property R18P5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnR18P5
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As FBLRow
            Get
                Return CType(Me.Rows(index),FBLRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddFBLRow(ByVal row As FBLRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddFBLRow( _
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
                    ByVal Izmena() As Byte,  _
                    ByVal R1P1 As String,  _
                    ByVal R1P2 As String,  _
                    ByVal R1P3 As String,  _
                    ByVal R1P4 As String,  _
                    ByVal R1P5 As String,  _
                    ByVal R2P1 As String,  _
                    ByVal R2P2 As String,  _
                    ByVal R2P3 As String,  _
                    ByVal R2P4 As String,  _
                    ByVal R2P5 As String,  _
                    ByVal R3P1 As String,  _
                    ByVal R3P2 As String,  _
                    ByVal R3P3 As String,  _
                    ByVal R3P4 As String,  _
                    ByVal R3P5 As String,  _
                    ByVal R4P1 As String,  _
                    ByVal R4P2 As String,  _
                    ByVal R4P3 As String,  _
                    ByVal R4P4 As String,  _
                    ByVal R4P5 As String,  _
                    ByVal R4P6 As String,  _
                    ByVal R4P7 As String,  _
                    ByVal R4P8 As String,  _
                    ByVal R4P9 As String,  _
                    ByVal R4P10 As String,  _
                    ByVal R4P11 As String,  _
                    ByVal R4P12 As String,  _
                    ByVal R4P13 As String,  _
                    ByVal R5P1 As String,  _
                    ByVal R6P1 As String,  _
                    ByVal R7P1 As String,  _
                    ByVal R8P1 As String,  _
                    ByVal R10P1 As String,  _
                    ByVal R10P2 As String,  _
                    ByVal R10P3 As String,  _
                    ByVal R10P4 As String,  _
                    ByVal R10P5 As String,  _
                    ByVal R10P6 As String,  _
                    ByVal R10P7 As String,  _
                    ByVal R10P8 As String,  _
                    ByVal R10P9 As String,  _
                    ByVal R10P10 As String,  _
                    ByVal R10P11 As String,  _
                    ByVal R10P12 As String,  _
                    ByVal R10P13 As String,  _
                    ByVal R10P14 As String,  _
                    ByVal R10P15 As String,  _
                    ByVal R10P16 As String,  _
                    ByVal R10P17 As String,  _
                    ByVal R10P18 As String,  _
                    ByVal R10P19 As String,  _
                    ByVal R10P20 As String,  _
                    ByVal R11P1 As String,  _
                    ByVal R11P2 As String,  _
                    ByVal R12P1 As String,  _
                    ByVal R13P1 As String,  _
                    ByVal R14P1 As String,  _
                    ByVal R15P1 As String,  _
                    ByVal R15P2 As String,  _
                    ByVal R16P1 As String,  _
                    ByVal R17P1 As String,  _
                    ByVal R17P2 As String,  _
                    ByVal R17P3 As String,  _
                    ByVal R18P1 As String,  _
                    ByVal R18P2 As String,  _
                    ByVal R18P3 As String,  _
                    ByVal R18P4 As String,  _
                    ByVal R18P5 As String) As FBLRow
            Dim rowFBLRow As FBLRow = CType(Me.NewRow,FBLRow)
            Dim columnValuesArray() As Object = New Object() {BrojDokumenta, BrojOriginalDokumenta, OrgJedID, KorisnikID, TipDokumenta, EPDStatus, ERPStatus, VrstaDokumentaID, Datum, Datum2, Pozicija, Opis, Postupak, Napomena, Izmena, R1P1, R1P2, R1P3, R1P4, R1P5, R2P1, R2P2, R2P3, R2P4, R2P5, R3P1, R3P2, R3P3, R3P4, R3P5, R4P1, R4P2, R4P3, R4P4, R4P5, R4P6, R4P7, R4P8, R4P9, R4P10, R4P11, R4P12, R4P13, R5P1, R6P1, R7P1, R8P1, R10P1, R10P2, R10P3, R10P4, R10P5, R10P6, R10P7, R10P8, R10P9, R10P10, R10P11, R10P12, R10P13, R10P14, R10P15, R10P16, R10P17, R10P18, R10P19, R10P20, R11P1, R11P2, R12P1, R13P1, R14P1, R15P1, R15P2, R16P1, R17P1, R17P2, R17P3, R18P1, R18P2, R18P3, R18P4, R18P5}
            rowFBLRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFBLRow)
            Return rowFBLRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByBrojDokumenta(ByVal BrojDokumenta As String) As FBLRow
            Return CType(Me.Rows.Find(New Object() {BrojDokumenta}),FBLRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FBLDataTable = CType(MyBase.Clone,FBLDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FBLDataTable()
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
            Me.columnIzmena = MyBase.Columns("Izmena")
            Me.columnR1P1 = MyBase.Columns("R1P1")
            Me.columnR1P2 = MyBase.Columns("R1P2")
            Me.columnR1P3 = MyBase.Columns("R1P3")
            Me.columnR1P4 = MyBase.Columns("R1P4")
            Me.columnR1P5 = MyBase.Columns("R1P5")
            Me.columnR2P1 = MyBase.Columns("R2P1")
            Me.columnR2P2 = MyBase.Columns("R2P2")
            Me.columnR2P3 = MyBase.Columns("R2P3")
            Me.columnR2P4 = MyBase.Columns("R2P4")
            Me.columnR2P5 = MyBase.Columns("R2P5")
            Me.columnR3P1 = MyBase.Columns("R3P1")
            Me.columnR3P2 = MyBase.Columns("R3P2")
            Me.columnR3P3 = MyBase.Columns("R3P3")
            Me.columnR3P4 = MyBase.Columns("R3P4")
            Me.columnR3P5 = MyBase.Columns("R3P5")
            Me.columnR4P1 = MyBase.Columns("R4P1")
            Me.columnR4P2 = MyBase.Columns("R4P2")
            Me.columnR4P3 = MyBase.Columns("R4P3")
            Me.columnR4P4 = MyBase.Columns("R4P4")
            Me.columnR4P5 = MyBase.Columns("R4P5")
            Me.columnR4P6 = MyBase.Columns("R4P6")
            Me.columnR4P7 = MyBase.Columns("R4P7")
            Me.columnR4P8 = MyBase.Columns("R4P8")
            Me.columnR4P9 = MyBase.Columns("R4P9")
            Me.columnR4P10 = MyBase.Columns("R4P10")
            Me.columnR4P11 = MyBase.Columns("R4P11")
            Me.columnR4P12 = MyBase.Columns("R4P12")
            Me.columnR4P13 = MyBase.Columns("R4P13")
            Me.columnR5P1 = MyBase.Columns("R5P1")
            Me.columnR6P1 = MyBase.Columns("R6P1")
            Me.columnR7P1 = MyBase.Columns("R7P1")
            Me.columnR8P1 = MyBase.Columns("R8P1")
            Me.columnR10P1 = MyBase.Columns("R10P1")
            Me.columnR10P2 = MyBase.Columns("R10P2")
            Me.columnR10P3 = MyBase.Columns("R10P3")
            Me.columnR10P4 = MyBase.Columns("R10P4")
            Me.columnR10P5 = MyBase.Columns("R10P5")
            Me.columnR10P6 = MyBase.Columns("R10P6")
            Me.columnR10P7 = MyBase.Columns("R10P7")
            Me.columnR10P8 = MyBase.Columns("R10P8")
            Me.columnR10P9 = MyBase.Columns("R10P9")
            Me.columnR10P10 = MyBase.Columns("R10P10")
            Me.columnR10P11 = MyBase.Columns("R10P11")
            Me.columnR10P12 = MyBase.Columns("R10P12")
            Me.columnR10P13 = MyBase.Columns("R10P13")
            Me.columnR10P14 = MyBase.Columns("R10P14")
            Me.columnR10P15 = MyBase.Columns("R10P15")
            Me.columnR10P16 = MyBase.Columns("R10P16")
            Me.columnR10P17 = MyBase.Columns("R10P17")
            Me.columnR10P18 = MyBase.Columns("R10P18")
            Me.columnR10P19 = MyBase.Columns("R10P19")
            Me.columnR10P20 = MyBase.Columns("R10P20")
            Me.columnR11P1 = MyBase.Columns("R11P1")
            Me.columnR11P2 = MyBase.Columns("R11P2")
            Me.columnR12P1 = MyBase.Columns("R12P1")
            Me.columnR13P1 = MyBase.Columns("R13P1")
            Me.columnR14P1 = MyBase.Columns("R14P1")
            Me.columnR15P1 = MyBase.Columns("R15P1")
            Me.columnR15P2 = MyBase.Columns("R15P2")
            Me.columnR16P1 = MyBase.Columns("R16P1")
            Me.columnR17P1 = MyBase.Columns("R17P1")
            Me.columnR17P2 = MyBase.Columns("R17P2")
            Me.columnR17P3 = MyBase.Columns("R17P3")
            Me.columnR18P1 = MyBase.Columns("R18P1")
            Me.columnR18P2 = MyBase.Columns("R18P2")
            Me.columnR18P3 = MyBase.Columns("R18P3")
            Me.columnR18P4 = MyBase.Columns("R18P4")
            Me.columnR18P5 = MyBase.Columns("R18P5")
        End Sub
        
    End Class
    
End Class
