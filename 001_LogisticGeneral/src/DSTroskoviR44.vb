Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class DSTroskoviR44
    Inherits Global.System.Data.DataSet

    Private tableTroskoviR44 As TroskoviR44DataTable

    Public Sub New()
        MyBase.New
        Me.DataSetName = "DSTroskoviR44"
        Me.tableTroskoviR44 = New TroskoviR44DataTable()
        MyBase.Tables.Add(Me.tableTroskoviR44)
    End Sub

    Public ReadOnly Property TroskoviR44() As TroskoviR44DataTable
        Get
            Return Me.tableTroskoviR44
        End Get
    End Property

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class TroskoviR44DataTable
        Inherits Global.System.Data.TypedTableBase(Of TroskoviR44Row)

        Private columnSifra As Global.System.Data.DataColumn

        Private columnNaziv As Global.System.Data.DataColumn

        Private columnCarinaPorez As Global.System.Data.DataColumn

        Private columnTipTroska As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "TroskoviR44"
            Me.columnSifra = New Global.System.Data.DataColumn("Sifra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSifra)
            Me.columnNaziv = New Global.System.Data.DataColumn("Naziv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaziv)
            Me.columnCarinaPorez = New Global.System.Data.DataColumn("CarinaPorez", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCarinaPorez)
            Me.columnTipTroska = New Global.System.Data.DataColumn("TipTroska", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipTroska)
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

        Public ReadOnly Property CarinaPorezColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCarinaPorez
            End Get
        End Property

        Public ReadOnly Property TipTroskaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipTroska
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As TroskoviR44Row
            Get
                Return CType(Me.Rows(index),TroskoviR44Row)
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TroskoviR44DataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TroskoviR44Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TroskoviR44Row)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TroskoviR44Row
        Inherits Global.System.Data.DataRow

        Private tableTroskoviR44 As TroskoviR44DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTroskoviR44 = CType(Me.Table,TroskoviR44DataTable)
        End Sub

        Public Property Sifra() As String
            Get
                Return CType(Me(Me.tableTroskoviR44.SifraColumn),String)
            End Get
            Set
                Me(Me.tableTroskoviR44.SifraColumn) = value
            End Set
        End Property

        Public Property Naziv() As String
            Get
                Return CType(Me(Me.tableTroskoviR44.NazivColumn),String)
            End Get
            Set
                Me(Me.tableTroskoviR44.NazivColumn) = value
            End Set
        End Property

        Public Property CarinaPorez() As Integer
            Get
                Return CType(Me(Me.tableTroskoviR44.CarinaPorezColumn),Integer)
            End Get
            Set
                Me(Me.tableTroskoviR44.CarinaPorezColumn) = value
            End Set
        End Property

        Public Property TipTroska() As Integer
            Get
                Return CType(Me(Me.tableTroskoviR44.TipTroskaColumn),Integer)
            End Get
            Set
                Me(Me.tableTroskoviR44.TipTroskaColumn) = value
            End Set
        End Property

    End Class

End Class
