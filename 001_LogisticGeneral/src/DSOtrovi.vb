Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class DSOtrovi
    Inherits Global.System.Data.DataSet

    Private tableOtrovi As OtroviDataTable

    Public Sub New()
        MyBase.New
        Me.DataSetName = "DSOtrovi"
        Me.tableOtrovi = New OtroviDataTable()
        MyBase.Tables.Add(Me.tableOtrovi)
    End Sub

    Public ReadOnly Property Otrovi() As OtroviDataTable
        Get
            Return Me.tableOtrovi
        End Get
    End Property

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class OtroviDataTable
        Inherits Global.System.Data.TypedTableBase(Of OtroviRow)

        Private columnSifra As Global.System.Data.DataColumn

        Private columnNaziv As Global.System.Data.DataColumn

        Private columnTarifnaOznaka As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Otrovi"
            Me.columnSifra = New Global.System.Data.DataColumn("Sifra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSifra)
            Me.columnNaziv = New Global.System.Data.DataColumn("Naziv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaziv)
            Me.columnTarifnaOznaka = New Global.System.Data.DataColumn("TarifnaOznaka", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTarifnaOznaka)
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

        Public ReadOnly Property TarifnaOznakaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTarifnaOznaka
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As OtroviRow
            Get
                Return CType(Me.Rows(index),OtroviRow)
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New OtroviDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New OtroviRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(OtroviRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class OtroviRow
        Inherits Global.System.Data.DataRow

        Private tableOtrovi As OtroviDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOtrovi = CType(Me.Table,OtroviDataTable)
        End Sub

        Public Property Sifra() As String
            Get
                Return CType(Me(Me.tableOtrovi.SifraColumn),String)
            End Get
            Set
                Me(Me.tableOtrovi.SifraColumn) = value
            End Set
        End Property

        Public Property Naziv() As String
            Get
                Return CType(Me(Me.tableOtrovi.NazivColumn),String)
            End Get
            Set
                Me(Me.tableOtrovi.NazivColumn) = value
            End Set
        End Property

        Public Property TarifnaOznaka() As String
            Get
                Return CType(Me(Me.tableOtrovi.TarifnaOznakaColumn),String)
            End Get
            Set
                Me(Me.tableOtrovi.TarifnaOznakaColumn) = value
            End Set
        End Property

    End Class

End Class
