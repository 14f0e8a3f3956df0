Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class DSNaknadaEE
    Inherits Global.System.Data.DataSet

    Private tableNaknadaEE As NaknadaEEDataTable

    Public Sub New()
        MyBase.New
        Me.DataSetName = "DSNaknadaEE"
        Me.tableNaknadaEE = New NaknadaEEDataTable()
        MyBase.Tables.Add(Me.tableNaknadaEE)
    End Sub

    Public ReadOnly Property NaknadaEE() As NaknadaEEDataTable
        Get
            Return Me.tableNaknadaEE
        End Get
    End Property

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class NaknadaEEDataTable
        Inherits Global.System.Data.TypedTableBase(Of NaknadaEERow)

        Private columnTarifnaOznaka As Global.System.Data.DataColumn

        Private columnIznos As Global.System.Data.DataColumn

        Private columnJM As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "NaknadaEE"
            Me.columnTarifnaOznaka = New Global.System.Data.DataColumn("TarifnaOznaka", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTarifnaOznaka)
            Me.columnIznos = New Global.System.Data.DataColumn("Iznos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIznos)
            Me.columnJM = New Global.System.Data.DataColumn("JM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJM)
        End Sub

        Public ReadOnly Property TarifnaOznakaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTarifnaOznaka
            End Get
        End Property

        Public ReadOnly Property IznosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIznos
            End Get
        End Property

        Public ReadOnly Property JMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJM
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As NaknadaEERow
            Get
                Return CType(Me.Rows(index),NaknadaEERow)
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New NaknadaEEDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NaknadaEERow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NaknadaEERow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class NaknadaEERow
        Inherits Global.System.Data.DataRow

        Private tableNaknadaEE As NaknadaEEDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNaknadaEE = CType(Me.Table,NaknadaEEDataTable)
        End Sub

        Public Property TarifnaOznaka() As String
            Get
                Return CType(Me(Me.tableNaknadaEE.TarifnaOznakaColumn),String)
            End Get
            Set
                Me(Me.tableNaknadaEE.TarifnaOznakaColumn) = value
            End Set
        End Property

        Public Property Iznos() As Decimal
            Get
                Return CType(Me(Me.tableNaknadaEE.IznosColumn),Decimal)
            End Get
            Set
                Me(Me.tableNaknadaEE.IznosColumn) = value
            End Set
        End Property

        Public Property JM() As String
            Get
                Return CType(Me(Me.tableNaknadaEE.JMColumn),String)
            End Get
            Set
                Me(Me.tableNaknadaEE.JMColumn) = value
            End Set
        End Property

    End Class

End Class
