''' <summary>
''' Typed DataSet of the EUR document: the header row (EUR) and its supplementary rows (EURBIS).
''' </summary>
Partial Public Class DSEUR
    Inherits DataSet

    ''' <summary>
    ''' Created in the constructor before EURBIS, so EUR sits at Tables(0) and EURBIS at Tables(1).
    ''' </summary>
    Private tableEUR As EURDataTable

    ''' <summary>
    ''' The second table; the constructor gives it no relation object linking it to EUR.
    ''' </summary>
    Private tableEURBIS As EURBISDataTable

    ''' <summary>
    ''' Builds both tables directly, with no DataRelation or constraint between them. An EURBIS row
    ''' lines up with its EUR row only when the two BrojDokumenta values are equal, and callers do
    ''' that comparison.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me.DataSetName = "DSEUR"
        Me.tableEUR = New EURDataTable()
        MyBase.Tables.Add(Me.tableEUR)
        Me.tableEURBIS = New EURBISDataTable()
        MyBase.Tables.Add(Me.tableEURBIS)
    End Sub

    ''' <summary>
    ''' Returns the same instance that is stored in Tables, so rows added through either path end up
    ''' in one table.
    ''' </summary>
    Public ReadOnly Property EUR() As EURDataTable
        Get
            Return Me.tableEUR
        End Get
    End Property

    ''' <summary>
    ''' Returns the second table, the one also reachable as Tables(1).
    ''' </summary>
    Public ReadOnly Property EURBIS() As EURBISDataTable
        Get
            Return Me.tableEURBIS
        End Get
    End Property

    ''' <summary>
    ''' The EUR table.
    ''' </summary>
    Partial Public Class EURDataTable
        Inherits TypedTableBase(Of EURRow)

        ''' <summary>
        ''' Declares 51 columns in a fixed order: twelve header columns at ordinals 0 to 11, then
        ''' the RUB columns at 12 to 50. Columns.Add(name, type) leaves AllowDBNull on with a DBNull
        ''' default, so a new row holds DBNull in every column, and each typed getter throws until
        ''' its value is set.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            Me.TableName = "EUR"
            Me.Columns.Add("BrojDokumenta", GetType(String))
            Me.Columns.Add("BrojOriginalDokumenta", GetType(String))
            Me.Columns.Add("OrgJedID", GetType(String))
            Me.Columns.Add("KorisnikID", GetType(String))
            Me.Columns.Add("Pozicija", GetType(String))
            Me.Columns.Add("Opis", GetType(String))
            ' VrstaDokumentaID, at ordinal 6, is the first non-string column; ordinals 0 to 5 are
            ' all String.
            Me.Columns.Add("VrstaDokumentaID", GetType(Integer))
            ' A Byte column, so it can only hold 0 to 255; storing 256 through the row indexer
            ' fails because the value cannot be converted to Byte.
            Me.Columns.Add("TipDokumenta", GetType(Byte))
            Me.Columns.Add("Datum", GetType(Date))
            Me.Columns.Add("Postupak", GetType(Integer))
            Me.Columns.Add("Napomena", GetType(String))
            ' Izmena is the only array column; each cell holds a whole Byte() as one value.
            Me.Columns.Add("Izmena", GetType(Byte()))
            ' The RUB columns are grouped by the number after RUB, and each group has its own
            ' count of P columns: 4, 5, 2, 1, 1, 6, 6, 1, 1, 1, 7 and 4 for groups 1 to 12, which
            ' adds up to 39.
            Me.Columns.Add("RUB1P1", GetType(String))
            Me.Columns.Add("RUB1P2", GetType(String))
            Me.Columns.Add("RUB1P3", GetType(String))
            Me.Columns.Add("RUB1P4", GetType(String))
            Me.Columns.Add("RUB2P1", GetType(String))
            Me.Columns.Add("RUB2P2", GetType(String))
            Me.Columns.Add("RUB2P3", GetType(String))
            Me.Columns.Add("RUB2P4", GetType(String))
            Me.Columns.Add("RUB2P5", GetType(String))
            Me.Columns.Add("RUB3P1", GetType(String))
            Me.Columns.Add("RUB3P2", GetType(String))
            Me.Columns.Add("RUB4P1", GetType(String))
            Me.Columns.Add("RUB5P1", GetType(String))
            Me.Columns.Add("RUB6P1", GetType(String))
            Me.Columns.Add("RUB6P2", GetType(String))
            Me.Columns.Add("RUB6P3", GetType(String))
            Me.Columns.Add("RUB6P4", GetType(String))
            ' RUB6P6 is added before RUB6P5, so RUB6P6 has ordinal 29 and RUB6P5 has ordinal 30.
            ' ItemArray, and any value array passed to Rows.Add or LoadDataRow, follows that
            ' order; the properties look columns up by name, so they are not affected.
            Me.Columns.Add("RUB6P6", GetType(String))
            Me.Columns.Add("RUB6P5", GetType(String))
            Me.Columns.Add("RUB7P1", GetType(String))
            Me.Columns.Add("RUB7P2", GetType(String))
            Me.Columns.Add("RUB7P3", GetType(String))
            Me.Columns.Add("RUB7P4", GetType(String))
            Me.Columns.Add("RUB7P5", GetType(String))
            Me.Columns.Add("RUB7P6", GetType(String))
            Me.Columns.Add("RUB8P1", GetType(String))
            Me.Columns.Add("RUB9P1", GetType(String))
            Me.Columns.Add("RUB10P1", GetType(String))
            Me.Columns.Add("RUB11P1", GetType(String))
            Me.Columns.Add("RUB11P2", GetType(String))
            Me.Columns.Add("RUB11P3", GetType(String))
            Me.Columns.Add("RUB11P4", GetType(String))
            Me.Columns.Add("RUB11P5", GetType(String))
            Me.Columns.Add("RUB11P6", GetType(String))
            Me.Columns.Add("RUB11P7", GetType(String))
            Me.Columns.Add("RUB12P1", GetType(String))
            Me.Columns.Add("RUB12P2", GetType(String))
            Me.Columns.Add("RUB12P3", GetType(String))
            ' The last column, at ordinal 50, so ItemArray for this table has 51 entries.
            Me.Columns.Add("RUB12P4", GetType(String))
        End Sub

        ''' <summary>
        ''' Rows(index) throws IndexOutOfRangeException when index is outside 0 to Rows.Count - 1,
        ''' so Item(0) on an empty table throws.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As EURRow
            Get
                Return CType(Me.Rows(index), EURRow)
            End Get
        End Property

        ''' <summary>
        ''' Each row this table makes, whether through NewRow, through Rows.Add with values or
        ''' through a fill, is built here, so the cast in Item holds for every row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New EURRow(builder)
        End Function

        ''' <summary>
        ''' The DataTable uses this type when it creates row arrays, so the rows returned by Select
        ''' can be cast to EURRow().
        ''' </summary>
        Protected Overrides Function GetRowType() As Type
            Return GetType(EURRow)
        End Function
    End Class

    ''' <summary>
    ''' One row of the EUR table.
    ''' </summary>
    Partial Public Class EURRow
        Inherits DataRow

        ''' <summary>
        ''' Declared Friend, so code outside the assembly gets rows only through the table's NewRow.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
        End Sub

        ''' <summary>
        ''' Each property looks up its column by name on every access. If a column name in the table
        ''' constructor changes, the matching string here must change with it, or the indexer throws
        ''' ArgumentException at run time. Reading DBNull throws InvalidCastException, so test
        ''' IsNull("BrojDokumenta") before reading.
        ''' </summary>
        Public Property BrojDokumenta() As String
            Get
                Return CType(Me("BrojDokumenta"), String)
            End Get
            Set(ByVal value As String)
                ' The write goes through the DataRow indexer, which raises ColumnChanging and
                ' ColumnChanged and turns an Unchanged row into Modified.
                Me("BrojDokumenta") = value
            End Set
        End Property

        ''' <summary>
        ''' Read and written exactly like BrojDokumenta, but on the column at ordinal 1.
        ''' </summary>
        Public Property BrojOriginalDokumenta() As String
            Get
                Return CType(Me("BrojOriginalDokumenta"), String)
            End Get
            Set(ByVal value As String)
                Me("BrojOriginalDokumenta") = value
            End Set
        End Property

        ''' <summary>
        ''' OrgJedID at ordinal 2 and KorisnikID at ordinal 3 are plain String columns; the table
        ''' attaches no key or lookup to either of them.
        ''' </summary>
        Public Property OrgJedID() As String
            Get
                Return CType(Me("OrgJedID"), String)
            End Get
            Set(ByVal value As String)
                Me("OrgJedID") = value
            End Set
        End Property

        Public Property KorisnikID() As String
            Get
                Return CType(Me("KorisnikID"), String)
            End Get
            Set(ByVal value As String)
                Me("KorisnikID") = value
            End Set
        End Property

        ''' <summary>
        ''' Pozicija at ordinal 4 is stored as text, so any value written here is kept as a String
        ''' with no conversion.
        ''' </summary>
        Public Property Pozicija() As String
            Get
                Return CType(Me("Pozicija"), String)
            End Get
            Set(ByVal value As String)
                Me("Pozicija") = value
            End Set
        End Property

        Public Property Opis() As String
            Get
                Return CType(Me("Opis"), String)
            End Get
            Set(ByVal value As String)
                Me("Opis") = value
            End Set
        End Property

        ''' <summary>
        ''' The column holds an Integer or DBNull; the CType handles the Integer case and throws
        ''' InvalidCastException on DBNull.
        ''' </summary>
        Public Property VrstaDokumentaID() As Integer
            Get
                Return CType(Me("VrstaDokumentaID"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("VrstaDokumentaID") = value
            End Set
        End Property

        ''' <summary>
        ''' The getter returns a Byte, so the value read always lies within 0 to 255; the setter
        ''' takes a Byte, so a wider number has to be converted by the caller before the write.
        ''' </summary>
        Public Property TipDokumenta() As Byte
            Get
                Return CType(Me("TipDokumenta"), Byte)
            End Get
            Set(ByVal value As Byte)
                Me("TipDokumenta") = value
            End Set
        End Property

        ''' <summary>
        ''' Datum is a Date column; the value comes back as it was stored, including the time of day
        ''' if one was written.
        ''' </summary>
        Public Property Datum() As Date
            Get
                Return CType(Me("Datum"), Date)
            End Get
            Set(ByVal value As Date)
                Me("Datum") = value
            End Set
        End Property

        ''' <summary>
        ''' Postupak is an Integer at ordinal 9; reading it on a new row throws, because the column
        ''' default is DBNull.
        ''' </summary>
        Public Property Postupak() As Integer
            Get
                Return CType(Me("Postupak"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Postupak") = value
            End Set
        End Property

        ''' <summary>
        ''' Napomena at ordinal 10 is the last String column before Izmena and the RUB groups.
        ''' </summary>
        Public Property Napomena() As String
            Get
                Return CType(Me("Napomena"), String)
            End Get
            Set(ByVal value As String)
                Me("Napomena") = value
            End Set
        End Property

        ''' <summary>
        ''' Gets the Byte() held in the cell at ordinal 11; a DBNull value throws
        ''' InvalidCastException instead of returning Nothing.
        ''' </summary>
        Public Property Izmena() As Byte()
            Get
                Return CType(Me("Izmena"), Byte())
            End Get
            Set(ByVal value As Byte())
                Me("Izmena") = value
            End Set
        End Property

        ''' <summary>
        ''' RUB1P1 to RUB1P4 sit at ordinals 12 to 15. They start the RUB properties, each a String
        ''' that is read and written by name.
        ''' </summary>
        Public Property RUB1P1() As String
            Get
                Return CType(Me("RUB1P1"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB1P1") = value
            End Set
        End Property

        Public Property RUB1P2() As String
            Get
                Return CType(Me("RUB1P2"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB1P2") = value
            End Set
        End Property

        Public Property RUB1P3() As String
            Get
                Return CType(Me("RUB1P3"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB1P3") = value
            End Set
        End Property

        Public Property RUB1P4() As String
            Get
                Return CType(Me("RUB1P4"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB1P4") = value
            End Set
        End Property

        ''' <summary>
        ''' RUB2P1 to RUB2P5 occupy ordinals 16 to 20; access is by name, so the order of these
        ''' properties does not matter.
        ''' </summary>
        Public Property RUB2P1() As String
            Get
                Return CType(Me("RUB2P1"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB2P1") = value
            End Set
        End Property

        Public Property RUB2P2() As String
            Get
                Return CType(Me("RUB2P2"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB2P2") = value
            End Set
        End Property

        Public Property RUB2P3() As String
            Get
                Return CType(Me("RUB2P3"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB2P3") = value
            End Set
        End Property

        Public Property RUB2P4() As String
            Get
                Return CType(Me("RUB2P4"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB2P4") = value
            End Set
        End Property

        Public Property RUB2P5() As String
            Get
                Return CType(Me("RUB2P5"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB2P5") = value
            End Set
        End Property

        ''' <summary>
        ''' RUB3 has two fields, at ordinals 21 and 22.
        ''' </summary>
        Public Property RUB3P1() As String
            Get
                Return CType(Me("RUB3P1"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB3P1") = value
            End Set
        End Property

        Public Property RUB3P2() As String
            Get
                Return CType(Me("RUB3P2"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB3P2") = value
            End Set
        End Property

        ''' <summary>
        ''' RUB4P1 and RUB5P1 are single-field groups at ordinals 23 and 24.
        ''' </summary>
        Public Property RUB4P1() As String
            Get
                Return CType(Me("RUB4P1"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB4P1") = value
            End Set
        End Property

        Public Property RUB5P1() As String
            Get
                Return CType(Me("RUB5P1"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB5P1") = value
            End Set
        End Property

        ''' <summary>
        ''' RUB6P1 to RUB6P4 are at ordinals 25 to 28.
        ''' </summary>
        Public Property RUB6P1() As String
            Get
                Return CType(Me("RUB6P1"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB6P1") = value
            End Set
        End Property

        Public Property RUB6P2() As String
            Get
                Return CType(Me("RUB6P2"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB6P2") = value
            End Set
        End Property

        Public Property RUB6P3() As String
            Get
                Return CType(Me("RUB6P3"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB6P3") = value
            End Set
        End Property

        Public Property RUB6P4() As String
            Get
                Return CType(Me("RUB6P4"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB6P4") = value
            End Set
        End Property

        ''' <summary>
        ''' This property reads RUB6P6 by name, so it returns that column's value even though RUB6P6
        ''' sits at ordinal 29, ahead of RUB6P5 at ordinal 30.
        ''' </summary>
        Public Property RUB6P6() As String
            Get
                Return CType(Me("RUB6P6"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB6P6") = value
            End Set
        End Property

        ''' <summary>
        ''' Likewise read by name, from the column at ordinal 30.
        ''' </summary>
        Public Property RUB6P5() As String
            Get
                Return CType(Me("RUB6P5"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB6P5") = value
            End Set
        End Property

        ''' <summary>
        ''' RUB7P1 to RUB7P6 are at ordinals 31 to 36, in the same order as their names.
        ''' </summary>
        Public Property RUB7P1() As String
            Get
                Return CType(Me("RUB7P1"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB7P1") = value
            End Set
        End Property

        Public Property RUB7P2() As String
            Get
                Return CType(Me("RUB7P2"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB7P2") = value
            End Set
        End Property

        Public Property RUB7P3() As String
            Get
                Return CType(Me("RUB7P3"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB7P3") = value
            End Set
        End Property

        Public Property RUB7P4() As String
            Get
                Return CType(Me("RUB7P4"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB7P4") = value
            End Set
        End Property

        Public Property RUB7P5() As String
            Get
                Return CType(Me("RUB7P5"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB7P5") = value
            End Set
        End Property

        Public Property RUB7P6() As String
            Get
                Return CType(Me("RUB7P6"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB7P6") = value
            End Set
        End Property

        ''' <summary>
        ''' RUB8P1, RUB9P1 and RUB10P1 are single fields at ordinals 37, 38 and 39.
        ''' </summary>
        Public Property RUB8P1() As String
            Get
                Return CType(Me("RUB8P1"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB8P1") = value
            End Set
        End Property

        Public Property RUB9P1() As String
            Get
                Return CType(Me("RUB9P1"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB9P1") = value
            End Set
        End Property

        Public Property RUB10P1() As String
            Get
                Return CType(Me("RUB10P1"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB10P1") = value
            End Set
        End Property

        ''' <summary>
        ''' RUB11 is the largest group, with seven fields at ordinals 40 to 46.
        ''' </summary>
        Public Property RUB11P1() As String
            Get
                Return CType(Me("RUB11P1"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB11P1") = value
            End Set
        End Property

        Public Property RUB11P2() As String
            Get
                Return CType(Me("RUB11P2"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB11P2") = value
            End Set
        End Property

        Public Property RUB11P3() As String
            Get
                Return CType(Me("RUB11P3"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB11P3") = value
            End Set
        End Property

        Public Property RUB11P4() As String
            Get
                Return CType(Me("RUB11P4"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB11P4") = value
            End Set
        End Property

        Public Property RUB11P5() As String
            Get
                Return CType(Me("RUB11P5"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB11P5") = value
            End Set
        End Property

        Public Property RUB11P6() As String
            Get
                Return CType(Me("RUB11P6"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB11P6") = value
            End Set
        End Property

        Public Property RUB11P7() As String
            Get
                Return CType(Me("RUB11P7"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB11P7") = value
            End Set
        End Property

        ''' <summary>
        ''' RUB12P1 to RUB12P4 close the table at ordinals 47 to 50.
        ''' </summary>
        Public Property RUB12P1() As String
            Get
                Return CType(Me("RUB12P1"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB12P1") = value
            End Set
        End Property

        Public Property RUB12P2() As String
            Get
                Return CType(Me("RUB12P2"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB12P2") = value
            End Set
        End Property

        Public Property RUB12P3() As String
            Get
                Return CType(Me("RUB12P3"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB12P3") = value
            End Set
        End Property

        Public Property RUB12P4() As String
            Get
                Return CType(Me("RUB12P4"), String)
            End Get
            Set(ByVal value As String)
                ' The last setter of EURRow; like the others, it stores any String without a
                ' length or format check.
                Me("RUB12P4") = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' The EURBIS table.
    ''' </summary>
    Partial Public Class EURBISDataTable
        Inherits TypedTableBase(Of EURBISRow)

        ''' <summary>
        ''' Declares 15 columns: BrojDokumenta at 0, RedniBroj at 1, RUB1P1 to RUB1P5 at 2 to 6,
        ''' RUB2P1 to RUB2P6 at 7 to 12, RUBSIG1 at 13 and RUBSIG2 at 14. No primary key or unique
        ''' constraint is set, so two rows can share the same BrojDokumenta and RedniBroj.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            Me.TableName = "EURBIS"
            Me.Columns.Add("BrojDokumenta", GetType(String))
            Me.Columns.Add("RedniBroj", GetType(Integer))
            ' These RUB names repeat names used in EUR, but the groups are larger here: RUB1 has
            ' five fields here against four in EUR, and RUB2 has six against five. The two tables
            ' are separate, so the shared names never clash.
            Me.Columns.Add("RUB1P1", GetType(String))
            Me.Columns.Add("RUB1P2", GetType(String))
            Me.Columns.Add("RUB1P3", GetType(String))
            Me.Columns.Add("RUB1P4", GetType(String))
            Me.Columns.Add("RUB1P5", GetType(String))
            Me.Columns.Add("RUB2P1", GetType(String))
            Me.Columns.Add("RUB2P2", GetType(String))
            Me.Columns.Add("RUB2P3", GetType(String))
            Me.Columns.Add("RUB2P4", GetType(String))
            Me.Columns.Add("RUB2P5", GetType(String))
            Me.Columns.Add("RUB2P6", GetType(String))
            Me.Columns.Add("RUBSIG1", GetType(String))
            Me.Columns.Add("RUBSIG2", GetType(String))
        End Sub

        ''' <summary>
        ''' Same bounds rule as EURDataTable.Item: an index at or beyond Rows.Count throws
        ''' IndexOutOfRangeException.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As EURBISRow
            Get
                Return CType(Me.Rows(index), EURBISRow)
            End Get
        End Property

        ''' <summary>
        ''' Makes every row of EURBIS an EURBISRow, so the cast in Item holds.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New EURBISRow(builder)
        End Function

        ''' <summary>
        ''' Lets Select return arrays that can be cast to EURBISRow().
        ''' </summary>
        Protected Overrides Function GetRowType() As Type
            Return GetType(EURBISRow)
        End Function
    End Class

    ''' <summary>
    ''' One row of the EURBIS table.
    ''' </summary>
    Partial Public Class EURBISRow
        Inherits DataRow

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
        End Sub

        ''' <summary>
        ''' Carries the BrojDokumenta value shared with the EUR table, and rows are matched to EUR
        ''' by equal string value. A DBNull here throws InvalidCastException when read.
        ''' </summary>
        Public Property BrojDokumenta() As String
            Get
                Return CType(Me("BrojDokumenta"), String)
            End Get
            Set(ByVal value As String)
                Me("BrojDokumenta") = value
            End Set
        End Property

        ''' <summary>
        ''' RedniBroj is an Integer, and nothing in the table keeps it unique or consecutive within
        ''' one BrojDokumenta, so ordering rows by it is left to the caller.
        ''' </summary>
        Public Property RedniBroj() As Integer
            Get
                Return CType(Me("RedniBroj"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("RedniBroj") = value
            End Set
        End Property

        ''' <summary>
        ''' RUB1P1 to RUB1P5 sit at ordinals 2 to 6 and are read and written by name, like every
        ''' EURBISRow property.
        ''' </summary>
        Public Property RUB1P1() As String
            Get
                Return CType(Me("RUB1P1"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB1P1") = value
            End Set
        End Property

        Public Property RUB1P2() As String
            Get
                Return CType(Me("RUB1P2"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB1P2") = value
            End Set
        End Property

        Public Property RUB1P3() As String
            Get
                Return CType(Me("RUB1P3"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB1P3") = value
            End Set
        End Property

        Public Property RUB1P4() As String
            Get
                Return CType(Me("RUB1P4"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB1P4") = value
            End Set
        End Property

        Public Property RUB1P5() As String
            Get
                Return CType(Me("RUB1P5"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB1P5") = value
            End Set
        End Property

        ''' <summary>
        ''' RUB2P1 to RUB2P6 are at ordinals 7 to 12.
        ''' </summary>
        Public Property RUB2P1() As String
            Get
                Return CType(Me("RUB2P1"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB2P1") = value
            End Set
        End Property

        Public Property RUB2P2() As String
            Get
                Return CType(Me("RUB2P2"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB2P2") = value
            End Set
        End Property

        Public Property RUB2P3() As String
            Get
                Return CType(Me("RUB2P3"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB2P3") = value
            End Set
        End Property

        Public Property RUB2P4() As String
            Get
                Return CType(Me("RUB2P4"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB2P4") = value
            End Set
        End Property

        Public Property RUB2P5() As String
            Get
                Return CType(Me("RUB2P5"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB2P5") = value
            End Set
        End Property

        Public Property RUB2P6() As String
            Get
                Return CType(Me("RUB2P6"), String)
            End Get
            Set(ByVal value As String)
                Me("RUB2P6") = value
            End Set
        End Property

        ''' <summary>
        ''' RUBSIG1 and RUBSIG2 are the last two columns, at ordinals 13 and 14.
        ''' </summary>
        Public Property RUBSIG1() As String
            Get
                Return CType(Me("RUBSIG1"), String)
            End Get
            Set(ByVal value As String)
                Me("RUBSIG1") = value
            End Set
        End Property

        Public Property RUBSIG2() As String
            Get
                Return CType(Me("RUBSIG2"), String)
            End Get
            Set(ByVal value As String)
                ' Writing here, as with every setter in this class, turns an Unchanged row into
                ' Modified and raises the column change events.
                Me("RUBSIG2") = value
            End Set
        End Property
    End Class

End Class
