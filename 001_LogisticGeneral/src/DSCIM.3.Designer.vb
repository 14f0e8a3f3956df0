Option Strict Off
Option Explicit On

Partial Public Class DSCIM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CIMDataTable
        Inherits Global.System.Data.TypedTableBase(Of CIMRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddCIMRow(ByVal BrojDokumenta As String, ByVal BrojOriginalDokumenta As String, ByVal OrgJedID As String, ByVal KorisnikID As String, ByVal TipDokumenta As Byte, ByVal EPDStatus As Integer, ByVal VrstaDokumentaID As Integer, ByVal Datum As Date, ByVal Datum2 As Date, ByVal Pozicija As String, ByVal Opis As String, ByVal Postupak As Integer, ByVal Napomena As String, ByVal RUB1P1 As String, ByVal RUB1P2 As String, ByVal RUB1P3 As String, ByVal RUB1P4 As String, ByVal RUB1P5 As String, ByVal RUB1P6 As String, ByVal RUB1P7 As String, ByVal RUB1P8 As String, ByVal RUB1P9 As String, ByVal RUB2P1 As String, ByVal RUB3P1 As String, ByVal RUB4P1 As String, ByVal RUB4P2 As String, ByVal RUB4P3 As String, ByVal RUB4P4 As String, ByVal RUB4P5 As String, ByVal RUB4P6 As String, ByVal RUB4P7 As String, ByVal RUB4P8 As String, ByVal RUB4P9 As String, ByVal RUB5P1 As String, ByVal RUB6P1 As String, ByVal RUB7P1 As String, ByVal RUB8P1 As String, ByVal RUB9P1 As String, ByVal RUB10P1 As String, ByVal RUB10P2 As String, ByVal RUB10P3 As String, ByVal RUB11P1 As String, ByVal RUB12P1 As String, ByVal RUB12P2 As String, ByVal RUB12P3 As String, ByVal RUB12P4 As String, ByVal RUB12P5 As String, ByVal RUB12P6 As String, ByVal RUB12P7 As String, ByVal RUB12P8 As String, ByVal RUB13P1 As String, ByVal RUB14P1 As String, ByVal RUB14P2 As String, ByVal RUB15P1 As String, ByVal RUB16P1 As String, ByVal RUB16P2 As String, ByVal RUB16P3 As String, ByVal RUB16P4 As String, ByVal RUB16P5 As String, ByVal RUB16P6 As String, ByVal RUB16P7 As String, ByVal RUB17P1 As String, ByVal RUB18P1 As String, ByVal RUB20P1 As String, ByVal RUB20P2 As String, ByVal RUB20P3 As String, ByVal RUB20P4 As String, ByVal RUB20P5 As String, ByVal RUB20P6 As String, ByVal RUB20P7 As String, ByVal RUB20P8 As String, ByVal RUB21P1 As String, ByVal RUB22P1 As String, ByVal RUB23P1 As String, ByVal RUB24P1 As String, ByVal RUB24P2 As String, ByVal RUB24P3 As String, ByVal RUB24P4 As String, ByVal RUB24P5 As String, ByVal RUB24P6 As String, ByVal RUB25P1 As String, ByVal RUB26P1 As String, ByVal RUB26P2 As String, ByVal RUB26P3 As String, ByVal RUB26P4 As String, ByVal RUB27P1 As String, ByVal RUB27P2 As String, ByVal RUB27P3 As String, ByVal RUB27P4 As String, ByVal RUB28P1 As String, ByVal RUB28P2 As String, ByVal RUB28P3 As String, ByVal RUB28P4 As String, ByVal RUB29P1 As String, ByVal RUB30P1 As String, ByVal RUB30P2 As String, ByVal RUB50P1 As String, ByVal RUB51P1 As String, ByVal RUB51P2 As String, ByVal RUB51P3 As String, ByVal RUB51P4 As String, ByVal RUB51P5 As String, ByVal RUB51P6 As String, ByVal RUB51P7 As String, ByVal RUB51P8 As String, ByVal RUB51P9 As String, ByVal RUB56P1 As String, ByVal RUB57P1 As String, ByVal RUB57P2 As String, ByVal RUB57P3 As String, ByVal RUB58P1 As String, ByVal RUB59P1 As String, ByVal Izmena() As Byte) As CIMRow
            Dim rowCIMRow As CIMRow = CType(Me.NewRow,CIMRow)
            Dim columnValuesArray() As Object = New Object() {BrojDokumenta, BrojOriginalDokumenta, OrgJedID, KorisnikID, TipDokumenta, EPDStatus, VrstaDokumentaID, Datum, Datum2, Pozicija, Opis, Postupak, Napomena, RUB1P1, RUB1P2, RUB1P3, RUB1P4, RUB1P5, RUB1P6, RUB1P7, RUB1P8, RUB1P9, RUB2P1, RUB3P1, RUB4P1, RUB4P2, RUB4P3, RUB4P4, RUB4P5, RUB4P6, RUB4P7, RUB4P8, RUB4P9, RUB5P1, RUB6P1, RUB7P1, RUB8P1, RUB9P1, RUB10P1, RUB10P2, RUB10P3, RUB11P1, RUB12P1, RUB12P2, RUB12P3, RUB12P4, RUB12P5, RUB12P6, RUB12P7, RUB12P8, RUB13P1, RUB14P1, RUB14P2, RUB15P1, RUB16P1, RUB16P2, RUB16P3, RUB16P4, RUB16P5, RUB16P6, RUB16P7, RUB17P1, RUB18P1, RUB20P1, RUB20P2, RUB20P3, RUB20P4, RUB20P5, RUB20P6, RUB20P7, RUB20P8, RUB21P1, RUB22P1, RUB23P1, RUB24P1, RUB24P2, RUB24P3, RUB24P4, RUB24P5, RUB24P6, RUB25P1, RUB26P1, RUB26P2, RUB26P3, RUB26P4, RUB27P1, RUB27P2, RUB27P3, RUB27P4, RUB28P1, RUB28P2, RUB28P3, RUB28P4, RUB29P1, RUB30P1, RUB30P2, RUB50P1, RUB51P1, RUB51P2, RUB51P3, RUB51P4, RUB51P5, RUB51P6, RUB51P7, RUB51P8, RUB51P9, RUB56P1, RUB57P1, RUB57P2, RUB57P3, RUB58P1, RUB59P1, Izmena}
            rowCIMRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCIMRow)
            Return rowCIMRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByBrojDokumenta(ByVal BrojDokumenta As String) As CIMRow
            Return CType(Me.Rows.Find(New Object() {BrojDokumenta}),CIMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CIMDataTable = CType(MyBase.Clone,CIMDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CIMDataTable()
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
            Me.columnRUB1P5 = MyBase.Columns("RUB1P5")
            Me.columnRUB1P6 = MyBase.Columns("RUB1P6")
            Me.columnRUB1P7 = MyBase.Columns("RUB1P7")
            Me.columnRUB1P8 = MyBase.Columns("RUB1P8")
            Me.columnRUB1P9 = MyBase.Columns("RUB1P9")
            Me.columnRUB2P1 = MyBase.Columns("RUB2P1")
            Me.columnRUB3P1 = MyBase.Columns("RUB3P1")
            Me.columnRUB4P1 = MyBase.Columns("RUB4P1")
            Me.columnRUB4P2 = MyBase.Columns("RUB4P2")
            Me.columnRUB4P3 = MyBase.Columns("RUB4P3")
            Me.columnRUB4P4 = MyBase.Columns("RUB4P4")
            Me.columnRUB4P5 = MyBase.Columns("RUB4P5")
            Me.columnRUB4P6 = MyBase.Columns("RUB4P6")
            Me.columnRUB4P7 = MyBase.Columns("RUB4P7")
            Me.columnRUB4P8 = MyBase.Columns("RUB4P8")
            Me.columnRUB4P9 = MyBase.Columns("RUB4P9")
            Me.columnRUB5P1 = MyBase.Columns("RUB5P1")
            Me.columnRUB6P1 = MyBase.Columns("RUB6P1")
            Me.columnRUB7P1 = MyBase.Columns("RUB7P1")
            Me.columnRUB8P1 = MyBase.Columns("RUB8P1")
            Me.columnRUB9P1 = MyBase.Columns("RUB9P1")
            Me.columnRUB10P1 = MyBase.Columns("RUB10P1")
            Me.columnRUB10P2 = MyBase.Columns("RUB10P2")
            Me.columnRUB10P3 = MyBase.Columns("RUB10P3")
            Me.columnRUB11P1 = MyBase.Columns("RUB11P1")
            Me.columnRUB12P1 = MyBase.Columns("RUB12P1")
            Me.columnRUB12P2 = MyBase.Columns("RUB12P2")
            Me.columnRUB12P3 = MyBase.Columns("RUB12P3")
            Me.columnRUB12P4 = MyBase.Columns("RUB12P4")
            Me.columnRUB12P5 = MyBase.Columns("RUB12P5")
            Me.columnRUB12P6 = MyBase.Columns("RUB12P6")
            Me.columnRUB12P7 = MyBase.Columns("RUB12P7")
            Me.columnRUB12P8 = MyBase.Columns("RUB12P8")
            Me.columnRUB13P1 = MyBase.Columns("RUB13P1")
            Me.columnRUB14P1 = MyBase.Columns("RUB14P1")
            Me.columnRUB14P2 = MyBase.Columns("RUB14P2")
            Me.columnRUB15P1 = MyBase.Columns("RUB15P1")
            Me.columnRUB16P1 = MyBase.Columns("RUB16P1")
            Me.columnRUB16P2 = MyBase.Columns("RUB16P2")
            Me.columnRUB16P3 = MyBase.Columns("RUB16P3")
            Me.columnRUB16P4 = MyBase.Columns("RUB16P4")
            Me.columnRUB16P5 = MyBase.Columns("RUB16P5")
            Me.columnRUB16P6 = MyBase.Columns("RUB16P6")
            Me.columnRUB16P7 = MyBase.Columns("RUB16P7")
            Me.columnRUB17P1 = MyBase.Columns("RUB17P1")
            Me.columnRUB18P1 = MyBase.Columns("RUB18P1")
            Me.columnRUB20P1 = MyBase.Columns("RUB20P1")
            Me.columnRUB20P2 = MyBase.Columns("RUB20P2")
            Me.columnRUB20P3 = MyBase.Columns("RUB20P3")
            Me.columnRUB20P4 = MyBase.Columns("RUB20P4")
            Me.columnRUB20P5 = MyBase.Columns("RUB20P5")
            Me.columnRUB20P6 = MyBase.Columns("RUB20P6")
            Me.columnRUB20P7 = MyBase.Columns("RUB20P7")
            Me.columnRUB20P8 = MyBase.Columns("RUB20P8")
            Me.columnRUB21P1 = MyBase.Columns("RUB21P1")
            Me.columnRUB22P1 = MyBase.Columns("RUB22P1")
            Me.columnRUB23P1 = MyBase.Columns("RUB23P1")
            Me.columnRUB24P1 = MyBase.Columns("RUB24P1")
            Me.columnRUB24P2 = MyBase.Columns("RUB24P2")
            Me.columnRUB24P3 = MyBase.Columns("RUB24P3")
            Me.columnRUB24P4 = MyBase.Columns("RUB24P4")
            Me.columnRUB24P5 = MyBase.Columns("RUB24P5")
            Me.columnRUB24P6 = MyBase.Columns("RUB24P6")
            Me.columnRUB25P1 = MyBase.Columns("RUB25P1")
            Me.columnRUB26P1 = MyBase.Columns("RUB26P1")
            Me.columnRUB26P2 = MyBase.Columns("RUB26P2")
            Me.columnRUB26P3 = MyBase.Columns("RUB26P3")
            Me.columnRUB26P4 = MyBase.Columns("RUB26P4")
            Me.columnRUB27P1 = MyBase.Columns("RUB27P1")
            Me.columnRUB27P2 = MyBase.Columns("RUB27P2")
            Me.columnRUB27P3 = MyBase.Columns("RUB27P3")
            Me.columnRUB27P4 = MyBase.Columns("RUB27P4")
            Me.columnRUB28P1 = MyBase.Columns("RUB28P1")
            Me.columnRUB28P2 = MyBase.Columns("RUB28P2")
            Me.columnRUB28P3 = MyBase.Columns("RUB28P3")
            Me.columnRUB28P4 = MyBase.Columns("RUB28P4")
            Me.columnRUB29P1 = MyBase.Columns("RUB29P1")
            Me.columnRUB30P1 = MyBase.Columns("RUB30P1")
            Me.columnRUB30P2 = MyBase.Columns("RUB30P2")
            Me.columnRUB50P1 = MyBase.Columns("RUB50P1")
            Me.columnRUB51P1 = MyBase.Columns("RUB51P1")
            Me.columnRUB51P2 = MyBase.Columns("RUB51P2")
            Me.columnRUB51P3 = MyBase.Columns("RUB51P3")
            Me.columnRUB51P4 = MyBase.Columns("RUB51P4")
            Me.columnRUB51P5 = MyBase.Columns("RUB51P5")
            Me.columnRUB51P6 = MyBase.Columns("RUB51P6")
            Me.columnRUB51P7 = MyBase.Columns("RUB51P7")
            Me.columnRUB51P8 = MyBase.Columns("RUB51P8")
            Me.columnRUB51P9 = MyBase.Columns("RUB51P9")
            Me.columnRUB56P1 = MyBase.Columns("RUB56P1")
            Me.columnRUB57P1 = MyBase.Columns("RUB57P1")
            Me.columnRUB57P2 = MyBase.Columns("RUB57P2")
            Me.columnRUB57P3 = MyBase.Columns("RUB57P3")
            Me.columnRUB58P1 = MyBase.Columns("RUB58P1")
            Me.columnRUB59P1 = MyBase.Columns("RUB59P1")
            Me.columnIzmena = MyBase.Columns("Izmena")
        End Sub
        
    End Class
    
End Class
