Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class DSEUPovlastica
    Inherits Global.System.Data.DataSet

    Private tableEUPovlastica As EUPovlasticaDataTable

    Public Sub New()
        MyBase.New
        Me.DataSetName = "DSEUPovlastica"
        Me.tableEUPovlastica = New EUPovlasticaDataTable()
        MyBase.Tables.Add(Me.tableEUPovlastica)
    End Sub

    Public ReadOnly Property EUPovlastica() As EUPovlasticaDataTable
        Get
            Return Me.tableEUPovlastica
        End Get
    End Property

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class EUPovlasticaDataTable
        Inherits Global.System.Data.TypedTableBase(Of EUPovlasticaRow)

        Private columnSifraPovlastice As Global.System.Data.DataColumn

        Private columnTarifnaOznaka As Global.System.Data.DataColumn

        Private columnEUStopa As Global.System.Data.DataColumn

        Private columnEUPovlasticaIznos As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "EUPovlastica"
            Me.columnSifraPovlastice = New Global.System.Data.DataColumn("SifraPovlastice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSifraPovlastice)
            Me.columnTarifnaOznaka = New Global.System.Data.DataColumn("TarifnaOznaka", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTarifnaOznaka)
            Me.columnEUStopa = New Global.System.Data.DataColumn("EUStopa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEUStopa)
            Me.columnEUPovlasticaIznos = New Global.System.Data.DataColumn("EUPovlasticaIznos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEUPovlasticaIznos)
        End Sub

        Public ReadOnly Property SifraPovlasticeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSifraPovlastice
            End Get
        End Property

        Public ReadOnly Property TarifnaOznakaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTarifnaOznaka
            End Get
        End Property

        Public ReadOnly Property EUStopaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEUStopa
            End Get
        End Property

        Public ReadOnly Property EUPovlasticaIznosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEUPovlasticaIznos
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As EUPovlasticaRow
            Get
                Return CType(Me.Rows(index),EUPovlasticaRow)
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EUPovlasticaDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EUPovlasticaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EUPovlasticaRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class EUPovlasticaRow
        Inherits Global.System.Data.DataRow

        Private tableEUPovlastica As EUPovlasticaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEUPovlastica = CType(Me.Table,EUPovlasticaDataTable)
        End Sub

        Public Property SifraPovlastice() As String
            Get
                Return CType(Me(Me.tableEUPovlastica.SifraPovlasticeColumn),String)
            End Get
            Set
                Me(Me.tableEUPovlastica.SifraPovlasticeColumn) = value
            End Set
        End Property

        Public Property TarifnaOznaka() As String
            Get
                Return CType(Me(Me.tableEUPovlastica.TarifnaOznakaColumn),String)
            End Get
            Set
                Me(Me.tableEUPovlastica.TarifnaOznakaColumn) = value
            End Set
        End Property

        Public Property EUStopa() As Decimal
            Get
                Return CType(Me(Me.tableEUPovlastica.EUStopaColumn),Decimal)
            End Get
            Set
                Me(Me.tableEUPovlastica.EUStopaColumn) = value
            End Set
        End Property

        Public Property EUPovlasticaIznos() As Decimal
            Get
                Return CType(Me(Me.tableEUPovlastica.EUPovlasticaIznosColumn),Decimal)
            End Get
            Set
                Me(Me.tableEUPovlastica.EUPovlasticaIznosColumn) = value
            End Set
        End Property

    End Class

End Class
