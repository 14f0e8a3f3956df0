Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class DSSezonskeStopePregled
    Inherits Global.System.Data.DataSet

    Private tableSezonskeStopePregled As SezonskeStopePregledDataTable

    Public Sub New()
        MyBase.New
        Me.DataSetName = "DSSezonskeStopePregled"
        Me.tableSezonskeStopePregled = New SezonskeStopePregledDataTable()
        MyBase.Tables.Add(Me.tableSezonskeStopePregled)
    End Sub

    Public ReadOnly Property SezonskeStopePregled() As SezonskeStopePregledDataTable
        Get
            Return Me.tableSezonskeStopePregled
        End Get
    End Property

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class SezonskeStopePregledDataTable
        Inherits Global.System.Data.TypedTableBase(Of SezonskeStopePregledRow)

        Private columnTarifnaOznaka As Global.System.Data.DataColumn

        Private columnNaimenovanje As Global.System.Data.DataColumn

        Private columnSezonskaStopa As Global.System.Data.DataColumn

        Private columnSStpDatumOD As Global.System.Data.DataColumn

        Private columnSStpDatumDO As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "SezonskeStopePregled"
            Me.columnTarifnaOznaka = New Global.System.Data.DataColumn("TarifnaOznaka", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTarifnaOznaka)
            Me.columnNaimenovanje = New Global.System.Data.DataColumn("Naimenovanje", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaimenovanje)
            Me.columnSezonskaStopa = New Global.System.Data.DataColumn("SezonskaStopa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSezonskaStopa)
            Me.columnSStpDatumOD = New Global.System.Data.DataColumn("SStpDatumOD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSStpDatumOD)
            Me.columnSStpDatumDO = New Global.System.Data.DataColumn("SStpDatumDO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSStpDatumDO)
        End Sub

        Public ReadOnly Property TarifnaOznakaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTarifnaOznaka
            End Get
        End Property

        Public ReadOnly Property NaimenovanjeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaimenovanje
            End Get
        End Property

        Public ReadOnly Property SezonskaStopaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSezonskaStopa
            End Get
        End Property

        Public ReadOnly Property SStpDatumODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSStpDatumOD
            End Get
        End Property

        Public ReadOnly Property SStpDatumDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSStpDatumDO
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As SezonskeStopePregledRow
            Get
                Return CType(Me.Rows(index),SezonskeStopePregledRow)
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SezonskeStopePregledDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SezonskeStopePregledRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SezonskeStopePregledRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SezonskeStopePregledRow
        Inherits Global.System.Data.DataRow

        Private tableSezonskeStopePregled As SezonskeStopePregledDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSezonskeStopePregled = CType(Me.Table,SezonskeStopePregledDataTable)
        End Sub

        Public Property TarifnaOznaka() As String
            Get
                Return CType(Me(Me.tableSezonskeStopePregled.TarifnaOznakaColumn),String)
            End Get
            Set
                Me(Me.tableSezonskeStopePregled.TarifnaOznakaColumn) = value
            End Set
        End Property

        Public Property Naimenovanje() As String
            Get
                Return CType(Me(Me.tableSezonskeStopePregled.NaimenovanjeColumn),String)
            End Get
            Set
                Me(Me.tableSezonskeStopePregled.NaimenovanjeColumn) = value
            End Set
        End Property

        Public Property SezonskaStopa() As Decimal
            Get
                Return CType(Me(Me.tableSezonskeStopePregled.SezonskaStopaColumn),Decimal)
            End Get
            Set
                Me(Me.tableSezonskeStopePregled.SezonskaStopaColumn) = value
            End Set
        End Property

        Public Property SStpDatumOD() As String
            Get
                Return CType(Me(Me.tableSezonskeStopePregled.SStpDatumODColumn),String)
            End Get
            Set
                Me(Me.tableSezonskeStopePregled.SStpDatumODColumn) = value
            End Set
        End Property

        Public Property SStpDatumDO() As String
            Get
                Return CType(Me(Me.tableSezonskeStopePregled.SStpDatumDOColumn),String)
            End Get
            Set
                Me(Me.tableSezonskeStopePregled.SStpDatumDOColumn) = value
            End Set
        End Property

    End Class

End Class
