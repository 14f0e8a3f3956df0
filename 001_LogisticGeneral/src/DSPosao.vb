Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class DSPosao
    Inherits Global.System.Data.DataSet

    Private tablePosaoVrsta As PosaoVrstaDataTable

    Private tablePosaoPodvrsta As PosaoPodvrstaDataTable

    Private tablePosaoPostupak As PosaoPostupakDataTable

    Public Sub New()
        MyBase.New
        Me.DataSetName = "DSPosao"
        Me.tablePosaoVrsta = New PosaoVrstaDataTable()
        MyBase.Tables.Add(Me.tablePosaoVrsta)
        Me.tablePosaoPodvrsta = New PosaoPodvrstaDataTable()
        MyBase.Tables.Add(Me.tablePosaoPodvrsta)
        Me.tablePosaoPostupak = New PosaoPostupakDataTable()
        MyBase.Tables.Add(Me.tablePosaoPostupak)
    End Sub

    Public ReadOnly Property PosaoVrsta() As PosaoVrstaDataTable
        Get
            Return Me.tablePosaoVrsta
        End Get
    End Property

    Public ReadOnly Property PosaoPodvrsta() As PosaoPodvrstaDataTable
        Get
            Return Me.tablePosaoPodvrsta
        End Get
    End Property

    Public ReadOnly Property PosaoPostupak() As PosaoPostupakDataTable
        Get
            Return Me.tablePosaoPostupak
        End Get
    End Property

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class PosaoVrstaDataTable
        Inherits Global.System.Data.TypedTableBase(Of PosaoVrstaRow)

        Private columnPosaoVrstaID As Global.System.Data.DataColumn

        Private columnNaziv As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "PosaoVrsta"
            Me.columnPosaoVrstaID = New Global.System.Data.DataColumn("PosaoVrstaID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosaoVrstaID)
            Me.columnNaziv = New Global.System.Data.DataColumn("Naziv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaziv)
        End Sub

        Public ReadOnly Property PosaoVrstaIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosaoVrstaID
            End Get
        End Property

        Public ReadOnly Property NazivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaziv
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As PosaoVrstaRow
            Get
                Return CType(Me.Rows(index),PosaoVrstaRow)
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PosaoVrstaDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PosaoVrstaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PosaoVrstaRow)
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class PosaoPodvrstaDataTable
        Inherits Global.System.Data.TypedTableBase(Of PosaoPodvrstaRow)

        Private columnPodvrstaID As Global.System.Data.DataColumn

        Private columnPosaoVrstaID As Global.System.Data.DataColumn

        Private columnNaziv As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "PosaoPodvrsta"
            Me.columnPodvrstaID = New Global.System.Data.DataColumn("PodvrstaID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPodvrstaID)
            Me.columnPosaoVrstaID = New Global.System.Data.DataColumn("PosaoVrstaID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosaoVrstaID)
            Me.columnNaziv = New Global.System.Data.DataColumn("Naziv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaziv)
        End Sub

        Public ReadOnly Property PodvrstaIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPodvrstaID
            End Get
        End Property

        Public ReadOnly Property PosaoVrstaIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosaoVrstaID
            End Get
        End Property

        Public ReadOnly Property NazivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaziv
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As PosaoPodvrstaRow
            Get
                Return CType(Me.Rows(index),PosaoPodvrstaRow)
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PosaoPodvrstaDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PosaoPodvrstaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PosaoPodvrstaRow)
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class PosaoPostupakDataTable
        Inherits Global.System.Data.TypedTableBase(Of PosaoPostupakRow)

        Private columnPostupakID As Global.System.Data.DataColumn

        Private columnPodvrstaID As Global.System.Data.DataColumn

        Private columnNaziv As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "PosaoPostupak"
            Me.columnPostupakID = New Global.System.Data.DataColumn("PostupakID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostupakID)
            Me.columnPodvrstaID = New Global.System.Data.DataColumn("PodvrstaID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPodvrstaID)
            Me.columnNaziv = New Global.System.Data.DataColumn("Naziv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaziv)
        End Sub

        Public ReadOnly Property PostupakIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostupakID
            End Get
        End Property

        Public ReadOnly Property PodvrstaIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPodvrstaID
            End Get
        End Property

        Public ReadOnly Property NazivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaziv
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As PosaoPostupakRow
            Get
                Return CType(Me.Rows(index),PosaoPostupakRow)
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PosaoPostupakDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PosaoPostupakRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PosaoPostupakRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PosaoVrstaRow
        Inherits Global.System.Data.DataRow

        Private tablePosaoVrsta As PosaoVrstaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePosaoVrsta = CType(Me.Table,PosaoVrstaDataTable)
        End Sub

        Public Property PosaoVrstaID() As Integer
            Get
                Return CType(Me(Me.tablePosaoVrsta.PosaoVrstaIDColumn),Integer)
            End Get
            Set
                Me(Me.tablePosaoVrsta.PosaoVrstaIDColumn) = value
            End Set
        End Property

        Public Property Naziv() As String
            Get
                Return CType(Me(Me.tablePosaoVrsta.NazivColumn),String)
            End Get
            Set
                Me(Me.tablePosaoVrsta.NazivColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PosaoPodvrstaRow
        Inherits Global.System.Data.DataRow

        Private tablePosaoPodvrsta As PosaoPodvrstaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePosaoPodvrsta = CType(Me.Table,PosaoPodvrstaDataTable)
        End Sub

        Public Property PodvrstaID() As Integer
            Get
                Return CType(Me(Me.tablePosaoPodvrsta.PodvrstaIDColumn),Integer)
            End Get
            Set
                Me(Me.tablePosaoPodvrsta.PodvrstaIDColumn) = value
            End Set
        End Property

        Public Property PosaoVrstaID() As Integer
            Get
                Return CType(Me(Me.tablePosaoPodvrsta.PosaoVrstaIDColumn),Integer)
            End Get
            Set
                Me(Me.tablePosaoPodvrsta.PosaoVrstaIDColumn) = value
            End Set
        End Property

        Public Property Naziv() As String
            Get
                Return CType(Me(Me.tablePosaoPodvrsta.NazivColumn),String)
            End Get
            Set
                Me(Me.tablePosaoPodvrsta.NazivColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PosaoPostupakRow
        Inherits Global.System.Data.DataRow

        Private tablePosaoPostupak As PosaoPostupakDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePosaoPostupak = CType(Me.Table,PosaoPostupakDataTable)
        End Sub

        Public Property PostupakID() As Integer
            Get
                Return CType(Me(Me.tablePosaoPostupak.PostupakIDColumn),Integer)
            End Get
            Set
                Me(Me.tablePosaoPostupak.PostupakIDColumn) = value
            End Set
        End Property

        Public Property PodvrstaID() As Integer
            Get
                Return CType(Me(Me.tablePosaoPostupak.PodvrstaIDColumn),Integer)
            End Get
            Set
                Me(Me.tablePosaoPostupak.PodvrstaIDColumn) = value
            End Set
        End Property

        Public Property Naziv() As String
            Get
                Return CType(Me(Me.tablePosaoPostupak.NazivColumn),String)
            End Get
            Set
                Me(Me.tablePosaoPostupak.NazivColumn) = value
            End Set
        End Property

    End Class

End Class
