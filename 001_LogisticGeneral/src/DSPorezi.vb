Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class DSPorezi
    Inherits Global.System.Data.DataSet

    Private tablePorezi As PoreziDataTable

    Public Sub New()
        MyBase.New
        Me.DataSetName = "DSPorezi"
        Me.tablePorezi = New PoreziDataTable()
        MyBase.Tables.Add(Me.tablePorezi)
    End Sub

    Public ReadOnly Property Porezi() As PoreziDataTable
        Get
            Return Me.tablePorezi
        End Get
    End Property

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class PoreziDataTable
        Inherits Global.System.Data.TypedTableBase(Of PoreziRow)

        Private columnSifraPorez As Global.System.Data.DataColumn

        Private columnNaziv As Global.System.Data.DataColumn

        Private columnIznosPorez As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Porezi"
            Me.columnSifraPorez = New Global.System.Data.DataColumn("SifraPorez", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSifraPorez)
            Me.columnNaziv = New Global.System.Data.DataColumn("Naziv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaziv)
            Me.columnIznosPorez = New Global.System.Data.DataColumn("IznosPorez", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIznosPorez)
        End Sub

        Public ReadOnly Property SifraPorezColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSifraPorez
            End Get
        End Property

        Public ReadOnly Property NazivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaziv
            End Get
        End Property

        Public ReadOnly Property IznosPorezColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIznosPorez
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As PoreziRow
            Get
                Return CType(Me.Rows(index),PoreziRow)
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PoreziDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PoreziRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PoreziRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PoreziRow
        Inherits Global.System.Data.DataRow

        Private tablePorezi As PoreziDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePorezi = CType(Me.Table,PoreziDataTable)
        End Sub

        Public Property SifraPorez() As String
            Get
                Return CType(Me(Me.tablePorezi.SifraPorezColumn),String)
            End Get
            Set
                Me(Me.tablePorezi.SifraPorezColumn) = value
            End Set
        End Property

        Public Property Naziv() As String
            Get
                Return CType(Me(Me.tablePorezi.NazivColumn),String)
            End Get
            Set
                Me(Me.tablePorezi.NazivColumn) = value
            End Set
        End Property

        Public Property IznosPorez() As Decimal
            Get
                Return CType(Me(Me.tablePorezi.IznosPorezColumn),Decimal)
            End Get
            Set
                Me(Me.tablePorezi.IznosPorezColumn) = value
            End Set
        End Property

    End Class

End Class
