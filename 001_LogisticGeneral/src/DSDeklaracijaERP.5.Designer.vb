Partial Public Class DSDeklaracijaERP
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DeklaracijaDataTable
        Inherits Global.System.Data.TypedTableBase(Of DeklaracijaRow)
        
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
            Me.columnEPDUpdate = New Global.System.Data.DataColumn("EPDUpdate", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEPDUpdate)
            Me.columnERPStatus = New Global.System.Data.DataColumn("ERPStatus", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnERPStatus)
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
            Me.columnSpecifikacijaVozila = New Global.System.Data.DataColumn("SpecifikacijaVozila", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecifikacijaVozila)
            Me.columnSpisakPosiljke = New Global.System.Data.DataColumn("SpisakPosiljke", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpisakPosiljke)
            Me.columnNapomena = New Global.System.Data.DataColumn("Napomena", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNapomena)
            Me.columnCarinskaOznaka = New Global.System.Data.DataColumn("CarinskaOznaka", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCarinskaOznaka)
            Me.columnRUB1P1 = New Global.System.Data.DataColumn("RUB1P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB1P1)
            Me.columnRUB1P2 = New Global.System.Data.DataColumn("RUB1P2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB1P2)
            Me.columnRUB1P3 = New Global.System.Data.DataColumn("RUB1P3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB1P3)
            Me.columnRUB1P4 = New Global.System.Data.DataColumn("RUB1P4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB1P4)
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
            Me.columnRUB3P1 = New Global.System.Data.DataColumn("RUB3P1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB3P1)
            Me.columnRUB3P2 = New Global.System.Data.DataColumn("RUB3P2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB3P2)
            Me.columnRUB4P1 = New Global.System.Data.DataColumn("RUB4P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB4P1)
            Me.columnRUB5P1 = New Global.System.Data.DataColumn("RUB5P1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB5P1)
            Me.columnRUB6P1 = New Global.System.Data.DataColumn("RUB6P1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB6P1)
            Me.columnRUB7P1 = New Global.System.Data.DataColumn("RUB7P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB7P1)
            Me.columnRUB7P2 = New Global.System.Data.DataColumn("RUB7P2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB7P2)
            Me.columnRUB8P1 = New Global.System.Data.DataColumn("RUB8P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB8P1)
            Me.columnRUB8P2 = New Global.System.Data.DataColumn("RUB8P2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB8P2)
            Me.columnRUB8P3 = New Global.System.Data.DataColumn("RUB8P3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB8P3)
            Me.columnRUB8P4 = New Global.System.Data.DataColumn("RUB8P4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB8P4)
            Me.columnRUB8P5 = New Global.System.Data.DataColumn("RUB8P5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB8P5)
            Me.columnRUB9P1 = New Global.System.Data.DataColumn("RUB9P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB9P1)
            Me.columnRUB10P1 = New Global.System.Data.DataColumn("RUB10P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB10P1)
            Me.columnRUB10P2 = New Global.System.Data.DataColumn("RUB10P2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB10P2)
            Me.columnRUB11P1 = New Global.System.Data.DataColumn("RUB11P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB11P1)
            Me.columnRUB12P1 = New Global.System.Data.DataColumn("RUB12P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB12P1)
            Me.columnRUB13P1 = New Global.System.Data.DataColumn("RUB13P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB13P1)
            Me.columnRUB14P1 = New Global.System.Data.DataColumn("RUB14P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB14P1)
            Me.columnRUB14P2 = New Global.System.Data.DataColumn("RUB14P2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB14P2)
            Me.columnRUB14P3 = New Global.System.Data.DataColumn("RUB14P3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB14P3)
            Me.columnRUB14P4 = New Global.System.Data.DataColumn("RUB14P4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB14P4)
            Me.columnRUB14P5 = New Global.System.Data.DataColumn("RUB14P5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB14P5)
            Me.columnRUB14PP = New Global.System.Data.DataColumn("RUB14PP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB14PP)
            Me.columnRUB15P1 = New Global.System.Data.DataColumn("RUB15P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB15P1)
            Me.columnRUB15P2 = New Global.System.Data.DataColumn("RUB15P2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB15P2)
            Me.columnRUB15P3 = New Global.System.Data.DataColumn("RUB15P3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB15P3)
            Me.columnRUB16P1 = New Global.System.Data.DataColumn("RUB16P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB16P1)
            Me.columnRUB16P2 = New Global.System.Data.DataColumn("RUB16P2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB16P2)
            Me.columnRUB17P1 = New Global.System.Data.DataColumn("RUB17P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB17P1)
            Me.columnRUB17P2 = New Global.System.Data.DataColumn("RUB17P2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB17P2)
            Me.columnRUB17P3 = New Global.System.Data.DataColumn("RUB17P3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB17P3)
            Me.columnRUB18P1 = New Global.System.Data.DataColumn("RUB18P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB18P1)
            Me.columnRUB18P2 = New Global.System.Data.DataColumn("RUB18P2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB18P2)
            Me.columnRUB18P3 = New Global.System.Data.DataColumn("RUB18P3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB18P3)
            Me.columnRUB19P1 = New Global.System.Data.DataColumn("RUB19P1", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB19P1)
            Me.columnRUB20P1 = New Global.System.Data.DataColumn("RUB20P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB20P1)
            Me.columnRUB20P2 = New Global.System.Data.DataColumn("RUB20P2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB20P2)
            Me.columnRUB20P3 = New Global.System.Data.DataColumn("RUB20P3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB20P3)
            Me.columnRUB21P1 = New Global.System.Data.DataColumn("RUB21P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB21P1)
            Me.columnRUB21P2 = New Global.System.Data.DataColumn("RUB21P2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB21P2)
            Me.columnRUB21P3 = New Global.System.Data.DataColumn("RUB21P3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB21P3)
            Me.columnRUB22P1 = New Global.System.Data.DataColumn("RUB22P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB22P1)
            Me.columnRUB22P2 = New Global.System.Data.DataColumn("RUB22P2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB22P2)
            Me.columnRUB23P1 = New Global.System.Data.DataColumn("RUB23P1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB23P1)
            Me.columnRUB24P1 = New Global.System.Data.DataColumn("RUB24P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB24P1)
            Me.columnRUB24P2 = New Global.System.Data.DataColumn("RUB24P2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB24P2)
            Me.columnRUB25P1 = New Global.System.Data.DataColumn("RUB25P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB25P1)
            Me.columnRUB26P1 = New Global.System.Data.DataColumn("RUB26P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB26P1)
            Me.columnRUB27P1 = New Global.System.Data.DataColumn("RUB27P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB27P1)
            Me.columnRUB28P1 = New Global.System.Data.DataColumn("RUB28P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB28P1)
            Me.columnRUB28P2 = New Global.System.Data.DataColumn("RUB28P2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB28P2)
            Me.columnRUB29P1 = New Global.System.Data.DataColumn("RUB29P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB29P1)
            Me.columnRUB30P1 = New Global.System.Data.DataColumn("RUB30P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB30P1)
            Me.columnRUB48P1 = New Global.System.Data.DataColumn("RUB48P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB48P1)
            Me.columnRUB48P2 = New Global.System.Data.DataColumn("RUB48P2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB48P2)
            Me.columnRUB48P3 = New Global.System.Data.DataColumn("RUB48P3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB48P3)
            Me.columnRUB48P4 = New Global.System.Data.DataColumn("RUB48P4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB48P4)
            Me.columnRUB48P5 = New Global.System.Data.DataColumn("RUB48P5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB48P5)
            Me.columnRUB49P1 = New Global.System.Data.DataColumn("RUB49P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB49P1)
            Me.columnRUB49P2 = New Global.System.Data.DataColumn("RUB49P2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB49P2)
            Me.columnRUB49P3 = New Global.System.Data.DataColumn("RUB49P3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB49P3)
            Me.columnRUB49P4 = New Global.System.Data.DataColumn("RUB49P4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB49P4)
            Me.columnRUB50P1 = New Global.System.Data.DataColumn("RUB50P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB50P1)
            Me.columnRUB50P2 = New Global.System.Data.DataColumn("RUB50P2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB50P2)
            Me.columnRUB50P3 = New Global.System.Data.DataColumn("RUB50P3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB50P3)
            Me.columnRUB50P4 = New Global.System.Data.DataColumn("RUB50P4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB50P4)
            Me.columnRUB50P5 = New Global.System.Data.DataColumn("RUB50P5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB50P5)
            Me.columnRUB50P6 = New Global.System.Data.DataColumn("RUB50P6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB50P6)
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
            Me.columnRUB52P1 = New Global.System.Data.DataColumn("RUB52P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB52P1)
            Me.columnRUB52P2 = New Global.System.Data.DataColumn("RUB52P2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB52P2)
            Me.columnRUB52P3 = New Global.System.Data.DataColumn("RUB52P3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB52P3)
            Me.columnRUB52P4 = New Global.System.Data.DataColumn("RUB52P4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB52P4)
            Me.columnRUB53P1 = New Global.System.Data.DataColumn("RUB53P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB53P1)
            Me.columnRUB54P1 = New Global.System.Data.DataColumn("RUB54P1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB54P1)
            Me.columnRUB54P2 = New Global.System.Data.DataColumn("RUB54P2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB54P2)
            Me.columnRUB54P3 = New Global.System.Data.DataColumn("RUB54P3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB54P3)
            Me.columnRUB54P4 = New Global.System.Data.DataColumn("RUB54P4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB54P4)
            Me.columnRUBAP1 = New Global.System.Data.DataColumn("RUBAP1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUBAP1)
            Me.columnRUBAP2 = New Global.System.Data.DataColumn("RUBAP2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUBAP2)
            Me.columnRUBAP3 = New Global.System.Data.DataColumn("RUBAP3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUBAP3)
            Me.columnRUBCP1 = New Global.System.Data.DataColumn("RUBCP1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUBCP1)
            Me.columnRUBCP2 = New Global.System.Data.DataColumn("RUBCP2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUBCP2)
            Me.columnRUBCP3 = New Global.System.Data.DataColumn("RUBCP3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUBCP3)
            Me.columnRUBDJP1 = New Global.System.Data.DataColumn("RUBDJP1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUBDJP1)
            Me.columnRUBDJP2 = New Global.System.Data.DataColumn("RUBDJP2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUBDJP2)
            Me.columnRUBDJP3 = New Global.System.Data.DataColumn("RUBDJP3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUBDJP3)
            Me.columnRUBDJP4 = New Global.System.Data.DataColumn("RUBDJP4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUBDJP4)
            Me.columnRUBDJP5 = New Global.System.Data.DataColumn("RUBDJP5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUBDJP5)
            Me.columnRUBBP1 = New Global.System.Data.DataColumn("RUBBP1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUBBP1)
            Me.columnIzmena = New Global.System.Data.DataColumn("Izmena", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIzmena)
            Me.columnNAPBrojKontrolnik = New Global.System.Data.DataColumn("NAPBrojKontrolnik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAPBrojKontrolnik)
            Me.columnAutorizovan = New Global.System.Data.DataColumn("Autorizovan", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutorizovan)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("DSDeklaracijaERPKey1", New Global.System.Data.DataColumn() {Me.columnBrojDokumenta}, true))
            Me.columnBrojDokumenta.AllowDBNull = false
            Me.columnBrojDokumenta.Unique = true
            Me.columnOrgJedID.AllowDBNull = false
            Me.columnKorisnikID.AllowDBNull = false
            Me.columnTipDokumenta.AllowDBNull = false
            Me.columnEPDStatus.AllowDBNull = false
            Me.columnEPDUpdate.AllowDBNull = false
            Me.columnERPStatus.AllowDBNull = false
            Me.columnVrstaDokumentaID.AllowDBNull = false
            Me.columnPostupak.AllowDBNull = false
            Me.columnSpecifikacijaVozila.AllowDBNull = false
            Me.columnSpisakPosiljke.AllowDBNull = false
            Me.columnRUBDJP3.AllowDBNull = false
            Me.columnIzmena.ReadOnly = true
            Me.columnNAPBrojKontrolnik.MaxLength = 24
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewDeklaracijaRow() As DeklaracijaRow
            Return CType(Me.NewRow,DeklaracijaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DeklaracijaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DeklaracijaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DeklaracijaRowChangedEvent) Is Nothing) Then
                RaiseEvent DeklaracijaRowChanged(Me, New DeklaracijaRowChangeEvent(CType(e.Row,DeklaracijaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DeklaracijaRowChangingEvent) Is Nothing) Then
                RaiseEvent DeklaracijaRowChanging(Me, New DeklaracijaRowChangeEvent(CType(e.Row,DeklaracijaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DeklaracijaRowDeletedEvent) Is Nothing) Then
                RaiseEvent DeklaracijaRowDeleted(Me, New DeklaracijaRowChangeEvent(CType(e.Row,DeklaracijaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DeklaracijaRowDeletingEvent) Is Nothing) Then
                RaiseEvent DeklaracijaRowDeleting(Me, New DeklaracijaRowChangeEvent(CType(e.Row,DeklaracijaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveDeklaracijaRow(ByVal row As DeklaracijaRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
