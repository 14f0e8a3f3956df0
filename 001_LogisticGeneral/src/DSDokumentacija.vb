'''<summary>
'''The documents as the view vDokumentacija lists them: one row a document, whatever its kind.
'''</summary>
Partial Public Class DSDokumentacija
    Inherits Global.System.Data.DataSet

    Private tablevDokumentacija As vDokumentacijaDataTable

    Public Sub New()
        MyBase.New
        Me.DataSetName = "DSDokumentacija"
        Me.Locale = New Global.System.Globalization.CultureInfo("en-US")
        Me.tablevDokumentacija = New vDokumentacijaDataTable()
        MyBase.Tables.Add(Me.tablevDokumentacija)
    End Sub

    Public ReadOnly Property vDokumentacija() As vDokumentacijaDataTable
        Get
            Return Me.tablevDokumentacija
        End Get
    End Property

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class vDokumentacijaDataTable
        Inherits Global.System.Data.TypedTableBase(Of vDokumentacijaRow)

        Private columnBrojDokumenta As Global.System.Data.DataColumn

        Private columnVrstaDokumentaID As Global.System.Data.DataColumn

        Private columnBrojOriginalDokumenta As Global.System.Data.DataColumn

        Private columnOrgJedID As Global.System.Data.DataColumn

        Private columnKorisnikID As Global.System.Data.DataColumn

        Private columnTipDokumenta As Global.System.Data.DataColumn

        Private columnEPDStatus As Global.System.Data.DataColumn

        Private columnDatum As Global.System.Data.DataColumn

        Private columnPozicija As Global.System.Data.DataColumn

        Private columnOpis As Global.System.Data.DataColumn

        Private columnNapomena As Global.System.Data.DataColumn

        Private columnBrojAgenta As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "vDokumentacija"
            Me.Locale = New Global.System.Globalization.CultureInfo("en-US")
            Me.columnBrojDokumenta = New Global.System.Data.DataColumn("BrojDokumenta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojDokumenta)
            Me.columnVrstaDokumentaID = New Global.System.Data.DataColumn("VrstaDokumentaID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVrstaDokumentaID)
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
            Me.columnDatum = New Global.System.Data.DataColumn("Datum", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatum)
            Me.columnPozicija = New Global.System.Data.DataColumn("Pozicija", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPozicija)
            Me.columnOpis = New Global.System.Data.DataColumn("Opis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpis)
            Me.columnNapomena = New Global.System.Data.DataColumn("Napomena", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNapomena)
            Me.columnBrojAgenta = New Global.System.Data.DataColumn("BrojAgenta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojAgenta)
        End Sub

        Public ReadOnly Property BrojDokumentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrojDokumenta
            End Get
        End Property

        Public ReadOnly Property VrstaDokumentaIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVrstaDokumentaID
            End Get
        End Property

        Public ReadOnly Property BrojOriginalDokumentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrojOriginalDokumenta
            End Get
        End Property

        Public ReadOnly Property OrgJedIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrgJedID
            End Get
        End Property

        Public ReadOnly Property KorisnikIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKorisnikID
            End Get
        End Property

        Public ReadOnly Property TipDokumentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipDokumenta
            End Get
        End Property

        Public ReadOnly Property EPDStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEPDStatus
            End Get
        End Property

        Public ReadOnly Property DatumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatum
            End Get
        End Property

        Public ReadOnly Property PozicijaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPozicija
            End Get
        End Property

        Public ReadOnly Property OpisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpis
            End Get
        End Property

        Public ReadOnly Property NapomenaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNapomena
            End Get
        End Property

        Public ReadOnly Property BrojAgentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrojAgenta
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As vDokumentacijaRow
            Get
                Return CType(Me.Rows(index), vDokumentacijaRow)
            End Get
        End Property

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vDokumentacijaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vDokumentacijaRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vDokumentacijaRow
        Inherits Global.System.Data.DataRow

        Private tablevDokumentacija As vDokumentacijaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevDokumentacija = CType(Me.Table, vDokumentacijaDataTable)
        End Sub

        Public Property BrojDokumenta() As String
            Get
                Return CType(Me(Me.tablevDokumentacija.BrojDokumentaColumn), String)
            End Get
            Set
                Me(Me.tablevDokumentacija.BrojDokumentaColumn) = value
            End Set
        End Property

        Public Property VrstaDokumentaID() As Integer
            Get
                Return CType(Me(Me.tablevDokumentacija.VrstaDokumentaIDColumn), Integer)
            End Get
            Set
                Me(Me.tablevDokumentacija.VrstaDokumentaIDColumn) = value
            End Set
        End Property

        Public Property BrojOriginalDokumenta() As String
            Get
                Return CType(Me(Me.tablevDokumentacija.BrojOriginalDokumentaColumn), String)
            End Get
            Set
                Me(Me.tablevDokumentacija.BrojOriginalDokumentaColumn) = value
            End Set
        End Property

        Public Property OrgJedID() As String
            Get
                Return CType(Me(Me.tablevDokumentacija.OrgJedIDColumn), String)
            End Get
            Set
                Me(Me.tablevDokumentacija.OrgJedIDColumn) = value
            End Set
        End Property

        Public Property KorisnikID() As String
            Get
                Return CType(Me(Me.tablevDokumentacija.KorisnikIDColumn), String)
            End Get
            Set
                Me(Me.tablevDokumentacija.KorisnikIDColumn) = value
            End Set
        End Property

        Public Property TipDokumenta() As Byte
            Get
                Return CType(Me(Me.tablevDokumentacija.TipDokumentaColumn), Byte)
            End Get
            Set
                Me(Me.tablevDokumentacija.TipDokumentaColumn) = value
            End Set
        End Property

        Public Property EPDStatus() As Integer
            Get
                Return CType(Me(Me.tablevDokumentacija.EPDStatusColumn), Integer)
            End Get
            Set
                Me(Me.tablevDokumentacija.EPDStatusColumn) = value
            End Set
        End Property

        Public Property Datum() As Date
            Get
                Return CType(Me(Me.tablevDokumentacija.DatumColumn), Date)
            End Get
            Set
                Me(Me.tablevDokumentacija.DatumColumn) = value
            End Set
        End Property

        Public Property Pozicija() As String
            Get
                Return CType(Me(Me.tablevDokumentacija.PozicijaColumn), String)
            End Get
            Set
                Me(Me.tablevDokumentacija.PozicijaColumn) = value
            End Set
        End Property

        Public Property Opis() As String
            Get
                Return CType(Me(Me.tablevDokumentacija.OpisColumn), String)
            End Get
            Set
                Me(Me.tablevDokumentacija.OpisColumn) = value
            End Set
        End Property

        Public Property Napomena() As String
            Get
                Return CType(Me(Me.tablevDokumentacija.NapomenaColumn), String)
            End Get
            Set
                Me(Me.tablevDokumentacija.NapomenaColumn) = value
            End Set
        End Property

        Public Property BrojAgenta() As String
            Get
                Return CType(Me(Me.tablevDokumentacija.BrojAgentaColumn), String)
            End Get
            Set
                Me(Me.tablevDokumentacija.BrojAgentaColumn) = value
            End Set
        End Property

        Public Function IsBrojAgentaNull() As Boolean
            Return Me.IsNull(Me.tablevDokumentacija.BrojAgentaColumn)
        End Function
    End Class

End Class
