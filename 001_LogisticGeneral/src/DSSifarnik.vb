' Builds a typed DataSet of five typed code-list tables. None of them declares columns, and none
' is related to another. The constructor wraps InitClass in BeginInit/EndInit. InitClass creates
' the tables and adds them to Tables in the order Zemlje, Valute, Carinarnice, JediniceMere,
' VrstePakovanja, which fixes their indexes at 0 to 4. Each read-only property returns the
' instance that was registered. Each table's three overrides route cloning, row creation and row
' arrays to its own typed classes.
Option Strict Off
Option Explicit On

'''<summary>
'''The code lists of countries, currencies, customs offices, units of measure and kinds of packing. Fill adds the columns that the SELECT returns.
'''</summary>
Partial Public Class DSSifarnik
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Each of the five table fields is assigned in InitClass and exposed through its matching
    ''' property.
    ''' </summary>
    Private tableZemlje As ZemljeDataTable

    Private tableValute As ValuteDataTable

    Private tableCarinarnice As CarinarniceDataTable

    Private tableJediniceMere As JediniceMereDataTable

    Private tableVrstePakovanja As VrstePakovanjaDataTable

    ''' <summary>
    ''' BeginInit and EndInit bracket InitClass so the five tables are added during one
    ''' initialization of the set.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Returns the instance already in Tables, so work through this property and through
    ''' Tables("Zemlje") affects the same table.
    ''' </summary>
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

    ''' <summary>
    ''' DataSetName becomes the root element name in GetXml and WriteXml output.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "DSSifarnik"
        ' Add order sets the index order: Tables(0) is Zemlje and Tables(4) is VrstePakovanja.
        ' Reordering these pairs changes those indexes.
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

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class ZemljeDataTable
        Inherits Global.System.Data.TypedTableBase(Of ZemljeRow)

        ''' <summary>
        ''' Begins with no columns, so reading a cell by column name before any data is loaded
        ''' raises ArgumentException.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' Tables.Add raises DuplicateNameException if another table in the set already has
            ' this name, so the five names must stay distinct.
            Me.TableName = "Zemlje"
        End Sub

        ''' <summary>
        ''' Clone and Copy make the new table through this, so a copy is still a ZemljeDataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ZemljeDataTable()
        End Function

        ''' <summary>
        ''' NewRow and loaded rows both come through here, so every row in Zemlje is a ZemljeRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ZemljeRow(builder)
        End Function

        ''' <summary>
        ''' The table uses this type to allocate arrays of its rows, such as the result of Select.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ZemljeRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ZemljeRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Friend, so outside code gets rows from the table's NewRow rather than calling this.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class ValuteDataTable
        Inherits Global.System.Data.TypedTableBase(Of ValuteRow)

        ''' <summary>
        ''' Same pattern as ZemljeDataTable: no columns, and rows, clones and row arrays of its own
        ''' types.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "Valute"
        End Sub

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ValuteDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Called for each new Valute row, which therefore is always a ValuteRow.
            Return New ValuteRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ValuteRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ValuteRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class CarinarniceDataTable
        Inherits Global.System.Data.TypedTableBase(Of CarinarniceRow)

        ''' <summary>
        ''' Same pattern, with CarinarniceRow as the row class.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "Carinarnice"
        End Sub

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
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class CarinarniceRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class JediniceMereDataTable
        Inherits Global.System.Data.TypedTableBase(Of JediniceMereRow)

        ''' <summary>
        ''' Same pattern, with JediniceMereRow as the row class.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "JediniceMere"
        End Sub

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
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class JediniceMereRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class VrstePakovanjaDataTable
        Inherits Global.System.Data.TypedTableBase(Of VrstePakovanjaRow)

        ''' <summary>
        ''' Same pattern, with VrstePakovanjaRow as the row class.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "VrstePakovanja"
        End Sub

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
    Partial Public Class VrstePakovanjaRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Like the other row classes here, it has no typed accessors, so values are read through
        ''' the DataRow indexer.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

End Class
