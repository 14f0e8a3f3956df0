Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class DSAkcize
    Inherits Global.System.Data.DataSet

    Private tableAkcize As AkcizeDataTable

    Public Sub New()
        MyBase.New
        Me.DataSetName = "DSAkcize"
        Me.tableAkcize = New AkcizeDataTable()
        MyBase.Tables.Add(Me.tableAkcize)
    End Sub

    Public ReadOnly Property Akcize() As AkcizeDataTable
        Get
            Return Me.tableAkcize
        End Get
    End Property

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class AkcizeDataTable
        Inherits Global.System.Data.TypedTableBase(Of AkcizeRow)

        Private columnSifraAkciza As Global.System.Data.DataColumn

        Private columnNaziv As Global.System.Data.DataColumn

        Private columnAkcizaIznos As Global.System.Data.DataColumn

        Private columnAkcizaJM As Global.System.Data.DataColumn

        Private columnAkcizaProcenat As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Akcize"
            Me.columnSifraAkciza = New Global.System.Data.DataColumn("SifraAkciza", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSifraAkciza)
            Me.columnNaziv = New Global.System.Data.DataColumn("Naziv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaziv)
            Me.columnAkcizaIznos = New Global.System.Data.DataColumn("AkcizaIznos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAkcizaIznos)
            Me.columnAkcizaJM = New Global.System.Data.DataColumn("AkcizaJM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAkcizaJM)
            Me.columnAkcizaProcenat = New Global.System.Data.DataColumn("AkcizaProcenat", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAkcizaProcenat)
        End Sub

        Public ReadOnly Property SifraAkcizaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSifraAkciza
            End Get
        End Property

        Public ReadOnly Property NazivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaziv
            End Get
        End Property

        Public ReadOnly Property AkcizaIznosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAkcizaIznos
            End Get
        End Property

        Public ReadOnly Property AkcizaJMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAkcizaJM
            End Get
        End Property

        Public ReadOnly Property AkcizaProcenatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAkcizaProcenat
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As AkcizeRow
            Get
                Return CType(Me.Rows(index),AkcizeRow)
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AkcizeDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AkcizeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AkcizeRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AkcizeRow
        Inherits Global.System.Data.DataRow

        Private tableAkcize As AkcizeDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAkcize = CType(Me.Table,AkcizeDataTable)
        End Sub

        Public Property SifraAkciza() As String
            Get
                Return CType(Me(Me.tableAkcize.SifraAkcizaColumn),String)
            End Get
            Set
                Me(Me.tableAkcize.SifraAkcizaColumn) = value
            End Set
        End Property

        Public Property Naziv() As String
            Get
                Return CType(Me(Me.tableAkcize.NazivColumn),String)
            End Get
            Set
                Me(Me.tableAkcize.NazivColumn) = value
            End Set
        End Property

        Public Property AkcizaIznos() As Decimal
            Get
                Return CType(Me(Me.tableAkcize.AkcizaIznosColumn),Decimal)
            End Get
            Set
                Me(Me.tableAkcize.AkcizaIznosColumn) = value
            End Set
        End Property

        Public Property AkcizaJM() As String
            Get
                Return CType(Me(Me.tableAkcize.AkcizaJMColumn),String)
            End Get
            Set
                Me(Me.tableAkcize.AkcizaJMColumn) = value
            End Set
        End Property

        Public Property AkcizaProcenat() As Decimal
            Get
                Return CType(Me(Me.tableAkcize.AkcizaProcenatColumn),Decimal)
            End Get
            Set
                Me(Me.tableAkcize.AkcizaProcenatColumn) = value
            End Set
        End Property

    End Class

End Class
