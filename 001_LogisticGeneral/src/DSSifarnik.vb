Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class DSSifarnik
    Inherits Global.System.Data.DataSet

    Private tableZemlje As ZemljeDataTable

    Private tableValute As ValuteDataTable

    Private tableCarinarnice As CarinarniceDataTable

    Private tableJediniceMere As JediniceMereDataTable

    Private tableVrstePakovanja As VrstePakovanjaDataTable

    Public Sub New()
        MyBase.New
        Me.DataSetName = "DSSifarnik"
        Me.tableZemlje = New ZemljeDataTable()
        MyBase.Tables.Add(Me.tableZemlje)
        Me.tableValute = New ValuteDataTable()
        MyBase.Tables.Add(Me.tableValute)
        Me.tableCarinarnice = New CarinarniceDataTable()
        MyBase.Tables.Add(Me.tableCarinarnice)
        Me.tableJediniceMere = New JediniceMereDataTable()
        MyBase.Tables.Add(Me.tableJediniceMere)
        Me.tableVrstePakovanja = New VrstePakovanjaDataTable()
        MyBase.Tables.Add(Me.tableVrstePakovanja)
    End Sub

    Public ReadOnly Property Zemlje() As ZemljeDataTable
        Get
            Return Me.tableZemlje
        End Get
    End Property

    Public ReadOnly Property Valute() As ValuteDataTable
        Get
            Return Me.tableValute
        End Get
    End Property

    Public ReadOnly Property Carinarnice() As CarinarniceDataTable
        Get
            Return Me.tableCarinarnice
        End Get
    End Property

    Public ReadOnly Property JediniceMere() As JediniceMereDataTable
        Get
            Return Me.tableJediniceMere
        End Get
    End Property

    Public ReadOnly Property VrstePakovanja() As VrstePakovanjaDataTable
        Get
            Return Me.tableVrstePakovanja
        End Get
    End Property

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class ZemljeDataTable
        Inherits Global.System.Data.TypedTableBase(Of ZemljeRow)

        Private columnSifra As Global.System.Data.DataColumn

        Private columnNaziv As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Zemlje"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As ZemljeRow
            Get
                Return CType(Me.Rows(index),ZemljeRow)
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ZemljeDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ZemljeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ZemljeRow)
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class ValuteDataTable
        Inherits Global.System.Data.TypedTableBase(Of ValuteRow)

        Private columnSifra As Global.System.Data.DataColumn

        Private columnNaziv As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Valute"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As ValuteRow
            Get
                Return CType(Me.Rows(index),ValuteRow)
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ValuteDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ValuteRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ValuteRow)
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class CarinarniceDataTable
        Inherits Global.System.Data.TypedTableBase(Of CarinarniceRow)

        Private columnSifra As Global.System.Data.DataColumn

        Private columnNaziv As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Carinarnice"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As CarinarniceRow
            Get
                Return CType(Me.Rows(index),CarinarniceRow)
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CarinarniceDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CarinarniceRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CarinarniceRow)
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class JediniceMereDataTable
        Inherits Global.System.Data.TypedTableBase(Of JediniceMereRow)

        Private columnSifra As Global.System.Data.DataColumn

        Private columnNaziv As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "JediniceMere"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As JediniceMereRow
            Get
                Return CType(Me.Rows(index),JediniceMereRow)
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New JediniceMereDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New JediniceMereRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(JediniceMereRow)
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class VrstePakovanjaDataTable
        Inherits Global.System.Data.TypedTableBase(Of VrstePakovanjaRow)

        Private columnSifra As Global.System.Data.DataColumn

        Private columnNaziv As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "VrstePakovanja"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As VrstePakovanjaRow
            Get
                Return CType(Me.Rows(index),VrstePakovanjaRow)
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VrstePakovanjaDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VrstePakovanjaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VrstePakovanjaRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ZemljeRow
        Inherits Global.System.Data.DataRow

        Private tableZemlje As ZemljeDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableZemlje = CType(Me.Table,ZemljeDataTable)
        End Sub

        Public Property Sifra() As String
            Get
                Return CType(Me(Me.tableZemlje.SifraColumn),String)
            End Get
            Set
                Me(Me.tableZemlje.SifraColumn) = value
            End Set
        End Property

        Public Property Naziv() As String
            Get
                Return CType(Me(Me.tableZemlje.NazivColumn),String)
            End Get
            Set
                Me(Me.tableZemlje.NazivColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ValuteRow
        Inherits Global.System.Data.DataRow

        Private tableValute As ValuteDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableValute = CType(Me.Table,ValuteDataTable)
        End Sub

        Public Property Sifra() As String
            Get
                Return CType(Me(Me.tableValute.SifraColumn),String)
            End Get
            Set
                Me(Me.tableValute.SifraColumn) = value
            End Set
        End Property

        Public Property Naziv() As String
            Get
                Return CType(Me(Me.tableValute.NazivColumn),String)
            End Get
            Set
                Me(Me.tableValute.NazivColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class CarinarniceRow
        Inherits Global.System.Data.DataRow

        Private tableCarinarnice As CarinarniceDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCarinarnice = CType(Me.Table,CarinarniceDataTable)
        End Sub

        Public Property Sifra() As String
            Get
                Return CType(Me(Me.tableCarinarnice.SifraColumn),String)
            End Get
            Set
                Me(Me.tableCarinarnice.SifraColumn) = value
            End Set
        End Property

        Public Property Naziv() As String
            Get
                Return CType(Me(Me.tableCarinarnice.NazivColumn),String)
            End Get
            Set
                Me(Me.tableCarinarnice.NazivColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class JediniceMereRow
        Inherits Global.System.Data.DataRow

        Private tableJediniceMere As JediniceMereDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableJediniceMere = CType(Me.Table,JediniceMereDataTable)
        End Sub

        Public Property Sifra() As String
            Get
                Return CType(Me(Me.tableJediniceMere.SifraColumn),String)
            End Get
            Set
                Me(Me.tableJediniceMere.SifraColumn) = value
            End Set
        End Property

        Public Property Naziv() As String
            Get
                Return CType(Me(Me.tableJediniceMere.NazivColumn),String)
            End Get
            Set
                Me(Me.tableJediniceMere.NazivColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class VrstePakovanjaRow
        Inherits Global.System.Data.DataRow

        Private tableVrstePakovanja As VrstePakovanjaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVrstePakovanja = CType(Me.Table,VrstePakovanjaDataTable)
        End Sub

        Public Property Sifra() As String
            Get
                Return CType(Me(Me.tableVrstePakovanja.SifraColumn),String)
            End Get
            Set
                Me(Me.tableVrstePakovanja.SifraColumn) = value
            End Set
        End Property

        Public Property Naziv() As String
            Get
                Return CType(Me(Me.tableVrstePakovanja.NazivColumn),String)
            End Get
            Set
                Me(Me.tableVrstePakovanja.NazivColumn) = value
            End Set
        End Property

    End Class

End Class
