Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class DSAdresar
    Inherits Global.System.Data.DataSet

    Private tableAdresar As AdresarDataTable

    Public Sub New()
        MyBase.New
        Me.DataSetName = "DSAdresar"
        Me.tableAdresar = New AdresarDataTable()
        MyBase.Tables.Add(Me.tableAdresar)
    End Sub

    Public ReadOnly Property Adresar() As AdresarDataTable
        Get
            Return Me.tableAdresar
        End Get
    End Property

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class AdresarDataTable
        Inherits Global.System.Data.TypedTableBase(Of AdresarRow)

        Private columnAdresarID As Global.System.Data.DataColumn

        Private columnNaziv As Global.System.Data.DataColumn

        Private columnAdresa As Global.System.Data.DataColumn

        Private columnMesto As Global.System.Data.DataColumn

        Private columnZemlja As Global.System.Data.DataColumn

        Private columnPIB As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Adresar"
            Me.columnAdresarID = New Global.System.Data.DataColumn("AdresarID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdresarID)
            Me.columnNaziv = New Global.System.Data.DataColumn("Naziv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaziv)
            Me.columnAdresa = New Global.System.Data.DataColumn("Adresa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdresa)
            Me.columnMesto = New Global.System.Data.DataColumn("Mesto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesto)
            Me.columnZemlja = New Global.System.Data.DataColumn("Zemlja", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZemlja)
            Me.columnPIB = New Global.System.Data.DataColumn("PIB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPIB)
        End Sub

        Public ReadOnly Property AdresarIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdresarID
            End Get
        End Property

        Public ReadOnly Property NazivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaziv
            End Get
        End Property

        Public ReadOnly Property AdresaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdresa
            End Get
        End Property

        Public ReadOnly Property MestoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesto
            End Get
        End Property

        Public ReadOnly Property ZemljaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZemlja
            End Get
        End Property

        Public ReadOnly Property PIBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPIB
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As AdresarRow
            Get
                Return CType(Me.Rows(index),AdresarRow)
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AdresarDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AdresarRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AdresarRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AdresarRow
        Inherits Global.System.Data.DataRow

        Private tableAdresar As AdresarDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAdresar = CType(Me.Table,AdresarDataTable)
        End Sub

        Public Property AdresarID() As Integer
            Get
                Return CType(Me(Me.tableAdresar.AdresarIDColumn),Integer)
            End Get
            Set
                Me(Me.tableAdresar.AdresarIDColumn) = value
            End Set
        End Property

        Public Property Naziv() As String
            Get
                Return CType(Me(Me.tableAdresar.NazivColumn),String)
            End Get
            Set
                Me(Me.tableAdresar.NazivColumn) = value
            End Set
        End Property

        Public Property Adresa() As String
            Get
                Return CType(Me(Me.tableAdresar.AdresaColumn),String)
            End Get
            Set
                Me(Me.tableAdresar.AdresaColumn) = value
            End Set
        End Property

        Public Property Mesto() As String
            Get
                Return CType(Me(Me.tableAdresar.MestoColumn),String)
            End Get
            Set
                Me(Me.tableAdresar.MestoColumn) = value
            End Set
        End Property

        Public Property Zemlja() As String
            Get
                Return CType(Me(Me.tableAdresar.ZemljaColumn),String)
            End Get
            Set
                Me(Me.tableAdresar.ZemljaColumn) = value
            End Set
        End Property

        Public Property PIB() As String
            Get
                Return CType(Me(Me.tableAdresar.PIBColumn),String)
            End Get
            Set
                Me(Me.tableAdresar.PIBColumn) = value
            End Set
        End Property

    End Class

End Class
