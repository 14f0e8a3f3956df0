Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class DSKodeksSifara
    Inherits Global.System.Data.DataSet

    Private tableKodeksSifara As KodeksSifaraDataTable

    Public Sub New()
        MyBase.New
        Me.DataSetName = "DSKodeksSifara"
        Me.tableKodeksSifara = New KodeksSifaraDataTable()
        MyBase.Tables.Add(Me.tableKodeksSifara)
    End Sub

    Public ReadOnly Property KodeksSifara() As KodeksSifaraDataTable
        Get
            Return Me.tableKodeksSifara
        End Get
    End Property

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class KodeksSifaraDataTable
        Inherits Global.System.Data.TypedTableBase(Of KodeksSifaraRow)

        Private columnRubrika As Global.System.Data.DataColumn

        Private columnSifra As Global.System.Data.DataColumn

        Private columnNaziv As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "KodeksSifara"
            Me.columnRubrika = New Global.System.Data.DataColumn("Rubrika", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRubrika)
            Me.columnSifra = New Global.System.Data.DataColumn("Sifra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSifra)
            Me.columnNaziv = New Global.System.Data.DataColumn("Naziv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaziv)
        End Sub

        Public ReadOnly Property RubrikaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRubrika
            End Get
        End Property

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

        Public Default ReadOnly Property Item(ByVal index As Integer) As KodeksSifaraRow
            Get
                Return CType(Me.Rows(index),KodeksSifaraRow)
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New KodeksSifaraDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New KodeksSifaraRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(KodeksSifaraRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class KodeksSifaraRow
        Inherits Global.System.Data.DataRow

        Private tableKodeksSifara As KodeksSifaraDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKodeksSifara = CType(Me.Table,KodeksSifaraDataTable)
        End Sub

        Public Property Rubrika() As String
            Get
                Return CType(Me(Me.tableKodeksSifara.RubrikaColumn),String)
            End Get
            Set
                Me(Me.tableKodeksSifara.RubrikaColumn) = value
            End Set
        End Property

        Public Property Sifra() As String
            Get
                Return CType(Me(Me.tableKodeksSifara.SifraColumn),String)
            End Get
            Set
                Me(Me.tableKodeksSifara.SifraColumn) = value
            End Set
        End Property

        Public Property Naziv() As String
            Get
                Return CType(Me(Me.tableKodeksSifara.NazivColumn),String)
            End Get
            Set
                Me(Me.tableKodeksSifara.NazivColumn) = value
            End Set
        End Property

    End Class

End Class
