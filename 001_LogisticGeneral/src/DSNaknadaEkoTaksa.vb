Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class DSNaknadaEkoTaksa
    Inherits Global.System.Data.DataSet

    Private tableNaknadaEkoTaksa As NaknadaEkoTaksaDataTable

    Public Sub New()
        MyBase.New
        Me.DataSetName = "DSNaknadaEkoTaksa"
        Me.tableNaknadaEkoTaksa = New NaknadaEkoTaksaDataTable()
        MyBase.Tables.Add(Me.tableNaknadaEkoTaksa)
    End Sub

    Public ReadOnly Property NaknadaEkoTaksa() As NaknadaEkoTaksaDataTable
        Get
            Return Me.tableNaknadaEkoTaksa
        End Get
    End Property

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class NaknadaEkoTaksaDataTable
        Inherits Global.System.Data.TypedTableBase(Of NaknadaEkoTaksaRow)

        Private columnTarifnaOznaka As Global.System.Data.DataColumn

        Private columnIznos As Global.System.Data.DataColumn

        Private columnJM As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "NaknadaEkoTaksa"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As NaknadaEkoTaksaRow
            Get
                Return CType(Me.Rows(index),NaknadaEkoTaksaRow)
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New NaknadaEkoTaksaDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NaknadaEkoTaksaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NaknadaEkoTaksaRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class NaknadaEkoTaksaRow
        Inherits Global.System.Data.DataRow

        Private tableNaknadaEkoTaksa As NaknadaEkoTaksaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNaknadaEkoTaksa = CType(Me.Table,NaknadaEkoTaksaDataTable)
        End Sub

        Public Property TarifnaOznaka() As String
            Get
                Return CType(Me(Me.tableNaknadaEkoTaksa.TarifnaOznakaColumn),String)
            End Get
            Set
                Me(Me.tableNaknadaEkoTaksa.TarifnaOznakaColumn) = value
            End Set
        End Property

        Public Property Iznos() As Decimal
            Get
                Return CType(Me(Me.tableNaknadaEkoTaksa.IznosColumn),Decimal)
            End Get
            Set
                Me(Me.tableNaknadaEkoTaksa.IznosColumn) = value
            End Set
        End Property

        Public Property JM() As String
            Get
                Return CType(Me(Me.tableNaknadaEkoTaksa.JMColumn),String)
            End Get
            Set
                Me(Me.tableNaknadaEkoTaksa.JMColumn) = value
            End Set
        End Property

    End Class

End Class
