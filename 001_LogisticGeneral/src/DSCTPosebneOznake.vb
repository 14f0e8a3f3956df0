Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class DSCTPosebneOznake
    Inherits Global.System.Data.DataSet

    Private tableCTPosebneOznake As CTPosebneOznakeDataTable

    Public Sub New()
        MyBase.New
        Me.DataSetName = "DSCTPosebneOznake"
        Me.tableCTPosebneOznake = New CTPosebneOznakeDataTable()
        MyBase.Tables.Add(Me.tableCTPosebneOznake)
    End Sub

    Public ReadOnly Property CTPosebneOznake() As CTPosebneOznakeDataTable
        Get
            Return Me.tableCTPosebneOznake
        End Get
    End Property

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class CTPosebneOznakeDataTable
        Inherits Global.System.Data.TypedTableBase(Of CTPosebneOznakeRow)

        Private columnTarifnaOznaka As Global.System.Data.DataColumn

        Private columnOznaka As Global.System.Data.DataColumn

        Private columnOpis As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "CTPosebneOznake"
            Me.columnTarifnaOznaka = New Global.System.Data.DataColumn("TarifnaOznaka", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTarifnaOznaka)
            Me.columnOznaka = New Global.System.Data.DataColumn("Oznaka", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOznaka)
            Me.columnOpis = New Global.System.Data.DataColumn("Opis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpis)
        End Sub

        Public ReadOnly Property TarifnaOznakaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTarifnaOznaka
            End Get
        End Property

        Public ReadOnly Property OznakaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOznaka
            End Get
        End Property

        Public ReadOnly Property OpisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpis
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As CTPosebneOznakeRow
            Get
                Return CType(Me.Rows(index),CTPosebneOznakeRow)
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CTPosebneOznakeDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CTPosebneOznakeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CTPosebneOznakeRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class CTPosebneOznakeRow
        Inherits Global.System.Data.DataRow

        Private tableCTPosebneOznake As CTPosebneOznakeDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCTPosebneOznake = CType(Me.Table,CTPosebneOznakeDataTable)
        End Sub

        Public Property TarifnaOznaka() As String
            Get
                Return CType(Me(Me.tableCTPosebneOznake.TarifnaOznakaColumn),String)
            End Get
            Set
                Me(Me.tableCTPosebneOznake.TarifnaOznakaColumn) = value
            End Set
        End Property

        Public Property Oznaka() As String
            Get
                Return CType(Me(Me.tableCTPosebneOznake.OznakaColumn),String)
            End Get
            Set
                Me(Me.tableCTPosebneOznake.OznakaColumn) = value
            End Set
        End Property

        Public Property Opis() As String
            Get
                Return CType(Me(Me.tableCTPosebneOznake.OpisColumn),String)
            End Get
            Set
                Me(Me.tableCTPosebneOznake.OpisColumn) = value
            End Set
        End Property

    End Class

End Class
