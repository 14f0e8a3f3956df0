'''<summary>
'''The documents as the view vDokumentacija lists them: one row a document, whatever its kind.
'''</summary>
Partial Public Class DSDokumentacija
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Created in the constructor and exposed unchanged through the vDokumentacija property.
    ''' </summary>
    Private tablevDokumentacija As vDokumentacijaDataTable

    Public Sub New()
        MyBase.New
        Me.DataSetName = "DSDokumentacija"
        ' Fixes the culture to en-US so that string comparison, sorting and filter expressions in
        ' this set do not follow the machine's current culture.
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

        ''' <summary>
        ''' Two columns, BrojDokumenta at ordinal 0 and VrstaDokumentaID at ordinal 1, both allowing
        ''' DBNull, so a new row starts with DBNull in each.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "vDokumentacija"
            ' The table sets the same locale on itself, so it keeps en-US comparison rules even
            ' when it is used apart from DSDokumentacija.
            Me.Locale = New Global.System.Globalization.CultureInfo("en-US")
            Me.columnBrojDokumenta = New Global.System.Data.DataColumn("BrojDokumenta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojDokumenta)
            Me.columnVrstaDokumentaID = New Global.System.Data.DataColumn("VrstaDokumentaID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVrstaDokumentaID)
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

        ''' <summary>
        ''' Rows(index) throws IndexOutOfRangeException for an index outside 0 to Rows.Count - 1.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As vDokumentacijaRow
            Get
                Return CType(Me.Rows(index), vDokumentacijaRow)
            End Get
        End Property

        ''' <summary>
        ''' Rows built by this table are vDokumentacijaRow, which keeps the cast in Item valid.
        ''' </summary>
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

        ''' <summary>
        ''' Caches the typed table so that the properties can reach the column objects directly.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevDokumentacija = CType(Me.Table, vDokumentacijaDataTable)
        End Sub

        Public Property BrojDokumenta() As String
            Get
                ' This getter has no Try around the cast, so a DBNull value surfaces as a plain
                ' InvalidCastException; check IsNull(BrojDokumentaColumn) before reading.
                Return CType(Me(Me.tablevDokumentacija.BrojDokumentaColumn), String)
            End Get
            Set
                Me(Me.tablevDokumentacija.BrojDokumentaColumn) = value
            End Set
        End Property

        Public Property VrstaDokumentaID() As Integer
            Get
                ' Same behaviour as BrojDokumenta: reading DBNull throws InvalidCastException, and
                ' otherwise the column holds an Integer.
                Return CType(Me(Me.tablevDokumentacija.VrstaDokumentaIDColumn), Integer)
            End Get
            Set
                ' Setting a value turns an Unchanged row into Modified, so a later adapter update
                ' treats the row as changed.
                Me(Me.tablevDokumentacija.VrstaDokumentaIDColumn) = value
            End Set
        End Property
    End Class

End Class
