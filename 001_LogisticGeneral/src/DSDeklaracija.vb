' Defines the schema and typed row plumbing of the Deklaracija table nested in the DSDeklaracija
' DataSet. InitClass builds every column in a fixed order and then adds the key and nullability
' rules, so it must run before any row is created or loaded. NewDeklaracijaRow, NewRowFromBuilder
' and GetRowType together make every row in the table a DeklaracijaRow, which is what lets the
' other members cast rows without checks. The four row-event overrides forward the standard
' DataTable notifications as typed DeklaracijaRow events, and RemoveDeklaracijaRow removes a row
' outright rather than marking it deleted.
Option Strict Off
Option Explicit On

Partial Public Class DSDeklaracija
    Inherits Global.System.Data.DataSet

    Partial Public Class DeklaracijaDataTable
        Inherits Global.System.Data.TypedTableBase(Of DeklaracijaRow)

        ''' <summary>
        ''' Builds the table's columns and then applies the constraints. Each column field starts as
        ''' Nothing until this runs, so any code that reads a column field earlier gets Nothing.
        ''' Columns are added in the order written, which fixes their ordinal positions:
        ''' BrojDokumenta is ordinal 0 and BrojOriginalDokumenta is ordinal 1. Code that reads rows
        ''' by index or through ItemArray depends on this order. The DebuggerNonUserCode attribute
        ''' makes the debugger step over this method. Every column uses MappingType.Element, so
        ''' WriteXml writes each value as a child element of the row rather than as an attribute.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Private Sub InitClass()
            ' BrojDokumenta is the only column that the end of this method makes both non-null and
            ' unique, so it works as the row's identifying value.
            Me.columnBrojDokumenta = New Global.System.Data.DataColumn("BrojDokumenta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojDokumenta)
            Me.columnBrojOriginalDokumenta = New Global.System.Data.DataColumn("BrojOriginalDokumenta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojOriginalDokumenta)
            Me.columnOrgJedID = New Global.System.Data.DataColumn("OrgJedID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrgJedID)
            Me.columnKorisnikID = New Global.System.Data.DataColumn("KorisnikID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKorisnikID)
            ' A Byte column holds only 0 to 255. Storing 256 here fails on conversion instead of
            ' wrapping, and the same limit applies to EPDUpdate, SpecifikacijaVozila and RUB19P1.
            Me.columnTipDokumenta = New Global.System.Data.DataColumn("TipDokumenta", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipDokumenta)
            Me.columnEPDStatus = New Global.System.Data.DataColumn("EPDStatus", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEPDStatus)
            Me.columnEPDUpdate = New Global.System.Data.DataColumn("EPDUpdate", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEPDUpdate)
            Me.columnVrstaDokumentaID = New Global.System.Data.DataColumn("VrstaDokumentaID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVrstaDokumentaID)
            ' Datum and Datum2 are typed as Date, so assigned values are converted to DateTime.
            ' Neither column is made non-null later, so either one may hold DBNull.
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
            ' SpisakPosiljke is the only Boolean column. It is made non-null below, so a row must
            ' carry True or False here before it is added.
            Me.columnSpisakPosiljke = New Global.System.Data.DataColumn("SpisakPosiljke", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpisakPosiljke)
            Me.columnNapomena = New Global.System.Data.DataColumn("Napomena", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNapomena)
            ' The RUBnPm columns are mostly strings with no MaxLength set, so they accept text of
            ' any length and, unless listed below, also accept DBNull.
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
            ' RUB3P1, RUB3P2, RUB5P1, RUB6P1 and RUBDJP3 are Integer columns inside the otherwise
            ' string-typed RUB groups. Text assigned to them must convert to Int32, or the
            ' assignment fails.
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
            Me.columnRUB9P2 = New Global.System.Data.DataColumn("RUB9P2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB9P2)
            Me.columnRUB9P3 = New Global.System.Data.DataColumn("RUB9P3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB9P3)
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
            ' RUB22P2 and RUB23P1 are the only Decimal columns, so values placed in them keep
            ' Decimal precision instead of floating-point rounding.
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
            ' The RUB48 to RUB54 groups follow RUB30P1 directly in ordinal order. Code that walks
            ' columns by position therefore sees no columns numbered between 30 and 48.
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
            Me.columnRUB54P5 = New Global.System.Data.DataColumn("RUB54P5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB54P5)
            Me.columnRUB54P6 = New Global.System.Data.DataColumn("RUB54P6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB54P6)
            ' The lettered groups RUBAP, RUBCP, RUBDJP and RUBBP come after the numbered groups,
            ' and their ordinals follow this listed order rather than alphabetical order.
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
            ' Izmena holds a byte array and is marked read-only further down, so the table treats
            ' it as a value that row edits may not change.
            Me.columnIzmena = New Global.System.Data.DataColumn("Izmena", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIzmena)
            ' PosaoVrstaID is made non-null below, like VrstaDokumentaID, so a row without a value
            ' for it cannot be added.
            Me.columnPosaoVrstaID = New Global.System.Data.DataColumn("PosaoVrstaID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosaoVrstaID)
            ' RUB50P6 is added after PosaoVrstaID, not next to RUB50P5, so its ordinal lies
            ' outside the RUB50 block. Positional code must not assume that the RUB50 columns are
            ' contiguous.
            Me.columnRUB50P6 = New Global.System.Data.DataColumn("RUB50P6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUB50P6)
            Me.columnBrojAgenta = New Global.System.Data.DataColumn("BrojAgenta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojAgenta)
            ' KCDatum is typed as Object, unlike Datum and Datum2. It stores whatever value is
            ' assigned without conversion to Date, so readers must check the runtime type
            ' themselves.
            Me.columnKCDatum = New Global.System.Data.DataColumn("KCDatum", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKCDatum)
            ' KCStatus is an Integer like EPDStatus but stays nullable, so a row may leave it as
            ' DBNull.
            Me.columnKCStatus = New Global.System.Data.DataColumn("KCStatus", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKCStatus)
            Me.columnNAPBrojKontrolnik = New Global.System.Data.DataColumn("NAPBrojKontrolnik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAPBrojKontrolnik)
            Me.columnRubrikaA = New Global.System.Data.DataColumn("RubrikaA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRubrikaA)
            Me.columnRubrikaA2 = New Global.System.Data.DataColumn("RubrikaA2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRubrikaA2)
            ' Barcode is a second byte-array column. Unlike Izmena it is not read-only, so callers
            ' can assign the array directly.
            Me.columnBarcode = New Global.System.Data.DataColumn("Barcode", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBarcode)
            Me.columnBarcodeLabel = New Global.System.Data.DataColumn("BarcodeLabel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBarcodeLabel)
            ' The single-column UniqueConstraint named DSDeklaracijaKey2 has isPrimaryKey set to
            ' false. It rejects duplicates without becoming the table's PrimaryKey, so Rows.Find
            ' cannot use it. A second row with an existing BrojDokumenta raises
            ' ConstraintException when it is added while constraints are enforced.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("DSDeklaracijaKey2", New Global.System.Data.DataColumn() {Me.columnBrojDokumenta}, false))
            ' A row whose BrojDokumenta is DBNull is rejected with NoNullAllowedException when it
            ' is added, so the unique rule never has to compare nulls.
            Me.columnBrojDokumenta.AllowDBNull = false
            ' The constraint added above already covers this column alone, so this line expresses
            ' the same uniqueness rule through the column's own property.
            Me.columnBrojDokumenta.Unique = true
            ' OrgJedID and KorisnikID are strings, yet both are required. An empty string passes
            ' this check, but DBNull does not.
            Me.columnOrgJedID.AllowDBNull = false
            Me.columnKorisnikID.AllowDBNull = false
            ' The columns from here down to SpisakPosiljke are required. A new row gets DBNull in
            ' them unless values are set, so a caller must fill all of them before the row is
            ' added.
            Me.columnTipDokumenta.AllowDBNull = false
            Me.columnEPDStatus.AllowDBNull = false
            Me.columnEPDUpdate.AllowDBNull = false
            Me.columnVrstaDokumentaID.AllowDBNull = false
            Me.columnPostupak.AllowDBNull = false
            Me.columnSpecifikacijaVozila.AllowDBNull = false
            Me.columnSpisakPosiljke.AllowDBNull = false
            ' Because Izmena is read-only, assigning it through a row's indexer raises
            ' ReadOnlyException. Code that changes other columns must leave this one alone.
            Me.columnIzmena.ReadOnly = true
            ' PosaoVrstaID is set as required after the read-only rule, and the order of these
            ' settings has no effect on the result.
            Me.columnPosaoVrstaID.AllowDBNull = false
            ' A string longer than MaxLength is refused when assigned. For example, 24 characters
            ' fit NAPBrojKontrolnik, but 25 raise ArgumentException. The other string columns keep
            ' the default limit of -1, which means no limit.
            Me.columnNAPBrojKontrolnik.MaxLength = 24
            ' RubrikaA and BarcodeLabel share a limit of 36 characters. RubrikaA2 has no limit
            ' even though it sits next to RubrikaA.
            Me.columnRubrikaA.MaxLength = 36
            Me.columnBarcodeLabel.MaxLength = 36
        End Sub

        ''' <summary>
        ''' Returns a new detached row carrying the table's schema and default values. NewRow
        ''' obtains the row through NewRowFromBuilder, which is why the CType to DeklaracijaRow
        ''' cannot fail. The row is not part of the table until it is added to Rows, and the
        ''' non-null, unique and MaxLength rules are checked only at that point.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function NewDeklaracijaRow() As DeklaracijaRow
            Return CType(Me.NewRow, DeklaracijaRow)
        End Function

        ''' <summary>
        ''' DataTable calls this whenever it needs a new row object, including during NewRow and
        ''' when loading data. Returning DeklaracijaRow here guarantees that every row in this table
        ''' has that type, and the casts in the event overrides below rely on it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DeklaracijaRow(builder)
        End Function

        ''' <summary>
        ''' Reports DeklaracijaRow as the row type. DataTable uses this type when it builds row
        ''' arrays, so arrays such as those from Select hold DeklaracijaRow elements.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DeklaracijaRow)
        End Function

        ''' <summary>
        ''' Runs after a row change has been committed. The base call comes first, so handlers of
        ''' the untyped RowChanged event run before the typed DeklaracijaRowChanged handlers.
        ''' e.Action tells subscribers whether the row was added, changed, committed or rolled back.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' Checking the event's backing field first skips creating the
            ' DeklaracijaRowChangeEvent object when nothing is subscribed.
            If (Not (Me.DeklaracijaRowChangedEvent) Is Nothing) Then
                RaiseEvent DeklaracijaRowChanged(Me, New DeklaracijaRowChangeEvent(CType(e.Row, DeklaracijaRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Runs before a change is applied, so handlers see the row before the change takes effect.
        ''' An exception thrown from a base or typed handler stops the change from being applied.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            ' The same no-subscriber check as above. The cast to DeklaracijaRow holds because
            ' NewRowFromBuilder creates every row.
            If (Not (Me.DeklaracijaRowChangingEvent) Is Nothing) Then
                RaiseEvent DeklaracijaRowChanging(Me, New DeklaracijaRowChangeEvent(CType(e.Row, DeklaracijaRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Runs after a row is deleted. At this point the row's current values can no longer be
        ''' read, and doing so raises DeletedRowInaccessibleException, so handlers should read only
        ''' the Original version, if any. For a row that was added and never accepted, deletion
        ''' removes it from Rows entirely.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            ' Raises the typed event only when a handler is attached, with the deleted row and the
            ' Delete action.
            If (Not (Me.DeklaracijaRowDeletedEvent) Is Nothing) Then
                RaiseEvent DeklaracijaRowDeleted(Me, New DeklaracijaRowChangeEvent(CType(e.Row, DeklaracijaRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Runs before a deletion is applied, while the row's values can still be read. This makes
        ''' it the last point where a handler can inspect the row or throw to prevent the deletion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            ' The typed DeklaracijaRowDeleting handlers run after the base handlers and receive
            ' the same Delete action.
            If (Not (Me.DeklaracijaRowDeletingEvent) Is Nothing) Then
                RaiseEvent DeklaracijaRowDeleting(Me, New DeklaracijaRowChangeEvent(CType(e.Row, DeklaracijaRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Removes the row from Rows at once instead of marking it Deleted. No deleted-row record
        ''' stays in the table, so a later data-adapter update issues no delete for it. The row
        ''' becomes detached, and the deleting and deleted events still fire through the overrides
        ''' above. The row must belong to this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub RemoveDeklaracijaRow(ByVal row As DeklaracijaRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

End Class
