Partial Public Class DSDeklaracijaEPD
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class DeklaracijaDataTable
        Inherits Global.System.Data.TypedTableBase(Of DeklaracijaRow)
        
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
        Public ReadOnly Property PosaoVrstaIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosaoVrstaID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NacinPlacanjaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNacinPlacanja
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ScenarioIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScenarioID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PackageIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPackageID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OrganizationIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrganizationID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NAPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NAPStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAPStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EPDVerzijaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEPDVerzija
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(False)>  _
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
                    ByVal VrstaDokumentaID As Integer,  _
                    ByVal Datum As Date,  _
                    ByVal Datum2 As Date,  _
                    ByVal Pozicija As String,  _
                    ByVal Opis As String,  _
                    ByVal Postupak As Integer,  _
                    ByVal SpecifikacijaVozila As Byte,  _
                    ByVal SpisakPosiljke As Boolean,  _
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
                    ByVal PosaoVrstaID As Integer,  _
                    ByVal NacinPlacanja As String,  _
                    ByVal ScenarioID As String,  _
                    ByVal PackageID As String,  _
                    ByVal OrganizationID As String,  _
                    ByVal NAP As String,  _
                    ByVal NAPStatus As String,  _
                    ByVal EPDVerzija As Integer) As DeklaracijaRow
            Dim rowDeklaracijaRow As DeklaracijaRow = CType(Me.NewRow,DeklaracijaRow)
            Dim columnValuesArray() As Object = New Object() {BrojDokumenta, BrojOriginalDokumenta, OrgJedID, KorisnikID, TipDokumenta, EPDStatus, EPDUpdate, VrstaDokumentaID, Datum, Datum2, Pozicija, Opis, Postupak, SpecifikacijaVozila, SpisakPosiljke, RUB1P1, RUB1P2, RUB1P3, RUB1P4, RUB2P1, RUB2P2, RUB2P3, RUB2P4, RUB2P5, RUB3P1, RUB3P2, RUB4P1, RUB5P1, RUB6P1, RUB7P1, RUB7P2, RUB8P1, RUB8P2, RUB8P3, RUB8P4, RUB8P5, RUB9P1, RUB10P1, RUB10P2, RUB11P1, RUB12P1, RUB13P1, RUB14P1, RUB14P2, RUB14P3, RUB14P4, RUB14P5, RUB14PP, RUB15P1, RUB15P2, RUB15P3, RUB16P1, RUB16P2, RUB17P1, RUB17P2, RUB17P3, RUB18P1, RUB18P2, RUB18P3, RUB19P1, RUB20P1, RUB20P2, RUB20P3, RUB21P1, RUB21P2, RUB21P3, RUB22P1, RUB22P2, RUB23P1, RUB24P1, RUB24P2, RUB25P1, RUB26P1, RUB27P1, RUB28P1, RUB28P2, RUB29P1, RUB30P1, RUB48P1, RUB48P2, RUB48P3, RUB48P4, RUB48P5, RUB49P1, RUB49P2, RUB49P3, RUB49P4, RUB50P1, RUB50P2, RUB50P3, RUB50P4, RUB50P5, RUB51P1, RUB51P2, RUB51P3, RUB51P4, RUB51P5, RUB51P6, RUB52P1, RUB52P2, RUB52P3, RUB52P4, RUB53P1, RUB54P1, RUB54P2, RUB54P3, RUB54P4, RUBAP1, RUBAP2, RUBAP3, RUBCP1, RUBCP2, RUBCP3, RUBDJP1, RUBDJP2, RUBDJP3, RUBDJP4, RUBDJP5, RUBBP1, PosaoVrstaID, NacinPlacanja, ScenarioID, PackageID, OrganizationID, NAP, NAPStatus, EPDVerzija}
            rowDeklaracijaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDeklaracijaRow)
            Return rowDeklaracijaRow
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnBrojDokumenta = MyBase.Columns("BrojDokumenta")
            Me.columnBrojOriginalDokumenta = MyBase.Columns("BrojOriginalDokumenta")
            Me.columnOrgJedID = MyBase.Columns("OrgJedID")
            Me.columnKorisnikID = MyBase.Columns("KorisnikID")
            Me.columnTipDokumenta = MyBase.Columns("TipDokumenta")
            Me.columnEPDStatus = MyBase.Columns("EPDStatus")
            Me.columnEPDUpdate = MyBase.Columns("EPDUpdate")
            Me.columnVrstaDokumentaID = MyBase.Columns("VrstaDokumentaID")
            Me.columnDatum = MyBase.Columns("Datum")
            Me.columnDatum2 = MyBase.Columns("Datum2")
            Me.columnPozicija = MyBase.Columns("Pozicija")
            Me.columnOpis = MyBase.Columns("Opis")
            Me.columnPostupak = MyBase.Columns("Postupak")
            Me.columnSpecifikacijaVozila = MyBase.Columns("SpecifikacijaVozila")
            Me.columnSpisakPosiljke = MyBase.Columns("SpisakPosiljke")
            Me.columnRUB1P1 = MyBase.Columns("RUB1P1")
            Me.columnRUB1P2 = MyBase.Columns("RUB1P2")
            Me.columnRUB1P3 = MyBase.Columns("RUB1P3")
            Me.columnRUB1P4 = MyBase.Columns("RUB1P4")
            Me.columnRUB2P1 = MyBase.Columns("RUB2P1")
            Me.columnRUB2P2 = MyBase.Columns("RUB2P2")
            Me.columnRUB2P3 = MyBase.Columns("RUB2P3")
            Me.columnRUB2P4 = MyBase.Columns("RUB2P4")
            Me.columnRUB2P5 = MyBase.Columns("RUB2P5")
            Me.columnRUB3P1 = MyBase.Columns("RUB3P1")
            Me.columnRUB3P2 = MyBase.Columns("RUB3P2")
            Me.columnRUB4P1 = MyBase.Columns("RUB4P1")
            Me.columnRUB5P1 = MyBase.Columns("RUB5P1")
            Me.columnRUB6P1 = MyBase.Columns("RUB6P1")
            Me.columnRUB7P1 = MyBase.Columns("RUB7P1")
            Me.columnRUB7P2 = MyBase.Columns("RUB7P2")
            Me.columnRUB8P1 = MyBase.Columns("RUB8P1")
            Me.columnRUB8P2 = MyBase.Columns("RUB8P2")
            Me.columnRUB8P3 = MyBase.Columns("RUB8P3")
            Me.columnRUB8P4 = MyBase.Columns("RUB8P4")
            Me.columnRUB8P5 = MyBase.Columns("RUB8P5")
            Me.columnRUB9P1 = MyBase.Columns("RUB9P1")
            Me.columnRUB10P1 = MyBase.Columns("RUB10P1")
            Me.columnRUB10P2 = MyBase.Columns("RUB10P2")
            Me.columnRUB11P1 = MyBase.Columns("RUB11P1")
            Me.columnRUB12P1 = MyBase.Columns("RUB12P1")
            Me.columnRUB13P1 = MyBase.Columns("RUB13P1")
            Me.columnRUB14P1 = MyBase.Columns("RUB14P1")
            Me.columnRUB14P2 = MyBase.Columns("RUB14P2")
            Me.columnRUB14P3 = MyBase.Columns("RUB14P3")
            Me.columnRUB14P4 = MyBase.Columns("RUB14P4")
            Me.columnRUB14P5 = MyBase.Columns("RUB14P5")
            Me.columnRUB14PP = MyBase.Columns("RUB14PP")
            Me.columnRUB15P1 = MyBase.Columns("RUB15P1")
            Me.columnRUB15P2 = MyBase.Columns("RUB15P2")
            Me.columnRUB15P3 = MyBase.Columns("RUB15P3")
            Me.columnRUB16P1 = MyBase.Columns("RUB16P1")
            Me.columnRUB16P2 = MyBase.Columns("RUB16P2")
            Me.columnRUB17P1 = MyBase.Columns("RUB17P1")
            Me.columnRUB17P2 = MyBase.Columns("RUB17P2")
            Me.columnRUB17P3 = MyBase.Columns("RUB17P3")
            Me.columnRUB18P1 = MyBase.Columns("RUB18P1")
            Me.columnRUB18P2 = MyBase.Columns("RUB18P2")
            Me.columnRUB18P3 = MyBase.Columns("RUB18P3")
            Me.columnRUB19P1 = MyBase.Columns("RUB19P1")
            Me.columnRUB20P1 = MyBase.Columns("RUB20P1")
            Me.columnRUB20P2 = MyBase.Columns("RUB20P2")
            Me.columnRUB20P3 = MyBase.Columns("RUB20P3")
            Me.columnRUB21P1 = MyBase.Columns("RUB21P1")
            Me.columnRUB21P2 = MyBase.Columns("RUB21P2")
            Me.columnRUB21P3 = MyBase.Columns("RUB21P3")
            Me.columnRUB22P1 = MyBase.Columns("RUB22P1")
            Me.columnRUB22P2 = MyBase.Columns("RUB22P2")
            Me.columnRUB23P1 = MyBase.Columns("RUB23P1")
            Me.columnRUB24P1 = MyBase.Columns("RUB24P1")
            Me.columnRUB24P2 = MyBase.Columns("RUB24P2")
            Me.columnRUB25P1 = MyBase.Columns("RUB25P1")
            Me.columnRUB26P1 = MyBase.Columns("RUB26P1")
            Me.columnRUB27P1 = MyBase.Columns("RUB27P1")
            Me.columnRUB28P1 = MyBase.Columns("RUB28P1")
            Me.columnRUB28P2 = MyBase.Columns("RUB28P2")
            Me.columnRUB29P1 = MyBase.Columns("RUB29P1")
            Me.columnRUB30P1 = MyBase.Columns("RUB30P1")
            Me.columnRUB48P1 = MyBase.Columns("RUB48P1")
            Me.columnRUB48P2 = MyBase.Columns("RUB48P2")
            Me.columnRUB48P3 = MyBase.Columns("RUB48P3")
            Me.columnRUB48P4 = MyBase.Columns("RUB48P4")
            Me.columnRUB48P5 = MyBase.Columns("RUB48P5")
            Me.columnRUB49P1 = MyBase.Columns("RUB49P1")
            Me.columnRUB49P2 = MyBase.Columns("RUB49P2")
            Me.columnRUB49P3 = MyBase.Columns("RUB49P3")
            Me.columnRUB49P4 = MyBase.Columns("RUB49P4")
            Me.columnRUB50P1 = MyBase.Columns("RUB50P1")
            Me.columnRUB50P2 = MyBase.Columns("RUB50P2")
            Me.columnRUB50P3 = MyBase.Columns("RUB50P3")
            Me.columnRUB50P4 = MyBase.Columns("RUB50P4")
            Me.columnRUB50P5 = MyBase.Columns("RUB50P5")
            Me.columnRUB51P1 = MyBase.Columns("RUB51P1")
            Me.columnRUB51P2 = MyBase.Columns("RUB51P2")
            Me.columnRUB51P3 = MyBase.Columns("RUB51P3")
            Me.columnRUB51P4 = MyBase.Columns("RUB51P4")
            Me.columnRUB51P5 = MyBase.Columns("RUB51P5")
            Me.columnRUB51P6 = MyBase.Columns("RUB51P6")
            Me.columnRUB52P1 = MyBase.Columns("RUB52P1")
            Me.columnRUB52P2 = MyBase.Columns("RUB52P2")
            Me.columnRUB52P3 = MyBase.Columns("RUB52P3")
            Me.columnRUB52P4 = MyBase.Columns("RUB52P4")
            Me.columnRUB53P1 = MyBase.Columns("RUB53P1")
            Me.columnRUB54P1 = MyBase.Columns("RUB54P1")
            Me.columnRUB54P2 = MyBase.Columns("RUB54P2")
            Me.columnRUB54P3 = MyBase.Columns("RUB54P3")
            Me.columnRUB54P4 = MyBase.Columns("RUB54P4")
            Me.columnRUBAP1 = MyBase.Columns("RUBAP1")
            Me.columnRUBAP2 = MyBase.Columns("RUBAP2")
            Me.columnRUBAP3 = MyBase.Columns("RUBAP3")
            Me.columnRUBCP1 = MyBase.Columns("RUBCP1")
            Me.columnRUBCP2 = MyBase.Columns("RUBCP2")
            Me.columnRUBCP3 = MyBase.Columns("RUBCP3")
            Me.columnRUBDJP1 = MyBase.Columns("RUBDJP1")
            Me.columnRUBDJP2 = MyBase.Columns("RUBDJP2")
            Me.columnRUBDJP3 = MyBase.Columns("RUBDJP3")
            Me.columnRUBDJP4 = MyBase.Columns("RUBDJP4")
            Me.columnRUBDJP5 = MyBase.Columns("RUBDJP5")
            Me.columnRUBBP1 = MyBase.Columns("RUBBP1")
            Me.columnPosaoVrstaID = MyBase.Columns("PosaoVrstaID")
            Me.columnNacinPlacanja = MyBase.Columns("NacinPlacanja")
            Me.columnScenarioID = MyBase.Columns("ScenarioID")
            Me.columnPackageID = MyBase.Columns("PackageID")
            Me.columnOrganizationID = MyBase.Columns("OrganizationID")
            Me.columnNAP = MyBase.Columns("NAP")
            Me.columnNAPStatus = MyBase.Columns("NAPStatus")
            Me.columnEPDVerzija = MyBase.Columns("EPDVerzija")
        End Sub
        
    End Class
    
End Class
