Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class DSZemljeEAEU
    Inherits Global.System.Data.DataSet

    Private tableZemljeEAEU As ZemljeEAEUDataTable

    Public Sub New()
        MyBase.New
        Me.DataSetName = "DSZemljeEAEU"
        Me.tableZemljeEAEU = New ZemljeEAEUDataTable()
        MyBase.Tables.Add(Me.tableZemljeEAEU)
    End Sub

    Public ReadOnly Property ZemljeEAEU() As ZemljeEAEUDataTable
        Get
            Return Me.tableZemljeEAEU
        End Get
    End Property

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class ZemljeEAEUDataTable
        Inherits Global.System.Data.TypedTableBase(Of ZemljeEAEURow)

        Private columnSifra As Global.System.Data.DataColumn

        Private columnNaziv As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "ZemljeEAEU"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As ZemljeEAEURow
            Get
                Return CType(Me.Rows(index),ZemljeEAEURow)
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ZemljeEAEUDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ZemljeEAEURow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ZemljeEAEURow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ZemljeEAEURow
        Inherits Global.System.Data.DataRow

        Private tableZemljeEAEU As ZemljeEAEUDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableZemljeEAEU = CType(Me.Table,ZemljeEAEUDataTable)
        End Sub

        Public Property Sifra() As String
            Get
                Return CType(Me(Me.tableZemljeEAEU.SifraColumn),String)
            End Get
            Set
                Me(Me.tableZemljeEAEU.SifraColumn) = value
            End Set
        End Property

        Public Property Naziv() As String
            Get
                Return CType(Me(Me.tableZemljeEAEU.NazivColumn),String)
            End Get
            Set
                Me(Me.tableZemljeEAEU.NazivColumn) = value
            End Set
        End Property

    End Class

End Class
