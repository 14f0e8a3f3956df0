Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class DSKoletarnaTaksa
    Inherits Global.System.Data.DataSet

    Private tableKoletarnaTaksa As KoletarnaTaksaDataTable

    Public Sub New()
        MyBase.New
        Me.DataSetName = "DSKoletarnaTaksa"
        Me.tableKoletarnaTaksa = New KoletarnaTaksaDataTable()
        MyBase.Tables.Add(Me.tableKoletarnaTaksa)
    End Sub

    Public ReadOnly Property KoletarnaTaksa() As KoletarnaTaksaDataTable
        Get
            Return Me.tableKoletarnaTaksa
        End Get
    End Property

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class KoletarnaTaksaDataTable
        Inherits Global.System.Data.TypedTableBase(Of KoletarnaTaksaRow)

        Private columnSifra As Global.System.Data.DataColumn

        Private columnNaziv As Global.System.Data.DataColumn

        Private columnIznos As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "KoletarnaTaksa"
            Me.columnSifra = New Global.System.Data.DataColumn("Sifra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSifra)
            Me.columnNaziv = New Global.System.Data.DataColumn("Naziv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaziv)
            Me.columnIznos = New Global.System.Data.DataColumn("Iznos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIznos)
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

        Public ReadOnly Property IznosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIznos
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As KoletarnaTaksaRow
            Get
                Return CType(Me.Rows(index),KoletarnaTaksaRow)
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New KoletarnaTaksaDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New KoletarnaTaksaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(KoletarnaTaksaRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class KoletarnaTaksaRow
        Inherits Global.System.Data.DataRow

        Private tableKoletarnaTaksa As KoletarnaTaksaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKoletarnaTaksa = CType(Me.Table,KoletarnaTaksaDataTable)
        End Sub

        Public Property Sifra() As String
            Get
                Return CType(Me(Me.tableKoletarnaTaksa.SifraColumn),String)
            End Get
            Set
                Me(Me.tableKoletarnaTaksa.SifraColumn) = value
            End Set
        End Property

        Public Property Naziv() As String
            Get
                Return CType(Me(Me.tableKoletarnaTaksa.NazivColumn),String)
            End Get
            Set
                Me(Me.tableKoletarnaTaksa.NazivColumn) = value
            End Set
        End Property

        Public Property Iznos() As Decimal
            Get
                Return CType(Me(Me.tableKoletarnaTaksa.IznosColumn),Decimal)
            End Get
            Set
                Me(Me.tableKoletarnaTaksa.IznosColumn) = value
            End Set
        End Property

    End Class

End Class
