Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class DSPodesavanjeRubrika
    Inherits Global.System.Data.DataSet

    Private tablePodesavanjeRubrika As PodesavanjeRubrikaDataTable

    Public Sub New()
        MyBase.New
        Me.DataSetName = "DSPodesavanjeRubrika"
        Me.tablePodesavanjeRubrika = New PodesavanjeRubrikaDataTable()
        MyBase.Tables.Add(Me.tablePodesavanjeRubrika)
    End Sub

    Public ReadOnly Property PodesavanjeRubrika() As PodesavanjeRubrikaDataTable
        Get
            Return Me.tablePodesavanjeRubrika
        End Get
    End Property

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class PodesavanjeRubrikaDataTable
        Inherits Global.System.Data.TypedTableBase(Of PodesavanjeRubrikaRow)

        Private columnPostupakID As Global.System.Data.DataColumn

        Private columnRubrika As Global.System.Data.DataColumn

        Private columnObavezna As Global.System.Data.DataColumn

        Private columnVidljiva As Global.System.Data.DataColumn

        Private columnPodrazumevanaVrednost As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "PodesavanjeRubrika"
            Me.columnPostupakID = New Global.System.Data.DataColumn("PostupakID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostupakID)
            Me.columnRubrika = New Global.System.Data.DataColumn("Rubrika", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRubrika)
            Me.columnObavezna = New Global.System.Data.DataColumn("Obavezna", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObavezna)
            Me.columnVidljiva = New Global.System.Data.DataColumn("Vidljiva", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVidljiva)
            Me.columnPodrazumevanaVrednost = New Global.System.Data.DataColumn("PodrazumevanaVrednost", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPodrazumevanaVrednost)
        End Sub

        Public ReadOnly Property PostupakIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostupakID
            End Get
        End Property

        Public ReadOnly Property RubrikaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRubrika
            End Get
        End Property

        Public ReadOnly Property ObaveznaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObavezna
            End Get
        End Property

        Public ReadOnly Property VidljivaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVidljiva
            End Get
        End Property

        Public ReadOnly Property PodrazumevanaVrednostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPodrazumevanaVrednost
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As PodesavanjeRubrikaRow
            Get
                Return CType(Me.Rows(index),PodesavanjeRubrikaRow)
            End Get
        End Property

        Public Function NewPodesavanjeRubrikaRow() As PodesavanjeRubrikaRow
            Return CType(Me.NewRow,PodesavanjeRubrikaRow)
        End Function

        Public Sub AddPodesavanjeRubrikaRow(ByVal row As PodesavanjeRubrikaRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PodesavanjeRubrikaDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PodesavanjeRubrikaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PodesavanjeRubrikaRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PodesavanjeRubrikaRow
        Inherits Global.System.Data.DataRow

        Private tablePodesavanjeRubrika As PodesavanjeRubrikaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePodesavanjeRubrika = CType(Me.Table,PodesavanjeRubrikaDataTable)
        End Sub

        Public Property PostupakID() As Integer
            Get
                Return CType(Me(Me.tablePodesavanjeRubrika.PostupakIDColumn),Integer)
            End Get
            Set
                Me(Me.tablePodesavanjeRubrika.PostupakIDColumn) = value
            End Set
        End Property

        Public Property Rubrika() As String
            Get
                Return CType(Me(Me.tablePodesavanjeRubrika.RubrikaColumn),String)
            End Get
            Set
                Me(Me.tablePodesavanjeRubrika.RubrikaColumn) = value
            End Set
        End Property

        Public Property Obavezna() As Boolean
            Get
                Return CType(Me(Me.tablePodesavanjeRubrika.ObaveznaColumn),Boolean)
            End Get
            Set
                Me(Me.tablePodesavanjeRubrika.ObaveznaColumn) = value
            End Set
        End Property

        Public Property Vidljiva() As Boolean
            Get
                Return CType(Me(Me.tablePodesavanjeRubrika.VidljivaColumn),Boolean)
            End Get
            Set
                Me(Me.tablePodesavanjeRubrika.VidljivaColumn) = value
            End Set
        End Property

        Public Property PodrazumevanaVrednost() As String
            Get
                Return CType(Me(Me.tablePodesavanjeRubrika.PodrazumevanaVrednostColumn),String)
            End Get
            Set
                Me(Me.tablePodesavanjeRubrika.PodrazumevanaVrednostColumn) = value
            End Set
        End Property

    End Class

End Class
