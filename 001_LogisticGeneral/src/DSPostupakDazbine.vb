Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class DSPostupakDazbine
    Inherits Global.System.Data.DataSet

    Private tablePostupakDazbine As PostupakDazbineDataTable

    Public Sub New()
        MyBase.New
        Me.DataSetName = "DSPostupakDazbine"
        Me.tablePostupakDazbine = New PostupakDazbineDataTable()
        MyBase.Tables.Add(Me.tablePostupakDazbine)
    End Sub

    Public ReadOnly Property PostupakDazbine() As PostupakDazbineDataTable
        Get
            Return Me.tablePostupakDazbine
        End Get
    End Property

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class PostupakDazbineDataTable
        Inherits Global.System.Data.TypedTableBase(Of PostupakDazbineRow)

        Private columnPostupakID As Global.System.Data.DataColumn

        Private columnDazbina As Global.System.Data.DataColumn

        Private columnNacinPlacanja As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "PostupakDazbine"
            Me.columnPostupakID = New Global.System.Data.DataColumn("PostupakID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostupakID)
            Me.columnDazbina = New Global.System.Data.DataColumn("Dazbina", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDazbina)
            Me.columnNacinPlacanja = New Global.System.Data.DataColumn("NacinPlacanja", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNacinPlacanja)
        End Sub

        Public ReadOnly Property PostupakIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostupakID
            End Get
        End Property

        Public ReadOnly Property DazbinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDazbina
            End Get
        End Property

        Public ReadOnly Property NacinPlacanjaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNacinPlacanja
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As PostupakDazbineRow
            Get
                Return CType(Me.Rows(index),PostupakDazbineRow)
            End Get
        End Property

        Public Function NewPostupakDazbineRow() As PostupakDazbineRow
            Return CType(Me.NewRow,PostupakDazbineRow)
        End Function

        Public Sub AddPostupakDazbineRow(ByVal row As PostupakDazbineRow)
            Me.Rows.Add(row)
        End Sub

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PostupakDazbineDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PostupakDazbineRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PostupakDazbineRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PostupakDazbineRow
        Inherits Global.System.Data.DataRow

        Private tablePostupakDazbine As PostupakDazbineDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePostupakDazbine = CType(Me.Table,PostupakDazbineDataTable)
        End Sub

        Public Property PostupakID() As Integer
            Get
                Return CType(Me(Me.tablePostupakDazbine.PostupakIDColumn),Integer)
            End Get
            Set
                Me(Me.tablePostupakDazbine.PostupakIDColumn) = value
            End Set
        End Property

        Public Property Dazbina() As String
            Get
                Return CType(Me(Me.tablePostupakDazbine.DazbinaColumn),String)
            End Get
            Set
                Me(Me.tablePostupakDazbine.DazbinaColumn) = value
            End Set
        End Property

        Public Property NacinPlacanja() As String
            Get
                Return CType(Me(Me.tablePostupakDazbine.NacinPlacanjaColumn),String)
            End Get
            Set
                Me(Me.tablePostupakDazbine.NacinPlacanjaColumn) = value
            End Set
        End Property

    End Class

End Class
