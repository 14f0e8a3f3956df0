Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class DSNaknadaRezerve
    Inherits Global.System.Data.DataSet

    Private tableNaknadaRezerve As NaknadaRezerveDataTable

    Public Sub New()
        MyBase.New
        Me.DataSetName = "DSNaknadaRezerve"
        Me.tableNaknadaRezerve = New NaknadaRezerveDataTable()
        MyBase.Tables.Add(Me.tableNaknadaRezerve)
    End Sub

    Public ReadOnly Property NaknadaRezerve() As NaknadaRezerveDataTable
        Get
            Return Me.tableNaknadaRezerve
        End Get
    End Property

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class NaknadaRezerveDataTable
        Inherits Global.System.Data.TypedTableBase(Of NaknadaRezerveRow)

        Private columnTarifnaOznaka As Global.System.Data.DataColumn

        Private columnIznos As Global.System.Data.DataColumn

        Private columnJM As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "NaknadaRezerve"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As NaknadaRezerveRow
            Get
                Return CType(Me.Rows(index),NaknadaRezerveRow)
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New NaknadaRezerveDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NaknadaRezerveRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NaknadaRezerveRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class NaknadaRezerveRow
        Inherits Global.System.Data.DataRow

        Private tableNaknadaRezerve As NaknadaRezerveDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNaknadaRezerve = CType(Me.Table,NaknadaRezerveDataTable)
        End Sub

        Public Property TarifnaOznaka() As String
            Get
                Return CType(Me(Me.tableNaknadaRezerve.TarifnaOznakaColumn),String)
            End Get
            Set
                Me(Me.tableNaknadaRezerve.TarifnaOznakaColumn) = value
            End Set
        End Property

        Public Property Iznos() As Decimal
            Get
                Return CType(Me(Me.tableNaknadaRezerve.IznosColumn),Decimal)
            End Get
            Set
                Me(Me.tableNaknadaRezerve.IznosColumn) = value
            End Set
        End Property

        Public Property JM() As String
            Get
                Return CType(Me(Me.tableNaknadaRezerve.JMColumn),String)
            End Get
            Set
                Me(Me.tableNaknadaRezerve.JMColumn) = value
            End Set
        End Property

    End Class

End Class
