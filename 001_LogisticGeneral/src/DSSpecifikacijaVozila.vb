'''<summary>
'''Represents a strongly typed in-memory cache of data: the vehicle specification of a declaration
'''(and of a summary declaration).
'''</summary>
Partial Public Class DSSpecifikacijaVozila
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' The set's single table, made in the constructor and never replaced, so the property below
    ''' always returns this same instance.
    ''' </summary>
    Private tableSpecifikacijaVozila As SpecifikacijaVozilaDataTable

    ''' <summary>
    ''' Unlike the other data sets here, the table is built directly rather than through BeginInit,
    ''' InitClass and EndInit. After construction Tables holds just this one table.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.DataSetName = "DSSpecifikacijaVozila"
        Me.tableSpecifikacijaVozila = New SpecifikacijaVozilaDataTable()
        MyBase.Tables.Add(Me.tableSpecifikacijaVozila)
    End Sub

    Public ReadOnly Property SpecifikacijaVozila() As SpecifikacijaVozilaDataTable
        Get
            Return Me.tableSpecifikacijaVozila
        End Get
    End Property

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class SpecifikacijaVozilaDataTable
        Inherits Global.System.Data.TypedTableBase(Of SpecifikacijaVozilaRow)

        ''' <summary>
        ''' Filled only by InitClass, which the constructor always runs, so the Column properties
        ''' below are never Nothing on a constructed table.
        ''' </summary>
        Private columnBrojDeklaracije As Global.System.Data.DataColumn

        Private columnRedniBroj As Global.System.Data.DataColumn

        Private columnRegBroj As Global.System.Data.DataColumn

        Private columnRegBrojPrikolice As Global.System.Data.DataColumn

        Private columnZemlja As Global.System.Data.DataColumn

        ''' <summary>
        ''' The columns are added between BeginInit and EndInit, after the table is already named.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "SpecifikacijaVozila"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property BrojDeklaracijeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrojDeklaracije
            End Get
        End Property

        Public ReadOnly Property RedniBrojColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRedniBroj
            End Get
        End Property

        Public ReadOnly Property RegBrojColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegBroj
            End Get
        End Property

        Public ReadOnly Property RegBrojPrikoliceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegBrojPrikolice
            End Get
        End Property

        Public ReadOnly Property ZemljaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZemlja
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at the index. An index outside 0 to Rows.Count - 1 makes DataRowCollection
        ''' throw instead of returning Nothing.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As SpecifikacijaVozilaRow
            Get
                Return CType(Me.Rows(index),SpecifikacijaVozilaRow)
            End Get
        End Property

        ''' <summary>
        ''' The row must come from NewSpecifikacijaVozilaRow of this table and must not be added
        ''' yet; Rows.Add refuses a row of another table and a row already in Rows.
        ''' </summary>
        Public Sub AddSpecifikacijaVozilaRow(ByVal row As SpecifikacijaVozilaRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' The cast cannot fail, because NewRow builds the row through NewRowFromBuilder below. The
        ''' row stays detached, with every field DBNull, until it is added.
        ''' </summary>
        Public Function NewSpecifikacijaVozilaRow() As SpecifikacijaVozilaRow
            Return CType(Me.NewRow,SpecifikacijaVozilaRow)
        End Function

        ''' <summary>
        ''' DataTable calls this for every row it creates, rows loaded by a fill included, which is
        ''' why every row in Rows is a SpecifikacijaVozilaRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SpecifikacijaVozilaRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base table which row class it holds, used when it builds typed row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SpecifikacijaVozilaRow)
        End Function

        ''' <summary>
        ''' The columns are added in this order, which is also the order of ItemArray. None of them
        ''' is a key or forbids DBNull, so the table accepts two rows with the same BrojDeklaracije
        ''' and RedniBroj, while SnimiVozila in Baza treats that pair as a row's identity in the
        ''' database.
        ''' </summary>
        Private Sub InitClass()
            Me.columnBrojDeklaracije = New Global.System.Data.DataColumn("BrojDeklaracije", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojDeklaracije)
            Me.columnRedniBroj = New Global.System.Data.DataColumn("RedniBroj", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRedniBroj)
            Me.columnRegBroj = New Global.System.Data.DataColumn("RegBroj", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegBroj)
            Me.columnRegBrojPrikolice = New Global.System.Data.DataColumn("RegBrojPrikolice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegBrojPrikolice)
            Me.columnZemlja = New Global.System.Data.DataColumn("Zemlja", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZemlja)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SpecifikacijaVozilaRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' The owning table, kept so that each accessor reaches its column without casting Me.Table
        ''' again.
        ''' </summary>
        Private tableSpecifikacijaVozila As SpecifikacijaVozilaDataTable

        ''' <summary>
        ''' Friend, so outside the assembly rows are obtained only through NewSpecifikacijaVozilaRow
        ''' or a fill.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSpecifikacijaVozila = CType(Me.Table,SpecifikacijaVozilaDataTable)
        End Sub

        ''' <summary>
        ''' Reading a field that is still DBNull fails the String cast with InvalidCastException.
        ''' SnimiVozila reads RegBroj, RegBrojPrikolice and Zemlja through the raw indexer instead,
        ''' so their DBNull reaches the parameter unchanged.
        ''' </summary>
        Public Property BrojDeklaracije() As String
            Get
                Return CType(Me(Me.tableSpecifikacijaVozila.BrojDeklaracijeColumn),String)
            End Get
            Set
                Me(Me.tableSpecifikacijaVozila.BrojDeklaracijeColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' SnimiVozila reads this property, so every row it writes must have RedniBroj set, because
        ''' DBNull fails the Integer cast. Any accessor fails on a deleted row, which is why
        ''' SnimiVozila skips deleted rows first.
        ''' </summary>
        Public Property RedniBroj() As Integer
            Get
                Return CType(Me(Me.tableSpecifikacijaVozila.RedniBrojColumn),Integer)
            End Get
            Set
                Me(Me.tableSpecifikacijaVozila.RedniBrojColumn) = value
            End Set
        End Property

        Public Property RegBroj() As String
            Get
                Return CType(Me(Me.tableSpecifikacijaVozila.RegBrojColumn),String)
            End Get
            Set
                Me(Me.tableSpecifikacijaVozila.RegBrojColumn) = value
            End Set
        End Property

        Public Property RegBrojPrikolice() As String
            Get
                Return CType(Me(Me.tableSpecifikacijaVozila.RegBrojPrikoliceColumn),String)
            End Get
            Set
                Me(Me.tableSpecifikacijaVozila.RegBrojPrikoliceColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as the other accessors: the setter stores the value, and the getter casts
        ''' it and fails on DBNull.
        ''' </summary>
        Public Property Zemlja() As String
            Get
                Return CType(Me(Me.tableSpecifikacijaVozila.ZemljaColumn),String)
            End Get
            Set
                Me(Me.tableSpecifikacijaVozila.ZemljaColumn) = value
            End Set
        End Property
    End Class

End Class
