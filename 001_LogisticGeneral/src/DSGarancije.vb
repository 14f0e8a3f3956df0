''' <summary>
''' Guarantees.
''' </summary>
Partial Public Class DSGarancije
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' The only table of this DataSet. It is created once in the constructor and handed out by the
    ''' Garancija property, so every caller shares this one instance for the DataSet's lifetime.
    ''' </summary>
    Private tableGarancija As GarancijaDataTable

    ''' <summary>
    ''' Builds the whole schema eagerly. Creating GarancijaDataTable adds its seven columns. Adding
    ''' the table to Tables makes it reachable by the name "Garancija" as well as through the typed
    ''' property.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.DataSetName = "DSGarancije"
        Me.tableGarancija = New GarancijaDataTable()
        ' Tables.Add attaches the table to this DataSet. The same table object cannot then be
        ' added to another DataSet unless it is removed from this one first.
        MyBase.Tables.Add(Me.tableGarancija)
    End Sub

    Public ReadOnly Property Garancija() As GarancijaDataTable
        Get
            Return Me.tableGarancija
        End Get
    End Property

    Partial Public Class GarancijaDataTable
        Inherits Global.System.Data.TypedTableBase(Of GarancijaRow)

        ''' <summary>
        ''' The column objects are kept in fields so the row accessors can index by DataColumn
        ''' instead of looking each column up by name on every read.
        ''' </summary>
        Private columnGarancijaID As Global.System.Data.DataColumn
        Private columnSifra As Global.System.Data.DataColumn
        Private columnPIB As Global.System.Data.DataColumn
        Private columnCI As Global.System.Data.DataColumn
        Private columnBroj As Global.System.Data.DataColumn
        Private columnGodina As Global.System.Data.DataColumn
        Private columnNaziv As Global.System.Data.DataColumn

        ''' <summary>
        ''' Columns are added in this order, so their ordinals run from 0 for GarancijaID to 6 for
        ''' Naziv. A data adapter's Fill still matches result columns to these by name, not by
        ''' position.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "Garancija"
            ' GarancijaID is the only Integer column. No primary key, unique constraint or
            ' AllowDBNull restriction is set, so the table accepts duplicate or missing IDs.
            Me.columnGarancijaID = New Global.System.Data.DataColumn("GarancijaID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGarancijaID)
            Me.columnSifra = New Global.System.Data.DataColumn("Sifra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSifra)
            Me.columnPIB = New Global.System.Data.DataColumn("PIB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPIB)
            Me.columnCI = New Global.System.Data.DataColumn("CI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCI)
            Me.columnBroj = New Global.System.Data.DataColumn("Broj", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBroj)
            ' Godina is typed String, so a year is kept as text and sorting or comparing on it is
            ' textual. For example, "999" sorts after "2000".
            Me.columnGodina = New Global.System.Data.DataColumn("Godina", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGodina)
            Me.columnNaziv = New Global.System.Data.DataColumn("Naziv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaziv)
        End Sub

        ''' <summary>
        ''' Returns the same DataColumn instance the row properties use, for callers that build
        ''' sorts, filters or index rows directly.
        ''' </summary>
        Public ReadOnly Property GarancijaIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGarancijaID
            End Get
        End Property

        Public ReadOnly Property SifraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSifra
            End Get
        End Property

        Public ReadOnly Property PIBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPIB
            End Get
        End Property

        Public ReadOnly Property CIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCI
            End Get
        End Property

        Public ReadOnly Property BrojColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBroj
            End Get
        End Property

        Public ReadOnly Property GodinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGodina
            End Get
        End Property

        Public ReadOnly Property NazivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaziv
            End Get
        End Property

        ''' <summary>
        ''' Rows.Count includes rows marked Deleted until AcceptChanges removes them. It can
        ''' therefore exceed the number of rows a default view shows.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts straight from Rows. The cast holds for every row because NewRowFromBuilder creates
        ''' only GarancijaRow objects. An index outside 0 to Count - 1 throws from Rows.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As GarancijaRow
            Get
                Return CType(Me.Rows(index),GarancijaRow)
            End Get
        End Property

        ''' <summary>
        ''' The new row is detached and each of its columns holds DBNull until set. It becomes part
        ''' of the table only when passed to AddGarancijaRow.
        ''' </summary>
        Public Function NewGarancijaRow() As GarancijaRow
            Return CType(Me.NewRow,GarancijaRow)
        End Function

        ''' <summary>
        ''' Rows.Add throws ArgumentException if the row already belongs to this table or to another
        ''' one. Adding also triggers the table's RowChanged events and constraint checks.
        ''' </summary>
        Public Overloads Sub AddGarancijaRow(ByVal row As GarancijaRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Clone and Copy call this, so a copy is again a GarancijaDataTable and casts to the typed
        ''' table keep working on it.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GarancijaDataTable()
        End Function

        ''' <summary>
        ''' Every row the table creates, whether through NewRow, Fill or a copy, is built here. That
        ''' is why Item and the typed accessors can cast without checking.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GarancijaRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base DataTable which row type to use when it builds arrays of rows, such as
        ''' the result of Select.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GarancijaRow)
        End Function
    End Class

    Partial Public Class GarancijaRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Caches the owner table, typed as GarancijaDataTable, so each accessor reaches its column
        ''' without a cast.
        ''' </summary>
        Private tableGarancija As GarancijaDataTable

        ''' <summary>
        ''' Rows are built only by the table through NewRowFromBuilder. Me.Table is therefore
        ''' already set here and is always a GarancijaDataTable.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGarancija = CType(Me.Table,GarancijaDataTable)
        End Sub

        ''' <summary>
        ''' Reading DBNull makes the Integer cast fail. The InvalidCastException is rethrown as
        ''' StrongTypingException with the original as inner exception, so check IsGarancijaIDNull
        ''' before reading.
        ''' </summary>
        Public Property GarancijaID() As Integer
            Get
                Try
                    Return CType(Me(Me.tableGarancija.GarancijaIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GarancijaID' in table 'Garancija' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assignment goes through the DataRow indexer, so type conversion, RowState change
                ' tracking and column change events apply as for any DataRow.
                Me(Me.tableGarancija.GarancijaIDColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The only null test in this class. For the string columns, call IsNull with the matching
        ''' column property before reading.
        ''' </summary>
        Public Function IsGarancijaIDNull() As Boolean
            Return Me.IsNull(Me.tableGarancija.GarancijaIDColumn)
        End Function

        ''' <summary>
        ''' The string getters follow the same pattern as GarancijaID. A freshly created row
        ''' therefore throws StrongTypingException on every getter until that column has been
        ''' assigned.
        ''' </summary>
        Public Property Sifra() As String
            Get
                Try
                    Return CType(Me(Me.tableGarancija.SifraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sifra' in table 'Garancija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGarancija.SifraColumn) = value
            End Set
        End Property

        Public Property PIB() As String
            Get
                Try
                    Return CType(Me(Me.tableGarancija.PIBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PIB' in table 'Garancija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGarancija.PIBColumn) = value
            End Set
        End Property

        Public Property CI() As String
            Get
                Try
                    Return CType(Me(Me.tableGarancija.CIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CI' in table 'Garancija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGarancija.CIColumn) = value
            End Set
        End Property

        Public Property Broj() As String
            Get
                Try
                    Return CType(Me(Me.tableGarancija.BrojColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Broj' in table 'Garancija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGarancija.BrojColumn) = value
            End Set
        End Property

        Public Property Godina() As String
            Get
                Try
                    Return CType(Me(Me.tableGarancija.GodinaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Godina' in table 'Garancija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGarancija.GodinaColumn) = value
            End Set
        End Property

        Public Property Naziv() As String
            Get
                Try
                    Return CType(Me(Me.tableGarancija.NazivColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Naziv' in table 'Garancija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGarancija.NazivColumn) = value
            End Set
        End Property

    End Class

End Class
