Partial Public Class DSCIM
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class CIMDataTable
        Inherits Global.System.Data.TypedTableBase(Of CIMRow)
        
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
            Me.columnEPDStatus = New Global.System.Data.DataColumn("EPDStatus", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEPDStatus)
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
            Me.columnNapomena = New Global.System.Data.DataColumn("Napomena", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNapomena)
            Me.columnRUB1P1 = New Global.System.Data.DataColumn("RUB1P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB1P1)
            Me.columnRUB1P2 = New Global.System.Data.DataColumn("RUB1P2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB1P2)
            Me.columnRUB1P3 = New Global.System.Data.DataColumn("RUB1P3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB1P3)
            Me.columnRUB1P4 = New Global.System.Data.DataColumn("RUB1P4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB1P4)
            Me.columnRUB1P5 = New Global.System.Data.DataColumn("RUB1P5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB1P5)
            Me.columnRUB1P6 = New Global.System.Data.DataColumn("RUB1P6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB1P6)
            Me.columnRUB1P7 = New Global.System.Data.DataColumn("RUB1P7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB1P7)
            Me.columnRUB1P8 = New Global.System.Data.DataColumn("RUB1P8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB1P8)
            Me.columnRUB1P9 = New Global.System.Data.DataColumn("RUB1P9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB1P9)
            Me.columnRUB2P1 = New Global.System.Data.DataColumn("RUB2P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB2P1)
            Me.columnRUB3P1 = New Global.System.Data.DataColumn("RUB3P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB3P1)
            Me.columnRUB4P1 = New Global.System.Data.DataColumn("RUB4P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB4P1)
            Me.columnRUB4P2 = New Global.System.Data.DataColumn("RUB4P2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB4P2)
            Me.columnRUB4P3 = New Global.System.Data.DataColumn("RUB4P3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB4P3)
            Me.columnRUB4P4 = New Global.System.Data.DataColumn("RUB4P4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB4P4)
            Me.columnRUB4P5 = New Global.System.Data.DataColumn("RUB4P5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB4P5)
            Me.columnRUB4P6 = New Global.System.Data.DataColumn("RUB4P6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB4P6)
            Me.columnRUB4P7 = New Global.System.Data.DataColumn("RUB4P7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB4P7)
            Me.columnRUB4P8 = New Global.System.Data.DataColumn("RUB4P8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB4P8)
            Me.columnRUB4P9 = New Global.System.Data.DataColumn("RUB4P9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB4P9)
            Me.columnRUB5P1 = New Global.System.Data.DataColumn("RUB5P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB5P1)
            Me.columnRUB6P1 = New Global.System.Data.DataColumn("RUB6P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB6P1)
            Me.columnRUB7P1 = New Global.System.Data.DataColumn("RUB7P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB7P1)
            Me.columnRUB8P1 = New Global.System.Data.DataColumn("RUB8P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB8P1)
            Me.columnRUB9P1 = New Global.System.Data.DataColumn("RUB9P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB9P1)
            Me.columnRUB10P1 = New Global.System.Data.DataColumn("RUB10P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB10P1)
            Me.columnRUB10P2 = New Global.System.Data.DataColumn("RUB10P2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB10P2)
            Me.columnRUB10P3 = New Global.System.Data.DataColumn("RUB10P3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB10P3)
            Me.columnRUB11P1 = New Global.System.Data.DataColumn("RUB11P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB11P1)
            Me.columnRUB12P1 = New Global.System.Data.DataColumn("RUB12P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB12P1)
            Me.columnRUB12P2 = New Global.System.Data.DataColumn("RUB12P2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB12P2)
            Me.columnRUB12P3 = New Global.System.Data.DataColumn("RUB12P3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB12P3)
            Me.columnRUB12P4 = New Global.System.Data.DataColumn("RUB12P4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB12P4)
            Me.columnRUB12P5 = New Global.System.Data.DataColumn("RUB12P5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB12P5)
            Me.columnRUB12P6 = New Global.System.Data.DataColumn("RUB12P6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB12P6)
            Me.columnRUB12P7 = New Global.System.Data.DataColumn("RUB12P7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB12P7)
            Me.columnRUB12P8 = New Global.System.Data.DataColumn("RUB12P8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB12P8)
            Me.columnRUB13P1 = New Global.System.Data.DataColumn("RUB13P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB13P1)
            Me.columnRUB14P1 = New Global.System.Data.DataColumn("RUB14P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB14P1)
            Me.columnRUB14P2 = New Global.System.Data.DataColumn("RUB14P2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB14P2)
            Me.columnRUB15P1 = New Global.System.Data.DataColumn("RUB15P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB15P1)
            Me.columnRUB16P1 = New Global.System.Data.DataColumn("RUB16P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB16P1)
            Me.columnRUB16P2 = New Global.System.Data.DataColumn("RUB16P2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB16P2)
            Me.columnRUB16P3 = New Global.System.Data.DataColumn("RUB16P3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB16P3)
            Me.columnRUB16P4 = New Global.System.Data.DataColumn("RUB16P4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB16P4)
            Me.columnRUB16P5 = New Global.System.Data.DataColumn("RUB16P5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB16P5)
            Me.columnRUB16P6 = New Global.System.Data.DataColumn("RUB16P6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB16P6)
            Me.columnRUB16P7 = New Global.System.Data.DataColumn("RUB16P7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB16P7)
            Me.columnRUB17P1 = New Global.System.Data.DataColumn("RUB17P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB17P1)
            Me.columnRUB18P1 = New Global.System.Data.DataColumn("RUB18P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB18P1)
            Me.columnRUB20P1 = New Global.System.Data.DataColumn("RUB20P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB20P1)
            Me.columnRUB20P2 = New Global.System.Data.DataColumn("RUB20P2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB20P2)
            Me.columnRUB20P3 = New Global.System.Data.DataColumn("RUB20P3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB20P3)
            Me.columnRUB20P4 = New Global.System.Data.DataColumn("RUB20P4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB20P4)
            Me.columnRUB20P5 = New Global.System.Data.DataColumn("RUB20P5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB20P5)
            Me.columnRUB20P6 = New Global.System.Data.DataColumn("RUB20P6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB20P6)
            Me.columnRUB20P7 = New Global.System.Data.DataColumn("RUB20P7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB20P7)
            Me.columnRUB20P8 = New Global.System.Data.DataColumn("RUB20P8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB20P8)
            Me.columnRUB21P1 = New Global.System.Data.DataColumn("RUB21P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB21P1)
            Me.columnRUB22P1 = New Global.System.Data.DataColumn("RUB22P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB22P1)
            Me.columnRUB23P1 = New Global.System.Data.DataColumn("RUB23P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB23P1)
            Me.columnRUB24P1 = New Global.System.Data.DataColumn("RUB24P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB24P1)
            Me.columnRUB24P2 = New Global.System.Data.DataColumn("RUB24P2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB24P2)
            Me.columnRUB24P3 = New Global.System.Data.DataColumn("RUB24P3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB24P3)
            Me.columnRUB24P4 = New Global.System.Data.DataColumn("RUB24P4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB24P4)
            Me.columnRUB24P5 = New Global.System.Data.DataColumn("RUB24P5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB24P5)
            Me.columnRUB24P6 = New Global.System.Data.DataColumn("RUB24P6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB24P6)
            Me.columnRUB25P1 = New Global.System.Data.DataColumn("RUB25P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB25P1)
            Me.columnRUB26P1 = New Global.System.Data.DataColumn("RUB26P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB26P1)
            Me.columnRUB26P2 = New Global.System.Data.DataColumn("RUB26P2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB26P2)
            Me.columnRUB26P3 = New Global.System.Data.DataColumn("RUB26P3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB26P3)
            Me.columnRUB26P4 = New Global.System.Data.DataColumn("RUB26P4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB26P4)
            Me.columnRUB27P1 = New Global.System.Data.DataColumn("RUB27P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB27P1)
            Me.columnRUB27P2 = New Global.System.Data.DataColumn("RUB27P2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB27P2)
            Me.columnRUB27P3 = New Global.System.Data.DataColumn("RUB27P3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB27P3)
            Me.columnRUB27P4 = New Global.System.Data.DataColumn("RUB27P4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB27P4)
            Me.columnRUB28P1 = New Global.System.Data.DataColumn("RUB28P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB28P1)
            Me.columnRUB28P2 = New Global.System.Data.DataColumn("RUB28P2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB28P2)
            Me.columnRUB28P3 = New Global.System.Data.DataColumn("RUB28P3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB28P3)
            Me.columnRUB28P4 = New Global.System.Data.DataColumn("RUB28P4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB28P4)
            Me.columnRUB29P1 = New Global.System.Data.DataColumn("RUB29P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB29P1)
            Me.columnRUB30P1 = New Global.System.Data.DataColumn("RUB30P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB30P1)
            Me.columnRUB30P2 = New Global.System.Data.DataColumn("RUB30P2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB30P2)
            Me.columnRUB50P1 = New Global.System.Data.DataColumn("RUB50P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB50P1)
            Me.columnRUB51P1 = New Global.System.Data.DataColumn("RUB51P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB51P1)
            Me.columnRUB51P2 = New Global.System.Data.DataColumn("RUB51P2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB51P2)
            Me.columnRUB51P3 = New Global.System.Data.DataColumn("RUB51P3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB51P3)
            Me.columnRUB51P4 = New Global.System.Data.DataColumn("RUB51P4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB51P4)
            Me.columnRUB51P5 = New Global.System.Data.DataColumn("RUB51P5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB51P5)
            Me.columnRUB51P6 = New Global.System.Data.DataColumn("RUB51P6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB51P6)
            Me.columnRUB51P7 = New Global.System.Data.DataColumn("RUB51P7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB51P7)
            Me.columnRUB51P8 = New Global.System.Data.DataColumn("RUB51P8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB51P8)
            Me.columnRUB51P9 = New Global.System.Data.DataColumn("RUB51P9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB51P9)
            Me.columnRUB56P1 = New Global.System.Data.DataColumn("RUB56P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB56P1)
            Me.columnRUB57P1 = New Global.System.Data.DataColumn("RUB57P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB57P1)
            Me.columnRUB57P2 = New Global.System.Data.DataColumn("RUB57P2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB57P2)
            Me.columnRUB57P3 = New Global.System.Data.DataColumn("RUB57P3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB57P3)
            Me.columnRUB58P1 = New Global.System.Data.DataColumn("RUB58P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB58P1)
            Me.columnRUB59P1 = New Global.System.Data.DataColumn("RUB59P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB59P1)
            Me.columnIzmena = New Global.System.Data.DataColumn("Izmena", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIzmena)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("DSCIMCIMKey1", New Global.System.Data.DataColumn() {Me.columnBrojDokumenta}, true))
            Me.columnBrojDokumenta.AllowDBNull = false
            Me.columnBrojDokumenta.Unique = true
            Me.columnEPDStatus.AllowDBNull = false
            Me.columnVrstaDokumentaID.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewCIMRow() As CIMRow
            Return CType(Me.NewRow,CIMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CIMRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CIMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CIMRowChanged(Me, New CIMRowChangeEvent(CType(e.Row,CIMRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CIMRowChanging(Me, New CIMRowChangeEvent(CType(e.Row,CIMRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CIMRowDeleted(Me, New CIMRowChangeEvent(CType(e.Row,CIMRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CIMRowDeleting(Me, New CIMRowChangeEvent(CType(e.Row,CIMRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveCIMRow(ByVal row As CIMRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class CIMRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCIM = CType(Me.Table,CIMDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BrojDokumenta() As String
            Get
                Return CType(Me(Me.tableCIM.BrojDokumentaColumn),String)
            End Get
            Set
                Me(Me.tableCIM.BrojDokumentaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BrojOriginalDokumenta() As String
            Get
                Try 
                    Return CType(Me(Me.tableCIM.BrojOriginalDokumentaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BrojOriginalDokumenta' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.BrojOriginalDokumentaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OrgJedID() As String
            Get
                Try 
                    Return CType(Me(Me.tableCIM.OrgJedIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OrgJedID' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.OrgJedIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KorisnikID() As String
            Get
                Try 
                    Return CType(Me(Me.tableCIM.KorisnikIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KorisnikID' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.KorisnikIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TipDokumenta() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableCIM.TipDokumentaColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipDokumenta' in table 'CIM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCIM.TipDokumentaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOrgJedIDNull() As Boolean
            Return Me.IsNull(Me.tableCIM.OrgJedIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOrgJedIDNull()
            Me(Me.tableCIM.OrgJedIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsKorisnikIDNull() As Boolean
            Return Me.IsNull(Me.tableCIM.KorisnikIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetKorisnikIDNull()
            Me(Me.tableCIM.KorisnikIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTipDokumentaNull() As Boolean
            Return Me.IsNull(Me.tableCIM.TipDokumentaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTipDokumentaNull()
            Me(Me.tableCIM.TipDokumentaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
End Class
