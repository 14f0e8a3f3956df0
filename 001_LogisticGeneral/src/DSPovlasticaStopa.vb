Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class DSPovlasticaStopa
    Inherits Global.System.Data.DataSet

    Private tablePovlasticaStopa As PovlasticaStopaDataTable

    Public Sub New()
        MyBase.New
        Me.DataSetName = "DSPovlasticaStopa"
        Me.tablePovlasticaStopa = New PovlasticaStopaDataTable()
        MyBase.Tables.Add(Me.tablePovlasticaStopa)
    End Sub

    Public ReadOnly Property PovlasticaStopa() As PovlasticaStopaDataTable
        Get
            Return Me.tablePovlasticaStopa
        End Get
    End Property

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class PovlasticaStopaDataTable
        Inherits Global.System.Data.TypedTableBase(Of PovlasticaStopaRow)

        Private columnTarifnaOznaka As Global.System.Data.DataColumn

        Private columnZemlja As Global.System.Data.DataColumn

        Private columnPovlastica As Global.System.Data.DataColumn

        Private columnStopa As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "PovlasticaStopa"
            Me.columnTarifnaOznaka = New Global.System.Data.DataColumn("TarifnaOznaka", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTarifnaOznaka)
            Me.columnZemlja = New Global.System.Data.DataColumn("Zemlja", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZemlja)
            Me.columnPovlastica = New Global.System.Data.DataColumn("Povlastica", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPovlastica)
            Me.columnStopa = New Global.System.Data.DataColumn("Stopa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStopa)
        End Sub

        Public ReadOnly Property TarifnaOznakaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTarifnaOznaka
            End Get
        End Property

        Public ReadOnly Property ZemljaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZemlja
            End Get
        End Property

        Public ReadOnly Property PovlasticaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPovlastica
            End Get
        End Property

        Public ReadOnly Property StopaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStopa
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As PovlasticaStopaRow
            Get
                Return CType(Me.Rows(index),PovlasticaStopaRow)
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PovlasticaStopaDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PovlasticaStopaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PovlasticaStopaRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PovlasticaStopaRow
        Inherits Global.System.Data.DataRow

        Private tablePovlasticaStopa As PovlasticaStopaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePovlasticaStopa = CType(Me.Table,PovlasticaStopaDataTable)
        End Sub

        Public Property TarifnaOznaka() As String
            Get
                Return CType(Me(Me.tablePovlasticaStopa.TarifnaOznakaColumn),String)
            End Get
            Set
                Me(Me.tablePovlasticaStopa.TarifnaOznakaColumn) = value
            End Set
        End Property

        Public Property Zemlja() As String
            Get
                Return CType(Me(Me.tablePovlasticaStopa.ZemljaColumn),String)
            End Get
            Set
                Me(Me.tablePovlasticaStopa.ZemljaColumn) = value
            End Set
        End Property

        Public Property Povlastica() As String
            Get
                Return CType(Me(Me.tablePovlasticaStopa.PovlasticaColumn),String)
            End Get
            Set
                Me(Me.tablePovlasticaStopa.PovlasticaColumn) = value
            End Set
        End Property

        Public Property Stopa() As Decimal
            Get
                Return CType(Me(Me.tablePovlasticaStopa.StopaColumn),Decimal)
            End Get
            Set
                Me(Me.tablePovlasticaStopa.StopaColumn) = value
            End Set
        End Property

    End Class

End Class
