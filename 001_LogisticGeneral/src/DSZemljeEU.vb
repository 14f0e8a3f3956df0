Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class DSZemljeEU
    Inherits Global.System.Data.DataSet

    Private tableZemljeEU As ZemljeEUDataTable

    Public Sub New()
        MyBase.New
        Me.DataSetName = "DSZemljeEU"
        Me.tableZemljeEU = New ZemljeEUDataTable()
        MyBase.Tables.Add(Me.tableZemljeEU)
    End Sub

    Public ReadOnly Property ZemljeEU() As ZemljeEUDataTable
        Get
            Return Me.tableZemljeEU
        End Get
    End Property

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class ZemljeEUDataTable
        Inherits Global.System.Data.TypedTableBase(Of ZemljeEURow)

        Private columnSifra As Global.System.Data.DataColumn

        Private columnNaziv As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "ZemljeEU"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As ZemljeEURow
            Get
                Return CType(Me.Rows(index),ZemljeEURow)
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ZemljeEUDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ZemljeEURow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ZemljeEURow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ZemljeEURow
        Inherits Global.System.Data.DataRow

        Private tableZemljeEU As ZemljeEUDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableZemljeEU = CType(Me.Table,ZemljeEUDataTable)
        End Sub

        Public Property Sifra() As String
            Get
                Return CType(Me(Me.tableZemljeEU.SifraColumn),String)
            End Get
            Set
                Me(Me.tableZemljeEU.SifraColumn) = value
            End Set
        End Property

        Public Property Naziv() As String
            Get
                Return CType(Me(Me.tableZemljeEU.NazivColumn),String)
            End Get
            Set
                Me(Me.tableZemljeEU.NazivColumn) = value
            End Set
        End Property

    End Class

End Class
