Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class DSKvote
    Inherits Global.System.Data.DataSet

    Private tableKvote As KvoteDataTable

    Public Sub New()
        MyBase.New
        Me.DataSetName = "DSKvote"
        Me.tableKvote = New KvoteDataTable()
        MyBase.Tables.Add(Me.tableKvote)
    End Sub

    Public ReadOnly Property Kvote() As KvoteDataTable
        Get
            Return Me.tableKvote
        End Get
    End Property

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class KvoteDataTable
        Inherits Global.System.Data.TypedTableBase(Of KvoteRow)

        Private columnBrojKvote As Global.System.Data.DataColumn

        Private columnTarifnaOznaka As Global.System.Data.DataColumn

        Private columnOpis As Global.System.Data.DataColumn

        Private columnDatumOD As Global.System.Data.DataColumn

        Private columnDatumDO As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Kvote"
            Me.columnBrojKvote = New Global.System.Data.DataColumn("BrojKvote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojKvote)
            Me.columnTarifnaOznaka = New Global.System.Data.DataColumn("TarifnaOznaka", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTarifnaOznaka)
            Me.columnOpis = New Global.System.Data.DataColumn("Opis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpis)
            Me.columnDatumOD = New Global.System.Data.DataColumn("DatumOD", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumOD)
            Me.columnDatumDO = New Global.System.Data.DataColumn("DatumDO", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumDO)
        End Sub

        Public ReadOnly Property BrojKvoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrojKvote
            End Get
        End Property

        Public ReadOnly Property TarifnaOznakaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTarifnaOznaka
            End Get
        End Property

        Public ReadOnly Property OpisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpis
            End Get
        End Property

        Public ReadOnly Property DatumODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatumOD
            End Get
        End Property

        Public ReadOnly Property DatumDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatumDO
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As KvoteRow
            Get
                Return CType(Me.Rows(index),KvoteRow)
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New KvoteDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New KvoteRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(KvoteRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class KvoteRow
        Inherits Global.System.Data.DataRow

        Private tableKvote As KvoteDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKvote = CType(Me.Table,KvoteDataTable)
        End Sub

        Public Property BrojKvote() As String
            Get
                Return CType(Me(Me.tableKvote.BrojKvoteColumn),String)
            End Get
            Set
                Me(Me.tableKvote.BrojKvoteColumn) = value
            End Set
        End Property

        Public Property TarifnaOznaka() As String
            Get
                Return CType(Me(Me.tableKvote.TarifnaOznakaColumn),String)
            End Get
            Set
                Me(Me.tableKvote.TarifnaOznakaColumn) = value
            End Set
        End Property

        Public Property Opis() As String
            Get
                Return CType(Me(Me.tableKvote.OpisColumn),String)
            End Get
            Set
                Me(Me.tableKvote.OpisColumn) = value
            End Set
        End Property

        Public Property DatumOD() As Date
            Get
                Return CType(Me(Me.tableKvote.DatumODColumn),Date)
            End Get
            Set
                Me(Me.tableKvote.DatumODColumn) = value
            End Set
        End Property

        Public Property DatumDO() As Date
            Get
                Return CType(Me(Me.tableKvote.DatumDOColumn),Date)
            End Get
            Set
                Me(Me.tableKvote.DatumDOColumn) = value
            End Set
        End Property

    End Class

End Class
