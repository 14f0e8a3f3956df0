Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class DSPovlastice
    Inherits Global.System.Data.DataSet

    Private tablePovlastice As PovlasticeDataTable

    Public Sub New()
        MyBase.New
        Me.DataSetName = "DSPovlastice"
        Me.tablePovlastice = New PovlasticeDataTable()
        MyBase.Tables.Add(Me.tablePovlastice)
    End Sub

    Public ReadOnly Property Povlastice() As PovlasticeDataTable
        Get
            Return Me.tablePovlastice
        End Get
    End Property

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class PovlasticeDataTable
        Inherits Global.System.Data.TypedTableBase(Of PovlasticeRow)

        Private columnSifra As Global.System.Data.DataColumn

        Private columnNaziv As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Povlastice"
            Me.columnSifra = New Global.System.Data.DataColumn("Sifra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSifra)
            Me.columnNaziv = New Global.System.Data.DataColumn("Naziv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaziv)
        End Sub

        Public ReadOnly Property SifraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSifra
            End Get
        End Property

        Public ReadOnly Property NazivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaziv
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As PovlasticeRow
            Get
                Return CType(Me.Rows(index),PovlasticeRow)
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PovlasticeDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PovlasticeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PovlasticeRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PovlasticeRow
        Inherits Global.System.Data.DataRow

        Private tablePovlastice As PovlasticeDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePovlastice = CType(Me.Table,PovlasticeDataTable)
        End Sub

        Public Property Sifra() As String
            Get
                Return CType(Me(Me.tablePovlastice.SifraColumn),String)
            End Get
            Set
                Me(Me.tablePovlastice.SifraColumn) = value
            End Set
        End Property

        Public Property Naziv() As String
            Get
                Return CType(Me(Me.tablePovlastice.NazivColumn),String)
            End Get
            Set
                Me(Me.tablePovlastice.NazivColumn) = value
            End Set
        End Property

    End Class

End Class
